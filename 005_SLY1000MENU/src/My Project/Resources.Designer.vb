Namespace My.Resources
    Friend Module Resources
        Friend ReadOnly Property アイコン() As System.Drawing.Bitmap
            Get
                Return CType(New Global.System.Resources.ResourceManager("SLY1000_MENU.Resources", GetType(Resources).Assembly).GetObject("アイコン"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
