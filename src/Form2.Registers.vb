Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form loads. It sets the demo notice, the version text and the fifteen
    ''' sector names.
    ''' </summary>
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' If running an unlicensed demo of this program, the DemoLab should be shown
        If DEMO = True Then
            DemoLab.Visible = True
        End If
        versionLabel.Text = Version
        ' set the text of Sector name box on form to correspond to Sector variable = number
        Secname(1) = "Energy/Oil(XLE/USO/OIH)"
        SecLabel1.Text = Secname(1)
        Secname(2) = "Metals/Gold(GLD/SLV/IAU)"
        SecLabel2.Text = Secname(2)
        Secname(3) = "Steel/Materials(XLB)"
        SecLabel3.Text = Secname(3)
        Secname(4) = "Internets(HHH)"
        SecLabel4.Text = Secname(4)
        Secname(5) = "Tech-Semis(SMH)"
        SecLabel5.Text = Secname(5)
        Secname(6) = "Tech-Systems"
        SecLabel6.Text = Secname(6)
        Secname(7) = "Telecom(TTH)"
        SecLabel7.Text = Secname(7)
        Secname(8) = "Biotech(BBH/IBB)"
        SecLabel8.Text = Secname(8)
        Secname(9) = "Health Care(XLV/IHF)"
        SecLabel9.Text = Secname(9)
        Secname(10) = "Retail(RTH)"
        SecLabel10.Text = Secname(10)
        Secname(11) = "Homes(XHB)"
        SecLabel11.Text = Secname(11)
        Secname(12) = "Financials(XLF)"
        SecLabel12.Text = Secname(12)
        Secname(13) = "Transports(IYT)"
        SecLabel13.Text = Secname(13)
        Secname(14) = "Autos/Machines"
        SecLabel14.Text = Secname(14)
        Secname(15) = "China/BRIC(EEM/EWZ/FXI/IFN)"
        SecLabel15.Text = Secname(15)
    End Sub

