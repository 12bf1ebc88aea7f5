''' <summary>
''' Runs a test body on its own UI thread, the way the program runs its windows, and answers the
''' modal message boxes it opens: each is recorded in Alerts as "title: text" and closed.
''' </summary>
Public Module Ui

    Public Alerts As New List(Of String)

    Public Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Alerts.Clear()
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

    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Alerts.Add(f.Text & ": " & CStr(text.GetValue(f)))
                f.Close()
            End If
        Next
    End Sub

End Module
