' Works out the weight one element adds in rows three to five of the hydrate section. When a row's
' count dropdown changes, its handler reads the count and looks up the chosen element's fixed
' weight by matching that row's element dropdown text. It multiplies the two and writes the
' product into the row's weight box. The three handlers are identical apart from the controls they
' use (cmbHN, cmbHE and txtHW with suffix 3, 4 or 5), so a change to the element list or its
' weights has to be made in all three. Each handler finishes by calling Addhwt, so that call
' follows every count change in these rows.
Option Strict Off
Option Explicit On

Partial Friend Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs only when the row three count changes; choosing a different element in cmbHE3 does not
    ''' pass through this method, so the product it writes reflects whichever element was selected
    ''' at the moment the count changed.
    ''' </summary>
    Private Sub cmbHN3_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbHN3.SelectedIndexChanged
        ' A runtime error skips just the failing statement and execution carries on, so the
        ' handler never raises an error to the user; even a bad count still reaches the weight
        ' write and the Addhwt call.
        On Error Resume Next
        ' The count is held as a Short, so only whole numbers from -32768 to 32767 convert.
        Dim i3 As Short
        ' If the text is empty, non-numeric or outside the Short range, the conversion fails and
        ' the assignment is skipped, so i3 stays at its default of 0 and any matched element then
        ' writes 0 to txtHW3.
        i3 = CType(cmbHN3.Text, Short)
        ' Double keeps the fractional part of the element weights after multiplying by the
        ' whole-number count.
        Dim w3 As Double
        ' Each test is an exact, case-sensitive match against the dropdown's display text,
        ' including the two spaces after one-letter symbols such as "C  - Carbon"; text that
        ' matches no branch leaves txtHW3 as it was.
        If cmbHE3.Text = "Al - Aluminium" Then

            ' Each branch computes weight per atom times count, e.g. two aluminium atoms give
            ' 26.98 * 2 = 53.96; CStr formats it with the current culture's decimal separator.
            w3 = 26.98 * i3
            Me.txtHW3.Text = CStr(w3)
        ElseIf cmbHE3.Text = "A  - Argon" Then
            w3 = 39.95 * i3
            Me.txtHW3.Text = CStr(w3)
        ElseIf cmbHE3.Text = "Ba - Barium" Then
            w3 = 137.34 * i3
            Me.txtHW3.Text = CStr(w3)
        ElseIf cmbHE3.Text = "B  - Boron" Then
            w3 = 10.81 * i3
            Me.txtHW3.Text = CStr(w3)
        ElseIf cmbHE3.Text = "Br - Bromine" Then
            w3 = 79.91 * i3
            Me.txtHW3.Text = CStr(w3)
        ElseIf cmbHE3.Text = "Cd - Cadmium" Then
            w3 = 112.4 * i3
            Me.txtHW3.Text = CStr(w3)
        ElseIf cmbHE3.Text = "Cs - Caesium" Then
            w3 = 132.905 * i3
            Me.txtHW3.Text = CStr(w3)
        ElseIf cmbHE3.Text = "Ca - Calcium" Then
            w3 = 40.08 * i3
            Me.txtHW3.Text = CStr(w3)
        ElseIf cmbHE3.Text = "C  - Carbon" Then
            w3 = 12.011 * i3
            Me.txtHW3.Text = CStr(w3)
        ElseIf cmbHE3.Text = "Cl - Chlorine" Then
            w3 = 35.453 * i3
            Me.txtHW3.Text = CStr(w3)
        ElseIf cmbHE3.Text = "Cr - Chromium" Then
            w3 = 51.996 * i3
            Me.txtHW3.Text = CStr(w3)
        ElseIf cmbHE3.Text = "Co - Cobalt" Then
            w3 = 58.933 * i3
            Me.txtHW3.Text = CStr(w3)
        ElseIf cmbHE3.Text = "Cu - Copper" Then
            w3 = 63.54 * i3
            Me.txtHW3.Text = CStr(w3)
        ElseIf cmbHE3.Text = "F  - Fluorine" Then
            w3 = 18.998 * i3
            Me.txtHW3.Text = CStr(w3)
        ElseIf cmbHE3.Text = "H  - Hydrogen" Then
            w3 = 1.008 * i3
            Me.txtHW3.Text = CStr(w3)
        ElseIf cmbHE3.Text = "I  - Iodine" Then
            w3 = 126.904 * i3
            Me.txtHW3.Text = CStr(w3)
        ElseIf cmbHE3.Text = "Fe - Iron" Then
            w3 = 55.847 * i3
            Me.txtHW3.Text = CStr(w3)
        ElseIf cmbHE3.Text = "Pb - Lead" Then
            w3 = 207.19 * i3
            Me.txtHW3.Text = CStr(w3)
        ElseIf cmbHE3.Text = "Li - Lithium" Then
            w3 = 6.939 * i3
            Me.txtHW3.Text = CStr(w3)
        ElseIf cmbHE3.Text = "Mg - Magnesium" Then
            w3 = 24.312 * i3
            Me.txtHW3.Text = CStr(w3)
        ElseIf cmbHE3.Text = "Ni - Nickel" Then
            w3 = 58.71 * i3
            Me.txtHW3.Text = CStr(w3)
        ElseIf cmbHE3.Text = "N  - Nitrogen" Then
            ' Nitrogen and oxygen use whole-number weights, so a count of 3 nitrogen writes 14 * 3
            ' = 42, shown as "42" with no decimal part.
            w3 = 14 * i3
            Me.txtHW3.Text = CStr(w3)
        ElseIf cmbHE3.Text = "O  - Oxygen" Then
            w3 = 16 * i3
            Me.txtHW3.Text = CStr(w3)
        ElseIf cmbHE3.Text = "P  - Phosphous" Then
            w3 = 30.97 * i3
            Me.txtHW3.Text = CStr(w3)
        ElseIf cmbHE3.Text = "K  - Potassium" Then
            w3 = 39.1 * i3
            Me.txtHW3.Text = CStr(w3)
        ElseIf cmbHE3.Text = "Si - Silicon" Then
            w3 = 28.09 * i3
            Me.txtHW3.Text = CStr(w3)
        ElseIf cmbHE3.Text = "Ag - Silver" Then
            w3 = 107.87 * i3
            Me.txtHW3.Text = CStr(w3)
        ElseIf cmbHE3.Text = "Na - Sodium" Then
            w3 = 22.99 * i3
            Me.txtHW3.Text = CStr(w3)
        ElseIf cmbHE3.Text = "S  - Sulphur" Then
            w3 = 32.064 * i3
            Me.txtHW3.Text = CStr(w3)
        ElseIf cmbHE3.Text = "Sn - Tin" Then
            w3 = 118.69 * i3
            Me.txtHW3.Text = CStr(w3)
        ElseIf cmbHE3.Text = "W  - Tungsten" Then
            w3 = 183.85 * i3
            Me.txtHW3.Text = CStr(w3)
        ElseIf cmbHE3.Text = "Zn - Zinc" Then
            w3 = 65.37 * i3
            Me.txtHW3.Text = CStr(w3)
        End If
        ' Reached on every pass, matched or not, because On Error Resume Next lets execution
        ' continue past any failure above.
        Addhwt()
    End Sub
    ''' <summary>
    ''' Same procedure as row three, driven by cmbHN4 and cmbHE4 and writing txtHW4; its element
    ''' strings and weights must stay in step with the other two rows.
    ''' </summary>
    Private Sub cmbHN4_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbHN4.SelectedIndexChanged
        ' As in row three, a failing statement is skipped rather than reported.
        On Error Resume Next
        Dim i4 As Short
        ' An empty, non-numeric or out-of-range count leaves i4 at 0, so a matched element yields
        ' a weight of 0.
        i4 = CType(cmbHN4.Text, Short)
        Dim w4 As Double
        ' For example "O  - Oxygen" with a count of 2 gives 16 * 2 = 32 in txtHW4, while an
        ' element string not in this chain writes nothing.
        If cmbHE4.Text = "Al - Aluminium" Then
            w4 = 26.98 * i4
            Me.txtHW4.Text = CStr(w4)
        ElseIf cmbHE4.Text = "A  - Argon" Then
            w4 = 39.95 * i4
            Me.txtHW4.Text = CStr(w4)
        ElseIf cmbHE4.Text = "Ba - Barium" Then
            w4 = 137.34 * i4
            Me.txtHW4.Text = CStr(w4)
        ElseIf cmbHE4.Text = "B  - Boron" Then
            w4 = 10.81 * i4
            Me.txtHW4.Text = CStr(w4)
        ElseIf cmbHE4.Text = "Br - Bromine" Then
            w4 = 79.91 * i4
            Me.txtHW4.Text = CStr(w4)
        ElseIf cmbHE4.Text = "Cd - Cadmium" Then
            w4 = 112.4 * i4
            Me.txtHW4.Text = CStr(w4)
        ElseIf cmbHE4.Text = "Cs - Caesium" Then
            w4 = 132.905 * i4
            Me.txtHW4.Text = CStr(w4)
        ElseIf cmbHE4.Text = "Ca - Calcium" Then
            w4 = 40.08 * i4
            Me.txtHW4.Text = CStr(w4)
        ElseIf cmbHE4.Text = "C  - Carbon" Then
            w4 = 12.011 * i4
            Me.txtHW4.Text = CStr(w4)
        ElseIf cmbHE4.Text = "Cl - Chlorine" Then
            w4 = 35.453 * i4
            Me.txtHW4.Text = CStr(w4)
        ElseIf cmbHE4.Text = "Cr - Chromium" Then
            w4 = 51.996 * i4
            Me.txtHW4.Text = CStr(w4)
        ElseIf cmbHE4.Text = "Co - Cobalt" Then
            w4 = 58.933 * i4
            Me.txtHW4.Text = CStr(w4)
        ElseIf cmbHE4.Text = "Cu - Copper" Then
            w4 = 63.54 * i4
            Me.txtHW4.Text = CStr(w4)
        ElseIf cmbHE4.Text = "F  - Fluorine" Then
            w4 = 18.998 * i4
            Me.txtHW4.Text = CStr(w4)
        ElseIf cmbHE4.Text = "H  - Hydrogen" Then
            w4 = 1.008 * i4
            Me.txtHW4.Text = CStr(w4)
        ElseIf cmbHE4.Text = "I  - Iodine" Then
            w4 = 126.904 * i4
            Me.txtHW4.Text = CStr(w4)
        ElseIf cmbHE4.Text = "Fe - Iron" Then
            w4 = 55.847 * i4
            Me.txtHW4.Text = CStr(w4)
        ElseIf cmbHE4.Text = "Pb - Lead" Then
            w4 = 207.19 * i4
            Me.txtHW4.Text = CStr(w4)
        ElseIf cmbHE4.Text = "Li - Lithium" Then
            w4 = 6.939 * i4
            Me.txtHW4.Text = CStr(w4)
        ElseIf cmbHE4.Text = "Mg - Magnesium" Then
            w4 = 24.312 * i4
            Me.txtHW4.Text = CStr(w4)
        ElseIf cmbHE4.Text = "Ni - Nickel" Then
            w4 = 58.71 * i4
            Me.txtHW4.Text = CStr(w4)
        ElseIf cmbHE4.Text = "N  - Nitrogen" Then
            w4 = 14 * i4
            Me.txtHW4.Text = CStr(w4)
        ElseIf cmbHE4.Text = "O  - Oxygen" Then
            w4 = 16 * i4
            Me.txtHW4.Text = CStr(w4)
        ElseIf cmbHE4.Text = "P  - Phosphous" Then
            w4 = 30.97 * i4
            Me.txtHW4.Text = CStr(w4)
        ElseIf cmbHE4.Text = "K  - Potassium" Then
            w4 = 39.1 * i4
            Me.txtHW4.Text = CStr(w4)
        ElseIf cmbHE4.Text = "Si - Silicon" Then
            w4 = 28.09 * i4
            Me.txtHW4.Text = CStr(w4)
        ElseIf cmbHE4.Text = "Ag - Silver" Then
            w4 = 107.87 * i4
            Me.txtHW4.Text = CStr(w4)
        ElseIf cmbHE4.Text = "Na - Sodium" Then
            w4 = 22.99 * i4
            Me.txtHW4.Text = CStr(w4)
        ElseIf cmbHE4.Text = "S  - Sulphur" Then
            w4 = 32.064 * i4
            Me.txtHW4.Text = CStr(w4)
        ElseIf cmbHE4.Text = "Sn - Tin" Then
            w4 = 118.69 * i4
            Me.txtHW4.Text = CStr(w4)
        ElseIf cmbHE4.Text = "W  - Tungsten" Then
            w4 = 183.85 * i4
            Me.txtHW4.Text = CStr(w4)
        ElseIf cmbHE4.Text = "Zn - Zinc" Then
            w4 = 65.37 * i4
            Me.txtHW4.Text = CStr(w4)
        End If
        ' Called even when no element matched, in which case txtHW4 still holds its earlier
        ' contents.
        Addhwt()
    End Sub
    ''' <summary>
    ''' Row five version, reading cmbHN5 and cmbHE5 and writing txtHW5 in the same way.
    ''' </summary>
    Private Sub cmbHN5_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbHN5.SelectedIndexChanged
        ' Errors are swallowed here too, so the handler runs through to Addhwt in every case.
        On Error Resume Next
        Dim i5 As Short
        ' A failed conversion leaves i5 at 0; e.g. a blank count with "Zn - Zinc" selected writes
        ' 65.37 * 0 = 0.
        i5 = CType(cmbHN5.Text, Short)
        Dim w5 As Double
        ' The first matching string wins; since each label appears once in the chain, branch order
        ' only changes how many comparisons run before a match.
        If cmbHE5.Text = "Al - Aluminium" Then
            w5 = 26.98 * i5
            Me.txtHW5.Text = CStr(w5)
        ElseIf cmbHE5.Text = "A  - Argon" Then
            w5 = 39.95 * i5
            Me.txtHW5.Text = CStr(w5)
        ElseIf cmbHE5.Text = "Ba - Barium" Then
            w5 = 137.34 * i5
            Me.txtHW5.Text = CStr(w5)
        ElseIf cmbHE5.Text = "B  - Boron" Then
            w5 = 10.81 * i5
            Me.txtHW5.Text = CStr(w5)
        ElseIf cmbHE5.Text = "Br - Bromine" Then
            w5 = 79.91 * i5
            Me.txtHW5.Text = CStr(w5)
        ElseIf cmbHE5.Text = "Cd - Cadmium" Then
            w5 = 112.4 * i5
            Me.txtHW5.Text = CStr(w5)
        ElseIf cmbHE5.Text = "Cs - Caesium" Then
            w5 = 132.905 * i5
            Me.txtHW5.Text = CStr(w5)
        ElseIf cmbHE5.Text = "Ca - Calcium" Then
            w5 = 40.08 * i5
            Me.txtHW5.Text = CStr(w5)
        ElseIf cmbHE5.Text = "C  - Carbon" Then
            w5 = 12.011 * i5
            Me.txtHW5.Text = CStr(w5)
        ElseIf cmbHE5.Text = "Cl - Chlorine" Then
            w5 = 35.453 * i5
            Me.txtHW5.Text = CStr(w5)
        ElseIf cmbHE5.Text = "Cr - Chromium" Then
            w5 = 51.996 * i5
            Me.txtHW5.Text = CStr(w5)
        ElseIf cmbHE5.Text = "Co - Cobalt" Then
            w5 = 58.933 * i5
            Me.txtHW5.Text = CStr(w5)
        ElseIf cmbHE5.Text = "Cu - Copper" Then
            w5 = 63.54 * i5
            Me.txtHW5.Text = CStr(w5)
        ElseIf cmbHE5.Text = "F  - Fluorine" Then
            w5 = 18.998 * i5
            Me.txtHW5.Text = CStr(w5)
        ElseIf cmbHE5.Text = "H  - Hydrogen" Then
            w5 = 1.008 * i5
            Me.txtHW5.Text = CStr(w5)
        ElseIf cmbHE5.Text = "I  - Iodine" Then
            w5 = 126.904 * i5
            Me.txtHW5.Text = CStr(w5)
        ElseIf cmbHE5.Text = "Fe - Iron" Then
            w5 = 55.847 * i5
            Me.txtHW5.Text = CStr(w5)
        ElseIf cmbHE5.Text = "Pb - Lead" Then
            w5 = 207.19 * i5
            Me.txtHW5.Text = CStr(w5)
        ElseIf cmbHE5.Text = "Li - Lithium" Then
            w5 = 6.939 * i5
            Me.txtHW5.Text = CStr(w5)
        ElseIf cmbHE5.Text = "Mg - Magnesium" Then
            w5 = 24.312 * i5
            Me.txtHW5.Text = CStr(w5)
        ElseIf cmbHE5.Text = "Ni - Nickel" Then
            w5 = 58.71 * i5
            Me.txtHW5.Text = CStr(w5)
        ElseIf cmbHE5.Text = "N  - Nitrogen" Then
            w5 = 14 * i5
            Me.txtHW5.Text = CStr(w5)
        ElseIf cmbHE5.Text = "O  - Oxygen" Then
            w5 = 16 * i5
            Me.txtHW5.Text = CStr(w5)
        ElseIf cmbHE5.Text = "P  - Phosphous" Then
            w5 = 30.97 * i5
            Me.txtHW5.Text = CStr(w5)
        ElseIf cmbHE5.Text = "K  - Potassium" Then
            w5 = 39.1 * i5
            Me.txtHW5.Text = CStr(w5)
        ElseIf cmbHE5.Text = "Si - Silicon" Then
            w5 = 28.09 * i5
            Me.txtHW5.Text = CStr(w5)
        ElseIf cmbHE5.Text = "Ag - Silver" Then
            w5 = 107.87 * i5
            Me.txtHW5.Text = CStr(w5)
        ElseIf cmbHE5.Text = "Na - Sodium" Then
            w5 = 22.99 * i5
            Me.txtHW5.Text = CStr(w5)
        ElseIf cmbHE5.Text = "S  - Sulphur" Then
            w5 = 32.064 * i5
            Me.txtHW5.Text = CStr(w5)
        ElseIf cmbHE5.Text = "Sn - Tin" Then
            w5 = 118.69 * i5
            Me.txtHW5.Text = CStr(w5)
        ElseIf cmbHE5.Text = "W  - Tungsten" Then
            w5 = 183.85 * i5
            Me.txtHW5.Text = CStr(w5)
        ElseIf cmbHE5.Text = "Zn - Zinc" Then
            w5 = 65.37 * i5
            Me.txtHW5.Text = CStr(w5)
        End If
        ' Final step for row five, so a row five count change is followed by Addhwt just as in
        ' rows three and four.
        Addhwt()
    End Sub
End Class