#Region "Limit Up/Down Registers"
    ''' <summary>
    ''' Processes all fifteen sectors the same way. A sector changes only if its today box is
    ''' nonzero. The form-level w, x, y and z are reused from one sector to the next, so each block
    ''' must set them before use.
    ''' </summary>
    Private Sub RegButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegButton.Click
        ' on click, read current values of LimitUD1.value,today1.value, Dud1.text
        ' send to Calc Dud subprocedure to compute new values, and put returned values into variables to
        ' call subprocedure to recalculate color variables for boxes
        ' DUD Series one, today's limit up/ limit down input box
        w = LimitUD1.Value
        x = today1.Value
        ' Val reads the Dud text's leading number, so empty or non-numeric text counts as 0.
        y = CType(Val(Dud1.Text), Int16)
        If x <> 0 Then
            ' Today is cleared before the count is stored, so a second click without new input
            ' leaves this sector unchanged instead of adding the same day twice.
            today1.Value = 0
            calcDud(x, y)
            Dud1.Text = tmpstr
            ' picolor gets the z just computed by calcDud, not the text box, so it must come after
            ' calcDud.
            picolor(w, z)
            Color1.BackColor = tcolor
        End If
        ' DUD Series two, today's limit up/ limit down input box
        w = LimitUD2.Value
        x = today2.Value
        y = CType(Val(Dud2.Text), Int16)
        If x <> 0 Then
            today2.Value = 0
            calcDud(x, y)
            Dud2.Text = tmpstr
            picolor(w, z)
            Color2.BackColor = tcolor
        End If

        ' DUD Series three, today's limit up/ limit down input box
        w = LimitUD3.Value
        x = today3.Value
        y = CType(Val(Dud3.Text), Int16)
        If x <> 0 Then
            today3.Value = 0
            calcDud(x, y)
            Dud3.Text = tmpstr
            picolor(w, z)
            Color3.BackColor = tcolor
        End If

        ' DUD Series four, today's limit up/ limit down input box
        w = LimitUD4.Value
        x = today4.Value
        y = CType(Val(Dud4.Text), Int16)
        If x <> 0 Then
            today4.Value = 0
            calcDud(x, y)
            Dud4.Text = tmpstr
            picolor(w, z)
            Color4.BackColor = tcolor
        End If

        ' DUD Series five, today's limit up/ limit down input box
        w = LimitUD5.Value
        x = today5.Value
        y = CType(Val(Dud5.Text), Int16)
        If x <> 0 Then
            today5.Value = 0
            calcDud(x, y)
            Dud5.Text = tmpstr
            picolor(w, z)
            Color5.BackColor = tcolor
        End If


        ' DUD Series six, today's limit up/ limit down input box
        w = LimitUD6.Value
        x = today6.Value
        y = CType(Val(Dud6.Text), Int16)
        If x <> 0 Then
            today6.Value = 0
            calcDud(x, y)
            Dud6.Text = tmpstr
            picolor(w, z)
            Color6.BackColor = tcolor
        End If


        ' DUD Series seven, today's limit up/ limit down input box
        w = LimitUD7.Value
        x = today7.Value
        y = CType(Val(Dud7.Text), Int16)
        If x <> 0 Then
            today7.Value = 0
            calcDud(x, y)
            Dud7.Text = tmpstr
            picolor(w, z)
            Color7.BackColor = tcolor
        End If

        ' DUD Series eight, today's limit up/ limit down input box
        w = LimitUD8.Value
        x = today8.Value
        y = CType(Val(Dud8.Text), Int16)
        If x <> 0 Then
            today8.Value = 0
            calcDud(x, y)
            Dud8.Text = tmpstr
            picolor(w, z)
            Color8.BackColor = tcolor
        End If


        ' DUD Series nine, today's limit up/ limit down input box
        w = LimitUD9.Value
        x = today9.Value
        y = CType(Val(Dud9.Text), Int16)
        If x <> 0 Then
            today9.Value = 0
            calcDud(x, y)
            Dud9.Text = tmpstr
            picolor(w, z)
            Color9.BackColor = tcolor
        End If


        ' DUD Series 10, today's limit up/ limit down input box
        w = LimitUD10.Value
        x = today10.Value
        y = CType(Val(Dud10.Text), Int16)
        If x <> 0 Then
            today10.Value = 0
            calcDud(x, y)
            Dud10.Text = tmpstr
            picolor(w, z)
            Color10.BackColor = tcolor
        End If

        ' DUD Series 11, today's limit up/ limit down input box
        w = LimitUD11.Value
        x = today11.Value
        y = CType(Val(Dud11.Text), Int16)
        If x <> 0 Then
            today11.Value = 0
            calcDud(x, y)
            Dud11.Text = tmpstr
            picolor(w, z)
            Color11.BackColor = tcolor
        End If


        ' DUD Series 12, today's limit up/ limit down input box
        w = LimitUD12.Value
        x = today12.Value
        y = CType(Val(Dud12.Text), Int16)
        If x <> 0 Then
            today12.Value = 0
            calcDud(x, y)
            Dud12.Text = tmpstr
            picolor(w, z)
            Color12.BackColor = tcolor
        End If

        ' DUD Series 13, today's limit up/ limit down input box
        w = LimitUD13.Value
        x = today13.Value
        y = CType(Val(Dud13.Text), Int16)
        If x <> 0 Then
            today13.Value = 0
            calcDud(x, y)
            Dud13.Text = tmpstr
            picolor(w, z)
            Color13.BackColor = tcolor
        End If

        ' DUD Series 14, today's limit up/ limit down input box
        w = LimitUD14.Value
        x = today14.Value
        y = CType(Val(Dud14.Text), Int16)
        If x <> 0 Then
            today14.Value = 0
            calcDud(x, y)
            Dud14.Text = tmpstr
            picolor(w, z)
            Color14.BackColor = tcolor
        End If


        ' DUD Series 15, today's limit up/ limit down input box
        w = LimitUD15.Value
        x = today15.Value
        y = CType(Val(Dud15.Text), Int16)
        If x <> 0 Then
            today15.Value = 0
            calcDud(x, y)
            Dud15.Text = tmpstr
            picolor(w, z)
            Color15.BackColor = tcolor
        End If

    End Sub

#Region "new Limit Up/Down logic"
    ''' <summary>
    ''' Updates the running day count for one sector. x is today's input and y is the previous
    ''' count. The new count goes into the form-level z and its display text into tmpstr. A day in
    ''' the same direction as the count extends it, and a day in the opposite direction restarts it
    ''' at x. For example, y = 3 and x = 1 gives z = 4 and "+4"; y = -2 and x = 1 gives z = 1; y = 2
    ''' and x = -1 gives z = -1. When x is 0, neither branch runs and z and tmpstr keep whatever
    ''' they held before, so callers pass only a nonzero x.
    ''' </summary>
    Private Sub calcDud(ByVal x As Object, ByVal y As Object)
        ' called from regbutton click - x is today, y is previous dud value
        ' uses rule with continuous number line where the count restarts when the sign of today changes
        If x > 0 Then ' today is positive
            ' A previous count of 0 counts as the same direction, so y = 0 and x = 2 gives 2.
            If y >= 0 Then
                z = y + x
            Else
                z = x
            End If
            ' Positive counts get an explicit "+" so the text box shows the direction. Val still
            ' reads "+4" back as 4 on the next click.
            tmpstr = "+" & z
        ElseIf x < 0 Then
            If y <= 0 Then
                z = y + x
            Else
                z = x
            End If
            ' Negative counts carry their own "-" sign when converted to text, so no prefix is
            ' added.
            tmpstr = z
        End If
    End Sub
    ''' <summary>
    ''' Maps a limit setting w and a count z to a colour in tcolor, and sets tf only when the colour
    ''' is syscolor(1). Both are form-level results that the caller reads right after the call.
    ''' Select Case takes the first matching Case, so the order of the Case lines decides overlaps.
    ''' </summary>
    Private Sub picolor(ByVal w As Object, ByVal z As Object)
        '  picolor takes limit up/down (w) and number of days since last limit up/down (z)
        '  and assigns array index for back and fore colors to the variable syscolor[n] (tcolor)
        ' tf is reset to false,( declared form2 variable), stays false unless processed image(z) <= (- w)
        tf = False
        ' w of 3 or more scales the colour bands by w. Any smaller w, including 0 or negative,
        ' uses the fixed bands under Case Else.
        Select Case w
            Case Is >= 3
                Select Case z
                    Case Is >= w
                        tcolor = syscolor(7)
                    ' When w is 3, this range is empty and a count of 3 is caught by Is >= w
                    ' above. With w = 5, a count of 4 gives syscolor(6) and 5 or more gives
                    ' syscolor(7).
                    Case 3 To w - 1
                        tcolor = syscolor(6)
                    Case 2
                        tcolor = syscolor(5)
                    Case 1
                        tcolor = syscolor(4)
                    Case 0
                        tcolor = syscolor(0)
                    Case -1
                        tcolor = syscolor(4)
                    Case -2
                        tcolor = syscolor(3)
                    ' With w = 5, counts -4 and -3 give syscolor(2). When w is 3, this range is
                    ' empty and -3 falls to Is <= -w.
                    Case -w + 1 To -3
                        tcolor = syscolor(2)
                    ' With w = 5, a count of -5 or lower gives syscolor(1) and is the only case in
                    ' this branch that sets tf.
                    Case Is <= -w
                        tcolor = syscolor(1)
                        tf = True
                End Select
            ' Fixed bands: above 2 gives syscolor(7) and below -2 gives syscolor(1) with tf set,
            ' whatever w is.
            Case Else
                Select Case z
                    Case Is > 2
                        tcolor = syscolor(7)
                    Case 2
                        tcolor = syscolor(6)
                    Case 1
                        tcolor = syscolor(5)
                    Case 0
                        tcolor = syscolor(0)
                    Case -1
                        tcolor = syscolor(3)
                    Case -2
                        tcolor = syscolor(2)
                    Case Is < -2
                        tcolor = syscolor(1)
                        tf = True

                End Select
        End Select
    End Sub
