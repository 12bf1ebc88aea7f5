''' <summary>
''' Runs a test body on its own UI thread, the way the program runs its windows, and answers the
''' modal windows it opens: each message box is recorded in Alerts as "title: text" and closed; a
''' file dialog gets FileName typed in and OK, or is cancelled when FileName is Nothing; a print
''' dialog gets OK when PrintOK is set, else it is cancelled.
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
                        Field(dialog, GetType(PrintDialog), If(PrintOK, "accept_button", "cancel_button")).PerformClick()
                    Else
                        f.Close()
                    End If
            End Select
        Next
    End Sub

End Module
