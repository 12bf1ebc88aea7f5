' Handles the File and Help menu items: loading and saving fifteen rows of four control values
' each as a delimited text file, printing a captured image of the form, and opening a help window.
' Loading and saving both use file number 1 and the header string filehead, and they must agree on
' field order, since the load reads values back in the exact sequence the save writes them.
' Printing works in two steps: CaptureScreen fills PrintModule1.memoryImage, and the PrintPage
' handler then draws that image. When DEMO is True, each File handler calls Demo_sub(1) and
' returns before any file or printer work.
Imports System.Drawing.Printing
Imports Microsoft.Win32

Partial Public Class Form2
    Inherits System.Windows.Forms.Form

#Region "MENU"

#Region " F1-file menu subroutines "

    ''' <summary>
    ''' Asks for a .drj file, checks its first value against filehead, then reads sixty values
    ''' straight into the form's controls, with Loadfile and xstr as shared fields.
    ''' </summary>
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
            Else
                Try
                    ' File number 1 is closed on every path out of the Try, so the next load or
                    ' save can open it again.
                    FileOpen(1, Loadfile, OpenMode.Input)
                    Input(1, xstr)
                    ' A file whose first value differs from filehead is rejected before any
                    ' control is changed, and it is closed before the early exit.
                    If xstr <> filehead Then
                        MsgBox("Not Valid DRJ file", MsgBoxStyle.OkOnly, "File Alert!")
                        FileClose(1)
                        Exit Sub
                    End If
                    ' The order must match the WriteLine calls in MenuItemF2_Click: for each row
                    ' from 1 to 15, the today value, the Dud text, the LimitUD value and the RSud
                    ' value.
                    Input(1, today1.Value)
                    Input(1, Dud1.Text)
                    Input(1, LimitUD1.Value)
                    Input(1, RSud1.Value)

                    Input(1, today2.Value)
                    Input(1, Dud2.Text)
                    Input(1, LimitUD2.Value)
                    Input(1, RSud2.Value)
                    Input(1, today3.Value)
                    Input(1, Dud3.Text)
                    Input(1, LimitUD3.Value)
                    Input(1, RSud3.Value)
                    Input(1, today4.Value)
                    Input(1, Dud4.Text)
                    Input(1, LimitUD4.Value)
                    Input(1, RSud4.Value)
                    Input(1, today5.Value)
                    Input(1, Dud5.Text)
                    Input(1, LimitUD5.Value)
                    Input(1, RSud5.Value)
                    Input(1, today6.Value)
                    Input(1, Dud6.Text)
                    Input(1, LimitUD6.Value)
                    Input(1, RSud6.Value)
                    Input(1, today7.Value)
                    Input(1, Dud7.Text)
                    Input(1, LimitUD7.Value)
                    Input(1, RSud7.Value)
                    Input(1, today8.Value)
                    Input(1, Dud8.Text)
                    Input(1, LimitUD8.Value)
                    Input(1, RSud8.Value)
                    Input(1, today9.Value)
                    Input(1, Dud9.Text)
                    Input(1, LimitUD9.Value)
                    Input(1, RSud9.Value)
                    Input(1, today10.Value)
                    Input(1, Dud10.Text)
                    Input(1, LimitUD10.Value)
                    Input(1, RSud10.Value)
                    Input(1, today11.Value)
                    Input(1, Dud11.Text)
                    Input(1, LimitUD11.Value)
                    Input(1, RSud11.Value)
                    Input(1, today12.Value)
                    Input(1, Dud12.Text)
                    Input(1, LimitUD12.Value)
                    Input(1, RSud12.Value)
                    Input(1, today13.Value)
                    Input(1, Dud13.Text)
                    Input(1, LimitUD13.Value)
                    Input(1, RSud13.Value)
                    Input(1, today14.Value)
                    Input(1, Dud14.Text)
                    Input(1, LimitUD14.Value)
                    Input(1, RSud14.Value)
                    Input(1, today15.Value)
                    Input(1, Dud15.Text)
                    Input(1, LimitUD15.Value)
                    Input(1, RSud15.Value)
                    FileClose(1)
                    ' Runs after the file is closed, so the click handler of RegButton works on
                    ' the newly loaded values.
                    RegButton.PerformClick()
                    MsgBox("Data Loaded", MsgBoxStyle.OkOnly, "Action Performed")
                Catch      ' Trap the error if we try to input past the end of file.
                    MsgBox("File Error", MsgBoxStyle.OkOnly, "File Alert!")
                    FileClose(1)
                End Try
            End If
        Else
            ' xstr is reused only to build the message text "File Cancel".
            xstr = "Cancel"
            MsgBox("File " & xstr, MsgBoxStyle.OkOnly, "File Alert!")
        End If

    End Sub


    Private Sub MenuItemF2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemF2.Click
        If DEMO = True Then
            Demo_sub(1)
            Exit Sub
        End If
        ' A file saved with the .txt choice has the same content, but the open dialog filter lists
        ' only .drj files.
        SaveFileDialog1.Filter = "DRJ files(*.drj)|*.drj|text files(*.txt)|*.txt"
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            Loadfile = SaveFileDialog1.FileName
            Try
                ' OpenMode.Output creates the file, or replaces an existing file's contents.
                FileOpen(1, Loadfile, OpenMode.Output)
                ' WriteLine writes its arguments comma-delimited with strings quoted, one line per
                ' call, which is the form Input reads back; the header line comes first so the
                ' load can verify it.
                WriteLine(1, filehead)
                ' Each call writes one row, so row 1 is the file's second line and row 15 is its
                ' sixteenth.
                WriteLine(1, today1.Value, Dud1.Text, LimitUD1.Value, RSud1.Value)
                WriteLine(1, today2.Value, Dud2.Text, LimitUD2.Value, RSud2.Value)
                WriteLine(1, today3.Value, Dud3.Text, LimitUD3.Value, RSud3.Value)
                WriteLine(1, today4.Value, Dud4.Text, LimitUD4.Value, RSud4.Value)
                WriteLine(1, today5.Value, Dud5.Text, LimitUD5.Value, RSud5.Value)
                WriteLine(1, today6.Value, Dud6.Text, LimitUD6.Value, RSud6.Value)
                WriteLine(1, today7.Value, Dud7.Text, LimitUD7.Value, RSud7.Value)
                WriteLine(1, today8.Value, Dud8.Text, LimitUD8.Value, RSud8.Value)
                WriteLine(1, today9.Value, Dud9.Text, LimitUD9.Value, RSud9.Value)
                WriteLine(1, today10.Value, Dud10.Text, LimitUD10.Value, RSud10.Value)
                WriteLine(1, today11.Value, Dud11.Text, LimitUD11.Value, RSud11.Value)
                WriteLine(1, today12.Value, Dud12.Text, LimitUD12.Value, RSud12.Value)
                WriteLine(1, today13.Value, Dud13.Text, LimitUD13.Value, RSud13.Value)
                WriteLine(1, today14.Value, Dud14.Text, LimitUD14.Value, RSud14.Value)
                WriteLine(1, today15.Value, Dud15.Text, LimitUD15.Value, RSud15.Value)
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
            ' A fresh PrinterSettings makes the dialog start from the default printer on every use
            ' instead of the last choice.
            Me.PrintDialog1.PrinterSettings = New Printing.PrinterSettings
            If Me.PrintDialog1.ShowDialog() = DialogResult.OK Then
                ' The document prints with the printer and options chosen in the dialog.
                Me.PrintDocument1.PrinterSettings = Me.PrintDialog1.PrinterSettings
                ' Must run before Print, because the PrintPage handler draws whatever memoryImage
                ' holds at that moment.
                CaptureScreen(Me)
                ' Print raises PrintPage; the handler never sets HasMorePages, so exactly one page
                ' is printed.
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

        ' Draws the captured form image at its own size, offset 75 right and 50 down from the
        ' page's top-left corner, with no scaling to fit the page.
        e.Graphics.DrawImage(PrintModule1.memoryImage, 75, 50)
    End Sub


#End Region


#Region " H1-Help menu subroutines "

    Private Sub MenuItemH1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemH1.Click
        ' The guide file is looked up by a relative path, so it must be in the current working
        ' directory; the FormH instance is created even when it is not shown.
        Dim FormH_reference As New FormH
        If System.IO.File.Exists("SMM-user_guide.txt") = True Then
            FormH_reference.Show()
        Else
            MsgBox("User's Guide file not found; please read the User's Guide on the Sam Sample web site.", MsgBoxStyle.OkOnly, "Help Alert!")
        End If
    End Sub

#End Region

#End Region

End Class
