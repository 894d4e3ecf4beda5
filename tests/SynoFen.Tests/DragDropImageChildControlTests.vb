Imports Xunit

Public Class DragDropImageChildControlTests

    ''' <summary>
    ''' DrawToBitmap paints the control into a bitmap, so pixels can be checked without capturing
    ''' the screen.
    ''' </summary>
    Private Shared Function Painted(element As Control) As Bitmap
        Dim Picture As New Bitmap(element.Width, element.Height)
        element.DrawToBitmap(Picture, New Rectangle(Point.Empty, element.Size))
        Return Picture
    End Function

    <Fact>
    Public Sub AnImageElementPaintsItsPictureAndItsResizeGlyph()
        Dim logo As New Bitmap(50, 40)
        Using g = Graphics.FromImage(logo)
            g.Clear(Color.Red)
        End Using
        Using form As New Form, element As New DragDropImageChildControl With {.Size = New Size(200, 100), .BackColor = Color.White, .ControlImage = logo}
            form.Controls.Add(element)
            form.Show()
            element.EnableResize = True

            ' At its own size the picture fills 50 x 40; the glyph sits in the bottom-right 32 px.
            Dim shown = Painted(element)
            Assert.Equal(Color.Red.ToArgb, shown.GetPixel(49, 39).ToArgb)
            ' Point (100, 50) lies outside the 50 x 40 picture, so it shows the white BackColor.
            Assert.Equal(Color.White.ToArgb, shown.GetPixel(100, 50).ToArgb)
            ' The glyph's own pixel (28, 28) is compared with the element's pixel offset by (167,
            ' 67), where the glyph's corner sits in this 200 x 100 element.
            Assert.Equal(SynoFen.My.Resources.ResizeGlyph.GetPixel(28, 28).ToArgb, shown.GetPixel(167 + 28, 67 + 28).ToArgb)

            element.UseOriginalImageSize = False
            element.EnableResize = False

            shown = Painted(element)
            ' With the original size turned off, the picture stretches over the whole element, and
            ' with resize off no glyph covers the corner, so both points read red.
            Assert.Equal(Color.Red.ToArgb, shown.GetPixel(100, 50).ToArgb)
            Assert.Equal(Color.Red.ToArgb, shown.GetPixel(167 + 28, 67 + 28).ToArgb)
        End Using
    End Sub

End Class
