Namespace My.Resources
    'The project's strongly typed resources, read from My Project/Resources.resx.
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("SillyClocks.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property about_logo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("about_logo"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
