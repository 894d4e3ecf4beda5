' Defines the data contracts that DataContractSerializer reads and writes for a service's report,
' token and failed-download replies. Five of the seven types are reply envelopes with the same
' start: a required Success flag with no Order, then an optional Exception string at Order 1. Four
' of those envelopes add payload members after Exception, while ReportLayout and
' AnywhereTokenInformation are element types carried inside those payload arrays. Every type keeps
' each value in a private field and exposes it through a property whose setter raises
' PropertyChanged only on a detected change. Each type also holds ExtensionData, so elements the
' contract does not declare survive a read followed by a write.
Namespace SoftwareUpdaterConsoleService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetReportSchedulesResult", [Namespace]:="https://updater.norletraanywhere.co.uk/"),  _
     System.SerializableAttribute()>  _
    Partial Public Class GetReportSchedulesResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds elements that DataContractSerializer met on read but that match no DataMember
        ''' here; the serializer fills it when reading and writes it back when writing.
        ''' NonSerialized keeps it out of the formatter-based serialization that
        ''' SerializableAttribute enables.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' There is no OptionalField mark here, so formatter-based deserialization of a stream
        ''' lacking this field raises an error, while the OptionalField members may be absent.
        ''' </summary>
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' An Integer that defaults to 0, so a fresh instance reports schedule table 0 until the
        ''' reply or a caller sets it.
        ''' </summary>
        Private TimeTableIDField As Integer
        
        ''' <summary>
        ''' Stays Nothing unless the reply carries the array or a caller assigns one, so readers
        ''' must test for Nothing before using Length.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ResultField() As ReportScheduleInformation
        
        ''' <summary>
        ''' Implements IExtensibleDataObject; Browsable(false) hides it from designer property grids
        ''' so only the contract's own members show there.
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
        ''' With no Order, Success is written before every ordered member. IsRequired makes
        ''' deserialization throw a SerializationException when the element is absent, and because
        ''' the element is always written, a False value still appears on the wire.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Success() As Boolean
            Get
                Return Me.SuccessField
            End Get
            Set
                ' Equals compares Booleans by value, so assigning False when the field already
                ' holds False raises nothing and listeners hear only real changes.
                If (Me.SuccessField.Equals(value) <> true) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' With EmitDefaultValue false, an Exception of Nothing leaves the element out entirely
        ''' instead of writing a nil element; Order 1 places it right after Success.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property Exception() As String
            Get
                Return Me.ExceptionField
            End Get
            Set
                ' ReferenceEquals compares identity, not text: a different String instance holding
                ' the same characters still raises PropertyChanged, while the identical instance
                ' does not.
                If (Object.ReferenceEquals(Me.ExceptionField, value) <> true) Then
                    Me.ExceptionField = value
                    Me.RaisePropertyChanged("Exception")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required with Order 2, so it is written after Exception and before Result even when it
        ''' is 0; a reply lacking it fails to deserialize.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=2)>  _
        Public Property TimeTableID() As Integer
            Get
                Return Me.TimeTableIDField
            End Get
            Set
                If (Me.TimeTableIDField.Equals(value) <> true) Then
                    Me.TimeTableIDField = value
                    Me.RaisePropertyChanged("TimeTableID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing is the default and is omitted from the output, but an empty array is not Nothing
        ''' and is written as an empty element, so a reader can tell no array apart from zero
        ''' schedules.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property Result() As ReportScheduleInformation()
            Get
                Return Me.ResultField
            End Get
            Set
                ' Only the array reference is compared, so a new array notifies while changing
                ' elements inside the current array raises nothing.
                If (Object.ReferenceEquals(Me.ResultField, value) <> true) Then
                    Me.ResultField = value
                    Me.RaisePropertyChanged("Result")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' VB backs this event with a hidden PropertyChangedEvent field, which RaisePropertyChanged
        ''' reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each setter passes its property name as a literal string, so renaming a property without
        ''' changing that string leaves listeners hearing the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local before testing it means a handler removed on
            ' another thread between the test and the call cannot leave a null delegate to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetReportLayoutsFromTypeResult", [Namespace]:="https://updater.norletraanywhere.co.uk/"),  _
     System.SerializableAttribute()>  _
    Partial Public Class GetReportLayoutsFromTypeResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same envelope start as the schedules reply, with a single Layouts array at Order 2 in
        ''' place of the TimeTableID and Result pair.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LayoutsField() As ReportLayout
        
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
        ''' The written sequence is Success, Exception (1), Layouts (2). DataContractSerializer
        ''' reads elements in that sequence, so a reply whose elements arrive in another order does
        ''' not fill these members as expected.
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
        ''' When the reply omits Layouts, the field stays Nothing rather than becoming an empty
        ''' array, so loops over it need a Nothing check first.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property Layouts() As ReportLayout()
            Get
                Return Me.LayoutsField
            End Get
            Set
                ' A new array instance notifies; editing entries of the array already held does
                ' not.
                If (Object.ReferenceEquals(Me.LayoutsField, value) <> true) Then
                    Me.LayoutsField = value
                    Me.RaisePropertyChanged("Layouts")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The same local-copy pattern as the other types guards the invoke against a handler
            ' removed concurrently.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReportLayout", [Namespace]:="https://updater.norletraanywhere.co.uk/"),  _
     System.SerializableAttribute()>  _
    Partial Public Class ReportLayout
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' An element type of the Layouts array. Its two members carry no Order, so they are
        ''' written alphabetically: ReportID, then ReportName.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private ReportIDField As Integer
        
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
        
        ''' <summary>
        ''' Required, so a layout element without ReportID fails deserialization, and a ReportID of
        ''' 0 is still written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property ReportID() As Integer
            Get
                Return Me.ReportIDField
            End Get
            Set
                If (Me.ReportIDField.Equals(value) <> true) Then
                    Me.ReportIDField = value
                    Me.RaisePropertyChanged("ReportID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A ReportName of Nothing is left out of the output, so an element can carry only its ID.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property ReportName() As String
            Get
                Return Me.ReportNameField
            End Get
            Set
                ' Identity comparison: replacing the name with an equal but separate string still
                ' notifies.
                If (Object.ReferenceEquals(Me.ReportNameField, value) <> true) Then
                    Me.ReportNameField = value
                    Me.RaisePropertyChanged("ReportName")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called only from this type's setters, after each field has already been updated, so
        ''' handlers read the new value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CreateNewReportResult", [Namespace]:="https://updater.norletraanywhere.co.uk/"),  _
     System.SerializableAttribute()>  _
    Partial Public Class CreateNewReportResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds only the Success and Exception pair with no payload member, so the reply's outcome
        ''' is the flag and the optional text alone.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private SuccessField As Boolean
        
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
        
        ''' <summary>
        ''' Required and unordered, so it is written first; a Success of False still appears in the
        ''' output.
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
        ''' Order 1 follows Success; Nothing omits the element.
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reads the hidden event field into a local so the null test and the call use the same
            ' delegate.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AnywhereTokenInformationResult", [Namespace]:="https://updater.norletraanywhere.co.uk/"),  _
     System.SerializableAttribute()>  _
    Partial Public Class AnywhereTokenInformationResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Envelope whose payload, AnywhereTokenInfo at Order 2, is an array of
        ''' AnywhereTokenInformation elements.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnywhereTokenInfoField() As AnywhereTokenInformation
        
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
        ''' Nothing omits the element, and a reply without it leaves the field Nothing; an empty
        ''' array is written and read back as zero entries.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property AnywhereTokenInfo() As AnywhereTokenInformation()
            Get
                Return Me.AnywhereTokenInfoField
            End Get
            Set
                ' A new array instance notifies, but changes to entries inside the current array
                ' raise nothing.
                If (Object.ReferenceEquals(Me.AnywhereTokenInfoField, value) <> true) Then
                    Me.AnywhereTokenInfoField = value
                    Me.RaisePropertyChanged("AnywhereTokenInfo")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same copy-then-test guard as the other types.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AnywhereTokenInformation", [Namespace]:="https://updater.norletraanywhere.co.uk/"),  _
     System.SerializableAttribute()>  _
    Partial Public Class AnywhereTokenInformation
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Unknown elements inside each token entry are kept here per element, not on the enclosing
        ''' reply.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Unordered members are written first, alphabetically, then the ordered ones by number.
        ''' The sequence is NorleTraAnywhereID, NorleTraAnywhereName, LastSuccessfulToken (2),
        ''' LastFailedToken (3), NorleTraVersion (4). Adding an Order to either of the first two
        ''' changes that sequence.
        ''' </summary>
        Private NorleTraAnywhereIDField As Integer
        
        ''' <summary>
        ''' OptionalField lets a formatter stream without this name deserialize, leaving the field
        ''' Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NorleTraAnywhereNameField As String
        
        ''' <summary>
        ''' Nullable(Of Date) lets an absent value differ from Date.MinValue. Its property is
        ''' IsRequired with EmitDefaultValue left at its default, so Nothing is still written, as a
        ''' nil element, rather than dropped.
        ''' </summary>
        Private LastSuccessfulTokenField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Behaves like the field above: required on the wire and written as nil when Nothing.
        ''' </summary>
        Private LastFailedTokenField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Written last, at Order 4, after both nullable dates.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NorleTraVersionField As String
        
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
        ''' Required, so a token entry lacking its ID fails deserialization; 0 is still written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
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
        
        ''' <summary>
        ''' Nothing omits the element, so an entry may carry only its ID and the later ordered
        ''' members.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property NorleTraAnywhereName() As String
            Get
                Return Me.NorleTraAnywhereNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NorleTraAnywhereNameField, value) <> true) Then
                    Me.NorleTraAnywhereNameField = value
                    Me.RaisePropertyChanged("NorleTraAnywhereName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The element must be present, but it may be nil, which reads back as a Nullable with no
        ''' value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=2)>  _
        Public Property LastSuccessfulToken() As System.Nullable(Of Date)
            Get
                Return Me.LastSuccessfulTokenField
            End Get
            Set
                ' Nullable Equals treats Nothing and Nothing as equal, so clearing an empty value
                ' raises nothing. Two Dates with the same ticks but a different Kind also compare
                ' equal, so changing only the Kind does not notify.
                If (Me.LastSuccessfulTokenField.Equals(value) <> true) Then
                    Me.LastSuccessfulTokenField = value
                    Me.RaisePropertyChanged("LastSuccessfulToken")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 places this after LastSuccessfulToken and before the version string; like that
        ''' member, it is required but may be nil.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=3)>  _
        Public Property LastFailedToken() As System.Nullable(Of Date)
            Get
                Return Me.LastFailedTokenField
            End Get
            Set
                ' The same Nullable comparison applies: setting a Date equal in ticks to the
                ' stored one is ignored.
                If (Me.LastFailedTokenField.Equals(value) <> true) Then
                    Me.LastFailedTokenField = value
                    Me.RaisePropertyChanged("LastFailedToken")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' EmitDefaultValue false drops this element when Nothing, unlike the two dates before it,
        ''' which are written as nil.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Property NorleTraVersion() As String
            Get
                Return Me.NorleTraVersionField
            End Get
            Set
                ' Identity comparison on strings, so an equal but separate version string still
                ' raises PropertyChanged.
                If (Object.ReferenceEquals(Me.NorleTraVersionField, value) <> true) Then
                    Me.NorleTraVersionField = value
                    Me.RaisePropertyChanged("NorleTraVersion")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Takes the delegate into a local before the null test, as in every type here.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="FailedDownloadStructureResult", [Namespace]:="https://updater.norletraanywhere.co.uk/"),  _
     System.SerializableAttribute()>  _
    Partial Public Class FailedDownloadStructureResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Envelope whose payload, FailedDownloads at Order 2, is an array of
        ''' FailedDownloadInformation.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Not OptionalField, so it must be present in a formatter stream.
        ''' </summary>
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' Stays Nothing when the reply omits the array; a caller that only counts entries must
        ''' handle Nothing as well as length zero.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FailedDownloadsField() As FailedDownloadInformation
        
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
        ''' Written after Success and Exception; Nothing is omitted, while an empty array is written
        ''' as an empty element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property FailedDownloads() As FailedDownloadInformation()
            Get
                Return Me.FailedDownloadsField
            End Get
            Set
                ' Only replacing the array notifies; altering entries in place raises nothing.
                If (Object.ReferenceEquals(Me.FailedDownloadsField, value) <> true) Then
                    Me.FailedDownloadsField = value
                    Me.RaisePropertyChanged("FailedDownloads")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local copy keeps the null test and the invoke on the same delegate even if
            ' handlers change concurrently.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
