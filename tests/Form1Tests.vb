''' <summary>
''' These tests drive the main analyzer window, Form1, through its own controls and menus on the UI
''' thread that Ui.Run provides. They then read back the score labels, colours, message boxes and
''' opened windows. Each test builds a fresh, shown window with Analyzer and changes up/down values,
''' which makes the window recompute. Ui answers every message box and records it in Ui.Alerts,
''' which Run empties at the start of each test. Several expected values are recomputed from the
''' window's starting weights and today's date rather than written as constants, so they hold
''' whatever those values are.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Show raises the Load event, so the window's start-up code has run before any test changes a
    ''' value. Ui.Run disposes the window when the test body ends.
    ''' </summary>
    Private Shared Function Analyzer() As Form1
        Dim f As New Form1
        f.Show()
        Return f
    End Function

    ''' <summary>Stands in for a week with no Monday holiday.</summary>
    Private Shared Sub NoMondayHoliday(ByVal f As Form1)
        ' MonHol has no control, so reflection writes False into the non-public field directly. If
        ' the field is not found, GetField returns Nothing and the SetValue call throws, which
        ' fails the test.
        GetType(Form1).GetField("MonHol", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, False)
    End Sub

    <Fact>
    Public Sub MainWindowStartsWithItsValues()
        ' The body runs on Ui.Run's single-threaded apartment (STA) thread. Run rethrows any
        ' exception from the body after that thread ends, so a failing Assert still fails the
        ' test.
        Ui.Run(
            Sub()
                ' Where the day is written before the month, the date is still today's.
                Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
                Dim f = Analyzer()
                Assert.True(f.IntroBox.Visible)
                Assert.Equal("Version 1.1", f.versionLabel.Text)
                ' The date label is formatted with the invariant culture, not the en-GB culture
                ' set just above. It shows an abbreviated month name, the day without a leading
                ' zero and a four-digit year.
                Assert.Equal(Today.ToString("MMM d, yyyy", Globalization.CultureInfo.InvariantCulture), f.dateLab.Text)
                ' The Dow a quarter of the way up from support to resistance scores 50.
                f.CurLevelD.Value = 250
                ' The score falls by 100 for each quarter of the way from support towards
                ' resistance. So a quarter of the way gives 50, and halfway (500 in the levels
                ' test below) gives 0.
                Assert.Equal("50", f.TechValD.Text)
                Dim weights = f.TechWtD.Value + f.TechWtN.Value + f.TechWtS.Value + f.TechWtB.Value
                ' The three other indices are expected to score 0 at their starting levels, so
                ' only the Dow term is left in the weighted mean. CShort rounds the result: with a
                ' Dow weight of 1 and total weights of 3, 50 / 3 = 16.67 becomes "17".
                Assert.Equal(CStr(CShort(f.TechWtD.Value * 50 / weights)), f.TechValue.Text)
                ' With only the week strength set, the calendar is 20 * the week's score * strength / 68, or / 103 on a special day.
                f.CalStrQ.Value = 0 : f.CalStrM.Value = 0 : f.CalStrD.Value = 0 : f.CalStrS.Value = 0
                f.CalStrW.Value = f.CalStrW.Maximum
                ' Days 1 to 7 of the month use 5, days 8 to 14 use 2.5, days 15 to 21 use 1.6, and
                ' every later day uses 1. For example, on day 10, (10 - 1) \ 7 = 1 selects 2.5.
                Dim week = {5, 2.5, 1.6, 1, 1}((Today.Day - 1) \ 7)
                Assert.Equal(CStr(CShort(20 * week * f.CalStrW.Maximum / If(f.CalValS.Text = "0", 68, 103))), f.CalValue.Text)
                ' The overall index is the mean of the market, calendar and technical values,
                ' weighted by the three OMVwt controls. It is rebuilt from the labels already
                ' shown, so it checks only how the three values are combined.
                Dim index = (CInt(f.MktValue.Text) * f.OMVwtMF.Value + CInt(f.CalValue.Text) * f.OMVwtC.Value +
                             CInt(f.TechValue.Text) * f.OMVwtT.Value) / (f.OMVwtMF.Value + f.OMVwtC.Value + f.OMVwtT.Value)
                Assert.Equal(CStr(CShort(index)), f.OverValue.Text)
                ' Control.OnClick is protected, so reflection invokes it to raise a Click on
                ' IntroBox the way a mouse click would.
                GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.IntroBox, {EventArgs.Empty})
                Assert.False(f.IntroBox.Visible)
                ' The third Help menu item brings the intro panel back after the click above hid
                ' it.
                f.MenuItemH3.PerformClick()
                Assert.True(f.IntroBox.Visible)
            End Sub)
        ' This check runs after the UI thread has finished, so it confirms that opening the window
        ' raised no message box at all.
        Assert.Empty(Ui.Alerts)
    End Sub

    <Fact>
    Public Sub MarketForcesWeighEachFactor()
        Ui.Run(
            Sub()
                Dim f = Analyzer()
                ' Moving factor 1 away from its default means the restore has something visible to
                ' undo.
                f.mfVal1.Value = 70
                f.RestButton.PerformClick()
                ' Restore defaults raises exactly one message box and also relabels its own
                ' button.
                Assert.Equal({"Action Performed: Defaults Restored"}, Ui.Alerts)
                Assert.Equal("Defaults Restored", f.RestButton.Text)
                Assert.Equal(50D, f.mfVal1.Value)
                Assert.Equal("0", f.MktValue.Text)
                Assert.Equal(Drawing.Color.Black, f.MktValue.ForeColor)
                ' Factor 1 falls with its value (sign -1): strength 10 * (60 - 50) / 10.
                f.mfVal1.Value = 60
                ' Starting from the restored defaults, every factor contributes 0. With sign -1,
                ' factor 1 at 60 gives -1 * 10 * (60 - 50) / 10 = -10. A negative total turns the
                ' label dark red, and the changed factor box turns misty rose.
                Assert.Equal("-10", f.MktValue.Text)
                Assert.Equal(Drawing.Color.DarkRed, f.MktValue.ForeColor)
                Assert.Equal(Drawing.Color.MistyRose, f.mfVal1.BackColor)
                f.mfStrgth1.Value = 5
                ' At strength 5, the same 10-point move gives -5 * 10 / 10 = -5.
                Assert.Equal("-5", f.MktValue.Text)
                ' Reverse flips factor 2 (strength 9) from falling to rising with its value.
                f.mfVal2.Value = 70
                ' Factor 2 at 70 with strength 9 contributes -9 * 20 / 10 = -18, so the total is
                ' -5 - 18 = -23. Once reversed, it contributes +18, giving -5 + 18 = 13, which
                ' turns the label dark green.
                Assert.Equal("-23", f.MktValue.Text)
                f.CheckBox1.Checked = True
                Assert.Equal("+", f.MFsign2.Text)
                Assert.Equal("13", f.MktValue.Text)
                Assert.Equal(Drawing.Color.DarkGreen, f.MktValue.ForeColor)
                ' VIX twice its starting 25 puts the volatility factor at 100.
                f.VIXval.Value = 50
                ' Moving the volatility factor from its default to 100 lowers the total from 13 to
                ' 8.
                Assert.Equal(100D, f.mfVal10.Value)
                Assert.Equal("8", f.MktValue.Text)
                ' The sentiment factor alone decides the trend label: 70 reads UP, 30 reads DOWN
                ' and 50 reads Sideways.
                For Each c In {New With {.Sent = 70, .Trend = "UP"}, New With {.Sent = 30, .Trend = "DOWN"}, New With {.Sent = 50, .Trend = "Sideways"}}
                    f.mfVal9.Value = c.Sent
                    Assert.Equal(c.Trend, f.modLab2.Text)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub TechLevelsScoreEachIndexAndAlertOnceOutsideTheBand()
        Ui.Run(
            Sub()
                Dim f = Analyzer()
                ' Only the Dow keeps a weight, and its offset is 0, so the overall technical value
                ' must equal the Dow score.
                f.TechWtN.Value = 0 : f.TechWtS.Value = 0 : f.TechWtB.Value = 0
                f.TechWtD.Value = 1
                f.MSudD.Value = 0
                ' 2% above resistance 1000: -100 + 100 * 20 / (5% of 1000).
                f.CurLevelD.Value = 1020
                Assert.Equal("-60", f.TechValD.Text)
                Assert.Equal("-60", f.TechValue.Text)
                ' Crossing out of the band raises one alert.
                Assert.Equal({"ALERT!: DOW is <5% ABOVE Resistance"}, Ui.Alerts)
                f.CurLevelD.Value = 1030
                ' 30 points above resistance gives -100 + 100 * 30 / 50 = -40. Because the price
                ' is still outside the band, no second alert is raised.
                Assert.Equal("-40", f.TechValD.Text)
                Assert.Single(Ui.Alerts)
                ' Back inside the band re-arms the alert; the offset moves the percentage base.
                f.CurLevelD.Value = 500
                ' Halfway between the levels scores 0, and returning inside the band re-arms the
                ' alert.
                Assert.Equal("0", f.TechValD.Text)
                f.MSudD.Value = 8
                f.CurLevelD.Value = 1020
                ' With offset 8, the same 20 points count for much less: -100 + 100 * 20 / 500 =
                ' -96, so the 5% base is now ten times larger.
                Assert.Equal("-96", f.TechValD.Text)
                ' Because the return to 500 re-armed the alert, leaving the band again raises a
                ' second one.
                Assert.Equal(2, Ui.Alerts.Count)
                ' Passing through 500 re-arms the alert once more, so dropping below support can
                ' raise the support alert.
                f.CurLevelD.Value = 500
                f.CurLevelD.Value = -200
                Assert.Equal("50", f.TechValD.Text)
                Assert.Equal("ALERT!: DOW is <5% BELOW Support", Ui.Alerts.Last)
            End Sub)
    End Sub

    <Fact>
    Public Sub CalendarWeighsMondayAndChecksYesterday()
        Ui.Run(
            Sub()
                Dim f = Analyzer()
                NoMondayHoliday(f)
                ' Only the day strength is left at a nonzero value, so the calendar value depends
                ' on the day's value alone.
                f.CalStrQ.Value = 0 : f.CalStrM.Value = 0 : f.CalStrW.Value = 0 : f.CalStrS.Value = 0
                f.CalStrD.Value = 1
                ' On a Monday the day's value is twice the Monday value: 20 * 2.8 * 4 / 68 (103 on a special day).
                f.day7 = 1
                f.CalValMon.Value = 2
                Assert.Equal("4", f.CalValD.Text)
                ' 20 * 2.8 * 4 / 68 = 3.29, which rounds to "3". On a special day, 224 / 103 =
                ' 2.17 gives "2".
                Assert.Equal(CStr(CShort(20 * 2.8 * 4 / If(f.CalValS.Text = "0", 68, 103))), f.CalValue.Text)
                Dim tomorrow = f.TomVal.Text
                f.DayCycUD.Value = 3
                ' The streak of up days feeds into tomorrow's projection, so changing it from 0 to
                ' 3 must change TomVal.
                Assert.NotEqual(tomorrow, f.TomVal.Text)
                ' A Yesterday value on a Tuesday with no Monday holiday is voided.
                f.DayCycUD.Value = 0
                f.day7 = 2
                ' Earlier changes may have raised alerts, so the list is emptied to check the
                ' Tuesday rule alone.
                Ui.Alerts.Clear()
                f.CalValYd.Value = 1
                ' The rule undoes the entry by setting the box back to 0 and raises one alert.
                Assert.Equal(0D, f.CalValYd.Value)
                Assert.Equal({"Alert!: Monday value voids Yesterday value on Tuesday"}, Ui.Alerts)
                ' On a Thursday it stands, and a streak of two or more days the other way is inconsistent.
                f.day7 = 4
                f.CalValYd.Value = 1
                Assert.Equal(1D, f.CalValYd.Value)
                f.DayCycUD.Value = -2
                ' A streak of two down days after an up Yesterday raises the inconsistency alert.
                Assert.Equal("Alert!: Days Up/Dn inconsistent with Y'day", Ui.Alerts.Last)
                ' Tomorrow after a Friday is a Monday, whose row scores an up day 37 where Friday's scores it -22:
                ' a tenth of 3.25 * (0.585 * 0.05 * row - 1.125), rounded, is -0.6 after a Thursday and 0 after a Friday.
                f.CalValMon.Value = 0 : f.CalValYd.Value = 0
                f.DayCycUD.Value = 1
                ' After a Thursday, the Friday row's -22 gives 3.25 * (0.585 * 0.05 * -22 - 1.125)
                ' / 10 = -0.575, which rounds to -0.6.
                Dim thursday = CDbl(f.TomVal.Text)
                f.day7 = 5
                ' ValueChanged is raised only when the value actually changes, so the streak goes
                ' to 0 and back to 1 to recompute with day7 = 5. Monday's 37 then gives 3.25 *
                ' (1.082 - 1.125) / 10 = -0.014, which rounds to 0.
                f.DayCycUD.Value = 0 : f.DayCycUD.Value = 1
                Assert.Equal({-0.6, 0}, {thursday, CDbl(f.TomVal.Text)})
            End Sub)
    End Sub

    <Fact>
    Public Sub MarketIndexIsTheWeightedMeanAndZeroWithoutWeights()
        Ui.Run(
            Sub()
                Dim f = Analyzer()
                f.OMVwtMF.Value = 0 : f.OMVwtT.Value = 0
                f.OMVwtC.Value = 3
                ' With only the calendar weighted, the weighted mean reduces to the calendar value
                ' itself.
                Assert.Equal(f.CalValue.Text, f.OverValue.Text)
                f.OMVwtC.Value = 0
                ' When all three weights are 0, the index shows "0" instead of dividing by a zero
                ' total.
                Assert.Equal("0", f.OverValue.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub DemoKeepsTheFileMenuShut()
        Ui.Run(
            Sub()
                Dim f = Analyzer()
                ' FileName is set so that a file dialog would be answered and a file written if
                ' the menu items opened one. The last check proves that none did.
                Ui.FileName = IO.Path.Combine(IO.Path.GetTempPath(), "demo.drj")
                f.MenuItemF1.PerformClick()
                f.MenuItemF2.PerformClick()
                f.MenuItemF3.PerformClick()
                ' Open, Save and Print each raise the same demo message instead.
                Assert.Equal(Enumerable.Repeat("DEMO Alert: Demo does not include any File functions", 3), Ui.Alerts)
                Assert.False(IO.File.Exists(Ui.FileName))
            End Sub)
    End Sub

    <Fact>
    Public Sub HelpInfoAndLicenseShowTheirFiles()
        ' The working directory is shared by the whole process, so it is saved here and restored
        ' after the UI thread ends.
        Dim home = Environment.CurrentDirectory
        Ui.Run(
            Sub()
                Dim f = Analyzer()
                ' Both windows read their text file by a relative name, so the files must be found
                ' in the program's own folder.
                Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
                f.MenuItemH1.PerformClick()
                f.MenuItemH2.PerformClick()
                ' FormL inherits FormH, so this query returns both windows, the guide first and
                ' the license second, in the order they were opened.
                Dim shown = Application.OpenForms.OfType(Of FormH).Select(Function(h) h.TextBox1.Text).ToList()
                Assert.Equal({IO.File.ReadAllText("SMM-user_guide.txt"), IO.File.ReadAllText("BranoBex-EULA.txt")}, shown)
                Assert.True(Application.OpenForms.OfType(Of FormL).Single().TextBox1.ReadOnly)
                ' From the temp folder the relative file names are not expected to resolve, and
                ' each click is expected to report a Help alert instead of showing a window.
                Environment.CurrentDirectory = IO.Path.GetTempPath()
                f.MenuItemH1.PerformClick()
                f.MenuItemH2.PerformClick()
                Assert.Equal(2, Ui.Alerts.Count)
                Assert.All(Ui.Alerts, Sub(a) Assert.StartsWith("Help Alert!: ", a))
            End Sub)
        Environment.CurrentDirectory = home
    End Sub

    <Fact>
    Public Sub LaunchButtonsOpenTheOtherWindows()
        Ui.Run(
            Sub()
                Dim f = Analyzer()
                f.SectorButn.PerformClick()
                f.StockTrkButn.PerformClick()
                ' Each launch button opens exactly one window of its type.
                Assert.Single(Application.OpenForms.OfType(Of Form2))
                Assert.Single(Application.OpenForms.OfType(Of Form3))
            End Sub)
    End Sub

End Class
