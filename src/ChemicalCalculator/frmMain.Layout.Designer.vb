Partial Class frmMain
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.cmbN5 = New System.Windows.Forms.ComboBox
		Me.cmbN4 = New System.Windows.Forms.ComboBox
		Me.cmbN3 = New System.Windows.Forms.ComboBox
		Me.cmbN2 = New System.Windows.Forms.ComboBox
		Me.cmbEl1 = New System.Windows.Forms.ComboBox
		Me.cmbN1 = New System.Windows.Forms.ComboBox
		Me.cmbEl2 = New System.Windows.Forms.ComboBox
		Me.cmbEl3 = New System.Windows.Forms.ComboBox
		Me.cmbEl4 = New System.Windows.Forms.ComboBox
		Me.cmbEl5 = New System.Windows.Forms.ComboBox
		Me.cmbN6 = New System.Windows.Forms.ComboBox
		Me.cmbEl6 = New System.Windows.Forms.ComboBox
		Me.txtMol = New System.Windows.Forms.TextBox
		Me.txtVol = New System.Windows.Forms.TextBox
		Me.cmdCal = New System.Windows.Forms.Button
		Me.cmdAbout = New System.Windows.Forms.Button
		Me.cmdClose = New System.Windows.Forms.Button
		Me.cmdPrint = New System.Windows.Forms.Button
		Me.cmdExample = New System.Windows.Forms.Button
		Me.cmdClear = New System.Windows.Forms.Button
		Me.txtSG = New System.Windows.Forms.TextBox
		Me.txtConc = New System.Windows.Forms.TextBox
		Me.cmdClearCon = New System.Windows.Forms.Button
		Me.cmdEgConc = New System.Windows.Forms.Button
		Me.cmdPrnC = New System.Windows.Forms.Button
		Me.cmdClose2 = New System.Windows.Forms.Button
		Me.cmdAbout2 = New System.Windows.Forms.Button
		Me.txtCVol = New System.Windows.Forms.TextBox
		Me.txtCCon = New System.Windows.Forms.TextBox
		Me.cmdConc = New System.Windows.Forms.Button
		Me.opVV = New System.Windows.Forms.RadioButton
		Me.opWV = New System.Windows.Forms.RadioButton
		Me.opWW = New System.Windows.Forms.RadioButton
		Me.txtSSG = New System.Windows.Forms.TextBox
		Me.txtSCon = New System.Windows.Forms.TextBox
		Me.cmdHCl = New System.Windows.Forms.Button
		Me.cmdHEg = New System.Windows.Forms.Button
		Me.cmdHPrnt = New System.Windows.Forms.Button
		Me.cmdHCls = New System.Windows.Forms.Button
		Me.cmdHAbout = New System.Windows.Forms.Button
		Me.txtHCon1 = New System.Windows.Forms.TextBox
		Me.txtHH1 = New System.Windows.Forms.TextBox
		Me.txtHH2 = New System.Windows.Forms.TextBox
		Me.txtHCon2 = New System.Windows.Forms.TextBox
		Me.txtHVol = New System.Windows.Forms.TextBox
		Me.cmbHE6 = New System.Windows.Forms.ComboBox
		Me.cmbHN6 = New System.Windows.Forms.ComboBox
		Me.cmbHE5 = New System.Windows.Forms.ComboBox
		Me.cmbHE4 = New System.Windows.Forms.ComboBox
		Me.cmbHE3 = New System.Windows.Forms.ComboBox
		Me.cmbHE2 = New System.Windows.Forms.ComboBox
		Me.cmbHN1 = New System.Windows.Forms.ComboBox
		Me.cmbHE1 = New System.Windows.Forms.ComboBox
		Me.cmbHN2 = New System.Windows.Forms.ComboBox
		Me.cmbHN3 = New System.Windows.Forms.ComboBox
		Me.cmbHN4 = New System.Windows.Forms.ComboBox
		Me.cmbHN5 = New System.Windows.Forms.ComboBox
		Me.cmdHCal = New System.Windows.Forms.Button
		Me.txtName = New System.Windows.Forms.TextBox
		Me.txtReag = New System.Windows.Forms.TextBox
		Me.SSTab1 = New System.Windows.Forms.TabControl
		Me._SSTab1_TabPage0 = New System.Windows.Forms.TabPage
		Me.txtD2 = New System.Windows.Forms.TextBox
		Me.txtD1 = New System.Windows.Forms.TextBox
		Me.txtResult = New System.Windows.Forms.TextBox
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.optMan = New System.Windows.Forms.RadioButton
		Me.optCal = New System.Windows.Forms.RadioButton
		Me.txtWt5 = New System.Windows.Forms.TextBox
		Me.txtWt4 = New System.Windows.Forms.TextBox
		Me.txtWt3 = New System.Windows.Forms.TextBox
		Me.txtWt2 = New System.Windows.Forms.TextBox
		Me.txtTot = New System.Windows.Forms.TextBox
		Me.txtWt1 = New System.Windows.Forms.TextBox
		Me.txtWt6 = New System.Windows.Forms.TextBox
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.fraResult = New System.Windows.Forms.GroupBox
		Me.txtDesc = New System.Windows.Forms.TextBox
		Me.Frame4 = New System.Windows.Forms.GroupBox
		Me.cmbSConc = New System.Windows.Forms.ComboBox
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.txtD3 = New System.Windows.Forms.TextBox
		Me._SSTab1_TabPage1 = New System.Windows.Forms.TabPage
		Me.txtC2 = New System.Windows.Forms.TextBox
		Me.Frame3 = New System.Windows.Forms.GroupBox
		Me.Label20 = New System.Windows.Forms.Label
		Me.Label18 = New System.Windows.Forms.Label
		Me.Label17 = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.fraCMeth = New System.Windows.Forms.GroupBox
		Me.txtRWW = New System.Windows.Forms.TextBox
		Me.txtCRes = New System.Windows.Forms.TextBox
		Me.txtC1 = New System.Windows.Forms.TextBox
		Me.fraCon = New System.Windows.Forms.GroupBox
		Me.fraStk1 = New System.Windows.Forms.GroupBox
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label19 = New System.Windows.Forms.Label
		Me.Label21 = New System.Windows.Forms.Label
		Me.txtCSolv = New System.Windows.Forms.TextBox
		Me.txtC3 = New System.Windows.Forms.TextBox
		Me._SSTab1_TabPage2 = New System.Windows.Forms.TabPage
		Me.Frame6 = New System.Windows.Forms.GroupBox
		Me.Label22 = New System.Windows.Forms.Label
		Me.Label24 = New System.Windows.Forms.Label
		Me.Label23 = New System.Windows.Forms.Label
		Me.Frame7 = New System.Windows.Forms.GroupBox
		Me.Label29 = New System.Windows.Forms.Label
		Me.Label28 = New System.Windows.Forms.Label
		Me.Label27 = New System.Windows.Forms.Label
		Me.Label26 = New System.Windows.Forms.Label
		Me.Label25 = New System.Windows.Forms.Label
		Me.Frame8 = New System.Windows.Forms.GroupBox
		Me.txtHW6 = New System.Windows.Forms.TextBox
		Me.txtHW1 = New System.Windows.Forms.TextBox
		Me.txtHTot = New System.Windows.Forms.TextBox
		Me.txtHW2 = New System.Windows.Forms.TextBox
		Me.txtHW3 = New System.Windows.Forms.TextBox
		Me.txtHW4 = New System.Windows.Forms.TextBox
		Me.txtHW5 = New System.Windows.Forms.TextBox
		Me.Label33 = New System.Windows.Forms.Label
		Me.Label32 = New System.Windows.Forms.Label
		Me.Label31 = New System.Windows.Forms.Label
		Me.Label30 = New System.Windows.Forms.Label
		Me.Frame5 = New System.Windows.Forms.GroupBox
		Me.opHY = New System.Windows.Forms.RadioButton
		Me.opAN = New System.Windows.Forms.RadioButton
		Me.Frame9 = New System.Windows.Forms.GroupBox
		Me.txtHRes = New System.Windows.Forms.TextBox
		Me.txtH3 = New System.Windows.Forms.TextBox
		Me.txtHResult = New System.Windows.Forms.TextBox
		Me.txtH1 = New System.Windows.Forms.TextBox
		Me.txtH2 = New System.Windows.Forms.TextBox
		Me.Picture1 = New System.Windows.Forms.PictureBox
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
		Me.SSTab1.SuspendLayout()
		Me._SSTab1_TabPage0.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.fraResult.SuspendLayout()
		Me.Frame4.SuspendLayout()
		Me._SSTab1_TabPage1.SuspendLayout()
		Me.Frame3.SuspendLayout()
		Me.fraCMeth.SuspendLayout()
		Me.fraCon.SuspendLayout()
		Me.fraStk1.SuspendLayout()
		Me._SSTab1_TabPage2.SuspendLayout()
		Me.Frame6.SuspendLayout()
		Me.Frame7.SuspendLayout()
		Me.Frame8.SuspendLayout()
		Me.Frame5.SuspendLayout()
		Me.Frame9.SuspendLayout()
		CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'cmbN5
		'
		Me.cmbN5.BackColor = System.Drawing.SystemColors.Window
		Me.cmbN5.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbN5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbN5.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9"})
		Me.cmbN5.Location = New System.Drawing.Point(128, 176)
		Me.cmbN5.Name = "cmbN5"
		Me.cmbN5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbN5.Size = New System.Drawing.Size(41, 21)
		Me.cmbN5.TabIndex = 11
		Me.ToolTip1.SetToolTip(Me.cmbN5, "Select the number of elements in this formula")
		'
		'cmbN4
		'
		Me.cmbN4.BackColor = System.Drawing.SystemColors.Window
		Me.cmbN4.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbN4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbN4.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9"})
		Me.cmbN4.Location = New System.Drawing.Point(128, 152)
		Me.cmbN4.Name = "cmbN4"
		Me.cmbN4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbN4.Size = New System.Drawing.Size(41, 21)
		Me.cmbN4.TabIndex = 9
		Me.ToolTip1.SetToolTip(Me.cmbN4, "Select the number of elements in this formula")
		'
		'cmbN3
		'
		Me.cmbN3.BackColor = System.Drawing.SystemColors.Window
		Me.cmbN3.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbN3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbN3.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9"})
		Me.cmbN3.Location = New System.Drawing.Point(128, 128)
		Me.cmbN3.Name = "cmbN3"
		Me.cmbN3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbN3.Size = New System.Drawing.Size(41, 21)
		Me.cmbN3.TabIndex = 7
		Me.ToolTip1.SetToolTip(Me.cmbN3, "Select the number of elements in this formula")
		'
		'cmbN2
		'
		Me.cmbN2.BackColor = System.Drawing.SystemColors.Window
		Me.cmbN2.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbN2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbN2.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9"})
		Me.cmbN2.Location = New System.Drawing.Point(128, 104)
		Me.cmbN2.Name = "cmbN2"
		Me.cmbN2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbN2.Size = New System.Drawing.Size(41, 21)
		Me.cmbN2.TabIndex = 5
		Me.ToolTip1.SetToolTip(Me.cmbN2, "Select the number of elements in this formula")
		'
		'cmbEl1
		'
		Me.cmbEl1.BackColor = System.Drawing.SystemColors.Window
		Me.cmbEl1.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbEl1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbEl1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbEl1.Items.AddRange(New Object() {"Al - Aluminium", "A  - Argon", "Ba - Barium", "B  - Boron", "Br - Bromine", "Cd - Cadmium", "Cs - Caesium", "Ca - Calcium", "C  - Carbon", "Cl - Chlorine", "Cr - Chromium", "Co - Cobalt", "Cu - Copper", "F  - Fluorine", "H  - Hydrogen", "I  - Iodine", "Fe - Iron", "Pb - Lead", "Li - Lithium", "Mg - Magnesium", "Ni - Nickel", "N  - Nitrogen", "O  - Oxygen", "P  - Phosphous", "K  - Potassium", "Si - Silicon", "Ag - Silver", "Na - Sodium", "S  - Sulphur", "Sn - Tin", "W  - Tungsten", "Zn - Zinc"})
		Me.cmbEl1.Location = New System.Drawing.Point(8, 80)
		Me.cmbEl1.Name = "cmbEl1"
		Me.cmbEl1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbEl1.Size = New System.Drawing.Size(109, 21)
		Me.cmbEl1.TabIndex = 2
		Me.ToolTip1.SetToolTip(Me.cmbEl1, "Select an Element")
		'
		'cmbN1
		'
		Me.cmbN1.BackColor = System.Drawing.SystemColors.Window
		Me.cmbN1.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbN1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbN1.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9"})
		Me.cmbN1.Location = New System.Drawing.Point(128, 80)
		Me.cmbN1.Name = "cmbN1"
		Me.cmbN1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbN1.Size = New System.Drawing.Size(41, 21)
		Me.cmbN1.TabIndex = 3
		Me.ToolTip1.SetToolTip(Me.cmbN1, "Select the number of elements in this formula")
		'
		'cmbEl2
		'
		Me.cmbEl2.BackColor = System.Drawing.SystemColors.Window
		Me.cmbEl2.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbEl2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbEl2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbEl2.Items.AddRange(New Object() {"Al - Aluminium", "A  - Argon", "Ba - Barium", "B  - Boron", "Br - Bromine", "Cd - Cadmium", "Cs - Caesium", "Ca - Calcium", "C  - Carbon", "Cl - Chlorine", "Cr - Chromium", "Co - Cobalt", "Cu - Copper", "F  - Fluorine", "H  - Hydrogen", "I  - Iodine", "Fe - Iron", "Pb - Lead", "Li - Lithium", "Mg - Magnesium", "Ni - Nickel", "N  - Nitrogen", "O  - Oxygen", "P  - Phosphous", "K  - Potassium", "Si - Silicon", "Ag - Silver", "Na - Sodium", "S  - Sulphur", "Sn - Tin", "W  - Tungsten", "Zn - Zinc"})
		Me.cmbEl2.Location = New System.Drawing.Point(8, 104)
		Me.cmbEl2.Name = "cmbEl2"
		Me.cmbEl2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbEl2.Size = New System.Drawing.Size(109, 21)
		Me.cmbEl2.TabIndex = 4
		Me.ToolTip1.SetToolTip(Me.cmbEl2, "Select an Element")
		'
		'cmbEl3
		'
		Me.cmbEl3.BackColor = System.Drawing.SystemColors.Window
		Me.cmbEl3.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbEl3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbEl3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbEl3.Items.AddRange(New Object() {"Al - Aluminium", "A  - Argon", "Ba - Barium", "B  - Boron", "Br - Bromine", "Cd - Cadmium", "Cs - Caesium", "Ca - Calcium", "C  - Carbon", "Cl - Chlorine", "Cr - Chromium", "Co - Cobalt", "Cu - Copper", "F  - Fluorine", "H  - Hydrogen", "I  - Iodine", "Fe - Iron", "Pb - Lead", "Li - Lithium", "Mg - Magnesium", "Ni - Nickel", "N  - Nitrogen", "O  - Oxygen", "P  - Phosphous", "K  - Potassium", "Si - Silicon", "Ag - Silver", "Na - Sodium", "S  - Sulphur", "Sn - Tin", "W  - Tungsten", "Zn - Zinc"})
		Me.cmbEl3.Location = New System.Drawing.Point(8, 128)
		Me.cmbEl3.Name = "cmbEl3"
		Me.cmbEl3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbEl3.Size = New System.Drawing.Size(109, 21)
		Me.cmbEl3.TabIndex = 6
		Me.ToolTip1.SetToolTip(Me.cmbEl3, "Select an Element")
		'
		'cmbEl4
		'
		Me.cmbEl4.BackColor = System.Drawing.SystemColors.Window
		Me.cmbEl4.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbEl4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbEl4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbEl4.Items.AddRange(New Object() {"Al - Aluminium", "A  - Argon", "Ba - Barium", "B  - Boron", "Br - Bromine", "Cd - Cadmium", "Cs - Caesium", "Ca - Calcium", "C  - Carbon", "Cl - Chlorine", "Cr - Chromium", "Co - Cobalt", "Cu - Copper", "F  - Fluorine", "H  - Hydrogen", "I  - Iodine", "Fe - Iron", "Pb - Lead", "Li - Lithium", "Mg - Magnesium", "Ni - Nickel", "N  - Nitrogen", "O  - Oxygen", "P  - Phosphous", "K  - Potassium", "Si - Silicon", "Ag - Silver", "Na - Sodium", "S  - Sulphur", "Sn - Tin", "W  - Tungsten", "Zn - Zinc"})
		Me.cmbEl4.Location = New System.Drawing.Point(8, 152)
		Me.cmbEl4.Name = "cmbEl4"
		Me.cmbEl4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbEl4.Size = New System.Drawing.Size(109, 21)
		Me.cmbEl4.TabIndex = 8
		Me.ToolTip1.SetToolTip(Me.cmbEl4, "Select an Element")
		'
		'cmbEl5
		'
		Me.cmbEl5.BackColor = System.Drawing.SystemColors.Window
		Me.cmbEl5.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbEl5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbEl5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbEl5.Items.AddRange(New Object() {"Al - Aluminium", "A  - Argon", "Ba - Barium", "B  - Boron", "Br - Bromine", "Cd - Cadmium", "Cs - Caesium", "Ca - Calcium", "C  - Carbon", "Cl - Chlorine", "Cr - Chromium", "Co - Cobalt", "Cu - Copper", "F  - Fluorine", "H  - Hydrogen", "I  - Iodine", "Fe - Iron", "Pb - Lead", "Li - Lithium", "Mg - Magnesium", "Ni - Nickel", "N  - Nitrogen", "O  - Oxygen", "P  - Phosphous", "K  - Potassium", "Si - Silicon", "Ag - Silver", "Na - Sodium", "S  - Sulphur", "Sn - Tin", "W  - Tungsten", "Zn - Zinc"})
		Me.cmbEl5.Location = New System.Drawing.Point(8, 176)
		Me.cmbEl5.Name = "cmbEl5"
		Me.cmbEl5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbEl5.Size = New System.Drawing.Size(109, 21)
		Me.cmbEl5.TabIndex = 10
		Me.ToolTip1.SetToolTip(Me.cmbEl5, "Select an Element")
		'
		'cmbN6
		'
		Me.cmbN6.BackColor = System.Drawing.SystemColors.Window
		Me.cmbN6.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbN6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbN6.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9"})
		Me.cmbN6.Location = New System.Drawing.Point(128, 200)
		Me.cmbN6.Name = "cmbN6"
		Me.cmbN6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbN6.Size = New System.Drawing.Size(41, 21)
		Me.cmbN6.TabIndex = 13
		Me.ToolTip1.SetToolTip(Me.cmbN6, "Select the number of elements in this formula")
		'
		'cmbEl6
		'
		Me.cmbEl6.BackColor = System.Drawing.SystemColors.Window
		Me.cmbEl6.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbEl6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbEl6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbEl6.Items.AddRange(New Object() {"Al - Aluminium", "A  - Argon", "Ba - Barium", "B  - Boron", "Br - Bromine", "Cd - Cadmium", "Cs - Caesium", "Ca - Calcium", "C  - Carbon", "Cl - Chlorine", "Cr - Chromium", "Co - Cobalt", "Cu - Copper", "F  - Fluorine", "H  - Hydrogen", "I  - Iodine", "Fe - Iron", "Pb - Lead", "Li - Lithium", "Mg - Magnesium", "Ni - Nickel", "N  - Nitrogen", "O  - Oxygen", "P  - Phosphous", "K  - Potassium", "Si - Silicon", "Ag - Silver", "Na - Sodium", "S  - Sulphur", "Sn - Tin", "W  - Tungsten", "Zn - Zinc"})
		Me.cmbEl6.Location = New System.Drawing.Point(8, 200)
		Me.cmbEl6.Name = "cmbEl6"
		Me.cmbEl6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbEl6.Size = New System.Drawing.Size(109, 21)
		Me.cmbEl6.TabIndex = 12
		Me.ToolTip1.SetToolTip(Me.cmbEl6, "Select an Element")
		'
		'txtMol
		'
		Me.txtMol.AcceptsReturn = True
		Me.txtMol.BackColor = System.Drawing.SystemColors.Window
		Me.txtMol.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMol.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMol.Location = New System.Drawing.Point(119, 24)
		Me.txtMol.MaxLength = 0
		Me.txtMol.Name = "txtMol"
		Me.txtMol.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMol.Size = New System.Drawing.Size(49, 20)
		Me.txtMol.TabIndex = 16
		Me.txtMol.Text = "1"
		Me.ToolTip1.SetToolTip(Me.txtMol, "Enter the Molarity required")
		'
		'txtVol
		'
		Me.txtVol.AcceptsReturn = True
		Me.txtVol.BackColor = System.Drawing.SystemColors.Window
		Me.txtVol.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtVol.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVol.Location = New System.Drawing.Point(119, 48)
		Me.txtVol.MaxLength = 0
		Me.txtVol.Name = "txtVol"
		Me.txtVol.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtVol.Size = New System.Drawing.Size(49, 20)
		Me.txtVol.TabIndex = 17
		Me.txtVol.Text = "1"
		Me.ToolTip1.SetToolTip(Me.txtVol, "Enter how many  Litres you wish to make")
		'
		'cmdCal
		'
		Me.cmdCal.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.cmdCal.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdCal.FlatAppearance.BorderColor = System.Drawing.Color.Green
		Me.cmdCal.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.cmdCal.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCal.Location = New System.Drawing.Point(272, 184)
		Me.cmdCal.Name = "cmdCal"
		Me.cmdCal.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdCal.Size = New System.Drawing.Size(243, 25)
		Me.cmdCal.TabIndex = 18
		Me.cmdCal.Text = "4. Calculate"
		Me.ToolTip1.SetToolTip(Me.cmdCal, "Click here to calculate your result")
		Me.cmdCal.UseVisualStyleBackColor = True
		'
		'cmdAbout
		'
		Me.cmdAbout.BackColor = System.Drawing.SystemColors.Control
		Me.cmdAbout.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdAbout.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdAbout.Image = CType(resources.GetObject("cmdAbout.Image"), System.Drawing.Image)
		Me.cmdAbout.ImageAlign = System.Drawing.ContentAlignment.TopCenter
		Me.cmdAbout.Location = New System.Drawing.Point(535, 260)
		Me.cmdAbout.Name = "cmdAbout"
		Me.cmdAbout.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdAbout.Size = New System.Drawing.Size(73, 55)
		Me.cmdAbout.TabIndex = 23
		Me.cmdAbout.Text = "&About"
		Me.cmdAbout.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.ToolTip1.SetToolTip(Me.cmdAbout, "Click here for Program Details")
		Me.cmdAbout.UseVisualStyleBackColor = True
		'
		'cmdClose
		'
		Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
		Me.cmdClose.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdClose.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdClose.Image = CType(resources.GetObject("cmdClose.Image"), System.Drawing.Image)
		Me.cmdClose.ImageAlign = System.Drawing.ContentAlignment.TopCenter
		Me.cmdClose.Location = New System.Drawing.Point(535, 13)
		Me.cmdClose.Name = "cmdClose"
		Me.cmdClose.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdClose.Size = New System.Drawing.Size(73, 55)
		Me.cmdClose.TabIndex = 19
		Me.cmdClose.Text = "E&xit"
		Me.cmdClose.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.ToolTip1.SetToolTip(Me.cmdClose, "Exit this program")
		Me.cmdClose.UseVisualStyleBackColor = True
		'
		'cmdPrint
		'
		Me.cmdPrint.BackColor = System.Drawing.SystemColors.Control
		Me.cmdPrint.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdPrint.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdPrint.Image = CType(resources.GetObject("cmdPrint.Image"), System.Drawing.Image)
		Me.cmdPrint.ImageAlign = System.Drawing.ContentAlignment.TopCenter
		Me.cmdPrint.Location = New System.Drawing.Point(535, 137)
		Me.cmdPrint.Name = "cmdPrint"
		Me.cmdPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdPrint.Size = New System.Drawing.Size(73, 55)
		Me.cmdPrint.TabIndex = 21
		Me.cmdPrint.Text = "&Print"
		Me.cmdPrint.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.ToolTip1.SetToolTip(Me.cmdPrint, "Print Instructions and Label")
		Me.cmdPrint.UseVisualStyleBackColor = True
		'
		'cmdExample
		'
		Me.cmdExample.BackColor = System.Drawing.SystemColors.Control
		Me.cmdExample.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdExample.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdExample.Image = CType(resources.GetObject("cmdExample.Image"), System.Drawing.Image)
		Me.cmdExample.ImageAlign = System.Drawing.ContentAlignment.TopCenter
		Me.cmdExample.Location = New System.Drawing.Point(535, 200)
		Me.cmdExample.Name = "cmdExample"
		Me.cmdExample.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdExample.Size = New System.Drawing.Size(73, 55)
		Me.cmdExample.TabIndex = 22
		Me.cmdExample.Text = "&Example"
		Me.cmdExample.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.ToolTip1.SetToolTip(Me.cmdExample, "Click here to view an example.")
		Me.cmdExample.UseVisualStyleBackColor = True
		'
		'cmdClear
		'
		Me.cmdClear.BackColor = System.Drawing.SystemColors.Control
		Me.cmdClear.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdClear.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdClear.Image = CType(resources.GetObject("cmdClear.Image"), System.Drawing.Image)
		Me.cmdClear.ImageAlign = System.Drawing.ContentAlignment.TopCenter
		Me.cmdClear.Location = New System.Drawing.Point(535, 76)
		Me.cmdClear.Name = "cmdClear"
		Me.cmdClear.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdClear.Size = New System.Drawing.Size(73, 55)
		Me.cmdClear.TabIndex = 20
		Me.cmdClear.Text = "&Clear"
		Me.cmdClear.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.ToolTip1.SetToolTip(Me.cmdClear, "Clear this calculation")
		Me.cmdClear.UseVisualStyleBackColor = True
		'
		'txtSG
		'
		Me.txtSG.AcceptsReturn = True
		Me.txtSG.BackColor = System.Drawing.SystemColors.Window
		Me.txtSG.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSG.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSG.Location = New System.Drawing.Point(119, 48)
		Me.txtSG.MaxLength = 0
		Me.txtSG.Name = "txtSG"
		Me.txtSG.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSG.Size = New System.Drawing.Size(49, 20)
		Me.txtSG.TabIndex = 15
		Me.txtSG.Text = "1.00"
		Me.ToolTip1.SetToolTip(Me.txtSG, "Enter the Specific Gravity if required.")
		'
		'txtConc
		'
		Me.txtConc.AcceptsReturn = True
		Me.txtConc.BackColor = System.Drawing.SystemColors.Window
		Me.txtConc.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtConc.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtConc.Location = New System.Drawing.Point(119, 24)
		Me.txtConc.MaxLength = 0
		Me.txtConc.Name = "txtConc"
		Me.txtConc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtConc.Size = New System.Drawing.Size(49, 20)
		Me.txtConc.TabIndex = 14
		Me.txtConc.Text = "100"
		Me.ToolTip1.SetToolTip(Me.txtConc, "Enter the Conc of the Stock Solution")
		'
		'cmdClearCon
		'
		Me.cmdClearCon.BackColor = System.Drawing.SystemColors.Control
		Me.cmdClearCon.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdClearCon.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdClearCon.Image = CType(resources.GetObject("cmdClearCon.Image"), System.Drawing.Image)
		Me.cmdClearCon.ImageAlign = System.Drawing.ContentAlignment.TopCenter
		Me.cmdClearCon.Location = New System.Drawing.Point(535, 76)
		Me.cmdClearCon.Name = "cmdClearCon"
		Me.cmdClearCon.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdClearCon.Size = New System.Drawing.Size(73, 55)
		Me.cmdClearCon.TabIndex = 33
		Me.cmdClearCon.Text = "&Clear"
		Me.cmdClearCon.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.ToolTip1.SetToolTip(Me.cmdClearCon, "Clear this calculation")
		Me.cmdClearCon.UseVisualStyleBackColor = True
		'
		'cmdEgConc
		'
		Me.cmdEgConc.BackColor = System.Drawing.SystemColors.Control
		Me.cmdEgConc.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdEgConc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdEgConc.Image = CType(resources.GetObject("cmdEgConc.Image"), System.Drawing.Image)
		Me.cmdEgConc.ImageAlign = System.Drawing.ContentAlignment.TopCenter
		Me.cmdEgConc.Location = New System.Drawing.Point(535, 200)
		Me.cmdEgConc.Name = "cmdEgConc"
		Me.cmdEgConc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdEgConc.Size = New System.Drawing.Size(73, 55)
		Me.cmdEgConc.TabIndex = 35
		Me.cmdEgConc.Text = "&Example"
		Me.cmdEgConc.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.ToolTip1.SetToolTip(Me.cmdEgConc, "Click here to view an example.")
		Me.cmdEgConc.UseVisualStyleBackColor = True
		'
		'cmdPrnC
		'
		Me.cmdPrnC.BackColor = System.Drawing.SystemColors.Control
		Me.cmdPrnC.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdPrnC.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdPrnC.Image = CType(resources.GetObject("cmdPrnC.Image"), System.Drawing.Image)
		Me.cmdPrnC.ImageAlign = System.Drawing.ContentAlignment.TopCenter
		Me.cmdPrnC.Location = New System.Drawing.Point(535, 137)
		Me.cmdPrnC.Name = "cmdPrnC"
		Me.cmdPrnC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdPrnC.Size = New System.Drawing.Size(73, 55)
		Me.cmdPrnC.TabIndex = 34
		Me.cmdPrnC.Text = "&Print"
		Me.cmdPrnC.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.ToolTip1.SetToolTip(Me.cmdPrnC, "Print Instructions and Label")
		Me.cmdPrnC.UseVisualStyleBackColor = True
		'
		'cmdClose2
		'
		Me.cmdClose2.BackColor = System.Drawing.SystemColors.Control
		Me.cmdClose2.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdClose2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdClose2.Image = CType(resources.GetObject("cmdClose2.Image"), System.Drawing.Image)
		Me.cmdClose2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
		Me.cmdClose2.Location = New System.Drawing.Point(535, 13)
		Me.cmdClose2.Name = "cmdClose2"
		Me.cmdClose2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdClose2.Size = New System.Drawing.Size(73, 55)
		Me.cmdClose2.TabIndex = 32
		Me.cmdClose2.Text = "E&xit"
		Me.cmdClose2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.ToolTip1.SetToolTip(Me.cmdClose2, "Exit this program")
		Me.cmdClose2.UseVisualStyleBackColor = True
		'
		'cmdAbout2
		'
		Me.cmdAbout2.BackColor = System.Drawing.SystemColors.Control
		Me.cmdAbout2.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdAbout2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdAbout2.Image = CType(resources.GetObject("cmdAbout2.Image"), System.Drawing.Image)
		Me.cmdAbout2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
		Me.cmdAbout2.Location = New System.Drawing.Point(535, 260)
		Me.cmdAbout2.Name = "cmdAbout2"
		Me.cmdAbout2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdAbout2.Size = New System.Drawing.Size(73, 55)
		Me.cmdAbout2.TabIndex = 36
		Me.cmdAbout2.Text = "&About"
		Me.cmdAbout2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.ToolTip1.SetToolTip(Me.cmdAbout2, "Click here for Program Details")
		Me.cmdAbout2.UseVisualStyleBackColor = True
		'
		'txtCVol
		'
		Me.txtCVol.AcceptsReturn = True
		Me.txtCVol.BackColor = System.Drawing.SystemColors.Window
		Me.txtCVol.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCVol.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCVol.Location = New System.Drawing.Point(123, 64)
		Me.txtCVol.MaxLength = 0
		Me.txtCVol.Name = "txtCVol"
		Me.txtCVol.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCVol.Size = New System.Drawing.Size(49, 20)
		Me.txtCVol.TabIndex = 30
		Me.txtCVol.Text = "1"
		Me.ToolTip1.SetToolTip(Me.txtCVol, "Enter the amount you wish to make")
		'
		'txtCCon
		'
		Me.txtCCon.AcceptsReturn = True
		Me.txtCCon.BackColor = System.Drawing.SystemColors.Window
		Me.txtCCon.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCCon.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCCon.Location = New System.Drawing.Point(123, 32)
		Me.txtCCon.MaxLength = 0
		Me.txtCCon.Name = "txtCCon"
		Me.txtCCon.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCCon.Size = New System.Drawing.Size(49, 20)
		Me.txtCCon.TabIndex = 29
		Me.txtCCon.Text = "15"
		Me.ToolTip1.SetToolTip(Me.txtCCon, "Enter the Concentration required")
		'
		'cmdConc
		'
		Me.cmdConc.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.cmdConc.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdConc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdConc.Location = New System.Drawing.Point(246, 140)
		Me.cmdConc.Name = "cmdConc"
		Me.cmdConc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdConc.Size = New System.Drawing.Size(261, 25)
		Me.cmdConc.TabIndex = 31
		Me.cmdConc.Text = "4. Calculate"
		Me.ToolTip1.SetToolTip(Me.cmdConc, "Click here to calculate your result")
		Me.cmdConc.UseVisualStyleBackColor = True
		'
		'opVV
		'
		Me.opVV.BackColor = System.Drawing.SystemColors.Control
		Me.opVV.Cursor = System.Windows.Forms.Cursors.Default
		Me.opVV.ForeColor = System.Drawing.SystemColors.ControlText
		Me.opVV.Location = New System.Drawing.Point(16, 64)
		Me.opVV.Name = "opVV"
		Me.opVV.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.opVV.Size = New System.Drawing.Size(89, 17)
		Me.opVV.TabIndex = 26
		Me.opVV.TabStop = True
		Me.opVV.Text = "% v/v"
		Me.ToolTip1.SetToolTip(Me.opVV, "Volume per Volume Concentrations")
		Me.opVV.UseVisualStyleBackColor = False
		'
		'opWV
		'
		Me.opWV.BackColor = System.Drawing.SystemColors.Control
		Me.opWV.Cursor = System.Windows.Forms.Cursors.Default
		Me.opWV.ForeColor = System.Drawing.SystemColors.ControlText
		Me.opWV.Location = New System.Drawing.Point(16, 40)
		Me.opWV.Name = "opWV"
		Me.opWV.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.opWV.Size = New System.Drawing.Size(89, 17)
		Me.opWV.TabIndex = 25
		Me.opWV.TabStop = True
		Me.opWV.Text = "% w/v"
		Me.ToolTip1.SetToolTip(Me.opWV, "Weight per Volume Concentrations")
		Me.opWV.UseVisualStyleBackColor = False
		'
		'opWW
		'
		Me.opWW.BackColor = System.Drawing.SystemColors.Control
		Me.opWW.Cursor = System.Windows.Forms.Cursors.Default
		Me.opWW.ForeColor = System.Drawing.SystemColors.ControlText
		Me.opWW.Location = New System.Drawing.Point(16, 16)
		Me.opWW.Name = "opWW"
		Me.opWW.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.opWW.Size = New System.Drawing.Size(97, 17)
		Me.opWW.TabIndex = 24
		Me.opWW.TabStop = True
		Me.opWW.Text = "% w/w"
		Me.ToolTip1.SetToolTip(Me.opWW, "Weight per Weight Concentrations")
		Me.opWW.UseVisualStyleBackColor = False
		'
		'txtSSG
		'
		Me.txtSSG.AcceptsReturn = True
		Me.txtSSG.BackColor = System.Drawing.SystemColors.Window
		Me.txtSSG.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSSG.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSSG.Location = New System.Drawing.Point(150, 45)
		Me.txtSSG.MaxLength = 0
		Me.txtSSG.Name = "txtSSG"
		Me.txtSSG.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSSG.Size = New System.Drawing.Size(49, 20)
		Me.txtSSG.TabIndex = 28
		Me.txtSSG.Text = "1.00"
		Me.ToolTip1.SetToolTip(Me.txtSSG, "Enter the SG of the stock solution")
		'
		'txtSCon
		'
		Me.txtSCon.AcceptsReturn = True
		Me.txtSCon.BackColor = System.Drawing.SystemColors.Window
		Me.txtSCon.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSCon.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSCon.Location = New System.Drawing.Point(150, 21)
		Me.txtSCon.MaxLength = 0
		Me.txtSCon.Name = "txtSCon"
		Me.txtSCon.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSCon.Size = New System.Drawing.Size(49, 20)
		Me.txtSCon.TabIndex = 27
		Me.txtSCon.Text = "100"
		Me.ToolTip1.SetToolTip(Me.txtSCon, "Enter the Conc of the Stock Solution")
		'
		'cmdHCl
		'
		Me.cmdHCl.BackColor = System.Drawing.SystemColors.Control
		Me.cmdHCl.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdHCl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdHCl.Image = CType(resources.GetObject("cmdHCl.Image"), System.Drawing.Image)
		Me.cmdHCl.ImageAlign = System.Drawing.ContentAlignment.TopCenter
		Me.cmdHCl.Location = New System.Drawing.Point(535, 76)
		Me.cmdHCl.Name = "cmdHCl"
		Me.cmdHCl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdHCl.Size = New System.Drawing.Size(73, 55)
		Me.cmdHCl.TabIndex = 57
		Me.cmdHCl.Text = "&Clear"
		Me.cmdHCl.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.ToolTip1.SetToolTip(Me.cmdHCl, "Clear this calculation")
		Me.cmdHCl.UseVisualStyleBackColor = True
		'
		'cmdHEg
		'
		Me.cmdHEg.BackColor = System.Drawing.SystemColors.Control
		Me.cmdHEg.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdHEg.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdHEg.Image = CType(resources.GetObject("cmdHEg.Image"), System.Drawing.Image)
		Me.cmdHEg.ImageAlign = System.Drawing.ContentAlignment.TopCenter
		Me.cmdHEg.Location = New System.Drawing.Point(535, 200)
		Me.cmdHEg.Name = "cmdHEg"
		Me.cmdHEg.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdHEg.Size = New System.Drawing.Size(73, 55)
		Me.cmdHEg.TabIndex = 59
		Me.cmdHEg.Text = "&Example"
		Me.cmdHEg.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.ToolTip1.SetToolTip(Me.cmdHEg, "Click here to view an example.")
		Me.cmdHEg.UseVisualStyleBackColor = True
		'
		'cmdHPrnt
		'
		Me.cmdHPrnt.BackColor = System.Drawing.SystemColors.Control
		Me.cmdHPrnt.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdHPrnt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdHPrnt.Image = CType(resources.GetObject("cmdHPrnt.Image"), System.Drawing.Image)
		Me.cmdHPrnt.ImageAlign = System.Drawing.ContentAlignment.TopCenter
		Me.cmdHPrnt.Location = New System.Drawing.Point(535, 137)
		Me.cmdHPrnt.Name = "cmdHPrnt"
		Me.cmdHPrnt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdHPrnt.Size = New System.Drawing.Size(73, 55)
		Me.cmdHPrnt.TabIndex = 58
		Me.cmdHPrnt.Text = "&Print"
		Me.cmdHPrnt.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.ToolTip1.SetToolTip(Me.cmdHPrnt, "Print Instructions and Label")
		Me.cmdHPrnt.UseVisualStyleBackColor = True
		'
		'cmdHCls
		'
		Me.cmdHCls.BackColor = System.Drawing.SystemColors.Control
		Me.cmdHCls.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdHCls.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdHCls.Image = CType(resources.GetObject("cmdHCls.Image"), System.Drawing.Image)
		Me.cmdHCls.ImageAlign = System.Drawing.ContentAlignment.TopCenter
		Me.cmdHCls.Location = New System.Drawing.Point(535, 13)
		Me.cmdHCls.Name = "cmdHCls"
		Me.cmdHCls.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdHCls.Size = New System.Drawing.Size(73, 55)
		Me.cmdHCls.TabIndex = 56
		Me.cmdHCls.Text = "E&xit"
		Me.cmdHCls.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.ToolTip1.SetToolTip(Me.cmdHCls, "Exit this program")
		Me.cmdHCls.UseVisualStyleBackColor = True
		'
		'cmdHAbout
		'
		Me.cmdHAbout.BackColor = System.Drawing.SystemColors.Control
		Me.cmdHAbout.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdHAbout.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdHAbout.Image = CType(resources.GetObject("cmdHAbout.Image"), System.Drawing.Image)
		Me.cmdHAbout.ImageAlign = System.Drawing.ContentAlignment.TopCenter
		Me.cmdHAbout.Location = New System.Drawing.Point(535, 260)
		Me.cmdHAbout.Name = "cmdHAbout"
		Me.cmdHAbout.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdHAbout.Size = New System.Drawing.Size(73, 55)
		Me.cmdHAbout.TabIndex = 60
		Me.cmdHAbout.Text = "&About"
		Me.cmdHAbout.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.ToolTip1.SetToolTip(Me.cmdHAbout, "Click here for Program Details")
		Me.cmdHAbout.UseVisualStyleBackColor = True
		'
		'txtHCon1
		'
		Me.txtHCon1.AcceptsReturn = True
		Me.txtHCon1.BackColor = System.Drawing.SystemColors.Window
		Me.txtHCon1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtHCon1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHCon1.Location = New System.Drawing.Point(136, 23)
		Me.txtHCon1.MaxLength = 0
		Me.txtHCon1.Name = "txtHCon1"
		Me.txtHCon1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtHCon1.Size = New System.Drawing.Size(49, 20)
		Me.txtHCon1.TabIndex = 50
		Me.txtHCon1.Text = "100"
		Me.ToolTip1.SetToolTip(Me.txtHCon1, "Enter the Conc of the Stock Solution")
		'
		'txtHH1
		'
		Me.txtHH1.AcceptsReturn = True
		Me.txtHH1.BackColor = System.Drawing.SystemColors.Window
		Me.txtHH1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtHH1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHH1.Location = New System.Drawing.Point(136, 47)
		Me.txtHH1.MaxLength = 0
		Me.txtHH1.Name = "txtHH1"
		Me.txtHH1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtHH1.Size = New System.Drawing.Size(49, 20)
		Me.txtHH1.TabIndex = 51
		Me.txtHH1.Text = "0"
		Me.ToolTip1.SetToolTip(Me.txtHH1, "Enter the number of H2Os in the stock solution")
		'
		'txtHH2
		'
		Me.txtHH2.AcceptsReturn = True
		Me.txtHH2.BackColor = System.Drawing.SystemColors.Window
		Me.txtHH2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtHH2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHH2.Location = New System.Drawing.Point(136, 48)
		Me.txtHH2.MaxLength = 0
		Me.txtHH2.Name = "txtHH2"
		Me.txtHH2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtHH2.Size = New System.Drawing.Size(49, 20)
		Me.txtHH2.TabIndex = 53
		Me.txtHH2.Text = "0"
		Me.ToolTip1.SetToolTip(Me.txtHH2, "Enter the number of H2Os required for the Hydrate")
		'
		'txtHCon2
		'
		Me.txtHCon2.AcceptsReturn = True
		Me.txtHCon2.BackColor = System.Drawing.SystemColors.Window
		Me.txtHCon2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtHCon2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHCon2.Location = New System.Drawing.Point(136, 24)
		Me.txtHCon2.MaxLength = 0
		Me.txtHCon2.Name = "txtHCon2"
		Me.txtHCon2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtHCon2.Size = New System.Drawing.Size(49, 20)
		Me.txtHCon2.TabIndex = 52
		Me.txtHCon2.Text = "15"
		Me.ToolTip1.SetToolTip(Me.txtHCon2, "Enter the Concentration required")
		'
		'txtHVol
		'
		Me.txtHVol.AcceptsReturn = True
		Me.txtHVol.BackColor = System.Drawing.SystemColors.Window
		Me.txtHVol.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtHVol.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHVol.Location = New System.Drawing.Point(136, 72)
		Me.txtHVol.MaxLength = 0
		Me.txtHVol.Name = "txtHVol"
		Me.txtHVol.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtHVol.Size = New System.Drawing.Size(49, 20)
		Me.txtHVol.TabIndex = 54
		Me.txtHVol.Text = "100"
		Me.ToolTip1.SetToolTip(Me.txtHVol, "Enter the amount you wish to make")
		'
		'cmbHE6
		'
		Me.cmbHE6.BackColor = System.Drawing.SystemColors.Window
		Me.cmbHE6.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbHE6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbHE6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbHE6.Items.AddRange(New Object() {"Al - Aluminium", "A  - Argon", "Ba - Barium", "B  - Boron", "Br - Bromine", "Cd - Cadmium", "Cs - Caesium", "Ca - Calcium", "C  - Carbon", "Cl - Chlorine", "Cr - Chromium", "Co - Cobalt", "Cu - Copper", "F  - Fluorine", "H  - Hydrogen", "I  - Iodine", "Fe - Iron", "Pb - Lead", "Li - Lithium", "Mg - Magnesium", "Ni - Nickel", "N  - Nitrogen", "O  - Oxygen", "P  - Phosphous", "K  - Potassium", "Si - Silicon", "Ag - Silver", "Na - Sodium", "S  - Sulphur", "Sn - Tin", "W  - Tungsten", "Zn - Zinc"})
		Me.cmbHE6.Location = New System.Drawing.Point(8, 160)
		Me.cmbHE6.Name = "cmbHE6"
		Me.cmbHE6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbHE6.Size = New System.Drawing.Size(97, 21)
		Me.cmbHE6.TabIndex = 48
		Me.ToolTip1.SetToolTip(Me.cmbHE6, "Select an Element")
		'
		'cmbHN6
		'
		Me.cmbHN6.BackColor = System.Drawing.SystemColors.Window
		Me.cmbHN6.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbHN6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbHN6.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9"})
		Me.cmbHN6.Location = New System.Drawing.Point(120, 160)
		Me.cmbHN6.Name = "cmbHN6"
		Me.cmbHN6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbHN6.Size = New System.Drawing.Size(41, 21)
		Me.cmbHN6.TabIndex = 49
		Me.ToolTip1.SetToolTip(Me.cmbHN6, "Select the number of elements in this formula")
		'
		'cmbHE5
		'
		Me.cmbHE5.BackColor = System.Drawing.SystemColors.Window
		Me.cmbHE5.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbHE5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbHE5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbHE5.Items.AddRange(New Object() {"Al - Aluminium", "A  - Argon", "Ba - Barium", "B  - Boron", "Br - Bromine", "Cd - Cadmium", "Cs - Caesium", "Ca - Calcium", "C  - Carbon", "Cl - Chlorine", "Cr - Chromium", "Co - Cobalt", "Cu - Copper", "F  - Fluorine", "H  - Hydrogen", "I  - Iodine", "Fe - Iron", "Pb - Lead", "Li - Lithium", "Mg - Magnesium", "Ni - Nickel", "N  - Nitrogen", "O  - Oxygen", "P  - Phosphous", "K  - Potassium", "Si - Silicon", "Ag - Silver", "Na - Sodium", "S  - Sulphur", "Sn - Tin", "W  - Tungsten", "Zn - Zinc"})
		Me.cmbHE5.Location = New System.Drawing.Point(8, 136)
		Me.cmbHE5.Name = "cmbHE5"
		Me.cmbHE5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbHE5.Size = New System.Drawing.Size(97, 21)
		Me.cmbHE5.TabIndex = 46
		Me.ToolTip1.SetToolTip(Me.cmbHE5, "Select an Element")
		'
		'cmbHE4
		'
		Me.cmbHE4.BackColor = System.Drawing.SystemColors.Window
		Me.cmbHE4.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbHE4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbHE4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbHE4.Items.AddRange(New Object() {"Al - Aluminium", "A  - Argon", "Ba - Barium", "B  - Boron", "Br - Bromine", "Cd - Cadmium", "Cs - Caesium", "Ca - Calcium", "C  - Carbon", "Cl - Chlorine", "Cr - Chromium", "Co - Cobalt", "Cu - Copper", "F  - Fluorine", "H  - Hydrogen", "I  - Iodine", "Fe - Iron", "Pb - Lead", "Li - Lithium", "Mg - Magnesium", "Ni - Nickel", "N  - Nitrogen", "O  - Oxygen", "P  - Phosphous", "K  - Potassium", "Si - Silicon", "Ag - Silver", "Na - Sodium", "S  - Sulphur", "Sn - Tin", "W  - Tungsten", "Zn - Zinc"})
		Me.cmbHE4.Location = New System.Drawing.Point(8, 112)
		Me.cmbHE4.Name = "cmbHE4"
		Me.cmbHE4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbHE4.Size = New System.Drawing.Size(97, 21)
		Me.cmbHE4.TabIndex = 44
		Me.ToolTip1.SetToolTip(Me.cmbHE4, "Select an Element")
		'
		'cmbHE3
		'
		Me.cmbHE3.BackColor = System.Drawing.SystemColors.Window
		Me.cmbHE3.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbHE3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbHE3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbHE3.Items.AddRange(New Object() {"Al - Aluminium", "A  - Argon", "Ba - Barium", "B  - Boron", "Br - Bromine", "Cd - Cadmium", "Cs - Caesium", "Ca - Calcium", "C  - Carbon", "Cl - Chlorine", "Cr - Chromium", "Co - Cobalt", "Cu - Copper", "F  - Fluorine", "H  - Hydrogen", "I  - Iodine", "Fe - Iron", "Pb - Lead", "Li - Lithium", "Mg - Magnesium", "Ni - Nickel", "N  - Nitrogen", "O  - Oxygen", "P  - Phosphous", "K  - Potassium", "Si - Silicon", "Ag - Silver", "Na - Sodium", "S  - Sulphur", "Sn - Tin", "W  - Tungsten", "Zn - Zinc"})
		Me.cmbHE3.Location = New System.Drawing.Point(8, 88)
		Me.cmbHE3.Name = "cmbHE3"
		Me.cmbHE3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbHE3.Size = New System.Drawing.Size(97, 21)
		Me.cmbHE3.TabIndex = 42
		Me.ToolTip1.SetToolTip(Me.cmbHE3, "Select an Element")
		'
		'cmbHE2
		'
		Me.cmbHE2.BackColor = System.Drawing.SystemColors.Window
		Me.cmbHE2.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbHE2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbHE2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbHE2.Items.AddRange(New Object() {"Al - Aluminium", "A  - Argon", "Ba - Barium", "B  - Boron", "Br - Bromine", "Cd - Cadmium", "Cs - Caesium", "Ca - Calcium", "C  - Carbon", "Cl - Chlorine", "Cr - Chromium", "Co - Cobalt", "Cu - Copper", "F  - Fluorine", "H  - Hydrogen", "I  - Iodine", "Fe - Iron", "Pb - Lead", "Li - Lithium", "Mg - Magnesium", "Ni - Nickel", "N  - Nitrogen", "O  - Oxygen", "P  - Phosphous", "K  - Potassium", "Si - Silicon", "Ag - Silver", "Na - Sodium", "S  - Sulphur", "Sn - Tin", "W  - Tungsten", "Zn - Zinc"})
		Me.cmbHE2.Location = New System.Drawing.Point(8, 64)
		Me.cmbHE2.Name = "cmbHE2"
		Me.cmbHE2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbHE2.Size = New System.Drawing.Size(97, 21)
		Me.cmbHE2.TabIndex = 40
		Me.ToolTip1.SetToolTip(Me.cmbHE2, "Select an Element")
		'
		'cmbHN1
		'
		Me.cmbHN1.BackColor = System.Drawing.SystemColors.Window
		Me.cmbHN1.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbHN1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbHN1.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9"})
		Me.cmbHN1.Location = New System.Drawing.Point(120, 40)
		Me.cmbHN1.Name = "cmbHN1"
		Me.cmbHN1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbHN1.Size = New System.Drawing.Size(41, 21)
		Me.cmbHN1.TabIndex = 39
		Me.ToolTip1.SetToolTip(Me.cmbHN1, "Select the number of elements in this formula")
		'
		'cmbHE1
		'
		Me.cmbHE1.BackColor = System.Drawing.SystemColors.Window
		Me.cmbHE1.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbHE1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbHE1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbHE1.Items.AddRange(New Object() {"Al - Aluminium", "A  - Argon", "Ba - Barium", "B  - Boron", "Br - Bromine", "Cd - Cadmium", "Cs - Caesium", "Ca - Calcium", "C  - Carbon", "Cl - Chlorine", "Cr - Chromium", "Co - Cobalt", "Cu - Copper", "F  - Fluorine", "H  - Hydrogen", "I  - Iodine", "Fe - Iron", "Pb - Lead", "Li - Lithium", "Mg - Magnesium", "Ni - Nickel", "N  - Nitrogen", "O  - Oxygen", "P  - Phosphous", "K  - Potassium", "Si - Silicon", "Ag - Silver", "Na - Sodium", "S  - Sulphur", "Sn - Tin", "W  - Tungsten", "Zn - Zinc"})
		Me.cmbHE1.Location = New System.Drawing.Point(8, 40)
		Me.cmbHE1.Name = "cmbHE1"
		Me.cmbHE1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbHE1.Size = New System.Drawing.Size(97, 21)
		Me.cmbHE1.TabIndex = 38
		Me.ToolTip1.SetToolTip(Me.cmbHE1, "Select an Element")
		'
		'cmbHN2
		'
		Me.cmbHN2.BackColor = System.Drawing.SystemColors.Window
		Me.cmbHN2.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbHN2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbHN2.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9"})
		Me.cmbHN2.Location = New System.Drawing.Point(120, 64)
		Me.cmbHN2.Name = "cmbHN2"
		Me.cmbHN2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbHN2.Size = New System.Drawing.Size(41, 21)
		Me.cmbHN2.TabIndex = 41
		Me.ToolTip1.SetToolTip(Me.cmbHN2, "Select the number of elements in this formula")
		'
		'cmbHN3
		'
		Me.cmbHN3.BackColor = System.Drawing.SystemColors.Window
		Me.cmbHN3.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbHN3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbHN3.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9"})
		Me.cmbHN3.Location = New System.Drawing.Point(120, 88)
		Me.cmbHN3.Name = "cmbHN3"
		Me.cmbHN3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbHN3.Size = New System.Drawing.Size(41, 21)
		Me.cmbHN3.TabIndex = 43
		Me.ToolTip1.SetToolTip(Me.cmbHN3, "Select the number of elements in this formula")
		'
		'cmbHN4
		'
		Me.cmbHN4.BackColor = System.Drawing.SystemColors.Window
		Me.cmbHN4.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbHN4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbHN4.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9"})
		Me.cmbHN4.Location = New System.Drawing.Point(120, 112)
		Me.cmbHN4.Name = "cmbHN4"
		Me.cmbHN4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbHN4.Size = New System.Drawing.Size(41, 21)
		Me.cmbHN4.TabIndex = 45
		Me.ToolTip1.SetToolTip(Me.cmbHN4, "Select the number of elements in this formula")
		'
		'cmbHN5
		'
		Me.cmbHN5.BackColor = System.Drawing.SystemColors.Window
		Me.cmbHN5.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbHN5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbHN5.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9"})
		Me.cmbHN5.Location = New System.Drawing.Point(120, 136)
		Me.cmbHN5.Name = "cmbHN5"
		Me.cmbHN5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbHN5.Size = New System.Drawing.Size(41, 21)
		Me.cmbHN5.TabIndex = 47
		Me.ToolTip1.SetToolTip(Me.cmbHN5, "Select the number of elements in this formula")
		'
		'cmdHCal
		'
		Me.cmdHCal.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.cmdHCal.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdHCal.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdHCal.Location = New System.Drawing.Point(272, 208)
		Me.cmdHCal.Name = "cmdHCal"
		Me.cmdHCal.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdHCal.Size = New System.Drawing.Size(244, 25)
		Me.cmdHCal.TabIndex = 55
		Me.cmdHCal.Text = "5. Calculate"
		Me.ToolTip1.SetToolTip(Me.cmdHCal, "Click here to calculate your result")
		Me.cmdHCal.UseVisualStyleBackColor = True
		'
		'txtName
		'
		Me.txtName.AcceptsReturn = True
		Me.txtName.BackColor = System.Drawing.SystemColors.Window
		Me.txtName.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtName.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtName.Location = New System.Drawing.Point(168, 64)
		Me.txtName.MaxLength = 0
		Me.txtName.Name = "txtName"
		Me.txtName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtName.Size = New System.Drawing.Size(249, 20)
		Me.txtName.TabIndex = 1
		Me.ToolTip1.SetToolTip(Me.txtName, "Enter the Chemical Name")
		'
		'txtReag
		'
		Me.txtReag.AcceptsReturn = True
		Me.txtReag.BackColor = System.Drawing.SystemColors.Window
		Me.txtReag.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtReag.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtReag.Location = New System.Drawing.Point(16, 64)
		Me.txtReag.MaxLength = 0
		Me.txtReag.Name = "txtReag"
		Me.txtReag.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtReag.Size = New System.Drawing.Size(121, 20)
		Me.txtReag.TabIndex = 0
		Me.ToolTip1.SetToolTip(Me.txtReag, "Enter the Chemical Formula")
		'
		'SSTab1
		'
		Me.SSTab1.Controls.Add(Me._SSTab1_TabPage0)
		Me.SSTab1.Controls.Add(Me._SSTab1_TabPage1)
		Me.SSTab1.Controls.Add(Me._SSTab1_TabPage2)
		Me.SSTab1.ItemSize = New System.Drawing.Size(42, 17)
		Me.SSTab1.Location = New System.Drawing.Point(8, 90)
		Me.SSTab1.Name = "SSTab1"
		Me.SSTab1.SelectedIndex = 0
		Me.SSTab1.Size = New System.Drawing.Size(632, 342)
		Me.SSTab1.TabIndex = 37
		'
		'_SSTab1_TabPage0
		'
		Me._SSTab1_TabPage0.Controls.Add(Me.txtD2)
		Me._SSTab1_TabPage0.Controls.Add(Me.txtD1)
		Me._SSTab1_TabPage0.Controls.Add(Me.txtResult)
		Me._SSTab1_TabPage0.Controls.Add(Me.Frame1)
		Me._SSTab1_TabPage0.Controls.Add(Me.Frame2)
		Me._SSTab1_TabPage0.Controls.Add(Me.cmdCal)
		Me._SSTab1_TabPage0.Controls.Add(Me.fraResult)
		Me._SSTab1_TabPage0.Controls.Add(Me.cmdAbout)
		Me._SSTab1_TabPage0.Controls.Add(Me.cmdClose)
		Me._SSTab1_TabPage0.Controls.Add(Me.cmdPrint)
		Me._SSTab1_TabPage0.Controls.Add(Me.cmdExample)
		Me._SSTab1_TabPage0.Controls.Add(Me.cmdClear)
		Me._SSTab1_TabPage0.Controls.Add(Me.Frame4)
		Me._SSTab1_TabPage0.Controls.Add(Me.txtD3)
		Me._SSTab1_TabPage0.Location = New System.Drawing.Point(4, 21)
		Me._SSTab1_TabPage0.Name = "_SSTab1_TabPage0"
		Me._SSTab1_TabPage0.Size = New System.Drawing.Size(624, 317)
		Me._SSTab1_TabPage0.TabIndex = 0
		Me._SSTab1_TabPage0.Text = "Molar Solution"
		'
		'txtD2
		'
		Me.txtD2.AcceptsReturn = True
		Me.txtD2.BackColor = System.Drawing.SystemColors.Window
		Me.txtD2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtD2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtD2.Location = New System.Drawing.Point(200, 288)
		Me.txtD2.MaxLength = 0
		Me.txtD2.Name = "txtD2"
		Me.txtD2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtD2.Size = New System.Drawing.Size(137, 20)
		Me.txtD2.TabIndex = 85
		Me.txtD2.Text = "txtD2"
		Me.txtD2.Visible = False
		'
		'txtD1
		'
		Me.txtD1.AcceptsReturn = True
		Me.txtD1.BackColor = System.Drawing.SystemColors.Window
		Me.txtD1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtD1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtD1.Location = New System.Drawing.Point(72, 280)
		Me.txtD1.MaxLength = 0
		Me.txtD1.Name = "txtD1"
		Me.txtD1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtD1.Size = New System.Drawing.Size(121, 20)
		Me.txtD1.TabIndex = 84
		Me.txtD1.Text = "txtD1"
		Me.txtD1.Visible = False
		'
		'txtResult
		'
		Me.txtResult.AcceptsReturn = True
		Me.txtResult.BackColor = System.Drawing.SystemColors.Window
		Me.txtResult.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtResult.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtResult.Location = New System.Drawing.Point(8, 280)
		Me.txtResult.MaxLength = 0
		Me.txtResult.Name = "txtResult"
		Me.txtResult.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtResult.Size = New System.Drawing.Size(49, 20)
		Me.txtResult.TabIndex = 86
		Me.txtResult.Text = "Text1"
		Me.txtResult.Visible = False
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me.optMan)
		Me.Frame1.Controls.Add(Me.optCal)
		Me.Frame1.Controls.Add(Me.cmbN5)
		Me.Frame1.Controls.Add(Me.txtWt5)
		Me.Frame1.Controls.Add(Me.cmbN4)
		Me.Frame1.Controls.Add(Me.txtWt4)
		Me.Frame1.Controls.Add(Me.cmbN3)
		Me.Frame1.Controls.Add(Me.txtWt3)
		Me.Frame1.Controls.Add(Me.cmbN2)
		Me.Frame1.Controls.Add(Me.txtWt2)
		Me.Frame1.Controls.Add(Me.txtTot)
		Me.Frame1.Controls.Add(Me.txtWt1)
		Me.Frame1.Controls.Add(Me.cmbEl1)
		Me.Frame1.Controls.Add(Me.cmbN1)
		Me.Frame1.Controls.Add(Me.cmbEl2)
		Me.Frame1.Controls.Add(Me.cmbEl3)
		Me.Frame1.Controls.Add(Me.cmbEl4)
		Me.Frame1.Controls.Add(Me.cmbEl5)
		Me.Frame1.Controls.Add(Me.cmbN6)
		Me.Frame1.Controls.Add(Me.cmbEl6)
		Me.Frame1.Controls.Add(Me.txtWt6)
		Me.Frame1.Controls.Add(Me.Label8)
		Me.Frame1.Controls.Add(Me.Label4)
		Me.Frame1.Controls.Add(Me.Label3)
		Me.Frame1.Controls.Add(Me.Label2)
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(8, 24)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(257, 265)
		Me.Frame1.TabIndex = 65
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "1. Select Elements"
		'
		'optMan
		'
		Me.optMan.BackColor = System.Drawing.SystemColors.Control
		Me.optMan.Cursor = System.Windows.Forms.Cursors.Default
		Me.optMan.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.optMan.Location = New System.Drawing.Point(128, 24)
		Me.optMan.Name = "optMan"
		Me.optMan.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optMan.Size = New System.Drawing.Size(121, 17)
		Me.optMan.TabIndex = 137
		Me.optMan.TabStop = True
		Me.optMan.Text = "Enter Manual Mol Wt"
		Me.optMan.UseVisualStyleBackColor = False
		'
		'optCal
		'
		Me.optCal.BackColor = System.Drawing.SystemColors.Control
		Me.optCal.Checked = True
		Me.optCal.Cursor = System.Windows.Forms.Cursors.Default
		Me.optCal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.optCal.Location = New System.Drawing.Point(8, 24)
		Me.optCal.Name = "optCal"
		Me.optCal.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optCal.Size = New System.Drawing.Size(113, 17)
		Me.optCal.TabIndex = 136
		Me.optCal.TabStop = True
		Me.optCal.Text = "Calculate Mol Wt"
		Me.optCal.UseVisualStyleBackColor = False
		'
		'txtWt5
		'
		Me.txtWt5.AcceptsReturn = True
		Me.txtWt5.BackColor = System.Drawing.SystemColors.Menu
		Me.txtWt5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtWt5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtWt5.Location = New System.Drawing.Point(184, 176)
		Me.txtWt5.MaxLength = 0
		Me.txtWt5.Name = "txtWt5"
		Me.txtWt5.ReadOnly = True
		Me.txtWt5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtWt5.Size = New System.Drawing.Size(57, 20)
		Me.txtWt5.TabIndex = 72
		Me.txtWt5.TabStop = False
		'
		'txtWt4
		'
		Me.txtWt4.AcceptsReturn = True
		Me.txtWt4.BackColor = System.Drawing.SystemColors.Menu
		Me.txtWt4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtWt4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtWt4.Location = New System.Drawing.Point(184, 152)
		Me.txtWt4.MaxLength = 0
		Me.txtWt4.Name = "txtWt4"
		Me.txtWt4.ReadOnly = True
		Me.txtWt4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtWt4.Size = New System.Drawing.Size(57, 20)
		Me.txtWt4.TabIndex = 71
		Me.txtWt4.TabStop = False
		'
		'txtWt3
		'
		Me.txtWt3.AcceptsReturn = True
		Me.txtWt3.BackColor = System.Drawing.SystemColors.Menu
		Me.txtWt3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtWt3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtWt3.Location = New System.Drawing.Point(184, 128)
		Me.txtWt3.MaxLength = 0
		Me.txtWt3.Name = "txtWt3"
		Me.txtWt3.ReadOnly = True
		Me.txtWt3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtWt3.Size = New System.Drawing.Size(57, 20)
		Me.txtWt3.TabIndex = 70
		Me.txtWt3.TabStop = False
		'
		'txtWt2
		'
		Me.txtWt2.AcceptsReturn = True
		Me.txtWt2.BackColor = System.Drawing.SystemColors.Menu
		Me.txtWt2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtWt2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtWt2.Location = New System.Drawing.Point(184, 104)
		Me.txtWt2.MaxLength = 0
		Me.txtWt2.Name = "txtWt2"
		Me.txtWt2.ReadOnly = True
		Me.txtWt2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtWt2.Size = New System.Drawing.Size(57, 20)
		Me.txtWt2.TabIndex = 69
		Me.txtWt2.TabStop = False
		'
		'txtTot
		'
		Me.txtTot.AcceptsReturn = True
		Me.txtTot.BackColor = System.Drawing.SystemColors.Menu
		Me.txtTot.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTot.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTot.Location = New System.Drawing.Point(184, 232)
		Me.txtTot.MaxLength = 0
		Me.txtTot.Name = "txtTot"
		Me.txtTot.ReadOnly = True
		Me.txtTot.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTot.Size = New System.Drawing.Size(57, 20)
		Me.txtTot.TabIndex = 68
		Me.txtTot.TabStop = False
		'
		'txtWt1
		'
		Me.txtWt1.AcceptsReturn = True
		Me.txtWt1.BackColor = System.Drawing.SystemColors.Menu
		Me.txtWt1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtWt1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtWt1.Location = New System.Drawing.Point(184, 80)
		Me.txtWt1.MaxLength = 0
		Me.txtWt1.Name = "txtWt1"
		Me.txtWt1.ReadOnly = True
		Me.txtWt1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtWt1.Size = New System.Drawing.Size(57, 20)
		Me.txtWt1.TabIndex = 67
		Me.txtWt1.TabStop = False
		'
		'txtWt6
		'
		Me.txtWt6.AcceptsReturn = True
		Me.txtWt6.BackColor = System.Drawing.SystemColors.Menu
		Me.txtWt6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtWt6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtWt6.Location = New System.Drawing.Point(184, 200)
		Me.txtWt6.MaxLength = 0
		Me.txtWt6.Name = "txtWt6"
		Me.txtWt6.ReadOnly = True
		Me.txtWt6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtWt6.Size = New System.Drawing.Size(57, 20)
		Me.txtWt6.TabIndex = 66
		Me.txtWt6.TabStop = False
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(128, 56)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(49, 17)
		Me.Label8.TabIndex = 76
		Me.Label8.Text = "Number"
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(24, 232)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(153, 17)
		Me.Label4.TabIndex = 75
		Me.Label4.Text = "Total Molecular Weight = "
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomRight
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(184, 48)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(57, 33)
		Me.Label3.TabIndex = 74
		Me.Label3.Text = "Molecular Weight"
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(8, 56)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(73, 17)
		Me.Label2.TabIndex = 73
		Me.Label2.Text = "Element"
		'
		'Frame2
		'
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Controls.Add(Me.txtMol)
		Me.Frame2.Controls.Add(Me.txtVol)
		Me.Frame2.Controls.Add(Me.Label5)
		Me.Frame2.Controls.Add(Me.Label6)
		Me.Frame2.Controls.Add(Me.Label7)
		Me.Frame2.Controls.Add(Me.Label1)
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.Location = New System.Drawing.Point(272, 104)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(243, 73)
		Me.Frame2.TabIndex = 77
		Me.Frame2.TabStop = False
		Me.Frame2.Text = "3. Required Solution"
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(8, 24)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(114, 17)
		Me.Label5.TabIndex = 81
		Me.Label5.Text = "Molarity Required:"
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(8, 48)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(114, 17)
		Me.Label6.TabIndex = 80
		Me.Label6.Text = "Volume Required:"
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Location = New System.Drawing.Point(175, 48)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(62, 17)
		Me.Label7.TabIndex = 79
		Me.Label7.Text = "Litre(s)"
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(175, 24)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(62, 17)
		Me.Label1.TabIndex = 78
		Me.Label1.Text = "Molar"
		'
		'fraResult
		'
		Me.fraResult.BackColor = System.Drawing.SystemColors.Control
		Me.fraResult.Controls.Add(Me.txtDesc)
		Me.fraResult.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraResult.Location = New System.Drawing.Point(272, 208)
		Me.fraResult.Name = "fraResult"
		Me.fraResult.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraResult.Size = New System.Drawing.Size(243, 81)
		Me.fraResult.TabIndex = 82
		Me.fraResult.TabStop = False
		Me.fraResult.Text = "Result"
		Me.fraResult.Visible = False
		'
		'txtDesc
		'
		Me.txtDesc.AcceptsReturn = True
		Me.txtDesc.BackColor = System.Drawing.SystemColors.Menu
		Me.txtDesc.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtDesc.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDesc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.txtDesc.Location = New System.Drawing.Point(8, 16)
		Me.txtDesc.MaxLength = 0
		Me.txtDesc.Multiline = True
		Me.txtDesc.Name = "txtDesc"
		Me.txtDesc.ReadOnly = True
		Me.txtDesc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDesc.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.txtDesc.Size = New System.Drawing.Size(229, 57)
		Me.txtDesc.TabIndex = 83
		'
		'Frame4
		'
		Me.Frame4.BackColor = System.Drawing.SystemColors.Control
		Me.Frame4.Controls.Add(Me.cmbSConc)
		Me.Frame4.Controls.Add(Me.txtSG)
		Me.Frame4.Controls.Add(Me.txtConc)
		Me.Frame4.Controls.Add(Me.Label13)
		Me.Frame4.Controls.Add(Me.Label12)
		Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame4.Location = New System.Drawing.Point(272, 24)
		Me.Frame4.Name = "Frame4"
		Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame4.Size = New System.Drawing.Size(243, 73)
		Me.Frame4.TabIndex = 104
		Me.Frame4.TabStop = False
		Me.Frame4.Text = "2. Stock Solution"
		'
		'cmbSConc
		'
		Me.cmbSConc.BackColor = System.Drawing.SystemColors.Window
		Me.cmbSConc.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbSConc.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbSConc.Items.AddRange(New Object() {"%", "M"})
		Me.cmbSConc.Location = New System.Drawing.Point(175, 24)
		Me.cmbSConc.Name = "cmbSConc"
		Me.cmbSConc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbSConc.Size = New System.Drawing.Size(49, 21)
		Me.cmbSConc.TabIndex = 134
		Me.cmbSConc.Text = "cmbSConc"
		'
		'Label13
		'
		Me.Label13.BackColor = System.Drawing.SystemColors.Control
		Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.Location = New System.Drawing.Point(8, 48)
		Me.Label13.Name = "Label13"
		Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label13.Size = New System.Drawing.Size(114, 17)
		Me.Label13.TabIndex = 106
		Me.Label13.Text = "Specific Gravity:"
		'
		'Label12
		'
		Me.Label12.BackColor = System.Drawing.SystemColors.Control
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.Location = New System.Drawing.Point(8, 24)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(114, 17)
		Me.Label12.TabIndex = 105
		Me.Label12.Text = "Conc of Stock Soln:"
		'
		'txtD3
		'
		Me.txtD3.AcceptsReturn = True
		Me.txtD3.BackColor = System.Drawing.SystemColors.Window
		Me.txtD3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtD3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtD3.Location = New System.Drawing.Point(344, 288)
		Me.txtD3.MaxLength = 0
		Me.txtD3.Name = "txtD3"
		Me.txtD3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtD3.Size = New System.Drawing.Size(121, 20)
		Me.txtD3.TabIndex = 135
		Me.txtD3.Text = "txtD3"
		Me.txtD3.Visible = False
		'
		'_SSTab1_TabPage1
		'
		Me._SSTab1_TabPage1.Controls.Add(Me.txtC2)
		Me._SSTab1_TabPage1.Controls.Add(Me.cmdClearCon)
		Me._SSTab1_TabPage1.Controls.Add(Me.cmdEgConc)
		Me._SSTab1_TabPage1.Controls.Add(Me.cmdPrnC)
		Me._SSTab1_TabPage1.Controls.Add(Me.cmdClose2)
		Me._SSTab1_TabPage1.Controls.Add(Me.cmdAbout2)
		Me._SSTab1_TabPage1.Controls.Add(Me.Frame3)
		Me._SSTab1_TabPage1.Controls.Add(Me.fraCMeth)
		Me._SSTab1_TabPage1.Controls.Add(Me.cmdConc)
		Me._SSTab1_TabPage1.Controls.Add(Me.txtCRes)
		Me._SSTab1_TabPage1.Controls.Add(Me.txtC1)
		Me._SSTab1_TabPage1.Controls.Add(Me.fraCon)
		Me._SSTab1_TabPage1.Controls.Add(Me.fraStk1)
		Me._SSTab1_TabPage1.Controls.Add(Me.txtCSolv)
		Me._SSTab1_TabPage1.Controls.Add(Me.txtC3)
		Me._SSTab1_TabPage1.Location = New System.Drawing.Point(4, 21)
		Me._SSTab1_TabPage1.Name = "_SSTab1_TabPage1"
		Me._SSTab1_TabPage1.Size = New System.Drawing.Size(624, 317)
		Me._SSTab1_TabPage1.TabIndex = 1
		Me._SSTab1_TabPage1.Text = "% Solution"
		'
		'txtC2
		'
		Me.txtC2.AcceptsReturn = True
		Me.txtC2.BackColor = System.Drawing.SystemColors.Window
		Me.txtC2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtC2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtC2.Location = New System.Drawing.Point(80, 288)
		Me.txtC2.MaxLength = 0
		Me.txtC2.Name = "txtC2"
		Me.txtC2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtC2.Size = New System.Drawing.Size(137, 20)
		Me.txtC2.TabIndex = 95
		Me.txtC2.Text = "txtC2"
		Me.txtC2.Visible = False
		'
		'Frame3
		'
		Me.Frame3.BackColor = System.Drawing.SystemColors.Control
		Me.Frame3.Controls.Add(Me.txtCVol)
		Me.Frame3.Controls.Add(Me.txtCCon)
		Me.Frame3.Controls.Add(Me.Label20)
		Me.Frame3.Controls.Add(Me.Label18)
		Me.Frame3.Controls.Add(Me.Label17)
		Me.Frame3.Controls.Add(Me.Label15)
		Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame3.Location = New System.Drawing.Point(8, 136)
		Me.Frame3.Name = "Frame3"
		Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame3.Size = New System.Drawing.Size(232, 121)
		Me.Frame3.TabIndex = 87
		Me.Frame3.TabStop = False
		Me.Frame3.Text = "3. Required Solution"
		Me.Frame3.Visible = False
		'
		'Label20
		'
		Me.Label20.BackColor = System.Drawing.SystemColors.Control
		Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label20.Location = New System.Drawing.Point(179, 32)
		Me.Label20.Name = "Label20"
		Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label20.Size = New System.Drawing.Size(47, 17)
		Me.Label20.TabIndex = 101
		Me.Label20.Text = "% w/w"
		'
		'Label18
		'
		Me.Label18.BackColor = System.Drawing.SystemColors.Control
		Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label18.Location = New System.Drawing.Point(178, 67)
		Me.Label18.Name = "Label18"
		Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label18.Size = New System.Drawing.Size(48, 17)
		Me.Label18.TabIndex = 90
		Me.Label18.Text = "mL"
		'
		'Label17
		'
		Me.Label17.BackColor = System.Drawing.SystemColors.Control
		Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label17.Location = New System.Drawing.Point(16, 64)
		Me.Label17.Name = "Label17"
		Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label17.Size = New System.Drawing.Size(101, 17)
		Me.Label17.TabIndex = 89
		Me.Label17.Text = "Volume Required:"
		'
		'Label15
		'
		Me.Label15.BackColor = System.Drawing.SystemColors.Control
		Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.Location = New System.Drawing.Point(16, 32)
		Me.Label15.Name = "Label15"
		Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label15.Size = New System.Drawing.Size(101, 17)
		Me.Label15.TabIndex = 88
		Me.Label15.Text = "Conc Required:"
		'
		'fraCMeth
		'
		Me.fraCMeth.BackColor = System.Drawing.SystemColors.Control
		Me.fraCMeth.Controls.Add(Me.txtRWW)
		Me.fraCMeth.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraCMeth.Location = New System.Drawing.Point(246, 176)
		Me.fraCMeth.Name = "fraCMeth"
		Me.fraCMeth.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraCMeth.Size = New System.Drawing.Size(261, 81)
		Me.fraCMeth.TabIndex = 91
		Me.fraCMeth.TabStop = False
		Me.fraCMeth.Text = "Method"
		Me.fraCMeth.Visible = False
		'
		'txtRWW
		'
		Me.txtRWW.AcceptsReturn = True
		Me.txtRWW.BackColor = System.Drawing.SystemColors.Menu
		Me.txtRWW.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtRWW.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRWW.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.txtRWW.Location = New System.Drawing.Point(8, 16)
		Me.txtRWW.MaxLength = 0
		Me.txtRWW.Multiline = True
		Me.txtRWW.Name = "txtRWW"
		Me.txtRWW.ReadOnly = True
		Me.txtRWW.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRWW.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.txtRWW.Size = New System.Drawing.Size(247, 57)
		Me.txtRWW.TabIndex = 92
		'
		'txtCRes
		'
		Me.txtCRes.AcceptsReturn = True
		Me.txtCRes.BackColor = System.Drawing.SystemColors.Window
		Me.txtCRes.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCRes.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCRes.Location = New System.Drawing.Point(16, 264)
		Me.txtCRes.MaxLength = 0
		Me.txtCRes.Name = "txtCRes"
		Me.txtCRes.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCRes.Size = New System.Drawing.Size(49, 20)
		Me.txtCRes.TabIndex = 93
		Me.txtCRes.Text = "Text1"
		Me.txtCRes.Visible = False
		'
		'txtC1
		'
		Me.txtC1.AcceptsReturn = True
		Me.txtC1.BackColor = System.Drawing.SystemColors.Window
		Me.txtC1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtC1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtC1.Location = New System.Drawing.Point(80, 264)
		Me.txtC1.MaxLength = 0
		Me.txtC1.Name = "txtC1"
		Me.txtC1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtC1.Size = New System.Drawing.Size(121, 20)
		Me.txtC1.TabIndex = 94
		Me.txtC1.Text = "txtC1"
		Me.txtC1.Visible = False
		'
		'fraCon
		'
		Me.fraCon.BackColor = System.Drawing.SystemColors.Control
		Me.fraCon.Controls.Add(Me.opVV)
		Me.fraCon.Controls.Add(Me.opWV)
		Me.fraCon.Controls.Add(Me.opWW)
		Me.fraCon.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraCon.Location = New System.Drawing.Point(8, 40)
		Me.fraCon.Name = "fraCon"
		Me.fraCon.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraCon.Size = New System.Drawing.Size(145, 89)
		Me.fraCon.TabIndex = 96
		Me.fraCon.TabStop = False
		Me.fraCon.Text = "1. Type of Concentration"
		'
		'fraStk1
		'
		Me.fraStk1.BackColor = System.Drawing.SystemColors.Control
		Me.fraStk1.Controls.Add(Me.txtSSG)
		Me.fraStk1.Controls.Add(Me.txtSCon)
		Me.fraStk1.Controls.Add(Me.Label14)
		Me.fraStk1.Controls.Add(Me.Label19)
		Me.fraStk1.Controls.Add(Me.Label21)
		Me.fraStk1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraStk1.Location = New System.Drawing.Point(160, 40)
		Me.fraStk1.Name = "fraStk1"
		Me.fraStk1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraStk1.Size = New System.Drawing.Size(347, 89)
		Me.fraStk1.TabIndex = 97
		Me.fraStk1.TabStop = False
		Me.fraStk1.Text = "2. Stock Solution"
		'
		'Label14
		'
		Me.Label14.BackColor = System.Drawing.SystemColors.Control
		Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label14.Location = New System.Drawing.Point(8, 48)
		Me.Label14.Name = "Label14"
		Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label14.Size = New System.Drawing.Size(119, 17)
		Me.Label14.TabIndex = 100
		Me.Label14.Text = "Specific Gravity:"
		'
		'Label19
		'
		Me.Label19.BackColor = System.Drawing.SystemColors.Control
		Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label19.Location = New System.Drawing.Point(206, 21)
		Me.Label19.Name = "Label19"
		Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label19.Size = New System.Drawing.Size(39, 17)
		Me.Label19.TabIndex = 99
		Me.Label19.Text = "%"
		'
		'Label21
		'
		Me.Label21.BackColor = System.Drawing.SystemColors.Control
		Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label21.Location = New System.Drawing.Point(8, 24)
		Me.Label21.Name = "Label21"
		Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label21.Size = New System.Drawing.Size(148, 17)
		Me.Label21.TabIndex = 98
		Me.Label21.Text = "Conc of Stock Soln:"
		'
		'txtCSolv
		'
		Me.txtCSolv.AcceptsReturn = True
		Me.txtCSolv.BackColor = System.Drawing.SystemColors.Window
		Me.txtCSolv.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCSolv.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCSolv.Location = New System.Drawing.Point(8, 320)
		Me.txtCSolv.MaxLength = 0
		Me.txtCSolv.Name = "txtCSolv"
		Me.txtCSolv.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCSolv.Size = New System.Drawing.Size(57, 20)
		Me.txtCSolv.TabIndex = 102
		Me.txtCSolv.Text = "Text2"
		Me.txtCSolv.Visible = False
		'
		'txtC3
		'
		Me.txtC3.AcceptsReturn = True
		Me.txtC3.BackColor = System.Drawing.SystemColors.Window
		Me.txtC3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtC3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtC3.Location = New System.Drawing.Point(232, 264)
		Me.txtC3.MaxLength = 0
		Me.txtC3.Name = "txtC3"
		Me.txtC3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtC3.Size = New System.Drawing.Size(97, 20)
		Me.txtC3.TabIndex = 103
		Me.txtC3.Text = "txtC3"
		Me.txtC3.Visible = False
		'
		'_SSTab1_TabPage2
		'
		Me._SSTab1_TabPage2.Controls.Add(Me.cmdHCl)
		Me._SSTab1_TabPage2.Controls.Add(Me.cmdHEg)
		Me._SSTab1_TabPage2.Controls.Add(Me.cmdHPrnt)
		Me._SSTab1_TabPage2.Controls.Add(Me.cmdHCls)
		Me._SSTab1_TabPage2.Controls.Add(Me.cmdHAbout)
		Me._SSTab1_TabPage2.Controls.Add(Me.Frame6)
		Me._SSTab1_TabPage2.Controls.Add(Me.Frame7)
		Me._SSTab1_TabPage2.Controls.Add(Me.Frame8)
		Me._SSTab1_TabPage2.Controls.Add(Me.Frame5)
		Me._SSTab1_TabPage2.Controls.Add(Me.cmdHCal)
		Me._SSTab1_TabPage2.Controls.Add(Me.Frame9)
		Me._SSTab1_TabPage2.Controls.Add(Me.txtH3)
		Me._SSTab1_TabPage2.Controls.Add(Me.txtHResult)
		Me._SSTab1_TabPage2.Controls.Add(Me.txtH1)
		Me._SSTab1_TabPage2.Controls.Add(Me.txtH2)
		Me._SSTab1_TabPage2.Location = New System.Drawing.Point(4, 21)
		Me._SSTab1_TabPage2.Name = "_SSTab1_TabPage2"
		Me._SSTab1_TabPage2.Size = New System.Drawing.Size(624, 317)
		Me._SSTab1_TabPage2.TabIndex = 2
		Me._SSTab1_TabPage2.Text = "Hydrate Solution"
		'
		'Frame6
		'
		Me.Frame6.BackColor = System.Drawing.SystemColors.Control
		Me.Frame6.Controls.Add(Me.txtHCon1)
		Me.Frame6.Controls.Add(Me.txtHH1)
		Me.Frame6.Controls.Add(Me.Label22)
		Me.Frame6.Controls.Add(Me.Label24)
		Me.Frame6.Controls.Add(Me.Label23)
		Me.Frame6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame6.Location = New System.Drawing.Point(272, 24)
		Me.Frame6.Name = "Frame6"
		Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame6.Size = New System.Drawing.Size(244, 73)
		Me.Frame6.TabIndex = 110
		Me.Frame6.TabStop = False
		Me.Frame6.Text = "3. Stock Solution"
		'
		'Label22
		'
		Me.Label22.BackColor = System.Drawing.SystemColors.Control
		Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label22.Location = New System.Drawing.Point(8, 48)
		Me.Label22.Name = "Label22"
		Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label22.Size = New System.Drawing.Size(108, 17)
		Me.Label22.TabIndex = 119
		Me.Label22.Text = "Number of H2O:"
		'
		'Label24
		'
		Me.Label24.BackColor = System.Drawing.SystemColors.Control
		Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label24.Location = New System.Drawing.Point(8, 24)
		Me.Label24.Name = "Label24"
		Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label24.Size = New System.Drawing.Size(122, 17)
		Me.Label24.TabIndex = 112
		Me.Label24.Text = "Conc of Stock Soln:"
		'
		'Label23
		'
		Me.Label23.BackColor = System.Drawing.SystemColors.Control
		Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label23.Location = New System.Drawing.Point(192, 23)
		Me.Label23.Name = "Label23"
		Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label23.Size = New System.Drawing.Size(41, 17)
		Me.Label23.TabIndex = 111
		Me.Label23.Text = "%"
		'
		'Frame7
		'
		Me.Frame7.BackColor = System.Drawing.SystemColors.Control
		Me.Frame7.Controls.Add(Me.txtHH2)
		Me.Frame7.Controls.Add(Me.txtHCon2)
		Me.Frame7.Controls.Add(Me.txtHVol)
		Me.Frame7.Controls.Add(Me.Label29)
		Me.Frame7.Controls.Add(Me.Label28)
		Me.Frame7.Controls.Add(Me.Label27)
		Me.Frame7.Controls.Add(Me.Label26)
		Me.Frame7.Controls.Add(Me.Label25)
		Me.Frame7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame7.Location = New System.Drawing.Point(272, 104)
		Me.Frame7.Name = "Frame7"
		Me.Frame7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame7.Size = New System.Drawing.Size(244, 97)
		Me.Frame7.TabIndex = 113
		Me.Frame7.TabStop = False
		Me.Frame7.Text = "4. Required Solution"
		'
		'Label29
		'
		Me.Label29.BackColor = System.Drawing.SystemColors.Control
		Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label29.Location = New System.Drawing.Point(16, 48)
		Me.Label29.Name = "Label29"
		Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label29.Size = New System.Drawing.Size(114, 17)
		Me.Label29.TabIndex = 118
		Me.Label29.Text = "Number of H2O:"
		'
		'Label28
		'
		Me.Label28.BackColor = System.Drawing.SystemColors.Control
		Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label28.Location = New System.Drawing.Point(16, 24)
		Me.Label28.Name = "Label28"
		Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label28.Size = New System.Drawing.Size(114, 17)
		Me.Label28.TabIndex = 117
		Me.Label28.Text = "Conc Required:"
		'
		'Label27
		'
		Me.Label27.BackColor = System.Drawing.SystemColors.Control
		Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label27.Location = New System.Drawing.Point(16, 72)
		Me.Label27.Name = "Label27"
		Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label27.Size = New System.Drawing.Size(114, 17)
		Me.Label27.TabIndex = 116
		Me.Label27.Text = "Volume Required:"
		'
		'Label26
		'
		Me.Label26.BackColor = System.Drawing.SystemColors.Control
		Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label26.Location = New System.Drawing.Point(192, 72)
		Me.Label26.Name = "Label26"
		Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label26.Size = New System.Drawing.Size(33, 17)
		Me.Label26.TabIndex = 115
		Me.Label26.Text = "mL"
		'
		'Label25
		'
		Me.Label25.BackColor = System.Drawing.SystemColors.Control
		Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label25.Location = New System.Drawing.Point(191, 24)
		Me.Label25.Name = "Label25"
		Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label25.Size = New System.Drawing.Size(47, 17)
		Me.Label25.TabIndex = 114
		Me.Label25.Text = "% w/v"
		'
		'Frame8
		'
		Me.Frame8.BackColor = System.Drawing.SystemColors.Control
		Me.Frame8.Controls.Add(Me.txtHW6)
		Me.Frame8.Controls.Add(Me.cmbHE6)
		Me.Frame8.Controls.Add(Me.cmbHN6)
		Me.Frame8.Controls.Add(Me.cmbHE5)
		Me.Frame8.Controls.Add(Me.cmbHE4)
		Me.Frame8.Controls.Add(Me.cmbHE3)
		Me.Frame8.Controls.Add(Me.cmbHE2)
		Me.Frame8.Controls.Add(Me.cmbHN1)
		Me.Frame8.Controls.Add(Me.cmbHE1)
		Me.Frame8.Controls.Add(Me.txtHW1)
		Me.Frame8.Controls.Add(Me.txtHTot)
		Me.Frame8.Controls.Add(Me.txtHW2)
		Me.Frame8.Controls.Add(Me.cmbHN2)
		Me.Frame8.Controls.Add(Me.txtHW3)
		Me.Frame8.Controls.Add(Me.cmbHN3)
		Me.Frame8.Controls.Add(Me.txtHW4)
		Me.Frame8.Controls.Add(Me.cmbHN4)
		Me.Frame8.Controls.Add(Me.txtHW5)
		Me.Frame8.Controls.Add(Me.cmbHN5)
		Me.Frame8.Controls.Add(Me.Label33)
		Me.Frame8.Controls.Add(Me.Label32)
		Me.Frame8.Controls.Add(Me.Label31)
		Me.Frame8.Controls.Add(Me.Label30)
		Me.Frame8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame8.Location = New System.Drawing.Point(8, 80)
		Me.Frame8.Name = "Frame8"
		Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame8.Size = New System.Drawing.Size(257, 233)
		Me.Frame8.TabIndex = 120
		Me.Frame8.TabStop = False
		Me.Frame8.Text = "2. Select Elements"
		'
		'txtHW6
		'
		Me.txtHW6.AcceptsReturn = True
		Me.txtHW6.BackColor = System.Drawing.SystemColors.Menu
		Me.txtHW6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtHW6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHW6.Location = New System.Drawing.Point(184, 160)
		Me.txtHW6.MaxLength = 0
		Me.txtHW6.Name = "txtHW6"
		Me.txtHW6.ReadOnly = True
		Me.txtHW6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtHW6.Size = New System.Drawing.Size(57, 20)
		Me.txtHW6.TabIndex = 127
		Me.txtHW6.TabStop = False
		'
		'txtHW1
		'
		Me.txtHW1.AcceptsReturn = True
		Me.txtHW1.BackColor = System.Drawing.SystemColors.Menu
		Me.txtHW1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtHW1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHW1.Location = New System.Drawing.Point(184, 40)
		Me.txtHW1.MaxLength = 0
		Me.txtHW1.Name = "txtHW1"
		Me.txtHW1.ReadOnly = True
		Me.txtHW1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtHW1.Size = New System.Drawing.Size(57, 20)
		Me.txtHW1.TabIndex = 126
		Me.txtHW1.TabStop = False
		'
		'txtHTot
		'
		Me.txtHTot.AcceptsReturn = True
		Me.txtHTot.BackColor = System.Drawing.SystemColors.Menu
		Me.txtHTot.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtHTot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtHTot.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHTot.Location = New System.Drawing.Point(184, 192)
		Me.txtHTot.MaxLength = 0
		Me.txtHTot.Name = "txtHTot"
		Me.txtHTot.ReadOnly = True
		Me.txtHTot.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtHTot.Size = New System.Drawing.Size(57, 20)
		Me.txtHTot.TabIndex = 125
		Me.txtHTot.TabStop = False
		'
		'txtHW2
		'
		Me.txtHW2.AcceptsReturn = True
		Me.txtHW2.BackColor = System.Drawing.SystemColors.Menu
		Me.txtHW2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtHW2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHW2.Location = New System.Drawing.Point(184, 64)
		Me.txtHW2.MaxLength = 0
		Me.txtHW2.Name = "txtHW2"
		Me.txtHW2.ReadOnly = True
		Me.txtHW2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtHW2.Size = New System.Drawing.Size(57, 20)
		Me.txtHW2.TabIndex = 124
		Me.txtHW2.TabStop = False
		'
		'txtHW3
		'
		Me.txtHW3.AcceptsReturn = True
		Me.txtHW3.BackColor = System.Drawing.SystemColors.Menu
		Me.txtHW3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtHW3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHW3.Location = New System.Drawing.Point(184, 88)
		Me.txtHW3.MaxLength = 0
		Me.txtHW3.Name = "txtHW3"
		Me.txtHW3.ReadOnly = True
		Me.txtHW3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtHW3.Size = New System.Drawing.Size(57, 20)
		Me.txtHW3.TabIndex = 123
		Me.txtHW3.TabStop = False
		'
		'txtHW4
		'
		Me.txtHW4.AcceptsReturn = True
		Me.txtHW4.BackColor = System.Drawing.SystemColors.Menu
		Me.txtHW4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtHW4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHW4.Location = New System.Drawing.Point(184, 112)
		Me.txtHW4.MaxLength = 0
		Me.txtHW4.Name = "txtHW4"
		Me.txtHW4.ReadOnly = True
		Me.txtHW4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtHW4.Size = New System.Drawing.Size(57, 20)
		Me.txtHW4.TabIndex = 122
		Me.txtHW4.TabStop = False
		'
		'txtHW5
		'
		Me.txtHW5.AcceptsReturn = True
		Me.txtHW5.BackColor = System.Drawing.SystemColors.Menu
		Me.txtHW5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtHW5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHW5.Location = New System.Drawing.Point(184, 136)
		Me.txtHW5.MaxLength = 0
		Me.txtHW5.Name = "txtHW5"
		Me.txtHW5.ReadOnly = True
		Me.txtHW5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtHW5.Size = New System.Drawing.Size(57, 20)
		Me.txtHW5.TabIndex = 121
		Me.txtHW5.TabStop = False
		'
		'Label33
		'
		Me.Label33.BackColor = System.Drawing.SystemColors.Control
		Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label33.Location = New System.Drawing.Point(8, 24)
		Me.Label33.Name = "Label33"
		Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label33.Size = New System.Drawing.Size(73, 17)
		Me.Label33.TabIndex = 131
		Me.Label33.Text = "Element"
		'
		'Label32
		'
		Me.Label32.BackColor = System.Drawing.SystemColors.Control
		Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label32.Location = New System.Drawing.Point(184, 8)
		Me.Label32.Name = "Label32"
		Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label32.Size = New System.Drawing.Size(57, 33)
		Me.Label32.TabIndex = 130
		Me.Label32.Text = "Molecular Weight"
		'
		'Label31
		'
		Me.Label31.BackColor = System.Drawing.SystemColors.Control
		Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label31.Location = New System.Drawing.Point(25, 192)
		Me.Label31.Name = "Label31"
		Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label31.Size = New System.Drawing.Size(152, 17)
		Me.Label31.TabIndex = 129
		Me.Label31.Text = "Total Molecular Weight = "
		Me.Label31.TextAlign = System.Drawing.ContentAlignment.BottomRight
		'
		'Label30
		'
		Me.Label30.BackColor = System.Drawing.SystemColors.Control
		Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label30.Location = New System.Drawing.Point(120, 24)
		Me.Label30.Name = "Label30"
		Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label30.Size = New System.Drawing.Size(49, 17)
		Me.Label30.TabIndex = 128
		Me.Label30.Text = "Number"
		'
		'Frame5
		'
		Me.Frame5.BackColor = System.Drawing.SystemColors.Control
		Me.Frame5.Controls.Add(Me.opHY)
		Me.Frame5.Controls.Add(Me.opAN)
		Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame5.Location = New System.Drawing.Point(8, 24)
		Me.Frame5.Name = "Frame5"
		Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame5.Size = New System.Drawing.Size(257, 49)
		Me.Frame5.TabIndex = 107
		Me.Frame5.TabStop = False
		Me.Frame5.Text = "1. Type of Solution"
		'
		'opHY
		'
		Me.opHY.BackColor = System.Drawing.SystemColors.Control
		Me.opHY.Checked = True
		Me.opHY.Cursor = System.Windows.Forms.Cursors.Default
		Me.opHY.ForeColor = System.Drawing.SystemColors.ControlText
		Me.opHY.Location = New System.Drawing.Point(6, 24)
		Me.opHY.Name = "opHY"
		Me.opHY.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.opHY.Size = New System.Drawing.Size(105, 17)
		Me.opHY.TabIndex = 109
		Me.opHY.TabStop = True
		Me.opHY.Text = "Hydrate Solution"
		Me.opHY.UseVisualStyleBackColor = False
		'
		'opAN
		'
		Me.opAN.BackColor = System.Drawing.SystemColors.Control
		Me.opAN.Cursor = System.Windows.Forms.Cursors.Default
		Me.opAN.ForeColor = System.Drawing.SystemColors.ControlText
		Me.opAN.Location = New System.Drawing.Point(128, 24)
		Me.opAN.Name = "opAN"
		Me.opAN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.opAN.Size = New System.Drawing.Size(123, 17)
		Me.opAN.TabIndex = 108
		Me.opAN.TabStop = True
		Me.opAN.Text = "Anhydrous Solution"
		Me.opAN.UseVisualStyleBackColor = False
		'
		'Frame9
		'
		Me.Frame9.BackColor = System.Drawing.SystemColors.Control
		Me.Frame9.Controls.Add(Me.txtHRes)
		Me.Frame9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame9.Location = New System.Drawing.Point(272, 232)
		Me.Frame9.Name = "Frame9"
		Me.Frame9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame9.Size = New System.Drawing.Size(244, 81)
		Me.Frame9.TabIndex = 132
		Me.Frame9.TabStop = False
		Me.Frame9.Text = "Method"
		Me.Frame9.Visible = False
		'
		'txtHRes
		'
		Me.txtHRes.AcceptsReturn = True
		Me.txtHRes.BackColor = System.Drawing.SystemColors.Menu
		Me.txtHRes.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtHRes.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtHRes.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.txtHRes.Location = New System.Drawing.Point(8, 16)
		Me.txtHRes.MaxLength = 0
		Me.txtHRes.Multiline = True
		Me.txtHRes.Name = "txtHRes"
		Me.txtHRes.ReadOnly = True
		Me.txtHRes.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtHRes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.txtHRes.Size = New System.Drawing.Size(230, 57)
		Me.txtHRes.TabIndex = 133
		'
		'txtH3
		'
		Me.txtH3.AcceptsReturn = True
		Me.txtH3.BackColor = System.Drawing.SystemColors.Window
		Me.txtH3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtH3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtH3.Location = New System.Drawing.Point(336, 304)
		Me.txtH3.MaxLength = 0
		Me.txtH3.Name = "txtH3"
		Me.txtH3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtH3.Size = New System.Drawing.Size(121, 20)
		Me.txtH3.TabIndex = 138
		Me.txtH3.Text = "txtH3"
		Me.txtH3.Visible = False
		'
		'txtHResult
		'
		Me.txtHResult.AcceptsReturn = True
		Me.txtHResult.BackColor = System.Drawing.SystemColors.Window
		Me.txtHResult.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtHResult.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHResult.Location = New System.Drawing.Point(0, 304)
		Me.txtHResult.MaxLength = 0
		Me.txtHResult.Name = "txtHResult"
		Me.txtHResult.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtHResult.Size = New System.Drawing.Size(49, 20)
		Me.txtHResult.TabIndex = 139
		Me.txtHResult.Text = "Text1"
		Me.txtHResult.Visible = False
		'
		'txtH1
		'
		Me.txtH1.AcceptsReturn = True
		Me.txtH1.BackColor = System.Drawing.SystemColors.Window
		Me.txtH1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtH1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtH1.Location = New System.Drawing.Point(64, 304)
		Me.txtH1.MaxLength = 0
		Me.txtH1.Name = "txtH1"
		Me.txtH1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtH1.Size = New System.Drawing.Size(121, 20)
		Me.txtH1.TabIndex = 140
		Me.txtH1.Text = "txtH1"
		Me.txtH1.Visible = False
		'
		'txtH2
		'
		Me.txtH2.AcceptsReturn = True
		Me.txtH2.BackColor = System.Drawing.SystemColors.Window
		Me.txtH2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtH2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtH2.Location = New System.Drawing.Point(192, 304)
		Me.txtH2.MaxLength = 0
		Me.txtH2.Name = "txtH2"
		Me.txtH2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtH2.Size = New System.Drawing.Size(137, 20)
		Me.txtH2.TabIndex = 141
		Me.txtH2.Text = "txtH2"
		Me.txtH2.Visible = False
		'
		'Picture1
		'
		Me.Picture1.BackColor = System.Drawing.SystemColors.Control
		Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Picture1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.Image = CType(resources.GetObject("Picture1.Image"), System.Drawing.Image)
		Me.Picture1.Location = New System.Drawing.Point(16, 4)
		Me.Picture1.Name = "Picture1"
		Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Picture1.Size = New System.Drawing.Size(32, 32)
		Me.Picture1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.Picture1.TabIndex = 61
		Me.Picture1.TabStop = False
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.SystemColors.Control
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.Location = New System.Drawing.Point(168, 48)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(121, 17)
		Me.Label10.TabIndex = 64
		Me.Label10.Text = "Chemical Name:"
		'
		'Label16
		'
		Me.Label16.BackColor = System.Drawing.SystemColors.Control
		Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label16.Location = New System.Drawing.Point(88, 8)
		Me.Label16.Name = "Label16"
		Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label16.Size = New System.Drawing.Size(433, 25)
		Me.Label16.TabIndex = 63
		Me.Label16.Text = "CHEMICAL  REAGENT CALCULATOR"
		Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.SystemColors.Control
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Location = New System.Drawing.Point(16, 48)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(113, 17)
		Me.Label9.TabIndex = 62
		Me.Label9.Text = "Chemical Formula:"
		'
		'LinkLabel1
		'
		Me.LinkLabel1.AutoSize = True
		Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LinkLabel1.LinkColor = System.Drawing.Color.Green
		Me.LinkLabel1.Location = New System.Drawing.Point(544, 14)
		Me.LinkLabel1.Name = "LinkLabel1"
		Me.LinkLabel1.Size = New System.Drawing.Size(83, 15)
		Me.LinkLabel1.TabIndex = 68
		Me.LinkLabel1.TabStop = True
		Me.LinkLabel1.Text = "Sample Labs"
		'
		'frmMain
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(652, 444)
		Me.Controls.Add(Me.LinkLabel1)
		Me.Controls.Add(Me.SSTab1)
		Me.Controls.Add(Me.txtName)
		Me.Controls.Add(Me.txtReag)
		Me.Controls.Add(Me.Picture1)
		Me.Controls.Add(Me.Label10)
		Me.Controls.Add(Me.Label16)
		Me.Controls.Add(Me.Label9)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(2, 18)
		Me.MaximizeBox = False
		Me.Name = "frmMain"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Chemical Reagent Calculator"
		Me.SSTab1.ResumeLayout(False)
		Me._SSTab1_TabPage0.ResumeLayout(False)
		Me._SSTab1_TabPage0.PerformLayout()
		Me.Frame1.ResumeLayout(False)
		Me.Frame1.PerformLayout()
		Me.Frame2.ResumeLayout(False)
		Me.Frame2.PerformLayout()
		Me.fraResult.ResumeLayout(False)
		Me.fraResult.PerformLayout()
		Me.Frame4.ResumeLayout(False)
		Me.Frame4.PerformLayout()
		Me._SSTab1_TabPage1.ResumeLayout(False)
		Me._SSTab1_TabPage1.PerformLayout()
		Me.Frame3.ResumeLayout(False)
		Me.Frame3.PerformLayout()
		Me.fraCMeth.ResumeLayout(False)
		Me.fraCMeth.PerformLayout()
		Me.fraCon.ResumeLayout(False)
		Me.fraStk1.ResumeLayout(False)
		Me.fraStk1.PerformLayout()
		Me._SSTab1_TabPage2.ResumeLayout(False)
		Me._SSTab1_TabPage2.PerformLayout()
		Me.Frame6.ResumeLayout(False)
		Me.Frame6.PerformLayout()
		Me.Frame7.ResumeLayout(False)
		Me.Frame7.PerformLayout()
		Me.Frame8.ResumeLayout(False)
		Me.Frame8.PerformLayout()
		Me.Frame5.ResumeLayout(False)
		Me.Frame9.ResumeLayout(False)
		Me.Frame9.PerformLayout()
		CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region
End Class
