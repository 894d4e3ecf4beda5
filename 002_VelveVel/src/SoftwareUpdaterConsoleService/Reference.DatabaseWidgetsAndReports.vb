' Defines data contracts exchanged with a remote service for database widgets and reports. There
' are four result types that each pair a required Success flag with optional Exception text; two
' of them also carry an array of DatabaseWidget or DatabaseReport items, and DatabaseReport is the
' report record itself. Every class keeps one private backing field per member and a public
' property whose setter stores the value and raises PropertyChanged only when it differs. Each
' class also has an ExtensionData slot that keeps unrecognised members across a read-then-write
' round trip. No class calls another, so the contract names, namespace, Order and IsRequired
' settings are the shared rules that must stay in step with the remote side.
Imports System.ComponentModel
Imports System.Runtime.Serialization

Namespace SoftwareUpdaterConsoleService
    
    ''' <summary>
    ''' DataContract Name and Namespace set the element name and XML namespace this type is matched
    ''' on when the data contract serializer reads or writes it. Renaming the class leaves the wire
    ''' name intact, but changing either attribute value stops it from matching messages.
    ''' Serializable also lets field-based formatters handle the private fields, and
    ''' DebuggerStepThrough makes the debugger step over these accessors.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UpdateDatabaseWidgetResult", [Namespace]:="https://updater.norletraanywhere.co.uk/")>  _
    Public Class UpdateDatabaseWidgetResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds members found in incoming data that no property here maps to, so writing the
        ''' object out again includes them. It is NonSerialized so field-based formatters skip it,
        ''' since only the data contract serializer fills it.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Has no OptionalField mark, unlike the string field below, so field-based deserialization
        ''' treats it as a field that must be present in the stream.
        ''' </summary>
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' The serializer calls this getter and setter itself; setting it raises no
        ''' PropertyChanged, unlike the data members below.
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
        ''' IsRequired makes deserialization throw when the incoming message has no Success element.
        ''' With no Order it is written before every ordered member, so it comes first on the wire.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>  _
        Public Property Success() As Boolean
            Get
                Return Me.SuccessField
            End Get
            Set
                ' Boolean Equals compares values, so assigning True twice raises PropertyChanged
                ' once, on the first change away from the default False.
                If (Me.SuccessField.Equals(value) <> True) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' EmitDefaultValue False leaves the element out when Exception is Nothing, and a missing
        ''' element reads back as Nothing; Order 1 places it after Success.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)>  _
        Public Property Exception() As String
            Get
                Return Me.ExceptionField
            End Get
            Set
                ' ReferenceEquals compares string instances, not text, so a new string with the
                ' same characters still counts as a change and raises the event, while assigning
                ' Nothing over Nothing does not.
                If (Object.ReferenceEquals(Me.ExceptionField, value) <> True) Then
                    Me.ExceptionField = value
                    Me.RaisePropertyChanged("Exception")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners subscribe here; the event carries only the property name, so a handler has to
        ''' read the property again to get the new value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so a derived class can announce its own members. VB's RaiseEvent does nothing
        ''' when no handler is attached, so no null check is needed. The name passed must match the
        ''' property name exactly or bound listeners will not refresh.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as UpdateDatabaseWidgetResult plus a DatabaseWidgets array as the third element
    ''' on the wire, under its own contract name.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetDatabaseWidgetResult", [Namespace]:="https://updater.norletraanywhere.co.uk/")>  _
    Public Class GetDatabaseWidgetResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' OptionalField lets field-based deserialization succeed when a stream has no widget
        ''' array, leaving the field Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DatabaseWidgetsField() As DatabaseWidget
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing here clears DatabaseWidgets when Success is False, so a reader should check
        ''' Success before trusting the array.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)>  _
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
        ''' Order 2 writes the array after Exception. With EmitDefaultValue False a Nothing array is
        ''' omitted entirely, while an empty array is still written as an empty element, so Nothing
        ''' and zero items stay distinguishable to the receiver.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=2)>  _
        Public Property DatabaseWidgets() As DatabaseWidget()
            Get
                Return Me.DatabaseWidgetsField
            End Get
            Set
                ' Only the array reference is compared. Editing elements inside the current array,
                ' or assigning the same array again, raises nothing, so code that changes items
                ' must assign a new array to notify listeners.
                If (Object.ReferenceEquals(Me.DatabaseWidgetsField, value) <> True) Then
                    Me.DatabaseWidgetsField = value
                    Me.RaisePropertyChanged("DatabaseWidgets")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Mirrors GetDatabaseWidgetResult with DatabaseReport items in place of widgets; the contract
    ''' and member names differ, so the two are not interchangeable on the wire.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetDatabaseReportResult", [Namespace]:="https://updater.norletraanywhere.co.uk/")>  _
    Public Class GetDatabaseReportResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' Optional for field-based formatters, so an absent array leaves this Nothing rather than
        ''' failing the read.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DatabaseReportsField() As DatabaseReport
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)>  _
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
        ''' Each element is written as a DatabaseReport contract, with its own members in the
        ''' sequence their Order values give.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=2)>  _
        Public Property DatabaseReports() As DatabaseReport()
            Get
                Return Me.DatabaseReportsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DatabaseReportsField, value) <> True) Then
                    Me.DatabaseReportsField = value
                    Me.RaisePropertyChanged("DatabaseReports")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Flat record for one report: identifying and naming strings, a DateType string with a Days
    ''' count and DateFrom/DateTo values, layout and file settings, ownership strings, three text
    ''' lines, two Short values and a Boolean. No member reads or adjusts another here, so any rule
    ''' linking them lies with whatever fills them in.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DatabaseReport", [Namespace]:="https://updater.norletraanywhere.co.uk/")>  _
    Public Class DatabaseReport
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' None of the value-type fields carry OptionalField, so field-based formatters treat them
        ''' as present, while every string field in this class is marked optional.
        ''' </summary>
        Private DatabaseTypeField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReportIDField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReportNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReportDescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReportTypeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataSetField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DateTypeField As String
        
        Private DaysField As Integer
        
        ''' <summary>
        ''' Holds Date.MinValue until set, and because DateFrom is required it is always written, so
        ''' an unset value travels as that minimum date rather than being omitted.
        ''' </summary>
        Private DateFromField As Date
        
        Private DateToField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LayoutField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReportFileField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BelongsToField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LastUpdatedByField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PrivacyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SizeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OrientationField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Line1Field As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Line2Field As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Line3Field As String
        
        Private VisibleField As Short
        
        Private IsEvacField As Short
        
        Private ActiveField As Boolean
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written first on the wire. Members without Order come before ordered ones and are sorted
        ''' alphabetically, so the sequence is DatabaseType, ReportID, ReportName, then
        ''' ReportDescription at Order 3 through Active at Order 22.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>  _
        Public Property DatabaseType() As Integer
            Get
                Return Me.DatabaseTypeField
            End Get
            Set
                ' Integer Equals compares values, so reassigning the current number is silent.
                If (Me.DatabaseTypeField.Equals(value) <> True) Then
                    Me.DatabaseTypeField = value
                    Me.RaisePropertyChanged("DatabaseType")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' No Order here, so it sorts alphabetically among the unordered members; giving it an
        ''' Order would move it behind DatabaseType's group and change the element sequence on the
        ''' wire.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False)>  _
        Public Property ReportID() As String
            Get
                Return Me.ReportIDField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReportIDField, value) <> True) Then
                    Me.ReportIDField = value
                    Me.RaisePropertyChanged("ReportID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False)>  _
        Public Property ReportName() As String
            Get
                Return Me.ReportNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReportNameField, value) <> True) Then
                    Me.ReportNameField = value
                    Me.RaisePropertyChanged("ReportName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Numbering starts at 3; the values only rank members, so the gap leaves no hole in the
        ''' output. A member inserted between existing ones needs an Order that ranks it there.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=3)>  _
        Public Property ReportDescription() As String
            Get
                Return Me.ReportDescriptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReportDescriptionField, value) <> True) Then
                    Me.ReportDescriptionField = value
                    Me.RaisePropertyChanged("ReportDescription")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=4)>  _
        Public Property ReportType() As String
            Get
                Return Me.ReportTypeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReportTypeField, value) <> True) Then
                    Me.ReportTypeField = value
                    Me.RaisePropertyChanged("ReportType")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The name DataSet is only a string-valued member here; nothing in this class reads or
        ''' interprets its content.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=5)>  _
        Public Property DataSet() As String
            Get
                Return Me.DataSetField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DataSetField, value) <> True) Then
                    Me.DataSetField = value
                    Me.RaisePropertyChanged("DataSet")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=6)>  _
        Public Property DateType() As String
            Get
                Return Me.DateTypeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DateTypeField, value) <> True) Then
                    Me.DateTypeField = value
                    Me.RaisePropertyChanged("DateType")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required with an Integer type, so zero is still written and a message without Days fails
        ''' to deserialize; a zero received cannot be told apart from a value that was never set on
        ''' the sender.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=7)>  _
        Public Property Days() As Integer
            Get
                Return Me.DaysField
            End Get
            Set
                If (Me.DaysField.Equals(value) <> True) Then
                    Me.DaysField = value
                    Me.RaisePropertyChanged("Days")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required like DateTo, so every incoming report must carry both dates; a message that
        ''' omits either fails to deserialize rather than getting a default.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=8)>  _
        Public Property DateFrom() As Date
            Get
                Return Me.DateFromField
            End Get
            Set
                ' DateTime Equals compares ticks only, so a new value that differs just in Kind,
                ' local versus UTC, counts as unchanged and is neither stored nor announced.
                If (Me.DateFromField.Equals(value) <> True) Then
                    Me.DateFromField = value
                    Me.RaisePropertyChanged("DateFrom")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=9)>  _
        Public Property DateTo() As Date
            Get
                Return Me.DateToField
            End Get
            Set
                If (Me.DateToField.Equals(value) <> True) Then
                    Me.DateToField = value
                    Me.RaisePropertyChanged("DateTo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=10)>  _
        Public Property Layout() As String
            Get
                Return Me.LayoutField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LayoutField, value) <> True) Then
                    Me.LayoutField = value
                    Me.RaisePropertyChanged("Layout")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other strings, it is omitted when Nothing but written when empty, so an empty
        ''' path and a missing one arrive differently.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=11)>  _
        Public Property ReportFile() As String
            Get
                Return Me.ReportFileField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReportFileField, value) <> True) Then
                    Me.ReportFileField = value
                    Me.RaisePropertyChanged("ReportFile")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=12)>  _
        Public Property BelongsTo() As String
            Get
                Return Me.BelongsToField
            End Get
            Set
                If (Object.ReferenceEquals(Me.BelongsToField, value) <> True) Then
                    Me.BelongsToField = value
                    Me.RaisePropertyChanged("BelongsTo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=13)>  _
        Public Property LastUpdatedBy() As String
            Get
                Return Me.LastUpdatedByField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LastUpdatedByField, value) <> True) Then
                    Me.LastUpdatedByField = value
                    Me.RaisePropertyChanged("LastUpdatedBy")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=14)>  _
        Public Property Privacy() As String
            Get
                Return Me.PrivacyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PrivacyField, value) <> True) Then
                    Me.PrivacyField = value
                    Me.RaisePropertyChanged("Privacy")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=15)>  _
        Public Property Size() As String
            Get
                Return Me.SizeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SizeField, value) <> True) Then
                    Me.SizeField = value
                    Me.RaisePropertyChanged("Size")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=16)>  _
        Public Property Orientation() As String
            Get
                Return Me.OrientationField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OrientationField, value) <> True) Then
                    Me.OrientationField = value
                    Me.RaisePropertyChanged("Orientation")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Line1 to Line3 are independent strings at Orders 17 to 19; each is omitted when Nothing,
        ''' and nothing here requires them to be filled in sequence.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=17)>  _
        Public Property Line1() As String
            Get
                Return Me.Line1Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.Line1Field, value) <> True) Then
                    Me.Line1Field = value
                    Me.RaisePropertyChanged("Line1")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=18)>  _
        Public Property Line2() As String
            Get
                Return Me.Line2Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.Line2Field, value) <> True) Then
                    Me.Line2Field = value
                    Me.RaisePropertyChanged("Line2")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=19)>  _
        Public Property Line3() As String
            Get
                Return Me.Line3Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.Line3Field, value) <> True) Then
                    Me.Line3Field = value
                    Me.RaisePropertyChanged("Line3")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as Short rather than Boolean, so any value in its range can be stored and sent;
        ''' this class does not restrict it to 0 and 1.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=20)>  _
        Public Property Visible() As Short
            Get
                Return Me.VisibleField
            End Get
            Set
                If (Me.VisibleField.Equals(value) <> True) Then
                    Me.VisibleField = value
                    Me.RaisePropertyChanged("Visible")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same Short type and required rule as Visible: a missing element fails deserialization,
        ''' while zero is written as an explicit value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=21)>  _
        Public Property IsEvac() As Short
            Get
                Return Me.IsEvacField
            End Get
            Set
                If (Me.IsEvacField.Equals(value) <> True) Then
                    Me.IsEvacField = value
                    Me.RaisePropertyChanged("IsEvac")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Last on the wire at Order 22; unlike Visible and IsEvac it is a Boolean, so it has only
        ''' two states.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=22)>  _
        Public Property Active() As Boolean
            Get
                Return Me.ActiveField
            End Get
            Set
                If (Me.ActiveField.Equals(value) <> True) Then
                    Me.ActiveField = value
                    Me.RaisePropertyChanged("Active")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each data member of this class passes its own property name here, so a renamed property
        ''' needs its string updated too.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same two-member shape as UpdateDatabaseWidgetResult under a different contract name, so it
    ''' carries only the outcome flag and error text, with no report data.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DatabaseReportResult", [Namespace]:="https://updater.norletraanywhere.co.uk/")>  _
    Public Class DatabaseReportResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required on the wire, so a response lacking it fails deserialization instead of reading
        ''' as False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>  _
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
        ''' Setting Exception does not touch Success; the two are independent, so code reporting a
        ''' failure must set both.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)>  _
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
