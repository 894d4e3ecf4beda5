' Stands in for DotNetHelpers.UltimateImageResizer (an outside image-resizing library): the ImageResizer members that 007 ThemeAssignments.ResizeImage calls.
Imports System.Drawing.Drawing2D

Public Enum ResizeMode
    ''' <summary>
    ''' Scales the image to lie wholly inside the target size, keeping its aspect ratio.
    ''' </summary>
    Fit
End Enum

''' <summary>
''' Load an image, Resize it, then read Image. The resized image belongs to the caller and
''' outlives Dispose; only the loaded source copy is released.
''' </summary>
Public Class ImageResizer
    Implements IDisposable

    Public Property Mode As ResizeMode = ResizeMode.Fit
    Public ReadOnly Property Image As Image

    Private _Source As Image

    Public Sub Load(ByVal SourceImage As Image)
        _Source = New Bitmap(SourceImage)
        _Image = _Source
    End Sub

    Public Sub Resize(ByVal TargetSize As Size)
        Dim Scale As Double = Math.Min(TargetSize.Width / _Source.Width, TargetSize.Height / _Source.Height)
        Dim NewSize As New Size(Math.Max(1, CInt(_Source.Width * Scale)), Math.Max(1, CInt(_Source.Height * Scale)))

        Dim Resized As New Bitmap(NewSize.Width, NewSize.Height)
        Using g As Graphics = Graphics.FromImage(Resized)
            g.InterpolationMode = InterpolationMode.HighQualityBicubic
            g.DrawImage(_Source, New Rectangle(Point.Empty, NewSize))
        End Using
        _Image = Resized
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If _Source IsNot Nothing AndAlso _Source IsNot _Image Then _Source.Dispose()
        _Source = Nothing
    End Sub
End Class
