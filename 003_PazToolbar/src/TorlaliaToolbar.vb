Namespace Global.BaseComponent
    ''' <summary>
    ''' The toolbar as the forms name it: BaseComponent.TorlaliaToolbar is this project's PazToolbar.
    ''' </summary>
    Public Class TorlaliaToolbar
        Inherits Global.PazToolbar.PazToolbar

        ''' <summary>
        ''' The forms show only the first row, so the record navigator moves up into it, in front of
        ''' the buttons from BtnTaeedieh on, which none of them uses.
        ''' </summary>
        Public Sub New()
            Navigator.Location = New System.Drawing.Point(BtnTaeedieh.Left, 2)
            Navigator.BringToFront()
        End Sub
    End Class
End Namespace
