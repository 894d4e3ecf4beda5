' Defines data contracts exchanged in serialized form: three result envelopes (deletions, uploads,
' file listing) that each pair a required Success flag and an optional Exception text with an
' array of item records, plus the three item record types. All six classes follow one pattern: a
' private backing field per member, a property that DataContractSerializer reads and writes
' through its DataMember attribute, and a setter that stores the value and raises PropertyChanged
' only when it differs from the current one. Each class also keeps an ExtensionDataObject, so
' members the contract does not know about survive a deserialize-then-serialize round trip. No
' member depends on another, so properties may be set in any order.
#Region " Imports "

Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Runtime.Serialization

#End Region

Namespace SoftwareUpdaterConsoleService

#Region " DataClasses "

    ''' <summary>
    ''' The DataContract name and namespace, not the VB class name, are what the serialized XML
    ''' carries. Renaming the class leaves the wire format unchanged, but changing either attribute
    ''' value stops it matching the other side. Serializable additionally allows formatter-based
    ''' serialization of the private fields.
    ''' </summary>
    <Serializable(),
     DebuggerStepThrough(),
     GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     DataContractAttribute(Name:="EventInvitesDeletedResult", [Namespace]:="https://updater.example/")>
    Public Class EventInvitesDeletedResult
        Inherits Object
        Implements IExtensibleDataObject, INotifyPropertyChanged

        ''' <summary>
        ''' Excluded from field-level (Serializable) serialization. Unknown members captured during
        ''' data contract deserialization are held here and written back out on data contract
        ''' serialization, but they are not carried when the object goes through a formatter
        ''' instead.
        ''' </summary>
        <NonSerializedAttribute()>
        Private extensionDataField As ExtensionDataObject

        ''' <summary>
        ''' Defaults to False until set. Because the property below is IsRequired, a payload missing
        ''' this element fails to deserialize instead of silently reading False.
        ''' </summary>
        Private SuccessField As Boolean

        ''' <summary>
        ''' OptionalField lets formatter-based deserialization accept a stream that lacks this
        ''' field, leaving it Nothing.
        ''' </summary>
        <OptionalFieldAttribute()>
        Private ExceptionField As String

        <OptionalFieldAttribute()>
        Private EventInviteDeletionsField() As EventInviteDeletion

        ''' <summary>
        ''' Browsable(False) hides this property from property grids. It is not a DataMember, so it
        ''' never appears as an element of its own.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(False)>
        Public Property ExtensionData() As ExtensionDataObject Implements IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal value As ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' Required, with EmitDefaultValue left at its default, so False is still written out, and
        ''' a payload without this element throws on deserialization. Having no Order, it is written
        ''' before every ordered member.
        ''' </summary>
        <DataMemberAttribute(IsRequired:=True)>
        Public Property Success() As Boolean
            Get
                Return Me.SuccessField
            End Get
            Set(ByVal value As Boolean)
                ' Value-type comparison: re-assigning the current value, for example setting True
                ' when already True, stores nothing and raises no event.
                If (Me.SuccessField.Equals(value) <> True) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property

        ''' <summary>
        ''' EmitDefaultValue False omits the element when the string is Nothing, so a result with no
        ''' error text carries no Exception element at all. An empty string is not the default and
        ''' is still written.
        ''' </summary>
        <DataMemberAttribute(EmitDefaultValue:=False, Order:=1)>
        Public Property Exception() As String
            Get
                Return Me.ExceptionField
            End Get
            Set(ByVal value As String)
                ' Reference comparison, not string equality. Assigning a separately built string
                ' with the same text, such as two "x" values read from different sources, still
                ' replaces the field and raises PropertyChanged. Setting Nothing over Nothing
                ' raises nothing.
                If (Object.ReferenceEquals(Me.ExceptionField, value) <> True) Then
                    Me.ExceptionField = value
                    Me.RaisePropertyChanged("Exception")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The array is stored by reference. Changing its elements in place does not raise
        ''' PropertyChanged, and a Nothing array is omitted from the output.
        ''' </summary>
        <DataMemberAttribute(EmitDefaultValue:=False, Order:=2)>
        Public Property EventInviteDeletions() As EventInviteDeletion()
            Get
                Return Me.EventInviteDeletionsField
            End Get
            Set(ByVal value() As EventInviteDeletion)
                ' Only assigning a different array instance counts as a change; re-assigning the
                ' same instance after editing it is ignored.
                If (Object.ReferenceEquals(Me.EventInviteDeletionsField, value) <> True) Then
                    Me.EventInviteDeletionsField = value
                    Me.RaisePropertyChanged("EventInviteDeletions")
                End If
            End Set
        End Property

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Every setter in this class calls this. VB's RaiseEvent does nothing when no handler is
        ''' attached, so setters work before anyone subscribes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub

    End Class

    ''' <summary>
    ''' Item record for one deletion. Its members are written in this sequence: ReportID, then
    ''' DateCalled (1), CallLocation (2), SuccessfulCall (3), ExceptionNotes (4), Username (5). The
    ''' serializer puts members without an Order first, then sorts the rest by ascending Order.
    ''' </summary>
    <Serializable(),
     DebuggerStepThrough(),
     GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     DataContractAttribute(Name:="EventInviteDeletion", [Namespace]:="https://updater.example/")>
    Public Class EventInviteDeletion
        Inherits Object
        Implements IExtensibleDataObject, INotifyPropertyChanged

        <NonSerializedAttribute()>
        Private extensionDataField As ExtensionDataObject

        <OptionalFieldAttribute()>
        Private ReportIDField As String

        ''' <summary>
        ''' Non-nullable Date, so an unset instance holds Date.MinValue. Because DateCalled is
        ''' IsRequired and emits defaults, that minimum value is written out like any other date.
        ''' </summary>
        Private DateCalledField As Date

        <OptionalFieldAttribute()>
        Private CallLocationField As String

        Private SuccessfulCallField As Boolean

        <OptionalFieldAttribute()>
        Private ExceptionNotesField As String

        <OptionalFieldAttribute()>
        Private UsernameField As String

        <Global.System.ComponentModel.BrowsableAttribute(False)>
        Public Property ExtensionData() As ExtensionDataObject Implements IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal value As ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' Written first, since it has no Order. It is omitted when Nothing, so a record sent
        ''' without a report ID deserializes with ReportID Nothing.
        ''' </summary>
        <DataMemberAttribute(EmitDefaultValue:=False)>
        Public Property ReportID() As String
            Get
                Return Me.ReportIDField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.ReportIDField, value) <> True) Then
                    Me.ReportIDField = value
                    Me.RaisePropertyChanged("ReportID")
                End If
            End Set
        End Property

        <DataMemberAttribute(IsRequired:=True, Order:=1)>
        Public Property DateCalled() As Date
            Get
                Return Me.DateCalledField
            End Get
            Set(ByVal value As Date)
                ' Date.Equals compares ticks only. Assigning the same instant with a different
                ' Kind (Local versus Utc) counts as no change, so the stored Kind stays as it was
                ' and no event is raised.
                If (Me.DateCalledField.Equals(value) <> True) Then
                    Me.DateCalledField = value
                    Me.RaisePropertyChanged("DateCalled")
                End If
            End Set
        End Property

        <DataMemberAttribute(EmitDefaultValue:=False, Order:=2)>
        Public Property CallLocation() As String
            Get
                Return Me.CallLocationField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.CallLocationField, value) <> True) Then
                    Me.CallLocationField = value
                    Me.RaisePropertyChanged("CallLocation")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required Boolean, so the per-item outcome is present in the output even when False,
        ''' unlike ExceptionNotes, which disappears when Nothing.
        ''' </summary>
        <DataMemberAttribute(IsRequired:=True, Order:=3)>
        Public Property SuccessfulCall() As Boolean
            Get
                Return Me.SuccessfulCallField
            End Get
            Set(ByVal value As Boolean)
                If (Me.SuccessfulCallField.Equals(value) <> True) Then
                    Me.SuccessfulCallField = value
                    Me.RaisePropertyChanged("SuccessfulCall")
                End If
            End Set
        End Property

        <DataMemberAttribute(EmitDefaultValue:=False, Order:=4)>
        Public Property ExceptionNotes() As String
            Get
                Return Me.ExceptionNotesField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.ExceptionNotesField, value) <> True) Then
                    Me.ExceptionNotesField = value
                    Me.RaisePropertyChanged("ExceptionNotes")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Last member written (Order 5). Nothing here limits its length or content.
        ''' </summary>
        <DataMemberAttribute(EmitDefaultValue:=False, Order:=5)>
        Public Property Username() As String
            Get
                Return Me.UsernameField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.UsernameField, value) <> True) Then
                    Me.UsernameField = value
                    Me.RaisePropertyChanged("Username")
                End If
            End Set
        End Property

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub

    End Class

    ''' <summary>
    ''' Upload result envelope with the same Success, Exception and array layout and ordering as the
    ''' deletion result. It differs only in its element type and the member name EventInvites.
    ''' </summary>
    <Serializable(),
     DebuggerStepThrough(),
     GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     DataContractAttribute(Name:="EventInvitesUploadedResult", [Namespace]:="https://updater.example/")>
    Public Class EventInvitesUploadedResult
        Inherits Object
        Implements IExtensibleDataObject, INotifyPropertyChanged

        <NonSerializedAttribute()>
        Private extensionDataField As ExtensionDataObject

        Private SuccessField As Boolean

        <OptionalFieldAttribute()>
        Private ExceptionField As String

        <OptionalFieldAttribute()>
        Private EventInvitesField() As EventInvite

        <Global.System.ComponentModel.BrowsableAttribute(False)>
        Public Property ExtensionData() As ExtensionDataObject Implements IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal value As ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        <DataMemberAttribute(IsRequired:=True)>
        Public Property Success() As Boolean
            Get
                Return Me.SuccessField
            End Get
            Set(ByVal value As Boolean)
                If (Me.SuccessField.Equals(value) <> True) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property

        <DataMemberAttribute(EmitDefaultValue:=False, Order:=1)>
        Public Property Exception() As String
            Get
                Return Me.ExceptionField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.ExceptionField, value) <> True) Then
                    Me.ExceptionField = value
                    Me.RaisePropertyChanged("Exception")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Written third, after Success and Exception. It is omitted when Nothing, in which case
        ''' the receiving side deserializes it as Nothing rather than as an empty array.
        ''' </summary>
        <DataMemberAttribute(EmitDefaultValue:=False, Order:=2)>
        Public Property EventInvites() As EventInvite()
            Get
                Return Me.EventInvitesField
            End Get
            Set(ByVal value() As EventInvite)
                If (Object.ReferenceEquals(Me.EventInvitesField, value) <> True) Then
                    Me.EventInvitesField = value
                    Me.RaisePropertyChanged("EventInvites")
                End If
            End Set
        End Property

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub

    End Class

    ''' <summary>
    ''' Item record for one uploaded file. Unlike EventInviteDeletion, its date member is nullable.
    ''' </summary>
    <Serializable(),
     DebuggerStepThrough(),
     GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     DataContractAttribute(Name:="EventInvite", [Namespace]:="https://updater.example/")>
    Public Class EventInvite
        Inherits Object
        Implements IExtensibleDataObject, INotifyPropertyChanged

        <NonSerializedAttribute()>
        Private extensionDataField As ExtensionDataObject

        <OptionalFieldAttribute()>
        Private ReportIDField As String

        ''' <summary>
        ''' Nullable Date, so Nothing is a legal value distinct from Date.MinValue.
        ''' </summary>
        Private DateUploadedField As Date?

        <OptionalFieldAttribute()>
        Private UploadedFromField As String

        Private FileSizeInBytesField As Long

        <OptionalFieldAttribute()>
        Private FileNameField As String

        <Global.System.ComponentModel.BrowsableAttribute(False)>
        Public Property ExtensionData() As ExtensionDataObject Implements IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal value As ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        <DataMemberAttribute(EmitDefaultValue:=False)>
        Public Property ReportID() As String
            Get
                Return Me.ReportIDField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.ReportIDField, value) <> True) Then
                    Me.ReportIDField = value
                    Me.RaisePropertyChanged("ReportID")
                End If
            End Set
        End Property

        ''' <summary>
        ''' IsRequired on a nullable member means the element must be present. With EmitDefaultValue
        ''' left True, a Nothing value is written as an element marked nil, which satisfies the
        ''' requirement.
        ''' </summary>
        <DataMemberAttribute(IsRequired:=True, Order:=1)>
        Public Property DateUploaded() As Date?
            Get
                Return Me.DateUploadedField
            End Get
            Set(ByVal value As Date?)
                ' Nullable equality treats two Nothing values as equal and Nothing versus a value
                ' as different. Clearing an unset date therefore raises no event, while clearing a
                ' set one does.
                If (Me.DateUploadedField.Equals(value) <> True) Then
                    Me.DateUploadedField = value
                    Me.RaisePropertyChanged("DateUploaded")
                End If
            End Set
        End Property

        <DataMemberAttribute(EmitDefaultValue:=False, Order:=2)>
        Public Property UploadedFrom() As String
            Get
                Return Me.UploadedFromField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.UploadedFromField, value) <> True) Then
                    Me.UploadedFromField = value
                    Me.RaisePropertyChanged("UploadedFrom")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required Long with no range check: zero and negative sizes are stored and written as
        ''' given.
        ''' </summary>
        <DataMemberAttribute(IsRequired:=True, Order:=3)>
        Public Property FileSizeInBytes() As Long
            Get
                Return Me.FileSizeInBytesField
            End Get
            Set(ByVal value As Long)
                If (Me.FileSizeInBytesField.Equals(value) <> True) Then
                    Me.FileSizeInBytesField = value
                    Me.RaisePropertyChanged("FileSizeInBytes")
                End If
            End Set
        End Property

        <DataMemberAttribute(EmitDefaultValue:=False, Order:=4)>
        Public Property FileName() As String
            Get
                Return Me.FileNameField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.FileNameField, value) <> True) Then
                    Me.FileNameField = value
                    Me.RaisePropertyChanged("FileName")
                End If
            End Set
        End Property

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub

    End Class

    ''' <summary>
    ''' File listing envelope. Files is written after Success and Exception and dropped from the
    ''' output when Nothing.
    ''' </summary>
    <Serializable(),
     DebuggerStepThrough(),
     GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     DataContractAttribute(Name:="GetFileListingResult", [Namespace]:="https://updater.example/")>
    Public Class GetFileListingResult
        Inherits Object
        Implements IExtensibleDataObject, INotifyPropertyChanged

        <NonSerializedAttribute()>
        Private extensionDataField As ExtensionDataObject

        Private SuccessField As Boolean

        <OptionalFieldAttribute()>
        Private ExceptionField As String

        <OptionalFieldAttribute()>
        Private FilesField() As FileListingFileInfo

        <Global.System.ComponentModel.BrowsableAttribute(False)>
        Public Property ExtensionData() As ExtensionDataObject Implements IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal value As ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        <DataMemberAttribute(IsRequired:=True)>
        Public Property Success() As Boolean
            Get
                Return Me.SuccessField
            End Get
            Set(ByVal value As Boolean)
                If (Me.SuccessField.Equals(value) <> True) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property

        <DataMemberAttribute(EmitDefaultValue:=False, Order:=1)>
        Public Property Exception() As String
            Get
                Return Me.ExceptionField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.ExceptionField, value) <> True) Then
                    Me.ExceptionField = value
                    Me.RaisePropertyChanged("Exception")
                End If
            End Set
        End Property

        <DataMemberAttribute(EmitDefaultValue:=False, Order:=2)>
        Public Property Files() As FileListingFileInfo()
            Get
                Return Me.FilesField
            End Get
            Set(ByVal value() As FileListingFileInfo)
                If (Object.ReferenceEquals(Me.FilesField, value) <> True) Then
                    Me.FilesField = value
                    Me.RaisePropertyChanged("Files")
                End If
            End Set
        End Property

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub

    End Class

    ''' <summary>
    ''' Describes one listed file. Three members lack an Order, so they are written first in
    ''' alphabetical order (FileName, FilePath, FileSize), and FileDateLastModified with Order 3
    ''' follows. The gap in the numbering has no effect, because only relative order matters.
    ''' </summary>
    <Serializable(),
     DebuggerStepThrough(),
     GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     DataContractAttribute(Name:="FileListingFileInfo", [Namespace]:="https://updater.example/")>
    Public Class FileListingFileInfo
        Inherits Object
        Implements IExtensibleDataObject, INotifyPropertyChanged

        <NonSerializedAttribute()>
        Private extensionDataField As ExtensionDataObject

        <OptionalFieldAttribute()>
        Private FileNameField As String

        <OptionalFieldAttribute()>
        Private FilePathField As String

        ''' <summary>
        ''' This field and the date below are value types whose properties are IsRequired, so a
        ''' payload missing either one fails to deserialize.
        ''' </summary>
        Private FileSizeField As Long

        Private FileDateLastModifiedField As Date

        <Global.System.ComponentModel.BrowsableAttribute(False)>
        Public Property ExtensionData() As ExtensionDataObject Implements IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal value As ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' FileName and FilePath are independent strings. Nothing here checks that the path ends in
        ''' the name or that either is non-empty.
        ''' </summary>
        <DataMemberAttribute(EmitDefaultValue:=False)>
        Public Property FileName() As String
            Get
                Return Me.FileNameField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.FileNameField, value) <> True) Then
                    Me.FileNameField = value
                    Me.RaisePropertyChanged("FileName")
                End If
            End Set
        End Property

        <DataMemberAttribute(EmitDefaultValue:=False)>
        Public Property FilePath() As String
            Get
                Return Me.FilePathField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.FilePathField, value) <> True) Then
                    Me.FilePathField = value
                    Me.RaisePropertyChanged("FilePath")
                End If
            End Set
        End Property

        <DataMemberAttribute(IsRequired:=True)>
        Public Property FileSize() As Long
            Get
                Return Me.FileSizeField
            End Get
            Set(ByVal value As Long)
                If (Me.FileSizeField.Equals(value) <> True) Then
                    Me.FileSizeField = value
                    Me.RaisePropertyChanged("FileSize")
                End If
            End Set
        End Property

        <DataMemberAttribute(IsRequired:=True, Order:=3)>
        Public Property FileDateLastModified() As Date
            Get
                Return Me.FileDateLastModifiedField
            End Get
            Set(ByVal value As Date)
                ' The same ticks-only Date comparison as DateCalled applies, so a change of Kind
                ' alone is ignored.
                If (Me.FileDateLastModifiedField.Equals(value) <> True) Then
                    Me.FileDateLastModifiedField = value
                    Me.RaisePropertyChanged("FileDateLastModified")
                End If
            End Set
        End Property

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Each class declares its own event and raiser with no shared base, so any change to the
        ''' notification pattern must be repeated in all six classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub

    End Class

#End Region

End Namespace
