' Defines the data contracts that DataContractSerializer maps to and from XML elements in one
' fixed namespace. Four result envelopes (token counts, machine-type counts, version counts and
' calendar) each carry a required Success flag, an optional Exception text and a payload. The
' payload is either a single nested object or an array of row objects, and the row classes are
' also declared here. Every class follows the same pattern: private backing fields, properties
' whose setters raise PropertyChanged only when the stored value changes, and an ExtensionData
' slot that keeps unrecognised elements so a received object can be sent on without losing them.
' Instances share no state, and their element order on the wire is set by the Order values rather
' than by where members are declared.
Imports SelvoNia

Namespace SoftwareUpdaterConsoleService
    ''' <summary>
    ''' The DataContract Name fixes the XML element and type name, so renaming the VB class does not
    ''' change the wire format, but editing Name or Namespace breaks the match with the other side.
    ''' Serializable also makes the class usable with the binary formatter, and DebuggerStepThrough
    ''' makes the debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.Runtime.Serialization.DataContractAttribute(Name:="NorleTraTokenLastObtainedResult", [Namespace]:="https://updater.norletraanywhere.co.uk/"),
     System.SerializableAttribute()>
    Public Class NorleTraTokenLastObtainedResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' NonSerialized applies only to binary serialization, so extension data survives
        ''' DataContract round trips but is dropped when this object goes through the binary
        ''' formatter.
        ''' </summary>
        <System.NonSerializedAttribute()>
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' This field backs Success, which is the first element written because it has no Order
        ''' value.
        ''' </summary>
        Private SuccessField As Boolean

        ''' <summary>
        ''' OptionalField lets binary deserialization of a stream that lacks this field succeed and
        ''' leave the field Nothing instead of failing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private ExceptionField As String

        ''' <summary>
        ''' This field backs Counts, which must hold an object whenever this result is serialized
        ''' (see the Counts property).
        ''' </summary>
        Private CountsField As NorleTraTokensValidResult

        ''' <summary>
        ''' On read, the serializer stores any elements this contract does not know here. On write,
        ''' it emits them again, so fields added on the other side are not lost when the object is
        ''' passed back.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' IsRequired means deserialization throws a SerializationException if the Success element
        ''' is absent. With no Order, Success sorts ahead of Exception (Order 1) and Counts (Order
        ''' 2).
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
        Public Property Success() As Boolean
            Get
                Return Me.SuccessField
            End Get
            Set(ByVal value As Boolean)
                ' Value comparison means repeated assignments are silent. For example, setting
                ' False while the field is already False raises nothing, while setting True raises
                ' PropertyChanged with the name "Success".
                If (Me.SuccessField.Equals(value) <> True) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property

        ''' <summary>
        ''' With EmitDefaultValue False, a Nothing Exception is left out of the XML entirely, so a
        ''' reader finds no Exception element rather than an empty one.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)>
        Public Property Exception() As String
            Get
                Return Me.ExceptionField
            End Get
            Set(ByVal value As String)
                ' Strings are compared by reference here, so assigning a different string instance
                ' with identical text still counts as a change and raises the event.
                If (Object.ReferenceEquals(Me.ExceptionField, value) <> True) Then
                    Me.ExceptionField = value
                    Me.RaisePropertyChanged("Exception")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This combines IsRequired True with EmitDefaultValue False, so the serializer cannot
        ''' write a Counts that is Nothing and throws instead. Counts must therefore be set before
        ''' this result is serialized, whatever the value of Success. On read, a missing Counts
        ''' element also throws.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, EmitDefaultValue:=False, Order:=2)>
        Public Property Counts() As NorleTraTokensValidResult
            Get
                Return Me.CountsField
            End Get
            Set(ByVal value As NorleTraTokensValidResult)
                ' Only replacing the object raises "Counts". Changing a counter on the existing
                ' NorleTraTokensValidResult raises that object's own PropertyChanged, not this
                ' one.
                If (Object.ReferenceEquals(Me.CountsField, value) <> True) Then
                    Me.CountsField = value
                    Me.RaisePropertyChanged("Counts")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Bind listeners here to learn which property changed. The argument carries the property
        ''' name passed to RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' PropertyChangedEvent is the hidden field VB creates behind the PropertyChanged event.
        ''' Copying it to a local first means a handler removed on another thread between the check
        ''' and the call cannot lead to invoking Nothing. The method is Protected so derived classes
        ''' can raise the same notification.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' This class holds the five counters nested in NorleTraTokenLastObtainedResult.Counts. Each
    ''' counter is a required Integer written even when zero, so a reader always receives all five.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.Runtime.Serialization.DataContractAttribute(Name:="NorleTraTokensValidResult", [Namespace]:="https://updater.norletraanywhere.co.uk/"),
     System.SerializableAttribute()>
    Public Class NorleTraTokensValidResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' ValidTokens has no Order value, so it is written first, ahead of the counters numbered 1
        ''' to 5.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
        Public Property ValidTokens() As Integer
            Get
                Return Me.ValidTokensField
            End Get
            Set(ByVal value As Integer)
                ' The counters use value comparison. For example, setting 3 over 3 raises nothing,
                ' while setting 4 raises "ValidTokens".
                If (Me.ValidTokensField.Equals(value) <> True) Then
                    Me.ValidTokensField = value
                    Me.RaisePropertyChanged("ValidTokens")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The field's position after the property has no effect on serialization, because only the
        ''' DataMember attributes on the properties control the XML.
        ''' </summary>
        Private ValidTokensField As Integer

        ''' <summary>
        ''' Order 1 places this element directly after ValidTokens. A missing element on read throws
        ''' because it is required.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=1)>
        Public Property TokensExpiredInLast7Days() As Integer
            Get
                Return Me.TokensExpiredInLast7DaysField
            End Get
            Set(ByVal value As Integer)
                If (Me.TokensExpiredInLast7DaysField.Equals(value) <> True) Then
                    Me.TokensExpiredInLast7DaysField = value
                    Me.RaisePropertyChanged("TokensExpiredInLast7Days")
                End If
            End Set
        End Property

        Private TokensExpiredInLast7DaysField As Integer

        ''' <summary>
        ''' Order 2, written after TokensExpiredInLast7Days. Like the other counters, a zero is
        ''' written out as 0 rather than omitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=2)>
        Public Property TokensExpiredInGreaterThan7Days() As Integer
            Get
                Return Me.TokensExpiredInGreaterThan7DaysField
            End Get
            Set(ByVal value As Integer)
                If (Me.TokensExpiredInGreaterThan7DaysField.Equals(value) <> True) Then
                    Me.TokensExpiredInGreaterThan7DaysField = value
                    Me.RaisePropertyChanged("TokensExpiredInGreaterThan7Days")
                End If
            End Set
        End Property

        Private TokensExpiredInGreaterThan7DaysField As Integer

        ''' <summary>
        ''' Order 3. Reordering these numbers changes the XML element sequence the other side
        ''' expects.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=3)>
        Public Property TokensNeverObtained() As Integer
            Get
                Return Me.TokensNeverObtainedField
            End Get
            Set(ByVal value As Integer)
                If (Me.TokensNeverObtainedField.Equals(value) <> True) Then
                    Me.TokensNeverObtainedField = value
                    Me.RaisePropertyChanged("TokensNeverObtained")
                End If
            End Set
        End Property

        Private TokensNeverObtainedField As Integer

        ''' <summary>
        ''' Order 4. The value is an Integer count, not a flag, so it can take any Int32 value the
        ''' sender supplies.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=4)>
        Public Property AutomaticUpdatesDisabled() As Integer
            Get
                Return Me.AutomaticUpdatesDisabledField
            End Get
            Set(ByVal value As Integer)
                If (Me.AutomaticUpdatesDisabledField.Equals(value) <> True) Then
                    Me.AutomaticUpdatesDisabledField = value
                    Me.RaisePropertyChanged("AutomaticUpdatesDisabled")
                End If
            End Set
        End Property

        Private AutomaticUpdatesDisabledField As Integer

        ''' <summary>
        ''' Order 5, the last element of this contract.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=5)>
        Public Property DemoKit() As Integer
            Get
                Return Me.DemoKitField
            End Get
            Set(ByVal value As Integer)
                If (Me.DemoKitField.Equals(value) <> True) Then
                    Me.DemoKitField = value
                    Me.RaisePropertyChanged("DemoKit")
                End If
            End Set
        End Property

        Private DemoKitField As Integer

        ''' <summary>
        ''' Each instance raises this event for its own counters only. The envelope holding it does
        ''' not forward these notifications.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' This follows the same copy-then-check pattern as the other classes, so a concurrent
        ''' unsubscribe cannot cause a null invocation.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' Unknown counter elements added by the sender are kept here and written back out on
        ''' re-serialization.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' This envelope carries one NorleTraMachineTypeCounts row per entry in Result, alongside the
    ''' usual Success and Exception members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.Runtime.Serialization.DataContractAttribute(Name:="NorleTraMachineTypeCountsResult", [Namespace]:="https://updater.norletraanywhere.co.uk/"),
     System.SerializableAttribute()>
    Public Class NorleTraMachineTypeCountsResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' This member is required on read and written first. Its value does not control whether
        ''' Result is present; each is serialized independently.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
        Public Property Success() As Boolean
            Get
                Return Me.SuccessField
            End Get
            Set(ByVal value As Boolean)
                If (Me.SuccessField.Equals(value) <> True) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property

        Private SuccessField As Boolean

        ''' <summary>
        ''' A Nothing message is omitted from the XML. A non-Nothing empty string is written as an
        ''' empty element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)>
        Public Property Exception() As String
            Get
                Return Me.ExceptionField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.ExceptionField, value) <> True) Then
                    Me.ExceptionField = value
                    Me.RaisePropertyChanged("Exception")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private ExceptionField As String

        ''' <summary>
        ''' With EmitDefaultValue False, Result is omitted when Nothing, while an empty array is
        ''' still written as an empty element. On read, a missing element leaves Result as Nothing,
        ''' so callers have to test for Nothing before iterating, even when Success is True.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=2)>
        Public Property Result() As NorleTraMachineTypeCounts()
            Get
                Return Me.ResultField
            End Get
            Set(ByVal value As NorleTraMachineTypeCounts())
                ' The array is compared by reference. Replacing elements inside the current array
                ' raises nothing; only assigning a different array raises "Result".
                If (Object.ReferenceEquals(Me.ResultField, value) <> True) Then
                    Me.ResultField = value
                    Me.RaisePropertyChanged("Result")
                End If
            End Set
        End Property

        ''' <summary>
        ''' OptionalField keeps binary deserialization working when the stream has no array for this
        ''' field.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private ResultField As NorleTraMachineTypeCounts()

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One row per manufacturer and model pair with its machine count. Members without an Order
    ''' sort alphabetically first, so the XML order is MachineManufacturer, MachineModel and then
    ''' MachineCount. The gap left by having no Order 1 member is allowed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.Runtime.Serialization.DataContractAttribute(Name:="NorleTraMachineTypeCounts", [Namespace]:="https://updater.norletraanywhere.co.uk/"),
     System.SerializableAttribute()>
    Public Class NorleTraMachineTypeCounts
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' This member is optional and omitted when Nothing, so a row read from XML may have no
        ''' manufacturer text at all.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False)>
        Public Property MachineManufacturer() As String
            Get
                Return Me.MachineManufacturerField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.MachineManufacturerField, value) <> True) Then
                    Me.MachineManufacturerField = value
                    Me.RaisePropertyChanged("MachineManufacturer")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private MachineManufacturerField As String

        ''' <summary>
        ''' This member is also omitted when Nothing, and there is no check that the model text
        ''' belongs with the manufacturer.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False)>
        Public Property MachineModel() As String
            Get
                Return Me.MachineModelField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.MachineModelField, value) <> True) Then
                    Me.MachineModelField = value
                    Me.RaisePropertyChanged("MachineModel")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private MachineModelField As String

        ''' <summary>
        ''' This is required, so every row must carry its count, and a zero count is still written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=2)>
        Public Property MachineCount() As Integer
            Get
                Return Me.MachineCountField
            End Get
            Set(ByVal value As Integer)
                If (Me.MachineCountField.Equals(value) <> True) Then
                    Me.MachineCountField = value
                    Me.RaisePropertyChanged("MachineCount")
                End If
            End Set
        End Property

        Private MachineCountField As Integer

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' This envelope pairs Success and Exception with an array of version rows in VersionCounts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.Runtime.Serialization.DataContractAttribute(Name:="NorleTraVersionCountsResult", [Namespace]:="https://updater.norletraanywhere.co.uk/"),
     System.SerializableAttribute()>
    Public Class NorleTraVersionCountsResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
        Public Property Success() As Boolean
            Get
                Return Me.SuccessField
            End Get
            Set(ByVal value As Boolean)
                If (Me.SuccessField.Equals(value) <> True) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property

        Private SuccessField As Boolean

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)>
        Public Property Exception() As String
            Get
                Return Me.ExceptionField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.ExceptionField, value) <> True) Then
                    Me.ExceptionField = value
                    Me.RaisePropertyChanged("Exception")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private ExceptionField As String

        ''' <summary>
        ''' VersionCounts follows the same rules as other optional arrays here: it is absent from
        ''' the XML when Nothing and read back as Nothing when the element is missing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=2)>
        Public Property VersionCounts() As NorleTraVersionAndCounts()
            Get
                Return Me.VersionCountsField
            End Get
            Set(ByVal value As NorleTraVersionAndCounts())
                ' Assigning the same array instance again raises no event, even if its contents
                ' were changed in between.
                If (Object.ReferenceEquals(Me.VersionCountsField, value) <> True) Then
                    Me.VersionCountsField = value
                    Me.RaisePropertyChanged("VersionCounts")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private VersionCountsField As NorleTraVersionAndCounts()

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Each row pairs a version string with a count. The version is kept as text, so no parsing or
    ''' ordering of versions happens in this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.Runtime.Serialization.DataContractAttribute(Name:="NorleTraVersionAndCounts", [Namespace]:="https://updater.norletraanywhere.co.uk/"),
     System.SerializableAttribute()>
    Public Class NorleTraVersionAndCounts
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' With no Order value, the version is written before Count. It is omitted when Nothing, so
        ''' a row may carry a count with no version.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False)>
        Public Property NorleTraVersion() As String
            Get
                Return Me.NorleTraVersionField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.NorleTraVersionField, value) <> True) Then
                    Me.NorleTraVersionField = value
                    Me.RaisePropertyChanged("NorleTraVersion")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private NorleTraVersionField As String

        ''' <summary>
        ''' Order 1 puts Count after the version. As a required Integer, it is always written and
        ''' must be present on read.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True, Order:=1)>
        Public Property Count() As Integer
            Get
                Return Me.CountField
            End Get
            Set(ByVal value As Integer)
                ' Value comparison: for example, changing Count from 10 to 10 raises nothing, and
                ' from 10 to 11 raises "Count".
                If (Me.CountField.Equals(value) <> True) Then
                    Me.CountField = value
                    Me.RaisePropertyChanged("Count")
                End If
            End Set
        End Property

        Private CountField As Integer

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' This envelope carries two independent optional arrays, UpdateResults (Order 2) and
    ''' ApplicationResults (Order 3), after Success and Exception. Either array may be present
    ''' without the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.Runtime.Serialization.DataContractAttribute(Name:="UpdaterCalendarResult", [Namespace]:="https://updater.norletraanywhere.co.uk/"),
     System.SerializableAttribute()>
    Public Class UpdaterCalendarResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' Success is required and written first. On read, a missing element throws even if both
        ''' arrays are present.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=True)>
        Public Property Success() As Boolean
            Get
                Return Me.SuccessField
            End Get
            Set(ByVal value As Boolean)
                If (Me.SuccessField.Equals(value) <> True) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property

        Private SuccessField As Boolean

        ''' <summary>
        ''' Exception text is written only when it is not Nothing, at Order 1 between Success and
        ''' the arrays.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)>
        Public Property Exception() As String
            Get
                Return Me.ExceptionField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.ExceptionField, value) <> True) Then
                    Me.ExceptionField = value
                    Me.RaisePropertyChanged("Exception")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private ExceptionField As String

        ''' <summary>
        ''' UpdateResults is omitted when Nothing. A reader must treat a missing element as Nothing,
        ''' not as an empty array.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=2)>
        Public Property UpdateResults() As SoftwareUpdateBasic()
            Get
                Return Me.UpdateResultsField
            End Get
            Set(ByVal value As SoftwareUpdateBasic())
                ' Only a different array reference raises "UpdateResults"; editing the existing
                ' array in place does not.
                If (Object.ReferenceEquals(Me.UpdateResultsField, value) <> True) Then
                    Me.UpdateResultsField = value
                    Me.RaisePropertyChanged("UpdateResults")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private UpdateResultsField As SoftwareUpdateBasic()

        ''' <summary>
        ''' Order 3 makes this the last element of the contract, written only when the array is not
        ''' Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=3)>
        Public Property ApplicationResults() As SoftwareUpdateApplication()
            Get
                Return Me.ApplicationResultsField
            End Get
            Set(ByVal value As SoftwareUpdateApplication())
                ' Reference comparison, as with UpdateResults: the same array assigned again
                ' raises nothing.
                If (Object.ReferenceEquals(Me.ApplicationResultsField, value) <> True) Then
                    Me.ApplicationResultsField = value
                    Me.RaisePropertyChanged("ApplicationResults")
                End If
            End Set
        End Property

        ''' <summary>
        ''' OptionalField lets a binary stream without this array still deserialize, leaving the
        ''' field Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>
        Private ApplicationResultsField As SoftwareUpdateApplication()

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' As in the other classes, the handler is copied to a local before the Nothing check, so
        ''' it is never invoked as Nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' Elements in the calendar XML that this contract does not declare are kept here and
        ''' written back unchanged.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property
    End Class

End Namespace
