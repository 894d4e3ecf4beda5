' Defines the shapes that the data contract serializer reads and writes for an update service:
' five result classes, each with a required Success flag and optional Exception text, three of
' which add a payload, and a VersionNote record. Each class keeps its values in private fields and
' exposes them through properties that carry the DataMember rules. Elements it does not recognise
' are kept in ExtensionData so they survive a round trip. Deserialization writes through the
' property setters, and every data member setter stores and raises PropertyChanged only when the
' new value differs from the stored one. The DataContract Name and the member Order values fix the
' wire format and must stay in step with the other side.
Option Strict On
Option Explicit On

Imports System
Imports System.Runtime.Serialization

Namespace SoftwareUpdaterConsoleService
    
    ''' <summary>
    ''' The serializer matches incoming XML against the DataContract Name and Namespace, not the VB
    ''' class name, so renaming the class is harmless but changing either argument breaks the
    ''' exchange. Serializable also lets field-based formatters handle the type; they work on the
    ''' private fields rather than the properties.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Name]:="UpdateExtendedVersionResult", [Namespace]:="https://services.example/"),  _
     System.SerializableAttribute()>  _
    Public Class UpdateExtendedVersionResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps field-based formatters from writing the unknown-member bag. The data
        ''' contract serializer reaches it through IExtensibleDataObject instead: on read it fills
        ''' the bag with elements it cannot map, and on the next write it puts them back.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' This field has no OptionalField, so field-based formatters expect it in every stream
        ''' they read, unlike the Exception text below.
        ''' </summary>
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' Browsable(False) hides this bag from property grids. Its setter raises no
        ''' PropertyChanged, unlike the data members.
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
        ''' defaulting to False. A member with no Order value sorts before all ordered members, so
        ''' Success is written first.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Success() As Boolean
            Get
                Return Me.SuccessField
            End Get
            Set
                ' Boolean.Equals guard: assigning the value already held neither stores nor
                ' notifies. For example, setting True twice raises PropertyChanged once.
                If (Me.SuccessField.Equals(value) <> true) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' EmitDefaultValue=False omits the element entirely when Exception is Nothing. A result
        ''' with no error text therefore carries no Exception element and reads back as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property Exception() As String
            Get
                Return Me.ExceptionField
            End Get
            Set
                ' This is a reference comparison, not a text comparison. A different String
                ' instance holding the same characters still counts as a change and raises
                ' PropertyChanged, while assigning Nothing over Nothing does not.
                If (Object.ReferenceEquals(Me.ExceptionField, value) <> true) Then
                    Me.ExceptionField = value
                    Me.RaisePropertyChanged("Exception")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Raised synchronously on the thread that calls a setter. Handlers attached to a
        ''' deserialized instance see only later changes, because the serializer's own writes finish
        ''' before the object is handed out.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can announce its own members. RaiseEvent does nothing when
        ''' no handler is attached, so setters can call this without checking for subscribers.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same envelope as UpdateExtendedVersionResult with a third member carrying a payload; the
    ''' Success and Exception rules described there apply here unchanged.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Name]:="ExtendedVersionResult", [Namespace]:="https://services.example/"),  _
     System.SerializableAttribute()>  _
    Public Class ExtendedVersionResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        Private ExtendedVersionInformationField As VelveVel.SoftwareUpdaterConsoleService.ExtendedVersionInformation
        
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
        ''' Order 2 puts this after Success and Exception on the wire. With IsRequired=True combined
        ''' with EmitDefaultValue=False, a value of Nothing cannot be written: the data contract
        ''' serializer raises a SerializationException. So this member must be set before the result
        ''' is serialized, and a reply lacking the element fails to deserialize.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, EmitDefaultValue:=false, Order:=2)>  _
        Public Property ExtendedVersionInformation() As VelveVel.SoftwareUpdaterConsoleService.ExtendedVersionInformation
            Get
                Return Me.ExtendedVersionInformationField
            End Get
            Set
                ' Notification fires only when a different object is assigned. Edits made inside
                ' the held object are not seen by this class and raise nothing here.
                If (Object.ReferenceEquals(Me.ExtendedVersionInformationField, value) <> true) Then
                    Me.ExtendedVersionInformationField = value
                    Me.RaisePropertyChanged("ExtendedVersionInformation")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A single note record rather than a result envelope. It has no Success or Exception members,
    ''' only a required timestamp and two optional strings.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Name]:="VersionNote", [Namespace]:="https://services.example/"),  _
     System.SerializableAttribute()>  _
    Public Class VersionNote
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Date is a value type, so an unset note holds Date.MinValue. Because the property is
        ''' IsRequired without EmitDefaultValue=False, that value is still written out and read back
        ''' rather than treated as missing.
        ''' </summary>
        Private NoteAddedDateField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NoteAddedByField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NoteContentField As String
        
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
        ''' NoteAddedDate has no Order value, so it is written before NoteAddedBy (Order 1) and
        ''' NoteContent (Order 2).
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property NoteAddedDate() As Date
            Get
                Return Me.NoteAddedDateField
            End Get
            Set
                ' DateTime.Equals compares ticks only and ignores Kind. Assigning the same instant
                ' with a different Kind, for example Local instead of Unspecified, counts as no
                ' change, so the stored Kind is kept and no event fires.
                If (Me.NoteAddedDateField.Equals(value) <> true) Then
                    Me.NoteAddedDateField = value
                    Me.RaisePropertyChanged("NoteAddedDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property NoteAddedBy() As String
            Get
                Return Me.NoteAddedByField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NoteAddedByField, value) <> true) Then
                    Me.NoteAddedByField = value
                    Me.RaisePropertyChanged("NoteAddedBy")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Both strings are optional on the wire. A note whose author and content are Nothing
        ''' serializes as the date alone and reads back with both strings as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property NoteContent() As String
            Get
                Return Me.NoteContentField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NoteContentField, value) <> true) Then
                    Me.NoteContentField = value
                    Me.RaisePropertyChanged("NoteContent")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Has exactly the members of UpdateExtendedVersionResult but a different contract Name, so the
    ''' two are distinct on the wire. Changing one does not change the other.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Name]:="UpdateVersionNoteResult", [Namespace]:="https://services.example/"),  _
     System.SerializableAttribute()>  _
    Public Class UpdateVersionNoteResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The broadest envelope here. After Success and Exception it carries a version description
    ''' whose Order values 2 to 8 fix the element sequence. The three optional strings may be
    ''' absent, but the date, the three counts and the schema flag must all be present.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Name]:="VersionInfoResult", [Namespace]:="https://services.example/"),  _
     System.SerializableAttribute()>  _
    Public Class VersionInfoResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VersionStringField As String
        
        ''' <summary>
        ''' The date and the counts below are value types with no null state. A freshly built result
        ''' already holds Date.MinValue, zeros and False, and those defaults are sent if nothing is
        ''' assigned.
        ''' </summary>
        Private DateVersionCreatedField As Date
        
        Private CustomUpdatesCountField As Integer
        
        Private DataUpdatesCountField As Integer
        
        Private FileUpdatesCountField As Integer
        
        Private IsSchemaUpdateField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UpdateNoteField As String
        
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
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property VersionString() As String
            Get
                Return Me.VersionStringField
            End Get
            Set
                If (Object.ReferenceEquals(Me.VersionStringField, value) <> true) Then
                    Me.VersionStringField = value
                    Me.RaisePropertyChanged("VersionString")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=3)>  _
        Public Property DateVersionCreated() As Date
            Get
                Return Me.DateVersionCreatedField
            End Get
            Set
                ' Uses the same ticks-only comparison as VersionNote.NoteAddedDate, so a change of
                ' Kind alone neither stores nor notifies.
                If (Me.DateVersionCreatedField.Equals(value) <> true) Then
                    Me.DateVersionCreatedField = value
                    Me.RaisePropertyChanged("DateVersionCreated")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' These Integer members use IsRequired without EmitDefaultValue=False, so zero is written
        ''' explicitly. For example, a version with no custom updates sends CustomUpdatesCount as 0
        ''' rather than leaving it out.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=4)>  _
        Public Property CustomUpdatesCount() As Integer
            Get
                Return Me.CustomUpdatesCountField
            End Get
            Set
                ' Int32.Equals guard: setting 3 over 3 is silent, while going from 3 to 4 raises
                ' one notification.
                If (Me.CustomUpdatesCountField.Equals(value) <> true) Then
                    Me.CustomUpdatesCountField = value
                    Me.RaisePropertyChanged("CustomUpdatesCount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=5)>  _
        Public Property DataUpdatesCount() As Integer
            Get
                Return Me.DataUpdatesCountField
            End Get
            Set
                If (Me.DataUpdatesCountField.Equals(value) <> true) Then
                    Me.DataUpdatesCountField = value
                    Me.RaisePropertyChanged("DataUpdatesCount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=6)>  _
        Public Property FileUpdatesCount() As Integer
            Get
                Return Me.FileUpdatesCountField
            End Get
            Set
                If (Me.FileUpdatesCountField.Equals(value) <> true) Then
                    Me.FileUpdatesCountField = value
                    Me.RaisePropertyChanged("FileUpdatesCount")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 7 places the schema flag after the three counts. Like them it is required and
        ''' always written, so False is sent explicitly.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=7)>  _
        Public Property IsSchemaUpdate() As Boolean
            Get
                Return Me.IsSchemaUpdateField
            End Get
            Set
                If (Me.IsSchemaUpdateField.Equals(value) <> true) Then
                    Me.IsSchemaUpdateField = value
                    Me.RaisePropertyChanged("IsSchemaUpdate")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' UpdateNote is the last element, with Order 8. A value of Nothing omits it, and a reader
        ''' sees Nothing again.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public Property UpdateNote() As String
            Get
                Return Me.UpdateNoteField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UpdateNoteField, value) <> true) Then
                    Me.UpdateNoteField = value
                    Me.RaisePropertyChanged("UpdateNote")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Envelope for a list of diary entries. The list is optional, so a reply may consist of
    ''' Success and Exception alone.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Name]:="ActiveVersionDiaryEntryResult", [Namespace]:="https://services.example/"),  _
     System.SerializableAttribute()>  _
    Public Class ActiveVersionDiaryEntryResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' The array field is marked OptionalField, so field-based formatters also accept a stream
        ''' without it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EntriesField() As VelveVel.SoftwareUpdaterConsoleService.ActiveVersionDiaryEntry
        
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
        ''' EmitDefaultValue=False separates Nothing from an empty array. Nothing omits the element,
        ''' while a zero-length array is not the default, is written as an empty element and reads
        ''' back as a zero-length array.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property Entries() As VelveVel.SoftwareUpdaterConsoleService.ActiveVersionDiaryEntry()
            Get
                Return Me.EntriesField
            End Get
            Set
                ' Only replacing the whole array notifies. Writing into an element of the existing
                ' array, for example Entries(0) = x, changes the data without raising
                ' PropertyChanged.
                If (Object.ReferenceEquals(Me.EntriesField, value) <> true) Then
                    Me.EntriesField = value
                    Me.RaisePropertyChanged("Entries")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each class has its own copy of this helper and its own event, so a handler on one result
        ''' instance never hears changes made to another.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
