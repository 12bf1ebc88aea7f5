Partial Public Class Form3
    Inherits System.Windows.Forms.Form

#Region "Collections"

    ' Limit collection
    Dim DaysUD(), LimitUD(), ShUD(), ORud(), BBud(), MgrUD() As System.Windows.Forms.NumericUpDown

    ' Support collection
    Dim SupTBox(), EntryTBox(), TodayTBox(), ExitTBox(), ResTBox() As System.Windows.Forms.TextBox

    ' SSS Signal collection
    Dim Signal() As System.Windows.Forms.TextBox

    ' Labels used in form
    Dim StkLabel(), StkSecLab(), PLab(), TLab() As System.Windows.Forms.Label

    ''' <summary>
    ''' A free row: no symbol, sector, pattern, term or prices, days 0, limit 1 and no forces.
    ''' </summary>
    Dim BlankRow() As Object = {"", "", "", "", "", "", "", "", "", 0, 1, 0, 0, 0, 0}

    ''' <summary>
    ''' Rows 1 to 12 of one control family, each control tagged with its row number.
    ''' </summary>
    Private Function Family(Of T As System.Windows.Forms.Control)(ByVal name As String) As T()
        Dim c(stkmax) As T
        For i = 1 To stkmax
            c(i) = CType(Controls.Find(name & i, True)(0), T)
            c(i).Tag = i
        Next
        Return c
    End Function

#End Region

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If DEMO = True Then
            DemoLab.Visible = True
        End If
        filehead = "DRJ File/Form 3"
        stkmax = 12
        ReDim term(stkmax)
        DaysUD = Family(Of System.Windows.Forms.NumericUpDown)("DaysUD")
        LimitUD = Family(Of System.Windows.Forms.NumericUpDown)("LimitUD")
        ShUD = Family(Of System.Windows.Forms.NumericUpDown)("ShUD")
        ORud = Family(Of System.Windows.Forms.NumericUpDown)("ORud")
        BBud = Family(Of System.Windows.Forms.NumericUpDown)("BBud")
        MgrUD = Family(Of System.Windows.Forms.NumericUpDown)("MgrUD")
        SupTBox = Family(Of System.Windows.Forms.TextBox)("SupTBox")
        EntryTBox = Family(Of System.Windows.Forms.TextBox)("EntryTBox")
        TodayTBox = Family(Of System.Windows.Forms.TextBox)("TodayTBox")
        ExitTBox = Family(Of System.Windows.Forms.TextBox)("ExitTBox")
        ResTBox = Family(Of System.Windows.Forms.TextBox)("ResTBox")
        Signal = Family(Of System.Windows.Forms.TextBox)("Signal")
        StkLabel = Family(Of System.Windows.Forms.Label)("StkLabel")
        StkSecLab = Family(Of System.Windows.Forms.Label)("StkSecLab")
        PLab = Family(Of System.Windows.Forms.Label)("PLab")
        TLab = Family(Of System.Windows.Forms.Label)("TLab")
        ' Step 0 is a row with no signal; steps 1 (BUY) to 5 (SELL) are the colour bar's colours.
        syscolor = New System.Drawing.Color() {Color.White, colorbar1.BackColor, colorbar2.BackColor, _
            colorbar3.BackColor, colorbar4.BackColor, colorbar5.BackColor}
        ' The designer's sample stock in row 1 is placeholder: the tracker starts with no stocks.
        SetRow(1, BlankRow)
    End Sub

