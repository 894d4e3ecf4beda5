Option Strict On
Option Explicit On


Namespace SoftwareUpdaterConsoleService

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class AddComputerSecureDetailsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddComputerSecureDetails", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As AddComputerSecureDetailsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As AddComputerSecureDetailsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class AddComputerSecureDetailsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddComputerSecureDetailsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As AddComputerSecureDetailsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As AddComputerSecureDetailsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class AddComputerSecureDetailsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AddComputerSecureDetailsResult As AddComputerSecureDetailsResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AddComputerSecureDetailsResult As AddComputerSecureDetailsResult)
            MyBase.New
            Me.AddComputerSecureDetailsResult = AddComputerSecureDetailsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class AddDatabaseFilesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddDatabaseFiles", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As AddDatabaseFilesRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As AddDatabaseFilesRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class AddDatabaseFilesResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddDatabaseFilesResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As AddDatabaseFilesResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As AddDatabaseFilesResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class AddDatabaseFilesResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AddDatabaseFilesResult As AddDatabaseFilesResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AddDatabaseFilesResult As AddDatabaseFilesResult)
            MyBase.New
            Me.AddDatabaseFilesResult = AddDatabaseFilesResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class AddDatabaseReportsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddDatabaseReports", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As AddDatabaseReportsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As AddDatabaseReportsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class AddDatabaseReportsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddDatabaseReportsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As AddDatabaseReportsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As AddDatabaseReportsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class AddDatabaseReportsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AddDatabaseReportsResult As DatabaseReportResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AddDatabaseReportsResult As DatabaseReportResult)
            MyBase.New
            Me.AddDatabaseReportsResult = AddDatabaseReportsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class AddNewComputerSetupRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddNewComputerSetup", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As AddNewComputerSetupRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As AddNewComputerSetupRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class AddNewComputerSetupResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddNewComputerSetupResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As AddNewComputerSetupResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As AddNewComputerSetupResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class AddNewComputerSetupResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AddNewComputerSetupResult As AddNewComputerSetupResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AddNewComputerSetupResult As AddNewComputerSetupResult)
            MyBase.New
            Me.AddNewComputerSetupResult = AddNewComputerSetupResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class AddNewCustomFileRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddNewCustomFile", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As AddNewCustomFileRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As AddNewCustomFileRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class AddNewCustomFileResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddNewCustomFileResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As AddNewCustomFileResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As AddNewCustomFileResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class AddNewCustomFileResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AddNewCustomFileResult As CustomFileUploadResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AddNewCustomFileResult As CustomFileUploadResult)
            MyBase.New
            Me.AddNewCustomFileResult = AddNewCustomFileResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class AddNewGen4DeliveryBatchRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddNewGen4DeliveryBatch", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As AddNewGen4DeliveryBatchRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As AddNewGen4DeliveryBatchRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class AddNewGen4DeliveryBatchResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddNewGen4DeliveryBatchResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As AddNewGen4DeliveryBatchResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As AddNewGen4DeliveryBatchResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class AddNewGen4DeliveryBatchResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AddNewGen4DeliveryBatchResult As AddNewGen4DeliveryBatchResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AddNewGen4DeliveryBatchResult As AddNewGen4DeliveryBatchResult)
            MyBase.New
            Me.AddNewGen4DeliveryBatchResult = AddNewGen4DeliveryBatchResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class AddNewNotesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddNewNotes", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As AddNewNotesRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As AddNewNotesRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class AddNewNotesResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddNewNotesResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As AddNewNotesResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As AddNewNotesResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class AddNewNotesResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AddNewNotesResult As UpdateVersionNoteResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AddNewNotesResult As UpdateVersionNoteResult)
            MyBase.New
            Me.AddNewNotesResult = AddNewNotesResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class AddSchemaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddSchema", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As AddSchemaRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As AddSchemaRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class AddSchemaResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddSchemaResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As AddSchemaResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As AddSchemaResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class AddSchemaResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AddSchemaResult As SchemaResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AddSchemaResult As SchemaResult)
            MyBase.New
            Me.AddSchemaResult = AddSchemaResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class AllZendeskTicketsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AllZendeskTickets", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As AllZendeskTicketsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As AllZendeskTicketsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class AllZendeskTicketsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class AllZendeskTicketsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AllZendeskTicketsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As AllZendeskTicketsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As AllZendeskTicketsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class AllZendeskTicketsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AllZendeskTicketsResult As AllZendeskTicketsResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AllZendeskTicketsResult As AllZendeskTicketsResult)
            MyBase.New
            Me.AllZendeskTicketsResult = AllZendeskTicketsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class CloneGeneralReleaseRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="CloneGeneralRelease", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As CloneGeneralReleaseRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As CloneGeneralReleaseRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class CloneGeneralReleaseRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public VersionID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal VersionID As Integer)
            MyBase.New
            Me.Token = Token
            Me.VersionID = VersionID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class CloneGeneralReleaseResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="CloneGeneralReleaseResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As CloneGeneralReleaseResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As CloneGeneralReleaseResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class CloneGeneralReleaseResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public CloneGeneralReleaseResult As CloneReleaseResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CloneGeneralReleaseResult As CloneReleaseResult)
            MyBase.New
            Me.CloneGeneralReleaseResult = CloneGeneralReleaseResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class CloneReleaseRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="CloneRelease", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As CloneReleaseRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As CloneReleaseRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class CloneReleaseRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public VersionID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal VersionID As Integer)
            MyBase.New
            Me.Token = Token
            Me.VersionID = VersionID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class CloneReleaseResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="CloneReleaseResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As CloneReleaseResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As CloneReleaseResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class CloneReleaseResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public CloneReleaseResult As CloneReleaseResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CloneReleaseResult As CloneReleaseResult)
            MyBase.New
            Me.CloneReleaseResult = CloneReleaseResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class ConsolePasswordChangedRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ConsolePasswordChanged", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As ConsolePasswordChangedRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As ConsolePasswordChangedRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class ConsolePasswordChangedResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ConsolePasswordChangedResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As ConsolePasswordChangedResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As ConsolePasswordChangedResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class ConsolePasswordChangedResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public ConsolePasswordChangedResult As ConsolePasswordChangedResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ConsolePasswordChangedResult As ConsolePasswordChangedResult)
            MyBase.New
            Me.ConsolePasswordChangedResult = ConsolePasswordChangedResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class CreateNewReportRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="CreateNewReport", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As CreateNewReportRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As CreateNewReportRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class CreateNewReportResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="CreateNewReportResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As CreateNewReportResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As CreateNewReportResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class CreateNewReportResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public CreateNewReportResult As CreateNewReportResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CreateNewReportResult As CreateNewReportResult)
            MyBase.New
            Me.CreateNewReportResult = CreateNewReportResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class CreateNewVersionRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="CreateNewVersion", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As CreateNewVersionRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As CreateNewVersionRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class CreateNewVersionResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="CreateNewVersionResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As CreateNewVersionResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As CreateNewVersionResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class CreateNewVersionResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public CreateNewVersionResult As VersionResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CreateNewVersionResult As VersionResult)
            MyBase.New
            Me.CreateNewVersionResult = CreateNewVersionResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class CreateReportScheduleRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="CreateReportSchedule", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As CreateReportScheduleRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As CreateReportScheduleRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class CreateReportScheduleResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="CreateReportScheduleResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As CreateReportScheduleResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As CreateReportScheduleResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class CreateReportScheduleResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public CreateReportScheduleResult As SaveReportScheduleResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CreateReportScheduleResult As SaveReportScheduleResult)
            MyBase.New
            Me.CreateReportScheduleResult = CreateReportScheduleResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class DatabaseBackupsReportRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DatabaseBackupsReport", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As DatabaseBackupsReportRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DatabaseBackupsReportRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class DatabaseBackupsReportRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class DatabaseBackupsReportResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DatabaseBackupsReportResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As DatabaseBackupsReportResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DatabaseBackupsReportResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class DatabaseBackupsReportResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public DatabaseBackupsReportResult As DatabaseBackupsReportResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DatabaseBackupsReportResult As DatabaseBackupsReportResult)
            MyBase.New
            Me.DatabaseBackupsReportResult = DatabaseBackupsReportResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class DeleteActiveUpdateRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteActiveUpdate", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As DeleteActiveUpdateRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DeleteActiveUpdateRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class DeleteActiveUpdateRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public VersionID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal VersionID As Integer)
            MyBase.New
            Me.Token = Token
            Me.VersionID = VersionID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class DeleteActiveUpdateResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteActiveUpdateResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As DeleteActiveUpdateResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DeleteActiveUpdateResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class DeleteActiveUpdateResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public DeleteActiveUpdateResult As DeleteActiveUpdateResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DeleteActiveUpdateResult As DeleteActiveUpdateResult)
            MyBase.New
            Me.DeleteActiveUpdateResult = DeleteActiveUpdateResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class DeleteReportScheduleRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteReportSchedule", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As DeleteReportScheduleRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DeleteReportScheduleRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class DeleteReportScheduleRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public TimetableID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal TimetableID As Integer)
            MyBase.New
            Me.Token = Token
            Me.TimetableID = TimetableID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class DeleteReportScheduleResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteReportScheduleResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As DeleteReportScheduleResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DeleteReportScheduleResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class DeleteReportScheduleResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public DeleteReportScheduleResult As DeleteReportScheduleResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DeleteReportScheduleResult As DeleteReportScheduleResult)
            MyBase.New
            Me.DeleteReportScheduleResult = DeleteReportScheduleResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class DisplayItemsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DisplayItems", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As DisplayItemsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DisplayItemsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class DisplayItemsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public IncludeDisabled As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal IncludeDisabled As Boolean)
            MyBase.New
            Me.Token = Token
            Me.IncludeDisabled = IncludeDisabled
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class DisplayItemsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DisplayItemsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As DisplayItemsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DisplayItemsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class DisplayItemsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public DisplayItemsResult As DisplayItemsResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DisplayItemsResult As DisplayItemsResult)
            MyBase.New
            Me.DisplayItemsResult = DisplayItemsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class DisplayLocationsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DisplayLocations", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As DisplayLocationsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DisplayLocationsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class DisplayLocationsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public IncludeDisabled As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal IncludeDisabled As Boolean)
            MyBase.New
            Me.Token = Token
            Me.IncludeDisabled = IncludeDisabled
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class DisplayLocationsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DisplayLocationsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As DisplayLocationsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DisplayLocationsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class DisplayLocationsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public DisplayLocationsResult As DisplayLocationsResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DisplayLocationsResult As DisplayLocationsResult)
            MyBase.New
            Me.DisplayLocationsResult = DisplayLocationsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class DownloadChunkRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DownloadChunk", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As DownloadChunkRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DownloadChunkRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class DownloadChunkResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DownloadChunkResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As DownloadChunkResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DownloadChunkResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class DownloadChunkResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public DownloadChunkResult As Byte()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DownloadChunkResult As Byte())
            MyBase.New
            Me.DownloadChunkResult = DownloadChunkResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EditComputerRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="EditComputer", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As EditComputerRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As EditComputerRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EditComputerResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="EditComputerResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As EditComputerResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As EditComputerResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class EditComputerResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public EditComputerResult As EditComputerResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal EditComputerResult As EditComputerResult)
            MyBase.New
            Me.EditComputerResult = EditComputerResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EventInvitesDeletedRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="EventInvitesDeleted", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As EventInvitesDeletedRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As EventInvitesDeletedRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class EventInvitesDeletedRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public AnywhereID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal AnywhereID As Integer)
            MyBase.New
            Me.Token = Token
            Me.AnywhereID = AnywhereID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EventInvitesDeletedResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="EventInvitesDeletedResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As EventInvitesDeletedResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As EventInvitesDeletedResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class EventInvitesDeletedResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public EventInvitesDeletedResult As EventInvitesDeletedResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal EventInvitesDeletedResult As EventInvitesDeletedResult)
            MyBase.New
            Me.EventInvitesDeletedResult = EventInvitesDeletedResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EventInvitesGeneratedRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="EventInvitesGenerated", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As EventInvitesGeneratedRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As EventInvitesGeneratedRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class EventInvitesGeneratedRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public AnywhereID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal AnywhereID As Integer)
            MyBase.New
            Me.Token = Token
            Me.AnywhereID = AnywhereID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EventInvitesGeneratedResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="EventInvitesGeneratedResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As EventInvitesGeneratedResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As EventInvitesGeneratedResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class EventInvitesGeneratedResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public EventInvitesGeneratedResult As EventInvitesGeneratedResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal EventInvitesGeneratedResult As EventInvitesGeneratedResult)
            MyBase.New
            Me.EventInvitesGeneratedResult = EventInvitesGeneratedResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EventInvitesUploadedRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="EventInvitesUploaded", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As EventInvitesUploadedRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As EventInvitesUploadedRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class EventInvitesUploadedRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public AnywhereID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal AnywhereID As Integer)
            MyBase.New
            Me.Token = Token
            Me.AnywhereID = AnywhereID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EventInvitesUploadedResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="EventInvitesUploadedResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As EventInvitesUploadedResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As EventInvitesUploadedResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class EventInvitesUploadedResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public EventInvitesUploadedResult As EventInvitesUploadedResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal EventInvitesUploadedResult As EventInvitesUploadedResult)
            MyBase.New
            Me.EventInvitesUploadedResult = EventInvitesUploadedResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class FileDownloadsForVersionRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="FileDownloadsForVersion", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As FileDownloadsForVersionRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As FileDownloadsForVersionRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class FileDownloadsForVersionResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="FileDownloadsForVersionResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As FileDownloadsForVersionResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As FileDownloadsForVersionResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class FileDownloadsForVersionResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public FileDownloadsForVersionResult As FileDownloadForVersionStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FileDownloadsForVersionResult As FileDownloadForVersionStructure)
            MyBase.New
            Me.FileDownloadsForVersionResult = FileDownloadsForVersionResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GeneratedReportsFromAnywhereClientRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GeneratedReportsFromAnywhereClient", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GeneratedReportsFromAnywhereClientRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GeneratedReportsFromAnywhereClientRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GeneratedReportsFromAnywhereClientResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GeneratedReportsFromAnywhereClientResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GeneratedReportsFromAnywhereClientResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GeneratedReportsFromAnywhereClientResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GeneratedReportsFromAnywhereClientResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GeneratedReportsFromAnywhereClientResult As GeneratedReportResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GeneratedReportsFromAnywhereClientResult As GeneratedReportResult)
            MyBase.New
            Me.GeneratedReportsFromAnywhereClientResult = GeneratedReportsFromAnywhereClientResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetActiveDatabaseTypesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetActiveDatabaseTypes", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetActiveDatabaseTypesRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetActiveDatabaseTypesRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetActiveDatabaseTypesRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetActiveDatabaseTypesResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetActiveDatabaseTypesResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetActiveDatabaseTypesResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetActiveDatabaseTypesResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetActiveDatabaseTypesResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetActiveDatabaseTypesResult As DatabaseTypeResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetActiveDatabaseTypesResult As DatabaseTypeResult)
            MyBase.New
            Me.GetActiveDatabaseTypesResult = GetActiveDatabaseTypesResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetActiveDirectoryUserListRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetActiveDirectoryUserList", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetActiveDirectoryUserListRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetActiveDirectoryUserListRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetActiveDirectoryUserListRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetActiveDirectoryUserListResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetActiveDirectoryUserListResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetActiveDirectoryUserListResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetActiveDirectoryUserListResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetActiveDirectoryUserListResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetActiveDirectoryUserListResult As GetActiveDirectoryUserListResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetActiveDirectoryUserListResult As GetActiveDirectoryUserListResult)
            MyBase.New
            Me.GetActiveDirectoryUserListResult = GetActiveDirectoryUserListResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetActiveVersionsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetActiveVersions", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetActiveVersionsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetActiveVersionsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetActiveVersionsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetActiveVersionsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetActiveVersionsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetActiveVersionsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetActiveVersionsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetActiveVersionsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetActiveVersionsResult As ActiveVersion()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetActiveVersionsResult As ActiveVersion())
            MyBase.New
            Me.GetActiveVersionsResult = GetActiveVersionsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetActiveVersionsCalendarEntriesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetActiveVersionsCalendarEntries", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetActiveVersionsCalendarEntriesRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetActiveVersionsCalendarEntriesRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetActiveVersionsCalendarEntriesRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetActiveVersionsCalendarEntriesResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetActiveVersionsCalendarEntriesResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetActiveVersionsCalendarEntriesResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetActiveVersionsCalendarEntriesResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetActiveVersionsCalendarEntriesResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetActiveVersionsCalendarEntriesResult As ActiveVersionDiaryEntryResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetActiveVersionsCalendarEntriesResult As ActiveVersionDiaryEntryResult)
            MyBase.New
            Me.GetActiveVersionsCalendarEntriesResult = GetActiveVersionsCalendarEntriesResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetAdvancedSchemaDetailsForDropDownRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAdvancedSchemaDetailsForDropDown", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetAdvancedSchemaDetailsForDropDownRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetAdvancedSchemaDetailsForDropDownRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetAdvancedSchemaDetailsForDropDownRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public VersionID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal VersionID As Integer)
            MyBase.New
            Me.Token = Token
            Me.VersionID = VersionID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetAdvancedSchemaDetailsForDropDownResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAdvancedSchemaDetailsForDropDownResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetAdvancedSchemaDetailsForDropDownResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetAdvancedSchemaDetailsForDropDownResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetAdvancedSchemaDetailsForDropDownResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetAdvancedSchemaDetailsForDropDownResult As GetAdvancedSchemaDetailsForDropDownResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAdvancedSchemaDetailsForDropDownResult As GetAdvancedSchemaDetailsForDropDownResult)
            MyBase.New
            Me.GetAdvancedSchemaDetailsForDropDownResult = GetAdvancedSchemaDetailsForDropDownResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetAllConversionsForAnywhereIDRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAllConversionsForAnywhereID", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetAllConversionsForAnywhereIDRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetAllConversionsForAnywhereIDRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetAllConversionsForAnywhereIDRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public AnywhereID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal AnywhereID As Integer)
            MyBase.New
            Me.Token = Token
            Me.AnywhereID = AnywhereID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetAllConversionsForAnywhereIDResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAllConversionsForAnywhereIDResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetAllConversionsForAnywhereIDResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetAllConversionsForAnywhereIDResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetAllConversionsForAnywhereIDResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetAllConversionsForAnywhereIDResult As V3ToV4ConversionGetResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAllConversionsForAnywhereIDResult As V3ToV4ConversionGetResult)
            MyBase.New
            Me.GetAllConversionsForAnywhereIDResult = GetAllConversionsForAnywhereIDResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetAllSQLQueriesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAllSQLQueries", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetAllSQLQueriesRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetAllSQLQueriesRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetAllSQLQueriesRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetAllSQLQueriesResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAllSQLQueriesResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetAllSQLQueriesResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetAllSQLQueriesResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetAllSQLQueriesResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetAllSQLQueriesResult As GetSQLQueriesToRunResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAllSQLQueriesResult As GetSQLQueriesToRunResult)
            MyBase.New
            Me.GetAllSQLQueriesResult = GetAllSQLQueriesResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetAllSettingsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAllSettings", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetAllSettingsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetAllSettingsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetAllSettingsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetAllSettingsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAllSettingsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetAllSettingsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetAllSettingsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetAllSettingsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetAllSettingsResult As SettingsStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAllSettingsResult As SettingsStructure)
            MyBase.New
            Me.GetAllSettingsResult = GetAllSettingsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetAllVersionsOnGeneralReleaseRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAllVersionsOnGeneralRelease", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetAllVersionsOnGeneralReleaseRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetAllVersionsOnGeneralReleaseRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetAllVersionsOnGeneralReleaseRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public FetchDeleted As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal FetchDeleted As Boolean)
            MyBase.New
            Me.Token = Token
            Me.FetchDeleted = FetchDeleted
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetAllVersionsOnGeneralReleaseResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAllVersionsOnGeneralReleaseResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetAllVersionsOnGeneralReleaseResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetAllVersionsOnGeneralReleaseResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetAllVersionsOnGeneralReleaseResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetAllVersionsOnGeneralReleaseResult As GetAllVersionsOnGeneralReleaseResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAllVersionsOnGeneralReleaseResult As GetAllVersionsOnGeneralReleaseResult)
            MyBase.New
            Me.GetAllVersionsOnGeneralReleaseResult = GetAllVersionsOnGeneralReleaseResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetAllZendeskTicketsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAllZendeskTickets", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetAllZendeskTicketsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetAllZendeskTicketsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetAllZendeskTicketsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAllZendeskTicketsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetAllZendeskTicketsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetAllZendeskTicketsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetAllZendeskTicketsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetAllZendeskTicketsResult As GetAllZendeskTicketsResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAllZendeskTicketsResult As GetAllZendeskTicketsResult)
            MyBase.New
            Me.GetAllZendeskTicketsResult = GetAllZendeskTicketsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetAllZendeskTicketsByAnywhereIDRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAllZendeskTicketsByAnywhereID", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetAllZendeskTicketsByAnywhereIDRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetAllZendeskTicketsByAnywhereIDRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetAllZendeskTicketsByAnywhereIDRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public AnywhereID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal AnywhereID As Integer)
            MyBase.New
            Me.Token = Token
            Me.AnywhereID = AnywhereID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetAllZendeskTicketsByAnywhereIDResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAllZendeskTicketsByAnywhereIDResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetAllZendeskTicketsByAnywhereIDResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetAllZendeskTicketsByAnywhereIDResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetAllZendeskTicketsByAnywhereIDResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetAllZendeskTicketsByAnywhereIDResult As GetAllZendeskTicketsResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAllZendeskTicketsByAnywhereIDResult As GetAllZendeskTicketsResult)
            MyBase.New
            Me.GetAllZendeskTicketsByAnywhereIDResult = GetAllZendeskTicketsByAnywhereIDResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetAnywhereClientLocationsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAnywhereClientLocations", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetAnywhereClientLocationsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetAnywhereClientLocationsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetAnywhereClientLocationsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetAnywhereClientLocationsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAnywhereClientLocationsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetAnywhereClientLocationsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetAnywhereClientLocationsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetAnywhereClientLocationsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetAnywhereClientLocationsResult As AnywhereClientLocationResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAnywhereClientLocationsResult As AnywhereClientLocationResult)
            MyBase.New
            Me.GetAnywhereClientLocationsResult = GetAnywhereClientLocationsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetAnywhereEditableDetailsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAnywhereEditableDetails", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetAnywhereEditableDetailsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetAnywhereEditableDetailsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetAnywhereEditableDetailsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public NorleTraAnywhereID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal NorleTraAnywhereID As Integer)
            MyBase.New
            Me.Token = Token
            Me.NorleTraAnywhereID = NorleTraAnywhereID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetAnywhereEditableDetailsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAnywhereEditableDetailsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetAnywhereEditableDetailsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetAnywhereEditableDetailsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetAnywhereEditableDetailsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetAnywhereEditableDetailsResult As GetAnywhereEditableDetailsResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAnywhereEditableDetailsResult As GetAnywhereEditableDetailsResult)
            MyBase.New
            Me.GetAnywhereEditableDetailsResult = GetAnywhereEditableDetailsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetAnywhereNameAndIDsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAnywhereNameAndIDs", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetAnywhereNameAndIDsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetAnywhereNameAndIDsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetAnywhereNameAndIDsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetAnywhereNameAndIDsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAnywhereNameAndIDsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetAnywhereNameAndIDsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetAnywhereNameAndIDsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetAnywhereNameAndIDsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetAnywhereNameAndIDsResult As AnywhereNameAndIDCollectionResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAnywhereNameAndIDsResult As AnywhereNameAndIDCollectionResult)
            MyBase.New
            Me.GetAnywhereNameAndIDsResult = GetAnywhereNameAndIDsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetAnywhereNameFromIDRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAnywhereNameFromID", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetAnywhereNameFromIDRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetAnywhereNameFromIDRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetAnywhereNameFromIDRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public AnywhereID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal AnywhereID As Integer)
            MyBase.New
            Me.Token = Token
            Me.AnywhereID = AnywhereID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetAnywhereNameFromIDResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAnywhereNameFromIDResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetAnywhereNameFromIDResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetAnywhereNameFromIDResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetAnywhereNameFromIDResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetAnywhereNameFromIDResult As GetAnywhereNameFromIDResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAnywhereNameFromIDResult As GetAnywhereNameFromIDResult)
            MyBase.New
            Me.GetAnywhereNameFromIDResult = GetAnywhereNameFromIDResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetAnywhereOverviewRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAnywhereOverview", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetAnywhereOverviewRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetAnywhereOverviewRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetAnywhereOverviewRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public NorleTraAnywhereID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal NorleTraAnywhereID As Integer)
            MyBase.New
            Me.Token = Token
            Me.NorleTraAnywhereID = NorleTraAnywhereID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetAnywhereOverviewResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAnywhereOverviewResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetAnywhereOverviewResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetAnywhereOverviewResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetAnywhereOverviewResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetAnywhereOverviewResult As AnywhereInformationResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAnywhereOverviewResult As AnywhereInformationResult)
            MyBase.New
            Me.GetAnywhereOverviewResult = GetAnywhereOverviewResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetAnywhereTokenInformationRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAnywhereTokenInformation", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetAnywhereTokenInformationRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetAnywhereTokenInformationRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetAnywhereTokenInformationRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetAnywhereTokenInformationResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAnywhereTokenInformationResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetAnywhereTokenInformationResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetAnywhereTokenInformationResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetAnywhereTokenInformationResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetAnywhereTokenInformationResult As AnywhereTokenInformationResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAnywhereTokenInformationResult As AnywhereTokenInformationResult)
            MyBase.New
            Me.GetAnywhereTokenInformationResult = GetAnywhereTokenInformationResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetApplicationsAndVersionsAvailableForDeletionRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetApplicationsAndVersionsAvailableForDeletion", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetApplicationsAndVersionsAvailableForDeletionRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetApplicationsAndVersionsAvailableForDeletionRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetApplicationsAndVersionsAvailableForDeletionRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetApplicationsAndVersionsAvailableForDeletionResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetApplicationsAndVersionsAvailableForDeletionResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetApplicationsAndVersionsAvailableForDeletionResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetApplicationsAndVersionsAvailableForDeletionResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetApplicationsAndVersionsAvailableForDeletionResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetApplicationsAndVersionsAvailableForDeletionResult As GetApplicationsAndVersionsAvailableForDeletionResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetApplicationsAndVersionsAvailableForDeletionResult As GetApplicationsAndVersionsAvailableForDeletionResult)
            MyBase.New
            Me.GetApplicationsAndVersionsAvailableForDeletionResult = GetApplicationsAndVersionsAvailableForDeletionResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetAutomaticUpdatesDisabledResultRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAutomaticUpdatesDisabledResult", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetAutomaticUpdatesDisabledResultRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetAutomaticUpdatesDisabledResultRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetAutomaticUpdatesDisabledResultRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetAutomaticUpdatesDisabledResultResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAutomaticUpdatesDisabledResultResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetAutomaticUpdatesDisabledResultResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetAutomaticUpdatesDisabledResultResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetAutomaticUpdatesDisabledResultResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetAutomaticUpdatesDisabledResultResult As AutomaticUpdatesDisabledResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAutomaticUpdatesDisabledResultResult As AutomaticUpdatesDisabledResult)
            MyBase.New
            Me.GetAutomaticUpdatesDisabledResultResult = GetAutomaticUpdatesDisabledResultResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetAvailableApplicationFilesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAvailableApplicationFiles", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetAvailableApplicationFilesRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetAvailableApplicationFilesRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetAvailableApplicationFilesResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAvailableApplicationFilesResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetAvailableApplicationFilesResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetAvailableApplicationFilesResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetAvailableApplicationFilesResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetAvailableApplicationFilesResult As ReleaseInformation
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAvailableApplicationFilesResult As ReleaseInformation)
            MyBase.New
            Me.GetAvailableApplicationFilesResult = GetAvailableApplicationFilesResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetAvailableApplicationsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAvailableApplications", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetAvailableApplicationsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetAvailableApplicationsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetAvailableApplicationsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public NorleTraAnywhereID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal NorleTraAnywhereID As Integer)
            MyBase.New
            Me.Token = Token
            Me.NorleTraAnywhereID = NorleTraAnywhereID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetAvailableApplicationsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAvailableApplicationsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetAvailableApplicationsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetAvailableApplicationsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetAvailableApplicationsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetAvailableApplicationsResult As AvailableApplication()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAvailableApplicationsResult As AvailableApplication())
            MyBase.New
            Me.GetAvailableApplicationsResult = GetAvailableApplicationsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetBasicSchemaDetailsForDropDownRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetBasicSchemaDetailsForDropDown", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetBasicSchemaDetailsForDropDownRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetBasicSchemaDetailsForDropDownRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetBasicSchemaDetailsForDropDownRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetBasicSchemaDetailsForDropDownResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetBasicSchemaDetailsForDropDownResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetBasicSchemaDetailsForDropDownResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetBasicSchemaDetailsForDropDownResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetBasicSchemaDetailsForDropDownResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetBasicSchemaDetailsForDropDownResult As GetBasicSchemaDetailsResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetBasicSchemaDetailsForDropDownResult As GetBasicSchemaDetailsResult)
            MyBase.New
            Me.GetBasicSchemaDetailsForDropDownResult = GetBasicSchemaDetailsForDropDownResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetClientMachineLocationsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetClientMachineLocations", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetClientMachineLocationsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetClientMachineLocationsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetClientMachineLocationsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetClientMachineLocationsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetClientMachineLocationsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetClientMachineLocationsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetClientMachineLocationsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetClientMachineLocationsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetClientMachineLocationsResult As ClientMachineLocationResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetClientMachineLocationsResult As ClientMachineLocationResult)
            MyBase.New
            Me.GetClientMachineLocationsResult = GetClientMachineLocationsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetComputerHistoryFromUniqueIdentifierRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetComputerHistoryFromUniqueIdentifier", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetComputerHistoryFromUniqueIdentifierRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetComputerHistoryFromUniqueIdentifierRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetComputerHistoryFromUniqueIdentifierResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetComputerHistoryFromUniqueIdentifierResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetComputerHistoryFromUniqueIdentifierResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetComputerHistoryFromUniqueIdentifierResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetComputerHistoryFromUniqueIdentifierResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetComputerHistoryFromUniqueIdentifierResult As GetComputerHistoryFromUniqueIdentifierResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetComputerHistoryFromUniqueIdentifierResult As GetComputerHistoryFromUniqueIdentifierResult)
            MyBase.New
            Me.GetComputerHistoryFromUniqueIdentifierResult = GetComputerHistoryFromUniqueIdentifierResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetCustomFileListingRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetCustomFileListing", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetCustomFileListingRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetCustomFileListingRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetCustomFileListingRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetCustomFileListingResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetCustomFileListingResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetCustomFileListingResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetCustomFileListingResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetCustomFileListingResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetCustomFileListingResult As CustomFileListingStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetCustomFileListingResult As CustomFileListingStructure)
            MyBase.New
            Me.GetCustomFileListingResult = GetCustomFileListingResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetDatabaseFilesNoFileContentRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetDatabaseFilesNoFileContent", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetDatabaseFilesNoFileContentRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetDatabaseFilesNoFileContentRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetDatabaseFilesNoFileContentRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public DatabaseType As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal DatabaseType As Integer)
            MyBase.New
            Me.Token = Token
            Me.DatabaseType = DatabaseType
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetDatabaseFilesNoFileContentResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetDatabaseFilesNoFileContentResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetDatabaseFilesNoFileContentResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetDatabaseFilesNoFileContentResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetDatabaseFilesNoFileContentResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetDatabaseFilesNoFileContentResult As DatabaseFileResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetDatabaseFilesNoFileContentResult As DatabaseFileResult)
            MyBase.New
            Me.GetDatabaseFilesNoFileContentResult = GetDatabaseFilesNoFileContentResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetDatabaseFilesWithFileContentRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetDatabaseFilesWithFileContent", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetDatabaseFilesWithFileContentRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetDatabaseFilesWithFileContentRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetDatabaseFilesWithFileContentRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public NorleTraAnywhereID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal NorleTraAnywhereID As Integer)
            MyBase.New
            Me.Token = Token
            Me.NorleTraAnywhereID = NorleTraAnywhereID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetDatabaseFilesWithFileContentResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetDatabaseFilesWithFileContentResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetDatabaseFilesWithFileContentResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetDatabaseFilesWithFileContentResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetDatabaseFilesWithFileContentResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetDatabaseFilesWithFileContentResult As DatabaseFileResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetDatabaseFilesWithFileContentResult As DatabaseFileResult)
            MyBase.New
            Me.GetDatabaseFilesWithFileContentResult = GetDatabaseFilesWithFileContentResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetDatabaseReportsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetDatabaseReports", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetDatabaseReportsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetDatabaseReportsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetDatabaseReportsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public NorleTraAnywhereID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal NorleTraAnywhereID As Integer)
            MyBase.New
            Me.Token = Token
            Me.NorleTraAnywhereID = NorleTraAnywhereID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetDatabaseReportsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetDatabaseReportsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetDatabaseReportsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetDatabaseReportsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetDatabaseReportsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetDatabaseReportsResult As GetDatabaseReportResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetDatabaseReportsResult As GetDatabaseReportResult)
            MyBase.New
            Me.GetDatabaseReportsResult = GetDatabaseReportsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetDatabaseRulesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetDatabaseRules", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetDatabaseRulesRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetDatabaseRulesRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetDatabaseRulesRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public NorleTraAnywhereID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal NorleTraAnywhereID As Integer)
            MyBase.New
            Me.Token = Token
            Me.NorleTraAnywhereID = NorleTraAnywhereID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetDatabaseRulesResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetDatabaseRulesResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetDatabaseRulesResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetDatabaseRulesResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetDatabaseRulesResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetDatabaseRulesResult As GetInitialSystemRulesResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetDatabaseRulesResult As GetInitialSystemRulesResult)
            MyBase.New
            Me.GetDatabaseRulesResult = GetDatabaseRulesResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetDatabaseSettingsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetDatabaseSettings", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetDatabaseSettingsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetDatabaseSettingsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetDatabaseSettingsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public DatabaseType As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal DatabaseType As Integer)
            MyBase.New
            Me.Token = Token
            Me.DatabaseType = DatabaseType
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetDatabaseSettingsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetDatabaseSettingsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetDatabaseSettingsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetDatabaseSettingsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetDatabaseSettingsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetDatabaseSettingsResult As DatabaseSettingsResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetDatabaseSettingsResult As DatabaseSettingsResult)
            MyBase.New
            Me.GetDatabaseSettingsResult = GetDatabaseSettingsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetDatabaseSizeReportRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetDatabaseSizeReport", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetDatabaseSizeReportRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetDatabaseSizeReportRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetDatabaseSizeReportRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetDatabaseSizeReportResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetDatabaseSizeReportResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetDatabaseSizeReportResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetDatabaseSizeReportResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetDatabaseSizeReportResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetDatabaseSizeReportResult As GetDatabaseSizeReportResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetDatabaseSizeReportResult As GetDatabaseSizeReportResult)
            MyBase.New
            Me.GetDatabaseSizeReportResult = GetDatabaseSizeReportResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetDatabaseTrendsForMachineRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetDatabaseTrendsForMachine", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetDatabaseTrendsForMachineRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetDatabaseTrendsForMachineRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetDatabaseTrendsForMachineRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public MachineID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal MachineID As Integer)
            MyBase.New
            Me.Token = Token
            Me.MachineID = MachineID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetDatabaseTrendsForMachineResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetDatabaseTrendsForMachineResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetDatabaseTrendsForMachineResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetDatabaseTrendsForMachineResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetDatabaseTrendsForMachineResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetDatabaseTrendsForMachineResult As GetDatabaseTrendsForMachineResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetDatabaseTrendsForMachineResult As GetDatabaseTrendsForMachineResult)
            MyBase.New
            Me.GetDatabaseTrendsForMachineResult = GetDatabaseTrendsForMachineResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetDatabaseTypeBasicDetailsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetDatabaseTypeBasicDetails", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetDatabaseTypeBasicDetailsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetDatabaseTypeBasicDetailsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetDatabaseTypeBasicDetailsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public NorleTraSystemTypeID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal NorleTraSystemTypeID As Integer)
            MyBase.New
            Me.Token = Token
            Me.NorleTraSystemTypeID = NorleTraSystemTypeID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetDatabaseTypeBasicDetailsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetDatabaseTypeBasicDetailsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetDatabaseTypeBasicDetailsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetDatabaseTypeBasicDetailsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetDatabaseTypeBasicDetailsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetDatabaseTypeBasicDetailsResult As GetDatabaseTypeBasicDetailsResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetDatabaseTypeBasicDetailsResult As GetDatabaseTypeBasicDetailsResult)
            MyBase.New
            Me.GetDatabaseTypeBasicDetailsResult = GetDatabaseTypeBasicDetailsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetDatabaseWidgetsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetDatabaseWidgets", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetDatabaseWidgetsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetDatabaseWidgetsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetDatabaseWidgetsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public DatabaseType As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal DatabaseType As Integer)
            MyBase.New
            Me.Token = Token
            Me.DatabaseType = DatabaseType
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetDatabaseWidgetsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetDatabaseWidgetsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetDatabaseWidgetsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetDatabaseWidgetsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetDatabaseWidgetsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetDatabaseWidgetsResult As GetDatabaseWidgetResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetDatabaseWidgetsResult As GetDatabaseWidgetResult)
            MyBase.New
            Me.GetDatabaseWidgetsResult = GetDatabaseWidgetsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetDefaultSystemSettingFileAssociationRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetDefaultSystemSettingFileAssociation", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetDefaultSystemSettingFileAssociationRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetDefaultSystemSettingFileAssociationRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetDefaultSystemSettingFileAssociationRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public DatabaseType As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal DatabaseType As Integer)
            MyBase.New
            Me.Token = Token
            Me.DatabaseType = DatabaseType
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetDefaultSystemSettingFileAssociationResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetDefaultSystemSettingFileAssociationResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetDefaultSystemSettingFileAssociationResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetDefaultSystemSettingFileAssociationResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetDefaultSystemSettingFileAssociationResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetDefaultSystemSettingFileAssociationResult As DefaultSystemSettingFileAssociationResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetDefaultSystemSettingFileAssociationResult As DefaultSystemSettingFileAssociationResult)
            MyBase.New
            Me.GetDefaultSystemSettingFileAssociationResult = GetDefaultSystemSettingFileAssociationResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetDefaultSystemSettingFileAssociationByAnywhereIDRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetDefaultSystemSettingFileAssociationByAnywhereID", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetDefaultSystemSettingFileAssociationByAnywhereIDRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetDefaultSystemSettingFileAssociationByAnywhereIDRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetDefaultSystemSettingFileAssociationByAnywhereIDRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public NorleTraAnywhereID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal NorleTraAnywhereID As Integer)
            MyBase.New
            Me.Token = Token
            Me.NorleTraAnywhereID = NorleTraAnywhereID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetDefaultSystemSettingFileAssociationByAnywhereIDResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetDefaultSystemSettingFileAssociationByAnywhereIDResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetDefaultSystemSettingFileAssociationByAnywhereIDResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetDefaultSystemSettingFileAssociationByAnywhereIDResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetDefaultSystemSettingFileAssociationByAnywhereIDResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetDefaultSystemSettingFileAssociationByAnywhereIDResult As DefaultSystemSettingFileAssociationResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetDefaultSystemSettingFileAssociationByAnywhereIDResult As DefaultSystemSettingFileAssociationResult)
            MyBase.New
            Me.GetDefaultSystemSettingFileAssociationByAnywhereIDResult = GetDefaultSystemSettingFileAssociationByAnywhereIDResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetDocumentDirectoryListRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetDocumentDirectoryList", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetDocumentDirectoryListRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetDocumentDirectoryListRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetDocumentDirectoryListRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetDocumentDirectoryListResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetDocumentDirectoryListResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetDocumentDirectoryListResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetDocumentDirectoryListResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetDocumentDirectoryListResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetDocumentDirectoryListResult As DocumentDirectory()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetDocumentDirectoryListResult As DocumentDirectory())
            MyBase.New
            Me.GetDocumentDirectoryListResult = GetDocumentDirectoryListResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetExtendedAnywhereDetailsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetExtendedAnywhereDetails", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetExtendedAnywhereDetailsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetExtendedAnywhereDetailsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetExtendedAnywhereDetailsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public AnywhereID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal AnywhereID As Integer)
            MyBase.New
            Me.Token = Token
            Me.AnywhereID = AnywhereID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetExtendedAnywhereDetailsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetExtendedAnywhereDetailsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetExtendedAnywhereDetailsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetExtendedAnywhereDetailsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetExtendedAnywhereDetailsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetExtendedAnywhereDetailsResult As GetExtendedAnywhereDetailsResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetExtendedAnywhereDetailsResult As GetExtendedAnywhereDetailsResult)
            MyBase.New
            Me.GetExtendedAnywhereDetailsResult = GetExtendedAnywhereDetailsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetExtendedTokensLastObtainedRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetExtendedTokensLastObtained", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetExtendedTokensLastObtainedRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetExtendedTokensLastObtainedRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetExtendedTokensLastObtainedRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetExtendedTokensLastObtainedResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetExtendedTokensLastObtainedResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetExtendedTokensLastObtainedResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetExtendedTokensLastObtainedResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetExtendedTokensLastObtainedResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetExtendedTokensLastObtainedResult As NorleTraTokenLastObtainedExtendedResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetExtendedTokensLastObtainedResult As NorleTraTokenLastObtainedExtendedResult)
            MyBase.New
            Me.GetExtendedTokensLastObtainedResult = GetExtendedTokensLastObtainedResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetExtendedVersionInformationRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetExtendedVersionInformation", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetExtendedVersionInformationRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetExtendedVersionInformationRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetExtendedVersionInformationRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public VersionID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal VersionID As Integer)
            MyBase.New
            Me.Token = Token
            Me.VersionID = VersionID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetExtendedVersionInformationResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetExtendedVersionInformationResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetExtendedVersionInformationResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetExtendedVersionInformationResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetExtendedVersionInformationResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetExtendedVersionInformationResult As ExtendedVersionResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetExtendedVersionInformationResult As ExtendedVersionResult)
            MyBase.New
            Me.GetExtendedVersionInformationResult = GetExtendedVersionInformationResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetExtendedVersionInformationByVersionStringRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetExtendedVersionInformationByVersionString", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetExtendedVersionInformationByVersionStringRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetExtendedVersionInformationByVersionStringRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetExtendedVersionInformationByVersionStringResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetExtendedVersionInformationByVersionStringResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetExtendedVersionInformationByVersionStringResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetExtendedVersionInformationByVersionStringResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetExtendedVersionInformationByVersionStringResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetExtendedVersionInformationByVersionStringResult As ExtendedVersionResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetExtendedVersionInformationByVersionStringResult As ExtendedVersionResult)
            MyBase.New
            Me.GetExtendedVersionInformationByVersionStringResult = GetExtendedVersionInformationByVersionStringResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetFailedDownloadsByDateRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFailedDownloadsByDate", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetFailedDownloadsByDateRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetFailedDownloadsByDateRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetFailedDownloadsByDateResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFailedDownloadsByDateResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetFailedDownloadsByDateResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetFailedDownloadsByDateResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetFailedDownloadsByDateResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetFailedDownloadsByDateResult As FailedDownloadStructureResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFailedDownloadsByDateResult As FailedDownloadStructureResult)
            MyBase.New
            Me.GetFailedDownloadsByDateResult = GetFailedDownloadsByDateResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetFieldEngineersRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFieldEngineers", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetFieldEngineersRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetFieldEngineersRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetFieldEngineersRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetFieldEngineersResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFieldEngineersResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetFieldEngineersResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetFieldEngineersResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetFieldEngineersResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetFieldEngineersResult As GetFieldEngineersResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFieldEngineersResult As GetFieldEngineersResult)
            MyBase.New
            Me.GetFieldEngineersResult = GetFieldEngineersResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetFileContentRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFileContent", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetFileContentRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetFileContentRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetFileContentResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFileContentResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetFileContentResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetFileContentResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetFileContentResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetFileContentResult As Byte()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFileContentResult As Byte())
            MyBase.New
            Me.GetFileContentResult = GetFileContentResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetFileContentWithLoggingRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFileContentWithLogging", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetFileContentWithLoggingRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetFileContentWithLoggingRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetFileContentWithLoggingResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFileContentWithLoggingResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetFileContentWithLoggingResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetFileContentWithLoggingResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetFileContentWithLoggingResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetFileContentWithLoggingResult As GetFileContentWithLoggingResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFileContentWithLoggingResult As GetFileContentWithLoggingResult)
            MyBase.New
            Me.GetFileContentWithLoggingResult = GetFileContentWithLoggingResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetFileExclusionsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFileExclusions", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetFileExclusionsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetFileExclusionsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetFileExclusionsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public ApplicationID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal ApplicationID As Integer)
            MyBase.New
            Me.Token = Token
            Me.ApplicationID = ApplicationID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetFileExclusionsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFileExclusionsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetFileExclusionsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetFileExclusionsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetFileExclusionsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetFileExclusionsResult As FileExclusionResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFileExclusionsResult As FileExclusionResult)
            MyBase.New
            Me.GetFileExclusionsResult = GetFileExclusionsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetFileSizeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFileSize", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetFileSizeRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetFileSizeRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetFileSizeRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public FileName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FileName As String)
            MyBase.New
            Me.FileName = FileName
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetFileSizeResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFileSizeResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetFileSizeResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetFileSizeResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetFileSizeResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public GetFileSizeResult As Long
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFileSizeResult As Long)
            MyBase.New
            Me.GetFileSizeResult = GetFileSizeResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetFilesDeletedFromDataStoresRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFilesDeletedFromDataStores", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetFilesDeletedFromDataStoresRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetFilesDeletedFromDataStoresRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetFilesDeletedFromDataStoresRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetFilesDeletedFromDataStoresResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFilesDeletedFromDataStoresResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetFilesDeletedFromDataStoresResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetFilesDeletedFromDataStoresResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetFilesDeletedFromDataStoresResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetFilesDeletedFromDataStoresResult As FilesDeletedFromDataStoresResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFilesDeletedFromDataStoresResult As FilesDeletedFromDataStoresResult)
            MyBase.New
            Me.GetFilesDeletedFromDataStoresResult = GetFilesDeletedFromDataStoresResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetFilesListingRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFilesListing", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetFilesListingRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetFilesListingRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetFilesListingRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetFilesListingResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFilesListingResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetFilesListingResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetFilesListingResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetFilesListingResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetFilesListingResult As GetFileListingResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFilesListingResult As GetFileListingResult)
            MyBase.New
            Me.GetFilesListingResult = GetFilesListingResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetGen4DeliveryBatchesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetGen4DeliveryBatches", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetGen4DeliveryBatchesRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetGen4DeliveryBatchesRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetGen4DeliveryBatchesRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetGen4DeliveryBatchesResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetGen4DeliveryBatchesResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetGen4DeliveryBatchesResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetGen4DeliveryBatchesResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetGen4DeliveryBatchesResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetGen4DeliveryBatchesResult As GetGen4DeliveryBatchesResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetGen4DeliveryBatchesResult As GetGen4DeliveryBatchesResult)
            MyBase.New
            Me.GetGen4DeliveryBatchesResult = GetGen4DeliveryBatchesResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetGen4MachinesForBatchRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetGen4MachinesForBatch", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetGen4MachinesForBatchRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetGen4MachinesForBatchRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetGen4MachinesForBatchRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public BatchID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal BatchID As Integer)
            MyBase.New
            Me.Token = Token
            Me.BatchID = BatchID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetGen4MachinesForBatchResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetGen4MachinesForBatchResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetGen4MachinesForBatchResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetGen4MachinesForBatchResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetGen4MachinesForBatchResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetGen4MachinesForBatchResult As GetGen4MachinesForBatchResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetGen4MachinesForBatchResult As GetGen4MachinesForBatchResult)
            MyBase.New
            Me.GetGen4MachinesForBatchResult = GetGen4MachinesForBatchResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetInitialDBSRecordsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetInitialDBSRecords", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetInitialDBSRecordsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetInitialDBSRecordsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetInitialDBSRecordsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public DatabaseType As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal DatabaseType As Integer)
            MyBase.New
            Me.Token = Token
            Me.DatabaseType = DatabaseType
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetInitialDBSRecordsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetInitialDBSRecordsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetInitialDBSRecordsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetInitialDBSRecordsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetInitialDBSRecordsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetInitialDBSRecordsResult As GetInitialDBSRecordResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetInitialDBSRecordsResult As GetInitialDBSRecordResult)
            MyBase.New
            Me.GetInitialDBSRecordsResult = GetInitialDBSRecordsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetInitialFileBadgesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetInitialFileBadges", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetInitialFileBadgesRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetInitialFileBadgesRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetInitialFileBadgesRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public DatabaseType As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal DatabaseType As Integer)
            MyBase.New
            Me.Token = Token
            Me.DatabaseType = DatabaseType
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetInitialFileBadgesResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetInitialFileBadgesResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetInitialFileBadgesResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetInitialFileBadgesResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetInitialFileBadgesResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetInitialFileBadgesResult As GetInitialFileBadgeResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetInitialFileBadgesResult As GetInitialFileBadgeResult)
            MyBase.New
            Me.GetInitialFileBadgesResult = GetInitialFileBadgesResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetInitialLicenceInformationRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetInitialLicenceInformation", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetInitialLicenceInformationRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetInitialLicenceInformationRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetInitialLicenceInformationRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public NorleTraAnywhereID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal NorleTraAnywhereID As Integer)
            MyBase.New
            Me.Token = Token
            Me.NorleTraAnywhereID = NorleTraAnywhereID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetInitialLicenceInformationResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetInitialLicenceInformationResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetInitialLicenceInformationResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetInitialLicenceInformationResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetInitialLicenceInformationResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetInitialLicenceInformationResult As GetInitialLicenceInformationResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetInitialLicenceInformationResult As GetInitialLicenceInformationResult)
            MyBase.New
            Me.GetInitialLicenceInformationResult = GetInitialLicenceInformationResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetInitialPupilRecordsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetInitialPupilRecords", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetInitialPupilRecordsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetInitialPupilRecordsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetInitialPupilRecordsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public DatabaseType As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal DatabaseType As Integer)
            MyBase.New
            Me.Token = Token
            Me.DatabaseType = DatabaseType
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetInitialPupilRecordsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetInitialPupilRecordsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetInitialPupilRecordsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetInitialPupilRecordsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetInitialPupilRecordsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetInitialPupilRecordsResult As GetInitialPupilRecordResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetInitialPupilRecordsResult As GetInitialPupilRecordResult)
            MyBase.New
            Me.GetInitialPupilRecordsResult = GetInitialPupilRecordsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetInitialSystemRulesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetInitialSystemRules", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetInitialSystemRulesRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetInitialSystemRulesRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetInitialSystemRulesRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public DatabaseType As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal DatabaseType As Integer)
            MyBase.New
            Me.Token = Token
            Me.DatabaseType = DatabaseType
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetInitialSystemRulesResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetInitialSystemRulesResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetInitialSystemRulesResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetInitialSystemRulesResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetInitialSystemRulesResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetInitialSystemRulesResult As GetInitialSystemRulesResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetInitialSystemRulesResult As GetInitialSystemRulesResult)
            MyBase.New
            Me.GetInitialSystemRulesResult = GetInitialSystemRulesResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetLatestSchemaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetLatestSchema", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetLatestSchemaRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetLatestSchemaRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetLatestSchemaRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetLatestSchemaResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetLatestSchemaResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetLatestSchemaResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetLatestSchemaResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetLatestSchemaResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetLatestSchemaResult As SchemaResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetLatestSchemaResult As SchemaResult)
            MyBase.New
            Me.GetLatestSchemaResult = GetLatestSchemaResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetLatestSettingsForNorleTraAnywhereClientRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetLatestSettingsForNorleTraAnywhereClient", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetLatestSettingsForNorleTraAnywhereClientRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetLatestSettingsForNorleTraAnywhereClientRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetLatestSettingsForNorleTraAnywhereClientRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public NorletraAnywhereID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal NorletraAnywhereID As Integer)
            MyBase.New
            Me.Token = Token
            Me.NorletraAnywhereID = NorletraAnywhereID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetLatestSettingsForNorleTraAnywhereClientResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetLatestSettingsForNorleTraAnywhereClientResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetLatestSettingsForNorleTraAnywhereClientResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetLatestSettingsForNorleTraAnywhereClientResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetLatestSettingsForNorleTraAnywhereClientResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetLatestSettingsForNorleTraAnywhereClientResult As DatabaseSettingsResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetLatestSettingsForNorleTraAnywhereClientResult As DatabaseSettingsResult)
            MyBase.New
            Me.GetLatestSettingsForNorleTraAnywhereClientResult = GetLatestSettingsForNorleTraAnywhereClientResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetLicenceHistoryRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetLicenceHistory", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetLicenceHistoryRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetLicenceHistoryRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetLicenceHistoryRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public NorleTraAnywhereID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal NorleTraAnywhereID As Integer)
            MyBase.New
            Me.Token = Token
            Me.NorleTraAnywhereID = NorleTraAnywhereID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetLicenceHistoryResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetLicenceHistoryResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetLicenceHistoryResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetLicenceHistoryResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetLicenceHistoryResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetLicenceHistoryResult As GetLicenceHistoryResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetLicenceHistoryResult As GetLicenceHistoryResult)
            MyBase.New
            Me.GetLicenceHistoryResult = GetLicenceHistoryResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetLogInfoFromApplicationRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetLogInfoFromApplication", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetLogInfoFromApplicationRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetLogInfoFromApplicationRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetLogInfoFromApplicationRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public ApplicationID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal ApplicationID As Integer)
            MyBase.New
            Me.Token = Token
            Me.ApplicationID = ApplicationID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetLogInfoFromApplicationResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetLogInfoFromApplicationResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetLogInfoFromApplicationResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetLogInfoFromApplicationResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetLogInfoFromApplicationResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetLogInfoFromApplicationResult As GetLogInfoFromApplicationResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetLogInfoFromApplicationResult As GetLogInfoFromApplicationResult)
            MyBase.New
            Me.GetLogInfoFromApplicationResult = GetLogInfoFromApplicationResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetLogLookupInfoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetLogLookupInfo", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetLogLookupInfoRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetLogLookupInfoRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetLogLookupInfoRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetLogLookupInfoResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetLogLookupInfoResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetLogLookupInfoResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetLogLookupInfoResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetLogLookupInfoResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetLogLookupInfoResult As LogLookupResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetLogLookupInfoResult As LogLookupResult)
            MyBase.New
            Me.GetLogLookupInfoResult = GetLogLookupInfoResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetLogsFromApplicationRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetLogsFromApplication", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetLogsFromApplicationRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetLogsFromApplicationRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetLogsFromApplicationRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public ApplicationID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal ApplicationID As Integer)
            MyBase.New
            Me.Token = Token
            Me.ApplicationID = ApplicationID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetLogsFromApplicationResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetLogsFromApplicationResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetLogsFromApplicationResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetLogsFromApplicationResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetLogsFromApplicationResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetLogsFromApplicationResult As GetLogsFromApplicationResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetLogsFromApplicationResult As GetLogsFromApplicationResult)
            MyBase.New
            Me.GetLogsFromApplicationResult = GetLogsFromApplicationResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetMISUsageDashboardRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetMISUsageDashboard", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetMISUsageDashboardRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetMISUsageDashboardRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetMISUsageDashboardRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetMISUsageDashboardResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetMISUsageDashboardResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetMISUsageDashboardResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetMISUsageDashboardResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetMISUsageDashboardResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetMISUsageDashboardResult As MISUsedResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetMISUsageDashboardResult As MISUsedResult)
            MyBase.New
            Me.GetMISUsageDashboardResult = GetMISUsageDashboardResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetMachineByMachineIDRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetMachineByMachineID", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetMachineByMachineIDRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetMachineByMachineIDRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetMachineByMachineIDRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public MachineID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal MachineID As Integer)
            MyBase.New
            Me.Token = Token
            Me.MachineID = MachineID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetMachineByMachineIDResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetMachineByMachineIDResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetMachineByMachineIDResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetMachineByMachineIDResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetMachineByMachineIDResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetMachineByMachineIDResult As GetMachineByMachineIDResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetMachineByMachineIDResult As GetMachineByMachineIDResult)
            MyBase.New
            Me.GetMachineByMachineIDResult = GetMachineByMachineIDResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetMachineChangeHistoryRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetMachineChangeHistory", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetMachineChangeHistoryRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetMachineChangeHistoryRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetMachineChangeHistoryRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public MachineID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal MachineID As Integer)
            MyBase.New
            Me.Token = Token
            Me.MachineID = MachineID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetMachineChangeHistoryResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetMachineChangeHistoryResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetMachineChangeHistoryResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetMachineChangeHistoryResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetMachineChangeHistoryResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetMachineChangeHistoryResult As GetMachineChangeHistoryResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetMachineChangeHistoryResult As GetMachineChangeHistoryResult)
            MyBase.New
            Me.GetMachineChangeHistoryResult = GetMachineChangeHistoryResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetMachineDecommissionReasonsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetMachineDecommissionReasons", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetMachineDecommissionReasonsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetMachineDecommissionReasonsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetMachineDecommissionReasonsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetMachineDecommissionReasonsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetMachineDecommissionReasonsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetMachineDecommissionReasonsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetMachineDecommissionReasonsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetMachineDecommissionReasonsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetMachineDecommissionReasonsResult As GetMachineDecomissionReasonsResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetMachineDecommissionReasonsResult As GetMachineDecomissionReasonsResult)
            MyBase.New
            Me.GetMachineDecommissionReasonsResult = GetMachineDecommissionReasonsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetMachinesByNorleTraIDRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetMachinesByNorleTraID", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetMachinesByNorleTraIDRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetMachinesByNorleTraIDRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetMachinesByNorleTraIDRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public NorleTraAnywhereID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal NorleTraAnywhereID As Integer)
            MyBase.New
            Me.Token = Token
            Me.NorleTraAnywhereID = NorleTraAnywhereID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetMachinesByNorleTraIDResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetMachinesByNorleTraIDResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetMachinesByNorleTraIDResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetMachinesByNorleTraIDResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetMachinesByNorleTraIDResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetMachinesByNorleTraIDResult As GetMachinesByNorletraIDResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetMachinesByNorleTraIDResult As GetMachinesByNorletraIDResult)
            MyBase.New
            Me.GetMachinesByNorleTraIDResult = GetMachinesByNorleTraIDResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetNorleTraAnywhereGridLayoutRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetNorleTraAnywhereGridLayout", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetNorleTraAnywhereGridLayoutRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetNorleTraAnywhereGridLayoutRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetNorleTraAnywhereGridLayoutRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetNorleTraAnywhereGridLayoutResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetNorleTraAnywhereGridLayoutResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetNorleTraAnywhereGridLayoutResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetNorleTraAnywhereGridLayoutResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetNorleTraAnywhereGridLayoutResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetNorleTraAnywhereGridLayoutResult As GetGridLayoutResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetNorleTraAnywhereGridLayoutResult As GetGridLayoutResult)
            MyBase.New
            Me.GetNorleTraAnywhereGridLayoutResult = GetNorleTraAnywhereGridLayoutResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetNorleTraMachinesResultRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetNorleTraMachinesResult", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetNorleTraMachinesResultRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetNorleTraMachinesResultRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetNorleTraMachinesResultRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetNorleTraMachinesResultResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetNorleTraMachinesResultResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetNorleTraMachinesResultResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetNorleTraMachinesResultResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetNorleTraMachinesResultResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetNorleTraMachinesResultResult As NorleTraMachinesResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetNorleTraMachinesResultResult As NorleTraMachinesResult)
            MyBase.New
            Me.GetNorleTraMachinesResultResult = GetNorleTraMachinesResultResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetNorleTraUserFromAdminAuthTokenRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetNorleTraUserFromAdminAuthToken", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetNorleTraUserFromAdminAuthTokenRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetNorleTraUserFromAdminAuthTokenRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetNorleTraUserFromAdminAuthTokenRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetNorleTraUserFromAdminAuthTokenResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetNorleTraUserFromAdminAuthTokenResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetNorleTraUserFromAdminAuthTokenResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetNorleTraUserFromAdminAuthTokenResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetNorleTraUserFromAdminAuthTokenResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetNorleTraUserFromAdminAuthTokenResult As GetNorleTraUserFromAdminAuthTokenResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetNorleTraUserFromAdminAuthTokenResult As GetNorleTraUserFromAdminAuthTokenResult)
            MyBase.New
            Me.GetNorleTraUserFromAdminAuthTokenResult = GetNorleTraUserFromAdminAuthTokenResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetNorletraLicenceDashboardRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetNorletraLicenceDashboard", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetNorletraLicenceDashboardRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetNorletraLicenceDashboardRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetNorletraLicenceDashboardRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetNorletraLicenceDashboardResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetNorletraLicenceDashboardResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetNorletraLicenceDashboardResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetNorletraLicenceDashboardResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetNorletraLicenceDashboardResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetNorletraLicenceDashboardResult As GetNorletraLicenceDashboardResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetNorletraLicenceDashboardResult As GetNorletraLicenceDashboardResult)
            MyBase.New
            Me.GetNorletraLicenceDashboardResult = GetNorletraLicenceDashboardResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetOrganisationsFromZendeskRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetOrganisationsFromZendesk", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetOrganisationsFromZendeskRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetOrganisationsFromZendeskRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetOrganisationsFromZendeskRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetOrganisationsFromZendeskResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetOrganisationsFromZendeskResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetOrganisationsFromZendeskResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetOrganisationsFromZendeskResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetOrganisationsFromZendeskResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetOrganisationsFromZendeskResult As GetOrganisationsFromZendeskResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetOrganisationsFromZendeskResult As GetOrganisationsFromZendeskResult)
            MyBase.New
            Me.GetOrganisationsFromZendeskResult = GetOrganisationsFromZendeskResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetReleaseScheduleDetailsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetReleaseScheduleDetails", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetReleaseScheduleDetailsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetReleaseScheduleDetailsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetReleaseScheduleDetailsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetReleaseScheduleDetailsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetReleaseScheduleDetailsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetReleaseScheduleDetailsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetReleaseScheduleDetailsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetReleaseScheduleDetailsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetReleaseScheduleDetailsResult As ReleaseScheduleDetailResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetReleaseScheduleDetailsResult As ReleaseScheduleDetailResult)
            MyBase.New
            Me.GetReleaseScheduleDetailsResult = GetReleaseScheduleDetailsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetReleaseScheduleDetailsForReleasePhaseRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetReleaseScheduleDetailsForReleasePhase", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetReleaseScheduleDetailsForReleasePhaseRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetReleaseScheduleDetailsForReleasePhaseRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetReleaseScheduleDetailsForReleasePhaseResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetReleaseScheduleDetailsForReleasePhaseResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetReleaseScheduleDetailsForReleasePhaseResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetReleaseScheduleDetailsForReleasePhaseResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetReleaseScheduleDetailsForReleasePhaseResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetReleaseScheduleDetailsForReleasePhaseResult As ReleaseScheduleDetailResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetReleaseScheduleDetailsForReleasePhaseResult As ReleaseScheduleDetailResult)
            MyBase.New
            Me.GetReleaseScheduleDetailsForReleasePhaseResult = GetReleaseScheduleDetailsForReleasePhaseResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetReleaseScheduleForAnywhereIDRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetReleaseScheduleForAnywhereID", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetReleaseScheduleForAnywhereIDRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetReleaseScheduleForAnywhereIDRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetReleaseScheduleForAnywhereIDRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public AnywhereID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal AnywhereID As Integer)
            MyBase.New
            Me.Token = Token
            Me.AnywhereID = AnywhereID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetReleaseScheduleForAnywhereIDResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetReleaseScheduleForAnywhereIDResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetReleaseScheduleForAnywhereIDResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetReleaseScheduleForAnywhereIDResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetReleaseScheduleForAnywhereIDResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetReleaseScheduleForAnywhereIDResult As GetReleaseScheduleForAnywhereIDResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetReleaseScheduleForAnywhereIDResult As GetReleaseScheduleForAnywhereIDResult)
            MyBase.New
            Me.GetReleaseScheduleForAnywhereIDResult = GetReleaseScheduleForAnywhereIDResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetReportGridLayoutRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetReportGridLayout", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetReportGridLayoutRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetReportGridLayoutRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetReportGridLayoutRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public ReportType As ReportTypes
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal ReportType As ReportTypes)
            MyBase.New
            Me.Token = Token
            Me.ReportType = ReportType
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetReportGridLayoutResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetReportGridLayoutResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetReportGridLayoutResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetReportGridLayoutResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetReportGridLayoutResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetReportGridLayoutResult As ReportGridLayoutResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetReportGridLayoutResult As ReportGridLayoutResult)
            MyBase.New
            Me.GetReportGridLayoutResult = GetReportGridLayoutResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetReportLayoutRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetReportLayout", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetReportLayoutRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetReportLayoutRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetReportLayoutRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public ReportTimeTableID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal ReportTimeTableID As Integer)
            MyBase.New
            Me.Token = Token
            Me.ReportTimeTableID = ReportTimeTableID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetReportLayoutResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetReportLayoutResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetReportLayoutResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetReportLayoutResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetReportLayoutResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetReportLayoutResult As GetReportLayoutResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetReportLayoutResult As GetReportLayoutResult)
            MyBase.New
            Me.GetReportLayoutResult = GetReportLayoutResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetReportLayoutIDRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetReportLayoutID", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetReportLayoutIDRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetReportLayoutIDRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetReportLayoutIDRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public ReportID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal ReportID As Integer)
            MyBase.New
            Me.Token = Token
            Me.ReportID = ReportID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetReportLayoutIDResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetReportLayoutIDResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetReportLayoutIDResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetReportLayoutIDResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetReportLayoutIDResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetReportLayoutIDResult As GetReportLayoutIDResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetReportLayoutIDResult As GetReportLayoutIDResult)
            MyBase.New
            Me.GetReportLayoutIDResult = GetReportLayoutIDResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetReportLayoutsFromTypeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetReportLayoutsFromType", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetReportLayoutsFromTypeRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetReportLayoutsFromTypeRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetReportLayoutsFromTypeRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public ReportType As ReportTypes
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal ReportType As ReportTypes)
            MyBase.New
            Me.Token = Token
            Me.ReportType = ReportType
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetReportLayoutsFromTypeResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetReportLayoutsFromTypeResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetReportLayoutsFromTypeResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetReportLayoutsFromTypeResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetReportLayoutsFromTypeResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetReportLayoutsFromTypeResult As GetReportLayoutsFromTypeResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetReportLayoutsFromTypeResult As GetReportLayoutsFromTypeResult)
            MyBase.New
            Me.GetReportLayoutsFromTypeResult = GetReportLayoutsFromTypeResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetReportScheduleRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetReportSchedule", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetReportScheduleRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetReportScheduleRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetReportScheduleRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public ReportScheduleID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal ReportScheduleID As Integer)
            MyBase.New
            Me.Token = Token
            Me.ReportScheduleID = ReportScheduleID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetReportScheduleResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetReportScheduleResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetReportScheduleResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetReportScheduleResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetReportScheduleResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetReportScheduleResult As ReportScheduleInformationResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetReportScheduleResult As ReportScheduleInformationResult)
            MyBase.New
            Me.GetReportScheduleResult = GetReportScheduleResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetReportSchedulesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetReportSchedules", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetReportSchedulesRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetReportSchedulesRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetReportSchedulesRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public LayoutID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal LayoutID As Integer)
            MyBase.New
            Me.Token = Token
            Me.LayoutID = LayoutID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetReportSchedulesResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetReportSchedulesResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetReportSchedulesResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetReportSchedulesResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetReportSchedulesResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetReportSchedulesResult As GetReportSchedulesResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetReportSchedulesResult As GetReportSchedulesResult)
            MyBase.New
            Me.GetReportSchedulesResult = GetReportSchedulesResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetSQLQueriesRunHistoryRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetSQLQueriesRunHistory", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetSQLQueriesRunHistoryRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetSQLQueriesRunHistoryRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetSQLQueriesRunHistoryRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public NorleTraAnywhereID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal NorleTraAnywhereID As Integer)
            MyBase.New
            Me.Token = Token
            Me.NorleTraAnywhereID = NorleTraAnywhereID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetSQLQueriesRunHistoryResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetSQLQueriesRunHistoryResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetSQLQueriesRunHistoryResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetSQLQueriesRunHistoryResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetSQLQueriesRunHistoryResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetSQLQueriesRunHistoryResult As GetSQLQueriesRunHistoryResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetSQLQueriesRunHistoryResult As GetSQLQueriesRunHistoryResult)
            MyBase.New
            Me.GetSQLQueriesRunHistoryResult = GetSQLQueriesRunHistoryResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetSQLQueriesToRunForAnywhereIDRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetSQLQueriesToRunForAnywhereID", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetSQLQueriesToRunForAnywhereIDRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetSQLQueriesToRunForAnywhereIDRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetSQLQueriesToRunForAnywhereIDRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public NorleTraAnywhereID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal NorleTraAnywhereID As Integer)
            MyBase.New
            Me.Token = Token
            Me.NorleTraAnywhereID = NorleTraAnywhereID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetSQLQueriesToRunForAnywhereIDResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetSQLQueriesToRunForAnywhereIDResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetSQLQueriesToRunForAnywhereIDResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetSQLQueriesToRunForAnywhereIDResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetSQLQueriesToRunForAnywhereIDResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetSQLQueriesToRunForAnywhereIDResult As GetSQLQueriesToRunResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetSQLQueriesToRunForAnywhereIDResult As GetSQLQueriesToRunResult)
            MyBase.New
            Me.GetSQLQueriesToRunForAnywhereIDResult = GetSQLQueriesToRunForAnywhereIDResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetSQLQueriesToRunForMachineIDRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetSQLQueriesToRunForMachineID", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetSQLQueriesToRunForMachineIDRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetSQLQueriesToRunForMachineIDRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetSQLQueriesToRunForMachineIDRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public MachineID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal MachineID As Integer)
            MyBase.New
            Me.Token = Token
            Me.MachineID = MachineID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetSQLQueriesToRunForMachineIDResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetSQLQueriesToRunForMachineIDResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetSQLQueriesToRunForMachineIDResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetSQLQueriesToRunForMachineIDResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetSQLQueriesToRunForMachineIDResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetSQLQueriesToRunForMachineIDResult As GetSQLQueriesToRunResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetSQLQueriesToRunForMachineIDResult As GetSQLQueriesToRunResult)
            MyBase.New
            Me.GetSQLQueriesToRunForMachineIDResult = GetSQLQueriesToRunForMachineIDResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetSchemaUpdateHistoryOverviewRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetSchemaUpdateHistoryOverview", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetSchemaUpdateHistoryOverviewRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetSchemaUpdateHistoryOverviewRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetSchemaUpdateHistoryOverviewResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetSchemaUpdateHistoryOverviewResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetSchemaUpdateHistoryOverviewResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetSchemaUpdateHistoryOverviewResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetSchemaUpdateHistoryOverviewResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetSchemaUpdateHistoryOverviewResult As SchemaUpdateHistoryOverviewResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetSchemaUpdateHistoryOverviewResult As SchemaUpdateHistoryOverviewResult)
            MyBase.New
            Me.GetSchemaUpdateHistoryOverviewResult = GetSchemaUpdateHistoryOverviewResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetSettingsFromV4TroubleshooterRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetSettingsFromV4Troubleshooter", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetSettingsFromV4TroubleshooterRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetSettingsFromV4TroubleshooterRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetSettingsFromV4TroubleshooterRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public AnywhereID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal AnywhereID As Integer)
            MyBase.New
            Me.Token = Token
            Me.AnywhereID = AnywhereID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetSettingsFromV4TroubleshooterResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetSettingsFromV4TroubleshooterResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetSettingsFromV4TroubleshooterResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetSettingsFromV4TroubleshooterResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetSettingsFromV4TroubleshooterResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetSettingsFromV4TroubleshooterResult As GetSettingFromTroubleshooterInputResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetSettingsFromV4TroubleshooterResult As GetSettingFromTroubleshooterInputResult)
            MyBase.New
            Me.GetSettingsFromV4TroubleshooterResult = GetSettingsFromV4TroubleshooterResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetSingleLogInfoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetSingleLogInfo", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetSingleLogInfoRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetSingleLogInfoRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetSingleLogInfoRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public LogID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal LogID As Integer)
            MyBase.New
            Me.Token = Token
            Me.LogID = LogID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetSingleLogInfoResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetSingleLogInfoResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetSingleLogInfoResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetSingleLogInfoResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetSingleLogInfoResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetSingleLogInfoResult As GetSingleLogInfoResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetSingleLogInfoResult As GetSingleLogInfoResult)
            MyBase.New
            Me.GetSingleLogInfoResult = GetSingleLogInfoResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetSystemFilesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetSystemFiles", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetSystemFilesRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetSystemFilesRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetSystemFilesRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public SystemType As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal SystemType As Integer)
            MyBase.New
            Me.Token = Token
            Me.SystemType = SystemType
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetSystemFilesResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetSystemFilesResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetSystemFilesResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetSystemFilesResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetSystemFilesResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetSystemFilesResult As GetSystemFilesResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetSystemFilesResult As GetSystemFilesResult)
            MyBase.New
            Me.GetSystemFilesResult = GetSystemFilesResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetSystemReportsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetSystemReports", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetSystemReportsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetSystemReportsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetSystemReportsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public SystemType As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal SystemType As Integer)
            MyBase.New
            Me.Token = Token
            Me.SystemType = SystemType
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetSystemReportsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetSystemReportsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetSystemReportsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetSystemReportsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetSystemReportsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetSystemReportsResult As GetSystemReportsResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetSystemReportsResult As GetSystemReportsResult)
            MyBase.New
            Me.GetSystemReportsResult = GetSystemReportsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetSystemSettingsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetSystemSettings", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetSystemSettingsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetSystemSettingsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetSystemSettingsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public SystemType As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal SystemType As Integer)
            MyBase.New
            Me.Token = Token
            Me.SystemType = SystemType
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetSystemSettingsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetSystemSettingsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetSystemSettingsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetSystemSettingsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetSystemSettingsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetSystemSettingsResult As GetSystemSettingResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetSystemSettingsResult As GetSystemSettingResult)
            MyBase.New
            Me.GetSystemSettingsResult = GetSystemSettingsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetTokenHistoryRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetTokenHistory", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetTokenHistoryRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetTokenHistoryRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetTokenHistoryRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public NorleTraAnywhereID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal NorleTraAnywhereID As Integer)
            MyBase.New
            Me.Token = Token
            Me.NorleTraAnywhereID = NorleTraAnywhereID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetTokenHistoryResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetTokenHistoryResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetTokenHistoryResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetTokenHistoryResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetTokenHistoryResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetTokenHistoryResult As AnywhereTokenHistoryResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetTokenHistoryResult As AnywhereTokenHistoryResult)
            MyBase.New
            Me.GetTokenHistoryResult = GetTokenHistoryResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetUpdaterCalendarDataRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetUpdaterCalendarData", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetUpdaterCalendarDataRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetUpdaterCalendarDataRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetUpdaterCalendarDataRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetUpdaterCalendarDataResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetUpdaterCalendarDataResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetUpdaterCalendarDataResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetUpdaterCalendarDataResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetUpdaterCalendarDataResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetUpdaterCalendarDataResult As UpdaterCalendarResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetUpdaterCalendarDataResult As UpdaterCalendarResult)
            MyBase.New
            Me.GetUpdaterCalendarDataResult = GetUpdaterCalendarDataResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetVersionInfoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetVersionInfo", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetVersionInfoRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetVersionInfoRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetVersionInfoRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public VersionID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal VersionID As Integer)
            MyBase.New
            Me.Token = Token
            Me.VersionID = VersionID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetVersionInfoResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetVersionInfoResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As GetVersionInfoResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetVersionInfoResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class GetVersionInfoResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetVersionInfoResult As VersionInfoResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetVersionInfoResult As VersionInfoResult)
            MyBase.New
            Me.GetVersionInfoResult = GetVersionInfoResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class HistoricalDownloadsPerAnywhereIDRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="HistoricalDownloadsPerAnywhereID", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As HistoricalDownloadsPerAnywhereIDRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As HistoricalDownloadsPerAnywhereIDRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class HistoricalDownloadsPerAnywhereIDResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="HistoricalDownloadsPerAnywhereIDResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As HistoricalDownloadsPerAnywhereIDResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As HistoricalDownloadsPerAnywhereIDResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class HistoricalDownloadsPerAnywhereIDResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public HistoricalDownloadsPerAnywhereIDResult As DownloadStatisticsStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal HistoricalDownloadsPerAnywhereIDResult As DownloadStatisticsStructure)
            MyBase.New
            Me.HistoricalDownloadsPerAnywhereIDResult = HistoricalDownloadsPerAnywhereIDResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class LicencesVsNumberOfUnitsReportRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="LicencesVsNumberOfUnitsReport", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As LicencesVsNumberOfUnitsReportRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As LicencesVsNumberOfUnitsReportRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class LicencesVsNumberOfUnitsReportRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class LicencesVsNumberOfUnitsReportResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="LicencesVsNumberOfUnitsReportResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As LicencesVsNumberOfUnitsReportResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As LicencesVsNumberOfUnitsReportResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class LicencesVsNumberOfUnitsReportResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public LicencesVsNumberOfUnitsReportResult As GetAnywhereMachinesVsLicencesResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LicencesVsNumberOfUnitsReportResult As GetAnywhereMachinesVsLicencesResult)
            MyBase.New
            Me.LicencesVsNumberOfUnitsReportResult = LicencesVsNumberOfUnitsReportResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class ListAllApplicationBasicDetailsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ListAllApplicationBasicDetails", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As ListAllApplicationBasicDetailsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As ListAllApplicationBasicDetailsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class ListAllApplicationBasicDetailsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class ListAllApplicationBasicDetailsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ListAllApplicationBasicDetailsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As ListAllApplicationBasicDetailsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As ListAllApplicationBasicDetailsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class ListAllApplicationBasicDetailsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public ListAllApplicationBasicDetailsResult As ShortApplicationStructure()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ListAllApplicationBasicDetailsResult As ShortApplicationStructure())
            MyBase.New
            Me.ListAllApplicationBasicDetailsResult = ListAllApplicationBasicDetailsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class ListAllApplicationsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ListAllApplications", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As ListAllApplicationsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As ListAllApplicationsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class ListAllApplicationsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class ListAllApplicationsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ListAllApplicationsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As ListAllApplicationsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As ListAllApplicationsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class ListAllApplicationsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public ListAllApplicationsResult As ApplicationStructure()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ListAllApplicationsResult As ApplicationStructure())
            MyBase.New
            Me.ListAllApplicationsResult = ListAllApplicationsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class MachineTypeCountsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="MachineTypeCounts", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As MachineTypeCountsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As MachineTypeCountsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class MachineTypeCountsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class MachineTypeCountsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="MachineTypeCountsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As MachineTypeCountsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As MachineTypeCountsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class MachineTypeCountsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public MachineTypeCountsResult As NorleTraMachineTypeCountsResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal MachineTypeCountsResult As NorleTraMachineTypeCountsResult)
            MyBase.New
            Me.MachineTypeCountsResult = MachineTypeCountsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class NorleTraTokensLastAccessedCountsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="NorleTraTokensLastAccessedCounts", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As NorleTraTokensLastAccessedCountsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As NorleTraTokensLastAccessedCountsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class NorleTraTokensLastAccessedCountsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class NorleTraTokensLastAccessedCountsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="NorleTraTokensLastAccessedCountsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As NorleTraTokensLastAccessedCountsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As NorleTraTokensLastAccessedCountsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class NorleTraTokensLastAccessedCountsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public NorleTraTokensLastAccessedCountsResult As NorleTraTokenLastObtainedResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal NorleTraTokensLastAccessedCountsResult As NorleTraTokenLastObtainedResult)
            MyBase.New
            Me.NorleTraTokensLastAccessedCountsResult = NorleTraTokensLastAccessedCountsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class NorleTraVersionCountsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="NorleTraVersionCounts", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As NorleTraVersionCountsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As NorleTraVersionCountsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class NorleTraVersionCountsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class NorleTraVersionCountsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="NorleTraVersionCountsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As NorleTraVersionCountsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As NorleTraVersionCountsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class NorleTraVersionCountsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public NorleTraVersionCountsResult As NorleTraVersionCountsResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal NorleTraVersionCountsResult As NorleTraVersionCountsResult)
            MyBase.New
            Me.NorleTraVersionCountsResult = NorleTraVersionCountsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class ObtainTokenRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ObtainToken", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As ObtainTokenRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As ObtainTokenRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class ObtainTokenRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Username As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Password As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Domain As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public LoginType As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Username As String, ByVal Password As String, ByVal Domain As String, ByVal LoginType As String)
            MyBase.New
            Me.Username = Username
            Me.Password = Password
            Me.Domain = Domain
            Me.LoginType = LoginType
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class ObtainTokenResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ObtainTokenResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As ObtainTokenResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As ObtainTokenResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class ObtainTokenResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public ObtainTokenResult As ObtainTokenStructureResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ObtainTokenResult As ObtainTokenStructureResult)
            MyBase.New
            Me.ObtainTokenResult = ObtainTokenResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class OutstandingUpdatesForApplicationRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="OutstandingUpdatesForApplication", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As OutstandingUpdatesForApplicationRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As OutstandingUpdatesForApplicationRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class OutstandingUpdatesForApplicationRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public ApplicationID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal ApplicationID As Integer)
            MyBase.New
            Me.Token = Token
            Me.ApplicationID = ApplicationID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class OutstandingUpdatesForApplicationResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="OutstandingUpdatesForApplicationResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As OutstandingUpdatesForApplicationResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As OutstandingUpdatesForApplicationResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class OutstandingUpdatesForApplicationResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public OutstandingUpdatesForApplicationResult As ApplicationOutstandingUpdateStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal OutstandingUpdatesForApplicationResult As ApplicationOutstandingUpdateStructure)
            MyBase.New
            Me.OutstandingUpdatesForApplicationResult = OutstandingUpdatesForApplicationResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class PerformMachineSearchRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="PerformMachineSearch", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As PerformMachineSearchRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As PerformMachineSearchRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class PerformMachineSearchResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="PerformMachineSearchResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As PerformMachineSearchResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As PerformMachineSearchResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class PerformMachineSearchResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public PerformMachineSearchResult As PerformMachineSearchResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal PerformMachineSearchResult As PerformMachineSearchResult)
            MyBase.New
            Me.PerformMachineSearchResult = PerformMachineSearchResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class PutApplicationFileRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="PutApplicationFile", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As PutApplicationFileRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As PutApplicationFileRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class PutApplicationFileResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="PutApplicationFileResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As PutApplicationFileResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As PutApplicationFileResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class PutApplicationFileResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public PutApplicationFileResult As PutApplicationFileStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal PutApplicationFileResult As PutApplicationFileStructure)
            MyBase.New
            Me.PutApplicationFileResult = PutApplicationFileResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class PutFileRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="PutFile", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As PutFileRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As PutFileRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class PutFileResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="PutFileResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As PutFileResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As PutFileResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class PutFileResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public PutFileResult As PutFileResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal PutFileResult As PutFileResult)
            MyBase.New
            Me.PutFileResult = PutFileResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class ReleaseScheduleReloadCheckerRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ReleaseScheduleReloadChecker", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As ReleaseScheduleReloadCheckerRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As ReleaseScheduleReloadCheckerRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class ReleaseScheduleReloadCheckerRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class ReleaseScheduleReloadCheckerResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ReleaseScheduleReloadCheckerResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As ReleaseScheduleReloadCheckerResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As ReleaseScheduleReloadCheckerResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class ReleaseScheduleReloadCheckerResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public ReleaseScheduleReloadCheckerResult As ReleaseScheduleDetailResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ReleaseScheduleReloadCheckerResult As ReleaseScheduleDetailResult)
            MyBase.New
            Me.ReleaseScheduleReloadCheckerResult = ReleaseScheduleReloadCheckerResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class RemoveNorleTraSystemTypeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="RemoveNorleTraSystemType", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As RemoveNorleTraSystemTypeRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As RemoveNorleTraSystemTypeRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class RemoveNorleTraSystemTypeRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public NorleTraSystemTypeID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal NorleTraSystemTypeID As Integer)
            MyBase.New
            Me.Token = Token
            Me.NorleTraSystemTypeID = NorleTraSystemTypeID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class RemoveNorleTraSystemTypeResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="RemoveNorleTraSystemTypeResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As RemoveNorleTraSystemTypeResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As RemoveNorleTraSystemTypeResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class RemoveNorleTraSystemTypeResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public RemoveNorleTraSystemTypeResult As RemoveNorleTraSystemTypeResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal RemoveNorleTraSystemTypeResult As RemoveNorleTraSystemTypeResult)
            MyBase.New
            Me.RemoveNorleTraSystemTypeResult = RemoveNorleTraSystemTypeResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class ResetMyPasswordRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ResetMyPassword", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As ResetMyPasswordRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As ResetMyPasswordRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class ResetMyPasswordRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Username As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Password As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Domain As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public LoginType As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public NewPassword As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Username As String, ByVal Password As String, ByVal Domain As String, ByVal LoginType As String, ByVal NewPassword As String)
            MyBase.New
            Me.Username = Username
            Me.Password = Password
            Me.Domain = Domain
            Me.LoginType = LoginType
            Me.NewPassword = NewPassword
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class ResetMyPasswordResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ResetMyPasswordResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As ResetMyPasswordResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As ResetMyPasswordResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class ResetMyPasswordResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public ResetMyPasswordResult As ResetMyPasswordResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ResetMyPasswordResult As ResetMyPasswordResult)
            MyBase.New
            Me.ResetMyPasswordResult = ResetMyPasswordResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SaveAnywhereClientsCustomSQLQueryRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SaveAnywhereClientsCustomSQLQuery", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SaveAnywhereClientsCustomSQLQueryRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SaveAnywhereClientsCustomSQLQueryRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SaveAnywhereClientsCustomSQLQueryResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SaveAnywhereClientsCustomSQLQueryResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SaveAnywhereClientsCustomSQLQueryResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SaveAnywhereClientsCustomSQLQueryResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class SaveAnywhereClientsCustomSQLQueryResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public SaveAnywhereClientsCustomSQLQueryResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaveAnywhereClientsCustomSQLQueryResult As Boolean)
            MyBase.New
            Me.SaveAnywhereClientsCustomSQLQueryResult = SaveAnywhereClientsCustomSQLQueryResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SaveAnywhereEditableDetailsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SaveAnywhereEditableDetails", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SaveAnywhereEditableDetailsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SaveAnywhereEditableDetailsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SaveAnywhereEditableDetailsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SaveAnywhereEditableDetailsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SaveAnywhereEditableDetailsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SaveAnywhereEditableDetailsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class SaveAnywhereEditableDetailsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public SaveAnywhereEditableDetailsResult As SaveAnywhereEditableDetailsResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaveAnywhereEditableDetailsResult As SaveAnywhereEditableDetailsResult)
            MyBase.New
            Me.SaveAnywhereEditableDetailsResult = SaveAnywhereEditableDetailsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SaveDecommissionReasonsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SaveDecommissionReasons", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SaveDecommissionReasonsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SaveDecommissionReasonsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SaveDecommissionReasonsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SaveDecommissionReasonsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SaveDecommissionReasonsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SaveDecommissionReasonsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class SaveDecommissionReasonsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public SaveDecommissionReasonsResult As SaveDecommissionReasonsResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaveDecommissionReasonsResult As SaveDecommissionReasonsResult)
            MyBase.New
            Me.SaveDecommissionReasonsResult = SaveDecommissionReasonsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SaveDocumentRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SaveDocument", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SaveDocumentRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SaveDocumentRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SaveDocumentResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SaveDocumentResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SaveDocumentResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SaveDocumentResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class SaveDocumentResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public SaveDocumentResult As Document
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaveDocumentResult As Document)
            MyBase.New
            Me.SaveDocumentResult = SaveDocumentResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SaveDocumentDirectoryRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SaveDocumentDirectory", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SaveDocumentDirectoryRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SaveDocumentDirectoryRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SaveDocumentDirectoryResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SaveDocumentDirectoryResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SaveDocumentDirectoryResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SaveDocumentDirectoryResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class SaveDocumentDirectoryResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public SaveDocumentDirectoryResult As DocumentDirectory
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaveDocumentDirectoryResult As DocumentDirectory)
            MyBase.New
            Me.SaveDocumentDirectoryResult = SaveDocumentDirectoryResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SaveGen4MachinesForBatchRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SaveGen4MachinesForBatch", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SaveGen4MachinesForBatchRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SaveGen4MachinesForBatchRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SaveGen4MachinesForBatchResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SaveGen4MachinesForBatchResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SaveGen4MachinesForBatchResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SaveGen4MachinesForBatchResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class SaveGen4MachinesForBatchResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public SaveGen4MachinesForBatchResult As AddNewGen4DeliveryBatchResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaveGen4MachinesForBatchResult As AddNewGen4DeliveryBatchResult)
            MyBase.New
            Me.SaveGen4MachinesForBatchResult = SaveGen4MachinesForBatchResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SaveItemsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SaveItems", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SaveItemsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SaveItemsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SaveItemsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SaveItemsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SaveItemsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SaveItemsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class SaveItemsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public SaveItemsResult As SaveItemsResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaveItemsResult As SaveItemsResult)
            MyBase.New
            Me.SaveItemsResult = SaveItemsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SaveLocationsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SaveLocations", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SaveLocationsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SaveLocationsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SaveLocationsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SaveLocationsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SaveLocationsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SaveLocationsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class SaveLocationsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public SaveLocationsResult As SaveLocationsResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaveLocationsResult As SaveLocationsResult)
            MyBase.New
            Me.SaveLocationsResult = SaveLocationsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SaveNorleTraAnywhereGridLayoutRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SaveNorleTraAnywhereGridLayout", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SaveNorleTraAnywhereGridLayoutRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SaveNorleTraAnywhereGridLayoutRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SaveNorleTraAnywhereGridLayoutResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SaveNorleTraAnywhereGridLayoutResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SaveNorleTraAnywhereGridLayoutResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SaveNorleTraAnywhereGridLayoutResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class SaveNorleTraAnywhereGridLayoutResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public SaveNorleTraAnywhereGridLayoutResult As SaveGridLayoutResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaveNorleTraAnywhereGridLayoutResult As SaveGridLayoutResult)
            MyBase.New
            Me.SaveNorleTraAnywhereGridLayoutResult = SaveNorleTraAnywhereGridLayoutResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SaveNorleTraSystemTypeDetailsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SaveNorleTraSystemTypeDetails", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SaveNorleTraSystemTypeDetailsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SaveNorleTraSystemTypeDetailsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SaveNorleTraSystemTypeDetailsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SaveNorleTraSystemTypeDetailsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SaveNorleTraSystemTypeDetailsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SaveNorleTraSystemTypeDetailsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class SaveNorleTraSystemTypeDetailsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public SaveNorleTraSystemTypeDetailsResult As SaveNorleTraSystemTypeDetailsResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaveNorleTraSystemTypeDetailsResult As SaveNorleTraSystemTypeDetailsResult)
            MyBase.New
            Me.SaveNorleTraSystemTypeDetailsResult = SaveNorleTraSystemTypeDetailsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SaveReportGridLayoutRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SaveReportGridLayout", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SaveReportGridLayoutRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SaveReportGridLayoutRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SaveReportGridLayoutResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SaveReportGridLayoutResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SaveReportGridLayoutResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SaveReportGridLayoutResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class SaveReportGridLayoutResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public SaveReportGridLayoutResult As ReportGridLayoutResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaveReportGridLayoutResult As ReportGridLayoutResult)
            MyBase.New
            Me.SaveReportGridLayoutResult = SaveReportGridLayoutResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SaveReportLayoutRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SaveReportLayout", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SaveReportLayoutRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SaveReportLayoutRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SaveReportLayoutResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SaveReportLayoutResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SaveReportLayoutResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SaveReportLayoutResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class SaveReportLayoutResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public SaveReportLayoutResult As SaveReportLayoutResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaveReportLayoutResult As SaveReportLayoutResult)
            MyBase.New
            Me.SaveReportLayoutResult = SaveReportLayoutResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SaveSQLQueriesToRunRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SaveSQLQueriesToRun", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SaveSQLQueriesToRunRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SaveSQLQueriesToRunRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SaveSQLQueriesToRunResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SaveSQLQueriesToRunResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SaveSQLQueriesToRunResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SaveSQLQueriesToRunResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class SaveSQLQueriesToRunResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public SaveSQLQueriesToRunResult As SaveSQLQueriesToRunResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaveSQLQueriesToRunResult As SaveSQLQueriesToRunResult)
            MyBase.New
            Me.SaveSQLQueriesToRunResult = SaveSQLQueriesToRunResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SchemaDownloadsPerAnywhereIDRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SchemaDownloadsPerAnywhereID", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SchemaDownloadsPerAnywhereIDRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SchemaDownloadsPerAnywhereIDRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class SchemaDownloadsPerAnywhereIDRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public AnywhereID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal AnywhereID As Integer)
            MyBase.New
            Me.Token = Token
            Me.AnywhereID = AnywhereID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SchemaDownloadsPerAnywhereIDResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SchemaDownloadsPerAnywhereIDResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SchemaDownloadsPerAnywhereIDResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SchemaDownloadsPerAnywhereIDResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class SchemaDownloadsPerAnywhereIDResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public SchemaDownloadsPerAnywhereIDResult As SchemaDownloadsPerAnywhereIDResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SchemaDownloadsPerAnywhereIDResult As SchemaDownloadsPerAnywhereIDResult)
            MyBase.New
            Me.SchemaDownloadsPerAnywhereIDResult = SchemaDownloadsPerAnywhereIDResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SendEmailToFieldEngineerRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SendEmailToFieldEngineer", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SendEmailToFieldEngineerRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SendEmailToFieldEngineerRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SendEmailToFieldEngineerResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SendEmailToFieldEngineerResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SendEmailToFieldEngineerResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SendEmailToFieldEngineerResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class SendEmailToFieldEngineerResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public SendEmailToFieldEngineerResult As SendEmailToFieldEngineerResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SendEmailToFieldEngineerResult As SendEmailToFieldEngineerResult)
            MyBase.New
            Me.SendEmailToFieldEngineerResult = SendEmailToFieldEngineerResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SetFailedFileContentWithLoggingRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SetFailedFileContentWithLogging", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SetFailedFileContentWithLoggingRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SetFailedFileContentWithLoggingRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SetFailedFileContentWithLoggingResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SetFailedFileContentWithLoggingResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SetFailedFileContentWithLoggingResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SetFailedFileContentWithLoggingResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class SetFailedFileContentWithLoggingResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public SetFailedFileContentWithLoggingResult As SetFileContentWithLoggingResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SetFailedFileContentWithLoggingResult As SetFileContentWithLoggingResult)
            MyBase.New
            Me.SetFailedFileContentWithLoggingResult = SetFailedFileContentWithLoggingResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SetFileExclusionsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SetFileExclusions", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SetFileExclusionsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SetFileExclusionsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SetFileExclusionsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SetFileExclusionsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SetFileExclusionsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SetFileExclusionsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class SetFileExclusionsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public SetFileExclusionsResult As FileExclusionPutResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SetFileExclusionsResult As FileExclusionPutResult)
            MyBase.New
            Me.SetFileExclusionsResult = SetFileExclusionsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SoftwareUpdaterConsoleGroupMembershipRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SoftwareUpdaterConsoleGroupMembership", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SoftwareUpdaterConsoleGroupMembershipRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SoftwareUpdaterConsoleGroupMembershipRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class SoftwareUpdaterConsoleGroupMembershipRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Username As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Password As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Domain As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal Username As String, ByVal Password As String, ByVal Domain As String)
            MyBase.New
            Me.Token = Token
            Me.Username = Username
            Me.Password = Password
            Me.Domain = Domain
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SoftwareUpdaterConsoleGroupMembershipResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SoftwareUpdaterConsoleGroupMembershipResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SoftwareUpdaterConsoleGroupMembershipResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SoftwareUpdaterConsoleGroupMembershipResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class SoftwareUpdaterConsoleGroupMembershipResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public SoftwareUpdaterConsoleGroupMembershipResult As SoftwareUpdaterConsoleGroupMembershipResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SoftwareUpdaterConsoleGroupMembershipResult As SoftwareUpdaterConsoleGroupMembershipResult)
            MyBase.New
            Me.SoftwareUpdaterConsoleGroupMembershipResult = SoftwareUpdaterConsoleGroupMembershipResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SuggestNewComputerNameRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SuggestNewComputerName", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SuggestNewComputerNameRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SuggestNewComputerNameRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SuggestNewComputerNameResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SuggestNewComputerNameResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SuggestNewComputerNameResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SuggestNewComputerNameResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class SuggestNewComputerNameResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public SuggestNewComputerNameResult As SuggestNewComputerNameStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SuggestNewComputerNameResult As SuggestNewComputerNameStructure)
            MyBase.New
            Me.SuggestNewComputerNameResult = SuggestNewComputerNameResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SyncLogInfoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SyncLogInfo", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SyncLogInfoRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SyncLogInfoRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SyncLogInfoResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SyncLogInfoResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SyncLogInfoResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SyncLogInfoResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class SyncLogInfoResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public SyncLogInfoResult As SyncLogInfoResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SyncLogInfoResult As SyncLogInfoResult)
            MyBase.New
            Me.SyncLogInfoResult = SyncLogInfoResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SyncNorleTraAnywhereClientsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SyncNorleTraAnywhereClients", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SyncNorleTraAnywhereClientsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SyncNorleTraAnywhereClientsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class SyncNorleTraAnywhereClientsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SyncNorleTraAnywhereClientsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SyncNorleTraAnywhereClientsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As SyncNorleTraAnywhereClientsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As SyncNorleTraAnywhereClientsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class SyncNorleTraAnywhereClientsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public SyncNorleTraAnywhereClientsResult As AnywhereClients()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SyncNorleTraAnywhereClientsResult As AnywhereClients())
            MyBase.New
            Me.SyncNorleTraAnywhereClientsResult = SyncNorleTraAnywhereClientsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class UpdateApplicationsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateApplications", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As UpdateApplicationsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As UpdateApplicationsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class UpdateApplicationsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateApplicationsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As UpdateApplicationsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As UpdateApplicationsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class UpdateApplicationsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public UpdateApplicationsResult As ApplicationResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal UpdateApplicationsResult As ApplicationResult)
            MyBase.New
            Me.UpdateApplicationsResult = UpdateApplicationsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class UpdateDatabaseSettingsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateDatabaseSettings", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As UpdateDatabaseSettingsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As UpdateDatabaseSettingsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class UpdateDatabaseSettingsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateDatabaseSettingsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As UpdateDatabaseSettingsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As UpdateDatabaseSettingsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class UpdateDatabaseSettingsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public UpdateDatabaseSettingsResult As UpdateDatabaseSettingsResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal UpdateDatabaseSettingsResult As UpdateDatabaseSettingsResult)
            MyBase.New
            Me.UpdateDatabaseSettingsResult = UpdateDatabaseSettingsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class UpdateDatabaseWidgetsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateDatabaseWidgets", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As UpdateDatabaseWidgetsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As UpdateDatabaseWidgetsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class UpdateDatabaseWidgetsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateDatabaseWidgetsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As UpdateDatabaseWidgetsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As UpdateDatabaseWidgetsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class UpdateDatabaseWidgetsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public UpdateDatabaseWidgetsResult As UpdateDatabaseWidgetResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal UpdateDatabaseWidgetsResult As UpdateDatabaseWidgetResult)
            MyBase.New
            Me.UpdateDatabaseWidgetsResult = UpdateDatabaseWidgetsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class UpdateExtendedVersionInformationRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateExtendedVersionInformation", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As UpdateExtendedVersionInformationRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As UpdateExtendedVersionInformationRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class UpdateExtendedVersionInformationResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateExtendedVersionInformationResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As UpdateExtendedVersionInformationResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As UpdateExtendedVersionInformationResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class UpdateExtendedVersionInformationResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public UpdateExtendedVersionInformationResult As UpdateExtendedVersionResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal UpdateExtendedVersionInformationResult As UpdateExtendedVersionResult)
            MyBase.New
            Me.UpdateExtendedVersionInformationResult = UpdateExtendedVersionInformationResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class UpdateLogInfoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateLogInfo", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As UpdateLogInfoRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As UpdateLogInfoRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class UpdateLogInfoResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateLogInfoResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As UpdateLogInfoResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As UpdateLogInfoResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class UpdateLogInfoResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public UpdateLogInfoResult As UpdateLogResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal UpdateLogInfoResult As UpdateLogResult)
            MyBase.New
            Me.UpdateLogInfoResult = UpdateLogInfoResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class UpdateReleaseSchedulesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateReleaseSchedules", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As UpdateReleaseSchedulesRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As UpdateReleaseSchedulesRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class UpdateReleaseSchedulesResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateReleaseSchedulesResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As UpdateReleaseSchedulesResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As UpdateReleaseSchedulesResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class UpdateReleaseSchedulesResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public UpdateReleaseSchedulesResult As UpdateReleaseSchedulesResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal UpdateReleaseSchedulesResult As UpdateReleaseSchedulesResult)
            MyBase.New
            Me.UpdateReleaseSchedulesResult = UpdateReleaseSchedulesResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class UpdateReportScheduleRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateReportSchedule", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As UpdateReportScheduleRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As UpdateReportScheduleRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class UpdateReportScheduleResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateReportScheduleResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As UpdateReportScheduleResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As UpdateReportScheduleResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class UpdateReportScheduleResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public UpdateReportScheduleResult As SaveReportScheduleResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal UpdateReportScheduleResult As SaveReportScheduleResult)
            MyBase.New
            Me.UpdateReportScheduleResult = UpdateReportScheduleResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class UpdateSettingFromTroubleshooterRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateSettingFromTroubleshooter", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As UpdateSettingFromTroubleshooterRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As UpdateSettingFromTroubleshooterRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class UpdateSettingFromTroubleshooterResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateSettingFromTroubleshooterResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As UpdateSettingFromTroubleshooterResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As UpdateSettingFromTroubleshooterResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class UpdateSettingFromTroubleshooterResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public UpdateSettingFromTroubleshooterResult As UpdateSettingFromTroubleshooterResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal UpdateSettingFromTroubleshooterResult As UpdateSettingFromTroubleshooterResult)
            MyBase.New
            Me.UpdateSettingFromTroubleshooterResult = UpdateSettingFromTroubleshooterResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class UpdateSettingsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateSettings", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As UpdateSettingsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As UpdateSettingsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class UpdateSettingsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateSettingsResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As UpdateSettingsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As UpdateSettingsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class UpdateSettingsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public UpdateSettingsResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal UpdateSettingsResult As Boolean)
            MyBase.New
            Me.UpdateSettingsResult = UpdateSettingsResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class UploadFileChunkRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UploadFileChunk", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As UploadFileChunkRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As UploadFileChunkRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class UploadFileChunkRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public FileRequest As UploadFileChunkReq
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FileRequest As UploadFileChunkReq)
            MyBase.New
            Me.FileRequest = FileRequest
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class UploadFileChunkResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UploadFileChunkResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As UploadFileChunkResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As UploadFileChunkResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class UploadFileChunkResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public UploadFileChunkResult As UploadFileResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal UploadFileChunkResult As UploadFileResult)
            MyBase.New
            Me.UploadFileChunkResult = UploadFileChunkResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class UserLastLoginReportRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UserLastLoginReport", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As UserLastLoginReportRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As UserLastLoginReportRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class UserLastLoginReportRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class UserLastLoginReportResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UserLastLoginReportResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As UserLastLoginReportResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As UserLastLoginReportResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class UserLastLoginReportResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public UserLastLoginReportResult As UserLastLoginReportResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal UserLastLoginReportResult As UserLastLoginReportResult)
            MyBase.New
            Me.UserLastLoginReportResult = UserLastLoginReportResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class V3ToV4ConvertorExecutionRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="V3ToV4ConvertorExecution", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As V3ToV4ConvertorExecutionRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As V3ToV4ConvertorExecutionRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class V3ToV4ConvertorExecutionResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="V3ToV4ConvertorExecutionResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As V3ToV4ConvertorExecutionResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As V3ToV4ConvertorExecutionResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class V3ToV4ConvertorExecutionResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public V3ToV4ConvertorExecutionResult As V3ToV4ConvertorExecutionResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal V3ToV4ConvertorExecutionResult As V3ToV4ConvertorExecutionResult)
            MyBase.New
            Me.V3ToV4ConvertorExecutionResult = V3ToV4ConvertorExecutionResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class V3ToV4DownloadOverviewRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="V3ToV4DownloadOverview", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As V3ToV4DownloadOverviewRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As V3ToV4DownloadOverviewRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class V3ToV4DownloadOverviewRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class V3ToV4DownloadOverviewResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="V3ToV4DownloadOverviewResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As V3ToV4DownloadOverviewResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As V3ToV4DownloadOverviewResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class V3ToV4DownloadOverviewResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public V3ToV4DownloadOverviewResult As V3ToV4DownloadOverviewResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal V3ToV4DownloadOverviewResult As V3ToV4DownloadOverviewResult)
            MyBase.New
            Me.V3ToV4DownloadOverviewResult = V3ToV4DownloadOverviewResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class V3ToV4PreparationRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="V3ToV4Preparation", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As V3ToV4PreparationRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As V3ToV4PreparationRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class V3ToV4PreparationResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="V3ToV4PreparationResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As V3ToV4PreparationResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As V3ToV4PreparationResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class V3ToV4PreparationResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public V3ToV4PreparationResult As V3ToV4PreparationResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal V3ToV4PreparationResult As V3ToV4PreparationResult)
            MyBase.New
            Me.V3ToV4PreparationResult = V3ToV4PreparationResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class V3ToV4PreparationReportRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="V3ToV4PreparationReport", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As V3ToV4PreparationReportRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As V3ToV4PreparationReportRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class V3ToV4PreparationReportRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class V3ToV4PreparationReportResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="V3ToV4PreparationReportResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As V3ToV4PreparationReportResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As V3ToV4PreparationReportResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class V3ToV4PreparationReportResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public V3ToV4PreparationReportResult As V3ToV4PreparationReportResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal V3ToV4PreparationReportResult As V3ToV4PreparationReportResult)
            MyBase.New
            Me.V3ToV4PreparationReportResult = V3ToV4PreparationReportResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class VersionUpdateHistoryRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="VersionUpdateHistory", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As VersionUpdateHistoryRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As VersionUpdateHistoryRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class VersionUpdateHistoryRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public VersionID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal VersionID As Integer)
            MyBase.New
            Me.Token = Token
            Me.VersionID = VersionID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class VersionUpdateHistoryResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="VersionUpdateHistoryResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As VersionUpdateHistoryResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As VersionUpdateHistoryResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class VersionUpdateHistoryResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public VersionUpdateHistoryResult As VersionUpdateHistoryResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal VersionUpdateHistoryResult As VersionUpdateHistoryResult)
            MyBase.New
            Me.VersionUpdateHistoryResult = VersionUpdateHistoryResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ZendeskTicketsCreatedAfterMovedToCurrentPhaseRelease", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure)
            MyBase.New
            Me.Token = Token
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseResult As ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseResult As ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseResult)
            MyBase.New
            Me.ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseResult = ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class getKeyHolderEncryptionKeyRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getKeyHolderEncryptionKey", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As getKeyHolderEncryptionKeyRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As getKeyHolderEncryptionKeyRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class getKeyHolderEncryptionKeyRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Token As TokenStructure
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public NorleTraAnywhereID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Token As TokenStructure, ByVal NorleTraAnywhereID As Integer)
            MyBase.New
            Me.Token = Token
            Me.NorleTraAnywhereID = NorleTraAnywhereID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class getKeyHolderEncryptionKeyResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getKeyHolderEncryptionKeyResponse", [Namespace]:="https://updater.example/", Order:=0)>  _
        Public Body As getKeyHolderEncryptionKeyResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As getKeyHolderEncryptionKeyResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://updater.example/")>  _
    Partial Public Class getKeyHolderEncryptionKeyResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public getKeyHolderEncryptionKeyResult As System.Guid
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getKeyHolderEncryptionKeyResult As System.Guid)
            MyBase.New
            Me.getKeyHolderEncryptionKeyResult = getKeyHolderEncryptionKeyResult
        End Sub
    End Class
    
End Namespace
