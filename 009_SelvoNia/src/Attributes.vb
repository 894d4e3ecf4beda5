''' <summary>
''' Markers that Structures puts on its shapes to describe how they are stored and shown.
''' They only carry their argument; nothing reads them here.
''' </summary>
Public Class DatabaseTableNameAttribute
    Inherits Attribute
    Public ReadOnly Name As String
    Public Sub New(name As String)
        Me.Name = name
    End Sub
End Class

Public Class DatabaseFieldNameAttribute
    Inherits Attribute
    Public ReadOnly Name As String
    Public Sub New(name As String)
        Me.Name = name
    End Sub
End Class

Public Class DatabaseFieldTypeAttribute
    Inherits Attribute
    Public ReadOnly FieldType As DbType
    Public Sub New(fieldType As DbType)
        Me.FieldType = fieldType
    End Sub
End Class

Public Class DisplayTypeAttribute
    Inherits Attribute
    Public ReadOnly DisplayType As Type
    Public Sub New(displayType As Type)
        Me.DisplayType = displayType
    End Sub
End Class

Public Class NonPersistentAttribute
    Inherits Attribute
End Class

Public Class DatabasePrimaryKeyAttribute
    Inherits Attribute
End Class

Public Class NonNullableAttribute
    Inherits Attribute
End Class

Public Class ListIndexAttribute
    Inherits Attribute
End Class

Public Class IsUpdateWhereOperatorAttribute
    Inherits Attribute
End Class
