' Defines two data contracts that form message bodies for service calls. One pairs a token with a
' custom file upload request, and the other carries a token plus machine identity details for a
' computer name suggestion. Every field is a public data member with an explicit Order, which
' fixes the element sequence in the serialized message. Each class offers an empty constructor and
' one that fills all fields.
Option Strict On
Option Explicit On


Namespace SoftwareUpdaterConsoleService
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Public Class AddNewCustomFileRequestBody
        
        Inherits Object
        
        ''' <summary>
        ''' With EmitDefaultValue false, a Nothing token is left out of the message instead of being
        ''' written as an empty element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Request As CustomFileUploadRequest
        
        ''' <summary>
        ''' Leaves both fields Nothing; callers are expected to assign them before sending.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal Request As CustomFileUploadRequest)
            MyBase.New
            Me.Token = Token
            Me.Request = Request
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Public Class SuggestNewComputerNameRequestBody
        
        Inherits Object
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        ''' <summary>
        ''' Both identifier strings are omitted from the message when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public UniqueIdentifier As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public UniqueIdentifierType As String
        
        ''' <summary>
        ''' EmitDefaultValue keeps its default here, so a zero ID is still written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public NorletraAnywhereID As Integer
        
        ''' <summary>
        ''' False is still serialized, so the receiver always gets an explicit value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public IsMainMachine As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies each argument straight into its field with no checks.
        ''' </summary>
        Public Sub New(ByVal Token As TokenStructure, ByVal UniqueIdentifier As String, ByVal UniqueIdentifierType As String, ByVal NorletraAnywhereID As Integer, ByVal IsMainMachine As Boolean)
            MyBase.New
            Me.Token = Token
            Me.UniqueIdentifier = UniqueIdentifier
            Me.UniqueIdentifierType = UniqueIdentifierType
            Me.NorletraAnywhereID = NorletraAnywhereID
            Me.IsMainMachine = IsMainMachine
        End Sub
    End Class
End Namespace
