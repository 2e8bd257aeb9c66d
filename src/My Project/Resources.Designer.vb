Namespace My.Resources

    ''' <summary>
    ''' The project's resources, read from My Project/Resources.resx.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New System.Resources.ResourceManager("AlroDex.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property sanand() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sanand"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
