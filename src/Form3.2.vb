Partial Public Class Form3
    Inherits System.Windows.Forms.Form

#Region "Collections"

    ' Limit collection

    ' Support collection

    ' Edit and Delete buttons

    ' Sort button

    'Result collection

    ' SSS Signal collection

    ' Enter button

    ' Labels used in form
    ' Panel used in form

#End Region

End Class
