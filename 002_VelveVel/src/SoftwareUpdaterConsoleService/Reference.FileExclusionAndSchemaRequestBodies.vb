' Defines four message bodies that a service client fills in and hands to the serializer, each
' carrying a TokenStructure first and then fields for one operation: file exclusions, uploading an
' application file, schema update history and adding a schema. Each class is a plain field bag,
' and the data contract attributes fix the element order and decide which fields are left out when
' they hold default values. Callers either use the full constructor or build an empty instance and
' assign the public fields before sending.
Option Strict On
Option Explicit On


Namespace SoftwareUpdaterConsoleService
    
    ''' <summary>
    ''' Request for the file exclusions of one application; the Order values fix the element
    ''' sequence as Token, ApplicationID, then FileExclusionStructures.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updater.example/")>  _
    Public Class SetFileExclusionsRequestBody
        Inherits Object
        
        ''' <summary>
        ''' EmitDefaultValue false drops the Token element entirely when Token holds its default
        ''' value, instead of writing an empty element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, [Order]:=0)>  _
        Public Token As TokenStructure
        
        ''' <summary>
        ''' There is no EmitDefaultValue setting here, so ApplicationID is always written, including
        ''' 0 when the caller never assigned it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute([Order]:=1)>  _
        Public ApplicationID As Integer
        
        ''' <summary>
        ''' A Nothing array is left out of the message, while an empty array is still written as an
        ''' empty element, so the receiver can tell the two apart.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, [Order]:=2)>  _
        Public FileExclusionStructures() As FileExclusionStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fields are assigned as given, with no checks; the array reference is stored rather than
        ''' copied, so the caller's later changes to it show up in the sent message.
        ''' </summary>
        Public Sub New(ByVal Token As TokenStructure, ByVal ApplicationID As Integer, ByVal FileExclusionStructures() As FileExclusionStructure)
            MyBase.New
            Me.Token = Token
            Me.ApplicationID = ApplicationID
            Me.FileExclusionStructures = FileExclusionStructures
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updater.example/")>  _
    Public Class PutApplicationFileRequestBody
        Inherits Object
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, [Order]:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, [Order]:=1)>  _
        Public FileStruct As PutFileStructure
        
        ''' <summary>
        ''' Version is a free string here, while AddSchemaRequestBody uses an Integer
        ''' MinimumVersion; a Nothing Version is left out of the message.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, [Order]:=2)>  _
        Public Version As String
        
        ''' <summary>
        ''' ApplicationID comes last at Order 3, whereas in SetFileExclusionsRequestBody it is
        ''' second, and the element order must match what the service expects.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute([Order]:=3)>  _
        Public ApplicationID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal FileStruct As PutFileStructure, ByVal Version As String, ByVal ApplicationID As Integer)
            MyBase.New
            Me.Token = Token
            Me.FileStruct = FileStruct
            Me.Version = Version
            Me.ApplicationID = ApplicationID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updater.example/")>  _
    Public Class GetSchemaUpdateHistoryOverviewRequestBody
        Inherits Object
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, [Order]:=0)>  _
        Public Token As TokenStructure
        
        ''' <summary>
        ''' Only Token and Version are sent, and a Nothing Version leaves the body carrying just the
        ''' token.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, [Order]:=1)>  _
        Public Version As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal Version As String)
            MyBase.New
            Me.Token = Token
            Me.Version = Version
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updater.example/")>  _
    Public Class AddSchemaRequestBody
        Inherits Object
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, [Order]:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, [Order]:=1)>  _
        Public Schema As String
        
        ''' <summary>
        ''' MinimumVersion is always serialized, so an unset value goes out as 0 rather than being
        ''' omitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute([Order]:=2)>  _
        Public MinimumVersion As Integer
        
        ''' <summary>
        ''' Both detail strings are dropped when Nothing, but an empty string still produces an
        ''' element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, [Order]:=3)>  _
        Public ProgramaticDetails As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, [Order]:=4)>  _
        Public ProgramaticDetailsSchema As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments are stored unchanged, in the same order as the serialized members.
        ''' </summary>
        Public Sub New(ByVal Token As TokenStructure, ByVal Schema As String, ByVal MinimumVersion As Integer, ByVal ProgramaticDetails As String, ByVal ProgramaticDetailsSchema As String)
            MyBase.New
            Me.Token = Token
            Me.Schema = Schema
            Me.MinimumVersion = MinimumVersion
            Me.ProgramaticDetails = ProgramaticDetails
            Me.ProgramaticDetailsSchema = ProgramaticDetailsSchema
        End Sub
    End Class
End Namespace
