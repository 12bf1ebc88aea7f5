Imports Stock_Market_Model

Public Class Form1Tests

    <Fact>
    Public Sub MainWindowStartsWithItsValues()
        Ui.Run(
            Sub()
                Dim f As New Form1
                f.Show()
                Assert.True(f.IntroBox.Visible)
                Assert.Equal(Today.ToString("MMM d, yyyy", Globalization.CultureInfo.InvariantCulture), f.dateLab.Text)
                ' The Dow a quarter of the way up from support to resistance scores 50.
                f.CurLevelD.Value = 250
                Assert.Equal("50", f.TechValD.Text)
                Dim weights = f.TechWtD.Value + f.TechWtN.Value + f.TechWtS.Value + f.TechWtB.Value
                Assert.Equal(CStr(CShort(f.TechWtD.Value * 50 / weights)), f.TechValue.Text)
                ' With only the week strength set, the calendar is 20 * the week's score * strength / 68, or / 103 on a special day.
                f.CalStrQ.Value = 0 : f.CalStrM.Value = 0 : f.CalStrD.Value = 0 : f.CalStrS.Value = 0
                f.CalStrW.Value = f.CalStrW.Maximum
                Dim week = {5, 2.5, 1.6, 1, 1}((Today.Day - 1) \ 7)
                Assert.Equal(CStr(CShort(20 * week * f.CalStrW.Maximum / If(f.CalValS.Text = "0", 68, 103))), f.CalValue.Text)
                Dim index = (CInt(f.MktValue.Text) * f.OMVwtMF.Value + CInt(f.CalValue.Text) * f.OMVwtC.Value +
                             CInt(f.TechValue.Text) * f.OMVwtT.Value) / (f.OMVwtMF.Value + f.OMVwtC.Value + f.OMVwtT.Value)
                Assert.Equal(CStr(CShort(index)), f.OverValue.Text)
            End Sub)
        Assert.Empty(Ui.Alerts)
    End Sub

End Class
