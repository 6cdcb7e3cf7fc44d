Imports System.Windows.Forms
Imports Chemical_Calculator
Imports Xunit

''' <summary>
''' One test for each job the program offers.
''' </summary>
Public Class JobTests
    Inherits FormTest

    <Fact>
    Public Sub StartOpensTheRegisterDialogFirstThenTheMainWindow()
        ' The Shown handler and the Answer callback both write to Opened, so the list records
        ' which window came up first.
        Dim Main As New frmMain
        Dim Opened As New List(Of String)
        AddHandler Main.Shown, Sub() Opened.Add(Main.Name)
        ' The Answer callback runs while the register dialog is still open, before the timer
        ' closes it, so its name goes into Opened ahead of the main window's.
        Assert.Equal({"frmRegister"}, Dialogs(AddressOf Main.Show, Sub(Dialog) Opened.Add(Dialog.Name)))
        ' Shown is raised from a queued message after Show returns, so DoEvents has to pump it
        ' before Opened is checked.
        Application.DoEvents()
        Assert.Equal({"frmRegister", "frmMain"}, Opened)
        Assert.True(Main.Visible)
        Assert.Equal({"Molar Solution", "% Solution", "Hydrate Solution"}, Main.SSTab1.TabPages.Cast(Of TabPage).Select(Function(Page) Page.Text))
    End Sub

    <Fact>
    Public Sub MolarSolutionWeighsTheRowsAndCalculatesFromPercentAndMolarStock()
        Dim Main = ShowMain()
        Main.txtReag.Text = "C7H4NNaO3S"
        ' Each row's weight is the element weight times its count. For example, C × 7 gives 12.011
        ' × 7 = 84.077 and H × 4 gives 1.008 × 4 = 4.032, and the six rows add up to 205.163.
        ChooseRows({Main.cmbEl1, Main.cmbEl2, Main.cmbEl3, Main.cmbEl4, Main.cmbEl5, Main.cmbEl6}, {Main.cmbN1, Main.cmbN2, Main.cmbN3, Main.cmbN4, Main.cmbN5, Main.cmbN6})
        Assert.Equal(SaccharinWeights, {Main.txtWt1.Text, Main.txtWt2.Text, Main.txtWt3.Text, Main.txtWt4.Text, Main.txtWt5.Text, Main.txtWt6.Text})
        Assert.Equal("205.163", Main.txtTot.Text)

        Main.txtMol.Text = "0.5"
        Main.txtVol.Text = "2"
        Main.cmdCal.PerformClick()
        ' The expected 205.16 equals 0.5 × 2 × 205.163 = 205.163, rounded to two places.
        Assert.Equal("205.16", Main.txtResult.Text)
        Assert.Equal({"To prepare 2L of a 0.5 Molar Solution of C7H4NNaO3S,", "Measure 205.16 grams or mLs of C7H4NNaO3S and dilute up to 2", "Litre(s) with solvent."}, {Main.txtD1.Text, Main.txtD2.Text, Main.txtD3.Text})
        Assert.True(Main.fraResult.Visible)

        ' Choosing a molar stock hides Frame1 and renumbers the remaining frame and button
        ' captions.
        Main.cmbSConc.SelectedItem = "M"
        Assert.False(Main.Frame1.Visible)
        Assert.Equal({"1. Stock Solution", "2. Required Solution", "3. Calculate"}, {Main.Frame4.Text, Main.Frame2.Text, Main.cmdCal.Text})
        Main.txtConc.Text = "4"
        Main.cmdCal.PerformClick()
        ' 250.00 equals 0.5 × 2 ÷ 4 = 0.25, written in thousandths, and the wording still says
        ' "grams or mLs".
        Assert.Equal("250.00", Main.txtResult.Text)
        Assert.Equal("Measure 250.00 grams or mLs of C7H4NNaO3S and dilute up to 2", Main.txtD2.Text)
    End Sub

    <Fact>
    Public Sub MolarSolutionExampleClearAndPrint()
        Dim Main = ShowMain()
        ' The example fills in every input and calculates in one click, so the test checks only
        ' what it produces.
        Main.cmdExample.PerformClick()
        Assert.Equal("98.08", Main.txtTot.Text)
        Assert.Equal("27.18", Main.txtResult.Text)

        ' The Printer writes its page to standard output at EndDoc, and Printed captures that
        ' output as a string.
        Dim Page = Printed(AddressOf Main.cmdPrint.PerformClick)
        Assert.Contains("Measure 27.18 grams or mLs of H2SO4 and dilute up to 1", Page)
        Assert.Contains("Reagent:  Sulphuric Acid", Page)
        Assert.Contains("Molarity:0.5  M", Page)
        ' The date line is matched by pattern against the current year, so the test does not
        ' depend on the day it runs.
        Assert.Matches("Date Prepared: .*, \d+ \w+ " & Now.Year, Page)

        Main.cmdClear.PerformClick()
        Assert.Equal({"", "", "", "1", "1", "1.00", "100"}, {Main.txtReag.Text, Main.txtWt1.Text, Main.txtTot.Text, Main.txtMol.Text, Main.txtVol.Text, Main.txtSG.Text, Main.txtConc.Text})
        ' SelectedIndex -1 means Clear leaves no element chosen in the first row.
        Assert.Equal(-1, Main.cmbEl1.SelectedIndex)
        Assert.False(Main.fraResult.Visible)
    End Sub

    <Fact>
    Public Sub PercentSolutionByWeightByVolumeAndVolumeByVolume()
        Dim Main = ShowMain()
        Main.SSTab1.SelectedIndex = 1
        Main.txtReag.Text = "H2SO4"
        ' Choosing w/w sets the unit labels and puts the amount back to 100.
        Main.opWW.PerformClick()
        Assert.Equal({"% w/w", "grams", "100"}, {Main.Label20.Text, Main.Label18.Text, Main.txtCVol.Text})
        Main.txtCCon.Text = "10"
        Main.txtSCon.Text = "98"
        Main.txtSSG.Text = "1.84"
        Main.cmdConc.PerformClick()
        Assert.Equal({"10.20", "89.80"}, {Main.txtCRes.Text, Main.txtCSolv.Text})
        Assert.Equal({"To prepare 100 grams of a 10 % w/w solution of H2SO4 ,", "Measure 10.20 grams of H2SO4 and mix with 89.80 grams", "of solvent."}, {Main.txtC1.Text, Main.txtC2.Text, Main.txtC3.Text})

        ' The amount is typed after the option is clicked because choosing an option resets
        ' txtCVol to 100, as the v/v step shows.
        Main.opWV.PerformClick()
        Main.txtCVol.Text = "250"
        Main.cmdConc.PerformClick()
        Assert.Equal({"% w/v", "mL"}, {Main.Label20.Text, Main.Label18.Text})
        ' The w/v case gives 250 × 0.10 ÷ 0.98 = 25.510, shown as 25.51 grams.
        Assert.Equal({"To prepare 250 mL of a 10 % w/v solution of H2SO4 ,", "Measure 25.51 grams of H2SO4 and dilute up to 250 mL", "with solvent."}, {Main.txtC1.Text, Main.txtC2.Text, Main.txtC3.Text})

        Main.opVV.PerformClick()
        Assert.Equal("100", Main.txtCVol.Text)
        Main.cmdConc.PerformClick()
        Assert.Equal("% v/v", Main.Label20.Text)
        ' The v/v case also divides by the specific gravity: 10 ÷ (1.84 × 0.98) = 5.546, shown as
        ' 5.55 mL.
        Assert.Equal({"To prepare 100 mL of a 10 % v/v solution of H2SO4 ,", "Measure 5.55 mL of H2SO4 and dilute up to 100 mL"}, {Main.txtC1.Text, Main.txtC2.Text})
        Assert.True(Main.fraCMeth.Visible)
    End Sub

    <Fact>
    Public Sub PercentSolutionExampleClearAndPrint()
        Dim Main = ShowMain()
        Main.SSTab1.SelectedIndex = 1
        Main.cmdEgConc.PerformClick()
        Assert.Equal("122.45", Main.txtCRes.Text)

        Dim Page = Printed(AddressOf Main.cmdPrnC.PerformClick)
        Assert.Contains("Measure 122.45 grams of NaCl and dilute up to 600 mL", Page)
        Assert.Contains("Reagent:  Sodium Chloride", Page)
        Assert.Contains("Concentration:  20 % w/v", Page)
        Assert.Matches("Date Prepared: .*, \d+ \w+ " & Now.Year, Page)

        Main.cmdClearCon.PerformClick()
        ' Clear puts back the defaults, including a 15 % target, and hides the method frame.
        Assert.Equal({"", "100", "1.00", "100", "15"}, {Main.txtReag.Text, Main.txtSCon.Text, Main.txtSSG.Text, Main.txtCVol.Text, Main.txtCCon.Text})
        Assert.False(Main.fraCMeth.Visible)
    End Sub

    <Fact>
    Public Sub HydrateSolutionWeighsTheRowsAndCalculatesHydrateAndAnhydrous()
        Dim Main = ShowMain()
        Main.SSTab1.SelectedIndex = 2
        Main.txtReag.Text = "C7H4NNaO3S"
        ' The hydrate rows use their own element table, so the matching weights show that the two
        ' tables agree.
        ChooseRows({Main.cmbHE1, Main.cmbHE2, Main.cmbHE3, Main.cmbHE4, Main.cmbHE5, Main.cmbHE6}, {Main.cmbHN1, Main.cmbHN2, Main.cmbHN3, Main.cmbHN4, Main.cmbHN5, Main.cmbHN6})
        Assert.Equal(SaccharinWeights, {Main.txtHW1.Text, Main.txtHW2.Text, Main.txtHW3.Text, Main.txtHW4.Text, Main.txtHW5.Text, Main.txtHW6.Text})
        Assert.Equal("205.163", Main.txtHTot.Text)

        ' Anhydrous fixes the water count at 0 and locks its box.
        Main.opAN.PerformClick()
        Assert.Equal("0", Main.txtHH2.Text)
        Assert.False(Main.txtHH2.Enabled)
        Main.cmdHCal.PerformClick()
        ' With both water counts at 0, the result is 15.00, equal to 15 % of 100.
        Assert.Equal("15.00", Main.txtHResult.Text)

        ' Choosing hydrate again unlocks the box but keeps its 0, so the test types the count
        ' itself.
        Main.opHY.PerformClick()
        Assert.True(Main.txtHH2.Enabled)
        Main.txtHH2.Text = "1"
        Main.cmdHCal.PerformClick()
        Assert.Equal({"To prepare 100mL of a 15 percent Solution of C7H4NNaO3S,", "Measure 13.79 grams of C7H4NNaO3S and dilute up to 100", "mL with solvent."}, {Main.txtH1.Text, Main.txtH2.Text, Main.txtH3.Text})
        Assert.True(Main.Frame9.Visible)
    End Sub

    <Fact>
    Public Sub HydrateSolutionExampleClearAndPrint()
        Dim Main = ShowMain()
        Main.SSTab1.SelectedIndex = 2
        Main.cmdHEg.PerformClick()
        ' 159.604 is Cu 63.54 + S 32.064 + O 16 × 4 = 64.
        Assert.Equal("159.604", Main.txtHTot.Text)
        Assert.Equal("12.24", Main.txtHResult.Text)

        Dim Page = Printed(AddressOf Main.cmdHPrnt.PerformClick)
        Assert.Contains("Measure 12.24 grams of CuSO4.2H20 and dilute up to 100", Page)
        Assert.Contains("Reagent:  Copper Sulphate", Page)
        Assert.Matches("Date Prepared: .*, \d+ \w+ " & Now.Year, Page)

        Main.cmdHCl.PerformClick()
        Assert.Equal({"", "", "100", "0", "15", "0", "100"}, {Main.txtHW1.Text, Main.txtHTot.Text, Main.txtHCon1.Text, Main.txtHH1.Text, Main.txtHCon2.Text, Main.txtHH2.Text, Main.txtHVol.Text})
        ' Clear also selects the hydrate option again.
        Assert.True(Main.opHY.Checked)
        Assert.False(Main.Frame9.Visible)
    End Sub

    <Fact>
    Public Sub RegisterOrderOpensTheOrderFormThatPrintsTheOrderThenText1()
        ' The register form comes from its default instance, which is opened directly and not
        ' through the main window.
        Dim Register = Chemical_Calculator.My.MyProject.Forms.frmRegister
        Register.Show()
        Assert.Equal("0", Register.Text1.Text)
        Dim Order As String = Nothing
        Dim Page As String = Nothing
        ' The order text is read and printed inside Answer because the order dialog is only
        ' reachable while it is open, before the timer closes it.
        Assert.Equal({"frmOrder"}, Dialogs(AddressOf Register.cmdOrder.PerformClick,
                                           Sub(Dialog)
                                               Order = CType(Dialog, frmOrder).txtOrder.Text
                                               Page = Printed(AddressOf CType(Dialog, frmOrder).cmdPrnt.PerformClick)
                                           End Sub))
        Assert.Contains("Name:", Order)
        Assert.Contains("Address:", Order)
        Dim NewLine = Environment.NewLine
        ' Each Print call ends one line, so this expects a blank line, the order, two blank lines
        ' and then Text1's value.
        Assert.Equal(NewLine & Order & NewLine & NewLine & NewLine & "0" & NewLine, Page)
    End Sub

    <Fact>
    Public Sub EachAboutButtonShowsTheAboutBox()
        Dim Main = ShowMain()
        For Each Button In {Main.cmdAbout, Main.cmdAbout2, Main.cmdHAbout}
            ' The button's own tab is selected first because PerformClick does nothing for a
            ' button that is not visible.
            Main.SSTab1.SelectedTab = CType(Button.Parent, TabPage)
            Button.PerformClick()
            Dim About = Chemical_Calculator.My.MyProject.Forms.frmAbout
            Assert.True(About.Visible)
            Assert.Equal("Chemical Reagent Calculator", About.Label1.Text)
            About.cmdOK.PerformClick()
            ' Disposing the about box on OK means the next pass through the loop gets a fresh
            ' default instance.
            Assert.True(About.IsDisposed)
        Next
    End Sub

    ''' <summary>
    ''' Sodium saccharin, C7H4NNaO3S: six elements, one a row.
    ''' </summary>
    Private Shared ReadOnly SaccharinWeights As String() = {"84.077", "4.032", "14", "22.99", "48", "32.064"}

    ''' <summary>
    ''' Each count is set after its element because the count handler reads the element text when it
    ''' computes the row. The item text has to match exactly, including the two spaces after
    ''' one-letter symbols.
    ''' </summary>
    Private Shared Sub ChooseRows(ByVal Elements As ComboBox(), ByVal Counts As ComboBox())
        Dim Saccharin = {("C  - Carbon", "7"), ("H  - Hydrogen", "4"), ("N  - Nitrogen", "1"), ("Na - Sodium", "1"), ("O  - Oxygen", "3"), ("S  - Sulphur", "1")}
        For Row = 0 To 5
            Elements(Row).SelectedItem = Saccharin(Row).Item1
            Counts(Row).SelectedItem = Saccharin(Row).Item2
        Next
    End Sub
End Class
