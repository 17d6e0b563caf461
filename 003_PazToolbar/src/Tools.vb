''' <summary>
''' Input helpers shared by the toolbar's text boxes.
''' </summary>
Public Module Tools
    ''' <summary>
    ''' KeyPress filter that lets only digits and control keys (such as Backspace) through.
    ''' </summary>
    Public Sub GiveNumberOnly(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then e.Handled = True
    End Sub
End Module
