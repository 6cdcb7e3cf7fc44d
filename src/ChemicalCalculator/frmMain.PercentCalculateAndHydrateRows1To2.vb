' Works out how much stock reagent a percentage solution needs, and builds element weights for the
' first two rows of a hydrate formula table. cmdConc_Click reads the stock %, G, the target amount
' and the target %. It then picks a w/w, w/v or v/v formula from the option buttons and writes the
' amount, one full instruction sentence in txtRWW, and the same sentence split over txtC1 to
' txtC3. Each row handler multiplies the atomic mass of the element chosen in cmbHE1 or cmbHE2 by
' the count in cmbHN1 or cmbHN2, writes the product to txtHW1 or txtHW2, and then calls Addhwt.
' Leaving a count box runs its row's handler again, so typed counts are handled as well as list
' picks. opAN sets txtHH2 to 0 and disables it, and opHY enables it again.
Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class frmMain
	Inherits System.Windows.Forms.Form

#Region "Concentration"
	''' <summary>
	''' If none of opWW, opWV or opVV is checked, no result box changes and no message appears.
	''' </summary>
	Private Sub cmdConc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdConc.Click

		' Every text box below is converted implicitly to Double. An empty or non-numeric entry
		' jumps to InputError before any result is written.
		On Error GoTo InputError

		Dim Amount As Double
		Dim ConR As Double
		Dim G As Double
		Dim ConS As Double

		ConS = txtSCon.Text
		' G is converted on every run, so an empty or non-numeric G box stops the w/w and w/v
		' cases too, even though they never use it.
		G = txtSSG.Text
		Amount = txtCVol.Text
		ConR = txtCCon.Text
		' A zero stock % would give Infinity or NaN, so it raises error 11 instead.
		If ConS = 0 Then Err.Raise(11)

		'Calculation begin
		If opWW.Checked = True Then
			' Grams of stock = target amount × target % ÷ stock %. For 100 g of 10% from a 98%
			' stock, this is 10 ÷ 0.98 = 10.204, shown as "10.20", which leaves 89.80 of solvent.
			txtCRes.Text = VB6.Format((Amount * (ConR / 100)) / (ConS / 100), "0.00")
			' This subtracts the rounded, formatted reagent amount rather than the exact one, so
			' the two amounts shown always add up to Amount. Only the w/w branch sets txtCSolv.
			txtCSolv.Text = VB6.Format(Amount - txtCRes.Text, "0.00")
			txtRWW.Text = "To prepare " & txtCVol.Text & " grams of a " & txtCCon.Text & " % w/w solution of " & txtReag.Text & " , Measure " & txtCRes.Text & " grams of " & txtReag.Text & " and mix with " & txtCSolv.Text & " grams of solvent."
			' The frame appears only after a branch finishes, so an input error before this point
			' leaves it as it was.
			fraCMeth.Visible = True

			' The txtRWW sentence is split into three boxes at fixed points, so any wording change
			' must be made in both places.
			txtC1.Text = "To prepare " & txtCVol.Text & " grams of a " & txtCCon.Text & " % w/w solution of " & txtReag.Text & " ,"
			txtC2.Text = "Measure " & txtCRes.Text & " grams of " & txtReag.Text & " and mix with " & txtCSolv.Text & " grams"
			txtC3.Text = "of solvent."
		ElseIf opWV.Checked = True Then
			' The w/v formula is the same as w/w: 100 mL of 5% from a 100% stock needs 5.00 g.
			' Dilution makes up the rest, so no solvent amount is worked out, and txtCSolv keeps
			' whatever it held before.
			txtCRes.Text = VB6.Format((Amount * (ConR / 100)) / (ConS / 100), "0.00")
			txtRWW.Text = "To prepare " & txtCVol.Text & " mL of a " & txtCCon.Text & " % w/v solution of " & txtReag.Text & " , Measure " & txtCRes.Text & " grams of " & txtReag.Text & " and dilute up to " & txtCVol.Text & " mL with solvent."
			fraCMeth.Visible = True

			txtC1.Text = "To prepare " & txtCVol.Text & " mL of a " & txtCCon.Text & " % w/v solution of " & txtReag.Text & " ,"
			txtC2.Text = "Measure " & txtCRes.Text & " grams of " & txtReag.Text & " and dilute up to " & txtCVol.Text & " mL"
			txtC3.Text = "with solvent."
		ElseIf opVV.Checked = True Then
			' Dividing the stock amount by G as well gives the result in mL of reagent.
			txtCRes.Text = VB6.Format((Amount * (ConR / 100)) / (G * (ConS / 100)), "0.00")
			' For 100 mL of 10% v/v from a 95% stock with G = 0.79, the result is 10 ÷ (0.79 ×
			' 0.95) = 13.32 mL.
			txtRWW.Text = "To prepare " & txtCVol.Text & " mL of a " & txtCCon.Text & " % v/v solution of " & txtReag.Text & " , Measure " & txtCRes.Text & " mL of " & txtReag.Text & " and dilute up to " & txtCVol.Text & " mL with solvent."
			fraCMeth.Visible = True

			txtC1.Text = "To prepare " & txtCVol.Text & " mL of a " & txtCCon.Text & " % v/v solution of " & txtReag.Text & " ,"
			txtC2.Text = "Measure " & txtCRes.Text & " mL of " & txtReag.Text & " and dilute up to " & txtCVol.Text & " mL"
			txtC3.Text = "with solvent."
		End If

' The success path also falls through to this label. Err.Number is then 0, so no message appears.
' Only error 13, a failed text-to-number conversion, and error 11, a zero stock %, are reported,
' and any other error ends the handler without a word.
InputError:
		'Error Message
		Select Case Err.Number
			' Error 11 is Visual Basic's division-by-zero number, raised on purpose above for a
			' zero stock %.
			Case 13, 11
				MsgBox(("Please correctly fill in all required text boxes!"), MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, " Input Error!")
				Err.Clear()
		End Select
	End Sub
#End Region
#Region "Hydrate Exit and About"

	''' <summary>
	''' End stops the program at once, without running any further form code.
	''' </summary>
	Private Sub cmdHCls_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdHCls.Click
		End
	End Sub

	Private Sub cmdHAbout_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdHAbout.Click
		' The form opens modeless through its default instance, so this form stays usable while it
		' is open.
		frmAbout.Show()
	End Sub
