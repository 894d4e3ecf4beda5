' Defines the data contracts exchanged with the updater service: a machine number, database size
' samples and the result that wraps them, descriptions of applications and of update files, and
' result wrappers for writing and reading file content. Every class has the same shape: private
' backing fields, properties whose setters store a value and raise PropertyChanged only when it
' differs, an ExtensionData slot that carries unknown wire members through a round trip, and a
' protected RaisePropertyChanged helper. GetDatabaseTrendsForMachineResult holds an array of
' DatabaseTrend, which is the only link between the classes. The serialization attributes fix the
' wire names, the element order, and which members must be present in an incoming message.
Imports VelveVel.SoftwareUpdaterConsoleService

Namespace SoftwareUpdaterConsoleService

    ''' <summary>
    ''' Carries only a machine number. The Name and Namespace given to DataContractAttribute, not
    ''' the class name, decide which element names the serializer reads and writes, so they must
    ''' match the service for messages to bind. DebuggerStepThrough makes the debugger step over
    ''' these members instead of into them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     System.Runtime.Serialization.DataContractAttribute(Name:="MachineHistoricalEvent", [Namespace]:="https://updater.example/"),
     System.SerializableAttribute()>
    Public Class MachineHistoricalEvent
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' NonSerialized keeps this out of the Serializable formatter path, so it only takes part
        ''' in data contract round trips. There it collects members the contract does not declare,
        ''' so they can be written back out unchanged.
        ''' </summary>
        <System.NonSerializedAttribute()>
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' Holds zero until set. IsRequired only demands that the element is present in incoming
        ''' data, so a zero arriving on the wire is accepted like any other number.
        ''' </summary>
        Private MachineIDField As Integer

        ''' <summary>
        ''' The data contract serializer reads and writes this property itself. Replacing or
        ''' clearing it drops any unknown members that arrived with the message, so a later send no
        ''' longer carries them.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' IsRequired makes deserialization fail when an incoming message has no MachineID element,
        ''' rather than leaving the default zero in place.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
        Public Property MachineID() As Integer
            Get
                Return Me.MachineIDField
            End Get
            Set(value As Integer)
                ' Integer.Equals compares values, so assigning the current number again raises
                ' nothing. Only a real change notifies listeners.
                If (Me.MachineIDField.Equals(value) <> True) Then
                    Me.MachineIDField = value
                    Me.RaisePropertyChanged("MachineID")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Listeners receive the property name as a string. Each setter passes a literal, so
        ''' renaming a property without changing its literal would notify under the old name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In Visual Basic, RaiseEvent does nothing when no handler is attached, so setters
            ' need no null check. Handlers run synchronously before the setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Wraps the answer to a trend query. Success carries no Order, so it sorts before Exception
    ''' (Order 1), which comes before Result (Order 2). Incoming elements are expected in that
    ''' sequence.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     System.Runtime.Serialization.DataContractAttribute(Name:="GetDatabaseTrendsForMachineResult", [Namespace]:="https://updater.example/"),
     System.SerializableAttribute()>
    Public Class GetDatabaseTrendsForMachineResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' This is required on the wire, so a message without it fails to deserialize. Its value
        ''' alone does not control whether Exception or Result are filled; nothing in the class ties
        ''' them together.
        ''' </summary>
        Private SuccessField As Boolean

        ''' <summary>
        ''' OptionalField lets the Serializable formatter read older streams that lack this field
        ''' without throwing. The same applies to the Result field below.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private ExceptionField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private ResultField() As DatabaseTrend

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

        ''' <summary>
        ''' Because EmitDefaultValue is False, an Exception left as Nothing is left out of the
        ''' output entirely rather than written as a nil element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)>
        Public Property Exception() As String
            Get
                Return Me.ExceptionField
            End Get
            Set(value As String)
                ' Strings are compared by reference here, not by text. For example, a new string
                ' built to equal the current text still counts as a change and raises the event.
                If (Object.ReferenceEquals(Me.ExceptionField, value) <> True) Then
                    Me.ExceptionField = value
                    Me.RaisePropertyChanged("Exception")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is an array of DatabaseTrend samples and is omitted when Nothing. An empty array is
        ''' not Nothing, so it is still written, and a receiver can tell "no samples" apart from "no
        ''' Result".
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=2)>
        Public Property Result() As DatabaseTrend()
            Get
                Return Me.ResultField
            End Get
            Set(value As DatabaseTrend())
                ' Because this compares references, changing elements inside the current array and
                ' assigning the same array back raises nothing. Assigning a different array with
                ' identical contents does raise the event.
                If (Object.ReferenceEquals(Me.ResultField, value) <> True) Then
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
    ''' One sample of database sizes taken at a moment. On the wire, DateObtained comes first
    ''' because it has no Order, followed by log size, data size and total size at Orders 1, 2 and
    ''' 3.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     System.Runtime.Serialization.DataContractAttribute(Name:="DatabaseTrend", [Namespace]:="https://updater.example/"),
     System.SerializableAttribute()>
    Public Class DatabaseTrend
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' Defaults to Date.MinValue when never set. Because the member is required and emitted,
        ''' that value is sent as-is.
        ''' </summary>
        Private DateObtainedField As Date

        ''' <summary>
        ''' The three sizes are stored independently, and no setter computes one from the others. A
        ''' total that differs from log plus data is therefore kept exactly as given.
        ''' </summary>
        Private DatabaseLogSizeField As Double

        Private DatabaseDataSizeField As Double

        Private DatabaseTotalSizeField As Double

        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' This is required, so an incoming trend with no date fails to deserialize rather than
        ''' falling back to Date.MinValue.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
        Public Property DateObtained() As Date
            Get
                Return Me.DateObtainedField
            End Get
            Set(value As Date)
                ' DateTime.Equals compares ticks only. Setting a value with the same ticks but a
                ' different Kind counts as no change, so the old Kind is kept and no event is
                ' raised.
                If (Me.DateObtainedField.Equals(value) <> True) Then
                    Me.DateObtainedField = value
                    Me.RaisePropertyChanged("DateObtained")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Orders 1 to 3 fix the element sequence after DateObtained. All four members are
        ''' required, so a sample missing any one of them fails to deserialize.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=1)>
        Public Property DatabaseLogSize() As Double
            Get
                Return Me.DatabaseLogSizeField
            End Get
            Set(value As Double)
                ' Double.Equals treats NaN as equal to NaN, so setting NaN twice raises only one
                ' event. It also treats 0.0 and -0.0 as equal, so switching between them is
                ' ignored.
                If (Me.DatabaseLogSizeField.Equals(value) <> True) Then
                    Me.DatabaseLogSizeField = value
                    Me.RaisePropertyChanged("DatabaseLogSize")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=2)>
        Public Property DatabaseDataSize() As Double
            Get
                Return Me.DatabaseDataSizeField
            End Get
            Set(value As Double)
                If (Me.DatabaseDataSizeField.Equals(value) <> True) Then
                    Me.DatabaseDataSizeField = value
                    Me.RaisePropertyChanged("DatabaseDataSize")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=3)>
        Public Property DatabaseTotalSize() As Double
            Get
                Return Me.DatabaseTotalSizeField
            End Get
            Set(value As Double)
                If (Me.DatabaseTotalSizeField.Equals(value) <> True) Then
                    Me.DatabaseTotalSizeField = value
                    Me.RaisePropertyChanged("DatabaseTotalSize")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Describes an application. Members without Order sort alphabetically and come first on the
    ''' wire: ApplicationID, ApplicationName, ApplicationPath, IsApplicationAService.
    ''' ApplicationServiceName (Order 4) and Version (Order 5) follow.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     System.Runtime.Serialization.DataContractAttribute(Name:="AvailableApplication", [Namespace]:="https://updater.example/"),
     System.SerializableAttribute()>
    Public Class AvailableApplication
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' This is required on the wire; zero is a valid value as far as this class is concerned.
        ''' </summary>
        Private ApplicationIDField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private ApplicationNameField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private ApplicationPathField As String

        ''' <summary>
        ''' A required flag. Nothing in this class links it to ApplicationServiceName, so either can
        ''' be set without the other.
        ''' </summary>
        Private IsApplicationAServiceField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private ApplicationServiceNameField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private VersionField As String

        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' If this element is missing, deserialization fails; no default ID is ever silently
        ''' supplied.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
        Public Property ApplicationID() As Integer
            Get
                Return Me.ApplicationIDField
            End Get
            Set(value As Integer)
                If (Me.ApplicationIDField.Equals(value) <> True) Then
                    Me.ApplicationIDField = value
                    Me.RaisePropertyChanged("ApplicationID")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is omitted from the output when Nothing. An empty string is not Nothing, so it is
        ''' still written as an empty element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False)>
        Public Property ApplicationName() As String
            Get
                Return Me.ApplicationNameField
            End Get
            Set(value As String)
                ' Reference comparison again, so an equal but separately built string still raises
                ' PropertyChanged.
                If (Object.ReferenceEquals(Me.ApplicationNameField, value) <> True) Then
                    Me.ApplicationNameField = value
                    Me.RaisePropertyChanged("ApplicationName")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False)>
        Public Property ApplicationPath() As String
            Get
                Return Me.ApplicationPathField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.ApplicationPathField, value) <> True) Then
                    Me.ApplicationPathField = value
                    Me.RaisePropertyChanged("ApplicationPath")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is required, so senders must always state the flag. A missing element fails instead
        ''' of being read as False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
        Public Property IsApplicationAService() As Boolean
            Get
                Return Me.IsApplicationAServiceField
            End Get
            Set(value As Boolean)
                If (Me.IsApplicationAServiceField.Equals(value) <> True) Then
                    Me.IsApplicationAServiceField = value
                    Me.RaisePropertyChanged("IsApplicationAService")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Orders only need to increase, not be consecutive. Order 4 with no members at Orders 1 to
        ''' 3 simply places this after the four unordered members.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=4)>
        Public Property ApplicationServiceName() As String
            Get
                Return Me.ApplicationServiceNameField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.ApplicationServiceNameField, value) <> True) Then
                    Me.ApplicationServiceNameField = value
                    Me.RaisePropertyChanged("ApplicationServiceName")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is kept as plain text. Nothing here parses or compares versions, so any string is
        ''' accepted, including Nothing, which is then left out of the output.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=5)>
        Public Property Version() As String
            Get
                Return Me.VersionField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.VersionField, value) <> True) Then
                    Me.VersionField = value
                    Me.RaisePropertyChanged("Version")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Describes one update file. ID and Version have no Order and sort alphabetically first.
    ''' Directory, FileName, FileSize, DateLastModified and LocalApplicationPath follow at Orders 2
    ''' to 6.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     System.Runtime.Serialization.DataContractAttribute(Name:="AvailableUpdate", [Namespace]:="https://updater.example/"),
     System.SerializableAttribute()>
    Public Class AvailableUpdate
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        Private IDField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private VersionField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private DirectoryField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private FileNameField As String

        ''' <summary>
        ''' A Long, so the value can exceed the Integer limit of 2,147,483,647. The member is
        ''' required and is compared by value in its setter.
        ''' </summary>
        Private FileSizeField As Long

        ''' <summary>
        ''' Stays at Date.MinValue if never assigned. As a required, emitted member, it is sent with
        ''' that value.
        ''' </summary>
        Private DateLastModifiedField As Date

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private LocalApplicationPathField As String

        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' This is required, so an update description without an ID is rejected during
        ''' deserialization.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
        Public Property ID() As Integer
            Get
                Return Me.IDField
            End Get
            Set(value As Integer)
                If (Me.IDField.Equals(value) <> True) Then
                    Me.IDField = value
                    Me.RaisePropertyChanged("ID")
                End If
            End Set
        End Property

        ''' <summary>
        ''' There is no Order here, but alphabetical sorting places Version after ID, ahead of every
        ''' ordered member.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False)>
        Public Property Version() As String
            Get
                Return Me.VersionField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.VersionField, value) <> True) Then
                    Me.VersionField = value
                    Me.RaisePropertyChanged("Version")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Directory and FileName are stored separately, and nothing in this class joins them into
        ''' one path. Any code that combines them chooses the separator itself.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=2)>
        Public Property Directory() As String
            Get
                Return Me.DirectoryField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.DirectoryField, value) <> True) Then
                    Me.DirectoryField = value
                    Me.RaisePropertyChanged("Directory")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=3)>
        Public Property FileName() As String
            Get
                Return Me.FileNameField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.FileNameField, value) <> True) Then
                    Me.FileNameField = value
                    Me.RaisePropertyChanged("FileName")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is required, so a message without a size fails. A zero size is still accepted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=4)>
        Public Property FileSize() As Long
            Get
                Return Me.FileSizeField
            End Get
            Set(value As Long)
                ' Long values compare by value, so assigning the same size again raises nothing.
                If (Me.FileSizeField.Equals(value) <> True) Then
                    Me.FileSizeField = value
                    Me.RaisePropertyChanged("FileSize")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=5)>
        Public Property DateLastModified() As Date
            Get
                Return Me.DateLastModifiedField
            End Get
            Set(value As Date)
                ' As with DateObtained, only ticks are compared here, so a change to Kind alone is
                ' ignored.
                If (Me.DateLastModifiedField.Equals(value) <> True) Then
                    Me.DateLastModifiedField = value
                    Me.RaisePropertyChanged("DateLastModified")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This comes last on the wire at Order 6 and is omitted when Nothing. It is the only
        ''' path-like member here that is not paired with another.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=6)>
        Public Property LocalApplicationPath() As String
            Get
                Return Me.LocalApplicationPathField
            End Get
            Set(value As String)
                ' Reference comparison means a freshly built but identical path still notifies
                ' listeners.
                If (Object.ReferenceEquals(Me.LocalApplicationPathField, value) <> True) Then
                    Me.LocalApplicationPathField = value
                    Me.RaisePropertyChanged("LocalApplicationPath")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' The smallest result wrapper: a required Success flag followed by optional Exception text,
    ''' with no payload. This suits an operation whose only answer is whether it worked.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     System.Runtime.Serialization.DataContractAttribute(Name:="SetFileContentWithLoggingResult", [Namespace]:="https://updater.example/"),
     System.SerializableAttribute()>
    Public Class SetFileContentWithLoggingResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' This is required on the wire. Its value is independent of ExceptionField, since no
        ''' setter keeps the two consistent.
        ''' </summary>
        Private SuccessField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private ExceptionField As String

        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' A response with no Success element fails to deserialize instead of being read as False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
        Public Property Success() As Boolean
            Get
                Return Me.SuccessField
            End Get
            Set(value As Boolean)
                ' Boolean.Equals means only an actual flip between True and False raises an event.
                If (Me.SuccessField.Equals(value) <> True) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Written at Order 1 after Success, and left out when Nothing. The setter accepts text
        ''' whether Success is True or False.
        ''' </summary>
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

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' This is Protected, so a derived class can raise notifications for its own members using
        ''' the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Like the trend result but with a byte payload. Success comes first, then Exception (Order
    ''' 1), then Result (Order 2).
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     System.Runtime.Serialization.DataContractAttribute(Name:="GetFileContentWithLoggingResult", [Namespace]:="https://updater.example/"),
     System.SerializableAttribute()>
    Public Class GetFileContentWithLoggingResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        Private SuccessField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private ExceptionField As String

        ''' <summary>
        ''' Raw bytes with OptionalField, so Serializable-formatter streams without it still load.
        ''' In data contract form, the bytes travel as one element.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private ResultField() As Byte

        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' This is required. It is the only member a receiver can count on being present in every
        ''' valid message.
        ''' </summary>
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
        ''' This is omitted when Nothing, but an empty array is still written. That lets a receiver
        ''' distinguish a zero-length payload from no payload at all.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=2)>
        Public Property Result() As Byte()
            Get
                Return Me.ResultField
            End Get
            Set(value As Byte())
                ' This compares the array reference only. Editing bytes in the current array and
                ' reassigning it raises nothing, while a new array with the same bytes does raise
                ' the event.
                If (Object.ReferenceEquals(Me.ResultField, value) <> True) Then
                    Me.ResultField = value
                    Me.RaisePropertyChanged("Result")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The event argument carries only the name, not the old or new value. Handlers must
            ' read the property again to see what changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
