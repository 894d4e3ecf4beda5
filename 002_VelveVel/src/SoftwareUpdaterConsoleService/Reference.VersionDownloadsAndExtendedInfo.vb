' Holds three serializable records: download details for one file, the per-ID download times
' attached to that file, and a version's staged release state. BasicFileDownloadInfoStructure
' carries an array of AnywhereIDAndDateDownloaded, so the two are written and read together as one
' object graph, while ExtendedVersionInformation stands alone. Every property setter stores a new
' value only when it differs from the current one, then raises PropertyChanged, so listeners are
' notified only of real changes. Each type keeps members it does not recognise in ExtensionData,
' so reading and rewriting a newer payload does not lose them.
Option Strict On
Option Explicit On


Namespace SoftwareUpdaterConsoleService
    
    ''' <summary>
    ''' Carries both Serializable and DataContract: DataContractSerializer uses the contract name
    ''' and namespace given here, while field-based formatters use the private fields below.
    ''' Renaming the class does not change the contract name, but renaming a property changes its
    ''' element name, and the other side of the exchange must then agree.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BasicFileDownloadInfoStructure", [Namespace]:="https://updater.example/")>  _
    Public Class BasicFileDownloadInfoStructure
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Marked NonSerialized so field-based formatters skip it; only the data contract path
        ''' fills and reads it, through ExtensionData.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Value-type fields carry no OptionalField mark, unlike the string and array fields, so a
        ''' field-based stream that lacks one of them is not tolerated the way a missing string is.
        ''' </summary>
        Private FileIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileNameField As String
        
        Private FileSizeField As Long
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileDirectoryField As String
        
        Private FileDateLastModifiedField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AnywhereIDsDownloadedField() As AnywhereIDAndDateDownloaded
        
        ''' <summary>
        ''' Plain store with no change check and no event; the serializer sets it while reading and
        ''' writes its contents back out, which is how unknown members survive a round trip.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsRequired means reading XML that lacks this element throws a SerializationException.
        ''' Members with no Order are written first, sorted by name, so the wire order is FileID,
        ''' FileName, FileSize, then the ordered members.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property FileID() As Integer
            Get
                Return Me.FileIDField
            End Get
            Set
                ' Integer equality: with FileID already 7, assigning 7 does nothing, while
                ' assigning 8 stores 8 and raises the event once.
                If (Me.FileIDField.Equals(value) <> true) Then
                    Me.FileIDField = value
                    Me.RaisePropertyChanged("FileID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' EmitDefaultValue false leaves the element out when the value is Nothing, and reading
        ''' such XML leaves the property at Nothing.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property FileName() As String
            Get
                Return Me.FileNameField
            End Get
            Set
                ' Compares references, not text, so assigning a different string instance with the
                ' same characters still stores it and raises the event; assigning Nothing while
                ' the field is already Nothing raises nothing.
                If (Object.ReferenceEquals(Me.FileNameField, value) <> true) Then
                    Me.FileNameField = value
                    Me.RaisePropertyChanged("FileName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required and written even when zero, because EmitDefaultValue keeps its default of true
        ''' here.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property FileSize() As Long
            Get
                Return Me.FileSizeField
            End Get
            Set
                If (Me.FileSizeField.Equals(value) <> true) Then
                    Me.FileSizeField = value
                    Me.RaisePropertyChanged("FileSize")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 places this after the three unordered members; the numbers only rank members, so
        ''' the gap below 3 has no effect.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property FileDirectory() As String
            Get
                Return Me.FileDirectoryField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FileDirectoryField, value) <> true) Then
                    Me.FileDirectoryField = value
                    Me.RaisePropertyChanged("FileDirectory")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Written even when unset, in which case the default Date value goes out on the wire.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=4)>  _
        Public Property FileDateLastModified() As Date
            Get
                Return Me.FileDateLastModifiedField
            End Get
            Set
                ' Date.Equals compares ticks only, so a value that differs only in its Kind counts
                ' as equal and is neither stored nor announced.
                If (Me.FileDateLastModifiedField.Equals(value) <> true) Then
                    Me.FileDateLastModifiedField = value
                    Me.RaisePropertyChanged("FileDateLastModified")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Omitted from the output when Nothing. The getter hands back the stored array itself, so
        ''' replacing an element in place changes this object without raising PropertyChanged; only
        ''' assigning a different array raises the event.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public Property AnywhereIDsDownloaded() As AnywhereIDAndDateDownloaded()
            Get
                Return Me.AnywhereIDsDownloadedField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AnywhereIDsDownloadedField, value) <> true) Then
                    Me.AnywhereIDsDownloadedField = value
                    Me.RaisePropertyChanged("AnywhereIDsDownloaded")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' With no handlers attached, RaiseEvent does nothing, so setters can call it without a
        ''' null check.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived types can announce their own changes. Setters call it after
        ''' assigning the field, so a handler that reads the property sees the new value; the string
        ''' passed must match the property name exactly or bound listeners will not react.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One element of BasicFileDownloadInfoStructure.AnywhereIDsDownloaded, pairing an ID with a
    ''' download time. Both members are required, so an element missing either one fails to
    ''' deserialize.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AnywhereIDAndDateDownloaded", [Namespace]:="https://updater.example/")>  _
    Public Class AnywhereIDAndDateDownloaded
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private AnywhereIdField As Integer
        
        Private DateDownloadedField As Date
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No Order on either member, so they are written by name: AnywhereId, then DateDownloaded.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property AnywhereId() As Integer
            Get
                Return Me.AnywhereIdField
            End Get
            Set
                If (Me.AnywhereIdField.Equals(value) <> true) Then
                    Me.AnywhereIdField = value
                    Me.RaisePropertyChanged("AnywhereId")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property DateDownloaded() As Date
            Get
                Return Me.DateDownloadedField
            End Get
            Set
                ' As with the file date, a value that differs only in Kind is treated as unchanged
                ' and not stored.
                If (Me.DateDownloadedField.Equals(value) <> true) Then
                    Me.DateDownloadedField = value
                    Me.RaisePropertyChanged("DateDownloaded")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Groups staged release state: for each stage there is a Boolean flag, a nullable date and a
    ''' name string, followed by application and status fields. No setter checks one flag against
    ''' another, so any combination, such as a stage marked passed but never submitted, can be
    ''' stored and serialized.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ExtendedVersionInformation", [Namespace]:="https://updater.example/")>  _
    Public Class ExtendedVersionInformation
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Boolean fields default to False and nullable date fields to Nothing, so a new instance
        ''' reads as no stage reached and no dates recorded.
        ''' </summary>
        Private SubmittedForReleaseField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SubmittedForReleaseByField As String
        
        ''' <summary>
        ''' The nullable date fields carry no OptionalField mark, while their matching name strings
        ''' do.
        ''' </summary>
        Private SubmittedForReleaseOnField As System.Nullable(Of Date)
        
        Private SubmittedForInternalTestingField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SubmittedForInternalTestingByField As String
        
        Private SubmittedForInternalTestingOnField As System.Nullable(Of Date)
        
        Private PassedInternalTestingField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PassedInternalTestingByField As String
        
        Private PassedInternalTestingOnField As System.Nullable(Of Date)
        
        Private SubmittedForPhaseOneReleaseField As Boolean
        
        Private SubmittedForPhaseOneReleaseOnField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SubmittedForPhaseOneReleaseByField As String
        
        Private PassedForPhaseOneReleaseField As Boolean
        
        Private PassedForPhaseOneReleaseOnField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PassedForPhaseOneReleaseByField As String
        
        Private SubmittedForPhaseTwoReleaseField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SubmittedForPhaseTwoReleaseByField As String
        
        Private SubmittedForPhaseTwoReleaseOnField As System.Nullable(Of Date)
        
        Private PassedForPhaseTwoReleaseField As Boolean
        
        Private PassedForPhaseTwoReleaseOnField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PassedForPhaseTwoReleaseByField As String
        
        Private SubmittedForGeneralReleaseField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SubmittedForGeneralReleaseByField As String
        
        Private SubmittedForGeneralReleaseOnField As System.Nullable(Of Date)
        
        Private PassedForGeneralReleaseField As Boolean
        
        Private PassedForGeneralReleaseOnField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PassedForGeneralReleaseByField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AssociatedApplicationNameField As String
        
        Private HaveApplicationFilesBeenDeletedField As Boolean
        
        Private UpdateInactiveField As Boolean
        
        Private IsDemoKitReleaseField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UpdateNoteField As String
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The three members without Order are written first, sorted by name: SubmittedForRelease,
        ''' SubmittedForReleaseBy, SubmittedForReleaseOn. Explicit Order values then run from 3 to
        ''' 31 with no repeats.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property SubmittedForRelease() As Boolean
            Get
                Return Me.SubmittedForReleaseField
            End Get
            Set
                If (Me.SubmittedForReleaseField.Equals(value) <> true) Then
                    Me.SubmittedForReleaseField = value
                    Me.RaisePropertyChanged("SubmittedForRelease")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property SubmittedForReleaseBy() As String
            Get
                Return Me.SubmittedForReleaseByField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SubmittedForReleaseByField, value) <> true) Then
                    Me.SubmittedForReleaseByField = value
                    Me.RaisePropertyChanged("SubmittedForReleaseBy")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' IsRequired on a nullable date means the element must be present but may be nil; with the
        ''' default EmitDefaultValue, Nothing is written as a nil element rather than left out.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property SubmittedForReleaseOn() As System.Nullable(Of Date)
            Get
                Return Me.SubmittedForReleaseOnField
            End Get
            Set
                ' Nullable equality: Nothing over Nothing is equal, so no event is raised; Nothing
                ' replaced by a date, or one date replaced by another with different ticks, stores
                ' the value and raises the event.
                If (Me.SubmittedForReleaseOnField.Equals(value) <> true) Then
                    Me.SubmittedForReleaseOnField = value
                    Me.RaisePropertyChanged("SubmittedForReleaseOn")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order values continue the sequence, so a new member given 32 or higher lands at the end
        ''' and leaves the existing order unchanged.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=3)>  _
        Public Property SubmittedForInternalTesting() As Boolean
            Get
                Return Me.SubmittedForInternalTestingField
            End Get
            Set
                If (Me.SubmittedForInternalTestingField.Equals(value) <> true) Then
                    Me.SubmittedForInternalTestingField = value
                    Me.RaisePropertyChanged("SubmittedForInternalTesting")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Name strings are left out of the output when Nothing, unlike the flags and dates, which
        ''' are always written.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Property SubmittedForInternalTestingBy() As String
            Get
                Return Me.SubmittedForInternalTestingByField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SubmittedForInternalTestingByField, value) <> true) Then
                    Me.SubmittedForInternalTestingByField = value
                    Me.RaisePropertyChanged("SubmittedForInternalTestingBy")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=5)>  _
        Public Property SubmittedForInternalTestingOn() As System.Nullable(Of Date)
            Get
                Return Me.SubmittedForInternalTestingOnField
            End Get
            Set
                If (Me.SubmittedForInternalTestingOnField.Equals(value) <> true) Then
                    Me.SubmittedForInternalTestingOnField = value
                    Me.RaisePropertyChanged("SubmittedForInternalTestingOn")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=6)>  _
        Public Property PassedInternalTesting() As Boolean
            Get
                Return Me.PassedInternalTestingField
            End Get
            Set
                If (Me.PassedInternalTestingField.Equals(value) <> true) Then
                    Me.PassedInternalTestingField = value
                    Me.RaisePropertyChanged("PassedInternalTesting")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public Property PassedInternalTestingBy() As String
            Get
                Return Me.PassedInternalTestingByField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PassedInternalTestingByField, value) <> true) Then
                    Me.PassedInternalTestingByField = value
                    Me.RaisePropertyChanged("PassedInternalTestingBy")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=8)>  _
        Public Property PassedInternalTestingOn() As System.Nullable(Of Date)
            Get
                Return Me.PassedInternalTestingOnField
            End Get
            Set
                If (Me.PassedInternalTestingOnField.Equals(value) <> true) Then
                    Me.PassedInternalTestingOnField = value
                    Me.RaisePropertyChanged("PassedInternalTestingOn")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This stage and the next one write their members as flag, date, then name (Order 9, 10,
        ''' 11 and 12, 13, 14), while the other stages write flag, name, then date; the other side
        ''' of the exchange must expect the same sequence.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=9)>  _
        Public Property SubmittedForPhaseOneRelease() As Boolean
            Get
                Return Me.SubmittedForPhaseOneReleaseField
            End Get
            Set
                If (Me.SubmittedForPhaseOneReleaseField.Equals(value) <> true) Then
                    Me.SubmittedForPhaseOneReleaseField = value
                    Me.RaisePropertyChanged("SubmittedForPhaseOneRelease")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=10)>  _
        Public Property SubmittedForPhaseOneReleaseOn() As System.Nullable(Of Date)
            Get
                Return Me.SubmittedForPhaseOneReleaseOnField
            End Get
            Set
                If (Me.SubmittedForPhaseOneReleaseOnField.Equals(value) <> true) Then
                    Me.SubmittedForPhaseOneReleaseOnField = value
                    Me.RaisePropertyChanged("SubmittedForPhaseOneReleaseOn")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=11)>  _
        Public Property SubmittedForPhaseOneReleaseBy() As String
            Get
                Return Me.SubmittedForPhaseOneReleaseByField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SubmittedForPhaseOneReleaseByField, value) <> true) Then
                    Me.SubmittedForPhaseOneReleaseByField = value
                    Me.RaisePropertyChanged("SubmittedForPhaseOneReleaseBy")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Submitted and passed flags are independent here; setting this to True does not touch
        ''' SubmittedForPhaseOneRelease or either date.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=12)>  _
        Public Property PassedForPhaseOneRelease() As Boolean
            Get
                Return Me.PassedForPhaseOneReleaseField
            End Get
            Set
                If (Me.PassedForPhaseOneReleaseField.Equals(value) <> true) Then
                    Me.PassedForPhaseOneReleaseField = value
                    Me.RaisePropertyChanged("PassedForPhaseOneRelease")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=13)>  _
        Public Property PassedForPhaseOneReleaseOn() As System.Nullable(Of Date)
            Get
                Return Me.PassedForPhaseOneReleaseOnField
            End Get
            Set
                If (Me.PassedForPhaseOneReleaseOnField.Equals(value) <> true) Then
                    Me.PassedForPhaseOneReleaseOnField = value
                    Me.RaisePropertyChanged("PassedForPhaseOneReleaseOn")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=14)>  _
        Public Property PassedForPhaseOneReleaseBy() As String
            Get
                Return Me.PassedForPhaseOneReleaseByField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PassedForPhaseOneReleaseByField, value) <> true) Then
                    Me.PassedForPhaseOneReleaseByField = value
                    Me.RaisePropertyChanged("PassedForPhaseOneReleaseBy")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Returns to the flag, name, date sequence used by the first stages, at Order 15 through
        ''' 20.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=15)>  _
        Public Property SubmittedForPhaseTwoRelease() As Boolean
            Get
                Return Me.SubmittedForPhaseTwoReleaseField
            End Get
            Set
                If (Me.SubmittedForPhaseTwoReleaseField.Equals(value) <> true) Then
                    Me.SubmittedForPhaseTwoReleaseField = value
                    Me.RaisePropertyChanged("SubmittedForPhaseTwoRelease")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=16)>  _
        Public Property SubmittedForPhaseTwoReleaseBy() As String
            Get
                Return Me.SubmittedForPhaseTwoReleaseByField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SubmittedForPhaseTwoReleaseByField, value) <> true) Then
                    Me.SubmittedForPhaseTwoReleaseByField = value
                    Me.RaisePropertyChanged("SubmittedForPhaseTwoReleaseBy")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=17)>  _
        Public Property SubmittedForPhaseTwoReleaseOn() As System.Nullable(Of Date)
            Get
                Return Me.SubmittedForPhaseTwoReleaseOnField
            End Get
            Set
                If (Me.SubmittedForPhaseTwoReleaseOnField.Equals(value) <> true) Then
                    Me.SubmittedForPhaseTwoReleaseOnField = value
                    Me.RaisePropertyChanged("SubmittedForPhaseTwoReleaseOn")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=18)>  _
        Public Property PassedForPhaseTwoRelease() As Boolean
            Get
                Return Me.PassedForPhaseTwoReleaseField
            End Get
            Set
                If (Me.PassedForPhaseTwoReleaseField.Equals(value) <> true) Then
                    Me.PassedForPhaseTwoReleaseField = value
                    Me.RaisePropertyChanged("PassedForPhaseTwoRelease")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=19)>  _
        Public Property PassedForPhaseTwoReleaseOn() As System.Nullable(Of Date)
            Get
                Return Me.PassedForPhaseTwoReleaseOnField
            End Get
            Set
                If (Me.PassedForPhaseTwoReleaseOnField.Equals(value) <> true) Then
                    Me.PassedForPhaseTwoReleaseOnField = value
                    Me.RaisePropertyChanged("PassedForPhaseTwoReleaseOn")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=20)>  _
        Public Property PassedForPhaseTwoReleaseBy() As String
            Get
                Return Me.PassedForPhaseTwoReleaseByField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PassedForPhaseTwoReleaseByField, value) <> true) Then
                    Me.PassedForPhaseTwoReleaseByField = value
                    Me.RaisePropertyChanged("PassedForPhaseTwoReleaseBy")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Orders 21 through 26 cover the last stage, again as flag, name, date for both the
        ''' submitted and the passed triples.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=21)>  _
        Public Property SubmittedForGeneralRelease() As Boolean
            Get
                Return Me.SubmittedForGeneralReleaseField
            End Get
            Set
                If (Me.SubmittedForGeneralReleaseField.Equals(value) <> true) Then
                    Me.SubmittedForGeneralReleaseField = value
                    Me.RaisePropertyChanged("SubmittedForGeneralRelease")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=22)>  _
        Public Property SubmittedForGeneralReleaseBy() As String
            Get
                Return Me.SubmittedForGeneralReleaseByField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SubmittedForGeneralReleaseByField, value) <> true) Then
                    Me.SubmittedForGeneralReleaseByField = value
                    Me.RaisePropertyChanged("SubmittedForGeneralReleaseBy")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=23)>  _
        Public Property SubmittedForGeneralReleaseOn() As System.Nullable(Of Date)
            Get
                Return Me.SubmittedForGeneralReleaseOnField
            End Get
            Set
                If (Me.SubmittedForGeneralReleaseOnField.Equals(value) <> true) Then
                    Me.SubmittedForGeneralReleaseOnField = value
                    Me.RaisePropertyChanged("SubmittedForGeneralReleaseOn")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=24)>  _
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
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=25)>  _
        Public Property PassedForGeneralReleaseOn() As System.Nullable(Of Date)
            Get
                Return Me.PassedForGeneralReleaseOnField
            End Get
            Set
                If (Me.PassedForGeneralReleaseOnField.Equals(value) <> true) Then
                    Me.PassedForGeneralReleaseOnField = value
                    Me.RaisePropertyChanged("PassedForGeneralReleaseOn")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=26)>  _
        Public Property PassedForGeneralReleaseBy() As String
            Get
                Return Me.PassedForGeneralReleaseByField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PassedForGeneralReleaseByField, value) <> true) Then
                    Me.PassedForGeneralReleaseByField = value
                    Me.RaisePropertyChanged("PassedForGeneralReleaseBy")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Left out of the output when Nothing.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=27)>  _
        Public Property AssociatedApplicationName() As String
            Get
                Return Me.AssociatedApplicationNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AssociatedApplicationNameField, value) <> true) Then
                    Me.AssociatedApplicationNameField = value
                    Me.RaisePropertyChanged("AssociatedApplicationName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required Boolean flags are written even when False, so the reader always gets an
        ''' explicit value for each.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=28)>  _
        Public Property HaveApplicationFilesBeenDeleted() As Boolean
            Get
                Return Me.HaveApplicationFilesBeenDeletedField
            End Get
            Set
                If (Me.HaveApplicationFilesBeenDeletedField.Equals(value) <> true) Then
                    Me.HaveApplicationFilesBeenDeletedField = value
                    Me.RaisePropertyChanged("HaveApplicationFilesBeenDeleted")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Stored independently of every stage flag; no setter here reads it or changes another
        ''' member because of it.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=29)>  _
        Public Property UpdateInactive() As Boolean
            Get
                Return Me.UpdateInactiveField
            End Get
            Set
                If (Me.UpdateInactiveField.Equals(value) <> true) Then
                    Me.UpdateInactiveField = value
                    Me.RaisePropertyChanged("UpdateInactive")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=30)>  _
        Public Property IsDemoKitRelease() As Boolean
            Get
                Return Me.IsDemoKitReleaseField
            End Get
            Set
                If (Me.IsDemoKitReleaseField.Equals(value) <> true) Then
                    Me.IsDemoKitReleaseField = value
                    Me.RaisePropertyChanged("IsDemoKitRelease")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Highest Order, so it is always the last member written before any extension data.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=31)>  _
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
        ''' Raised synchronously on the thread that called the setter, once per changed property.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Builds a new PropertyChangedEventArgs on every call, with the exact property name that
        ''' listeners compare against.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
