Option Strict Off
Option Explicit On

Partial Friend Class frmRegister
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' ShowDialog opens frmOrder modally, so this handler returns, and the register form takes
	''' input again, only once the order form closes.
	''' </summary>
	Private Sub cmdOrder_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOrder.Click
		frmOrder.ShowDialog()
	End Sub
	
	Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
		Me.Close()
	End Sub
	
End Class
