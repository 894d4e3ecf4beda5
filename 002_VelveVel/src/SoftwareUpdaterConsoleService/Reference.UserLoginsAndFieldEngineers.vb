' Defines serializable data contracts: three result wrappers, the row types two of them carry, and
' a flat record of widget settings. Each class pairs private backing fields with public properties
' whose DataMember attributes fix the element order and whether an element must appear or may be
' dropped when empty. Every data setter compares the incoming value with the stored one and, only
' on a change, stores it and raises PropertyChanged through the class's RaisePropertyChanged, so
' bound views stay in step. The three wrappers share a required Success flag and an optional
' Exception string, and two of them add an optional array of a row type. Each class also keeps an
' ExtensionData bag so elements the contract does not declare survive a read and write round trip.
Namespace SoftwareUpdaterConsoleService
    
    ''' <summary>
    ''' Wrapper carrying a UserLoginInformation array. The DataContract Name and Namespace
    ''' arguments, not the VB class name, decide the XML element names, so the class can be renamed
    ''' without changing the wire format, while editing those arguments changes it.
    ''' DebuggerStepThrough makes the debugger step over these accessors rather than into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/", Name:="UserLastLoginReportResult"),  _
     System.SerializableAttribute()>  _
    Public Class UserLastLoginReportResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds XML elements the contract does not declare; DataContractSerializer fills it on
        ''' read and writes it back on write. NonSerialized keeps it out of formatters driven by the
        ''' Serializable attribute, which would otherwise try to store this object.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Value-type field without OptionalField, so a binary stream that lacks it is rejected,
        ''' while the optional string and array fields below are left at Nothing when missing.
        ''' </summary>
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserLoginsField() As UserLoginInformation
        
        ''' <summary>
        ''' Browsable(false) hides the bag from property grids and similar designers; unlike the
        ''' data properties, its setter stores the value without comparing it or raising
        ''' PropertyChanged.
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
        ''' IsRequired makes deserialization throw if Success is absent. With no Order it is written
        ''' before Exception (Order 1) and UserLogins (Order 2), and a False value is still written
        ''' because EmitDefaultValue keeps its default of True.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Success() As Boolean
            Get
                Return Me.SuccessField
            End Get
            Set
                ' Boolean Equals compares by value, so assigning the value already held, such as
                ' True over True, returns without storing or raising an event.
                If (Me.SuccessField.Equals(value) <> true) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' EmitDefaultValue:=false drops the element when the field is Nothing, so a reader sees no
        ''' Exception element and leaves the property at Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property Exception() As String
            Get
                Return Me.ExceptionField
            End Get
            Set
                ' Strings are compared by reference, not content: assigning a different String
                ' instance with the same text still stores it and raises PropertyChanged, while
                ' reassigning the same instance, or Nothing over Nothing, does nothing.
                If (Object.ReferenceEquals(Me.ExceptionField, value) <> true) Then
                    Me.ExceptionField = value
                    Me.RaisePropertyChanged("Exception")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Omitted from the XML only when Nothing; an empty array is not Nothing and is written as
        ''' an empty element, so readers can tell no list from an empty list.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property UserLogins() As UserLoginInformation()
            Get
                Return Me.UserLoginsField
            End Get
            Set
                ' Only replacing the array reference raises the event; changing elements inside
                ' the existing array, or assigning the same array again, goes unnoticed by
                ' listeners.
                If (Object.ReferenceEquals(Me.UserLoginsField, value) <> true) Then
                    Me.UserLoginsField = value
                    Me.RaisePropertyChanged("UserLogins")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Each setter passes its property name as a string literal, so renaming a property without
        ''' updating that literal leaves bindings listening for a name that is never raised.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived classes can raise the event too; RaiseEvent does nothing when no
        ''' handler is attached, so callers need no null check.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Row type held in UserLastLoginReportResult.UserLogins, with its own contract name so it
    ''' deserializes the same inside the array or on its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/", Name:="UserLoginInformation"),  _
     System.SerializableAttribute()>  _
    Public Class UserLoginInformation
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets binary streams without this field load, and EmitDefaultValue on the
        ''' property leaves it out of the XML when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UsernameField As String
        
        ''' <summary>
        ''' Nullable Date, so Nothing is a distinct value from every date; unlike Username the field
        ''' is not OptionalField, so binary streams must include it.
        ''' </summary>
        Private LastLoginDateField As System.Nullable(Of Date)
        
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
        Public Property Username() As String
            Get
                Return Me.UsernameField
            End Get
            Set
                ' Reference comparison as with the other strings: equal text in a new instance
                ' still counts as a change and raises the event.
                If (Object.ReferenceEquals(Me.UsernameField, value) <> true) Then
                    Me.UsernameField = value
                    Me.RaisePropertyChanged("Username")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' IsRequired on a Nullable type means the element must be present but may carry a nil
        ''' marker: a reader throws if LastLoginDate is missing entirely, while a nil element yields
        ''' Nothing. Order 1 places it after Username, which has the default order.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=1)>  _
        Public Property LastLoginDate() As System.Nullable(Of Date)
            Get
                Return Me.LastLoginDateField
            End Get
            Set
                ' Nullable Equals treats two Nothing values as equal and otherwise compares the
                ' dates, so setting Nothing over Nothing or the same Date over itself raises no
                ' event.
                If (Me.LastLoginDateField.Equals(value) <> true) Then
                    Me.LastLoginDateField = value
                    Me.RaisePropertyChanged("LastLoginDate")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapper with the same Success and Exception members, rules and element order as
    ''' UserLastLoginReportResult, but no payload array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/", Name:="SendEmailToFieldEngineerResult"),  _
     System.SerializableAttribute()>  _
    Public Class SendEmailToFieldEngineerResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Required on the wire like the other Success fields; a reply without it fails to
        ''' deserialize instead of reading as False.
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
        ''' Order 1 puts Exception after the unordered Success; when Nothing it is left out, so a
        ''' successful reply with no message carries only Success.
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapper whose payload is a FieldEngineers array under the element name Result, written third
    ''' after Success and Exception.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/", Name:="GetFieldEngineersResult"),  _
     System.SerializableAttribute()>  _
    Public Class GetFieldEngineersResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' Left at Nothing when absent from a binary stream or the XML, so code reading Result must
        ''' handle Nothing as well as an empty array.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ResultField() As FieldEngineers
        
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
        ''' Order 2 keeps Result after Exception; since both are optional, a reply may carry either,
        ''' both or neither after Success.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property Result() As FieldEngineers()
            Get
                Return Me.ResultField
            End Get
            Set
                ' As with the other arrays, only a new array reference raises PropertyChanged;
                ' editing entries in place does not.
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
    ''' Row type for GetFieldEngineersResult.Result: two optional strings and no required members,
    ''' so any element of this type, even an empty one, deserializes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/", Name:="FieldEngineers"),  _
     System.SerializableAttribute()>  _
    Public Class FieldEngineers
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DisplayNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EmailAddressField As String
        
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
        ''' Neither this nor EmailAddress sets Order, so the serializer writes them alphabetically,
        ''' DisplayName first; giving only one of them an Order would move it after the other.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property DisplayName() As String
            Get
                Return Me.DisplayNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DisplayNameField, value) <> true) Then
                    Me.DisplayNameField = value
                    Me.RaisePropertyChanged("DisplayName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Dropped from the XML when Nothing; an empty string is not Nothing and is still written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property EmailAddress() As String
            Get
                Return Me.EmailAddressField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EmailAddressField, value) <> true) Then
                    Me.EmailAddressField = value
                    Me.RaisePropertyChanged("EmailAddress")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Flat record of widget settings: three required Integers, a required Short, two required
    ''' Integer thresholds, and strings written only when set, in a fixed sequence from ID through
    ''' Threshold2Colour.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/", Name:="DatabaseWidget"),  _
     System.SerializableAttribute()>  _
    Public Class DatabaseWidget
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The Integer and Short fields lack OptionalField, so binary streams must contain them;
        ''' their XML members are required as well.
        ''' </summary>
        Private IDField As Integer
        
        Private DatabaseTypeField As Integer
        
        Private WidgetIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private WidgetNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReportIDField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private WSizeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IconField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CaptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private WidgetImageField As String
        
        ''' <summary>
        ''' Stored as a 16-bit Short, unlike the Integer fields around it, so it holds only -32768
        ''' to 32767 and a reader rejects larger numbers in the XML.
        ''' </summary>
        Private NorleTraCreatedField As Short
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BelongsToField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BaseColourField As String
        
        ''' <summary>
        ''' Threshold1 and Threshold2 are each followed, in field and wire order, by a colour
        ''' string; the numbers are required and the colours optional.
        ''' </summary>
        Private Threshold1Field As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Threshold1ColourField As String
        
        Private Threshold2Field As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Threshold2ColourField As String
        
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
        ''' ID has no Order, so it is written first, followed by Orders 1 through 15 in sequence;
        ''' changing any Order value changes the element sequence that readers expect.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property ID() As Integer
            Get
                Return Me.IDField
            End Get
            Set
                If (Me.IDField.Equals(value) <> true) Then
                    Me.IDField = value
                    Me.RaisePropertyChanged("ID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A required Integer: 0 is still written, and a reply missing DatabaseType fails to
        ''' deserialize rather than defaulting to 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=1)>  _
        Public Property DatabaseType() As Integer
            Get
                Return Me.DatabaseTypeField
            End Get
            Set
                If (Me.DatabaseTypeField.Equals(value) <> true) Then
                    Me.DatabaseTypeField = value
                    Me.RaisePropertyChanged("DatabaseType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=2)>  _
        Public Property WidgetID() As Integer
            Get
                Return Me.WidgetIDField
            End Get
            Set
                If (Me.WidgetIDField.Equals(value) <> true) Then
                    Me.WidgetIDField = value
                    Me.RaisePropertyChanged("WidgetID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property WidgetName() As String
            Get
                Return Me.WidgetNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.WidgetNameField, value) <> true) Then
                    Me.WidgetNameField = value
                    Me.RaisePropertyChanged("WidgetName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Property ReportID() As String
            Get
                Return Me.ReportIDField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReportIDField, value) <> true) Then
                    Me.ReportIDField = value
                    Me.RaisePropertyChanged("ReportID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public Property WSize() As String
            Get
                Return Me.WSizeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.WSizeField, value) <> true) Then
                    Me.WSizeField = value
                    Me.RaisePropertyChanged("WSize")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public Property Icon() As String
            Get
                Return Me.IconField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IconField, value) <> true) Then
                    Me.IconField = value
                    Me.RaisePropertyChanged("Icon")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public Property Caption() As String
            Get
                Return Me.CaptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CaptionField, value) <> true) Then
                    Me.CaptionField = value
                    Me.RaisePropertyChanged("Caption")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public Property WidgetImage() As String
            Get
                Return Me.WidgetImageField
            End Get
            Set
                If (Object.ReferenceEquals(Me.WidgetImageField, value) <> true) Then
                    Me.WidgetImageField = value
                    Me.RaisePropertyChanged("WidgetImage")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required at Order 9 between the optional WidgetImage and BelongsTo strings; Short Equals
        ''' compares by value, so setting the same number again raises no event.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=9)>  _
        Public Property NorleTraCreated() As Short
            Get
                Return Me.NorleTraCreatedField
            End Get
            Set
                If (Me.NorleTraCreatedField.Equals(value) <> true) Then
                    Me.NorleTraCreatedField = value
                    Me.RaisePropertyChanged("NorleTraCreated")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
        Public Property BelongsTo() As String
            Get
                Return Me.BelongsToField
            End Get
            Set
                If (Object.ReferenceEquals(Me.BelongsToField, value) <> true) Then
                    Me.BelongsToField = value
                    Me.RaisePropertyChanged("BelongsTo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=11)>  _
        Public Property BaseColour() As String
            Get
                Return Me.BaseColourField
            End Get
            Set
                If (Object.ReferenceEquals(Me.BaseColourField, value) <> true) Then
                    Me.BaseColourField = value
                    Me.RaisePropertyChanged("BaseColour")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required Integer at Order 12; a value of 0 is written like any other, while its colour
        ''' string at Order 13 is dropped when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=12)>  _
        Public Property Threshold1() As Integer
            Get
                Return Me.Threshold1Field
            End Get
            Set
                If (Me.Threshold1Field.Equals(value) <> true) Then
                    Me.Threshold1Field = value
                    Me.RaisePropertyChanged("Threshold1")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=13)>  _
        Public Property Threshold1Colour() As String
            Get
                Return Me.Threshold1ColourField
            End Get
            Set
                If (Object.ReferenceEquals(Me.Threshold1ColourField, value) <> true) Then
                    Me.Threshold1ColourField = value
                    Me.RaisePropertyChanged("Threshold1Colour")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same rules as Threshold1 at Order 14, with its colour string following at Order 15.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=14)>  _
        Public Property Threshold2() As Integer
            Get
                Return Me.Threshold2Field
            End Get
            Set
                If (Me.Threshold2Field.Equals(value) <> true) Then
                    Me.Threshold2Field = value
                    Me.RaisePropertyChanged("Threshold2")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Last member at Order 15; elements after it that the contract does not declare are kept
        ''' in ExtensionData rather than lost.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=15)>  _
        Public Property Threshold2Colour() As String
            Get
                Return Me.Threshold2ColourField
            End Get
            Set
                If (Object.ReferenceEquals(Me.Threshold2ColourField, value) <> true) Then
                    Me.Threshold2ColourField = value
                    Me.RaisePropertyChanged("Threshold2Colour")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each class keeps its own event and raiser rather than sharing a base type, so a change
        ''' to notification must be made in all six classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
