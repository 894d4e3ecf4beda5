' Holds the four values of a chunk download request (file name, directory, byte offset and buffer
' size) as a data contract whose Order values fix the serialized element order.
Option Strict On
Option Explicit On


Namespace SoftwareUpdaterConsoleService
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Public Class DownloadChunkRequestBody
        Inherits Object
        
        ''' <summary>
        ''' With EmitDefaultValue set to false, a Nothing name or directory is left out of the
        ''' message instead of being written as null.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public FileName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public FileDirectory As String
        
        ''' <summary>
        ''' The two Long members lack that flag, so a zero offset or size is still written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public Offset As Long
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public BufferSize As Long
        
        ''' <summary>
        ''' Leaves both strings Nothing and both Longs zero, so callers set the fields afterward.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters shadow the fields, so Me. is needed to reach each field.
        ''' </summary>
        Public Sub New(ByVal FileName As String, ByVal FileDirectory As String, ByVal Offset As Long, ByVal BufferSize As Long)
            MyBase.New
            Me.FileName = FileName
            Me.FileDirectory = FileDirectory
            Me.Offset = Offset
            Me.BufferSize = BufferSize
        End Sub
    End Class
End Namespace
