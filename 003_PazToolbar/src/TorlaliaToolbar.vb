Namespace Global.BaseComponent
    ''' <summary>
    ''' The toolbar as the forms name it: BaseComponent.TorlaliaToolbar is this project's PazToolbar.
    ''' </summary>
    Public Class TorlaliaToolbar
        Inherits Global.PazToolbar.PazToolbar
    End Class
End Namespace
