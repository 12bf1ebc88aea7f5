''' <summary>
''' Window capture for the forms' Print menus: CaptureScreen takes the form's window as shown on
''' the screen into memoryImage, which each form's PrintPage handler draws.
''' </summary>
Module PrintModule1

    Public memoryImage As Bitmap

    Public Sub CaptureScreen(ByVal frm As System.Windows.Forms.Form)
        memoryImage = New Bitmap(frm.Width, frm.Height)
        Using g As Graphics = Graphics.FromImage(memoryImage)
            g.CopyFromScreen(frm.Location, Point.Empty, frm.Size)
        End Using
    End Sub

End Module
