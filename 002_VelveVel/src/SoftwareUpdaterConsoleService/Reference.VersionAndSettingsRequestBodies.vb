' Defines three request bodies for the update service: adding notes to a version, creating a
' version and updating settings. Each one pairs a token with that call's arguments. The data
' contract serializer writes them under one shared XML namespace. A body is built either empty and
' then filled field by field, or through its full constructor. The Order values fix the element
' sequence, so the token element, when present, comes first.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.ServiceModel

Namespace SoftwareUpdaterConsoleService

    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updater.norletraanywhere.co.uk/")>
    Public Class AddNewNotesRequestBody

        ''' <summary>
        ''' With EmitDefaultValue False, a Nothing token is left out of the message entirely instead
        ''' of being written as a nil element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)>
        Public Token As TokenStructure

        ''' <summary>
        ''' Without EmitDefaultValue False, VersionID is always written, even when it is 0, so the
        ''' receiver gets an explicit value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>
        Public VersionID As Integer

        ''' <summary>
        ''' A Nothing array is omitted, while an empty array is still written as an empty element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=2)>
        Public Notes() As VersionNote

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Assigns the arguments with no checks, so Nothing passed for Token or Notes simply drops
        ''' those elements when serialized.
        ''' </summary>
        Public Sub New(ByVal Token As TokenStructure, ByVal VersionID As Integer, ByVal Notes() As VersionNote)
            MyBase.New()
            Me.Token = Token
            Me.VersionID = VersionID
            Me.Notes = Notes
        End Sub

    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updater.norletraanywhere.co.uk/")>
    Public Class CreateNewVersionRequestBody

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)>
        Public Token As TokenStructure

        ''' <summary>
        ''' Priority and ApplicationID are value fields that are always emitted, so an unset
        ''' ApplicationID goes out as 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>
        Public Priority As UpdatePriority

        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>
        Public ApplicationID As Integer

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal Token As TokenStructure, ByVal Priority As UpdatePriority, ByVal ApplicationID As Integer)
            MyBase.New()
            Me.Token = Token
            Me.Priority = Priority
            Me.ApplicationID = ApplicationID
        End Sub

    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),
     System.Runtime.Serialization.DataContractAttribute(Namespace:="https://updater.norletraanywhere.co.uk/")>
    Public Class UpdateSettingsRequestBody

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)>
        Public Token As TokenStructure

        ''' <summary>
        ''' Settings, like Token, is left out of the message when it is Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)>
        Public Settings As SettingsStructure

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal Token As TokenStructure, ByVal Settings As SettingsStructure)
            MyBase.New()
            Me.Token = Token
            Me.Settings = Settings
        End Sub

    End Class

End Namespace
