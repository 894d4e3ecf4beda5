' Defines three request bodies for data-contract serialization, each pairing a TokenStructure with
' one operation-specific value. Every body gives Token Order 0 and its payload Order 1, so the
' serializer writes the token element first. EmitDefaultValue is false on each member, so a field
' left Nothing is left out of the serialized body rather than written as a nil element. Callers
' either set the public fields after the parameterless constructor or pass both values to the
' two-argument constructor.
Option Strict On
Option Explicit On

Imports System
Imports System.Runtime.Serialization

Namespace SoftwareUpdaterConsoleService
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updater.vendor.example/")>  _
    Public Class SaveDecommissionReasonsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        ''' <summary>
        ''' A Nothing array is skipped entirely, while an empty array is not the default value and
        ''' still produces an empty element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public MachineDecomissionReasons() As MachineDecomissionReason
        
        ''' <summary>
        ''' Leaves both fields Nothing, so serializing without setting them yields a body with
        ''' neither element.
        ''' </summary>
        <System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        <System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Public Sub New(ByVal Token As TokenStructure, ByVal MachineDecomissionReasons() As MachineDecomissionReason)
            MyBase.New
            ' The Me qualifier is required because each parameter shares its field's name; without
            ' it the line would assign the parameter to itself and the field would stay Nothing.
            Me.Token = Token
            ' Stores the caller's array reference, so later edits to that array appear in this
            ' body.
            Me.MachineDecomissionReasons = MachineDecomissionReasons
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updater.vendor.example/")>  _
    Public Class SaveNorleTraAnywhereGridLayoutRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        ''' <summary>
        ''' A Byte array is serialized as a single base64-encoded element rather than one element
        ''' per item.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Layout() As Byte
        
        <System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        <System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Public Sub New(ByVal Token As TokenStructure, ByVal Layout() As Byte)
            MyBase.New
            Me.Token = Token
            Me.Layout = Layout
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updater.vendor.example/")>  _
    Public Class UpdateSettingFromTroubleshooterRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        ''' <summary>
        ''' The field has the same name as its type.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public UpdateSettingFromTroubleshooterInput As UpdateSettingFromTroubleshooterInput
        
        <System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        <System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Public Sub New(ByVal Token As TokenStructure, ByVal UpdateSettingFromTroubleshooterInput As UpdateSettingFromTroubleshooterInput)
            MyBase.New
            Me.Token = Token
            ' Stores the caller's object reference, so later changes to that object appear in this
            ' body.
            Me.UpdateSettingFromTroubleshooterInput = UpdateSettingFromTroubleshooterInput
        End Sub
    End Class
    
End Namespace
