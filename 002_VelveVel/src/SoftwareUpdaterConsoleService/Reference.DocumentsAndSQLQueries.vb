' Defines the data contracts exchanged with a remote service: result envelopes that carry a
' required Success flag, optional Exception text and sometimes a payload array, plus records for
' document directories, documents and SQL queries, and an input batch that groups queries to
' create, update or delete. Every class follows one pattern. A private backing field sits behind a
' property whose setter compares the new value with the current one and raises PropertyChanged
' only when they differ. An ExtensionData bag keeps any elements the contract does not declare.
' DataMember Order and IsRequired settings fix the element sequence and which elements a message
' must contain. The classes share no state, and the only links between them are the SQLQueryDetail
' arrays held by the query result and the query input.
Namespace SoftwareUpdaterConsoleService
    
    ''' <summary>
    ''' Result of a save call, holding only the outcome flag and error text. Success has no explicit
    ''' Order, so it keeps the default and is written before Exception at Order 1. A serialized
    ''' instance therefore reads Success, then Exception.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SaveItemsResult", [Namespace]:="https://updater.example/")>  _
    Public Class SaveItemsResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds elements from an incoming message that this contract does not declare, so the
        ''' serializer can write them back out if the same instance is sent again. NonSerialized
        ''' keeps the bag out of formatter-based serialization, which the SerializableAttribute on
        ''' the class would otherwise cover.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Has no OptionalField mark, so formatter-based deserialization expects it in the stream.
        ''' A new instance starts as False.
        ''' </summary>
        Private SuccessField As Boolean
        
        ''' <summary>
        ''' OptionalField lets a formatter stream that lacks this field still deserialize, leaving
        ''' the value as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' Browsable(false) hides the bag from property grids and designers. Unlike the data
        ''' properties, its setter raises no change notification.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsRequired makes deserialization fail when the Success element is absent, instead of
        ''' quietly defaulting to False. The element is also always written, even when the value is
        ''' False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Success() As Boolean
            Get
                Return Me.SuccessField
            End Get
            Set
                ' Value comparison on the Boolean means assigning the current value is a no-op.
                ' For example, setting True twice raises one event for the first change and none
                ' for the second.
                If (Me.SuccessField.Equals(value) <> true) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' EmitDefaultValue false omits the element whenever the text is Nothing, and a reader then
        ''' leaves its own field as Nothing. An empty string is not Nothing, so it is still written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property Exception() As String
            Get
                Return Me.ExceptionField
            End Get
            Set
                ' Comparison is by reference, so a different String instance with identical text
                ' counts as a change and raises the event. Assigning Nothing over Nothing raises
                ' nothing.
                If (Object.ReferenceEquals(Me.ExceptionField, value) <> true) Then
                    Me.ExceptionField = value
                    Me.RaisePropertyChanged("Exception")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by each data property setter after its field has changed. The ExtensionData
        ''' setter never raises it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached. Handlers run synchronously inside
        ''' the calling setter, after the field was assigned, so they read the new value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Result of a display call: the same Success and Exception envelope as the save result, plus
    ''' an Items array. Serialized order is Success (default order), Exception (1), then Items (2).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DisplayItemsResult", [Namespace]:="https://updater.example/")>  _
    Public Class DisplayItemsResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' Marked optional for formatter-based deserialization. When absent from the stream, it
        ''' stays Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ItemsField() As StockControlItem
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Success() As Boolean
            Get
                Return Me.SuccessField
            End Get
            Set
                If (Me.SuccessField.Equals(value) <> true) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property Exception() As String
            Get
                Return Me.ExceptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ExceptionField, value) <> true) Then
                    Me.ExceptionField = value
                    Me.RaisePropertyChanged("Exception")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing is omitted from the message, but an empty array is not a default value and is
        ''' still written. A receiver can therefore tell "no items" apart from "items not sent".
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property Items() As StockControlItem()
            Get
                Return Me.ItemsField
            End Get
            Set
                ' Only assigning a different array instance raises the event. Replacing elements
                ' inside the current array changes the data silently.
                If (Object.ReferenceEquals(Me.ItemsField, value) <> true) Then
                    Me.ItemsField = value
                    Me.RaisePropertyChanged("Items")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Directory record with two required Long identifiers and an optional Name. ID and ParentID
    ''' carry no Order, so they are written first in alphabetical order, then Name at Order 2. The
    ''' sequence is ID, ParentID, Name; the gap left by the unused Order 1 is allowed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DocumentDirectory", [Namespace]:="https://updater.example/")>  _
    Public Class DocumentDirectory
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Starts at 0 on a new instance. Because the member is required, 0 is sent explicitly
        ''' rather than omitted.
        ''' </summary>
        Private IDField As Long
        
        Private ParentIDField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property ID() As Long
            Get
                Return Me.IDField
            End Get
            Set
                ' Value comparison on the Long: changing 5 to 5 raises nothing, while 5 to 6
                ' raises a single ID notification.
                If (Me.IDField.Equals(value) <> true) Then
                    Me.IDField = value
                    Me.RaisePropertyChanged("ID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property ParentID() As Long
            Get
                Return Me.ParentIDField
            End Get
            Set
                If (Me.ParentIDField.Equals(value) <> true) Then
                    Me.ParentIDField = value
                    Me.RaisePropertyChanged("ParentID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Omitted from the message when Nothing. A receiver then sees Nothing, not an empty
        ''' string.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property Name() As String
            Get
                Return Me.NameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NameField, value) <> true) Then
                    Me.NameField = value
                    Me.RaisePropertyChanged("Name")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Document record: the directory fields plus a required Integer DocumentType. Serialized order
    ''' is ID, ParentID (both default order, alphabetical), then DocumentType (2), then Name (3).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Document", [Namespace]:="https://updater.example/")>  _
    Public Class Document
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private IDField As Long
        
        Private ParentIDField As Long
        
        ''' <summary>
        ''' A plain Integer with no range check anywhere in this class, so any value, including 0 or
        ''' negatives, is stored and sent.
        ''' </summary>
        Private DocumentTypeField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property ID() As Long
            Get
                Return Me.IDField
            End Get
            Set
                If (Me.IDField.Equals(value) <> true) Then
                    Me.IDField = value
                    Me.RaisePropertyChanged("ID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property ParentID() As Long
            Get
                Return Me.ParentIDField
            End Get
            Set
                If (Me.ParentIDField.Equals(value) <> true) Then
                    Me.ParentIDField = value
                    Me.RaisePropertyChanged("ParentID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required, so a message without a DocumentType element fails to deserialize. A default 0
        ''' is still written out.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=2)>  _
        Public Property DocumentType() As Integer
            Get
                Return Me.DocumentTypeField
            End Get
            Set
                If (Me.DocumentTypeField.Equals(value) <> true) Then
                    Me.DocumentTypeField = value
                    Me.RaisePropertyChanged("DocumentType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property Name() As String
            Get
                Return Me.NameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NameField, value) <> true) Then
                    Me.NameField = value
                    Me.RaisePropertyChanged("Name")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Result of the call that fetches queries to run: the Success and Exception envelope plus a
    ''' Queries array. The array keeps the order in which it was received, and nothing here sorts it
    ''' by ExecutionOrder.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetSQLQueriesToRunResult", [Namespace]:="https://updater.example/")>  _
    Public Class GetSQLQueriesToRunResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' Optional for formatter-based deserialization. When absent, it stays Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private QueriesField() As SQLQueryDetail
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Success() As Boolean
            Get
                Return Me.SuccessField
            End Get
            Set
                If (Me.SuccessField.Equals(value) <> true) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property Exception() As String
            Get
                Return Me.ExceptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ExceptionField, value) <> true) Then
                    Me.ExceptionField = value
                    Me.RaisePropertyChanged("Exception")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing is omitted from the message, while an empty array is still written. The setter
        ''' reacts only to a new array reference, not to edits of its elements.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property Queries() As SQLQueryDetail()
            Get
                Return Me.QueriesField
            End Get
            Set
                If (Object.ReferenceEquals(Me.QueriesField, value) <> true) Then
                    Me.QueriesField = value
                    Me.RaisePropertyChanged("Queries")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One query record. QueryID (default order) comes first, then Description (1), SQLQuery (2)
    ''' and ExecutionOrder (3). QueryID and ExecutionOrder are required Integers; the two strings
    ''' may be left out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SQLQueryDetail", [Namespace]:="https://updater.example/")>  _
    Public Class SQLQueryDetail
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Required identifier. A new instance holds 0, which is sent as-is.
        ''' </summary>
        Private QueryIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DescriptionField As String
        
        ''' <summary>
        ''' The query text is stored exactly as assigned. Nothing in this class validates, trims or
        ''' parses it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SQLQueryField As String
        
        ''' <summary>
        ''' Plain Integer with no range or uniqueness rule here. Duplicate or negative values are
        ''' accepted, and no code in these classes orders anything by it.
        ''' </summary>
        Private ExecutionOrderField As Integer
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property QueryID() As Integer
            Get
                Return Me.QueryIDField
            End Get
            Set
                If (Me.QueryIDField.Equals(value) <> true) Then
                    Me.QueryIDField = value
                    Me.RaisePropertyChanged("QueryID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property Description() As String
            Get
                Return Me.DescriptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DescriptionField, value) <> true) Then
                    Me.DescriptionField = value
                    Me.RaisePropertyChanged("Description")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Omitted when Nothing, so a receiver gets Nothing rather than an empty query. A different
        ''' string instance with the same text still raises the event.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property SQLQuery() As String
            Get
                Return Me.SQLQueryField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SQLQueryField, value) <> true) Then
                    Me.SQLQueryField = value
                    Me.RaisePropertyChanged("SQLQuery")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required at Order 3, so it is the last element of the record and is always written, even
        ''' when 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=3)>  _
        Public Property ExecutionOrder() As Integer
            Get
                Return Me.ExecutionOrderField
            End Get
            Set
                If (Me.ExecutionOrderField.Equals(value) <> true) Then
                    Me.ExecutionOrderField = value
                    Me.RaisePropertyChanged("ExecutionOrder")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Input batch that groups query records into update, create and delete arrays. QueriesToUpdate
    ''' has no Order and is written first, followed by QueriesToCreate (1) and QueriesToDelete (2).
    ''' Any of the three may be Nothing and is then omitted. Nothing here stops the same record from
    ''' appearing in more than one array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SaveSQLQueriesToRunInput", [Namespace]:="https://updater.example/")>  _
    Public Class SaveSQLQueriesToRunInput
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' All three arrays are marked optional for formatter-based deserialization. Each one left
        ''' out of the stream stays Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private QueriesToUpdateField() As SQLQueryDetail
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private QueriesToCreateField() As SQLQueryDetail
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private QueriesToDeleteField() As SQLQueryDetail
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' EmitDefaultValue false omits this array when Nothing. An empty array is still sent as an
        ''' empty element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property QueriesToUpdate() As SQLQueryDetail()
            Get
                Return Me.QueriesToUpdateField
            End Get
            Set
                If (Object.ReferenceEquals(Me.QueriesToUpdateField, value) <> true) Then
                    Me.QueriesToUpdateField = value
                    Me.RaisePropertyChanged("QueriesToUpdate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property QueriesToCreate() As SQLQueryDetail()
            Get
                Return Me.QueriesToCreateField
            End Get
            Set
                ' Reference comparison: assigning a new array with the same records still raises
                ' the event, while mutating the current array does not.
                If (Object.ReferenceEquals(Me.QueriesToCreateField, value) <> true) Then
                    Me.QueriesToCreateField = value
                    Me.RaisePropertyChanged("QueriesToCreate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property QueriesToDelete() As SQLQueryDetail()
            Get
                Return Me.QueriesToDeleteField
            End Get
            Set
                ' Same notification rule as the other arrays. The raised name matches the property
                ' name, so bound listeners can filter on it.
                If (Object.ReferenceEquals(Me.QueriesToDeleteField, value) <> true) Then
                    Me.QueriesToDeleteField = value
                    Me.RaisePropertyChanged("QueriesToDelete")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by all three array setters. Any handler exception propagates out of the setter
        ''' that triggered it, after the field has already changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
