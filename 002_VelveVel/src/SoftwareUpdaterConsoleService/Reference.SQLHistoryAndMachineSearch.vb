' Defines the reply shapes that a remote service sends back for saving SQL queries, reading their
' run history, resolving a user from an admin auth token and searching machines. Each of the four
' top-level reply types carries a required Success flag and optional Exception text, and some also
' carry arrays of the row types SQLExecuteHistory, MachineSearchResult and MachineHistoricalEvent.
' The data-contract serializer fills each object through its properties when a reply is read, and
' unknown XML elements are parked in ExtensionData. Every setter raises PropertyChanged only when
' the stored value actually changes. Option Strict Off allows implicit narrowing and late binding,
' while Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace SoftwareUpdaterConsoleService
    
    ''' <summary>
    ''' Reply for saving queries to run, carrying only a status and error text. The Name and
    ''' Namespace in the DataContract must match the service's XML names exactly: renaming the VB
    ''' class is harmless, but changing either argument stops the serializer from recognising the
    ''' service's elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SaveSQLQueriesToRunResult", [Namespace]:="https://svc.vendor.example/")>  _
    Public Class SaveSQLQueriesToRunResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps this out of runtime [Serializable] formatting. Only the
        ''' data-contract serializer carries it, through the ExtensionData property.
        ''' </summary>
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Holds False from construction until a reply or caller sets it.
        ''' </summary>
        Private SuccessField As Boolean
        
        ''' <summary>
        ''' OptionalField lets a runtime-serialized stream that lacks this field still load. The
        ''' field is then left as Nothing instead of the load failing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' On read, the serializer stores here any elements this contract does not know. On write,
        ''' it emits them again, so data from a newer contract survives a read-then-send round trip.
        ''' Assigning a new object or Nothing discards those elements, and the setter raises no
        ''' PropertyChanged.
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
        ''' IsRequired means a reply without a Success element fails with a SerializationException
        ''' instead of silently reading False. Having no Order places it before every member with
        ''' Order 1 or higher.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Success() As Boolean
            Get
                Return Me.SuccessField
            End Get
            Set
                ' Boolean.Equals compares by value, so assigning the current value again raises no
                ' event.
                If (Me.SuccessField.Equals(value) <> true) Then
                    Me.SuccessField = value
                    Me.RaisePropertyChanged("Success")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' EmitDefaultValue:=false omits the element when the value is Nothing. On read, an absent
        ''' element leaves Nothing, so Nothing and "not sent" look the same to callers.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property Exception() As String
            Get
                Return Me.ExceptionField
            End Get
            Set
                ' ReferenceEquals compares instances, not text. Assigning a different String
                ' object with the same characters still raises PropertyChanged, while reassigning
                ' the same instance does not.
                If (Object.ReferenceEquals(Me.ExceptionField, value) <> true) Then
                    Me.ExceptionField = value
                    Me.RaisePropertyChanged("Exception")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers attached here see each property name that changed, raised once for each real
        ''' change.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing in VB when no handler is attached, so no Nothing check is
        ''' needed. Because it is Protected, derived classes can raise notifications for their own
        ''' members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for reading query run history: the same status pair plus an array of SQLExecuteHistory
    ''' rows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetSQLQueriesRunHistoryResult", [Namespace]:="https://svc.vendor.example/")>  _
    Public Class GetSQLQueriesRunHistoryResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' OptionalField lets older runtime-serialized data without a history array still load. The
        ''' field then stays Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HistoryField() As SQLExecuteHistory
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same required status flag as the other replies; a reply missing it cannot be read.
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
        
        ''' <summary>
        ''' Order 2 writes the array after Exception. Because EmitDefaultValue is false, a Nothing
        ''' array is left out entirely. A receiver then gets Nothing, not an empty array, so callers
        ''' must test for Nothing before looping.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property History() As SQLExecuteHistory()
            Get
                Return Me.HistoryField
            End Get
            Set
                ' Only replacing the array raises PropertyChanged. Changing an element inside the
                ' existing array, or a property of one of its rows, does not trigger this setter.
                If (Object.ReferenceEquals(Me.HistoryField, value) <> true) Then
                    Me.HistoryField = value
                    Me.RaisePropertyChanged("History")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One row of query run history. Members without an Order, SQLToExecute and
    ''' SQLToExecuteHistory, are written first in alphabetical order. The ordered members 2 through
    ''' 8 follow.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SQLExecuteHistory", [Namespace]:="https://svc.vendor.example/")>  _
    Public Class SQLExecuteHistory
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField keeps runtime-serialized data without this string loadable; the field is
        ''' then Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SQLToExecuteField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SQLToExecuteHistoryField As String
        
        Private ExecuteSuccessfulField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExecuteExceptionField As String
        
        ''' <summary>
        ''' Integer here, although MachineSearchResult.MachineID is Long. A machine number such as
        ''' 3,000,000,000 fits that Long but exceeds Integer.MaxValue (2,147,483,647), so reading it
        ''' into this member fails.
        ''' </summary>
        Private MachineIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MachineNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RunByUserField As String
        
        Private RunFromServiceField As Boolean
        
        ''' <summary>
        ''' Nullable so a row can say it has no run date; HasValue separates that case from a real
        ''' date.
        ''' </summary>
        Private DateRunField As System.Nullable(Of Date)
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Having no Order gives this member default ordering. It is sorted alphabetically with
        ''' SQLToExecuteHistory, so this element comes first, and both come before ExecuteSuccessful
        ''' at Order 2.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property SQLToExecute() As String
            Get
                Return Me.SQLToExecuteField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SQLToExecuteField, value) <> true) Then
                    Me.SQLToExecuteField = value
                    Me.RaisePropertyChanged("SQLToExecute")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Its name sorts after SQLToExecute, so it is always written second among the unordered
        ''' members.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property SQLToExecuteHistory() As String
            Get
                Return Me.SQLToExecuteHistoryField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SQLToExecuteHistoryField, value) <> true) Then
                    Me.SQLToExecuteHistoryField = value
                    Me.RaisePropertyChanged("SQLToExecuteHistory")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' No member in this class uses Order 1. Gaps are allowed because only the relative order
        ''' counts, so this is written right after the two unordered strings.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=2)>  _
        Public Property ExecuteSuccessful() As Boolean
            Get
                Return Me.ExecuteSuccessfulField
            End Get
            Set
                ' Value comparison, so an unchanged True or False raises nothing.
                If (Me.ExecuteSuccessfulField.Equals(value) <> true) Then
                    Me.ExecuteSuccessfulField = value
                    Me.RaisePropertyChanged("ExecuteSuccessful")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Omitted from XML when Nothing, which is the usual case for a successful run.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property ExecuteException() As String
            Get
                Return Me.ExecuteExceptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ExecuteExceptionField, value) <> true) Then
                    Me.ExecuteExceptionField = value
                    Me.RaisePropertyChanged("ExecuteException")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required: a row without this element fails to read instead of defaulting to 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=4)>  _
        Public Property MachineID() As Integer
            Get
                Return Me.MachineIDField
            End Get
            Set
                ' Integer.Equals compares by value. For example, setting 42 twice raises the event
                ' only the first time.
                If (Me.MachineIDField.Equals(value) <> true) Then
                    Me.MachineIDField = value
                    Me.RaisePropertyChanged("MachineID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Omitted when Nothing. Rows read from a reply without this element keep Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public Property MachineName() As String
            Get
                Return Me.MachineNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MachineNameField, value) <> true) Then
                    Me.MachineNameField = value
                    Me.RaisePropertyChanged("MachineName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Written after MachineName (Order 5) and left out when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public Property RunByUser() As String
            Get
                Return Me.RunByUserField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RunByUserField, value) <> true) Then
                    Me.RunByUserField = value
                    Me.RaisePropertyChanged("RunByUser")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required flag written at Order 7. A reply missing it fails to read instead of defaulting
        ''' to False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=7)>  _
        Public Property RunFromService() As Boolean
            Get
                Return Me.RunFromServiceField
            End Get
            Set
                If (Me.RunFromServiceField.Equals(value) <> true) Then
                    Me.RunFromServiceField = value
                    Me.RaisePropertyChanged("RunFromService")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' IsRequired on a Nullable means the element must be present, but it may be nil. With
        ''' EmitDefaultValue at its default of true, Nothing is written as a nil element rather than
        ''' dropped.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=8)>  _
        Public Property DateRun() As System.Nullable(Of Date)
            Get
                Return Me.DateRunField
            End Get
            Set
                ' Nullable.Equals treats two Nothing values as equal and compares dates by value.
                ' Nothing to Nothing raises nothing, Nothing to a date raises the event, and the
                ' same date again raises nothing.
                If (Me.DateRunField.Equals(value) <> true) Then
                    Me.DateRunField = value
                    Me.RaisePropertyChanged("DateRun")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for resolving a user from an admin auth token, with the status pair plus a UserID
    ''' string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetNorleTraUserFromAdminAuthTokenResult", [Namespace]:="https://svc.vendor.example/")>  _
    Public Class GetNorleTraUserFromAdminAuthTokenResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' OptionalField keeps runtime-serialized data without a user ID loadable; the field is
        ''' then Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserIDField As String
        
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
        ''' String rather than a number. With EmitDefaultValue false, a reply without a user ID
        ''' leaves it Nothing, so callers check Success and Nothing before using it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property UserID() As String
            Get
                Return Me.UserIDField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UserIDField, value) <> true) Then
                    Me.UserIDField = value
                    Me.RaisePropertyChanged("UserID")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for a machine search, carrying two independent arrays after the status pair. Either
    ''' array can be Nothing regardless of the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PerformMachineSearchResult", [Namespace]:="https://svc.vendor.example/")>  _
    Public Class PerformMachineSearchResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private SuccessField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExceptionField As String
        
        ''' <summary>
        ''' OptionalField on both arrays lets runtime-serialized data lacking them still load as
        ''' Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SearchResultsField() As MachineSearchResult
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HistoricalEventsField() As MachineHistoricalEvent
        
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
        ''' Order 2 writes matches before historical events. A Nothing array is omitted and comes
        ''' back as Nothing, not as an empty array.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property SearchResults() As MachineSearchResult()
            Get
                Return Me.SearchResultsField
            End Get
            Set
                ' Reference comparison: assigning the same array instance again raises nothing,
                ' even if its contents were edited.
                If (Object.ReferenceEquals(Me.SearchResultsField, value) <> true) Then
                    Me.SearchResultsField = value
                    Me.RaisePropertyChanged("SearchResults")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Written last at Order 3. As with SearchResults, test for Nothing before looping.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property HistoricalEvents() As MachineHistoricalEvent()
            Get
                Return Me.HistoricalEventsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.HistoricalEventsField, value) <> true) Then
                    Me.HistoricalEventsField = value
                    Me.RaisePropertyChanged("HistoricalEvents")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One machine found by a search, giving its numeric identifiers and name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="MachineSearchResult", [Namespace]:="https://svc.vendor.example/")>  _
    Public Class MachineSearchResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Long, so it holds values beyond the Integer range that SQLExecuteHistory.MachineID can
        ''' take.
        ''' </summary>
        Private MachineIDField As Long
        
        ''' <summary>
        ''' Required Integer. It reads as 0 only when the reply actually sends 0, because a missing
        ''' element fails the read.
        ''' </summary>
        Private AnywhereIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TeamViewerIDField As String
        
        ''' <summary>
        ''' Plain String, omitted from the XML when Nothing and otherwise sent as text like every
        ''' other string member.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TeamViewerPasswordField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MachineNameField As String
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Required and unordered, so it is the first element written for each match.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property MachineID() As Long
            Get
                Return Me.MachineIDField
            End Get
            Set
                If (Me.MachineIDField.Equals(value) <> true) Then
                    Me.MachineIDField = value
                    Me.RaisePropertyChanged("MachineID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places it directly after MachineID.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true, Order:=1)>  _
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
        ''' Written at Order 2 and omitted when Nothing, so a match may arrive without it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property TeamViewerID() As String
            Get
                Return Me.TeamViewerIDField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TeamViewerIDField, value) <> true) Then
                    Me.TeamViewerIDField = value
                    Me.RaisePropertyChanged("TeamViewerID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Written after the ID at Order 3. It is left out when Nothing, and it raises
        ''' PropertyChanged only when a different string instance is assigned.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property TeamViewerPassword() As String
            Get
                Return Me.TeamViewerPasswordField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TeamViewerPasswordField, value) <> true) Then
                    Me.TeamViewerPasswordField = value
                    Me.RaisePropertyChanged("TeamViewerPassword")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Last element at Order 4. Its Nothing handling matches the other optional strings.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Property MachineName() As String
            Get
                Return Me.MachineNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MachineNameField, value) <> true) Then
                    Me.MachineNameField = value
                    Me.RaisePropertyChanged("MachineName")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same notification path as the other types. Nothing is raised when no handler is
        ''' attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
