''' <summary>
''' Declares a form whose Load event handler runs no code.
''' </summary>
Public Class FrmPrint
    Private Sub FrmPrint_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
