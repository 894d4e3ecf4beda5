' Wraps a list of child control settings so that a whole layout serializes as one object.
Imports System.Xml.Serialization
<Serializable()>
Public Class DragDropControlLayout
    Public Property ContainerControls As List(Of DragDropChildControlSettings)

End Class
