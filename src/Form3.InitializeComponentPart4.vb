Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    'Windows Form Designer generated code
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        '
        'TLab8
        '
        Me.TLab8.Location = New System.Drawing.Point(512, 281)
        Me.TLab8.Name = "TLab8"
        Me.TLab8.Size = New System.Drawing.Size(20, 20)
        Me.TLab8.TabIndex = 0
        Me.TLab8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TLab9
        '
        Me.TLab9.BackColor = System.Drawing.Color.White
        Me.TLab9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TLab9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TLab9.Location = New System.Drawing.Point(512, 313)
        Me.TLab9.Name = "TLab9"
        Me.TLab9.Size = New System.Drawing.Size(20, 20)
        Me.TLab9.TabIndex = 0
        Me.TLab9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TLab10
        '
        Me.TLab10.BackColor = System.Drawing.Color.White
        Me.TLab10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TLab10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TLab10.Location = New System.Drawing.Point(512, 345)
        Me.TLab10.Name = "TLab10"
        Me.TLab10.Size = New System.Drawing.Size(20, 20)
        Me.TLab10.TabIndex = 0
        Me.TLab10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TLab11
        '
        Me.TLab11.BackColor = System.Drawing.Color.White
        Me.TLab11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TLab11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TLab11.Location = New System.Drawing.Point(512, 377)
        Me.TLab11.Name = "TLab11"
        Me.TLab11.Size = New System.Drawing.Size(20, 20)
        Me.TLab11.TabIndex = 0
        Me.TLab11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TLab12
        '
        Me.TLab12.BackColor = System.Drawing.Color.White
        Me.TLab12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TLab12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TLab12.Location = New System.Drawing.Point(512, 409)
        Me.TLab12.Name = "TLab12"
        Me.TLab12.Size = New System.Drawing.Size(20, 20)
        Me.TLab12.TabIndex = 0
        Me.TLab12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ExitTBox2
        '
        Me.ExitTBox2.BackColor = System.Drawing.Color.MistyRose
        Me.ExitTBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitTBox2.Location = New System.Drawing.Point(349, 88)
        Me.ExitTBox2.Name = "ExitTBox2"
        Me.ExitTBox2.Size = New System.Drawing.Size(40, 20)
        Me.ExitTBox2.TabIndex = 14
        Me.ExitTBox2.Text = ""
        Me.ExitTBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ORud1
        '
        Me.ORud1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ORud1.Location = New System.Drawing.Point(640, 56)
        Me.ORud1.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.ORud1.Name = "ORud1"
        Me.ORud1.Size = New System.Drawing.Size(40, 22)
        Me.ORud1.TabIndex = 0
        Me.ORud1.TabStop = False
        Me.ORud1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShUD1
        '
        Me.ShUD1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShUD1.Location = New System.Drawing.Point(680, 56)
        Me.ShUD1.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.ShUD1.Name = "ShUD1"
        Me.ShUD1.Size = New System.Drawing.Size(40, 22)
        Me.ShUD1.TabIndex = 0
        Me.ShUD1.TabStop = False
        Me.ShUD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BBud1
        '
        Me.BBud1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BBud1.Location = New System.Drawing.Point(720, 56)
        Me.BBud1.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.BBud1.Name = "BBud1"
        Me.BBud1.Size = New System.Drawing.Size(40, 22)
        Me.BBud1.TabIndex = 0
        Me.BBud1.TabStop = False
        Me.BBud1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MgrUD1
        '
        Me.MgrUD1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MgrUD1.Location = New System.Drawing.Point(760, 56)
        Me.MgrUD1.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.MgrUD1.Name = "MgrUD1"
        Me.MgrUD1.Size = New System.Drawing.Size(40, 22)
        Me.MgrUD1.TabIndex = 0
        Me.MgrUD1.TabStop = False
        Me.MgrUD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShLab
        '
        Me.ShLab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShLab.ForeColor = System.Drawing.Color.Teal
        Me.ShLab.Location = New System.Drawing.Point(624, 24)
        Me.ShLab.Name = "ShLab"
        Me.ShLab.Size = New System.Drawing.Size(56, 32)
        Me.ShLab.TabIndex = 0
        Me.ShLab.Text = "Tech Indicator"
        Me.ShLab.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ORlab
        '
        Me.ORlab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ORlab.ForeColor = System.Drawing.Color.Teal
        Me.ORlab.Location = New System.Drawing.Point(680, 24)
        Me.ORlab.Name = "ORlab"
        Me.ORlab.Size = New System.Drawing.Size(40, 32)
        Me.ORlab.TabIndex = 0
        Me.ORlab.Text = "Short Intrst"
        Me.ORlab.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BBlab
        '
        Me.BBlab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BBlab.ForeColor = System.Drawing.Color.Teal
        Me.BBlab.Location = New System.Drawing.Point(720, 24)
        Me.BBlab.Name = "BBlab"
        Me.BBlab.Size = New System.Drawing.Size(40, 32)
        Me.BBlab.TabIndex = 0
        Me.BBlab.Text = "Buy   Back"
        Me.BBlab.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'MgrLab
        '
        Me.MgrLab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MgrLab.ForeColor = System.Drawing.Color.Teal
        Me.MgrLab.Location = New System.Drawing.Point(760, 24)
        Me.MgrLab.Name = "MgrLab"
        Me.MgrLab.Size = New System.Drawing.Size(48, 32)
        Me.MgrLab.TabIndex = 0
        Me.MgrLab.Text = "Merger Spec"
        Me.MgrLab.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ORud2
        '
        Me.ORud2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ORud2.Location = New System.Drawing.Point(640, 88)
        Me.ORud2.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.ORud2.Name = "ORud2"
        Me.ORud2.Size = New System.Drawing.Size(40, 22)
        Me.ORud2.TabIndex = 0
        Me.ORud2.TabStop = False
        Me.ORud2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ORud3
        '
        Me.ORud3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ORud3.Location = New System.Drawing.Point(640, 120)
        Me.ORud3.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.ORud3.Name = "ORud3"
        Me.ORud3.Size = New System.Drawing.Size(40, 22)
        Me.ORud3.TabIndex = 0
        Me.ORud3.TabStop = False
        Me.ORud3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ORud4
        '
        Me.ORud4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ORud4.Location = New System.Drawing.Point(640, 152)
        Me.ORud4.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.ORud4.Name = "ORud4"
        Me.ORud4.Size = New System.Drawing.Size(40, 22)
        Me.ORud4.TabIndex = 0
        Me.ORud4.TabStop = False
        Me.ORud4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ORud5
        '
        Me.ORud5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ORud5.Location = New System.Drawing.Point(640, 184)
        Me.ORud5.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.ORud5.Name = "ORud5"
        Me.ORud5.Size = New System.Drawing.Size(40, 22)
        Me.ORud5.TabIndex = 0
        Me.ORud5.TabStop = False
        Me.ORud5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ORud6
        '
        Me.ORud6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ORud6.Location = New System.Drawing.Point(640, 216)
        Me.ORud6.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.ORud6.Name = "ORud6"
        Me.ORud6.Size = New System.Drawing.Size(40, 22)
        Me.ORud6.TabIndex = 0
        Me.ORud6.TabStop = False
        Me.ORud6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShUD2
        '
        Me.ShUD2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShUD2.Location = New System.Drawing.Point(680, 88)
        Me.ShUD2.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.ShUD2.Name = "ShUD2"
        Me.ShUD2.Size = New System.Drawing.Size(40, 22)
        Me.ShUD2.TabIndex = 0
        Me.ShUD2.TabStop = False
        Me.ShUD2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShUD3
        '
        Me.ShUD3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShUD3.Location = New System.Drawing.Point(680, 120)
        Me.ShUD3.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.ShUD3.Name = "ShUD3"
        Me.ShUD3.Size = New System.Drawing.Size(40, 22)
        Me.ShUD3.TabIndex = 0
        Me.ShUD3.TabStop = False
        Me.ShUD3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShUD4
        '
        Me.ShUD4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShUD4.Location = New System.Drawing.Point(680, 152)
        Me.ShUD4.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.ShUD4.Name = "ShUD4"
        Me.ShUD4.Size = New System.Drawing.Size(40, 22)
        Me.ShUD4.TabIndex = 0
        Me.ShUD4.TabStop = False
        Me.ShUD4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShUD5
        '
        Me.ShUD5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShUD5.Location = New System.Drawing.Point(680, 184)
        Me.ShUD5.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.ShUD5.Name = "ShUD5"
        Me.ShUD5.Size = New System.Drawing.Size(40, 22)
        Me.ShUD5.TabIndex = 0
        Me.ShUD5.TabStop = False
        Me.ShUD5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShUD6
        '
        Me.ShUD6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShUD6.Location = New System.Drawing.Point(680, 216)
        Me.ShUD6.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.ShUD6.Name = "ShUD6"
        Me.ShUD6.Size = New System.Drawing.Size(40, 22)
        Me.ShUD6.TabIndex = 0
        Me.ShUD6.TabStop = False
        Me.ShUD6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BBud2
        '
        Me.BBud2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BBud2.Location = New System.Drawing.Point(720, 88)
        Me.BBud2.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.BBud2.Name = "BBud2"
        Me.BBud2.Size = New System.Drawing.Size(40, 22)
        Me.BBud2.TabIndex = 0
        Me.BBud2.TabStop = False
        Me.BBud2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BBud3
        '
        Me.BBud3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BBud3.Location = New System.Drawing.Point(720, 120)
        Me.BBud3.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.BBud3.Name = "BBud3"
        Me.BBud3.Size = New System.Drawing.Size(40, 22)
        Me.BBud3.TabIndex = 0
        Me.BBud3.TabStop = False
        Me.BBud3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BBud4
        '
        Me.BBud4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BBud4.Location = New System.Drawing.Point(720, 152)
        Me.BBud4.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.BBud4.Name = "BBud4"
        Me.BBud4.Size = New System.Drawing.Size(40, 22)
        Me.BBud4.TabIndex = 0
        Me.BBud4.TabStop = False
        Me.BBud4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BBud5
        '
        Me.BBud5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BBud5.Location = New System.Drawing.Point(720, 184)
        Me.BBud5.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.BBud5.Name = "BBud5"
        Me.BBud5.Size = New System.Drawing.Size(40, 22)
        Me.BBud5.TabIndex = 0
        Me.BBud5.TabStop = False
        Me.BBud5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BBud6
        '
        Me.BBud6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BBud6.Location = New System.Drawing.Point(720, 216)
        Me.BBud6.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.BBud6.Name = "BBud6"
        Me.BBud6.Size = New System.Drawing.Size(40, 22)
        Me.BBud6.TabIndex = 0
        Me.BBud6.TabStop = False
        Me.BBud6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MgrUD2
        '
        Me.MgrUD2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MgrUD2.Location = New System.Drawing.Point(760, 88)
        Me.MgrUD2.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.MgrUD2.Name = "MgrUD2"
        Me.MgrUD2.Size = New System.Drawing.Size(40, 22)
        Me.MgrUD2.TabIndex = 0
        Me.MgrUD2.TabStop = False
        Me.MgrUD2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MgrUD3
        '
        Me.MgrUD3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MgrUD3.Location = New System.Drawing.Point(760, 120)
        Me.MgrUD3.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.MgrUD3.Name = "MgrUD3"
        Me.MgrUD3.Size = New System.Drawing.Size(40, 22)
        Me.MgrUD3.TabIndex = 0
        Me.MgrUD3.TabStop = False
        Me.MgrUD3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MgrUD4
        '
        Me.MgrUD4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MgrUD4.Location = New System.Drawing.Point(760, 152)
        Me.MgrUD4.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.MgrUD4.Name = "MgrUD4"
        Me.MgrUD4.Size = New System.Drawing.Size(40, 22)
        Me.MgrUD4.TabIndex = 0
        Me.MgrUD4.TabStop = False
        Me.MgrUD4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MgrUD5
        '
        Me.MgrUD5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MgrUD5.Location = New System.Drawing.Point(760, 184)
        Me.MgrUD5.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.MgrUD5.Name = "MgrUD5"
        Me.MgrUD5.Size = New System.Drawing.Size(40, 22)
        Me.MgrUD5.TabIndex = 0
        Me.MgrUD5.TabStop = False
        Me.MgrUD5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MgrUD6
        '
        Me.MgrUD6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MgrUD6.Location = New System.Drawing.Point(760, 216)
        Me.MgrUD6.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.MgrUD6.Name = "MgrUD6"
        Me.MgrUD6.Size = New System.Drawing.Size(40, 22)
        Me.MgrUD6.TabIndex = 0
        Me.MgrUD6.TabStop = False
        Me.MgrUD6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Flab
        '
        Me.Flab.BackColor = System.Drawing.SystemColors.Info
        Me.Flab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Flab.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Flab.Location = New System.Drawing.Point(640, 8)
        Me.Flab.Name = "Flab"
        Me.Flab.Size = New System.Drawing.Size(152, 16)
        Me.Flab.TabIndex = 0
        Me.Flab.Text = "FORCES (=0 to 3)"
        Me.Flab.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CycLab
        '
        Me.CycLab.BackColor = System.Drawing.SystemColors.Info
        Me.CycLab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CycLab.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CycLab.Location = New System.Drawing.Point(544, 8)
        Me.CycLab.Name = "CycLab"
        Me.CycLab.Size = New System.Drawing.Size(80, 16)
        Me.CycLab.TabIndex = 318
        Me.CycLab.Text = "CYCLES"
        Me.CycLab.TextAlign = System.Drawing.ContentAlignment.TopCenter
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
        'ORud7
        '
        Me.ORud7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ORud7.Location = New System.Drawing.Point(640, 248)
        Me.ORud7.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.ORud7.Name = "ORud7"
        Me.ORud7.Size = New System.Drawing.Size(40, 22)
        Me.ORud7.TabIndex = 0
        Me.ORud7.TabStop = False
        Me.ORud7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ORud8
        '
        Me.ORud8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ORud8.Location = New System.Drawing.Point(640, 280)
        Me.ORud8.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.ORud8.Name = "ORud8"
        Me.ORud8.Size = New System.Drawing.Size(40, 22)
        Me.ORud8.TabIndex = 0
        Me.ORud8.TabStop = False
        Me.ORud8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ORud9
        '
        Me.ORud9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ORud9.Location = New System.Drawing.Point(640, 312)
        Me.ORud9.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.ORud9.Name = "ORud9"
        Me.ORud9.Size = New System.Drawing.Size(40, 22)
        Me.ORud9.TabIndex = 0
        Me.ORud9.TabStop = False
        Me.ORud9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ORud10
        '
        Me.ORud10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ORud10.Location = New System.Drawing.Point(640, 344)
        Me.ORud10.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.ORud10.Name = "ORud10"
        Me.ORud10.Size = New System.Drawing.Size(40, 22)
        Me.ORud10.TabIndex = 0
        Me.ORud10.TabStop = False
        Me.ORud10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ORud11
        '
        Me.ORud11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ORud11.Location = New System.Drawing.Point(640, 376)
        Me.ORud11.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.ORud11.Name = "ORud11"
        Me.ORud11.Size = New System.Drawing.Size(40, 22)
        Me.ORud11.TabIndex = 0
        Me.ORud11.TabStop = False
        Me.ORud11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ORud12
        '
        Me.ORud12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ORud12.Location = New System.Drawing.Point(640, 408)
        Me.ORud12.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.ORud12.Name = "ORud12"
        Me.ORud12.Size = New System.Drawing.Size(40, 22)
        Me.ORud12.TabIndex = 0
        Me.ORud12.TabStop = False
        Me.ORud12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShUD7
        '
        Me.ShUD7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShUD7.Location = New System.Drawing.Point(680, 248)
        Me.ShUD7.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.ShUD7.Name = "ShUD7"
        Me.ShUD7.Size = New System.Drawing.Size(40, 22)
        Me.ShUD7.TabIndex = 0
        Me.ShUD7.TabStop = False
        Me.ShUD7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShUD8
        '
        Me.ShUD8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShUD8.Location = New System.Drawing.Point(680, 280)
        Me.ShUD8.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.ShUD8.Name = "ShUD8"
        Me.ShUD8.Size = New System.Drawing.Size(40, 22)
        Me.ShUD8.TabIndex = 0
        Me.ShUD8.TabStop = False
        Me.ShUD8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShUD9
        '
        Me.ShUD9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShUD9.Location = New System.Drawing.Point(680, 312)
        Me.ShUD9.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.ShUD9.Name = "ShUD9"
        Me.ShUD9.Size = New System.Drawing.Size(40, 22)
        Me.ShUD9.TabIndex = 0
        Me.ShUD9.TabStop = False
        Me.ShUD9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShUD10
        '
        Me.ShUD10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShUD10.Location = New System.Drawing.Point(680, 344)
        Me.ShUD10.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.ShUD10.Name = "ShUD10"
        Me.ShUD10.Size = New System.Drawing.Size(40, 22)
        Me.ShUD10.TabIndex = 0
        Me.ShUD10.TabStop = False
        Me.ShUD10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShUD11
        '
        Me.ShUD11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShUD11.Location = New System.Drawing.Point(680, 376)
        Me.ShUD11.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.ShUD11.Name = "ShUD11"
        Me.ShUD11.Size = New System.Drawing.Size(40, 22)
        Me.ShUD11.TabIndex = 0
        Me.ShUD11.TabStop = False
        Me.ShUD11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShUD12
        '
        Me.ShUD12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShUD12.Location = New System.Drawing.Point(680, 408)
        Me.ShUD12.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.ShUD12.Name = "ShUD12"
        Me.ShUD12.Size = New System.Drawing.Size(40, 22)
        Me.ShUD12.TabIndex = 0
        Me.ShUD12.TabStop = False
        Me.ShUD12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BBud7
        '
        Me.BBud7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BBud7.Location = New System.Drawing.Point(720, 248)
        Me.BBud7.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.BBud7.Name = "BBud7"
        Me.BBud7.Size = New System.Drawing.Size(40, 22)
        Me.BBud7.TabIndex = 0
        Me.BBud7.TabStop = False
        Me.BBud7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BBud8
        '
        Me.BBud8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BBud8.Location = New System.Drawing.Point(720, 280)
        Me.BBud8.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.BBud8.Name = "BBud8"
        Me.BBud8.Size = New System.Drawing.Size(40, 22)
        Me.BBud8.TabIndex = 0
        Me.BBud8.TabStop = False
        Me.BBud8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BBud9
        '
        Me.BBud9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BBud9.Location = New System.Drawing.Point(720, 312)
        Me.BBud9.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.BBud9.Name = "BBud9"
        Me.BBud9.Size = New System.Drawing.Size(40, 22)
        Me.BBud9.TabIndex = 0
        Me.BBud9.TabStop = False
        Me.BBud9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BBud10
        '
        Me.BBud10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BBud10.Location = New System.Drawing.Point(720, 344)
        Me.BBud10.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.BBud10.Name = "BBud10"
        Me.BBud10.Size = New System.Drawing.Size(40, 22)
        Me.BBud10.TabIndex = 0
        Me.BBud10.TabStop = False
        Me.BBud10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BBud11
        '
        Me.BBud11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BBud11.Location = New System.Drawing.Point(720, 376)
        Me.BBud11.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.BBud11.Name = "BBud11"
        Me.BBud11.Size = New System.Drawing.Size(40, 22)
        Me.BBud11.TabIndex = 0
        Me.BBud11.TabStop = False
        Me.BBud11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BBud12
        '
        Me.BBud12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BBud12.Location = New System.Drawing.Point(720, 408)
        Me.BBud12.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.BBud12.Name = "BBud12"
        Me.BBud12.Size = New System.Drawing.Size(40, 22)
        Me.BBud12.TabIndex = 0
        Me.BBud12.TabStop = False
        Me.BBud12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MgrUD7
        '
        Me.MgrUD7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MgrUD7.Location = New System.Drawing.Point(760, 248)
        Me.MgrUD7.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.MgrUD7.Name = "MgrUD7"
        Me.MgrUD7.Size = New System.Drawing.Size(40, 22)
        Me.MgrUD7.TabIndex = 0
        Me.MgrUD7.TabStop = False
        Me.MgrUD7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MgrUD8
        '
        Me.MgrUD8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MgrUD8.Location = New System.Drawing.Point(760, 280)
        Me.MgrUD8.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.MgrUD8.Name = "MgrUD8"
        Me.MgrUD8.Size = New System.Drawing.Size(40, 22)
        Me.MgrUD8.TabIndex = 0
        Me.MgrUD8.TabStop = False
        Me.MgrUD8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MgrUD9
        '
        Me.MgrUD9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MgrUD9.Location = New System.Drawing.Point(760, 312)
        Me.MgrUD9.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.MgrUD9.Name = "MgrUD9"
        Me.MgrUD9.Size = New System.Drawing.Size(40, 22)
        Me.MgrUD9.TabIndex = 0
        Me.MgrUD9.TabStop = False
        Me.MgrUD9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MgrUD10
        '
        Me.MgrUD10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MgrUD10.Location = New System.Drawing.Point(760, 344)
        Me.MgrUD10.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.MgrUD10.Name = "MgrUD10"
        Me.MgrUD10.Size = New System.Drawing.Size(40, 22)
        Me.MgrUD10.TabIndex = 0
        Me.MgrUD10.TabStop = False
        Me.MgrUD10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MgrUD11
        '
        Me.MgrUD11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MgrUD11.Location = New System.Drawing.Point(760, 376)
        Me.MgrUD11.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.MgrUD11.Name = "MgrUD11"
        Me.MgrUD11.Size = New System.Drawing.Size(40, 22)
        Me.MgrUD11.TabIndex = 0

    End Sub

End Class
