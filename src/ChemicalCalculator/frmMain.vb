' Holds the designer-side half of the main form: the field declarations for every control, a
' VB6-style Printer object, the constructor and the Dispose override. The constructor calls the
' base Form constructor and then InitializeComponent, so the control fields are meant to be used
' only after construction. Dispose releases the shared components container before handing off to
' the base form. Most controls are declared WithEvents so that handler methods elsewhere in the
' partial class can attach with Handles clauses.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend Class frmMain
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' The Printer is created by a field initializer, so it exists as soon as the form instance
	''' does, even before InitializeComponent runs. It is Public, so any code holding the form can
	''' send output through it.
	''' </summary>
	Public Printer As New Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6.Printer

#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        ' The base constructor must run first because InitializeComponent adds controls to a Form
        ' that has to be fully constructed.
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True only on an explicit Dispose call, so the managed components are
        ' released only on that path and not from a finalizer.
        If Disposing Then
            ' This guards against a Nothing container, which would otherwise throw here.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base call runs on both paths so that the form's own handle and child controls are
        ' always released.
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' ToolTip1 is not WithEvents, so no Handles clause can bind to its events.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' With WithEvents, assigning a new control to one of these fields moves any Handles-bound
    ''' handlers to the new instance.
    ''' </summary>
    Public WithEvents txtD2 As System.Windows.Forms.TextBox
    Public WithEvents txtD1 As System.Windows.Forms.TextBox
    Public WithEvents txtResult As System.Windows.Forms.TextBox
    Public WithEvents optMan As System.Windows.Forms.RadioButton
    Public WithEvents optCal As System.Windows.Forms.RadioButton
    Public WithEvents cmbN5 As System.Windows.Forms.ComboBox
    Public WithEvents txtWt5 As System.Windows.Forms.TextBox
    Public WithEvents cmbN4 As System.Windows.Forms.ComboBox
    Public WithEvents txtWt4 As System.Windows.Forms.TextBox
    Public WithEvents cmbN3 As System.Windows.Forms.ComboBox
    Public WithEvents txtWt3 As System.Windows.Forms.TextBox
    Public WithEvents cmbN2 As System.Windows.Forms.ComboBox
    Public WithEvents txtWt2 As System.Windows.Forms.TextBox
    Public WithEvents txtTot As System.Windows.Forms.TextBox
    Public WithEvents txtWt1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Index numbers 1 to 6 each have one cmbEl combo box, one cmbN combo box and one txtWt text
    ''' box. Adding another index means declaring one field of each kind.
    ''' </summary>
    Public WithEvents cmbEl1 As System.Windows.Forms.ComboBox
    Public WithEvents cmbN1 As System.Windows.Forms.ComboBox
    Public WithEvents cmbEl2 As System.Windows.Forms.ComboBox
    Public WithEvents cmbEl3 As System.Windows.Forms.ComboBox
    Public WithEvents cmbEl4 As System.Windows.Forms.ComboBox
    Public WithEvents cmbEl5 As System.Windows.Forms.ComboBox
    Public WithEvents cmbN6 As System.Windows.Forms.ComboBox
    Public WithEvents cmbEl6 As System.Windows.Forms.ComboBox
    Public WithEvents txtWt6 As System.Windows.Forms.TextBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents txtMol As System.Windows.Forms.TextBox
    Public WithEvents txtVol As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents cmdCal As System.Windows.Forms.Button
    Public WithEvents txtDesc As System.Windows.Forms.TextBox
    Public WithEvents fraResult As System.Windows.Forms.GroupBox
    Public WithEvents cmdAbout As System.Windows.Forms.Button
    Public WithEvents cmdClose As System.Windows.Forms.Button
    Public WithEvents cmdPrint As System.Windows.Forms.Button
    Public WithEvents cmdExample As System.Windows.Forms.Button
    Public WithEvents cmdClear As System.Windows.Forms.Button
    Public WithEvents cmbSConc As System.Windows.Forms.ComboBox
    Public WithEvents txtSG As System.Windows.Forms.TextBox
    Public WithEvents txtConc As System.Windows.Forms.TextBox
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Frame4 As System.Windows.Forms.GroupBox
    Public WithEvents txtD3 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The controls declared from here down to the next TabPage field follow the first page. The
    ''' form uses two pages, numbered 0 and 1.
    ''' </summary>
    Public WithEvents _SSTab1_TabPage0 As System.Windows.Forms.TabPage
    Public WithEvents txtC2 As System.Windows.Forms.TextBox
    Public WithEvents cmdClearCon As System.Windows.Forms.Button
    Public WithEvents cmdEgConc As System.Windows.Forms.Button
    Public WithEvents cmdPrnC As System.Windows.Forms.Button
    Public WithEvents cmdClose2 As System.Windows.Forms.Button
    Public WithEvents cmdAbout2 As System.Windows.Forms.Button
    Public WithEvents txtCVol As System.Windows.Forms.TextBox
    Public WithEvents txtCCon As System.Windows.Forms.TextBox
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents txtRWW As System.Windows.Forms.TextBox
    Public WithEvents fraCMeth As System.Windows.Forms.GroupBox
    Public WithEvents cmdConc As System.Windows.Forms.Button
    Public WithEvents txtCRes As System.Windows.Forms.TextBox
    Public WithEvents txtC1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' opVV, opWV and opWW are three radio buttons. Code that reads the chosen mode must test all
    ''' three.
    ''' </summary>
    Public WithEvents opVV As System.Windows.Forms.RadioButton
    Public WithEvents opWV As System.Windows.Forms.RadioButton
    Public WithEvents opWW As System.Windows.Forms.RadioButton
    Public WithEvents fraCon As System.Windows.Forms.GroupBox
    Public WithEvents txtSSG As System.Windows.Forms.TextBox
    Public WithEvents txtSCon As System.Windows.Forms.TextBox
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents fraStk1 As System.Windows.Forms.GroupBox
    Public WithEvents txtCSolv As System.Windows.Forms.TextBox
    Public WithEvents txtC3 As System.Windows.Forms.TextBox
    Public WithEvents _SSTab1_TabPage1 As System.Windows.Forms.TabPage
    Public WithEvents cmdHCl As System.Windows.Forms.Button
    Public WithEvents cmdHEg As System.Windows.Forms.Button
    Public WithEvents cmdHPrnt As System.Windows.Forms.Button
    Public WithEvents cmdHCls As System.Windows.Forms.Button
    Public WithEvents cmdHAbout As System.Windows.Forms.Button
    Public WithEvents txtHCon1 As System.Windows.Forms.TextBox
    Public WithEvents txtHH1 As System.Windows.Forms.TextBox
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents Frame6 As System.Windows.Forms.GroupBox
    Public WithEvents txtHH2 As System.Windows.Forms.TextBox
    Public WithEvents txtHCon2 As System.Windows.Forms.TextBox
    Public WithEvents txtHVol As System.Windows.Forms.TextBox
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents Label27 As System.Windows.Forms.Label
    ''' <summary>
    ''' LinkLabel1 is WithEvents, so a click on its link can be handled through a Handles clause.
    ''' </summary>
    Public WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
#End Region

End Class
