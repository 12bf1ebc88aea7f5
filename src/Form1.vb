' Declares the main window as a partial Windows Forms class: its labels, numeric spinners,
' buttons, check box, panel, picture boxes, menus, and print and file dialogs as WithEvents
' fields, a block of private working variables, and the program's entry point. Main creates one
' Form1 and hands it to Application.Run, so the form's lifetime is the application's lifetime.
' Because the class is Partial, these declarations merge with every other Partial Form1 block into
' one type at compile time. Every field here is per-instance state that all of the form's instance
' methods can read and change, so the order in which those methods run decides what each sees.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' WithEvents lets any method of this class subscribe to one of these controls with a Handles
    ''' clause, and reassigning the field moves those handlers to the new object. Each field is
    ''' Nothing until something assigns it, so touching a control before that raises
    ''' NullReferenceException.
    ''' </summary>
    Friend WithEvents TomLab As System.Windows.Forms.Label
    Friend WithEvents PEyrLab As System.Windows.Forms.Label
    Friend WithEvents WkLab As System.Windows.Forms.Label
    Friend WithEvents MonLab As System.Windows.Forms.Label
    Friend WithEvents QtrLab As System.Windows.Forms.Label
    Friend WithEvents DayCycUD As System.Windows.Forms.NumericUpDown
    Friend WithEvents MFsign10 As System.Windows.Forms.Label
    Friend WithEvents DUDlab As System.Windows.Forms.Label
    Friend WithEvents MFsign5 As System.Windows.Forms.Label
    Friend WithEvents MFsign3 As System.Windows.Forms.Label
    Friend WithEvents CalValS As System.Windows.Forms.Label
    Friend WithEvents TechLabBK As System.Windows.Forms.Label
    Friend WithEvents SupportBK As System.Windows.Forms.NumericUpDown
    Friend WithEvents CalStrS As System.Windows.Forms.NumericUpDown
    Friend WithEvents SpDLab As System.Windows.Forms.Label
    Friend WithEvents CalLabS As System.Windows.Forms.Label
    Friend WithEvents CalValYd As System.Windows.Forms.NumericUpDown
    Friend WithEvents CalLabYd As System.Windows.Forms.Label
    Friend WithEvents VIXval As System.Windows.Forms.NumericUpDown
    Friend WithEvents VixLab As System.Windows.Forms.Label
    Friend WithEvents CurLevelBK As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents OMVPanel As System.Windows.Forms.Panel
    Friend WithEvents DoWLab As System.Windows.Forms.Label
    Friend WithEvents CalValMon As System.Windows.Forms.NumericUpDown
    Friend WithEvents CalLabMon As System.Windows.Forms.Label
    Friend WithEvents CalValD As System.Windows.Forms.Label
    Friend WithEvents CalValW As System.Windows.Forms.Label
    Friend WithEvents CalValM As System.Windows.Forms.Label
    Friend WithEvents CalValQ As System.Windows.Forms.Label
    Friend WithEvents LaunchLab As System.Windows.Forms.Label
    Friend WithEvents ResLab As System.Windows.Forms.Label
    Friend WithEvents CLevLab As System.Windows.Forms.Label
    Friend WithEvents CValLab As System.Windows.Forms.Label
    Friend WithEvents ResistBK As System.Windows.Forms.NumericUpDown
    Friend WithEvents StrLabTech As System.Windows.Forms.Label
    Friend WithEvents StrLabCal As System.Windows.Forms.Label
    Friend WithEvents TechValBK As System.Windows.Forms.Label
    Friend WithEvents TechWtB As System.Windows.Forms.NumericUpDown
    Friend WithEvents ValLabCal As System.Windows.Forms.Label
    Friend WithEvents SuptLab As System.Windows.Forms.Label
    Friend WithEvents ValLabMF As System.Windows.Forms.Label
    Friend WithEvents StrLabMF As System.Windows.Forms.Label
    Friend WithEvents OMVwtC As System.Windows.Forms.NumericUpDown
    Friend WithEvents OMVwtT As System.Windows.Forms.NumericUpDown
    Friend WithEvents OMVwtMF As System.Windows.Forms.NumericUpDown
    Friend WithEvents TechValS As System.Windows.Forms.Label
    Friend WithEvents TechValN As System.Windows.Forms.Label
    Friend WithEvents TechValD As System.Windows.Forms.Label
    Friend WithEvents CalStrQ As System.Windows.Forms.NumericUpDown
    Friend WithEvents TechValLabel As System.Windows.Forms.Label
    Friend WithEvents MSudD As System.Windows.Forms.NumericUpDown
    Friend WithEvents TechValue As System.Windows.Forms.Label
    Friend WithEvents TechWtS As System.Windows.Forms.NumericUpDown
    Friend WithEvents MSudN As System.Windows.Forms.NumericUpDown
    Friend WithEvents TechWtN As System.Windows.Forms.NumericUpDown
    Friend WithEvents MSudS As System.Windows.Forms.NumericUpDown
    Friend WithEvents TechWtD As System.Windows.Forms.NumericUpDown
    Friend WithEvents MenuItemHelp As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemFile As System.Windows.Forms.MenuItem
    Friend WithEvents OverValuLab As System.Windows.Forms.Label
    Friend WithEvents OverValue As System.Windows.Forms.Label
    Friend WithEvents RestButton As System.Windows.Forms.Button
    Friend WithEvents CycloLabel As System.Windows.Forms.Label
    Friend WithEvents StockTrkButn As System.Windows.Forms.Button
    Friend WithEvents SectorButn As System.Windows.Forms.Button
    Friend WithEvents CalLabQ As System.Windows.Forms.Label
    Friend WithEvents CalLabM As System.Windows.Forms.Label
    Friend WithEvents CalLabW As System.Windows.Forms.Label
    Friend WithEvents CalLabD As System.Windows.Forms.Label
    Friend WithEvents TechLabD As System.Windows.Forms.Label
    Friend WithEvents TechLabN As System.Windows.Forms.Label
    Friend WithEvents TechLabS As System.Windows.Forms.Label
    Friend WithEvents CalStrM As System.Windows.Forms.NumericUpDown
    Friend WithEvents CalStrW As System.Windows.Forms.NumericUpDown
    Friend WithEvents CalStrD As System.Windows.Forms.NumericUpDown
    Friend WithEvents CalValue As System.Windows.Forms.Label
    Friend WithEvents CalValLabel As System.Windows.Forms.Label
    Friend WithEvents ResistD As System.Windows.Forms.NumericUpDown
    Friend WithEvents ResistN As System.Windows.Forms.NumericUpDown
    Friend WithEvents ResistS As System.Windows.Forms.NumericUpDown
    Friend WithEvents CurLevelN As System.Windows.Forms.NumericUpDown
    Friend WithEvents CurLevelS As System.Windows.Forms.NumericUpDown
    Friend WithEvents CurLevelD As System.Windows.Forms.NumericUpDown
    Friend WithEvents SupportS As System.Windows.Forms.NumericUpDown
    Friend WithEvents SupportN As System.Windows.Forms.NumericUpDown
    Friend WithEvents SupportD As System.Windows.Forms.NumericUpDown
    Friend WithEvents MFsign8 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MFsign7 As System.Windows.Forms.Label
    Friend WithEvents MFsign6 As System.Windows.Forms.Label
    Friend WithEvents MFsign4 As System.Windows.Forms.Label
    Friend WithEvents MFsign9 As System.Windows.Forms.Label
    Friend WithEvents MFsign2 As System.Windows.Forms.Label
    Friend WithEvents MFsign1 As System.Windows.Forms.Label
    Friend WithEvents MktValue As System.Windows.Forms.Label
    Friend WithEvents MFLabel4 As System.Windows.Forms.Label
    Friend WithEvents MFLabel7 As System.Windows.Forms.Label
    Friend WithEvents MFLabel6 As System.Windows.Forms.Label
    Friend WithEvents MFLabel3 As System.Windows.Forms.Label
    Friend WithEvents MFLabel2 As System.Windows.Forms.Label
    Friend WithEvents MFLabel5 As System.Windows.Forms.Label
    Friend WithEvents MktVaLabel As System.Windows.Forms.Label
    Friend WithEvents TMlab As System.Windows.Forms.Label
    Friend WithEvents riskLabel As System.Windows.Forms.Label
    Friend WithEvents OMVlab2 As System.Windows.Forms.Label
    Friend WithEvents MFvalLab As System.Windows.Forms.Label
    Friend WithEvents CVlab As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CalVlab As System.Windows.Forms.Label
    Friend WithEvents MonLab2 As System.Windows.Forms.Label
    Friend WithEvents YDlab2 As System.Windows.Forms.Label
    Friend WithEvents dateLab As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DudLab2 As System.Windows.Forms.Label
    Friend WithEvents TVlab As System.Windows.Forms.Label
    Friend WithEvents MFlab As System.Windows.Forms.Label
    ''' <summary>
    ''' A PrintDocument does no drawing itself: output comes from its PrintPage event.
    ''' PrintDocument1 is declared WithEvents, so that event can be handled with a Handles clause in
    ''' this class.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents mfVal10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CaVlab As System.Windows.Forms.Label
    Friend WithEvents Vixlab2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuItemH3 As System.Windows.Forms.MenuItem
    Friend WithEvents mfVal9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents RevLab As System.Windows.Forms.Label
    Friend WithEvents modLab1 As System.Windows.Forms.Label
    Friend WithEvents modLab2 As System.Windows.Forms.Label
    Friend WithEvents MenuItemH2 As System.Windows.Forms.MenuItem
    Friend WithEvents mfVal8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TomVal As System.Windows.Forms.Label
    Friend WithEvents MktFLabel As System.Windows.Forms.Label
    Friend WithEvents MenuItemH1 As System.Windows.Forms.MenuItem
    Friend WithEvents mfVal7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents MFLabel1 As System.Windows.Forms.Label
    Friend WithEvents MFLabel8 As System.Windows.Forms.Label
    Friend WithEvents MFLabel9 As System.Windows.Forms.Label
    Friend WithEvents MenuItemF3 As System.Windows.Forms.MenuItem
    Friend WithEvents mfVal6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents MFLabel10 As System.Windows.Forms.Label
    Friend WithEvents mfStrgth1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents IntroBox As System.Windows.Forms.PictureBox
    Friend WithEvents MenuItemF2 As System.Windows.Forms.MenuItem
    Friend WithEvents mfVal5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents mfStrgth2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents copyrt As System.Windows.Forms.Label
    Friend WithEvents mfVal1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents MenuItemF1 As System.Windows.Forms.MenuItem
    Friend WithEvents mfVal4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents mfVal2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents versionLabel As System.Windows.Forms.Label
    Friend WithEvents mfStrgth3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents mfVal3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents mfStrgth4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DemoLab As System.Windows.Forms.Label
    Friend WithEvents mfStrgth5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents mfStrgth10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents mfStrgth6 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' OpenFileDialog and SaveFileDialog return DialogResult.OK from ShowDialog only when the user
    ''' confirms. FileName holds the chosen path only after that result is checked.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents mfStrgth7 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' MainMenu and MenuItem are the older Windows Forms menu classes. A MainMenu shows only once
    ''' it is assigned to the form's Menu property, and each MenuItem raises Click through its
    ''' WithEvents field.
    ''' </summary>
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents mfStrgth9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents mfStrgth8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#End Region

