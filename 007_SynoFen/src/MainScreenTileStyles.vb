''' <summary>
''' Serializable tile style that gives a tile's name, its size and its background colour choice.
''' </summary>
<Serializable()>
Public Class MainScreenTileStyles
    Public Property TileName As String
    Public Property TileSize As Integer
    Public Property TileColour As TileBackgroundColour

    Public Enum TileBackgroundColour
        GREEN = 0
    End Enum
End Class
