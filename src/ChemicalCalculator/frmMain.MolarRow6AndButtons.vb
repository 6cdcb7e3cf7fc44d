' Handles the form's molar-solution workflow for the sixth formula row, its buttons, and the
' concentration tab's reset, example, print and unit options. Choosing an atom count in row 6
' writes that row's weight into txtWt6, and Addwt then totals all six weight boxes into txtTot.
' cmdCal_Click reads txtTot together with the molarity, volume, SG and concentration boxes, writes
' the amount to measure, and fills the description boxes txtD1 to txtD3. cmdPrint_Click prints
' those boxes, so a calculation must run before printing. The concentration tab keeps its own
' state: the option buttons set the unit labels that its printout uses.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class frmMain
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Recomputes row 6's weight as the element's atomic weight times the chosen count. For
	''' example, "C  - Carbon" with a count of 2 gives 24.022. The element text must match exactly,
	''' including the two spaces after one-letter symbols. If no branch matches, txtWt6 keeps its
	''' old value, but the total is still refreshed.
	''' </summary>
	Private Sub cmbN6_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbN6.SelectedIndexChanged
		' A blank or non-numeric count makes CShort fail. The error is skipped, num stays 0, and a
		' matched element then shows a weight of 0. An error raised inside Addwt is also absorbed
		' here, which leaves txtTot unchanged.
		On Error Resume Next
		Dim num As Short
		num = CShort(cmbN6.Text)
		Dim elementWt As Double
		If cmbEl6.Text = "Al - Aluminium" Then
			elementWt = 26.98 * num
			txtWt6.Text = CStr(elementWt)
		ElseIf cmbEl6.Text = "A  - Argon" Then
			elementWt = 39.95 * num
			txtWt6.Text = CStr(elementWt)
		ElseIf cmbEl6.Text = "Ba - Barium" Then
			elementWt = 137.34 * num
			txtWt6.Text = CStr(elementWt)
		ElseIf cmbEl6.Text = "B  - Boron" Then
			elementWt = 10.81 * num
			txtWt6.Text = CStr(elementWt)
		ElseIf cmbEl6.Text = "Br - Bromine" Then
			elementWt = 79.91 * num
			txtWt6.Text = CStr(elementWt)
		ElseIf cmbEl6.Text = "Cd - Cadmium" Then
			elementWt = 112.4 * num
			txtWt6.Text = CStr(elementWt)
		ElseIf cmbEl6.Text = "Cs - Caesium" Then
			elementWt = 132.905 * num
			txtWt6.Text = CStr(elementWt)
		ElseIf cmbEl6.Text = "Ca - Calcium" Then
			elementWt = 40.08 * num
			txtWt6.Text = CStr(elementWt)
		ElseIf cmbEl6.Text = "C  - Carbon" Then
			elementWt = 12.011 * num
			txtWt6.Text = CStr(elementWt)
		ElseIf cmbEl6.Text = "Cl - Chlorine" Then
			elementWt = 35.453 * num
			txtWt6.Text = CStr(elementWt)
		ElseIf cmbEl6.Text = "Cr - Chromium" Then
			elementWt = 51.996 * num
			txtWt6.Text = CStr(elementWt)
		ElseIf cmbEl6.Text = "Co - Cobalt" Then
			elementWt = 58.933 * num
			txtWt6.Text = CStr(elementWt)
		ElseIf cmbEl6.Text = "Cu - Copper" Then
			elementWt = 63.54 * num
			txtWt6.Text = CStr(elementWt)
		ElseIf cmbEl6.Text = "F  - Fluorine" Then
			elementWt = 18.998 * num
			txtWt6.Text = CStr(elementWt)
		ElseIf cmbEl6.Text = "H  - Hydrogen" Then
			elementWt = 1.008 * num
			txtWt6.Text = CStr(elementWt)
		ElseIf cmbEl6.Text = "I  - Iodine" Then
			elementWt = 126.904 * num
			txtWt6.Text = CStr(elementWt)
		ElseIf cmbEl6.Text = "Fe - Iron" Then
			elementWt = 55.847 * num
			txtWt6.Text = CStr(elementWt)
		ElseIf cmbEl6.Text = "Pb - Lead" Then
			elementWt = 207.19 * num
			txtWt6.Text = CStr(elementWt)
		ElseIf cmbEl6.Text = "Li - Lithium" Then
			elementWt = 6.939 * num
			txtWt6.Text = CStr(elementWt)
		ElseIf cmbEl6.Text = "Mg - Magnesium" Then
			elementWt = 24.312 * num
			txtWt6.Text = CStr(elementWt)
		ElseIf cmbEl6.Text = "Ni - Nickel" Then
			elementWt = 58.71 * num
			txtWt6.Text = CStr(elementWt)
		ElseIf cmbEl6.Text = "N  - Nitrogen" Then
			elementWt = 14.0 * num
			txtWt6.Text = CStr(elementWt)
		ElseIf cmbEl6.Text = "O  - Oxygen" Then
			elementWt = 16.0 * num
			txtWt6.Text = CStr(elementWt)
		ElseIf cmbEl6.Text = "P  - Phosphous" Then
			elementWt = 30.97 * num
			txtWt6.Text = CStr(elementWt)
		ElseIf cmbEl6.Text = "K  - Potassium" Then
			elementWt = 39.1 * num
			txtWt6.Text = CStr(elementWt)
		ElseIf cmbEl6.Text = "Si - Silicon" Then
			elementWt = 28.09 * num
			txtWt6.Text = CStr(elementWt)
		ElseIf cmbEl6.Text = "Ag - Silver" Then
			elementWt = 107.87 * num
			txtWt6.Text = CStr(elementWt)
		ElseIf cmbEl6.Text = "Na - Sodium" Then
			elementWt = 22.99 * num
			txtWt6.Text = CStr(elementWt)
		ElseIf cmbEl6.Text = "S  - Sulphur" Then
			elementWt = 32.064 * num
			txtWt6.Text = CStr(elementWt)
		ElseIf cmbEl6.Text = "Sn - Tin" Then
			elementWt = 118.69 * num
			txtWt6.Text = CStr(elementWt)
		ElseIf cmbEl6.Text = "W  - Tungsten" Then
			elementWt = 183.85 * num
			txtWt6.Text = CStr(elementWt)
		ElseIf cmbEl6.Text = "Zn - Zinc" Then
			elementWt = 65.37 * num
			txtWt6.Text = CStr(elementWt)
		End If
		
		Addwt()
	End Sub
	
	''' <summary>
	''' Adds up the six row weights to give the formula weight that cmdCal_Click reads from txtTot.
	''' An empty box counts as 0, but non-numeric text makes CDbl throw to the caller. For the H2SO4
	''' example the sum is 2.016 + 32.064 + 64 = 98.08.
	''' </summary>
	Private Sub Addwt()
		Dim wt1, wt2, wt3, wt4, wt5, wt6 As Double
		Dim total As Double
		
		If txtWt1.Text = "" Then
			wt1 = 0
		Else
			wt1 = CDbl(txtWt1.Text)
		End If
		
		If txtWt2.Text = "" Then
			wt2 = 0
		Else
			wt2 = CDbl(txtWt2.Text)
		End If
		
		If txtWt3.Text = "" Then
			wt3 = 0
		Else
			wt3 = CDbl(txtWt3.Text)
		End If
		
		If txtWt4.Text = "" Then
			wt4 = 0
		Else
			wt4 = CDbl(txtWt4.Text)
		End If
		
		If txtWt5.Text = "" Then
			wt5 = 0
		Else
			wt5 = CDbl(txtWt5.Text)
		End If
		
		If txtWt6.Text = "" Then
			wt6 = 0
		Else
			wt6 = CDbl(txtWt6.Text)
		End If
		
		total = wt1 + wt2 + wt3 + wt4 + wt5 + wt6
		txtTot.Text = CStr(total)
	End Sub
	
	Public Sub cmdCal_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCal.Click
		' Execution reaches the handler label on success too, where Err.Number is 0 and nothing is
		' shown. Only error 13, from a blank or non-numeric box, and error 11, from a zero
		' concentration, get a message, and the result and description keep their previous text.
		' A zero SG raises no error, because Double division gives infinity instead of throwing.
		On Error GoTo InputError
		Dim mwt, mol, vol, sg, con As Double
		
		mwt = CDbl(txtTot.Text)
		mol = CDbl(txtMol.Text)
		vol = CDbl(txtVol.Text)
		sg = CDbl(txtSG.Text)
		con = CDbl(txtConc.Text)
		If con = 0 Then Err.Raise(11)
		
		' In "%" mode the stock amount is formula weight × molarity × litres ÷ (purity fraction ×
		' SG). For the example: 98.08 × 0.5 × 1 ÷ (0.9807 × 1.84) = 27.18.
		If cmbSConc.Text = "%" Then
			txtResult.Text = VB6.Format(mwt * mol * vol / ((con / 100) * sg), "0.00")
		ElseIf cmbSConc.Text = "M" Then
			txtResult.Text = VB6.Format(mol * vol / con * 1000, "0.00")
		End If
		
		' The description embeds txtResult's text, so it has to follow the result assignment.
		txtDesc.Text = "To prepare " & txtVol.Text & "L of a " & txtMol.Text & " Molar Solution of " & txtReag.Text & ", Measure " & txtResult.Text & " grams or mLs of " & txtReag.Text & " and dilute up to " & txtVol.Text & " Litre(s) with solvent."
		fraResult.Visible = True
		
		' These three boxes hold the same sentence split into lines, and they are what
		' cmdPrint_Click prints.
		txtD1.Text = "To prepare " & txtVol.Text & "L of a " & txtMol.Text & " Molar Solution of " & txtReag.Text & ","
		txtD2.Text = "Measure " & txtResult.Text & " grams or mLs of " & txtReag.Text & " and dilute up to " & txtVol.Text
		txtD3.Text = "Litre(s) with solvent."
		
InputError:
		If Err.Number = 13 Or Err.Number = 11 Then
			MsgBox("Please correctly fill in all required text boxes!", MsgBoxStyle.Critical, " Input Error!")
			Err.Clear()
		End If
	End Sub
	
	''' <summary>
	''' Resets the molar tab to its defaults: 1 M, 1 L, SG 1.00, 100 % in "%" mode. It also hides
	''' the result frame and restores the step captions. cmdExample_Click relies on it to start from
	''' a known state.
	''' </summary>
	Private Sub cmdClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClear.Click
		cmbEl1.SelectedIndex = -1
		cmbEl2.SelectedIndex = -1
		cmbEl3.SelectedIndex = -1
		cmbEl4.SelectedIndex = -1
		cmbEl5.SelectedIndex = -1
		cmbEl6.SelectedIndex = -1
		cmbN1.Text = ""
		cmbN2.Text = ""
		cmbN3.Text = ""
		cmbN4.Text = ""
		cmbN5.Text = ""
		cmbN6.Text = ""
		txtReag.Text = ""
		txtName.Text = ""
		txtTot.Text = ""
		txtWt1.Text = ""
		txtWt2.Text = ""
		txtWt3.Text = ""
		txtWt4.Text = ""
		txtWt5.Text = ""
		txtWt6.Text = ""
		txtMol.Text = "1"
		txtVol.Text = "1"
		txtSG.Text = "1.00"
		txtConc.Text = "100"
		Frame1.Visible = True
		fraResult.Visible = False
		txtSG.Visible = True
		cmbSConc.Text = "%"
		Frame4.Text = "2. Stock Solution"
		Frame2.Text = "3. Required Solution"
		cmdCal.Text = "4. Calculate"
	End Sub
	
	''' <summary>
	''' End stops the whole application at once rather than closing just this form.
	''' </summary>
	Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
		End
	End Sub
	
	''' <summary>
	''' Loads the H2SO4 example: it clears the form, fills three formula rows, and then calculates.
	''' Each row's count handler is called directly after its element and count are set, instead of
	''' depending on a Text change to raise the event. Row 3's handler runs last, after molarity,
	''' purity and SG are entered, and cmdCal_Click then works from the completed total.
	''' </summary>
	Private Sub cmdExample_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExample.Click
		cmdClear_Click(cmdClear, New System.EventArgs())
		txtReag.Text = "H2SO4"
		txtName.Text = "Sulphuric Acid"
		cmbEl1.Text = "H  - Hydrogen"
		cmbN1.Text = "2"
		cmbN1_SelectedIndexChanged(cmbN1, New System.EventArgs())
		cmbEl2.Text = "S  - Sulphur"
		cmbN2.Text = "1"
		cmbN2_SelectedIndexChanged(cmbN2, New System.EventArgs())
		cmbEl3.Text = "O  - Oxygen"
		cmbN3.Text = "4"
		txtMol.Text = "0.5"
		txtConc.Text = "98.07"
		txtSG.Text = "1.84"
		cmbN3_SelectedIndexChanged(cmbN3, New System.EventArgs())
		cmdCal_Click(cmdCal, New System.EventArgs())
	End Sub
	
	Private Sub cmdAbout_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAbout.Click
		frmAbout.Show()
	End Sub
	
	''' <summary>
	''' Builds a new printer object on each click and prints a heading, the txtD1 to txtD3
	''' instructions, and a label block. TAB moves to a column and SPC inserts spaces. The page goes
	''' to the printer only at EndDoc.
	''' </summary>
	Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
		Dim Printer As New Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6.Printer
		With Printer
			.Print()
			.Print()
			.Print()
			.Print()
			.FontBold = True
			.FontSize = 16
			.Print(TAB(20), "Your Chemical Reagent Calculation")
			.Print()
			.Print()
			.Print()
			.FontSize = 12
			.FontUnderline = True
			.Print(TAB(10), "Instructions")
			.FontUnderline = False
			.FontBold = False
			.Print()
			.Print()
			.Print()
			.Print()
			.Print(TAB(15), txtD1.Text)
			.Print(TAB(15), txtD2.Text)
			.Print(TAB(15), txtD3.Text)
			.Print()
			.Print()
			.Print()
			.Print()
			.Print()
			.FontBold = True
			.FontUnderline = True
			.Print(TAB(10), "Label")
			.FontUnderline = False
			.Print()
			.Print()
			.Print(TAB(15), "Reagent:", SPC(2), txtName.Text)
			.FontBold = False
			.Print()
			.Print(TAB(15), "Formula:", SPC(2), txtReag.Text)
			.Print()
			.Print(TAB(15), "Molarity:", txtMol.Text, SPC(1), " M")
			.Print()
			' Stamps the print time as the preparation date, using a VB6-style format pattern.
			.Print(TAB(15), "Date Prepared: ", SPC(2), VB6.Format(Now, "dddd, d MMMM YYYY"))
			.Print()
			.EndDoc()
		End With
	End Sub
	
	Private Sub cmdClose2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose2.Click
		End
	End Sub
	
	Private Sub cmdAbout2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAbout2.Click
		frmAbout.Show()
	End Sub
	
	''' <summary>
	''' Restores the concentration tab's defaults (100 % stock, SG 1.00, 100 in the volume box, 15 %
	''' target) and hides fraCMeth.
	''' </summary>
	Private Sub cmdClearCon_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClearCon.Click
		txtReag.Text = ""
		txtName.Text = ""
		fraCMeth.Visible = False
		txtSCon.Text = "100"
		txtSSG.Text = "1.00"
		txtCVol.Text = "100"
		txtCCon.Text = "15"
	End Sub
	
	''' <summary>
	''' Selects w/v before setting the volume, because checking opWV runs its handler, which resets
	''' txtCVol to "100". Putting the "600" assignment first would let it be overwritten. The
	''' handler then calls cmdConc_Click with these inputs.
	''' </summary>
	Private Sub cmdEgConc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdEgConc.Click
		txtReag.Text = "NaCl"
		txtName.Text = "Sodium Chloride"
		opWV.Checked = True
		txtSCon.Text = "98"
		txtCCon.Text = "20"
		txtCVol.Text = "600"
		cmdConc_Click(cmdConc, New System.EventArgs())
	End Sub
	
	''' <summary>
	''' Mirrors cmdPrint_Click but prints the txtC1 to txtC3 lines. The label line shows the target
	''' concentration followed by Label20's unit text, which the option handlers set.
	''' </summary>
	Private Sub cmdPrnC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPrnC.Click
		Dim Printer As New Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6.Printer
		With Printer
			.Print()
			.Print()
			.Print()
			.FontBold = True
			.FontSize = 16
			.Print(TAB(20), "Your Chemical Reagent Calculation")
			.Print()
			.Print()
			.Print()
			.FontSize = 12
			.FontUnderline = True
			.Print(TAB(10), "Instructions")
			.FontUnderline = False
			.FontBold = False
			.Print()
			.Print()
			.Print()
			.Print()
			.Print(TAB(15), txtC1.Text)
			.Print(TAB(15), txtC2.Text)
			.Print(TAB(15), txtC3.Text)
			.Print()
			.Print()
			.Print()
			.Print()
			.Print()
			.FontBold = True
			.FontUnderline = True
			.Print(TAB(10), "Label")
			.FontUnderline = False
			.Print()
			.Print()
			.Print(TAB(15), "Reagent:", SPC(2), txtName.Text)
			.FontBold = False
			.Print()
			.Print(TAB(15), "Formula:", SPC(2), txtReag.Text)
			.Print()
			' Label20 holds "% w/w", "% w/v" or "% v/v" only after one of the option buttons has
			' been checked.
			.Print(TAB(15), "Concentration:", SPC(2), txtCCon.Text, SPC(1), Label20.Text)
			.Print()
			.Print(TAB(15), "Date Prepared:", SPC(2), VB6.Format(Now, "dddd, d MMMM YYYY"))
			.Print()
			.EndDoc()
		End With
	End Sub
	
	''' <summary>
	''' CheckedChanged fires for the button losing its check as well as the one gaining it, so the
	''' Checked test lets only the newly selected option act. The late-bound eventSender.Checked
	''' compiles only because Option Strict is Off. Choosing w/w sets the amount unit to grams and
	''' resets the volume box to 100.
	''' </summary>
	Private Sub opWW_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opWW.CheckedChanged
		If eventSender.Checked Then
			If opWW.Checked Then
				Frame3.Visible = True
				Label20.Text = "% w/w"
				txtCVol.Text = "100"
				Label18.Text = "grams"
			End If
		End If
	End Sub
	
	''' <summary>
	''' Choosing w/v shows mL as the unit and, like the other options, resets the volume box to 100,
	''' discarding any value entered before.
	''' </summary>
	Private Sub opWV_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opWV.CheckedChanged
		If eventSender.Checked Then
			If opWV.Checked Then
				Frame3.Visible = True
				Label20.Text = "% w/v"
				txtCVol.Text = "100"
				Label18.Text = "mL"
			End If
		End If
	End Sub
	
	''' <summary>
	''' Choosing v/v also uses mL and resets the volume box to 100. The three option handlers differ
	''' only in the unit texts they set.
	''' </summary>
	Private Sub opVV_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opVV.CheckedChanged
		If eventSender.Checked Then
			If opVV.Checked Then
				Frame3.Visible = True
				Label20.Text = "% v/v"
				txtCVol.Text = "100"
				Label18.Text = "mL"
			End If
		End If
	End Sub
End Class
