''' <summary>
''' Serializable snapshot of one child control that records its kind, where it sits and how big it
''' is, its colours, background image, text and font, and an index.
''' </summary>
<Serializable()>
Public Class DragDropChildControlSettings
    Public Property ControlType As String
    Public Property BackgroundColor As Integer
    Public Property BackgroundImage As Byte()
    Public Property BackgroundImageUseOriginalSize As Boolean
    Public Property Size As Drawing.Size
    Public Property Location As Drawing.Point
    Public Property ChildText As String
    Public Property ForeColour As Integer
    Public Property FontName As String
    Public Property FontSize As Single
    Public Property DateTimeFormat As String
    Public Property ControlIndex As Integer

End Class
