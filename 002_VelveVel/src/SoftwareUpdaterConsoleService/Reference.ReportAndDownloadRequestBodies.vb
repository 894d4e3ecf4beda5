' Defines three WCF data-contract request bodies that carry an access token plus the arguments for
' creating a report, for querying failed downloads by date range, and for querying historical
' downloads for one ID over a date range. Each Order value fixes the position of its member in the
' serialized message, so the field order here sets the element order on the wire. Each class has a
' parameterless constructor and a constructor that fills every field. No arguments are checked, so
' values reach the service exactly as given.
Option Strict On
Option Explicit On

Imports System.Runtime.Serialization

Namespace SoftwareUpdaterConsoleService
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updater.example/")>  _
    Public Class CreateNewReportRequestBody
        Inherits Object
        
        ''' <summary>
        ''' EmitDefaultValue:=False leaves Token out of the serialized body when it holds its
        ''' default value, such as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)>  _
        Public Token As TokenStructure
        
        ''' <summary>
        ''' A Nothing ReportName is likewise omitted rather than sent as an empty element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)>  _
        Public ReportName As String
        
        ''' <summary>
        ''' Without EmitDefaultValue:=False, ReportType is written even when it equals the enum's
        ''' zero value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public ReportType As ReportTypes
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments are copied into the fields unchanged, with no check for a Nothing token or
        ''' name.
        ''' </summary>
        Public Sub New(ByVal Token As TokenStructure, ByVal ReportName As String, ByVal ReportType As ReportTypes)
            MyBase.New
            Me.Token = Token
            Me.ReportName = ReportName
            Me.ReportType = ReportType
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updater.example/")>  _
    Public Class GetFailedDownloadsByDateRequestBody
        Inherits Object
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)>  _
        Public Token As TokenStructure
        
        ''' <summary>
        ''' Both dates are always written, so an unset Date goes out as Date's default value rather
        ''' than being omitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public DateFrom As Date
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public DateTo As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Nothing here rejects a DateFrom that is later than DateTo; the range is passed through
        ''' as given.
        ''' </summary>
        Public Sub New(ByVal Token As TokenStructure, ByVal DateFrom As Date, ByVal DateTo As Date)
            MyBase.New
            Me.Token = Token
            Me.DateFrom = DateFrom
            Me.DateTo = DateTo
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updater.example/")>  _
    Public Class HistoricalDownloadsPerAnywhereIDRequestBody
        Inherits Object
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)>  _
        Public Token As TokenStructure
        
        ''' <summary>
        ''' An ID of 0 is still serialized, because this member keeps the default EmitDefaultValue
        ''' behaviour.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public NorleTraAnywhereID As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public DateFrom As Date
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public DateTo As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow the same order as the Order values: Token, ID, DateFrom, DateTo.
        ''' </summary>
        Public Sub New(ByVal Token As TokenStructure, ByVal NorleTraAnywhereID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date)
            MyBase.New
            Me.Token = Token
            Me.NorleTraAnywhereID = NorleTraAnywhereID
            Me.DateFrom = DateFrom
            Me.DateTo = DateTo
        End Sub
    End Class
End Namespace
