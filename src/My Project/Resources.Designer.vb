Namespace My.Resources

    ''' <summary>The images of Resources.resx (blank placeholders for now).</summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Friend ReadOnly Property ResourceManager As New Global.System.Resources.ResourceManager("h.Resources", GetType(Resources).Assembly)

        Friend ReadOnly Property add_small() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("add_small"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cross_small() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cross_small"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yes_small() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("yes_small"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ClearFormatHS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ClearFormatHS"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Preview() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Preview"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sort_ascending() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sort_ascending"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property close_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("close_16"), System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
