' Defines the data contracts the DataContractSerializer uses to exchange report results, licence
' history and machine-versus-licence counts with a service. Three result types share one shape: a
' required Success flag, an optional Exception string and an optional array of detail items
' (GeneratedReport, GetLicenceRecord or CoreLicenceMachineInfo). Every property setter stores a
' value only when it differs from the current one, then raises PropertyChanged with the property's
' name, so bound views refresh only on real changes. Each type also keeps unknown incoming
' elements in ExtensionData, so extra data survives a read-then-write round trip.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace SoftwareUpdaterConsoleService
    
    ''' <summary>
    ''' Carries the outcome of a report request. Success is always written, while Exception and
    ''' GeneratedReports are left out of the output when Nothing. Callers should test
    ''' GeneratedReports for Nothing before iterating, because a response that lacks that element
    ''' leaves it unset.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GeneratedReportResult", [Namespace]:="https://updater.example/")>  _
    Public Class GeneratedReportResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds elements read during deserialization that match no member here, so they are
        ''' written back out unchanged. NonSerialized keeps this field out of formatter-based
        ''' serialization driven by the Serializable attribute.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Unlike the reference fields below, this field has no OptionalField mark, so
        ''' formatter-based deserialization of data that lacks it fails.
        ''' </summary>
        Private SuccessField As Boolean
        
        ''' <summary>
        ''' OptionalField lets formatter-based deserialization of data without this field succeed,
        ''' leaving the field Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GeneratedReportsField() As GeneratedReport
        
        ''' <summary>
        ''' Raised only through RaisePropertyChanged. VB's RaiseEvent does nothing when no handler
        ''' is attached, so the setters need no null check.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' IsRequired makes deserialization throw when the Success element is missing, and the
        ''' element is written even when False. Having no Order, it sorts ahead of the ordered
        ''' members.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Success() As Boolean
            Get
                Return Me.SuccessField
            End Get
            Set
                ' Boolean.Equals compares values, so assigning True twice raises one notification,
                ' not two.
                If (Me.SuccessField.Equals(value) <> true) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' EmitDefaultValue False drops the element only when the string is Nothing. An empty
        ''' string is not the default for a reference type, so it is still written.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property Exception() As String
            Get
                Return Me.ExceptionField
            End Get
            Set
                ' Strings are compared by reference, not by content: assigning a different string
                ' instance that holds the same text as the current one still raises
                ' PropertyChanged.
                If (Object.ReferenceEquals(Me.ExceptionField, value) <> true) Then
                    Me.ExceptionField = value
                    Me.RaisePropertyChanged("Exception")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 places this array after Success (no Order) and Exception (Order 1) in the
        ''' serialized element, and the element is omitted when the array is Nothing.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property GeneratedReports() As GeneratedReport()
            Get
                Return Me.GeneratedReportsField
            End Get
            Set
                ' Only a new array reference counts as a change. Replacing items inside the
                ' existing array raises no notification, so callers must assign a new array for
                ' listeners to see an update.
                If (Object.ReferenceEquals(Me.GeneratedReportsField, value) <> true) Then
                    Me.GeneratedReportsField = value
                    Me.RaisePropertyChanged("GeneratedReports")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer reads and writes this property through IExtensibleDataObject. The setter
        ''' stores the value without comparing or notifying, because it is not one of the contract's
        ''' data members.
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
        ''' Every setter in this class calls this method. Handlers run synchronously on the setter's
        ''' thread before the setter returns. It is Protected so a derived type can notify for its
        ''' own members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Describes one report entry inside GeneratedReportResult. The four value members (ReportID,
    ''' DateGenerated, Success, FileExistsLocally) are required and always written. IPAddress,
    ''' Exception and DataSource are omitted when Nothing. ReportID has no Order and comes first;
    ''' Orders 1 through 6 then follow the declaration order of the remaining properties.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GeneratedReport", [Namespace]:="https://updater.example/")>  _
    Public Class GeneratedReport
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private ReportIDField As Integer
        
        ''' <summary>
        ''' A Date field starts at Date.MinValue. Because DateGenerated is required, that value is
        ''' what gets sent if the caller never sets it.
        ''' </summary>
        Private DateGeneratedField As Date
        
        ''' <summary>
        ''' Like the other string fields, this one is optional for formatter-based deserialization,
        ''' while the value-type fields beside it are not.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IPAddressField As String
        
        Private SuccessField As Boolean
        
        Private FileExistsLocallyField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataSourceField As String
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property ReportID() As Integer
            Get
                Return Me.ReportIDField
            End Get
            Set
                ' On a fresh instance, assigning 0 raises no event, because the field already
                ' starts at 0.
                If (Me.ReportIDField.Equals(value) <> true) Then
                    Me.ReportIDField = value
                    Me.RaisePropertyChanged("ReportID")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=1)>  _
        Public Property DateGenerated() As Date
            Get
                Return Me.DateGeneratedField
            End Get
            Set
                ' DateTime.Equals compares only ticks and ignores Kind. Replacing a Utc value with
                ' a Local value of the same ticks therefore counts as no change: the stored Kind
                ' stays as it was and listeners are not told.
                If (Me.DateGeneratedField.Equals(value) <> true) Then
                    Me.DateGeneratedField = value
                    Me.RaisePropertyChanged("DateGenerated")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' No format check is made on this string. Any text, including an empty string, is accepted
        ''' and serialized as given.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property IPAddress() As String
            Get
                Return Me.IPAddressField
            End Get
            Set
                ' This is the same reference comparison as the other string setters, so assigning
                ' Nothing when the field is already Nothing raises nothing.
                If (Object.ReferenceEquals(Me.IPAddressField, value) <> true) Then
                    Me.IPAddressField = value
                    Me.RaisePropertyChanged("IPAddress")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=3)>  _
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
        ''' Required like Success, so a False value is still written explicitly rather than left
        ''' out, and a reader can tell False apart from missing.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=4)>  _
        Public Property FileExistsLocally() As Boolean
            Get
                Return Me.FileExistsLocallyField
            End Get
            Set
                If (Me.FileExistsLocallyField.Equals(value) <> true) Then
                    Me.FileExistsLocallyField = value
                    Me.RaisePropertyChanged("FileExistsLocally")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 5 puts the error text after all four required members in the serialized sequence.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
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
        ''' Order 6 is the highest value in this type, so DataSource is always the last element
        ''' written, and it is dropped entirely when Nothing.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public Property DataSource() As String
            Get
                Return Me.DataSourceField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DataSourceField, value) <> true) Then
                    Me.DataSourceField = value
                    Me.RaisePropertyChanged("DataSource")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Each contract class keeps its own extension data, so unknown elements nested in a report
        ''' entry stay with that entry rather than with the enclosing result.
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
        ''' Passes Me as the sender, so a handler attached to many report entries can tell which one
        ''' changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Uses the same envelope as GeneratedReportResult, but its payload is Records, an array of
    ''' GetLicenceRecord. Because Exception and Records are both optional, either one can arrive as
    ''' Nothing whatever the value of Success.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetLicenceHistoryResult", [Namespace]:="https://updater.example/")>  _
    Public Class GetLicenceHistoryResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This extension store is separate from the one in each GetLicenceRecord, so unknown
        ''' elements are kept at the level where they appeared.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RecordsField() As GetLicenceRecord
        
        ''' <summary>
        ''' Only the setters in this class raise this event. Changes inside individual records are
        ''' reported by each record's own event, not here.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Required and always written, so a reader can rely on this flag being present even when
        ''' both optional members are missing.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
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
        ''' When Nothing, no Exception element is written, and a reader sees Nothing again after
        ''' deserializing.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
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
        ''' Order 2 after Exception. A zero-length array is not Nothing, so it is still written as
        ''' an empty element, whereas Nothing omits the element.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property Records() As GetLicenceRecord()
            Get
                Return Me.RecordsField
            End Get
            Set
                ' Reassigning the same array instance is ignored. Build a new array to make
                ' listeners refresh.
                If (Object.ReferenceEquals(Me.RecordsField, value) <> true) Then
                    Me.RecordsField = value
                    Me.RaisePropertyChanged("Records")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer fills this on read and consults it on write. User code normally leaves it
        ''' alone.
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
        ''' Called by each setter only after the backing field has been updated, so handlers that
        ''' read the property see the new value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Three members have no Order and sort alphabetically ahead of the one ordered member. The
    ''' serialized sequence is therefore ChangeMade, DateOfRecord, RecordType, then
    ''' ActiveDirectoryDisplayName at Order 3. DateOfRecord is the only required member; the three
    ''' strings are omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetLicenceRecord", [Namespace]:="https://updater.example/")>  _
    Public Class GetLicenceRecord
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Unlike in the result types, this class's first field is optional, so a record may arrive
        ''' with no ChangeMade element at all.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ChangeMadeField As String
        
        ''' <summary>
        ''' This is the only field in the class without OptionalField, matching DateOfRecord being
        ''' the only required data member.
        ''' </summary>
        Private DateOfRecordField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RecordTypeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ActiveDirectoryDisplayNameField As String
        
        ''' <summary>
        ''' This event is separate from the enclosing result's event. Listeners on
        ''' GetLicenceHistoryResult are not told when a record's properties change.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' No Order value, so the element's position comes from alphabetical sorting among the
        ''' unordered members, where ChangeMade sorts first.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property ChangeMade() As String
            Get
                Return Me.ChangeMadeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ChangeMadeField, value) <> true) Then
                    Me.ChangeMadeField = value
                    Me.RaisePropertyChanged("ChangeMade")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required and always written. If it is unset, Date.MinValue is sent.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property DateOfRecord() As Date
            Get
                Return Me.DateOfRecordField
            End Get
            Set
                ' Ticks-only comparison: a value differing only in Kind is treated as unchanged
                ' and is not stored.
                If (Me.DateOfRecordField.Equals(value) <> true) Then
                    Me.DateOfRecordField = value
                    Me.RaisePropertyChanged("DateOfRecord")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' No Order, so alphabetically it falls after DateOfRecord and before the ordered
        ''' ActiveDirectoryDisplayName, even though it is declared after DateOfRecord.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property RecordType() As String
            Get
                Return Me.RecordTypeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RecordTypeField, value) <> true) Then
                    Me.RecordTypeField = value
                    Me.RaisePropertyChanged("RecordType")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 leaves 1 and 2 unused. Only relative order matters, so this member still comes
        ''' directly after the three unordered ones.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property ActiveDirectoryDisplayName() As String
            Get
                Return Me.ActiveDirectoryDisplayNameField
            End Get
            Set
                ' The reference comparison means a freshly built string with the same display text
                ' still triggers a notification.
                If (Object.ReferenceEquals(Me.ActiveDirectoryDisplayNameField, value) <> true) Then
                    Me.ActiveDirectoryDisplayNameField = value
                    Me.RaisePropertyChanged("ActiveDirectoryDisplayName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Unknown elements within a single record are kept here and written back with that record.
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
        ''' Event arguments are created on every call, even when no handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This envelope's payload, Machines, is an array of CoreLicenceMachineInfo. It follows the
    ''' same ordering and omission rules as the other result types: Success first, then Exception,
    ''' then the array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetAnywhereMachinesVsLicencesResult", [Namespace]:="https://updater.example/")>  _
    Public Class GetAnywhereMachinesVsLicencesResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' This field has no OptionalField mark, matching Success being required in the data
        ''' contract.
        ''' </summary>
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' Holds the detail array, which may be Nothing after deserialization when the element was
        ''' not sent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MachinesField() As CoreLicenceMachineInfo
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' IsRequired: a message lacking Success fails to deserialize rather than defaulting to
        ''' False.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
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
        ''' Omitted when Nothing, so its absence in the output means Nothing, not an empty message.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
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
        ''' Order 2 keeps the machine list last. Omitting it when Nothing means readers must tell
        ''' Nothing apart from an empty array.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property Machines() As CoreLicenceMachineInfo()
            Get
                Return Me.MachinesField
            End Get
            Set
                ' Mutating an element of the current array raises nothing here. Each
                ' CoreLicenceMachineInfo raises its own notifications.
                If (Object.ReferenceEquals(Me.MachinesField, value) <> true) Then
                    Me.MachinesField = value
                    Me.RaisePropertyChanged("Machines")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The setter accepts Nothing and stores it like any other value.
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
        ''' Single point through which this class's notifications pass, using the property name as
        ''' the event argument.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Five Integer members are required and always written, even at 0, while the three descriptive
    ''' strings are omitted when Nothing. No code here relates the counts to one another, so any
    ''' comparison between machines found and core licences is left to consumers of this data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CoreLicenceMachineInfo", [Namespace]:="https://updater.example/")>  _
    Public Class CoreLicenceMachineInfo
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Integer fields start at 0, so an instance sent without assigning them reports zeros
        ''' rather than leaving the elements out.
        ''' </summary>
        Private NumberOfMachinesFoundField As Integer
        
        Private NumberOfCoreLicencesField As Integer
        
        Private UniqueNumberOfExternalIPsField As Integer
        
        Private InternalIdentifierField As Integer
        
        Private AnywhereIDField As Integer
        
        ''' <summary>
        ''' The three string fields are optional for formatter-based deserialization, whereas all
        ''' five Integer fields must be present.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnywhereNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnywhereTypeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReleaseScheduleField As String
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Having no Order, this member is written first. The Integer members then follow at Orders
        ''' 1 through 4.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property NumberOfMachinesFound() As Integer
            Get
                Return Me.NumberOfMachinesFoundField
            End Get
            Set
                ' Integer.Equals compares values: reassigning the same count, for example 12
                ' again, raises no event.
                If (Me.NumberOfMachinesFoundField.Equals(value) <> true) Then
                    Me.NumberOfMachinesFoundField = value
                    Me.RaisePropertyChanged("NumberOfMachinesFound")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required at Order 1. A value of 0 is still written because IsRequired forces emission of
        ''' default values.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=1)>  _
        Public Property NumberOfCoreLicences() As Integer
            Get
                Return Me.NumberOfCoreLicencesField
            End Get
            Set
                If (Me.NumberOfCoreLicencesField.Equals(value) <> true) Then
                    Me.NumberOfCoreLicencesField = value
                    Me.RaisePropertyChanged("NumberOfCoreLicences")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required at Order 2. As with the other counts, no range check is made here, so a
        ''' negative value is stored and sent as given.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=2)>  _
        Public Property UniqueNumberOfExternalIPs() As Integer
            Get
                Return Me.UniqueNumberOfExternalIPsField
            End Get
            Set
                If (Me.UniqueNumberOfExternalIPsField.Equals(value) <> true) Then
                    Me.UniqueNumberOfExternalIPsField = value
                    Me.RaisePropertyChanged("UniqueNumberOfExternalIPs")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 places this identifier between the counts and AnywhereID.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=3)>  _
        Public Property InternalIdentifier() As Integer
            Get
                Return Me.InternalIdentifierField
            End Get
            Set
                If (Me.InternalIdentifierField.Equals(value) <> true) Then
                    Me.InternalIdentifierField = value
                    Me.RaisePropertyChanged("InternalIdentifier")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The last required member, at Order 4. The optional strings follow it.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=4)>  _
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
        
        ''' <summary>
        ''' First of the optional strings, at Order 5. Omitted when Nothing.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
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
        ''' Order 6. The reference comparison in the setter applies here as in every other string
        ''' member.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public Property AnywhereType() As String
            Get
                Return Me.AnywhereTypeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AnywhereTypeField, value) <> true) Then
                    Me.AnywhereTypeField = value
                    Me.RaisePropertyChanged("AnywhereType")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 7 makes this the final element written whenever it is not Nothing.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public Property ReleaseSchedule() As String
            Get
                Return Me.ReleaseScheduleField
            End Get
            Set
                ' Assigning a new string instance with identical text still raises PropertyChanged
                ' for ReleaseSchedule.
                If (Object.ReferenceEquals(Me.ReleaseScheduleField, value) <> true) Then
                    Me.ReleaseScheduleField = value
                    Me.RaisePropertyChanged("ReleaseSchedule")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Keeps this machine entry's unknown elements so they are written back with the entry.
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
        ''' Handlers receive this instance as the sender, so one handler can serve every entry in
        ''' the Machines array.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
