Namespace My.Resources
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("PixelPets.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property close_up_of_a_cute_gerbil_free_photo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("close_up_of_a_cute_gerbil_free_photo"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
