' Drives the main calculator form. At load it checks the registration state held by frmRegister's
' ActiveLock1 before showing the form, and it sets up the web link. Two option buttons switch
' between two modes: a calculated mode, where the element and count combos are enabled and the
' total box is read-only, and a manual mode, which reverses both. Choosing "M" in cmbSConc
' switches the form to a molar layout. For rows 1 and 2, changing or leaving the count combo
' multiplies the chosen element's atomic weight by the count, puts the result in that row's weight
' box and then calls Addwt.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmMain
    Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' A registered user gets the form at once. Otherwise a clock warning may appear first. After
	''' that, fewer than 31 used days shows the registration dialog and then the form, while 31 or
	''' more shows the dialog and then ends the program.
	''' </summary>
	Private Sub frmMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		'set combo values
		cmbSConc.Text = "%"
		
		' This one instance supplies the ActiveLock1 state and is also the dialog shown below, so
		' both uses refer to the same registration object.
		Dim fRegister As New frmRegister
		
		With fRegister.ActiveLock1
			
			If .RegisteredUser = True Then
				Me.Show()
			Else
				' A last-run date later than now only warns the user; execution still falls
				' through to the day check.
				If .LastRunDate > VB.DateAndTime.Now Then
					VB.MsgBox("It appears that you've changed the clock backwards!")
				End If
				
				' UsedDays from 0 to 30 still run the program; the trial is over at 31.
				If .UsedDays < 31 Then
					fRegister.ShowDialog()
					Me.Show()
				Else
					VB.MsgBox("Your evaluation period has expired!")
					' End follows the modal dialog whatever the dialog's result, so registering in
					' it does not keep this run going.
					fRegister.ShowDialog()
					End
				End If
			End If
			
		End With
		
		'Web Site
		LinkLabel1.Text = "Example Tools"
		' Start 0 with length 13 covers all of "Example Tools" (7 + 1 + 5 characters), so the
		' whole label is clickable. The third argument becomes that link's LinkData.
		LinkLabel1.Links.Add(0, 13, "www.tools.example")
		
	End Sub
	
	Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
		' LinkData is the string given to Links.Add at load.
		System.Diagnostics.Process.Start(e.Link.LinkData.ToString()) 'Launch the link in default browser
	End Sub


    Private Sub optCal_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optCal.CheckedChanged
        ' CheckedChanged fires both when a button gains its check and when it loses it, so testing
        ' Checked limits the work to the button being selected. eventSender.Checked is late-bound,
        ' which compiles only because Option Strict is Off.
        If eventSender.Checked AndAlso optCal.Checked Then

            With Me

                .cmbEl1.Enabled = True
                .cmbEl2.Enabled = True
                .cmbEl3.Enabled = True
                .cmbEl4.Enabled = True
                .cmbEl5.Enabled = True
                .cmbEl6.Enabled = True
                .cmbN1.Enabled = True
                .cmbN2.Enabled = True
                .cmbN3.Enabled = True
                .cmbN4.Enabled = True
                .cmbN5.Enabled = True
                .cmbN6.Enabled = True
                ' The total box is locked against typing and given a matching back color; manual
                ' mode below reverses both.
                .txtTot.ReadOnly = True : .txtTot.BackColor = System.Drawing.ColorTranslator.FromOle(&H80000004)

            End With

        End If

    End Sub

    Private Sub optMan_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optMan.CheckedChanged
        If eventSender.Checked AndAlso optMan.Checked Then

            With Me

                .cmbEl1.Enabled = False
                .cmbEl2.Enabled = False
                .cmbEl3.Enabled = False
                .cmbEl4.Enabled = False
                .cmbEl5.Enabled = False
                .cmbEl6.Enabled = False
                .cmbN1.Enabled = False
                .cmbN2.Enabled = False
                .cmbN3.Enabled = False
                .cmbN4.Enabled = False
                .cmbN5.Enabled = False
                .cmbN6.Enabled = False
                ' Manual mode unlocks the total for typing while every element and count combo is
                ' disabled.
                .txtTot.ReadOnly = False : .txtTot.BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)


            End With

        End If

    End Sub

    ''' <summary>
    ''' Each Leave handler reruns its row's weight calculation when focus leaves the count combo, so
    ''' a count that is typed rather than picked from the list still updates that row's weight.
    ''' </summary>
    Private Sub cmbN1_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbN1.Leave
        cmbN1_SelectedIndexChanged(cmbN1, New System.EventArgs())
    End Sub

    Private Sub cmbN2_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbN2.Leave
        cmbN2_SelectedIndexChanged(cmbN2, New System.EventArgs())
    End Sub

    Private Sub cmbN3_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbN3.Leave
        cmbN3_SelectedIndexChanged(cmbN3, New System.EventArgs())
    End Sub

    Private Sub cmbN4_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbN4.Leave
        cmbN4_SelectedIndexChanged(cmbN4, New System.EventArgs())
    End Sub

    Private Sub cmbN5_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbN5.Leave
        cmbN5_SelectedIndexChanged(cmbN5, New System.EventArgs())
    End Sub

    Private Sub cmbN6_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbN6.Leave
        cmbN6_SelectedIndexChanged(cmbN6, New System.EventArgs())
    End Sub

    Private Sub cmbSConc_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbSConc.SelectedIndexChanged

        ' Only the texts "M" and "%" are acted on; any other text leaves the form as it is. Molar
        ' mode hides Frame1 and txtSG, renumbers the steps in the captions and sets the total to
        ' 1.
        If cmbSConc.Text = "M" Then

            Frame1.Visible = False
            txtSG.Visible = False
            Frame4.Text = "1. Stock Solution"
            Frame2.Text = "2. Required Solution"
            cmdCal.Text = "3. Calculate"
            txtTot.Text = "1"

        ElseIf cmbSConc.Text = "%" Then

            ' Nothing from molar mode is undone here directly; instead the Clear button's click
            ' handler is run with a fresh EventArgs, as if the button were clicked.
            Call cmdClear_Click(cmdClear, New System.EventArgs())

        End If

    End Sub

    Private Sub cmbN1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbN1.SelectedIndexChanged
        ' If the count text cannot become a Short (empty, non-numeric or above 32767), the
        ' assignment fails and execution resumes. cmbNo1 then keeps its default of 0, so a known
        ' element gives a weight of 0.
        On Error Resume Next

        Dim cmbNo1 As Short
        ' With Option Strict Off, the combo text is converted to a Short implicitly.
        cmbNo1 = cmbN1.Text

        ' Each case must match the full combo text exactly, including the two spaces after a
        ' one-letter symbol. Text that matches no case leaves txtWt1 unchanged.
        Select Case cmbEl1.Text


            Case "Al - Aluminium"
                txtWt1.Text = 26.98 * cmbNo1
            Case "A  - Argon"
                txtWt1.Text = 39.95 * cmbNo1
            Case "Ba - Barium"
                txtWt1.Text = 137.34 * cmbNo1
            Case "B  - Boron"
                txtWt1.Text = 10.81 * cmbNo1
            Case "Br - Bromine"
                txtWt1.Text = 79.91 * cmbNo1
            Case "Cd - Cadmium"
                txtWt1.Text = 112.4 * cmbNo1
            Case "Cs - Caesium"
                txtWt1.Text = 132.905 * cmbNo1
            Case "Ca - Calcium"
                txtWt1.Text = 40.08 * cmbNo1
            Case "C  - Carbon"
                ' For example, carbon with a count of 6 gives 12.011 × 6 = 72.066, which is
                ' written to txtWt1 as text.
                txtWt1.Text = 12.011 * cmbNo1
            Case "Cl - Chlorine"
                txtWt1.Text = 35.453 * cmbNo1
            Case "Cr - Chromium"
                txtWt1.Text = 51.996 * cmbNo1
            Case "Co - Cobalt"
                txtWt1.Text = 58.933 * cmbNo1
            Case "Cu - Copper"
                txtWt1.Text = 63.54 * cmbNo1
            Case "F  - Fluorine"
                txtWt1.Text = 18.998 * cmbNo1
            Case "H  - Hydrogen"
                txtWt1.Text = 1.008 * cmbNo1
            Case "I  - Iodine"
                txtWt1.Text = 126.904 * cmbNo1
            Case "Fe - Iron"
                txtWt1.Text = 55.847 * cmbNo1
            Case "Pb - Lead"
                txtWt1.Text = 207.19 * cmbNo1
            Case "Li - Lithium"
                txtWt1.Text = 6.939 * cmbNo1
            Case "Mg - Magnesium"
                txtWt1.Text = 24.312 * cmbNo1
            Case "Ni - Nickel"
                txtWt1.Text = 58.71 * cmbNo1
            Case "N  - Nitrogen"
                txtWt1.Text = 14.0R * cmbNo1
            Case "O  - Oxygen"
                txtWt1.Text = 16.0R * cmbNo1
            Case "P  - Phosphous"
                txtWt1.Text = 30.97 * cmbNo1
            Case "K  - Potassium"
                txtWt1.Text = 39.1 * cmbNo1
            Case "Si - Silicon"
                txtWt1.Text = 28.09 * cmbNo1
            Case "Ag - Silver"
                txtWt1.Text = 107.87 * cmbNo1
            Case "Na - Sodium"
                txtWt1.Text = 22.99 * cmbNo1
            Case "S  - Sulphur"
                txtWt1.Text = 32.064 * cmbNo1
            Case "Sn - Tin"
                txtWt1.Text = 118.69 * cmbNo1
            Case "W  - Tungsten"
                txtWt1.Text = 183.85 * cmbNo1
            Case "Zn - Zinc"
                txtWt1.Text = 65.37 * cmbNo1

        End Select
        ' Addwt runs after every count change, whether or not an element matched.
        Call Addwt()
    End Sub
    ''' <summary>
    ''' This is the row 2 counterpart of cmbN1_SelectedIndexChanged. It uses the same weight table,
    ''' conversion and error handling, but reads cmbEl2 and cmbN2 and writes to txtWt2.
    ''' </summary>
    Private Sub cmbN2_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbN2.SelectedIndexChanged
        On Error Resume Next

        Dim cmbNo2 As Short
        cmbNo2 = cmbN2.Text

        Select Case cmbEl2.Text


            Case "Al - Aluminium"
                txtWt2.Text = 26.98 * cmbNo2
            Case "A  - Argon"
                txtWt2.Text = 39.95 * cmbNo2
            Case "Ba - Barium"
                txtWt2.Text = 137.34 * cmbNo2
            Case "B  - Boron"
                txtWt2.Text = 10.81 * cmbNo2
            Case "Br - Bromine"
                txtWt2.Text = 79.91 * cmbNo2
            Case "Cd - Cadmium"
                txtWt2.Text = 112.4 * cmbNo2
            Case "Cs - Caesium"
                txtWt2.Text = 132.905 * cmbNo2
            Case "Ca - Calcium"
                txtWt2.Text = 40.08 * cmbNo2
            Case "C  - Carbon"
                txtWt2.Text = 12.011 * cmbNo2
            Case "Cl - Chlorine"
                txtWt2.Text = 35.453 * cmbNo2
            Case "Cr - Chromium"
                txtWt2.Text = 51.996 * cmbNo2
            Case "Co - Cobalt"
                txtWt2.Text = 58.933 * cmbNo2
            Case "Cu - Copper"
                txtWt2.Text = 63.54 * cmbNo2
            Case "F  - Fluorine"
                txtWt2.Text = 18.998 * cmbNo2
            Case "H  - Hydrogen"
                txtWt2.Text = 1.008 * cmbNo2
            Case "I  - Iodine"
                txtWt2.Text = 126.904 * cmbNo2
            Case "Fe - Iron"
                txtWt2.Text = 55.847 * cmbNo2
            Case "Pb - Lead"
                txtWt2.Text = 207.19 * cmbNo2
            Case "Li - Lithium"
                txtWt2.Text = 6.939 * cmbNo2
            Case "Mg - Magnesium"
                txtWt2.Text = 24.312 * cmbNo2
            Case "Ni - Nickel"
                txtWt2.Text = 58.71 * cmbNo2
            Case "N  - Nitrogen"
                ' The R suffix makes the nitrogen and oxygen literals Doubles. With a count of 2,
                ' oxygen gives 32.
                txtWt2.Text = 14.0R * cmbNo2
            Case "O  - Oxygen"
                txtWt2.Text = 16.0R * cmbNo2
            Case "P  - Phosphous"
                txtWt2.Text = 30.97 * cmbNo2
            Case "K  - Potassium"
                txtWt2.Text = 39.1 * cmbNo2
            Case "Si - Silicon"
                txtWt2.Text = 28.09 * cmbNo2
            Case "Ag - Silver"
                txtWt2.Text = 107.87 * cmbNo2
            Case "Na - Sodium"
                txtWt2.Text = 22.99 * cmbNo2
            Case "S  - Sulphur"
                txtWt2.Text = 32.064 * cmbNo2
            Case "Sn - Tin"
                txtWt2.Text = 118.69 * cmbNo2
            Case "W  - Tungsten"
                txtWt2.Text = 183.85 * cmbNo2
            Case "Zn - Zinc"
                txtWt2.Text = 65.37 * cmbNo2


        End Select


        ' Addwt is called here even when the element text matched no case and txtWt2 kept its
        ' earlier value.
        Call Addwt()
    End Sub
End Class
