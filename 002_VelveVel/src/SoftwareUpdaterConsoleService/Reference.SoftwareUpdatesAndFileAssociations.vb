' Defines three data contracts that a remote update endpoint exchanges through
' DataContractSerializer: a summary of one software update, an application entry, and a result
' wrapper holding a success flag, error text and an array of file associations. Each class keeps
' its values in private fields behind properties. The setters store a new value and raise
' PropertyChanged only when it differs from the current one, so bound views refresh without
' redundant notifications. Each class also holds an ExtensionDataObject, so elements that arrive
' but are not declared here survive a read-then-write round trip. The classes share no state; the
' serializer or callers fill them.
Option Strict On
Option Explicit On


Namespace SoftwareUpdaterConsoleService
''' <summary>
''' Describes one update release: its identifier, application name, release flags, three version
''' numbers, status, type and note. On the wire, Identifier has no Order and is written first,
''' followed by members in Order 1 to 11. If incoming XML lacks any IsRequired member,
''' deserialization fails rather than leaving a default.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.norletraanywhere.co.uk/", Name:="SoftwareUpdateBasic")>  _
Public Class SoftwareUpdateBasic
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' NonSerialized keeps this out of binary serialization. The data contract serializer fills it
    ''' through ExtensionData instead, with any members it did not recognise.
    ''' </summary>
    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
    
    Private IdentifierField As Integer
    
    ''' <summary>
    ''' OptionalField lets older binary payloads that lack this field still deserialize, leaving the
    ''' field Nothing.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ApplicationNameField As String
    
    Private PassedForGeneralReleaseField As Boolean
    
    Private IsDemoKitField As Boolean
    
    Private MajorVersionField As Integer
    
    Private MinorVersionField As Integer
    
    Private IncrementalVersionField As Integer
    
    Private UpdateInActiveField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private UpdateStatusField As String
    
    ''' <summary>
    ''' Nullable so the date can be empty. Because UpdateStatusDate is required, the element must
    ''' still appear in the XML, though it may be nil.
    ''' </summary>
    Private UpdateStatusDateField As System.Nullable(Of Date)
    
    Private UpdateTypeField As TypeOfUpdate
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private UpdateNoteField As String
    
    ''' <summary>
    ''' Browsable(false) hides this from property grids. The serializer reads and writes it
    ''' directly, and the setter raises no PropertyChanged because it is not one of the contract's
    ''' own values.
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
    
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
    Public Property Identifier() As Integer
        Get
            Return Me.IdentifierField
        End Get
        Set
            ' Value comparison through Equals: setting 5 over 5 does nothing, while setting 6 over
            ' 5 stores 6 and notifies listeners with "Identifier".
            If (Me.IdentifierField.Equals(value) <> true) Then
                Me.IdentifierField = value
                Me.RaisePropertyChanged("Identifier")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
    Public Property ApplicationName() As String
        Get
            Return Me.ApplicationNameField
        End Get
        Set
            ' Strings are compared by reference, not by content. A different String instance with
            ' the same text is still stored and still raises PropertyChanged, while assigning
            ' Nothing over Nothing does neither.
            If (Object.ReferenceEquals(Me.ApplicationNameField, value) <> true) Then
                Me.ApplicationNameField = value
                Me.RaisePropertyChanged("ApplicationName")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=2)>  _
    Public Property PassedForGeneralRelease() As Boolean
        Get
            Return Me.PassedForGeneralReleaseField
        End Get
        Set
            If (Me.PassedForGeneralReleaseField.Equals(value) <> true) Then
                Me.PassedForGeneralReleaseField = value
                Me.RaisePropertyChanged("PassedForGeneralRelease")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=3)>  _
    Public Property IsDemoKit() As Boolean
        Get
            Return Me.IsDemoKitField
        End Get
        Set
            If (Me.IsDemoKitField.Equals(value) <> true) Then
                Me.IsDemoKitField = value
                Me.RaisePropertyChanged("IsDemoKit")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The major, minor and incremental numbers are held as three separate required integers, for
    ''' example 3, 1 and 7. A payload missing any one of them is rejected, and a zero is written out
    ''' rather than omitted.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=4)>  _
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
    
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=5)>  _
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
    
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=6)>  _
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
    
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=7)>  _
    Public Property UpdateInActive() As Boolean
        Get
            Return Me.UpdateInActiveField
        End Get
        Set
            If (Me.UpdateInActiveField.Equals(value) <> true) Then
                Me.UpdateInActiveField = value
                Me.RaisePropertyChanged("UpdateInActive")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' With EmitDefaultValue set to false, a Nothing status is left out of the XML entirely instead
    ''' of being written as nil. OptionalField on the field then lets the serializer read it back as
    ''' Nothing.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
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
    
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=9)>  _
    Public Property UpdateStatusDate() As System.Nullable(Of Date)
        Get
            Return Me.UpdateStatusDateField
        End Get
        Set
            ' Nullable Equals treats two empty values as equal and otherwise compares the dates.
            ' Nothing over Nothing raises no event, but Nothing over a date, or a date over
            ' Nothing, does.
            If (Me.UpdateStatusDateField.Equals(value) <> true) Then
                Me.UpdateStatusDateField = value
                Me.RaisePropertyChanged("UpdateStatusDate")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=10)>  _
    Public Property UpdateType() As TypeOfUpdate
        Get
            Return Me.UpdateTypeField
        End Get
        Set
            If (Me.UpdateTypeField.Equals(value) <> true) Then
                Me.UpdateTypeField = value
                Me.RaisePropertyChanged("UpdateType")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=11)>  _
    Public Property UpdateNote() As String
        Get
            Return Me.UpdateNoteField
        End Get
        Set
            If (Object.ReferenceEquals(Me.UpdateNoteField, value) <> true) Then
                Me.UpdateNoteField = value
                Me.RaisePropertyChanged("UpdateNote")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Raised by every business property setter after its field changes, with the property name
    ''' passed as a literal string. Renaming a property means editing that string too, or listeners
    ''' will receive a name that matches nothing.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' RaiseEvent does nothing when no handler is attached, so setters work before any subscriber
    ''' exists. The method is Protected, so derived classes can signal changes of their own.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Identifies an application by name, an integer identifier and a colour held as an Integer.
''' ApplicationName has no Order and is written before ApplicationColour (Order 1) and
''' ApplicationIdentifier (Order 2).
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.norletraanywhere.co.uk/", Name:="SoftwareUpdateApplication")>  _
Public Class SoftwareUpdateApplication
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
    
    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ApplicationNameField As String
    
    ''' <summary>
    ''' Required: an incoming payload without this element fails deserialization, and a value of 0
    ''' is still written on output.
    ''' </summary>
    Private ApplicationColourField As Integer
    
    Private ApplicationIdentifierField As Integer
    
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
    Public Property ApplicationName() As String
        Get
            Return Me.ApplicationNameField
        End Get
        Set
            ' Same reference test as the other string setters, so equal text held in a new
            ' instance still triggers a notification.
            If (Object.ReferenceEquals(Me.ApplicationNameField, value) <> true) Then
                Me.ApplicationNameField = value
                Me.RaisePropertyChanged("ApplicationName")
            End If
        End Set
    End Property
    
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=1)>  _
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
    
    <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=2)>  _
    Public Property ApplicationIdentifier() As Integer
        Get
            Return Me.ApplicationIdentifierField
        End Get
        Set
            If (Me.ApplicationIdentifierField.Equals(value) <> true) Then
                Me.ApplicationIdentifierField = value
                Me.RaisePropertyChanged("ApplicationIdentifier")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This class has its own PropertyChanged and raise method; nothing is inherited or shared with
    ''' the other contracts here.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Carries the outcome of a file-association request. Success is always written, while Exception
