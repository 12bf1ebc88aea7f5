Partial Public Class Form3
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Me.ExitTBox10.BackColor = System.Drawing.Color.MistyRose
        Me.ExitTBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitTBox10.Location = New System.Drawing.Point(349, 344)
        Me.ExitTBox10.Name = "ExitTBox10"
        Me.ExitTBox10.Size = New System.Drawing.Size(40, 20)
        Me.ExitTBox10.TabIndex = 94
        Me.ExitTBox10.Text = ""
        Me.ExitTBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ExitTBox9
        '
        Me.ExitTBox9.BackColor = System.Drawing.Color.MistyRose
        Me.ExitTBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitTBox9.Location = New System.Drawing.Point(349, 312)
        Me.ExitTBox9.Name = "ExitTBox9"
        Me.ExitTBox9.Size = New System.Drawing.Size(40, 20)
        Me.ExitTBox9.TabIndex = 84
        Me.ExitTBox9.Text = ""
        Me.ExitTBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ExitTBox8
        '
        Me.ExitTBox8.BackColor = System.Drawing.Color.MistyRose
        Me.ExitTBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitTBox8.Location = New System.Drawing.Point(349, 280)
        Me.ExitTBox8.Name = "ExitTBox8"
        Me.ExitTBox8.Size = New System.Drawing.Size(40, 20)
        Me.ExitTBox8.TabIndex = 74
        Me.ExitTBox8.Text = ""
        Me.ExitTBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ExitTBox7
        '
        Me.ExitTBox7.BackColor = System.Drawing.Color.MistyRose
        Me.ExitTBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitTBox7.Location = New System.Drawing.Point(349, 248)
        Me.ExitTBox7.Name = "ExitTBox7"
        Me.ExitTBox7.Size = New System.Drawing.Size(40, 20)
        Me.ExitTBox7.TabIndex = 64
        Me.ExitTBox7.Text = ""
        Me.ExitTBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ExitTBox6
        '
        Me.ExitTBox6.BackColor = System.Drawing.Color.MistyRose
        Me.ExitTBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitTBox6.Location = New System.Drawing.Point(349, 216)
        Me.ExitTBox6.Name = "ExitTBox6"
        Me.ExitTBox6.Size = New System.Drawing.Size(40, 20)
        Me.ExitTBox6.TabIndex = 54
        Me.ExitTBox6.Text = ""
        Me.ExitTBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ExitTBox5
        '
        Me.ExitTBox5.BackColor = System.Drawing.Color.MistyRose
        Me.ExitTBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitTBox5.Location = New System.Drawing.Point(349, 184)
        Me.ExitTBox5.Name = "ExitTBox5"
        Me.ExitTBox5.Size = New System.Drawing.Size(40, 20)
        Me.ExitTBox5.TabIndex = 44
        Me.ExitTBox5.Text = ""
        Me.ExitTBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ExitTBox4
        '
        Me.ExitTBox4.BackColor = System.Drawing.Color.MistyRose
        Me.ExitTBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitTBox4.Location = New System.Drawing.Point(349, 152)
        Me.ExitTBox4.Name = "ExitTBox4"
        Me.ExitTBox4.Size = New System.Drawing.Size(40, 20)
        Me.ExitTBox4.TabIndex = 34
        Me.ExitTBox4.Text = ""
        Me.ExitTBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ExitTBox3
        '
        Me.ExitTBox3.BackColor = System.Drawing.Color.MistyRose
        Me.ExitTBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitTBox3.Location = New System.Drawing.Point(349, 120)
        Me.ExitTBox3.Name = "ExitTBox3"
        Me.ExitTBox3.Size = New System.Drawing.Size(40, 20)
        Me.ExitTBox3.TabIndex = 24
        Me.ExitTBox3.Text = ""
        Me.ExitTBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ExitTBox1
        '
        Me.ExitTBox1.BackColor = System.Drawing.Color.MistyRose
        Me.ExitTBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitTBox1.Location = New System.Drawing.Point(349, 56)
        Me.ExitTBox1.Name = "ExitTBox1"
        Me.ExitTBox1.Size = New System.Drawing.Size(40, 20)
        Me.ExitTBox1.TabIndex = 4
        Me.ExitTBox1.Text = "999.99"
        Me.ExitTBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ExitLab
        '
        Me.ExitLab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitLab.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ExitLab.Location = New System.Drawing.Point(360, 32)
        Me.ExitLab.Name = "ExitLab"
        Me.ExitLab.Size = New System.Drawing.Size(32, 16)
        Me.ExitLab.TabIndex = 0
        Me.ExitLab.Text = "Exit"
        '
        'SupTBox1
        '
        Me.SupTBox1.BackColor = System.Drawing.Color.LimeGreen
        Me.SupTBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupTBox1.Location = New System.Drawing.Point(216, 56)
        Me.SupTBox1.Name = "SupTBox1"
        Me.SupTBox1.Size = New System.Drawing.Size(40, 20)
        Me.SupTBox1.TabIndex = 1
        Me.SupTBox1.Text = "999.99"
        Me.SupTBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SupTBox2
        '
        Me.SupTBox2.BackColor = System.Drawing.Color.LimeGreen
        Me.SupTBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupTBox2.Location = New System.Drawing.Point(216, 88)
        Me.SupTBox2.Name = "SupTBox2"
        Me.SupTBox2.Size = New System.Drawing.Size(40, 20)
        Me.SupTBox2.TabIndex = 11
        Me.SupTBox2.Text = ""
        Me.SupTBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SupTBox3
        '
        Me.SupTBox3.BackColor = System.Drawing.Color.LimeGreen
        Me.SupTBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupTBox3.Location = New System.Drawing.Point(216, 120)
        Me.SupTBox3.Name = "SupTBox3"
        Me.SupTBox3.Size = New System.Drawing.Size(40, 20)
        Me.SupTBox3.TabIndex = 21
        Me.SupTBox3.Text = ""
        Me.SupTBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SupTBox4
        '
        Me.SupTBox4.BackColor = System.Drawing.Color.LimeGreen
        Me.SupTBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupTBox4.Location = New System.Drawing.Point(216, 152)
        Me.SupTBox4.Name = "SupTBox4"
        Me.SupTBox4.Size = New System.Drawing.Size(40, 20)
        Me.SupTBox4.TabIndex = 31
        Me.SupTBox4.Text = ""
        Me.SupTBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SupTBox5
        '
        Me.SupTBox5.BackColor = System.Drawing.Color.LimeGreen
        Me.SupTBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupTBox5.Location = New System.Drawing.Point(216, 184)
        Me.SupTBox5.Name = "SupTBox5"
        Me.SupTBox5.Size = New System.Drawing.Size(40, 20)
        Me.SupTBox5.TabIndex = 41
        Me.SupTBox5.Text = ""
        Me.SupTBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SupTBox6
        '
        Me.SupTBox6.BackColor = System.Drawing.Color.LimeGreen
        Me.SupTBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupTBox6.Location = New System.Drawing.Point(216, 216)
        Me.SupTBox6.Name = "SupTBox6"
        Me.SupTBox6.Size = New System.Drawing.Size(40, 20)
        Me.SupTBox6.TabIndex = 51
        Me.SupTBox6.Text = ""
        Me.SupTBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SupTBox7
        '
        Me.SupTBox7.BackColor = System.Drawing.Color.LimeGreen
        Me.SupTBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupTBox7.Location = New System.Drawing.Point(216, 248)
        Me.SupTBox7.Name = "SupTBox7"
        Me.SupTBox7.Size = New System.Drawing.Size(40, 20)
        Me.SupTBox7.TabIndex = 61
        Me.SupTBox7.Text = ""
        Me.SupTBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SupTBox8
        '
        Me.SupTBox8.BackColor = System.Drawing.Color.LimeGreen
        Me.SupTBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupTBox8.Location = New System.Drawing.Point(216, 280)
        Me.SupTBox8.Name = "SupTBox8"
        Me.SupTBox8.Size = New System.Drawing.Size(40, 20)
        Me.SupTBox8.TabIndex = 71
        Me.SupTBox8.Text = ""
        Me.SupTBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SupTBox9
        '
        Me.SupTBox9.BackColor = System.Drawing.Color.LimeGreen
        Me.SupTBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupTBox9.Location = New System.Drawing.Point(216, 312)
        Me.SupTBox9.Name = "SupTBox9"
        Me.SupTBox9.Size = New System.Drawing.Size(40, 20)
        Me.SupTBox9.TabIndex = 81
        Me.SupTBox9.Text = ""
        Me.SupTBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SupTBox10
        '
        Me.SupTBox10.BackColor = System.Drawing.Color.LimeGreen
        Me.SupTBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupTBox10.Location = New System.Drawing.Point(216, 344)
        Me.SupTBox10.Name = "SupTBox10"
        Me.SupTBox10.Size = New System.Drawing.Size(40, 20)
        Me.SupTBox10.TabIndex = 91
        Me.SupTBox10.Text = ""
        Me.SupTBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SupTBox11
        '
        Me.SupTBox11.BackColor = System.Drawing.Color.LimeGreen
        Me.SupTBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupTBox11.Location = New System.Drawing.Point(216, 376)
        Me.SupTBox11.Name = "SupTBox11"
        Me.SupTBox11.Size = New System.Drawing.Size(40, 20)
        Me.SupTBox11.TabIndex = 101
        Me.SupTBox11.Text = ""
        Me.SupTBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SupTBox12
        '
        Me.SupTBox12.BackColor = System.Drawing.Color.LimeGreen
        Me.SupTBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupTBox12.Location = New System.Drawing.Point(216, 408)
        Me.SupTBox12.Name = "SupTBox12"
        Me.SupTBox12.Size = New System.Drawing.Size(40, 20)
        Me.SupTBox12.TabIndex = 111
        Me.SupTBox12.Text = ""
        Me.SupTBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ResTBox12
        '
        Me.ResTBox12.BackColor = System.Drawing.Color.Salmon
        Me.ResTBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResTBox12.Location = New System.Drawing.Point(397, 408)
        Me.ResTBox12.Name = "ResTBox12"
        Me.ResTBox12.Size = New System.Drawing.Size(40, 20)
        Me.ResTBox12.TabIndex = 115
        Me.ResTBox12.Text = ""
        Me.ResTBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ResTBox11
        '
        Me.ResTBox11.BackColor = System.Drawing.Color.Salmon
        Me.ResTBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResTBox11.Location = New System.Drawing.Point(397, 376)
        Me.ResTBox11.Name = "ResTBox11"
        Me.ResTBox11.Size = New System.Drawing.Size(40, 20)
        Me.ResTBox11.TabIndex = 105
        Me.ResTBox11.Text = ""
        Me.ResTBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ResTBox10
        '
        Me.ResTBox10.BackColor = System.Drawing.Color.Salmon
        Me.ResTBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResTBox10.Location = New System.Drawing.Point(397, 344)
        Me.ResTBox10.Name = "ResTBox10"
        Me.ResTBox10.Size = New System.Drawing.Size(40, 20)
        Me.ResTBox10.TabIndex = 95
        Me.ResTBox10.Text = ""
        Me.ResTBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ResTBox9
        '
        Me.ResTBox9.BackColor = System.Drawing.Color.Salmon
        Me.ResTBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResTBox9.Location = New System.Drawing.Point(397, 312)
        Me.ResTBox9.Name = "ResTBox9"
        Me.ResTBox9.Size = New System.Drawing.Size(40, 20)
        Me.ResTBox9.TabIndex = 85
        Me.ResTBox9.Text = ""
        Me.ResTBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ResTBox8
        '
        Me.ResTBox8.BackColor = System.Drawing.Color.Salmon
        Me.ResTBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResTBox8.Location = New System.Drawing.Point(397, 280)
        Me.ResTBox8.Name = "ResTBox8"
        Me.ResTBox8.Size = New System.Drawing.Size(40, 20)
        Me.ResTBox8.TabIndex = 75
        Me.ResTBox8.Text = ""
        Me.ResTBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ResTBox7
        '
        Me.ResTBox7.BackColor = System.Drawing.Color.Salmon
        Me.ResTBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResTBox7.Location = New System.Drawing.Point(397, 248)
        Me.ResTBox7.Name = "ResTBox7"
        Me.ResTBox7.Size = New System.Drawing.Size(40, 20)
        Me.ResTBox7.TabIndex = 65
        Me.ResTBox7.Text = ""
        Me.ResTBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ResTBox6
        '
        Me.ResTBox6.BackColor = System.Drawing.Color.Salmon
        Me.ResTBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResTBox6.Location = New System.Drawing.Point(397, 216)
        Me.ResTBox6.Name = "ResTBox6"
        Me.ResTBox6.Size = New System.Drawing.Size(40, 20)
        Me.ResTBox6.TabIndex = 55
        Me.ResTBox6.Text = ""
        Me.ResTBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ResTBox5
        '
        Me.ResTBox5.BackColor = System.Drawing.Color.Salmon
        Me.ResTBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResTBox5.Location = New System.Drawing.Point(397, 184)
        Me.ResTBox5.Name = "ResTBox5"
        Me.ResTBox5.Size = New System.Drawing.Size(40, 20)
        Me.ResTBox5.TabIndex = 45
        Me.ResTBox5.Text = ""
        Me.ResTBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ResTBox4
        '
        Me.ResTBox4.BackColor = System.Drawing.Color.Salmon
        Me.ResTBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResTBox4.Location = New System.Drawing.Point(397, 152)
        Me.ResTBox4.Name = "ResTBox4"
        Me.ResTBox4.Size = New System.Drawing.Size(40, 20)
        Me.ResTBox4.TabIndex = 35
        Me.ResTBox4.Text = ""
        Me.ResTBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ResTBox3
        '
        Me.ResTBox3.BackColor = System.Drawing.Color.Salmon
        Me.ResTBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResTBox3.Location = New System.Drawing.Point(397, 120)
        Me.ResTBox3.Name = "ResTBox3"
        Me.ResTBox3.Size = New System.Drawing.Size(40, 20)
        Me.ResTBox3.TabIndex = 25
        Me.ResTBox3.Text = ""
        Me.ResTBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ResTBox2
        '
        Me.ResTBox2.BackColor = System.Drawing.Color.Salmon
        Me.ResTBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResTBox2.Location = New System.Drawing.Point(397, 88)
        Me.ResTBox2.Name = "ResTBox2"
        Me.ResTBox2.Size = New System.Drawing.Size(40, 20)
        Me.ResTBox2.TabIndex = 15
        Me.ResTBox2.Text = ""
        Me.ResTBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ResTBox1
        '
        Me.ResTBox1.BackColor = System.Drawing.Color.Salmon
        Me.ResTBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResTBox1.Location = New System.Drawing.Point(397, 56)
        Me.ResTBox1.Name = "ResTBox1"
        Me.ResTBox1.Size = New System.Drawing.Size(40, 20)
        Me.ResTBox1.TabIndex = 5
        Me.ResTBox1.Text = "999.99"
        Me.ResTBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EditButton
        '
        Me.EditButton.ForeColor = System.Drawing.Color.Teal
        Me.EditButton.Location = New System.Drawing.Point(8, 464)
        Me.EditButton.Name = "EditButton"
        Me.EditButton.Size = New System.Drawing.Size(56, 23)
        Me.EditButton.TabIndex = 0
        Me.EditButton.TabStop = False
        Me.EditButton.Text = "EDIT"
        '
        'DelButton
        '
        Me.DelButton.ForeColor = System.Drawing.Color.Teal
        Me.DelButton.Location = New System.Drawing.Point(8, 488)
        Me.DelButton.Name = "DelButton"
        Me.DelButton.Size = New System.Drawing.Size(56, 23)
        Me.DelButton.TabIndex = 0
        Me.DelButton.TabStop = False
        Me.DelButton.Text = "CLEAR"
        '
        'SortButton
        '
        Me.SortButton.Enabled = False
        Me.SortButton.ForeColor = System.Drawing.Color.Teal
        Me.SortButton.Location = New System.Drawing.Point(176, 488)
        Me.SortButton.Name = "SortButton"
        Me.SortButton.Size = New System.Drawing.Size(56, 23)
        Me.SortButton.TabIndex = 0
        Me.SortButton.TabStop = False
        Me.SortButton.Text = "SORT"
        Me.SortButton.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel1.Location = New System.Drawing.Point(216, 56)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(224, 376)
        Me.Panel1.TabIndex = 0
        '
        'EdStkBox
        '
        Me.EdStkBox.Enabled = False
        Me.EdStkBox.Location = New System.Drawing.Point(8, 440)
        Me.EdStkBox.Name = "EdStkBox"
        Me.EdStkBox.Size = New System.Drawing.Size(64, 21)
        Me.EdStkBox.TabIndex = 0
        Me.EdStkBox.TabStop = False
        Me.EdStkBox.Text = "Stocks"
        Me.EdStkBox.Visible = False
        '
        'EdStkLab
        '
        Me.EdStkLab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EdStkLab.ForeColor = System.Drawing.Color.Maroon
        Me.EdStkLab.Location = New System.Drawing.Point(0, 424)
        Me.EdStkLab.Name = "EdStkLab"
        Me.EdStkLab.Size = New System.Drawing.Size(120, 16)
        Me.EdStkLab.TabIndex = 0
        Me.EdStkLab.Text = "Select Stock"
        Me.EdStkLab.Visible = False
        '
        'colorbar1
        '
        Me.colorbar1.BackColor = System.Drawing.Color.LimeGreen
        Me.colorbar1.Location = New System.Drawing.Point(288, 472)
        Me.colorbar1.Name = "colorbar1"
        Me.colorbar1.Size = New System.Drawing.Size(16, 8)
        Me.colorbar1.TabIndex = 0
        '
        'colorbar2
        '
        Me.colorbar2.BackColor = System.Drawing.Color.PaleGreen
        Me.colorbar2.Location = New System.Drawing.Point(304, 472)
        Me.colorbar2.Name = "colorbar2"
        Me.colorbar2.Size = New System.Drawing.Size(16, 8)
        Me.colorbar2.TabIndex = 0
        '
        'colorbar3
        '
        Me.colorbar3.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.colorbar3.Location = New System.Drawing.Point(320, 472)
        Me.colorbar3.Name = "colorbar3"
        Me.colorbar3.Size = New System.Drawing.Size(16, 8)
        Me.colorbar3.TabIndex = 0
        '
        'colorbar4
        '
        Me.colorbar4.BackColor = System.Drawing.Color.MistyRose
        Me.colorbar4.Location = New System.Drawing.Point(336, 472)
        Me.colorbar4.Name = "colorbar4"
        Me.colorbar4.Size = New System.Drawing.Size(16, 8)
        Me.colorbar4.TabIndex = 0
        '
        'colorbar5
        '
        Me.colorbar5.BackColor = System.Drawing.Color.Salmon
        Me.colorbar5.Location = New System.Drawing.Point(352, 472)
        Me.colorbar5.Name = "colorbar5"
        Me.colorbar5.Size = New System.Drawing.Size(16, 8)
        Me.colorbar5.TabIndex = 0
        '
        'BuyLab
        '
        Me.BuyLab.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuyLab.ForeColor = System.Drawing.Color.DarkGreen
        Me.BuyLab.Location = New System.Drawing.Point(272, 456)
        Me.BuyLab.Name = "BuyLab"
        Me.BuyLab.Size = New System.Drawing.Size(24, 16)
        Me.BuyLab.TabIndex = 0
        Me.BuyLab.Text = "BUY"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkRed
        Me.Label3.Location = New System.Drawing.Point(360, 456)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 16)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "SELL"
        '
        'PatListBox
        '
        Me.PatListBox.Items.AddRange(New Object() {"(none)", "BUY signal (PnF)", "New High/Top", "Head & Shoulders", "Cup & Handle", "Analyst rec", "IPO/new", "Rising", "Oscillate/W", "Elliott Wave", "Channeling", "Earnings due", "Oversold", "Deadcat bounce", "Bottom", "ETF", "Short", "Inverse H&S", "SELL signal (PnF)"})
        Me.PatListBox.Location = New System.Drawing.Point(432, 456)
        Me.PatListBox.Name = "PatListBox"
        Me.PatListBox.Size = New System.Drawing.Size(80, 21)
        Me.PatListBox.TabIndex = 0
        Me.PatListBox.TabStop = False
        Me.PatListBox.Text = "(none)"
        '
        'PatLab1
        '
        Me.PatLab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PatLab1.ForeColor = System.Drawing.Color.Teal
        Me.PatLab1.Location = New System.Drawing.Point(448, 440)
        Me.PatLab1.Name = "PatLab1"
        Me.PatLab1.Size = New System.Drawing.Size(48, 16)
        Me.PatLab1.TabIndex = 0
        Me.PatLab1.Text = "Pattern"
        Me.PatLab1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PLab1
        '
        Me.PLab1.BackColor = System.Drawing.Color.White
        Me.PLab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PLab1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PLab1.Location = New System.Drawing.Point(448, 56)
        Me.PLab1.Name = "PLab1"
        Me.PLab1.Size = New System.Drawing.Size(56, 22)
        Me.PLab1.TabIndex = 0
        Me.PLab1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PLab2
        '
        Me.PLab2.BackColor = System.Drawing.Color.White
        Me.PLab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PLab2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PLab2.Location = New System.Drawing.Point(448, 88)
        Me.PLab2.Name = "PLab2"
        Me.PLab2.Size = New System.Drawing.Size(56, 22)
        Me.PLab2.TabIndex = 0
        Me.PLab2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PatLab2
        '
        Me.PatLab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PatLab2.ForeColor = System.Drawing.Color.Teal
        Me.PatLab2.Location = New System.Drawing.Point(450, 32)
        Me.PatLab2.Name = "PatLab2"
        Me.PatLab2.Size = New System.Drawing.Size(48, 16)
        Me.PatLab2.TabIndex = 0
        Me.PatLab2.Text = "Pattern"
        Me.PatLab2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PLab3
        '
        Me.PLab3.BackColor = System.Drawing.Color.White
        Me.PLab3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PLab3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PLab3.Location = New System.Drawing.Point(448, 120)
        Me.PLab3.Name = "PLab3"
        Me.PLab3.Size = New System.Drawing.Size(56, 22)
        Me.PLab3.TabIndex = 0
        Me.PLab3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PLab4
        '
        Me.PLab4.BackColor = System.Drawing.Color.White
        Me.PLab4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PLab4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PLab4.Location = New System.Drawing.Point(448, 152)
        Me.PLab4.Name = "PLab4"
        Me.PLab4.Size = New System.Drawing.Size(56, 22)
        Me.PLab4.TabIndex = 0
        Me.PLab4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PLab5
        '
        Me.PLab5.BackColor = System.Drawing.Color.White
        Me.PLab5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PLab5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PLab5.Location = New System.Drawing.Point(448, 184)
        Me.PLab5.Name = "PLab5"
        Me.PLab5.Size = New System.Drawing.Size(56, 22)
        Me.PLab5.TabIndex = 0
        Me.PLab5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PLab6
        '
        Me.PLab6.BackColor = System.Drawing.Color.White
        Me.PLab6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PLab6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PLab6.Location = New System.Drawing.Point(448, 216)
        Me.PLab6.Name = "PLab6"
        Me.PLab6.Size = New System.Drawing.Size(56, 22)
        Me.PLab6.TabIndex = 0
        Me.PLab6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PLab7
        '
        Me.PLab7.BackColor = System.Drawing.Color.White
        Me.PLab7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PLab7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PLab7.Location = New System.Drawing.Point(448, 248)
        Me.PLab7.Name = "PLab7"
        Me.PLab7.Size = New System.Drawing.Size(56, 22)
        Me.PLab7.TabIndex = 0
        Me.PLab7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PLab8
        '
        Me.PLab8.BackColor = System.Drawing.Color.White
        Me.PLab8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PLab8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PLab8.Location = New System.Drawing.Point(448, 280)
        Me.PLab8.Name = "PLab8"
        Me.PLab8.Size = New System.Drawing.Size(56, 22)
        Me.PLab8.TabIndex = 0
        Me.PLab8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PLab9
        '
        Me.PLab9.BackColor = System.Drawing.Color.White
        Me.PLab9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PLab9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PLab9.Location = New System.Drawing.Point(448, 312)
        Me.PLab9.Name = "PLab9"
        Me.PLab9.Size = New System.Drawing.Size(56, 22)
        Me.PLab9.TabIndex = 0
        Me.PLab9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PLab10
        '
        Me.PLab10.BackColor = System.Drawing.Color.White
        Me.PLab10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PLab10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PLab10.Location = New System.Drawing.Point(448, 344)
        Me.PLab10.Name = "PLab10"
        Me.PLab10.Size = New System.Drawing.Size(56, 22)
        Me.PLab10.TabIndex = 0
        Me.PLab10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PLab11
        '
        Me.PLab11.BackColor = System.Drawing.Color.White
        Me.PLab11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PLab11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PLab11.Location = New System.Drawing.Point(448, 376)
        Me.PLab11.Name = "PLab11"
        Me.PLab11.Size = New System.Drawing.Size(56, 22)
        Me.PLab11.TabIndex = 0
        Me.PLab11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PLab12
        '
        Me.PLab12.BackColor = System.Drawing.Color.White
        Me.PLab12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PLab12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PLab12.Location = New System.Drawing.Point(448, 408)
        Me.PLab12.Name = "PLab12"
        Me.PLab12.Size = New System.Drawing.Size(56, 22)
        Me.PLab12.TabIndex = 0
        Me.PLab12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TLab1
        '
        Me.TLab1.BackColor = System.Drawing.Color.White
        Me.TLab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TLab1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TLab1.Location = New System.Drawing.Point(512, 57)
        Me.TLab1.Name = "TLab1"
        Me.TLab1.Size = New System.Drawing.Size(20, 20)
        Me.TLab1.TabIndex = 0
        Me.TLab1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TermLab1
        '
        Me.TermLab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TermLab1.ForeColor = System.Drawing.Color.Teal
        Me.TermLab1.Location = New System.Drawing.Point(520, 440)
        Me.TermLab1.Name = "TermLab1"
        Me.TermLab1.Size = New System.Drawing.Size(40, 16)
        Me.TermLab1.TabIndex = 0
        Me.TermLab1.Text = "Term"
        Me.TermLab1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TermLab2
        '
        Me.TermLab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TermLab2.ForeColor = System.Drawing.Color.Teal
        Me.TermLab2.Location = New System.Drawing.Point(502, 32)
        Me.TermLab2.Name = "TermLab2"
        Me.TermLab2.Size = New System.Drawing.Size(40, 16)
        Me.TermLab2.TabIndex = 0
        Me.TermLab2.Text = "Term"
        Me.TermLab2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TermListBox
        '
        Me.TermListBox.Items.AddRange(New Object() {"Day", "Week", "Month", "Qtr/Season", "Year"})
        Me.TermListBox.Location = New System.Drawing.Point(520, 456)
        Me.TermListBox.Name = "TermListBox"
        Me.TermListBox.Size = New System.Drawing.Size(56, 21)
        Me.TermListBox.TabIndex = 0
        Me.TermListBox.TabStop = False
        Me.TermListBox.Text = "(none)"
        '
        'TLab2
        '
        Me.TLab2.BackColor = System.Drawing.Color.White
        Me.TLab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TLab2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TLab2.Location = New System.Drawing.Point(512, 89)
        Me.TLab2.Name = "TLab2"
        Me.TLab2.Size = New System.Drawing.Size(20, 20)
        Me.TLab2.TabIndex = 0
        Me.TLab2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TLab3
        '
        Me.TLab3.BackColor = System.Drawing.Color.White
        Me.TLab3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TLab3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TLab3.Location = New System.Drawing.Point(512, 121)
        Me.TLab3.Name = "TLab3"
        Me.TLab3.Size = New System.Drawing.Size(20, 20)
        Me.TLab3.TabIndex = 0
        Me.TLab3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TLab4
        '
        Me.TLab4.BackColor = System.Drawing.Color.White
        Me.TLab4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TLab4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TLab4.Location = New System.Drawing.Point(512, 153)
        Me.TLab4.Name = "TLab4"
        Me.TLab4.Size = New System.Drawing.Size(20, 20)
        Me.TLab4.TabIndex = 0
        Me.TLab4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TLab5
        '
        Me.TLab5.BackColor = System.Drawing.Color.White
        Me.TLab5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TLab5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TLab5.Location = New System.Drawing.Point(512, 185)
        Me.TLab5.Name = "TLab5"
        Me.TLab5.Size = New System.Drawing.Size(20, 20)
        Me.TLab5.TabIndex = 0
        Me.TLab5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TLab6
        '
        Me.TLab6.BackColor = System.Drawing.Color.White
        Me.TLab6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TLab6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TLab6.Location = New System.Drawing.Point(512, 217)
        Me.TLab6.Name = "TLab6"
        Me.TLab6.Size = New System.Drawing.Size(20, 20)
        Me.TLab6.TabIndex = 0
        Me.TLab6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TLab7
        '
        Me.TLab7.BackColor = System.Drawing.Color.White
        Me.TLab7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TLab7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TLab7.Location = New System.Drawing.Point(512, 249)
        Me.TLab7.Name = "TLab7"
        Me.TLab7.Size = New System.Drawing.Size(20, 20)
        Me.TLab7.TabIndex = 0
        Me.TLab7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TLab8
        '
        Me.TLab8.BackColor = System.Drawing.Color.White
        Me.TLab8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TLab8.ForeColor = System.Drawing.SystemColors.ControlText
    End Sub

#End Region

End Class
