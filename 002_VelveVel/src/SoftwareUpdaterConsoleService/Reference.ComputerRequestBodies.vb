' Defines six request bodies for operations of the console update service. Each one carries a
' TokenStructure first, followed by fields specific to that operation. A caller either uses the
' full constructor or creates an empty body and assigns the public fields. The data contract
' serializer then writes the fields in ascending Order value, under the namespace set on each
' class. The classes share no state. Members marked EmitDefaultValue false are dropped from the
' message when they hold their type's default, while Integer members without that setting are
' always written, even when zero.
Option Strict On
Option Explicit On


Namespace SoftwareUpdaterConsoleService
    
    ''' <summary>
    ''' The DataContract namespace applies to every member of the class, so the receiving side must
    ''' expect the same namespace for the fields to match. DebuggerStepThrough makes the debugger
    ''' step over these constructors, and EditorBrowsable Advanced hides the type from default
    ''' IntelliSense lists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updates.example/")>  _
    Public Class ConsolePasswordChangedRequestBody
        Inherits Object
        
        ''' <summary>
        ''' Order 0 puts Token first in the body. Because EmitDefaultValue is false, a Token left at
        ''' its type's default value is omitted, so the receiver sees no Token element at all.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure
        
        ''' <summary>
        ''' MachineID has no EmitDefaultValue setting, so it is always serialized and an unassigned
        ''' value goes out as 0 instead of being dropped.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public MachineID As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public AnywhereID As Integer
        
        ''' <summary>
        ''' NewConsolePassword is written last, at Order 3, and is left out of the message when it
        ''' is Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public NewConsolePassword As String
        
        ''' <summary>
        ''' Lets callers create an empty body and set the public fields afterwards; each field
        ''' starts at Nothing or 0 until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Chains to the parameterless constructor and then copies each argument into the field of
        ''' the same name. The Me qualifier is required because each parameter shadows its field: an
        ''' unqualified assignment would set the parameter to itself and leave the field at its
        ''' default.
        ''' </summary>
        Public Sub New(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal MachineID As Integer, ByVal AnywhereID As Integer, ByVal NewConsolePassword As String)
            Me.New
            Me.Token = Token
            Me.MachineID = MachineID
            Me.AnywhereID = AnywhereID
            Me.NewConsolePassword = NewConsolePassword
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updates.example/")>  _
    Public Class GetComputerHistoryFromUniqueIdentifierRequestBody
        Inherits Object
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure
        
        ''' <summary>
        ''' Both identifier strings are optional on the wire, and either one left as Nothing is
        ''' dropped from the message.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public UniqueIdentifier As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public UniqueIdentifierType As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Passing Nothing for UniqueIdentifierType produces a body holding only Token and
        ''' UniqueIdentifier elements, in that order.
        ''' </summary>
        Public Sub New(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal UniqueIdentifier As String, ByVal UniqueIdentifierType As String)
            Me.New
            Me.Token = Token
            Me.UniqueIdentifier = UniqueIdentifier
            Me.UniqueIdentifierType = UniqueIdentifierType
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updates.example/")>  _
    Public Class AddComputerSecureDetailsRequestBody
        Inherits Object
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure
        
        ''' <summary>
        ''' ComputerSecureDetails is a nested data contract serialized as its own element after
        ''' Token, and Nothing leaves it out entirely.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public ComputerSecureDetails As VelveVel.SoftwareUpdaterConsoleService.ComputerSecureDetails
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal ComputerSecureDetails As VelveVel.SoftwareUpdaterConsoleService.ComputerSecureDetails)
            Me.New
            Me.Token = Token
            Me.ComputerSecureDetails = ComputerSecureDetails
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updates.example/")>  _
    Public Class AddNewComputerSetupRequestBody
        Inherits Object
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure
        
        ''' <summary>
        ''' The two nested members follow Token at Order 1 and then 2, so changing an Order value
        ''' changes the element order the receiver must accept.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public ComputerAssignments As VelveVel.SoftwareUpdaterConsoleService.ComputerAssignments
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public ComputerSetupChecklist As VelveVel.SoftwareUpdaterConsoleService.ComputerSetupChecklist
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each argument is stored as passed, and any argument given as Nothing simply becomes an
        ''' omitted element when the body is serialized.
        ''' </summary>
        Public Sub New(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal ComputerAssignments As VelveVel.SoftwareUpdaterConsoleService.ComputerAssignments, ByVal ComputerSetupChecklist As VelveVel.SoftwareUpdaterConsoleService.ComputerSetupChecklist)
            Me.New
            Me.Token = Token
            Me.ComputerAssignments = ComputerAssignments
            Me.ComputerSetupChecklist = ComputerSetupChecklist
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updates.example/")>  _
    Public Class EditComputerRequestBody
        Inherits Object
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure
        
        ''' <summary>
        ''' EditComputerDetail carries all operation-specific data for this request, so a body sent
        ''' with it left as Nothing serializes only Token.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public EditComputerDetail As VelveVel.SoftwareUpdaterConsoleService.EditComputerDetail
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal EditComputerDetail As VelveVel.SoftwareUpdaterConsoleService.EditComputerDetail)
            Me.New
            Me.Token = Token
            Me.EditComputerDetail = EditComputerDetail
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updates.example/")>  _
    Public Class SaveAnywhereEditableDetailsRequestBody
        Inherits Object
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure
        
        ''' <summary>
        ''' Like the Integer IDs in ConsolePasswordChangedRequestBody, NorleTraAnywhereID has no
        ''' EmitDefaultValue setting. For example, a body created with New() and given only a Token
        ''' serializes Token, then NorleTraAnywhereID as 0, and omits AnywhereEditableDetails.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public NorleTraAnywhereID As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public AnywhereEditableDetails As VelveVel.SoftwareUpdaterConsoleService.AnywhereEditableDetails
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Follows the same chaining and Me-qualified assignment as the other full constructors, so
        ''' the field order on the wire comes from the Order values, not from the argument order.
        ''' </summary>
        Public Sub New(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraAnywhereID As Integer, ByVal AnywhereEditableDetails As VelveVel.SoftwareUpdaterConsoleService.AnywhereEditableDetails)
            Me.New
            Me.Token = Token
            Me.NorleTraAnywhereID = NorleTraAnywhereID
            Me.AnywhereEditableDetails = AnywhereEditableDetails
        End Sub
    End Class
    
End Namespace
