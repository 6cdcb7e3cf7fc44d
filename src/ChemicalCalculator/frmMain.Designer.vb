Partial Class frmMain
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "

    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents Frame7 As System.Windows.Forms.GroupBox
    Public WithEvents txtHW6 As System.Windows.Forms.TextBox
    Public WithEvents cmbHE6 As System.Windows.Forms.ComboBox
    Public WithEvents cmbHN6 As System.Windows.Forms.ComboBox
    Public WithEvents cmbHE5 As System.Windows.Forms.ComboBox
    Public WithEvents cmbHE4 As System.Windows.Forms.ComboBox
    Public WithEvents cmbHE3 As System.Windows.Forms.ComboBox
    Public WithEvents cmbHE2 As System.Windows.Forms.ComboBox
    Public WithEvents cmbHN1 As System.Windows.Forms.ComboBox
    Public WithEvents cmbHE1 As System.Windows.Forms.ComboBox
    Public WithEvents txtHW1 As System.Windows.Forms.TextBox
    Public WithEvents txtHTot As System.Windows.Forms.TextBox
    Public WithEvents txtHW2 As System.Windows.Forms.TextBox
    Public WithEvents cmbHN2 As System.Windows.Forms.ComboBox
    Public WithEvents txtHW3 As System.Windows.Forms.TextBox
    Public WithEvents cmbHN3 As System.Windows.Forms.ComboBox
    Public WithEvents txtHW4 As System.Windows.Forms.TextBox
    Public WithEvents cmbHN4 As System.Windows.Forms.ComboBox
    Public WithEvents txtHW5 As System.Windows.Forms.TextBox
    Public WithEvents cmbHN5 As System.Windows.Forms.ComboBox
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents Label32 As System.Windows.Forms.Label
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents Frame8 As System.Windows.Forms.GroupBox
    Public WithEvents opHY As System.Windows.Forms.RadioButton
    Public WithEvents opAN As System.Windows.Forms.RadioButton
    Public WithEvents Frame5 As System.Windows.Forms.GroupBox
    Public WithEvents cmdHCal As System.Windows.Forms.Button
    Public WithEvents txtHRes As System.Windows.Forms.TextBox
    Public WithEvents Frame9 As System.Windows.Forms.GroupBox
    Public WithEvents txtH3 As System.Windows.Forms.TextBox
    Public WithEvents txtHResult As System.Windows.Forms.TextBox
    Public WithEvents txtH1 As System.Windows.Forms.TextBox
    Public WithEvents txtH2 As System.Windows.Forms.TextBox
    Public WithEvents _SSTab1_TabPage2 As System.Windows.Forms.TabPage
    Public WithEvents SSTab1 As System.Windows.Forms.TabControl
    Public WithEvents txtName As System.Windows.Forms.TextBox
    Public WithEvents txtReag As System.Windows.Forms.TextBox
    Public WithEvents Picture1 As System.Windows.Forms.PictureBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
#End Region
End Class
