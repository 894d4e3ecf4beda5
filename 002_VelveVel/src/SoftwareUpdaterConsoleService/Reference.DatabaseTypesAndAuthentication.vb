' Defines the data contracts for service replies, read and written by DataContractSerializer in
' one XML namespace. Four result classes (DatabaseTypeResult, ResetMyPasswordResult,
' ObtainTokenStructureResult, SoftwareUpdaterConsoleGroupMembershipResult) share the same shape: a
' required Success flag, an optional Exception text, and, in three of them, a payload. That
' payload is a DatabaseType array, a TokenStructure, or a SoftwareUpdaterConsoleGroup of Boolean
' flags. Every class keeps unrecognised XML in ExtensionData, and every setter raises
' PropertyChanged only when the stored value actually changes. The Order values on the DataMember
' attributes fix the element sequence on the wire.
Namespace SoftwareUpdaterConsoleService

    ''' <summary>
    ''' Reply carrying a list of DatabaseType entries. Success is always sent, while Exception and
    ''' DatabaseTypes are written only when they are not Nothing.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.Runtime.Serialization.DataContractAttribute(Name:="DatabaseTypeResult", [Namespace]:="https://updater.example/")>
    Public Class DatabaseTypeResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Kept out of [Serializable] binary serialization by NonSerialized, so unknown XML
        ''' elements survive only through the DataContractSerializer round trip, not through a
        ''' formatter copy.
        ''' </summary>
        <System.NonSerializedAttribute()>
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' Has no OptionalField mark, unlike the two fields below, so a formatter stream lacking it
        ''' is not tolerated in the same way.
        ''' </summary>
        Private SuccessField As Boolean

        ''' <summary>
        ''' OptionalField lets formatter deserialization accept a stream in which this field is
        ''' absent, leaving it Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private ExceptionField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private DatabaseTypesField() As DatabaseType

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' DataContractSerializer stores elements it does not recognise here during reading and
        ''' writes them back when the object is serialized again, so newer reply fields are not lost
        ''' in a read-modify-write cycle.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' IsRequired with no Order places Success first, since members without an Order come
        ''' before ordered ones. A reply missing this element fails deserialization instead of
        ''' defaulting to False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
        Public Property Success() As Boolean
            Get
                Return Me.SuccessField
            End Get
            Set
                ' Value comparison for the Boolean: assigning the same value again raises no
                ' PropertyChanged. Example: False to False is silent, False to True raises
                ' "Success".
                If (Me.SuccessField.Equals(value) <> True) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property

        ''' <summary>
        ''' EmitDefaultValue False means a Nothing Exception produces no element at all. On reading,
        ''' an absent element leaves the property Nothing rather than an empty string.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)>
        Public Property Exception() As String
            Get
                Return Me.ExceptionField
            End Get
            Set
                ' Compares references, not text, so assigning a different String instance with
                ' identical characters still stores it and raises PropertyChanged.
                If (Object.ReferenceEquals(Me.ExceptionField, value) <> True) Then
                    Me.ExceptionField = value
                    Me.RaisePropertyChanged("Exception")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Order 2 puts this after Exception. Because Nothing is not emitted and the member is
        ''' optional, a reply without the element leaves this Nothing, not an empty array, so
        ''' readers must check for Nothing before iterating.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=2)>
        Public Property DatabaseTypes() As DatabaseType()
            Get
                Return Me.DatabaseTypesField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DatabaseTypesField, value) <> True) Then
                    Me.DatabaseTypesField = value
                    Me.RaisePropertyChanged("DatabaseTypes")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Shared by every setter above with the property name as literal text. Those strings must
        ''' match the property names exactly for bound listeners to react. RaiseEvent does nothing
        ''' when no handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' One entry of DatabaseTypeResult.DatabaseTypes. TypeID and IsNorleTraOneLicence are required
    ''' on the wire, and the three strings are optional.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.Runtime.Serialization.DataContractAttribute(Name:="DatabaseType", [Namespace]:="https://updater.example/")>
    Public Class DatabaseType
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' Integer with no OptionalField mark. An unset value is 0, and that 0 is still written
        ''' because EmitDefaultValue is left at its default.
        ''' </summary>
        Private TypeIDField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private DatabaseTypeMemberField As String

        Private IsNorleTraOneLicenceField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private AssociatedAnywhereTypeField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private AssociatedAnywhereSchoolTypeField As String

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' Required and without an Order, so it is the first element. A missing TypeID element
        ''' fails deserialization rather than silently becoming 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
        Public Property TypeID() As Integer
            Get
                Return Me.TypeIDField
            End Get
            Set
                ' Value equality for Integer: setting 5 when already 5 raises nothing, and setting
                ' 6 raises "TypeID".
                If (Me.TypeIDField.Equals(value) <> True) Then
                    Me.TypeIDField = value
                    Me.RaisePropertyChanged("TypeID")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The XML element is named DatabaseType while the property is DatabaseTypeMember. Renaming
        ''' the property is safe for the wire, but changing Name breaks the contract.
        ''' PropertyChanged still reports "DatabaseTypeMember".
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Name:="DatabaseType", EmitDefaultValue:=False, Order:=1)>
        Public Property DatabaseTypeMember() As String
            Get
                Return Me.DatabaseTypeMemberField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DatabaseTypeMemberField, value) <> True) Then
                    Me.DatabaseTypeMemberField = value
                    Me.RaisePropertyChanged("DatabaseTypeMember")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required at Order 2 with EmitDefaultValue left True, so False is written explicitly and
        ''' must be present when reading. Order 1 of DatabaseTypeMember sits before it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=2)>
        Public Property IsNorleTraOneLicence() As Boolean
            Get
                Return Me.IsNorleTraOneLicenceField
            End Get
            Set
                If (Me.IsNorleTraOneLicenceField.Equals(value) <> True) Then
                    Me.IsNorleTraOneLicenceField = value
                    Me.RaisePropertyChanged("IsNorleTraOneLicence")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Optional string at Order 3, omitted when Nothing. Its ReferenceEquals setter behaves
        ''' like DatabaseTypeMember's.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=3)>
        Public Property AssociatedAnywhereType() As String
            Get
                Return Me.AssociatedAnywhereTypeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AssociatedAnywhereTypeField, value) <> True) Then
                    Me.AssociatedAnywhereTypeField = value
                    Me.RaisePropertyChanged("AssociatedAnywhereType")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Last element (Order 4). It follows the same omit-when-Nothing rule as the other optional
        ''' strings.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=4)>
        Public Property AssociatedAnywhereSchoolType() As String
            Get
                Return Me.AssociatedAnywhereSchoolTypeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AssociatedAnywhereSchoolTypeField, value) <> True) Then
                    Me.AssociatedAnywhereSchoolTypeField = value
                    Me.RaisePropertyChanged("AssociatedAnywhereSchoolType")
                End If
            End Set
        End Property

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Reply with only the shared Success and Exception members and no payload, so Success alone
    ''' reports the outcome and Exception may carry text.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.Runtime.Serialization.DataContractAttribute(Name:="ResetMyPasswordResult", [Namespace]:="https://updater.example/")>
    Public Class ResetMyPasswordResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        Private SuccessField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private ExceptionField As String

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same round-trip store for unknown XML as in the other contracts, excluded from formatter
        ''' serialization by the field's NonSerialized mark.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' Required and unordered, so it is the first element. A reply without it fails
        ''' deserialization.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
        Public Property Success() As Boolean
            Get
                Return Me.SuccessField
            End Get
            Set
                If (Me.SuccessField.Equals(value) <> True) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Optional at Order 1, dropped from the XML when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)>
        Public Property Exception() As String
            Get
                Return Me.ExceptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ExceptionField, value) <> True) Then
                    Me.ExceptionField = value
                    Me.RaisePropertyChanged("Exception")
                End If
            End Set
        End Property

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Reply whose payload is a single TokenStructure rather than an array.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.Runtime.Serialization.DataContractAttribute(Name:="ObtainTokenStructureResult", [Namespace]:="https://updater.example/")>
    Public Class ObtainTokenStructureResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        Private SuccessField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private ExceptionField As String

        ''' <summary>
        ''' Has no OptionalField mark, so formatter deserialization expects it to be present, unlike
        ''' ExceptionField.
        ''' </summary>
        Private TokenStructureField As TokenStructure

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
        Public Property Success() As Boolean
            Get
                Return Me.SuccessField
            End Get
            Set
                If (Me.SuccessField.Equals(value) <> True) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)>
        Public Property Exception() As String
            Get
                Return Me.ExceptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ExceptionField, value) <> True) Then
                    Me.ExceptionField = value
                    Me.RaisePropertyChanged("Exception")
                End If
            End Set
        End Property

        ''' <summary>
        ''' IsRequired True together with EmitDefaultValue False means the serializer throws when
        ''' writing this object while TokenStructure is Nothing. Reading a reply without the element
        ''' also fails, so a successful read always yields a non-Nothing value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, EmitDefaultValue:=False, Order:=2)>
        Public Property TokenStructure() As TokenStructure
            Get
                Return Me.TokenStructureField
            End Get
            Set
                ' Reference comparison: reassigning the same TokenStructure instance is silent,
                ' even if its contents changed in between.
                If (Object.ReferenceEquals(Me.TokenStructureField, value) <> True) Then
                    Me.TokenStructureField = value
                    Me.RaisePropertyChanged("TokenStructure")
                End If
            End Set
        End Property

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Reply whose Groups payload is one SoftwareUpdaterConsoleGroup object of flags, not a
    ''' collection, despite the plural name.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.Runtime.Serialization.DataContractAttribute(Name:="SoftwareUpdaterConsoleGroupMembershipResult", [Namespace]:="https://updater.example/")>
    Public Class SoftwareUpdaterConsoleGroupMembershipResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        Private SuccessField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private ExceptionField As String

        ''' <summary>
        ''' Single object reference, not an array. Like TokenStructureField it has no OptionalField
        ''' mark.
        ''' </summary>
        Private GroupsField As SoftwareUpdaterConsoleGroup

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
        Public Property Success() As Boolean
            Get
                Return Me.SuccessField
            End Get
            Set
                If (Me.SuccessField.Equals(value) <> True) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)>
        Public Property Exception() As String
            Get
                Return Me.ExceptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ExceptionField, value) <> True) Then
                    Me.ExceptionField = value
                    Me.RaisePropertyChanged("Exception")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same required-but-not-emitted-when-Nothing pairing as TokenStructure: writing with
        ''' Groups Nothing throws, and a reply lacking the element cannot be read.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, EmitDefaultValue:=False, Order:=2)>
        Public Property Groups() As SoftwareUpdaterConsoleGroup
            Get
                Return Me.GroupsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.GroupsField, value) <> True) Then
                    Me.GroupsField = value
                    Me.RaisePropertyChanged("Groups")
                End If
            End Set
        End Property

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Set of five required Boolean flags. Each is always written, False included, and each must
    ''' appear in any reply that contains this object.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.Runtime.Serialization.DataContractAttribute(Name:="SoftwareUpdaterConsoleGroup", [Namespace]:="https://updater.example/")>
    Public Class SoftwareUpdaterConsoleGroup
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' A plain Boolean field, defaulting to False until set or deserialized.
        ''' </summary>
        Private NorleTraUpdaterField As Boolean

        Private NorletraUpdaterSupportField As Boolean

        Private NorleTraUpdaterOperationsField As Boolean

        Private NorleTraUpdaterAdministrationField As Boolean

        Private NorleTraUpdaterSupport_ViewMachineEncryptionField As Boolean

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' This member and NorletraUpdaterSupport carry no Order, so both come before the ordered
        ''' ones and are placed relative to each other by name.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
        Public Property NorleTraUpdater() As Boolean
            Get
                Return Me.NorleTraUpdaterField
            End Get
            Set
                If (Me.NorleTraUpdaterField.Equals(value) <> True) Then
                    Me.NorleTraUpdaterField = value
                    Me.RaisePropertyChanged("NorleTraUpdater")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The property name uses a lowercase "t" unlike its siblings. The element name, the field
        ''' and the PropertyChanged string all follow this spelling, so they must stay identical if
        ''' it is changed.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
        Public Property NorletraUpdaterSupport() As Boolean
            Get
                Return Me.NorletraUpdaterSupportField
            End Get
            Set
                If (Me.NorletraUpdaterSupportField.Equals(value) <> True) Then
                    Me.NorletraUpdaterSupportField = value
                    Me.RaisePropertyChanged("NorletraUpdaterSupport")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Order starts at 2 here with no member at 1. Only the relative order matters, so the gap
        ''' changes nothing on the wire.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=2)>
        Public Property NorleTraUpdaterOperations() As Boolean
            Get
                Return Me.NorleTraUpdaterOperationsField
            End Get
            Set
                If (Me.NorleTraUpdaterOperationsField.Equals(value) <> True) Then
                    Me.NorleTraUpdaterOperationsField = value
                    Me.RaisePropertyChanged("NorleTraUpdaterOperations")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=3)>
        Public Property NorleTraUpdaterAdministration() As Boolean
            Get
                Return Me.NorleTraUpdaterAdministrationField
            End Get
            Set
                If (Me.NorleTraUpdaterAdministrationField.Equals(value) <> True) Then
                    Me.NorleTraUpdaterAdministrationField = value
                    Me.RaisePropertyChanged("NorleTraUpdaterAdministration")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Last element (Order 4). Required like the rest, so an old reply without it fails
        ''' deserialization instead of reading as False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=4)>
        Public Property NorleTraUpdaterSupport_ViewMachineEncryption() As Boolean
            Get
                Return Me.NorleTraUpdaterSupport_ViewMachineEncryptionField
            End Get
            Set
                ' Value comparison as in the other Boolean setters: only a real True/False flip
                ' raises "NorleTraUpdaterSupport_ViewMachineEncryption".
                If (Me.NorleTraUpdaterSupport_ViewMachineEncryptionField.Equals(value) <> True) Then
                    Me.NorleTraUpdaterSupport_ViewMachineEncryptionField = value
                    Me.RaisePropertyChanged("NorleTraUpdaterSupport_ViewMachineEncryption")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Protected rather than Private, so a derived class can raise PropertyChanged for its own
        ''' members with the same sender and argument shape.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
