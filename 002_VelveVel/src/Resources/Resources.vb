Namespace My.Resources

    ''' <summary>
    ''' The program's own images, kept in Resources.resx.
    ''' </summary>
    Friend Module Resources

        Private ReadOnly ResourceManager As New Global.System.Resources.ResourceManager("VelveVel.Resources", GetType(Resources).Assembly)

        Friend ReadOnly Property small_spinny_boy As Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("small_spinny_boy"), Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _30 As Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("30"), Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
