' Defines the body objects for five service requests. Each object carries a Token first, then the
' fields that call needs. Callers fill one of these objects, through the field-setting constructor
' or by assigning its public fields, and the data-contract serializer then writes its fields as
' XML elements in the sequence given by each Order value. Reference fields marked EmitDefaultValue
' false are left out of the message when they are Nothing. Integer fields are always written,
' including zero. The classes share no state and do not depend on each other beyond reusing the
' same Token type.
Imports System

Namespace SoftwareUpdaterConsoleService
    
    ''' <summary>
    ''' Request body for fetching file content with logging: the same Token and Update pair as
    ''' GetFileContentRequestBody, plus an integer ID sent last.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updater.norletraanywhere.co.uk/")>  _
    Public Class GetFileContentWithLoggingRequestBody
        
        ''' <summary>
        ''' When Token is Nothing, the serializer omits its element entirely instead of writing an
        ''' empty one, so the receiver sees no Token at all.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As Global.VelveVel.SoftwareUpdaterConsoleService.TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Update As Global.VelveVel.SoftwareUpdaterConsoleService.AvailableUpdate
        
        ''' <summary>
        ''' This field has no EmitDefaultValue setting, so it is always serialized. For example,
        ''' with Token Nothing, Update set and this ID at 0, the body holds only an Update element
        ''' followed by an ID element with the value 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public NorleTraAnywhereID As Integer
        
        ''' <summary>
        ''' Leaves Token and Update as Nothing and the ID as 0, so a body serialized without further
        ''' assignment carries only the ID element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters arrive in the same sequence as the Order values 0 to 2 and are assigned
        ''' unchanged, without any checks.
        ''' </summary>
        Public Sub New(ByVal Token As Global.VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal Update As Global.VelveVel.SoftwareUpdaterConsoleService.AvailableUpdate, ByVal NorleTraAnywhereID As Integer)
            MyBase.New
            Me.Token = Token
            Me.Update = Update
            Me.NorleTraAnywhereID = NorleTraAnywhereID
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for fetching file content: a Token at Order 0 and an Update at Order 1, both
    ''' omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updater.norletraanywhere.co.uk/")>  _
    Public Class GetFileContentRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As Global.VelveVel.SoftwareUpdaterConsoleService.TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Update As Global.VelveVel.SoftwareUpdaterConsoleService.AvailableUpdate
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As Global.VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal Update As Global.VelveVel.SoftwareUpdaterConsoleService.AvailableUpdate)
            MyBase.New
            Me.Token = Token
            Me.Update = Update
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for listing available application files, with four fields ordered Token, ID,
    ''' ApplicationName, ApplicationID.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updater.norletraanywhere.co.uk/")>  _
    Public Class GetAvailableApplicationFilesRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As Global.VelveVel.SoftwareUpdaterConsoleService.TokenStructure
        
        ''' <summary>
        ''' Both integer IDs are always emitted, so an unset ID goes out as 0 and cannot be told
        ''' apart from a real 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public NorleTraAnywhereID As Integer
        
        ''' <summary>
        ''' Nothing omits the element, but an empty string is not a default value and is still
        ''' written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public ApplicationName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public ApplicationID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As Global.VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraAnywhereID As Integer, ByVal ApplicationName As String, ByVal ApplicationID As Integer)
            MyBase.New
            Me.Token = Token
            Me.NorleTraAnywhereID = NorleTraAnywhereID
            Me.ApplicationName = ApplicationName
            Me.ApplicationID = ApplicationID
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for emailing a field engineer: a Token, an address string and an integer ID.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updater.norletraanywhere.co.uk/")>  _
    Public Class SendEmailToFieldEngineerRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As Global.VelveVel.SoftwareUpdaterConsoleService.TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public FieldEngineerEmailAddress As String
        
        ''' <summary>
        ''' Always serialized, even when 0, unlike the two reference fields above it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public AnywhereID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As Global.VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal FieldEngineerEmailAddress As String, ByVal AnywhereID As Integer)
            MyBase.New
            Me.Token = Token
            Me.FieldEngineerEmailAddress = FieldEngineerEmailAddress
            Me.AnywhereID = AnywhereID
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for updating database widgets: a Token, an integer database type and an array
    ''' of widgets.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updater.norletraanywhere.co.uk/")>  _
    Public Class UpdateDatabaseWidgetsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As Global.VelveVel.SoftwareUpdaterConsoleService.TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public DatabaseType As Integer
        
        ''' <summary>
        ''' A Nothing array is omitted from the message. An empty array is still written as an
        ''' element with no items.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public DatabaseWidgets() As Global.VelveVel.SoftwareUpdaterConsoleService.DatabaseWidget
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As Global.VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal DatabaseType As Integer, ByVal DatabaseWidgets() As Global.VelveVel.SoftwareUpdaterConsoleService.DatabaseWidget)
            MyBase.New
            Me.Token = Token
            Me.DatabaseType = DatabaseType
            ' Stores the caller's array reference rather than a copy, so changes the caller makes
            ' to that array before the request is serialized are sent with it.
            Me.DatabaseWidgets = DatabaseWidgets
        End Sub
    End Class
    
End Namespace
