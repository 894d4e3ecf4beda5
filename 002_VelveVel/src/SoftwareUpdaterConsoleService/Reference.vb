' Defines four data contracts that carry licence data as XML through DataContractSerializer,
' nested from the top down: GetNorletraLicenceDashboardResult holds a success flag, an optional
' error text and a ConvertDatatableToLicencingStructureResult. That result holds an array of
' AnywhereLicenceInfo entries, each pairing an integer ID with one LicenceInfo made of per-feature
' flags, expiry dates and counts. On read, the serializer builds the outer object first and fills
' each nested object in turn, matching elements by the shared contract namespace, the contract
' names and the member order. All four classes keep unknown incoming elements in ExtensionData, so
' a read-modify-write round trip does not drop them. Every property setter except ExtensionData
' stores a value only when it differs and then raises PropertyChanged, so listeners get one
' notification per real change.
Option Strict On
Option Explicit On


Namespace SoftwareUpdaterConsoleService

    ''' <summary>
    ''' The contract Name and Namespace, not the VB class name, are what the serializer matches on
    ''' the wire, so changing either string stops incoming XML from binding to this class.
    ''' SerializableAttribute also allows field-based binary serialization.
    ''' DebuggerStepThroughAttribute makes the debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.Runtime.Serialization.DataContractAttribute(Name:="GetNorletraLicenceDashboardResult", [Namespace]:="https://updater.licensing-service.example/"),
     System.SerializableAttribute()>
    Public Class GetNorletraLicenceDashboardResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Marked NonSerialized so that field-based binary serialization skips the bag of unknown
        ''' XML elements. The bag is only meaningful to DataContractSerializer, which reaches it
        ''' through the ExtensionData property instead.
        ''' </summary>
        <System.NonSerializedAttribute()>
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' A Boolean defaults to False, so a freshly constructed instance reports failure until
        ''' Success is set. Because Success uses the default EmitDefaultValue, that False is still
        ''' written out.
        ''' </summary>
        Private SuccessField As Boolean

        ''' <summary>
        ''' OptionalField lets field-based binary deserialization accept a stream that has no value
        ''' for this field and leave it as Nothing. This attribute has no effect on the
        ''' DataContractSerializer rules, which come from the DataMember settings on the property.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private ExceptionField As String

        ''' <summary>
        ''' Holds the nested payload. Whether it may be Nothing at write time depends on the rules
        ''' on the Result property, not on this field.
        ''' </summary>
        Private ResultField As VelveVel.SoftwareUpdaterConsoleService.ConvertDatatableToLicencingStructureResult

        ''' <summary>
        ''' IExtensibleDataObject requires this property. On read, the serializer puts any elements
        ''' that match no data member here, and on write it emits them again, so a newer sender's
        ''' extra fields pass through unchanged. The setter deliberately neither compares nor raises
        ''' PropertyChanged. BrowsableAttribute(False) hides the property from property grids.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(False)>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' IsRequired means a reply without a Success element fails deserialization with a
        ''' SerializationException instead of quietly reading False. It has no Order value, so it is
        ''' written before the ordered members Exception (1) and Result (2).
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
        Public Property Success() As Boolean
            Get
                Return Me.SuccessField
            End Get
            Set(value As Boolean)
                ' For value types, Equals compares content. Assigning True twice therefore raises
                ' PropertyChanged only on the first assignment.
                If (Me.SuccessField.Equals(value) <> True) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property

        ''' <summary>
        ''' EmitDefaultValue False means a Nothing error text is left out of the XML entirely, and a
        ''' missing element reads back as Nothing. An empty string is not the default, so it is
        ''' written as an empty element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)>
        Public Property Exception() As String
            Get
                Return Me.ExceptionField
            End Get
            Set(value As String)
                ' Strings are compared by reference here, not by text. Two separately built
                ' strings that both hold "timeout" count as different, so the assignment goes
                ' through and PropertyChanged fires again. The same string instance assigned twice
                ' fires it only once.
                If (Object.ReferenceEquals(Me.ExceptionField, value) <> True) Then
                    Me.ExceptionField = value
                    Me.RaisePropertyChanged("Exception")
                End If
            End Set
        End Property

        ''' <summary>
        ''' IsRequired together with EmitDefaultValue False means the serializer will neither skip
        ''' nor write a Nothing Result. Writing an instance whose Result is Nothing raises a
        ''' SerializationException, and reading XML without a Result element also fails, whatever
        ''' Success holds.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, EmitDefaultValue:=False, Order:=2)>
        Public Property Result() As VelveVel.SoftwareUpdaterConsoleService.ConvertDatatableToLicencingStructureResult
            Get
                Return Me.ResultField
            End Get
            Set(value As VelveVel.SoftwareUpdaterConsoleService.ConvertDatatableToLicencingStructureResult)
                ' Compared by object identity, so replacing Result with a different instance
                ' always notifies, even if its contents match the old one. Edits made inside the
                ' existing Result raise only that object's own PropertyChanged, never this one.
                If (Object.ReferenceEquals(Me.ResultField, value) <> True) Then
                    Me.ResultField = value
                    Me.RaisePropertyChanged("Result")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The INotifyPropertyChanged event. Its argument carries the property name passed to
        ''' RaisePropertyChanged, which must match the property name exactly for bindings to
        ''' refresh.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so that subclasses can signal changes under the same names. VB's RaiseEvent
        ''' does nothing when no handler is attached, so the setters can call it without checking
        ''' for listeners.
        ''' </summary>
        Protected Sub RaisePropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Carries the same Success and Exception pair as the outer result, plus the array of
    ''' per-client licences. A caller can therefore see success at the outer level and a failure
    ''' reported here, or the other way round, because the two flags are stored independently.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.Runtime.Serialization.DataContractAttribute(Name:="ConvertDatatableToLicencingStructureResult", [Namespace]:="https://updater.licensing-service.example/"),
     System.SerializableAttribute()>
    Public Class ConvertDatatableToLicencingStructureResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        Private SuccessField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private ExceptionField As String

        ''' <summary>
        ''' OptionalField only governs field-based binary deserialization, where a missing array is
        ''' left as Nothing. As with the other nullable members, callers must handle Nothing before
        ''' they iterate.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private AnywhereClientsField() As VelveVel.SoftwareUpdaterConsoleService.AnywhereLicenceInfo

        <Global.System.ComponentModel.BrowsableAttribute(False)>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
        Public Property Success() As Boolean
            Get
                Return Me.SuccessField
            End Get
            Set(value As Boolean)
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
            Set(value As String)
                If (Object.ReferenceEquals(Me.ExceptionField, value) <> True) Then
                    Me.ExceptionField = value
                    Me.RaisePropertyChanged("Exception")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Not required and not emitted when Nothing, so a reply may omit the element and the
        ''' property then reads back as Nothing rather than as an empty array. A non-Nothing array
        ''' with zero items is written as an empty element and reads back with Length 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=2)>
        Public Property AnywhereClients() As VelveVel.SoftwareUpdaterConsoleService.AnywhereLicenceInfo()
            Get
                Return Me.AnywhereClientsField
            End Get
            Set(value As VelveVel.SoftwareUpdaterConsoleService.AnywhereLicenceInfo())
                ' The array is compared by reference, so only assigning a different array raises
                ' PropertyChanged. Replacing an element inside the current array, for example
                ' AnywhereClients(0) = other, raises nothing.
                If (Object.ReferenceEquals(Me.AnywhereClientsField, value) <> True) Then
                    Me.AnywhereClientsField = value
                    Me.RaisePropertyChanged("AnywhereClients")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Links one integer identifier to one LicenceInfo. Both members carry IsRequired, so an
    ''' element with either one missing fails deserialization of the whole reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.Runtime.Serialization.DataContractAttribute(Name:="AnywhereLicenceInfo", [Namespace]:="https://updater.licensing-service.example/"),
     System.SerializableAttribute()>
    Public Class AnywhereLicenceInfo
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' An Integer defaults to 0, and unlike the reference members it is always written, so an
        ''' unset ID is sent as 0 rather than left out.
        ''' </summary>
        Private AnywhereIDField As Integer

        Private LicenceInfoField As VelveVel.SoftwareUpdaterConsoleService.LicenceInfo

        <Global.System.ComponentModel.BrowsableAttribute(False)>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' Required on read, and written even when it is 0, because EmitDefaultValue keeps its
        ''' default of True for this member.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
        Public Property AnywhereID() As Integer
            Get
                Return Me.AnywhereIDField
            End Get
            Set(value As Integer)
                If (Me.AnywhereIDField.Equals(value) <> True) Then
                    Me.AnywhereIDField = value
                    Me.RaisePropertyChanged("AnywhereID")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Required on read and never written when Nothing, so serializing an AnywhereLicenceInfo
        ''' whose LicenceInfo is still Nothing raises a SerializationException. Any entry placed in
        ''' AnywhereClients needs a LicenceInfo assigned first.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, EmitDefaultValue:=False)>
        Public Property LicenceInfo() As VelveVel.SoftwareUpdaterConsoleService.LicenceInfo
            Get
                Return Me.LicenceInfoField
            End Get
            Set(value As VelveVel.SoftwareUpdaterConsoleService.LicenceInfo)
                If (Object.ReferenceEquals(Me.LicenceInfoField, value) <> True) Then
                    Me.LicenceInfoField = value
                    Me.RaisePropertyChanged("LicenceInfo")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Holds one licence state as repeated groups: a Has flag for each feature, followed by either
    ''' an expiry Date or an Integer count. No setter links a flag to its partner, so a False flag
    ''' with a future date, or a True flag with a count of 0, is stored exactly as it arrives. Every
    ''' data member is IsRequired, so a reply missing any one of them fails to deserialize.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.Runtime.Serialization.DataContractAttribute(Name:="LicenceInfo", [Namespace]:="https://updater.licensing-service.example/"),
     System.SerializableAttribute()>
    Public Class LicenceInfo
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' Each Date field defaults to Date.MinValue and each Integer field to 0. A new LicenceInfo
        ''' therefore sends those values unless they are assigned, because none of these members
        ''' sets EmitDefaultValue False.
        ''' </summary>
        Private HasMaintenanceLicenceField As Boolean

        Private MaintenanceLicenceExpiresField As Date

        Private HasAnywhereLicenceField As Boolean

        Private AnywhereLicenceExpiresField As Date

        Private HasMISWriteLicenceField As Boolean

        Private MISWriteLicenceExpiresField As Date

        Private HasMISReadLicenceField As Boolean

        Private MISReadLicenceExpiresField As Date

        Private HasNorletraCoreLicenceField As Boolean

        Private NumberOfNorletraCoreLicencesField As Integer

        Private HasQuickScanLicenceField As Boolean

        Private NumberOfQuickScanLicencesField As Integer

        Private HasNorleTraOneLicenceField As Boolean

        Private NorleTraOneLicenceExpiresField As Date

        Private HasClassMarkLicenceField As Boolean

        Private ClassMarkLicenceExpiresField As Date

        Private HasBiometricReaderLicenceField As Boolean

        Private NumberOfBiometricLicencesField As Integer

        Private HasNorleTraCentralClientLicenceField As Boolean

        Private NorleTraCentralClientLicenceExpiresField As Date

        Private HasNorleTraCentralServerLicenceField As Boolean

        Private NorleTraCentralServerLicenceExpiresField As Date

        Private HasNorleTraRoomBookingLicenceField As Boolean

        Private NorleTraRoomBookingLicenceExpiresField As Date

        Private HasNorleTraSchoolAuditLicenceField As Boolean

        Private NorleTraSchoolAuditLicenceExpiresField As Date

        Private HasNorleTraScannerLicenceField As Boolean

        Private NumberOfScannerLicencesField As Integer

        Private HasNorleTraLanguagePacksField As Boolean

        Private NumberOfLanguagePacksField As Integer

        <Global.System.ComponentModel.BrowsableAttribute(False)>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' Neither this member nor MaintenanceLicenceExpires has an Order value, so both are
        ''' written first, sorted by name: HasMaintenanceLicence, then MaintenanceLicenceExpires. A
        ''' new member added without an Order, such as one named AnyFlag, would sort ahead of both
        ''' and shift the element sequence that the receiver expects.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
        Public Property HasMaintenanceLicence() As Boolean
            Get
                Return Me.HasMaintenanceLicenceField
            End Get
            Set(value As Boolean)
                If (Me.HasMaintenanceLicenceField.Equals(value) <> True) Then
                    Me.HasMaintenanceLicenceField = value
                    Me.RaisePropertyChanged("HasMaintenanceLicence")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
        Public Property MaintenanceLicenceExpires() As Date
            Get
                Return Me.MaintenanceLicenceExpiresField
            End Get
            Set(value As Date)
                ' Date.Equals compares only ticks and ignores Kind. Assigning the same instant
                ' marked as Utc after one marked as Local therefore counts as unchanged: the
                ' stored Kind stays the old one and no event fires.
                If (Me.MaintenanceLicenceExpiresField.Equals(value) <> True) Then
                    Me.MaintenanceLicenceExpiresField = value
                    Me.RaisePropertyChanged("MaintenanceLicenceExpires")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The explicit numbering starts here at 2 and rises by one per member up to 29. It places
        ''' every ordered member after the two unordered maintenance members, and keeps each flag
        ''' directly ahead of its date or count on the wire.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=2)>
        Public Property HasAnywhereLicence() As Boolean
            Get
                Return Me.HasAnywhereLicenceField
            End Get
            Set(value As Boolean)
                If (Me.HasAnywhereLicenceField.Equals(value) <> True) Then
                    Me.HasAnywhereLicenceField = value
                    Me.RaisePropertyChanged("HasAnywhereLicence")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=3)>
        Public Property AnywhereLicenceExpires() As Date
            Get
                Return Me.AnywhereLicenceExpiresField
            End Get
            Set(value As Date)
                If (Me.AnywhereLicenceExpiresField.Equals(value) <> True) Then
                    Me.AnywhereLicenceExpiresField = value
                    Me.RaisePropertyChanged("AnywhereLicenceExpires")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=4)>
        Public Property HasMISWriteLicence() As Boolean
            Get
                Return Me.HasMISWriteLicenceField
            End Get
            Set(value As Boolean)
                If (Me.HasMISWriteLicenceField.Equals(value) <> True) Then
                    Me.HasMISWriteLicenceField = value
                    Me.RaisePropertyChanged("HasMISWriteLicence")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=5)>
        Public Property MISWriteLicenceExpires() As Date
            Get
                Return Me.MISWriteLicenceExpiresField
            End Get
            Set(value As Date)
                If (Me.MISWriteLicenceExpiresField.Equals(value) <> True) Then
                    Me.MISWriteLicenceExpiresField = value
                    Me.RaisePropertyChanged("MISWriteLicenceExpires")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=6)>
        Public Property HasMISReadLicence() As Boolean
            Get
                Return Me.HasMISReadLicenceField
            End Get
            Set(value As Boolean)
                If (Me.HasMISReadLicenceField.Equals(value) <> True) Then
                    Me.HasMISReadLicenceField = value
                    Me.RaisePropertyChanged("HasMISReadLicence")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=7)>
        Public Property MISReadLicenceExpires() As Date
            Get
                Return Me.MISReadLicenceExpiresField
            End Get
            Set(value As Date)
                If (Me.MISReadLicenceExpiresField.Equals(value) <> True) Then
                    Me.MISReadLicenceExpiresField = value
                    Me.RaisePropertyChanged("MISReadLicenceExpires")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=8)>
        Public Property HasNorletraCoreLicence() As Boolean
            Get
                Return Me.HasNorletraCoreLicenceField
            End Get
            Set(value As Boolean)
                If (Me.HasNorletraCoreLicenceField.Equals(value) <> True) Then
                    Me.HasNorletraCoreLicenceField = value
                    Me.RaisePropertyChanged("HasNorletraCoreLicence")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The seat count is stored as sent. This setter applies no range check and does not
        ''' compare it with HasNorletraCoreLicence.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=9)>
        Public Property NumberOfNorletraCoreLicences() As Integer
            Get
                Return Me.NumberOfNorletraCoreLicencesField
            End Get
            Set(value As Integer)
                If (Me.NumberOfNorletraCoreLicencesField.Equals(value) <> True) Then
                    Me.NumberOfNorletraCoreLicencesField = value
                    Me.RaisePropertyChanged("NumberOfNorletraCoreLicences")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=10)>
        Public Property HasQuickScanLicence() As Boolean
            Get
                Return Me.HasQuickScanLicenceField
            End Get
            Set(value As Boolean)
                If (Me.HasQuickScanLicenceField.Equals(value) <> True) Then
                    Me.HasQuickScanLicenceField = value
                    Me.RaisePropertyChanged("HasQuickScanLicence")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Like the other counts, this Integer is stored exactly as received. Negative values and
        ''' values that conflict with HasQuickScanLicence pass through unchanged.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=11)>
        Public Property NumberOfQuickScanLicences() As Integer
            Get
                Return Me.NumberOfQuickScanLicencesField
            End Get
            Set(value As Integer)
                If (Me.NumberOfQuickScanLicencesField.Equals(value) <> True) Then
                    Me.NumberOfQuickScanLicencesField = value
                    Me.RaisePropertyChanged("NumberOfQuickScanLicences")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=12)>
        Public Property HasNorleTraOneLicence() As Boolean
            Get
                Return Me.HasNorleTraOneLicenceField
            End Get
            Set(value As Boolean)
                If (Me.HasNorleTraOneLicenceField.Equals(value) <> True) Then
                    Me.HasNorleTraOneLicenceField = value
                    Me.RaisePropertyChanged("HasNorleTraOneLicence")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=13)>
        Public Property NorleTraOneLicenceExpires() As Date
            Get
                Return Me.NorleTraOneLicenceExpiresField
            End Get
            Set(value As Date)
                ' The same ticks-only Date comparison applies to every expiry setter, so only a
                ' change in the instant itself, not in Kind, raises PropertyChanged.
                If (Me.NorleTraOneLicenceExpiresField.Equals(value) <> True) Then
                    Me.NorleTraOneLicenceExpiresField = value
                    Me.RaisePropertyChanged("NorleTraOneLicenceExpires")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=14)>
        Public Property HasClassMarkLicence() As Boolean
            Get
                Return Me.HasClassMarkLicenceField
            End Get
            Set(value As Boolean)
                If (Me.HasClassMarkLicenceField.Equals(value) <> True) Then
                    Me.HasClassMarkLicenceField = value
                    Me.RaisePropertyChanged("HasClassMarkLicence")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=15)>
        Public Property ClassMarkLicenceExpires() As Date
            Get
                Return Me.ClassMarkLicenceExpiresField
            End Get
            Set(value As Date)
                If (Me.ClassMarkLicenceExpiresField.Equals(value) <> True) Then
                    Me.ClassMarkLicenceExpiresField = value
                    Me.RaisePropertyChanged("ClassMarkLicenceExpires")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=16)>
        Public Property HasBiometricReaderLicence() As Boolean
            Get
                Return Me.HasBiometricReaderLicenceField
            End Get
            Set(value As Boolean)
                If (Me.HasBiometricReaderLicenceField.Equals(value) <> True) Then
                    Me.HasBiometricReaderLicenceField = value
                    Me.RaisePropertyChanged("HasBiometricReaderLicence")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=17)>
        Public Property NumberOfBiometricLicences() As Integer
            Get
                Return Me.NumberOfBiometricLicencesField
            End Get
            Set(value As Integer)
                If (Me.NumberOfBiometricLicencesField.Equals(value) <> True) Then
                    Me.NumberOfBiometricLicencesField = value
                    Me.RaisePropertyChanged("NumberOfBiometricLicences")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=18)>
        Public Property HasNorleTraCentralClientLicence() As Boolean
            Get
                Return Me.HasNorleTraCentralClientLicenceField
            End Get
            Set(value As Boolean)
                If (Me.HasNorleTraCentralClientLicenceField.Equals(value) <> True) Then
                    Me.HasNorleTraCentralClientLicenceField = value
                    Me.RaisePropertyChanged("HasNorleTraCentralClientLicence")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=19)>
        Public Property NorleTraCentralClientLicenceExpires() As Date
            Get
                Return Me.NorleTraCentralClientLicenceExpiresField
            End Get
            Set(value As Date)
                If (Me.NorleTraCentralClientLicenceExpiresField.Equals(value) <> True) Then
                    Me.NorleTraCentralClientLicenceExpiresField = value
                    Me.RaisePropertyChanged("NorleTraCentralClientLicenceExpires")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=20)>
        Public Property HasNorleTraCentralServerLicence() As Boolean
            Get
                Return Me.HasNorleTraCentralServerLicenceField
            End Get
            Set(value As Boolean)
                If (Me.HasNorleTraCentralServerLicenceField.Equals(value) <> True) Then
                    Me.HasNorleTraCentralServerLicenceField = value
                    Me.RaisePropertyChanged("HasNorleTraCentralServerLicence")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=21)>
        Public Property NorleTraCentralServerLicenceExpires() As Date
            Get
                Return Me.NorleTraCentralServerLicenceExpiresField
            End Get
            Set(value As Date)
                If (Me.NorleTraCentralServerLicenceExpiresField.Equals(value) <> True) Then
                    Me.NorleTraCentralServerLicenceExpiresField = value
                    Me.RaisePropertyChanged("NorleTraCentralServerLicenceExpires")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=22)>
        Public Property HasNorleTraRoomBookingLicence() As Boolean
            Get
                Return Me.HasNorleTraRoomBookingLicenceField
            End Get
            Set(value As Boolean)
                If (Me.HasNorleTraRoomBookingLicenceField.Equals(value) <> True) Then
                    Me.HasNorleTraRoomBookingLicenceField = value
                    Me.RaisePropertyChanged("HasNorleTraRoomBookingLicence")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=23)>
        Public Property NorleTraRoomBookingLicenceExpires() As Date
            Get
                Return Me.NorleTraRoomBookingLicenceExpiresField
            End Get
            Set(value As Date)
                If (Me.NorleTraRoomBookingLicenceExpiresField.Equals(value) <> True) Then
                    Me.NorleTraRoomBookingLicenceExpiresField = value
                    Me.RaisePropertyChanged("NorleTraRoomBookingLicenceExpires")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=24)>
        Public Property HasNorleTraSchoolAuditLicence() As Boolean
            Get
                Return Me.HasNorleTraSchoolAuditLicenceField
            End Get
            Set(value As Boolean)
                If (Me.HasNorleTraSchoolAuditLicenceField.Equals(value) <> True) Then
                    Me.HasNorleTraSchoolAuditLicenceField = value
                    Me.RaisePropertyChanged("HasNorleTraSchoolAuditLicence")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=25)>
        Public Property NorleTraSchoolAuditLicenceExpires() As Date
            Get
                Return Me.NorleTraSchoolAuditLicenceExpiresField
            End Get
            Set(value As Date)
                If (Me.NorleTraSchoolAuditLicenceExpiresField.Equals(value) <> True) Then
                    Me.NorleTraSchoolAuditLicenceExpiresField = value
                    Me.RaisePropertyChanged("NorleTraSchoolAuditLicenceExpires")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=26)>
        Public Property HasNorleTraScannerLicence() As Boolean
            Get
                Return Me.HasNorleTraScannerLicenceField
            End Get
            Set(value As Boolean)
                If (Me.HasNorleTraScannerLicenceField.Equals(value) <> True) Then
                    Me.HasNorleTraScannerLicenceField = value
                    Me.RaisePropertyChanged("HasNorleTraScannerLicence")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Order 27 keeps the scanner count right after its HasNorleTraScannerLicence flag (Order
        ''' 26). Swapping the two Order values would reverse the element order that a strict
        ''' receiver expects.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=27)>
        Public Property NumberOfScannerLicences() As Integer
            Get
                Return Me.NumberOfScannerLicencesField
            End Get
            Set(value As Integer)
                If (Me.NumberOfScannerLicencesField.Equals(value) <> True) Then
                    Me.NumberOfScannerLicencesField = value
                    Me.RaisePropertyChanged("NumberOfScannerLicences")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=28)>
        Public Property HasNorleTraLanguagePacks() As Boolean
            Get
                Return Me.HasNorleTraLanguagePacksField
            End Get
            Set(value As Boolean)
                If (Me.HasNorleTraLanguagePacksField.Equals(value) <> True) Then
                    Me.HasNorleTraLanguagePacksField = value
                    Me.RaisePropertyChanged("HasNorleTraLanguagePacks")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Highest Order in the class, so this element is written last. A member added after it
        ''' needs an Order above 29 to stay at the end.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=29)>
        Public Property NumberOfLanguagePacks() As Integer
            Get
                Return Me.NumberOfLanguagePacksField
            End Get
            Set(value As Integer)
                If (Me.NumberOfLanguagePacksField.Equals(value) <> True) Then
                    Me.NumberOfLanguagePacksField = value
                    Me.RaisePropertyChanged("NumberOfLanguagePacks")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Each of the four classes declares its own event and raise method instead of sharing a
        ''' base type. A change to the notification pattern has to be made in all four classes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raised with Me as the sender, so a handler attached to several LicenceInfo objects can
        ''' tell which one changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
