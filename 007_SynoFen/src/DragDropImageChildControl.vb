' Draws an optional image on a draggable child control, either at its own size from the top-left
' or sized to the control, and adds a resize glyph in the bottom-right when resizing is enabled.
Imports System.Drawing.Drawing2D

Public Class DragDropImageChildControl
    Inherits DragDropBaseChildControl

    Private _ControlImage As Image
    Private _UseOriginalImageSize As Boolean = True

    Property UseOriginalImageSize As Boolean
        Get
            Return _UseOriginalImageSize
        End Get
        Set(value As Boolean)
            _UseOriginalImageSize = value
            ' Changing the mode only invalidates, so the new layout appears on the next paint.
            Me.Invalidate()
        End Set
    End Property

    Property ControlImage As Image
        Get
            Return _ControlImage
        End Get
        Set(value As Image)
            _ControlImage = value
            Me.Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaint(e As PaintEventArgs)

        MyBase.OnPaint(e)

        If ControlImage IsNot Nothing Then
            If UseOriginalImageSize Then
                ' The drawing rectangle takes the returned image's own size, so this branch draws
                ' it unscaled.
                Dim bmp As Image = ResizeImage(ControlImage, ControlImage.Width, ControlImage.Height, True)
                e.Graphics.DrawImage(bmp, New Rectangle(New Point(0, 0), bmp.Size))
            Else
                e.Graphics.DrawImage(ResizeImage(ControlImage, Me.Width, Me.Height, False), New Point(0, 0))
            End If
        End If

        If EnableResize Then
            Using glyph As Image = My.Resources.ResizeGlyph, resizedGlyph As Image = ResizeImage(glyph, 32, 32, False)
                ' Offsetting by 33 keeps the 32-pixel glyph one pixel inside the edges: on a
                ' 200x100 control it lands at (167, 67).
                e.Graphics.DrawImage(resizedGlyph, New Point(Me.Size.Width - 33, Me.Size.Height - 33))
            End Using
        End If

    End Sub

    Public Sub New()
        DoubleBuffered = True
    End Sub

End Class
