''' <summary>
''' Help Info window: shows the user's guide text file read-only in a scrollable text box.
''' </summary>
Public Class FormH
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Protected Textfile As String = "SMM-user_guide.txt"

    Public Sub New()
        MyBase.New()
        TextBox1 = New System.Windows.Forms.TextBox
        TextBox1.Multiline = True
        TextBox1.ReadOnly = True
        TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Controls.Add(TextBox1)
        ClientSize = New Size(560, 440)
        Text = "Help Info"
    End Sub

    Private Sub FormH_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = System.IO.File.ReadAllText(Textfile)
        TextBox1.Select(0, 0)
    End Sub

End Class
