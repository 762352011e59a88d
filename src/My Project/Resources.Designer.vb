Namespace My.Resources

    'The pictures of Resources.resx, read through its ResourceManager.
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("PrintScreenHelper.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property help() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("help"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mainwindow() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mainwindow"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
