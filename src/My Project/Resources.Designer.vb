Namespace My.Resources

    'Reads the images in Resources.resx, which the build embeds as RuntimeDirs.Resources.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("RuntimeDirs.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property colors() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("colors"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property colors2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("colors2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property colors3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("colors3"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
