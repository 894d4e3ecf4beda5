' Defines seven serializable data-contract types that are exchanged as messages under one shared
' XML contract namespace. They are a pair of licence and engineer-access strings, a computer-name
' suggestion result, a usage-count result wrapping an array of name/count pairs, and a token
' result nesting one object that sorts token entries into five arrays. MISUsedResult,
' SuggestNewComputerNameStructure and NorleTraTokenLastObtainedExtendedResult share a Success flag
' followed by an Exception string. Every type follows the same pattern: private fields behind
' properties whose setters raise PropertyChanged only on change, plus an ExtensionData slot that
' keeps unknown XML elements across a read-then-write round trip.
Option Strict On
Option Explicit On


Namespace SoftwareUpdaterConsoleService
    
    ''' <summary>
    ''' Carries two optional strings under the contract name InitialLicenceAndEngKey; the Name and
    ''' Namespace given here, not the class name, are what must match the peer's XML.
    ''' DebuggerStepThrough makes the debugger step over these members rather than stop inside them.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="InitialLicenceAndEngKey", [Namespace]:="https://updater.example/")>  _
    Public Class InitialLicenceAndEngKey
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds elements that DataContractSerializer read but could not map to a member, so that
        ''' they are written back out unchanged when this object is serialized again. NonSerialized
        ''' keeps it out of formatters that follow the Serializable attribute.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a formatter that follows the Serializable attribute accept a stream
        ''' that lacks this field, leaving it Nothing rather than failing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LicenceStringField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EngineersAccessStringField As String
        
        ''' <summary>
        ''' Browsable(False) hides this bookkeeping property from property grids and designers; it
        ''' is not part of the message content.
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
        ''' EmitDefaultValue:=False means a Nothing string is left out of the XML entirely, while an
        ''' empty string is still written. Having no Order, this member is written before
        ''' EngineersAccessString, which has Order 1.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property LicenceString() As String
            Get
                Return Me.LicenceStringField
            End Get
            Set
                ' Strings are compared by reference, not by text. Assigning a distinct String
                ' instance with equal text therefore still counts as a change and raises the
                ' event, while reassigning the same instance raises nothing.
                If (Object.ReferenceEquals(Me.LicenceStringField, value) <> true) Then
                    Me.LicenceStringField = value
                    Me.RaisePropertyChanged("LicenceString")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 fixes this element after LicenceString on the wire; reordering these values
        ''' changes the XML element sequence the peer expects.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property EngineersAccessString() As String
            Get
                Return Me.EngineersAccessStringField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EngineersAccessStringField, value) <> true) Then
                    Me.EngineersAccessStringField = value
                    Me.RaisePropertyChanged("EngineersAccessString")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners are notified after a property's stored value has already changed; the event is
        ''' never raised by ExtensionData.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The property name passed in must match the public property name exactly, or bound
        ''' listeners will not refresh.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The handler is copied into a local first, so that a listener detaching on another
            ' thread between the Nothing check and the call cannot leave a null delegate to
            ' invoke. PropertyChangedEvent is the hidden backing field VB creates for the event.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' A three-member result. Success comes first because it has no Order, followed by Exception
    ''' (Order 1) and SuggestedComputerName (Order 2).
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SuggestNewComputerNameStructure", [Namespace]:="https://updater.example/")>  _
    Public Class SuggestNewComputerNameStructure
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Success has no OptionalField mark, unlike the string fields, so it is the one field here
        ''' that a formatter honouring Serializable expects to find in the stream.
        ''' </summary>
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SuggestedComputerNameField As String
        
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
        ''' IsRequired:=True makes deserialization throw if the Success element is absent. With
        ''' EmitDefaultValue left at its default, False is still written, so a missing element
        ''' signals a malformed message rather than a False result.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Success() As Boolean
            Get
                Return Me.SuccessField
            End Get
            Set
                ' Value types are compared with Equals: setting False when the value is already
                ' False stores nothing and raises no event.
                If (Me.SuccessField.Equals(value) <> true) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Exception carries text only, not an exception object; a Nothing value leaves the element
        ''' out of the XML.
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
        ''' With Order 2 this element follows Success and Exception. For example, a reply with
        ''' Success True, no Exception and a suggested name serializes as Success then
        ''' SuggestedComputerName, with no Exception element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property SuggestedComputerName() As String
            Get
                Return Me.SuggestedComputerNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SuggestedComputerNameField, value) <> true) Then
                    Me.SuggestedComputerNameField = value
                    Me.RaisePropertyChanged("SuggestedComputerName")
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
    ''' A Success/Exception result whose payload is an array of MISUsage entries; the entry type is
    ''' declared in this same namespace and serialized as its own contract.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="MISUsedResult", [Namespace]:="https://updater.example/")>  _
    Public Class MISUsedResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' The array is stored as given. Neither the setter nor the serializer sorts it, removes
        ''' duplicates or checks it for Nothing entries.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ResultField() As MISUsage
        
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
        ''' EmitDefaultValue:=False omits the element when the array is Nothing, but an empty array
        ''' is not the default value and is written as an empty element. A reader can thus tell "no
        ''' result" (Nothing) apart from "zero entries" (length 0).
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property Result() As MISUsage()
            Get
                Return Me.ResultField
            End Get
            Set
                ' The check is by reference, so changing elements inside the current array raises
                ' no event. Only assigning a different array instance notifies listeners.
                If (Object.ReferenceEquals(Me.ResultField, value) <> true) Then
                    Me.ResultField = value
                    Me.RaisePropertyChanged("Result")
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
    ''' One name/count pair. With no Order on either member, the serializer writes them
    ''' alphabetically: MISName, then UsageCount.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="MISUsage", [Namespace]:="https://updater.example/")>  _
    Public Class MISUsage
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MISNameField As String
        
        Private UsageCountField As Integer
        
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
        Public Property MISName() As String
            Get
                Return Me.MISNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MISNameField, value) <> true) Then
                    Me.MISNameField = value
                    Me.RaisePropertyChanged("MISName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' IsRequired:=True with the default EmitDefaultValue means a count of 0 is still written
        ''' and the element must be present on read. The setter accepts any Integer, including
        ''' negative values.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property UsageCount() As Integer
            Get
                Return Me.UsageCountField
            End Get
            Set
                If (Me.UsageCountField.Equals(value) <> true) Then
                    Me.UsageCountField = value
                    Me.RaisePropertyChanged("UsageCount")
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
    ''' Success/Exception result whose payload is a single NorleTraTokensExtendedValidResult, which
    ''' in turn holds the token entries grouped into five arrays.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="NorleTraTokenLastObtainedExtendedResult", [Namespace]:="https://updater.example/")>  _
    Public Class NorleTraTokenLastObtainedExtendedResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' This field is not marked OptionalField, unlike ExceptionField, so a formatter honouring
        ''' Serializable expects it in the stream.
        ''' </summary>
        Private TokenResultsExtendedField As NorleTraTokensExtendedValidResult
        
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
        ''' IsRequired:=True combined with EmitDefaultValue:=False means that serializing this
        ''' object while TokenResultsExtended is Nothing throws. The value must be set before
        ''' sending, even when Success is False, and a received message lacking the element fails to
        ''' deserialize.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, EmitDefaultValue:=false, Order:=2)>  _
        Public Property TokenResultsExtended() As NorleTraTokensExtendedValidResult
            Get
                Return Me.TokenResultsExtendedField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TokenResultsExtendedField, value) <> true) Then
                    Me.TokenResultsExtendedField = value
                    Me.RaisePropertyChanged("TokenResultsExtended")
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
    ''' Groups AnywhereTokenResult entries into five arrays, all optional and all omitted from the
    ''' XML when Nothing. The code itself does not enforce any relation between the lists; the same
    ''' entry could appear in more than one array.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="NorleTraTokensExtendedValidResult", [Namespace]:="https://updater.example/")>  _
    Public Class NorleTraTokensExtendedValidResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Each of the five arrays is OptionalField, so a binary stream missing any of them leaves
        ''' that property Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ValidTokensField() As AnywhereTokenResult
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TokensExpiredInLast7DaysField() As AnywhereTokenResult
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TokensExpiredInGreaterThan7DaysField() As AnywhereTokenResult
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TokensNeverObtainedField() As AnywhereTokenResult
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AutomaticUpdatesTurnedOffField() As AnywhereTokenResult
        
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
        ''' ValidTokens has no Order and is therefore written first. The other four follow in Order
        ''' 1 through 4: TokensExpiredInLast7Days, TokensExpiredInGreaterThan7Days,
        ''' TokensNeverObtained, AutomaticUpdatesTurnedOff.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property ValidTokens() As AnywhereTokenResult()
            Get
                Return Me.ValidTokensField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ValidTokensField, value) <> true) Then
                    Me.ValidTokensField = value
                    Me.RaisePropertyChanged("ValidTokens")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property TokensExpiredInLast7Days() As AnywhereTokenResult()
            Get
                Return Me.TokensExpiredInLast7DaysField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TokensExpiredInLast7DaysField, value) <> true) Then
                    Me.TokensExpiredInLast7DaysField = value
                    Me.RaisePropertyChanged("TokensExpiredInLast7Days")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The day boundaries implied by this name and the previous one are not computed anywhere
        ''' in this class; it only carries the array it is given.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property TokensExpiredInGreaterThan7Days() As AnywhereTokenResult()
            Get
                Return Me.TokensExpiredInGreaterThan7DaysField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TokensExpiredInGreaterThan7DaysField, value) <> true) Then
                    Me.TokensExpiredInGreaterThan7DaysField = value
                    Me.RaisePropertyChanged("TokensExpiredInGreaterThan7Days")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property TokensNeverObtained() As AnywhereTokenResult()
            Get
                Return Me.TokensNeverObtainedField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TokensNeverObtainedField, value) <> true) Then
                    Me.TokensNeverObtainedField = value
                    Me.RaisePropertyChanged("TokensNeverObtained")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4 places this array last. Adding another array member needs an Order above 4 to go
        ''' after it without shifting the existing element sequence.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Property AutomaticUpdatesTurnedOff() As AnywhereTokenResult()
            Get
                Return Me.AutomaticUpdatesTurnedOffField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AutomaticUpdatesTurnedOffField, value) <> true) Then
                    Me.AutomaticUpdatesTurnedOffField = value
                    Me.RaisePropertyChanged("AutomaticUpdatesTurnedOff")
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
    ''' One token entry, made of an integer ID, an optional name and a nullable date. Without Order
    ''' values its members are written alphabetically: AnywhereID, AnywhereName,
    ''' LastSuccessfulToken.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AnywhereTokenResult", [Namespace]:="https://updater.example/")>  _
    Public Class AnywhereTokenResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The ID is a plain Integer with no OptionalField mark, so it defaults to 0 when the
        ''' object is first created.
        ''' </summary>
        Private AnywhereIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnywhereNameField As String
        
        ''' <summary>
        ''' Nullable so that an entry can record that no successful token date exists, as distinct
        ''' from a real date.
        ''' </summary>
        Private LastSuccessfulTokenField As System.Nullable(Of Date)
        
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
        ''' Required on read and always written, so an ID of 0 still appears in the XML instead of
        ''' being dropped.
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
        ''' A Nothing name is omitted from the XML, while AnywhereID is always present.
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
        ''' IsRequired:=True with the default EmitDefaultValue means the element is always written.
        ''' When no date is set it is written as a nil element rather than omitted, so a reader must
        ''' still find it and may receive Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property LastSuccessfulToken() As System.Nullable(Of Date)
            Get
                Return Me.LastSuccessfulTokenField
            End Get
            Set
                ' Nullable Equals treats two Nothing values as equal and Nothing versus a date as
                ' unequal. Setting Nothing twice therefore raises one event at most, while moving
                ' from Nothing to any date raises one.
                If (Me.LastSuccessfulTokenField.Equals(value) <> true) Then
                    Me.LastSuccessfulTokenField = value
                    Me.RaisePropertyChanged("LastSuccessfulToken")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same pattern as the other types: the name passed in is the public property's name, and
        ''' the copy to a local guards against a listener detaching concurrently.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
