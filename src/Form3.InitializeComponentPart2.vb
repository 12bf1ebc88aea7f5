Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'DUDlab
        '
        Me.DUDlab.Text = "Days Up/Dn"
        Me.DUDlab.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'StkLabel12
        '
        Me.StkLabel12.BackColor = System.Drawing.Color.LightBlue
        Me.StkLabel12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.StkLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StkLabel12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StkLabel12.Location = New System.Drawing.Point(80, 408)
        Me.StkLabel12.Name = "StkLabel12"
        Me.StkLabel12.Size = New System.Drawing.Size(56, 23)
        Me.StkLabel12.TabIndex = 0
        Me.StkLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StkLabel11
        '
        Me.StkLabel11.BackColor = System.Drawing.Color.Honeydew
        Me.StkLabel11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.StkLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StkLabel11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StkLabel11.Location = New System.Drawing.Point(80, 376)
        Me.StkLabel11.Name = "StkLabel11"
        Me.StkLabel11.Size = New System.Drawing.Size(56, 23)
        Me.StkLabel11.TabIndex = 0
        Me.StkLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StkLabel10
        '
        Me.StkLabel10.BackColor = System.Drawing.Color.MintCream
        Me.StkLabel10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.StkLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StkLabel10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StkLabel10.Location = New System.Drawing.Point(80, 344)
        Me.StkLabel10.Name = "StkLabel10"
        Me.StkLabel10.Size = New System.Drawing.Size(56, 23)
        Me.StkLabel10.TabIndex = 0
        Me.StkLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StkLabel9
        '
        Me.StkLabel9.BackColor = System.Drawing.Color.PaleTurquoise
        Me.StkLabel9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.StkLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StkLabel9.Location = New System.Drawing.Point(80, 312)
        Me.StkLabel9.Name = "StkLabel9"
        Me.StkLabel9.Size = New System.Drawing.Size(56, 23)
        Me.StkLabel9.TabIndex = 0
        Me.StkLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StkLabel8
        '
        Me.StkLabel8.BackColor = System.Drawing.Color.LightCyan
        Me.StkLabel8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.StkLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StkLabel8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StkLabel8.Location = New System.Drawing.Point(80, 280)
        Me.StkLabel8.Name = "StkLabel8"
        Me.StkLabel8.Size = New System.Drawing.Size(56, 23)
        Me.StkLabel8.TabIndex = 0
        Me.StkLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StkLabel7
        '
        Me.StkLabel7.BackColor = System.Drawing.Color.AliceBlue
        Me.StkLabel7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.StkLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StkLabel7.Location = New System.Drawing.Point(80, 248)
        Me.StkLabel7.Name = "StkLabel7"
        Me.StkLabel7.Size = New System.Drawing.Size(56, 23)
        Me.StkLabel7.TabIndex = 0
        Me.StkLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StkLabel6
        '
        Me.StkLabel6.BackColor = System.Drawing.Color.Azure
        Me.StkLabel6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.StkLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StkLabel6.Location = New System.Drawing.Point(80, 216)
        Me.StkLabel6.Name = "StkLabel6"
        Me.StkLabel6.Size = New System.Drawing.Size(56, 23)
        Me.StkLabel6.TabIndex = 0
        Me.StkLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StkLabel5
        '
        Me.StkLabel5.BackColor = System.Drawing.Color.Silver
        Me.StkLabel5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.StkLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StkLabel5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StkLabel5.Location = New System.Drawing.Point(80, 184)
        Me.StkLabel5.Name = "StkLabel5"
        Me.StkLabel5.Size = New System.Drawing.Size(56, 23)
        Me.StkLabel5.TabIndex = 0
        Me.StkLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StkLabel4
        '
        Me.StkLabel4.BackColor = System.Drawing.Color.LightGray
        Me.StkLabel4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.StkLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StkLabel4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StkLabel4.Location = New System.Drawing.Point(80, 152)
        Me.StkLabel4.Name = "StkLabel4"
        Me.StkLabel4.Size = New System.Drawing.Size(56, 23)
        Me.StkLabel4.TabIndex = 0
        Me.StkLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StkLabel3
        '
        Me.StkLabel3.BackColor = System.Drawing.Color.Gainsboro
        Me.StkLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.StkLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StkLabel3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StkLabel3.Location = New System.Drawing.Point(80, 120)
        Me.StkLabel3.Name = "StkLabel3"
        Me.StkLabel3.Size = New System.Drawing.Size(56, 23)
        Me.StkLabel3.TabIndex = 0
        Me.StkLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StkLabel2
        '
        Me.StkLabel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StkLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.StkLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StkLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StkLabel2.Location = New System.Drawing.Point(80, 88)
        Me.StkLabel2.Name = "StkLabel2"
        Me.StkLabel2.Size = New System.Drawing.Size(56, 23)
        Me.StkLabel2.TabIndex = 0
        Me.StkLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StkLabel1
        '
        Me.StkLabel1.BackColor = System.Drawing.Color.White
        Me.StkLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.StkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StkLabel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StkLabel1.Location = New System.Drawing.Point(80, 56)
        Me.StkLabel1.Name = "StkLabel1"
        Me.StkLabel1.Size = New System.Drawing.Size(56, 23)
        Me.StkLabel1.TabIndex = 0
        Me.StkLabel1.Text = "AAPL"
        Me.StkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MainLabel
        '
        Me.MainLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainLabel.ForeColor = System.Drawing.Color.Teal
        Me.MainLabel.Location = New System.Drawing.Point(8, 0)
        Me.MainLabel.Name = "MainLabel"
        Me.MainLabel.Size = New System.Drawing.Size(232, 23)
        Me.MainLabel.TabIndex = 0
        Me.MainLabel.Text = "Stock Tracker"
        '
        'SSSLabel
        '
        Me.SSSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSSLabel.ForeColor = System.Drawing.Color.Teal
        Me.SSSLabel.Location = New System.Drawing.Point(40, 32)
        Me.SSSLabel.Name = "SSSLabel"
        Me.SSSLabel.Size = New System.Drawing.Size(168, 16)
        Me.SSSLabel.TabIndex = 0
        Me.SSSLabel.Text = "Signal    Symbol      Sector"
        '
        'versionLabel
        '
        Me.versionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.versionLabel.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.versionLabel.Location = New System.Drawing.Point(144, 8)
        Me.versionLabel.Name = "versionLabel"
        Me.versionLabel.Size = New System.Drawing.Size(152, 16)
        Me.versionLabel.TabIndex = 313
        Me.versionLabel.Text = "Version"
        '
        'AddSymTBox
        '
        Me.AddSymTBox.Location = New System.Drawing.Point(80, 456)
        Me.AddSymTBox.Name = "AddSymTBox"
        Me.AddSymTBox.Size = New System.Drawing.Size(56, 20)
        Me.AddSymTBox.TabIndex = 0
        Me.AddSymTBox.TabStop = False
        Me.AddSymTBox.Text = ""
        '
        'SymbLab
        '
        Me.SymbLab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SymbLab.ForeColor = System.Drawing.Color.Teal
        Me.SymbLab.Location = New System.Drawing.Point(80, 440)
        Me.SymbLab.Name = "SymbLab"
        Me.SymbLab.Size = New System.Drawing.Size(56, 16)
        Me.SymbLab.TabIndex = 0
        Me.SymbLab.Text = "Symbol"
        Me.SymbLab.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'AddButton
        '
        Me.AddButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AddButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddButton.ForeColor = System.Drawing.Color.Teal
        Me.AddButton.Location = New System.Drawing.Point(96, 488)
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(56, 23)
        Me.AddButton.TabIndex = 0
        Me.AddButton.TabStop = False
        Me.AddButton.Text = "ADD"
        '
        'StkSecLab1
        '
        Me.StkSecLab1.BackColor = System.Drawing.Color.White
        Me.StkSecLab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StkSecLab1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StkSecLab1.Location = New System.Drawing.Point(144, 56)
        Me.StkSecLab1.Name = "StkSecLab1"
        Me.StkSecLab1.Size = New System.Drawing.Size(64, 23)
        Me.StkSecLab1.TabIndex = 0
        Me.StkSecLab1.Text = "Tech-Systems"
        Me.StkSecLab1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StkSecLab2
        '
        Me.StkSecLab2.BackColor = System.Drawing.Color.White
        Me.StkSecLab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StkSecLab2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StkSecLab2.Location = New System.Drawing.Point(144, 88)
        Me.StkSecLab2.Name = "StkSecLab2"
        Me.StkSecLab2.Size = New System.Drawing.Size(64, 23)
        Me.StkSecLab2.TabIndex = 0
        Me.StkSecLab2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StkSecLab3
        '
        Me.StkSecLab3.BackColor = System.Drawing.Color.White
        Me.StkSecLab3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StkSecLab3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StkSecLab3.Location = New System.Drawing.Point(144, 120)
        Me.StkSecLab3.Name = "StkSecLab3"
        Me.StkSecLab3.Size = New System.Drawing.Size(64, 23)
        Me.StkSecLab3.TabIndex = 0
        Me.StkSecLab3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StkSecLab4
        '
        Me.StkSecLab4.BackColor = System.Drawing.Color.White
        Me.StkSecLab4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StkSecLab4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StkSecLab4.Location = New System.Drawing.Point(144, 152)
        Me.StkSecLab4.Name = "StkSecLab4"
        Me.StkSecLab4.Size = New System.Drawing.Size(64, 23)
        Me.StkSecLab4.TabIndex = 0
        Me.StkSecLab4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SecLab
        '
        Me.SecLab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecLab.ForeColor = System.Drawing.Color.Teal
        Me.SecLab.Location = New System.Drawing.Point(152, 440)
        Me.SecLab.Name = "SecLab"
        Me.SecLab.Size = New System.Drawing.Size(48, 16)
        Me.SecLab.TabIndex = 0
        Me.SecLab.Text = "Sector"
        Me.SecLab.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'StkSecLab5
        '
        Me.StkSecLab5.BackColor = System.Drawing.Color.White
        Me.StkSecLab5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StkSecLab5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StkSecLab5.Location = New System.Drawing.Point(144, 184)
        Me.StkSecLab5.Name = "StkSecLab5"
        Me.StkSecLab5.Size = New System.Drawing.Size(64, 23)
        Me.StkSecLab5.TabIndex = 0
        Me.StkSecLab5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StkSecLab6
        '
        Me.StkSecLab6.BackColor = System.Drawing.Color.White
        Me.StkSecLab6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StkSecLab6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StkSecLab6.Location = New System.Drawing.Point(144, 216)
        Me.StkSecLab6.Name = "StkSecLab6"
        Me.StkSecLab6.Size = New System.Drawing.Size(64, 23)
        Me.StkSecLab6.TabIndex = 0
        Me.StkSecLab6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StkSecLab7
        '
        Me.StkSecLab7.BackColor = System.Drawing.Color.White
        Me.StkSecLab7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StkSecLab7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StkSecLab7.Location = New System.Drawing.Point(144, 248)
        Me.StkSecLab7.Name = "StkSecLab7"
        Me.StkSecLab7.Size = New System.Drawing.Size(64, 23)
        Me.StkSecLab7.TabIndex = 0
        Me.StkSecLab7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StkSecLab8
        '
        Me.StkSecLab8.BackColor = System.Drawing.Color.White
        Me.StkSecLab8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StkSecLab8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StkSecLab8.Location = New System.Drawing.Point(144, 280)
        Me.StkSecLab8.Name = "StkSecLab8"
        Me.StkSecLab8.Size = New System.Drawing.Size(64, 23)
        Me.StkSecLab8.TabIndex = 0
        Me.StkSecLab8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StkSecLab9
        '
        Me.StkSecLab9.BackColor = System.Drawing.Color.White
        Me.StkSecLab9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StkSecLab9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StkSecLab9.Location = New System.Drawing.Point(144, 312)
        Me.StkSecLab9.Name = "StkSecLab9"
        Me.StkSecLab9.Size = New System.Drawing.Size(64, 23)
        Me.StkSecLab9.TabIndex = 0
        Me.StkSecLab9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StkSecLab10
        '
        Me.StkSecLab10.BackColor = System.Drawing.Color.White
        Me.StkSecLab10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StkSecLab10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StkSecLab10.Location = New System.Drawing.Point(144, 344)
        Me.StkSecLab10.Name = "StkSecLab10"
        Me.StkSecLab10.Size = New System.Drawing.Size(64, 23)
        Me.StkSecLab10.TabIndex = 0
        Me.StkSecLab10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StkSecLab11
        '
        Me.StkSecLab11.BackColor = System.Drawing.Color.White
        Me.StkSecLab11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StkSecLab11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StkSecLab11.Location = New System.Drawing.Point(144, 376)
        Me.StkSecLab11.Name = "StkSecLab11"
        Me.StkSecLab11.Size = New System.Drawing.Size(64, 23)
        Me.StkSecLab11.TabIndex = 0
        Me.StkSecLab11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StkSecLab12
        '
        Me.StkSecLab12.BackColor = System.Drawing.Color.White
        Me.StkSecLab12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StkSecLab12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StkSecLab12.Location = New System.Drawing.Point(144, 408)
        Me.StkSecLab12.Name = "StkSecLab12"
        Me.StkSecLab12.Size = New System.Drawing.Size(64, 23)
        Me.StkSecLab12.TabIndex = 0
        Me.StkSecLab12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SectListBox
        '
        Me.SectListBox.Items.AddRange(New Object() {"Market Index", "Energy/Oil", "Metal/Gold", "Steel/Mat'ls", "Internets", "Tech-Semis", "Tech-Systems", "Biotech", "Health Care", "Retail", "Homes", "Financials", "Transports", "Autos/Mach", "China/India"})
        Me.SectListBox.Location = New System.Drawing.Point(144, 456)
        Me.SectListBox.Name = "SectListBox"
        Me.SectListBox.Size = New System.Drawing.Size(96, 21)
        Me.SectListBox.TabIndex = 0
        Me.SectListBox.TabStop = False
        Me.SectListBox.Text = "Sectors"
        '
        'SuptLab
        '
        Me.SuptLab.BackColor = System.Drawing.Color.LimeGreen
        Me.SuptLab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuptLab.ForeColor = System.Drawing.Color.DarkGreen
        Me.SuptLab.Location = New System.Drawing.Point(208, 32)
        Me.SuptLab.Name = "SuptLab"
        Me.SuptLab.Size = New System.Drawing.Size(56, 16)
        Me.SuptLab.TabIndex = 0
        Me.SuptLab.Text = "Support"
        Me.SuptLab.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'DaysUD12
        '
        Me.DaysUD12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DaysUD12.Location = New System.Drawing.Point(544, 408)
        Me.DaysUD12.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.DaysUD12.Minimum = New Decimal(New Integer() {5, 0, 0, -2147483648})
        Me.DaysUD12.Name = "DaysUD12"
        Me.DaysUD12.Size = New System.Drawing.Size(40, 22)
        Me.DaysUD12.TabIndex = 212
        Me.DaysUD12.TabStop = False
        Me.DaysUD12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DaysUD11
        '
        Me.DaysUD11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DaysUD11.Location = New System.Drawing.Point(544, 376)
        Me.DaysUD11.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.DaysUD11.Minimum = New Decimal(New Integer() {5, 0, 0, -2147483648})
        Me.DaysUD11.Name = "DaysUD11"
        Me.DaysUD11.Size = New System.Drawing.Size(40, 22)
        Me.DaysUD11.TabIndex = 211
        Me.DaysUD11.TabStop = False
        Me.DaysUD11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DaysUD10
        '
        Me.DaysUD10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DaysUD10.Location = New System.Drawing.Point(544, 344)
        Me.DaysUD10.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.DaysUD10.Minimum = New Decimal(New Integer() {5, 0, 0, -2147483648})
        Me.DaysUD10.Name = "DaysUD10"
        Me.DaysUD10.Size = New System.Drawing.Size(40, 22)
        Me.DaysUD10.TabIndex = 210
        Me.DaysUD10.TabStop = False
        Me.DaysUD10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DaysUD9
        '
        Me.DaysUD9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DaysUD9.Location = New System.Drawing.Point(544, 312)
        Me.DaysUD9.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.DaysUD9.Minimum = New Decimal(New Integer() {5, 0, 0, -2147483648})
        Me.DaysUD9.Name = "DaysUD9"
        Me.DaysUD9.Size = New System.Drawing.Size(40, 22)
        Me.DaysUD9.TabIndex = 209
        Me.DaysUD9.TabStop = False
        Me.DaysUD9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DaysUD8
        '
        Me.DaysUD8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DaysUD8.Location = New System.Drawing.Point(544, 280)
        Me.DaysUD8.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.DaysUD8.Minimum = New Decimal(New Integer() {5, 0, 0, -2147483648})
        Me.DaysUD8.Name = "DaysUD8"
        Me.DaysUD8.Size = New System.Drawing.Size(40, 22)
        Me.DaysUD8.TabIndex = 208
        Me.DaysUD8.TabStop = False
        Me.DaysUD8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DaysUD7
        '
        Me.DaysUD7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DaysUD7.Location = New System.Drawing.Point(544, 248)
        Me.DaysUD7.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.DaysUD7.Minimum = New Decimal(New Integer() {5, 0, 0, -2147483648})
        Me.DaysUD7.Name = "DaysUD7"
        Me.DaysUD7.Size = New System.Drawing.Size(40, 22)
        Me.DaysUD7.TabIndex = 207
        Me.DaysUD7.TabStop = False
        Me.DaysUD7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DaysUD6
        '
        Me.DaysUD6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DaysUD6.Location = New System.Drawing.Point(544, 216)
        Me.DaysUD6.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.DaysUD6.Minimum = New Decimal(New Integer() {5, 0, 0, -2147483648})
        Me.DaysUD6.Name = "DaysUD6"
        Me.DaysUD6.Size = New System.Drawing.Size(40, 22)
        Me.DaysUD6.TabIndex = 206
        Me.DaysUD6.TabStop = False
        Me.DaysUD6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DaysUD5
        '
        Me.DaysUD5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DaysUD5.Location = New System.Drawing.Point(544, 184)
        Me.DaysUD5.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.DaysUD5.Minimum = New Decimal(New Integer() {5, 0, 0, -2147483648})
        Me.DaysUD5.Name = "DaysUD5"
        Me.DaysUD5.Size = New System.Drawing.Size(40, 22)
        Me.DaysUD5.TabIndex = 205
        Me.DaysUD5.TabStop = False
        Me.DaysUD5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DaysUD4
        '
        Me.DaysUD4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DaysUD4.Location = New System.Drawing.Point(544, 152)
        Me.DaysUD4.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.DaysUD4.Minimum = New Decimal(New Integer() {5, 0, 0, -2147483648})
        Me.DaysUD4.Name = "DaysUD4"
        Me.DaysUD4.Size = New System.Drawing.Size(40, 22)
        Me.DaysUD4.TabIndex = 204
        Me.DaysUD4.TabStop = False
        Me.DaysUD4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DaysUD3
        '
        Me.DaysUD3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DaysUD3.Location = New System.Drawing.Point(544, 120)
        Me.DaysUD3.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.DaysUD3.Minimum = New Decimal(New Integer() {5, 0, 0, -2147483648})
        Me.DaysUD3.Name = "DaysUD3"
        Me.DaysUD3.Size = New System.Drawing.Size(40, 22)
        Me.DaysUD3.TabIndex = 203
        Me.DaysUD3.TabStop = False
        Me.DaysUD3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DaysUD2
        '
        Me.DaysUD2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DaysUD2.Location = New System.Drawing.Point(544, 88)
        Me.DaysUD2.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.DaysUD2.Minimum = New Decimal(New Integer() {5, 0, 0, -2147483648})
        Me.DaysUD2.Name = "DaysUD2"
        Me.DaysUD2.Size = New System.Drawing.Size(40, 22)
        Me.DaysUD2.TabIndex = 202
        Me.DaysUD2.TabStop = False
        Me.DaysUD2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DaysUD1
        '
        Me.DaysUD1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DaysUD1.Location = New System.Drawing.Point(544, 56)
        Me.DaysUD1.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.DaysUD1.Minimum = New Decimal(New Integer() {5, 0, 0, -2147483648})
        Me.DaysUD1.Name = "DaysUD1"
        Me.DaysUD1.Size = New System.Drawing.Size(40, 22)
        Me.DaysUD1.TabIndex = 201
        Me.DaysUD1.TabStop = False
        Me.DaysUD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Salmon
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkRed
        Me.Label1.Location = New System.Drawing.Point(392, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Resist"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'EntryTBox12
        '
        Me.EntryTBox12.BackColor = System.Drawing.Color.PaleGreen
        Me.EntryTBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntryTBox12.Location = New System.Drawing.Point(264, 408)
        Me.EntryTBox12.Name = "EntryTBox12"
        Me.EntryTBox12.Size = New System.Drawing.Size(40, 20)
        Me.EntryTBox12.TabIndex = 112
        Me.EntryTBox12.Text = ""
        Me.EntryTBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EntryTBox11
        '
        Me.EntryTBox11.BackColor = System.Drawing.Color.PaleGreen
        Me.EntryTBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntryTBox11.Location = New System.Drawing.Point(264, 376)
        Me.EntryTBox11.Name = "EntryTBox11"
        Me.EntryTBox11.Size = New System.Drawing.Size(40, 20)
        Me.EntryTBox11.TabIndex = 102
        Me.EntryTBox11.Text = ""
        Me.EntryTBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EntryTBox10
        '
        Me.EntryTBox10.BackColor = System.Drawing.Color.PaleGreen
        Me.EntryTBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntryTBox10.Location = New System.Drawing.Point(264, 344)
        Me.EntryTBox10.Name = "EntryTBox10"
        Me.EntryTBox10.Size = New System.Drawing.Size(40, 20)
        Me.EntryTBox10.TabIndex = 92
        Me.EntryTBox10.Text = ""
        Me.EntryTBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EntryTBox9
        '
        Me.EntryTBox9.BackColor = System.Drawing.Color.PaleGreen
        Me.EntryTBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntryTBox9.Location = New System.Drawing.Point(264, 312)
        Me.EntryTBox9.Name = "EntryTBox9"
        Me.EntryTBox9.Size = New System.Drawing.Size(40, 20)
        Me.EntryTBox9.TabIndex = 82
        Me.EntryTBox9.Text = ""
        Me.EntryTBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EntryTBox8
        '
        Me.EntryTBox8.BackColor = System.Drawing.Color.PaleGreen
        Me.EntryTBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntryTBox8.Location = New System.Drawing.Point(264, 280)
        Me.EntryTBox8.Name = "EntryTBox8"
        Me.EntryTBox8.Size = New System.Drawing.Size(40, 20)
        Me.EntryTBox8.TabIndex = 72
        Me.EntryTBox8.Text = ""
        Me.EntryTBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EntryTBox7
        '
        Me.EntryTBox7.BackColor = System.Drawing.Color.PaleGreen
        Me.EntryTBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntryTBox7.Location = New System.Drawing.Point(264, 248)
        Me.EntryTBox7.Name = "EntryTBox7"
        Me.EntryTBox7.Size = New System.Drawing.Size(40, 20)
        Me.EntryTBox7.TabIndex = 62
        Me.EntryTBox7.Text = ""
        Me.EntryTBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EntryTBox6
        '
        Me.EntryTBox6.BackColor = System.Drawing.Color.PaleGreen
        Me.EntryTBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntryTBox6.Location = New System.Drawing.Point(264, 216)
        Me.EntryTBox6.Name = "EntryTBox6"
        Me.EntryTBox6.Size = New System.Drawing.Size(40, 20)
        Me.EntryTBox6.TabIndex = 52
        Me.EntryTBox6.Text = ""
        Me.EntryTBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EntryTBox5
        '
        Me.EntryTBox5.BackColor = System.Drawing.Color.PaleGreen
        Me.EntryTBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntryTBox5.Location = New System.Drawing.Point(264, 184)
        Me.EntryTBox5.Name = "EntryTBox5"
        Me.EntryTBox5.Size = New System.Drawing.Size(40, 20)
        Me.EntryTBox5.TabIndex = 42
        Me.EntryTBox5.Text = ""
        Me.EntryTBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EntryTBox4
        '
        Me.EntryTBox4.BackColor = System.Drawing.Color.PaleGreen
        Me.EntryTBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntryTBox4.Location = New System.Drawing.Point(264, 152)
        Me.EntryTBox4.Name = "EntryTBox4"
        Me.EntryTBox4.Size = New System.Drawing.Size(40, 20)
        Me.EntryTBox4.TabIndex = 32
        Me.EntryTBox4.Text = ""
        Me.EntryTBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EntryTBox3
        '
        Me.EntryTBox3.BackColor = System.Drawing.Color.PaleGreen
        Me.EntryTBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntryTBox3.Location = New System.Drawing.Point(264, 120)
        Me.EntryTBox3.Name = "EntryTBox3"
        Me.EntryTBox3.Size = New System.Drawing.Size(40, 20)
        Me.EntryTBox3.TabIndex = 22
        Me.EntryTBox3.Text = ""
        Me.EntryTBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EntryTBox2
        '
        Me.EntryTBox2.BackColor = System.Drawing.Color.PaleGreen
        Me.EntryTBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntryTBox2.Location = New System.Drawing.Point(264, 88)
        Me.EntryTBox2.Name = "EntryTBox2"
        Me.EntryTBox2.Size = New System.Drawing.Size(40, 20)
        Me.EntryTBox2.TabIndex = 12
        Me.EntryTBox2.Text = ""
        Me.EntryTBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EntryTBox1
        '
        Me.EntryTBox1.BackColor = System.Drawing.Color.PaleGreen
        Me.EntryTBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntryTBox1.Location = New System.Drawing.Point(264, 56)
        Me.EntryTBox1.Name = "EntryTBox1"
        Me.EntryTBox1.Size = New System.Drawing.Size(40, 20)
        Me.EntryTBox1.TabIndex = 2
        Me.EntryTBox1.Text = "999.99"
        Me.EntryTBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EntryLab
        '
        Me.EntryLab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntryLab.ForeColor = System.Drawing.Color.Teal
        Me.EntryLab.Location = New System.Drawing.Point(264, 32)
        Me.EntryLab.Name = "EntryLab"
        Me.EntryLab.Size = New System.Drawing.Size(40, 16)
        Me.EntryLab.TabIndex = 0
        Me.EntryLab.Text = "Entry"
        Me.EntryLab.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ExitTBox12
        '
        Me.ExitTBox12.BackColor = System.Drawing.Color.MistyRose
        Me.ExitTBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitTBox12.Location = New System.Drawing.Point(349, 408)
        Me.ExitTBox12.Name = "ExitTBox12"
        Me.ExitTBox12.Size = New System.Drawing.Size(40, 20)
        Me.ExitTBox12.TabIndex = 114
        Me.ExitTBox12.Text = ""
        Me.ExitTBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ExitTBox11
        '
        Me.ExitTBox11.BackColor = System.Drawing.Color.MistyRose
        Me.ExitTBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitTBox11.Location = New System.Drawing.Point(349, 376)
        Me.ExitTBox11.Name = "ExitTBox11"
        Me.ExitTBox11.Size = New System.Drawing.Size(40, 20)
        Me.ExitTBox11.TabIndex = 104
        Me.ExitTBox11.Text = ""
        Me.ExitTBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    End Sub

End Class