''' and the association array are omitted when Nothing. When the array element is absent, the
''' property comes back Nothing rather than empty, so readers need to test it before iterating.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.norletraanywhere.co.uk/", Name:="DefaultSystemSettingFileAssociationResult")>  _
Public Class DefaultSystemSettingFileAssociationResult
    Inherits Object
    Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
    
    <System.NonSerializedAttribute()>  _
    Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
    
    Private SuccessField As Boolean
    
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private ExceptionField As String
    
    ''' <summary>
    ''' OptionalField lets binary payloads without the array deserialize, leaving it Nothing.
    ''' </summary>
    <System.Runtime.Serialization.OptionalFieldAttribute()>  _
    Private DefaultSystemSettingFileAssociationsField() As DefaultSystemSettingFileAssociation
    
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
    ''' Success has no Order, so it is written before Exception (Order 1) and the association array
    ''' (Order 2).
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
    
    <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
    Public Property DefaultSystemSettingFileAssociations() As DefaultSystemSettingFileAssociation()
        Get
            Return Me.DefaultSystemSettingFileAssociationsField
        End Get
        Set
            ' The array is compared by reference. Changing elements inside the current array
            ' raises no event; only assigning a different array, or Nothing, does.
            If (Object.ReferenceEquals(Me.DefaultSystemSettingFileAssociationsField, value) <> true) Then
                Me.DefaultSystemSettingFileAssociationsField = value
                Me.RaisePropertyChanged("DefaultSystemSettingFileAssociations")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners attached here hear about changes to Success, Exception and the array reference
    ''' only, not changes to individual associations.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Builds a new PropertyChangedEventArgs on each call, passing this instance as the sender so a
    ''' handler shared across several results can tell them apart.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

End Namespace
