Option Strict On
Option Explicit On 
Imports System.Drawing.Printing

Partial Public Class Form3
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.LimitUD12 = New System.Windows.Forms.NumericUpDown()
        Me.LimitUD11 = New System.Windows.Forms.NumericUpDown()
        Me.LimitUD10 = New System.Windows.Forms.NumericUpDown()
        Me.LimitUD9 = New System.Windows.Forms.NumericUpDown()
        Me.LimitUD8 = New System.Windows.Forms.NumericUpDown()
        Me.LimitUD7 = New System.Windows.Forms.NumericUpDown()
        Me.LimitUD6 = New System.Windows.Forms.NumericUpDown()
        Me.LimitUD5 = New System.Windows.Forms.NumericUpDown()
        Me.LimitUD4 = New System.Windows.Forms.NumericUpDown()
        Me.LimitUD3 = New System.Windows.Forms.NumericUpDown()
        Me.TodayTBox12 = New System.Windows.Forms.TextBox()
        Me.TodayTBox11 = New System.Windows.Forms.TextBox()
        Me.TodayTBox10 = New System.Windows.Forms.TextBox()
        Me.TodayTBox9 = New System.Windows.Forms.TextBox()
        Me.TodayTBox8 = New System.Windows.Forms.TextBox()
        Me.TodayTBox7 = New System.Windows.Forms.TextBox()
        Me.TodayTBox6 = New System.Windows.Forms.TextBox()
        Me.TodayTBox5 = New System.Windows.Forms.TextBox()
        Me.TodayTBox4 = New System.Windows.Forms.TextBox()
        Me.TodayTBox3 = New System.Windows.Forms.TextBox()
        Me.LimitUD2 = New System.Windows.Forms.NumericUpDown()
        Me.TodayTBox2 = New System.Windows.Forms.TextBox()
        Me.Signal12 = New System.Windows.Forms.TextBox()
        Me.Signal11 = New System.Windows.Forms.TextBox()
        Me.Signal10 = New System.Windows.Forms.TextBox()
        Me.Signal9 = New System.Windows.Forms.TextBox()
        Me.Signal8 = New System.Windows.Forms.TextBox()
        Me.Signal7 = New System.Windows.Forms.TextBox()
        Me.Signal6 = New System.Windows.Forms.TextBox()
        Me.Signal5 = New System.Windows.Forms.TextBox()
        Me.Signal4 = New System.Windows.Forms.TextBox()
        Me.Signal3 = New System.Windows.Forms.TextBox()
        Me.Signal2 = New System.Windows.Forms.TextBox()
        Me.LimLab = New System.Windows.Forms.Label()
        Me.LimitUD1 = New System.Windows.Forms.NumericUpDown()
        Me.EnterBut = New System.Windows.Forms.Button()
        Me.Signal1 = New System.Windows.Forms.TextBox()
        Me.TodayLab = New System.Windows.Forms.Label()
        Me.TodayTBox1 = New System.Windows.Forms.TextBox()
        Me.DUDlab = New System.Windows.Forms.Label()
        Me.StkLabel12 = New System.Windows.Forms.Label()
        Me.StkLabel11 = New System.Windows.Forms.Label()
        Me.StkLabel10 = New System.Windows.Forms.Label()
        Me.StkLabel9 = New System.Windows.Forms.Label()
        Me.StkLabel8 = New System.Windows.Forms.Label()
        Me.StkLabel7 = New System.Windows.Forms.Label()
        Me.StkLabel6 = New System.Windows.Forms.Label()
        Me.StkLabel5 = New System.Windows.Forms.Label()
        Me.StkLabel4 = New System.Windows.Forms.Label()
        Me.StkLabel3 = New System.Windows.Forms.Label()
        Me.StkLabel2 = New System.Windows.Forms.Label()
        Me.StkLabel1 = New System.Windows.Forms.Label()
        Me.MainLabel = New System.Windows.Forms.Label()
        Me.SSSLabel = New System.Windows.Forms.Label()
        Me.versionLabel = New System.Windows.Forms.Label()
        Me.AddSymTBox = New System.Windows.Forms.TextBox()
        Me.SymbLab = New System.Windows.Forms.Label()
        Me.AddButton = New System.Windows.Forms.Button()
        Me.StkSecLab1 = New System.Windows.Forms.Label()
        Me.StkSecLab2 = New System.Windows.Forms.Label()
        Me.StkSecLab3 = New System.Windows.Forms.Label()
        Me.StkSecLab4 = New System.Windows.Forms.Label()
        Me.SecLab = New System.Windows.Forms.Label()
        Me.StkSecLab5 = New System.Windows.Forms.Label()
        Me.StkSecLab6 = New System.Windows.Forms.Label()
        Me.StkSecLab7 = New System.Windows.Forms.Label()
        Me.StkSecLab8 = New System.Windows.Forms.Label()
        Me.StkSecLab9 = New System.Windows.Forms.Label()
        Me.StkSecLab10 = New System.Windows.Forms.Label()
        Me.StkSecLab11 = New System.Windows.Forms.Label()
        Me.StkSecLab12 = New System.Windows.Forms.Label()
        Me.SectListBox = New System.Windows.Forms.ComboBox()
        Me.SuptLab = New System.Windows.Forms.Label()
        Me.DaysUD12 = New System.Windows.Forms.NumericUpDown()
        Me.DaysUD11 = New System.Windows.Forms.NumericUpDown()
        Me.DaysUD10 = New System.Windows.Forms.NumericUpDown()
        Me.DaysUD9 = New System.Windows.Forms.NumericUpDown()
        Me.DaysUD8 = New System.Windows.Forms.NumericUpDown()
        Me.DaysUD7 = New System.Windows.Forms.NumericUpDown()
        Me.DaysUD6 = New System.Windows.Forms.NumericUpDown()
        Me.DaysUD5 = New System.Windows.Forms.NumericUpDown()
        Me.DaysUD4 = New System.Windows.Forms.NumericUpDown()
        Me.DaysUD3 = New System.Windows.Forms.NumericUpDown()
        Me.DaysUD2 = New System.Windows.Forms.NumericUpDown()
        Me.DaysUD1 = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.EntryTBox12 = New System.Windows.Forms.TextBox()
        Me.EntryTBox11 = New System.Windows.Forms.TextBox()
        Me.EntryTBox10 = New System.Windows.Forms.TextBox()
        Me.EntryTBox9 = New System.Windows.Forms.TextBox()
        Me.EntryTBox8 = New System.Windows.Forms.TextBox()
        Me.EntryTBox7 = New System.Windows.Forms.TextBox()
        Me.EntryTBox6 = New System.Windows.Forms.TextBox()
        Me.EntryTBox5 = New System.Windows.Forms.TextBox()
        Me.EntryTBox4 = New System.Windows.Forms.TextBox()
        Me.EntryTBox3 = New System.Windows.Forms.TextBox()
        Me.EntryTBox2 = New System.Windows.Forms.TextBox()
        Me.EntryTBox1 = New System.Windows.Forms.TextBox()
        Me.EntryLab = New System.Windows.Forms.Label()
        Me.ExitTBox12 = New System.Windows.Forms.TextBox()
        Me.ExitTBox11 = New System.Windows.Forms.TextBox()
        Me.ExitTBox10 = New System.Windows.Forms.TextBox()
        Me.ExitTBox9 = New System.Windows.Forms.TextBox()
        Me.ExitTBox8 = New System.Windows.Forms.TextBox()
        Me.ExitTBox7 = New System.Windows.Forms.TextBox()
        Me.ExitTBox6 = New System.Windows.Forms.TextBox()
        Me.ExitTBox5 = New System.Windows.Forms.TextBox()
        Me.ExitTBox4 = New System.Windows.Forms.TextBox()
        Me.ExitTBox3 = New System.Windows.Forms.TextBox()
        Me.ExitTBox1 = New System.Windows.Forms.TextBox()
        Me.ExitLab = New System.Windows.Forms.Label()
        Me.SupTBox1 = New System.Windows.Forms.TextBox()
        Me.SupTBox2 = New System.Windows.Forms.TextBox()
        Me.SupTBox3 = New System.Windows.Forms.TextBox()
        Me.SupTBox4 = New System.Windows.Forms.TextBox()
        Me.SupTBox5 = New System.Windows.Forms.TextBox()
        Me.SupTBox6 = New System.Windows.Forms.TextBox()
        Me.SupTBox7 = New System.Windows.Forms.TextBox()
        Me.SupTBox8 = New System.Windows.Forms.TextBox()
        Me.SupTBox9 = New System.Windows.Forms.TextBox()
        Me.SupTBox10 = New System.Windows.Forms.TextBox()
        Me.SupTBox11 = New System.Windows.Forms.TextBox()
        Me.SupTBox12 = New System.Windows.Forms.TextBox()
        Me.ResTBox12 = New System.Windows.Forms.TextBox()
        Me.ResTBox11 = New System.Windows.Forms.TextBox()
        Me.ResTBox10 = New System.Windows.Forms.TextBox()
        Me.ResTBox9 = New System.Windows.Forms.TextBox()
        Me.ResTBox8 = New System.Windows.Forms.TextBox()
        Me.ResTBox7 = New System.Windows.Forms.TextBox()
        Me.ResTBox6 = New System.Windows.Forms.TextBox()
        Me.ResTBox5 = New System.Windows.Forms.TextBox()
        Me.ResTBox4 = New System.Windows.Forms.TextBox()
        Me.ResTBox3 = New System.Windows.Forms.TextBox()
        Me.ResTBox2 = New System.Windows.Forms.TextBox()
        Me.ResTBox1 = New System.Windows.Forms.TextBox()
        Me.EditButton = New System.Windows.Forms.Button()
        Me.DelButton = New System.Windows.Forms.Button()
        Me.SortButton = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.EdStkBox = New System.Windows.Forms.ComboBox()
        Me.EdStkLab = New System.Windows.Forms.Label()
        Me.colorbar1 = New System.Windows.Forms.Label()
        Me.colorbar2 = New System.Windows.Forms.Label()
        Me.colorbar3 = New System.Windows.Forms.Label()
        Me.colorbar4 = New System.Windows.Forms.Label()
        Me.colorbar5 = New System.Windows.Forms.Label()
        Me.BuyLab = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PatListBox = New System.Windows.Forms.ComboBox()
        Me.PatLab1 = New System.Windows.Forms.Label()
        Me.PLab1 = New System.Windows.Forms.Label()
        Me.PLab2 = New System.Windows.Forms.Label()
        Me.PatLab2 = New System.Windows.Forms.Label()
        Me.PLab3 = New System.Windows.Forms.Label()
        Me.PLab4 = New System.Windows.Forms.Label()
        Me.PLab5 = New System.Windows.Forms.Label()
        Me.PLab6 = New System.Windows.Forms.Label()
        Me.PLab7 = New System.Windows.Forms.Label()
        Me.PLab8 = New System.Windows.Forms.Label()
        Me.PLab9 = New System.Windows.Forms.Label()
        Me.PLab10 = New System.Windows.Forms.Label()
        Me.PLab11 = New System.Windows.Forms.Label()
        Me.PLab12 = New System.Windows.Forms.Label()
        Me.TLab1 = New System.Windows.Forms.Label()
        Me.TermLab1 = New System.Windows.Forms.Label()
        Me.TermLab2 = New System.Windows.Forms.Label()
        Me.TermListBox = New System.Windows.Forms.ComboBox()
        Me.TLab2 = New System.Windows.Forms.Label()
        Me.TLab3 = New System.Windows.Forms.Label()
        Me.TLab4 = New System.Windows.Forms.Label()
        Me.TLab5 = New System.Windows.Forms.Label()
        Me.TLab6 = New System.Windows.Forms.Label()
        Me.TLab7 = New System.Windows.Forms.Label()
        Me.TLab8 = New System.Windows.Forms.Label()
        Me.TLab9 = New System.Windows.Forms.Label()
        Me.TLab10 = New System.Windows.Forms.Label()
        Me.TLab11 = New System.Windows.Forms.Label()
        Me.TLab12 = New System.Windows.Forms.Label()
        Me.ExitTBox2 = New System.Windows.Forms.TextBox()
        Me.ORud1 = New System.Windows.Forms.NumericUpDown()
        Me.ShUD1 = New System.Windows.Forms.NumericUpDown()
        Me.BBud1 = New System.Windows.Forms.NumericUpDown()
        Me.MgrUD1 = New System.Windows.Forms.NumericUpDown()
        Me.ShLab = New System.Windows.Forms.Label()
        Me.ORlab = New System.Windows.Forms.Label()
        Me.BBlab = New System.Windows.Forms.Label()
        Me.MgrLab = New System.Windows.Forms.Label()
        Me.ORud2 = New System.Windows.Forms.NumericUpDown()
        Me.ORud3 = New System.Windows.Forms.NumericUpDown()
        Me.ORud4 = New System.Windows.Forms.NumericUpDown()
        Me.ORud5 = New System.Windows.Forms.NumericUpDown()
        Me.ORud6 = New System.Windows.Forms.NumericUpDown()
        Me.ShUD2 = New System.Windows.Forms.NumericUpDown()
        Me.ShUD3 = New System.Windows.Forms.NumericUpDown()
        Me.ShUD4 = New System.Windows.Forms.NumericUpDown()
        Me.ShUD5 = New System.Windows.Forms.NumericUpDown()
        Me.ShUD6 = New System.Windows.Forms.NumericUpDown()
        Me.BBud2 = New System.Windows.Forms.NumericUpDown()
        Me.BBud3 = New System.Windows.Forms.NumericUpDown()
        Me.BBud4 = New System.Windows.Forms.NumericUpDown()
        Me.BBud5 = New System.Windows.Forms.NumericUpDown()
        Me.BBud6 = New System.Windows.Forms.NumericUpDown()
        Me.MgrUD2 = New System.Windows.Forms.NumericUpDown()
        Me.MgrUD3 = New System.Windows.Forms.NumericUpDown()
        Me.MgrUD4 = New System.Windows.Forms.NumericUpDown()
        Me.MgrUD5 = New System.Windows.Forms.NumericUpDown()
        Me.MgrUD6 = New System.Windows.Forms.NumericUpDown()
        Me.Flab = New System.Windows.Forms.Label()
        Me.CycLab = New System.Windows.Forms.Label()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItemFile = New System.Windows.Forms.MenuItem()
        Me.MenuItemF1 = New System.Windows.Forms.MenuItem()
        Me.MenuItemF2 = New System.Windows.Forms.MenuItem()
        Me.MenuItemF3 = New System.Windows.Forms.MenuItem()
        Me.MenuItemHelp = New System.Windows.Forms.MenuItem()
        Me.MenuItemH1 = New System.Windows.Forms.MenuItem()
        Me.ORud7 = New System.Windows.Forms.NumericUpDown()
        Me.ORud8 = New System.Windows.Forms.NumericUpDown()
        Me.ORud9 = New System.Windows.Forms.NumericUpDown()
        Me.ORud10 = New System.Windows.Forms.NumericUpDown()
        Me.ORud11 = New System.Windows.Forms.NumericUpDown()
        Me.ORud12 = New System.Windows.Forms.NumericUpDown()
        Me.ShUD7 = New System.Windows.Forms.NumericUpDown()
        Me.ShUD8 = New System.Windows.Forms.NumericUpDown()
        Me.ShUD9 = New System.Windows.Forms.NumericUpDown()
        Me.ShUD10 = New System.Windows.Forms.NumericUpDown()
        Me.ShUD11 = New System.Windows.Forms.NumericUpDown()
        Me.ShUD12 = New System.Windows.Forms.NumericUpDown()
        Me.BBud7 = New System.Windows.Forms.NumericUpDown()
        Me.BBud8 = New System.Windows.Forms.NumericUpDown()
        Me.BBud9 = New System.Windows.Forms.NumericUpDown()
        Me.BBud10 = New System.Windows.Forms.NumericUpDown()
        Me.BBud11 = New System.Windows.Forms.NumericUpDown()
        Me.BBud12 = New System.Windows.Forms.NumericUpDown()
        Me.MgrUD7 = New System.Windows.Forms.NumericUpDown()
        Me.MgrUD8 = New System.Windows.Forms.NumericUpDown()
        Me.MgrUD9 = New System.Windows.Forms.NumericUpDown()
        Me.MgrUD10 = New System.Windows.Forms.NumericUpDown()
        Me.MgrUD11 = New System.Windows.Forms.NumericUpDown()
        Me.MgrUD12 = New System.Windows.Forms.NumericUpDown()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.DemoLab = New System.Windows.Forms.Label()
        Me.TMlab = New System.Windows.Forms.Label()
        Me.copyrt = New System.Windows.Forms.Label()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        CType(Me.LimitUD12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LimitUD11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LimitUD10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LimitUD9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LimitUD8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LimitUD7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LimitUD6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LimitUD5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LimitUD4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LimitUD3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LimitUD2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LimitUD1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DaysUD12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DaysUD11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DaysUD10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DaysUD9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DaysUD8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DaysUD7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DaysUD6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DaysUD5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DaysUD4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DaysUD3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DaysUD2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DaysUD1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ORud1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShUD1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BBud1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MgrUD1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ORud2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ORud3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ORud4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ORud5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ORud6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShUD2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShUD3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShUD4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShUD5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShUD6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BBud2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BBud3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BBud4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BBud5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BBud6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MgrUD2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MgrUD3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MgrUD4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MgrUD5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MgrUD6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ORud7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ORud8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ORud9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ORud10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ORud11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ORud12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShUD7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShUD8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShUD9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShUD10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShUD11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShUD12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BBud7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BBud8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BBud9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BBud10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BBud11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BBud12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MgrUD7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MgrUD8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MgrUD9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MgrUD10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MgrUD11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MgrUD12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LimitUD12
        '
        Me.LimitUD12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LimitUD12.Location = New System.Drawing.Point(584, 408)
        Me.LimitUD12.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.LimitUD12.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LimitUD12.Name = "LimitUD12"
        Me.LimitUD12.Size = New System.Drawing.Size(40, 22)
        Me.LimitUD12.TabIndex = 0
        Me.LimitUD12.TabStop = False
        Me.LimitUD12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LimitUD12.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LimitUD11
        '
        Me.LimitUD11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LimitUD11.Location = New System.Drawing.Point(584, 376)
        Me.LimitUD11.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.LimitUD11.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LimitUD11.Name = "LimitUD11"
        Me.LimitUD11.Size = New System.Drawing.Size(40, 22)
        Me.LimitUD11.TabIndex = 0
        Me.LimitUD11.TabStop = False
        Me.LimitUD11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LimitUD11.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LimitUD10
        '
        Me.LimitUD10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LimitUD10.Location = New System.Drawing.Point(584, 344)
        Me.LimitUD10.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.LimitUD10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LimitUD10.Name = "LimitUD10"
        Me.LimitUD10.Size = New System.Drawing.Size(40, 22)
        Me.LimitUD10.TabIndex = 0
        Me.LimitUD10.TabStop = False
        Me.LimitUD10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LimitUD10.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LimitUD9
        '
        Me.LimitUD9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LimitUD9.Location = New System.Drawing.Point(584, 312)
        Me.LimitUD9.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.LimitUD9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LimitUD9.Name = "LimitUD9"
        Me.LimitUD9.Size = New System.Drawing.Size(40, 22)
        Me.LimitUD9.TabIndex = 0
        Me.LimitUD9.TabStop = False
        Me.LimitUD9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LimitUD9.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LimitUD8
        '
        Me.LimitUD8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LimitUD8.Location = New System.Drawing.Point(584, 280)
        Me.LimitUD8.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.LimitUD8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LimitUD8.Name = "LimitUD8"
        Me.LimitUD8.Size = New System.Drawing.Size(40, 22)
        Me.LimitUD8.TabIndex = 0
        Me.LimitUD8.TabStop = False
        Me.LimitUD8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LimitUD8.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LimitUD7
        '
        Me.LimitUD7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LimitUD7.Location = New System.Drawing.Point(584, 248)
        Me.LimitUD7.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.LimitUD7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LimitUD7.Name = "LimitUD7"
        Me.LimitUD7.Size = New System.Drawing.Size(40, 22)
        Me.LimitUD7.TabIndex = 0
        Me.LimitUD7.TabStop = False
        Me.LimitUD7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LimitUD7.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LimitUD6
        '
        Me.LimitUD6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LimitUD6.Location = New System.Drawing.Point(584, 216)
        Me.LimitUD6.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.LimitUD6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LimitUD6.Name = "LimitUD6"
        Me.LimitUD6.Size = New System.Drawing.Size(40, 22)
        Me.LimitUD6.TabIndex = 0
        Me.LimitUD6.TabStop = False
        Me.LimitUD6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LimitUD6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LimitUD5
        '
        Me.LimitUD5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LimitUD5.Location = New System.Drawing.Point(584, 184)
        Me.LimitUD5.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.LimitUD5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LimitUD5.Name = "LimitUD5"
        Me.LimitUD5.Size = New System.Drawing.Size(40, 22)
        Me.LimitUD5.TabIndex = 0
        Me.LimitUD5.TabStop = False
        Me.LimitUD5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LimitUD5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LimitUD4
        '
        Me.LimitUD4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LimitUD4.Location = New System.Drawing.Point(584, 152)
        Me.LimitUD4.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.LimitUD4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LimitUD4.Name = "LimitUD4"
        Me.LimitUD4.Size = New System.Drawing.Size(40, 22)
        Me.LimitUD4.TabIndex = 0
        Me.LimitUD4.TabStop = False
        Me.LimitUD4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LimitUD4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LimitUD3
        '
        Me.LimitUD3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LimitUD3.Location = New System.Drawing.Point(584, 120)
        Me.LimitUD3.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.LimitUD3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LimitUD3.Name = "LimitUD3"
        Me.LimitUD3.Size = New System.Drawing.Size(40, 22)
        Me.LimitUD3.TabIndex = 0
        Me.LimitUD3.TabStop = False
        Me.LimitUD3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LimitUD3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TodayTBox12
        '
        Me.TodayTBox12.BackColor = System.Drawing.SystemColors.Info
        Me.TodayTBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TodayTBox12.Location = New System.Drawing.Point(304, 408)
        Me.TodayTBox12.Name = "TodayTBox12"
        Me.TodayTBox12.Size = New System.Drawing.Size(45, 22)
        Me.TodayTBox12.TabIndex = 113
        Me.TodayTBox12.Text = ""
        Me.TodayTBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TodayTBox11
        '
        Me.TodayTBox11.BackColor = System.Drawing.SystemColors.Info
        Me.TodayTBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TodayTBox11.Location = New System.Drawing.Point(304, 376)
        Me.TodayTBox11.Name = "TodayTBox11"
        Me.TodayTBox11.Size = New System.Drawing.Size(45, 22)
        Me.TodayTBox11.TabIndex = 103
        Me.TodayTBox11.Text = ""
        Me.TodayTBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TodayTBox10
        '
        Me.TodayTBox10.BackColor = System.Drawing.SystemColors.Info
        Me.TodayTBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TodayTBox10.Location = New System.Drawing.Point(304, 344)
        Me.TodayTBox10.Name = "TodayTBox10"
        Me.TodayTBox10.Size = New System.Drawing.Size(45, 22)
        Me.TodayTBox10.TabIndex = 93
        Me.TodayTBox10.Text = ""
        Me.TodayTBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TodayTBox9
        '
        Me.TodayTBox9.BackColor = System.Drawing.SystemColors.Info
        Me.TodayTBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TodayTBox9.Location = New System.Drawing.Point(304, 312)
        Me.TodayTBox9.Name = "TodayTBox9"
        Me.TodayTBox9.Size = New System.Drawing.Size(45, 22)
        Me.TodayTBox9.TabIndex = 83
        Me.TodayTBox9.Text = ""
        Me.TodayTBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TodayTBox8
        '
        Me.TodayTBox8.BackColor = System.Drawing.SystemColors.Info
        Me.TodayTBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TodayTBox8.Location = New System.Drawing.Point(304, 280)
        Me.TodayTBox8.Name = "TodayTBox8"
        Me.TodayTBox8.Size = New System.Drawing.Size(45, 22)
        Me.TodayTBox8.TabIndex = 73
        Me.TodayTBox8.Text = ""
        Me.TodayTBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TodayTBox7
        '
        Me.TodayTBox7.BackColor = System.Drawing.SystemColors.Info
        Me.TodayTBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TodayTBox7.Location = New System.Drawing.Point(304, 248)
        Me.TodayTBox7.Name = "TodayTBox7"
        Me.TodayTBox7.Size = New System.Drawing.Size(45, 22)
        Me.TodayTBox7.TabIndex = 63
        Me.TodayTBox7.Text = ""
        Me.TodayTBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TodayTBox6
        '
        Me.TodayTBox6.BackColor = System.Drawing.SystemColors.Info
        Me.TodayTBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TodayTBox6.Location = New System.Drawing.Point(304, 216)
        Me.TodayTBox6.Name = "TodayTBox6"
        Me.TodayTBox6.Size = New System.Drawing.Size(45, 22)
        Me.TodayTBox6.TabIndex = 53
        Me.TodayTBox6.Text = ""
        Me.TodayTBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TodayTBox5
        '
        Me.TodayTBox5.BackColor = System.Drawing.SystemColors.Info
        Me.TodayTBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TodayTBox5.Location = New System.Drawing.Point(304, 184)
        Me.TodayTBox5.Name = "TodayTBox5"
        Me.TodayTBox5.Size = New System.Drawing.Size(45, 22)
        Me.TodayTBox5.TabIndex = 43
        Me.TodayTBox5.Text = ""
        Me.TodayTBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TodayTBox4
        '
        Me.TodayTBox4.BackColor = System.Drawing.SystemColors.Info
        Me.TodayTBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TodayTBox4.Location = New System.Drawing.Point(304, 152)
        Me.TodayTBox4.Name = "TodayTBox4"
        Me.TodayTBox4.Size = New System.Drawing.Size(45, 22)
        Me.TodayTBox4.TabIndex = 33
        Me.TodayTBox4.Text = ""
        Me.TodayTBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TodayTBox3
        '
        Me.TodayTBox3.BackColor = System.Drawing.SystemColors.Info
        Me.TodayTBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TodayTBox3.Location = New System.Drawing.Point(304, 120)
        Me.TodayTBox3.Name = "TodayTBox3"
        Me.TodayTBox3.Size = New System.Drawing.Size(45, 22)
        Me.TodayTBox3.TabIndex = 23
        Me.TodayTBox3.Text = ""
        Me.TodayTBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LimitUD2
        '
        Me.LimitUD2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LimitUD2.Location = New System.Drawing.Point(584, 88)
        Me.LimitUD2.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.LimitUD2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LimitUD2.Name = "LimitUD2"
        Me.LimitUD2.Size = New System.Drawing.Size(40, 22)
        Me.LimitUD2.TabIndex = 0
        Me.LimitUD2.TabStop = False
        Me.LimitUD2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LimitUD2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TodayTBox2
        '
        Me.TodayTBox2.BackColor = System.Drawing.SystemColors.Info
        Me.TodayTBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TodayTBox2.Location = New System.Drawing.Point(304, 88)
        Me.TodayTBox2.Name = "TodayTBox2"
        Me.TodayTBox2.Size = New System.Drawing.Size(45, 22)
        Me.TodayTBox2.TabIndex = 13
        Me.TodayTBox2.Text = ""
        Me.TodayTBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Signal12
        '
        Me.Signal12.BackColor = System.Drawing.Color.White
        Me.Signal12.Enabled = False
        Me.Signal12.Location = New System.Drawing.Point(48, 408)
        Me.Signal12.Name = "Signal12"
        Me.Signal12.Size = New System.Drawing.Size(24, 20)
        Me.Signal12.TabIndex = 0
        Me.Signal12.Text = ""
        '
        'Signal11
        '
        Me.Signal11.BackColor = System.Drawing.Color.White
        Me.Signal11.Enabled = False
        Me.Signal11.Location = New System.Drawing.Point(48, 376)
        Me.Signal11.Name = "Signal11"
        Me.Signal11.Size = New System.Drawing.Size(24, 20)
        Me.Signal11.TabIndex = 0
        Me.Signal11.Text = ""
        '
        'Signal10
        '
        Me.Signal10.BackColor = System.Drawing.Color.White
        Me.Signal10.Enabled = False
        Me.Signal10.Location = New System.Drawing.Point(48, 344)
        Me.Signal10.Name = "Signal10"
        Me.Signal10.Size = New System.Drawing.Size(24, 20)
        Me.Signal10.TabIndex = 0
        Me.Signal10.Text = ""
        '
        'Signal9
        '
        Me.Signal9.BackColor = System.Drawing.Color.White
        Me.Signal9.Enabled = False
        Me.Signal9.Location = New System.Drawing.Point(48, 312)
        Me.Signal9.Name = "Signal9"
        Me.Signal9.Size = New System.Drawing.Size(24, 20)
        Me.Signal9.TabIndex = 0
        Me.Signal9.Text = ""
        '
        'Signal8
        '
        Me.Signal8.BackColor = System.Drawing.Color.White
        Me.Signal8.Enabled = False
        Me.Signal8.Location = New System.Drawing.Point(48, 280)
        Me.Signal8.Name = "Signal8"
        Me.Signal8.Size = New System.Drawing.Size(24, 20)
        Me.Signal8.TabIndex = 0
        Me.Signal8.Text = ""
        '
        'Signal7
        '
        Me.Signal7.BackColor = System.Drawing.Color.White
        Me.Signal7.Enabled = False
        Me.Signal7.Location = New System.Drawing.Point(48, 248)
        Me.Signal7.Name = "Signal7"
        Me.Signal7.Size = New System.Drawing.Size(24, 20)
        Me.Signal7.TabIndex = 0
        Me.Signal7.Text = ""
        '
        'Signal6
        '
        Me.Signal6.BackColor = System.Drawing.Color.White
        Me.Signal6.Enabled = False
        Me.Signal6.Location = New System.Drawing.Point(48, 216)
        Me.Signal6.Name = "Signal6"
        Me.Signal6.Size = New System.Drawing.Size(24, 20)
        Me.Signal6.TabIndex = 0
        Me.Signal6.Text = ""
        '
        'Signal5
        '
        Me.Signal5.BackColor = System.Drawing.Color.White
        Me.Signal5.Enabled = False
        Me.Signal5.Location = New System.Drawing.Point(48, 184)
        Me.Signal5.Name = "Signal5"
        Me.Signal5.Size = New System.Drawing.Size(24, 20)
        Me.Signal5.TabIndex = 0
        Me.Signal5.Text = ""
        '
        'Signal4
        '
        Me.Signal4.BackColor = System.Drawing.Color.White
        Me.Signal4.Enabled = False
        Me.Signal4.Location = New System.Drawing.Point(48, 152)
        Me.Signal4.Name = "Signal4"
        Me.Signal4.Size = New System.Drawing.Size(24, 20)
        Me.Signal4.TabIndex = 0
        Me.Signal4.Text = ""
        '
        'Signal3
        '
        Me.Signal3.BackColor = System.Drawing.Color.White
        Me.Signal3.Enabled = False
        Me.Signal3.Location = New System.Drawing.Point(48, 120)
        Me.Signal3.Name = "Signal3"
        Me.Signal3.Size = New System.Drawing.Size(24, 20)
        Me.Signal3.TabIndex = 0
        Me.Signal3.Text = ""
        '
        'Signal2
        '
        Me.Signal2.BackColor = System.Drawing.Color.White
        Me.Signal2.Enabled = False
        Me.Signal2.Location = New System.Drawing.Point(48, 88)
        Me.Signal2.Name = "Signal2"
        Me.Signal2.Size = New System.Drawing.Size(24, 20)
        Me.Signal2.TabIndex = 0
        Me.Signal2.Text = ""
        '
        'LimLab
        '
        Me.LimLab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LimLab.ForeColor = System.Drawing.Color.Black
        Me.LimLab.Location = New System.Drawing.Point(584, 32)
        Me.LimLab.Name = "LimLab"
        Me.LimLab.Size = New System.Drawing.Size(40, 16)
        Me.LimLab.TabIndex = 0
        Me.LimLab.Text = "Limit"
        Me.LimLab.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LimitUD1
        '
        Me.LimitUD1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LimitUD1.Location = New System.Drawing.Point(584, 56)
        Me.LimitUD1.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.LimitUD1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LimitUD1.Name = "LimitUD1"
        Me.LimitUD1.Size = New System.Drawing.Size(40, 22)
        Me.LimitUD1.TabIndex = 0
        Me.LimitUD1.TabStop = False
        Me.LimitUD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LimitUD1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'EnterBut
        '
        Me.EnterBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EnterBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnterBut.ForeColor = System.Drawing.Color.Teal
        Me.EnterBut.Location = New System.Drawing.Point(301, 440)
        Me.EnterBut.Name = "EnterBut"
        Me.EnterBut.Size = New System.Drawing.Size(56, 23)
        Me.EnterBut.TabIndex = 0
        Me.EnterBut.TabStop = False
        Me.EnterBut.Text = "ENTER"
        '
        'Signal1
        '
        Me.Signal1.BackColor = System.Drawing.Color.White
        Me.Signal1.Enabled = False
        Me.Signal1.Location = New System.Drawing.Point(48, 56)
        Me.Signal1.Name = "Signal1"
        Me.Signal1.Size = New System.Drawing.Size(24, 20)
        Me.Signal1.TabIndex = 0
        Me.Signal1.Text = ""
        '
        'TodayLab
        '
        Me.TodayLab.BackColor = System.Drawing.SystemColors.Info
        Me.TodayLab.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TodayLab.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TodayLab.Location = New System.Drawing.Point(300, 24)
        Me.TodayLab.Name = "TodayLab"
        Me.TodayLab.Size = New System.Drawing.Size(56, 24)
        Me.TodayLab.TabIndex = 0
        Me.TodayLab.Text = "Today"
        Me.TodayLab.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TodayTBox1
        '
        Me.TodayTBox1.BackColor = System.Drawing.SystemColors.Info
        Me.TodayTBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TodayTBox1.Location = New System.Drawing.Point(304, 56)
        Me.TodayTBox1.Name = "TodayTBox1"
        Me.TodayTBox1.Size = New System.Drawing.Size(45, 22)
        Me.TodayTBox1.TabIndex = 3
        Me.TodayTBox1.Text = "999.99"
        Me.TodayTBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DUDlab
        '
        Me.DUDlab.BackColor = System.Drawing.SystemColors.Control
        Me.DUDlab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DUDlab.ForeColor = System.Drawing.Color.Teal
        Me.DUDlab.Location = New System.Drawing.Point(536, 24)
        Me.DUDlab.Name = "DUDlab"
        Me.DUDlab.Size = New System.Drawing.Size(48, 32)
        Me.DUDlab.TabIndex = 0
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

#End Region

End Class
