' Four data-contract classes describe the messages this service exchanges: ExtendedAnywhereDetails
' holds one account's settings, contact fields and timestamps; SchemaDownloadsPerAnywhereIDResult
' wraps a Success flag, a string and an array of SchemaDownloadInformation entries; and
' ReleaseScheduleDetail summarises an account's schedule and how many machines have remote updates
' turned off. The only link between the types is that result-to-array nesting, and no state is
' shared between instances. Every data property has the same shape: a private backing field, a
' getter, and a setter that stores the value and raises PropertyChanged only when it differs. The
' DataContractSerializer reads member names, namespaces and Order values from the attributes, so
' those attributes define the wire format and must match the other endpoint.
Imports System.ComponentModel
Imports System.Runtime.Serialization

Namespace SoftwareUpdaterConsoleService
    
    ''' <summary>
    ''' The DataContractSerializer matches incoming XML against the contract name and namespace
    ''' given here, not against the VB class name. Renaming the class is therefore harmless, but
    ''' changing either attribute value breaks exchange with the other endpoint. Serializable lets
    ''' field-based formatters handle the type as well, which is why the fields carry their own
    ''' attributes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ExtendedAnywhereDetails", [Namespace]:="https://updater.example/")>  _
    Public Class ExtendedAnywhereDetails
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized makes field-based serialization skip this field. Only the
        ''' DataContractSerializer fills it, through the ExtensionData property, with elements it
        ''' received that this contract does not declare.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets field-based deserialization accept a stream that lacks this field,
        ''' leaving it Nothing. It is placed on the reference-type fields, while the Boolean,
        ''' Integer, Double and Date fields go without it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AccountNumberField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnywhereUsernameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnywherePasswordField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EmailAddressField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private URLField As String
        
        ''' <summary>
        ''' Value-type fields like this one pair with IsRequired:=true on their DataMember. An
        ''' incoming message that omits the element throws a SerializationException instead of
        ''' leaving False here.
        ''' </summary>
        Private AutomaticUpdatesDisabledField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NorleTraVersionField As String
        
        ''' <summary>
        ''' Nullable so the message can send an explicit nil. The element itself is still required
        ''' (see the property), and HasValue is False whenever the sender had no date.
        ''' </summary>
        Private LastAccessField As System.Nullable(Of Date)
        
        Private LastTokenObtainedField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Plain Double with no range check in the setter, so any value, including NaN or infinity,
        ''' is stored as sent.
        ''' </summary>
        Private LatitudeFromLocationField As Double
        
        Private LongitudeFromLocationField As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MainContactField As String
        
        Private MISInUseField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MISUsedField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ComputerNameWithMISField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnywhereNameField As String
        
        Private OpenZendeskTicketsField As Integer
        
        Private ClosedZendeskTicketsField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OrganisationPrefixField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PostCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReleaseScheduleField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SchoolTypeField As String
        
        Private MISLastMarkUpdatedField As System.Nullable(Of Date)
        
        Private MISLastPupilUpdatedField As System.Nullable(Of Date)
        
        Private MISLastStaffUpdatedField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Holds members this class does not know, so that deserialising and then serialising the
        ''' same instance sends them back unchanged. Unlike the data properties below, the setter
        ''' stores without comparison and raises no PropertyChanged. Browsable(false) hides it from
        ''' property grids.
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
        ''' EmitDefaultValue:=false leaves a Nothing value out of the XML altogether. With no Order,
        ''' this member and AnywhereUsername sort first, alphabetically, ahead of every ordered
        ''' member. The element sequence is AccountNumber, AnywhereUsername, AnywherePassword (2),
        ''' EmailAddress (3), URL (4) and so on up to MISLastStaffUpdated (24).
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property AccountNumber() As String
            Get
                Return Me.AccountNumberField
            End Get
            Set
                ' ReferenceEquals tests identity, not text. Assigning a different String instance
                ' with the same characters still stores it and raises PropertyChanged, while
                ' assigning Nothing when the field is already Nothing raises nothing.
                If (Object.ReferenceEquals(Me.AccountNumberField, value) <> true) Then
                    Me.AccountNumberField = value
                    Me.RaisePropertyChanged("AccountNumber")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property AnywhereUsername() As String
            Get
                Return Me.AnywhereUsernameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AnywhereUsernameField, value) <> true) Then
                    Me.AnywhereUsernameField = value
                    Me.RaisePropertyChanged("AnywhereUsername")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' No member uses Order 1. The serializer only sorts by ascending Order, so the gap has no
        ''' effect, but a new member needs an Order that places it where the other endpoint expects
        ''' it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property AnywherePassword() As String
            Get
                Return Me.AnywherePasswordField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AnywherePasswordField, value) <> true) Then
                    Me.AnywherePasswordField = value
                    Me.RaisePropertyChanged("AnywherePassword")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property EmailAddress() As String
            Get
                Return Me.EmailAddressField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EmailAddressField, value) <> true) Then
                    Me.EmailAddressField = value
                    Me.RaisePropertyChanged("EmailAddress")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Property URL() As String
            Get
                Return Me.URLField
            End Get
            Set
                If (Object.ReferenceEquals(Me.URLField, value) <> true) Then
                    Me.URLField = value
                    Me.RaisePropertyChanged("URL")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' IsRequired:=true makes the element mandatory on read and always written on output, so
        ''' False is sent explicitly rather than omitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=5)>  _
        Public Property AutomaticUpdatesDisabled() As Boolean
            Get
                Return Me.AutomaticUpdatesDisabledField
            End Get
            Set
                ' Boolean.Equals compares values, so setting the same value again does nothing and
                ' raises no event.
                If (Me.AutomaticUpdatesDisabledField.Equals(value) <> true) Then
                    Me.AutomaticUpdatesDisabledField = value
                    Me.RaisePropertyChanged("AutomaticUpdatesDisabled")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public Property NorleTraVersion() As String
            Get
                Return Me.NorleTraVersionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NorleTraVersionField, value) <> true) Then
                    Me.NorleTraVersionField = value
                    Me.RaisePropertyChanged("NorleTraVersion")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' IsRequired on a Nullable(Of Date) means the element must appear. It may carry xsi:nil,
        ''' which arrives as a Nullable with no value, whereas a missing element throws.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=7)>  _
        Public Property LastAccess() As System.Nullable(Of Date)
            Get
                Return Me.LastAccessField
            End Get
            Set
                ' Nullable.Equals treats two empty values as equal and otherwise compares the Date
                ' values, which look only at ticks and ignore Kind. Replacing a Local time with a
                ' Utc time of the same tick count therefore leaves the old value, and its Kind, in
                ' place and raises no event.
                If (Me.LastAccessField.Equals(value) <> true) Then
                    Me.LastAccessField = value
                    Me.RaisePropertyChanged("LastAccess")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=8)>  _
        Public Property LastTokenObtained() As System.Nullable(Of Date)
            Get
                Return Me.LastTokenObtainedField
            End Get
            Set
                If (Me.LastTokenObtainedField.Equals(value) <> true) Then
                    Me.LastTokenObtainedField = value
                    Me.RaisePropertyChanged("LastTokenObtained")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Latitude and longitude are both required, so an absent element fails deserialization
        ''' rather than defaulting to 0.0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=9)>  _
        Public Property LatitudeFromLocation() As Double
            Get
                Return Me.LatitudeFromLocationField
            End Get
            Set
                ' Double.Equals differs from the = operator here. NaN.Equals(NaN) is True, so
                ' setting NaN twice raises one event. 0.0.Equals(-0.0) is also True, so changing
                ' 0.0 to -0.0 keeps 0.0 and raises nothing.
                If (Me.LatitudeFromLocationField.Equals(value) <> true) Then
                    Me.LatitudeFromLocationField = value
                    Me.RaisePropertyChanged("LatitudeFromLocation")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=10)>  _
        Public Property LongitudeFromLocation() As Double
            Get
                Return Me.LongitudeFromLocationField
            End Get
            Set
                If (Me.LongitudeFromLocationField.Equals(value) <> true) Then
                    Me.LongitudeFromLocationField = value
                    Me.RaisePropertyChanged("LongitudeFromLocation")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=11)>  _
        Public Property MainContact() As String
            Get
                Return Me.MainContactField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MainContactField, value) <> true) Then
                    Me.MainContactField = value
                    Me.RaisePropertyChanged("MainContact")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' MISInUse is required and always sent, while MISUsed and ComputerNameWithMIS are dropped
        ''' from the XML when Nothing. A reader can therefore receive True here with no accompanying
        ''' text.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=12)>  _
        Public Property MISInUse() As Boolean
            Get
                Return Me.MISInUseField
            End Get
            Set
                If (Me.MISInUseField.Equals(value) <> true) Then
                    Me.MISInUseField = value
                    Me.RaisePropertyChanged("MISInUse")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=13)>  _
        Public Property MISUsed() As String
            Get
                Return Me.MISUsedField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MISUsedField, value) <> true) Then
                    Me.MISUsedField = value
                    Me.RaisePropertyChanged("MISUsed")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=14)>  _
        Public Property ComputerNameWithMIS() As String
            Get
                Return Me.ComputerNameWithMISField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ComputerNameWithMISField, value) <> true) Then
                    Me.ComputerNameWithMISField = value
                    Me.RaisePropertyChanged("ComputerNameWithMIS")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=15)>  _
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
        ''' This integer count and the next one are required. A message without them fails to
        ''' deserialize, and 0 is sent explicitly rather than omitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=16)>  _
        Public Property OpenZendeskTickets() As Integer
            Get
                Return Me.OpenZendeskTicketsField
            End Get
            Set
                If (Me.OpenZendeskTicketsField.Equals(value) <> true) Then
                    Me.OpenZendeskTicketsField = value
                    Me.RaisePropertyChanged("OpenZendeskTickets")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=17)>  _
        Public Property ClosedZendeskTickets() As Integer
            Get
                Return Me.ClosedZendeskTicketsField
            End Get
            Set
                If (Me.ClosedZendeskTicketsField.Equals(value) <> true) Then
                    Me.ClosedZendeskTicketsField = value
                    Me.RaisePropertyChanged("ClosedZendeskTickets")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=18)>  _
        Public Property OrganisationPrefix() As String
            Get
                Return Me.OrganisationPrefixField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OrganisationPrefixField, value) <> true) Then
                    Me.OrganisationPrefixField = value
                    Me.RaisePropertyChanged("OrganisationPrefix")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=19)>  _
        Public Property PostCode() As String
            Get
                Return Me.PostCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PostCodeField, value) <> true) Then
                    Me.PostCodeField = value
                    Me.RaisePropertyChanged("PostCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=20)>  _
        Public Property ReleaseSchedule() As String
            Get
                Return Me.ReleaseScheduleField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReleaseScheduleField, value) <> true) Then
                    Me.ReleaseScheduleField = value
                    Me.RaisePropertyChanged("ReleaseSchedule")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=21)>  _
        Public Property SchoolType() As String
            Get
                Return Me.SchoolTypeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SchoolTypeField, value) <> true) Then
                    Me.SchoolTypeField = value
                    Me.RaisePropertyChanged("SchoolType")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The three MIS date properties follow the LastAccess rules: the element must be present
        ''' but may be nil, and equality ignores Kind.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=22)>  _
        Public Property MISLastMarkUpdated() As System.Nullable(Of Date)
            Get
                Return Me.MISLastMarkUpdatedField
            End Get
            Set
                If (Me.MISLastMarkUpdatedField.Equals(value) <> true) Then
                    Me.MISLastMarkUpdatedField = value
                    Me.RaisePropertyChanged("MISLastMarkUpdated")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=23)>  _
        Public Property MISLastPupilUpdated() As System.Nullable(Of Date)
            Get
                Return Me.MISLastPupilUpdatedField
            End Get
            Set
                If (Me.MISLastPupilUpdatedField.Equals(value) <> true) Then
                    Me.MISLastPupilUpdatedField = value
                    Me.RaisePropertyChanged("MISLastPupilUpdated")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=24)>  _
        Public Property MISLastStaffUpdated() As System.Nullable(Of Date)
            Get
                Return Me.MISLastStaffUpdatedField
            End Get
            Set
                If (Me.MISLastStaffUpdatedField.Equals(value) <> true) Then
                    Me.MISLastStaffUpdatedField = value
                    Me.RaisePropertyChanged("MISLastStaffUpdated")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' RaiseEvent below does nothing when no handler is attached, so setters can run on an
        ''' instance that nobody observes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raised synchronously on the caller's thread after the field has been updated, so
        ''' handlers read the new value. During deserialization the serializer calls the same
        ''' setters on an instance with no subscribers yet, so those calls reach no handlers.
        ''' Protected so a derived class can raise it for its own properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Response envelope in which Success is always present, while Exception and SchemaDownloads
    ''' are omitted when Nothing. A reader must allow for either of those being Nothing, whatever
    ''' the value of Success.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SchemaDownloadsPerAnywhereIDResult", [Namespace]:="https://updater.example/")>  _
    Public Class SchemaDownloadsPerAnywhereIDResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Required on the wire, so a message lacking it fails rather than defaulting to False.
        ''' </summary>
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' Each array element is serialized with the SchemaDownloadInformation contract below.
        ''' Field-based deserialization of a stream without this field leaves it Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SchemaDownloadsField() As SchemaDownloadInformation
        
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
        ''' With no Order, Success is written first, followed by Exception (1) and SchemaDownloads
        ''' (2).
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
        ''' A String, not a System.Exception object, so only text crosses the wire. Because it is
        ''' optional, it is absent from the XML whenever it is Nothing.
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
        ''' The getter returns the stored array itself, not a copy, so a caller that changes its
        ''' elements changes this object's contents. An empty array is written as an empty element,
        ''' whereas Nothing is omitted entirely.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property SchemaDownloads() As SchemaDownloadInformation()
            Get
                Return Me.SchemaDownloadsField
            End Get
            Set
                ' This is an identity check. Replacing an element inside the current array, or
                ' assigning the same array again, raises no PropertyChanged; only assigning a
                ' different array instance does, or switching between an array and Nothing.
                If (Object.ReferenceEquals(Me.SchemaDownloadsField, value) <> true) Then
                    Me.SchemaDownloadsField = value
                    Me.RaisePropertyChanged("SchemaDownloads")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One download record, written in the order Version, DateDownloaded (1), ReleaseType (2),
    ''' SchemaID (3). Version comes first because it has no Order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SchemaDownloadInformation", [Namespace]:="https://updater.example/")>  _
    Public Class SchemaDownloadInformation
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VersionField As String
        
        ''' <summary>
        ''' A non-nullable Date, unlike the timestamps in ExtendedAnywhereDetails, so the message
        ''' cannot express a missing date: the element is required and must hold a value.
        ''' </summary>
        Private DateDownloadedField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReleaseTypeField As String
        
        Private SchemaIDField As Integer
        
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
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=1)>  _
        Public Property DateDownloaded() As Date
            Get
                Return Me.DateDownloadedField
            End Get
            Set
                ' Uses the same Date equality as elsewhere, comparing ticks only, so a change of
                ' Kind alone is ignored and raises no event.
                If (Me.DateDownloadedField.Equals(value) <> true) Then
                    Me.DateDownloadedField = value
                    Me.RaisePropertyChanged("DateDownloaded")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property ReleaseType() As String
            Get
                Return Me.ReleaseTypeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReleaseTypeField, value) <> true) Then
                    Me.ReleaseTypeField = value
                    Me.RaisePropertyChanged("ReleaseType")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required Integer, so 0 is written explicitly and an absent element fails
        ''' deserialization.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=3)>  _
        Public Property SchemaID() As Integer
            Get
                Return Me.SchemaIDField
            End Get
            Set
                If (Me.SchemaIDField.Equals(value) <> true) Then
                    Me.SchemaIDField = value
                    Me.RaisePropertyChanged("SchemaID")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Per-account schedule summary. Members without Order sort first alphabetically, so the XML
    ''' sequence is AnywhereID, AnywhereName, ReleaseSchedule, then PostCode (3),
    ''' RemoteUpdatesDisabled (4) and NumberOfMachinesWhereRemoteUpdatesDisabled (5).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReleaseScheduleDetail", [Namespace]:="https://updater.example/")>  _
    Public Class ReleaseScheduleDetail
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Required, so every detail carries an identifier on the wire. Nothing here checks
        ''' uniqueness across instances.
        ''' </summary>
        Private AnywhereIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnywhereNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReleaseScheduleField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PostCodeField As String
        
        Private RemoteUpdatesDisabledField As Boolean
        
        Private NumberOfMachinesWhereRemoteUpdatesDisabledField As Integer
        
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
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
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
        ''' ReleaseSchedule has no Order even though PostCode after it has 3. It precedes PostCode
        ''' only because unordered members come before all ordered ones, so giving it an Order above
        ''' 3 would move it after PostCode.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property ReleaseSchedule() As String
            Get
                Return Me.ReleaseScheduleField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReleaseScheduleField, value) <> true) Then
                    Me.ReleaseScheduleField = value
                    Me.RaisePropertyChanged("ReleaseSchedule")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property PostCode() As String
            Get
                Return Me.PostCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PostCodeField, value) <> true) Then
                    Me.PostCodeField = value
                    Me.RaisePropertyChanged("PostCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=4)>  _
        Public Property RemoteUpdatesDisabled() As Boolean
            Get
                Return Me.RemoteUpdatesDisabledField
            End Get
            Set
                If (Me.RemoteUpdatesDisabledField.Equals(value) <> true) Then
                    Me.RemoteUpdatesDisabledField = value
                    Me.RaisePropertyChanged("RemoteUpdatesDisabled")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This count and the RemoteUpdatesDisabled flag are stored independently. Nothing here
        ''' ties one to the other, and a negative value is accepted as sent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=5)>  _
        Public Property NumberOfMachinesWhereRemoteUpdatesDisabled() As Integer
            Get
                Return Me.NumberOfMachinesWhereRemoteUpdatesDisabledField
            End Get
            Set
                If (Me.NumberOfMachinesWhereRemoteUpdatesDisabledField.Equals(value) <> true) Then
                    Me.NumberOfMachinesWhereRemoteUpdatesDisabledField = value
                    Me.RaisePropertyChanged("NumberOfMachinesWhereRemoteUpdatesDisabled")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Works as in the other classes: raised after the field changes, and without effect when
        ''' nobody listens.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
