' Defines three data contracts for exchanges with a remote service: a report result holding a
' success flag, optional error text and an array of per-machine preparation records; the
' preparation record itself; and a wide machine description that also holds an array of
' DiskInformation. Each class keeps every value in a private field behind a property whose setter
' writes and raises PropertyChanged only when the incoming value differs from the stored one, so a
' bound view sees one notification per real change. The DataContract and DataMember attributes fix
' the XML names, namespace, element order and which elements must be present. ExtensionData keeps
' elements a class does not know, so they survive a read-then-write round trip. Serializable and
' OptionalField add binary formatter support, which skips the extension data field.
Option Strict On
Option Explicit On


Namespace SoftwareUpdaterConsoleService
    
    ''' <summary>
    ''' The Name and Namespace values, not the VB class name, set the XML names the serializer reads
    ''' and writes, so renaming the class leaves the wire format alone while editing these strings
    ''' changes it for both sides of the exchange.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="V3ToV4PreparationReportResult", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Public Class V3ToV4PreparationReportResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps this out of binary serialization; only the data contract serializer
        ''' fills it, through the ExtensionData property.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Backs the required Success member and, unlike the two fields below, carries no
        ''' OptionalField mark; before any assignment it holds False.
        ''' </summary>
        Private SuccessField As Boolean
        
        ''' <summary>
        ''' OptionalField lets a binary stream that lacks this field still load, leaving the field
        ''' Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' Holds whatever array the caller assigns; the setter stores that reference as is and
        ''' makes no copy.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private lstPreparationInformationField() As V3ToV4PreparationInformation
        
        ''' <summary>
        ''' Browsable(false) hides this member from property grids. While reading, the serializer
        ''' stores elements it has no member for in this object and writes them out again on the
        ''' next write, so extra members from a newer sender are not lost.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                ' Stores the object with no comparison and no PropertyChanged event, unlike the
                ' other setters in the class.
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsRequired means reading XML with no Success element throws a SerializationException
        ''' instead of defaulting to False. With no Order it is written before Exception (Order 1)
        ''' and lstPreparationInformation (Order 2).
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Success() As Boolean
            Get
                Return Me.SuccessField
            End Get
            Set
                ' Boolean.Equals makes a repeated assignment silent: setting True while the field
                ' is already True skips both the write and the event.
                If (Me.SuccessField.Equals(value) <> true) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' EmitDefaultValue:=false leaves the element out when the text is Nothing; an empty string
        ''' is not Nothing and is still written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property [Exception]() As String
            Get
                Return Me.ExceptionField
            End Get
            Set
                ' ReferenceEquals compares instances, not text: a different String object with the
                ' same characters counts as a change and raises the event, while assigning Nothing
                ' over Nothing does not.
                If (Object.ReferenceEquals(Me.ExceptionField, value) <> true) Then
                    Me.ExceptionField = value
                    Me.RaisePropertyChanged("Exception")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Written as one element with a child per item. When the property is Nothing,
        ''' EmitDefaultValue:=false drops the element, and a reader then gets Nothing rather than an
        ''' empty array.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property lstPreparationInformation() As V3ToV4PreparationInformation()
            Get
                Return Me.lstPreparationInformationField
            End Get
            Set
                ' Only a different array instance is noticed; changing an item inside the current
                ' array, or assigning the same array back after editing it, raises no event.
                If (Object.ReferenceEquals(Me.lstPreparationInformationField, value) <> true) Then
                    Me.lstPreparationInformationField = value
                    Me.RaisePropertyChanged("lstPreparationInformation")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers are optional; RaiseEvent with no subscribers does nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so a derived class can announce its own changes. Each setter passes its
        ''' property name as a string literal, so renaming a property also needs that literal
        ''' changed, or listeners that match on the name stop seeing it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Elements are written as BeaconDateTime, MachineName, ExternalIPAddress, ProcessFinalised,
    ''' NorleTraAnywhereID. The first two have no Order value, so they come first and sort
    ''' alphabetically. The rest follow by Order. The gap at Order 1 has no effect because only
    ''' relative order counts.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="V3ToV4PreparationInformation", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Public Class V3ToV4PreparationInformation
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same role as in the result class: left out of binary serialization and filled only by
        ''' the data contract serializer.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Before any assignment this holds Date.MinValue, and because the member is required that
        ''' value is written rather than skipped.
        ''' </summary>
        Private BeaconDateTimeField As Date
        
        ''' <summary>
        ''' OptionalField here and on ExternalIPAddressField lets binary streams without them load
        ''' with the fields left Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MachineNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExternalIPAddressField As String
        
        Private ProcessFinalisedField As Boolean
        
        ''' <summary>
        ''' Defaults to 0; being required, a 0 is still written and not omitted.
        ''' </summary>
        Private NorleTraAnywhereIDField As Integer
        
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
        ''' Date.Equals compares ticks only and ignores Kind, so assigning a value with the same
        ''' ticks but a different Kind raises no event and the field keeps its old Kind.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property BeaconDateTime() As Date
            Get
                Return Me.BeaconDateTimeField
            End Get
            Set
                If (Me.BeaconDateTimeField.Equals(value) <> true) Then
                    Me.BeaconDateTimeField = value
                    Me.RaisePropertyChanged("BeaconDateTime")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Dropped from the XML when Nothing because EmitDefaultValue is false; present and first
        ''' after BeaconDateTime otherwise.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property MachineName() As String
            Get
                Return Me.MachineNameField
            End Get
            Set
                ' Reference comparison, so an equal string held in a different instance still
                ' raises the event.
                If (Object.ReferenceEquals(Me.MachineNameField, value) <> true) Then
                    Me.MachineNameField = value
                    Me.RaisePropertyChanged("MachineName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 with no member at Order 1 in this class; the element is dropped when the text is
        ''' Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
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
        
        ''' <summary>
        ''' Required, so False is written explicitly, and a missing element on read throws a
        ''' SerializationException.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=3)>  _
        Public Property ProcessFinalised() As Boolean
            Get
                Return Me.ProcessFinalisedField
            End Get
            Set
                If (Me.ProcessFinalisedField.Equals(value) <> true) Then
                    Me.ProcessFinalisedField = value
                    Me.RaisePropertyChanged("ProcessFinalised")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Compared with Integer.Equals: setting 0 on a fresh instance, whose field is already 0,
        ''' raises no event.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=4)>  _
        Public Property NorleTraAnywhereID() As Integer
            Get
                Return Me.NorleTraAnywhereIDField
            End Get
            Set
                If (Me.NorleTraAnywhereIDField.Equals(value) <> true) Then
                    Me.NorleTraAnywhereIDField = value
                    Me.RaisePropertyChanged("NorleTraAnywhereID")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each call builds a new PropertyChangedEventArgs carrying only the name given by the
            ' setter.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' MachineName has no Order and every other member has Order 1 through 28, so MachineName is
    ''' written first when present and the rest follow by number. DisksInformation links this
    ''' contract to DiskInformation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="MachineInformation", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Public Class MachineInformation
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MachineNameField As String
        
        Private AnywhereIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MachineManufacturerField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UniqueIdentifierField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UniqueIdentifierTypeField As String
        
        ''' <summary>
        ''' Nullable with IsRequired on its property: the element must appear when reading, but it
        ''' may carry a nil value, which reads back as Nothing.
        ''' </summary>
        Private DateOfInstallField As Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MachineModelField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TeamViewerIDField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TeamViewerPasswordField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExternalIPAddressField As String
        
        ''' <summary>
        ''' Latitude and longitude default to 0 and, as required members, are written even when
        ''' unset, so the XML alone cannot tell an unset location from 0,0.
        ''' </summary>
        Private LocationLatField As Double
        
        Private LocationLngField As Double
        
        Private ExternalIPLatField As Double
        
        Private ExternalIPLngField As Double
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Gen4BarcodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DatabaseNameField As String
        
        ''' <summary>
        ''' The three sizes default to 0 and are set independently; nothing here derives
        ''' DatabaseTotalSize from the other two or checks that they agree.
        ''' </summary>
        Private DatabaseLogSizeField As Decimal
        
        Private DatabaseDataSizeField As Decimal
        
        Private DatabaseTotalSizeField As Decimal
        
        ''' <summary>
        ''' Nullable, so a size that was never obtained is written as a nil element and reads back
        ''' as Nothing.
        ''' </summary>
        Private DatabaseSizeLastObtainedField As Nullable(Of Date)
        
        Private DataStoreNotActiveField As Boolean
        
        Private LastTokenObtainedField As Nullable(Of Date)
        
        Private AutomaticUpdatesEnabledField As Boolean
        
        ''' <summary>
        ''' Unlike DatabaseSizeLastObtained and LastTokenObtained this timestamp is not nullable, so
        ''' an unset value goes out as Date.MinValue rather than nil.
        ''' </summary>
        Private AutomaticUpdatesStateLastObtainedField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MacAddressInformationField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NorletraConsolePasswordField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DatabaseEncKeyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LastKnownIPAddressesField As String
        
        ''' <summary>
        ''' Array reference stored as assigned, with no copy; per-item content comes from
        ''' DiskInformation.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DisksInformationField() As DiskInformation
        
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
        ''' When Nothing, this element is absent and AnywhereID becomes the first element written.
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
        
        ''' <summary>
        ''' Required Integer at Order 1, written even when 0; a missing element on read throws.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=1)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property MachineManufacturer() As String
            Get
                Return Me.MachineManufacturerField
            End Get
            Set
                ' String setters in this class compare references, so only a different instance,
                ' or a change to or from Nothing, raises the event.
                If (Object.ReferenceEquals(Me.MachineManufacturerField, value) <> true) Then
                    Me.MachineManufacturerField = value
                    Me.RaisePropertyChanged("MachineManufacturer")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property UniqueIdentifier() As String
            Get
                Return Me.UniqueIdentifierField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UniqueIdentifierField, value) <> true) Then
                    Me.UniqueIdentifierField = value
                    Me.RaisePropertyChanged("UniqueIdentifier")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Property UniqueIdentifierType() As String
            Get
                Return Me.UniqueIdentifierTypeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UniqueIdentifierTypeField, value) <> true) Then
                    Me.UniqueIdentifierTypeField = value
                    Me.RaisePropertyChanged("UniqueIdentifierType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=5)>  _
        Public Property DateOfInstall() As Nullable(Of Date)
            Get
                Return Me.DateOfInstallField
            End Get
            Set
                ' Nullable(Of Date).Equals treats two Nothing values as equal and raises nothing;
                ' Nothing against a date, or two dates with different ticks, counts as a change.
                If (Me.DateOfInstallField.Equals(value) <> true) Then
                    Me.DateOfInstallField = value
                    Me.RaisePropertyChanged("DateOfInstall")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public Property MachineModel() As String
            Get
                Return Me.MachineModelField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MachineModelField, value) <> true) Then
                    Me.MachineModelField = value
                    Me.RaisePropertyChanged("MachineModel")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public Property TeamViewerID() As String
            Get
                Return Me.TeamViewerIDField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TeamViewerIDField, value) <> true) Then
                    Me.TeamViewerIDField = value
                    Me.RaisePropertyChanged("TeamViewerID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public Property TeamViewerPassword() As String
            Get
                Return Me.TeamViewerPasswordField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TeamViewerPasswordField, value) <> true) Then
                    Me.TeamViewerPasswordField = value
                    Me.RaisePropertyChanged("TeamViewerPassword")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=10)>  _
        Public Property LocationLat() As Double
            Get
                Return Me.LocationLatField
            End Get
            Set
                ' Double.Equals, unlike the = operator, treats NaN as equal to NaN, so assigning
                ' Double.NaN twice raises the event only the first time; 0.0 and -0.0 also compare
                ' equal and raise nothing.
                If (Me.LocationLatField.Equals(value) <> true) Then
                    Me.LocationLatField = value
                    Me.RaisePropertyChanged("LocationLat")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=11)>  _
        Public Property LocationLng() As Double
            Get
                Return Me.LocationLngField
            End Get
            Set
                ' Same Double.Equals rule as LocationLat, including the NaN and signed-zero cases.
                If (Me.LocationLngField.Equals(value) <> true) Then
                    Me.LocationLngField = value
                    Me.RaisePropertyChanged("LocationLng")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=12)>  _
        Public Property ExternalIPLat() As Double
            Get
                Return Me.ExternalIPLatField
            End Get
            Set
                ' External-IP coordinates follow the same rules as the location pair: required,
                ' default 0, compared with Double.Equals.
                If (Me.ExternalIPLatField.Equals(value) <> true) Then
                    Me.ExternalIPLatField = value
                    Me.RaisePropertyChanged("ExternalIPLat")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=13)>  _
        Public Property ExternalIPLng() As Double
            Get
                Return Me.ExternalIPLngField
            End Get
            Set
                If (Me.ExternalIPLngField.Equals(value) <> true) Then
                    Me.ExternalIPLngField = value
                    Me.RaisePropertyChanged("ExternalIPLng")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=14)>  _
        Public Property Gen4Barcode() As String
            Get
                Return Me.Gen4BarcodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.Gen4BarcodeField, value) <> true) Then
                    Me.Gen4BarcodeField = value
                    Me.RaisePropertyChanged("Gen4Barcode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=15)>  _
        Public Property DatabaseName() As String
            Get
                Return Me.DatabaseNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DatabaseNameField, value) <> true) Then
                    Me.DatabaseNameField = value
                    Me.RaisePropertyChanged("DatabaseName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=16)>  _
        Public Property DatabaseLogSize() As Decimal
            Get
                Return Me.DatabaseLogSizeField
            End Get
            Set
                ' Decimal.Equals ignores scale: with the field at 1.0, assigning 1.00 compares
                ' equal, so no event fires and the field keeps 1.0 with its original scale.
                If (Me.DatabaseLogSizeField.Equals(value) <> true) Then
                    Me.DatabaseLogSizeField = value
                    Me.RaisePropertyChanged("DatabaseLogSize")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=17)>  _
        Public Property DatabaseDataSize() As Decimal
            Get
                Return Me.DatabaseDataSizeField
            End Get
            Set
                If (Me.DatabaseDataSizeField.Equals(value) <> true) Then
                    Me.DatabaseDataSizeField = value
                    Me.RaisePropertyChanged("DatabaseDataSize")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=18)>  _
        Public Property DatabaseTotalSize() As Decimal
            Get
                Return Me.DatabaseTotalSizeField
            End Get
            Set
                If (Me.DatabaseTotalSizeField.Equals(value) <> true) Then
                    Me.DatabaseTotalSizeField = value
                    Me.RaisePropertyChanged("DatabaseTotalSize")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=19)>  _
        Public Property DatabaseSizeLastObtained() As Nullable(Of Date)
            Get
                Return Me.DatabaseSizeLastObtainedField
            End Get
            Set
                ' Nullable comparison: assigning Nothing over a stored date raises the event, and
                ' assigning Nothing again raises nothing.
                If (Me.DatabaseSizeLastObtainedField.Equals(value) <> true) Then
                    Me.DatabaseSizeLastObtainedField = value
                    Me.RaisePropertyChanged("DatabaseSizeLastObtained")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required Boolean at Order 20; False is written explicitly and never omitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=20)>  _
        Public Property DataStoreNotActive() As Boolean
            Get
                Return Me.DataStoreNotActiveField
            End Get
            Set
                If (Me.DataStoreNotActiveField.Equals(value) <> true) Then
                    Me.DataStoreNotActiveField = value
                    Me.RaisePropertyChanged("DataStoreNotActive")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=21)>  _
        Public Property LastTokenObtained() As Nullable(Of Date)
            Get
                Return Me.LastTokenObtainedField
            End Get
            Set
                ' Same nullable comparison as DateOfInstall; a nil element in the XML reads back
                ' as Nothing here.
                If (Me.LastTokenObtainedField.Equals(value) <> true) Then
                    Me.LastTokenObtainedField = value
                    Me.RaisePropertyChanged("LastTokenObtained")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=22)>  _
        Public Property AutomaticUpdatesEnabled() As Boolean
            Get
                Return Me.AutomaticUpdatesEnabledField
            End Get
            Set
                ' A required flag, so its absence on read throws rather than defaulting to False.
                If (Me.AutomaticUpdatesEnabledField.Equals(value) <> true) Then
                    Me.AutomaticUpdatesEnabledField = value
                    Me.RaisePropertyChanged("AutomaticUpdatesEnabled")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=23)>  _
        Public Property AutomaticUpdatesStateLastObtained() As Date
            Get
                Return Me.AutomaticUpdatesStateLastObtainedField
            End Get
            Set
                ' Date.Equals on a non-nullable Date compares ticks only, so a Kind change alone
                ' raises no event.
                If (Me.AutomaticUpdatesStateLastObtainedField.Equals(value) <> true) Then
                    Me.AutomaticUpdatesStateLastObtainedField = value
                    Me.RaisePropertyChanged("AutomaticUpdatesStateLastObtained")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=24)>  _
        Public Property MacAddressInformation() As String
            Get
                Return Me.MacAddressInformationField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MacAddressInformationField, value) <> true) Then
                    Me.MacAddressInformationField = value
                    Me.RaisePropertyChanged("MacAddressInformation")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=25)>  _
        Public Property NorletraConsolePassword() As String
            Get
                Return Me.NorletraConsolePasswordField
            End Get
            Set
                ' These string members, like the others, are stored and written exactly as
                ' assigned; nothing in the class changes the text, and Nothing drops the element.
                If (Object.ReferenceEquals(Me.NorletraConsolePasswordField, value) <> true) Then
                    Me.NorletraConsolePasswordField = value
                    Me.RaisePropertyChanged("NorletraConsolePassword")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=26)>  _
        Public Property DatabaseEncKey() As String
            Get
                Return Me.DatabaseEncKeyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DatabaseEncKeyField, value) <> true) Then
                    Me.DatabaseEncKeyField = value
                    Me.RaisePropertyChanged("DatabaseEncKey")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Plain string member; any structure inside the text is up to the code that builds it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=27)>  _
        Public Property LastKnownIPAddresses() As String
            Get
                Return Me.LastKnownIPAddressesField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LastKnownIPAddressesField, value) <> true) Then
                    Me.LastKnownIPAddressesField = value
                    Me.RaisePropertyChanged("LastKnownIPAddresses")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Last member at Order 28; dropped when Nothing, and the event fires only when a different
        ''' array instance is assigned.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=28)>  _
        Public Property DisksInformation() As DiskInformation()
            Get
                Return Me.DisksInformationField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DisksInformationField, value) <> true) Then
                    Me.DisksInformationField = value
                    Me.RaisePropertyChanged("DisksInformation")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised synchronously on the caller's thread, so handlers run before the setter
            ' returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
