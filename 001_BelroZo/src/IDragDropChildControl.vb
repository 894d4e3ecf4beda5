''' <summary>
''' Tracks move and resize drag state for a child control hosted in an IDragDropPanelContainer. The
''' start point, size and location are recorded when a drag begins, and the CheckNextMouse… methods
''' use them with each mouse event.
''' </summary>
Public Interface IDragDropChildControl

    Property InDesignMode As Boolean
    Property ParentContainer() As IDragDropPanelContainer

    Property ControlMoveStartPoint() As Point
    Property ControlResizeStartSize() As Size
    Property ControlIsMoving As Boolean
    Property ControlIsResizing As Boolean
    Property ControlStartLocation As Point

    Property EnableResize() As Boolean
    Property EnableDragDrop() As Boolean

    Sub CheckNextMouseForMove(e As MouseEventArgs)
    Sub CheckNextMouseForResize(e As MouseEventArgs)

    Sub UpdateSettings()

End Interface