#End Region
#Region "Subroutine to track limit up/down changes"
    ''' <summary>
    ''' Recolours one sector box when its limit setting changes, using the count already shown in
    ''' the Dud box. The count itself is not changed.
    ''' </summary>
    Private Sub LimitUD1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimitUD1.ValueChanged
        'sub changes back and  forecolor of text boxes reflecting color array as LimitUD value changes
        'call picolor routine (variables w and z)
        w = LimitUD1.Value
        ' Empty or non-numeric Dud text counts as 0, as in the register click.
        z = CType(Val(Dud1.Text), Int16)
        Call picolor(w, z)
        Color1.BackColor = tcolor
    End Sub

    Private Sub LimitUD2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimitUD2.ValueChanged
        w = LimitUD2.Value
        z = CType(Val(Dud2.Text), Int16)
        Call picolor(w, z)
        Color2.BackColor = tcolor
    End Sub

    Private Sub LimitUD3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimitUD3.ValueChanged
        w = LimitUD3.Value
        z = CType(Val(Dud3.Text), Int16)
        Call picolor(w, z)
        Color3.BackColor = tcolor
    End Sub

    Private Sub LimitUD4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimitUD4.ValueChanged
        w = LimitUD4.Value
        z = CType(Val(Dud4.Text), Int16)
        Call picolor(w, z)
        Color4.BackColor = tcolor
    End Sub

    Private Sub LimitUD5_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimitUD5.ValueChanged
        w = LimitUD5.Value
        z = CType(Val(Dud5.Text), Int16)
        Call picolor(w, z)
        Color5.BackColor = tcolor
    End Sub

    Private Sub LimitUD6_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimitUD6.ValueChanged
        w = LimitUD6.Value
        z = CType(Val(Dud6.Text), Int16)
        Call picolor(w, z)
        Color6.BackColor = tcolor
    End Sub

    Private Sub LimitUD7_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimitUD7.ValueChanged
        w = LimitUD7.Value
        z = CType(Val(Dud7.Text), Int16)
        Call picolor(w, z)
        Color7.BackColor = tcolor
    End Sub

    Private Sub LimitUD8_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimitUD8.ValueChanged
        w = LimitUD8.Value
        z = CType(Val(Dud8.Text), Int16)
        Call picolor(w, z)
        Color8.BackColor = tcolor
    End Sub

    Private Sub LimitUD9_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimitUD9.ValueChanged
        w = LimitUD9.Value
        z = CType(Val(Dud9.Text), Int16)
        Call picolor(w, z)
        Color9.BackColor = tcolor
    End Sub

    Private Sub LimitUD10_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimitUD10.ValueChanged
        w = LimitUD10.Value
        z = CType(Val(Dud10.Text), Int16)
        Call picolor(w, z)
        Color10.BackColor = tcolor
    End Sub

    Private Sub LimitUD11_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimitUD11.ValueChanged
        w = LimitUD11.Value
        z = CType(Val(Dud11.Text), Int16)
        Call picolor(w, z)
        Color11.BackColor = tcolor
    End Sub

    Private Sub LimitUD12_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimitUD12.ValueChanged
        w = LimitUD12.Value
        z = CType(Val(Dud12.Text), Int16)
        Call picolor(w, z)
        Color12.BackColor = tcolor
    End Sub

    Private Sub LimitUD13_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimitUD13.ValueChanged
        w = LimitUD13.Value
        z = CType(Val(Dud13.Text), Int16)
        Call picolor(w, z)
        Color13.BackColor = tcolor
    End Sub

    Private Sub LimitUD14_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimitUD14.ValueChanged
        w = LimitUD14.Value
        z = CType(Val(Dud14.Text), Int16)
        Call picolor(w, z)
        Color14.BackColor = tcolor
    End Sub

    Private Sub LimitUD15_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimitUD15.ValueChanged
        w = LimitUD15.Value
        ' For sector 15 only, the first call while fudge is 0 colours with a count of 0 without
        ' reading Dud15.Text and sets fudge to 1. Every later call parses the text.
        If fudge = 0 Then
            z = 0
            fudge = 1
        Else
            z = CType(Val(Dud15.Text), Int16)
        End If

        Call picolor(w, z)
        Color15.BackColor = tcolor
    End Sub