#Region "Rows"

    ''' <summary>
    ''' Row n's values, in the order the file holds them: symbol, sector, pattern, term, the five
    ''' prices, days, limit and the four forces.
    ''' </summary>
    Private Function GetRow(ByVal n As Byte) As Object()
        Return New Object() {StkLabel(n).Text, StkSecLab(n).Text, PLab(n).Text, term(n), SupTBox(n).Text, _
            EntryTBox(n).Text, TodayTBox(n).Text, ExitTBox(n).Text, ResTBox(n).Text, DaysUD(n).Value, _
            LimitUD(n).Value, ShUD(n).Value, ORud(n).Value, BBud(n).Value, MgrUD(n).Value}
    End Function

    ''' <summary>
    ''' Writes a row's values into row n. cond1 holds off the row controls' recalculation while
    ''' the row is only partly written.
    ''' </summary>
    Private Sub SetRow(ByVal n As Byte, ByVal r() As Object)
        cond1 = True
        StkLabel(n).Text = r(0)
        StkSecLab(n).Text = r(1)
        PLab(n).Text = r(2)
        term(n) = r(3)
        TLab(n).Text = Strings.Left(term(n), 1)
        SupTBox(n).Text = r(4)
        EntryTBox(n).Text = r(5)
        TodayTBox(n).Text = r(6)
        ExitTBox(n).Text = r(7)
        ResTBox(n).Text = r(8)
        DaysUD(n).Value = r(9)
        LimitUD(n).Value = r(10)
        ShUD(n).Value = r(11)
        ORud(n).Value = r(12)
        BBud(n).Value = r(13)
        MgrUD(n).Value = r(14)
        cond1 = False
    End Sub

    ''' <summary>
    ''' Refills the Select Stock list from the tracked rows, and shows SORT while two or more
    ''' stocks are tracked.
    ''' </summary>
    Private Sub ListStocks()
        EdStkBox.Items.Clear()
        For i = 1 To stknum
            EdStkBox.Items.Add(StkLabel(i).Text)
        Next
        SortButton.Visible = stknum >= 2
        SortButton.Enabled = stknum >= 2
    End Sub

    Private Sub ShowStocks(ByVal tf As Boolean)
        EdStkLab.Visible = tf
        EdStkBox.Visible = tf
        EdStkBox.Enabled = tf
    End Sub

#End Region

