' Holds the arguments for two service calls as data-contract message bodies: one carries a token,
' an integer ID and a from/to date pair, the other a token, an integer ID and a query string. Each
' class has a parameterless constructor that leaves every field at its default and one that sets
' every field.
Option Strict On
Option Explicit On

Imports System
Imports System.Runtime.Serialization

Namespace SoftwareUpdaterConsoleService
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updater.vendor.example/")>  _
    Public Class GeneratedReportsFromAnywhereClientRequestBody
        
        ''' <summary>
        ''' With EmitDefaultValue off, a Token left at its default value is left out of the message.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        ''' <summary>
        ''' Order values 0 to 3 fix the element sequence, and integer and date members keep default
        ''' emission, so an ID of 0 is still sent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public NorleTraAnywhereID As Integer
        
        ''' <summary>
        ''' An unset DateFrom is still serialized, as Date.MinValue.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public DateFrom As Date
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public DateTo As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Me. separates each field from the parameter of the same name.
        ''' </summary>
        Public Sub New(ByVal Token As TokenStructure, ByVal NorleTraAnywhereID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date)
            MyBase.New
            Me.Token = Token
            Me.NorleTraAnywhereID = NorleTraAnywhereID
            Me.DateFrom = DateFrom
            Me.DateTo = DateTo
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updater.vendor.example/")>  _
    Public Class SaveAnywhereClientsCustomSQLQueryRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public aID As Integer
        
        ''' <summary>
        ''' A query left as Nothing is dropped from the message.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public sQry As String
        
        ''' <summary>
        ''' Leaves aID at 0, which is still sent, while Token and sQry stay at defaults and are
        ''' omitted.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal aID As Integer, ByVal sQry As String)
            MyBase.New
            Me.Token = Token
            Me.aID = aID
            Me.sQry = sQry
        End Sub
    End Class
    
End Namespace
