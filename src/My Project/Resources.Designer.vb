Namespace My.Resources

    ''' <summary>
    ''' The strongly typed resources of My Project/Resources.resx. The two bitmaps are blank
    ''' placeholders for the preview backgrounds.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("genMyFont.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _512_c() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_512_c"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _256_c() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_256_c"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