#End Region

#Region "determine color and present limit up/down colors"
    ''' <summary>
    ''' Colours the RSud box with the scaled bands for a fixed limit of 6.
    ''' </summary>
    Private Sub RSud1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RSud1.ValueChanged
        w = 6
        z = RSud1.Value
        ' Because of the negation, a higher RSud value moves toward syscolor(1). For example, 4
        ' becomes -4 and gives syscolor(2). A value of 6 or more gives syscolor(1) with tf set,
        ' and 0 gives syscolor(0).
        Call picolor(w, -z)   ' changes sign for picolor variable to right color plane
        RSud1.BackColor = tcolor
        ' Only the syscolor(1) background gets syscolor(0) text; every other background gets
        ' syscolor(8) text. This writes the form-level x that the register click also uses.
        If tf = True Then
            x = 0
        Else : x = 8
        End If
        RSud1.ForeColor = syscolor(x)
    End Sub

    Private Sub RSud2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RSud2.ValueChanged
        w = 6
        z = RSud2.Value
        Call picolor(w, -z)   ' changes sign for picolor variable to right color plane
        RSud2.BackColor = tcolor
        If tf = True Then
            x = 0
        Else : x = 8
        End If
        RSud2.ForeColor = syscolor(x)
    End Sub

    Private Sub RSud3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RSud3.ValueChanged
        w = 6
        z = RSud3.Value
        Call picolor(w, -z)   ' changes sign for picolor variable to right color plane
        RSud3.BackColor = tcolor
        If tf = True Then
            x = 0
        Else : x = 8
        End If
        RSud3.ForeColor = syscolor(x)
    End Sub

    Private Sub RSud4_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RSud4.ValueChanged
        w = 6
        z = RSud4.Value
        Call picolor(w, -z)   ' changes sign for picolor variable to right color plane
        RSud4.BackColor = tcolor
        If tf = True Then
            x = 0
        Else : x = 8
        End If
        RSud4.ForeColor = syscolor(x)
    End Sub

    Private Sub RSud5_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RSud5.ValueChanged
        w = 6
        z = RSud5.Value
        Call picolor(w, -z)   ' changes sign for picolor variable to right color plane
        RSud5.BackColor = tcolor
        If tf = True Then
            x = 0
        Else : x = 8
        End If
        RSud5.ForeColor = syscolor(x)
    End Sub

    Private Sub RSud6_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RSud6.ValueChanged
        w = 6
        z = RSud6.Value
        Call picolor(w, -z)   ' changes sign for picolor variable to right color plane
        RSud6.BackColor = tcolor
        If tf = True Then
            x = 0
        Else : x = 8
        End If
        RSud6.ForeColor = syscolor(x)
    End Sub

    Private Sub RSud7_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RSud7.ValueChanged
        w = 6
        z = RSud7.Value
        Call picolor(w, -z)   ' changes sign for picolor variable to right color plane
        RSud7.BackColor = tcolor
        If tf = True Then
            x = 0
        Else : x = 8
        End If
        RSud7.ForeColor = syscolor(x)
    End Sub

    Private Sub RSud8_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RSud8.ValueChanged
        w = 6
        z = RSud8.Value
        Call picolor(w, -z)   ' changes sign for picolor variable to right color plane
        RSud8.BackColor = tcolor
        If tf = True Then
            x = 0
        Else : x = 8
        End If
        RSud8.ForeColor = syscolor(x)
    End Sub

    Private Sub RSud9_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RSud9.ValueChanged
        w = 6
        z = RSud9.Value
        Call picolor(w, -z)   ' changes sign for picolor variable to right color plane
        RSud9.BackColor = tcolor
        If tf = True Then
            x = 0
        Else : x = 8
        End If
        RSud9.ForeColor = syscolor(x)
    End Sub

    Private Sub RSud10_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RSud10.ValueChanged
        w = 6
        z = RSud10.Value
        Call picolor(w, -z)   ' changes sign for picolor variable to right color plane
        RSud10.BackColor = tcolor
        If tf = True Then
            x = 0
        Else : x = 8
        End If
        RSud10.ForeColor = syscolor(x)
    End Sub

    Private Sub RSud11_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RSud11.ValueChanged
        w = 6
        z = RSud11.Value
        Call picolor(w, -z)   ' changes sign for picolor variable to right color plane
        RSud11.BackColor = tcolor
        If tf = True Then
            x = 0
        Else : x = 8
        End If
        RSud11.ForeColor = syscolor(x)
    End Sub

    Private Sub RSud12_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RSud12.ValueChanged
        w = 6
        z = RSud12.Value
        Call picolor(w, -z)   ' changes sign for picolor variable to right color plane
        RSud12.BackColor = tcolor
        If tf = True Then
            x = 0
        Else : x = 8
        End If
        RSud12.ForeColor = syscolor(x)
    End Sub

    Private Sub RSud13_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RSud13.ValueChanged
        w = 6
        z = RSud13.Value
        Call picolor(w, -z)   ' changes sign for picolor variable to right color plane
        RSud13.BackColor = tcolor
        If tf = True Then
            x = 0
        Else : x = 8
        End If
        RSud13.ForeColor = syscolor(x)
    End Sub

    Private Sub RSud14_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RSud14.ValueChanged
        w = 6
        z = RSud14.Value
        Call picolor(w, -z)   ' changes sign for picolor variable to right color plane
        RSud14.BackColor = tcolor
        If tf = True Then
            x = 0
        Else : x = 8
        End If
        RSud14.ForeColor = syscolor(x)
    End Sub

    Private Sub RSud15_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RSud15.ValueChanged
        w = 6
        z = RSud15.Value
        Call picolor(w, -z)   ' changes sign for picolor variable to right color plane
        RSud15.BackColor = tcolor
        If tf = True Then
            x = 0
        Else : x = 8
        End If
        RSud15.ForeColor = syscolor(x)
    End Sub

#End Region
#End Region


#Region "Demo Subroutine"
    ''' <summary>
    ''' Shows the demo notice for a locked feature: 1 is file functions and 2 is help.
    ''' </summary>
    Private Sub Demo_sub(ByVal x As Object)
        ' Demo protected routines
        Select Case x
            Case Is = 1
                xstr = "File functions"
            Case Is = 2
                xstr = "Help Info"
        End Select
        ' For any other x, xstr is not assigned here and keeps its earlier value in the message.
        MsgBox("Demo does not include any " & xstr, MsgBoxStyle.OKOnly, "DEMO Alert")
    End Sub
#End Region
End Class
