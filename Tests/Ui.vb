''' <summary>
''' Finding controls by name on a form, as a user would see them, and pressing keys on it.
''' </summary>
Public Module Ui
    Public Function Ctl(Of T As Control)(parent As Control, name As String) As T
        Return CType(parent.Controls.Find(name, True).First(), T)
    End Function

    ''' <summary>Raises the form's KeyDown as a key press would.</summary>
    Public Sub Press(frm As Form, key As Keys)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm, {New KeyEventArgs(key)})
    End Sub

    ''' <summary>Sends a key down to a control as the message loop does; the form previews it from there.</summary>
    Public Sub KeyIn(ctl As Control, key As Keys)
        GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ctl, {Message.Create(ctl.Handle, &H100, New IntPtr(key), IntPtr.Zero)})
    End Sub
End Module
