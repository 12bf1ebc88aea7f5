''' <summary>
''' These tests cover the stock tracker window, Form3, which has 12 rows. Each row holds a symbol,
''' sector, pattern and term, five prices, four force values, a days count with its limit, and a
''' Signal coloured like one step of the five-step colour bar. Add, Edit, Clear and Sort change the
''' rows, and EdStkBox lists the symbols in row order, which Stocks reads back. Prices fills one row
''' and clicks ENTER, which recomputes every row's signal. The remaining tests cover save and open,
''' printing and the help window.
''' </summary>
Public Class Form3Tests

    Private Shared Function Tracker() As Form3
        Dim f As New Form3
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' A sector of -1 leaves no sector selected, which is the default.
    ''' </summary>
    Private Shared Sub Add(ByVal f As Form3, ByVal symbol As String, Optional ByVal sector As Integer = -1)
        f.AddSymTBox.Text = symbol
        f.SectListBox.SelectedIndex = sector
        f.AddButton.PerformClick()
    End Sub

    ''' <summary>Support, Entry, Today, Exit and Resist of row n, then ENTER.</summary>
    Private Shared Sub Prices(ByVal f As Form3, ByVal n As Integer, ByVal ParamArray p() As Object)
        Dim boxes = {"SupTBox", "EntryTBox", "TodayTBox", "ExitTBox", "ResTBox"}
        For c = 0 To 4
            Ctl(f, boxes(c) & n).Text = CStr(p(c))
        Next
        f.EnterBut.PerformClick()
    End Sub

    ''' <summary>
    ''' The symbols are joined with commas in the order EdStkBox lists them, which follows the row
    ''' order.
    ''' </summary>
    Private Shared Function Stocks(ByVal f As Form3) As String
        Return String.Join(",", f.EdStkBox.Items.Cast(Of String))
    End Function

    <Fact>
    Public Sub AddPutsTheStockInTheNextFreeRow()
        Ui.Run(
            Sub()
                Dim f = Tracker()
                Assert.Equal("", f.StkLabel1.Text)
                Assert.Equal("", f.TodayTBox1.Text)
                ' An empty symbol raises an alert and adds nothing.
                Add(f, "")
                Assert.Equal({"Add Alert!: Enter a Symbol to add"}, Ui.Alerts)
                Assert.Equal("", Stocks(f))
                f.PatListBox.SelectedIndex = 2
                f.TermListBox.SelectedIndex = 1
                ' The chosen pattern and term are copied into the row along with the symbol and
                ' sector; term index 1 shows "W".
                Add(f, "IBM", 5)
                Assert.Equal("IBM", f.StkLabel1.Text)
                Assert.Equal(f.SectListBox.Items(5), f.StkSecLab1.Text)
                Assert.Equal(f.PatListBox.Items(2), f.PLab1.Text)
                Assert.Equal("W", f.TLab1.Text)
                Assert.Equal("", f.AddSymTBox.Text)
                ' Rows 2 to 12 fill one after another, each taking the next free row.
                For n = 2 To 12
                    Add(f, "S" & n)
                Next
                Assert.Equal("S12", f.StkLabel12.Text)
                ' A thirteenth symbol is refused, and the list keeps its 12 entries.
                Add(f, "ONE MORE")
                Assert.Equal("Add Alert!: All 12 rows are taken", Ui.Alerts.Last)
                Assert.Equal(12, f.EdStkBox.Items.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub SignalIsAStepOfTheColourBar()
        Ui.Run(
            Sub()
                Dim f = Tracker()
                Add(f, "A")
                Add(f, "B")
                Dim bar = {f.colorbar1, f.colorbar2, f.colorbar3, f.colorbar4, f.colorbar5}
                ' With support 10, entry 20, exit 40 and resistance 50, the step depends on where
                ' today's price sits. At support it is step 1, between support and entry step 2,
                ' between entry and exit step 3, between exit and resistance step 4, and at
                ' resistance step 5.
                For Each c In {New With {.Today = 10, .Stp = 1}, New With {.Today = 15, .Stp = 2}, New With {.Today = 30, .Stp = 3},
                               New With {.Today = 45, .Stp = 4}, New With {.Today = 50, .Stp = 5}}
                    Prices(f, 1, 10, 20, c.Today, 40, 50)
                    Assert.Equal(bar(c.Stp - 1).BackColor, f.Signal1.BackColor)
                Next
                ' Days at +Limit: one step toward SELL; at -Limit: one toward BUY; never past the ends.
                Prices(f, 1, 10, 20, 30, 40, 50)
                f.LimitUD1.Value = 2
                f.DaysUD1.Value = 2
                Assert.Equal(f.colorbar4.BackColor, f.Signal1.BackColor)
                f.DaysUD1.Value = -3
                ' A days count of -3, past the -2 limit, moves the signal one step toward BUY,
                ' from 3 to 2.
                Assert.Equal(f.colorbar2.BackColor, f.Signal1.BackColor)
                Prices(f, 1, 10, 20, 5, 40, 50)
                ' A price below support is already at step 1, and the -3 days count cannot push it
                ' below the BUY end.
                Assert.Equal(f.colorbar1.BackColor, f.Signal1.BackColor)
                ' The four forces at 6 or more: one step toward BUY.
                f.DaysUD1.Value = 0
                Prices(f, 1, 10, 20, 30, 40, 50)
                f.ShUD1.Value = 3
                f.BBud1.Value = 2
                ' The four forces total 3 + 2 = 5 here, which is below 6, so the signal stays at
                ' step 3.
                Assert.Equal(f.colorbar3.BackColor, f.Signal1.BackColor)
                f.MgrUD1.Value = 1
                ' Adding 1 brings the total to 6, which moves the signal one step toward BUY.
                Assert.Equal(f.colorbar2.BackColor, f.Signal1.BackColor)
                ' A price that is not a number: alert, white signal, the other rows still computed.
                Prices(f, 2, 1, 2, 9, 4, 5)
                Ui.Alerts.Clear()
                Prices(f, 1, 10, 20, "abc", 40, 50)
                ' The alert names the row's symbol.
                Assert.Equal({"Entry Alert!: Price is not a number for A"}, Ui.Alerts)
                Assert.Equal(Drawing.Color.White, f.Signal1.BackColor)
                Assert.Equal(f.colorbar5.BackColor, f.Signal2.BackColor)
            End Sub)
    End Sub

    <Fact>
    Public Sub EditWritesIntoTheChosenRow()
        Ui.Run(
            Sub()
                Dim f = Tracker()
                Add(f, "A")
                Add(f, "B")
                ' The first Edit click only shows the stock selector.
                f.EditButton.PerformClick()
                Assert.True(f.EdStkBox.Visible And f.EdStkBox.Enabled And f.EdStkLab.Visible)
                f.EditButton.PerformClick()
                ' A second click with no stock selected raises an alert.
                Assert.Equal({"Edit Alert!: Select a Stock to edit"}, Ui.Alerts)
                f.EdStkBox.SelectedIndex = 1
                f.AddSymTBox.Text = "BB"
                f.SectListBox.SelectedIndex = 3
                ' The new symbol and sector are written into row 2, which was chosen in the
                ' selector. Row 1 and the order of the list are unchanged.
                f.EditButton.PerformClick()
                Assert.Equal("A", f.StkLabel1.Text)
                Assert.Equal("BB", f.StkLabel2.Text)
                Assert.Equal(f.SectListBox.Items(3), f.StkSecLab2.Text)
                Assert.Equal("A,BB", Stocks(f))
                Assert.False(f.EdStkBox.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub ClearRemovesTheRowAndMovesTheRestUp()
        Ui.Run(
            Sub()
                Dim f = Tracker()
                Add(f, "A") : Add(f, "B") : Add(f, "C")
                Prices(f, 2, 10, 20, 45, 40, 50)
                f.DaysUD2.Value = 1
                ' The first click shows the selector; the second, with nothing selected, raises an
                ' alert.
                f.DelButton.PerformClick()
                f.DelButton.PerformClick()
                Assert.Equal("Clear Alert!: Select a Stock to clear", Ui.Alerts.Last)
                f.EdStkBox.SelectedIndex = 0
                f.DelButton.PerformClick()
                ' Clearing row 1 moves B and C up one row, and their prices, days count and signal
                ' go with them.
                Assert.Equal("B,C", Stocks(f))
                Assert.Equal("B", f.StkLabel1.Text)
                Assert.Equal("45", f.TodayTBox1.Text)
                Assert.Equal(1D, f.DaysUD1.Value)
                Assert.Equal(f.colorbar5.BackColor, f.Signal1.BackColor)
                Assert.Equal("C", f.StkLabel2.Text)
                ' The last used row is emptied, so the next Add fills it.
                Assert.Equal("", f.StkLabel3.Text)
                Assert.False(f.EdStkBox.Visible)
                Add(f, "D")
                Assert.Equal("D", f.StkLabel3.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub SortOrdersRowsFromBuyToSell()
        Ui.Run(
            Sub()
                Dim f = Tracker()
                Add(f, "A")
                ' Sort stays hidden with one stock and appears once three are listed.
                Assert.False(f.SortButton.Visible)
                Add(f, "B") : Add(f, "C")
                Assert.True(f.SortButton.Visible And f.SortButton.Enabled)
                Prices(f, 1, 10, 20, 45, 40, 50)
                Prices(f, 3, 10, 20, 5, 40, 50)
                f.SortButton.PerformClick()
                ' C, priced below support at the BUY end, comes first. A, at step 4, comes next.
                ' B, with no prices and a white signal, comes last.
                Assert.Equal("C,A,B", Stocks(f))
                Assert.Equal("5", f.TodayTBox1.Text)
                Assert.Equal(f.colorbar1.BackColor, f.Signal1.BackColor)
                Assert.Equal(f.colorbar4.BackColor, f.Signal2.BackColor)
                Assert.Equal(Drawing.Color.White, f.Signal3.BackColor)
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveThenOpenGivesBackEveryRow()
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".drj")
        Ui.Run(
            Sub()
                Dim f = Tracker()
                ' A has no Term chosen: it comes back with a blank T.
                Add(f, "A", 2)
                f.TermListBox.SelectedIndex = 4
                Add(f, "B")
                ' A fractional price checks that decimals survive the save and load.
                Prices(f, 1, 1.5, 2, 3, 4, 5)
                f.LimitUD2.Value = 3 : f.DaysUD2.Value = -2 : f.MgrUD2.Value = 1
                Ui.FileName = path
                f.MenuItemF2.PerformClick()
                Assert.Equal("Action Performed: Data Saved", Ui.Alerts.Last)
                Dim g = Tracker()
                ' The loading window already holds three stocks, so the checks below show that
                ' opening replaces every row rather than merging.
                Add(g, "X") : Add(g, "Y") : Add(g, "Z")
                g.MenuItemF1.PerformClick()
                Assert.Equal("A,B", Stocks(g))
                Assert.Equal("", g.StkLabel3.Text)
                For n = 1 To 12
                    ' Every field of all 12 rows must match as text, including the empty rows, and
                    ' each Signal must also match in colour.
                    For Each name In {"StkLabel", "StkSecLab", "PLab", "TLab", "SupTBox", "EntryTBox", "TodayTBox", "ExitTBox", "ResTBox",
                                      "DaysUD", "LimitUD", "ShUD", "ORud", "BBud", "MgrUD", "Signal"}
                        Assert.Equal(Ctl(f, name & n).Text, Ctl(g, name & n).Text)
                    Next
                    Assert.Equal(Ctl(f, "Signal" & n).BackColor, Ctl(g, "Signal" & n).BackColor)
                Next
                Assert.Equal("Action Performed: Data Loaded", Ui.Alerts.Last)
                ' Another form's header is refused and the rows stay as they were.
                IO.File.WriteAllText(path, """DRJ File/Form 2"",1,""+1""")
                g.MenuItemF1.PerformClick()
                Assert.Equal("File Alert!: Not Valid DRJ file", Ui.Alerts.Last)
                Assert.Equal("A,B", Stocks(g))
                Assert.Equal("A", g.StkLabel1.Text)
            End Sub)
        IO.File.Delete(path)
    End Sub

    <Fact>
    Public Sub PrintDrawsTheCapturedWindow()
        Ui.Run(
            Sub()
                ' Checked inside the colour bar's BUY step. The tracker is wider than the cascade's later places leave room for
                ' on the screen, so it prints from the corner.
                Dim f As New Form3 With {.StartPosition = FormStartPosition.Manual}
                f.Show()
                PrintsTheWindow(f, f.PrintDocument1, f.MenuItemF3, f.colorbar1)
            End Sub)
    End Sub

    <Fact>
    Public Sub HelpInfoOpensTheGuide()
        ' Help Info must open the user's guide from the program's folder.
        Ui.Run(Sub() ShowsTheGuide(Tracker().MenuItemH1))
    End Sub

End Class
