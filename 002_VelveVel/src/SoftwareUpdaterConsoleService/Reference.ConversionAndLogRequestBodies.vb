' Defines three request bodies, each pairing a token with one operation's payload, so the data
' contract serializer can write it as the body of a service call. Callers either use the
' parameterless constructor and then set the public fields, or pass every value to the full
' constructor, which stores the arguments as given without checks. Each Order value, not
' declaration position, fixes element order on the wire. Members marked EmitDefaultValue false are
' left out of the message while they hold their default.
Option Strict On
Option Explicit On


Namespace SoftwareUpdaterConsoleService
    
    ''' <summary>
    ''' Body of the conversion call; its five fields are written in Order 0 to 4.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Public Class V3ToV4ConvertorExecutionRequestBody
        
        ''' <summary>
        ''' With EmitDefaultValue false, a Token left at its default value is omitted from the
        ''' serialized body instead of being sent as an empty element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public V3ToV4ConvertorInput As VelveVel.SoftwareUpdaterConsoleService.V3ToV4ConvertorInput
        
        ''' <summary>
        ''' AnywhereID keeps the default EmitDefaultValue, so it is always written, even when it is
        ''' 0, while its neighbours vanish at their defaults.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public AnywhereID As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public AnywhereUsername As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public AnywherePassword As String
        
        ''' <summary>
        ''' Every field stays at its type default, so unless set afterwards the other fields are
        ''' omitted while AnywhereID goes out as 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter names shadow the fields, which is why each assignment below needs the Me
        ''' qualifier.
        ''' </summary>
        Public Sub New(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal V3ToV4ConvertorInput As VelveVel.SoftwareUpdaterConsoleService.V3ToV4ConvertorInput, ByVal AnywhereID As Integer, ByVal AnywhereUsername As String, ByVal AnywherePassword As String)
            MyBase.New
            Me.Token = Token
            Me.V3ToV4ConvertorInput = V3ToV4ConvertorInput
            Me.AnywhereID = AnywhereID
            Me.AnywhereUsername = AnywhereUsername
            Me.AnywherePassword = AnywherePassword
        End Sub
    End Class
    
    '''<summary>
    '''Represents the request body of the SyncLogInfo SOAP method
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Public Class SyncLogInfoRequestBody
        
        '''<summary>
        '''The Token property is an object of type TokenStructure.
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure
        
        '''<summary>
        '''The LogsToSync property is an object of type ArrayOfSyncLog.
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public LogsToSync() As VelveVel.SoftwareUpdaterConsoleService.SyncLog
        
        '''<summary>
        '''Empty Constructor
        '''</summary>
        Public Sub New()
            ' If LogsToSync stays Nothing, the array is left out of the message, but an empty
            ' array is not Nothing and is still written as an empty element.
            MyBase.New
        End Sub
        
        '''<summary>
        '''Initialize Constructor
        '''</summary>
        Public Sub New(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal LogsToSync() As VelveVel.SoftwareUpdaterConsoleService.SyncLog)
            MyBase.New
            Me.Token = Token
            ' Only the array reference is stored, so changes the caller makes to the array later
            ' are seen in this body when it is serialized.
            Me.LogsToSync = LogsToSync
        End Sub
    End Class
    
    '''<summary>
    '''Represents the request body of the UpdateLogInfo SOAP method
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Public Class UpdateLogInfoRequestBody
        
        '''<summary>
        '''The Token property is an object of type TokenStructure.
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure
        
        '''<summary>
        '''The LogInfo property is an object of type BasicLogInfo.
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public LogInfo As VelveVel.SoftwareUpdaterConsoleService.BasicLogInfo
        
        '''<summary>
        '''Empty Constructor
        '''</summary>
        Public Sub New()
            ' Both fields keep their defaults until assigned, so serializing right after this
            ' constructor leaves Token and LogInfo out of the body.
            MyBase.New
        End Sub
        
        '''<summary>
        '''Initialize Constructor
        '''</summary>
        Public Sub New(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal LogInfo As VelveVel.SoftwareUpdaterConsoleService.BasicLogInfo)
            MyBase.New
            Me.Token = Token
            ' A LogInfo of Nothing is accepted here without complaint and then simply drops out of
            ' the serialized body.
            Me.LogInfo = LogInfo
        End Sub
    End Class
    
End Namespace
