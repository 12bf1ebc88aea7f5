' Runs the main form's startup and scoring. It reads today's date, seeds the index level controls,
' and builds four scores: a market-factor score, a calendar score, a technical score per index,
' and an overall weighted blend. Methods pass values through shared form-level fields (x, y, z, w,
' xx, sign, ww, xcolor, tcolor) rather than return values, so call order matters: for example, x,
' y and z must be set before Calc_wxyz runs. CalcOverVal does nothing until Form1_Load sets INIT,
' so partial results are not shown during startup. Small helpers map scores to syscolor entries
' and show message boxes that set the cc flag.
Option Explicit On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Order matters here: the date fields must be set before InitCal, and INIT is raised only
    ''' after the market, calendar and all four technical scores exist.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '*** INITIALIZATION

        copyrt.Text = "Copyright(c) 2007-10"

        DemoLab.Visible = DEMO

        ' The intro box starts on top with its labels in intro positions; IntroBox_Click later
        ' moves them to their working spots.
        IntroBox.BringToFront()
        IntroBox.Location = New System.Drawing.Point(72, 40)
        versionLabel.Text = Version
        versionLabel.BringToFront()
        copyrt.BringToFront()
        DemoLab.BringToFront()

        IntroBox_Init()

        ' In each seed array, element 0 is support, 1 is the current level and 2 is resistance,
        ' matching what CalcTechVal reads back.
        SupportD.Value = DJ(0)
        CurLevelD.Value = DJ(1)
        ResistD.Value = DJ(2)

        SupportN.Value = NAS(0)
        CurLevelN.Value = NAS(1)
        ResistN.Value = NAS(2)

        SupportS.Value = SP(0)
        CurLevelS.Value = SP(1)
        ResistS.Value = SP(2)

        SupportBK.Value = BK(0)
        CurLevelBK.Value = BK(1)
        ResistBK.Value = BK(2)

        ' The fields are zeroed first so the Catch block can tell which of them were read before a
        ' failure.
        mnth = 0 : day31 = 0 : day7 = 0 : yr = 0

        Try
            mnth = Month(Today)
            day31 = Day(Today)
            ' Weekday with Sunday first gives Sunday = 1 and Monday = 2, so this remaps to Monday
            ' = 1 through Sunday = 7; for example, Wednesday's 4 becomes 3.
            day7 = Weekday(Today, FirstDayOfWeek.Sunday)
            If day7 < 2 Then
                day7 = 7
            Else
                day7 = day7 - 1
            End If

            ' Clamps day7 into 0..7; it is later used as the index into dow and into calcDay.
            limra0(day7, 7)

            yr = CShort(Year(Today))
        Catch
            ' Each field that is still 0 falls back to 1, or to a fixed year, so InitCal can index
            ' Mons and dow without failing.
            If mnth = 0 Then
                mnth = 1
                If day31 = 0 Then day31 = 1
            End If
            If day7 = 0 Then
                day7 = 1
                If yr = 0 Then yr = 2010
            End If
            dateLab.Text = "<<date error>>"
        End Try

        ' PEyr is set when the year divides by 4 and PIyr for the year after; both steer the
        ' calendar formulas in InitCal and calcQtr.
        PEyr = ((yr Mod 4) = 0)
        PIyr = ((yr Mod 4) = 1)

        '*** default settings for user settable variables, etc.
        '*Note: Must set these on the form itself first, to avoid triggering an
        '      OnValueChange event (e.g. via CalcOverVal)

        RestButton.Text = "Initialized"

        VIXval.Value = VIX_init

        MFrev = False

        '*** variable initialization

        CalcMktVal()

        ' InitCal relies on mnth, day31, day7 and PEyr, which are all set above.
        InitCal()

        ' CalcOverVal, called inside each CalcTechVal, returns at once here because INIT is still
        ' False.
        For i = 1 To 4
            CalcTechVal(i)
        Next i

        INIT = True

        '*** call to CalcOverVal() (while INIT is True) occurs here:
        CalcOverVal()

    End Sub

    Private Sub IntroBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IntroBox.Click

        IntroBox.Visible = False
        versionLabel.Location = New System.Drawing.Point(160, 8)
        versionLabel.ForeColor = Color.DarkGray
        copyrt.Location = New System.Drawing.Point(192, 496)
        DemoLab.Location = New System.Drawing.Point(264, 0)

    End Sub

    Private Sub IntroBox_Init()

        IntroBox.Visible = True
        versionLabel.Location = New System.Drawing.Point(296, 320)
        versionLabel.ForeColor = Color.DarkRed
        copyrt.Location = New System.Drawing.Point(210, 360)
        copyrt.Visible = True
        DemoLab.Location = New System.Drawing.Point(315, 286)

    End Sub

    Private Sub SectorButn_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SectorButn.Click

        '*** starts up the sector interface form (Form2)

        Dim DGuide As New Form2

        ' Each click creates a new, independent modeless window; earlier instances stay open.
        DGuide.Show()

    End Sub

    Private Sub StockTrkButn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StockTrkButn.Click

        '*** starts up the Stock Tracker form (Form3)

        Dim STracker As New Form3

        STracker.Show()

    End Sub

    ''' <summary>
    ''' A positive num gives syscolor(1), zero gives syscolor(9) and a negative value gives
    ''' syscolor(8); obj is late-bound, so any control with ForeColor works.
    ''' </summary>
    Private Sub TextColor(ByVal num As Short, ByRef obj As Object)

        '*** sets the forecolor of object obj (add a statement(variable xcolor) for other fonts foreground colors here)

        If num > 0 Then
            xcolor = syscolor(1)
        ElseIf num = 0 Then
            xcolor = syscolor(9)
        Else
            xcolor = syscolor(8)
        End If

        obj.ForeColor = xcolor

    End Sub

    Private Sub BkColor(ByVal xy As Short, ByRef obj As Object)

        '*** sets the backcolor and forecolor of object obj (if applicable)

        tcolor = syscolor(8)

        ' Seven bands map the score onto syscolor(7) down to syscolor(1); for example, xy = 5
        ' falls in 4 To 7 and gives syscolor(2). Only scores above 7 switch the text to
        ' syscolor(0).
        Select Case xy
            Case Is < -7
                xcolor = syscolor(7)
            Case -7 To -4
                xcolor = syscolor(6)
            Case -3 To -1
                xcolor = syscolor(5)
            Case 0
                xcolor = syscolor(4)
            Case 1 To 3
                xcolor = syscolor(3)
            Case 4 To 7
                xcolor = syscolor(2)
            Case Is > 7
                xcolor = syscolor(1)
                tcolor = syscolor(0)
        End Select

        obj.BackColor = xcolor
        obj.ForeColor = tcolor

    End Sub

    Private Sub Map100Color(ByVal xy As Short)

        '*** sets the global variables xcolor and tcolor

        tcolor = syscolor(8)

        ' Maps a 0..100 score into y = -3..3, for example 50 gives y = 0 and 90 gives y = 3. Only
        ' xcolor and tcolor are set; no control is touched.
        Select Case xy
            Case Is < 15
                y = -3
            Case 15 To 29
                y = -2
            Case 30 To 40
                y = -1
            Case 41 To 59
                y = 0
            Case 60 To 70
                y = 1
            Case 71 To 85
                y = 2
            Case Is > 85
                y = 3
                tcolor = syscolor(0)
        End Select

        ' 4 - y turns y = -3..3 into palette index 7..1, the same order BkColor uses.
        xcolor = syscolor(4 - y)

    End Sub

    Private Sub map5color(ByVal xy As Short, ByRef obj As Object)

        '*** sets the backcolor of object obj (if applicable)

        tcolor = syscolor(8)

        ' The same scheme as Map100Color on a -5..+5 scale, for example -3 gives y = -2 and
        ' syscolor(6). It also paints obj.
        Select Case xy
            Case Is < -4
                y = -3
            Case -4 To -3
                y = -2
            Case -2 To -1
                y = -1
            Case 0
                y = 0
            Case 1 To 2
                y = 1
            Case 3 To 4
                y = 2
            Case Is > 4
                y = 3
                tcolor = syscolor(0)
        End Select

        xcolor = syscolor(4 - y)

        obj.BackColor = xcolor
        obj.ForeColor = tcolor

    End Sub

    Private Sub Map1color(ByRef obj As Object)

        ' Only the sign of obj.Value matters: negative gives syscolor(6), zero gives syscolor(4)
        ' and positive gives syscolor(2).
        Select Case obj.Value
            Case Is < 0
                k = 6
            Case 0
                k = 4
            Case Is > 0
                k = 2
        End Select

        obj.BackColor = syscolor(k)

    End Sub

    ''' <summary>
    ''' Clamps dd in place to [-x, x]; for example, dd = 5 with x = 1 becomes 1 and dd = -3 becomes
    ''' -1.
    ''' </summary>
    Private Sub limra(ByRef dd As Short, ByVal x As Byte)

        '*** assure symmetry radius is in |x|

        If dd < -x Then
            dd = -x
        ElseIf dd > x Then
            dd = x
        End If

    End Sub

    ''' <summary>
    ''' Clamps dd in place to [0, x], so negative input becomes 0.
    ''' </summary>
    Private Sub limra0(ByRef dd As Short, ByVal x As Byte)

        '*** assure symmetry radius is in |x|, with x>0

        If dd < 0 Then
            dd = 0
        ElseIf dd > x Then
            dd = x
        End If

    End Sub

    ''' <summary>
    ''' Writes the result back through ByRef and leaves -1, 0 or 1 in the shared sign field.
    ''' </summary>
    Private Sub absin(ByRef dd As Short)

        '*** takes the absolute value of dd, and sets sign to the sign of dd.

        If dd < 0 Then
            dd = -dd
            sign = -1
        ElseIf dd = 0 Then
            sign = 0
        Else
            sign = 1
        End If

    End Sub

    ''' <summary>
    ''' Example: a = 2 and n = 3 give (2 + 3) / (2 * 4) = 0.625, and a = -2 gives -0.625. It also
    ''' overwrites the shared sign field.
    ''' </summary>
    Private Sub dimsh(ByVal a As Short, ByVal n As Short)

        '*** calculates the shrink value and returns output in ww global variable
        '*** does not change a or n

        If a = 0 Or n = 0 Then
            ww = 0
        Else
            If a < 0 Then
                a = -a
                sign = -1
            Else
                sign = 1
            End If
            ww = (sign * (a + n)) / (a * (n + 1))
        End If

    End Sub

    ''' <summary>
    ''' Closes file number 1 and clears cc, so callers can test cc after a file operation.
    ''' </summary>
    Private Sub filerr(ByVal msg As String)

        MsgBox(msg, 0, "File Error!")
        FileClose(1)
        cc = False

    End Sub

    Private Sub Falert(ByVal msg As String)

        MsgBox(msg, 0, "File Alert!")
        cc = False

    End Sub

    Private Sub Palert(ByVal msg As String)

        MsgBox(msg, 0, "Program Alert!")
        cc = False

    End Sub

    Private Sub prterr(ByVal msg As String)

        MsgBox(msg, 0, "Print Error!")
        cc = False

    End Sub

    ''' <summary>
    ''' Of these message helpers, only this one sets cc to True.
    ''' </summary>
    Private Sub actperf(ByVal msg As String)

        MsgBox(msg, 0, "Action Performed")
        cc = True

    End Sub

    Private Sub actden(ByVal msg As String)

        MsgBox(msg, 0, "Action Denied!")
        cc = False

    End Sub

    ''' <summary>
    ''' Unlike the other message helpers, this one leaves cc unchanged.
    ''' </summary>
    Private Sub dialert(ByVal msg As String)

        MsgBox(msg, 0, "diagnostic")

    End Sub

    Private Sub RestButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestButton.Click

        '*** resets the default market factor (MF) settings

        Call MF_def()

    End Sub

    ''' <summary>
    ''' Factor strengths run from 10 for factor 1 down to 1 for factor 10. A value of 50 is neutral
    ''' because CalcMktVal subtracts 50, so the restored market score is 0.
    ''' </summary>
    Private Sub MF_def()

        '***  defaults for MF selections saved here

        For i = 1 To 10
            MFStrgth(i) = CShort(11 - i)
            MFval(i) = 50
        Next i

        VIXval.Value = VIX_init

        MFrev = False

        ' MF_set copies the arrays into the controls; CalcMktVal then refreshes the market score
        ' and the overall score.
        MF_set()

        tmpstr = "Defaults Restored"

        RestButton.Text = tmpstr

        CalcMktVal()

        MsgBox(tmpstr, 0, "Action Performed")

    End Sub

    ''' <summary>
    ''' Pushes the MFStrgth and MFval arrays and the MFrev flag onto the matching controls; the sign
    ''' label shows "+" in dark green when MFrev is set and "-" in dark red otherwise.
    ''' </summary>
    Private Sub MF_set()

        mfStrgth1.Value = MFStrgth(1) : mfVal1.Value = MFval(1)
        mfStrgth2.Value = MFStrgth(2) : mfVal2.Value = MFval(2)
        mfStrgth3.Value = MFStrgth(3) : mfVal3.Value = MFval(3)
        mfStrgth4.Value = MFStrgth(4) : mfVal4.Value = MFval(4)
        mfStrgth5.Value = MFStrgth(5) : mfVal5.Value = MFval(5)
        mfStrgth6.Value = MFStrgth(6) : mfVal6.Value = MFval(6)
        mfStrgth7.Value = MFStrgth(7) : mfVal7.Value = MFval(7)
        mfStrgth8.Value = MFStrgth(8) : mfVal8.Value = MFval(8)
        mfStrgth9.Value = MFStrgth(9) : mfVal9.Value = MFval(9)
        mfStrgth10.Value = MFStrgth(10) : mfVal10.Value = MFval(10)

        If MFrev Then
            CheckBox1.CheckState = CheckState.Checked
            xstr = "+"
            tcolor = Color.DarkGreen
        Else
            CheckBox1.CheckState = CheckState.Unchecked
            xstr = "-"
            tcolor = Color.DarkRed
        End If

        MFsign2.Text = xstr
        MFsign2.ForeColor = tcolor

    End Sub

    ''' <summary>
    ''' A weighted average of the three component scores. Example: MarketVal 20, CalVal -10 and
    ''' TechVal 40 with weights 1, 1 and 2 give 90 / 4 = 22.5, which CShort rounds to even as 22.
    ''' </summary>
    Private Sub CalcOverVal()

        If INIT Then
            x = CShort(OMVwtMF.Value + OMVwtC.Value + OMVwtT.Value)
            ' With all weights at zero the result is 0.
            If x = 0 Then
                OverVal = 0
            Else
                OverVal = CShort((MarketVal * OMVwtMF.Value + CalVal * OMVwtC.Value + TechVal * OMVwtT.Value))
                OverVal = CShort(OverVal / x)
            End If
            OverValue.Text = CStr(OverVal)
            TextColor(OverVal, OverValue)
        End If

    End Sub

    Private Sub OMVwtMF_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OMVwtMF.ValueChanged

        CalcOverVal()

    End Sub

    Private Sub OMVwtT_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OMVwtT.ValueChanged

        CalcOverVal()

    End Sub

    Private Sub OMVwtC_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OMVwtC.ValueChanged

        CalcOverVal()

    End Sub

    ''' <summary>
    ''' Each factor adds sign × strength × (value - 50). Example: factor 1 with sign +1, strength 10
    ''' and value 60 adds 100, and 100 / 10 gives 10 if the others are neutral.
    ''' </summary>
    Private Sub CalcMktVal()

        '*** calculates the OVERALL MARKET value of MktValue (-100 <= MktValue <= +100) to display INSTANTLY given UPDATES of DMFs.
        MarketVal = 0
        For i = 1 To 10
            MarketVal = CShort(MarketVal + MFsign(i) * MFStrgth(i) * (MFval(i) - 50))
        Next i
        MarketVal = CShort(MarketVal / 10)
        MktValue.Text = CStr(MarketVal)
        TextColor(MarketVal, MktValue)
        CalcOverVal()

    End Sub

    ''' <summary>
    ''' Loads the chosen index's support, current and resistance into the shared x, y and z fields,
    ''' scores it with Calc_wxyz, then recomputes the weighted technical average and the overall
    ''' score.
    ''' </summary>
    Private Sub CalcTechVal(ByVal num As Byte)

        'x is Support level
        'y is Current level
        'z is Resistance level

        Select Case num
            Case 1
                x = CShort(SupportD.Value)
                y = CShort(CurLevelD.Value)
                z = CShort(ResistD.Value)

                w = CShort(MSudD.Value)
                ' The MSud control value is passed as kval; Calc_wxyz adds 1000 times it to the
                ' levels when measuring percent distances.
                Calc_wxyz("DOW", w, 0)
                TValD = w
                TechValD.Text = CStr(w)
                TextColor(TValD, TechValD)
            Case 2
                x = CShort(SupportN.Value)
                y = CShort(CurLevelN.Value)
                z = CShort(ResistN.Value)

                w = CShort(MSudN.Value)
                Calc_wxyz("NASDAQ", w, 1)
                TValN = w
                TechValN.Text = CStr(w)
                TextColor(TValN, TechValN)
            Case 3
                x = CShort(SupportS.Value)
                y = CShort(CurLevelS.Value)
                z = CShort(ResistS.Value)

                w = CShort(MSudS.Value)
                Calc_wxyz("S&P", w, 2)
                TValS = w
                TechValS.Text = CStr(w)
                TextColor(TValS, TechValS)
            Case 4
                x = CShort(SupportBK.Value)
                y = CShort(CurLevelBK.Value)
                z = CShort(ResistBK.Value)

                ' BKX has no such control, so its levels are used without an offset.
                w = 0
                Calc_wxyz("BKX", w, 3)
                TValB = w
                TechValBK.Text = CStr(w)
                TextColor(TValB, TechValBK)
        End Select

        ' x is reused here as the weight total, which overwrites the support level loaded above.
        x = CShort(TechWtD.Value + TechWtN.Value + TechWtS.Value + TechWtB.Value)

        If x = 0 Then
            TechVal = 0
        Else
            ' TValD, TValN, TValS and TValB keep the last score of each index, so rescoring one
            ' index still averages in the other three.
            TechVal = CShort(TechWtD.Value * TValD + TechWtN.Value * TValN + TechWtS.Value * TValS + TechWtB.Value * TValB)
            TechVal = CShort(TechVal / x)
        End If
        TechValue.Text = CStr(TechVal)

        TextColor(TechVal, TechValue)

        CalcOverVal()

    End Sub

    ''' <summary>
    ''' The result goes to the shared w field, and the kval argument is ignored except as the offset
    ''' source. TechF(idx) remembers that an alert was already shown, so the alert box appears once
    ''' per excursion.
    ''' </summary>
    Private Sub Calc_wxyz(ByVal id As Object, ByVal kval As Object, ByVal idx As Object)

        '*** calculates the technical value w from support x, current level y and resistance z,
        '    and alerts once when the index moves outside the support/resistance range

        If z <= x Then
            w = 0
        Else
            Dim v, vp, vm As Short
            Dim c As Short
            c = z - x
            xx = 1000 * kval
            ' Hitting support exactly scores +100 and resistance exactly scores -100; neither
            ' resets the alert flag.
            Select Case y
                Case x
                    w = 100
                Case z
                    w = -100
                Case Is > z
                    v = CShort(xx + z)
                    ' vp and vm are the 5% and 10% marks above the offset resistance, rounded to
                    ' Short.
                    vp = CShort(v * 1.05)
                    vm = CShort(v * 1.1)
                    If xx + y >= vm Then
                        ' At 10% above resistance this gives 30, falling to 0 at 20% above; the
                        ' branch below goes from 70 at 5% to 30 at 10%.
                        w = CShort(30 - 30 * ((y - z) / (0.1 * (xx + z)) - 1))
                        tmpstr = " >=10%"
                    ElseIf xx + y >= vp Then
                        w = CShort(70 - 40 * ((y - z) / (0.05 * (xx + z)) - 1))
                        tmpstr = " >=5%"
                    Else
                        ' Example with no offset: z = 200 and y = 205 give -100 + 100 × 5 / 10 =
                        ' -50.
                        w = CShort(-100 + 100 * (y - z) / (0.05 * (xx + z)))
                        tmpstr = " <5%"
                    End If
                    If Not TechF(idx) Then
                        MsgBox(id & " is" & tmpstr & " ABOVE Resistance", 0, "ALERT!")
                    End If
                    TechF(idx) = True
                Case Is < x
                    ' Mirror image of the case above: the 5% and 10% marks lie below the offset
                    ' support, and the scores flip sign.
                    v = CShort(xx + x)
                    vp = CShort(v * 0.95)
                    vm = CShort(v * 0.9)
                    If xx + y <= vm Then
                        w = CShort(-30 + 30 * ((x - y) / (0.1 * (xx + x)) - 1))
                        tmpstr = " >=10%"
                    ElseIf xx + y <= vp Then
                        w = CShort(-70 + 40 * ((x - y) / (0.05 * (xx + x)) - 1))
                        tmpstr = " >=5%"
                    Else
                        w = CShort(100 - 100 * (x - y) / (0.05 * (xx + x)))
                        tmpstr = " <5%"
                    End If
                    If Not TechF(idx) Then
                        MsgBox(id & " is" & tmpstr & " BELOW Support", 0, "ALERT!")
                    End If
                    TechF(idx) = True
                Case Else
                    ' A linear scale from +100 at support to -100 at resistance; for example, x =
                    ' 100, z = 200 and y = 150 give 0. Only this case re-arms the alert.
                    w = CShort(100 - (y - x) / c * 200)
                    TechF(idx) = False
            End Select
        End If

    End Sub


    ''' <summary>
    ''' Builds the month, week and quarter calendar components and labels, then calls SpecDay and
    ''' CalcCalVal.
    ''' </summary>
    Private Sub InitCal()
        '*** Calendar initializations
        '***  calculates the date at the top of each page Calendar

        If PEyr Then
            PEyrLab.Visible = True
        Else
            PEyrLab.Visible = False
        End If
        ' A date error shown by Form1_Load stays, rather than the defaulted date.
        If dateLab.Text <> "<<date error>>" Then dateLab.Text = Mons(mnth) & " " & CStr(day31) & ", " & CStr(yr)

        ' calcQtr runs first; xx is reset below, and x and z are reused afterward.
        calcQtr()

        ' With k = 2, z = 2 and n = 3, a PEyr month becomes (2 × base ± c / 2) / 3 for the month's
        ' constant c.
        z = 2
        k = 2

        n = CByte(k + 1)

        yy = 15.1

        ' Example for January: the base is (122 / 15.1 + 7) / 2 ≈ 7.54; in a PEyr it becomes
        ' (15.08 - 0.5) / 3 ≈ 4.86.
        Select Case mnth
            Case 1
                xx = ((122 / yy) + 7) / 2
                If PEyr Then
                    xx = ((k * xx) - 1 / z) / n
                End If
            Case 2
                xx = ((-13 / yy) + 5) / 2
                If PEyr Then
                    xx = ((k * xx) - 2 / z) / n
                End If
            Case 3
                xx = ((89 / yy) + 2) / 2
                If PEyr Then
                    xx = ((k * xx) + 6 / z) / n
                End If
            Case 4
                xx = ((137 / yy) + 2) / 2
                If PEyr Then
                    xx = ((k * xx) - 6 / z) / n
                End If
            Case 5
                xx = ((39 / yy) + 2) / 2
                If PEyr Then
                    xx = ((k * xx) - 7 / z) / n
                End If
            Case 6
                xx = ((-10 / yy) - 2) / 2
                If PEyr Then
                    xx = ((k * xx) + 3 / z) / n
                End If
            Case 7
                xx = ((34 / yy) - 8) / 2
                If PEyr Then
                    xx = ((k * xx) + 2 / z) / n
                End If
            Case 8
                xx = ((25 / yy) - 6) / 2
                If PEyr Then
                    xx = ((k * xx) + 10 / z) / n
                End If
            Case 9
                xx = ((-78 / yy) - 7) / 2
                If PEyr Then
                    xx = ((k * xx) + 1 / z) / n
                End If
            Case 10
                xx = ((104 / yy) - 8) / 2
                If PEyr Then
                    xx = ((k * xx) + 0 / z) / n
                End If
            Case 11
                xx = ((151 / yy) + 4) / 2
                If PEyr Then
                    xx = ((k * xx) + 10 / z) / n
                End If
            Case 12
                xx = ((148 / yy) + 8) / 2
                If PEyr Then
                    xx = ((k * xx) + 4 / z) / n
                End If
        End Select

        ' 0.2 × DOW2008(mnth) / 20 is the same as DOW2008(mnth) / 100, blended with 80% of the
        ' month base.
        Mval = 0.8 * xx + 0.2 * DOW2008(mnth) / 20
        x = CShort(Mval)
        BkColor(x, CalValM)
        CalValM.Text = CStr(x)

        MonLab.Text = Mons(mnth)

        '*** given day31, calculates wk
        Select Case day31
            ' Days 1-7 are week 1, 8-14 week 2, 15-21 week 3, 22-28 week 4 and 29-31 week 5.
            Case 1, 2, 3, 4, 5, 6, 7
                wk = 1
            Case 8, 9, 10, 11, 12, 13, 14
                wk = 2
            Case 15, 16, 17, 18, 19, 20, 21
                wk = 3
            Case 22, 23, 24, 25, 26, 27, 28
                wk = 4
            Case 29, 30, 31
                wk = 5
        End Select

        Select Case wk
            Case 1
                xx = 5
            Case 2
                xx = 2.5
            Case 3
                xx = 1.6
            Case 4, 5
                xx = 1
        End Select

        Wval = xx
        ' Wval keeps the fraction, but the displayed value is rounded: 2.5 rounds to even as 2,
        ' and 1.6 rounds to 2.
        x = CShort(xx)
        BkColor(x, CalValW)
        CalValW.Text = CStr(x)

        WkLab.Text = "W" & CStr(wk)
        ' dow is indexed with the Monday = 1 numbering set in Form1_Load.
        DoWLab.Text = dow(day7)

        ' CalcCalVal comes last so it can use Mval, Wval and Qval, which are all set by now.
        SpecDay()

        CalcCalVal()

    End Sub

    ''' <summary>
    ''' Sets Qtr from mnth and a base score, halving a shifted base in PEyr years; the result goes
    ''' to Qval and the CalValQ display.
    ''' </summary>
    Private Sub calcQtr()

        xx = 0
        Qtr = 0

        Select Case mnth
            Case 1, 2, 3
                Qtr = 1
                xx = 5
                If PEyr Then
                    xx = (xx - 1) / 2
                End If
            Case 4, 5, 6
                Qtr = 2
                xx = 2
                If PEyr Then
                    xx = (xx - 7) / 2
                End If
            Case 7, 8, 9
                Qtr = 3
                xx = -6
                If PEyr Then
                    xx = (xx + 4) / 2
                End If
            Case 10, 11, 12
                Qtr = 4
                xx = 7
                If PEyr Then
                    xx = (xx + 6) / 2
                End If
        End Select

        ' Example: for Q2 in a PEyr, xx = (2 - 7) / 2 = -2.5 before the Q1st / 3 term is added.
        Qval = xx + Q1st / 3
        x = CShort(Qval)
        BkColor(x, CalValQ)
        CalValQ.Text = CStr(x)

        QtrLab.Text = "Q" & CStr(Qtr)

    End Sub

    ''' <summary>
    ''' Holidays are handled through the MonHol flag: with ix = 1 on Monday, or on Tuesday after a
    ''' Monday holiday, the result is simply twice the Monday setting.
    ''' </summary>
    Private Sub calcDay(ByVal d7 As Byte, ByVal ix As Byte)

        'Input d7: day of week with Monday = 1, etc.
        '      ix: 1 = output this day's value into Dval,
        '          2 = output this day's (int) value into tomv

        '***  checks and acts upon holiday condition

        mondy = CShort(CalValMon.Value)

        If ix = 1 And (d7 < 2 Or (MonHol And d7 < 3)) Then
            xx = 2 * mondy
        Else
            Select Case ix
                Case 1
                    ' On Tuesday, yesterday is taken as the Monday setting clamped to [-1, 1]
                    ' instead of the CalValYd control.
                    If d7 = 2 Then                           'sets yday to new mondy value
                        yday = mondy
                        limra(yday, 1)
                    Else
                        yday = CShort(CalValYd.Value)
                    End If
                    zz = 2 * yday
                Case 2
                    ' For ix = 2, yesterday is read from the displayed day value, with an empty
                    ' label counting as 0, and weighted at 0.75 instead of 2.
                    ystr = CalValD.Text
                    If ystr = "" Then
                        yday = 0
                    Else
                        yday = CShort(ystr)
                    End If
                    zz = 0.75 * yday
            End Select
            ' This algorithm calculates the components of the new C values from old Data
            monday(d7)
            yd(d7)

            '***  the sum of ALL terms that influence the value
            ' changes in the OVERALL MARKET Sentiment are given

            xx = (1.5 * MDval + 0.25 * YDval) / 1.75

            '***  weighing of yesterday's value

            xx = xx + (-zz)
            ' MDval and YDval are read right after monday(d7) and yd(d7). Example: MDval = 2,
            ' YDval = 4 and zz = 2 give (3 + 1) / 1.75 - 2 ≈ 0.286, then ÷ 1.3 ≈ 0.22.
            xx = xx / 1.3

        End If

        ' ix = 1 keeps the fraction in Dval; any other ix stores the rounded Short in tomv.
        If ix = 1 Then
            Dval = xx
        Else
            tomv = CShort(xx)
        End If

    End Sub

End Class