#Region "Signals"

    ''' <summary>
    ''' Colours row n's signal with a step of the colour bar, 1 (BUY) to 5 (SELL), from Today
    ''' against the row's levels, then one step toward SELL at or beyond +Limit days, one toward
    ''' BUY at or beyond -Limit days, and one toward BUY when the four forces reach 6.
    ''' </summary>
    Private Sub CalcSignal(ByVal n As Byte)
        Dim box() As System.Windows.Forms.TextBox = {SupTBox(n), EntryTBox(n), TodayTBox(n), ExitTBox(n), ResTBox(n)}
        Dim prc(4) As Single
        For j = 0 To 4
            If Not IsNumeric(box(j).Text) Then
                Signal(n).BackColor = syscolor(0)
                MsgBox("Price is not a number for " & StkLabel(n).Text, MsgBoxStyle.OkOnly, "Entry Alert!")
                Exit Sub
            End If
            prc(j) = CSng(box(j).Text)
        Next
        xprc = prc(2)
        If xprc <= prc(0) Then
            w = 1
        ElseIf xprc <= prc(1) Then
            w = 2
        ElseIf xprc >= prc(4) Then
            w = 5
        ElseIf xprc >= prc(3) Then
            w = 4
        Else
            w = 3
        End If
        If DaysUD(n).Value >= LimitUD(n).Value Then
            w = w + 1
        ElseIf DaysUD(n).Value <= -LimitUD(n).Value Then
            w = w - 1
        End If
        If ShUD(n).Value + ORud(n).Value + BBud(n).Value + MgrUD(n).Value >= 6 Then w = w - 1
        w = Math.Max(1, Math.Min(5, w))
        Signal(n).BackColor = syscolor(w)
    End Sub

    Private Sub EnterBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnterBut.Click
        ' The price boxes raise no events, so ENTER recomputes every tracked row.
        For i = 1 To stknum
            CalcSignal(i)
        Next
    End Sub

    Private Sub RowUD_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles DaysUD1.ValueChanged, DaysUD2.ValueChanged, DaysUD3.ValueChanged, DaysUD4.ValueChanged, _
            DaysUD5.ValueChanged, DaysUD6.ValueChanged, DaysUD7.ValueChanged, DaysUD8.ValueChanged, _
            DaysUD9.ValueChanged, DaysUD10.ValueChanged, DaysUD11.ValueChanged, _
            DaysUD12.ValueChanged, LimitUD1.ValueChanged, LimitUD2.ValueChanged, _
            LimitUD3.ValueChanged, LimitUD4.ValueChanged, LimitUD5.ValueChanged, _
            LimitUD6.ValueChanged, LimitUD7.ValueChanged, LimitUD8.ValueChanged, _
            LimitUD9.ValueChanged, LimitUD10.ValueChanged, LimitUD11.ValueChanged, _
            LimitUD12.ValueChanged, ShUD1.ValueChanged, ShUD2.ValueChanged, ShUD3.ValueChanged, _
            ShUD4.ValueChanged, ShUD5.ValueChanged, ShUD6.ValueChanged, ShUD7.ValueChanged, _
            ShUD8.ValueChanged, ShUD9.ValueChanged, ShUD10.ValueChanged, ShUD11.ValueChanged, _
            ShUD12.ValueChanged, ORud1.ValueChanged, ORud2.ValueChanged, ORud3.ValueChanged, _
            ORud4.ValueChanged, ORud5.ValueChanged, ORud6.ValueChanged, ORud7.ValueChanged, _
            ORud8.ValueChanged, ORud9.ValueChanged, ORud10.ValueChanged, ORud11.ValueChanged, _
            ORud12.ValueChanged, BBud1.ValueChanged, BBud2.ValueChanged, BBud3.ValueChanged, _
            BBud4.ValueChanged, BBud5.ValueChanged, BBud6.ValueChanged, BBud7.ValueChanged, _
            BBud8.ValueChanged, BBud9.ValueChanged, BBud10.ValueChanged, BBud11.ValueChanged, _
            BBud12.ValueChanged, MgrUD1.ValueChanged, MgrUD2.ValueChanged, MgrUD3.ValueChanged, _
            MgrUD4.ValueChanged, MgrUD5.ValueChanged, MgrUD6.ValueChanged, MgrUD7.ValueChanged, _
            MgrUD8.ValueChanged, MgrUD9.ValueChanged, MgrUD10.ValueChanged, MgrUD11.ValueChanged, _
            MgrUD12.ValueChanged
        ' The designer sets values before the rows are tagged, so Tag is Nothing (row 0) then.
        ix = sender.Tag
        If ix >= 1 And ix <= stknum And Not cond1 Then CalcSignal(ix)
    End Sub

#End Region

#Region "Add, Edit, Clear and Sort"

    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        xstr = Trim(AddSymTBox.Text)
        If xstr = "" Then
            MsgBox("Enter a Symbol to add", MsgBoxStyle.OkOnly, "Add Alert!")
            Exit Sub
        End If
        If stknum >= stkmax Then
            MsgBox("All " & stkmax & " rows are taken", MsgBoxStyle.OkOnly, "Add Alert!")
            Exit Sub
        End If
        stknum = stknum + 1
        SetStock(stknum)
    End Sub

    ''' <summary>
    ''' Writes the typed Symbol (if any) and the chosen Sector, Pattern and Term into row n.
    ''' </summary>
    Private Sub SetStock(ByVal n As Byte)
        If Trim(AddSymTBox.Text) <> "" Then StkLabel(n).Text = Trim(AddSymTBox.Text)
        StkSecLab(n).Text = SectListBox.SelectedItem
        PLab(n).Text = PatListBox.SelectedItem
        term(n) = If(TermListBox.SelectedItem, "")
        TLab(n).Text = Strings.Left(term(n), 1)
        AddSymTBox.Text = ""
        ListStocks()
    End Sub

    ''' <summary>
    ''' EDIT and CLEAR take two clicks: the first (armed False) arms the button and shows Select
    ''' Stock; the next, with a stock chosen, hides the list again and returns True. No stock
    ''' chosen: an alert.
    ''' </summary>
    Private Function Chosen(ByRef armed As Boolean, ByVal verb As String) As Boolean
        If Not armed Then
            edit = False
            delet = False
            armed = True
            ShowStocks(True)
            Return False
        End If
        If EdStkBox.SelectedIndex < 0 Then
            MsgBox("Select a Stock to " & LCase(verb), MsgBoxStyle.OkOnly, verb & " Alert!")
            Return False
        End If
        armed = False
        ShowStocks(False)
        Return True
    End Function

    Private Sub EditButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditButton.Click
        If Chosen(edit, "Edit") Then SetStock(EdStkBox.SelectedIndex + 1)
    End Sub

    ''' <summary>
    ''' Removes the chosen stock's row and moves the rows below it up, each with its signal.
    ''' </summary>
    Private Sub DelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelButton.Click
        If Not Chosen(delet, "Clear") Then Exit Sub
        For edix = EdStkBox.SelectedIndex + 1 To stknum - 1
            SetRow(edix, GetRow(edix + 1))
            Signal(edix).BackColor = Signal(edix + 1).BackColor
        Next
        SetRow(stknum, BlankRow)
        Signal(stknum).BackColor = syscolor(0)
        stknum = stknum - 1
        ListStocks()
    End Sub

    Private Sub SortButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SortButton.Click
        Dim rows As New List(Of Object())
        Dim cols As New List(Of System.Drawing.Color)
        For i = 1 To stknum
            rows.Add(GetRow(i))
            cols.Add(Signal(i).BackColor)
        Next
        ' BUY (step 1) first and SELL (step 5) last; rows with no signal (step 0) go after them.
        Dim order = Enumerable.Range(0, stknum).OrderBy(Function(r) (Array.IndexOf(syscolor, cols(r)) + 5) Mod 6).ToList()
        For i = 1 To stknum
            SetRow(i, rows(order(i - 1)))
            Signal(i).BackColor = cols(order(i - 1))
        Next
        ListStocks()
    End Sub

