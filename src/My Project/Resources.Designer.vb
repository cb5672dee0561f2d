Namespace My.Resources

    'The project's images, read from Resources.resx.
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("NewSGFG_RespawnBeta.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Axew() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Axew"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Cramorant_Gorging() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Cramorant_Gorging"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Dragapult() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Dragapult"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sgfg2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sgfg2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sgfgmain2020() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sgfgmain2020"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
