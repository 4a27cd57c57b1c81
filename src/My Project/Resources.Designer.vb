Namespace My.Resources

    'The project's own resources, embedded from My Project\Resources.resx as SeldaVik.Resources.
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("SeldaVik.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property LogoWelnolio() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LogoWelnolio"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
