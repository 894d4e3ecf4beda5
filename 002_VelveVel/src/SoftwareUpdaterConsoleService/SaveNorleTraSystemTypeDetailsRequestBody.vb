' Holds the arguments of one service request about a single database type: a token, a type ID,
' basic details and several arrays of records. It is a data contract whose fields the serializer
' writes in the fixed sequence given by each Order value. Callers either set the public fields one
' by one after the empty constructor or pass all ten at once to the full constructor. Nothing here
' checks or changes the values.
Option Strict On
Option Explicit On


Namespace SoftwareUpdaterConsoleService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Public Class SaveNorleTraSystemTypeDetailsRequestBody
        
        ''' <summary>
        ''' With EmitDefaultValue set to false, this field is left out of the serialized message
        ''' while it holds its default value rather than being written as an empty element. The same
        ''' applies to every array field below that is still Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        ''' <summary>
        ''' Unlike the other fields, this one keeps the default EmitDefaultValue, so it is always
        ''' written, even when it is 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public DatabaseTypeID As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public DatabaseTypeBasicDetails As DatabaseTypeBasicDetails
        
        ''' <summary>
        ''' Orders 3 to 9 fix the element sequence, so renumbering or reordering these fields
        ''' changes the message layout.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public SystemSettingRecords() As SystemSettingRecord
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public SystemReportRecords() As SystemReportRecord
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public SystemFileRecords() As SystemFileRecord
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public InitialSystemRules() As InitialSystemRule
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public SystemSettingFileAssociations() As DefaultSystemSettingFileAssociation
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public DBSRecords() As InitialDBSRecord
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
        Public PupilRecords() As InitialPupilRecord
        
        ''' <summary>
        ''' Leaves every field at its default, for callers that fill fields in afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each argument goes to the field of the same name. The arrays are stored by reference, so
        ''' later changes to a caller's array show up in this request.
        ''' </summary>
        Public Sub New(ByVal Token As TokenStructure, ByVal DatabaseTypeID As Integer, ByVal DatabaseTypeBasicDetails As DatabaseTypeBasicDetails, ByVal SystemSettingRecords() As SystemSettingRecord, ByVal SystemReportRecords() As SystemReportRecord, ByVal SystemFileRecords() As SystemFileRecord, ByVal InitialSystemRules() As InitialSystemRule, ByVal SystemSettingFileAssociations() As DefaultSystemSettingFileAssociation, ByVal DBSRecords() As InitialDBSRecord, ByVal PupilRecords() As InitialPupilRecord)
            MyBase.New
            Me.Token = Token
            Me.DatabaseTypeID = DatabaseTypeID
            Me.DatabaseTypeBasicDetails = DatabaseTypeBasicDetails
            Me.SystemSettingRecords = SystemSettingRecords
            Me.SystemReportRecords = SystemReportRecords
            Me.SystemFileRecords = SystemFileRecords
            Me.InitialSystemRules = InitialSystemRules
            Me.SystemSettingFileAssociations = SystemSettingFileAssociations
            Me.DBSRecords = DBSRecords
            Me.PupilRecords = PupilRecords
        End Sub
    End Class
    
End Namespace
