' Stand-in for VB6.Format of the Visual Basic 6 compatibility library, which is not to be had
' here. It hands on to Visual Basic's own Format.
Namespace Global.Microsoft.VisualBasic.Compatibility.VB6
    Public Module Support
        ''' <summary>
        ''' Formats as VB6 did. VB6 reads the year and day tokens of a date in either case, where
        ''' Visual Basic's Format takes only "yyyy" and "d", so they are folded to lower case.
        ''' </summary>
        Public Function Format(ByVal Expression As Object, Optional ByVal Style As String = "") As String
            If TypeOf Expression Is Date Then Style = Style.Replace("Y", "y").Replace("D", "d")
            Return Strings.Format(Expression, Style)
        End Function
    End Module
End Namespace
