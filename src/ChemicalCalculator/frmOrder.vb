' Closes the order form on cancel, or prints the order text and then, after two blank lines, the
' text of frmRegister's Text1 box as one print job.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class frmOrder
	Inherits System.Windows.Forms.Form
	
	Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
		Me.Close()
	End Sub
	
	Private Sub cmdPrnt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrnt.Click
		Dim Printer As Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6.Printer 'Declaring variable Printer as the Printer object
		Printer = New Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6.Printer
		Printer.Print()
		Printer.CurrentX = 20
		Printer.Print(txtOrder.Text) 'Outputting txtOrder's text
		Printer.Print()
		Printer.Print()
		Printer.Print(frmRegister.Text1.Text)
		' EndDoc ends the job and sends all the lines printed above to the printer as one
		' document.
		Printer.EndDoc()
	End Sub
	
End Class
