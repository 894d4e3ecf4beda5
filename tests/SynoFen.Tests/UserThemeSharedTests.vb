Imports BelroZo
Imports Xunit

Public Class UserThemeSharedTests

    <Fact>
    Public Sub AThemeSavedToANorletraSkinFileLoadsBackTheSame()
        Dim SkinFile = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".NorletraSkin")
        Try
            ' The element carries a byte array and a fractional FontSize, 11.5, to check that both
            ' survive the file.
            Dim logo As New DragDropChildControlSettings With {.ControlType = "DragDropImageChildControl", .BackgroundImage = {137, 80, 78, 71},
                                                               .Size = New Size(200, 100), .Location = New Point(12, 8), .FontSize = 11.5F}
            Dim saved As New UserThemeShared With {.ActiveSkinFilePath = SkinFile, .ActiveSkin = New UserThemeTemplate With {
                .ThemeName = "Harbour", .ColourScheme = ICoreNorleTraTheme.ColourScheme.PURPLE, .ThemeFontName = "Arial", .ThemeFontSize = 14.5F,
                .ThemeFontColour = Color.Gold.ToArgb, .MainScreenBackgroundImage = {1, 2, 3}, .TilePositions = New List(Of String) From {"TIVisitors", "TIStaff"},
                .TileCollection = New List(Of UserThemeTile) From {New UserThemeTile},
                .DragDropControlLayout = New DragDropControlLayout With {.ContainerControls = New List(Of DragDropChildControlSettings) From {logo}}}}

            ' The loader below is given only ActiveSkinFilePath, so the test expects the saved
            ' theme to be found at that path.
            Assert.True(saved.SerializeTheme(IO.Path.GetTempPath()))
            Dim loaded As New UserThemeShared With {.ActiveSkinFilePath = SkinFile}
            Assert.True(loaded.DeserializeTheme())

            Dim skin = loaded.ActiveSkin
            ' ColourScheme is compared with CInt of PURPLE, so the loaded template holds the
            ' scheme as a number.
            Assert.Equal(("Harbour", CInt(ICoreNorleTraTheme.ColourScheme.PURPLE), "Arial", 14.5F, Color.Gold.ToArgb),
                         (skin.ThemeName, skin.ColourScheme, skin.ThemeFontName, skin.ThemeFontSize, skin.ThemeFontColour))
            Assert.Equal({CByte(1), CByte(2), CByte(3)}, skin.MainScreenBackgroundImage)
            Assert.Equal({"TIVisitors", "TIStaff"}, skin.TilePositions)
            ' The one default tile comes back as a single entry.
            Assert.Single(skin.TileCollection)
            Dim element = Assert.Single(skin.DragDropControlLayout.ContainerControls)
            Assert.Equal((logo.ControlType, logo.Size, logo.Location, logo.FontSize), (element.ControlType, element.Size, element.Location, element.FontSize))
            Assert.Equal(logo.BackgroundImage, element.BackgroundImage)
        Finally
            ' The file is deleted even if an assertion fails.
            IO.File.Delete(SkinFile)
        End Try
    End Sub

    <Fact>
    Public Sub LoadingAMissingThemeFileKeepsTheThemeInUse()
        Dim inUse As New UserThemeTemplate With {.ThemeName = "Harbour"}
        Dim themes As New UserThemeShared With {.ActiveSkin = inUse,
                                                .ActiveSkinFilePath = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".NorletraSkin")}

        ' A path with no file makes DeserializeTheme return False and leaves the same ActiveSkin
        ' object in place.
        Assert.False(themes.DeserializeTheme())
        Assert.Same(inUse, themes.ActiveSkin)
    End Sub

End Class
