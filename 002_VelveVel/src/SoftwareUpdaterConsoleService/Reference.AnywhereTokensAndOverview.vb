' Holds the data contracts that the update service and this console exchange through the data
' contract serializer. AnywhereSuccessfulToken holds a token string, the times it was obtained and
' expires, and a username. AnywhereFailedToken holds a username, exception text and the time it
' was logged. AnywhereInformationResult wraps a success flag, exception text and one
' AnywhereInformation, which carries key strings, an automatic-updates flag and an array of
' LatestAvailableVersion name and version pairs. Every class stores its data in private fields
' behind properties whose setters raise PropertyChanged only when the stored value changes, and
' keeps unknown incoming members in ExtensionData.
Namespace SoftwareUpdaterConsoleService
    
    ''' <summary>
    ''' The contract name and namespace in this attribute, not the class name, identify the type on
    ''' the wire, so changing either breaks matching with the service. DebuggerStepThrough makes the
    ''' debugger step over these accessors.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AnywhereSuccessfulToken", [Namespace]:="https://updates.service.example/")>  _
    Public Class AnywhereSuccessfulToken
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps the extension data out of formatter-based serialization, while the
        ''' data contract serializer still fills it through IExtensibleDataObject.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets formatter-based deserialization accept older payloads that lack this
        ''' field instead of failing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TokenField As String
        
        ''' <summary>
        ''' Date fields are not marked OptionalField, so a formatter-based payload without them
        ''' fails to deserialize.
        ''' </summary>
        Private DateObtainedField As Date
        
        Private DateExpiresField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NorletraAnywhereUsernameField As String
        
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
        ''' With no Order this member is written before the ordered ones. EmitDefaultValue false
        ''' leaves the element out when Token is Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property Token() As String
            Get
                Return Me.TokenField
            End Get
            Set
                ' Comparison is by reference, so assigning a different string instance with the
                ' same text still stores it and raises PropertyChanged.
                If (Object.ReferenceEquals(Me.TokenField, value) <> true) Then
                    Me.TokenField = value
                    Me.RaisePropertyChanged("Token")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' IsRequired makes deserialization fail when the element is missing. An unset Date is
        ''' still written as Date.MinValue, because default values are emitted here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=1)>  _
        Public Property DateObtained() As Date
            Get
                Return Me.DateObtainedField
            End Get
            Set
                ' Value comparison through Equals, so assigning the same date again raises no
                ' event.
                If (Me.DateObtainedField.Equals(value) <> true) Then
                    Me.DateObtainedField = value
                    Me.RaisePropertyChanged("DateObtained")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 places this element after DateObtained (1) and before the username (3), giving
        ''' Token, DateObtained, DateExpires, NorletraAnywhereUsername.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=2)>  _
        Public Property DateExpires() As Date
            Get
                Return Me.DateExpiresField
            End Get
            Set
                If (Me.DateExpiresField.Equals(value) <> true) Then
                    Me.DateExpiresField = value
                    Me.RaisePropertyChanged("DateExpires")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The element name comes from the property name as spelled, so renaming the property
        ''' changes the wire name the service expects.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property NorletraAnywhereUsername() As String
            Get
                Return Me.NorletraAnywhereUsernameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NorletraAnywhereUsernameField, value) <> true) Then
                    Me.NorletraAnywhereUsernameField = value
                    ' The name passed here is a literal and must be kept in step with the property
                    ' name by hand, or listeners receive a name that matches no property.
                    Me.RaisePropertyChanged("NorletraAnywhereUsername")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so no null check is needed.
        ''' Protected lets derived classes raise the event for their own members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same contract pattern as the successful token, with exception text and a log time in place
    ''' of token dates.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AnywhereFailedToken", [Namespace]:="https://updates.service.example/")>  _
    Public Class AnywhereFailedToken
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NorleTraAnywhereUsernameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' Required, so a payload without the logged time fails deserialization, while an unset
        ''' value is written as Date.MinValue.
        ''' </summary>
        Private DateTimeLoggedField As Date
        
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
        ''' Unordered, so it is written first, followed by Exception (1) and DateTimeLogged (2).
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property NorleTraAnywhereUsername() As String
            Get
                Return Me.NorleTraAnywhereUsernameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NorleTraAnywhereUsernameField, value) <> true) Then
                    Me.NorleTraAnywhereUsernameField = value
                    Me.RaisePropertyChanged("NorleTraAnywhereUsername")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property Exception() As String
            Get
                Return Me.ExceptionField
            End Get
            Set
                ' A Nothing value is omitted from the output because of EmitDefaultValue false,
                ' and reads back as Nothing.
                If (Object.ReferenceEquals(Me.ExceptionField, value) <> true) Then
                    Me.ExceptionField = value
                    Me.RaisePropertyChanged("Exception")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=2)>  _
        Public Property DateTimeLogged() As Date
            Get
                Return Me.DateTimeLoggedField
            End Get
            Set
                If (Me.DateTimeLoggedField.Equals(value) <> true) Then
                    Me.DateTimeLoggedField = value
                    Me.RaisePropertyChanged("DateTimeLogged")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Pairs a required success flag with optional exception text and a required
    ''' AnywhereInformation. Nothing here ties the flag to which of the other two members is filled.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AnywhereInformationResult", [Namespace]:="https://updates.service.example/")>  _
    Public Class AnywhereInformationResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Not OptionalField, so formatter-based payloads must carry it.
        ''' </summary>
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        Private AnywhereInformationField As AnywhereInformation
        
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
        ''' Required and emitted even when False, so a reader always gets an explicit flag.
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
        
        ''' <summary>
        ''' IsRequired together with EmitDefaultValue false means serializing while this property is
        ''' Nothing raises a SerializationException, and reading a payload without the element also
        ''' fails.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, EmitDefaultValue:=false, Order:=2)>  _
        Public Property AnywhereInformation() As AnywhereInformation
            Get
                Return Me.AnywhereInformationField
            End Get
            Set
                ' Reference comparison: changes made inside the same AnywhereInformation instance
                ' raise no event here, since only swapping the object counts.
                If (Object.ReferenceEquals(Me.AnywhereInformationField, value) <> true) Then
                    Me.AnywhereInformationField = value
                    Me.RaisePropertyChanged("AnywhereInformation")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries the key strings, update switch and version list that the result hands back.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AnywhereInformation", [Namespace]:="https://updates.service.example/")>  _
    Public Class AnywhereInformation
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Held as plain text in memory and in the serialized output; nothing in this class
        ''' transforms it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EncryptionKeyField As String
        
        Private AutomaticUpdatesEnabledField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LicenceKeysField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DatabaseKeyFileField As String
        
        ''' <summary>
        ''' An array of contract objects. A Nothing array is omitted on output, and an empty array
        ''' is written as an empty element.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LatestAvailableVersionsField() As LatestAvailableVersion
        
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
        Public Property EncryptionKey() As String
            Get
                Return Me.EncryptionKeyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EncryptionKeyField, value) <> true) Then
                    Me.EncryptionKeyField = value
                    Me.RaisePropertyChanged("EncryptionKey")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required and always emitted, so False is sent explicitly rather than left out.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=1)>  _
        Public Property AutomaticUpdatesEnabled() As Boolean
            Get
                Return Me.AutomaticUpdatesEnabledField
            End Get
            Set
                If (Me.AutomaticUpdatesEnabledField.Equals(value) <> true) Then
                    Me.AutomaticUpdatesEnabledField = value
                    Me.RaisePropertyChanged("AutomaticUpdatesEnabled")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 places this after AutomaticUpdatesEnabled (1), giving EncryptionKey,
        ''' AutomaticUpdatesEnabled, LicenceKeys, DatabaseKeyFile, LatestAvailableVersions.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property LicenceKeys() As String
            Get
                Return Me.LicenceKeysField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LicenceKeysField, value) <> true) Then
                    Me.LicenceKeysField = value
                    Me.RaisePropertyChanged("LicenceKeys")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property DatabaseKeyFile() As String
            Get
                Return Me.DatabaseKeyFileField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DatabaseKeyFileField, value) <> true) Then
                    Me.DatabaseKeyFileField = value
                    Me.RaisePropertyChanged("DatabaseKeyFile")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Property LatestAvailableVersions() As LatestAvailableVersion()
            Get
                Return Me.LatestAvailableVersionsField
            End Get
            Set
                ' Only replacing the whole array raises PropertyChanged; writing into its elements
                ' or changing an element's properties does not.
                If (Object.ReferenceEquals(Me.LatestAvailableVersionsField, value) <> true) Then
                    Me.LatestAvailableVersionsField = value
                    Me.RaisePropertyChanged("LatestAvailableVersions")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One entry of the version list, pairing an application name with a version kept as a string,
    ''' so nothing here parses or compares versions.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="LatestAvailableVersion", [Namespace]:="https://updates.service.example/")>  _
    Public Class LatestAvailableVersion
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Both fields are OptionalField strings, so formatter-based payloads may omit either.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ApplicationNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ApplicationVersionField As String
        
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
        ''' Both members lack Order, so they fall back to alphabetical order: ApplicationName, then
        ''' ApplicationVersion.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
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
        
        ''' <summary>
        ''' Being a string, a value such as "2.10" is compared as text by any caller that compares
        ''' these, not numerically.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property ApplicationVersion() As String
            Get
                Return Me.ApplicationVersionField
            End Get
            Set
                ' Reference comparison, as in the other string setters: an equal but distinct
                ' string still raises the event.
                If (Object.ReferenceEquals(Me.ApplicationVersionField, value) <> true) Then
                    Me.ApplicationVersionField = value
                    Me.RaisePropertyChanged("ApplicationVersion")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises the change event with the given name as the sender's PropertyChangedEventArgs;
        ''' handlers run on the calling thread, synchronously.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
