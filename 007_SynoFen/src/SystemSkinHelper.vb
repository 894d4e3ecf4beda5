Public Class SystemSkinHelper

    Public Enum TileImageSize As Int16
        SMALL = 0
        LARGE = 1
        WIDE = 2
    End Enum

    ''' <summary>
    ''' Recolours the passed bitmap in place, so the caller's image changes even when nothing is
    ''' saved. GetPixel and SetPixel throw on indexed pixel formats.
    ''' </summary>
    Public Shared Sub ConvertImageColour(ByVal Image As Bitmap, OutputFilePath As String)
        Dim templist As New List(Of Color)

        Dim x As Integer
        Dim y As Integer
        Dim rstart As Integer
        Dim gstart As Integer
        Dim bstart As Integer

        'we now loop though the entire image
        For x = 0 To Image.Width - 1

            For y = 0 To Image.Height - 1
                'this line is very important, as we are getting the
                'color of the pixel at (x,y), assigning 4 variables
                'which the alpha transparency, and how much red,green,and blue each pixel has.

                'since we need to change every single pixel, we must get the color of every pixel

                Dim a As Byte = Image.GetPixel(x, y).A 'gets the alpha
                Dim r As Byte = Image.GetPixel(x, y).R 'gets the amount of Red
                Dim g As Byte = Image.GetPixel(x, y).G 'gets the amount of Green
                Dim b As Byte = Image.GetPixel(x, y).B  'gets the amount of Blue

                'the start colours take position 0,0 as the base, this represents the top-left
                '                of the image. 

                'NOTE: depending on the value which the pixel at (0,0), most likely colour
                '                you will have to change these values somewhat
                '                since you don't want to africainise the entire image.

                If x = 0 And y = 0 Then

                    ' Pixel (0,0) is visited first, so the base colour is set before any pixel
                    ' uses it.
                    bstart = b
                    gstart = g
                    rstart = r

                End If

                Dim bIsListed As Boolean = False
                For Each c As Color In templist
                    If c = Image.GetPixel(x, y) Then
                        bIsListed = True
                        Exit For
                    End If
                Next

                If Not bIsListed Then
                    templist.Add(Image.GetPixel(x, y))
                End If

                'here we need to determine the difference between the image colours and the start
                'and then add this difference so it retains the general colour pattern of the image.
                Dim p As Integer = 1
                ' Shifts a fixed base colour by each pixel's distance from the top-left pixel. For
                ' example, top-left (200,200,200) and pixel (180,190,220) give (23,34,130).
                Dim newr As Integer = 43 - (rstart - r) * p
                Dim newg As Integer = 44 - (gstart - g) * p
                Dim newb As Integer = 110 - (bstart - b) * p

                ' Color.FromArgb throws for components outside 0 to 255, so both ends are clamped.
                If newr > 255 Then newr = 255
                If newg > 255 Then newg = 255
                If newb > 255 Then newb = 255

                If newr < 0 Then newr = 0
                If newg < 0 Then newg = 0
                If newb < 0 Then newb = 0

                'after all the base checks we can start setting colours
                Image.SetPixel(x, y, Drawing.Color.FromArgb(a, (newr), (newg), (newb)))

                ' r, g and b still hold the original colour, so this check and the ones below
                ' overwrite the shifted result. Here 154 + 100 stays within 255, and alpha becomes
                ' opaque.
                If r < 155 AndAlso g < 155 AndAlso b < 155 Then

                    Image.SetPixel(x, y, Drawing.Color.FromArgb(r + 100, g + 100, b + 100))

                End If

                ' Exact greys are tested before the range checks, because 53 and 120 would
                ' otherwise fall into them. Black and grey 120 keep the earlier colour.
                If r <= 0 AndAlso g <= 0 AndAlso b <= 0 Then


                    'black
                ElseIf r = 120 AndAlso g = 120 AndAlso b = 120 Then

                ElseIf r = 53 AndAlso g = 53 AndAlso b = 53 Then
                    Image.SetPixel(x, y, Color.Blue)
                ElseIf r = 49 AndAlso g = 49 AndAlso b = 49 Then
                    Image.SetPixel(x, y, Color.Green)
                ElseIf r = 17 AndAlso g = 17 AndAlso b = 17 Then
                    Image.SetPixel(x, y, Color.Bisque)

                ElseIf r > 80 AndAlso g > 80 AndAlso b > 80 Then
                    Image.SetPixel(x, y, Color.OrangeRed)

                ElseIf r > 50 AndAlso g > 50 AndAlso b > 50 Then

                    Image.SetPixel(x, y, Color.BlanchedAlmond)

                ElseIf r > 0 AndAlso g > 0 AndAlso b > 0 Then
                    Image.SetPixel(x, y, Color.DarkSeaGreen)

                End If
            Next
        Next
        If Not String.IsNullOrEmpty(OutputFilePath) Then Image.Save(OutputFilePath)
    End Sub



    Public Shared Function GetImageResource(Colour As String, TileSize As TileImageSize) As Bitmap
        Dim OutputSize As String = String.Empty

        Select Case TileSize
            Case TileImageSize.WIDE
                OutputSize = "wide"
            Case TileImageSize.LARGE
                OutputSize = "large"
            Case TileImageSize.SMALL
                OutputSize = "small"
        End Select

        Dim Output As Bitmap = Nothing

        ' Tries the hyphen name first, then the underscore name, e.g. "wide-tile-" plus Colour. It
        ' returns Nothing when neither resource exists.
        If Output Is Nothing Then Output = My.Resources.ResourceManager.GetObject(String.Format("{0}-tile-{1}", OutputSize, Colour))
        If Output Is Nothing Then Output = My.Resources.ResourceManager.GetObject(String.Format("{0}_tile_{1}", OutputSize, Colour))

        Return Output

    End Function


End Class
