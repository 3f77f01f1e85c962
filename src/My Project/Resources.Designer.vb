Namespace My.Resources

    ''' <summary>
    ''' The project's resources: the two link icons, read from Resources.resx.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Windows_7_Taskbar_Thumbnail_Tweaker.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property DeveloperIcon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DeveloperIcon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PublisherIcon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PublisherIcon"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
