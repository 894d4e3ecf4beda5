' Declares the data contracts that DataContractSerializer reads and writes as XML for
' organisation, stock location and stock item records, and for the results of saving and
' displaying locations. Each type keeps its values in private fields behind properties, and each
' setter raises PropertyChanged only when it sees a different value or instance. The DataMember
' attributes decide which elements must be present, which are left out when empty, and in what
' order elements appear on the wire. Elements the reader does not recognise are kept in
' ExtensionData so they are written back out on re-serialization. DisplayLocationsResult holds
' StockControlLocation instances, and no state is shared between instances.
Option Strict On
Option Explicit On

Imports System.Runtime.Serialization

Namespace SoftwareUpdaterConsoleService

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ZendeskOrganisation", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Partial Public Class ZendeskOrganisation
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds any XML elements the data-contract reader found but could not map to a member, so
        ''' they survive a read-then-write round trip. NonSerialized keeps this field out of
        ''' field-based serialization enabled by Serializable, so only the data-contract path
        ''' preserves unknown elements.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' OptionalField lets field-based deserialization accept a stream that lacks this field and
        ''' leave it Nothing rather than fail. The same marker on the other string and array fields
        ''' in these classes has the same effect.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AddressLine1Field As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AddressLine2Field As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AddressLine3Field As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AddressLine4Field As String

        ''' <summary>
        ''' Has no OptionalField marker, matching the IsRequired member below, so field-based
        ''' deserialization also expects it to be present. Nullable lets "no value" be held without
        ''' a sentinel number.
        ''' </summary>
        Private AnywhereIDField As System.Nullable(Of Integer)

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnywherePasswordField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnywhereUsernameField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnywhereVersionField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DetailsField As String

        ''' <summary>
        ''' A Long starts at 0, so a new organisation has ZendeskID 0 until it is assigned. Because
        ''' the member is required, that 0 is still written out.
        ''' </summary>
        Private ZendeskIDField As Long

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NotesField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PostCodeField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PrimaryContactEmailField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PrimaryContactNameField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TelephoneNumberField As String

        ''' <summary>
        ''' Nothing means no renewal date is known. Because the member is required and keeps the
        ''' default EmitDefaultValue, Nothing is written as an empty nil element rather than left
        ''' out.
        ''' </summary>
        Private NorleTraRenewalDateField As System.Nullable(Of Date)

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NorletraLicenceTypeField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ResellerField As String

        Private SchoolAuditRenewalDateField As System.Nullable(Of Date)

        ''' <summary>
        ''' Browsable(False) hides this property from property grids and designer binding. Unlike
        ''' the data properties, its setter raises no PropertyChanged.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(False)>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' With EmitDefaultValue false, a Nothing value produces no element at all, and the reader
        ''' then leaves the property Nothing, so "absent" and "Nothing" cannot be told apart. An
        ''' empty string is not a default value and is still written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>
        Public Property AddressLine1() As String
            Get
                Return Me.AddressLine1Field
            End Get
            Set
                ' ReferenceEquals compares instances, not text. Assigning a second String instance
                ' that holds the same characters still raises PropertyChanged, while assigning the
                ' same instance again, or Nothing over Nothing, does not.
                If (Object.ReferenceEquals(Me.AddressLine1Field, value) <> true) Then
                    Me.AddressLine1Field = value
                    Me.RaisePropertyChanged("AddressLine1")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>
        Public Property AddressLine2() As String
            Get
                Return Me.AddressLine2Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.AddressLine2Field, value) <> true) Then
                    Me.AddressLine2Field = value
                    Me.RaisePropertyChanged("AddressLine2")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>
        Public Property AddressLine3() As String
            Get
                Return Me.AddressLine3Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.AddressLine3Field, value) <> true) Then
                    Me.AddressLine3Field = value
                    Me.RaisePropertyChanged("AddressLine3")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>
        Public Property AddressLine4() As String
            Get
                Return Me.AddressLine4Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.AddressLine4Field, value) <> true) Then
                    Me.AddressLine4Field = value
                    Me.RaisePropertyChanged("AddressLine4")
                End If
            End Set
        End Property

        ''' <summary>
        ''' IsRequired makes the data-contract reader throw a SerializationException when the
        ''' AnywhereID element is missing. A Nothing value still satisfies the rule, because it is
        ''' written as a nil element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>
        Public Property AnywhereID() As System.Nullable(Of Integer)
            Get
                Return Me.AnywhereIDField
            End Get
            Set
                ' Nullable.Equals treats Nothing and Nothing as equal. Going from Nothing to 5
                ' raises the event, 5 to 5 does not, and 5 to Nothing does.
                If (Me.AnywhereIDField.Equals(value) <> true) Then
                    Me.AnywhereIDField = value
                    Me.RaisePropertyChanged("AnywhereID")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>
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

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>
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

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>
        Public Property AnywhereVersion() As String
            Get
                Return Me.AnywhereVersionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AnywhereVersionField, value) <> true) Then
                    Me.AnywhereVersionField = value
                    Me.RaisePropertyChanged("AnywhereVersion")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Members without an Order value are written first, sorted by name, so Details comes after
        ''' the four AddressLine and four Anywhere members and before ZendeskID.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>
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
        ''' Required like AnywhereID, but it cannot be Nothing, so every organisation written
        ''' carries a ZendeskID element, 0 included. It is the last of the unordered members and
        ''' comes just before Name.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>
        Public Property ZendeskID() As Long
            Get
                Return Me.ZendeskIDField
            End Get
            Set
                ' Long.Equals compares values, so setting the same number again raises no event.
                If (Me.ZendeskIDField.Equals(value) <> true) Then
                    Me.ZendeskIDField = value
                    Me.RaisePropertyChanged("ZendeskID")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Order 10 starts the ordered block. On the wire the full sequence is AddressLine1 to 4,
        ''' AnywhereID, AnywherePassword, AnywhereUsername, AnywhereVersion, Details, ZendeskID, and
        ''' then Name (10) through SchoolAuditRenewalDate (19). Changing an Order value changes that
        ''' sequence, and both ends of the exchange must agree on it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>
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

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=11)>
        Public Property Notes() As String
            Get
                Return Me.NotesField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NotesField, value) <> true) Then
                    Me.NotesField = value
                    Me.RaisePropertyChanged("Notes")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Order 12 keeps PostCode after Notes (11) and before PrimaryContactEmail (13), whatever
        ''' their names.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=12)>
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

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=13)>
        Public Property PrimaryContactEmail() As String
            Get
                Return Me.PrimaryContactEmailField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PrimaryContactEmailField, value) <> true) Then
                    Me.PrimaryContactEmailField = value
                    Me.RaisePropertyChanged("PrimaryContactEmail")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=14)>
        Public Property PrimaryContactName() As String
            Get
                Return Me.PrimaryContactNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PrimaryContactNameField, value) <> true) Then
                    Me.PrimaryContactNameField = value
                    Me.RaisePropertyChanged("PrimaryContactName")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=15)>
        Public Property TelephoneNumber() As String
            Get
                Return Me.TelephoneNumberField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TelephoneNumberField, value) <> true) Then
                    Me.TelephoneNumberField = value
                    Me.RaisePropertyChanged("TelephoneNumber")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required yet nullable: the element is always present, and Nothing appears as a nil
        ''' element rather than being left out. A payload without the element fails deserialization.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=16)>
        Public Property NorleTraRenewalDate() As System.Nullable(Of Date)
            Get
                Return Me.NorleTraRenewalDateField
            End Get
            Set
                ' Date equality compares ticks only, so a value with the same ticks but a
                ' different DateTimeKind counts as equal and raises no event, while a value that
                ' differs only in time of day does raise one.
                If (Me.NorleTraRenewalDateField.Equals(value) <> true) Then
                    Me.NorleTraRenewalDateField = value
                    Me.RaisePropertyChanged("NorleTraRenewalDate")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Order 17 places this after NorleTraRenewalDate (16) on the wire, whatever the
        ''' alphabetical order of the names.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=17)>
        Public Property NorletraLicenceType() As String
            Get
                Return Me.NorletraLicenceTypeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NorletraLicenceTypeField, value) <> true) Then
                    Me.NorletraLicenceTypeField = value
                    Me.RaisePropertyChanged("NorletraLicenceType")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Order 18 keeps Reseller between NorletraLicenceType (17) and SchoolAuditRenewalDate
        ''' (19).
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=18)>
        Public Property Reseller() As String
            Get
                Return Me.ResellerField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ResellerField, value) <> true) Then
                    Me.ResellerField = value
                    Me.RaisePropertyChanged("Reseller")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same required-but-nullable rule as NorleTraRenewalDate. As the highest Order it is always
        ''' the last element written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=19)>
        Public Property SchoolAuditRenewalDate() As System.Nullable(Of Date)
            Get
                Return Me.SchoolAuditRenewalDateField
            End Get
            Set
                If (Me.SchoolAuditRenewalDateField.Equals(value) <> true) Then
                    Me.SchoolAuditRenewalDateField = value
                    Me.RaisePropertyChanged("SchoolAuditRenewalDate")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic backs this event with a hidden PropertyChangedEvent field, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Every property setter calls this after storing the new value, so handlers always see the
        ''' updated value. The name passed must match the property name exactly for bindings to
        ''' react. Being Protected, it can also be called from derived classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local means an unsubscribe on another thread, between the
            ' Nothing test and the call, cannot make the call fail.
            Dim propertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the field is Nothing and nothing is raised.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="StockControlLocation", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Partial Public Class StockControlLocation
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Same role as in ZendeskOrganisation: it keeps unrecognised elements of a location for
        ''' round-tripping through the data-contract serializer only.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' Defaults to False, so a new location is inactive until Active is set.
        ''' </summary>
        Private ActiveField As Boolean

        ''' <summary>
        ''' Defaults to 0 until assigned. Because ID is required, 0 is still written.
        ''' </summary>
        Private IDField As Long

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LocationNameField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LocationScanCodeField As String

        <Global.System.ComponentModel.BrowsableAttribute(False)>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' A required Boolean is always written, False included, and reading a location without an
        ''' Active element throws.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>
        Public Property Active() As Boolean
            Get
                Return Me.ActiveField
            End Get
            Set
                If (Me.ActiveField.Equals(value) <> true) Then
                    Me.ActiveField = value
                    Me.RaisePropertyChanged("Active")
                End If
            End Set
        End Property

        ''' <summary>
        ''' None of the location members has an Order value, so all four are written alphabetically:
        ''' Active, ID, LocationName, LocationScanCode.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>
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
        ''' Left out of the XML when Nothing, and it then reads back as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>
        Public Property LocationName() As String
            Get
                Return Me.LocationNameField
            End Get
            Set
                ' Reference comparison again: an equal string held in a different instance still
                ' raises PropertyChanged("LocationName").
                If (Object.ReferenceEquals(Me.LocationNameField, value) <> true) Then
                    Me.LocationNameField = value
                    Me.RaisePropertyChanged("LocationName")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>
        Public Property LocationScanCode() As String
            Get
                Return Me.LocationScanCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LocationScanCodeField, value) <> true) Then
                    Me.LocationScanCodeField = value
                    Me.RaisePropertyChanged("LocationScanCode")
                End If
            End Set
        End Property

        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Takes a local snapshot of the handler for the same reason as in ZendeskOrganisation.
            Dim propertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SaveLocationsResult", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Partial Public Class SaveLocationsResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Keeps unrecognised elements of a save result for data-contract round-tripping.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' Defaults to False, so a newly built result reports failure until Success is set to True.
        ''' </summary>
        Private SuccessField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String

        <Global.System.ComponentModel.BrowsableAttribute(False)>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' With no Order, Success is written before Exception (Order 1). Being required, it is
        ''' always present, even when False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>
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
        ''' Holds error text as a String, not an Exception object. When it is Nothing, the result is
        ''' written with only a Success element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>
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

        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DisplayLocationsResult", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Partial Public Class DisplayLocationsResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' As in SaveLocationsResult, a new result reads as unsuccessful until Success is set.
        ''' </summary>
        Private SuccessField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String

        ''' <summary>
        ''' Nothing and an empty array differ on the wire: Nothing is left out, while an empty array
        ''' is written as an empty element and reads back as a zero-length array.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LocationsField() As StockControlLocation

        <Global.System.ComponentModel.BrowsableAttribute(False)>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' Unordered and required, so the element sequence is Success, then Exception (1), then
        ''' Locations (2).
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>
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
        ''' Left out when Nothing. The property is independent of Success, and neither setter checks
        ''' or changes the other.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>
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
        ''' Order 2 puts the location list last, after any Exception text.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>
        Public Property Locations() As StockControlLocation()
            Get
                Return Me.LocationsField
            End Get
            Set
                ' Only replacing the whole array raises PropertyChanged("Locations"). Changing
                ' elements of the existing array, or properties of a StockControlLocation inside
                ' it, raises nothing on this result; the location's own events fire on that
                ' location alone.
                If (Object.ReferenceEquals(Me.LocationsField, value) <> true) Then
                    Me.LocationsField = value
                    Me.RaisePropertyChanged("Locations")
                End If
            End Set
        End Property

        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="StockControlItem", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Partial Public Class StockControlItem
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Keeps unrecognised elements of an item for data-contract round-tripping.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' Defaults to False, so a new item is inactive until Active is set.
        ''' </summary>
        Private ActiveField As Boolean

        ''' <summary>
        ''' Defaults to 0 until assigned, and is written even then because ID is required.
        ''' </summary>
        Private IDField As Long

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ItemNameField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ItemScanCodeField As String

        <Global.System.ComponentModel.BrowsableAttribute(False)>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' Required Boolean: always written, and a missing Active element makes deserialization
        ''' throw.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>
        Public Property Active() As Boolean
            Get
                Return Me.ActiveField
            End Get
            Set
                If (Me.ActiveField.Equals(value) <> true) Then
                    Me.ActiveField = value
                    Me.RaisePropertyChanged("Active")
                End If
            End Set
        End Property

        ''' <summary>
        ''' No member here has an Order value, so the elements are written alphabetically: Active,
        ''' ID, ItemName, ItemScanCode.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>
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
        ''' Left out when Nothing; an empty string is still written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>
        Public Property ItemName() As String
            Get
                Return Me.ItemNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ItemNameField, value) <> true) Then
                    Me.ItemNameField = value
                    Me.RaisePropertyChanged("ItemName")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Left out when Nothing. As with the other strings, an equal value held in a different
        ''' instance still raises PropertyChanged.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>
        Public Property ItemScanCode() As String
            Get
                Return Me.ItemScanCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ItemScanCodeField, value) <> true) Then
                    Me.ItemScanCodeField = value
                    Me.RaisePropertyChanged("ItemScanCode")
                End If
            End Set
        End Property

        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local copy of the handler guards against a concurrent unsubscribe between the
            ' Nothing test and the call.
            Dim propertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
