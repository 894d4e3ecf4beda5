''' <summary>
''' Hosts drag-and-drop child controls, tracks the selected one, and raises EditControl for it. It
''' also exposes an image opacity helper and adds children either at their own size or at a given
''' size.
''' </summary>
Public Interface IDragDropPanelContainer

    Property CurrentControl As IDragDropChildControl
    Event EditControl(ChildControl As IDragDropChildControl)

    Function SetImageOpacity(imgPic As Image, imgOpac As Single) As Image

    Property IsDesignMode() As Boolean

    Sub SettingsClicked(ChildControl As IDragDropChildControl)
    Sub AddControl(ChildControl As IDragDropChildControl)
    Sub AddControl(ChildControl As IDragDropChildControl, ChildControlSize As Size)

End Interface
