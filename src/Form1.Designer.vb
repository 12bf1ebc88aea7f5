Imports System.Drawing.Printing
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.MFLabel1 = New System.Windows.Forms.Label
        Me.mfStrgth1 = New System.Windows.Forms.NumericUpDown
        Me.RestButton = New System.Windows.Forms.Button
        Me.MktFLabel = New System.Windows.Forms.Label
        Me.MFLabel5 = New System.Windows.Forms.Label
        Me.mfStrgth2 = New System.Windows.Forms.NumericUpDown
        Me.StrLabMF = New System.Windows.Forms.Label
        Me.mfVal1 = New System.Windows.Forms.NumericUpDown
        Me.ValLabMF = New System.Windows.Forms.Label
        Me.mfVal2 = New System.Windows.Forms.NumericUpDown
        Me.riskLabel = New System.Windows.Forms.Label
        Me.MFLabel2 = New System.Windows.Forms.Label
        Me.MFLabel3 = New System.Windows.Forms.Label
        Me.MFLabel6 = New System.Windows.Forms.Label
        Me.MFLabel7 = New System.Windows.Forms.Label
        Me.MFLabel4 = New System.Windows.Forms.Label
        Me.MFLabel8 = New System.Windows.Forms.Label
        Me.MFLabel9 = New System.Windows.Forms.Label
        Me.MFLabel10 = New System.Windows.Forms.Label
        Me.mfStrgth3 = New System.Windows.Forms.NumericUpDown
        Me.mfStrgth4 = New System.Windows.Forms.NumericUpDown
        Me.mfStrgth5 = New System.Windows.Forms.NumericUpDown
        Me.mfStrgth6 = New System.Windows.Forms.NumericUpDown
        Me.mfStrgth7 = New System.Windows.Forms.NumericUpDown
        Me.mfStrgth8 = New System.Windows.Forms.NumericUpDown
        Me.mfStrgth9 = New System.Windows.Forms.NumericUpDown
        Me.mfStrgth10 = New System.Windows.Forms.NumericUpDown
        Me.mfVal3 = New System.Windows.Forms.NumericUpDown
        Me.mfVal4 = New System.Windows.Forms.NumericUpDown
        Me.mfVal5 = New System.Windows.Forms.NumericUpDown
        Me.mfVal6 = New System.Windows.Forms.NumericUpDown
        Me.mfVal7 = New System.Windows.Forms.NumericUpDown
        Me.mfVal8 = New System.Windows.Forms.NumericUpDown
        Me.mfVal9 = New System.Windows.Forms.NumericUpDown
        Me.mfVal10 = New System.Windows.Forms.NumericUpDown
        Me.TechLabBK = New System.Windows.Forms.Label
        Me.TechLabS = New System.Windows.Forms.Label
        Me.TechLabN = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TechLabD = New System.Windows.Forms.Label
        Me.CalLabD = New System.Windows.Forms.Label
        Me.CalLabW = New System.Windows.Forms.Label
        Me.CalLabM = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.CalLabQ = New System.Windows.Forms.Label
        Me.CValLab = New System.Windows.Forms.Label
        Me.SuptLab = New System.Windows.Forms.Label
        Me.SupportD = New System.Windows.Forms.NumericUpDown
        Me.CalStrD = New System.Windows.Forms.NumericUpDown
        Me.CalStrW = New System.Windows.Forms.NumericUpDown
        Me.ValLabCal = New System.Windows.Forms.Label
        Me.StrLabCal = New System.Windows.Forms.Label
        Me.CalStrM = New System.Windows.Forms.NumericUpDown
        Me.CalStrQ = New System.Windows.Forms.NumericUpDown
        Me.SupportN = New System.Windows.Forms.NumericUpDown
        Me.SupportS = New System.Windows.Forms.NumericUpDown
        Me.SupportBK = New System.Windows.Forms.NumericUpDown
        Me.CurLevelBK = New System.Windows.Forms.NumericUpDown
        Me.CurLevelS = New System.Windows.Forms.NumericUpDown
        Me.CurLevelN = New System.Windows.Forms.NumericUpDown
        Me.CLevLab = New System.Windows.Forms.Label
        Me.CurLevelD = New System.Windows.Forms.NumericUpDown
        Me.ResistBK = New System.Windows.Forms.NumericUpDown
        Me.ResistS = New System.Windows.Forms.NumericUpDown
        Me.ResistN = New System.Windows.Forms.NumericUpDown
        Me.ResLab = New System.Windows.Forms.Label
        Me.ResistD = New System.Windows.Forms.NumericUpDown
        Me.MktVaLabel = New System.Windows.Forms.Label
        Me.StockTrkButn = New System.Windows.Forms.Button
        Me.MktValue = New System.Windows.Forms.Label
        Me.MFsign1 = New System.Windows.Forms.Label
        Me.MFsign2 = New System.Windows.Forms.Label
        Me.MFsign9 = New System.Windows.Forms.Label
        Me.MFsign5 = New System.Windows.Forms.Label
        Me.MFsign4 = New System.Windows.Forms.Label
        Me.MFsign3 = New System.Windows.Forms.Label
        Me.MFsign6 = New System.Windows.Forms.Label
        Me.MFsign7 = New System.Windows.Forms.Label
        Me.MFsign8 = New System.Windows.Forms.Label
        Me.CalValLabel = New System.Windows.Forms.Label
        Me.CalValue = New System.Windows.Forms.Label
        Me.SectorButn = New System.Windows.Forms.Button
        Me.OverValue = New System.Windows.Forms.Label
        Me.OverValuLab = New System.Windows.Forms.Label
        Me.CycloLabel = New System.Windows.Forms.Label
        Me.versionLabel = New System.Windows.Forms.Label
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItemFile = New System.Windows.Forms.MenuItem
        Me.MenuItemF1 = New System.Windows.Forms.MenuItem
        Me.MenuItemF2 = New System.Windows.Forms.MenuItem
        Me.MenuItemF3 = New System.Windows.Forms.MenuItem
        Me.MenuItemHelp = New System.Windows.Forms.MenuItem
        Me.MenuItemH1 = New System.Windows.Forms.MenuItem
        Me.MenuItemH2 = New System.Windows.Forms.MenuItem
        Me.MenuItemH3 = New System.Windows.Forms.MenuItem
        Me.TechWtD = New System.Windows.Forms.NumericUpDown
        Me.TechWtN = New System.Windows.Forms.NumericUpDown
        Me.TechWtS = New System.Windows.Forms.NumericUpDown
        Me.TechWtB = New System.Windows.Forms.NumericUpDown
        Me.TechValue = New System.Windows.Forms.Label
        Me.TechValLabel = New System.Windows.Forms.Label
        Me.IntroBox = New System.Windows.Forms.PictureBox
        Me.TechValD = New System.Windows.Forms.Label
        Me.TechValN = New System.Windows.Forms.Label
        Me.TechValS = New System.Windows.Forms.Label
        Me.TechValBK = New System.Windows.Forms.Label
        Me.OMVwtMF = New System.Windows.Forms.NumericUpDown
        Me.OMVwtT = New System.Windows.Forms.NumericUpDown
        Me.OMVwtC = New System.Windows.Forms.NumericUpDown
        Me.StrLabTech = New System.Windows.Forms.Label
        Me.LaunchLab = New System.Windows.Forms.Label
        Me.CalValQ = New System.Windows.Forms.Label
        Me.CalValM = New System.Windows.Forms.Label
        Me.CalValW = New System.Windows.Forms.Label
        Me.CalValD = New System.Windows.Forms.Label
        Me.CalLabMon = New System.Windows.Forms.Label
        Me.CalValMon = New System.Windows.Forms.NumericUpDown
        Me.DoWLab = New System.Windows.Forms.Label
        Me.OMVPanel = New System.Windows.Forms.Panel
        Me.OMVlab2 = New System.Windows.Forms.Label
        Me.TomLab = New System.Windows.Forms.Label
        Me.TomVal = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.RevLab = New System.Windows.Forms.Label
        Me.VixLab = New System.Windows.Forms.Label
        Me.VIXval = New System.Windows.Forms.NumericUpDown
        Me.CalLabYd = New System.Windows.Forms.Label
        Me.CalValYd = New System.Windows.Forms.NumericUpDown
        Me.SpDLab = New System.Windows.Forms.Label
        Me.CalValS = New System.Windows.Forms.Label
        Me.CalStrS = New System.Windows.Forms.NumericUpDown
        Me.CalLabS = New System.Windows.Forms.Label
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.MFsign10 = New System.Windows.Forms.Label
        Me.copyrt = New System.Windows.Forms.Label
        Me.dateLab = New System.Windows.Forms.Label
        Me.QtrLab = New System.Windows.Forms.Label
        Me.MonLab = New System.Windows.Forms.Label
        Me.WkLab = New System.Windows.Forms.Label
        Me.PEyrLab = New System.Windows.Forms.Label
        Me.DemoLab = New System.Windows.Forms.Label
        Me.DayCycUD = New System.Windows.Forms.NumericUpDown
        Me.DUDlab = New System.Windows.Forms.Label
        Me.MSudD = New System.Windows.Forms.NumericUpDown
        Me.MSudN = New System.Windows.Forms.NumericUpDown
        Me.MSudS = New System.Windows.Forms.NumericUpDown
        Me.TMlab = New System.Windows.Forms.Label
        Me.MFvalLab = New System.Windows.Forms.Label
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.CVlab = New System.Windows.Forms.Label
        Me.CalVlab = New System.Windows.Forms.Label
        Me.MonLab2 = New System.Windows.Forms.Label
        Me.YDlab2 = New System.Windows.Forms.Label
        Me.DudLab2 = New System.Windows.Forms.Label
        Me.TVlab = New System.Windows.Forms.Label
        Me.MFlab = New System.Windows.Forms.Label
        Me.CaVlab = New System.Windows.Forms.Label
        Me.Vixlab2 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.modLab1 = New System.Windows.Forms.Label
        Me.modLab2 = New System.Windows.Forms.Label
        CType(Me.mfStrgth1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mfStrgth2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mfVal1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mfVal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mfStrgth3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mfStrgth4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mfStrgth5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mfStrgth6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mfStrgth7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mfStrgth8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mfStrgth9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mfStrgth10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mfVal3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mfVal4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mfVal5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mfVal6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mfVal7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mfVal8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mfVal9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mfVal10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupportD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalStrD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalStrW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalStrM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalStrQ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupportN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupportS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupportBK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurLevelBK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurLevelS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurLevelN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurLevelD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResistBK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResistS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResistN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResistD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TechWtD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TechWtN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TechWtS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TechWtB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OMVwtMF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OMVwtT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OMVwtC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalValMon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OMVPanel.SuspendLayout()
        CType(Me.VIXval, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalValYd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalStrS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DayCycUD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSudD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSudN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSudS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MFLabel1
        '
        Me.MFLabel1.BackColor = System.Drawing.SystemColors.Info
        Me.MFLabel1.Enabled = False
        Me.MFLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MFLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MFLabel1.Location = New System.Drawing.Point(16, 55)
        Me.MFLabel1.Name = "MFLabel1"
        Me.MFLabel1.Size = New System.Drawing.Size(120, 23)
        Me.MFLabel1.TabIndex = 0
        Me.MFLabel1.Text = "Geo-Political"
        Me.MFLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mfStrgth1
        '
        Me.mfStrgth1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mfStrgth1.Location = New System.Drawing.Point(144, 56)
        Me.mfStrgth1.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.mfStrgth1.Name = "mfStrgth1"
        Me.mfStrgth1.Size = New System.Drawing.Size(40, 22)
        Me.mfStrgth1.TabIndex = 0
        Me.mfStrgth1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.mfStrgth1.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'RestButton
        '
        Me.RestButton.Location = New System.Drawing.Point(136, 376)
        Me.RestButton.Name = "RestButton"
        Me.RestButton.Size = New System.Drawing.Size(104, 24)
        Me.RestButton.TabIndex = 0
        '
        'MktFLabel
        '
        Me.MktFLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MktFLabel.ForeColor = System.Drawing.Color.Teal
        Me.MktFLabel.Location = New System.Drawing.Point(16, 32)
        Me.MktFLabel.Name = "MktFLabel"
        Me.MktFLabel.Size = New System.Drawing.Size(128, 23)
        Me.MktFLabel.TabIndex = 6
        Me.MktFLabel.Text = "Market Forces"
        '
        'MFLabel5
        '
        Me.MFLabel5.BackColor = System.Drawing.SystemColors.Info
        Me.MFLabel5.Enabled = False
        Me.MFLabel5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MFLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MFLabel5.Location = New System.Drawing.Point(16, 184)
        Me.MFLabel5.Name = "MFLabel5"
        Me.MFLabel5.Size = New System.Drawing.Size(120, 23)
        Me.MFLabel5.TabIndex = 0
        Me.MFLabel5.Text = "Economic Data"
        Me.MFLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mfStrgth2
        '
        Me.mfStrgth2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mfStrgth2.Location = New System.Drawing.Point(144, 88)
        Me.mfStrgth2.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.mfStrgth2.Name = "mfStrgth2"
        Me.mfStrgth2.Size = New System.Drawing.Size(40, 22)
        Me.mfStrgth2.TabIndex = 0
        Me.mfStrgth2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.mfStrgth2.Value = New Decimal(New Integer() {9, 0, 0, 0})
        '
        'StrLabMF
        '
        Me.StrLabMF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StrLabMF.Location = New System.Drawing.Point(136, 32)
        Me.StrLabMF.Name = "StrLabMF"
        Me.StrLabMF.Size = New System.Drawing.Size(56, 16)
        Me.StrLabMF.TabIndex = 0
        Me.StrLabMF.Text = "Strength"
        Me.StrLabMF.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'mfVal1
        '
        Me.mfVal1.BackColor = System.Drawing.SystemColors.Info
        Me.mfVal1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mfVal1.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.mfVal1.Location = New System.Drawing.Point(192, 56)
        Me.mfVal1.Name = "mfVal1"
        Me.mfVal1.Size = New System.Drawing.Size(40, 22)
        Me.mfVal1.TabIndex = 10
        Me.mfVal1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.mfVal1.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'ValLabMF
        '
        Me.ValLabMF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValLabMF.Location = New System.Drawing.Point(192, 32)
        Me.ValLabMF.Name = "ValLabMF"
        Me.ValLabMF.Size = New System.Drawing.Size(40, 16)
        Me.ValLabMF.TabIndex = 0
        Me.ValLabMF.Text = "Value"
        Me.ValLabMF.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'mfVal2
        '
        Me.mfVal2.BackColor = System.Drawing.SystemColors.Info
        Me.mfVal2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mfVal2.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.mfVal2.Location = New System.Drawing.Point(192, 88)
        Me.mfVal2.Name = "mfVal2"
        Me.mfVal2.Size = New System.Drawing.Size(40, 22)
        Me.mfVal2.TabIndex = 11
        Me.mfVal2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.mfVal2.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'riskLabel
        '
        Me.riskLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.riskLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.riskLabel.Location = New System.Drawing.Point(240, 120)
        Me.riskLabel.Name = "riskLabel"
        Me.riskLabel.Size = New System.Drawing.Size(24, 184)
        Me.riskLabel.TabIndex = 0
        Me.riskLabel.Text = "^^^ R I S K"
        Me.riskLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'MFLabel2
        '
        Me.MFLabel2.BackColor = System.Drawing.SystemColors.Info
        Me.MFLabel2.Enabled = False
        Me.MFLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MFLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MFLabel2.Location = New System.Drawing.Point(16, 88)
        Me.MFLabel2.Name = "MFLabel2"
        Me.MFLabel2.Size = New System.Drawing.Size(120, 23)
        Me.MFLabel2.TabIndex = 0
        Me.MFLabel2.Text = "Oil/Energy"
        Me.MFLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MFLabel3
        '
        Me.MFLabel3.BackColor = System.Drawing.SystemColors.Info
        Me.MFLabel3.Enabled = False
        Me.MFLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MFLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MFLabel3.Location = New System.Drawing.Point(16, 120)
        Me.MFLabel3.Name = "MFLabel3"
        Me.MFLabel3.Size = New System.Drawing.Size(120, 23)
        Me.MFLabel3.TabIndex = 0
        Me.MFLabel3.Text = "Interest Rates"
        Me.MFLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MFLabel6
        '
        Me.MFLabel6.BackColor = System.Drawing.SystemColors.Info
        Me.MFLabel6.Enabled = False
        Me.MFLabel6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MFLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MFLabel6.Location = New System.Drawing.Point(16, 216)
        Me.MFLabel6.Name = "MFLabel6"
        Me.MFLabel6.Size = New System.Drawing.Size(120, 23)
        Me.MFLabel6.TabIndex = 0
        Me.MFLabel6.Text = "Earn/Guid/News"
        Me.MFLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MFLabel7
        '
        Me.MFLabel7.BackColor = System.Drawing.SystemColors.Info
        Me.MFLabel7.Enabled = False
        Me.MFLabel7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MFLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MFLabel7.Location = New System.Drawing.Point(16, 248)
        Me.MFLabel7.Name = "MFLabel7"
        Me.MFLabel7.Size = New System.Drawing.Size(120, 23)
        Me.MFLabel7.TabIndex = 0
        Me.MFLabel7.Text = "Short Interest"
        Me.MFLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MFLabel4
        '
        Me.MFLabel4.BackColor = System.Drawing.SystemColors.Info
        Me.MFLabel4.Enabled = False
        Me.MFLabel4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MFLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MFLabel4.Location = New System.Drawing.Point(16, 152)
        Me.MFLabel4.Name = "MFLabel4"
        Me.MFLabel4.Size = New System.Drawing.Size(120, 23)
        Me.MFLabel4.TabIndex = 0
        Me.MFLabel4.Text = "US Dollar Strength"
        Me.MFLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MFLabel8
        '
        Me.MFLabel8.BackColor = System.Drawing.SystemColors.Info
        Me.MFLabel8.Enabled = False
        Me.MFLabel8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MFLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MFLabel8.Location = New System.Drawing.Point(16, 280)
        Me.MFLabel8.Name = "MFLabel8"
        Me.MFLabel8.Size = New System.Drawing.Size(120, 23)
        Me.MFLabel8.TabIndex = 0
        Me.MFLabel8.Text = "Sidelined Funds"
        Me.MFLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MFLabel9
        '
        Me.MFLabel9.BackColor = System.Drawing.SystemColors.Info
        Me.MFLabel9.Enabled = False
        Me.MFLabel9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MFLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MFLabel9.Location = New System.Drawing.Point(16, 312)
        Me.MFLabel9.Name = "MFLabel9"
        Me.MFLabel9.Size = New System.Drawing.Size(120, 23)
        Me.MFLabel9.TabIndex = 0
        Me.MFLabel9.Text = "Sentiment/Inertia"
        Me.MFLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MFLabel10
        '
        Me.MFLabel10.BackColor = System.Drawing.SystemColors.Info
        Me.MFLabel10.Enabled = False
        Me.MFLabel10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MFLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MFLabel10.Location = New System.Drawing.Point(16, 344)
        Me.MFLabel10.Name = "MFLabel10"
        Me.MFLabel10.Size = New System.Drawing.Size(120, 23)
        Me.MFLabel10.TabIndex = 0
        Me.MFLabel10.Text = "Volatility"
        Me.MFLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mfStrgth3
        '
        Me.mfStrgth3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mfStrgth3.Location = New System.Drawing.Point(144, 120)
        Me.mfStrgth3.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.mfStrgth3.Name = "mfStrgth3"
        Me.mfStrgth3.Size = New System.Drawing.Size(40, 22)
        Me.mfStrgth3.TabIndex = 0
        Me.mfStrgth3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.mfStrgth3.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'mfStrgth4
        '
        Me.mfStrgth4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mfStrgth4.Location = New System.Drawing.Point(144, 152)
        Me.mfStrgth4.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.mfStrgth4.Name = "mfStrgth4"
        Me.mfStrgth4.Size = New System.Drawing.Size(40, 22)
        Me.mfStrgth4.TabIndex = 0
        Me.mfStrgth4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.mfStrgth4.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'mfStrgth5
        '
        Me.mfStrgth5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mfStrgth5.Location = New System.Drawing.Point(144, 184)
        Me.mfStrgth5.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.mfStrgth5.Name = "mfStrgth5"
        Me.mfStrgth5.Size = New System.Drawing.Size(40, 22)
        Me.mfStrgth5.TabIndex = 0
        Me.mfStrgth5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.mfStrgth5.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'mfStrgth6
        '
        Me.mfStrgth6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mfStrgth6.Location = New System.Drawing.Point(144, 216)
        Me.mfStrgth6.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.mfStrgth6.Name = "mfStrgth6"
        Me.mfStrgth6.Size = New System.Drawing.Size(40, 22)
        Me.mfStrgth6.TabIndex = 0
        Me.mfStrgth6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.mfStrgth6.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'mfStrgth7
        '
        Me.mfStrgth7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mfStrgth7.Location = New System.Drawing.Point(144, 248)
        Me.mfStrgth7.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.mfStrgth7.Name = "mfStrgth7"
        Me.mfStrgth7.Size = New System.Drawing.Size(40, 22)
        Me.mfStrgth7.TabIndex = 0
        Me.mfStrgth7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.mfStrgth7.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'mfStrgth8
        '
        Me.mfStrgth8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mfStrgth8.Location = New System.Drawing.Point(144, 280)
        Me.mfStrgth8.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.mfStrgth8.Name = "mfStrgth8"
        Me.mfStrgth8.Size = New System.Drawing.Size(40, 22)
        Me.mfStrgth8.TabIndex = 0
        Me.mfStrgth8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.mfStrgth8.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'mfStrgth9
        '
        Me.mfStrgth9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mfStrgth9.Location = New System.Drawing.Point(144, 312)
        Me.mfStrgth9.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.mfStrgth9.Name = "mfStrgth9"
        Me.mfStrgth9.Size = New System.Drawing.Size(40, 22)
        Me.mfStrgth9.TabIndex = 0
        Me.mfStrgth9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.mfStrgth9.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'mfStrgth10
        '
        Me.mfStrgth10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mfStrgth10.Location = New System.Drawing.Point(144, 344)
        Me.mfStrgth10.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.mfStrgth10.Name = "mfStrgth10"
        Me.mfStrgth10.Size = New System.Drawing.Size(40, 22)
        Me.mfStrgth10.TabIndex = 0
        Me.mfStrgth10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.mfStrgth10.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'mfVal3
        '
        Me.mfVal3.BackColor = System.Drawing.SystemColors.Info
        Me.mfVal3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mfVal3.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.mfVal3.Location = New System.Drawing.Point(192, 120)
        Me.mfVal3.Name = "mfVal3"
        Me.mfVal3.Size = New System.Drawing.Size(40, 22)
        Me.mfVal3.TabIndex = 12
        Me.mfVal3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.mfVal3.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'mfVal4
        '
        Me.mfVal4.BackColor = System.Drawing.SystemColors.Info
        Me.mfVal4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mfVal4.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.mfVal4.Location = New System.Drawing.Point(192, 152)
        Me.mfVal4.Name = "mfVal4"
        Me.mfVal4.Size = New System.Drawing.Size(40, 22)
        Me.mfVal4.TabIndex = 13
        Me.mfVal4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.mfVal4.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'mfVal5
        '
        Me.mfVal5.BackColor = System.Drawing.SystemColors.Info
        Me.mfVal5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mfVal5.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.mfVal5.Location = New System.Drawing.Point(192, 184)
        Me.mfVal5.Name = "mfVal5"
        Me.mfVal5.Size = New System.Drawing.Size(40, 22)
        Me.mfVal5.TabIndex = 14
        Me.mfVal5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.mfVal5.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'mfVal6
        '
        Me.mfVal6.BackColor = System.Drawing.SystemColors.Info
        Me.mfVal6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mfVal6.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.mfVal6.Location = New System.Drawing.Point(192, 216)
        Me.mfVal6.Name = "mfVal6"
        Me.mfVal6.Size = New System.Drawing.Size(40, 22)
        Me.mfVal6.TabIndex = 15
        Me.mfVal6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.mfVal6.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'mfVal7
        '
        Me.mfVal7.BackColor = System.Drawing.SystemColors.Info
        Me.mfVal7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mfVal7.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.mfVal7.Location = New System.Drawing.Point(192, 248)
        Me.mfVal7.Name = "mfVal7"
        Me.mfVal7.Size = New System.Drawing.Size(40, 22)
        Me.mfVal7.TabIndex = 16
        Me.mfVal7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.mfVal7.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'mfVal8
        '
        Me.mfVal8.BackColor = System.Drawing.SystemColors.Info
        Me.mfVal8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mfVal8.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.mfVal8.Location = New System.Drawing.Point(192, 280)
        Me.mfVal8.Name = "mfVal8"
        Me.mfVal8.Size = New System.Drawing.Size(40, 22)
        Me.mfVal8.TabIndex = 17
        Me.mfVal8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.mfVal8.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'mfVal9
        '
        Me.mfVal9.BackColor = System.Drawing.SystemColors.Info
        Me.mfVal9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mfVal9.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.mfVal9.Location = New System.Drawing.Point(192, 312)
        Me.mfVal9.Name = "mfVal9"
        Me.mfVal9.Size = New System.Drawing.Size(40, 22)
        Me.mfVal9.TabIndex = 18
        Me.mfVal9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.mfVal9.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'mfVal10
        '
        Me.mfVal10.BackColor = System.Drawing.SystemColors.Info
        Me.mfVal10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mfVal10.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.mfVal10.Location = New System.Drawing.Point(192, 344)
        Me.mfVal10.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.mfVal10.Name = "mfVal10"
        Me.mfVal10.Size = New System.Drawing.Size(40, 22)
        Me.mfVal10.TabIndex = 19
        Me.mfVal10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.mfVal10.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'TechLabBK
        '
        Me.TechLabBK.BackColor = System.Drawing.SystemColors.Info
        Me.TechLabBK.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.TechLabBK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TechLabBK.Location = New System.Drawing.Point(344, 152)
        Me.TechLabBK.Name = "TechLabBK"
        Me.TechLabBK.Size = New System.Drawing.Size(80, 23)
        Me.TechLabBK.TabIndex = 0
        Me.TechLabBK.Text = "BKX"
        Me.TechLabBK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TechLabS
        '
        Me.TechLabS.BackColor = System.Drawing.SystemColors.Info
        Me.TechLabS.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.TechLabS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TechLabS.Location = New System.Drawing.Point(344, 120)
        Me.TechLabS.Name = "TechLabS"
        Me.TechLabS.Size = New System.Drawing.Size(80, 23)
        Me.TechLabS.TabIndex = 0
        Me.TechLabS.Text = "S+P 500"
        Me.TechLabS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TechLabN
        '
        Me.TechLabN.BackColor = System.Drawing.SystemColors.Info
        Me.TechLabN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.TechLabN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TechLabN.Location = New System.Drawing.Point(344, 88)
        Me.TechLabN.Name = "TechLabN"
        Me.TechLabN.Size = New System.Drawing.Size(80, 23)
        Me.TechLabN.TabIndex = 0
        Me.TechLabN.Text = "NASDAQ"
        Me.TechLabN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Teal
        Me.Label5.Location = New System.Drawing.Point(320, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(152, 23)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Technical Levels"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TechLabD
        '
        Me.TechLabD.BackColor = System.Drawing.SystemColors.Info
        Me.TechLabD.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.TechLabD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TechLabD.Location = New System.Drawing.Point(344, 56)
        Me.TechLabD.Name = "TechLabD"
        Me.TechLabD.Size = New System.Drawing.Size(80, 23)
        Me.TechLabD.TabIndex = 0
        Me.TechLabD.Text = "DOW"
        Me.TechLabD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CalLabD
        '
        Me.CalLabD.BackColor = System.Drawing.SystemColors.Info
        Me.CalLabD.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CalLabD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalLabD.Location = New System.Drawing.Point(320, 352)
        Me.CalLabD.Name = "CalLabD"
        Me.CalLabD.Size = New System.Drawing.Size(120, 23)
        Me.CalLabD.TabIndex = 0
        Me.CalLabD.Text = "Day of Wk/Today"
        Me.CalLabD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CalLabW
        '
        Me.CalLabW.BackColor = System.Drawing.SystemColors.Info
        Me.CalLabW.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CalLabW.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalLabW.Location = New System.Drawing.Point(320, 320)
        Me.CalLabW.Name = "CalLabW"
        Me.CalLabW.Size = New System.Drawing.Size(120, 23)
        Me.CalLabW.TabIndex = 0
        Me.CalLabW.Text = "Week (in month)"
        Me.CalLabW.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CalLabM
        '
        Me.CalLabM.BackColor = System.Drawing.SystemColors.Info
        Me.CalLabM.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CalLabM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalLabM.Location = New System.Drawing.Point(320, 288)
        Me.CalLabM.Name = "CalLabM"
        Me.CalLabM.Size = New System.Drawing.Size(120, 23)
        Me.CalLabM.TabIndex = 0
        Me.CalLabM.Text = "Month"
        Me.CalLabM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Teal
        Me.Label10.Location = New System.Drawing.Point(320, 232)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(120, 23)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Calendar"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CalLabQ
        '
        Me.CalLabQ.BackColor = System.Drawing.SystemColors.Info
        Me.CalLabQ.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CalLabQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalLabQ.Location = New System.Drawing.Point(320, 256)
        Me.CalLabQ.Name = "CalLabQ"
        Me.CalLabQ.Size = New System.Drawing.Size(120, 23)
        Me.CalLabQ.TabIndex = 0
        Me.CalLabQ.Text = "Quarter"
        Me.CalLabQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CValLab
        '
        Me.CValLab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CValLab.Location = New System.Drawing.Point(632, 16)
        Me.CValLab.Name = "CValLab"
        Me.CValLab.Size = New System.Drawing.Size(72, 32)
        Me.CValLab.TabIndex = 0
        Me.CValLab.Text = "Computed Value"
        Me.CValLab.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'SuptLab
        '
        Me.SuptLab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuptLab.ForeColor = System.Drawing.Color.Green
        Me.SuptLab.Location = New System.Drawing.Point(456, 32)
        Me.SuptLab.Name = "SuptLab"
        Me.SuptLab.Size = New System.Drawing.Size(56, 16)
        Me.SuptLab.TabIndex = 0
        Me.SuptLab.Text = "Support"
        Me.SuptLab.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'SupportD
        '
        Me.SupportD.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SupportD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupportD.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.SupportD.Location = New System.Drawing.Point(464, 56)
        Me.SupportD.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.SupportD.Minimum = New Decimal(New Integer() {2000, 0, 0, -2147483648})
        Me.SupportD.Name = "SupportD"
        Me.SupportD.Size = New System.Drawing.Size(56, 22)
        Me.SupportD.TabIndex = 0
        Me.SupportD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CalStrD
        '
        Me.CalStrD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalStrD.Location = New System.Drawing.Point(448, 352)
        Me.CalStrD.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.CalStrD.Name = "CalStrD"
        Me.CalStrD.Size = New System.Drawing.Size(40, 22)
        Me.CalStrD.TabIndex = 0
        Me.CalStrD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CalStrD.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'CalStrW
        '
        Me.CalStrW.AllowDrop = True
        Me.CalStrW.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalStrW.Location = New System.Drawing.Point(448, 320)
        Me.CalStrW.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.CalStrW.Name = "CalStrW"
        Me.CalStrW.Size = New System.Drawing.Size(40, 22)
        Me.CalStrW.TabIndex = 0
        Me.CalStrW.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CalStrW.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'ValLabCal
        '
        Me.ValLabCal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValLabCal.Location = New System.Drawing.Point(496, 232)
        Me.ValLabCal.Name = "ValLabCal"
        Me.ValLabCal.Size = New System.Drawing.Size(56, 16)
        Me.ValLabCal.TabIndex = 0
        Me.ValLabCal.Text = "Value"
        '
        'StrLabCal
        '
        Me.StrLabCal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StrLabCal.Location = New System.Drawing.Point(440, 232)
        Me.StrLabCal.Name = "StrLabCal"
        Me.StrLabCal.Size = New System.Drawing.Size(56, 16)
        Me.StrLabCal.TabIndex = 0
        Me.StrLabCal.Text = "Strength"
        '
        'CalStrM
        '
        Me.CalStrM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalStrM.Location = New System.Drawing.Point(448, 288)
        Me.CalStrM.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.CalStrM.Name = "CalStrM"
        Me.CalStrM.Size = New System.Drawing.Size(40, 22)
        Me.CalStrM.TabIndex = 0
        Me.CalStrM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CalStrM.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'CalStrQ
        '
        Me.CalStrQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalStrQ.Location = New System.Drawing.Point(448, 256)
        Me.CalStrQ.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.CalStrQ.Name = "CalStrQ"
        Me.CalStrQ.Size = New System.Drawing.Size(40, 22)
        Me.CalStrQ.TabIndex = 0
        Me.CalStrQ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CalStrQ.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'SupportN
        '
        Me.SupportN.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SupportN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupportN.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.SupportN.Location = New System.Drawing.Point(464, 88)
        Me.SupportN.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.SupportN.Minimum = New Decimal(New Integer() {500, 0, 0, -2147483648})
        Me.SupportN.Name = "SupportN"
        Me.SupportN.Size = New System.Drawing.Size(56, 22)
        Me.SupportN.TabIndex = 0
        Me.SupportN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SupportN.Value = New Decimal(New Integer() {600, 0, 0, 0})
        '
        'SupportS
        '
        Me.SupportS.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SupportS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupportS.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.SupportS.Location = New System.Drawing.Point(464, 120)
        Me.SupportS.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.SupportS.Minimum = New Decimal(New Integer() {500, 0, 0, -2147483648})
        Me.SupportS.Name = "SupportS"
        Me.SupportS.Size = New System.Drawing.Size(56, 22)
        Me.SupportS.TabIndex = 0
        Me.SupportS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SupportS.Value = New Decimal(New Integer() {850, 0, 0, 0})
        '
        'SupportBK
        '
        Me.SupportBK.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SupportBK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupportBK.Location = New System.Drawing.Point(464, 152)
        Me.SupportBK.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.SupportBK.Name = "SupportBK"
        Me.SupportBK.Size = New System.Drawing.Size(56, 22)
        Me.SupportBK.TabIndex = 0
        Me.SupportBK.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SupportBK.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'CurLevelBK
        '
        Me.CurLevelBK.BackColor = System.Drawing.SystemColors.Info
        Me.CurLevelBK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurLevelBK.Location = New System.Drawing.Point(520, 152)
        Me.CurLevelBK.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.CurLevelBK.Name = "CurLevelBK"
        Me.CurLevelBK.Size = New System.Drawing.Size(56, 22)
        Me.CurLevelBK.TabIndex = 0
        Me.CurLevelBK.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CurLevelBK.Value = New Decimal(New Integer() {35, 0, 0, 0})
        '
        'CurLevelS
        '
        Me.CurLevelS.BackColor = System.Drawing.SystemColors.Info
        Me.CurLevelS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurLevelS.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.CurLevelS.Location = New System.Drawing.Point(520, 120)
        Me.CurLevelS.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.CurLevelS.Minimum = New Decimal(New Integer() {500, 0, 0, -2147483648})
        Me.CurLevelS.Name = "CurLevelS"
        Me.CurLevelS.Size = New System.Drawing.Size(56, 22)
        Me.CurLevelS.TabIndex = 0
        Me.CurLevelS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CurLevelS.Value = New Decimal(New Integer() {900, 0, 0, 0})
        '
        'CurLevelN
        '
        Me.CurLevelN.BackColor = System.Drawing.SystemColors.Info
        Me.CurLevelN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurLevelN.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.CurLevelN.Location = New System.Drawing.Point(520, 88)
        Me.CurLevelN.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.CurLevelN.Minimum = New Decimal(New Integer() {500, 0, 0, -2147483648})
        Me.CurLevelN.Name = "CurLevelN"
        Me.CurLevelN.Size = New System.Drawing.Size(56, 22)
        Me.CurLevelN.TabIndex = 0
        Me.CurLevelN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CurLevelN.Value = New Decimal(New Integer() {800, 0, 0, 0})
        '
        'CLevLab
        '
        Me.CLevLab.BackColor = System.Drawing.SystemColors.Info
        Me.CLevLab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CLevLab.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CLevLab.Location = New System.Drawing.Point(520, 16)
        Me.CLevLab.Name = "CLevLab"
        Me.CLevLab.Size = New System.Drawing.Size(56, 32)
        Me.CLevLab.TabIndex = 0
        Me.CLevLab.Text = "Current Level"
        Me.CLevLab.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CurLevelD
        '
        Me.CurLevelD.BackColor = System.Drawing.SystemColors.Info
        Me.CurLevelD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurLevelD.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.CurLevelD.Location = New System.Drawing.Point(520, 56)
        Me.CurLevelD.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.CurLevelD.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.CurLevelD.Name = "CurLevelD"
        Me.CurLevelD.Size = New System.Drawing.Size(56, 22)
        Me.CurLevelD.TabIndex = 0
        Me.CurLevelD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CurLevelD.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'ResistBK
        '
        Me.ResistBK.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ResistBK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResistBK.Location = New System.Drawing.Point(576, 152)
        Me.ResistBK.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.ResistBK.Name = "ResistBK"
        Me.ResistBK.Size = New System.Drawing.Size(56, 22)
        Me.ResistBK.TabIndex = 0
        Me.ResistBK.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ResistBK.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'ResistS
        '
        Me.ResistS.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ResistS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResistS.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ResistS.Location = New System.Drawing.Point(576, 120)
        Me.ResistS.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.ResistS.Name = "ResistS"
        Me.ResistS.Size = New System.Drawing.Size(56, 22)
        Me.ResistS.TabIndex = 0
        Me.ResistS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ResistS.Value = New Decimal(New Integer() {950, 0, 0, 0})
        '
        'ResistN
        '
        Me.ResistN.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ResistN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResistN.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ResistN.Location = New System.Drawing.Point(576, 88)
        Me.ResistN.Maximum = New Decimal(New Integer() {4000, 0, 0, 0})
        Me.ResistN.Name = "ResistN"
        Me.ResistN.Size = New System.Drawing.Size(56, 22)
        Me.ResistN.TabIndex = 0
        Me.ResistN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ResistN.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'ResLab
        '
        Me.ResLab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResLab.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ResLab.Location = New System.Drawing.Point(568, 32)
        Me.ResLab.Name = "ResLab"
        Me.ResLab.Size = New System.Drawing.Size(80, 16)
        Me.ResLab.TabIndex = 0
        Me.ResLab.Text = "Resistance"
        Me.ResLab.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ResistD
        '
        Me.ResistD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ResistD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResistD.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ResistD.Location = New System.Drawing.Point(576, 56)
        Me.ResistD.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.ResistD.Name = "ResistD"
        Me.ResistD.Size = New System.Drawing.Size(56, 22)
        Me.ResistD.TabIndex = 0
        Me.ResistD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ResistD.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'MktVaLabel
        '
        Me.MktVaLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MktVaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MktVaLabel.Location = New System.Drawing.Point(56, 416)
        Me.MktVaLabel.Name = "MktVaLabel"
        Me.MktVaLabel.Size = New System.Drawing.Size(136, 24)
        Me.MktVaLabel.TabIndex = 0
        Me.MktVaLabel.Text = "Market Forces ="
        Me.MktVaLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StockTrkButn
        '
        Me.StockTrkButn.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.StockTrkButn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StockTrkButn.Location = New System.Drawing.Point(592, 480)
        Me.StockTrkButn.Name = "StockTrkButn"
        Me.StockTrkButn.Size = New System.Drawing.Size(120, 23)
        Me.StockTrkButn.TabIndex = 0
        Me.StockTrkButn.Text = "Stock Tracker"
        '
        'MktValue
        '
        Me.MktValue.BackColor = System.Drawing.SystemColors.Info
        Me.MktValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MktValue.ForeColor = System.Drawing.Color.Black
        Me.MktValue.Location = New System.Drawing.Point(192, 416)
        Me.MktValue.Name = "MktValue"
        Me.MktValue.Size = New System.Drawing.Size(48, 24)
        Me.MktValue.TabIndex = 0
        Me.MktValue.Text = "Null"
        Me.MktValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MFsign1
        '
        Me.MFsign1.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MFsign1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MFsign1.Location = New System.Drawing.Point(0, 48)
        Me.MFsign1.Name = "MFsign1"
        Me.MFsign1.Size = New System.Drawing.Size(16, 24)
        Me.MFsign1.TabIndex = 0
        Me.MFsign1.Text = "-"
        Me.MFsign1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'MFsign2
        '
        Me.MFsign2.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MFsign2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MFsign2.Location = New System.Drawing.Point(0, 80)
        Me.MFsign2.Name = "MFsign2"
        Me.MFsign2.Size = New System.Drawing.Size(16, 24)
        Me.MFsign2.TabIndex = 0
        Me.MFsign2.Text = "-"
        Me.MFsign2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'MFsign9
        '
        Me.MFsign9.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MFsign9.ForeColor = System.Drawing.Color.Green
        Me.MFsign9.Location = New System.Drawing.Point(0, 305)
        Me.MFsign9.Name = "MFsign9"
        Me.MFsign9.Size = New System.Drawing.Size(16, 24)
        Me.MFsign9.TabIndex = 0
        Me.MFsign9.Text = "+"
        Me.MFsign9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'MFsign5
        '
        Me.MFsign5.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MFsign5.ForeColor = System.Drawing.Color.Green
        Me.MFsign5.Location = New System.Drawing.Point(0, 176)
        Me.MFsign5.Name = "MFsign5"
        Me.MFsign5.Size = New System.Drawing.Size(16, 24)
        Me.MFsign5.TabIndex = 0
        Me.MFsign5.Text = "+"
        Me.MFsign5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'MFsign4
        '
        Me.MFsign4.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MFsign4.ForeColor = System.Drawing.Color.Green
        Me.MFsign4.Location = New System.Drawing.Point(0, 147)
        Me.MFsign4.Name = "MFsign4"
        Me.MFsign4.Size = New System.Drawing.Size(16, 24)
        Me.MFsign4.TabIndex = 0
        Me.MFsign4.Text = "+"
        Me.MFsign4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'MFsign3
        '
        Me.MFsign3.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MFsign3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MFsign3.Location = New System.Drawing.Point(0, 112)
        Me.MFsign3.Name = "MFsign3"
        Me.MFsign3.Size = New System.Drawing.Size(16, 24)
        Me.MFsign3.TabIndex = 0
        Me.MFsign3.Text = "-"
        Me.MFsign3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'MFsign6
        '
        Me.MFsign6.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MFsign6.ForeColor = System.Drawing.Color.Green
        Me.MFsign6.Location = New System.Drawing.Point(0, 210)
        Me.MFsign6.Name = "MFsign6"
        Me.MFsign6.Size = New System.Drawing.Size(16, 24)
        Me.MFsign6.TabIndex = 0
        Me.MFsign6.Text = "+"
        Me.MFsign6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'MFsign7
        '
        Me.MFsign7.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MFsign7.ForeColor = System.Drawing.Color.Green
        Me.MFsign7.Location = New System.Drawing.Point(0, 244)
        Me.MFsign7.Name = "MFsign7"
        Me.MFsign7.Size = New System.Drawing.Size(16, 24)
        Me.MFsign7.TabIndex = 0
        Me.MFsign7.Text = "+"
        Me.MFsign7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'MFsign8
        '
        Me.MFsign8.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MFsign8.ForeColor = System.Drawing.Color.Green
        Me.MFsign8.Location = New System.Drawing.Point(0, 275)
        Me.MFsign8.Name = "MFsign8"
        Me.MFsign8.Size = New System.Drawing.Size(16, 24)
        Me.MFsign8.TabIndex = 0
        Me.MFsign8.Text = "+"
        Me.MFsign8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CalValLabel
        '
        Me.CalValLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CalValLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalValLabel.Location = New System.Drawing.Point(344, 416)
        Me.CalValLabel.Name = "CalValLabel"
        Me.CalValLabel.Size = New System.Drawing.Size(152, 24)
        Me.CalValLabel.TabIndex = 0
        Me.CalValLabel.Text = "Calendar Value ="
        Me.CalValLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CalValue
        '
        Me.CalValue.BackColor = System.Drawing.SystemColors.Info
        Me.CalValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalValue.ForeColor = System.Drawing.Color.Black
        Me.CalValue.Location = New System.Drawing.Point(496, 416)
        Me.CalValue.Name = "CalValue"
        Me.CalValue.Size = New System.Drawing.Size(48, 24)
        Me.CalValue.TabIndex = 0
        Me.CalValue.Text = "Null"
        Me.CalValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SectorButn
        '
        Me.SectorButn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SectorButn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SectorButn.Location = New System.Drawing.Point(592, 448)
        Me.SectorButn.Name = "SectorButn"
        Me.SectorButn.Size = New System.Drawing.Size(120, 23)
        Me.SectorButn.TabIndex = 0
        Me.SectorButn.Text = "Sector Cyclotron"
        '
        'OverValue
        '
        Me.OverValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.OverValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OverValue.ForeColor = System.Drawing.Color.Black
        Me.OverValue.Location = New System.Drawing.Point(632, 280)
        Me.OverValue.Name = "OverValue"
        Me.OverValue.Size = New System.Drawing.Size(72, 32)
        Me.OverValue.TabIndex = 0
        Me.OverValue.Text = "Null"
        Me.OverValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OverValuLab
        '
        Me.OverValuLab.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OverValuLab.Enabled = False
        Me.OverValuLab.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OverValuLab.Location = New System.Drawing.Point(584, 240)
        Me.OverValuLab.Name = "OverValuLab"
        Me.OverValuLab.Size = New System.Drawing.Size(120, 40)
        Me.OverValuLab.TabIndex = 0
        Me.OverValuLab.Text = "Market Index ="
        Me.OverValuLab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CycloLabel
        '
        Me.CycloLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CycloLabel.ForeColor = System.Drawing.Color.Teal
        Me.CycloLabel.Location = New System.Drawing.Point(8, 0)
        Me.CycloLabel.Name = "CycloLabel"
        Me.CycloLabel.Size = New System.Drawing.Size(168, 23)
        Me.CycloLabel.TabIndex = 21
        Me.CycloLabel.Text = "Market Analyzer"
        '
        'versionLabel
        '
        Me.versionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.versionLabel.ForeColor = System.Drawing.Color.DarkGray
        Me.versionLabel.Location = New System.Drawing.Point(160, 8)
        Me.versionLabel.Name = "versionLabel"
        Me.versionLabel.Size = New System.Drawing.Size(112, 16)
        Me.versionLabel.TabIndex = 0
        Me.versionLabel.Text = "Version"
        Me.versionLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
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
        Me.MenuItemHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemH1, Me.MenuItemH2, Me.MenuItemH3})
        Me.MenuItemHelp.Text = "Help"
        '
        'MenuItemH1
        '
        Me.MenuItemH1.Index = 0
        Me.MenuItemH1.Text = "Help Info"
        '
        'MenuItemH2
        '
        Me.MenuItemH2.Index = 1
        Me.MenuItemH2.Text = "License"
        '
        'MenuItemH3
        '
        Me.MenuItemH3.Index = 2
        Me.MenuItemH3.Text = "About SMM"
        '
        'TechWtD
        '
        Me.TechWtD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TechWtD.Location = New System.Drawing.Point(304, 56)
        Me.TechWtD.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.TechWtD.Name = "TechWtD"
        Me.TechWtD.Size = New System.Drawing.Size(40, 22)
        Me.TechWtD.TabIndex = 0
        Me.TechWtD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TechWtD.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'TechWtN
        '
        Me.TechWtN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TechWtN.Location = New System.Drawing.Point(304, 88)
        Me.TechWtN.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.TechWtN.Name = "TechWtN"
        Me.TechWtN.Size = New System.Drawing.Size(40, 22)
        Me.TechWtN.TabIndex = 0
        Me.TechWtN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TechWtN.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'TechWtS
        '
        Me.TechWtS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TechWtS.Location = New System.Drawing.Point(304, 120)
        Me.TechWtS.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.TechWtS.Name = "TechWtS"
        Me.TechWtS.Size = New System.Drawing.Size(40, 22)
        Me.TechWtS.TabIndex = 0
        Me.TechWtS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TechWtS.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'TechWtB
        '
        Me.TechWtB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TechWtB.Location = New System.Drawing.Point(304, 152)
        Me.TechWtB.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.TechWtB.Name = "TechWtB"
        Me.TechWtB.Size = New System.Drawing.Size(40, 22)
        Me.TechWtB.TabIndex = 0
        Me.TechWtB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TechWtB.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'TechValue
        '
        Me.TechValue.BackColor = System.Drawing.SystemColors.Info
        Me.TechValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TechValue.ForeColor = System.Drawing.Color.Black
        Me.TechValue.Location = New System.Drawing.Point(616, 184)
        Me.TechValue.Name = "TechValue"
        Me.TechValue.Size = New System.Drawing.Size(48, 24)
        Me.TechValue.TabIndex = 0
        Me.TechValue.Text = "Null"
        Me.TechValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TechValLabel
        '
        Me.TechValLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TechValLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TechValLabel.Location = New System.Drawing.Point(504, 184)
        Me.TechValLabel.Name = "TechValLabel"
        Me.TechValLabel.Size = New System.Drawing.Size(112, 24)
        Me.TechValLabel.TabIndex = 22
        Me.TechValLabel.Text = "Tech Value ="
        Me.TechValLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'IntroBox
        '
        Me.IntroBox.Image = CType(resources.GetObject("IntroBox.Image"), System.Drawing.Image)
        Me.IntroBox.Location = New System.Drawing.Point(80, 48)
        Me.IntroBox.Name = "IntroBox"
        Me.IntroBox.Size = New System.Drawing.Size(536, 344)
        Me.IntroBox.TabIndex = 23
        Me.IntroBox.TabStop = False
        '
        'TechValD
        '
        Me.TechValD.BackColor = System.Drawing.SystemColors.Info
        Me.TechValD.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TechValD.Location = New System.Drawing.Point(648, 56)
        Me.TechValD.Name = "TechValD"
        Me.TechValD.Size = New System.Drawing.Size(40, 24)
        Me.TechValD.TabIndex = 0
        Me.TechValD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TechValN
        '
        Me.TechValN.BackColor = System.Drawing.SystemColors.Info
        Me.TechValN.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TechValN.Location = New System.Drawing.Point(648, 88)
        Me.TechValN.Name = "TechValN"
        Me.TechValN.Size = New System.Drawing.Size(40, 24)
        Me.TechValN.TabIndex = 0
        Me.TechValN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TechValS
        '
        Me.TechValS.BackColor = System.Drawing.SystemColors.Info
        Me.TechValS.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TechValS.Location = New System.Drawing.Point(648, 120)
        Me.TechValS.Name = "TechValS"
        Me.TechValS.Size = New System.Drawing.Size(40, 24)
        Me.TechValS.TabIndex = 0
        Me.TechValS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TechValBK
        '
        Me.TechValBK.BackColor = System.Drawing.SystemColors.Info
        Me.TechValBK.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TechValBK.Location = New System.Drawing.Point(648, 152)
        Me.TechValBK.Name = "TechValBK"
        Me.TechValBK.Size = New System.Drawing.Size(40, 24)
        Me.TechValBK.TabIndex = 0
        Me.TechValBK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OMVwtMF
        '
        Me.OMVwtMF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OMVwtMF.Location = New System.Drawing.Point(16, 416)
        Me.OMVwtMF.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.OMVwtMF.Name = "OMVwtMF"
        Me.OMVwtMF.Size = New System.Drawing.Size(40, 22)
        Me.OMVwtMF.TabIndex = 0
        Me.OMVwtMF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OMVwtMF.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'OMVwtT
        '
        Me.OMVwtT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OMVwtT.Location = New System.Drawing.Point(464, 184)
        Me.OMVwtT.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.OMVwtT.Name = "OMVwtT"
        Me.OMVwtT.Size = New System.Drawing.Size(40, 22)
        Me.OMVwtT.TabIndex = 0
        Me.OMVwtT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OMVwtT.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'OMVwtC
        '
        Me.OMVwtC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OMVwtC.Location = New System.Drawing.Point(304, 416)
        Me.OMVwtC.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.OMVwtC.Name = "OMVwtC"
        Me.OMVwtC.Size = New System.Drawing.Size(40, 22)
        Me.OMVwtC.TabIndex = 0
        Me.OMVwtC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OMVwtC.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'StrLabTech
        '
        Me.StrLabTech.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StrLabTech.Location = New System.Drawing.Point(288, 32)
        Me.StrLabTech.Name = "StrLabTech"
        Me.StrLabTech.Size = New System.Drawing.Size(56, 16)
        Me.StrLabTech.TabIndex = 0
        Me.StrLabTech.Text = "Strength"
        Me.StrLabTech.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LaunchLab
        '
        Me.LaunchLab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaunchLab.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LaunchLab.Location = New System.Drawing.Point(616, 432)
        Me.LaunchLab.Name = "LaunchLab"
        Me.LaunchLab.Size = New System.Drawing.Size(80, 16)
        Me.LaunchLab.TabIndex = 0
        Me.LaunchLab.Text = "Launch Forms"
        '
        'CalValQ
        '
        Me.CalValQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CalValQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalValQ.Location = New System.Drawing.Point(496, 256)
        Me.CalValQ.Name = "CalValQ"
        Me.CalValQ.Size = New System.Drawing.Size(24, 24)
        Me.CalValQ.TabIndex = 0
        Me.CalValQ.Text = "0"
        Me.CalValQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CalValM
        '
        Me.CalValM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CalValM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalValM.Location = New System.Drawing.Point(496, 288)
        Me.CalValM.Name = "CalValM"
        Me.CalValM.Size = New System.Drawing.Size(24, 24)
        Me.CalValM.TabIndex = 0
        Me.CalValM.Text = "0"
        Me.CalValM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CalValW
        '
        Me.CalValW.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CalValW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalValW.Location = New System.Drawing.Point(496, 320)
        Me.CalValW.Name = "CalValW"
        Me.CalValW.Size = New System.Drawing.Size(24, 24)
        Me.CalValW.TabIndex = 0
        Me.CalValW.Text = "0"
        Me.CalValW.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CalValD
        '
        Me.CalValD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CalValD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalValD.Location = New System.Drawing.Point(496, 352)
        Me.CalValD.Name = "CalValD"
        Me.CalValD.Size = New System.Drawing.Size(24, 24)
        Me.CalValD.TabIndex = 0
        Me.CalValD.Text = "0"
        Me.CalValD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CalLabMon
        '
        Me.CalLabMon.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CalLabMon.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CalLabMon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalLabMon.Location = New System.Drawing.Point(352, 456)
        Me.CalLabMon.Name = "CalLabMon"
        Me.CalLabMon.Size = New System.Drawing.Size(88, 23)
        Me.CalLabMon.TabIndex = 0
        Me.CalLabMon.Text = "Monday"
        Me.CalLabMon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CalValMon
        '
        Me.CalValMon.BackColor = System.Drawing.SystemColors.Info
        Me.CalValMon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalValMon.Location = New System.Drawing.Point(448, 456)
        Me.CalValMon.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.CalValMon.Minimum = New Decimal(New Integer() {5, 0, 0, -2147483648})
        Me.CalValMon.Name = "CalValMon"
        Me.CalValMon.Size = New System.Drawing.Size(40, 22)
        Me.CalValMon.TabIndex = 0
        Me.CalValMon.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DoWLab
        '
        Me.DoWLab.Location = New System.Drawing.Point(520, 357)
        Me.DoWLab.Name = "DoWLab"
        Me.DoWLab.Size = New System.Drawing.Size(32, 16)
        Me.DoWLab.TabIndex = 0
        Me.DoWLab.Text = "day"
        Me.DoWLab.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OMVPanel
        '
        Me.OMVPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OMVPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OMVPanel.Controls.Add(Me.OMVlab2)
        Me.OMVPanel.Controls.Add(Me.TomLab)
        Me.OMVPanel.Controls.Add(Me.TomVal)
        Me.OMVPanel.Controls.Add(Me.Label2)
        Me.OMVPanel.Location = New System.Drawing.Point(568, 224)
        Me.OMVPanel.Name = "OMVPanel"
        Me.OMVPanel.Size = New System.Drawing.Size(144, 168)
        Me.OMVPanel.TabIndex = 0
        '
        'OMVlab2
        '
        Me.OMVlab2.Enabled = False
        Me.OMVlab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OMVlab2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.OMVlab2.Location = New System.Drawing.Point(72, 86)
        Me.OMVlab2.Name = "OMVlab2"
        Me.OMVlab2.Size = New System.Drawing.Size(64, 12)
        Me.OMVlab2.TabIndex = 0
        Me.OMVlab2.Text = "[-100 to +100]"
        '
        'TomLab
        '
        Me.TomLab.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TomLab.Enabled = False
        Me.TomLab.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TomLab.Location = New System.Drawing.Point(32, 112)
        Me.TomLab.Name = "TomLab"
        Me.TomLab.Size = New System.Drawing.Size(96, 24)
        Me.TomLab.TabIndex = 0
        Me.TomLab.Text = "Tomorrow"
        Me.TomLab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TomVal
        '
        Me.TomVal.BackColor = System.Drawing.Color.White
        Me.TomVal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TomVal.ForeColor = System.Drawing.Color.Black
        Me.TomVal.Location = New System.Drawing.Point(72, 136)
        Me.TomVal.Name = "TomVal"
        Me.TomVal.Size = New System.Drawing.Size(48, 24)
        Me.TomVal.TabIndex = 0
        Me.TomVal.Text = "0"
        Me.TomVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Enabled = False
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(120, 136)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(16, 24)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "%"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(240, 88)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(16, 24)
        Me.CheckBox1.TabIndex = 0
        '
        'RevLab
        '
        Me.RevLab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RevLab.Location = New System.Drawing.Point(232, 72)
        Me.RevLab.Name = "RevLab"
        Me.RevLab.Size = New System.Drawing.Size(48, 16)
        Me.RevLab.TabIndex = 0
        Me.RevLab.Text = "Reverse"
        Me.RevLab.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'VixLab
        '
        Me.VixLab.BackColor = System.Drawing.Color.MistyRose
        Me.VixLab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VixLab.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.VixLab.Location = New System.Drawing.Point(16, 368)
        Me.VixLab.Name = "VixLab"
        Me.VixLab.Size = New System.Drawing.Size(48, 24)
        Me.VixLab.TabIndex = 0
        Me.VixLab.Text = "VIX"
        Me.VixLab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VIXval
        '
        Me.VIXval.BackColor = System.Drawing.Color.SeaShell
        Me.VIXval.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VIXval.Location = New System.Drawing.Point(64, 370)
        Me.VIXval.Name = "VIXval"
        Me.VIXval.Size = New System.Drawing.Size(40, 22)
        Me.VIXval.TabIndex = 0
        Me.VIXval.TabStop = False
        Me.VIXval.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.VIXval.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'CalLabYd
        '
        Me.CalLabYd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CalLabYd.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CalLabYd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalLabYd.Location = New System.Drawing.Point(352, 488)
        Me.CalLabYd.Name = "CalLabYd"
        Me.CalLabYd.Size = New System.Drawing.Size(88, 23)
        Me.CalLabYd.TabIndex = 0
        Me.CalLabYd.Text = "Yesterday"
        Me.CalLabYd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CalValYd
        '
        Me.CalValYd.BackColor = System.Drawing.SystemColors.Info
        Me.CalValYd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalValYd.Location = New System.Drawing.Point(448, 488)
        Me.CalValYd.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CalValYd.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.CalValYd.Name = "CalValYd"
        Me.CalValYd.Size = New System.Drawing.Size(40, 22)
        Me.CalValYd.TabIndex = 0
        Me.CalValYd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SpDLab
        '
        Me.SpDLab.Location = New System.Drawing.Point(520, 388)
        Me.SpDLab.Name = "SpDLab"
        Me.SpDLab.Size = New System.Drawing.Size(192, 28)
        Me.SpDLab.TabIndex = 0
        Me.SpDLab.Text = "none"
        '
        'CalValS
        '
        Me.CalValS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CalValS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalValS.Location = New System.Drawing.Point(496, 384)
        Me.CalValS.Name = "CalValS"
        Me.CalValS.Size = New System.Drawing.Size(24, 24)
        Me.CalValS.TabIndex = 0
        Me.CalValS.Text = "0"
        Me.CalValS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CalStrS
        '
        Me.CalStrS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalStrS.Location = New System.Drawing.Point(448, 384)
        Me.CalStrS.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.CalStrS.Name = "CalStrS"
        Me.CalStrS.Size = New System.Drawing.Size(40, 22)
        Me.CalStrS.TabIndex = 0
        Me.CalStrS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CalStrS.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'CalLabS
        '
        Me.CalLabS.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CalLabS.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CalLabS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalLabS.Location = New System.Drawing.Point(320, 384)
        Me.CalLabS.Name = "CalLabS"
        Me.CalLabS.Size = New System.Drawing.Size(120, 23)
        Me.CalLabS.TabIndex = 0
        Me.CalLabS.Text = "Special Day"
        Me.CalLabS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PrintDialog1
        '
        Me.PrintDialog1.PrintToFile = True
        '
        'MFsign10
        '
        Me.MFsign10.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MFsign10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MFsign10.Location = New System.Drawing.Point(0, 336)
        Me.MFsign10.Name = "MFsign10"
        Me.MFsign10.Size = New System.Drawing.Size(16, 24)
        Me.MFsign10.TabIndex = 0
        Me.MFsign10.Text = "-"
        Me.MFsign10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'copyrt
        '
        Me.copyrt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.copyrt.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.copyrt.Location = New System.Drawing.Point(192, 496)
        Me.copyrt.Name = "copyrt"
        Me.copyrt.Size = New System.Drawing.Size(136, 16)
        Me.copyrt.TabIndex = 0
        Me.copyrt.Text = "Copyright(c) 2007-10"
        Me.copyrt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dateLab
        '
        Me.dateLab.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dateLab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateLab.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.dateLab.Location = New System.Drawing.Point(326, 218)
        Me.dateLab.Name = "dateLab"
        Me.dateLab.Size = New System.Drawing.Size(112, 16)
        Me.dateLab.TabIndex = 0
        Me.dateLab.Text = "Date"
        Me.dateLab.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'QtrLab
        '
        Me.QtrLab.Location = New System.Drawing.Point(520, 260)
        Me.QtrLab.Name = "QtrLab"
        Me.QtrLab.Size = New System.Drawing.Size(24, 16)
        Me.QtrLab.TabIndex = 0
        Me.QtrLab.Text = "Q"
        Me.QtrLab.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MonLab
        '
        Me.MonLab.Location = New System.Drawing.Point(520, 292)
        Me.MonLab.Name = "MonLab"
        Me.MonLab.Size = New System.Drawing.Size(28, 16)
        Me.MonLab.TabIndex = 0
        Me.MonLab.Text = "M"
        Me.MonLab.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WkLab
        '
        Me.WkLab.Location = New System.Drawing.Point(520, 324)
        Me.WkLab.Name = "WkLab"
        Me.WkLab.Size = New System.Drawing.Size(24, 16)
        Me.WkLab.TabIndex = 0
        Me.WkLab.Text = "W"
        Me.WkLab.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PEyrLab
        '
        Me.PEyrLab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PEyrLab.Location = New System.Drawing.Point(336, 205)
        Me.PEyrLab.Name = "PEyrLab"
        Me.PEyrLab.Size = New System.Drawing.Size(112, 16)
        Me.PEyrLab.TabIndex = 0
        Me.PEyrLab.Text = "Pres Election Year"
        Me.PEyrLab.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DemoLab
        '
        Me.DemoLab.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DemoLab.Enabled = False
        Me.DemoLab.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DemoLab.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DemoLab.Location = New System.Drawing.Point(272, 0)
        Me.DemoLab.Name = "DemoLab"
        Me.DemoLab.Size = New System.Drawing.Size(56, 24)
        Me.DemoLab.TabIndex = 0
        Me.DemoLab.Text = "DEMO"
        Me.DemoLab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DemoLab.Visible = False
        '
        'DayCycUD
        '
        Me.DayCycUD.BackColor = System.Drawing.SystemColors.Info
        Me.DayCycUD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DayCycUD.Location = New System.Drawing.Point(512, 488)
        Me.DayCycUD.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.DayCycUD.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.DayCycUD.Name = "DayCycUD"
        Me.DayCycUD.Size = New System.Drawing.Size(40, 22)
        Me.DayCycUD.TabIndex = 0
        Me.DayCycUD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DUDlab
        '
        Me.DUDlab.Enabled = False
        Me.DUDlab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUDlab.Location = New System.Drawing.Point(502, 448)
        Me.DUDlab.Name = "DUDlab"
        Me.DUDlab.Size = New System.Drawing.Size(56, 32)
        Me.DUDlab.TabIndex = 0
        Me.DUDlab.Text = "Days Up/Dn"
        Me.DUDlab.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'MSudD
        '
        Me.MSudD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSudD.Location = New System.Drawing.Point(424, 56)
        Me.MSudD.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.MSudD.Name = "MSudD"
        Me.MSudD.Size = New System.Drawing.Size(40, 22)
        Me.MSudD.TabIndex = 0
        Me.MSudD.TabStop = False
        Me.MSudD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MSudD.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'MSudN
        '
        Me.MSudN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSudN.Location = New System.Drawing.Point(424, 88)
        Me.MSudN.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.MSudN.Name = "MSudN"
        Me.MSudN.Size = New System.Drawing.Size(40, 22)
        Me.MSudN.TabIndex = 0
        Me.MSudN.TabStop = False
        Me.MSudN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MSudN.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'MSudS
        '
        Me.MSudS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSudS.Location = New System.Drawing.Point(424, 120)
        Me.MSudS.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.MSudS.Name = "MSudS"
        Me.MSudS.Size = New System.Drawing.Size(40, 22)
        Me.MSudS.TabIndex = 0
        Me.MSudS.TabStop = False
        Me.MSudS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TMlab
        '
        Me.TMlab.Enabled = False
        Me.TMlab.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TMlab.Location = New System.Drawing.Point(176, 480)
        Me.TMlab.Name = "TMlab"
        Me.TMlab.Size = New System.Drawing.Size(19, 12)
        Me.TMlab.TabIndex = 0
        Me.TMlab.Text = "TM"
        '
        'MFvalLab
        '
        Me.MFvalLab.Enabled = False
        Me.MFvalLab.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MFvalLab.ForeColor = System.Drawing.Color.Silver
        Me.MFvalLab.Location = New System.Drawing.Point(186, 46)
        Me.MFvalLab.Name = "MFvalLab"
        Me.MFvalLab.Size = New System.Drawing.Size(48, 12)
        Me.MFvalLab.TabIndex = 0
        Me.MFvalLab.Text = "[0 to 100]"
        Me.MFvalLab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CVlab
        '
        Me.CVlab.Enabled = False
        Me.CVlab.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CVlab.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.CVlab.Location = New System.Drawing.Point(640, 48)
        Me.CVlab.Name = "CVlab"
        Me.CVlab.Size = New System.Drawing.Size(64, 12)
        Me.CVlab.TabIndex = 0
        Me.CVlab.Text = "[-100 to +100]"
        '
        'CalVlab
        '
        Me.CalVlab.Enabled = False
        Me.CalVlab.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalVlab.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.CalVlab.Location = New System.Drawing.Point(486, 247)
        Me.CalVlab.Name = "CalVlab"
        Me.CalVlab.Size = New System.Drawing.Size(56, 12)
        Me.CalVlab.TabIndex = 0
        Me.CalVlab.Text = "[-10 to +10]"
        '
        'MonLab2
        '
        Me.MonLab2.Enabled = False
        Me.MonLab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonLab2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.MonLab2.Location = New System.Drawing.Point(448, 445)
        Me.MonLab2.Name = "MonLab2"
        Me.MonLab2.Size = New System.Drawing.Size(40, 12)
        Me.MonLab2.TabIndex = 0
        Me.MonLab2.Text = "[-5 to +5]"
        '
        'YDlab2
        '
        Me.YDlab2.Enabled = False
        Me.YDlab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YDlab2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.YDlab2.Location = New System.Drawing.Point(448, 477)
        Me.YDlab2.Name = "YDlab2"
        Me.YDlab2.Size = New System.Drawing.Size(40, 12)
        Me.YDlab2.TabIndex = 0
        Me.YDlab2.Text = "[-1 to +1]"
        '
        'DudLab2
        '
        Me.DudLab2.Enabled = False
        Me.DudLab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DudLab2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.DudLab2.Location = New System.Drawing.Point(506, 477)
        Me.DudLab2.Name = "DudLab2"
        Me.DudLab2.Size = New System.Drawing.Size(56, 12)
        Me.DudLab2.TabIndex = 0
        Me.DudLab2.Text = "[-10 to +10]"
        '
        'TVlab
        '
        Me.TVlab.Enabled = False
        Me.TVlab.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TVlab.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.TVlab.Location = New System.Drawing.Point(614, 204)
        Me.TVlab.Name = "TVlab"
        Me.TVlab.Size = New System.Drawing.Size(64, 12)
        Me.TVlab.TabIndex = 0
        Me.TVlab.Text = "[-100 to +100]"
        '
        'MFlab
        '
        Me.MFlab.Enabled = False
        Me.MFlab.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MFlab.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.MFlab.Location = New System.Drawing.Point(188, 438)
        Me.MFlab.Name = "MFlab"
        Me.MFlab.Size = New System.Drawing.Size(64, 12)
        Me.MFlab.TabIndex = 0
        Me.MFlab.Text = "[-100 to +100]"
        '
        'CaVlab
        '
        Me.CaVlab.Enabled = False
        Me.CaVlab.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaVlab.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.CaVlab.Location = New System.Drawing.Point(493, 436)
        Me.CaVlab.Name = "CaVlab"
        Me.CaVlab.Size = New System.Drawing.Size(64, 12)
        Me.CaVlab.TabIndex = 0
        Me.CaVlab.Text = "[-100 to +100]"
        '
        'Vixlab2
        '
        Me.Vixlab2.Enabled = False
        Me.Vixlab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vixlab2.ForeColor = System.Drawing.Color.Silver
        Me.Vixlab2.Location = New System.Drawing.Point(64, 389)
        Me.Vixlab2.Name = "Vixlab2"
        Me.Vixlab2.Size = New System.Drawing.Size(42, 10)
        Me.Vixlab2.TabIndex = 0
        Me.Vixlab2.Text = "[0 to 100]"
        Me.Vixlab2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(0, 456)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(176, 72)
        Me.PictureBox2.TabIndex = 25
        Me.PictureBox2.TabStop = False
        '
        'modLab1
        '
        Me.modLab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.modLab1.Location = New System.Drawing.Point(232, 308)
        Me.modLab1.Name = "modLab1"
        Me.modLab1.Size = New System.Drawing.Size(80, 16)
        Me.modLab1.TabIndex = 0
        Me.modLab1.Text = "Market Trend"
        Me.modLab1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'modLab2
        '
        Me.modLab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.modLab2.Location = New System.Drawing.Point(232, 324)
        Me.modLab2.Name = "modLab2"
        Me.modLab2.Size = New System.Drawing.Size(72, 16)
        Me.modLab2.TabIndex = 0
        Me.modLab2.Text = "Trend"
        Me.modLab2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(728, 521)
        Me.Controls.Add(Me.modLab2)
        Me.Controls.Add(Me.modLab1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Vixlab2)
        Me.Controls.Add(Me.CaVlab)
        Me.Controls.Add(Me.MFlab)
        Me.Controls.Add(Me.TVlab)
        Me.Controls.Add(Me.DudLab2)
        Me.Controls.Add(Me.YDlab2)
        Me.Controls.Add(Me.MonLab2)
        Me.Controls.Add(Me.CalVlab)
        Me.Controls.Add(Me.CVlab)
        Me.Controls.Add(Me.MFvalLab)
        Me.Controls.Add(Me.TMlab)
        Me.Controls.Add(Me.MSudS)
        Me.Controls.Add(Me.MSudN)
        Me.Controls.Add(Me.MSudD)
        Me.Controls.Add(Me.DUDlab)
        Me.Controls.Add(Me.DayCycUD)
        Me.Controls.Add(Me.DemoLab)
        Me.Controls.Add(Me.PEyrLab)
        Me.Controls.Add(Me.WkLab)
        Me.Controls.Add(Me.MonLab)
        Me.Controls.Add(Me.QtrLab)
        Me.Controls.Add(Me.dateLab)
        Me.Controls.Add(Me.copyrt)
        Me.Controls.Add(Me.MFsign10)
        Me.Controls.Add(Me.SpDLab)
        Me.Controls.Add(Me.CalValS)
        Me.Controls.Add(Me.CalStrS)
        Me.Controls.Add(Me.CalLabS)
        Me.Controls.Add(Me.CalValYd)
        Me.Controls.Add(Me.CalLabYd)
        Me.Controls.Add(Me.VIXval)
        Me.Controls.Add(Me.VixLab)
        Me.Controls.Add(Me.RevLab)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.versionLabel)
        Me.Controls.Add(Me.DoWLab)
        Me.Controls.Add(Me.CalValMon)
        Me.Controls.Add(Me.CalLabMon)
        Me.Controls.Add(Me.CalValD)
        Me.Controls.Add(Me.CalValW)
        Me.Controls.Add(Me.CalValM)
        Me.Controls.Add(Me.CalValQ)
        Me.Controls.Add(Me.LaunchLab)
        Me.Controls.Add(Me.StrLabTech)
        Me.Controls.Add(Me.OMVwtC)
        Me.Controls.Add(Me.OMVwtT)
        Me.Controls.Add(Me.OMVwtMF)
        Me.Controls.Add(Me.TechValBK)
        Me.Controls.Add(Me.TechValS)
        Me.Controls.Add(Me.TechValN)
        Me.Controls.Add(Me.TechValD)
        Me.Controls.Add(Me.TechValue)
        Me.Controls.Add(Me.TechValLabel)
        Me.Controls.Add(Me.TechWtB)
        Me.Controls.Add(Me.TechWtS)
        Me.Controls.Add(Me.TechWtN)
        Me.Controls.Add(Me.TechWtD)
        Me.Controls.Add(Me.CycloLabel)
        Me.Controls.Add(Me.OverValue)
        Me.Controls.Add(Me.OverValuLab)
        Me.Controls.Add(Me.SectorButn)
        Me.Controls.Add(Me.CalValue)
        Me.Controls.Add(Me.CalValLabel)
        Me.Controls.Add(Me.MFsign8)
        Me.Controls.Add(Me.MFsign7)
        Me.Controls.Add(Me.MFsign6)
        Me.Controls.Add(Me.MFsign3)
        Me.Controls.Add(Me.MFsign4)
        Me.Controls.Add(Me.MFsign5)
        Me.Controls.Add(Me.MFsign9)
        Me.Controls.Add(Me.MFsign2)
        Me.Controls.Add(Me.MFsign1)
        Me.Controls.Add(Me.MktValue)
        Me.Controls.Add(Me.StockTrkButn)
        Me.Controls.Add(Me.MktVaLabel)
        Me.Controls.Add(Me.ResistBK)
        Me.Controls.Add(Me.ResistS)
        Me.Controls.Add(Me.ResistN)
        Me.Controls.Add(Me.ResLab)
        Me.Controls.Add(Me.ResistD)
        Me.Controls.Add(Me.CurLevelBK)
        Me.Controls.Add(Me.CurLevelS)
        Me.Controls.Add(Me.CurLevelN)
        Me.Controls.Add(Me.CLevLab)
        Me.Controls.Add(Me.CurLevelD)
        Me.Controls.Add(Me.SupportBK)
        Me.Controls.Add(Me.SupportS)
        Me.Controls.Add(Me.SupportN)
        Me.Controls.Add(Me.CalStrD)
        Me.Controls.Add(Me.CalStrW)
        Me.Controls.Add(Me.ValLabCal)
        Me.Controls.Add(Me.StrLabCal)
        Me.Controls.Add(Me.CalStrM)
        Me.Controls.Add(Me.CalStrQ)
        Me.Controls.Add(Me.CValLab)
        Me.Controls.Add(Me.SuptLab)
        Me.Controls.Add(Me.SupportD)
        Me.Controls.Add(Me.CalLabD)
        Me.Controls.Add(Me.CalLabW)
        Me.Controls.Add(Me.CalLabM)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.CalLabQ)
        Me.Controls.Add(Me.TechLabBK)
        Me.Controls.Add(Me.TechLabS)
        Me.Controls.Add(Me.TechLabN)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TechLabD)
        Me.Controls.Add(Me.mfVal10)
        Me.Controls.Add(Me.mfVal9)
        Me.Controls.Add(Me.mfVal8)
        Me.Controls.Add(Me.mfVal7)
        Me.Controls.Add(Me.mfVal6)
        Me.Controls.Add(Me.mfVal5)
        Me.Controls.Add(Me.mfVal4)
        Me.Controls.Add(Me.mfVal3)
        Me.Controls.Add(Me.mfStrgth10)
        Me.Controls.Add(Me.mfStrgth9)
        Me.Controls.Add(Me.mfStrgth8)
        Me.Controls.Add(Me.mfStrgth7)
        Me.Controls.Add(Me.mfStrgth6)
        Me.Controls.Add(Me.mfStrgth5)
        Me.Controls.Add(Me.mfStrgth4)
        Me.Controls.Add(Me.mfStrgth3)
        Me.Controls.Add(Me.MFLabel10)
        Me.Controls.Add(Me.MFLabel9)
        Me.Controls.Add(Me.MFLabel8)
        Me.Controls.Add(Me.MFLabel4)
        Me.Controls.Add(Me.MFLabel7)
        Me.Controls.Add(Me.MFLabel6)
        Me.Controls.Add(Me.MFLabel3)
        Me.Controls.Add(Me.MFLabel2)
        Me.Controls.Add(Me.riskLabel)
        Me.Controls.Add(Me.mfVal2)
        Me.Controls.Add(Me.ValLabMF)
        Me.Controls.Add(Me.mfVal1)
        Me.Controls.Add(Me.StrLabMF)
        Me.Controls.Add(Me.mfStrgth2)
        Me.Controls.Add(Me.MFLabel5)
        Me.Controls.Add(Me.MktFLabel)
        Me.Controls.Add(Me.RestButton)
        Me.Controls.Add(Me.mfStrgth1)
        Me.Controls.Add(Me.MFLabel1)
        Me.Controls.Add(Me.OMVPanel)
        Me.Controls.Add(Me.IntroBox)
        Me.Menu = Me.MainMenu1
        Me.Name = "Form1"
        Me.Text = "SMM- Market"
        CType(Me.mfStrgth1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mfStrgth2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mfVal1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mfVal2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mfStrgth3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mfStrgth4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mfStrgth5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mfStrgth6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mfStrgth7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mfStrgth8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mfStrgth9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mfStrgth10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mfVal3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mfVal4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mfVal5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mfVal6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mfVal7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mfVal8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mfVal9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mfVal10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupportD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalStrD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalStrW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalStrM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalStrQ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupportN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupportS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupportBK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurLevelBK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurLevelS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurLevelN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurLevelD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResistBK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResistS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResistN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResistD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TechWtD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TechWtN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TechWtS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TechWtB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OMVwtMF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OMVwtT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OMVwtC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalValMon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OMVPanel.ResumeLayout(False)
        CType(Me.VIXval, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalValYd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalStrS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DayCycUD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSudD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSudN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSudS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region


End Class
