' Defines the data contracts that a service and its callers exchange as XML: file-exclusion
' entries, a file upload with its metadata, a schema-history overview, and several results that
' pair a Boolean Success with optional Exception text. FileExclusionResult carries an array of
' FileExclusionStructure, and SchemaUpdateHistoryOverviewResult wraps one
' SchemaUpdateHistoryOverview and an array of DownloadInformation. Every class follows the same
' pattern. Private fields back public properties. Each setter raises PropertyChanged only when its
' comparison finds a change. An ExtensionData bag keeps elements the reader does not recognise. No
' call order is required, but the data member attributes fix element names, order and whether an
' element is required.
Option Strict On
Option Explicit On


Namespace SoftwareUpdaterConsoleService
    
    ''' <summary>
    ''' The Name and Namespace in the contract fix the XML element names that are read and written,
    ''' so renaming the class leaves the wire form alone. Changing either value stops it matching
    ''' the peer's contract. DebuggerStepThrough makes the debugger step over these simple members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Serializable()>  _
    <System.Runtime.Serialization.DataContractAttribute(Name:="FileExclusionStructure", [Namespace]:="https://updater.example/")>  _
    Public Class FileExclusionStructure
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized excludes this bag from binary serialization through the Serializable path.
        ''' Any unknown elements kept from XML are therefore lost when the object is
        ''' binary-serialized.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a binary stream that lacks this field still deserialize. The field is
        ''' then left as Nothing instead of causing a failure.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DirectoryToExcludeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileToExcludeField As String
        
        ''' <summary>
        ''' The data contract serializer puts elements it cannot map to a member here and writes
        ''' them back on reserialization, so data from a peer with a larger contract survives a
        ''' round trip. Browsable(false) hides the property from property grids.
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
        ''' With EmitDefaultValue false, a Nothing value is omitted instead of written as nil, and a
        ''' reader then leaves the property as Nothing. Neither member of this class has an Order,
        ''' so they are written alphabetically: DirectoryToExclude first, then FileToExclude.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property DirectoryToExclude() As String
            Get
                Return Me.DirectoryToExcludeField
            End Get
            Set
                ' The comparison is by reference, not by text. Assigning the same string instance
                ' raises nothing. Assigning an equal string held in a different instance still
                ' stores it and raises PropertyChanged.
                If (Object.ReferenceEquals(Me.DirectoryToExcludeField, value) <> true) Then
                    Me.DirectoryToExcludeField = value
                    Me.RaisePropertyChanged("DirectoryToExclude")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property FileToExclude() As String
            Get
                Return Me.FileToExcludeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FileToExcludeField, value) <> true) Then
                    Me.FileToExcludeField = value
                    Me.RaisePropertyChanged("FileToExclude")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Each notification carries a single property name. A Visual Basic RaiseEvent with no
        ''' handlers attached does nothing, so objects with no subscribers pay only for the
        ''' comparison.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived classes can raise notifications too. The name passed must match
        ''' the property name exactly for bindings to refresh.
        ''' </summary>
        Protected Sub RaisePropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Result shape for a put operation: a required Success flag followed by optional Exception
    ''' text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Serializable()>  _
    <System.Runtime.Serialization.DataContractAttribute(Name:="FileExclusionPutResult", [Namespace]:="https://updater.example/")>  _
    Public Class FileExclusionPutResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' This field has no OptionalField attribute, so a binary stream must contain it for
        ''' deserialization to succeed. The reference-type fields beside it may be absent.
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
        ''' IsRequired makes deserialization fail when the Success element is missing.
        ''' EmitDefaultValue keeps its default of true, so a value of False is still written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Success() As Boolean
            Get
                Return Me.SuccessField
            End Get
            Set
                ' Boolean.Equals compares values. A new object already holds False, so assigning
                ' False raises no event and only True is reported.
                If (Me.SuccessField.Equals(value) <> true) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Success has no Order, so it is written first. Exception follows at Order 1 and is
        ''' omitted while it is Nothing.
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
        
        Protected Sub RaisePropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Result of a query for exclusions, written in this order: Success, Exception, then the Result
    ''' array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Serializable()>  _
    <System.Runtime.Serialization.DataContractAttribute(Name:="FileExclusionResult", [Namespace]:="https://updater.example/")>  _
    Public Class FileExclusionResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' An absent array in a binary stream leaves Result as Nothing. Callers must therefore
        ''' handle Nothing as well as an empty array.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ResultField() As FileExclusionStructure
        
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
        ''' Written third, at Order 2, and skipped entirely when Nothing. The reference check only
        ''' catches a different array being assigned. Replacing an element inside the current array
        ''' raises nothing, and the elements' own PropertyChanged events are not forwarded.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property Result() As FileExclusionStructure()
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One file sent to the service: its raw bytes, its name and directory, its size, its
    ''' last-write time and version text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Serializable()>  _
    <System.Runtime.Serialization.DataContractAttribute(Name:="PutFileStructure", [Namespace]:="https://updater.example/")>  _
    Public Class PutFileStructure
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The content is held as one in-memory byte array, so the whole file is serialized with
        ''' the object.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileContentField() As Byte
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileDirectoryField As String
        
        ''' <summary>
        ''' Like FileLastWrittenField below, this value-type field has no OptionalField attribute
        ''' and must be present in a binary stream.
        ''' </summary>
        Private FileSizeField As Long
        
        Private FileLastWrittenField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileVersionField As String
        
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
        ''' FileContent and FileName have no Order, so they are written alphabetically before the
        ''' ordered members. The resulting sequence is FileContent, FileName, FileDirectory (2),
        ''' FileSize (3), FileLastWritten (4) and FileVersion (5). No member uses Order 1.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property FileContent() As Byte()
            Get
                Return Me.FileContentField
            End Get
            Set
                ' Compared by reference, so writing new bytes into the existing array raises
                ' nothing. Only assigning a different array stores it and notifies.
                If (Object.ReferenceEquals(Me.FileContentField, value) <> true) Then
                    Me.FileContentField = value
                    Me.RaisePropertyChanged("FileContent")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property FileName() As String
            Get
                Return Me.FileNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FileNameField, value) <> true) Then
                    Me.FileNameField = value
                    Me.RaisePropertyChanged("FileName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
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
        ''' IsRequired makes a missing FileSize element fail deserialization. A size of 0 is still
        ''' written, because EmitDefaultValue is left true.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=3)>  _
        Public Property FileSize() As Long
            Get
                Return Me.FileSizeField
            End Get
            Set
                ' Long.Equals compares numerically. Setting 0 on a new object raises no event.
                If (Me.FileSizeField.Equals(value) <> true) Then
                    Me.FileSizeField = value
                    Me.RaisePropertyChanged("FileSize")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required like FileSize, and always written, even when it holds the default Date value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=4)>  _
        Public Property FileLastWritten() As Date
            Get
                Return Me.FileLastWrittenField
            End Get
            Set
                ' Date.Equals compares ticks and ignores Kind. Suppose the field holds a Local
                ' value and a Utc value with the same ticks is assigned. The setter sees no
                ' change, raises nothing, and the stored value keeps its Local kind.
                If (Me.FileLastWrittenField.Equals(value) <> true) Then
                    Me.FileLastWrittenField = value
                    Me.RaisePropertyChanged("FileLastWritten")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public Property FileVersion() As String
            Get
                Return Me.FileVersionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FileVersionField, value) <> true) Then
                    Me.FileVersionField = value
                    Me.RaisePropertyChanged("FileVersion")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Despite its name, this contract holds only Success and Exception, the same shape as
    ''' FileExclusionPutResult. Its different contract Name means the two are not interchangeable in
    ''' XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Serializable()>  _
    <System.Runtime.Serialization.DataContractAttribute(Name:="PutApplicationFileStructure", [Namespace]:="https://updater.example/")>  _
    Public Class PutApplicationFileStructure
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Not marked OptionalField, so a binary stream without it cannot be deserialized.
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
                ' Value comparison, as in the other result classes: False on a fresh object
                ' produces no notification.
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
                ' Compared by reference, so an equal message held in a new string instance still
                ' raises PropertyChanged.
                If (Object.ReferenceEquals(Me.ExceptionField, value) <> true) Then
                    Me.ExceptionField = value
                    Me.RaisePropertyChanged("Exception")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Result of a schema-history query, written as Success, Exception (1), Overview (2) and
    ''' Downloads (3).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Serializable()>  _
    <System.Runtime.Serialization.DataContractAttribute(Name:="SchemaUpdateHistoryOverviewResult", [Namespace]:="https://updater.example/")>  _
    Public Class SchemaUpdateHistoryOverviewResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' Unlike the other reference fields in this file, this one has no OptionalField attribute,
        ''' so a binary stream must include it.
        ''' </summary>
        Private OverviewField As SchemaUpdateHistoryOverview
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DownloadsField() As DownloadInformation
        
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
        ''' IsRequired together with EmitDefaultValue false makes the data contract serializer throw
        ''' when Overview is Nothing, because a required element cannot be omitted. Overview must
        ''' therefore be set before this object is serialized, even when Success is False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, EmitDefaultValue:=false, Order:=2)>  _
        Public Property Overview() As SchemaUpdateHistoryOverview
            Get
                Return Me.OverviewField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OverviewField, value) <> true) Then
                    Me.OverviewField = value
                    Me.RaisePropertyChanged("Overview")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Optional and omitted while Nothing. As with the other arrays, only assigning a different
        ''' array raises a notification.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property Downloads() As DownloadInformation()
            Get
                Return Me.DownloadsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DownloadsField, value) <> true) Then
                    Me.DownloadsField = value
                    Me.RaisePropertyChanged("Downloads")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Three optional text members. Any of them can be Nothing after deserialization when the
    ''' sender omitted it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Serializable()>  _
    <System.Runtime.Serialization.DataContractAttribute(Name:="SchemaUpdateHistoryOverview", [Namespace]:="https://updater.example/")>  _
    Public Class SchemaUpdateHistoryOverview
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SchemaField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProgramaticDetailsField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProgramaticDetailsSchemaField As String
        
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
        ''' Schema has no Order, so it is written first, followed by ProgramaticDetails (1) and
        ''' ProgramaticDetailsSchema (2).
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property Schema() As String
            Get
                Return Me.SchemaField
            End Get
            Set
                ' Reference comparison: only a different string instance counts as a change.
                If (Object.ReferenceEquals(Me.SchemaField, value) <> true) Then
                    Me.SchemaField = value
                    Me.RaisePropertyChanged("Schema")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property ProgramaticDetails() As String
            Get
                Return Me.ProgramaticDetailsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ProgramaticDetailsField, value) <> true) Then
                    Me.ProgramaticDetailsField = value
                    Me.RaisePropertyChanged("ProgramaticDetails")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property ProgramaticDetailsSchema() As String
            Get
                Return Me.ProgramaticDetailsSchemaField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ProgramaticDetailsSchemaField, value) <> true) Then
                    Me.ProgramaticDetailsSchemaField = value
                    Me.RaisePropertyChanged("ProgramaticDetailsSchema")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Creates a new event argument on every change. Handlers receive this instance as the
        ''' sender and can read the new value through the named property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
