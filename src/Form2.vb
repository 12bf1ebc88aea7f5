' Defines a Windows Forms form that holds a public nine-colour palette, a version string, and a
' set of shared fields of simple types. It also declares the form's menu, dialogs, print objects,
' labels, text boxes, numeric up-downs, button and picture box. The constructor runs the base Form
' constructor, then InitializeComponent. Dispose releases the components container before handing
' off to the base class.
Imports System.IO
Imports System.Drawing.Drawing2D

Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Public, so other code can read or replace the version text on any instance.
    ''' </summary>
    Public Version As String = "Version Release 1.0"
    ''' <summary>
    ''' Starts False, and nothing in this class sets it.
    ''' </summary>
    Dim DEMO As Boolean = False

    ''' <summary>
    ''' Nine entries, indexed 0 to 8, running from White at 0 through greens, yellow and pinks to
    ''' Red at 7 and Black at 8. Any index above 8 throws IndexOutOfRangeException.
    ''' </summary>
    Public syscolor() As System.Drawing.Color = {Color.White, Color.DarkGreen, _
    Color.LimeGreen, Color.LightGreen, _
    Color.LightGoldenrodYellow, Color.MistyRose, Color.Salmon, Color.Red, Color.Black}

    ''' <summary>
    ''' Short is 16-bit, so these hold -32768 to 32767, and each starts at 0.
    ''' </summary>
    Private w, x, y, z As Short
    ''' <summary>
    ''' String fields start as Nothing, not as an empty string.
    ''' </summary>
    Private xstr, tmpstr As String
    ''' <summary>
    ''' Color is a structure, so until assigned these hold Color.Empty.
    ''' </summary>
    Private xcolor, tcolor As System.Drawing.Color
    ''' <summary>
    ''' Object fields start as Nothing, and tf starts False.
    ''' </summary>
    Private xobj, yobj, zobj As Object
    Private tf As Boolean
    Private Loadfile As String

    Dim filehead As String = "TELRENEX File/Form 2"
    ''' <summary>
    ''' A VB array bound of 15 gives 16 slots, indices 0 through 15, each initially Nothing.
    ''' </summary>
    Dim Secname(15) As String
    ''' <summary>
    ''' Byte is unsigned, with range 0 to 255.
    ''' </summary>
    Dim fudge As Byte = 0

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Disposes the container only on an explicit dispose call and when it exists. The base call
    ''' runs in both cases, so Form cleanup happens even during finalization.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events through Handles clauses. MainMenu
    ''' and MenuItem are the older Windows Forms menu classes.
    ''' </summary>
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Color2 As System.Windows.Forms.TextBox
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents SecLabel11 As System.Windows.Forms.Label
    Friend WithEvents Color1 As System.Windows.Forms.TextBox
    Friend WithEvents LimitUD1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Color15 As System.Windows.Forms.TextBox
    Friend WithEvents today15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Dud15 As System.Windows.Forms.TextBox
    Friend WithEvents Color3 As System.Windows.Forms.TextBox
    Friend WithEvents RegButton As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents today3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LimitUD2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DemoLab As System.Windows.Forms.Label
    Friend WithEvents Dud2 As System.Windows.Forms.TextBox
    Friend WithEvents today2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Color12 As System.Windows.Forms.TextBox
    Friend WithEvents Color11 As System.Windows.Forms.TextBox
    Friend WithEvents copyrt As System.Windows.Forms.Label
    Friend WithEvents Color10 As System.Windows.Forms.TextBox
    Friend WithEvents Color9 As System.Windows.Forms.TextBox
    Friend WithEvents Color8 As System.Windows.Forms.TextBox
    Friend WithEvents MenuItemF1 As System.Windows.Forms.MenuItem
    Friend WithEvents Color7 As System.Windows.Forms.TextBox
    Friend WithEvents Color6 As System.Windows.Forms.TextBox
    Friend WithEvents SecLabel10 As System.Windows.Forms.Label
    Friend WithEvents SecLabel9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents SecLabel13 As System.Windows.Forms.Label
    Friend WithEvents Dud1 As System.Windows.Forms.TextBox
    Friend WithEvents MenuItemF2 As System.Windows.Forms.MenuItem
    Friend WithEvents SecLabel7 As System.Windows.Forms.Label
    Friend WithEvents Color5 As System.Windows.Forms.TextBox
    Friend WithEvents MenuItemF3 As System.Windows.Forms.MenuItem
    Friend WithEvents SecLabel14 As System.Windows.Forms.Label
    Friend WithEvents MenuItemHelp As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemH1 As System.Windows.Forms.MenuItem
    Friend WithEvents SecLabel6 As System.Windows.Forms.Label
    Friend WithEvents today1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents MenuItemFile As System.Windows.Forms.MenuItem
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents SecLabel5 As System.Windows.Forms.Label
    Friend WithEvents SecLabel4 As System.Windows.Forms.Label
    Friend WithEvents TMlab As System.Windows.Forms.Label
    Friend WithEvents CycloLabel As System.Windows.Forms.Label
    Friend WithEvents SecLabel3 As System.Windows.Forms.Label
    Friend WithEvents SecLabel1 As System.Windows.Forms.Label
    Friend WithEvents LimitUD15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SecLabel2 As System.Windows.Forms.Label
    Friend WithEvents Color4 As System.Windows.Forms.TextBox
    Friend WithEvents RSud15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SecLabel8 As System.Windows.Forms.Label

#End Region


End Class
