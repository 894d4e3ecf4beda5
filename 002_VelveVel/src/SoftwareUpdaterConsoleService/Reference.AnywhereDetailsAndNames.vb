' Defines the data-contract types that DataContractSerializer reads and writes: result envelopes
' that report a Success flag and an optional Exception message, and the payloads some of them
' carry. The payloads are editable settings, a list of name and ID pairs, and success and failure
' token arrays. Each class keeps its values in private fields behind properties whose setters
' store a value and raise PropertyChanged only when their comparison finds a difference. The
' DataMember attributes decide element order, which members must be present and which are left out
' when null. Incoming elements that match no member are kept in ExtensionData so they survive a
' read-then-write round trip.
Option Strict On
Option Explicit On


Namespace SoftwareUpdaterConsoleService

    ''' <summary>
    ''' The DataContract Name and Namespace fix the XML element name and namespace apart from the
    ''' class name. Renaming the class leaves the wire format alone, but changing either attribute
    ''' value stops the two sides matching. Serializable also lets runtime formatters handle the
    ''' type; DataContractSerializer uses the DataContract attribute when both are present.
    ''' </summary>
    <System.SerializableAttribute(),
         System.Diagnostics.DebuggerStepThroughAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
         System.Runtime.Serialization.DataContractAttribute(Name:="EditComputerResult", [Namespace]:="https://updater.example/")>
    Public Class EditComputerResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds elements the serializer received but could not map to any member. NonSerialized
        ''' keeps it out of formatter-based serialization, so only the data contract path carries
        ''' it, through ExtensionData.
        ''' </summary>
        <System.NonSerializedAttribute()>
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' Unlike the string field, this one lacks OptionalField, so a formatter stream is expected
        ''' to contain it.
        ''' </summary>
        Private SuccessField As Boolean

        ''' <summary>
        ''' OptionalField lets a formatter read an older stream that lacks this field; the field is
        ''' then left as Nothing instead of causing a failure.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private ExceptionField As String

        ''' <summary>
        ''' Browsable(False) hides this from property grids. The serializer fills it on read and
        ''' writes its contents back on the next write, so reusing the same instance for a
        ''' read-modify-write keeps members this class does not declare.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(False)>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' IsRequired makes reading XML without a Success element throw a SerializationException.
        ''' EmitDefaultValue keeps its default of True, so False is still written. With no Order,
        ''' Success comes before every member that has one.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
        Public Property Success() As Boolean
            Get
                Return Me.SuccessField
            End Get
            Set(value As Boolean)
                ' Value-type setters compare with Equals, so assigning True when the field is
                ' already True changes nothing and raises no event.
                If (Me.SuccessField.Equals(value) <> True) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Order 1 places Exception after the unordered Success. With EmitDefaultValue False, a
        ''' Nothing value writes no element and the reader leaves the property Nothing. An empty
        ''' string is not Nothing and is written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)>
        Public Property Exception() As String
            Get
                Return Me.ExceptionField
            End Get
            Set(value As String)
                ' ReferenceEquals compares identity, not text. Assigning a different String
                ' instance that holds the same characters raises PropertyChanged again, while
                ' assigning the same instance raises nothing.
                If (Object.ReferenceEquals(Me.ExceptionField, value) <> True) Then
                    Me.ExceptionField = value
                    Me.RaisePropertyChanged("Exception")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Listeners attached here are called synchronously from the setters, before the assignment
        ''' call returns.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so a derived class can announce its own property names through the same
        ''' event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In Visual Basic, RaiseEvent with no subscribers does nothing, so no null check is
            ' needed before raising.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Settings payload that travels nested inside GetAnywhereEditableDetailsResult.Result, using
    ''' the same change-notification and extension-data pattern as the envelopes.
    ''' </summary>
    <System.SerializableAttribute(),
         System.Diagnostics.DebuggerStepThroughAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
         System.Runtime.Serialization.DataContractAttribute(Name:="AnywhereEditableDetails", [Namespace]:="https://updater.example/")>
    Public Class AnywhereEditableDetails
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' Defaults to False on a new instance, and False is what gets written until something sets
        ''' it.
        ''' </summary>
        Private DoNotPushUpdatesToMachinesField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private WebsiteField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private DisableRemoteUpdatesZendeskTicketField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private DisableRemoteUpdatesReasonField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private MATPasswordField As String

        <Global.System.ComponentModel.BrowsableAttribute(False)>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' Wire order worked through: DoNotPushUpdatesToMachines and Website have no Order, so they
        ''' come first, sorted alphabetically. They are followed by
        ''' DisableRemoteUpdatesZendeskTicket (2), DisableRemoteUpdatesReason (3) and MATPassword
        ''' (4). No member uses Order 1; only the relative order matters, so the gap is harmless.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
        Public Property DoNotPushUpdatesToMachines() As Boolean
            Get
                Return Me.DoNotPushUpdatesToMachinesField
            End Get
            Set(value As Boolean)
                ' Same Equals-based check as the other Boolean setters; re-assigning the current
                ' value raises nothing.
                If (Me.DoNotPushUpdatesToMachinesField.Equals(value) <> True) Then
                    Me.DoNotPushUpdatesToMachinesField = value
                    Me.RaisePropertyChanged("DoNotPushUpdatesToMachines")
                End If
            End Set
        End Property

        ''' <summary>
        ''' No Order, so Website is written before the numbered members. It is omitted entirely when
        ''' Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False)>
        Public Property Website() As String
            Get
                Return Me.WebsiteField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.WebsiteField, value) <> True) Then
                    Me.WebsiteField = value
                    Me.RaisePropertyChanged("Website")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Order 2 puts this element third on the wire. When it is Nothing, no element is written
        ''' and a reader keeps its own Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=2)>
        Public Property DisableRemoteUpdatesZendeskTicket() As String
            Get
                Return Me.DisableRemoteUpdatesZendeskTicketField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.DisableRemoteUpdatesZendeskTicketField, value) <> True) Then
                    Me.DisableRemoteUpdatesZendeskTicketField = value
                    Me.RaisePropertyChanged("DisableRemoteUpdatesZendeskTicket")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Order 3 places this between the ticket and MATPassword elements; it is dropped from the
        ''' output when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=3)>
        Public Property DisableRemoteUpdatesReason() As String
            Get
                Return Me.DisableRemoteUpdatesReasonField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.DisableRemoteUpdatesReasonField, value) <> True) Then
                    Me.DisableRemoteUpdatesReasonField = value
                    Me.RaisePropertyChanged("DisableRemoteUpdatesReason")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Order 4 makes this the last element. Like the other strings, it is written as element
        ''' text whenever it is not Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=4)>
        Public Property MATPassword() As String
            Get
                Return Me.MATPasswordField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.MATPasswordField, value) <> True) Then
                    Me.MATPasswordField = value
                    Me.RaisePropertyChanged("MATPassword")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Has the same members and attributes as EditComputerResult, but its contract name differs, so
    ''' the two are not interchangeable on the wire even though they look alike.
    ''' </summary>
    <System.SerializableAttribute(),
         System.Diagnostics.DebuggerStepThroughAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
         System.Runtime.Serialization.DataContractAttribute(Name:="SaveAnywhereEditableDetailsResult", [Namespace]:="https://updater.example/")>
    Public Class SaveAnywhereEditableDetailsResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        Private SuccessField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private ExceptionField As String

        <Global.System.ComponentModel.BrowsableAttribute(False)>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' Required like every Success member in this file; a response missing the element fails to
        ''' deserialize instead of defaulting to False.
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

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Envelope that adds a Result payload to the Success and Exception pair; Result is Order 2, so
    ''' it is written after Exception.
    ''' </summary>
    <System.SerializableAttribute(),
         System.Diagnostics.DebuggerStepThroughAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
         System.Runtime.Serialization.DataContractAttribute(Name:="GetAnywhereEditableDetailsResult", [Namespace]:="https://updater.example/")>
    Public Class GetAnywhereEditableDetailsResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        Private SuccessField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private ExceptionField As String

        ''' <summary>
        ''' The getter hands back this same reference, so changes made to the returned object's
        ''' properties raise that object's PropertyChanged, not this class's. Only replacing the
        ''' whole object raises Result here.
        ''' </summary>
        Private ResultField As AnywhereEditableDetails

        <Global.System.ComponentModel.BrowsableAttribute(False)>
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
        ''' IsRequired True combined with EmitDefaultValue False means DataContractSerializer throws
        ''' when writing an instance whose Result is Nothing. Reading also needs the element, so a
        ''' sender must set Result even when Success is False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, EmitDefaultValue:=False, Order:=2)>
        Public Property Result() As AnywhereEditableDetails
            Get
                Return Me.ResultField
            End Get
            Set(value As AnywhereEditableDetails)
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
    ''' Envelope carrying an array of AnywhereNameAndID items after the Success and Exception
    ''' members.
    ''' </summary>
    <System.SerializableAttribute(),
         System.Diagnostics.DebuggerStepThroughAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
         System.Runtime.Serialization.DataContractAttribute(Name:="AnywhereNameAndIDCollectionResult", [Namespace]:="https://updater.example/")>
    Public Class AnywhereNameAndIDCollectionResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        Private SuccessField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private ExceptionField As String

        ''' <summary>
        ''' A Nothing array and an empty array differ here: the first is omitted from the output,
        ''' and the second is written as an empty element that reads back as a zero-length array.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private AnywhereNameAndIDCollectionField() As AnywhereNameAndID

        <Global.System.ComponentModel.BrowsableAttribute(False)>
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
        ''' Order 2 puts the array after Exception. Because the setter compares references,
        ''' replacing items inside the existing array raises no PropertyChanged; only assigning a
        ''' different array does.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=2)>
        Public Property AnywhereNameAndIDCollection() As AnywhereNameAndID()
            Get
                Return Me.AnywhereNameAndIDCollectionField
            End Get
            Set(value() As AnywhereNameAndID)
                If (Object.ReferenceEquals(Me.AnywhereNameAndIDCollectionField, value) <> True) Then
                    Me.AnywhereNameAndIDCollectionField = value
                    Me.RaisePropertyChanged("AnywhereNameAndIDCollection")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' A single list item. All three members are unordered, so they are written alphabetically:
    ''' AnywhereID, AnywhereName, Reseller.
    ''' </summary>
    <System.SerializableAttribute(),
         System.Diagnostics.DebuggerStepThroughAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
         System.Runtime.Serialization.DataContractAttribute(Name:="AnywhereNameAndID", [Namespace]:="https://updater.example/")>
    Public Class AnywhereNameAndID
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        Private AnywhereIDField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private AnywhereNameField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private ResellerField As String

        <Global.System.ComponentModel.BrowsableAttribute(False)>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' Required, and written even when it is 0, because EmitDefaultValue keeps its default. A
        ''' freshly created instance therefore sends AnywhereID 0 unless it is set.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
        Public Property AnywhereID() As Integer
            Get
                Return Me.AnywhereIDField
            End Get
            Set(value As Integer)
                ' Integer comparison through Equals; setting 5 over an existing 5 raises nothing.
                If (Me.AnywhereIDField.Equals(value) <> True) Then
                    Me.AnywhereIDField = value
                    Me.RaisePropertyChanged("AnywhereID")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Omitted when Nothing. Its readers get Nothing, so code that uses the name must handle a
        ''' missing value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False)>
        Public Property AnywhereName() As String
            Get
                Return Me.AnywhereNameField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.AnywhereNameField, value) <> True) Then
                    Me.AnywhereNameField = value
                    Me.RaisePropertyChanged("AnywhereName")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Optional like AnywhereName, and alphabetical placement puts it last among the three
        ''' elements.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False)>
        Public Property Reseller() As String
            Get
                Return Me.ResellerField
            End Get
            Set(value As String)
                If (Object.ReferenceEquals(Me.ResellerField, value) <> True) Then
                    Me.ResellerField = value
                    Me.RaisePropertyChanged("Reseller")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Envelope with two separate arrays, SuccessTokens (Order 2) and FailedTokens (Order 3), after
    ''' Success and Exception.
    ''' </summary>
    <System.SerializableAttribute(),
         System.Diagnostics.DebuggerStepThroughAttribute(),
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
         System.Runtime.Serialization.DataContractAttribute(Name:="AnywhereTokenHistoryResult", [Namespace]:="https://updater.example/")>
    Public Class AnywhereTokenHistoryResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        Private SuccessField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private ExceptionField As String

        ''' <summary>
        ''' OptionalField on both arrays lets a formatter read a stream that lacks either one,
        ''' leaving that array Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private SuccessTokensField() As AnywhereSuccessfulToken

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private FailedTokensField() As AnywhereFailedToken

        <Global.System.ComponentModel.BrowsableAttribute(False)>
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
        ''' Omitted when Nothing, independently of FailedTokens, so a reader may receive either
        ''' array, both or neither.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=2)>
        Public Property SuccessTokens() As AnywhereSuccessfulToken()
            Get
                Return Me.SuccessTokensField
            End Get
            Set(value() As AnywhereSuccessfulToken)
                ' Reference comparison: filling or changing the existing array's items in place
                ' raises no event; only assigning a new array does.
                If (Object.ReferenceEquals(Me.SuccessTokensField, value) <> True) Then
                    Me.SuccessTokensField = value
                    Me.RaisePropertyChanged("SuccessTokens")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Order 3 keeps failed tokens after successful ones on the wire. A Nothing value writes
        ''' nothing, while an empty array writes an empty element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=3)>
        Public Property FailedTokens() As AnywhereFailedToken()
            Get
                Return Me.FailedTokensField
            End Get
            Set(value() As AnywhereFailedToken)
                If (Object.ReferenceEquals(Me.FailedTokensField, value) <> True) Then
                    Me.FailedTokensField = value
                    Me.RaisePropertyChanged("FailedTokens")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Shared by every setter in this class; the property name passed in is what listeners
        ''' receive in PropertyChangedEventArgs.PropertyName.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
