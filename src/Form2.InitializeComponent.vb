Option Strict Off
Option Explicit On
Partial Public Class Form2
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form2))
		Me.SecLabel15 = New System.Windows.Forms.Label
		Me.SecLabel12 = New System.Windows.Forms.Label
		Me.SecLabel11 = New System.Windows.Forms.Label
		Me.SecLabel10 = New System.Windows.Forms.Label
		Me.SecLabel9 = New System.Windows.Forms.Label
		Me.SecLabel7 = New System.Windows.Forms.Label
		Me.SecLabel6 = New System.Windows.Forms.Label
		Me.SecLabel5 = New System.Windows.Forms.Label
		Me.SecLabel4 = New System.Windows.Forms.Label
		Me.SecLabel3 = New System.Windows.Forms.Label
		Me.SecLabel2 = New System.Windows.Forms.Label
		Me.SecLabel1 = New System.Windows.Forms.Label
		Me.CycloLabel = New System.Windows.Forms.Label
		Me.Dud1 = New System.Windows.Forms.TextBox
		Me.Label202 = New System.Windows.Forms.Label
		Me.Label201 = New System.Windows.Forms.Label
		Me.today1 = New System.Windows.Forms.NumericUpDown
		Me.Color1 = New System.Windows.Forms.TextBox
		Me.RegButton = New System.Windows.Forms.Button
		Me.LimitUD1 = New System.Windows.Forms.NumericUpDown
		Me.Label203 = New System.Windows.Forms.Label
		Me.Color2 = New System.Windows.Forms.TextBox
		Me.Color3 = New System.Windows.Forms.TextBox
		Me.Color4 = New System.Windows.Forms.TextBox
		Me.Color5 = New System.Windows.Forms.TextBox
		Me.Color6 = New System.Windows.Forms.TextBox
		Me.Color7 = New System.Windows.Forms.TextBox
		Me.Color8 = New System.Windows.Forms.TextBox
		Me.Color9 = New System.Windows.Forms.TextBox
		Me.Color10 = New System.Windows.Forms.TextBox
		Me.Color11 = New System.Windows.Forms.TextBox
		Me.Color12 = New System.Windows.Forms.TextBox
		Me.today2 = New System.Windows.Forms.NumericUpDown
		Me.Dud2 = New System.Windows.Forms.TextBox
		Me.LimitUD2 = New System.Windows.Forms.NumericUpDown
		Me.today3 = New System.Windows.Forms.NumericUpDown
		Me.today4 = New System.Windows.Forms.NumericUpDown
		Me.today5 = New System.Windows.Forms.NumericUpDown
		Me.today6 = New System.Windows.Forms.NumericUpDown
		Me.today7 = New System.Windows.Forms.NumericUpDown
		Me.today8 = New System.Windows.Forms.NumericUpDown
		Me.today9 = New System.Windows.Forms.NumericUpDown
		Me.today10 = New System.Windows.Forms.NumericUpDown
		Me.today11 = New System.Windows.Forms.NumericUpDown
		Me.today12 = New System.Windows.Forms.NumericUpDown
		Me.Dud3 = New System.Windows.Forms.TextBox
		Me.Dud4 = New System.Windows.Forms.TextBox
		Me.Dud5 = New System.Windows.Forms.TextBox
		Me.Dud6 = New System.Windows.Forms.TextBox
		Me.Dud7 = New System.Windows.Forms.TextBox
		Me.Dud8 = New System.Windows.Forms.TextBox
		Me.Dud9 = New System.Windows.Forms.TextBox
		Me.Dud10 = New System.Windows.Forms.TextBox
		Me.Dud11 = New System.Windows.Forms.TextBox
		Me.Dud12 = New System.Windows.Forms.TextBox
		Me.LimitUD3 = New System.Windows.Forms.NumericUpDown
		Me.LimitUD4 = New System.Windows.Forms.NumericUpDown
		Me.LimitUD5 = New System.Windows.Forms.NumericUpDown
		Me.LimitUD6 = New System.Windows.Forms.NumericUpDown
		Me.LimitUD7 = New System.Windows.Forms.NumericUpDown
		Me.LimitUD8 = New System.Windows.Forms.NumericUpDown
		Me.LimitUD9 = New System.Windows.Forms.NumericUpDown
		Me.LimitUD10 = New System.Windows.Forms.NumericUpDown
		Me.LimitUD11 = New System.Windows.Forms.NumericUpDown
		Me.LimitUD12 = New System.Windows.Forms.NumericUpDown
		Me.Label200 = New System.Windows.Forms.Label
		Me.versionLabel = New System.Windows.Forms.Label
		Me.Color13 = New System.Windows.Forms.TextBox
		Me.SecLabel13 = New System.Windows.Forms.Label
		Me.today13 = New System.Windows.Forms.NumericUpDown
		Me.Dud13 = New System.Windows.Forms.TextBox
		Me.LimitUD13 = New System.Windows.Forms.NumericUpDown
		Me.SellLab = New System.Windows.Forms.Label
		Me.BuyLab = New System.Windows.Forms.Label
		Me.colorbar5 = New System.Windows.Forms.Label
		Me.colorbar4 = New System.Windows.Forms.Label
		Me.colorbar3 = New System.Windows.Forms.Label
		Me.colorbar2 = New System.Windows.Forms.Label
		Me.colorbar1 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.SecLabel14 = New System.Windows.Forms.Label
		Me.Color14 = New System.Windows.Forms.TextBox
		Me.today14 = New System.Windows.Forms.NumericUpDown
		Me.Dud14 = New System.Windows.Forms.TextBox
		Me.LimitUD14 = New System.Windows.Forms.NumericUpDown
		Me.RSud1 = New System.Windows.Forms.NumericUpDown
		Me.RSud2 = New System.Windows.Forms.NumericUpDown
		Me.RSud3 = New System.Windows.Forms.NumericUpDown
		Me.RSud4 = New System.Windows.Forms.NumericUpDown
		Me.Label204 = New System.Windows.Forms.Label
		Me.RSud5 = New System.Windows.Forms.NumericUpDown
		Me.RSud6 = New System.Windows.Forms.NumericUpDown
		Me.RSud7 = New System.Windows.Forms.NumericUpDown
		Me.RSud8 = New System.Windows.Forms.NumericUpDown
		Me.RSud9 = New System.Windows.Forms.NumericUpDown
		Me.RSud10 = New System.Windows.Forms.NumericUpDown
		Me.RSud11 = New System.Windows.Forms.NumericUpDown
		Me.RSud12 = New System.Windows.Forms.NumericUpDown
		Me.RSud13 = New System.Windows.Forms.NumericUpDown
		Me.RSud14 = New System.Windows.Forms.NumericUpDown
		Me.SecLabel8 = New System.Windows.Forms.Label
		Me.RSud15 = New System.Windows.Forms.NumericUpDown
		Me.LimitUD15 = New System.Windows.Forms.NumericUpDown
		Me.Dud15 = New System.Windows.Forms.TextBox
		Me.today15 = New System.Windows.Forms.NumericUpDown
		Me.Color15 = New System.Windows.Forms.TextBox
		Me.MainMenu1 = New System.Windows.Forms.MainMenu
		Me.MenuItemFile = New System.Windows.Forms.MenuItem
		Me.MenuItemF1 = New System.Windows.Forms.MenuItem
		Me.MenuItemF2 = New System.Windows.Forms.MenuItem
		Me.MenuItemF3 = New System.Windows.Forms.MenuItem
		Me.MenuItemHelp = New System.Windows.Forms.MenuItem
		Me.MenuItemH1 = New System.Windows.Forms.MenuItem
		Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
		Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
		Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
		Me.DemoLab = New System.Windows.Forms.Label
		Me.TMlab = New System.Windows.Forms.Label
		Me.copyrt = New System.Windows.Forms.Label
		Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
		Me.PictureBox2 = New System.Windows.Forms.PictureBox
		CType(Me.today1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LimitUD1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.today2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LimitUD2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.today3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.today4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.today5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.today6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.today7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.today8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.today9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.today10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.today11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.today12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LimitUD3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LimitUD4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LimitUD5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LimitUD6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LimitUD7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LimitUD8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LimitUD9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LimitUD10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LimitUD11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LimitUD12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.today13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LimitUD13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.today14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LimitUD14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RSud1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RSud2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RSud3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RSud4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RSud5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RSud6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RSud7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RSud8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RSud9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RSud10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RSud11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RSud12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RSud13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RSud14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RSud15, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LimitUD15, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.today15, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'SecLabel15
		'
		Me.SecLabel15.BackColor = System.Drawing.Color.OrangeRed
		Me.SecLabel15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.SecLabel15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SecLabel15.ForeColor = System.Drawing.Color.Yellow
		Me.SecLabel15.Location = New System.Drawing.Point(88, 520)
		Me.SecLabel15.Name = "SecLabel15"
		Me.SecLabel15.Size = New System.Drawing.Size(128, 23)
		Me.SecLabel15.TabIndex = 0
		Me.SecLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'SecLabel12
		'
		Me.SecLabel12.BackColor = System.Drawing.SystemColors.Info
		Me.SecLabel12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.SecLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SecLabel12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.SecLabel12.Location = New System.Drawing.Point(88, 424)
		Me.SecLabel12.Name = "SecLabel12"
		Me.SecLabel12.Size = New System.Drawing.Size(128, 23)
		Me.SecLabel12.TabIndex = 0
		Me.SecLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'SecLabel11
		'
		Me.SecLabel11.BackColor = System.Drawing.Color.SandyBrown
		Me.SecLabel11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.SecLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SecLabel11.ForeColor = System.Drawing.Color.SaddleBrown
		Me.SecLabel11.Location = New System.Drawing.Point(88, 392)
		Me.SecLabel11.Name = "SecLabel11"
		Me.SecLabel11.Size = New System.Drawing.Size(128, 23)
		Me.SecLabel11.TabIndex = 0
		Me.SecLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'SecLabel10
		'
		Me.SecLabel10.BackColor = System.Drawing.Color.LightCoral
		Me.SecLabel10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.SecLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SecLabel10.ForeColor = System.Drawing.Color.DarkCyan
		Me.SecLabel10.Location = New System.Drawing.Point(88, 360)
		Me.SecLabel10.Name = "SecLabel10"
		Me.SecLabel10.Size = New System.Drawing.Size(128, 23)
		Me.SecLabel10.TabIndex = 0
		Me.SecLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'SecLabel9
		'
		Me.SecLabel9.BackColor = System.Drawing.Color.MediumAquamarine
		Me.SecLabel9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.SecLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SecLabel9.ForeColor = System.Drawing.Color.LightCyan
		Me.SecLabel9.Location = New System.Drawing.Point(88, 328)
		Me.SecLabel9.Name = "SecLabel9"
		Me.SecLabel9.Size = New System.Drawing.Size(128, 23)
		Me.SecLabel9.TabIndex = 0
		Me.SecLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'SecLabel7
		'
		Me.SecLabel7.BackColor = System.Drawing.SystemColors.Highlight
		Me.SecLabel7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.SecLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SecLabel7.ForeColor = System.Drawing.Color.White
		Me.SecLabel7.Location = New System.Drawing.Point(88, 256)
		Me.SecLabel7.Name = "SecLabel7"
		Me.SecLabel7.Size = New System.Drawing.Size(128, 23)
		Me.SecLabel7.TabIndex = 0
		Me.SecLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'SecLabel6
		'
		Me.SecLabel6.BackColor = System.Drawing.SystemColors.InactiveCaption
		Me.SecLabel6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.SecLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SecLabel6.ForeColor = System.Drawing.Color.LightCyan
		Me.SecLabel6.Location = New System.Drawing.Point(88, 224)
		Me.SecLabel6.Name = "SecLabel6"
		Me.SecLabel6.Size = New System.Drawing.Size(128, 23)
		Me.SecLabel6.TabIndex = 0
		Me.SecLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'SecLabel5
		'
		Me.SecLabel5.BackColor = System.Drawing.SystemColors.InactiveCaption
		Me.SecLabel5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.SecLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SecLabel5.ForeColor = System.Drawing.Color.LightCyan
		Me.SecLabel5.Location = New System.Drawing.Point(88, 192)
		Me.SecLabel5.Name = "SecLabel5"
		Me.SecLabel5.Size = New System.Drawing.Size(128, 23)
		Me.SecLabel5.TabIndex = 0
		Me.SecLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'SecLabel4
		'
		Me.SecLabel4.BackColor = System.Drawing.Color.MintCream
		Me.SecLabel4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.SecLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SecLabel4.ForeColor = System.Drawing.Color.DeepSkyBlue
		Me.SecLabel4.Location = New System.Drawing.Point(88, 160)
		Me.SecLabel4.Name = "SecLabel4"
		Me.SecLabel4.Size = New System.Drawing.Size(128, 23)
		Me.SecLabel4.TabIndex = 0
		Me.SecLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'SecLabel3
		'
		Me.SecLabel3.BackColor = System.Drawing.Color.Gray
		Me.SecLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.SecLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SecLabel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.SecLabel3.Location = New System.Drawing.Point(88, 120)
		Me.SecLabel3.Name = "SecLabel3"
		Me.SecLabel3.Size = New System.Drawing.Size(128, 23)
		Me.SecLabel3.TabIndex = 0
		Me.SecLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'SecLabel2
		'
		Me.SecLabel2.BackColor = System.Drawing.Color.Gold
		Me.SecLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.SecLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SecLabel2.ForeColor = System.Drawing.Color.Black
		Me.SecLabel2.Location = New System.Drawing.Point(88, 88)
		Me.SecLabel2.Name = "SecLabel2"
		Me.SecLabel2.Size = New System.Drawing.Size(128, 23)
		Me.SecLabel2.TabIndex = 0
		Me.SecLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'SecLabel1
		'
		Me.SecLabel1.BackColor = System.Drawing.Color.Black
		Me.SecLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.SecLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SecLabel1.ForeColor = System.Drawing.Color.Gold
		Me.SecLabel1.Location = New System.Drawing.Point(88, 56)
		Me.SecLabel1.Name = "SecLabel1"
		Me.SecLabel1.Size = New System.Drawing.Size(128, 23)
		Me.SecLabel1.TabIndex = 0
		Me.SecLabel1.Text = "Sectors (ETF)"
		Me.SecLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'CycloLabel
		'
		Me.CycloLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CycloLabel.Location = New System.Drawing.Point(8, 0)
		Me.CycloLabel.Name = "CycloLabel"
		Me.CycloLabel.Size = New System.Drawing.Size(168, 23)
		Me.CycloLabel.TabIndex = 35
		Me.CycloLabel.Text = "Sector Cyclotron"
		'
		'Dud1
		'
		Me.Dud1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Dud1.Location = New System.Drawing.Point(272, 56)
		Me.Dud1.Name = "Dud1"
		Me.Dud1.Size = New System.Drawing.Size(32, 22)
		Me.Dud1.TabIndex = 0
		Me.Dud1.Text = "0"
		Me.Dud1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label202
		'
		Me.Label202.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label202.Location = New System.Drawing.Point(264, 16)
		Me.Label202.Name = "Label202"
		Me.Label202.Size = New System.Drawing.Size(56, 32)
		Me.Label202.TabIndex = 0
		Me.Label202.Text = "Days Up/Dn"
		Me.Label202.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label201
		'
		Me.Label201.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label201.Location = New System.Drawing.Point(216, 32)
		Me.Label201.Name = "Label201"
		Me.Label201.Size = New System.Drawing.Size(48, 16)
		Me.Label201.TabIndex = 0
		Me.Label201.Text = "Today"
		Me.Label201.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'today1
		'
		Me.today1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.today1.Location = New System.Drawing.Point(224, 56)
		Me.today1.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
		Me.today1.Minimum = New Decimal(New Integer() {2, 0, 0, -2147483648})
		Me.today1.Name = "today1"
		Me.today1.Size = New System.Drawing.Size(40, 22)
		Me.today1.TabIndex = 1
		Me.today1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Color1
		'
		Me.Color1.BackColor = System.Drawing.Color.White
		Me.Color1.Enabled = False
		Me.Color1.Location = New System.Drawing.Point(56, 56)
		Me.Color1.Name = "Color1"
		Me.Color1.Size = New System.Drawing.Size(24, 20)
		Me.Color1.TabIndex = 0
		Me.Color1.Text = ""
		'
		'RegButton
		'
		Me.RegButton.Location = New System.Drawing.Point(264, 552)
		Me.RegButton.Name = "RegButton"
		Me.RegButton.Size = New System.Drawing.Size(56, 23)
		Me.RegButton.TabIndex = 49
		Me.RegButton.Text = "Register"
		'
		'LimitUD1
		'
		Me.LimitUD1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LimitUD1.Location = New System.Drawing.Point(320, 56)
		Me.LimitUD1.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
		Me.LimitUD1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.LimitUD1.Name = "LimitUD1"
		Me.LimitUD1.Size = New System.Drawing.Size(40, 22)
		Me.LimitUD1.TabIndex = 0
		Me.LimitUD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.LimitUD1.Value = New Decimal(New Integer() {1, 0, 0, 0})
		'
		'Label203
		'
		Me.Label203.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label203.ForeColor = System.Drawing.Color.Teal
		Me.Label203.Location = New System.Drawing.Point(312, 32)
		Me.Label203.Name = "Label203"
		Me.Label203.Size = New System.Drawing.Size(48, 16)
		Me.Label203.TabIndex = 0
		Me.Label203.Text = "Limit"
		Me.Label203.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Color2
		'
		Me.Color2.BackColor = System.Drawing.Color.White
		Me.Color2.Enabled = False
		Me.Color2.Location = New System.Drawing.Point(56, 88)
		Me.Color2.Name = "Color2"
		Me.Color2.Size = New System.Drawing.Size(24, 20)
		Me.Color2.TabIndex = 0
		Me.Color2.Text = ""
		'
		'Color3
		'
		Me.Color3.BackColor = System.Drawing.Color.White
		Me.Color3.Enabled = False
		Me.Color3.Location = New System.Drawing.Point(56, 120)
		Me.Color3.Name = "Color3"
		Me.Color3.Size = New System.Drawing.Size(24, 20)
		Me.Color3.TabIndex = 0
		Me.Color3.Text = ""
		'
		'Color4
		'
		Me.Color4.BackColor = System.Drawing.Color.White
		Me.Color4.Enabled = False
		Me.Color4.Location = New System.Drawing.Point(56, 160)
		Me.Color4.Name = "Color4"
		Me.Color4.Size = New System.Drawing.Size(24, 20)
		Me.Color4.TabIndex = 0
		Me.Color4.Text = ""
		'
		'Color5
		'
		Me.Color5.BackColor = System.Drawing.Color.White
		Me.Color5.Enabled = False
		Me.Color5.Location = New System.Drawing.Point(56, 192)
		Me.Color5.Name = "Color5"
		Me.Color5.Size = New System.Drawing.Size(24, 20)
		Me.Color5.TabIndex = 0
		Me.Color5.Text = ""
		'
		'Color6
		'
		Me.Color6.BackColor = System.Drawing.Color.White
		Me.Color6.Enabled = False
		Me.Color6.Location = New System.Drawing.Point(56, 224)
		Me.Color6.Name = "Color6"
		Me.Color6.Size = New System.Drawing.Size(24, 20)
		Me.Color6.TabIndex = 0
		Me.Color6.Text = ""
		'
		'Color7
		'
		Me.Color7.BackColor = System.Drawing.Color.White
		Me.Color7.Enabled = False
		Me.Color7.Location = New System.Drawing.Point(56, 256)
		Me.Color7.Name = "Color7"
		Me.Color7.Size = New System.Drawing.Size(24, 20)
		Me.Color7.TabIndex = 0
		Me.Color7.Text = ""
		'
		'Color8
		'
		Me.Color8.BackColor = System.Drawing.Color.White
		Me.Color8.Enabled = False
		Me.Color8.Location = New System.Drawing.Point(56, 296)
		Me.Color8.Name = "Color8"
		Me.Color8.Size = New System.Drawing.Size(24, 20)
		Me.Color8.TabIndex = 0
		Me.Color8.Text = ""
		'
		'Color9
		'
		Me.Color9.BackColor = System.Drawing.Color.White
		Me.Color9.Enabled = False
		Me.Color9.Location = New System.Drawing.Point(56, 328)
		Me.Color9.Name = "Color9"
		Me.Color9.Size = New System.Drawing.Size(24, 20)
		Me.Color9.TabIndex = 0
		Me.Color9.Text = ""
		'
		'Color10
		'
		Me.Color10.BackColor = System.Drawing.Color.White
		Me.Color10.Enabled = False
		Me.Color10.Location = New System.Drawing.Point(56, 360)
		Me.Color10.Name = "Color10"
		Me.Color10.Size = New System.Drawing.Size(24, 20)
		Me.Color10.TabIndex = 0
		Me.Color10.Text = ""
		'
		'Color11
		'
		Me.Color11.BackColor = System.Drawing.Color.White
		Me.Color11.Enabled = False
		Me.Color11.Location = New System.Drawing.Point(56, 392)
		Me.Color11.Name = "Color11"
		Me.Color11.Size = New System.Drawing.Size(24, 20)
		Me.Color11.TabIndex = 0
		Me.Color11.Text = ""
		'
		'Color12
		'
		Me.Color12.BackColor = System.Drawing.Color.White
		Me.Color12.Enabled = False
		Me.Color12.Location = New System.Drawing.Point(56, 424)
		Me.Color12.Name = "Color12"
		Me.Color12.Size = New System.Drawing.Size(24, 20)
		Me.Color12.TabIndex = 0
		Me.Color12.Text = ""
		'
		'today2
		'
		Me.today2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.today2.Location = New System.Drawing.Point(224, 88)
		Me.today2.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
		Me.today2.Minimum = New Decimal(New Integer() {2, 0, 0, -2147483648})
		Me.today2.Name = "today2"
		Me.today2.Size = New System.Drawing.Size(40, 22)
		Me.today2.TabIndex = 2
		Me.today2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Dud2
		'
		Me.Dud2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Dud2.Location = New System.Drawing.Point(272, 88)
		Me.Dud2.Name = "Dud2"
		Me.Dud2.Size = New System.Drawing.Size(32, 22)
		Me.Dud2.TabIndex = 0
		Me.Dud2.Text = "0"
		Me.Dud2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LimitUD2
		'
		Me.LimitUD2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LimitUD2.Location = New System.Drawing.Point(320, 88)
		Me.LimitUD2.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
		Me.LimitUD2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.LimitUD2.Name = "LimitUD2"
		Me.LimitUD2.Size = New System.Drawing.Size(40, 22)
		Me.LimitUD2.TabIndex = 0
		Me.LimitUD2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.LimitUD2.Value = New Decimal(New Integer() {1, 0, 0, 0})
		'
		'today3
		'
		Me.today3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.today3.Location = New System.Drawing.Point(224, 120)
		Me.today3.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
		Me.today3.Minimum = New Decimal(New Integer() {2, 0, 0, -2147483648})
		Me.today3.Name = "today3"
		Me.today3.Size = New System.Drawing.Size(40, 22)
		Me.today3.TabIndex = 3
		Me.today3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'today4
		'
		Me.today4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.today4.Location = New System.Drawing.Point(224, 160)
		Me.today4.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
		Me.today4.Minimum = New Decimal(New Integer() {2, 0, 0, -2147483648})
		Me.today4.Name = "today4"
		Me.today4.Size = New System.Drawing.Size(40, 22)
		Me.today4.TabIndex = 4
		Me.today4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'today5
		'
		Me.today5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.today5.Location = New System.Drawing.Point(224, 192)
		Me.today5.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
		Me.today5.Minimum = New Decimal(New Integer() {2, 0, 0, -2147483648})
		Me.today5.Name = "today5"
		Me.today5.Size = New System.Drawing.Size(40, 22)
		Me.today5.TabIndex = 5
		Me.today5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'today6
		'
		Me.today6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.today6.Location = New System.Drawing.Point(224, 224)
		Me.today6.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
		Me.today6.Minimum = New Decimal(New Integer() {2, 0, 0, -2147483648})
		Me.today6.Name = "today6"
		Me.today6.Size = New System.Drawing.Size(40, 22)
		Me.today6.TabIndex = 6
		Me.today6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'today7
		'
		Me.today7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.today7.Location = New System.Drawing.Point(224, 256)
		Me.today7.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
		Me.today7.Minimum = New Decimal(New Integer() {2, 0, 0, -2147483648})
		Me.today7.Name = "today7"
		Me.today7.Size = New System.Drawing.Size(40, 22)
		Me.today7.TabIndex = 7
		Me.today7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'today8
		'
		Me.today8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.today8.Location = New System.Drawing.Point(224, 296)
		Me.today8.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
		Me.today8.Minimum = New Decimal(New Integer() {2, 0, 0, -2147483648})
		Me.today8.Name = "today8"
		Me.today8.Size = New System.Drawing.Size(40, 22)
		Me.today8.TabIndex = 8
		Me.today8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'today9
		'
		Me.today9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.today9.Location = New System.Drawing.Point(224, 328)
		Me.today9.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
		Me.today9.Minimum = New Decimal(New Integer() {2, 0, 0, -2147483648})
		Me.today9.Name = "today9"
		Me.today9.Size = New System.Drawing.Size(40, 22)
		Me.today9.TabIndex = 9
		Me.today9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'today10
		'
		Me.today10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.today10.Location = New System.Drawing.Point(224, 360)
		Me.today10.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
		Me.today10.Minimum = New Decimal(New Integer() {2, 0, 0, -2147483648})
		Me.today10.Name = "today10"
		Me.today10.Size = New System.Drawing.Size(40, 22)
		Me.today10.TabIndex = 10
		Me.today10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'today11
		'
		Me.today11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.today11.Location = New System.Drawing.Point(224, 392)
		Me.today11.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
		Me.today11.Minimum = New Decimal(New Integer() {2, 0, 0, -2147483648})
		Me.today11.Name = "today11"
		Me.today11.Size = New System.Drawing.Size(40, 22)
		Me.today11.TabIndex = 11
		Me.today11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'today12
		'
		Me.today12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.today12.Location = New System.Drawing.Point(224, 424)
		Me.today12.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
		Me.today12.Minimum = New Decimal(New Integer() {2, 0, 0, -2147483648})
		Me.today12.Name = "today12"
		Me.today12.Size = New System.Drawing.Size(40, 22)
		Me.today12.TabIndex = 12
		Me.today12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Dud3
		'
		Me.Dud3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Dud3.Location = New System.Drawing.Point(272, 120)
		Me.Dud3.Name = "Dud3"
		Me.Dud3.Size = New System.Drawing.Size(32, 22)
		Me.Dud3.TabIndex = 0
		Me.Dud3.Text = "0"
		Me.Dud3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Dud4
		'
		Me.Dud4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Dud4.Location = New System.Drawing.Point(272, 160)
		Me.Dud4.Name = "Dud4"
		Me.Dud4.Size = New System.Drawing.Size(32, 22)
		Me.Dud4.TabIndex = 0
		Me.Dud4.Text = "0"
		Me.Dud4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Dud5
		'
		Me.Dud5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Dud5.Location = New System.Drawing.Point(272, 192)
		Me.Dud5.Name = "Dud5"
		Me.Dud5.Size = New System.Drawing.Size(32, 22)
		Me.Dud5.TabIndex = 0
		Me.Dud5.Text = "0"
		Me.Dud5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Dud6
		'
		Me.Dud6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Dud6.Location = New System.Drawing.Point(272, 224)
		Me.Dud6.Name = "Dud6"
		Me.Dud6.Size = New System.Drawing.Size(32, 22)
		Me.Dud6.TabIndex = 0
		Me.Dud6.Text = "0"
		Me.Dud6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Dud7
		'
		Me.Dud7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Dud7.Location = New System.Drawing.Point(272, 256)
		Me.Dud7.Name = "Dud7"
		Me.Dud7.Size = New System.Drawing.Size(32, 22)
		Me.Dud7.TabIndex = 0
		Me.Dud7.Text = "0"
		Me.Dud7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Dud8
		'
		Me.Dud8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Dud8.Location = New System.Drawing.Point(272, 296)
		Me.Dud8.Name = "Dud8"
		Me.Dud8.Size = New System.Drawing.Size(32, 22)
		Me.Dud8.TabIndex = 0
		Me.Dud8.Text = "0"
		Me.Dud8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Dud9
		'
		Me.Dud9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Dud9.Location = New System.Drawing.Point(272, 328)
		Me.Dud9.Name = "Dud9"
		Me.Dud9.Size = New System.Drawing.Size(32, 22)
		Me.Dud9.TabIndex = 0
		Me.Dud9.Text = "0"
		Me.Dud9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Dud10
		'
		Me.Dud10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Dud10.Location = New System.Drawing.Point(272, 360)
		Me.Dud10.Name = "Dud10"
		Me.Dud10.Size = New System.Drawing.Size(32, 22)
		Me.Dud10.TabIndex = 0
		Me.Dud10.Text = "0"
		Me.Dud10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Dud11
		'
		Me.Dud11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Dud11.Location = New System.Drawing.Point(272, 392)
		Me.Dud11.Name = "Dud11"
		Me.Dud11.Size = New System.Drawing.Size(32, 22)
		Me.Dud11.TabIndex = 0
		Me.Dud11.Text = "0"
		Me.Dud11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Dud12
		'
		Me.Dud12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Dud12.Location = New System.Drawing.Point(272, 424)
		Me.Dud12.Name = "Dud12"
		Me.Dud12.Size = New System.Drawing.Size(32, 22)
		Me.Dud12.TabIndex = 0
		Me.Dud12.Text = "0"
		Me.Dud12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LimitUD3
		'
		Me.LimitUD3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LimitUD3.Location = New System.Drawing.Point(320, 120)
		Me.LimitUD3.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
		Me.LimitUD3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.LimitUD3.Name = "LimitUD3"
		Me.LimitUD3.Size = New System.Drawing.Size(40, 22)
		Me.LimitUD3.TabIndex = 0
		Me.LimitUD3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.LimitUD3.Value = New Decimal(New Integer() {1, 0, 0, 0})
		'
		'LimitUD4
		'
		Me.LimitUD4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LimitUD4.Location = New System.Drawing.Point(320, 160)
		Me.LimitUD4.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
		Me.LimitUD4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.LimitUD4.Name = "LimitUD4"
		Me.LimitUD4.Size = New System.Drawing.Size(40, 22)
		Me.LimitUD4.TabIndex = 0
		Me.LimitUD4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.LimitUD4.Value = New Decimal(New Integer() {1, 0, 0, 0})
		'
		'LimitUD5
		'
		Me.LimitUD5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LimitUD5.Location = New System.Drawing.Point(320, 192)
		Me.LimitUD5.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
		Me.LimitUD5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.LimitUD5.Name = "LimitUD5"
		Me.LimitUD5.Size = New System.Drawing.Size(40, 22)
		Me.LimitUD5.TabIndex = 0
		Me.LimitUD5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.LimitUD5.Value = New Decimal(New Integer() {1, 0, 0, 0})
		'
		'LimitUD6
		'
		Me.LimitUD6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LimitUD6.Location = New System.Drawing.Point(320, 224)
		Me.LimitUD6.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
		Me.LimitUD6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.LimitUD6.Name = "LimitUD6"
		Me.LimitUD6.Size = New System.Drawing.Size(40, 22)
		Me.LimitUD6.TabIndex = 0
		Me.LimitUD6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.LimitUD6.Value = New Decimal(New Integer() {1, 0, 0, 0})
		'
		'LimitUD7
		'
		Me.LimitUD7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LimitUD7.Location = New System.Drawing.Point(320, 256)
		Me.LimitUD7.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
		Me.LimitUD7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.LimitUD7.Name = "LimitUD7"
		Me.LimitUD7.Size = New System.Drawing.Size(40, 22)
		Me.LimitUD7.TabIndex = 0
		Me.LimitUD7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.LimitUD7.Value = New Decimal(New Integer() {1, 0, 0, 0})
		'
		'LimitUD8
		'
		Me.LimitUD8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LimitUD8.Location = New System.Drawing.Point(320, 296)
		Me.LimitUD8.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
		Me.LimitUD8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.LimitUD8.Name = "LimitUD8"
		Me.LimitUD8.Size = New System.Drawing.Size(40, 22)
		Me.LimitUD8.TabIndex = 0
		Me.LimitUD8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.LimitUD8.Value = New Decimal(New Integer() {1, 0, 0, 0})
		'
		'LimitUD9
		'
		Me.LimitUD9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LimitUD9.Location = New System.Drawing.Point(320, 328)
		Me.LimitUD9.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
		Me.LimitUD9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.LimitUD9.Name = "LimitUD9"
		Me.LimitUD9.Size = New System.Drawing.Size(40, 22)
		Me.LimitUD9.TabIndex = 0
		Me.LimitUD9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.LimitUD9.Value = New Decimal(New Integer() {1, 0, 0, 0})
		'
		'LimitUD10
		'
		Me.LimitUD10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LimitUD10.Location = New System.Drawing.Point(320, 360)
		Me.LimitUD10.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
		Me.LimitUD10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.LimitUD10.Name = "LimitUD10"
		Me.LimitUD10.Size = New System.Drawing.Size(40, 22)
		Me.LimitUD10.TabIndex = 0
		Me.LimitUD10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.LimitUD10.Value = New Decimal(New Integer() {1, 0, 0, 0})
		'
		'LimitUD11
		'
		Me.LimitUD11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LimitUD11.Location = New System.Drawing.Point(320, 392)
		Me.LimitUD11.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
		Me.LimitUD11.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.LimitUD11.Name = "LimitUD11"
		Me.LimitUD11.Size = New System.Drawing.Size(40, 22)
		Me.LimitUD11.TabIndex = 0
		Me.LimitUD11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.LimitUD11.Value = New Decimal(New Integer() {1, 0, 0, 0})
		'
		'LimitUD12
		'
		Me.LimitUD12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LimitUD12.Location = New System.Drawing.Point(320, 424)
		Me.LimitUD12.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
		Me.LimitUD12.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.LimitUD12.Name = "LimitUD12"
		Me.LimitUD12.Size = New System.Drawing.Size(40, 22)
		Me.LimitUD12.TabIndex = 0
		Me.LimitUD12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.LimitUD12.Value = New Decimal(New Integer() {1, 0, 0, 0})
		'
		'Label200
		'
		Me.Label200.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label200.Location = New System.Drawing.Point(112, 24)
		Me.Label200.Name = "Label200"
		Me.Label200.Size = New System.Drawing.Size(88, 16)
		Me.Label200.TabIndex = 0
		Me.Label200.Text = "Sector"
		Me.Label200.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'versionLabel
		'
		Me.versionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.versionLabel.ForeColor = System.Drawing.SystemColors.ControlDark
		Me.versionLabel.Location = New System.Drawing.Point(8, 24)
		Me.versionLabel.Name = "versionLabel"
		Me.versionLabel.Size = New System.Drawing.Size(128, 16)
		Me.versionLabel.TabIndex = 0
		Me.versionLabel.Text = "Version"
		'
		'Color13
		'
		Me.Color13.BackColor = System.Drawing.Color.White
		Me.Color13.Enabled = False
		Me.Color13.Location = New System.Drawing.Point(56, 456)
		Me.Color13.Name = "Color13"
		Me.Color13.Size = New System.Drawing.Size(24, 20)
		Me.Color13.TabIndex = 0
		Me.Color13.Text = ""
		'
		'SecLabel13
		'
		Me.SecLabel13.BackColor = System.Drawing.Color.LimeGreen
		Me.SecLabel13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.SecLabel13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SecLabel13.ForeColor = System.Drawing.Color.DarkGreen
		Me.SecLabel13.Location = New System.Drawing.Point(88, 456)
		Me.SecLabel13.Name = "SecLabel13"
		Me.SecLabel13.Size = New System.Drawing.Size(128, 23)
		Me.SecLabel13.TabIndex = 0
		Me.SecLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'today13
		'
		Me.today13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.today13.Location = New System.Drawing.Point(224, 456)
		Me.today13.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
		Me.today13.Minimum = New Decimal(New Integer() {2, 0, 0, -2147483648})
		Me.today13.Name = "today13"
		Me.today13.Size = New System.Drawing.Size(40, 22)
		Me.today13.TabIndex = 13
		Me.today13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Dud13
		'
		Me.Dud13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Dud13.Location = New System.Drawing.Point(272, 456)
		Me.Dud13.Name = "Dud13"
		Me.Dud13.Size = New System.Drawing.Size(32, 22)
		Me.Dud13.TabIndex = 0
		Me.Dud13.Text = "0"
		Me.Dud13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LimitUD13
		'
		Me.LimitUD13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LimitUD13.Location = New System.Drawing.Point(320, 456)
		Me.LimitUD13.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
		Me.LimitUD13.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.LimitUD13.Name = "LimitUD13"
		Me.LimitUD13.Size = New System.Drawing.Size(40, 22)
		Me.LimitUD13.TabIndex = 0
		Me.LimitUD13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.LimitUD13.Value = New Decimal(New Integer() {1, 0, 0, 0})
		'
		'SellLab
		'
		Me.SellLab.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SellLab.ForeColor = System.Drawing.Color.DarkRed
		Me.SellLab.Location = New System.Drawing.Point(184, 552)
		Me.SellLab.Name = "SellLab"
		Me.SellLab.Size = New System.Drawing.Size(32, 16)
		Me.SellLab.TabIndex = 0
		Me.SellLab.Text = "SELL"
		'
		'BuyLab
		'
		Me.BuyLab.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BuyLab.ForeColor = System.Drawing.Color.DarkGreen
		Me.BuyLab.Location = New System.Drawing.Point(96, 552)
		Me.BuyLab.Name = "BuyLab"
		Me.BuyLab.Size = New System.Drawing.Size(24, 16)
		Me.BuyLab.TabIndex = 0
		Me.BuyLab.Text = "BUY"
		'
		'colorbar5
		'
		Me.colorbar5.BackColor = System.Drawing.Color.Salmon
		Me.colorbar5.Location = New System.Drawing.Point(176, 568)
		Me.colorbar5.Name = "colorbar5"
		Me.colorbar5.Size = New System.Drawing.Size(16, 8)
		Me.colorbar5.TabIndex = 0
		'
		'colorbar4
		'
		Me.colorbar4.BackColor = System.Drawing.Color.MistyRose
		Me.colorbar4.Location = New System.Drawing.Point(160, 568)
		Me.colorbar4.Name = "colorbar4"
		Me.colorbar4.Size = New System.Drawing.Size(16, 8)
		Me.colorbar4.TabIndex = 0
		'
		'colorbar3
		'
		Me.colorbar3.BackColor = System.Drawing.Color.LightGoldenrodYellow
		Me.colorbar3.Location = New System.Drawing.Point(144, 568)
		Me.colorbar3.Name = "colorbar3"
		Me.colorbar3.Size = New System.Drawing.Size(16, 8)
		Me.colorbar3.TabIndex = 0
		'
		'colorbar2
		'
		Me.colorbar2.BackColor = System.Drawing.Color.PaleGreen
		Me.colorbar2.Location = New System.Drawing.Point(128, 568)
		Me.colorbar2.Name = "colorbar2"
		Me.colorbar2.Size = New System.Drawing.Size(16, 8)
		Me.colorbar2.TabIndex = 0
		'
		'colorbar1
		'
		Me.colorbar1.BackColor = System.Drawing.Color.LimeGreen
		Me.colorbar1.Location = New System.Drawing.Point(112, 568)
		Me.colorbar1.Name = "colorbar1"
		Me.colorbar1.Size = New System.Drawing.Size(16, 8)
		Me.colorbar1.TabIndex = 0
		'
		'Label1
		'
		Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.Location = New System.Drawing.Point(120, 144)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(56, 16)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "Tech"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label2
		'
		Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.Location = New System.Drawing.Point(112, 40)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(80, 16)
		Me.Label2.TabIndex = 0
		Me.Label2.Text = "Commodities"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label3
		'
		Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.Location = New System.Drawing.Point(120, 280)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(56, 16)
		Me.Label3.TabIndex = 51
		Me.Label3.Text = "Others"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label4
		'
		Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ImageAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label4.Location = New System.Drawing.Point(168, 0)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(32, 16)
		Me.Label4.TabIndex = 0
		Me.Label4.Text = "TM"
		'
		'SecLabel14
		'
		Me.SecLabel14.BackColor = System.Drawing.Color.LightGreen
		Me.SecLabel14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.SecLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SecLabel14.ForeColor = System.Drawing.Color.Green
		Me.SecLabel14.Location = New System.Drawing.Point(88, 488)
		Me.SecLabel14.Name = "SecLabel14"
		Me.SecLabel14.Size = New System.Drawing.Size(128, 23)
		Me.SecLabel14.TabIndex = 0
		Me.SecLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Color14
		'
		Me.Color14.BackColor = System.Drawing.Color.White
		Me.Color14.Enabled = False
		Me.Color14.Location = New System.Drawing.Point(56, 488)
		Me.Color14.Name = "Color14"
		Me.Color14.Size = New System.Drawing.Size(24, 20)
		Me.Color14.TabIndex = 0
		Me.Color14.Text = ""
		'
		'today14
		'
		Me.today14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.today14.Location = New System.Drawing.Point(224, 488)
		Me.today14.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
		Me.today14.Minimum = New Decimal(New Integer() {2, 0, 0, -2147483648})
		Me.today14.Name = "today14"
		Me.today14.Size = New System.Drawing.Size(40, 22)
		Me.today14.TabIndex = 14
		Me.today14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Dud14
		'
		Me.Dud14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Dud14.Location = New System.Drawing.Point(272, 488)
		Me.Dud14.Name = "Dud14"
		Me.Dud14.Size = New System.Drawing.Size(32, 22)
		Me.Dud14.TabIndex = 0
		Me.Dud14.Text = "0"
		Me.Dud14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'LimitUD14
		'
		Me.LimitUD14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LimitUD14.Location = New System.Drawing.Point(320, 488)
		Me.LimitUD14.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
		Me.LimitUD14.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.LimitUD14.Name = "LimitUD14"
		Me.LimitUD14.Size = New System.Drawing.Size(40, 22)
		Me.LimitUD14.TabIndex = 0
		Me.LimitUD14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.LimitUD14.Value = New Decimal(New Integer() {1, 0, 0, 0})
		'
		'RSud1
		'
		Me.RSud1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RSud1.Location = New System.Drawing.Point(384, 56)
		Me.RSud1.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
		Me.RSud1.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
		Me.RSud1.Name = "RSud1"
		Me.RSud1.Size = New System.Drawing.Size(40, 22)
		Me.RSud1.TabIndex = 0
		Me.RSud1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'RSud2
		'
		Me.RSud2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RSud2.Location = New System.Drawing.Point(384, 88)
		Me.RSud2.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
		Me.RSud2.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
		Me.RSud2.Name = "RSud2"
		Me.RSud2.Size = New System.Drawing.Size(40, 22)
		Me.RSud2.TabIndex = 0
		Me.RSud2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'RSud3
		'
		Me.RSud3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RSud3.Location = New System.Drawing.Point(384, 120)
		Me.RSud3.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
		Me.RSud3.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
		Me.RSud3.Name = "RSud3"
		Me.RSud3.Size = New System.Drawing.Size(40, 22)
		Me.RSud3.TabIndex = 0
		Me.RSud3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'RSud4
		'
		Me.RSud4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RSud4.Location = New System.Drawing.Point(384, 160)
		Me.RSud4.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
		Me.RSud4.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
		Me.RSud4.Name = "RSud4"
		Me.RSud4.Size = New System.Drawing.Size(40, 22)
		Me.RSud4.TabIndex = 0
		Me.RSud4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label204
		'
		Me.Label204.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label204.ForeColor = System.Drawing.Color.Teal
		Me.Label204.Location = New System.Drawing.Point(376, 16)
		Me.Label204.Name = "Label204"
		Me.Label204.Size = New System.Drawing.Size(56, 32)
		Me.Label204.TabIndex = 0
		Me.Label204.Text = "Relative Strength"
		Me.Label204.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'RSud5
		'
		Me.RSud5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RSud5.Location = New System.Drawing.Point(384, 192)
		Me.RSud5.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
		Me.RSud5.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
		Me.RSud5.Name = "RSud5"
		Me.RSud5.Size = New System.Drawing.Size(40, 22)
		Me.RSud5.TabIndex = 0
		Me.RSud5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'RSud6
		'
		Me.RSud6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RSud6.Location = New System.Drawing.Point(384, 224)
		Me.RSud6.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
		Me.RSud6.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
		Me.RSud6.Name = "RSud6"
		Me.RSud6.Size = New System.Drawing.Size(40, 22)
		Me.RSud6.TabIndex = 0
		Me.RSud6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'RSud7
		'
		Me.RSud7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RSud7.Location = New System.Drawing.Point(384, 256)
		Me.RSud7.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
		Me.RSud7.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
		Me.RSud7.Name = "RSud7"
		Me.RSud7.Size = New System.Drawing.Size(40, 22)
		Me.RSud7.TabIndex = 0
		Me.RSud7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'RSud8
		'
		Me.RSud8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RSud8.Location = New System.Drawing.Point(384, 296)
		Me.RSud8.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
		Me.RSud8.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
		Me.RSud8.Name = "RSud8"
		Me.RSud8.Size = New System.Drawing.Size(40, 22)
		Me.RSud8.TabIndex = 0
		Me.RSud8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'RSud9
		'
		Me.RSud9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RSud9.Location = New System.Drawing.Point(384, 328)
		Me.RSud9.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
		Me.RSud9.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
		Me.RSud9.Name = "RSud9"
		Me.RSud9.Size = New System.Drawing.Size(40, 22)
		Me.RSud9.TabIndex = 0
		Me.RSud9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'RSud10
		'
		Me.RSud10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RSud10.Location = New System.Drawing.Point(384, 360)
		Me.RSud10.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
		Me.RSud10.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
		Me.RSud10.Name = "RSud10"
		Me.RSud10.Size = New System.Drawing.Size(40, 22)
		Me.RSud10.TabIndex = 0
		Me.RSud10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'RSud11
		'
		Me.RSud11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RSud11.Location = New System.Drawing.Point(384, 392)
		Me.RSud11.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
		Me.RSud11.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
		Me.RSud11.Name = "RSud11"
		Me.RSud11.Size = New System.Drawing.Size(40, 22)
		Me.RSud11.TabIndex = 0
		Me.RSud11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'RSud12
		'
		Me.RSud12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RSud12.Location = New System.Drawing.Point(384, 424)
		Me.RSud12.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
		Me.RSud12.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
		Me.RSud12.Name = "RSud12"
		Me.RSud12.Size = New System.Drawing.Size(40, 22)
		Me.RSud12.TabIndex = 0
		Me.RSud12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'RSud13
		'
		Me.RSud13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RSud13.Location = New System.Drawing.Point(384, 456)
		Me.RSud13.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
		Me.RSud13.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
		Me.RSud13.Name = "RSud13"
		Me.RSud13.Size = New System.Drawing.Size(40, 22)
		Me.RSud13.TabIndex = 0
		Me.RSud13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'RSud14
		'
		Me.RSud14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RSud14.Location = New System.Drawing.Point(384, 488)
		Me.RSud14.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
		Me.RSud14.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
		Me.RSud14.Name = "RSud14"
		Me.RSud14.Size = New System.Drawing.Size(40, 22)
		Me.RSud14.TabIndex = 0
		Me.RSud14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'SecLabel8
		'
		Me.SecLabel8.BackColor = System.Drawing.Color.MediumAquamarine
		Me.SecLabel8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.SecLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SecLabel8.ForeColor = System.Drawing.Color.LightCyan
		Me.SecLabel8.Location = New System.Drawing.Point(88, 296)
		Me.SecLabel8.Name = "SecLabel8"
		Me.SecLabel8.Size = New System.Drawing.Size(128, 23)
		Me.SecLabel8.TabIndex = 52
		Me.SecLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'RSud15
		'
		Me.RSud15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RSud15.Location = New System.Drawing.Point(384, 520)
		Me.RSud15.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
		Me.RSud15.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
		Me.RSud15.Name = "RSud15"
		Me.RSud15.Size = New System.Drawing.Size(40, 22)
		Me.RSud15.TabIndex = 0
		Me.RSud15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'LimitUD15
		'
		Me.LimitUD15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LimitUD15.Location = New System.Drawing.Point(320, 520)
		Me.LimitUD15.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
		Me.LimitUD15.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.LimitUD15.Name = "LimitUD15"
		Me.LimitUD15.Size = New System.Drawing.Size(40, 22)
		Me.LimitUD15.TabIndex = 0
		Me.LimitUD15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.LimitUD15.Value = New Decimal(New Integer() {1, 0, 0, 0})
		'
		'Dud15
		'
		Me.Dud15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Dud15.Location = New System.Drawing.Point(272, 520)
		Me.Dud15.Name = "Dud15"
		Me.Dud15.Size = New System.Drawing.Size(32, 22)
		Me.Dud15.TabIndex = 0
		Me.Dud15.Text = "0"
		Me.Dud15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'today15
		'
		Me.today15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.today15.Location = New System.Drawing.Point(224, 520)
		Me.today15.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
		Me.today15.Minimum = New Decimal(New Integer() {2, 0, 0, -2147483648})
		Me.today15.Name = "today15"
		Me.today15.Size = New System.Drawing.Size(40, 22)
		Me.today15.TabIndex = 15
		Me.today15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Color15
		'
		Me.Color15.BackColor = System.Drawing.Color.White
		Me.Color15.Enabled = False
		Me.Color15.Location = New System.Drawing.Point(56, 520)
		Me.Color15.Name = "Color15"
		Me.Color15.Size = New System.Drawing.Size(24, 20)
		Me.Color15.TabIndex = 0
		Me.Color15.Text = ""
		'
		'MainMenu1
		'
		Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemFile, Me.MenuItemHelp})
		'
		'MenuItemFile
		'
		Me.MenuItemFile.Index = 0
		Me.MenuItemFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemF1, Me.MenuItemF2, Me.MenuItemF3})
		Me.MenuItemFile.Text = "File"
		'
		'MenuItemF1
		'
		Me.MenuItemF1.Index = 0
		Me.MenuItemF1.Text = "Open..."
		'
		'MenuItemF2
		'
		Me.MenuItemF2.Index = 1
		Me.MenuItemF2.Text = "Save As..."
		'
		'MenuItemF3
		'
		Me.MenuItemF3.Index = 2
		Me.MenuItemF3.Text = "Print..."
		'
		'MenuItemHelp
		'
		Me.MenuItemHelp.Index = 1
		Me.MenuItemHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemH1})
		Me.MenuItemHelp.Text = "Help"
		'
		'MenuItemH1
		'
		Me.MenuItemH1.Index = 0
		Me.MenuItemH1.Text = "Help Info"
		'
		'DemoLab
		'
		Me.DemoLab.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.DemoLab.Enabled = False
		Me.DemoLab.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DemoLab.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.DemoLab.Location = New System.Drawing.Point(208, 0)
		Me.DemoLab.Name = "DemoLab"
		Me.DemoLab.Size = New System.Drawing.Size(56, 16)
		Me.DemoLab.TabIndex = 0
		Me.DemoLab.Text = "DEMO"
		Me.DemoLab.Visible = False
		'
		'TMlab
		'
		Me.TMlab.Enabled = False
		Me.TMlab.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TMlab.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TMlab.Location = New System.Drawing.Point(320, 584)
		Me.TMlab.Name = "TMlab"
		Me.TMlab.Size = New System.Drawing.Size(19, 12)
		Me.TMlab.TabIndex = 0
		Me.TMlab.Text = "TM"
		'
		'copyrt
		'
		Me.copyrt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.copyrt.ForeColor = System.Drawing.SystemColors.ControlDark
		Me.copyrt.Location = New System.Drawing.Point(160, 600)
		Me.copyrt.Name = "copyrt"
		Me.copyrt.Size = New System.Drawing.Size(128, 16)
		Me.copyrt.TabIndex = 0
		Me.copyrt.Text = "Copyright(c) 2007-9"
		Me.copyrt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'PictureBox2
		'
		Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
		Me.PictureBox2.Location = New System.Drawing.Point(336, 568)
		Me.PictureBox2.Name = "PictureBox2"
		Me.PictureBox2.Size = New System.Drawing.Size(168, 72)
		Me.PictureBox2.TabIndex = 53
		Me.PictureBox2.TabStop = False
		'
		'Form2
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(504, 631)
		Me.Controls.Add(Me.PictureBox2)
		Me.Controls.Add(Me.copyrt)
		Me.Controls.Add(Me.TMlab)
		Me.Controls.Add(Me.DemoLab)
		Me.Controls.Add(Me.Color15)
		Me.Controls.Add(Me.Dud15)
		Me.Controls.Add(Me.Dud14)
		Me.Controls.Add(Me.Color14)
		Me.Controls.Add(Me.Dud13)
		Me.Controls.Add(Me.Color13)
		Me.Controls.Add(Me.Dud12)
		Me.Controls.Add(Me.Dud11)
		Me.Controls.Add(Me.Dud10)
		Me.Controls.Add(Me.Dud9)
		Me.Controls.Add(Me.Dud8)
		Me.Controls.Add(Me.Dud7)
		Me.Controls.Add(Me.Dud6)
		Me.Controls.Add(Me.Dud5)
		Me.Controls.Add(Me.Dud4)
		Me.Controls.Add(Me.Dud3)
		Me.Controls.Add(Me.Dud2)
		Me.Controls.Add(Me.Color12)
		Me.Controls.Add(Me.Color11)
		Me.Controls.Add(Me.Color10)
		Me.Controls.Add(Me.Color9)
		Me.Controls.Add(Me.Color8)
		Me.Controls.Add(Me.Color7)
		Me.Controls.Add(Me.Color6)
		Me.Controls.Add(Me.Color5)
		Me.Controls.Add(Me.Color4)
		Me.Controls.Add(Me.Color3)
		Me.Controls.Add(Me.Color2)
		Me.Controls.Add(Me.Color1)
		Me.Controls.Add(Me.Dud1)
		Me.Controls.Add(Me.RSud15)
		Me.Controls.Add(Me.LimitUD15)
		Me.Controls.Add(Me.today15)
		Me.Controls.Add(Me.SecLabel8)
		Me.Controls.Add(Me.RSud14)
		Me.Controls.Add(Me.RSud13)
		Me.Controls.Add(Me.RSud12)
		Me.Controls.Add(Me.RSud11)
		Me.Controls.Add(Me.RSud10)
		Me.Controls.Add(Me.RSud9)
		Me.Controls.Add(Me.RSud8)
		Me.Controls.Add(Me.RSud7)
		Me.Controls.Add(Me.RSud6)
		Me.Controls.Add(Me.RSud5)
		Me.Controls.Add(Me.Label204)
		Me.Controls.Add(Me.RSud4)
		Me.Controls.Add(Me.RSud3)
		Me.Controls.Add(Me.RSud2)
		Me.Controls.Add(Me.RSud1)
		Me.Controls.Add(Me.LimitUD14)
		Me.Controls.Add(Me.today14)
		Me.Controls.Add(Me.SecLabel14)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.SellLab)
		Me.Controls.Add(Me.BuyLab)
		Me.Controls.Add(Me.colorbar5)
		Me.Controls.Add(Me.colorbar4)
		Me.Controls.Add(Me.colorbar3)
		Me.Controls.Add(Me.colorbar2)
		Me.Controls.Add(Me.colorbar1)
		Me.Controls.Add(Me.LimitUD13)
		Me.Controls.Add(Me.today13)
		Me.Controls.Add(Me.SecLabel13)
		Me.Controls.Add(Me.versionLabel)
		Me.Controls.Add(Me.Label200)
		Me.Controls.Add(Me.LimitUD12)
		Me.Controls.Add(Me.LimitUD11)
		Me.Controls.Add(Me.LimitUD10)
		Me.Controls.Add(Me.LimitUD9)
		Me.Controls.Add(Me.LimitUD8)
		Me.Controls.Add(Me.LimitUD7)
		Me.Controls.Add(Me.LimitUD6)
		Me.Controls.Add(Me.LimitUD5)
		Me.Controls.Add(Me.LimitUD4)
		Me.Controls.Add(Me.LimitUD3)
		Me.Controls.Add(Me.today12)
		Me.Controls.Add(Me.today11)
		Me.Controls.Add(Me.today10)
		Me.Controls.Add(Me.today9)
		Me.Controls.Add(Me.today8)
		Me.Controls.Add(Me.today7)
		Me.Controls.Add(Me.today6)
		Me.Controls.Add(Me.today5)
		Me.Controls.Add(Me.today4)
		Me.Controls.Add(Me.today3)
		Me.Controls.Add(Me.LimitUD2)
		Me.Controls.Add(Me.today2)
		Me.Controls.Add(Me.Label203)
		Me.Controls.Add(Me.LimitUD1)
		Me.Controls.Add(Me.RegButton)
		Me.Controls.Add(Me.Label201)
		Me.Controls.Add(Me.today1)
		Me.Controls.Add(Me.Label202)
		Me.Controls.Add(Me.SecLabel15)
		Me.Controls.Add(Me.SecLabel12)
		Me.Controls.Add(Me.SecLabel11)
		Me.Controls.Add(Me.SecLabel10)
		Me.Controls.Add(Me.SecLabel9)
		Me.Controls.Add(Me.SecLabel7)
		Me.Controls.Add(Me.SecLabel6)
		Me.Controls.Add(Me.SecLabel5)
		Me.Controls.Add(Me.SecLabel4)
		Me.Controls.Add(Me.SecLabel3)
		Me.Controls.Add(Me.SecLabel2)
		Me.Controls.Add(Me.SecLabel1)
		Me.Controls.Add(Me.CycloLabel)
		Me.ForeColor = System.Drawing.Color.Teal
		Me.Menu = Me.MainMenu1
		Me.Name = "Form2"
		Me.Text = "SMM- Cyclotron"
		CType(Me.today1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LimitUD1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.today2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LimitUD2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.today3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.today4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.today5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.today6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.today7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.today8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.today9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.today10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.today11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.today12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LimitUD3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LimitUD4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LimitUD5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LimitUD6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LimitUD7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LimitUD8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LimitUD9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LimitUD10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LimitUD11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LimitUD12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.today13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LimitUD13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.today14, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LimitUD14, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RSud1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RSud2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RSud3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RSud4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RSud5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RSud6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RSud7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RSud8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RSud9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RSud10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RSud11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RSud12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RSud13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RSud14, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RSud15, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LimitUD15, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.today15, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
#End Region

End Class
