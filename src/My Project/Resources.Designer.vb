Namespace My.Resources
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("DesktopSnowfall.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property B1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("B1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property B2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("B2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property B3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("B3"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sflake() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sflake"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
