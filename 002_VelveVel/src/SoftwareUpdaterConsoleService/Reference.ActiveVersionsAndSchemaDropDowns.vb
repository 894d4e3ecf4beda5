' Defines six data contracts exchanged with the software updater service: a diary entry and a
' summary for an active version, plus four result envelopes for version lookup, deleting an active
' update and fetching advanced or basic schema details for drop-downs. Each class keeps its values
' in private fields behind properties whose setters compare the incoming value, store it, and then
' raise PropertyChanged, so bound views refresh only on a detected change. Every class also
' carries an ExtensionData slot that holds XML elements its contract does not declare, so they
' survive a read-modify-write round trip. The result envelopes share one shape: a required Success
' flag, an optional Exception text, then the operation-specific payload.
Namespace SoftwareUpdaterConsoleService
    
    ''' <summary>
    ''' Exposed to the data contract serializer under the name ActiveVersionDiaryEntry in the
    ''' service's XML namespace; renaming the class leaves the wire name unchanged, but changing
    ''' Name or Namespace here breaks compatibility with the service. DebuggerStepThrough makes the
    ''' debugger step over these accessors.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ActiveVersionDiaryEntry", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Public Class ActiveVersionDiaryEntry
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Marked NonSerialized so the [Serializable] formatter path skips it; the data contract
        ''' serializer reaches it through the IExtensibleDataObject.ExtensionData property instead.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private VersionIDField As Integer
        
        ''' <summary>
        ''' OptionalField lets the [Serializable] formatter accept older payloads where this field
        ''' is absent, leaving it Nothing rather than failing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VersionStringField As String
        
        ''' <summary>
        ''' Nullable so a version with no recorded creation or milestone date can be represented;
        ''' the properties below still require the element to be present on the wire.
        ''' </summary>
        Private DateVersionCreatedField As System.Nullable(Of Date)
        
        Private DateLastMilestoneField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserMilestoneField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private InfoStringField As String
        
        Private ApplicationIDField As Integer
        
        ''' <summary>
        ''' Holds elements the serializer found but could not map to a member; assigning Nothing
        ''' discards them, so they are lost when the object is sent back. Browsable(false) hides it
        ''' from property grids.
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
        ''' IsRequired makes deserialization throw if the VersionID element is missing. With no
        ''' Order it sorts among the unordered members alphabetically, so VersionID precedes
        ''' VersionString at the head of the element sequence.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property VersionID() As Integer
            Get
                Return Me.VersionIDField
            End Get
            Set
                ' Value comparison for Integer, so assigning the current number again raises no
                ' event.
                If (Me.VersionIDField.Equals(value) <> true) Then
                    Me.VersionIDField = value
                    Me.RaisePropertyChanged("VersionID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' EmitDefaultValue false omits the element entirely when the string is Nothing, so
        ''' receivers must treat a missing VersionString as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property VersionString() As String
            Get
                Return Me.VersionStringField
            End Get
            Set
                ' Strings are compared by reference, not content: assigning a different String
                ' instance with identical text still stores it and raises PropertyChanged, while
                ' reassigning the same instance raises nothing.
                If (Object.ReferenceEquals(Me.VersionStringField, value) <> true) Then
                    Me.VersionStringField = value
                    Me.RaisePropertyChanged("VersionString")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 places this element after the unordered VersionID and VersionString. Because
        ''' IsRequired is set and EmitDefaultValue is left at its default, the element is always
        ''' written, as a nil element when the value is Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=2)>  _
        Public Property DateVersionCreated() As System.Nullable(Of Date)
            Get
                Return Me.DateVersionCreatedField
            End Get
            Set
                ' Nullable Equals treats two empty values as equal and an empty value as unequal
                ' to any date, so changing from Nothing to a date, or back, raises
                ' PropertyChanged.
                If (Me.DateVersionCreatedField.Equals(value) <> true) Then
                    Me.DateVersionCreatedField = value
                    Me.RaisePropertyChanged("DateVersionCreated")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 follows DateVersionCreated; like it, the element must be present but may be nil.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=3)>  _
        Public Property DateLastMilestone() As System.Nullable(Of Date)
            Get
                Return Me.DateLastMilestoneField
            End Get
            Set
                If (Me.DateLastMilestoneField.Equals(value) <> true) Then
                    Me.DateLastMilestoneField = value
                    Me.RaisePropertyChanged("DateLastMilestone")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4 and omitted when Nothing; the reference comparison in the setter applies as for
        ''' VersionString.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Property UserMilestone() As String
            Get
                Return Me.UserMilestoneField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UserMilestoneField, value) <> true) Then
                    Me.UserMilestoneField = value
                    Me.RaisePropertyChanged("UserMilestone")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 5, omitted when Nothing; setting the same text through a new String instance still
        ''' raises PropertyChanged.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public Property InfoString() As String
            Get
                Return Me.InfoStringField
            End Get
            Set
                If (Object.ReferenceEquals(Me.InfoStringField, value) <> true) Then
                    Me.InfoStringField = value
                    Me.RaisePropertyChanged("InfoString")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 6 makes ApplicationID the last element. The full sequence is VersionID,
        ''' VersionString, DateVersionCreated, DateLastMilestone, UserMilestone, InfoString,
        ''' ApplicationID; Order 1 is unused, which the serializer allows.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=6)>  _
        Public Property ApplicationID() As Integer
            Get
                Return Me.ApplicationIDField
            End Get
            Set
                If (Me.ApplicationIDField.Equals(value) <> true) Then
                    Me.ApplicationIDField = value
                    Me.RaisePropertyChanged("ApplicationID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by every property setter after its field is updated, so handlers that read the
        ''' property back see the new value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' VB's RaiseEvent does nothing when no handler is attached, so setters may call this
        ''' unconditionally; the name passed must match the property name exactly for data binding
        ''' to refresh the right field.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Summary of an active version under the contract name ActiveVersion; the element order is
    ''' VersionID, then MajorVersion, MinorVersion, IncrementalVersion, TypeOfUpdate, VersionString
    ''' and UpdateStatus, following the Order values 1 to 6.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ActiveVersion", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Public Class ActiveVersion
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The three integer parts are stored separately from VersionString; nothing in this class
        ''' keeps them consistent with that string, so callers must set both if they need them to
        ''' agree.
        ''' </summary>
        Private VersionIDField As Integer
        
        Private MajorVersionField As Integer
        
        Private MinorVersionField As Integer
        
        Private IncrementalVersionField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TypeOfUpdateField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VersionStringField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UpdateStatusField As String
        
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
        ''' Required and unordered, so it is written first and its absence makes deserialization
        ''' fail.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property VersionID() As Integer
            Get
                Return Me.VersionIDField
            End Get
            Set
                If (Me.VersionIDField.Equals(value) <> true) Then
                    Me.VersionIDField = value
                    Me.RaisePropertyChanged("VersionID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required with Order 1; an Integer never holds Nothing, so the element always carries a
        ''' number, 0 when never set.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=1)>  _
        Public Property MajorVersion() As Integer
            Get
                Return Me.MajorVersionField
            End Get
            Set
                If (Me.MajorVersionField.Equals(value) <> true) Then
                    Me.MajorVersionField = value
                    Me.RaisePropertyChanged("MajorVersion")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 keeps MinorVersion between MajorVersion and IncrementalVersion in the XML
        ''' sequence.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=2)>  _
        Public Property MinorVersion() As Integer
            Get
                Return Me.MinorVersionField
            End Get
            Set
                If (Me.MinorVersionField.Equals(value) <> true) Then
                    Me.MinorVersionField = value
                    Me.RaisePropertyChanged("MinorVersion")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3, required; the last of the numeric parts before the optional strings.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=3)>  _
        Public Property IncrementalVersion() As Integer
            Get
                Return Me.IncrementalVersionField
            End Get
            Set
                If (Me.IncrementalVersionField.Equals(value) <> true) Then
                    Me.IncrementalVersionField = value
                    Me.RaisePropertyChanged("IncrementalVersion")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4 and omitted when Nothing, so a version without an update type produces no
        ''' TypeOfUpdate element at all.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Property TypeOfUpdate() As String
            Get
                Return Me.TypeOfUpdateField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TypeOfUpdateField, value) <> true) Then
                    Me.TypeOfUpdateField = value
                    Me.RaisePropertyChanged("TypeOfUpdate")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 5; a Nothing value is omitted instead of written as nil, unlike the required
        ''' members above.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public Property VersionString() As String
            Get
                Return Me.VersionStringField
            End Get
            Set
                If (Object.ReferenceEquals(Me.VersionStringField, value) <> true) Then
                    Me.VersionStringField = value
                    Me.RaisePropertyChanged("VersionString")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 6, the final element; omitted when Nothing, and the setter's reference comparison
        ''' means equal text in a new instance still raises PropertyChanged.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public Property UpdateStatus() As String
            Get
                Return Me.UpdateStatusField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UpdateStatusField, value) <> true) Then
                    Me.UpdateStatusField = value
                    Me.RaisePropertyChanged("UpdateStatus")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by every setter in ActiveVersion; a property added later must pass its own exact
        ''' name here.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Result envelope for a version request: Success is always sent, while Exception and Version
    ''' are written only when they hold a string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="VersionResult", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Public Class VersionResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Boolean with no OptionalField, so the [Serializable] formatter expects it to be present;
        ''' it defaults to False until set.
        ''' </summary>
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VersionField As String
        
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
        ''' Required and unordered, so Success leads the message; a reply without it fails to
        ''' deserialize rather than being read as False.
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
        ''' Order 1 and omitted when Nothing, so a successful reply normally carries no Exception
        ''' element; readers must check for Nothing before using it.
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
        
        ''' <summary>
        ''' Order 2 places Version after Exception; both optional strings can be absent together.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raised after the field is assigned; with no subscribers the call has no effect.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Result of deleting an active update, carrying only the required Success flag and an optional
    ''' Exception text, in that element order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DeleteActiveUpdateResult", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Public Class DeleteActiveUpdateResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Starts as False, so an instance built locally reports failure until Success is set
        ''' explicitly.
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
        ''' Required; the unordered position places it before Exception at Order 1.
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
        ''' Omitted from the XML when Nothing; assigning an empty string instead would emit an empty
        ''' element, because only Nothing counts as the default.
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
        
        ''' <summary>
        ''' Same notification helper as the other contracts; the event argument carries only the
        ''' property name, not the old or new value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Result of the advanced schema request for drop-downs: Success, then optional Exception,
    ''' Schema, ProgramaticData and ProgramaticSchema at Orders 1 to 4.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetAdvancedSchemaDetailsForDropDownResult", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Public Class GetAdvancedSchemaDetailsForDropDownResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' Each of the three payload strings is optional under the [Serializable] formatter and
        ''' omitted under the data contract serializer when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SchemaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProgramaticDataField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProgramaticSchemaField As String
        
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
        
        ''' <summary>
        ''' Order 1 comes after the unordered Success; omitted when Nothing.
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
        
        ''' <summary>
        ''' Order 2; carried as a plain string, so any structure inside it is interpreted by the
        ''' caller, not by this class.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property Schema() As String
            Get
                Return Me.SchemaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SchemaField, value) <> true) Then
                    Me.SchemaField = value
                    Me.RaisePropertyChanged("Schema")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 keeps ProgramaticData between Schema and ProgramaticSchema; omitted when
        ''' Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property ProgramaticData() As String
            Get
                Return Me.ProgramaticDataField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ProgramaticDataField, value) <> true) Then
                    Me.ProgramaticDataField = value
                    Me.RaisePropertyChanged("ProgramaticData")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4, the last element; reassigning identical text through a new String instance
        ''' still raises PropertyChanged because of the reference comparison.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Property ProgramaticSchema() As String
            Get
                Return Me.ProgramaticSchemaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ProgramaticSchemaField, value) <> true) Then
                    Me.ProgramaticSchemaField = value
                    Me.RaisePropertyChanged("ProgramaticSchema")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises the event synchronously on the setter's thread, so a bound UI must marshal
        ''' updates if the setter runs off the UI thread.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Result of the basic schema request: a required Success flag, an optional Exception, and an
    ''' array of BasicSchemaDetailsForDropDown entries at Order 2.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetBasicSchemaDetailsResult", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Public Class GetBasicSchemaDetailsResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' Stored as an array reference, not copied; the caller and this object share the same
        ''' array after assignment.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SchemaDetailsField() As BasicSchemaDetailsForDropDown
        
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
        ''' Omitted when Nothing, so an absent element arrives as Nothing rather than as an empty
        ''' array; callers must check for Nothing before taking Length or looping.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property SchemaDetails() As BasicSchemaDetailsForDropDown()
            Get
                Return Me.SchemaDetailsField
            End Get
            Set
                ' Compared by reference, so changing elements inside the current array raises no
                ' PropertyChanged; only assigning a different array instance, even one with equal
                ' contents, notifies listeners.
                If (Object.ReferenceEquals(Me.SchemaDetailsField, value) <> true) Then
                    Me.SchemaDetailsField = value
                    Me.RaisePropertyChanged("SchemaDetails")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raised only for whole-property changes; element edits inside SchemaDetails do not pass
        ''' through here.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
