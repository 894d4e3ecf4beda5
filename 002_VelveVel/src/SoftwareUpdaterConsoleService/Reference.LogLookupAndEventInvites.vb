' Declares the data contracts that DataContractSerializer reads and writes in one shared XML
' namespace. Four result envelopes each pair a required Success flag with optional Exception text
' and a payload. The other types are nested inside those envelopes. Every class except ArrayOfInt
' keeps unrecognised incoming elements in ExtensionData, and its setters raise PropertyChanged
' only when the stored value actually differs. Element order on the wire comes from each
' DataMember's Order: members without an Order come first, in alphabetical order. Renaming or
' reordering members therefore changes the XML that peers must accept.
Option Strict On
Option Explicit On


Namespace SoftwareUpdaterConsoleService
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="LogLookupResult", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Partial Public Class LogLookupResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Envelope for a multi-entry lookup, holding Success, Exception text and a Lookups array.
        ''' NonSerialized keeps this field out of binary serialization. DataContractSerializer fills
        ''' it through the ExtensionData property instead, with any elements this contract does not
        ''' declare.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' This field has no OptionalField, so binary deserialization of a stream that lacks it
        ''' fails. This matches IsRequired on the Success data member for XML.
        ''' </summary>
        Private SuccessField As Boolean

        ''' <summary>
        ''' OptionalField lets binary deserialization accept a stream written without this field, in
        ''' which case the field stays Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LookupsField() As LogLookupInfo

        ''' <summary>
        ''' Browsable(False) hides this from property grids. On a read, unknown elements are stored
        ''' here and written back on the next write, so an object passed through an older client
        ''' keeps members that client never declared.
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
        ''' IsRequired makes an XML read fail when this element is missing. EmitDefaultValue keeps
        ''' its default, so False is still written. Having no Order, it is written before Exception
        ''' (Order 1) and Lookups (Order 2).
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Success() As Boolean
            Get
                Return Me.SuccessField
            End Get
            Set
                ' Boolean value comparison: assigning True over True stores nothing and raises
                ' nothing, while True over False stores the value and raises "Success".
                If (Me.SuccessField.Equals(value) <> true) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property

        ''' <summary>
        ''' EmitDefaultValue False omits the element when the text is Nothing, so a reader sees it
        ''' absent rather than empty. An empty string is not Nothing and is still written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property [Exception]() As String
            Get
                Return Me.ExceptionField
            End Get
            Set
                ' ReferenceEquals compares identity, not text. A different String instance with
                ' the same characters still counts as a change and raises the event; only the very
                ' same instance is ignored.
                If (Object.ReferenceEquals(Me.ExceptionField, value) <> true) Then
                    Me.ExceptionField = value
                    Me.RaisePropertyChanged("Exception")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The element is omitted when the array is Nothing. An empty array is not Nothing and is
        ''' written as an element with no children.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property Lookups() As LogLookupInfo()
            Get
                Return Me.LookupsField
            End Get
            Set
                ' Only replacing the array instance is detected. Changing elements inside the
                ' current array raises no PropertyChanged.
                If (Object.ReferenceEquals(Me.LookupsField, value) <> true) Then
                    Me.LookupsField = value
                    Me.RaisePropertyChanged("Lookups")
                End If
            End Set
        End Property

        ''' <summary>
        ''' VB backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local first. If another thread removes the last handler
            ' between the Nothing test and the call, the local copy still holds the old delegate,
            ' so no NullReferenceException occurs.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the field is Nothing and the change goes unreported. An instance
            ' just created by a deserializer has no subscribers yet, so the setters run during a
            ' read without raising anything.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Runtime.Serialization.DataContractAttribute([Name]:="LogLookupInfo", [Namespace]:="https://updater.example/"), _
     System.SerializableAttribute()> _
    Partial Public Class LogLookupInfo
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' One entry of LogLookupResult.Lookups, holding an integer LogID and optional LogName.
        ''' Neither data member sets Order, so both fall in the first group and are written
        ''' alphabetically: LogID, then LogName.
        ''' </summary>
        <System.NonSerializedAttribute()> _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' No OptionalField here, so binary streams must contain this field.
        ''' </summary>
        Private LogIDField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()> _
        Private LogNameField As String

        <Global.System.ComponentModel.BrowsableAttribute(False)> _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' Required in XML. Because EmitDefaultValue stays on, a LogID of 0 is still written rather
        ''' than omitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)> _
        Public Property LogID() As Integer
            Get
                Return Me.LogIDField
            End Get
            Set
                ' Integer Equals: setting 5 over 5 does nothing, while setting 5 over 6 stores the
                ' value and raises "LogID".
                If (Me.LogIDField.Equals(value) <> True) Then
                    Me.LogIDField = value
                    Me.RaisePropertyChanged("LogID")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The element is dropped when the value is Nothing; an empty string is still emitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False)> _
        Public Property LogName() As String
            Get
                Return Me.LogNameField
            End Get
            Set
                ' Identity check: a new String instance with the same text still stores the value
                ' and raises "LogName".
                If (Object.ReferenceEquals(Me.LogNameField, value) <> True) Then
                    Me.LogNameField = value
                    Me.RaisePropertyChanged("LogName")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so a subclass can report changes through the same event. The name passed must
        ''' match a property name exactly for bound listeners to refresh that property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class


    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetSingleLogInfoResult", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Partial Public Class GetSingleLogInfoResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Envelope for a single log record, holding Success, Exception text and one BasicLogInfo.
        ''' Members are written in the order Success, Exception (Order 1), LogInfo (Order 2).
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        Private SuccessField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String

        ''' <summary>
        ''' LogInfoField has no OptionalField, so binary streams must include this field even when
        ''' it holds Nothing.
        ''' </summary>
        Private LogInfoField As BasicLogInfo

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
        ''' Required on read, and False is written because EmitDefaultValue is left on.
        ''' </summary>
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

        ''' <summary>
        ''' The element is omitted when the text is Nothing, so its absence on the wire reads back
        ''' as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property [Exception]() As String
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
        ''' IsRequired combined with EmitDefaultValue False means a Nothing value is never written,
        ''' yet the element must be present on read. DataContractSerializer therefore refuses to
        ''' serialize this object while LogInfo is Nothing, so an instance sent over the wire needs
        ''' a BasicLogInfo even when Success is False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, EmitDefaultValue:=false, Order:=2)>  _
        Public Property LogInfo() As BasicLogInfo
            Get
                Return Me.LogInfoField
            End Get
            Set
                ' Assigning the same BasicLogInfo instance raises nothing here, even if its own
                ' properties changed. Those changes are raised by the BasicLogInfo instance on its
                ' own PropertyChanged event.
                If (Object.ReferenceEquals(Me.LogInfoField, value) <> true) Then
                    Me.LogInfoField = value
                    Me.RaisePropertyChanged("LogInfo")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' This handler has the same copy-then-test pattern as the other classes. Each class has
        ''' its own event, so listeners subscribe per instance.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BasicLogInfo", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Partial Public Class BasicLogInfo
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Log record nested in GetSingleLogInfoResult. Wire order is LogID and LogName first (no
        ''' Order, alphabetical), then LogFilePath (Order 2), then Applications (Order 3). No member
        ''' uses Order 1, and that gap changes nothing because only relative order counts.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' A required integer with no OptionalField, in both binary and XML form.
        ''' </summary>
        Private LogIDField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LogNameField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LogFilePathField As String

        ''' <summary>
        ''' The type is a List(Of Integer) subclass whose collection contract names each item "int".
        ''' Items can therefore be added in place without calling the setter, and such additions
        ''' raise no PropertyChanged.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ApplicationsField As ArrayOfInt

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
        ''' Required, and 0 is still emitted since EmitDefaultValue stays on.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property LogID() As Integer
            Get
                Return Me.LogIDField
            End Get
            Set
                If (Me.LogIDField.Equals(value) <> true) Then
                    Me.LogIDField = value
                    Me.RaisePropertyChanged("LogID")
                End If
            End Set
        End Property

        ''' <summary>
        ''' No Order is set, so this sorts alphabetically after LogID within the first group. A
        ''' Nothing value omits the element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property LogName() As String
            Get
                Return Me.LogNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LogNameField, value) <> true) Then
                    Me.LogNameField = value
                    Me.RaisePropertyChanged("LogName")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Order 2 places this after LogID and LogName. A Nothing path is omitted, while an empty
        ''' string is written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property LogFilePath() As String
            Get
                Return Me.LogFilePathField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LogFilePathField, value) <> true) Then
                    Me.LogFilePathField = value
                    Me.RaisePropertyChanged("LogFilePath")
                End If
            End Set
        End Property

        ''' <summary>
        ''' When present, this is written as one element with an "int" child per item; for example,
        ''' a list holding 3 and 7 yields two "int" children. When the list is Nothing the element
        ''' is omitted; an empty list gives an element with no children.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property Applications() As ArrayOfInt
            Get
                Return Me.ApplicationsField
            End Get
            Set
                ' Only swapping in a different list instance raises "Applications". Add, Remove or
                ' Clear on the current list goes unreported.
                If (Object.ReferenceEquals(Me.ApplicationsField, value) <> true) Then
                    Me.ApplicationsField = value
                    Me.RaisePropertyChanged("Applications")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Listeners receive the exact property name string, such as "LogFilePath", and the sender
        ''' is the BasicLogInfo instance itself.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfInt", [Namespace]:="https://updater.example/", ItemName:="int"),
     System.SerializableAttribute()>
    Partial Public Class ArrayOfInt
        Inherits System.Collections.Generic.List(Of Integer)

    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UpdateLogResult", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Partial Public Class UpdateLogResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Envelope for an update: Success, Exception text and an integer ID, written in that order
        ''' through no Order, Order 1 and Order 2.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' Required in both binary and XML form, like the matching field in the other envelopes.
        ''' </summary>
        Private SuccessField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String

        ''' <summary>
        ''' No OptionalField, so binary streams must carry this field.
        ''' </summary>
        Private IDField As Integer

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
        ''' IsRequired with EmitDefaultValue left on: False is written and must be read back.
        ''' </summary>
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

        ''' <summary>
        ''' When this is Nothing the element is left out of the XML entirely.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property [Exception]() As String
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
        ''' Required and always written, including 0, because EmitDefaultValue keeps its default. A
        ''' reader cannot tell an ID that was never set from a real 0 by the element's presence.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=2)>  _
        Public Property ID() As Integer
            Get
                Return Me.IDField
            End Get
            Set
                ' Setting 0 on a fresh instance matches the default 0, so no "ID" event is raised.
                If (Me.IDField.Equals(value) <> true) Then
                    Me.IDField = value
                    Me.RaisePropertyChanged("ID")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same delegate-copy guard as the other classes; the event is raised synchronously on the
        ''' caller's thread.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EventInvitesGeneratedResult", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Partial Public Class EventInvitesGeneratedResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Envelope for a batch of EventInviteGenerated entries, holding Success, Exception text
        ''' and the InvitesGenerated array, written in that order.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        Private SuccessField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String

        ''' <summary>
        ''' OptionalField lets binary streams without the array deserialize, leaving it Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private InvitesGeneratedField() As EventInviteGenerated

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
        ''' Required on read, and written even when False.
        ''' </summary>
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

        ''' <summary>
        ''' Omitted from the XML when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property [Exception]() As String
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
        ''' A Nothing array is not written at all, whereas a zero-length array is written as an
        ''' empty element. A reader can therefore tell "no array" from "no entries".
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property InvitesGenerated() As EventInviteGenerated()
            Get
                Return Me.InvitesGeneratedField
            End Get
            Set
                ' Replacing the array raises "InvitesGenerated"; editing an entry inside it is
                ' reported only by that entry's own event.
                If (Object.ReferenceEquals(Me.InvitesGeneratedField, value) <> true) Then
                    Me.InvitesGeneratedField = value
                    Me.RaisePropertyChanged("InvitesGenerated")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same raise pattern; the sender argument is this envelope, not an entry.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EventInviteGenerated", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Partial Public Class EventInviteGenerated
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' One entry of InvitesGenerated, holding a required DateCalled, optional CallLocation,
        ''' required SuccessfulCall and FileExistsLocally flags, and optional ExceptionNotes and
        ''' DataSource text. Wire order is DateCalled (no Order), then Orders 1 through 5 in the
        ''' order declared.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' A Date cannot be Nothing, so an unset DateCalled holds Date.MinValue. Because
        ''' EmitDefaultValue stays on, that value is still written.
        ''' </summary>
        Private DateCalledField As Date

        ''' <summary>
        ''' OptionalField lets binary streams without this text deserialize, leaving it Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CallLocationField As String

        ''' <summary>
        ''' These two Boolean fields have no OptionalField, so binary streams must contain both.
        ''' </summary>
        Private SuccessfulCallField As Boolean

        Private FileExistsLocallyField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionNotesField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataSourceField As String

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
        ''' Required, so an XML read fails without a DateCalled element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property DateCalled() As Date
            Get
                Return Me.DateCalledField
            End Get
            Set
                ' Date.Equals compares ticks only. Assigning the same instant with a different
                ' Kind, such as Utc over Local with equal ticks, counts as no change: the new Kind
                ' is not stored and no event is raised.
                If (Me.DateCalledField.Equals(value) <> true) Then
                    Me.DateCalledField = value
                    Me.RaisePropertyChanged("DateCalled")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Order 1 places this directly after DateCalled. A Nothing value is omitted from the XML.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property CallLocation() As String
            Get
                Return Me.CallLocationField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CallLocationField, value) <> true) Then
                    Me.CallLocationField = value
                    Me.RaisePropertyChanged("CallLocation")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required and always written, so False is sent explicitly rather than omitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=2)>  _
        Public Property SuccessfulCall() As Boolean
            Get
                Return Me.SuccessfulCallField
            End Get
            Set
                ' Boolean comparison: the event fires only when the flag actually flips.
                If (Me.SuccessfulCallField.Equals(value) <> true) Then
                    Me.SuccessfulCallField = value
                    Me.RaisePropertyChanged("SuccessfulCall")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Order 3 follows SuccessfulCall. This member is required, and False is written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=3)>  _
        Public Property FileExistsLocally() As Boolean
            Get
                Return Me.FileExistsLocallyField
            End Get
            Set
                ' Setting False on a fresh instance matches the default, so no "FileExistsLocally"
                ' event is raised.
                If (Me.FileExistsLocallyField.Equals(value) <> true) Then
                    Me.FileExistsLocallyField = value
                    Me.RaisePropertyChanged("FileExistsLocally")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Order 4, omitted when Nothing; an empty string is still written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Property ExceptionNotes() As String
            Get
                Return Me.ExceptionNotesField
            End Get
            Set
                ' Identity comparison, so equal text in a new string instance still raises
                ' "ExceptionNotes".
                If (Object.ReferenceEquals(Me.ExceptionNotesField, value) <> true) Then
                    Me.ExceptionNotesField = value
                    Me.RaisePropertyChanged("ExceptionNotes")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Order 5, the last element of this contract; it is left out when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public Property DataSource() As String
            Get
                Return Me.DataSourceField
            End Get
            Set
                ' Replacing the value with a different instance stores it and raises "DataSource",
                ' even if the text is equal.
                If (Object.ReferenceEquals(Me.DataSourceField, value) <> true) Then
                    Me.DataSourceField = value
                    Me.RaisePropertyChanged("DataSource")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same local-copy guard as the other classes; with no subscribers the call does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

End Namespace
