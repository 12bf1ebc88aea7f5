''' <summary>
''' Runs a test body on its own UI thread, the way the program runs its windows, and answers the
''' modal windows it opens: each message box is recorded in Alerts as "title: text" and closed; a
''' file dialog gets FileName typed in and OK, or is cancelled when FileName is Nothing; a print
''' dialog gets two copies chosen and OK when PrintOK is set, else it is cancelled.
''' </summary>
Public Module Ui

    Public Alerts As New List(Of String)
    Public FileName As String
    Public PrintOK As Boolean

    Public Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Alerts.Clear()
        FileName = Nothing
        PrintOK = False
        Dim t As New Threading.Thread(
            Sub()
                Dim timer As New Timer With {.Interval = 100}
                AddHandler timer.Tick, AddressOf Answer
                timer.Start()
                Try
                    body()
                Catch ex As Exception
                    failure = ex
                Finally
                    timer.Dispose()
                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                        f.Dispose()
                    Next
                End Try
            End Sub)
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.Start()
        t.Join()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>The control of that name on the form, found through its panels too.</summary>
    Public Function Ctl(ByVal f As Form, ByVal name As String) As Object
        Return f.Controls.Find(name, True)(0)
    End Function

    Private Function Field(ByVal obj As Object, ByVal type As Type, ByVal name As String) As Object
        Return type.GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(obj)
    End Function

    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            Select Case f.GetType().Name
                Case "MessageBoxForm"
                    Alerts.Add(f.Text & ": " & CStr(Field(f, f.GetType(), "msgbox_text")))
                    f.Close()
                Case "DialogForm"
                    Dim dialog = Field(f, f.GetType(), "owner")
                    If TypeOf dialog Is FileDialog AndAlso FileName IsNot Nothing Then
                        Field(dialog, GetType(FileDialog), "fileNameComboBox").Text = FileName
                        Field(dialog, GetType(FileDialog), "openSaveButton").PerformClick()
                    ElseIf TypeOf dialog Is PrintDialog Then
                        Field(dialog, GetType(PrintDialog), "updown_copies").Value = 2
                        Field(dialog, GetType(PrintDialog), If(PrintOK, "accept_button", "cancel_button")).PerformClick()
                    Else
                        f.Close()
                    End If
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Prints form f from its File > Print menu onto a PagePrinter: the captured window stands on the
    ''' page at (75, 50), checked at a point inside spot, with the copies chosen in the dialog. A
    ''' second print is cancelled.
    ''' </summary>
    Public Sub PrintsTheWindow(ByVal f As Form, ByVal document As Drawing.Printing.PrintDocument, ByVal print As MenuItem, ByVal spot As Control)
        Dim printer As New PagePrinter
        document.PrintController = printer
        PrintOK = True
        print.PerformClick()
        Assert.Equal({"Action Performed: Print done"}, Alerts)
        Assert.Equal(2S, document.PrinterSettings.Copies)
        Assert.Equal(f.Size, PrintModule1.memoryImage.Size)
        Dim p = f.PointToScreen(spot.Location + New Size(3, 3)) - New Size(f.Location)
        Assert.Equal(spot.BackColor.ToArgb(), PrintModule1.memoryImage.GetPixel(p.X, p.Y).ToArgb())
        Assert.Equal(spot.BackColor.ToArgb(), printer.Page.GetPixel(75 + p.X, 50 + p.Y).ToArgb())
        PrintOK = False
        print.PerformClick()
        Assert.Equal("Print Alert!: Print Cancel", Alerts.Last)
    End Sub

    ''' <summary>Help > Help Info, clicked in the program's folder, shows the guide's text in FormH.</summary>
    Public Sub ShowsTheGuide(ByVal help As MenuItem)
        Dim home = Environment.CurrentDirectory
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Try
            help.PerformClick()
            Assert.Equal(IO.File.ReadAllText("SMM-user_guide.txt"), Application.OpenForms.OfType(Of FormH).Single().TextBox1.Text)
        Finally
            Environment.CurrentDirectory = home
        End Try
    End Sub

End Module

''' <summary>Stands in for the printer: each page is drawn on a bitmap.</summary>
Public Class PagePrinter
    Inherits Drawing.Printing.PrintController
    Public Page As New Bitmap(850, 1100)
    Public Overrides Function OnStartPage(ByVal document As Drawing.Printing.PrintDocument, ByVal e As Drawing.Printing.PrintPageEventArgs) As Graphics
        Return Graphics.FromImage(Page)
    End Function
    Public Overrides Sub OnEndPage(ByVal document As Drawing.Printing.PrintDocument, ByVal e As Drawing.Printing.PrintPageEventArgs)
        e.Graphics.Dispose()
    End Sub
End Class
