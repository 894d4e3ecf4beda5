' Defines four serializable message bodies for report-layout and report-schedule service
' operations, each pairing a token with the data that one operation sends. The
' DataContractSerializer writes their public fields as elements in the order set by each Order
' value, under the contract namespace declared on every class. Fields marked EmitDefaultValue
' false are left out of the message when they hold Nothing, while the integer and enum fields are
' written even at zero. A caller either uses the parameterized constructor or sets fields after
' the empty one; nothing here checks the values.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Runtime.Serialization

Namespace SoftwareUpdaterConsoleService
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members, and EditorBrowsable Advanced
    ''' keeps the class out of default IntelliSense lists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updater.example/")>  _
    Public Class SaveReportLayoutRequestBody
        Inherits Object
        
        ''' <summary>
        ''' Order 0 puts the token first; a Nothing token yields no element at all, so the receiver
        ''' sees it as absent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure
        
        ''' <summary>
        ''' Without EmitDefaultValue false, an ID of 0 is still written as an element holding 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public ReportLayoutID As Integer
        
        ''' <summary>
        ''' A Nothing layout is dropped from the message; any other string is sent as element text.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public ReportLayout As String
        
        ''' <summary>
        ''' Leaves Token and ReportLayout as Nothing and ReportLayoutID as 0, so fields must be set
        ''' before sending or the two reference fields are omitted.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the three arguments straight into the fields, in the same order as their Order
        ''' values.
        ''' </summary>
        Public Sub New(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal ReportLayoutID As Integer, ByVal ReportLayout As String)
            MyBase.New
            Me.Token = Token
            Me.ReportLayoutID = ReportLayoutID
            Me.ReportLayout = ReportLayout
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updater.example/")>  _
    Public Class SaveReportGridLayoutRequestBody
        Inherits Object
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public ReportLayoutID As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public GetReportGridLayoutInformation As VelveVel.SoftwareUpdaterConsoleService.GetReportGridLayoutInformation
        
        ''' <summary>
        ''' ReportType has no EmitDefaultValue false, so the enum is always written, even at its
        ''' zero value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public ReportType As VelveVel.SoftwareUpdaterConsoleService.ReportTypes
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores all four arguments as given; passing Nothing for the token or grid information
        ''' omits those elements.
        ''' </summary>
        Public Sub New(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal ReportLayoutID As Integer, ByVal GetReportGridLayoutInformation As VelveVel.SoftwareUpdaterConsoleService.GetReportGridLayoutInformation, ByVal ReportType As VelveVel.SoftwareUpdaterConsoleService.ReportTypes)
            MyBase.New
            Me.Token = Token
            Me.ReportLayoutID = ReportLayoutID
            Me.GetReportGridLayoutInformation = GetReportGridLayoutInformation
            Me.ReportType = ReportType
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updater.example/")>  _
    Public Class UpdateReportScheduleRequestBody
        Inherits Object
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure
        
        ''' <summary>
        ''' Both fields omit Nothing, so a body built with the empty constructor serializes with no
        ''' child elements.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public ReportSchedule As VelveVel.SoftwareUpdaterConsoleService.ReportScheduleInformation
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal ReportSchedule As VelveVel.SoftwareUpdaterConsoleService.ReportScheduleInformation)
            MyBase.New
            Me.Token = Token
            Me.ReportSchedule = ReportSchedule
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updater.example/")>  _
    Public Class CreateReportScheduleRequestBody
        Inherits Object
        
        ''' <summary>
        ''' Same field layout and serialization rules as UpdateReportScheduleRequestBody; the two
        ''' differ only in class name.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public ReportSchedule As VelveVel.SoftwareUpdaterConsoleService.ReportScheduleInformation
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns token then schedule, matching Order 0 and 1.
        ''' </summary>
        Public Sub New(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal ReportSchedule As VelveVel.SoftwareUpdaterConsoleService.ReportScheduleInformation)
            MyBase.New
            Me.Token = Token
            Me.ReportSchedule = ReportSchedule
        End Sub
    End Class
End Namespace
