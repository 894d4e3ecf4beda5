Imports BelroZo

''' <summary>
''' An element of a DragDropContainerPanel. In design mode it can be dragged with the left mouse
''' button and, with EnableResize, resized by dragging its bottom-right 32-pixel corner (where
''' the image element draws its resize glyph). Settings holds its state as last updated.
''' </summary>
Public Class DragDropBaseChildControl
    Inherits Control
    Implements IDragDropChildControl

    Private Const ResizeCornerSize As Integer = 32

    Public Property Settings As New DragDropChildControlSettings

    Public Property InDesignMode As Boolean Implements IDragDropChildControl.InDesignMode
    Public Property ParentContainer As IDragDropPanelContainer Implements IDragDropChildControl.ParentContainer
    Public Property ControlMoveStartPoint As Point Implements IDragDropChildControl.ControlMoveStartPoint
    Public Property ControlResizeStartSize As Size Implements IDragDropChildControl.ControlResizeStartSize
    Public Property ControlIsMoving As Boolean Implements IDragDropChildControl.ControlIsMoving
    Public Property ControlIsResizing As Boolean Implements IDragDropChildControl.ControlIsResizing
    Public Property ControlStartLocation As Point Implements IDragDropChildControl.ControlStartLocation
    Public Property EnableResize As Boolean Implements IDragDropChildControl.EnableResize
    Public Property EnableDragDrop As Boolean Implements IDragDropChildControl.EnableDragDrop

    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        If Not InDesignMode OrElse e.Button <> MouseButtons.Left Then Exit Sub

        ControlMoveStartPoint = e.Location
        ControlStartLocation = Me.Location
        ControlResizeStartSize = Me.Size

        If EnableResize AndAlso e.X >= Me.Width - ResizeCornerSize AndAlso e.Y >= Me.Height - ResizeCornerSize Then
            ControlIsResizing = True
        ElseIf EnableDragDrop Then
            ControlIsMoving = True
        End If

        If ParentContainer IsNot Nothing Then ParentContainer.CurrentControl = Me
    End Sub

    Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
        MyBase.OnMouseMove(e)
        CheckNextMouseForMove(e)
        CheckNextMouseForResize(e)
    End Sub

    Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
        MyBase.OnMouseUp(e)
        If ControlIsMoving OrElse ControlIsResizing Then
            ControlIsMoving = False
            ControlIsResizing = False
            UpdateSettings()
        End If
    End Sub

    ''' <summary>
    ''' Mouse positions are relative to this control, which moves with them, so the grab point
    ''' stays under the mouse.
    ''' </summary>
    Public Sub CheckNextMouseForMove(e As MouseEventArgs) Implements IDragDropChildControl.CheckNextMouseForMove
        If Not ControlIsMoving Then Exit Sub
        Me.Location = New Point(Me.Left + e.X - ControlMoveStartPoint.X, Me.Top + e.Y - ControlMoveStartPoint.Y)
    End Sub

    Public Sub CheckNextMouseForResize(e As MouseEventArgs) Implements IDragDropChildControl.CheckNextMouseForResize
        If Not ControlIsResizing Then Exit Sub
        Me.Size = New Size(Math.Max(ResizeCornerSize, ControlResizeStartSize.Width + e.X - ControlMoveStartPoint.X),
                           Math.Max(ResizeCornerSize, ControlResizeStartSize.Height + e.Y - ControlMoveStartPoint.Y))
        Me.Invalidate()
    End Sub

    Public Sub UpdateSettings() Implements IDragDropChildControl.UpdateSettings
        Settings.ControlType = Me.GetType.Name
        Settings.Size = Me.Size
        Settings.Location = Me.Location
        Settings.ChildText = Me.Text
        Settings.ForeColour = Me.ForeColor.ToArgb
        Settings.BackgroundColor = Me.BackColor.ToArgb
        Settings.FontName = Me.Font.Name
        Settings.FontSize = Me.Font.Size
        If Me.Parent IsNot Nothing Then Settings.ControlIndex = Me.Parent.Controls.GetChildIndex(Me)
    End Sub

    ''' <summary>
    ''' A new image of Width x Height, or with KeepAspectRatio the largest that fits inside it.
    ''' </summary>
    Public Function ResizeImage(ByVal SourceImage As Image, ByVal Width As Integer, ByVal Height As Integer, ByVal KeepAspectRatio As Boolean) As Image
        Return clsImaging.ResizeImage(SourceImage, New Size(Width, Height), KeepAspectRatio)
    End Function

End Class
