' Defines the data-contract types that carry replies from an update service about release
' schedules, version update history and per-version file downloads, so the DataContractSerializer
' can turn them to and from XML. Each reply class pairs a required Success flag with an optional
' Exception text, and four of the five add an array of record objects such as ReleaseScheduleLog
' or UpdateHistoryLog. Values live in private backing fields. Each data-member setter writes its
' field and raises PropertyChanged only when the new value differs from the stored one. Every
' class also keeps an ExtensionData slot, so XML elements the contract does not know survive a
' read-then-write round trip.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace SoftwareUpdaterConsoleService
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UpdateReleaseSchedulesResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class UpdateReleaseSchedulesResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The NonSerialized mark keeps this field out of the binary serialization that the
        ''' class-level Serializable attribute enables. On the data-contract path the serializer
        ''' fills it with any XML elements it could not map to a member, and writes them back out
        ''' the next time the object is serialized.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Unlike the two fields below, this one has no OptionalField mark, so binary streams are
        ''' expected to hold it. Its XML member is IsRequired, so a reply without a Success element
        ''' fails to deserialize with a SerializationException.
        ''' </summary>
        Private SuccessField As Boolean
        
        ''' <summary>
        ''' OptionalField lets a binary stream that lacks this field still deserialize, leaving the
        ''' message Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' Listeners attach here. A setter that receives the value it already holds fires nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The setter stores whatever it is given without comparing or raising PropertyChanged, so
        ''' replacing or clearing it is silent. Setting Nothing drops any unknown elements kept from
        ''' the last read.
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
        ''' Success has IsRequired and no Order. The serializer writes members without an Order
        ''' ahead of ordered ones, so the element sequence here is Success, then Exception (Order
        ''' 1).
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Success() As Boolean
            Get
                Return Me.SuccessField
            End Get
            Set
                ' Booleans compare by value. Setting True twice raises PropertyChanged only the
                ' first time.
                If (Me.SuccessField.Equals(value) <> true) Then
                    Me.SuccessField = value
                    ' The string must match the property name exactly, because
                    ' INotifyPropertyChanged listeners such as data bindings look the property up
                    ' by this name.
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' With EmitDefaultValue false, a Nothing message is left out of the XML entirely rather
        ''' than written as a nil element. On read, a missing element leaves the field Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property Exception() As String
            Get
                Return Me.ExceptionField
            End Get
            Set
                ' Strings are compared by reference, not by content. A new String instance holding
                ' the same text as the current one still counts as a change and raises
                ' PropertyChanged. Assigning the same instance, or Nothing over Nothing, does not.
                If (Object.ReferenceEquals(Me.ExceptionField, value) <> true) Then
                    Me.ExceptionField = value
                    Me.RaisePropertyChanged("Exception")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Every setter in the class funnels through this method. It is Protected, so other parts
        ''' of this partial class or a subclass can raise notices for their own properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed.
            ' Handlers run synchronously on the caller's thread, in subscription order.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReleaseScheduleDetailResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class ReleaseScheduleDetailResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Defaults to False. A freshly constructed reply therefore reads as failed until something
        ''' sets it.
        ''' </summary>
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' Stays Nothing when the reply carries no Details element, so callers must test for
        ''' Nothing before looping. An empty array is not Nothing: it is still written, as an
        ''' element with no items.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DetailsField() As ReleaseScheduleDetail
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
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
        ''' Order 2 places Details after Exception. Because EmitDefaultValue is false, a failure
        ''' reply may carry only Success and Exception.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property Details() As ReleaseScheduleDetail()
            Get
                Return Me.DetailsField
            End Get
            Set
                ' Arrays also compare by reference. Editing an element inside the current array,
                ' or reassigning the same array after editing it, raises no PropertyChanged; only
                ' a different array instance does.
                If (Object.ReferenceEquals(Me.DetailsField, value) <> true) Then
                    Me.DetailsField = value
                    Me.RaisePropertyChanged("Details")
                End If
            End Set
        End Property
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetReleaseScheduleForAnywhereIDResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class GetReleaseScheduleForAnywhereIDResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' Each entry is a ReleaseScheduleLog as declared below. The array keeps the entries in the
        ''' order they appear in the XML.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ResultField() As ReleaseScheduleLog
        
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
        ''' As in the other reply classes, this required flag is the only member guaranteed present.
        ''' Exception and Result may both be absent.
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
        ''' DataMember gives no Name, so the XML element is called Result after the property.
        ''' Renaming the property would rename the element and break exchange with the service.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property Result() As ReleaseScheduleLog()
            Get
                Return Me.ResultField
            End Get
            Set
                ' A new array replaces the old one wholesale. Listeners hear "Result" once per
                ' distinct array instance, not once per entry.
                If (Object.ReferenceEquals(Me.ResultField, value) <> true) Then
                    Me.ResultField = value
                    Me.RaisePropertyChanged("Result")
                End If
            End Set
        End Property
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReleaseScheduleLog", [Namespace]:="https://updater.example/")>  _
    Partial Public Class ReleaseScheduleLog
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Date is a value type, so an unset release date is DateTime.MinValue rather than Nothing.
        ''' The member is IsRequired, so the XML must always carry it.
        ''' </summary>
        Private ReleaseDateField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReleasedByField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReleaseLogField As String
        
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
        ''' Neither this member nor ReleasedBy sets an Order. Both therefore come before ReleaseLog
        ''' (Order 2), and between themselves they sort by ordinal name: ReleaseDate, then
        ''' ReleasedBy, since "D" (0x44) sorts before "d" (0x64).
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property ReleaseDate() As Date
            Get
                Return Me.ReleaseDateField
            End Get
            Set
                ' DateTime.Equals compares ticks and ignores Kind. Assigning a date that differs
                ' only in Kind raises no PropertyChanged and leaves the stored Kind as it was.
                If (Me.ReleaseDateField.Equals(value) <> true) Then
                    Me.ReleaseDateField = value
                    Me.RaisePropertyChanged("ReleaseDate")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Optional and omitted when Nothing. Unlike ReleaseDate, its absence does not fail
        ''' deserialization.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property ReleasedBy() As String
            Get
                Return Me.ReleasedByField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReleasedByField, value) <> true) Then
                    Me.ReleasedByField = value
                    Me.RaisePropertyChanged("ReleasedBy")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order values only rank members and need not be consecutive. Order 2 with no Order 1 in
        ''' this class is accepted and simply puts ReleaseLog last.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property ReleaseLog() As String
            Get
                Return Me.ReleaseLogField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReleaseLogField, value) <> true) Then
                    Me.ReleaseLogField = value
                    Me.RaisePropertyChanged("ReleaseLog")
                End If
            End Set
        End Property
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="VersionUpdateHistoryResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class VersionUpdateHistoryResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' Each UpdateHistoryLog entry holds a required date plus an optional author and text, laid
        ''' out like ReleaseScheduleLog.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ResultField() As UpdateHistoryLog
        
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
        ''' Success is required and unordered, so it is always the first element, ahead of Exception
        ''' (1) and Result (2).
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
        Public Property Result() As UpdateHistoryLog()
            Get
                Return Me.ResultField
            End Get
            Set
                ' The check runs on the array reference only. Clearing the array by assigning
                ' Nothing raises "Result" once; assigning Nothing again raises nothing.
                If (Object.ReferenceEquals(Me.ResultField, value) <> true) Then
                    Me.ResultField = value
                    Me.RaisePropertyChanged("Result")
                End If
            End Set
        End Property
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UpdateHistoryLog", [Namespace]:="https://updater.example/")>  _
    Partial Public Class UpdateHistoryLog
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Defaults to DateTime.MinValue until set. Since the member is IsRequired, that default is
        ''' written out rather than omitted.
        ''' </summary>
        Private UpdateDateField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UpdatedByField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UpdateLogField As String
        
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
        ''' Serialized order is UpdateDate, UpdatedBy, UpdateLog. The two unordered members sort by
        ''' ordinal name ("D" 0x44 before "d" 0x64), and UpdateLog follows with Order 2.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property UpdateDate() As Date
            Get
                Return Me.UpdateDateField
            End Get
            Set
                ' A date equal in ticks to the stored one, for example the same instant tagged
                ' Local instead of Utc, is treated as no change.
                If (Me.UpdateDateField.Equals(value) <> true) Then
                    Me.UpdateDateField = value
                    Me.RaisePropertyChanged("UpdateDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property UpdatedBy() As String
            Get
                Return Me.UpdatedByField
            End Get
            Set
                ' Reference comparison again: a string built at runtime with the same text as the
                ' stored one triggers a notice, while a literal reassigned as the same instance
                ' may not.
                If (Object.ReferenceEquals(Me.UpdatedByField, value) <> true) Then
                    Me.UpdatedByField = value
                    Me.RaisePropertyChanged("UpdatedBy")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property UpdateLog() As String
            Get
                Return Me.UpdateLogField
            End Get
            Set
                ' Only a different reference, including Nothing replacing text, updates the field
                ' and raises "UpdateLog".
                If (Object.ReferenceEquals(Me.UpdateLogField, value) <> true) Then
                    Me.UpdateLogField = value
                    Me.RaisePropertyChanged("UpdateLog")
                End If
            End Set
        End Property
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="FileDownloadForVersionStructure", [Namespace]:="https://updater.example/")>  _
    Partial Public Class FileDownloadForVersionStructure
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Required in XML like the other reply flags. The remaining fields describe which version
        ''' the file list belongs to.
        ''' </summary>
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' An Integer that starts at 0, so a new instance reports VersionID 0 until set. IsRequired
        ''' makes a reply without this element fail to deserialize.
        ''' </summary>
        Private VersionIDField As Integer
        
        ''' <summary>
        ''' Each entry is a BasicFileDownloadInfoStructure. The field stays Nothing when the reply
        ''' lists no files.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BasicFileDownloadInfoField() As BasicFileDownloadInfoStructure
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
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
        ''' Element order is Success, Exception (1), VersionID (2), BasicFileDownloadInfo (3).
        ''' EmitDefaultValue is left at true here, so VersionID 0 is still written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=2)>  _
        Public Property VersionID() As Integer
            Get
                Return Me.VersionIDField
            End Get
            Set
                ' Integers compare by value. Setting 5 and then 5 again raises PropertyChanged
                ' once.
                If (Me.VersionIDField.Equals(value) <> true) Then
                    Me.VersionIDField = value
                    Me.RaisePropertyChanged("VersionID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Omitted from the XML when Nothing, because EmitDefaultValue is false. An empty array is
        ''' still written as an empty element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property BasicFileDownloadInfo() As BasicFileDownloadInfoStructure()
            Get
                Return Me.BasicFileDownloadInfoField
            End Get
            Set
                ' A different array instance is required to trigger "BasicFileDownloadInfo".
                ' Changing items in place goes unnoticed by listeners.
                If (Object.ReferenceEquals(Me.BasicFileDownloadInfoField, value) <> true) Then
                    Me.BasicFileDownloadInfoField = value
                    Me.RaisePropertyChanged("BasicFileDownloadInfo")
                End If
            End Set
        End Property
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
