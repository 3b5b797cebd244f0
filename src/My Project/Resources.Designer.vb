Namespace My.Resources

    'The images the forms show, from My Project/Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("BRANEVEL.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property fenbeto_logo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("fenbeto_logo"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property llave() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("llave"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
