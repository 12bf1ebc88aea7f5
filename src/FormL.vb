''' <summary>
''' License window: the Help Info window showing the licence text file.
''' </summary>
Public Class FormL
    Inherits FormH

    Public Sub New()
        MyBase.New()
        Textfile = "BranoBex-EULA.txt"
        Text = "License"
    End Sub

End Class
