' Defines plain data records that DataContractSerializer writes to and reads from XML: a client
' record with contact, address, ticket-count and contract-date fields, a file record with a
' three-part version and raw bytes, an upload result, an application description, and a string
' list. Each class keeps one private field per member and exposes it through a property. The
' setter stores a value and raises PropertyChanged only when that value differs from the stored
' one. Each class also holds unrecognised XML elements in ExtensionData, so a read followed by a
' write keeps them. On each member, IsRequired makes the element mandatory when reading,
' EmitDefaultValue:=false drops it when Nothing, and Order fixes where it appears.
' ApplicationStructure nests an ArrayOfString for its file list.
Option Strict On
Option Explicit On


Namespace SoftwareUpdaterConsoleService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AnywhereClients", [Namespace]:="https://updater.norletraanywhere.co.uk/"),  _
     System.SerializableAttribute()>  _
    Partial Public Class AnywhereClients
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds XML elements that the serializer met on read but that match no member, and writes
        ''' them back on the next write. NonSerialized keeps this field out of the binary-formatter
        ''' path that SerializableAttribute enables, so that path loses those elements.
        ''' DebuggerStepThrough on each class makes the debugger step over all of these accessors.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Required on the wire: reading XML without this element throws SerializationException. It
        ''' defaults to 0 when never assigned, and that 0 is still written.
        ''' </summary>
        Private AnywhereIDField As Integer
        
        ''' <summary>
        ''' OptionalField only affects binary-formatter version tolerance. A stream without this
        ''' field leaves it Nothing instead of failing. DataContractSerializer ignores the
        ''' attribute.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TypeField As String
        
        ''' <summary>
        ''' A Date that is never set holds DateTime.MinValue, and because the member is required and
        ''' may emit defaults, that minimum date is written as-is.
        ''' </summary>
        Private LastAccessField As Date
        
        Private ActiveField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReleaseScheduleField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MainContactField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SchoolTypeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AddressLine1Field As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AddressLine2Field As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CountyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PostCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NorleTraVersionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OrganisationPrefixField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private WebsiteField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CustomerEmailField As String
        
        ''' <summary>
        ''' Both ticket counts are Long and required, so a zero count is still sent as an element
        ''' rather than omitted.
        ''' </summary>
        Private OpenPendingZendeskTicketsField As Long
        
        Private ClosedSolvedZendeskTicketsField As Long
        
        ''' <summary>
        ''' Nullable so the contract can say "no end date". The member is still required, so a
        ''' Nothing value is written as an element marked nil instead of being left out.
        ''' </summary>
        Private MaintenanceContractEndsField As System.Nullable(Of Date)
        
        Private OrganizationFoundInZendeskField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MATPasswordField As String
        
        ''' <summary>
        ''' Hidden from property grids by Browsable(false). Unlike the data members, assigning it
        ''' raises no PropertyChanged, because the serializer sets it during reads rather than
        ''' callers.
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
        ''' Members without Order are written first, in alphabetical order, before any ordered
        ''' member. Here that gives AnywhereID, Name, Type, then LastAccess (3), Active (4) and so
        ''' on up to MATPassword (20).
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property AnywhereID() As Integer
            Get
                Return Me.AnywhereIDField
            End Get
            Set
                ' Integer.Equals compares by value, so assigning 7 twice in a row raises
                ' PropertyChanged only on the first assignment.
                If (Me.AnywhereIDField.Equals(value) <> true) Then
                    Me.AnywhereIDField = value
                    Me.RaisePropertyChanged("AnywhereID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' With EmitDefaultValue:=false a Nothing name produces no element at all, and reading XML
        ''' that lacks the element leaves the field Nothing without error.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property Name() As String
            Get
                Return Me.NameField
            End Get
            Set
                ' ReferenceEquals compares string instances, not their text. A different String
                ' object holding the same characters counts as a change and raises the event
                ' again. Assigning Nothing over Nothing raises nothing.
                If (Object.ReferenceEquals(Me.NameField, value) <> true) Then
                    Me.NameField = value
                    Me.RaisePropertyChanged("Name")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property Type() As String
            Get
                Return Me.TypeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TypeField, value) <> true) Then
                    Me.TypeField = value
                    Me.RaisePropertyChanged("Type")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order values only need to sort. Writing starts at 3 because the unordered members
        ''' already come first, and the gap before it changes nothing on the wire.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=3)>  _
        Public Property LastAccess() As Date
            Get
                Return Me.LastAccessField
            End Get
            Set
                ' Date.Equals compares ticks and ignores Kind. Assigning the same instant with a
                ' different Kind therefore raises no event and keeps the old Kind in the field.
                If (Me.LastAccessField.Equals(value) <> true) Then
                    Me.LastAccessField = value
                    Me.RaisePropertyChanged("LastAccess")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=4)>  _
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
        ''' Like every string member here, this one is optional on read and omitted on write when
        ''' Nothing. Its Order of 5 places it straight after Active.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public Property ReleaseSchedule() As String
            Get
                Return Me.ReleaseScheduleField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReleaseScheduleField, value) <> true) Then
                    Me.ReleaseScheduleField = value
                    Me.RaisePropertyChanged("ReleaseSchedule")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public Property MainContact() As String
            Get
                Return Me.MainContactField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MainContactField, value) <> true) Then
                    Me.MainContactField = value
                    Me.RaisePropertyChanged("MainContact")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public Property SchoolType() As String
            Get
                Return Me.SchoolTypeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SchoolTypeField, value) <> true) Then
                    Me.SchoolTypeField = value
                    Me.RaisePropertyChanged("SchoolType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public Property AddressLine1() As String
            Get
                Return Me.AddressLine1Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.AddressLine1Field, value) <> true) Then
                    Me.AddressLine1Field = value
                    Me.RaisePropertyChanged("AddressLine1")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
        Public Property County() As String
            Get
                Return Me.CountyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CountyField, value) <> true) Then
                    Me.CountyField = value
                    Me.RaisePropertyChanged("County")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The address members run in a fixed sequence, AddressLine1 (8), AddressLine2 (9), County
        ''' (10), PostCode (11), so readers that depend on element order see them together.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=11)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=12)>  _
        Public Property NorleTraVersion() As String
            Get
                Return Me.NorleTraVersionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NorleTraVersionField, value) <> true) Then
                    Me.NorleTraVersionField = value
                    Me.RaisePropertyChanged("NorleTraVersion")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=13)>  _
        Public Property OrganisationPrefix() As String
            Get
                Return Me.OrganisationPrefixField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OrganisationPrefixField, value) <> true) Then
                    Me.OrganisationPrefixField = value
                    Me.RaisePropertyChanged("OrganisationPrefix")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=14)>  _
        Public Property Website() As String
            Get
                Return Me.WebsiteField
            End Get
            Set
                If (Object.ReferenceEquals(Me.WebsiteField, value) <> true) Then
                    Me.WebsiteField = value
                    Me.RaisePropertyChanged("Website")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=15)>  _
        Public Property CustomerEmail() As String
            Get
                Return Me.CustomerEmailField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CustomerEmailField, value) <> true) Then
                    Me.CustomerEmailField = value
                    Me.RaisePropertyChanged("CustomerEmail")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required with default emission, so a count of 0 is written explicitly. A reader that
        ''' finds the element missing fails instead of assuming zero.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=16)>  _
        Public Property OpenPendingZendeskTickets() As Long
            Get
                Return Me.OpenPendingZendeskTicketsField
            End Get
            Set
                If (Me.OpenPendingZendeskTicketsField.Equals(value) <> true) Then
                    Me.OpenPendingZendeskTicketsField = value
                    Me.RaisePropertyChanged("OpenPendingZendeskTickets")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=17)>  _
        Public Property ClosedSolvedZendeskTickets() As Long
            Get
                Return Me.ClosedSolvedZendeskTicketsField
            End Get
            Set
                If (Me.ClosedSolvedZendeskTicketsField.Equals(value) <> true) Then
                    Me.ClosedSolvedZendeskTicketsField = value
                    Me.RaisePropertyChanged("ClosedSolvedZendeskTickets")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required even though nullable. The element must be present when reading, but it may
        ''' carry nil, which deserializes to Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=18)>  _
        Public Property MaintenanceContractEnds() As System.Nullable(Of Date)
            Get
                Return Me.MaintenanceContractEndsField
            End Get
            Set
                ' Nullable Equals treats two Nothing values as equal and a Nothing versus a date
                ' as different. Clearing a stored date raises the event, and clearing an already
                ' empty one does not.
                If (Me.MaintenanceContractEndsField.Equals(value) <> true) Then
                    Me.MaintenanceContractEndsField = value
                    Me.RaisePropertyChanged("MaintenanceContractEnds")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=19)>  _
        Public Property OrganizationFoundInZendesk() As Boolean
            Get
                Return Me.OrganizationFoundInZendeskField
            End Get
            Set
                ' A plain flag. Unlike the string members it is always written, so False is sent
                ' explicitly.
                If (Me.OrganizationFoundInZendeskField.Equals(value) <> true) Then
                    Me.OrganizationFoundInZendeskField = value
                    Me.RaisePropertyChanged("OrganizationFoundInZendesk")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The highest Order in this contract, so this is the last element written. Like the other
        ''' strings it is dropped when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=20)>  _
        Public Property MATPassword() As String
            Get
                Return Me.MATPasswordField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MATPasswordField, value) <> true) Then
                    Me.MATPasswordField = value
                    Me.RaisePropertyChanged("MATPassword")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A single event shared by every setter in the class. Handlers run synchronously, on
        ''' whatever thread assigned the property.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived classes can raise the same notification. RaiseEvent does nothing
        ''' when no handler is attached, so setters are cheap without subscribers.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The field is already updated when this runs. An exception thrown by a handler
            ' escapes the setter but does not undo the assignment.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="NorleTraFileStructure", [Namespace]:="https://updater.norletraanywhere.co.uk/"),  _
     System.SerializableAttribute()>  _
    Partial Public Class NorleTraFileStructure
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same extension-data handling as the client record, now for a record that pairs file
        ''' metadata with its bytes.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileNameField As String
        
        ''' <summary>
        ''' Major, minor and incremental parts are kept as three separate required integers rather
        ''' than one version string. Comparing two versions means checking them in that order.
        ''' </summary>
        Private Version_MajorField As Integer
        
        Private Version_MinorField As Integer
        
        Private Version_IncrementalField As Integer
        
        Private DateLastModifiedField As Date
        
        ''' <summary>
        ''' Stored independently of FileContent. Nothing in this class checks that it matches the
        ''' length of the byte array.
        ''' </summary>
        Private FileSizeField As Long
        
        ''' <summary>
        ''' A byte array, which DataContractSerializer writes as base64 text. That text is about a
        ''' third longer than the raw bytes, for example 3 bytes become 4 characters.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileContentField() As Byte
        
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
        ''' Write order: FileName, Version_Major and Version_Minor carry no Order, so they come
        ''' first, alphabetically. Then follow Version_Incremental (3), DateLastModified (4),
        ''' FileSize (5) and FileContent (6).
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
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
        ''' Required, so a missing major number fails the read rather than defaulting to 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Version_Major() As Integer
            Get
                Return Me.Version_MajorField
            End Get
            Set
                If (Me.Version_MajorField.Equals(value) <> true) Then
                    Me.Version_MajorField = value
                    Me.RaisePropertyChanged("Version_Major")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Version_Minor() As Integer
            Get
                Return Me.Version_MinorField
            End Get
            Set
                If (Me.Version_MinorField.Equals(value) <> true) Then
                    Me.Version_MinorField = value
                    Me.RaisePropertyChanged("Version_Minor")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Ordered after the two unordered version parts, which separates it from them on the wire
        ''' even though all three belong together.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=3)>  _
        Public Property Version_Incremental() As Integer
            Get
                Return Me.Version_IncrementalField
            End Get
            Set
                If (Me.Version_IncrementalField.Equals(value) <> true) Then
                    Me.Version_IncrementalField = value
                    Me.RaisePropertyChanged("Version_Incremental")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=4)>  _
        Public Property DateLastModified() As Date
            Get
                Return Me.DateLastModifiedField
            End Get
            Set
                ' As with other Date members, only ticks decide whether the change event fires.
                ' Kind is not compared.
                If (Me.DateLastModifiedField.Equals(value) <> true) Then
                    Me.DateLastModifiedField = value
                    Me.RaisePropertyChanged("DateLastModified")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=5)>  _
        Public Property FileSize() As Long
            Get
                Return Me.FileSizeField
            End Get
            Set
                If (Me.FileSizeField.Equals(value) <> true) Then
                    Me.FileSizeField = value
                    Me.RaisePropertyChanged("FileSize")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public Property FileContent() As Byte()
            Get
                Return Me.FileContentField
            End Get
            Set
                ' ReferenceEquals on an array means that changing bytes inside the current array
                ' raises no event. Only assigning a different array, or Nothing, is seen as a
                ' change.
                If (Object.ReferenceEquals(Me.FileContentField, value) <> true) Then
                    Me.FileContentField = value
                    Me.RaisePropertyChanged("FileContent")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PutFileResult", [Namespace]:="https://updater.norletraanywhere.co.uk/"),  _
     System.SerializableAttribute()>  _
    Partial Public Class PutFileResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same extension-data handling as the other contracts, here for a two-member result
        ''' record.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Required, so every result states success or failure explicitly. False is never omitted.
        ''' </summary>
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
        ''' Success has no Order and is written before Exception (Order 1), giving the sequence
        ''' Success then Exception.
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
        ''' A text member rather than an exception object. When Nothing it is left out of the XML
        ''' entirely, and a reader sees Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property Exception() As String
            Get
                Return Me.ExceptionField
            End Get
            Set
                ' Instance comparison again: setting a newly built message with identical text
                ' still raises PropertyChanged.
                If (Object.ReferenceEquals(Me.ExceptionField, value) <> true) Then
                    Me.ExceptionField = value
                    Me.RaisePropertyChanged("Exception")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises the notification for the result record. The name passed must match the property
        ''' name exactly for binding to pick it up.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ApplicationStructure", [Namespace]:="https://updater.norletraanywhere.co.uk/"),  _
     System.SerializableAttribute()>  _
    Partial Public Class ApplicationStructure
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Extension data for the application record. With it, elements written by a newer contract
        ''' version survive a read and write through this class.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The only unordered member in this contract, so it is always the first element written.
        ''' </summary>
        Private TableKeyField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ApplicationNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LocalApplicationPathField As String
        
        Private ActiveField As Boolean
        
        ''' <summary>
        ''' Both colour members are plain required Integers. A value of 0 is written rather than
        ''' omitted, and no conversion or range check is applied here.
        ''' </summary>
        Private ApplicationColourField As Integer
        
        Private DemoKitColourField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ApplicationFilePathField As String
        
        ''' <summary>
        ''' A required flag that is independent of ApplicationServiceName. The class does not
        ''' enforce that a name is present when this is True.
        ''' </summary>
        Private IsApplicationAServiceField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ApplicationServiceNameField As String
        
        ''' <summary>
        ''' Required Boolean. Like the other flags, False is sent explicitly and must be present
        ''' when reading.
        ''' </summary>
        Private HasInitialFileListBeenObtainedField As Boolean
        
        Private IsMainApplicationField As Boolean
        
        ''' <summary>
        ''' Typed as the collection contract declared at the end of the namespace, which writes each
        ''' entry as an element named "string".
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ApplicationFilesToCheckField As VelveVel.SoftwareUpdaterConsoleService.ArrayOfString
        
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
        ''' Write order: TableKey first, then ApplicationName (1), LocalApplicationPath (2), Active
        ''' (3) and on through ApplicationFilesToCheck (11).
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property TableKey() As Integer
            Get
                Return Me.TableKeyField
            End Get
            Set
                If (Me.TableKeyField.Equals(value) <> true) Then
                    Me.TableKeyField = value
                    Me.RaisePropertyChanged("TableKey")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property ApplicationName() As String
            Get
                Return Me.ApplicationNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ApplicationNameField, value) <> true) Then
                    Me.ApplicationNameField = value
                    Me.RaisePropertyChanged("ApplicationName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property LocalApplicationPath() As String
            Get
                Return Me.LocalApplicationPathField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LocalApplicationPathField, value) <> true) Then
                    Me.LocalApplicationPathField = value
                    Me.RaisePropertyChanged("LocalApplicationPath")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=3)>  _
        Public Property Active() As Boolean
            Get
                Return Me.ActiveField
            End Get
            Set
                ' Same name as the client record's Active member but a separate contract. Here its
                ' Order is 3 rather than 4.
                If (Me.ActiveField.Equals(value) <> true) Then
                    Me.ActiveField = value
                    Me.RaisePropertyChanged("Active")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=4)>  _
        Public Property ApplicationColour() As Integer
            Get
                Return Me.ApplicationColourField
            End Get
            Set
                If (Me.ApplicationColourField.Equals(value) <> true) Then
                    Me.ApplicationColourField = value
                    Me.RaisePropertyChanged("ApplicationColour")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=5)>  _
        Public Property DemoKitColour() As Integer
            Get
                Return Me.DemoKitColourField
            End Get
            Set
                If (Me.DemoKitColourField.Equals(value) <> true) Then
                    Me.DemoKitColourField = value
                    Me.RaisePropertyChanged("DemoKitColour")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public Property ApplicationFilePath() As String
            Get
                Return Me.ApplicationFilePathField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ApplicationFilePathField, value) <> true) Then
                    Me.ApplicationFilePathField = value
                    Me.RaisePropertyChanged("ApplicationFilePath")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=7)>  _
        Public Property IsApplicationAService() As Boolean
            Get
                Return Me.IsApplicationAServiceField
            End Get
            Set
                If (Me.IsApplicationAServiceField.Equals(value) <> true) Then
                    Me.IsApplicationAServiceField = value
                    Me.RaisePropertyChanged("IsApplicationAService")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public Property ApplicationServiceName() As String
            Get
                Return Me.ApplicationServiceNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ApplicationServiceNameField, value) <> true) Then
                    ' Instance comparison: assigning a new string with the same service name still
                    ' notifies listeners.
                    Me.ApplicationServiceNameField = value
                    Me.RaisePropertyChanged("ApplicationServiceName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=9)>  _
        Public Property HasInitialFileListBeenObtained() As Boolean
            Get
                Return Me.HasInitialFileListBeenObtainedField
            End Get
            Set
                If (Me.HasInitialFileListBeenObtainedField.Equals(value) <> true) Then
                    Me.HasInitialFileListBeenObtainedField = value
                    Me.RaisePropertyChanged("HasInitialFileListBeenObtained")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=10)>  _
        Public Property IsMainApplication() As Boolean
            Get
                Return Me.IsMainApplicationField
            End Get
            Set
                If (Me.IsMainApplicationField.Equals(value) <> true) Then
                    Me.IsMainApplicationField = value
                    Me.RaisePropertyChanged("IsMainApplication")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' When Nothing the list is left out of the XML. An empty list is still written as an
        ''' element with no children, and reading it back yields an empty list rather than Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=11)>  _
        Public Property ApplicationFilesToCheck() As VelveVel.SoftwareUpdaterConsoleService.ArrayOfString
            Get
                Return Me.ApplicationFilesToCheckField
            End Get
            Set
                ' Only replacing the list object raises the event. Adding or removing entries on
                ' the current list goes unnoticed, because List(Of String) raises no change
                ' notifications.
                If (Object.ReferenceEquals(Me.ApplicationFilesToCheckField, value) <> true) Then
                    Me.ApplicationFilesToCheckField = value
                    Me.RaisePropertyChanged("ApplicationFilesToCheck")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises the notification for the application record, synchronously on the caller's
        ''' thread, and does nothing when there are no subscribers.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfString", [Namespace]:="https://updater.norletraanywhere.co.uk/", ItemName:="string"),  _
     System.SerializableAttribute()>  _
    Partial Public Class ArrayOfString
        Inherits System.Collections.Generic.List(Of String)
    End Class
End Namespace
