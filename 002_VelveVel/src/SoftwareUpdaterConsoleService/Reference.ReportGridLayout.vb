' Defines the serializable data contracts that describe a report grid's layout: which columns
' exist and how they look, and how rows are grouped, summarized and sorted.
' GetReportGridLayoutInformation is the outer message. It carries a layout string, a criteria
' string and one GridColumnDetails, which holds four arrays of ColumnInformation,
' GroupInformation, SummaryInformation and SortingInformation entries. Every class follows the
' same pattern: a private backing field per member, and a property whose setter stores a value
' only when it differs and then raises PropertyChanged with the property's name. Each class also
' has an ExtensionData bag that keeps unknown XML elements, so they survive a read-then-write
' round trip. No member validates its value, so any range or consistency rule is the caller's job.
Namespace SoftwareUpdaterConsoleService
    
    ''' <summary>
    ''' Container for the four layout arrays. It has no other data, so an instance with every array
    ''' Nothing serializes as an element with no children.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GridColumnDetails", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Public Class GridColumnDetails
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Receives elements in incoming XML that match no data member of this contract.
        ''' NonSerialized keeps it out of binary serialization under SerializableAttribute, where
        ''' such XML leftovers do not apply.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets binary deserialization accept a stream that lacks this field, leaving
        ''' the array Nothing instead of throwing. The same applies to each OptionalField below.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ColumnInformationField() As ColumnInformation
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GroupInformationField() As GroupInformation
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SummaryInformationField() As SummaryInformation
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SortingInformationField() As SortingInformation
        
        ''' <summary>
        ''' Browsable(false) hides the bag from property grids. Unlike the data properties, its
        ''' setter stores the value without any equality test and raises no PropertyChanged.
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
        ''' Arrays are compared by reference. Assigning a new array raises PropertyChanged, but
        ''' editing elements of the current array in place does not, so a caller that changes
        ''' entries must assign a different array to notify listeners. With EmitDefaultValue false,
        ''' a Nothing array is left out of the XML, and a missing element reads back as Nothing
        ''' rather than as an empty array.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property ColumnInformation() As ColumnInformation()
            Get
                Return Me.ColumnInformationField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ColumnInformationField, value) <> true) Then
                    Me.ColumnInformationField = value
                    Me.RaisePropertyChanged("ColumnInformation")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property GroupInformation() As GroupInformation()
            Get
                Return Me.GroupInformationField
            End Get
            Set
                If (Object.ReferenceEquals(Me.GroupInformationField, value) <> true) Then
                    Me.GroupInformationField = value
                    Me.RaisePropertyChanged("GroupInformation")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property SummaryInformation() As SummaryInformation()
            Get
                Return Me.SummaryInformationField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SummaryInformationField, value) <> true) Then
                    Me.SummaryInformationField = value
                    Me.RaisePropertyChanged("SummaryInformation")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Members without an Order value come first, in alphabetical order, and ordered members
        ''' follow in ascending Order. The XML sequence is therefore ColumnInformation,
        ''' GroupInformation, SummaryInformation, then SortingInformation. Changing any Order or
        ''' member name shifts this sequence, and the peer must agree with it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property SortingInformation() As SortingInformation()
            Get
                Return Me.SortingInformationField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SortingInformationField, value) <> true) Then
                    Me.SortingInformationField = value
                    Me.RaisePropertyChanged("SortingInformation")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Copies the event's hidden backing field into a local before testing it. A handler
        ''' detached on another thread between the test and the call therefore cannot leave a null
        ''' delegate to invoke. With no subscribers, the method does nothing. The argument is passed
        ''' as given and is not checked against real property names.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' One grid column: the source field name, a caption, visibility, width, position, and an
    ''' unbound-column expression with an integer type. Five members are IsRequired (IsVisible,
    ''' Width, ColumnIndex, IsUnboundColumn, UnboundColumnType). Reading XML that lacks any of them
    ''' throws instead of defaulting.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ColumnInformation", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Public Class ColumnInformation
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FieldNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FieldCaptionField As String
        
        ''' <summary>
        ''' Unlike the string fields, this and the other value-type fields carry no OptionalField.
        ''' Binary deserialization therefore expects them to be present in the stream.
        ''' </summary>
        Private IsVisibleField As Boolean
        
        Private WidthField As Integer
        
        Private ColumnIndexField As Integer
        
        Private IsUnboundColumnField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UnboundColumnExpressionField As String
        
        Private UnboundColumnTypeField As Integer
        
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
        ''' Strings are compared by reference. Assigning a different String instance with identical
        ''' text counts as a change and raises PropertyChanged; only reassigning the very same
        ''' instance is skipped.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property FieldName() As String
            Get
                Return Me.FieldNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FieldNameField, value) <> true) Then
                    Me.FieldNameField = value
                    Me.RaisePropertyChanged("FieldName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' FieldName has no Order, so it is written first. The full element sequence is FieldName,
        ''' FieldCaption, IsVisible, Width, ColumnIndex, IsUnboundColumn, UnboundColumnExpression,
        ''' UnboundColumnType.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property FieldCaption() As String
            Get
                Return Me.FieldCaptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FieldCaptionField, value) <> true) Then
                    Me.FieldCaptionField = value
                    Me.RaisePropertyChanged("FieldCaption")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' EmitDefaultValue keeps its default of True here, so False is still written for a hidden
        ''' column. IsRequired makes reading fail if the element is absent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=2)>  _
        Public Property IsVisible() As Boolean
            Get
                Return Me.IsVisibleField
            End Get
            Set
                ' Value types compare with Equals. Setting True when the field is already True
                ' raises nothing, and only an actual flip notifies listeners.
                If (Me.IsVisibleField.Equals(value) <> true) Then
                    Me.IsVisibleField = value
                    Me.RaisePropertyChanged("IsVisible")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=3)>  _
        Public Property Width() As Integer
            Get
                Return Me.WidthField
            End Get
            Set
                ' Example: with Width at 100, setting 100 leaves the field and listeners
                ' untouched, while setting 120 stores 120 and raises "Width" once. No bounds are
                ' checked, so zero or negative widths are stored as given.
                If (Me.WidthField.Equals(value) <> true) Then
                    Me.WidthField = value
                    Me.RaisePropertyChanged("Width")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=4)>  _
        Public Property ColumnIndex() As Integer
            Get
                Return Me.ColumnIndexField
            End Get
            Set
                ' The index is stored as given. Nothing here keeps indices unique or contiguous
                ' across the ColumnInformation array, or consistent with the array's own order.
                If (Me.ColumnIndexField.Equals(value) <> true) Then
                    Me.ColumnIndexField = value
                    Me.RaisePropertyChanged("ColumnIndex")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=5)>  _
        Public Property IsUnboundColumn() As Boolean
            Get
                Return Me.IsUnboundColumnField
            End Get
            Set
                If (Me.IsUnboundColumnField.Equals(value) <> true) Then
                    Me.IsUnboundColumnField = value
                    Me.RaisePropertyChanged("IsUnboundColumn")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Written only when not Nothing. IsUnboundColumn does not force this member to be present,
        ''' so an entry flagged unbound can arrive without an expression.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public Property UnboundColumnExpression() As String
            Get
                Return Me.UnboundColumnExpressionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UnboundColumnExpressionField, value) <> true) Then
                    Me.UnboundColumnExpressionField = value
                    Me.RaisePropertyChanged("UnboundColumnExpression")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Held as a raw Integer. This class attaches no meaning to particular values and does not
        ''' restrict their range.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=7)>  _
        Public Property UnboundColumnType() As Integer
            Get
                Return Me.UnboundColumnTypeField
            End Get
            Set
                If (Me.UnboundColumnTypeField.Equals(value) <> true) Then
                    Me.UnboundColumnTypeField = value
                    Me.RaisePropertyChanged("UnboundColumnType")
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
    ''' Names a field to group rows by, with its GroupIndex. Both members are unordered, so they are
    ''' written alphabetically: FieldName, then GroupIndex. A missing GroupIndex element makes the
    ''' read fail because it is IsRequired.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GroupInformation", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Public Class GroupInformation
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FieldNameField As String
        
        Private GroupIndexField As Integer
        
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
        Public Property FieldName() As String
            Get
                Return Me.FieldNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FieldNameField, value) <> true) Then
                    Me.FieldNameField = value
                    Me.RaisePropertyChanged("FieldName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' EmitDefaultValue stays True, so a GroupIndex of 0 is still written rather than omitted.
        ''' Readers can therefore tell 0 from absent, and absent is rejected.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property GroupIndex() As Integer
            Get
                Return Me.GroupIndexField
            End Get
            Set
                ' Example: changing GroupIndex from 0 to 1 raises "GroupIndex", while reassigning
                ' 1 raises nothing. Duplicate indices across entries are not detected here.
                If (Me.GroupIndexField.Equals(value) <> true) Then
                    Me.GroupIndexField = value
                    Me.RaisePropertyChanged("GroupIndex")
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
    ''' Pairs a field name with a summary kind, both optional strings. An entry with both set to
    ''' Nothing serializes as an empty element and reads back the same way.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SummaryInformation", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Public Class SummaryInformation
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FieldNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SummaryTypeField As String
        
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
        Public Property FieldName() As String
            Get
                Return Me.FieldNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FieldNameField, value) <> true) Then
                    Me.FieldNameField = value
                    Me.RaisePropertyChanged("FieldName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as free text. No comparison against a fixed set of summary kinds happens in this
        ''' class.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property SummaryType() As String
            Get
                Return Me.SummaryTypeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SummaryTypeField, value) <> true) Then
                    Me.SummaryTypeField = value
                    Me.RaisePropertyChanged("SummaryType")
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
    ''' Names a field to sort by, with its position in the sort and a direction string. FieldName
    ''' and SortIndex carry no Order and are written alphabetically, followed by SortDirection at
    ''' Order 2.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SortingInformation", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Public Class SortingInformation
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FieldNameField As String
        
        Private SortIndexField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SortDirectionField As String
        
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
        Public Property FieldName() As String
            Get
                Return Me.FieldNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FieldNameField, value) <> true) Then
                    Me.FieldNameField = value
                    Me.RaisePropertyChanged("FieldName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' IsRequired with the default EmitDefaultValue means SortIndex is always written, even
        ''' when it is 0, and must be present when reading.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property SortIndex() As Integer
            Get
                Return Me.SortIndexField
            End Get
            Set
                ' Same change test as the other integers. Nothing keeps SortIndex values unique or
                ' sequential across the SortingInformation array.
                If (Me.SortIndexField.Equals(value) <> true) Then
                    Me.SortIndexField = value
                    Me.RaisePropertyChanged("SortIndex")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Direction is kept as free text. No parsing or check against permitted values happens
        ''' here, and Nothing omits the element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property SortDirection() As String
            Get
                Return Me.SortDirectionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SortDirectionField, value) <> true) Then
                    Me.SortDirectionField = value
                    Me.RaisePropertyChanged("SortDirection")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each class declares its own copy of this helper because the event backing field is
        ''' private to the class. Being Protected, it lets a subclass raise notifications for
        ''' members it adds.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Outer message returned for a report grid layout. It carries a layout string, the nested
    ''' GridColumnDetails and a criteria string, written in that order because GridReportLayout has
    ''' no Order, GridColumnDetails has Order 1 and GridCriteria has Order 2.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetReportGridLayoutInformation", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Public Class GetReportGridLayoutInformation
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GridReportLayoutField As String
        
        ''' <summary>
        ''' No OptionalField here, so binary deserialization expects this reference in the stream,
        ''' unlike the two string fields beside it.
        ''' </summary>
        Private GridColumnDetailsField As GridColumnDetails
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GridCriteriaField As String
        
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
        ''' Kept as an opaque string. This class neither parses it nor ties it to the structured
        ''' GridColumnDetails data.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property GridReportLayout() As String
            Get
                Return Me.GridReportLayoutField
            End Get
            Set
                If (Object.ReferenceEquals(Me.GridReportLayoutField, value) <> true) Then
                    Me.GridReportLayoutField = value
                    Me.RaisePropertyChanged("GridReportLayout")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Combining IsRequired with EmitDefaultValue false means the serializer refuses to write
        ''' this object while GridColumnDetails is Nothing. It must therefore be assigned before
        ''' serialization, and on read the element must be present.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, EmitDefaultValue:=false, Order:=1)>  _
        Public Property GridColumnDetails() As GridColumnDetails
            Get
                Return Me.GridColumnDetailsField
            End Get
            Set
                ' Compared by reference like the arrays. Changing properties inside the current
                ' GridColumnDetails raises that object's own PropertyChanged, not this one's.
                If (Object.ReferenceEquals(Me.GridColumnDetailsField, value) <> true) Then
                    Me.GridColumnDetailsField = value
                    Me.RaisePropertyChanged("GridColumnDetails")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Opaque criteria string, passed through untouched. When Nothing, it is left out of the
        ''' XML and reads back as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property GridCriteria() As String
            Get
                Return Me.GridCriteriaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.GridCriteriaField, value) <> true) Then
                    Me.GridCriteriaField = value
                    Me.RaisePropertyChanged("GridCriteria")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same snapshot-then-invoke pattern as the other classes, so a missing subscriber list is
        ''' tolerated. Handlers run synchronously on the setter's thread before the setter returns.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
