Namespace My.Resources

    Friend Module Resources

        Friend ReadOnly Property gmg32() As System.Drawing.Bitmap
            Get
                Return CType(New Global.System.Resources.ResourceManager("GMG.Resources", GetType(Resources).Assembly).GetObject("gmg32"), System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
