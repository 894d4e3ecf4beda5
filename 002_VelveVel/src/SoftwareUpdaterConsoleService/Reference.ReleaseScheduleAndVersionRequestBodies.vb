' Defines the request bodies a client serializes when calling the updater's release-schedule and
' version operations: updating schedules, reading schedules for a release phase, listing file
' downloads for a version, and reading or updating extended version information. Every body
' carries a TokenStructure as its first member, followed by the operation's arguments in their
' declared Order. The DataContract names and contract namespace must match what the service
' expects, or members will not bind on the receiving side. Each class has an empty constructor for
' the serializer and a second constructor that copies its arguments into the public fields.
Option Strict On
Option Explicit On


Namespace SoftwareUpdaterConsoleService
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UpdateReleaseSchedulesRequestBody", [Namespace]:="https://updater.example/")>  _
    Public Class UpdateReleaseSchedulesRequestBody
        
        ''' <summary>
        ''' With EmitDefaultValue false, the Token element is left out of the message whenever Token
        ''' holds its default value, so a body built with the empty constructor goes out without a
        ''' token.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        ''' <summary>
        ''' Order 1 puts the schedule list after Token; a list left as Nothing is omitted, while an
        ''' empty array is still written as an empty element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public lstScheduleDetails() As ReleaseScheduleDetail
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The array reference is stored as given, not copied, so changes the caller makes to that
        ''' array before the call is sent appear in the serialized body.
        ''' </summary>
        Public Sub New(ByVal Token As TokenStructure, ByVal lstScheduleDetails() As ReleaseScheduleDetail)
            MyBase.New
            Me.Token = Token
            Me.lstScheduleDetails = lstScheduleDetails
        End Sub
    End Class


    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetReleaseScheduleDetailsForReleasePhaseRequestBody", [Namespace]:="https://updater.example/")>  _
    Public Class GetReleaseScheduleDetailsForReleasePhaseRequestBody

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure

        ''' <summary>
        ''' The phase string is omitted from the message when it is Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public ReleasePhase As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal Token As TokenStructure, ByVal ReleasePhase As String)
            MyBase.New
            Me.Token = Token
            Me.ReleasePhase = ReleasePhase
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="FileDownloadsForVersionRequestBody", [Namespace]:="https://updater.example/")>  _
    Public Class FileDownloadsForVersionRequestBody

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure

        ''' <summary>
        ''' When VersionString is Nothing, the message carries only the token.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public VersionString As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal Token As TokenStructure, ByVal VersionString As String)
            MyBase.New
            Me.Token = Token
            Me.VersionString = VersionString
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UpdateExtendedVersionInformationRequestBody", [Namespace]:="https://updater.example/")>  _
    Public Class UpdateExtendedVersionInformationRequestBody

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public VersionInfo As ExtendedVersionInformation

        ''' <summary>
        ''' Unlike the other members, VersionID keeps the default EmitDefaultValue, so an ID of 0 is
        ''' still written as an element; Order 2 places it after VersionInfo.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public VersionID As Integer

        ''' <summary>
        ''' Leaves every field at its default; unset Token and VersionInfo are then omitted, but
        ''' VersionID is sent as 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal Token As TokenStructure, ByVal VersionInfo As ExtendedVersionInformation, ByVal VersionID As Integer)
            MyBase.New
            Me.Token = Token
            Me.VersionInfo = VersionInfo
            Me.VersionID = VersionID
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetExtendedVersionInformationByVersionStringRequestBody", [Namespace]:="https://updater.example/")>  _
    Public Class GetExtendedVersionInformationByVersionStringRequestBody

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure

        ''' <summary>
        ''' The version string goes out exactly as assigned; no parsing or format check happens
        ''' here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public VersionString As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal Token As TokenStructure, ByVal VersionString As String)
            MyBase.New
            Me.Token = Token
            Me.VersionString = VersionString
        End Sub
    End Class
End Namespace
