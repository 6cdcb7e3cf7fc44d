Imports System.Windows.Forms
Imports Chemical_Calculator
Imports Xunit

''' <summary>
''' The rules and error paths the jobs rest on.
''' </summary>
Public Class RuleTests
    Inherits FormTest

    ''' <summary>
    ''' The message each tab's calculate button shows when a required box is blank; the test checks
    ''' it is the only dialog raised.
    ''' </summary>
    Private Const InputError = "Please correctly fill in all required text boxes!"

    <Fact>
    Public Sub ACountThatDoesNotConvertGivesAWeightOfZero()
        Dim Main = ShowMain()
        Main.cmbEl1.SelectedItem = "C  - Carbon"
        Main.cmbN1.SelectedItem = "2"
        ' Two carbon atoms weigh 2 × 12.011 = 24.022.
        Assert.Equal("24.022", Main.txtWt1.Text)
        ' Typed text changes no selected item, so the row recalculates only once the focus leaves
        ' the box.
        Main.cmbN1.Text = "two"
        Leave(Main.cmbN1)
        Assert.Equal("0", Main.txtWt1.Text)
        Assert.Equal("0", Main.txtTot.Text)

        Main.SSTab1.SelectedIndex = 2
        Main.cmbHE6.SelectedItem = "O  - Oxygen"
        ' A count of 40000 leaves this row's weight at 0, the same as text that is not a number.
        Main.cmbHN6.Text = "40000"
        Leave(Main.cmbHN6)
        Assert.Equal("0", Main.txtHW6.Text)
        Main.cmbHN6.Text = "12"
        Leave(Main.cmbHN6)
        Assert.Equal("192", Main.txtHTot.Text)
    End Sub

    <Fact>
    Public Sub ManualModeLocksTheElementRowsAndFreesTheTotal()
        Dim Main = ShowMain()
        Dim Rows = {Main.cmbEl1, Main.cmbEl2, Main.cmbEl3, Main.cmbEl4, Main.cmbEl5, Main.cmbEl6, Main.cmbN1, Main.cmbN2, Main.cmbN3, Main.cmbN4, Main.cmbN5, Main.cmbN6}
        Main.optMan.PerformClick()
        Assert.All(Rows, Sub(Row) Assert.False(Row.Enabled))
        Assert.False(Main.txtTot.ReadOnly)
        Main.txtTot.Text = "40"
        Main.cmdCal.PerformClick()
        ' In manual mode the typed total of 40 feeds the calculation directly; the result shows
        ' two decimals.
        Assert.Equal("40.00", Main.txtResult.Text)

        Main.optCal.PerformClick()
        Assert.All(Rows, Sub(Row) Assert.True(Row.Enabled))
        Assert.True(Main.txtTot.ReadOnly)
    End Sub

    <Fact>
    Public Sub ABlankRequiredBoxGivesTheInputErrorOnEachTab()
        Dim Main = ShowMain()
        Main.txtMol.Text = ""
        ' Dialogs runs the click and returns the text of each dialog it raised, in order.
        Assert.Equal({InputError}, Dialogs(AddressOf Main.cmdCal.PerformClick))
        Assert.False(Main.fraResult.Visible)

        Main.SSTab1.SelectedIndex = 1
        Main.opWW.PerformClick()
        Main.txtCCon.Text = ""
        Assert.Equal({InputError}, Dialogs(AddressOf Main.cmdConc.PerformClick))
        Assert.False(Main.fraCMeth.Visible)

        Main.SSTab1.SelectedIndex = 2
        Main.txtHVol.Text = ""
        Assert.Equal({InputError}, Dialogs(AddressOf Main.cmdHCal.PerformClick))
        Assert.False(Main.Frame9.Visible)
    End Sub

    <Fact>
    Public Sub AClockSetBackIsReportedThenTheRegisterDialogOpens()
        ' The last recorded run lies two days ahead of the clock, so opening the main form counts
        ' as the clock going backwards.
        SetRuns(Now, Now.AddDays(2))
        Dim Main As New frmMain
        Assert.Equal({"It appears that you've changed the clock backwards!", "frmRegister"}, Dialogs(AddressOf Main.Show))
        Assert.True(Main.Visible)
    End Sub

    ''' <summary>
    ''' Moves the focus into a box and on, as a person tabbing through it does.
    ''' </summary>
    Private Shared Sub Leave(ByVal Box As Control)
        Box.Focus()
        ' Arguments are forward, tab stops only, nested controls, and wrap. Leaving the box this
        ' way fires its leave handlers.
        Box.FindForm().SelectNextControl(Box, True, True, True, True)
    End Sub
End Class
