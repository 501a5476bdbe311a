Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Karto_N.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property x16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("x16"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DE() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DE"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property GB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("GB"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NL() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("NL"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PL() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PL"), System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
