Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmMain
	Inherits System.Windows.Forms.Form

Private Sub cmbHN6_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbHN6.SelectedIndexChanged
		' A count that cannot convert to Short leaves Number6 at 0 and execution continues. The
		' row weight then becomes 0 instead of showing an error, and Addhwt still runs.
		On Error Resume Next
		Dim Number6 As Short 'Declaring  Variable Number6 of type Short
		Dim Atomicw6 As Double 'Declaring  Variable Atomicw6 of type Double
		Number6 = CShort(cmbHN6.Text) 'Getting Number6 from cmbHN6
		' The element text must match a list entry exactly, including the two spaces after
		' one-letter symbols. With no match, txtHW6 keeps its earlier value.
		If cmbHE6.Text = "Al - Aluminium" Then
			Atomicw6 = 26.98 * Number6
			txtHW6.Text = CStr(Atomicw6)
		ElseIf cmbHE6.Text = "A  - Argon" Then 
			Atomicw6 = 39.95 * Number6
			txtHW6.Text = CStr(Atomicw6)
		ElseIf cmbHE6.Text = "Ba - Barium" Then 
			Atomicw6 = 137.34 * Number6
			txtHW6.Text = CStr(Atomicw6)
		ElseIf cmbHE6.Text = "B  - Boron" Then 
			Atomicw6 = 10.81 * Number6
			txtHW6.Text = CStr(Atomicw6)
		ElseIf cmbHE6.Text = "Br - Bromine" Then 
			Atomicw6 = 79.91 * Number6
			txtHW6.Text = CStr(Atomicw6)
		ElseIf cmbHE6.Text = "Cd - Cadmium" Then 
			Atomicw6 = 112.4 * Number6
			txtHW6.Text = CStr(Atomicw6)
		ElseIf cmbHE6.Text = "Cs - Caesium" Then 
			Atomicw6 = 132.905 * Number6
			txtHW6.Text = CStr(Atomicw6)
		ElseIf cmbHE6.Text = "Ca - Calcium" Then 
			Atomicw6 = 40.08 * Number6
			txtHW6.Text = CStr(Atomicw6)
		ElseIf cmbHE6.Text = "C  - Carbon" Then 
			Atomicw6 = 12.011 * Number6
			txtHW6.Text = CStr(Atomicw6)
		ElseIf cmbHE6.Text = "Cl - Chlorine" Then 
			Atomicw6 = 35.453 * Number6
			txtHW6.Text = CStr(Atomicw6)
		ElseIf cmbHE6.Text = "Cr - Chromium" Then 
			Atomicw6 = 51.996 * Number6
			txtHW6.Text = CStr(Atomicw6)
		ElseIf cmbHE6.Text = "Co - Cobalt" Then 
			Atomicw6 = 58.933 * Number6
			txtHW6.Text = CStr(Atomicw6)
		ElseIf cmbHE6.Text = "Cu - Copper" Then 
			Atomicw6 = 63.54 * Number6
			txtHW6.Text = CStr(Atomicw6)
		ElseIf cmbHE6.Text = "F  - Fluorine" Then 
			Atomicw6 = 18.998 * Number6
			txtHW6.Text = CStr(Atomicw6)
		ElseIf cmbHE6.Text = "H  - Hydrogen" Then 
			Atomicw6 = 1.008 * Number6
			txtHW6.Text = CStr(Atomicw6)
		ElseIf cmbHE6.Text = "I  - Iodine" Then 
			Atomicw6 = 126.904 * Number6
			txtHW6.Text = CStr(Atomicw6)
		ElseIf cmbHE6.Text = "Fe - Iron" Then 
			Atomicw6 = 55.847 * Number6
			txtHW6.Text = CStr(Atomicw6)
		ElseIf cmbHE6.Text = "Pb - Lead" Then 
			Atomicw6 = 207.19 * Number6
			txtHW6.Text = CStr(Atomicw6)
		ElseIf cmbHE6.Text = "Li - Lithium" Then 
			Atomicw6 = 6.939 * Number6
			txtHW6.Text = CStr(Atomicw6)
		ElseIf cmbHE6.Text = "Mg - Magnesium" Then 
			Atomicw6 = 24.312 * Number6
			txtHW6.Text = CStr(Atomicw6)
		ElseIf cmbHE6.Text = "Ni - Nickel" Then 
			Atomicw6 = 58.71 * Number6
			txtHW6.Text = CStr(Atomicw6)
		ElseIf cmbHE6.Text = "N  - Nitrogen" Then 
			Atomicw6 = 14 * Number6
			txtHW6.Text = CStr(Atomicw6)
		ElseIf cmbHE6.Text = "O  - Oxygen" Then 
			Atomicw6 = 16 * Number6
			txtHW6.Text = CStr(Atomicw6)
		ElseIf cmbHE6.Text = "P  - Phosphous" Then 
			Atomicw6 = 30.97 * Number6
			txtHW6.Text = CStr(Atomicw6)
		ElseIf cmbHE6.Text = "K  - Potassium" Then 
			Atomicw6 = 39.1 * Number6
			txtHW6.Text = CStr(Atomicw6)
		ElseIf cmbHE6.Text = "Si - Silicon" Then 
			Atomicw6 = 28.09 * Number6
			txtHW6.Text = CStr(Atomicw6)
		ElseIf cmbHE6.Text = "Ag - Silver" Then 
			Atomicw6 = 107.87 * Number6
			txtHW6.Text = CStr(Atomicw6)
		ElseIf cmbHE6.Text = "Na - Sodium" Then 
			Atomicw6 = 22.99 * Number6
			txtHW6.Text = CStr(Atomicw6)
		ElseIf cmbHE6.Text = "S  - Sulphur" Then 
			Atomicw6 = 32.064 * Number6
			txtHW6.Text = CStr(Atomicw6)
		ElseIf cmbHE6.Text = "Sn - Tin" Then 
			Atomicw6 = 118.69 * Number6
			txtHW6.Text = CStr(Atomicw6)
		ElseIf cmbHE6.Text = "W  - Tungsten" Then 
			Atomicw6 = 183.85 * Number6
			txtHW6.Text = CStr(Atomicw6)
		ElseIf cmbHE6.Text = "Zn - Zinc" Then 
			Atomicw6 = 65.37 * Number6
			txtHW6.Text = CStr(Atomicw6)
		End If
		' Rerun after every count change so txtHTot reflects all six rows.
		Addhwt()
	End Sub
	
	
	
	''' <summary>
	''' Sums the six row weights into txtHTot, the molecular weight that cmdHCal_Click reads.
	''' </summary>
	Private Sub Addhwt()
		Dim s1 As Double 'Declaring  s1 of type Double
		Dim s2 As Double 'Declaring  s2 of type Double
		Dim s3 As Double 'Declaring  s3 of type Double
		Dim s4 As Double 'Declaring  s4 of type Double
		Dim s5 As Double 'Declaring  s5 of type Double
		Dim s6 As Double 'Declaring  s6 of type Double
		' Empty rows count as zero, so unused rows do not block the sum.
		If txtHW1.Text = "" Then 'if the value is nothing
			s1 = 0 'then it becomes zero
		Else 'if s1 has some digit
			s1 = CDbl(txtHW1.Text) 'add the value
		End If 'end case (if statement)
		If txtHW2.Text = "" Then 'case declaration; change condition if necessary
			s2 = 0 'if the condition was met; do what follows
		Else
			s2 = CDbl(txtHW2.Text)
		End If 'end case (end if statement)
		If txtHW3.Text = "" Then 'case declaration; change condition if necessary
			s3 = 0 'if the condition was met; do what follows
		Else
			s3 = CDbl(txtHW3.Text)
		End If 'end case (end if statement)
		If txtHW4.Text = "" Then 'case declaration; change condition if necessary
			s4 = 0 'if the condition was met; do what follows
		Else
			s4 = CDbl(txtHW4.Text)
		End If 'end case (end if statement)
		If txtHW5.Text = "" Then 'case declaration; change condition if necessary
			s5 = 0 'if the condition was met; do what follows
		Else
			s5 = CDbl(txtHW5.Text)
		End If 'end case (end if statement)
		If txtHW6.Text = "" Then 'case declaration; change condition if necessary
			s6 = 0 'if the condition was met; do what follows
		Else
			s6 = CDbl(txtHW6.Text)
		End If 'end case (end if statement)
		' For example Cu 63.54, S 32.064 and four O at 16 give 159.604.
		txtHTot.Text = CStr(s1 + s2 + s3 + s4 + s5 + s6)
	End Sub
	
	''' <summary>
	''' Works out the grams of reagent for the requested strength and volume. It is Public and is
	''' also called directly from cmdHEg_Click.
	''' </summary>
	Public Sub cmdHCal_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdHCal.Click
		Dim MolWt As Double 'Declaring  Variable MolWt of type Double
		Dim ConS As Double 'Declaring  Variable ConS of type Double
		Dim WaterS As Double 'Declaring  Variable WaterS of type Double
		Dim WaterR As Double 'Declaring  Variable WaterR of type Double
		Dim Volume As Double 'Declaring  Variable Volume of type Double
		Dim ConR As Double 'Declaring  Variable ConR of type Double
		On Error GoTo InputError
		' Any empty or non-numeric box from here on raises error 13 before any output box changes.
		MolWt = CDbl(txtHTot.Text)
		ConS = CDbl(txtHCon1.Text)
		' 18.016 is the weight of one water molecule (2 x 1.008 + 16), multiplied by the number of
		' waters of hydration.
		WaterS = CDbl(txtHH1.Text) * 18.016
		ConR = CDbl(txtHCon2.Text)
		WaterR = CDbl(txtHH2.Text) * 18.016
		Volume = CDbl(txtHVol.Text)
		' grams = (weight + txtHH1 waters) x volume x percent/100 / ((weight + txtHH2 waters) x
		' stock strength/100). With weight 100, no water, 100 mL, 15 percent and strength 100
		' this gives 15.00. A zero strength or row total would give Infinity or NaN, so it raises
		' error 11 instead.
		If (MolWt + WaterR) * ConS = 0 Then Err.Raise(11)
		txtHResult.Text = VB6.Format(((MolWt + WaterS) * (Volume * (ConR / 100))) / ((MolWt + WaterR) * (ConS / 100)), "0.00")
		' Built from the box texts as typed, so the message repeats exactly what the user entered.
		txtHRes.Text = "To prepare " & txtHVol.Text & "mL of a " & txtHCon2.Text & " percent Solution of " & txtReag.Text & ", Measure " & txtHResult.Text & " grams of " & txtReag.Text & " and dilute up to " & txtHVol.Text & " mL with solvent."
		' Frame9 stays hidden until a calculation gets this far; cmdHCl_Click hides it again.
		Frame9.Visible = True
		' This three-line split is what cmdHPrnt_Click prints.
		txtH1.Text = "To prepare " & txtHVol.Text & "mL of a " & txtHCon2.Text & " percent Solution of " & txtReag.Text & ","
		txtH2.Text = "Measure " & txtHResult.Text & " grams of " & txtReag.Text & " and dilute up to " & txtHVol.Text
		txtH3.Text = "mL with solvent."
Exit Sub
InputError: 
		' Only errors 13 (type mismatch) and 11 (division by zero) show the message; any other
		' error ends the sub without one.
		If Err.Number = 13 Or Err.Number = 11 Then
			MsgBox("Please correctly fill in all required text boxes!", MsgBoxStyle.Critical, " Input Error!")
			Err.Clear()
			Exit Sub
		End If
	End Sub
	
	''' <summary>
	''' Restores the default inputs: strength 100, no water on either side, 15 percent and 100 mL.
	''' </summary>
	Private Sub cmdHCl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdHCl.Click
		cmbHE1.SelectedIndex = -1
		cmbHE2.SelectedIndex = -1
		cmbHE3.SelectedIndex = -1
		cmbHE4.SelectedIndex = -1
		cmbHE5.SelectedIndex = -1
		cmbHE6.SelectedIndex = -1
		cmbHN1.Text = ""
		cmbHN2.Text = ""
		cmbHN3.Text = ""
		cmbHN4.Text = ""
		cmbHN5.Text = ""
		cmbHN6.Text = ""
		txtReag.Text = ""
		txtName.Text = ""
		txtHCon1.Text = "100"
		txtHH1.Text = "0"
		txtHCon2.Text = "15"
		txtHH2.Text = "0"
		txtHVol.Text = "100"
		Frame9.Visible = False
		txtHTot.Text = ""
		txtHW1.Text = ""
		txtHW2.Text = ""
		txtHW3.Text = ""
		txtHW4.Text = ""
		txtHW5.Text = ""
		txtHW6.Text = ""
		opHY.Checked = True
	End Sub
	
	''' <summary>
	''' Clears the tab, then fills in a worked example and runs the calculation on it.
	''' </summary>
	Private Sub cmdHEg_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdHEg.Click
		cmdHCl_Click(cmdHCl, New System.EventArgs())
		opAN.Checked = True
		txtReag.Text = "CuSO4.2H20" 'Assigning CuSO4.2H20 to txtReag
		txtName.Text = "Copper Sulphate" 'Assigning Copper Sulphate to txtName
		cmbHE1.Text = "Cu - Copper" 'Assigning Cu - Copper to cmbHE1
		cmbHN1.Text = "1" 'Assigning 1 to cmbHN1
		' The handlers are called directly so each row weight and txtHTot are filled before
		' cmdHCal_Click reads them.
		cmbHN1_SelectedIndexChanged(cmbHN1, New System.EventArgs())
		cmbHE2.Text = "S  - Sulphur" 'Assigning S  - Sulphur to cmbHE2
		cmbHN2.Text = "1" 'Assigning 1 to cmbHN2
		cmbHN2_SelectedIndexChanged(cmbHN2, New System.EventArgs())
		cmbHE3.Text = "O  - Oxygen" 'Assigning O  - Oxygen to cmbHE3
		cmbHN3.Text = "4" 'Assigning 4 to cmbHN3
		' Set before the calculation so the denominator includes two waters.
		txtHH2.Text = "2" 'Assigning 2 to txtHH2
		opHY.Checked = True 'select the hydrated button
		cmbHN3_SelectedIndexChanged(cmbHN3, New System.EventArgs())
		cmdHCal_Click(cmdHCal, New System.EventArgs())
	End Sub
	
	Private Sub cmdHPrnt_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdHPrnt.Click
		Dim Printer As Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6.Printer 'Declaring variable Printer as the Printer object
		Printer = New Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6.Printer
		' The blank lines set the top margin before the heading.
		Printer.Print()
		Printer.Print()
		Printer.Print()
		Printer.FontBold = True 'switched FontBold property of Printer to True
		Printer.FontSize = 16 'Changing FontSize to 16
		Printer.Print(TAB(20), "Your Chemical Reagent Calculation")
		Printer.Print()
		Printer.Print()
		Printer.Print()
		Printer.FontSize = 12 'Changing FontSize to 12
		Printer.FontUnderline = True
		Printer.Print(TAB(10), "Instructions")
		Printer.FontUnderline = False
		Printer.FontBold = False
		Printer.Print()
		Printer.Print()
		Printer.Print()
		Printer.Print()
		' These lines are only filled by cmdHCal_Click; printing before a calculation prints them
		' empty.
		Printer.Print(TAB(15), txtH1.Text)
		Printer.Print(TAB(15), txtH2.Text)
		Printer.Print(TAB(15), txtH3.Text)
		Printer.Print()
		Printer.Print()
		Printer.Print()
		Printer.Print()
		Printer.Print()
		Printer.FontBold = True
		Printer.FontUnderline = True
		Printer.Print(TAB(10), "Label")
		Printer.FontUnderline = False
		Printer.Print()
		Printer.Print()
		Printer.Print(TAB(15), "Reagent:", SPC(2), txtName.Text)
		Printer.FontBold = False
		Printer.Print()
		Printer.Print(TAB(15), "Formula:", SPC(2), txtReag.Text)
		Printer.Print()
		Printer.Print(TAB(15), "Molarity:", SPC(2), txtMol.Text, SPC(1), "M")
		Printer.Print()
		' Prints the date at the moment of printing, not of the calculation.
		Printer.Print(TAB(15), "Date Prepared:", SPC(2), VB6.Format(Now, "dddd, d MMMM YYYY"))
		Printer.Print()
		' Nothing reaches the printer until EndDoc ends the document.
		Printer.EndDoc()
	End Sub
End Class
