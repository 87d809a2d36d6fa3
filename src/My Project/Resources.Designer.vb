Namespace My.Resources

    'Strongly-typed access to the images of My Project\Resources.resx.
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Transceiver.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property actualizar() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("actualizar"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TELSAREX_logo_invertido_Malo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TELSAREX_logo_invertido_Malo"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pngCerrar25() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pngCerrar25"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pngMini25() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pngMini25"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pngMaxi25() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pngMaxi25"), System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
