' Defines the data contract classes exchanged with an updater service: one request carrying a
' token, an optional file name, a byte buffer and a Long offset, and four result or entry classes
' built on a Success flag and an optional Exception string. The result classes nest by array:
' DatabaseBackupsReportResult holds an array of DatabaseBackupsReportMachineInfo, and
' V3ToV4DownloadOverviewResult holds an array of V3ToV4Downloads. Every class keeps its values in
' private fields behind properties. Each setter stores a value and raises PropertyChanged only
' when that value differs from the stored one. Each class also keeps an ExtensionData slot, so
' elements unknown to this contract survive a read-and-write round trip, and its DataMember
' attributes fix the wire order and which elements must be present.
Imports System.ComponentModel

Namespace SoftwareUpdaterConsoleService

    ''' <summary>
    ''' The contract name and namespace set the XML element identity, so they must match the service
    ''' side exactly or deserialization finds no matching members. On the wire Token comes first
    ''' because it has no Order, then FileName (1), Buffer (2) and Offset (3). Serializable also
    ''' allows field-based formatters, and DebuggerStepThrough makes the debugger step over these
    ''' accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UploadFileChunkReq", [Namespace]:="https://updater.vendor.example/")>  _
    Public Class UploadFileChunkReq
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' NonSerialized keeps this slot out of field-based formatter streams. Only the data
        ''' contract serializer fills it, through the ExtensionData property, with elements it could
        ''' not map to a member.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' This field carries no OptionalField mark, so a formatter stream that lacks it fails to
        ''' deserialize, unlike the optional FileName and Buffer fields.
        ''' </summary>
        Private TokenField As TokenStructure

        ''' <summary>
        ''' OptionalField lets formatter deserialization accept a stream without this field, leaving
        ''' it Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileNameField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BufferField() As Byte

        Private OffsetField As Long

        ''' <summary>
        ''' Hidden from property grids. Unlike every other setter, this one raises no
        ''' PropertyChanged, because the serializer writes the slot rather than the user. Whatever
        ''' it holds is written back out on the next serialization.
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
        ''' IsRequired together with EmitDefaultValue=false means that serializing while Token is
        ''' Nothing throws a SerializationException instead of leaving the element out. Reading a
        ''' message that has no Token element also throws.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, EmitDefaultValue:=false)>  _
        Public Property Token() As TokenStructure
            Get
                Return Me.TokenField
            End Get
            Set
                ' ReferenceEquals compares identity only. Assigning the same instance again raises
                ' nothing, while assigning a distinct but equal instance still stores it and
                ' raises "Token".
                If (Object.ReferenceEquals(Me.TokenField, value) <> true) Then
                    Me.TokenField = value
                    Me.RaisePropertyChanged("Token")
                End If
            End Set
        End Property

        ''' <summary>
        ''' When FileName is Nothing the element is left out, so the receiver reads Nothing as well.
        ''' An empty string is not a default value and is written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property FileName() As String
            Get
                Return Me.FileNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FileNameField, value) <> true) Then
                    Me.FileNameField = value
                    Me.RaisePropertyChanged("FileName")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A Byte array is written as base64 text. The setter compares array references, so
        ''' changing bytes inside the array already assigned raises no event, yet the serializer
        ''' still writes the changed contents.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property Buffer() As Byte()
            Get
                Return Me.BufferField
            End Get
            Set
                If (Object.ReferenceEquals(Me.BufferField, value) <> true) Then
                    Me.BufferField = value
                    Me.RaisePropertyChanged("Buffer")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Offset is required and uses the default EmitDefaultValue, so it is written even when it
        ''' is 0. Nothing here checks its sign or relates it to Buffer's length.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=3)>  _
        Public Property Offset() As Long
            Get
                Return Me.OffsetField
            End Get
            Set
                ' Value comparison: with Offset at 0, assigning 0 raises nothing, while assigning
                ' 4096 stores it and raises "Offset" once.
                If (Me.OffsetField.Equals(value) <> true) Then
                    Me.OffsetField = value
                    Me.RaisePropertyChanged("Offset")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic backs this event with a hidden PropertyChangedEvent field, which
        ''' RaisePropertyChanged reads below.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local means that a handler removed on another thread
            ' between the test and the call cannot leave a null delegate to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread, after the field has been
                ' stored, so a handler that reads the property back sees the new value.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' A plain outcome record. Success is written first because it has no Order, then Exception
    ''' (Order 1) when it is not Nothing. No code here ties the two together, so a caller must not
    ''' assume Exception is set whenever Success is False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UploadFileResult", [Namespace]:="https://updater.vendor.example/")>  _
    Public Class UploadFileResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' Without OptionalField this Boolean must be present in any formatter stream being
        ''' deserialized.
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
        ''' Required, and written even when False. A reply missing this element is rejected on read
        ''' rather than taken as failure.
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
        ''' Left out when Nothing, so a successful reply normally reads back with Exception as
        ''' Nothing. Callers should test for Nothing before using the text.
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

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Carries the same Success and Exception pair as UploadFileResult, plus an array of
    ''' per-machine entries written last (Order 2).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DatabaseBackupsReportResult", [Namespace]:="https://updater.vendor.example/")>  _
    Public Class DatabaseBackupsReportResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        Private SuccessField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String

        ''' <summary>
        ''' The array is optional in formatter streams, so older streams without it deserialize with
        ''' the field left Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MachineInfoField() As DatabaseBackupsReportMachineInfo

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
        ''' Nothing leaves the element out, but a zero-length array is written as an empty element
        ''' and reads back as an empty array. Readers must therefore handle both Nothing and zero
        ''' entries.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property MachineInfo() As DatabaseBackupsReportMachineInfo()
            Get
                Return Me.MachineInfoField
            End Get
            Set
                ' Only a new array reference raises "MachineInfo". Replacing or editing an entry
                ' in the current array raises nothing at this level.
                If (Object.ReferenceEquals(Me.MachineInfoField, value) <> true) Then
                    Me.MachineInfoField = value
                    Me.RaisePropertyChanged("MachineInfo")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' One entry in a backups report. ID and MachineName have no Order, so they are written first,
    ''' in alphabetical order (ID, then MachineName). Then come Orders 2 through 7. Order 1 is
    ''' unused, and the gap is harmless because only the relative order counts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DatabaseBackupsReportMachineInfo", [Namespace]:="https://updater.vendor.example/")>  _
    Public Class DatabaseBackupsReportMachineInfo
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' A required Long with no OptionalField mark. Both serializers expect it on every entry.
        ''' </summary>
        Private IDField As Long

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MachineNameField As String

        Private IsDatabaseBackupInUseField As Boolean

        ''' <summary>
        ''' A Nullable date, so "no backup recorded" can be represented without a sentinel value.
        ''' </summary>
        Private LastDatabaseBackupDateField As System.Nullable(Of Date)

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LastDatabaseBackupStateField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LastDatabaseBackupExceptionField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnywhereNameField As String

        Private AnywhereIDField As Integer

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

        ''' <summary>
        ''' Not required, so an entry without MachineName still deserializes, leaving it Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property MachineName() As String
            Get
                Return Me.MachineNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MachineNameField, value) <> true) Then
                    Me.MachineNameField = value
                    Me.RaisePropertyChanged("MachineName")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=2)>  _
        Public Property IsDatabaseBackupInUse() As Boolean
            Get
                Return Me.IsDatabaseBackupInUseField
            End Get
            Set
                If (Me.IsDatabaseBackupInUseField.Equals(value) <> true) Then
                    Me.IsDatabaseBackupInUseField = value
                    Me.RaisePropertyChanged("IsDatabaseBackupInUse")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required but still emitting defaults, so the element is always written. Nothing is sent
        ''' as a nil element, which satisfies the required check and reads back as Nothing rather
        ''' than failing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=3)>  _
        Public Property LastDatabaseBackupDate() As System.Nullable(Of Date)
            Get
                Return Me.LastDatabaseBackupDateField
            End Get
            Set
                ' Nullable Equals treats two Nothing values as equal, so clearing an already empty
                ' date raises no event. Date comparison uses ticks alone, so the same instant with
                ' a different Kind also raises nothing.
                If (Me.LastDatabaseBackupDateField.Equals(value) <> true) Then
                    Me.LastDatabaseBackupDateField = value
                    Me.RaisePropertyChanged("LastDatabaseBackupDate")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A free-form string. Nothing here restricts it to known states, and it is omitted when
        ''' Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Property LastDatabaseBackupState() As String
            Get
                Return Me.LastDatabaseBackupStateField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LastDatabaseBackupStateField, value) <> true) Then
                    Me.LastDatabaseBackupStateField = value
                    Me.RaisePropertyChanged("LastDatabaseBackupState")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Omitted when Nothing. It is set independently of LastDatabaseBackupState, so the two
        ''' need not agree.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public Property LastDatabaseBackupException() As String
            Get
                Return Me.LastDatabaseBackupExceptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LastDatabaseBackupExceptionField, value) <> true) Then
                    Me.LastDatabaseBackupExceptionField = value
                    Me.RaisePropertyChanged("LastDatabaseBackupException")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public Property AnywhereName() As String
            Get
                Return Me.AnywhereNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AnywhereNameField, value) <> true) Then
                    Me.AnywhereNameField = value
                    Me.RaisePropertyChanged("AnywhereName")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A required Integer, written even when 0. Since 0 is sent explicitly, a reader cannot
        ''' tell it apart from an unassigned value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=7)>  _
        Public Property AnywhereID() As Integer
            Get
                Return Me.AnywhereIDField
            End Get
            Set
                If (Me.AnywhereIDField.Equals(value) <> true) Then
                    Me.AnywhereIDField = value
                    Me.RaisePropertyChanged("AnywhereID")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Carries the Success and Exception pair plus the Downloads array (Order 2), in the same shape
    ''' as DatabaseBackupsReportResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="V3ToV4DownloadOverviewResult", [Namespace]:="https://updater.vendor.example/")>  _
    Public Class V3ToV4DownloadOverviewResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        Private SuccessField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String

        ''' <summary>
        ''' Optional in formatter streams, so deserialization leaves it Nothing when the field is
        ''' absent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DownloadsField() As V3ToV4Downloads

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
        ''' Nothing omits the element, while an empty array is still written. Editing entries inside
        ''' the current array raises no "Downloads" event.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property Downloads() As V3ToV4Downloads()
            Get
                Return Me.DownloadsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DownloadsField, value) <> true) Then
                    Me.DownloadsField = value
                    Me.RaisePropertyChanged("Downloads")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' One download record. NumberOfAttempts has no Order, so it is written first, followed by
    ''' ExternalIPAddress through ProcessCompleted in Order 1 to 7. Five members are required:
    ''' NumberOfAttempts, AnywhereID, FirstRequest, LastRequest and ProcessCompleted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="V3ToV4Downloads", [Namespace]:="https://updater.vendor.example/")>  _
    Public Class V3ToV4Downloads
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' An Integer with no range check, so negative values pass through unchanged.
        ''' </summary>
        Private NumberOfAttemptsField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExternalIPAddressField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String

        Private AnywhereIDField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MachineNameField As String

        ''' <summary>
        ''' A non-nullable Date. If it is never assigned it holds Date.MinValue, and because the
        ''' member is required and emits defaults, that value is what gets sent.
        ''' </summary>
        Private FirstRequestField As Date

        Private LastRequestField As Date

        Private ProcessCompletedField As Boolean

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
        ''' Required and written even when 0. Assigning the same count again raises no event.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property NumberOfAttempts() As Integer
            Get
                Return Me.NumberOfAttemptsField
            End Get
            Set
                If (Me.NumberOfAttemptsField.Equals(value) <> true) Then
                    Me.NumberOfAttemptsField = value
                    Me.RaisePropertyChanged("NumberOfAttempts")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Carried as text only. Nothing here parses or validates the address format.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property ExternalIPAddress() As String
            Get
                Return Me.ExternalIPAddressField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ExternalIPAddressField, value) <> true) Then
                    Me.ExternalIPAddressField = value
                    Me.RaisePropertyChanged("ExternalIPAddress")
                End If
            End Set
        End Property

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

        ''' <summary>
        ''' The same name and type as AnywhereID on DatabaseBackupsReportMachineInfo, but a separate
        ''' member. Changing one contract does not change the other.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=3)>  _
        Public Property AnywhereID() As Integer
            Get
                Return Me.AnywhereIDField
            End Get
            Set
                If (Me.AnywhereIDField.Equals(value) <> true) Then
                    Me.AnywhereIDField = value
                    Me.RaisePropertyChanged("AnywhereID")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Property MachineName() As String
            Get
                Return Me.MachineNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MachineNameField, value) <> true) Then
                    Me.MachineNameField = value
                    Me.RaisePropertyChanged("MachineName")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required Date. Whether it is local or UTC is decided by the Kind of the value assigned;
        ''' this setter does not convert it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=5)>  _
        Public Property FirstRequest() As Date
            Get
                Return Me.FirstRequestField
            End Get
            Set
                If (Me.FirstRequestField.Equals(value) <> true) Then
                    Me.FirstRequestField = value
                    Me.RaisePropertyChanged("FirstRequest")
                End If
            End Set
        End Property

        ''' <summary>
        ''' No code relates this to FirstRequest, so LastRequest earlier than FirstRequest is
        ''' accepted as given.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=6)>  _
        Public Property LastRequest() As Date
            Get
                Return Me.LastRequestField
            End Get
            Set
                ' Date Equals compares ticks only. Reassigning the same instant with a different
                ' Kind raises nothing and keeps the old Kind.
                If (Me.LastRequestField.Equals(value) <> true) Then
                    Me.LastRequestField = value
                    Me.RaisePropertyChanged("LastRequest")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required Boolean, written even when False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=7)>  _
        Public Property ProcessCompleted() As Boolean
            Get
                Return Me.ProcessCompletedField
            End Get
            Set
                If (Me.ProcessCompletedField.Equals(value) <> true) Then
                    Me.ProcessCompletedField = value
                    Me.RaisePropertyChanged("ProcessCompleted")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The property name is passed as a literal string. Renaming a property without updating
        ''' its string leaves listeners watching a name that is never raised.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

End Namespace
