' Defines the data contracts exchanged with a remote service for database files and database
' settings: a DatabaseFile or DatabaseSetting record, and result envelopes that pair a Success
' flag and optional Exception text, some with an array of those records. Each class keeps its data
' in private backing fields and exposes them through properties whose setters store a value and
' raise PropertyChanged only when it differs from the stored one. Each class also carries an
' ExtensionData bag, so members it does not recognise can survive a read-modify-write round trip.
' The contract names, the shared namespace and the DataMember IsRequired, EmitDefaultValue and
' Order settings fix the wire shape, so any change must match the service side.
Option Strict On
Option Explicit On


Namespace SoftwareUpdaterConsoleService
    
    ''' <summary>
    ''' Record for one database file; DatabaseType, Uploaded and DateUploaded are required value
    ''' members, while every String member is omitted from the payload when Nothing.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DatabaseFile", [Namespace]:="https://service.example/")>  _
    Public Class DatabaseFile
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged, System.Runtime.Serialization.IExtensibleDataObject
        
        ''' <summary>
        ''' Receives members found in an incoming payload that have no matching property here;
        ''' NonSerialized keeps this bag out of binary serialization, so it only rides along with
        ''' data-contract round trips.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Not marked OptionalField, unlike the String fields, so binary version tolerance applies
        ''' to it differently from the optional members.
        ''' </summary>
        Private DatabaseTypeField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileContentField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VersionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UsedByField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PermissionField As String
        
        ''' <summary>
        ''' Starts as Date.MinValue; because the matching property is required, that value is still
        ''' written when no date was assigned.
        ''' </summary>
        Private DateUploadedField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DetailsField As String
        
        Private UploadedField As Integer
        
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
        ''' Has no Order, so it belongs to the group of unordered members that come first on the
        ''' wire, sorted by name: DatabaseType, then FileName.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property DatabaseType() As Integer
            Get
                Return Me.DatabaseTypeField
            End Get
            Set
                ' Integer.Equals compares values, so assigning the stored number again, e.g. 3
                ' over 3, leaves the field alone and raises nothing.
                If (Me.DatabaseTypeField.Equals(value) <> true) Then
                    Me.DatabaseTypeField = value
                    Me.RaisePropertyChanged("DatabaseType")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' EmitDefaultValue:=false drops the element entirely when the value is Nothing, so a
        ''' reader sees a missing member rather than an empty one; an empty String is still written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property FileName() As String
            Get
                Return Me.FileNameField
            End Get
            Set
                ' The test is by reference, not by text: a different String instance with the same
                ' characters still counts as a change and raises the event, while Nothing over
                ' Nothing does not.
                If (Object.ReferenceEquals(Me.FileNameField, value) <> true) Then
                    Me.FileNameField = value
                    Me.RaisePropertyChanged("FileName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Ordered members follow the unordered ones, so the full sequence is DatabaseType,
        ''' FileName, FileContent (2), Version (3), UsedBy (4), Permission (5), DateUploaded (6),
        ''' Details (7), Uploaded (8); renumbering changes the element order the other side expects.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property FileContent() As String
            Get
                Return Me.FileContentField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FileContentField, value) <> true) Then
                    Me.FileContentField = value
                    Me.RaisePropertyChanged("FileContent")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property Version() As String
            Get
                Return Me.VersionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.VersionField, value) <> true) Then
                    Me.VersionField = value
                    Me.RaisePropertyChanged("Version")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Property UsedBy() As String
            Get
                Return Me.UsedByField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UsedByField, value) <> true) Then
                    Me.UsedByField = value
                    Me.RaisePropertyChanged("UsedBy")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public Property Permission() As String
            Get
                Return Me.PermissionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PermissionField, value) <> true) Then
                    Me.PermissionField = value
                    Me.RaisePropertyChanged("Permission")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' IsRequired:=true makes deserialization fail when the incoming payload has no
        ''' DateUploaded element, and forces it to be written on output even at its default.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=6)>  _
        Public Property DateUploaded() As Date
            Get
                Return Me.DateUploadedField
            End Get
            Set
                ' Date equality compares ticks only, so assigning the same instant with a
                ' different Kind is treated as no change and the new Kind is not stored.
                If (Me.DateUploadedField.Equals(value) <> true) Then
                    Me.DateUploadedField = value
                    Me.RaisePropertyChanged("DateUploaded")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public Property Details() As String
            Get
                Return Me.DetailsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DetailsField, value) <> true) Then
                    Me.DetailsField = value
                    Me.RaisePropertyChanged("Details")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Highest Order, so it is the last element; being required and an Integer, it is always
        ''' written, with 0 when never assigned.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=8)>  _
        Public Property Uploaded() As Integer
            Get
                Return Me.UploadedField
            End Get
            Set
                If (Me.UploadedField.Equals(value) <> true) Then
                    Me.UploadedField = value
                    Me.RaisePropertyChanged("Uploaded")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Raised synchronously on the thread that runs the setter, so handlers run before the
        ''' assignment returns to the caller.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters work on instances nobody
        ''' observes; being Protected, derived classes can raise it for their own members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Outcome of adding database files: only a Success flag and an optional Exception string, with
    ''' no returned records.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AddDatabaseFilesResult", [Namespace]:="https://service.example/")>  _
    Public Class AddDatabaseFilesResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged, System.Runtime.Serialization.IExtensibleDataObject
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Defaults to False, so a result whose flag was never assigned reads as unsuccessful.
        ''' </summary>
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
        
        ''' <summary>
        ''' Required and unordered, so Success is always written first and a payload without it is
        ''' rejected on read.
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
        ''' Order 1 places this after Success; when it is Nothing the element is left out, and a
        ''' reader then gets Nothing back.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property Exception() As String
            Get
                Return Me.ExceptionField
            End Get
            Set
                ' Assigning Nothing over a stored message counts as a change and raises the event;
                ' assigning the same instance again does not.
                If (Object.ReferenceEquals(Me.ExceptionField, value) <> true) Then
                    Me.ExceptionField = value
                    Me.RaisePropertyChanged("Exception")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same pattern as in the other contracts: each class declares its own event and raiser,
        ''' because no shared base type is used.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Result envelope that returns a set of DatabaseFile records together with the Success flag
    ''' and optional Exception text.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DatabaseFileResult", [Namespace]:="https://service.example/")>  _
    Public Class DatabaseFileResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged, System.Runtime.Serialization.IExtensibleDataObject
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' Held as a plain array, so its length is fixed once assigned; callers replace the whole
        ''' array to change membership.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DatabaseFilesField() As DatabaseFile
        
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
        ''' Order 2 puts the array after Success and Exception; a Nothing array is omitted and reads
        ''' back as Nothing, while an empty array is written as an empty element and reads back as
        ''' zero items.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property DatabaseFiles() As DatabaseFile()
            Get
                Return Me.DatabaseFilesField
            End Get
            Set
                ' Only replacing the array reference raises the event; changing an element in
                ' place, e.g. DatabaseFiles(0) = other, or editing a contained DatabaseFile, does
                ' not notify through this property.
                If (Object.ReferenceEquals(Me.DatabaseFilesField, value) <> true) Then
                    Me.DatabaseFilesField = value
                    Me.RaisePropertyChanged("DatabaseFiles")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Result envelope returning DatabaseSetting records, laid out the same way as
    ''' DatabaseFileResult: Success, then Exception, then the array.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DatabaseSettingsResult", [Namespace]:="https://service.example/")>  _
    Public Class DatabaseSettingsResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged, System.Runtime.Serialization.IExtensibleDataObject
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' Element type is DatabaseSetting, declared further down; each element carries its own
        ''' ExtensionData, so unknown members survive per item.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DatabaseSettingsField() As DatabaseSetting
        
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
                ' Boolean.Equals compares values, so setting True over True raises nothing, while
                ' the first change from the default False does.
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
        ''' Nothing and an empty array travel differently, so code reading this result should handle
        ''' both before indexing into it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property DatabaseSettings() As DatabaseSetting()
            Get
                Return Me.DatabaseSettingsField
            End Get
            Set
                ' Reference comparison again: handing back the same array after editing its
                ' contents raises no PropertyChanged.
                If (Object.ReferenceEquals(Me.DatabaseSettingsField, value) <> true) Then
                    Me.DatabaseSettingsField = value
                    Me.RaisePropertyChanged("DatabaseSettings")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One named setting value tied to a DatabaseType; SettingValue and SettingType are Strings, so
    ''' any conversion of the value happens outside this class.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DatabaseSetting", [Namespace]:="https://service.example/")>  _
    Public Class DatabaseSetting
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged, System.Runtime.Serialization.IExtensibleDataObject
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Required on the wire like the DatabaseType in DatabaseFile, and 0 when never set.
        ''' </summary>
        Private DatabaseTypeField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SettingNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SettingValueField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SettingTypeField As String
        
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
        ''' The three unordered members are written first sorted by name, DatabaseType, SettingName,
        ''' SettingValue, followed by SettingType with Order 3.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property DatabaseType() As Integer
            Get
                Return Me.DatabaseTypeField
            End Get
            Set
                If (Me.DatabaseTypeField.Equals(value) <> true) Then
                    Me.DatabaseTypeField = value
                    Me.RaisePropertyChanged("DatabaseType")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Omitted when Nothing, so a reader cannot tell an unset name from one the sender never
        ''' had.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property SettingName() As String
            Get
                Return Me.SettingNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SettingNameField, value) <> true) Then
                    Me.SettingNameField = value
                    Me.RaisePropertyChanged("SettingName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Shares the unordered group with SettingName; adding an Order here would move it after
        ''' SettingType only if its number were above 3.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property SettingValue() As String
            Get
                Return Me.SettingValueField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SettingValueField, value) <> true) Then
                    Me.SettingValueField = value
                    Me.RaisePropertyChanged("SettingValue")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 with no members numbered 1 or 2 in this class still places it last, because
        ''' ordered members always follow unordered ones.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property SettingType() As String
            Get
                Return Me.SettingTypeField
            End Get
            Set
                ' A new String instance with equal text still replaces the field and raises
                ' SettingType as changed.
                If (Object.ReferenceEquals(Me.SettingTypeField, value) <> true) Then
                    Me.SettingTypeField = value
                    Me.RaisePropertyChanged("SettingType")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Outcome of updating database settings: a Success flag and an optional Exception string,
    ''' shaped like AddDatabaseFilesResult but under its own contract name.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UpdateDatabaseSettingsResult", [Namespace]:="https://service.example/")>  _
    Public Class UpdateDatabaseSettingsResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged, System.Runtime.Serialization.IExtensibleDataObject
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Defaults to False until assigned, and being required it is always written, so False is
        ''' sent explicitly when unset.
        ''' </summary>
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
                ' The event fires only on a real change, so listeners see at most one notification
                ' per distinct value assigned.
                If (Me.SuccessField.Equals(value) <> true) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 keeps Exception after Success; a Nothing value is dropped from the payload.
        ''' </summary>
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
        
        ''' <summary>
        ''' Passes the property name as a literal, so renaming a property without updating this
        ''' string would notify listeners under the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
