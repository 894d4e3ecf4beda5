Option Strict On
Option Explicit On


Namespace SoftwareUpdaterConsoleService

    ''' <summary>
    ''' The token that every operation but ObtainToken and ResetMyPassword carries. Token is Nothing
    ''' when the service refused the sign-in.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TokenStructure", [Namespace]:="https://updater.example/")>  _
    Partial Public Class TokenStructure
        
        ''' <summary>
        ''' With EmitDefaultValue false, a Token that is Nothing is left out of the serialized XML
        ''' entirely rather than sent as an empty or nil element. When a reply lacks the element,
        ''' the field simply stays Nothing, so the caller cannot tell an absent element from a
        ''' refused sign-in. No Name is given, so the wire name is the field name "Token", and
        ''' renaming the field changes the element the service expects.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Token As String
    End Class
    
    ''' <summary>
    ''' The data contract Name and Namespace set the XML name under which this enum travels, and
    ''' they must match the service's schema. Renaming the enum in code is harmless, but changing
    ''' either attribute argument stops values from binding. Values go over the wire by member name,
    ''' not by number, and only members marked with EnumMember can be written. A TypeOfUpdate
    ''' holding any number other than 0, such as 1 from a cast, has no name, so serializing it
    ''' throws instead of sending the integer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TypeOfUpdate", [Namespace]:="https://updater.example/")>  _
    Public Enum TypeOfUpdate As Integer
        
        ''' <summary>
        ''' With no Value given, the wire text is the member name "Application". It is the only
        ''' member and equals 0, which is the default of any Integer-backed enum, so a field or
        ''' argument of this type that is never assigned still serializes as Application. A reply
        ''' naming any other value cannot be read into this enum and fails deserialization.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Application = 0
    End Enum
    
    ''' <summary>
    ''' The same name-and-namespace binding applies here, so the contract Name must stay
    ''' "UpdatePriority" in the service's namespace for the XML to match. Values are exchanged as
    ''' text names, so the Integer base type only sets the in-memory representation and the number
    ''' itself is never sent.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UpdatePriority", [Namespace]:="https://updater.example/")>  _
    Public Enum UpdatePriority As Integer
        
        ''' <summary>
        ''' Normal is 0, so a new or unassigned UpdatePriority holds it, and callers that never set
        ''' a priority still send a valid value. Any member added later needs its own EnumMember
        ''' attribute, or values of it throw when serialized. Its name must also be one the
        ''' service's schema accepts.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Normal = 0
    End Enum
    
    ''' <summary>
    ''' Visual Basic lets any Integer be converted into this enum. For example, CType(2,
    ''' ReportTypes) compiles, but serializing the result throws, because no member marked with
    ''' EnumMember has the value 2. The contract Name and Namespace tie the enum to the service's
    ''' "ReportTypes" type, so neither can change on one side alone.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReportTypes", [Namespace]:="https://updater.example/")>  _
    Public Enum ReportTypes As Integer
        
        ''' <summary>
        ''' "Standard" is both the text sent on the wire and the value an unset ReportTypes holds.
        ''' Because the number is written out as 0, inserting members above it would not change what
        ''' an unset value means, as long as this explicit number stays.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Standard = 0
    End Enum
    
    ''' <summary>
    ''' The service's other data shapes that the operations name. The program reads none of their
    ''' members, so they carry none.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AddComputerSecureDetailsResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class AddComputerSecureDetailsResult
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AddNewComputerSetupResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class AddNewComputerSetupResult
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AddNewGen4DeliveryBatchResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class AddNewGen4DeliveryBatchResult
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AllZendeskTicketsResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class AllZendeskTicketsResult
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AnywhereClientLocationResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class AnywhereClientLocationResult
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ApplicationOutstandingUpdateStructure", [Namespace]:="https://updater.example/")>  _
    Partial Public Class ApplicationOutstandingUpdateStructure
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ApplicationResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class ApplicationResult
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AutomaticUpdatesDisabledResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class AutomaticUpdatesDisabledResult
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ClientMachineLocationResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class ClientMachineLocationResult
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ComputerAssignments", [Namespace]:="https://updater.example/")>  _
    Partial Public Class ComputerAssignments
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ComputerSecureDetails", [Namespace]:="https://updater.example/")>  _
    Partial Public Class ComputerSecureDetails
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ComputerSetupChecklist", [Namespace]:="https://updater.example/")>  _
    Partial Public Class ComputerSetupChecklist
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ConsolePasswordChangedResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class ConsolePasswordChangedResult
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DatabaseTypeBasicDetails", [Namespace]:="https://updater.example/")>  _
    Partial Public Class DatabaseTypeBasicDetails
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DefaultSystemSettingFileAssociation", [Namespace]:="https://updater.example/")>  _
    Partial Public Class DefaultSystemSettingFileAssociation
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DiskInformation", [Namespace]:="https://updater.example/")>  _
    Partial Public Class DiskInformation
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EditComputerDetail", [Namespace]:="https://updater.example/")>  _
    Partial Public Class EditComputerDetail
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Gen4DeliveryBatchInformation", [Namespace]:="https://updater.example/")>  _
    Partial Public Class Gen4DeliveryBatchInformation
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Gen4MachineSerialNumbers", [Namespace]:="https://updater.example/")>  _
    Partial Public Class Gen4MachineSerialNumbers
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetAllZendeskTicketsResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class GetAllZendeskTicketsResult
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetComputerHistoryFromUniqueIdentifierResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class GetComputerHistoryFromUniqueIdentifierResult
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetDatabaseSizeReportResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class GetDatabaseSizeReportResult
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetDatabaseTypeBasicDetailsResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class GetDatabaseTypeBasicDetailsResult
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetGen4DeliveryBatchesResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class GetGen4DeliveryBatchesResult
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetGen4MachinesForBatchResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class GetGen4MachinesForBatchResult
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetGridLayoutResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class GetGridLayoutResult
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetInitialDBSRecordResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class GetInitialDBSRecordResult
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetInitialFileBadgeResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class GetInitialFileBadgeResult
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetInitialPupilRecordResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class GetInitialPupilRecordResult
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetInitialSystemRulesResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class GetInitialSystemRulesResult
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetMachineByMachineIDResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class GetMachineByMachineIDResult
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetMachineChangeHistoryResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class GetMachineChangeHistoryResult
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetMachineDecomissionReasonsResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class GetMachineDecomissionReasonsResult
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetMachinesByNorletraIDResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class GetMachinesByNorletraIDResult
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetOrganisationsFromZendeskResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class GetOrganisationsFromZendeskResult
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetSettingFromTroubleshooterInputResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class GetSettingFromTroubleshooterInputResult
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetSystemFilesResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class GetSystemFilesResult
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetSystemReportsResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class GetSystemReportsResult
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetSystemSettingResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class GetSystemSettingResult
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="InitialDBSRecord", [Namespace]:="https://updater.example/")>  _
    Partial Public Class InitialDBSRecord
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="InitialPupilRecord", [Namespace]:="https://updater.example/")>  _
    Partial Public Class InitialPupilRecord
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="InitialSystemRule", [Namespace]:="https://updater.example/")>  _
    Partial Public Class InitialSystemRule
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="MachineDecomissionReason", [Namespace]:="https://updater.example/")>  _
    Partial Public Class MachineDecomissionReason
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="NorleTraMachinesResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class NorleTraMachinesResult
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="RemoveNorleTraSystemTypeResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class RemoveNorleTraSystemTypeResult
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SaveDecommissionReasonsResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class SaveDecommissionReasonsResult
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SaveGridLayoutResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class SaveGridLayoutResult
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SaveNorleTraSystemTypeDetailsResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class SaveNorleTraSystemTypeDetailsResult
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ShortApplicationStructure", [Namespace]:="https://updater.example/")>  _
    Partial Public Class ShortApplicationStructure
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SystemFileRecord", [Namespace]:="https://updater.example/")>  _
    Partial Public Class SystemFileRecord
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SystemReportRecord", [Namespace]:="https://updater.example/")>  _
    Partial Public Class SystemReportRecord
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SystemSettingRecord", [Namespace]:="https://updater.example/")>  _
    Partial Public Class SystemSettingRecord
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UpdateSettingFromTroubleshooterInput", [Namespace]:="https://updater.example/")>  _
    Partial Public Class UpdateSettingFromTroubleshooterInput
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UpdateSettingFromTroubleshooterResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class UpdateSettingFromTroubleshooterResult
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="V3ToV4ConversionGetResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class V3ToV4ConversionGetResult
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="V3ToV4ConvertorInput", [Namespace]:="https://updater.example/")>  _
    Partial Public Class V3ToV4ConvertorInput
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="V3ToV4PreparationResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class V3ToV4PreparationResult
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseResult", [Namespace]:="https://updater.example/")>  _
    Partial Public Class ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseResult
    End Class
    
End Namespace
