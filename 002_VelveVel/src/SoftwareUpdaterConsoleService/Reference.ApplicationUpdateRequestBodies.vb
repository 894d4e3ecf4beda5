' Defines two data-contract request bodies for an update service, each carrying a token plus a
' payload: one file, or an array of applications. Each body has an empty constructor and one that
' sets both fields. In serialized form the token comes first, then the payload.
Option Strict On
Option Explicit On


Namespace SoftwareUpdaterConsoleService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updater.example/")>  _
    Partial Public Class PutFileRequestBody
        
        ''' <summary>
        ''' Order 0 writes the token before the payload, and with EmitDefaultValue false a Nothing
        ''' token is left out of the message instead of being sent as nil.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public File As NorleTraFileStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns both arguments without checks, so passing Nothing for either leaves that member
        ''' out of the serialized body.
        ''' </summary>
        Public Sub New(ByVal Token As TokenStructure, ByVal File As NorleTraFileStructure)
            MyBase.New
            Me.Token = Token
            Me.File = File
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updater.example/")>  _
    Partial Public Class UpdateApplicationsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Application() As ApplicationStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference as given, so later changes the caller makes to it show up
        ''' when the body is serialized.
        ''' </summary>
        Public Sub New(ByVal Token As TokenStructure, ByVal Application() As ApplicationStructure)
            MyBase.New
            Me.Token = Token
            Me.Application = Application
        End Sub
    End Class
End Namespace
