Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub CalcCalVal()
        'this calc may be adjusted by Mth and Year for OpEx and triple witch.
        '       days: Mon: default holidays & specific like Presidents' Day.  Tue: Wed Hol.
        Call calcDay(day7, 1)          ' (i = specval) ' comment out when updating live
        ' CShort rounds half to even, and adding 0.15 moves the cut, so Dval 2.4 gives 3 while 2.3
        ' gives 2.
        x = CShort(Dval + 0.15)  ' x used as garbage
        Call limra(x, 10)
        CalValD.Text = CStr(x)
        Call BkColor(x, CalValD)
        ' Weighted sum of the quarter, month, week, day and special values, each scaled by its
        ' strength control.
        xx = 1.2 * Qval * CalStrQ.Value
        xx = xx + 1.8 * Mval * CalStrM.Value
        xx = xx + Wval * CalStrW.Value
        xx = xx + 2.8 * Dval * CalStrD.Value

        xx = xx + 3.5 * specval * CalStrS.Value  'specval

        ' A special day adds a fifth term, so the divisor rises. For example, xx 34 with specval 0
        ' gives 20*34/68 = 10.
        If specval = 0 Then
            z = 68
        Else : z = 103
        End If
        tun1 = 20
        CalVal = CShort(tun1 * xx / z)
        Call limra(CalVal, 100)
        CalValue.Text = CStr(CalVal)
        Call TextColor(CalVal, CalValue)
        Call CalcOverVal()      ' Overvalued/Undervalued Oct=1953 (in CalcTechVal)
    End Sub

    Private Sub monday(ByVal d7 As Byte)  'calc for Mon; z = (1-7) Month; 
        Call montue(d7)
        ' montue overwrites xx, x, i and tun1, so yy keeps today's result before the second call.
        yy = xx
        If MonHol And d7 > 1 Then
            montue(CByte(d7 - 1))
            ' After a Monday holiday the previous day's value is subtracted at 30% and the result
            ' halved. For example, yy 2 and xx 1 give 0.85, then MDval 2.55.
            yy = (yy - 0.3 * xx) / 2
        End If
        MDval = 3 * yy  'MDval is Mon' day value translated from raw dayMon to 65-ish historical range.
    End Sub  ' c = yday %; d7 = day7

    ''' <summary>
    ''' Computes xx from Monvals for weekday d7, signed by the mondy direction and adjusted by
    ''' yesterday's direction. It leaves pos, neg, pos2, neg2 and tun1 set.
    ''' </summary>
    Private Sub montue(ByVal d7 As Byte)
        ' input: d7 day number (1-7), i = mondy (1-365), Yday %
        x = mondy       ' i is mondy index number (unbounded)
        ' absin also sets the global sign used below.
        Call absin(x) ' now x is bounded
        i = x
        Call limra0(d7, 5) ' use mon-fri values
        Call limra0(i, 5)
        ' A zero mondy gives sign 0, so xx is 0 and no adjustment below applies.
        xx = (sign * Monvals(i)) / 100
        pos = sign > 0
        neg = sign < 0
        pos2 = yday > 0
        neg2 = yday < 0
        tun1 = 1.7
        Select Case d7
            Case 1
            Case 2
                xx = -0.9 * xx
            Case 3
                xx = xx * 0.65
                ' When mondy and yesterday point the same way, pull 0.45 against it. For example,
                ' sign 1 and Monvals 50 give 0.325 - 0.45 = -0.125, then -0.2125 after tun1.
                If (pos And pos2) Or (neg And neg2) Then xx = xx - 0.45 * sign
            Case 4
                xx = xx * -0.8
                ' Thursday adjusts only when the two directions disagree.
                If (pos And neg2) Or (neg And pos2) Then xx = xx + 0.45 * sign
            Case 5
                xx = xx * 0.45
                If (pos And pos2) Or (neg And neg2) Then xx = xx - 0.45 * sign
        End Select
        xx = xx * tun1
    End Sub

    ''' <summary>
    ''' Sets YDval from a fixed table by weekday and yesterday's direction, scaled by 0.05. For
    ''' example, d7 1 with an up day gives 37 * 0.05 = 1.85.
    ''' </summary>
    Private Sub yd(ByVal d7 As Byte) ' d7 is 1-7
        'input: yday1% (+/-) & day7% (1-7); global out: YDval
        'D=7;  M=8 to 12;  Name = D3:D20 or M3:M20.  col E:X contain val (yday not incl)
        ' x =  Yday_Daily[col][Yday_Daily[0][D] - 1]   -- for day7% yday1% of 1 +/-1.
        If yday = 0 Then
            YDval = 0
        Else
            pos = (yday > 0)
            Select Case d7
                Case 1
                    If pos Then x = 37 Else x = 13
                Case 2
                    If pos Then x = -24 Else x = 33
                Case 3
                    If pos Then x = 21 Else x = 17
                Case 4
                    If pos Then x = 27 Else x = -8
                Case Is > 4
                    If pos Then x = -22 Else x = 17
            End Select
            tun1 = 0.05
            YDval = x * tun1

        End If
    End Sub

    Private Sub tomw()    ' (Tomorrow)
        If day7 > 4 Then
            ' Tomorrow after Fri, Sat or Sun is Monday (1).
            m = 1
        Else
            m = day7 + 1
        End If
        Call calcDay(m, 2)    ' i = specval 
        If b4aft = 1 Then
            ss = Hval(Hday)
        Else : ss = 0
        End If
        ss = ss * (CalStrS.Value / 7)     ' TomDay = m, d7 = day7 (today); ok. 
        w = daysUD
        Call absin(w)
        j = w   'j is used for dayCycles & mondy & later yday
        ' Keep the streak's direction now, because the absin call on CalValMon further down
        ' overwrites the global sign.
        w = sign
        Call limra0(j, 5)
        ' tomw overwrites the global yday with daysUD here, so yd below keys on the sign of the
        ' up/down streak. Any caller that needs the real Yesterday value must read CalValYd again
        ' afterwards.
        yday = daysUD  ' global Yday
        ' m is tomorrow's weekday, so after a Friday or weekend yd takes Monday's row.
        Call yd(m)     ' Tom Yday
        yy = YDval
        ' tomv holds tomorrow's day value, which calcDay(m, 2) set above.
        vv = 0.65 * (0.75 * yy + 0.65 * tomv + 0.9 * ss) 'tomv is yesterday's value cal
        z = CalValMon.Value
        Call absin(z)  'bounds z, modifies global sign (-1, 0, 1)
        n = z
        Call limra0(n, 5)
        zz = 1.1 * sign * dayMon1(n) * dayMon2(m) ' dayMon1 is (sign of yday)
        ' Yesterday's value counts only when the streak is shorter than two days.
        If j < 2 Then yy = CalValYd.Value Else yy = 0
        If mktmod <> w Then k = 1 Else k = 1
        ' sentx is sent - 50, so sent 80 gives uu = 2 and sent 20 gives -2.
        uu = k * sentx / 15

        If sent > 60 Or sent < 40 Then
            ' Sentiment outside 40-60 uses dayCyc2, and a zero streak direction is forced to +1 so
            ' that term does not vanish.
            If w = 0 Then w = 1
            xx = (0.7 * vv + 1.3 * yy + 1.25 * zz + 1.5 * w * dayCyc2(j) * uu + uu) ' tentative
        Else : xx = (1.2 * vv + 1.1 * yy + 1.1 * zz + (1.5 * w * dayCyc1(j) + 1.4 * uu))
        End If
        tun1 = 0.65
        ' tomv is 3.25 times xx and is kept for the next call, while the shown value is a tenth of
        ' it. For example, xx 4 gives tomv 13 and a display of 1.3.
        tomv = 5 * xx * tun1  ' xx is unbounded
        xx = tomv * 0.1
        TomVal.Text = CStr(xx)
        Call BkColor(CShort(xx), TomVal)    ' if tomv is  < 0 or > 100, make it 0 or 100 resp
    End Sub

    ''' <summary>
    ''' Sets opx, opxstr, specval, Hday (1-11, indexing Hval and Hnam), b4aft (indexing specD) and
    ''' MonHol from day31, mnth, day7 (1 = Mon to 7 = Sun) and yr, then shows the text and colour.
    ''' </summary>
    Private Sub SpecDay()    ' ID if it's a special Charts day. m, d, yr globals
        '' specval: CalcCode (cyc, opex), extra for special (ie. Rosh: 3; PrezDay: 4; Cycle)
        If day7 = 5 And day31 > 14 And day31 < 22 Then
            If mnth = 3 Or mnth = 6 Or mnth = 9 Or mnth = 12 Then 'Triple witches
                opx = 2
                opxstr = "triple witch"
            Else
                opx = 1.5
                opxstr = "options expire"
            End If
        Else : opx = 1
            opxstr = ""
        End If
        specval = 0       ' below: cyc for hol.
        ' A Monday on the 18th-24th follows the third Friday. Both statements after Then are
        ' conditional.
        If (day7 = 1 And day31 > 17 And day31 < 25) Then specval = -3 : opxstr = "Mon after op exp"
        'below: 0 = not sp. day, 1-5 mon-fri; 6, 7 = sat, sun
        Hday = 0
        b4aft = 0   ' not a hol bookmark
        MonHol = False
        'D31; mnth; day7; 5 vars to consider for b4aft.
        Select Case mnth
            Case Is = 1
                'Jan; sp: NYD (jan 1); mlk (3rd mon, jan 15-21); Super Bowl; VD; J.PD                 
                Select Case day31
                    Case Is = 1
                        b4aft = 2 'regardless of day7
                    Case Is = 2
                        If day7 = 1 Then b4aft = 2 Else If day7 = 6 Then b4aft = 5 Else If day7 = 7 Then b4aft = 4 Else b4aft = 3 ' rest are b4aft = 3
                    Case Is = 3
                        Select Case day7
                            Case Is = 1
                                b4aft = 2
                            Case Is = 2
                                b4aft = 3
                            Case Is = 7
                                b4aft = 5
                        End Select
                    Case Is = 4
                        If day7 < 3 Then b4aft = 3 ' Wed or Thurs
                End Select
                ' Taking Monday's date as day31 - day7 + 1, this flags weeks whose Monday falls on
                ' the 0th-3rd.
                If day7 < 6 And (day31 >= day7 - 1) And (day31 <= (day7 + 2)) Then MonHol = True
                If b4aft > 0 Then       ' if b4aft holiday exists...
                    Hday = 1
                Else
                    Select Case day7     ' if b4aft (ie. not a hol) then 
                        Case Is = 1     'across below: Super Bowl
                            If day31 > 14 And day31 < 22 Then b4aft = 2 'Mon.
                        Case Is = 2    ' Val Day
                            ' Both colon statements belong to the Then, so PIval is cleared only
                            ' on a Tuesday 16th-22nd when PIyr is False.
                            If day31 > 15 And day31 < 23 Then b4aft = 3 : If Not PIyr Then PIval = 0 'Presidents Inaug. Reversal
                        Case Is = 5     ' J.Pres.D
                            If day31 > 11 And day31 < 19 Then b4aft = 1
                        Case Is = 6
                            If day31 > 12 And day31 < 20 Then b4aft = 4
                        Case Is = 7
                            If day31 > 13 And day31 < 21 Then b4aft = 4
                    End Select
                    ' Monday's date of 15-21 is the third Monday. This is reached only when no New
                    ' Year entry was set.
                    If day7 < 6 And (day31 > (day7 + 13)) And (day31 < (day7 + 21)) Then MonHol = True
                    If b4aft > 0 Then Hday = 2
                End If

            Case Is = 2
                'FEB: J.Pres.Day, Super Bowl, VD, Pres.day
                Select Case day7      ' JPD, SB, VD, PD
                    Case Is = 5
                        If day31 > 11 And day31 < 19 Then b4aft = 1 'J.PD
                    Case Is = 6
                        If day31 > 12 And day31 < 20 Then b4aft = 4 ' J.PD
                    Case Is = 7
                        If day31 > 13 And day31 < 21 Then b4aft = 4 ' J.PD
                    Case Is = 1
                        If day31 > 14 And day31 < 22 Then b4aft = 2 ' SB Mon
                    Case Is = 2
                        If day31 > 15 And day31 < 23 Then b4aft = 3 'Val Day
                End Select
                ' Same third-Monday test, with Monday's date 15-21.
                If day7 < 6 And (day31 > (day7 + 13)) And (day31 < (day7 + 21)) Then MonHol = True
                If b4aft > 0 Then Hday = 3

            Case Is = 3, Is = 4
                'MARCH,APRIL: GDF, Easter Mon (const), ETUE (constant)
                'Mar. and Apr., find GoodFriday, subtract 3, 2, 1; load into E and
                ' EasterTuesday + 21 preceding yrs.  ETues added formulaically.(E was 4 of 5.)
                Hdate = 0
                ' Hdate is set only for 2010-2022 and only in the month it falls in, so any other
                ' year leaves the Easter period without a value.
                Select Case yr - 2000
                    Case 10
                        If mnth = 4 Then Hdate = 4
                    Case 11
                        If mnth = 4 Then Hdate = 24
                    Case 12
                        If mnth = 4 Then Hdate = 8
                    Case 13
                        If mnth = 3 Then Hdate = 31
                    Case 14
                        If mnth = 4 Then Hdate = 20
                    Case 15
                        If mnth = 4 Then Hdate = 5
                    Case 16
                        If mnth = 3 Then Hdate = 27
                    Case 17
                        If mnth = 4 Then Hdate = 16
                    Case 18
                        If mnth = 4 Then Hdate = 1
                    Case 19
                        If mnth = 4 Then Hdate = 21
                    Case 20
                        If mnth = 4 Then Hdate = 12
                    Case 21
                        If mnth = 4 Then Hdate = 4
                    Case 22
                        If mnth = 4 Then Hdate = 17
                    Case Else
                        Hdate = 0
                End Select
                If Hdate > 0 Then       ' if Hdate is b4aft hol:
                    ' Hdate-3 to Hdate+1 are matched within the same month only. With Hdate 1 the
                    ' days before it are in March and never match, and with Hdate 31 the day after
                    ' (Apr 1) never matches.
                    Select Case day31   ' H: 1, T: 2, W: 3, Th: 0, F: 4, Sat: 5, 6.
                        Case Is = (Hdate - 3)
                            b4aft = 1
                            Hday = 4 : If (yr = 8) Then opx = 2 : opxstr = "triple witch"
                        Case Is = (Hdate - 2)
                            b4aft = 2
                            Hday = 4
                        Case Is = (Hdate - 1)
                            b4aft = 1
                            Hday = 5
                        Case Is = Hdate
                            b4aft = 2
                            Hday = 5
                        Case Is = (Hdate + 1)
                            b4aft = 3
                            Hday = 5
                        Case Else : b4aft = 0 : Hday = 0
                    End Select
                End If

            Case Is = 5
                'May: monday before memorial day
                'December 2009; rule change; mon before M.D. or 5/31, whichever comes first.
                Select Case day7   ' "m" stands for MD or 5/31 = 29 which ever comes last
                    Case Is = 5
                        If day31 > 21 And day31 < 29 Then b4aft = 1   '(last fri,last day may. MD can be 22, 29)
                    Case Is = 6
                        If day31 > 22 Then b4aft = 4
                    Case Is = 7
                        If day31 > 23 Then b4aft = 4
                    Case Is = 1
                        If day31 > 24 Then b4aft = 2
                    Case Is = 2
                        If day31 > 25 Then b4aft = 3
                End Select
                ' A Monday's date above 24 is the last Monday of May.
                If day7 < 6 And day31 > (day7 + 23) Then MonHol = True
                If b4aft > 0 Then Hday = 6 '                                 'end change Dec 2009

            Case Is = 6
                'June has no dj holidays
                If day31 = 1 And day7 = 2 Then Hday = 6 : b4aft = 3  ' in beds. in 1st wk of June (Memorial Day(4 sat) 11-17)
                ' day7 > day31 puts this week's Monday in May.
                If day7 > day31 And day31 < 5 Then MonHol = True

            Case Is = 7
                'july: 4th, onsat, sun, fri; 2nd sat, sun, fri.
                Select Case day31
                    Case Is = 1
                        If day7 = 5 Then b4aft = 1 '                             '1st mon(sat),tue4th,wed:2nd mon(sun),tue7th,wed reverse
                    Case Is = 2
                        If day7 = 5 Then b4aft = 1 Else If day7 = 6 Then b4aft = 4
                    Case Is = 3
                        If day7 > 5 Then b4aft = 4 Else If day7 = 5 Then b4aft = 2 Else b4aft = 1
                    Case Is = 4
                        b4aft = 2
                    Case Is = 5
                        If day7 = 1 Then b4aft = 2 Else If day7 > 5 Then b4aft = 5 Else b4aft = 3
                    Case Is = 6
                        If day7 < 3 Then b4aft = 3 Else If day7 = 7 Then b4aft = 5
                    Case Is = 7
                        If day7 < 3 Then b4aft = 3
                End Select
                ' Flags weeks whose Monday's date is 4-6.
                If day7 < 6 And day31 >= (day7 + 3) And day31 <= (day7 + 5) Then MonHol = True '                             ' 6/1/2004: keep this formulaic formula, to get monhol till Oct 2004
                If b4aft > 0 Then Hday = 7

            Case Is = 8
                'Aug has no dj holidays, h=31, d = 1st, 2, 3. 
                If day7 = 5 And day31 > 28 Then b4aft = 1 '                               d31, day7, b4aft, or do d7 & 31, then mnth:yr_##r if clause.
                If day7 = 6 And day31 > 29 Then b4aft = 4
                If day7 = 7 And day31 = 31 Then b4aft = 4
                If b4aft > 0 Then Hday = 8

            Case Is = 9
                'Sep: b4: 5, 6, 7,(today);(all 6 days, with 3 6/7 ea.) Mon, Tue, Wed, hol on preceding Sat or Sun.
                Select Case day7
                    Case Is = 5
                        If day31 < 5 Then b4aft = 1
                    Case Is = 6
                        If day31 < 6 Then b4aft = 4
                    Case Is = 7
                        If day31 < 7 Then b4aft = 4
                    Case Is = 1
                        If day31 < 8 Then b4aft = 2
                    Case Is = 2
                        If day31 < 9 And day31 > 1 Then b4aft = 3
                End Select
                ' Monday's date of 1-7 is the first Monday.
                If day7 < 6 And day31 >= day7 And day31 <= (day7 + 6) Then MonHol = True
                If b4aft > 0 Then Hday = 8 '                               'eoc
            Case Is = 11
                'Nov: b4aft: Thu(1st),Fri.(2nd)&Sat.(3rd);(6-11 only, 2005-12, with 3 6/7 ea.);'06:6s'11:mav ea.
                Select Case day7
                    Case Is = 4
                        If day31 > 21 And day31 < 29 Then b4aft = 2 'if Nov1=thurs; 22-28 inclusive; Thanksgiving 23-29
                    Case Is = 5
                        If day31 > 22 And day31 < 30 Then b4aft = 3 'if Nov1=fri; 23-29 inc; tg 24-30
                    Case Is = 6
                        If day31 > 23 Then b4aft = 5 'if Nov1=sat; 24-30 inc; tg 25-01d
                    Case Is = 7
                        If day31 > 24 Then b4aft = 5 'if Nov1=sun; 25-01d; tg 26-02d
                End Select
                If b4aft > 0 Then Hday = 9

            Case Is = 12
                'Dec: b4aft: Sun(24th); Mon(26th), Tues(27th), Wed(28th); Eve (29th)
                Select Case day31
                    Case Is = 22
                        If day7 = 5 Then b4aft = 1
                    Case Is = 23
                        If day7 = 5 Then b4aft = 1 Else If day7 = 6 Then b4aft = 4
                    Case Is = 24
                        If day7 > 5 Then b4aft = 4 Else b4aft = 1
                    Case Is = 25
                        b4aft = 2
                    Case Is = 26 'Monday, unless Dec26 is on Tue and 27 & 28 are on the weekend.  Check HOL_##R
                        If day7 = 1 Then b4aft = 2 Else If day7 = 6 Then b4aft = 5 Else If day7 = 7 Then b4aft = 4 Else b4aft = 3
                    Case Is = 27 ' Tuesday, if Dec26 on Tue and 27 & 28 are on the weekend.
                        If day7 = 1 Then b4aft = 2 Else If day7 = 2 Then b4aft = 3 Else If day7 = 7 Then b4aft = 5 'leave 6 blank
                    Case Is = 28
                        If day7 < 3 Then b4aft = 3 ' wed if Thu.
                    Case Is = 29
                        If day7 = 5 Then b4aft = 1
                    Case Is = 30
                        If day7 = 5 Or day7 = 6 Then b4aft = 1
                    Case Is = 31
                        b4aft = 2
                End Select
                ' Flags weeks whose Monday's date is 25-27.
                If day7 < 6 And day31 >= (day7 + 24) And day31 <= (day7 + 26) Then MonHol = True
                If b4aft > 0 Then
                    ' Hday is 10 for the 22nd-28th and 11 for the 29th-31st.
                    If day31 < 29 Then Hday = 10 Else If day31 > 28 Then Hday = 11
                End If
        End Select
        Call limra0(Hday, 11)
        If Hday > 0 Then 'd31 is date, day7 is dow
            Select Case b4aft
                Case 1  ' OvVal not used for b4aft ahead or afternoon after
                    ' A day before the holiday takes half the holiday value, negated, plus
                    ' OverVal/20. For example, OverVal 40 and Hval 6 give 2 - 3 = -1.
                    specval = (OverVal / 20 - Hval(Hday) / 2) 'Hday is 1-11 'Comment out OverVal for regular periods.
                Case 2, 3, 4, 5 ' b4aft ahead or afternoon after
                    specval = Hval(Hday)
                Case Else : specval = 0
            End Select
            ' Hday 2 with b4aft 3 on a Tuesday arises only from the January Tuesday 16th-22nd
            ' case, so PIval is added only then.
            If b4aft = 3 And Hday = 2 And day7 = 2 Then specval = specval + PIval : opxstr = "Pres. Inaug. day" 'specval is hol val
            ' Every branch that makes Hday nonzero also sets b4aft to 1-5, so specD is not indexed
            ' with 0 here.
            xstr = specD(b4aft) + Hnam(Hday) + vbCrLf + opxstr
        Else : xstr = opxstr
        End If
        x = 0 : ystr = "1st day of Qtr"
        ' And binds tighter than Or, so this matches a Monday on the 1st-3rd, or any 1st.
        If day31 < 4 And day7 = 1 Or day31 = 1 Then
            Select Case mnth
                Case 4
                    x = QEval(1) : xstr = ystr
                Case 7
                    x = QEval(2) : xstr = ystr
                Case 10
                    ' Both assignments depend on tf, which the Yesterday handler sets. January
                    ' gets no quarter value.
                    If tf Then x = QEval(3) : xstr = ystr
            End Select
        End If
        If xstr = "" Then xstr = "none"
        SpDLab.Text = xstr 'SpecDay text
        ' On expiry a positive value is scaled by opx, and a zero or negative one becomes
        ' 5*(opx-1). CShort rounds halves to even, so 3*1.5 = 4.5 gives 4 and 5*0.5 = 2.5 gives 2.
        If opx > 1 Then
            If specval > 0 Then
                specval = CShort(specval * opx)
            Else : specval = CShort(5 * (opx - 1))
            End If
        End If
        ' The quarter-start value x is used only when no other special value is set; x is 0 on
        ' other days.
        If specval = 0 Then
            specval = x
        End If
        CalValS.Text = CStr(specval)
        Call map5color(specval, CalValS)
        ' After a Monday holiday the Monday slot applies to Tuesday.
        If MonHol And day7 > 1 Then
            xstr = "Tuesday"
        Else : xstr = "Monday"
        End If
        CalLabMon.Text = xstr
    End Sub

    Private Sub CalStrQ_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalStrQ.ValueChanged
        Call CalcCalVal()
    End Sub

    Private Sub CalStrM_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalStrM.ValueChanged
        Call CalcCalVal()
    End Sub

    Private Sub CalStrW_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalStrW.ValueChanged
        Call CalcCalVal()
    End Sub

    Private Sub CalStrD_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalStrD.ValueChanged
        Call CalcCalVal()
    End Sub

    Private Sub CalStrS_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalStrS.ValueChanged
        Call CalcCalVal()
    End Sub

    Private Sub CalValMon_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalValMon.ValueChanged
        Call map5color(CShort(CalValMon.Value), CalValMon)
        Call CalcCalVal()   'after Mon day determined (in def CalcCalVal) and (15%*CalStrM)
        Call tomw()         ' needs yday which comes from yesterday yday's value at 'TV_##R'
    End Sub

    Private Sub CalValYd_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalValYd.ValueChanged
        yday = (CalValYd.Value)
        ' tf also gates the October quarter value in SpecDay.
        tf = True
        ' A nonzero value on Tuesday with no Monday holiday, or on Wednesday after one, is
        ' rejected. The control is reset to 0, which raises this handler again with yday 0 and
        ' recalculates before the alert shows.
        If yday <> 0 Then
            If day7 = 2 And Not MonHol Then tf = False : xstr = "Monday value voids " _
                & "Yesterday value on Tuesday"
            If day7 = 3 And MonHol Then tf = False : xstr = "Tuesday value voids Y'day" _
                & " value on Wed (Mon hol)"
        End If
        If tf Then
            Call Map1color(CalValYd)
            Call CalcCalVal()    ' update changes in today. (esp yday intrip Fri)
            Call tomw()
            ' Read again because tomw left daysUD in the global yday, and the check below needs
            ' the Yesterday control's own value.
            yday = CalValYd.Value
            daysUD = (DayCycUD.Value)
            ' Alert when yesterday's direction contradicts a streak of two or more days the other
            ' way.
            If (yday > 0 And daysUD < -1) Or (yday < 0 And daysUD > 1) Then
                MsgBox("Days Up/Dn inconsistent with Y'day", , "Alert!")
            End If

        Else : CalValYd.Value = 0 : YDval = 0 : yday = 0
            MsgBox(xstr, , "Alert!")
        End If
    End Sub

    Private Sub DayCycUD_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DayCycUD.ValueChanged
        daysUD = DayCycUD.Value
        Call BkColor(daysUD, DayCycUD)
        Call tomw()
        Call CalcCalVal()
        ' tomw replaced yday with daysUD, so the Yesterday control is read again before comparing
        ' it with the streak.
        yday = (CalValYd.Value)
        If (yday > 0 And daysUD < -1) Or (yday < 0 And daysUD > 1) Then
            MsgBox("Days Up/Dn inconsistent with Y'day", , "Alert!")
        End If
    End Sub

    Private Sub mfStrgth1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mfStrgth1.ValueChanged
        MF_Changed(mfStrgth1, 1, 1)
    End Sub

    Private Sub mfStrgth2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mfStrgth2.ValueChanged
        MF_Changed(mfStrgth2, 2, 1)
    End Sub

    Private Sub mfStrgth3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mfStrgth3.ValueChanged
        MF_Changed(mfStrgth3, 3, 1)
    End Sub

    Private Sub mfStrgth4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mfStrgth4.ValueChanged
        MF_Changed(mfStrgth4, 4, 1)
    End Sub

    Private Sub mfStrgth5_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mfStrgth5.ValueChanged
        MF_Changed(mfStrgth5, 5, 1)
    End Sub

    Private Sub mfStrgth6_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mfStrgth6.ValueChanged
        MF_Changed(mfStrgth6, 6, 1)
    End Sub

    Private Sub mfStrgth7_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mfStrgth7.ValueChanged
        MF_Changed(mfStrgth7, 7, 1)
    End Sub

    Private Sub mfStrgth8_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mfStrgth8.ValueChanged
        MF_Changed(mfStrgth8, 8, 1)
    End Sub

    Private Sub mfStrgth9_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mfStrgth9.ValueChanged
        MF_Changed(mfStrgth9, 9, 1)
    End Sub

    Private Sub mfStrgth10_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mfStrgth10.ValueChanged
        MF_Changed(mfStrgth10, 10, 1)
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        MFrev = CheckBox1.CheckState
        ' Checking the box reverses factor 2's sign relative to MForgsign.
        If MFrev Then MFsign(2) = -MForgsign Else MFsign(2) = MForgsign
        If MFsign(2) = 1 Then
            MFsign2.Text = "+"
            MFsign2.ForeColor = Color.Green
            x = mfVal2.Value
        Else
            MFsign2.Text = "-"
            MFsign2.ForeColor = Color.Firebrick
            x = (100 - mfVal2.Value)
        End If
        Call Map100Color(x)
        mfVal2.BackColor = xcolor
        mfVal2.ForeColor = tcolor
        Call CalcMktVal()
    End Sub

    ''' <summary>
    ''' sv 1 stores a strength in MFStrgth, and sv 0 stores a value in MFval and recolours the
    ''' control. obj is late-bound, which needs Option Strict Off.
    ''' </summary>
    Private Sub MF_Changed(ByRef obj As Object, ByVal ix As Byte, ByVal sv As Byte)
        x = obj.value
        If sv = 1 Then
            MFStrgth(ix) = x
        Else
            MFval(ix) = x
        End If
        ' A factor with negative sign uses the inverted colour scale, so 70 colours like 30.
        If MFsign(ix) = -1 Then y = CShort(100 - x) Else y = x
        If sv = 0 Then
            Call Map100Color(y)
            obj.BackColor = xcolor
            obj.ForeColor = tcolor
        End If
        RestButton.Text = "Restore Defaults"
        Call CalcMktVal()
    End Sub

    Private Sub mfVal1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mfVal1.ValueChanged
        MF_Changed(mfVal1, 1, 0)
    End Sub

    Private Sub mfVal2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mfVal2.ValueChanged
        MF_Changed(mfVal2, 2, 0)
    End Sub

    Private Sub mfVal3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mfVal3.ValueChanged
        MF_Changed(mfVal3, 3, 0)
    End Sub

    Private Sub mfVal4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mfVal4.ValueChanged
        MF_Changed(mfVal4, 4, 0)
    End Sub

    Private Sub mfVal5_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mfVal5.ValueChanged
        MF_Changed(mfVal5, 5, 0)
    End Sub

    Private Sub mfVal6_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mfVal6.ValueChanged
        MF_Changed(mfVal6, 6, 0)
    End Sub

    Private Sub mfVal7_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mfVal7.ValueChanged
        MF_Changed(mfVal7, 7, 0)
    End Sub

    Private Sub mfVal8_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mfVal8.ValueChanged
        MF_Changed(mfVal8, 8, 0)
    End Sub

    Private Sub mfVal9_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mfVal9.ValueChanged
        sent = mfVal9.Value
        sentx = CShort(sent - 50)
        Select Case sent
            Case Is >= 65
                mktmod = 1
                xstr = "UP"
                xcolor = Color.DarkGreen
            Case Is <= 35
                mktmod = -1
                xstr = "DOWN"
                xcolor = Color.DarkRed
            Case Else
                mktmod = 0
                xstr = "Sideways"
                xcolor = Color.Black
        End Select
        ' The label colour is set before MF_Changed because Map100Color there replaces xcolor.
        modLab2.Text = xstr
        modLab2.ForeColor = xcolor
        Call MF_Changed(mfVal9, 9, 0)
        ' tomw reads sent and sentx, so it runs after they are set.
        Call tomw()
    End Sub

    Private Sub mfVal10_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mfVal10.ValueChanged
        Call MF_Changed(mfVal10, 10, 0)
    End Sub

    Private Sub VIXval_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VIXval.ValueChanged
        Vola()
    End Sub

    Private Sub Vola()
        y = CShort(VIXval.Value)
        ' A VIX equal to VIX_init maps to 50. For example, init 20 and VIX 30 give 75. VIX_init
        ' must be nonzero.
        x = CShort(50 * y / VIX_init)
        Call limra0(x, 250)
        ' Assigning a different Value raises mfVal10_ValueChanged, which recolours mfVal10 before
        ' its colours are copied. The value must lie within mfVal10's Minimum and Maximum or the
        ' assignment throws.
        mfVal10.Value = x
        VIXval.BackColor = mfVal10.BackColor
        VIXval.ForeColor = mfVal10.ForeColor
    End Sub

    Private Sub SupportD_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupportD.ValueChanged
        Call CalcTechVal(1)
    End Sub

    Private Sub CurLevelD_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurLevelD.ValueChanged
        Call CalcTechVal(1)
    End Sub

    Private Sub ResistD_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResistD.ValueChanged
        Call CalcTechVal(1)
    End Sub

    Private Sub TechWtD_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TechWtD.ValueChanged
        ' Weight changes pass 0, while level changes pass 1, 2 or 3.
        Call CalcTechVal(0)
    End Sub

    Private Sub SupportN_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupportN.ValueChanged
        Call CalcTechVal(2)
    End Sub

    Private Sub CurLevelN_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurLevelN.ValueChanged
        Call CalcTechVal(2)
    End Sub

    Private Sub ResistN_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResistN.ValueChanged
        Call CalcTechVal(2)
    End Sub

    Private Sub TechWtN_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TechWtN.ValueChanged
        Call CalcTechVal(0)
    End Sub

    Private Sub SupportS_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupportS.ValueChanged
        Call CalcTechVal(3)
    End Sub

End Class
