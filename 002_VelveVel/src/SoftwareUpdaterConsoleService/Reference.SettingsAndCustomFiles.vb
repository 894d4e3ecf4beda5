' Defines the data contracts a client exchanges with the updater service: schema version details,
' database settings, custom file upload requests and results, listings of uploaded files, and
' initial licence information. Each class is a plain holder with a private field behind each
' public property. The DataContractSerializer reads and writes the properties marked as data
' members, under one shared contract namespace, in the order fixed by their Order values and
' names. Each data member setter stores a value and raises PropertyChanged only when the new value
' differs from the old one. ExtensionData keeps unknown elements from a newer contract so they
' survive a read and write round trip. CustomFileListingStructure nests an array of CustomFile,
' and GetInitialLicenceInformationResult nests an InitialLicenceAndEngKey.
Namespace SoftwareUpdaterConsoleService
    
    ''' <summary>
    ''' Members without an Order come first, sorted by name, and ordered members follow by ascending
    ''' Order. The wire order here is therefore VersionID, VersionString, then SchemaDate;
    ''' reordering or renaming properties changes the expected element sequence.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BasicSchemaDetailsForDropDown", [Namespace]:="https://updater.service.example/")>  _
    Public Class BasicSchemaDetailsForDropDown
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds elements the serializer read but could not map to any member, so writing the
        ''' object back reproduces them. NonSerialized keeps it out of the field-by-field formatter
        ''' serialization that the Serializable attribute allows.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private VersionIDField As Integer
        
        ''' <summary>
        ''' OptionalField lets a formatter stream that lacks this field still deserialize, leaving
        ''' the string as Nothing instead of failing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VersionStringField As String
        
        Private SchemaDateField As Date
        
        ''' <summary>
        ''' Browsable false hides this from property grids. The serializer fills it while reading
        ''' and reads it while writing; its setter raises no change notification because it is not a
        ''' data member.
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
        ''' IsRequired makes reading a message without VersionID throw a SerializationException
        ''' rather than leave 0. On write, 0 is still emitted because EmitDefaultValue keeps its
        ''' default of True.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property VersionID() As Integer
            Get
                Return Me.VersionIDField
            End Get
            Set
                ' Integer Equals compares by value, so setting 5 when the field already holds 5
                ' stores nothing and raises no event.
                If (Me.VersionIDField.Equals(value) <> true) Then
                    Me.VersionIDField = value
                    Me.RaisePropertyChanged("VersionID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' With EmitDefaultValue false, a Nothing string is left out of the message entirely and
        ''' reads back as Nothing. An empty string is not the default, so it is still written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property VersionString() As String
            Get
                Return Me.VersionStringField
            End Get
            Set
                ' ReferenceEquals compares identity, not text. Assigning a different String
                ' instance with the same characters still stores it and raises the event;
                ' assigning the very same instance does neither.
                If (Object.ReferenceEquals(Me.VersionStringField, value) <> true) Then
                    Me.VersionStringField = value
                    Me.RaisePropertyChanged("VersionString")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 puts SchemaDate after both unordered members, whatever its name sorts to.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=2)>  _
        Public Property SchemaDate() As Date
            Get
                Return Me.SchemaDateField
            End Get
            Set
                ' DateTime Equals compares ticks only. Changing just the Kind, for example Local
                ' to Utc with equal ticks, stores nothing and raises no event.
                If (Me.SchemaDateField.Equals(value) <> true) Then
                    Me.SchemaDateField = value
                    Me.RaisePropertyChanged("SchemaDate")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each setter passes its own property name as a string literal. Renaming a property
        ''' without updating that literal leaves listeners waiting for a name that never arrives.
        ''' RaiseEvent with no handlers attached does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' All five settings members are optional strings with EmitDefaultValue false, so any left as
    ''' Nothing is absent from the message. The wire order is SchemaDatabaseName,
    ''' SchemaDatabasePassword, SchemaDatabaseServer, SchemaDatabaseUsername by name, then
    ''' SchemaDatabaseEncryptionKey through its Order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SettingsStructure", [Namespace]:="https://updater.service.example/")>  _
    Public Class SettingsStructure
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Each settings field is marked OptionalField, so a formatter stream written before any
        ''' one of them existed still deserializes, with the missing ones left as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SchemaDatabaseNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SchemaDatabasePasswordField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SchemaDatabaseServerField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SchemaDatabaseUsernameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SchemaDatabaseEncryptionKeyField As String
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property SchemaDatabaseName() As String
            Get
                Return Me.SchemaDatabaseNameField
            End Get
            Set
                ' Identity comparison, as in the other string setters: an equal but separate
                ' string still counts as a change.
                If (Object.ReferenceEquals(Me.SchemaDatabaseNameField, value) <> true) Then
                    Me.SchemaDatabaseNameField = value
                    Me.RaisePropertyChanged("SchemaDatabaseName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property SchemaDatabasePassword() As String
            Get
                Return Me.SchemaDatabasePasswordField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SchemaDatabasePasswordField, value) <> true) Then
                    Me.SchemaDatabasePasswordField = value
                    Me.RaisePropertyChanged("SchemaDatabasePassword")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property SchemaDatabaseServer() As String
            Get
                Return Me.SchemaDatabaseServerField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SchemaDatabaseServerField, value) <> true) Then
                    Me.SchemaDatabaseServerField = value
                    Me.RaisePropertyChanged("SchemaDatabaseServer")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property SchemaDatabaseUsername() As String
            Get
                Return Me.SchemaDatabaseUsernameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SchemaDatabaseUsernameField, value) <> true) Then
                    Me.SchemaDatabaseUsernameField = value
                    Me.RaisePropertyChanged("SchemaDatabaseUsername")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4 is the only explicit order in this class, so the key always comes last. Only
        ''' relative order matters, so the gap from 0 to 4 has no effect.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Property SchemaDatabaseEncryptionKey() As String
            Get
                Return Me.SchemaDatabaseEncryptionKeyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SchemaDatabaseEncryptionKeyField, value) <> true) Then
                    Me.SchemaDatabaseEncryptionKeyField = value
                    Me.RaisePropertyChanged("SchemaDatabaseEncryptionKey")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries one file's bytes together with its type and description. The wire order is
    ''' FileContent, TypeToUse, then Description through Order 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CustomFileUploadRequest", [Namespace]:="https://updater.service.example/")>  _
    Public Class CustomFileUploadRequest
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Unlike the other fields, this array is not marked NonSerialized and is copied by
        ''' reference on assignment. The DataContractSerializer writes a Byte array as base64 text.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileContentField() As Byte
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TypeToUseField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DescriptionField As String
        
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
        ''' A Nothing array is omitted from the message, while a zero-length array is written as an
        ''' empty element and reads back as an empty array, so the two stay distinguishable.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property FileContent() As Byte()
            Get
                Return Me.FileContentField
            End Get
            Set
                ' For arrays, ReferenceEquals means filling the same array in place and assigning
                ' it back raises nothing. Only assigning a different array instance notifies
                ' listeners.
                If (Object.ReferenceEquals(Me.FileContentField, value) <> true) Then
                    Me.FileContentField = value
                    Me.RaisePropertyChanged("FileContent")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property TypeToUse() As String
            Get
                Return Me.TypeToUseField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TypeToUseField, value) <> true) Then
                    Me.TypeToUseField = value
                    Me.RaisePropertyChanged("TypeToUse")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Success is always written; Exception follows through Order 1 and is omitted when Nothing, so
    ''' a reader of a successful result typically sees Nothing there.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CustomFileUploadResult", [Namespace]:="https://updater.service.example/")>  _
    Public Class CustomFileUploadResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Defaults to False until set, so a new instance reads as a failure unless Success is
        ''' assigned.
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
        ''' Because it is required, a message missing Success fails to deserialize instead of
        ''' quietly reading as False.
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
        ''' This member is a String, not System.Exception. Inside the class the bare name Exception
        ''' resolves to this property, so the framework type must be fully qualified here.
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A listing result: Success, then Exception through Order 1, then the CustomFiles array
    ''' through Order 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CustomFileListingStructure", [Namespace]:="https://updater.service.example/")>  _
    Public Class CustomFileListingStructure
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' An array of the CustomFile contract defined below in this namespace; each element is
        ''' serialized with that class's own member order.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CustomFilesField() As CustomFile
        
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
        ''' Nothing is omitted and reads back as Nothing, while an empty array reads back empty.
        ''' Callers that iterate the listing must check for Nothing first.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property CustomFiles() As CustomFile()
            Get
                Return Me.CustomFilesField
            End Get
            Set
                ' Replacing an element inside the existing array raises no event, since the array
                ' reference itself is unchanged.
                If (Object.ReferenceEquals(Me.CustomFilesField, value) <> true) Then
                    Me.CustomFilesField = value
                    Me.RaisePropertyChanged("CustomFiles")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Describes one uploaded file. The wire order is Version and VersionString by name, then
    ''' FileDescription, DateUploaded and UploadedBy through Orders 2, 3 and 4.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CustomFile", [Namespace]:="https://updater.service.example/")>  _
    Public Class CustomFile
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Version is a required Integer, separate from the optional VersionString text; the two
        ''' are set independently and nothing here keeps them consistent.
        ''' </summary>
        Private VersionField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VersionStringField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileDescriptionField As String
        
        ''' <summary>
        ''' When never assigned, this stays at Date.MinValue, and since the member is required that
        ''' value is still written out.
        ''' </summary>
        Private DateUploadedField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UploadedByField As String
        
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
        ''' Required: a CustomFile element without Version makes deserialization of the whole
        ''' listing fail.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Version() As Integer
            Get
                Return Me.VersionField
            End Get
            Set
                If (Me.VersionField.Equals(value) <> true) Then
                    Me.VersionField = value
                    Me.RaisePropertyChanged("Version")
                End If
            End Set
        End Property
        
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
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property FileDescription() As String
            Get
                Return Me.FileDescriptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FileDescriptionField, value) <> true) Then
                    Me.FileDescriptionField = value
                    Me.RaisePropertyChanged("FileDescription")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required with Order 3, so it must appear after FileDescription and before UploadedBy
        ''' when present in the message.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=3)>  _
        Public Property DateUploaded() As Date
            Get
                Return Me.DateUploadedField
            End Get
            Set
                ' Same tick-only comparison as SchemaDate: a change of Kind alone raises no event.
                If (Me.DateUploadedField.Equals(value) <> true) Then
                    Me.DateUploadedField = value
                    Me.RaisePropertyChanged("DateUploaded")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Property UploadedBy() As String
            Get
                Return Me.UploadedByField
            End Get
            Set
                ' Identity comparison again; assigning the same name held in a new string instance
                ' still raises the event.
                If (Object.ReferenceEquals(Me.UploadedByField, value) <> true) Then
                    Me.UploadedByField = value
                    Me.RaisePropertyChanged("UploadedBy")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Result of a licence request: Success, Exception through Order 1, and LicenceInfo through
    ''' Order 2, holding an InitialLicenceAndEngKey.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetInitialLicenceInformationResult", [Namespace]:="https://updater.service.example/")>  _
    Public Class GetInitialLicenceInformationResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' Not marked OptionalField, unlike the string fields, so a formatter stream lacking it
        ''' does not get the same tolerance.
        ''' </summary>
        Private LicenceInfoField As InitialLicenceAndEngKey
        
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
        ''' IsRequired true together with EmitDefaultValue false means the member must appear but
        ''' its default may not be written. Serializing while LicenceInfo is Nothing therefore
        ''' throws a SerializationException, so every result written needs a non-Nothing value,
        ''' including those with Success False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, EmitDefaultValue:=false, Order:=2)>  _
        Public Property LicenceInfo() As InitialLicenceAndEngKey
            Get
                Return Me.LicenceInfoField
            End Get
            Set
                ' Compares the nested object by identity, so changing members of the same
                ' InitialLicenceAndEngKey instance raises no event here.
                If (Object.ReferenceEquals(Me.LicenceInfoField, value) <> true) Then
                    Me.LicenceInfoField = value
                    Me.RaisePropertyChanged("LicenceInfo")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same name-literal contract as the other classes; handlers receive this instance as the
        ''' sender.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
