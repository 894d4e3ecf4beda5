''' <summary>
''' One home-screen tile of a user theme (ICoreNorleTraTheme.MainScreenTileStyles,
''' UserThemeTemplate.TileCollection).
''' </summary>
Public Class UserThemeTile
    ''' <summary>
    ''' The home-screen tiles whose captions the system settings hold.
    ''' </summary>
    Public Enum HomeScreenTileType
        Visitor
        Pupil
        DBS
        Staff
        Contractors
    End Enum
End Class
