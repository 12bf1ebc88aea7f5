Imports System.IO
Imports System.Math


Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ' main form for the stock market model
    ' Form 1.vb [Form1]    started 2/1/09
    '   change log: started 2/1/09

    Public syscolor() As Drawing.Color = New Drawing.Color() {Color.White, Color.DarkGreen, Color.LimeGreen, _
            Color.LightGreen, Color.LightGoldenrodYellow, Color.MistyRose, Color.Salmon, Color.Red, _
            Color.DarkRed, Color.Black}

    ''' <summary>
    ''' The base constructor runs first, and InitializeComponent must run before any control field
    ''' below is used; until then they are all Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' This is Nothing when the designer created no components that need disposing, so the
            ' test prevents a null reference.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' This runs whether or not disposing is true, so the base form always releases its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Public Version As String = "Version 1.1"
    Public DEMO As Boolean = True
    Public DEBUG As Boolean = False
    Public INIT As Boolean = False '  flag set true when form passively initialized (forms loaded, dates set, etc), 
    '                               used to credit cash on first day of run only
    Public ccisn As Boolean = False '   useful for (temporary) version changes stored to disk
    ''' <summary>
    ''' Index 1 is Mon through 7 is Sun. DayOfWeek numbers Sunday as 0, so a DayOfWeek value used
    ''' directly would land Sunday on the blank slot.
    ''' </summary>
    Public dow() As String = New String() {"", "Mon", "Tue", "Wed", "Thu", "Fri", "Sat", "Sun"}
    ''' <summary>
    ''' Indexed by month number 1 to 12; slot 0 is only a placeholder.
    ''' </summary>
    Public Mons() As String = New String() {"0", "Jan", "Feb", "Mar", "Apr", "May", "Jun", "Jul", "Aug", "Sep", "Oct", "Nov", "Dec"}
    ''' <summary>
    ''' Holiday names occupy slots 1 to 11, and Hval uses the same indexes for each holiday's
    ''' adjustment.
    ''' </summary>
    Public Hnam() As String = New String() {"", "NYrs", "MLK Day", "Pres' Day", _
            "Good Fri", "Easter", "Mem Day", "4th of July", "Labor Day", "Thxgiving", "Xmas", "NY Eve"}
    ' special day factors for future expectations
    Public day7 As Integer = 1
    ''' <summary>
    ''' Each step adds less than the one before, so the total stops growing. For example, index 1 to
    ''' 2 adds 0.8, 4 to 5 adds 0.5, and 9 to 10 adds 0.
    ''' </summary>
    Public dimshar() As Single = New Single() {0.0, 1.0, 1.8, 2.5, 3.1, 3.6, 4.0, 4.3, 4.5, 4.6, 4.6}

    Public filehead As String = "DRJ File/Form 1"
    ''' <summary>
    ''' Each support array holds three ascending levels at indexes 0 to 2. Values must stay within
    ''' Short, which tops out at 32767.
    ''' </summary>
    Public DJ() As Short = New Short() {0, 500, 1000}
    Public NAS() As Short = New Short() {600, 800, 1000}
    Public SP() As Short = New Short() {850, 900, 950}
    Public BK() As Short = New Short() {20, 35, 50}
    '   days off/not trading - pos for bank open/markets closed, neg for both closed, zero regular
    '   specDcodes: 0=none, 1=day before, 2=1st day of, 3=last(open) day of, 4=wkend before, 5=wkend after
    '   6=expiration Thrusday, 7=expire Fri or Mon previous week if Thr not trading day
    '       8=triple-witch, 9=Thsday TW falls on, or Mon after if Sat or Sun
    Public specD() As String = New String() {"none", "Day before ", "Day of ", "Day after ", "Wkend before ", _
         "Wkend after ", "Expire day", "Expire->Mon after", "Triple Witch", "Tpl Witch->Mon"}

    ''' <summary>
    ''' The factor arrays share indexes 1 to 10, and slot 0 is unused. Strength runs from 10 down to
    ''' 1, so factor 1 weighs most.
    ''' </summary>
    Public MFStrgth() As Short = New Short() {0, 10, 9, 8, 7, 6, 5, 4, 3, 2, 1}
    ''' <summary>
    ''' Slot 0 is 0, so any product taken with it is also 0.
    ''' </summary>
    Public MFsign() As Short = New Short() {0, -1, -1, -1, 1, 1, 1, 1, 1, 1, -1} '   sign of % chng in factor, MFsign(i) =-1 then MFStrgth(i) reversed
    Public MFrev As Boolean = False
    Public MForgsign As Short = -1 '  original sign, eq +1, before inversion
    ''' <summary>
    ''' MFname(10) declares 11 elements, 0 to 10, which matches the other factor arrays.
    ''' </summary>
    Public MFname(10) As String
    Public MFval() As Short = New Short() {0, 50, 50, 50, 50, 50, 50, 50, 50, 50, 50} ' %chng in factor
    Public Hval() As Short = New Short() {0, 5, 1, 2, 3, 3, 2, -1, 2, 3, 4, 5}
    ' day of week adjustment to index (hypothetical)
    Public DOWval() As Short = New Short() {2, 1, -2, -2, -1, -2, -2, -2, -1, 1, -1, 0, 1, 2, 0, -1, -2, 0, -2, -2, -2, -1, 0, 0, 1, 1, 1, 2}
    ''' <summary>
    ''' There are 13 entries, so this is indexed by month 1 to 12 like Mons, with slot 0 set to 0.
    ''' </summary>
    Public DOW2008() As Short = New Short() {0, -39, -36, -4, 63, -31, -98, -1, 16, -30, -137, -38, -3}
    ' monthly adjustment
    Public Monvals() As Short = New Short() {0, 75, 135, 185, 225, 260}
    ' these are years 1, 3, 5, 7,  and 9 - these adjustments to be similar to actual when 
    '   treated as one algorithm within a program: Change log 01/19/2009
    ' QE set to +3 for 21 months starting QEstart day (Dec 11, 2008) until 
    '   program changed Feb 1, 2010: QEstart to QEstart + 605
    '   after Feb 1, 2010 QE = -1 for 2 months and then QE factor removed
    Public QEval() As Short = New Short() {0, 3, -1, 1}
    Public PIval As Short = -2
    'technical factor (direction during year sets these factors)
    ' algorithm used for tech uses only MFsign, not tech.  This also give effect of a long
    ' term moving average using key indicators.
    Public TechF() As Boolean = New Boolean() {False, False, False, False}
    Public VIX_init As Integer = 25   '  starting value for volatitity index
    ' the following are used in daily index calculation of movement: daily adj factors
    '   these weight the variability for that day and biases for the day
    Public dayCyc1() As Single = New Single() {0.0, -0.75, 0.35, 0.15, -0.25, -0.45}
    '   these are less weighted adjustments for most days
    Public dayCyc2() As Single = New Single() {0.5, 0.75, 1.25, 0.75, 0.35, -0.25}
    '   daily bias adjustments
    Public dayBias() As Single = New Single() {0.0, 2.0, -1.5, 1.0, -2.0, 0.0}
    'monday factors, three, none after opex, and day = first mon of quarter
    Public dayMon1() As Single = New Single() {0.0, 1.0, 1.7, 1.95, 2.25, 2.5}
    ''' <summary>
    ''' The daily adjustment arrays each hold six entries, so valid indexes run from 0 to 5.
    ''' </summary>
    Public dayMon2() As Single = New Single() {0.0, 1.0, -0.8, 0.65, -1.0, 0.35}

End Class
