Imports Xunit

Public Class SystemSkinHelperTests

    <Fact>
    Public Sub TileBackgroundsAreFoundUnderEitherSpellingOfTheirResourceName()
        ' "large-tile-blue" is spelt with hyphens, "small_tile_grey" and "wide_tile_red" with underscores.
        Assert.Equal(New Size(250, 250), SystemSkinHelper.GetImageResource("blue", SystemSkinHelper.TileImageSize.LARGE).Size)
        Assert.Equal(New Size(120, 120), SystemSkinHelper.GetImageResource("grey", SystemSkinHelper.TileImageSize.SMALL).Size)
        Assert.Equal(New Size(250, 120), SystemSkinHelper.GetImageResource("red", SystemSkinHelper.TileImageSize.WIDE).Size)
        Assert.Null(SystemSkinHelper.GetImageResource("pink", SystemSkinHelper.TileImageSize.WIDE))
    End Sub

    <Fact>
    Public Sub RecolouringChangesTheTileInPlaceAndSavesIt()
        Dim tile As New Bitmap(5, 1)
        tile.SetPixel(0, 0, Color.FromArgb(200, 200, 200))
        tile.SetPixel(1, 0, Color.FromArgb(53, 53, 53))
        tile.SetPixel(2, 0, Color.FromArgb(17, 17, 17))
        tile.SetPixel(3, 0, Color.FromArgb(0, 0, 0))
        tile.SetPixel(4, 0, Color.FromArgb(255, 0, 0))
        Dim SavedTile = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".png")
        Try
            SystemSkinHelper.ConvertImageColour(tile, SavedTile)

            ' Light greys become orange-red and listed dark greys fixed colours; black is
            ' lightened, and a colour with a zero component keeps the shift from the top-left
            ' pixel: red 43 - (200 - 255) = 98.
            Dim expected = {Color.OrangeRed, Color.Blue, Color.Bisque, Color.FromArgb(100, 100, 100), Color.FromArgb(98, 0, 0)}
            Using saved As New Bitmap(SavedTile)
                For x = 0 To 4
                    Assert.Equal(expected(x).ToArgb, tile.GetPixel(x, 0).ToArgb)
                    Assert.Equal(expected(x).ToArgb, saved.GetPixel(x, 0).ToArgb)
                Next
            End Using
        Finally
            IO.File.Delete(SavedTile)
        End Try
    End Sub

End Class
