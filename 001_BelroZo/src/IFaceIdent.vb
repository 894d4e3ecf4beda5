''' <summary>
''' Describes one face identification: a type label, an ID, a confidence value and a lock-on time.
''' </summary>
Public Interface IFaceIdent

    Property Type() As String
    Property ID() As String
    Property Confidence() As Integer
    Property LockOnTime() As DateTime

End Interface
