' Defines the data contracts for sync-log, log-file and application-log results exchanged with a
' remote service, serialized by DataContractSerializer. Each class follows the same shape: private
' backing fields, public properties whose setters store a value and raise PropertyChanged only
' when it differs, and an ExtensionData slot that keeps unknown XML elements so they survive a
' read-and-write round trip. The result classes pair a required Success flag with an optional
' Exception message. Two of them also nest arrays of LogFileInfo or CustomApplicationLogInfo.
' Attributes, not code, fix the element names, their order and which elements may be absent on the
' wire.
Imports System.Runtime.Serialization

Namespace SoftwareUpdaterConsoleService
    
    ''' <summary>
    ''' The contract Name is given explicitly, so renaming the class leaves the wire name unchanged.
    ''' DebuggerStepThrough makes the debugger step over these accessors. Serializable lets the type
    ''' also go through formatter serialization, where the field attributes below apply.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="V3ToV4ConvertorExecutionResult", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Public Class V3ToV4ConvertorExecutionResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds XML elements the contract does not know. DataContractSerializer fills it on read
        ''' and writes it back on write, so newer fields from the other side are not lost.
        ''' NonSerialized keeps it out of formatter serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Backing field for Success. What goes on the wire is decided by the DataMember attributes
        ''' on the properties, not by these fields.
        ''' </summary>
        Private SuccessField As Boolean
        
        ''' <summary>
        ''' OptionalField lets formatter deserialization accept a stream that lacks this field,
        ''' leaving it Nothing instead of failing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' Browsable(False) hides this slot from property grids and designers.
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
        ''' IsRequired makes deserialization throw if the Success element is missing. Boolean is a
        ''' value type and EmitDefaultValue stays at its default, so False is still written and a
        ''' failed result carries the element too.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Success() As Boolean
            Get
                Return Me.SuccessField
            End Get
            Set
                ' The setter compares by value and raises PropertyChanged only on an actual
                ' change, so setting True twice in a row notifies once.
                If (Me.SuccessField.Equals(value) <> true) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' EmitDefaultValue:=False omits the element when the message is Nothing, so such a result
        ''' sends no Exception element and a reader gets Nothing. Order:=1 places it after Success,
        ''' which has the default order and therefore comes first.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property Exception() As String
            Get
                Return Me.ExceptionField
            End Get
            Set
                ' Strings are compared by reference, not content. Assigning a different String
                ' instance with the same text still stores it and raises PropertyChanged.
                If (Object.ReferenceEquals(Me.ExceptionField, value) <> true) Then
                    Me.ExceptionField = value
                    Me.RaisePropertyChanged("Exception")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners receive the name of the changed property as a string. VB keeps the handler
        ''' list in the hidden PropertyChangedEvent field that RaisePropertyChanged reads.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local first means a handler removed on another thread
            ' between the check and the call cannot turn the invocation into a null reference.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no listeners attached the field is Nothing and the notification is skipped.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Represents one synchronization log entry: an integer id, the date of the update and optional
    ''' text content. It uses the same change-notifying property pattern as the result classes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SyncLog", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Public Class SyncLog
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' LogID and DateOfUpdate are both required on read. An unset Date holds Date.MinValue, and
        ''' that value is still written because EmitDefaultValue is not turned off for it.
        ''' </summary>
        Private LogIDField As Integer
        
        Private DateOfUpdateField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LogContentField As String
        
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
        ''' SyncLog elements appear in this order: LogID (no Order, so first), DateOfUpdate (Order
        ''' 1), LogContent (Order 2).
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property LogID() As Integer
            Get
                Return Me.LogIDField
            End Get
            Set
                If (Me.LogIDField.Equals(value) <> true) Then
                    Me.LogIDField = value
                    Me.RaisePropertyChanged("LogID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=1)>  _
        Public Property DateOfUpdate() As Date
            Get
                Return Me.DateOfUpdateField
            End Get
            Set
                ' Date.Equals compares only ticks and ignores Kind. Assigning a value with the
                ' same tick count but a different Kind therefore neither stores it nor raises
                ' PropertyChanged.
                If (Me.DateOfUpdateField.Equals(value) <> true) Then
                    Me.DateOfUpdateField = value
                    Me.RaisePropertyChanged("DateOfUpdate")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing content is left out of the XML entirely. An empty string is not Nothing, so it
        ''' is still written as an empty element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property LogContent() As String
            Get
                Return Me.LogContentField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LogContentField, value) <> true) Then
                    Me.LogContentField = value
                    Me.RaisePropertyChanged("LogContent")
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
    ''' Same shape as V3ToV4ConvertorExecutionResult, with a required Success flag and optional
    ''' Exception text. It has a different contract name, so the two are not interchangeable on the
    ''' wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SyncLogInfoResult", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Public Class SyncLogInfoResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Extends the Success/Exception pattern with an array of LogFileInfo records.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetLogInfoFromApplicationResult", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Public Class GetLogInfoFromApplicationResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' Formatter deserialization leaves this array Nothing when the field is absent, so code
        ''' reading Logs has to handle Nothing as well as an empty array.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LogsField() As LogFileInfo
        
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
        ''' With EmitDefaultValue:=False, a Nothing array is omitted, while an empty array is
        ''' written as an empty element. This lets a reader tell "no list" from "zero entries".
        ''' Order 2 puts it after Success and Exception.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property Logs() As LogFileInfo()
            Get
                Return Me.LogsField
            End Get
            Set
                ' The comparison is by reference. Replacing elements inside the same array
                ' instance raises no PropertyChanged; assign a new array to notify listeners.
                If (Object.ReferenceEquals(Me.LogsField, value) <> true) Then
                    Me.LogsField = value
                    Me.RaisePropertyChanged("Logs")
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
    ''' Pairs a required integer LogID with an optional file path string. It is the element type of
    ''' GetLogInfoFromApplicationResult.Logs.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="LogFileInfo", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Public Class LogFileInfo
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private LogIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LogFilePathField As String
        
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
        ''' IsRequired applies inside the Logs array too, so a single LogFileInfo without LogID
        ''' makes the whole result fail to deserialize.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property LogID() As Integer
            Get
                Return Me.LogIDField
            End Get
            Set
                If (Me.LogIDField.Equals(value) <> true) Then
                    Me.LogIDField = value
                    Me.RaisePropertyChanged("LogID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' LogFilePath is omitted when Nothing, and the class does no checking of the path text
        ''' itself.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property LogFilePath() As String
            Get
                Return Me.LogFilePathField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LogFilePathField, value) <> true) Then
                    Me.LogFilePathField = value
                    Me.RaisePropertyChanged("LogFilePath")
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
    ''' Carries Success and Exception plus an array of CustomApplicationLogInfo entries in
    ''' LogResult.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetLogsFromApplicationResult", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Public Class GetLogsFromApplicationResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' Element type for LogResult; it follows the same Nothing-versus-empty rules as Logs in
        ''' GetLogInfoFromApplicationResult.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LogResultField() As CustomApplicationLogInfo
        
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
        ''' Nothing when the sender omitted the element. An empty array arrives as zero entries
        ''' rather than Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property LogResult() As CustomApplicationLogInfo()
            Get
                Return Me.LogResultField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LogResultField, value) <> true) Then
                    Me.LogResultField = value
                    Me.RaisePropertyChanged("LogResult")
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
    ''' Describes one log entry for an application: its id, the log date and optional content.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CustomApplicationLogInfo", [Namespace]:="https://updater.example/"),  _
     System.SerializableAttribute()>  _
    Public Class CustomApplicationLogInfo
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' ApplicationID and LogDate are value-type fields, so both are written even when left at 0
        ''' and Date.MinValue.
        ''' </summary>
        Private ApplicationIDField As Integer
        
        Private LogDateField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LogContentField As String
        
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
        ''' ApplicationID and LogDate both lack an Order, so the serializer sorts them
        ''' alphabetically among themselves. The result is ApplicationID, then LogDate, then
        ''' LogContent with Order 2. Renaming either property could change the element order that
        ''' the other side expects.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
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
        ''' Required like ApplicationID, so a missing LogDate element makes deserialization throw.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property LogDate() As Date
            Get
                Return Me.LogDateField
            End Get
            Set
                ' As in SyncLog, a date differing only in Kind counts as equal here and is
                ' ignored.
                If (Me.LogDateField.Equals(value) <> true) Then
                    Me.LogDateField = value
                    Me.RaisePropertyChanged("LogDate")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order jumps to 2 with no member at 1. Only relative order matters, so LogContent still
        ''' follows LogDate.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property LogContent() As String
            Get
                Return Me.LogContentField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LogContentField, value) <> true) Then
                    Me.LogContentField = value
                    Me.RaisePropertyChanged("LogContent")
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
End Namespace
