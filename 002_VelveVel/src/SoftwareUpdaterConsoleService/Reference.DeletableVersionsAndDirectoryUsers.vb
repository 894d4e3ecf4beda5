' Defines the message shapes that DataContractSerializer reads and writes for a service exchange:
' three result envelopes and the item classes their arrays hold. Each envelope has a required
' Success flag, an optional Exception text and one or two item arrays. Every data property setter
' stores the value and raises PropertyChanged only when it differs from the stored one, so bound
' views refresh without redundant events. Each class implements IExtensibleDataObject, so elements
' the contract does not know are kept in ExtensionData on read and written back on the next write.
Namespace SoftwareUpdaterConsoleService
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these accessors. DataContract fixes the
    ''' wire name and XML namespace, so renaming the class in code leaves the message unchanged,
    ''' while changing Name stops it matching the other side. Serializable also permits field-based
    ''' serialization, which is why the fields carry NonSerialized and OptionalField.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReleaseInformation", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Public Class ReleaseInformation
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds XML elements found during data contract deserialization that match no data member.
        ''' NonSerialized keeps this bag out of field-based serialization, which has no way to fill
        ''' it.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Unlike the string and array fields, this one has no OptionalField, so field-based
        ''' deserialization expects it to be present.
        ''' </summary>
        Private SuccessField As Boolean
        
        ''' <summary>
        ''' OptionalField lets field-based deserialization accept a stream that lacks this field,
        ''' leaving it Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UpdatesField() As AvailableUpdate
        
        ''' <summary>
        ''' Browsable(false) hides the bag from property grids. Unlike the data properties below,
        ''' the setter assigns directly and raises no PropertyChanged.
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
        ''' IsRequired makes deserialization fail when the Success element is absent, so such a
        ''' reply is rejected instead of reading as False. Having no Order, it is written first,
        ''' ahead of Exception (Order 1) and Updates (Order 2).
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Success() As Boolean
            Get
                Return Me.SuccessField
            End Get
            Set
                ' Booleans compare by value: setting True twice in a row raises one event, not
                ' two.
                If (Me.SuccessField.Equals(value) <> true) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' EmitDefaultValue false leaves the element out when the text is Nothing, and a reader
        ''' then gets Nothing. The failure detail travels as plain text, not as an Exception object,
        ''' so no stack or type information survives beyond what the sender put into the string.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property Exception() As String
            Get
                Return Me.ExceptionField
            End Get
            Set
                ' Strings compare by reference here. Assigning a different String instance with
                ' the same characters still counts as a change and raises the event. Assigning the
                ' same instance, or Nothing over Nothing, raises nothing.
                If (Object.ReferenceEquals(Me.ExceptionField, value) <> true) Then
                    Me.ExceptionField = value
                    Me.RaisePropertyChanged("Exception")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A Nothing array is left out of the output and reads back as Nothing. An empty array is
        ''' not the default value, so it is written as an empty element and reads back with length
        ''' zero. Readers must therefore handle both Nothing and zero length.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property Updates() As AvailableUpdate()
            Get
                Return Me.UpdatesField
            End Get
            Set
                ' Only a new array instance raises PropertyChanged. Replacing elements inside the
                ' current array leaves this field unchanged and notifies no one.
                If (Object.ReferenceEquals(Me.UpdatesField, value) <> true) Then
                    Me.UpdatesField = value
                    Me.RaisePropertyChanged("Updates")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by every data property setter with that property's name. Assigning ExtensionData
        ''' never raises it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Copies the handler into a local before testing it, so a handler detached between the
        ''' test and the call cannot cause a call through Nothing. With no subscribers the call does
        ''' nothing. PropertyChangedEvent is the hidden backing field Visual Basic declares for the
        ''' PropertyChanged event. Protected access lets derived classes raise it too.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' An envelope with the same Success and Exception pattern as ReleaseInformation, carrying two
    ''' separate arrays: one of applications and one of versions. The written order is Success,
    ''' Exception, Applications, VersionDetails: the member without Order comes first, then Orders 1
    ''' to 3.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetApplicationsAndVersionsAvailableForDeletionResult", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Public Class GetApplicationsAndVersionsAvailableForDeletionResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Not optional for field-based deserialization, matching IsRequired on the data contract
        ''' side.
        ''' </summary>
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' OptionalField here and on the next array lets a field-based stream omit either list,
        ''' leaving it Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ApplicationsField() As BasicApplicationDetails
        
        ''' <summary>
        ''' Each version entry names its application only by an integer ApplicationID. No code in
        ''' these classes checks that Applications holds an entry with that key.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VersionDetailsField() As VersionDetailsForDeletion
        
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
        ''' Required as in the other envelopes: a reply missing this element fails deserialization
        ''' as a whole.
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
        ''' Omitted when Nothing; a successful reply can therefore come back with Exception unset.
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
        
        ''' <summary>
        ''' Order 2 places this array after Exception and before VersionDetails. When Nothing it is
        ''' not written at all.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property Applications() As BasicApplicationDetails()
            Get
                Return Me.ApplicationsField
            End Get
            Set
                ' A new array instance raises the event; editing entries of the current array does
                ' not.
                If (Object.ReferenceEquals(Me.ApplicationsField, value) <> true) Then
                    Me.ApplicationsField = value
                    Me.RaisePropertyChanged("Applications")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 makes this the last element written. An empty array is still emitted and reads
        ''' back as length zero, unlike Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property VersionDetails() As VersionDetailsForDeletion()
            Get
                Return Me.VersionDetailsField
            End Get
            Set
                ' Reference comparison, as with Applications: in-place edits to the array raise
                ' nothing.
                If (Object.ReferenceEquals(Me.VersionDetailsField, value) <> true) Then
                    Me.VersionDetailsField = value
                    Me.RaisePropertyChanged("VersionDetails")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same local-copy pattern as the other classes, so a detached handler cannot cause a call
        ''' through Nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Pairs an integer key with a display name. Neither member has an Order, and unordered members
    ''' are written alphabetically, so ApplicationID precedes ApplicationName.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BasicApplicationDetails", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Public Class BasicApplicationDetails
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Has no OptionalField, so field-based deserialization expects it; an Integer defaults to
        ''' 0 when never set.
        ''' </summary>
        Private ApplicationIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ApplicationNameField As String
        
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
        ''' IsRequired only checks that the element is present, so an explicit 0 is accepted like
        ''' any other value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property ApplicationID() As Integer
            Get
                Return Me.ApplicationIDField
            End Get
            Set
                ' Integers compare by value: setting 5 over 5 raises nothing, while 5 to 6 raises
                ' one event.
                If (Me.ApplicationIDField.Equals(value) <> true) Then
                    Me.ApplicationIDField = value
                    Me.RaisePropertyChanged("ApplicationID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' EmitDefaultValue false: a Nothing name is left out and reads back as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property ApplicationName() As String
            Get
                Return Me.ApplicationNameField
            End Get
            Set
                ' Reference comparison: an equal text in a new String instance still raises the
                ' event.
                If (Object.ReferenceEquals(Me.ApplicationNameField, value) <> true) Then
                    Me.ApplicationNameField = value
                    Me.RaisePropertyChanged("ApplicationName")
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
    ''' Describes one version entry: its application key, a display string, its own key and four
    ''' release-stage flags. Unordered members go first alphabetically, then ordered ones by
    ''' ascending Order. That gives ApplicationID, VersionString, VersionID (2),
    ''' PassedInternalTesting (3), PassedForPhaseOneRelease (4), PassedForPhaseTwoRelease (5) and
    ''' PassedForGeneralRelease (6). No member uses Order 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="VersionDetailsForDeletion", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Public Class VersionDetailsForDeletion
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private ApplicationIDField As Integer
        
        ''' <summary>
        ''' Only this field is OptionalField; every other field in the class is expected in a
        ''' field-based stream.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VersionStringField As String
        
        Private VersionIDField As Integer
        
        ''' <summary>
        ''' The four stage flags are separate fields. Nothing here ties them together:
        ''' PassedForGeneralRelease may be True while PassedInternalTesting is False.
        ''' </summary>
        Private PassedInternalTestingField As Boolean
        
        Private PassedForPhaseOneReleaseField As Boolean
        
        Private PassedForPhaseTwoReleaseField As Boolean
        
        Private PassedForGeneralReleaseField As Boolean
        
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
        ''' Required and unordered, so it is written first. Deserialization fails when it is
        ''' missing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property ApplicationID() As Integer
            Get
                Return Me.ApplicationIDField
            End Get
            Set
                If (Me.ApplicationIDField.Equals(value) <> true) Then
                    Me.ApplicationIDField = value
                    Me.RaisePropertyChanged("ApplicationID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Free text that nothing here parses or compares. It is omitted when Nothing.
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
        
        ''' <summary>
        ''' Required with Order 2. ApplicationID and VersionString have no Order, so they are
        ''' written before it. A missing element fails deserialization.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=2)>  _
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
        
        ''' <summary>
        ''' Every stage flag is required, so a message must carry all four. A missing one fails
        ''' deserialization rather than defaulting to False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=3)>  _
        Public Property PassedInternalTesting() As Boolean
            Get
                Return Me.PassedInternalTestingField
            End Get
            Set
                ' Booleans compare by value; setting False over False raises nothing.
                If (Me.PassedInternalTestingField.Equals(value) <> true) Then
                    Me.PassedInternalTestingField = value
                    Me.RaisePropertyChanged("PassedInternalTesting")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=4)>  _
        Public Property PassedForPhaseOneRelease() As Boolean
            Get
                Return Me.PassedForPhaseOneReleaseField
            End Get
            Set
                ' Same value comparison as the other flags: an event only when the flag actually
                ' flips.
                If (Me.PassedForPhaseOneReleaseField.Equals(value) <> true) Then
                    Me.PassedForPhaseOneReleaseField = value
                    Me.RaisePropertyChanged("PassedForPhaseOneRelease")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=5)>  _
        Public Property PassedForPhaseTwoRelease() As Boolean
            Get
                Return Me.PassedForPhaseTwoReleaseField
            End Get
            Set
                ' Changing this flag raises PropertyChanged with its own name only, not for the
                ' other flags.
                If (Me.PassedForPhaseTwoReleaseField.Equals(value) <> true) Then
                    Me.PassedForPhaseTwoReleaseField = value
                    Me.RaisePropertyChanged("PassedForPhaseTwoRelease")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=6)>  _
        Public Property PassedForGeneralRelease() As Boolean
            Get
                Return Me.PassedForGeneralReleaseField
            End Get
            Set
                ' As with the other flags, no setter checks or updates the remaining stages.
                If (Me.PassedForGeneralReleaseField.Equals(value) <> true) Then
                    Me.PassedForGeneralReleaseField = value
                    Me.RaisePropertyChanged("PassedForGeneralRelease")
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
    ''' An envelope for a list of directory users, with the shared Success and Exception pattern and
    ''' a single Users array. It is written in the order Success, Exception, Users.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetActiveDirectoryUserListResult", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Public Class GetActiveDirectoryUserListResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' OptionalField lets a field-based stream omit the list, leaving it Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UsersField() As ActiveDirectoryBasicUser
        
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
        ''' Required: a reply without Success fails deserialization instead of reading as False.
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
        ''' Omitted when Nothing, so a reader cannot tell an unset message from one that was never
        ''' sent.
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
        
        ''' <summary>
        ''' A Nothing array is not written and reads back as Nothing. An empty array is written and
        ''' reads back as length zero, so both cases need handling.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property Users() As ActiveDirectoryBasicUser()
            Get
                Return Me.UsersField
            End Get
            Set
                ' Only replacing the array instance notifies; changing entries in place does not.
                If (Object.ReferenceEquals(Me.UsersField, value) <> true) Then
                    Me.UsersField = value
                    Me.RaisePropertyChanged("Users")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same local-copy pattern as in the other classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Three optional strings for one user. SSID has no Order, so it is written before Name (1) and
    ''' Email (2). None is required, so a reader may receive an entry with any or all of them
    ''' Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ActiveDirectoryBasicUser", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Public Class ActiveDirectoryBasicUser
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' All three string fields carry OptionalField, so a field-based stream may omit any of
        ''' them.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SSIDField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EmailField As String
        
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
        ''' EmitDefaultValue false: a Nothing value is not written, and an absent element is
        ''' accepted on read because IsRequired is not set.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property SSID() As String
            Get
                Return Me.SSIDField
            End Get
            Set
                ' Reference comparison: the same text in a new String instance still raises the
                ' event.
                If (Object.ReferenceEquals(Me.SSIDField, value) <> true) Then
                    Me.SSIDField = value
                    Me.RaisePropertyChanged("SSID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property Name() As String
            Get
                Return Me.NameField
            End Get
            Set
                ' Same rule as SSID: an event only when the assigned String instance differs from
                ' the stored one.
                If (Object.ReferenceEquals(Me.NameField, value) <> true) Then
                    Me.NameField = value
                    Me.RaisePropertyChanged("Name")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property Email() As String
            Get
                Return Me.EmailField
            End Get
            Set
                ' Reference comparison as above. Nothing here checks the text's format.
                If (Object.ReferenceEquals(Me.EmailField, value) <> true) Then
                    Me.EmailField = value
                    Me.RaisePropertyChanged("Email")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate before the test is what keeps an unsubscribe on another thread
            ' from causing a call through Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
