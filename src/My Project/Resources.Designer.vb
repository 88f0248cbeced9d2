Namespace My.Resources

    'Module de ressources fortement typé : il donne l'image de PictureBox1.
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("WindowsApplication1.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property anglais() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("anglais"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
