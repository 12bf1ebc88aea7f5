Imports System.Drawing.Printing
Imports Microsoft.Win32

Partial Public Class Form2
    Inherits System.Windows.Forms.Form

#Region "MENU"
#End Region

End Class
