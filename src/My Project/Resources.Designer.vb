Namespace My.Resources
    ' The button and background images of Form1, read from My Project/Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("USG.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property background3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("background3"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property button1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("button1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property button2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("button2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property button3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("button3"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property button31() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("button31"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
