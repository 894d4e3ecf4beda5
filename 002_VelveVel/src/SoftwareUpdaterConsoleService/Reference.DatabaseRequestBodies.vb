' Defines three data-contract message bodies, each pairing a TokenStructure with an array of
' database items (reports, files or settings) for a service request. Each body serializes the
' token first and the array second, and leaves out either member when it is Nothing. The bodies
' hold no logic, and callers fill them through the two-argument constructor or by setting the
' public fields, in any order.
Option Strict On
Option Explicit On

Imports SelvoNia
Imports System
Imports System.Runtime.Serialization

Namespace SoftwareUpdaterConsoleService
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updater.example/")>  _
    Public Class AddDatabaseReportsRequestBody
        
        ''' <summary>
        ''' Order 0 places the token ahead of the array in the serialized message, and with
        ''' EmitDefaultValue false a Nothing token is omitted rather than written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        ''' <summary>
        ''' An empty array is still written, because only Nothing counts as the default value for an
        ''' array reference.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public DatabaseReports() As DatabaseReport
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both arguments are stored as given, so the array is shared with the caller and later
        ''' changes to its elements appear in this body.
        ''' </summary>
        Public Sub New(ByVal Token As TokenStructure, ByVal DatabaseReports() As DatabaseReport)
            MyBase.New
            Me.Token = Token
            Me.DatabaseReports = DatabaseReports
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updater.example/")>  _
    Public Class AddDatabaseFilesRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        ''' <summary>
        ''' Like the reports body, a Nothing array is dropped from the message while an empty one is
        ''' kept.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public DatabaseFiles() As DatabaseFile
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal DatabaseFiles() As DatabaseFile)
            MyBase.New
            Me.Token = Token
            Me.DatabaseFiles = DatabaseFiles
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updater.example/")>  _
    Public Class UpdateDatabaseSettingsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        ''' <summary>
        ''' Settings follow the token because of Order 1, so the field order here does not decide
        ''' the serialized order.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public DatabaseSettings() As DatabaseSetting
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal DatabaseSettings() As DatabaseSetting)
            MyBase.New
            Me.Token = Token
            Me.DatabaseSettings = DatabaseSettings
        End Sub
    End Class
End Namespace
