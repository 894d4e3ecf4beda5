' Defines three request-body message types that a service client fills in and serializes as the
' payload of three service operations: saving SQL queries to run, searching for machines, and
' reporting a failed file together with a logged exception. Each body starts with a
' TokenStructure, followed by the operation's own data. The serializer writes the members in the
' sequence set by their Order values. The classes only hold data and perform no checks, so a
' caller can build a body either by setting fields after the parameterless constructor or by
' passing every value to the full constructor.
Option Strict On
Option Explicit On

Imports System.Runtime.Serialization

Namespace SoftwareUpdaterConsoleService
    
    ''' <summary>
    ''' The debugger steps over this generated code, and the Advanced setting hides the type from
    ''' default IntelliSense lists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.norletraanywhere.co.uk/")>  _
    Public Class SaveSQLQueriesToRunRequestBody
        
        ''' <summary>
        ''' With EmitDefaultValue false, a Nothing Token is left out of the message rather than sent
        ''' as an empty element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public SaveSQLQueriesToRunInput As SaveSQLQueriesToRunInput
        
        ''' <summary>
        ''' The fields keep their defaults until the caller assigns them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal SaveSQLQueriesToRunInput As SaveSQLQueriesToRunInput)
            MyBase.New
            Me.Token = Token
            Me.SaveSQLQueriesToRunInput = SaveSQLQueriesToRunInput
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.norletraanywhere.co.uk/")>  _
    Public Class PerformMachineSearchRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        ''' <summary>
        ''' The criteria string is sent unchanged. If it is Nothing, the element is omitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public SearchCriteria As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal SearchCriteria As String)
            MyBase.New
            Me.Token = Token
            Me.SearchCriteria = SearchCriteria
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.norletraanywhere.co.uk/")>  _
    Public Class SetFailedFileContentWithLoggingRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Update As AvailableUpdate
        
        ''' <summary>
        ''' This member has no EmitDefaultValue setting, so a value of 0 is still written to the
        ''' message.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public NorleTraAnywhereID As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public ExceptionToLog As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The values are assigned as given, with no null checks or validation.
        ''' </summary>
        Public Sub New(ByVal Token As TokenStructure, ByVal Update As AvailableUpdate, ByVal NorleTraAnywhereID As Integer, ByVal ExceptionToLog As String)
            MyBase.New
            Me.Token = Token
            Me.Update = Update
            Me.NorleTraAnywhereID = NorleTraAnywhereID
            Me.ExceptionToLog = ExceptionToLog
        End Sub
    End Class
End Namespace
