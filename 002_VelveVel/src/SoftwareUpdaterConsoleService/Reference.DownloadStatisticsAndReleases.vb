' Declares six serializable data contracts that carry failure reports, download statistics and
' release version results, all mapped to one shared XML namespace. Two of them nest others:
' DownloadStatisticsStructure holds an array of FileDownloadInformation, and
' GetAllVersionsOnGeneralReleaseResult holds an array of VersionDetail. Every class has the same
' shape. Private backing fields sit behind properties whose setters store a changed value and then
' raise PropertyChanged, and an ExtensionData slot keeps unknown XML elements across a read and a
' write. No class shares state with another, and none needs its calls in a given order.
Option Strict On
Option Explicit On


Namespace SoftwareUpdaterConsoleService
    
    ''' <summary>
    ''' The data contract serializer maps this class to XML under the Name given here. Serializable
    ''' also lets field-based formatters copy the private fields directly, and those formatters
    ''' honour the NonSerialized and OptionalField marks below. DebuggerStepThrough makes the
    ''' debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="FailedDownloadInformation", [Namespace]:="https://service.example/"),  _
     System.SerializableAttribute()>  _
    Public Class FailedDownloadInformation
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds XML elements the contract does not know, so a message that is read and written
        ''' again keeps them. NonSerialized only affects field-based formatting; the data contract
        ''' serializer fills this slot through the ExtensionData property.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a field-based stream that lacks this member still deserialize,
        ''' leaving the field Nothing. The Date and Integer fields in this class lack the mark and
        ''' must be present in such streams.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AuthTokenField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AdminAuthTokenField As String
        
        ''' <summary>
        ''' This field has no OptionalField mark, matching IsRequired on its property. If it is
        ''' never set, it stays Date.MinValue and is still written, because a required member with
        ''' default emit settings always emits its value.
        ''' </summary>
        Private DateOfExceptionField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' Stays 0 until set. Because the property is required, a message missing this element
        ''' makes data contract deserialization throw rather than yield 0.
        ''' </summary>
        Private NorleTraAnywhereIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NorleTraAnywhereNameField As String
        
        ''' <summary>
        ''' Browsable(False) hides this from property grids. Unlike every other property here, its
        ''' setter does no comparison and raises no PropertyChanged.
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
        ''' With EmitDefaultValue False, a Nothing token is left out of the XML entirely rather than
        ''' sent as a nil element. Having no Order, it is written before all ordered members.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property AuthToken() As String
            Get
                Return Me.AuthTokenField
            End Get
            Set
                ' The comparison is by reference, not by text. Assigning a different String
                ' instance with the same characters still stores it and raises PropertyChanged,
                ' while reassigning the same instance does nothing.
                If (Object.ReferenceEquals(Me.AuthTokenField, value) <> true) Then
                    Me.AuthTokenField = value
                    ' Raised only after the field is written, so a handler that reads AuthToken
                    ' sees the new value.
                    Me.RaisePropertyChanged("AuthToken")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places this element after AuthToken. The data contract serializer reads members
        ''' in this sequence, so an element arriving out of order is not bound to this property.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property AdminAuthToken() As String
            Get
                Return Me.AdminAuthTokenField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AdminAuthTokenField, value) <> true) Then
                    Me.AdminAuthTokenField = value
                    Me.RaisePropertyChanged("AdminAuthToken")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' IsRequired makes a message lacking this element fail deserialization. The date is always
        ''' written, even when it is still Date.MinValue.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=2)>  _
        Public Property DateOfException() As Date
            Get
                Return Me.DateOfExceptionField
            End Get
            Set
                ' DateTime.Equals compares ticks only, so dates with equal ticks but different
                ' Kind count as equal. For example, if the field holds 10:00 Local, assigning
                ' 10:00 Utc stores nothing, raises nothing, and the field keeps Kind Local.
                If (Me.DateOfExceptionField.Equals(value) <> true) Then
                    Me.DateOfExceptionField = value
                    Me.RaisePropertyChanged("DateOfException")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Carries error text as a String, not an exception object, so only the text the sender
        ''' wrote crosses the wire. A Nothing value is omitted from the message.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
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
        ''' Required and ordered fifth. The value is always written, so an unset instance sends 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=4)>  _
        Public Property NorleTraAnywhereID() As Integer
            Get
                Return Me.NorleTraAnywhereIDField
            End Get
            Set
                ' Integer equality decides the event: setting 5 over 5 raises nothing, while
                ' setting 6 over 5 stores it and raises one event.
                If (Me.NorleTraAnywhereIDField.Equals(value) <> true) Then
                    Me.NorleTraAnywhereIDField = value
                    Me.RaisePropertyChanged("NorleTraAnywhereID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public Property NorleTraAnywhereName() As String
            Get
                Return Me.NorleTraAnywhereNameField
            End Get
            Set
                ' Same reference test as the other String setters, so Nothing to Nothing is no
                ' change, and Nothing to any string raises the event.
                If (Object.ReferenceEquals(Me.NorleTraAnywhereNameField, value) <> true) Then
                    Me.NorleTraAnywhereNameField = value
                    Me.RaisePropertyChanged("NorleTraAnywhereName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Data contract deserialization goes through the property setters, so these events also
        ''' fire while a message is read, although a fresh instance has no handlers attached yet.
        ''' Field-based formatters bypass the setters and raise nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters need no null check.
        ''' Handlers run synchronously on the setting thread before the setter returns. The method
        ''' is Protected so a derived class can signal its own properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Uses the same contract namespace as the other classes, so its own elements and the nested
    ''' FileDownloadInformation items share one XML namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DownloadStatisticsStructure", [Namespace]:="https://service.example/"),  _
     System.SerializableAttribute()>  _
    Public Class DownloadStatisticsStructure
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' A required flag: its default False is always written, and a message missing it fails
        ''' deserialization.
        ''' </summary>
        Private TokenAuthenticatedField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' Nothing and an empty array differ on the wire. Nothing is omitted because
        ''' EmitDefaultValue is False, while an empty array is written as an empty element.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FilesDownloadedField() As FileDownloadInformation
        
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
        ''' With no Order, TokenAuthenticated is written first, then Exception (Order 1), then
        ''' FilesDownloaded (Order 2).
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property TokenAuthenticated() As Boolean
            Get
                Return Me.TokenAuthenticatedField
            End Get
            Set
                If (Me.TokenAuthenticatedField.Equals(value) <> true) Then
                    Me.TokenAuthenticatedField = value
                    Me.RaisePropertyChanged("TokenAuthenticated")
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
        Public Property FilesDownloaded() As FileDownloadInformation()
            Get
                Return Me.FilesDownloadedField
            End Get
            Set
                ' Only replacing the whole array raises PropertyChanged. Changing or filling
                ' elements of the same array in place passes this reference test, so listeners are
                ' never told.
                If (Object.ReferenceEquals(Me.FilesDownloadedField, value) <> true) Then
                    Me.FilesDownloadedField = value
                    Me.RaisePropertyChanged("FilesDownloaded")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each instance raises only its own event, so a listener on this object hears nothing when
        ''' a nested FileDownloadInformation changes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Each element of DownloadStatisticsStructure.FilesDownloaded is one of these, describing one
    ''' file by its name, version text, application name and two timestamps.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="FileDownloadInformation", [Namespace]:="https://service.example/"),  _
     System.SerializableAttribute()>  _
    Public Class FileDownloadInformation
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VersionStringField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileNameField As String
        
        ''' <summary>
        ''' Both Date fields in this class are required and lack OptionalField, so they must appear
        ''' in a field-based stream too.
        ''' </summary>
        Private DateTimeDownloadedField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ApplicationNameField As String
        
        Private DateLastModifiedField As Date
        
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
        ''' Written first because it has no Order. The sequence is VersionString, then FileName,
        ''' DateTimeDownloaded, ApplicationName and DateLastModified for Orders 1 to 4.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=2)>  _
        Public Property DateTimeDownloaded() As Date
            Get
                Return Me.DateTimeDownloadedField
            End Get
            Set
                ' Uses the ticks-only test. 12:00 UTC and 13:00 local at UTC+1 are the same
                ' instant but have different ticks, so mixing clocks stores the value and raises
                ' the event even when nothing changed in time.
                If (Me.DateTimeDownloadedField.Equals(value) <> true) Then
                    Me.DateTimeDownloadedField = value
                    Me.RaisePropertyChanged("DateTimeDownloaded")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property ApplicationName() As String
            Get
                Return Me.ApplicationNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ApplicationNameField, value) <> true) Then
                    Me.ApplicationNameField = value
                    Me.RaisePropertyChanged("ApplicationName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=4)>  _
        Public Property DateLastModified() As Date
            Get
                Return Me.DateLastModifiedField
            End Get
            Set
                ' Has the same ticks-only rule as DateTimeDownloaded. Setting a value that differs
                ' only in Kind keeps the old Kind.
                If (Me.DateLastModifiedField.Equals(value) <> true) Then
                    Me.DateLastModifiedField = value
                    Me.RaisePropertyChanged("DateLastModified")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A result wrapper: Success flags the outcome, Exception carries error text, and
    ''' VersionDetails lists the versions. The class enforces no link between them, so
    ''' VersionDetails can be Nothing even when Success is True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetAllVersionsOnGeneralReleaseResult", [Namespace]:="https://service.example/"),  _
     System.SerializableAttribute()>  _
    Public Class GetAllVersionsOnGeneralReleaseResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Defaults to False, so a new instance reads as failed until Success is set.
        ''' </summary>
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' Stays Nothing until set, and is then omitted from the message, so readers must handle a
        ''' missing list as well as an empty one.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VersionDetailsField() As VersionDetail
        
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
        ''' Required with no Order, so it is the first element and must be present for
        ''' deserialization to succeed.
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
        Public Property VersionDetails() As VersionDetail()
            Get
                Return Me.VersionDetailsField
            End Get
            Set
                ' Reference comparison: assigning a new array with identical contents still raises
                ' the event, while editing elements of the held array does not.
                If (Object.ReferenceEquals(Me.VersionDetailsField, value) <> true) Then
                    Me.VersionDetailsField = value
                    Me.RaisePropertyChanged("VersionDetails")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Describes one version through a numeric VersionID, its version text and the application it
    ''' belongs to. These objects arrive as the elements of
    ''' GetAllVersionsOnGeneralReleaseResult.VersionDetails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="VersionDetail", [Namespace]:="https://service.example/"),  _
     System.SerializableAttribute()>  _
    Public Class VersionDetail
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' VersionID and versionString both lack an Order, so both come before
        ''' AssociatedApplication and are ordered between themselves by member name. No member uses
        ''' Order 1.
        ''' </summary>
        Private VersionIDField As Integer
        
        ''' <summary>
        ''' The field and property start with a lower-case letter, and that exact spelling is the
        ''' XML element name, so renaming either one changes the contract.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private versionStringField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AssociatedApplicationField As String
        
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
        Public Property VersionID() As Integer
            Get
                Return Me.VersionIDField
            End Get
            Set
                If (Me.VersionIDField.Equals(value) <> true) Then
                    Me.VersionIDField = value
                    Me.RaisePropertyChanged("VersionID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property versionString() As String
            Get
                Return Me.versionStringField
            End Get
            Set
                If (Object.ReferenceEquals(Me.versionStringField, value) <> true) Then
                    Me.versionStringField = value
                    ' The event carries the lower-case name versionString, so bindings and
                    ' handlers must match that spelling exactly.
                    Me.RaisePropertyChanged("versionString")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 with no Order 1 before it. Only the relative sequence matters, so this element
        ''' is still written last.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property AssociatedApplication() As String
            Get
                Return Me.AssociatedApplicationField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AssociatedApplicationField, value) <> true) Then
                    Me.AssociatedApplicationField = value
                    Me.RaisePropertyChanged("AssociatedApplication")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A result wrapper holding a success flag, optional error text and the integer returned as
    ''' NewVersionID.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CloneReleaseResult", [Namespace]:="https://service.example/"),  _
     System.SerializableAttribute()>  _
    Public Class CloneReleaseResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' Stays 0 unless set. Since it is required and always written, a failed result still sends
        ''' NewVersionID, so Success must be checked before the ID is used.
        ''' </summary>
        Private NewVersionIDField As Integer
        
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
                ' Boolean equality means only a real True or False flip raises the event.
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
        ''' Required with Order 2, so it is written after Success and Exception and must be present
        ''' when the message is read.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=2)>  _
        Public Property NewVersionID() As Integer
            Get
                Return Me.NewVersionIDField
            End Get
            Set
                ' Assigning the same ID again raises nothing, while any different integer,
                ' including 0 after a nonzero value, stores it and raises one event.
                If (Me.NewVersionIDField.Equals(value) <> true) Then
                    Me.NewVersionIDField = value
                    Me.RaisePropertyChanged("NewVersionID")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Passes the given name unchecked, so a misspelled name here would reach listeners as
            ' is and match no property.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
