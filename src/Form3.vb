' Declares the fields of a Windows Forms window: rows of numbered text boxes, NumericUpDown
' spinners and labels, a MainMenu with File and Help items, print, open and save dialog
' components, and a set of scratch counters, strings, flags and colors. The constructor runs the
' base Form constructor and then InitializeComponent, and code that reads a control field must
' come after that call. Every field starts as Nothing, False, zero or Color.Empty. Version, DEMO
' and syscolor are Public, so code outside the form can read and change them. The other variables
' are private instance fields that all code in the class shares.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declaring the controls WithEvents lets methods in this class use Handles clauses on them.
    ''' Assigning a new object to one of these fields moves its handlers from the old object to the
    ''' new one, so a replaced control keeps its handlers without AddHandler.
    ''' </summary>
    Friend WithEvents MenuItemHelp As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemFile As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal kept between Minimum and Maximum. Assigning a value outside
    ''' that range throws ArgumentOutOfRangeException, so a computed number must be clamped before
    ''' it is written. With the default range of 0 to 100, writing 150 throws instead of capping.
    ''' </summary>
    Friend WithEvents MgrUD12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents MgrUD11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents MgrUD10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents MgrUD9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents MgrUD8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TodayTBox12 As System.Windows.Forms.TextBox
    Friend WithEvents StkLabel3 As System.Windows.Forms.Label
    Friend WithEvents StkLabel2 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TextBox holds only text, and an empty box gives an empty string. Val turns that into 0,
    ''' but CSng or CInt throws InvalidCastException, so the conversion chosen decides what a blank
    ''' entry does.
    ''' </summary>
    Friend WithEvents EntryTBox1 As System.Windows.Forms.TextBox
    Friend WithEvents MgrUD7 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' The MgrUD, BBud, ShUD and ORud sets run from 7 to 12. The EntryTBox, ResTBox, SupTBox,
    ''' LimitUD, DaysUD, Signal, TodayTBox, StkLabel and StkSecLab sets run from 1 to 12. They are
    ''' separate fields, not arrays, so code that works through them by number must name each field
    ''' or build its own array, and must stay inside the range the sets share.
    ''' </summary>
    Friend WithEvents BBud12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents BBud11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents EntryTBox2 As System.Windows.Forms.TextBox
    Friend WithEvents BBud10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents BBud9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents BBud8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents BBud7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ShUD12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ShUD11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents StkLabel4 As System.Windows.Forms.Label
    Friend WithEvents ShUD10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ShUD9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents StkLabel1 As System.Windows.Forms.Label
    Friend WithEvents ShUD8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ShUD7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ORud12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ORud11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ORud10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ORud9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ORud8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ORud7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CycLab As System.Windows.Forms.Label
    Friend WithEvents StkLabel5 As System.Windows.Forms.Label
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents EntryTBox3 As System.Windows.Forms.TextBox
    Friend WithEvents StkLabel6 As System.Windows.Forms.Label
    Friend WithEvents EntryTBox4 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents EntryTBox5 As System.Windows.Forms.TextBox
    Friend WithEvents SymbLab As System.Windows.Forms.Label
    Friend WithEvents StkLabel7 As System.Windows.Forms.Label
    Friend WithEvents EntryTBox6 As System.Windows.Forms.TextBox
    Friend WithEvents StkSecLab1 As System.Windows.Forms.Label
    Friend WithEvents EntryTBox7 As System.Windows.Forms.TextBox
    Friend WithEvents EntryTBox8 As System.Windows.Forms.TextBox
    Friend WithEvents StkLabel8 As System.Windows.Forms.Label
    Friend WithEvents EntryTBox9 As System.Windows.Forms.TextBox
    Friend WithEvents StkSecLab2 As System.Windows.Forms.Label
    Friend WithEvents StkLabel9 As System.Windows.Forms.Label
    Friend WithEvents StkSecLab3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents StkLabel10 As System.Windows.Forms.Label
    Friend WithEvents EntryTBox10 As System.Windows.Forms.TextBox
    Friend WithEvents EntryTBox11 As System.Windows.Forms.TextBox
    Friend WithEvents StkLabel11 As System.Windows.Forms.Label
    Friend WithEvents EntryTBox12 As System.Windows.Forms.TextBox
    Friend WithEvents StkSecLab4 As System.Windows.Forms.Label
    Friend WithEvents EntryLab As System.Windows.Forms.Label
    ''' <summary>
    ''' After Print is called, PrintDocument raises PrintPage once per page. It keeps raising it
    ''' while the handler sets HasMorePages to True, so a handler that never sets it back to False
    ''' keeps printing pages.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents StkLabel12 As System.Windows.Forms.Label
    Friend WithEvents TodayLab As System.Windows.Forms.Label
    Friend WithEvents MenuItemH1 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' SelectedIndex is -1 when nothing is chosen. Copying that into a Byte field such as edix
    ''' throws OverflowException, so check the index before storing it. SectListBox behaves the same
    ''' way.
    ''' </summary>
    Friend WithEvents EdStkBox As System.Windows.Forms.ComboBox
    Friend WithEvents MenuItemF3 As System.Windows.Forms.MenuItem
    Friend WithEvents SSSLabel As System.Windows.Forms.Label
    Friend WithEvents SectListBox As System.Windows.Forms.ComboBox
    Friend WithEvents SecLab As System.Windows.Forms.Label
    Friend WithEvents MenuItemF2 As System.Windows.Forms.MenuItem
    Friend WithEvents MainLabel As System.Windows.Forms.Label
    Friend WithEvents MenuItemF1 As System.Windows.Forms.MenuItem
    Friend WithEvents EnterBut As System.Windows.Forms.Button
    Friend WithEvents StkSecLab12 As System.Windows.Forms.Label
    Friend WithEvents Signal1 As System.Windows.Forms.TextBox
    Friend WithEvents Signal2 As System.Windows.Forms.TextBox
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents Signal3 As System.Windows.Forms.TextBox
    Friend WithEvents LimitUD1 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' SaveFileDialog1 and OpenFileDialog1 only give a usable FileName when ShowDialog returns
    ''' DialogResult.OK. On Cancel, the previous or empty name is left in place.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Signal4 As System.Windows.Forms.TextBox
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents Signal5 As System.Windows.Forms.TextBox
    Friend WithEvents TMlab As System.Windows.Forms.Label
    Friend WithEvents AddSymTBox As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Signal6 As System.Windows.Forms.TextBox
    Friend WithEvents Signal7 As System.Windows.Forms.TextBox
    Friend WithEvents DemoLab As System.Windows.Forms.Label
    Friend WithEvents Signal8 As System.Windows.Forms.TextBox
    Friend WithEvents Signal9 As System.Windows.Forms.TextBox
    Friend WithEvents versionLabel As System.Windows.Forms.Label
    Friend WithEvents Signal10 As System.Windows.Forms.TextBox
    Friend WithEvents Signal11 As System.Windows.Forms.TextBox
    Friend WithEvents copyrt As System.Windows.Forms.Label
    Friend WithEvents Signal12 As System.Windows.Forms.TextBox
    Friend WithEvents TodayTBox10 As System.Windows.Forms.TextBox
    Friend WithEvents StkSecLab5 As System.Windows.Forms.Label
    Friend WithEvents ResTBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ResTBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TodayTBox9 As System.Windows.Forms.TextBox
    Friend WithEvents ResTBox3 As System.Windows.Forms.TextBox
    Friend WithEvents ResTBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TodayTBox8 As System.Windows.Forms.TextBox
    Friend WithEvents ResTBox5 As System.Windows.Forms.TextBox
    Friend WithEvents ResTBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TodayTBox7 As System.Windows.Forms.TextBox
    Friend WithEvents ResTBox7 As System.Windows.Forms.TextBox
    Friend WithEvents ResTBox8 As System.Windows.Forms.TextBox
    Friend WithEvents StkSecLab6 As System.Windows.Forms.Label
    Friend WithEvents ResTBox9 As System.Windows.Forms.TextBox
    Friend WithEvents StkSecLab11 As System.Windows.Forms.Label
    Friend WithEvents ResTBox10 As System.Windows.Forms.TextBox
    Friend WithEvents ResTBox11 As System.Windows.Forms.TextBox
    Friend WithEvents ResTBox12 As System.Windows.Forms.TextBox
    Friend WithEvents SortButton As System.Windows.Forms.Button
    Friend WithEvents TodayTBox6 As System.Windows.Forms.TextBox
    Friend WithEvents DelButton As System.Windows.Forms.Button
    Friend WithEvents EditButton As System.Windows.Forms.Button
    Friend WithEvents SupTBox12 As System.Windows.Forms.TextBox
    Friend WithEvents LimitUD12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TodayTBox5 As System.Windows.Forms.TextBox
    Friend WithEvents SupTBox11 As System.Windows.Forms.TextBox
    Friend WithEvents LimitUD11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SupTBox10 As System.Windows.Forms.TextBox
    Friend WithEvents StkSecLab7 As System.Windows.Forms.Label
    Friend WithEvents LimitUD10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TodayTBox4 As System.Windows.Forms.TextBox
    Friend WithEvents SupTBox9 As System.Windows.Forms.TextBox
    Friend WithEvents LimitUD9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TodayTBox3 As System.Windows.Forms.TextBox
    Friend WithEvents SupTBox8 As System.Windows.Forms.TextBox
    Friend WithEvents LimitUD8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TodayTBox2 As System.Windows.Forms.TextBox
    Friend WithEvents SupTBox7 As System.Windows.Forms.TextBox
    Friend WithEvents LimitUD7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SupTBox6 As System.Windows.Forms.TextBox
    Friend WithEvents LimitUD6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TodayTBox1 As System.Windows.Forms.TextBox
    Friend WithEvents SupTBox5 As System.Windows.Forms.TextBox
    Friend WithEvents LimitUD5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SuptLab As System.Windows.Forms.Label
    Friend WithEvents StkSecLab8 As System.Windows.Forms.Label
    Friend WithEvents SupTBox4 As System.Windows.Forms.TextBox
    Friend WithEvents ExitTBox12 As System.Windows.Forms.TextBox
    Friend WithEvents LimitUD4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SupTBox3 As System.Windows.Forms.TextBox
    Friend WithEvents ExitTBox11 As System.Windows.Forms.TextBox
    Friend WithEvents LimitUD3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SupTBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ExitTBox10 As System.Windows.Forms.TextBox
    Friend WithEvents SupTBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DaysUD1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DaysUD2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DaysUD3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DaysUD4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DaysUD5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DaysUD6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents StkSecLab9 As System.Windows.Forms.Label
    Friend WithEvents DaysUD7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DaysUD8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DaysUD9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DaysUD10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DaysUD11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DaysUD12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ExitTBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ExitTBox3 As System.Windows.Forms.TextBox
    Friend WithEvents ExitTBox4 As System.Windows.Forms.TextBox
    Friend WithEvents ExitTBox5 As System.Windows.Forms.TextBox
    Friend WithEvents ExitTBox6 As System.Windows.Forms.TextBox
    Friend WithEvents ExitTBox7 As System.Windows.Forms.TextBox
    Friend WithEvents StkSecLab10 As System.Windows.Forms.Label
    Friend WithEvents ExitTBox8 As System.Windows.Forms.TextBox
    Friend WithEvents ExitTBox9 As System.Windows.Forms.TextBox
    Friend WithEvents LimitUD2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TodayTBox11 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' These are Public, so other code can set them before the form is shown. Until then Version is
    ''' Nothing and DEMO is False.
    ''' </summary>
    Public Version As String
    Public DEMO As Boolean
    ''' <summary>
    ''' Declared without bounds, so this array is Nothing until it is assigned or ReDim'd. Indexing
    ''' it before that throws NullReferenceException. The same holds for term, pat and patcolix.
    ''' </summary>
    Public syscolor() As System.Drawing.Color
    Dim term() As String
    Dim pat() As String
    Dim patcolix() As Byte
    ''' <summary>
    ''' A Byte holds 0 to 255, and VB checks integer overflow by default. A loop such as For i = 0
    ''' To 255 ends by stepping i to 256, which throws, and so does subtracting 1 from 0. As
    ''' instance fields these counters keep their values between calls and are shared by every
    ''' method, so a method that calls another using the same counter finds it changed.
    ''' </summary>
    Dim stkidx, stknum, edix, ix, pix, stkmax, i, j, k As Byte
    ''' <summary>
    ''' Int16 holds -32768 to 32767, and multiplying two Int16 values gives an Int16. So x = 200 and
    ''' y = 200 make x * y equal 40000, which throws OverflowException unless one side is widened
    ''' first.
    ''' </summary>
    Dim v, w, x, y, z As Int16
    ''' <summary>
    ''' Single keeps about seven significant digits, so 123456.78 is stored as about 123456.8.
    ''' Comparing computed Single values with = can fail for this reason. xprc, yprc and zprc behave
    ''' the same way.
    ''' </summary>
    Dim vv, ww, xx, yy, zz As Single
    ''' <summary>
    ''' These strings start as Nothing. Joining one with &amp; treats it as empty, but calling a
    ''' method such as Length or Trim on it throws NullReferenceException until a value is assigned.
    ''' </summary>
    Dim wstr, xstr, ystr, zstr As String
    ''' <summary>
    ''' Object fields can hold any type, and a number stored in one is boxed. Reading it back into a
    ''' typed field needs a conversion, which throws if the stored value has an incompatible type.
    ''' </summary>
    Dim vobj, wobj, xobj, yobj As Object
    Dim zobj, wobj2, xobj2, yobj2, zobj2 As Object
    Dim xprc, yprc, zprc As Single
    ''' <summary>
    ''' These flags start False. A flag set during one event stays set for later events until code
    ''' clears it.
    ''' </summary>
    Private err1, err2, edit, delet, cond1, cond2 As Boolean
    ''' <summary>
    ''' These colors start as Color.Empty, whose alpha is zero, so drawing with one shows nothing
    ''' until a real color is assigned.
    ''' </summary>
    Private xcolor, tcolor, pcolor As System.Drawing.Color
    Private Loadfile, filehead As String
    ''' <summary>
    ''' This container is Nothing until one is assigned. Adding a component to it before then throws
    ''' NullReferenceException.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' The base Form constructor runs first, then InitializeComponent. Statements that set initial
    ''' control values or text must go after InitializeComponent, because the WithEvents fields hold
    ''' Nothing until a value is assigned. Handles-clause handlers attach only at that assignment.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        InitializeComponent()
    End Sub

#End Region
End Class
