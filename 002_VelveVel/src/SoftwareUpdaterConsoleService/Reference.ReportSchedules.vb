' Holds the serializable message types for report schedules and grid layouts. Four result wrappers
' pair a required Success flag with optional Exception text, and two of them also carry a required
' Result payload. ReportScheduleInformation describes one schedule and holds an array of
' ReportScheduleRecipient entries. Every class repeats one pattern: private backing fields,
' properties marked for the data-contract serializer, an ExtensionData slot for unknown members,
' and setters that raise PropertyChanged only when the stored value actually changes. Callers must
' fill in the required members before serializing, because the serializer enforces the IsRequired
' and Order settings on both read and write.
Namespace SoftwareUpdaterConsoleService
    
    ''' <summary>
    ''' The DataContract name and namespace fix the XML element identity independently of the CLR
    ''' class name. Renaming the class is therefore safe, but changing Name breaks existing peers.
    ''' When both DataContract and Serializable are present, the data-contract serializer follows
    ''' the DataContract rules. Elements are written as Success first (it has no Order), then
    ''' Exception (1), then Result (2).
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReportGridLayoutResult", [Namespace]:="https://updater.vendor.example/"),  _
     System.SerializableAttribute()>  _
    Public Class ReportGridLayoutResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Marked NonSerialized so the Serializable (formatter) path skips it. Unknown members
        ''' therefore survive only round trips through the data-contract serializer.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private SuccessField As Boolean
        
        ''' <summary>
        ''' OptionalField lets a formatter stream that lacks this field still deserialize, leaving
        ''' the field Nothing instead of failing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' Stays Nothing until assigned; the serializer refuses to write the object while this is
        ''' Nothing, as described on Result.
        ''' </summary>
        Private ResultField As GetReportGridLayoutInformation
        
        ''' <summary>
        ''' On read, the serializer stores here any elements it does not recognise and writes them
        ''' back on the next write. A message from a newer contract can therefore pass through this
        ''' type without losing data. The setter raises no change notification, and Browsable(false)
        ''' hides the property from designers.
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
        ''' IsRequired means a message missing this element fails to deserialize rather than
        ''' defaulting to False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Success() As Boolean
            Get
                Return Me.SuccessField
            End Get
            Set
                ' Boolean.Equals means only a real transition notifies. On a fresh object, whose
                ' field defaults to False, setting False raises nothing and setting True raises
                ' once.
                If (Me.SuccessField.Equals(value) <> true) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' With EmitDefaultValue false, a Nothing string is left out of the output entirely.
        ''' Because the member is not required, a missing element reads back as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property Exception() As String
            Get
                Return Me.ExceptionField
            End Get
            Set
                ' This compares references, not text. Two distinct String instances both holding
                ' the same text still count as a change and raise the event, while assigning the
                ' identical instance again does not.
                If (Object.ReferenceEquals(Me.ExceptionField, value) <> true) Then
                    Me.ExceptionField = value
                    Me.RaisePropertyChanged("Exception")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' IsRequired combined with EmitDefaultValue false means Result must be non-Nothing when
        ''' serializing, or the serializer throws. An incoming message without this element is
        ''' rejected on read.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, EmitDefaultValue:=false, Order:=2)>  _
        Public Property Result() As GetReportGridLayoutInformation
            Get
                Return Me.ResultField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ResultField, value) <> true) Then
                    Me.ResultField = value
                    Me.RaisePropertyChanged("Result")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers run synchronously on whichever thread calls the setter.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters need no null check. The
        ''' string passed in must match the property name exactly for bound listeners to refresh.
        ''' The method is Protected, so a derived class can notify under the same names.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape and element order as ReportGridLayoutResult, but Result carries a
    ''' ReportScheduleInformation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReportScheduleInformationResult", [Namespace]:="https://updater.vendor.example/"),  _
     System.SerializableAttribute()>  _
    Public Class ReportScheduleInformationResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' Holds the schedule payload and starts as Nothing, so it must be assigned before the
        ''' object is written.
        ''' </summary>
        Private ResultField As ReportScheduleInformation
        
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
        ''' The same rule applies as for the other required Result: leaving it Nothing makes
        ''' serialization throw, because a required member cannot be omitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, EmitDefaultValue:=false, Order:=2)>  _
        Public Property Result() As ReportScheduleInformation
            Get
                Return Me.ResultField
            End Get
            Set
                ' Replacing the schedule with a different instance notifies here. Edits made
                ' inside the existing schedule raise only that schedule's own PropertyChanged, not
                ' this one.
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
    ''' Describes one schedule. Element order is TimeTableID, then TimeToRun (both unordered, so
    ''' they come first and sort alphabetically: "TimeTa" precedes "TimeTo"), then Expires (2)
    ''' through ReportStartDate (16). No member uses Order 1, so the numbering has a gap, which the
    ''' serializer tolerates.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReportScheduleInformation", [Namespace]:="https://updater.vendor.example/"),  _
     System.SerializableAttribute()>  _
    Public Class ReportScheduleInformation
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The same name also appears on ReportScheduleRecipient. Nothing in this class checks that
        ''' the recipients' values match this one.
        ''' </summary>
        Private TimeTableIDField As Integer
        
        ''' <summary>
        ''' Date fields default to DateTime.MinValue. Since TimeToRun, Expires and ReportStartDate
        ''' are all required, that minimum value is written out if a caller never sets them.
        ''' </summary>
        Private TimeToRunField As Date
        
        Private ExpiresField As Date
        
        Private LayoutIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DescriptionField As String
        
        ''' <summary>
        ''' Stays Nothing until assigned. OptionalField lets older formatter streams without it
        ''' still load.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RecipientsField() As ReportScheduleRecipient
        
        ''' <summary>
        ''' The seven weekday flags are independent Booleans. No code here requires at least one to
        ''' be True, so a schedule with every flag False is representable.
        ''' </summary>
        Private RunOnMondaysField As Boolean
        
        Private RunOnTuesdaysField As Boolean
        
        Private RunOnWednesdaysField As Boolean
        
        Private RunOnThursdaysField As Boolean
        
        Private RunOnFridaysField As Boolean
        
        Private RunOnSaturdaysField As Boolean
        
        Private RunOnSundaysField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EmailSubjectField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EmailBodyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReportTypeField As String
        
        ''' <summary>
        ''' Required and last in element order (16), so incoming XML must end the sequence with this
        ''' element.
        ''' </summary>
        Private ReportStartDateField As Date
        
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
        ''' Has no Order, so it is written ahead of every ordered member alongside TimeToRun.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property TimeToRun() As Date
            Get
                Return Me.TimeToRunField
            End Get
            Set
                ' DateTime.Equals compares only Ticks and ignores Kind. Changing a value from
                ' Local to Utc with the same ticks therefore raises no event and leaves the stored
                ' Kind unchanged.
                If (Me.TimeToRunField.Equals(value) <> true) Then
                    Me.TimeToRunField = value
                    Me.RaisePropertyChanged("TimeToRun")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Starts the explicit ordering at 2. The serializer writes by ascending Order, so the gap
        ''' at 1 has no effect on the output.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=2)>  _
        Public Property Expires() As Date
            Get
                Return Me.ExpiresField
            End Get
            Set
                If (Me.ExpiresField.Equals(value) <> true) Then
                    Me.ExpiresField = value
                    Me.RaisePropertyChanged("Expires")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required integer, written as 0 when never set, since EmitDefaultValue is left at its
        ''' default.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=3)>  _
        Public Property LayoutID() As Integer
            Get
                Return Me.LayoutIDField
            End Get
            Set
                If (Me.LayoutIDField.Equals(value) <> true) Then
                    Me.LayoutIDField = value
                    Me.RaisePropertyChanged("LayoutID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Optional text: Nothing is omitted on write and a missing element reads as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Property Description() As String
            Get
                Return Me.DescriptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DescriptionField, value) <> true) Then
                    Me.DescriptionField = value
                    Me.RaisePropertyChanged("Description")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' EmitDefaultValue false drops only a Nothing array. An empty array is not a default
        ''' value, so it is still written as an empty element and reads back as an empty array
        ''' rather than Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public Property Recipients() As ReportScheduleRecipient()
            Get
                Return Me.RecipientsField
            End Get
            Set
                ' The array is compared by reference. Changing an element inside the current array
                ' and assigning that same array back raises nothing, so assign a new array to
                ' notify listeners.
                If (Object.ReferenceEquals(Me.RecipientsField, value) <> true) Then
                    Me.RecipientsField = value
                    Me.RaisePropertyChanged("Recipients")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Monday through Sunday occupy Orders 6 to 12 in calendar order, and all seven flags are
        ''' required on read.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=6)>  _
        Public Property RunOnMondays() As Boolean
            Get
                Return Me.RunOnMondaysField
            End Get
            Set
                If (Me.RunOnMondaysField.Equals(value) <> true) Then
                    Me.RunOnMondaysField = value
                    Me.RaisePropertyChanged("RunOnMondays")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same change rule as the other flags: only a transition between True and False notifies.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=7)>  _
        Public Property RunOnTuesdays() As Boolean
            Get
                Return Me.RunOnTuesdaysField
            End Get
            Set
                If (Me.RunOnTuesdaysField.Equals(value) <> true) Then
                    Me.RunOnTuesdaysField = value
                    Me.RaisePropertyChanged("RunOnTuesdays")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=8)>  _
        Public Property RunOnWednesdays() As Boolean
            Get
                Return Me.RunOnWednesdaysField
            End Get
            Set
                If (Me.RunOnWednesdaysField.Equals(value) <> true) Then
                    Me.RunOnWednesdaysField = value
                    Me.RaisePropertyChanged("RunOnWednesdays")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required; an incoming schedule missing this flag fails to deserialize.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=9)>  _
        Public Property RunOnThursdays() As Boolean
            Get
                Return Me.RunOnThursdaysField
            End Get
            Set
                If (Me.RunOnThursdaysField.Equals(value) <> true) Then
                    Me.RunOnThursdaysField = value
                    Me.RaisePropertyChanged("RunOnThursdays")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=10)>  _
        Public Property RunOnFridays() As Boolean
            Get
                Return Me.RunOnFridaysField
            End Get
            Set
                If (Me.RunOnFridaysField.Equals(value) <> true) Then
                    Me.RunOnFridaysField = value
                    Me.RaisePropertyChanged("RunOnFridays")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 11 places this flag between Fridays (10) and Sundays (12) in the written sequence.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=11)>  _
        Public Property RunOnSaturdays() As Boolean
            Get
                Return Me.RunOnSaturdaysField
            End Get
            Set
                If (Me.RunOnSaturdaysField.Equals(value) <> true) Then
                    Me.RunOnSaturdaysField = value
                    Me.RaisePropertyChanged("RunOnSaturdays")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=12)>  _
        Public Property RunOnSundays() As Boolean
            Get
                Return Me.RunOnSundaysField
            End Get
            Set
                If (Me.RunOnSundaysField.Equals(value) <> true) Then
                    Me.RunOnSundaysField = value
                    Me.RaisePropertyChanged("RunOnSundays")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Optional text. No length or content check is made here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=13)>  _
        Public Property EmailSubject() As String
            Get
                Return Me.EmailSubjectField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EmailSubjectField, value) <> true) Then
                    Me.EmailSubjectField = value
                    Me.RaisePropertyChanged("EmailSubject")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Optional, like EmailSubject. Nothing is omitted, while an empty string is still written
        ''' because it is not the default value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=14)>  _
        Public Property EmailBody() As String
            Get
                Return Me.EmailBodyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EmailBodyField, value) <> true) Then
                    Me.EmailBodyField = value
                    Me.RaisePropertyChanged("EmailBody")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Held as free text with no validation. Any value, including Nothing, is accepted and
        ''' passed through unchanged.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=15)>  _
        Public Property ReportType() As String
            Get
                Return Me.ReportTypeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReportTypeField, value) <> true) Then
                    Me.ReportTypeField = value
                    Me.RaisePropertyChanged("ReportType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=16)>  _
        Public Property ReportStartDate() As Date
            Get
                Return Me.ReportStartDateField
            End Get
            Set
                ' Same Ticks-only comparison as TimeToRun, so a change of Kind alone does not
                ' notify.
                If (Me.ReportStartDateField.Equals(value) <> true) Then
                    Me.ReportStartDateField = value
                    Me.RaisePropertyChanged("ReportStartDate")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Shared by all properties of this class; listeners receive the property name as a string.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each setter above calls this only after storing the new value, so handlers always read
        ''' the updated state.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One recipient entry. Element order is ReportID, then TimeTableID (unordered, so
    ''' alphabetical), then InternalUserToSendTo (2) and ExternalUserToSendTo (3).
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReportScheduleRecipient", [Namespace]:="https://updater.vendor.example/"),  _
     System.SerializableAttribute()>  _
    Public Class ReportScheduleRecipient
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Required integer, written as 0 when never set.
        ''' </summary>
        Private ReportIDField As Integer
        
        Private TimeTableIDField As Integer
        
        ''' <summary>
        ''' Both recipient strings are optional, and nothing here requires either one to be set. An
        ''' entry with both left Nothing serializes with only the two IDs.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private InternalUserToSendToField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExternalUserToSendToField As String
        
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
        Public Property ReportID() As Integer
            Get
                Return Me.ReportIDField
            End Get
            Set
                ' A change from 0 to 5 notifies; setting 5 again does not.
                If (Me.ReportIDField.Equals(value) <> true) Then
                    Me.ReportIDField = value
                    Me.RaisePropertyChanged("ReportID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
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
        ''' Starts at Order 2 after the two unordered IDs, and is omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property InternalUserToSendTo() As String
            Get
                Return Me.InternalUserToSendToField
            End Get
            Set
                If (Object.ReferenceEquals(Me.InternalUserToSendToField, value) <> true) Then
                    Me.InternalUserToSendToField = value
                    Me.RaisePropertyChanged("InternalUserToSendTo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property ExternalUserToSendTo() As String
            Get
                Return Me.ExternalUserToSendToField
            End Get
            Set
                ' Compared by reference, like the other strings, so an equal but distinct string
                ' instance still raises the event.
                If (Object.ReferenceEquals(Me.ExternalUserToSendToField, value) <> true) Then
                    Me.ExternalUserToSendToField = value
                    Me.RaisePropertyChanged("ExternalUserToSendTo")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A result with no payload: only the required Success flag and optional Exception text,
    ''' written in that order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SaveReportScheduleResult", [Namespace]:="https://updater.vendor.example/"),  _
     System.SerializableAttribute()>  _
    Public Class SaveReportScheduleResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Required, so a response missing this element is rejected rather than read as False.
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
        ''' Omitted from the output when Nothing, so a successful response usually carries only
        ''' Success.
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
    ''' Same shape as SaveReportScheduleResult. Its distinct contract name gives it a separate XML
    ''' element, so the two results are not interchangeable on the wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DeleteReportScheduleResult", [Namespace]:="https://updater.vendor.example/"),  _
     System.SerializableAttribute()>  _
    Public Class DeleteReportScheduleResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Required on read, just as in the other result classes.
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
        ''' Optional: Order 1 places it after Success, and it is omitted when Nothing.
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
        ''' Raised only by the two setters above, after the new value is stored.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
