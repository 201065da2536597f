Namespace My.Resources

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("AlveVex.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property start() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("start"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property openimage() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("openimage"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property open_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("open_icon"), System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
