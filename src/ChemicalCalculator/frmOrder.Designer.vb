<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOrder
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents txtOrder As System.Windows.Forms.TextBox
	Public WithEvents cmdCancel As System.Windows.Forms.Button
	Public WithEvents cmdPrnt As System.Windows.Forms.Button
    Public Printer As New Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6.Printer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOrder))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtOrder = New System.Windows.Forms.TextBox
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdPrnt = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'txtOrder
        '
        Me.txtOrder.AcceptsReturn = True
        Me.txtOrder.BackColor = System.Drawing.SystemColors.Window
        Me.txtOrder.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOrder.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOrder.Location = New System.Drawing.Point(0, 48)
        Me.txtOrder.MaxLength = 0
        Me.txtOrder.Multiline = True
        Me.txtOrder.Name = "txtOrder"
        Me.txtOrder.ReadOnly = True
        Me.txtOrder.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOrder.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtOrder.Size = New System.Drawing.Size(377, 353)
        Me.txtOrder.TabIndex = 2
        Me.txtOrder.Text = resources.GetString("txtOrder.Text")
        Me.txtOrder.WordWrap = False
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancel.Location = New System.Drawing.Point(120, 8)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancel.Size = New System.Drawing.Size(89, 25)
        Me.cmdCancel.TabIndex = 1
        Me.cmdCancel.Text = "Order Later"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdPrnt
        '
        Me.cmdPrnt.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPrnt.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPrnt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPrnt.Location = New System.Drawing.Point(8, 8)
        Me.cmdPrnt.Name = "cmdPrnt"
        Me.cmdPrnt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPrnt.Size = New System.Drawing.Size(89, 25)
        Me.cmdPrnt.TabIndex = 0
        Me.cmdPrnt.Text = "Print"
        Me.cmdPrnt.UseVisualStyleBackColor = True
        '
        'frmOrder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(380, 405)
        Me.Controls.Add(Me.txtOrder)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdPrnt)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(82, 46)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOrder"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Order"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
