Imports System.Drawing.Drawing2D

''' <summary>
''' Pictures of controls and image resizing for the theme code.
''' </summary>
Public Class clsImaging

    ''' <summary>
    ''' Returns a picture of the control at its current size. With FromScreen the pixels are
    ''' copied from the screen, so whatever covers the control shows too; otherwise the control
    ''' draws itself. DelayMs waits first so a control just shown can finish painting.
    ''' </summary>
    Public Shared Function getForm(ByVal ControlToCapture As Control, ByVal FromScreen As Boolean, ByVal DelayMs As Integer) As Bitmap
        If DelayMs > 0 Then
            Application.DoEvents()
            Threading.Thread.Sleep(DelayMs)
        End If

        Dim Capture As New Bitmap(Math.Max(1, ControlToCapture.Width), Math.Max(1, ControlToCapture.Height))

        If FromScreen Then
            Using g As Graphics = Graphics.FromImage(Capture)
                g.CopyFromScreen(ControlToCapture.PointToScreen(Point.Empty), Point.Empty, Capture.Size)
            End Using
        Else
            ControlToCapture.DrawToBitmap(Capture, New Rectangle(Point.Empty, Capture.Size))
        End If

        Return Capture
    End Function

    ''' <summary>
    ''' Returns a new image of TargetSize, or, with KeepAspectRatio, the largest size inside it
    ''' with the image's proportions. Nothing gives Nothing.
    ''' </summary>
    Public Shared Function ResizeImage(ByVal SourceImage As Image, ByVal TargetSize As Size, ByVal KeepAspectRatio As Boolean) As Image
        If SourceImage Is Nothing Then Return Nothing

        Dim NewSize As Size = TargetSize
        If KeepAspectRatio Then
            Dim Scale As Double = Math.Min(TargetSize.Width / SourceImage.Width, TargetSize.Height / SourceImage.Height)
            NewSize = New Size(CInt(SourceImage.Width * Scale), CInt(SourceImage.Height * Scale))
        End If

        Dim Resized As New Bitmap(Math.Max(1, NewSize.Width), Math.Max(1, NewSize.Height))
        Using g As Graphics = Graphics.FromImage(Resized)
            g.InterpolationMode = InterpolationMode.HighQualityBicubic
            g.DrawImage(SourceImage, New Rectangle(Point.Empty, Resized.Size))
        End Using

        Return Resized
    End Function

End Class
