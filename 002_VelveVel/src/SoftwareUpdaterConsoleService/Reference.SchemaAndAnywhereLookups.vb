' Defines four data contracts exchanged with a remote service: a download record for one Anywhere
' entry, and three reply envelopes. Each envelope pairs a required Success flag with optional
' Exception text, and two of them also carry a payload. Each class keeps its values in private
' backing fields behind properties. A setter stores a new value and raises PropertyChanged only
' when the value differs from what is held, so bound observers hear of real changes only.
' ExtensionData keeps any elements the contract does not declare, so a read-then-write round trip
' does not lose them. The DataMember attributes fix which elements must be present, which are left
' out at their default, and the order they take on the wire.
Option Strict On
Option Explicit On

Imports System.Runtime.Serialization

Namespace SoftwareUpdaterConsoleService
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DownloadInformation", [Namespace]:="https://updater.norletraanywhere.co.uk/")>  _
    Partial Public Class DownloadInformation
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Excluded from [Serializable] field serialization. The data contract serializer fills and
        ''' writes it through IExtensibleDataObject instead, keeping elements in the incoming
        ''' message that match no declared member.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The AnywhereID property marks this as required, so reading a message without the element
        ''' fails rather than leaving zero silently.
        ''' </summary>
        Private AnywhereIDField As Integer
        
        ''' <summary>
        ''' OptionalField lets field-based deserialization accept payloads that lack this field,
        ''' leaving it Nothing instead of failing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnywhereNameField As String
        
        Private NumberOfTimesDownloadedField As Integer
        
        ''' <summary>
        ''' Nullable because the element is required to appear but may carry no date. A nil element
        ''' reads back as Nothing here.
        ''' </summary>
        Private FirstTimeDownloadedField As System.Nullable(Of Date)
        
        Private LastTimeDownloadedField As System.Nullable(Of Date)
        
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
        ''' IsRequired with the default EmitDefaultValue means the element is always written,
        ''' including when the value is zero.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property AnywhereID() As Integer
            Get
                Return Me.AnywhereIDField
            End Get
            Set
                ' Equals on the integer compares values. Setting 5 when the field already holds 5
                ' stores nothing and raises no event.
                If (Me.AnywhereIDField.Equals(value) <> true) Then
                    Me.AnywhereIDField = value
                    Me.RaisePropertyChanged("AnywhereID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' With EmitDefaultValue false, a Nothing name is omitted from the output entirely rather
        ''' than written as a nil element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property AnywhereName() As String
            Get
                Return Me.AnywhereNameField
            End Get
            Set
                ' Strings are compared by reference here, not by content. Assigning a different
                ' string instance with the same characters still counts as a change and raises the
                ' event.
                If (Object.ReferenceEquals(Me.AnywhereNameField, value) <> true) Then
                    Me.AnywhereNameField = value
                    Me.RaisePropertyChanged("AnywhereName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property NumberOfTimesDownloaded() As Integer
            Get
                Return Me.NumberOfTimesDownloadedField
            End Get
            Set
                If (Me.NumberOfTimesDownloadedField.Equals(value) <> true) Then
                    Me.NumberOfTimesDownloadedField = value
                    Me.RaisePropertyChanged("NumberOfTimesDownloaded")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Members without Order are written first, alphabetically: AnywhereID, AnywhereName,
        ''' NumberOfTimesDownloaded. Order 3 and 4 then place the two dates after them, first before
        ''' last.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=3)>  _
        Public Property FirstTimeDownloaded() As System.Nullable(Of Date)
            Get
                Return Me.FirstTimeDownloadedField
            End Get
            Set
                ' Nullable Equals treats two Nothing values as equal and Nothing versus a date as
                ' different. Clearing a set date therefore raises one event, and clearing it again
                ' raises none.
                If (Me.FirstTimeDownloadedField.Equals(value) <> true) Then
                    Me.FirstTimeDownloadedField = value
                    Me.RaisePropertyChanged("FirstTimeDownloaded")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=4)>  _
        Public Property LastTimeDownloaded() As System.Nullable(Of Date)
            Get
                Return Me.LastTimeDownloadedField
            End Get
            Set
                If (Me.LastTimeDownloadedField.Equals(value) <> true) Then
                    Me.LastTimeDownloadedField = value
                    Me.RaisePropertyChanged("LastTimeDownloaded")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' If nothing has subscribed, RaiseEvent does nothing, so setters are harmless without
        ''' listeners.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so other parts of the partial class or a subclass can announce changes under
        ''' the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The name passed must match the property name exactly, or bindings listening for that
            ' property will not refresh.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SchemaResult", [Namespace]:="https://updater.norletraanywhere.co.uk/")>  _
    Partial Public Class SchemaResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds undeclared elements of a reply so they survive being written back out; kept out of
        ''' field serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Required on the wire, so every reply must state Success explicitly; a new instance
        ''' starts as False.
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
        ''' Written even when False, because EmitDefaultValue is left at its default.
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
        ''' Order 1 places this after Success. When Nothing, the element is omitted, and an absent
        ''' element reads back as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property Exception() As String
            Get
                Return Me.ExceptionField
            End Get
            Set
                ' Reference comparison, so an equal but distinct string still raises
                ' PropertyChanged.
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
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetAnywhereNameFromIDResult", [Namespace]:="https://updater.norletraanywhere.co.uk/")>  _
    Partial Public Class GetAnywhereNameFromIDResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Required on the wire, so every reply must state Success explicitly; a new instance
        ''' starts as False.
        ''' </summary>
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' OptionalField lets field-based deserialization tolerate payloads without a name.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnywhereNameField As String
        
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
        ''' Always emitted and required on read, so a reply lacking Success is rejected.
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
        ''' Order 1 puts Exception after Success; left out of the output when Nothing.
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
        ''' Order 2 gives the wire order Success, Exception, AnywhereName. A Nothing name is omitted
        ''' and reads back as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property AnywhereName() As String
            Get
                Return Me.AnywhereNameField
            End Get
            Set
                ' Same reference test as the other string setters: a new instance with identical
                ' text still raises the event.
                If (Object.ReferenceEquals(Me.AnywhereNameField, value) <> true) Then
                    Me.AnywhereNameField = value
                    Me.RaisePropertyChanged("AnywhereName")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by all setters in this class; the string must match the property being announced.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetExtendedAnywhereDetailsResult", [Namespace]:="https://updater.norletraanywhere.co.uk/")>  _
    Partial Public Class GetExtendedAnywhereDetailsResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Carries undeclared reply elements through a round trip; excluded from field
        ''' serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Required on the wire, so every reply must state Success explicitly; a new instance
        ''' starts as False.
        ''' </summary>
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' Holds a reference to the details object, not a copy, so changes made to that object
        ''' directly raise no event from this class.
        ''' </summary>
        Private ResultField As ExtendedAnywhereDetails
        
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
        ''' Required and always emitted, as in the other reply envelopes.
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
        ''' Order 1 follows Success; omitted from the output when Nothing.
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
        ''' IsRequired True combined with EmitDefaultValue False means the element must be present
        ''' on read. It also means the serializer refuses to write this envelope while Result is
        ''' Nothing, so Result must be set before sending.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, EmitDefaultValue:=false, Order:=2)>  _
        Public Property Result() As ExtendedAnywhereDetails
            Get
                Return Me.ResultField
            End Get
            Set
                ' Compared by reference: assigning another instance fires the event even if its
                ' contents match, while assigning the same instance again does not.
                If (Object.ReferenceEquals(Me.ResultField, value) <> true) Then
                    Me.ResultField = value
                    Me.RaisePropertyChanged("Result")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises PropertyChanged with this instance as sender. With no subscribers, the call does
        ''' nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