#End Region
#Region "Hydrate Solution"

	Private Sub opHY_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opHY.CheckedChanged
		' CheckedChanged fires on both check and uncheck, so the handler acts only when this
		' button becomes checked. eventSender.Checked is resolved late-bound.
		If eventSender.Checked Then
			If opHY.Checked = True Then txtHH2.Enabled = True
		End If
	End Sub

	Private Sub opAN_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opAN.CheckedChanged
		If eventSender.Checked Then
			If opAN.Checked = True Then
				' Zero is written before the box is disabled, so the disabled box holds 0 rather
				' than an earlier entry.
				txtHH2.Text = "0"
				txtHH2.Enabled = False
			End If
		End If
	End Sub

	Private Sub cmbHN1_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbHN1.Leave
		' A fresh EventArgs is passed so the selection handler runs again, and a count typed in by
		' hand updates the row weight.
		Call cmbHN1_SelectedIndexChanged(cmbHN1, New System.EventArgs())
	End Sub

	Private Sub cmbHN2_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbHN2.Leave
		Call cmbHN2_SelectedIndexChanged(cmbHN2, New System.EventArgs())
	End Sub

	Private Sub cmbHN3_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbHN3.Leave
		Call cmbHN3_SelectedIndexChanged(cmbHN3, New System.EventArgs())
	End Sub

	Private Sub cmbHN4_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbHN4.Leave
		Call cmbHN4_SelectedIndexChanged(cmbHN4, New System.EventArgs())
	End Sub

	Private Sub cmbHN5_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbHN5.Leave
		Call cmbHN5_SelectedIndexChanged(cmbHN5, New System.EventArgs())
	End Sub

	Private Sub cmbHN6_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbHN6.Leave
		Call cmbHN6_SelectedIndexChanged(cmbHN6, New System.EventArgs())
	End Sub

	''' <summary>
	''' Works out the row 1 weight from cmbHE1 and cmbHN1, and ignores every error it meets.
	''' </summary>
	Private Sub cmbHN1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbHN1.SelectedIndexChanged
		On Error Resume Next
		Dim X As Short
		Dim Y As Double
		' X is a Short, so a typed count is rounded to a whole number (2.5 becomes 2, 3.5 becomes
		' 4). Text that is not a number raises an error that Resume Next skips, which leaves X at
		' 0 and makes the matched weight 0.
		X = cmbHN1.Text


		' Each branch multiplies the element's atomic mass by X, so 2 of Hydrogen gives 1.008 × 2
		' = 2.016. The match needs the exact list text, padding spaces included, and an element
		' that is not listed leaves txtHW1 unchanged.
		If cmbHE1.Text = "Al - Aluminium" Then
			Y = 26.98 * X
			txtHW1.Text = Y
		ElseIf cmbHE1.Text = "A  - Argon" Then
			Y = 39.95 * X
			txtHW1.Text = Y
		ElseIf cmbHE1.Text = "Ba - Barium" Then
			Y = 137.34 * X
			txtHW1.Text = Y
		ElseIf cmbHE1.Text = "B  - Boron" Then
			Y = 10.81 * X
			txtHW1.Text = Y
		ElseIf cmbHE1.Text = "Br - Bromine" Then
			Y = 79.91 * X
			txtHW1.Text = Y
		ElseIf cmbHE1.Text = "Cd - Cadmium" Then
			Y = 112.4 * X
			txtHW1.Text = Y
		ElseIf cmbHE1.Text = "Cs - Caesium" Then
			Y = 132.905 * X
			txtHW1.Text = Y
		ElseIf cmbHE1.Text = "Ca - Calcium" Then
			Y = 40.08 * X
			txtHW1.Text = Y
		ElseIf cmbHE1.Text = "C  - Carbon" Then
			Y = 12.011 * X
			txtHW1.Text = Y
		ElseIf cmbHE1.Text = "Cl - Chlorine" Then
			Y = 35.453 * X
			txtHW1.Text = Y
		ElseIf cmbHE1.Text = "Cr - Chromium" Then
			Y = 51.996 * X
			txtHW1.Text = Y
		ElseIf cmbHE1.Text = "Co - Cobalt" Then
			Y = 58.933 * X
			txtHW1.Text = Y
		ElseIf cmbHE1.Text = "Cu - Copper" Then
			Y = 63.54 * X
			txtHW1.Text = Y
		ElseIf cmbHE1.Text = "F  - Fluorine" Then
			Y = 18.998 * X
			txtHW1.Text = Y
		ElseIf cmbHE1.Text = "H  - Hydrogen" Then
			Y = 1.008 * X
			txtHW1.Text = Y
		ElseIf cmbHE1.Text = "I  - Iodine" Then
			Y = 126.904 * X
			txtHW1.Text = Y
		ElseIf cmbHE1.Text = "Fe - Iron" Then
			Y = 55.847 * X
			txtHW1.Text = Y
		ElseIf cmbHE1.Text = "Pb - Lead" Then
			Y = 207.19 * X
			txtHW1.Text = Y
		ElseIf cmbHE1.Text = "Li - Lithium" Then
			Y = 6.939 * X
			txtHW1.Text = Y
		ElseIf cmbHE1.Text = "Mg - Magnesium" Then
			Y = 24.312 * X
			txtHW1.Text = Y
		ElseIf cmbHE1.Text = "Ni - Nickel" Then
			Y = 58.71 * X
			txtHW1.Text = Y
		ElseIf cmbHE1.Text = "N  - Nitrogen" Then
			Y = 14 * X
			txtHW1.Text = Y
		ElseIf cmbHE1.Text = "O  - Oxygen" Then
			Y = 16 * X
			txtHW1.Text = Y
		ElseIf cmbHE1.Text = "P  - Phosphous" Then
			Y = 30.97 * X
			txtHW1.Text = Y
		ElseIf cmbHE1.Text = "K  - Potassium" Then
			Y = 39.1 * X
			txtHW1.Text = Y
		ElseIf cmbHE1.Text = "Si - Silicon" Then
			Y = 28.09 * X
			txtHW1.Text = Y
		ElseIf cmbHE1.Text = "Ag - Silver" Then
			Y = 107.87 * X
			txtHW1.Text = Y
		ElseIf cmbHE1.Text = "Na - Sodium" Then
			Y = 22.99 * X
			txtHW1.Text = Y
		ElseIf cmbHE1.Text = "S  - Sulphur" Then
			Y = 32.064 * X
			txtHW1.Text = Y
		ElseIf cmbHE1.Text = "Sn - Tin" Then
			Y = 118.69 * X
			txtHW1.Text = Y
		ElseIf cmbHE1.Text = "W  - Tungsten" Then
			Y = 183.85 * X
			txtHW1.Text = Y
		ElseIf cmbHE1.Text = "Zn - Zinc" Then
			Y = 65.37 * X
			txtHW1.Text = Y
		End If
		' Addhwt runs every time, whether or not a branch matched, and also after a failed count
		' conversion.
		Addhwt()
	End Sub

	''' <summary>
	''' Does the same lookup as row 1, reading cmbHN2 and cmbHE2 and writing txtHW2. A change to any
	''' mass or element label must be made in both handlers to keep the rows in step.
	''' </summary>
	Private Sub cmbHN2_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbHN2.SelectedIndexChanged
		On Error Resume Next
		Dim X As Short
		Dim Y As Double
		X = cmbHN2.Text

		If cmbHE2.Text = "Al - Aluminium" Then
			Y = 26.98 * X
			txtHW2.Text = Y
		ElseIf cmbHE2.Text = "A  - Argon" Then
			Y = 39.95 * X
			txtHW2.Text = Y
		ElseIf cmbHE2.Text = "Ba - Barium" Then
			Y = 137.34 * X
			txtHW2.Text = Y
		ElseIf cmbHE2.Text = "B  - Boron" Then
			Y = 10.81 * X
			txtHW2.Text = Y
		ElseIf cmbHE2.Text = "Br - Bromine" Then
			Y = 79.91 * X
			txtHW2.Text = Y
		ElseIf cmbHE2.Text = "Cd - Cadmium" Then
			Y = 112.4 * X
			txtHW2.Text = Y
		ElseIf cmbHE2.Text = "Cs - Caesium" Then
			Y = 132.905 * X
			txtHW2.Text = Y
		ElseIf cmbHE2.Text = "Ca - Calcium" Then
			Y = 40.08 * X
			txtHW2.Text = Y
		ElseIf cmbHE2.Text = "C  - Carbon" Then
			Y = 12.011 * X
			txtHW2.Text = Y
		ElseIf cmbHE2.Text = "Cl - Chlorine" Then
			Y = 35.453 * X
			txtHW2.Text = Y
		ElseIf cmbHE2.Text = "Cr - Chromium" Then
			Y = 51.996 * X
			txtHW2.Text = Y
		ElseIf cmbHE2.Text = "Co - Cobalt" Then
			Y = 58.933 * X
			txtHW2.Text = Y
		ElseIf cmbHE2.Text = "Cu - Copper" Then
			Y = 63.54 * X
			txtHW2.Text = Y
		ElseIf cmbHE2.Text = "F  - Fluorine" Then
			Y = 18.998 * X
			txtHW2.Text = Y
		ElseIf cmbHE2.Text = "H  - Hydrogen" Then
			Y = 1.008 * X
			txtHW2.Text = Y
		ElseIf cmbHE2.Text = "I  - Iodine" Then
			Y = 126.904 * X
			txtHW2.Text = Y
		ElseIf cmbHE2.Text = "Fe - Iron" Then
			Y = 55.847 * X
			txtHW2.Text = Y
		ElseIf cmbHE2.Text = "Pb - Lead" Then
			Y = 207.19 * X
			txtHW2.Text = Y
		ElseIf cmbHE2.Text = "Li - Lithium" Then
			Y = 6.939 * X
			txtHW2.Text = Y
		ElseIf cmbHE2.Text = "Mg - Magnesium" Then
			Y = 24.312 * X
			txtHW2.Text = Y
		ElseIf cmbHE2.Text = "Ni - Nickel" Then
			Y = 58.71 * X
			txtHW2.Text = Y
		ElseIf cmbHE2.Text = "N  - Nitrogen" Then
			Y = 14 * X
			txtHW2.Text = Y
		ElseIf cmbHE2.Text = "O  - Oxygen" Then
			Y = 16 * X
			txtHW2.Text = Y
		ElseIf cmbHE2.Text = "P  - Phosphous" Then
			Y = 30.97 * X
			txtHW2.Text = Y
		ElseIf cmbHE2.Text = "K  - Potassium" Then
			Y = 39.1 * X
			txtHW2.Text = Y
		ElseIf cmbHE2.Text = "Si - Silicon" Then
			Y = 28.09 * X
			txtHW2.Text = Y
		ElseIf cmbHE2.Text = "Ag - Silver" Then
			Y = 107.87 * X
			txtHW2.Text = Y
		ElseIf cmbHE2.Text = "Na - Sodium" Then
			Y = 22.99 * X
			txtHW2.Text = Y
		ElseIf cmbHE2.Text = "S  - Sulphur" Then
			Y = 32.064 * X
			txtHW2.Text = Y
		ElseIf cmbHE2.Text = "Sn - Tin" Then
			Y = 118.69 * X
			txtHW2.Text = Y
		ElseIf cmbHE2.Text = "W  - Tungsten" Then
			Y = 183.85 * X
			txtHW2.Text = Y
		ElseIf cmbHE2.Text = "Zn - Zinc" Then
			Y = 65.37 * X
			txtHW2.Text = Y
		End If
		Addhwt()
	End Sub
#End Region
End Class
