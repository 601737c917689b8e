Namespace My.Resources
    ' Reads the images of My Project/Resources.resx.
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("ParkinModfirst.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property style_edit() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("style_edit"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property diskcancel() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("diskcancel"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property disk() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("disk"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property accept() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("accept"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property door_out() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("door_out"), Bitmap)
            End Get
        End Property

        Friend ReadOnly Property help_here() As Bitmap
            Get
                Return CType(ResourceManager.GetObject("help_here"), Bitmap)
            End Get
        End Property
    End Module
End Namespace