#End Region

#Region " File and Help menus "

    Private Sub MenuItemF1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemF1.Click
        If DEMO = True Then
            Demo_sub(1)
            Exit Sub
        End If
        OpenFileDialog1.Filter = "DRJ files(*.drj)|*.drj"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Loadfile = OpenFileDialog1.FileName
            If System.IO.File.Exists(Loadfile) = False Then
                MsgBox("File Not Found", MsgBoxStyle.OkOnly, "File Alert!")
                Exit Sub
            End If
            Try
                ' Fields are read in the order MenuItemF2_Click writes them: the header, the stock
                ' count, then each tracked row's values as GetRow lists them.
                FileOpen(1, Loadfile, OpenMode.Input)
                Input(1, xstr)
                If xstr <> filehead Then
                    MsgBox("Not Valid DRJ file", MsgBoxStyle.OkOnly, "File Alert!")
                    FileClose(1)
                    Exit Sub
                End If
                Input(1, k)
                For i = 1 To stkmax
                    Dim r() As Object = BlankRow.Clone()
                    If i <= k Then
                        For j = 0 To 14
                            Input(1, r(j))
                        Next
                    End If
                    SetRow(i, r)
                    Signal(i).BackColor = syscolor(0)
                Next
                FileClose(1)
                stknum = k
                ListStocks()
                EnterBut.PerformClick()
                MsgBox("Data Loaded", MsgBoxStyle.OkOnly, "Action Performed")
            Catch
                MsgBox("File Error", MsgBoxStyle.OkOnly, "File Alert!")
                FileClose(1)
            End Try
        Else
            xstr = "Cancel"
            MsgBox("File " & xstr, MsgBoxStyle.OkOnly, "File Alert!")
        End If
    End Sub

    Private Sub MenuItemF2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemF2.Click
        If DEMO = True Then
            Demo_sub(1)
            Exit Sub
        End If
        SaveFileDialog1.Filter = "DRJ files(*.drj)|*.drj|text files(*.txt)|*.txt"
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            Loadfile = SaveFileDialog1.FileName
            Try
                FileOpen(1, Loadfile, OpenMode.Output)
                WriteLine(1, filehead)
                WriteLine(1, stknum)
                For i = 1 To stknum
                    WriteLine(1, GetRow(i))
                Next
                FileClose(1)
                MsgBox("Data Saved", MsgBoxStyle.OkOnly, "Action Performed")
            Catch
                MsgBox("File Error", MsgBoxStyle.OkOnly, "File Alert!")
                FileClose(1)
            End Try
        Else
            xstr = "Cancel"
            MsgBox("File " & xstr, MsgBoxStyle.OkOnly, "File Alert!")
        End If
    End Sub

    Private Sub MenuItemF3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemF3.Click
        If DEMO = True Then
            Demo_sub(1)
            Exit Sub
        End If
        Try
            Me.PrintDialog1.PrinterSettings = New Printing.PrinterSettings
            If Me.PrintDialog1.ShowDialog() = DialogResult.OK Then
                Me.PrintDocument1.PrinterSettings = Me.PrintDialog1.PrinterSettings
                CaptureScreen(Me)
                Me.PrintDocument1.Print()
                MsgBox("Print done", MsgBoxStyle.OkOnly, "Action Performed")
            Else
                xstr = "Cancel"
                MsgBox("Print " & xstr, MsgBoxStyle.OkOnly, "Print Alert!")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        e.Graphics.DrawImage(PrintModule1.memoryImage, 75, 50)
    End Sub

    Private Sub MenuItemH1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemH1.Click
        Dim FormH_reference As New FormH
        If System.IO.File.Exists("SMM-user_guide.txt") = True Then
            FormH_reference.Show()
        Else
            MsgBox("User's Guide file not found.", MsgBoxStyle.OkOnly, "Help Alert!")
        End If
    End Sub

    Private Sub Demo_sub(ByVal x As Object)
        Select Case x
            Case Is = 1
                xstr = "File functions"
        End Select
        MsgBox("Demo does not include any " & xstr, MsgBoxStyle.OKOnly, "DEMO Alert")
    End Sub

#End Region

End Class
