Option Strict Off
Option Explicit On

Partial Friend Class frmAbout
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Opened modelessly by frmMain's About buttons, so closing it leaves the main form running.
	''' </summary>
	Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
		Me.Close()
	End Sub
	
End Class
