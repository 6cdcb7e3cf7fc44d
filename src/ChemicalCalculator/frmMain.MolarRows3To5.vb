' Rows 3 to 5 of a formula builder each turn an element choice and an atom count into that row's
' share of the molar mass. Each handler reads its row's count combo box, picks the matching
' hard-coded atomic weight by comparing the element combo box text against fixed strings, and
' writes weight times count into the row's weight text box. Each handler touches only its own
' cmbN, cmbEl and txtWt controls, then calls Addwt. Option Strict Off is needed because the
' handlers assign combo text to a Short and a Double to a Text property by implicit conversion.
Option Strict Off
Option Explicit On
Partial Friend Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs only when the count selection of row 3 changes, so picking a new element in cmbEl3 does
    ''' not refresh txtWt3 through this handler.
    ''' </summary>
    Private Sub cmbN3_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbN3.SelectedIndexChanged
        Dim X As Double
        ' N is a 16-bit integer, so counts above 32767 overflow, and text with a fractional part
        ' is rounded to a whole number during conversion.
        Dim N As Short


        ' Any conversion failure skips the failing statement and carries on, so empty or
        ' non-numeric count text leaves N at its initial 0, and a matched element then yields a
        ' weight of 0.
        On Error Resume Next
        ' The implicit conversion from String to Short is the step most likely to raise, and it is
        ' covered by the Resume Next above.
        N = cmbN3.Text
        ' The comparisons are exact and case-sensitive, including the two spaces after
        ' single-letter symbols such as "C  - Carbon" and the spelling "Phosphous", so the combo
        ' box items must match these strings character for character. Text that matches no branch
        ' leaves txtWt3 holding its previous value.
        If cmbEl3.Text = "Al - Aluminium" Then
            X = 26.98 * N
            ' The Double is turned into text using the current culture, so the decimal separator
            ' may be a comma. For example, Hydrogen with a count of 2 gives 1.008 * 2 = 2.016.
            txtWt3.Text = X
        ElseIf cmbEl3.Text = "A  - Argon" Then 
            X = 39.95 * N
            txtWt3.Text = X
        ElseIf cmbEl3.Text = "Ba - Barium" Then 
            X = 137.34 * N
            txtWt3.Text = X
        ElseIf cmbEl3.Text = "B  - Boron" Then 
            X = 10.81 * N
            txtWt3.Text = X
        ElseIf cmbEl3.Text = "Br - Bromine" Then 
            X = 79.91 * N
            txtWt3.Text = X
        ElseIf cmbEl3.Text = "Cd - Cadmium" Then 
            X = 112.4 * N
            txtWt3.Text = X
        ElseIf cmbEl3.Text = "Cs - Caesium" Then 
            X = 132.905 * N
            txtWt3.Text = X
        ElseIf cmbEl3.Text = "Ca - Calcium" Then 
            X = 40.08 * N
            txtWt3.Text = X
        ElseIf cmbEl3.Text = "C  - Carbon" Then 
            X = 12.011 * N
            txtWt3.Text = X
        ElseIf cmbEl3.Text = "Cl - Chlorine" Then 
            X = 35.453 * N
            txtWt3.Text = X
        ElseIf cmbEl3.Text = "Cr - Chromium" Then 
            X = 51.996 * N
            txtWt3.Text = X
        ElseIf cmbEl3.Text = "Co - Cobalt" Then 
            X = 58.933 * N
            txtWt3.Text = X
        ElseIf cmbEl3.Text = "Cu - Copper" Then 
            X = 63.54 * N
            txtWt3.Text = X
        ElseIf cmbEl3.Text = "F  - Fluorine" Then 
            X = 18.998 * N
            txtWt3.Text = X
        ElseIf cmbEl3.Text = "H  - Hydrogen" Then 
            X = 1.008 * N
            txtWt3.Text = X
        ElseIf cmbEl3.Text = "I  - Iodine" Then 
            X = 126.904 * N
            txtWt3.Text = X
        ElseIf cmbEl3.Text = "Fe - Iron" Then 
            X = 55.847 * N
            txtWt3.Text = X
        ElseIf cmbEl3.Text = "Pb - Lead" Then 
            X = 207.19 * N
            txtWt3.Text = X
        ElseIf cmbEl3.Text = "Li - Lithium" Then 
            X = 6.939 * N
            txtWt3.Text = X
        ElseIf cmbEl3.Text = "Mg - Magnesium" Then 
            X = 24.312 * N
            txtWt3.Text = X
        ElseIf cmbEl3.Text = "Ni - Nickel" Then 
            X = 58.71 * N
            txtWt3.Text = X
        ElseIf cmbEl3.Text = "N  - Nitrogen" Then 
            ' Nitrogen and Oxygen use whole-number weights, so a count of 3 Oxygen gives 16 * 3 =
            ' 48.
            X = 14 * N
            txtWt3.Text = X
        ElseIf cmbEl3.Text = "O  - Oxygen" Then 
            X = 16 * N
            txtWt3.Text = X
        ElseIf cmbEl3.Text = "P  - Phosphous" Then 
            X = 30.97 * N
            txtWt3.Text = X
        ElseIf cmbEl3.Text = "K  - Potassium" Then 
            X = 39.1 * N
            txtWt3.Text = X
        ElseIf cmbEl3.Text = "Si - Silicon" Then 
            X = 28.09 * N
            txtWt3.Text = X
        ElseIf cmbEl3.Text = "Ag - Silver" Then 
            X = 107.87 * N
            txtWt3.Text = X
        ElseIf cmbEl3.Text = "Na - Sodium" Then 
            X = 22.99 * N
            txtWt3.Text = X
        ElseIf cmbEl3.Text = "S  - Sulphur" Then 
            X = 32.064 * N
            txtWt3.Text = X
        ElseIf cmbEl3.Text = "Sn - Tin" Then 
            X = 118.69 * N
            txtWt3.Text = X
        ElseIf cmbEl3.Text = "W  - Tungsten" Then 
            X = 183.85 * N
            txtWt3.Text = X
        ElseIf cmbEl3.Text = "Zn - Zinc" Then 
            X = 65.37 * N
            txtWt3.Text = X
        End If
        ' Addwt is called whether or not an element branch matched and even after a conversion
        ' error, so it always sees the current contents of the weight boxes.
        Addwt()
    End Sub

    ''' <summary>
    ''' Same logic as row 3, applied to cmbN4, cmbEl4 and txtWt4. Any change to an element string or
    ''' weight must be made in all three handlers, or the rows will disagree for the same selection.
    ''' </summary>
    Private Sub cmbN4_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbN4.SelectedIndexChanged
        Dim X As Double
        Dim N As Short

        ' As in row 3, a bad count leaves N at 0 instead of stopping the handler, so Addwt below
        ' still runs.
        On Error Resume Next
        N = cmbN4.Text
        ' The largest weight in the table is Lead at 207.19, so the row value is at most 207.19 *
        ' 32767 before the Short conversion would overflow.
        If cmbEl4.Text = "Al - Aluminium" Then
            X = 26.98 * N
            txtWt4.Text = X
        ElseIf cmbEl4.Text = "A  - Argon" Then 
            X = 39.95 * N
            txtWt4.Text = X
        ElseIf cmbEl4.Text = "Ba - Barium" Then 
            X = 137.34 * N
            txtWt4.Text = X
        ElseIf cmbEl4.Text = "B  - Boron" Then 
            X = 10.81 * N
            txtWt4.Text = X
        ElseIf cmbEl4.Text = "Br - Bromine" Then 
            X = 79.91 * N
            txtWt4.Text = X
        ElseIf cmbEl4.Text = "Cd - Cadmium" Then 
            X = 112.4 * N
            txtWt4.Text = X
        ElseIf cmbEl4.Text = "Cs - Caesium" Then 
            X = 132.905 * N
            txtWt4.Text = X
        ElseIf cmbEl4.Text = "Ca - Calcium" Then 
            X = 40.08 * N
            txtWt4.Text = X
        ElseIf cmbEl4.Text = "C  - Carbon" Then 
            X = 12.011 * N
            txtWt4.Text = X
        ElseIf cmbEl4.Text = "Cl - Chlorine" Then 
            X = 35.453 * N
            txtWt4.Text = X
        ElseIf cmbEl4.Text = "Cr - Chromium" Then 
            X = 51.996 * N
            txtWt4.Text = X
        ElseIf cmbEl4.Text = "Co - Cobalt" Then 
            X = 58.933 * N
            txtWt4.Text = X
        ElseIf cmbEl4.Text = "Cu - Copper" Then 
            X = 63.54 * N
            txtWt4.Text = X
        ElseIf cmbEl4.Text = "F  - Fluorine" Then 
            X = 18.998 * N
            txtWt4.Text = X
        ElseIf cmbEl4.Text = "H  - Hydrogen" Then 
            X = 1.008 * N
            txtWt4.Text = X
        ElseIf cmbEl4.Text = "I  - Iodine" Then 
            X = 126.904 * N
            txtWt4.Text = X
        ElseIf cmbEl4.Text = "Fe - Iron" Then 
            X = 55.847 * N
            txtWt4.Text = X
        ElseIf cmbEl4.Text = "Pb - Lead" Then 
            X = 207.19 * N
            txtWt4.Text = X
        ElseIf cmbEl4.Text = "Li - Lithium" Then 
            X = 6.939 * N
            txtWt4.Text = X
        ElseIf cmbEl4.Text = "Mg - Magnesium" Then 
            X = 24.312 * N
            txtWt4.Text = X
        ElseIf cmbEl4.Text = "Ni - Nickel" Then 
            X = 58.71 * N
            txtWt4.Text = X
        ElseIf cmbEl4.Text = "N  - Nitrogen" Then 
            X = 14 * N
            txtWt4.Text = X
        ElseIf cmbEl4.Text = "O  - Oxygen" Then 
            X = 16 * N
            txtWt4.Text = X
        ElseIf cmbEl4.Text = "P  - Phosphous" Then 
            X = 30.97 * N
            txtWt4.Text = X
        ElseIf cmbEl4.Text = "K  - Potassium" Then 
            X = 39.1 * N
            txtWt4.Text = X
        ElseIf cmbEl4.Text = "Si - Silicon" Then 
            X = 28.09 * N
            txtWt4.Text = X
        ElseIf cmbEl4.Text = "Ag - Silver" Then 
            X = 107.87 * N
            txtWt4.Text = X
        ElseIf cmbEl4.Text = "Na - Sodium" Then 
            X = 22.99 * N
            txtWt4.Text = X
        ElseIf cmbEl4.Text = "S  - Sulphur" Then 
            X = 32.064 * N
            txtWt4.Text = X
        ElseIf cmbEl4.Text = "Sn - Tin" Then 
            X = 118.69 * N
            txtWt4.Text = X
        ElseIf cmbEl4.Text = "W  - Tungsten" Then 
            X = 183.85 * N
            txtWt4.Text = X
        ElseIf cmbEl4.Text = "Zn - Zinc" Then 
            X = 65.37 * N
            txtWt4.Text = X
        End If

        ' Called last, after txtWt4 has been updated, so the new row value is already in place
        ' when Addwt runs.
        Addwt()
    End Sub

    ''' <summary>
    ''' Same logic for row 5, using cmbN5, cmbEl5 and txtWt5. It fires only on a change of the count
    ''' selection.
    ''' </summary>
    Private Sub cmbN5_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbN5.SelectedIndexChanged
        Dim X As Double
        Dim N As Short

        On Error Resume Next
        ' If the count text cannot become a Short, for example "abc" or "40000", N keeps 0 and the
        ' matched branch writes 0 into txtWt5.
        N = cmbN5.Text
        ' The chain is checked top to bottom and stops at the first match. Because each string is
        ' distinct, at most one branch writes to txtWt5.
        If cmbEl5.Text = "Al - Aluminium" Then
            X = 26.98 * N
            txtWt5.Text = X
        ElseIf cmbEl5.Text = "A  - Argon" Then 
            X = 39.95 * N
            txtWt5.Text = X
        ElseIf cmbEl5.Text = "Ba - Barium" Then 
            X = 137.34 * N
            txtWt5.Text = X
        ElseIf cmbEl5.Text = "B  - Boron" Then 
            X = 10.81 * N
            txtWt5.Text = X
        ElseIf cmbEl5.Text = "Br - Bromine" Then 
            X = 79.91 * N
            txtWt5.Text = X
        ElseIf cmbEl5.Text = "Cd - Cadmium" Then 
            X = 112.4 * N
            txtWt5.Text = X
        ElseIf cmbEl5.Text = "Cs - Caesium" Then 
            X = 132.905 * N
            txtWt5.Text = X
        ElseIf cmbEl5.Text = "Ca - Calcium" Then 
            X = 40.08 * N
            txtWt5.Text = X
        ElseIf cmbEl5.Text = "C  - Carbon" Then 
            X = 12.011 * N
            txtWt5.Text = X
        ElseIf cmbEl5.Text = "Cl - Chlorine" Then 
            X = 35.453 * N
            txtWt5.Text = X
        ElseIf cmbEl5.Text = "Cr - Chromium" Then 
            X = 51.996 * N
            txtWt5.Text = X
        ElseIf cmbEl5.Text = "Co - Cobalt" Then 
            X = 58.933 * N
            txtWt5.Text = X
        ElseIf cmbEl5.Text = "Cu - Copper" Then 
            X = 63.54 * N
            txtWt5.Text = X
        ElseIf cmbEl5.Text = "F  - Fluorine" Then 
            X = 18.998 * N
            txtWt5.Text = X
        ElseIf cmbEl5.Text = "H  - Hydrogen" Then 
            X = 1.008 * N
            txtWt5.Text = X
        ElseIf cmbEl5.Text = "I  - Iodine" Then 
            X = 126.904 * N
            txtWt5.Text = X
        ElseIf cmbEl5.Text = "Fe - Iron" Then 
            X = 55.847 * N
            txtWt5.Text = X
        ElseIf cmbEl5.Text = "Pb - Lead" Then 
            X = 207.19 * N
            txtWt5.Text = X
        ElseIf cmbEl5.Text = "Li - Lithium" Then 
            X = 6.939 * N
            txtWt5.Text = X
        ElseIf cmbEl5.Text = "Mg - Magnesium" Then 
            X = 24.312 * N
            txtWt5.Text = X
        ElseIf cmbEl5.Text = "Ni - Nickel" Then 
            X = 58.71 * N
            txtWt5.Text = X
        ElseIf cmbEl5.Text = "N  - Nitrogen" Then 
            X = 14 * N
            txtWt5.Text = X
        ElseIf cmbEl5.Text = "O  - Oxygen" Then 
            X = 16 * N
            txtWt5.Text = X
        ElseIf cmbEl5.Text = "P  - Phosphous" Then 
            X = 30.97 * N
            txtWt5.Text = X
        ElseIf cmbEl5.Text = "K  - Potassium" Then 
            X = 39.1 * N
            txtWt5.Text = X
        ElseIf cmbEl5.Text = "Si - Silicon" Then 
            X = 28.09 * N
            txtWt5.Text = X
        ElseIf cmbEl5.Text = "Ag - Silver" Then 
            X = 107.87 * N
            txtWt5.Text = X
        ElseIf cmbEl5.Text = "Na - Sodium" Then 
            X = 22.99 * N
            txtWt5.Text = X
        ElseIf cmbEl5.Text = "S  - Sulphur" Then 
            X = 32.064 * N
            txtWt5.Text = X
        ElseIf cmbEl5.Text = "Sn - Tin" Then 
            X = 118.69 * N
            txtWt5.Text = X
        ElseIf cmbEl5.Text = "W  - Tungsten" Then 
            X = 183.85 * N
            txtWt5.Text = X
        ElseIf cmbEl5.Text = "Zn - Zinc" Then 
            X = 65.37 * N
            txtWt5.Text = X
        End If
        ' Runs after the row 5 weight is written, including when no element matched and txtWt5 was
        ' left unchanged.
        Addwt()
    End Sub
End Class
