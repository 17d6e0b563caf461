Namespace My.Resources

    ''' <summary>
    ''' The toolbar's navigation images, read from My Project\Resources.resx.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("PazToolbar.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Back() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Back"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _Next() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Next"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property skipover() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("skipover"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property skipPrev() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("skipPrev"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
