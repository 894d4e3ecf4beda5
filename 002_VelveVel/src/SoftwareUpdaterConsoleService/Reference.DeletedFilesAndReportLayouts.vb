' Defines the data contracts exchanged with the updater service: four result wrappers, each
' pairing a required Success flag with an optional Exception string, and two record types that
' travel as payload. Three of the wrappers carry data beyond the flag and the text, either as
' strings, as an array of deleted-file records, or as one layout record. DataContractSerializer
' reads and writes these classes through their public properties in a fixed member order. Every
' setter stores a value only when it differs from the current one, compared with Equals for value
' types and by reference for strings and objects, and then raises PropertyChanged. Each class
' keeps unmatched incoming elements in ExtensionData, so re-serializing an object writes them back
' out.
Namespace SoftwareUpdaterConsoleService
    
    ''' <summary>
    ''' Result of a deleted-files query. DebuggerStepThrough makes the debugger step over these
    ''' accessors. Serializable lets binary formatters persist the private fields directly; because
    ''' that path skips the property setters, it raises no PropertyChanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="FilesDeletedFromDataStoresResult", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Public Class FilesDeletedFromDataStoresResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds elements the data contract serializer could not match to a DataMember, so they are
        ''' written back out when this object is serialized again. NonSerialized keeps the field out
        ''' of binary serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Has no OptionalField mark, so a binary stream lacking this field fails to deserialize,
        ''' unlike the optional fields below.
        ''' </summary>
        Private SuccessField As Boolean
        
        ''' <summary>
        ''' OptionalField lets a binary stream without this field deserialize, leaving the field
        ''' Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' A Nothing array and an empty array differ on the wire: the first is omitted by the
        ''' Result member, and the second is written as an empty element.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ResultField() As FilesDeletedFromDataStores
        
        ''' <summary>
        ''' Browsable(false) hides this from property grids. Its setter assigns without a change
        ''' check and raises no event, unlike every other property here.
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
        ''' IsRequired makes deserialization throw a SerializationException when the Success element
        ''' is absent. With no Order, the member is written before the ordered ones.
        ''' EmitDefaultValue is left true, so False is still written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Success() As Boolean
            Get
                Return Me.SuccessField
            End Get
            Set
                ' Boolean Equals compares values, so assigning the current value is a no-op and
                ' notifies no one.
                If (Me.SuccessField.Equals(value) <> true) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' When Exception is Nothing, no element is written. Order 1 places it after Success. For
        ''' example, Success=True with Exception and Result both Nothing serializes to a Success
        ''' element alone.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property Exception() As String
            Get
                Return Me.ExceptionField
            End Get
            Set
                ' ReferenceEquals checks identity, not text. A different String instance holding
                ' the same characters is still stored and raises PropertyChanged, while assigning
                ' Nothing over Nothing raises nothing.
                If (Object.ReferenceEquals(Me.ExceptionField, value) <> true) Then
                    Me.ExceptionField = value
                    Me.RaisePropertyChanged("Exception")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 writes the array last. Each element is serialized with its own
        ''' FilesDeletedFromDataStores contract.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property Result() As FilesDeletedFromDataStores()
            Get
                Return Me.ResultField
            End Get
            Set
                ' Only replacing the whole array raises PropertyChanged. Changing elements inside
                ' the same array leaves the reference equal, so nothing is raised.
                If (Object.ReferenceEquals(Me.ResultField, value) <> true) Then
                    Me.ResultField = value
                    Me.RaisePropertyChanged("Result")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers run synchronously on whichever thread calls a setter, including during
        ''' deserialization through the properties.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called only after the backing field is updated, so a handler that reads the property
        ''' sees the new value. RaiseEvent does nothing when no handler is attached. The method is
        ''' Protected so derived classes can raise the event too.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One deleted-file record, carried in the Result array of FilesDeletedFromDataStoresResult.
    ''' Its Integer and Date members are required on the wire, and its string members are omitted
    ''' when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="FilesDeletedFromDataStores", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Public Class FilesDeletedFromDataStores
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The default is 0. Because the matching member has IsRequired and emits defaults, 0 is
        ''' still written.
        ''' </summary>
        Private AnywhereIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnywhereNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MachineNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DirectoryField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VersionField As String
        
        ''' <summary>
        ''' Not marked OptionalField, so binary streams must contain it. The default is
        ''' DateTime.MinValue.
        ''' </summary>
        Private DateDeletedField As Date
        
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
        ''' Members without an Order are serialized first, in alphabetical order, and then the
        ''' ordered ones by number. The resulting element order is AnywhereID, AnywhereName,
        ''' MachineName, Directory, FileName, Version, DateDeleted. A reader expecting another
        ''' sequence may not match the elements.
        ''' </summary>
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
        
        ''' <summary>
        ''' Has no Order, so it sorts alphabetically among the unordered members, between AnywhereID
        ''' and MachineName. It is omitted when Nothing.
        ''' </summary>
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
        ''' Has no Order and sorts after AnywhereName alphabetically. It is omitted when Nothing.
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
        ''' Only the relative values of Order matter, not gaps in the numbers. Orders 3 to 6 here
        ''' sort exactly as 1 to 4 would.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property Directory() As String
            Get
                Return Me.DirectoryField
            End Get
            Set
                ' The same reference-identity rule as the other string setters applies, so equal
                ' text in a new instance still raises PropertyChanged.
                If (Object.ReferenceEquals(Me.DirectoryField, value) <> true) Then
                    Me.DirectoryField = value
                    Me.RaisePropertyChanged("Directory")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4 places FileName after Directory. It is omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Property FileName() As String
            Get
                Return Me.FileNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FileNameField, value) <> true) Then
                    Me.FileNameField = value
                    Me.RaisePropertyChanged("FileName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Held as a string, so no version parsing or comparison happens in this class. It is
        ''' omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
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
        
        ''' <summary>
        ''' IsRequired with default emission means an unset value is still written, as
        ''' DateTime.MinValue. A message missing this element fails to deserialize.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=6)>  _
        Public Property DateDeleted() As Date
            Get
                Return Me.DateDeletedField
            End Get
            Set
                ' DateTime.Equals compares ticks only and ignores Kind. Assigning the same instant
                ' with a different Kind is therefore treated as no change: the old Kind is kept
                ' and no event is raised.
                If (Me.DateDeletedField.Equals(value) <> true) Then
                    Me.DateDeletedField = value
                    Me.RaisePropertyChanged("DateDeleted")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Outcome of a layout lookup, carrying Layout and ReportName strings next to Success and
    ''' Exception. Either string is simply absent from the message when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetReportLayoutIDResult", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Public Class GetReportLayoutIDResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Required in both binary and data contract form. It defaults to False until set.
        ''' </summary>
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' Marked optional only for binary serialization. For the data contract, the Layout
        ''' member's EmitDefaultValue=false controls omission.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LayoutField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReportNameField As String
        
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
        ''' Order 2 writes Layout before ReportName, which has Order 3. Both follow Success and
        ''' Exception.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property Layout() As String
            Get
                Return Me.LayoutField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LayoutField, value) <> true) Then
                    Me.LayoutField = value
                    Me.RaisePropertyChanged("Layout")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property ReportName() As String
            Get
                Return Me.ReportNameField
            End Get
            Set
                ' Reference comparison, as in the other string setters. Assigning the same
                ' instance again does not raise PropertyChanged.
                If (Object.ReferenceEquals(Me.ReportNameField, value) <> true) Then
                    Me.ReportNameField = value
                    Me.RaisePropertyChanged("ReportName")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The smallest of the result wrappers, reporting only a flag and an optional message for a
    ''' save call. It carries no payload member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SaveReportLayoutResult", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Public Class SaveReportLayoutResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private SuccessField As Boolean
        
        ''' <summary>
        ''' Optional for binary streams. On the wire it is omitted when Nothing, so readers must
        ''' tolerate its absence.
        ''' </summary>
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Outcome of fetching a report layout, wrapping a single GetReportLayoutInformation. Unlike
    ''' the array payload above, that payload is marked required.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetReportLayoutResult", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Public Class GetReportLayoutResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' Not marked OptionalField, so a binary stream must include it, even when it holds
        ''' Nothing.
        ''' </summary>
        Private ResultField As GetReportLayoutInformation
        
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
        ''' IsRequired combined with EmitDefaultValue=false means that reading a message without
        ''' Result fails. Writing an instance whose Result is Nothing also makes
        ''' DataContractSerializer throw, because the required member cannot be omitted. Set Result
        ''' before serializing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, EmitDefaultValue:=false, Order:=2)>  _
        Public Property Result() As GetReportLayoutInformation
            Get
                Return Me.ResultField
            End Get
            Set
                ' Reference comparison means that changing properties on the same
                ' GetReportLayoutInformation instance raises nothing here. Only that object's own
                ' PropertyChanged reports those changes.
                If (Object.ReferenceEquals(Me.ResultField, value) <> true) Then
                    Me.ResultField = value
                    Me.RaisePropertyChanged("Result")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Layout payload of GetReportLayoutResult, holding the layout string, criteria string and grid
    ''' column details.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetReportLayoutInformation", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Public Class GetReportLayoutInformation
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReportLayoutField As String
        
        ''' <summary>
        ''' Not OptionalField, so binary streams must contain it. Its DataMember shares the
        ''' required, non-default rule described for Result above.
        ''' </summary>
        Private GridColumnDetailsField As GridColumnDetails
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReportCriteriaStringField As String
        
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
        ''' Has no Order, so it is written first. It is omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property ReportLayout() As String
            Get
                Return Me.ReportLayoutField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReportLayoutField, value) <> true) Then
                    Me.ReportLayoutField = value
                    Me.RaisePropertyChanged("ReportLayout")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same combination as GetReportLayoutResult.Result. Serializing with GridColumnDetails set
        ''' to Nothing throws, and a message without this element fails to deserialize.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, EmitDefaultValue:=false, Order:=1)>  _
        Public Property GridColumnDetails() As GridColumnDetails
            Get
                Return Me.GridColumnDetailsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.GridColumnDetailsField, value) <> true) Then
                    Me.GridColumnDetailsField = value
                    Me.RaisePropertyChanged("GridColumnDetails")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 writes this string last. When it is Nothing, no element is written and the value
        ''' reads back as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property ReportCriteriaString() As String
            Get
                Return Me.ReportCriteriaStringField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReportCriteriaStringField, value) <> true) Then
                    Me.ReportCriteriaStringField = value
                    Me.RaisePropertyChanged("ReportCriteriaString")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by all three setters of this class and invoked only after a field has actually
        ''' changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
