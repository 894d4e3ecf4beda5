Namespace My.Resources

    ''' <summary>
    ''' The enrolment controls' images, kept in Resources.resx (blank placeholders: the pictures themselves are not
    ''' in this repository).
    ''' </summary>
    Friend Module Resources

        Private ReadOnly ResourceManager As New Global.System.Resources.ResourceManager("GarbeRex.Resources", GetType(Resources).Assembly)

        Friend ReadOnly Property hands As Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("hands"), Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property large_tile_blue As Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("large_tile_blue"), Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property fingerprint As Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("fingerprint"), Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
