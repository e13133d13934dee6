Namespace My.Resources

    '''<summary>
    '''  The program's images, read from Resources.resx.
    '''</summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("SILAPH3D.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _1344390858_statistics() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("1344390858_statistics"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1344393848_help_24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("1344393848_help_24"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
