Namespace My.Resources

    'The project's own resources: My Project/Resources.resx, read through one ResourceManager.
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("RenteDex.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property penguin1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("penguin1"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