#Region "Module Global variable declarations"

    ''' <summary>
    ''' Dim at class level makes these Private instance fields, not locals, so a value left by one
    ''' method is still there when another method runs. Byte holds 0 to 255. With Visual Basic's
    ''' default overflow checking, 255 + 1 throws OverflowException rather than wrapping to 0, so a
    ''' Byte loop counter cannot run past 255.
    ''' </summary>
    Dim i, j, k, l, m, n As Byte
    ''' <summary>
    ''' Int16 holds -32768 to 32767. Assigning a larger result, for example 200 * 200 = 40000,
    ''' throws OverflowException under default checking.
    ''' </summary>
    Dim w, x, y, z As Int16
    ''' <summary>
    ''' Single keeps about seven significant digits. A sum such as 0.1 + 0.2 is not exactly 0.3, so
    ''' equality tests on these fields can fail where a tolerance would not.
    ''' </summary>
    Dim ss, tt, uu, vv, ww, xx, yy, zz As Single
    Dim tmpstr, xstr, ystr, zstr As String
    Dim cond1, cond2 As Boolean
    Dim cc As Boolean
    Dim ccx As Boolean
    Dim pos, neg, pos2, neg2, tf As Boolean
    Dim sign As Int16
    Dim tun1 As Single
    ''' <summary>
    ''' Object-typed fields are late bound. Member calls on them are resolved at run time and fail
    ''' then, not at compile time, if the object lacks the member.
    ''' </summary>
    Dim vobj, wobj, xobj, yobj, zobj As Object
    ''' <summary>
    ''' Color is a structure, so copying one of these fields copies the value. A default Color is
    ''' Color.Empty, not black.
    ''' </summary>
    Dim xcolor, tcolor As Color
    Dim Qtr As Byte
    Dim mnth As Byte
    Dim wk As Byte
    Dim day31 As Byte
    Dim Hday As Byte
    Dim Hdate As Byte
    Dim b4aft As Byte
    Dim yr, mondy, yday As Int16
    ''' <summary>
    ''' StreamReader comes from System.IO, the namespace imported at the top. A reader kept in a
    ''' field holds its file open until it is closed or disposed, so another attempt to open the
    ''' same file may fail while it is held.
    ''' </summary>
    Dim Streamxx As StreamReader
    Dim Loadfile As String
    Dim Printfile As String
    Dim PEyr, PIyr, MonHol As Boolean
    ''' <summary>
    ''' Short is the same type as Int16, so specval has the same -32768 to 32767 range as the Int16
    ''' fields.
    ''' </summary>
    Dim specval As Short 'holiday values
    Dim opx As Single
    Dim opxstr As String
    Dim MFindex As Byte
    Dim MFselected As String
    Dim Q1st As Int16
    ''' <summary>
    ''' NumericUpDown.Value is Decimal. Storing it in one of these Int16 fields converts with
    ''' banker's rounding, so 2.5 becomes 2 and 3.5 becomes 4, and it throws OverflowException
    ''' outside the Int16 range.
    ''' </summary>
    Dim MarketVal, OverVal, CalVal, TechVal As Int16
    Dim TValD, TValN, TValS, TValB As Int16
    ''' <summary>
    ''' Unlike the Int16 fields above, these Single fields keep fractional results. Dividing 7 by 2
    ''' into one of them stores 3.5, while the same value put into an Int16 field would round to 4.
    ''' </summary>
    Dim Qval, Mval, Wval, Dval, MDval, YDval As Single
    Dim daysUD As Int16 'Days up or down this year
    Dim tomv As Int16
    Dim mktmod As Int16
    Dim sent As Byte 'sentiment
    Dim Qchk As Byte 'Quarter check for calendar
    Dim sentx As Int16
    'Day cycle values

#End Region

    ''' <summary>
    ''' Being Shared, Main can serve as the process entry point without an instance. STAThread puts
    ''' the UI thread in a single-threaded COM apartment, which the common file and print dialogs
    ''' need; without it, ShowDialog on them can throw ThreadStateException. Application.Run shows
    ''' the new form, pumps its messages, and returns only when that form closes. After that Main
    ''' ends and the process exits.
    ''' </summary>
    <STAThread()> Public Shared Sub Main()
        Application.Run(New Form1)
    End Sub

End Class
