' Stand-in for the VB6 Printer object of the Visual Basic Power Packs, which is not to be had
' here. There is no printer: the page is laid out as plain text, one column a character, and
' EndDoc writes it to standard output.
Namespace Global.Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6
    Public Class Printer
        ''' <summary>
        ''' Twips from the left edge where the next Print starts; a column is 144 twips (10 a
        ''' inch). Each Print returns it to 0.
        ''' </summary>
        Public CurrentX As Single
        ' Plain text shows no fonts; these are kept as the code sets them.
        Public FontBold As Boolean
        Public FontSize As Single
        Public FontUnderline As Boolean
        Private ReadOnly Page As New System.Text.StringBuilder

        ''' <summary>
        ''' Prints one line: TAB(n) moves to column n, SPC(n) adds n spaces, and every other value
        ''' follows as text.
        ''' </summary>
        Public Sub Print(ByVal ParamArray Args() As Object)
            Dim Line As New System.Text.StringBuilder(New String(" "c, CInt(Int(CurrentX / 144))))
            For Each Arg As Object In Args
                If TypeOf Arg Is TabInfo Then
                    Line.Append(" "c, Math.Max(0, CType(Arg, TabInfo).Column - 1 - Line.Length))
                ElseIf TypeOf Arg Is SpcInfo Then
                    Line.Append(" "c, CType(Arg, SpcInfo).Count)
                Else
                    Line.Append(CStr(Arg))
                End If
            Next
            Page.AppendLine(Line.ToString())
            CurrentX = 0
        End Sub

        ''' <summary>
        ''' Ends the document: the laid-out page goes to standard output and a new page starts.
        ''' </summary>
        Public Sub EndDoc()
            Console.Out.Write(Page.ToString())
            Console.Out.Flush()
            Page.Clear()
        End Sub
    End Class
End Namespace
