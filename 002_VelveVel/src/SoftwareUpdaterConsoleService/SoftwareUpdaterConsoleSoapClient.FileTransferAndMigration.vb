' A partial WCF client proxy for the SoftwareUpdaterConsoleSoap contract, covering invite events,
' file listing, file size, chunked download and upload, backup and preparation reports, and Gen4
' delivery batches. Each operation comes as a pair of members for each calling style. One member
' implements the contract: it takes the wrapped request message and hands it straight to
' ClientBase.Channel. The other is a public overload that takes plain arguments, builds the
' request and its Body, and calls back through the interface so that the first member does the
' sending. Synchronous overloads unwrap retVal.Body and return only the operation's Result, while
' Async overloads return the Task of the whole response. Apart from what ClientBase holds for its
' channel, no state is shared, and no member catches channel exceptions, so faults reach the
' caller unchanged.
Option Strict On
Option Explicit On

Imports System.ServiceModel


Namespace SoftwareUpdaterConsoleService
    
    Partial Public Class SoftwareUpdaterConsoleSoapClient
        Inherits System.ServiceModel.ClientBase(Of VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap)
        Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap
        
        ''' <summary>
        ''' Interface side of the async pair, bound by its Implements clause to the contract's
        ''' EventInvitesGeneratedAsync. It receives a request that is already built, Body included,
        ''' and is the only member in this pair that reaches the channel. EditorBrowsable Advanced
        ''' hides it from default IntelliSense, steering callers to the overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EventInvitesGeneratedAsync(request As VelveVel.SoftwareUpdaterConsoleService.EventInvitesGeneratedRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.EventInvitesGeneratedResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.EventInvitesGeneratedAsync
            ' MyBase.Channel is the proxy ClientBase creates for the contract. Its Task is
            ' returned without being awaited, so completion, faults and timeouts surface on that
            ' Task rather than here.
            Return MyBase.Channel.EventInvitesGeneratedAsync(request)
        End Function
        
        ''' <summary>
        ''' Convenience overload taking Token and AnywhereID. It returns the Task of the full
        ''' EventInvitesGeneratedResponse, so after awaiting, the caller still has to read the
        ''' outcome from Response.Body itself.
        ''' </summary>
        Public Function EventInvitesGeneratedAsync(Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, AnywhereID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.EventInvitesGeneratedResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.EventInvitesGeneratedRequest = New VelveVel.SoftwareUpdaterConsoleService.EventInvitesGeneratedRequest()
            ' Token and AnywhereID travel inside Body, the message part that carries the
            ' operation's parameters. A fresh Body is therefore attached to the new request before
            ' either field is written into it.
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.EventInvitesGeneratedRequestBody()
            inValue.Body.Token = Token
            inValue.Body.AnywhereID = AnywhereID
            ' Calling through the contract interface dispatches to whichever member Implements it,
            ' regardless of that member's name. The same pattern therefore also works for the
            ' renamed implementations further down, such as the GetFilesListing one.
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).EventInvitesGeneratedAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Synchronous interface member for EventInvitesDeleted. It blocks the calling thread until
        ''' the channel returns the response message or throws.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EventInvitesDeleted(request As VelveVel.SoftwareUpdaterConsoleService.EventInvitesDeletedRequest) As VelveVel.SoftwareUpdaterConsoleService.EventInvitesDeletedResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.EventInvitesDeleted
            Return MyBase.Channel.EventInvitesDeleted(request)
        End Function
        
        ''' <summary>
        ''' Builds the same Token plus AnywhereID body as the async form, but waits for the reply
        ''' and returns only Body.EventInvitesDeletedResult. A caller that needs the whole response
        ''' message can call the interface member with its own request.
        ''' </summary>
        Public Function EventInvitesDeleted(Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, AnywhereID As Integer) As VelveVel.SoftwareUpdaterConsoleService.EventInvitesDeletedResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.EventInvitesDeletedRequest = New VelveVel.SoftwareUpdaterConsoleService.EventInvitesDeletedRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.EventInvitesDeletedRequestBody()
            inValue.Body.Token = Token
            inValue.Body.AnywhereID = AnywhereID
            ' A communication or fault exception from the channel leaves this line before retVal
            ' is assigned. No Try block here turns such an error into a result value.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.EventInvitesDeletedResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).EventInvitesDeleted(inValue)
            Return retVal.Body.EventInvitesDeletedResult
        End Function
        
        ''' <summary>
        ''' Async interface member for EventInvitesDeleted. It uses the same request type as the
        ''' synchronous member, so a request built for one form can be sent through the other.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EventInvitesDeletedAsync(request As VelveVel.SoftwareUpdaterConsoleService.EventInvitesDeletedRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.EventInvitesDeletedResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.EventInvitesDeletedAsync
            Return MyBase.Channel.EventInvitesDeletedAsync(request)
        End Function
        
        ''' <summary>
        ''' Fills the request exactly as the synchronous wrapper does but hands back the response
        ''' Task unopened. Awaiting it and reading Body.EventInvitesDeletedResult gives the value
        ''' the synchronous overload returns.
        ''' </summary>
        Public Function EventInvitesDeletedAsync(Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, AnywhereID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.EventInvitesDeletedResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.EventInvitesDeletedRequest = New VelveVel.SoftwareUpdaterConsoleService.EventInvitesDeletedRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.EventInvitesDeletedRequestBody()
            inValue.Body.Token = Token
            inValue.Body.AnywhereID = AnywhereID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).EventInvitesDeletedAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Synchronous interface member for EventInvitesUploaded. It forwards the request message
        ''' to the channel unchanged and returns the response message as received.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EventInvitesUploaded(request As VelveVel.SoftwareUpdaterConsoleService.EventInvitesUploadedRequest) As VelveVel.SoftwareUpdaterConsoleService.EventInvitesUploadedResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.EventInvitesUploaded
            Return MyBase.Channel.EventInvitesUploaded(request)
        End Function
        
        ''' <summary>
        ''' Has the same Token plus AnywhereID shape as the other invite operations; only the
        ''' request, body and result types differ. Keeping these wrappers in step therefore means
        ''' editing each of them separately.
        ''' </summary>
        Public Function EventInvitesUploaded(Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, AnywhereID As Integer) As VelveVel.SoftwareUpdaterConsoleService.EventInvitesUploadedResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.EventInvitesUploadedRequest = New VelveVel.SoftwareUpdaterConsoleService.EventInvitesUploadedRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.EventInvitesUploadedRequestBody()
            inValue.Body.Token = Token
            inValue.Body.AnywhereID = AnywhereID
            ' retVal holds the whole EventInvitesUploadedResponse. Only its Body is read next, and
            ' the returned result is taken from that Body.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.EventInvitesUploadedResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).EventInvitesUploaded(inValue)
            Return retVal.Body.EventInvitesUploadedResult
        End Function
        
        ''' <summary>
        ''' Async interface member for EventInvitesUploaded. Its Task completes when the channel has
        ''' the reply, or faults with the channel's exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EventInvitesUploadedAsync(request As VelveVel.SoftwareUpdaterConsoleService.EventInvitesUploadedRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.EventInvitesUploadedResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.EventInvitesUploadedAsync
            Return MyBase.Channel.EventInvitesUploadedAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response Task rather than the unwrapped result, like every Async wrapper in
        ''' this class.
        ''' </summary>
        Public Function EventInvitesUploadedAsync(Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, AnywhereID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.EventInvitesUploadedResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.EventInvitesUploadedRequest = New VelveVel.SoftwareUpdaterConsoleService.EventInvitesUploadedRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.EventInvitesUploadedRequestBody()
            inValue.Body.Token = Token
            inValue.Body.AnywhereID = AnywhereID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).EventInvitesUploadedAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Implements the contract's GetFilesListing under a longer, prefixed name. The Implements
        ''' clause, not the name, binds it, so the wrapper's interface call still lands here. On the
        ''' class itself, a plain GetFilesListing call resolves only to the Token overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetFilesListing(request As VelveVel.SoftwareUpdaterConsoleService.GetFilesListingRequest) As VelveVel.SoftwareUpdaterConsoleService.GetFilesListingResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetFilesListing
            Return MyBase.Channel.GetFilesListing(request)
        End Function
        
        ''' <summary>
        ''' Sends only the Token. The declared result type is GetFileListingResult, while the
        ''' response member read below is GetFilesListingResult; both spellings are distinct
        ''' generated identifiers and are used exactly as written.
        ''' </summary>
        Public Function GetFilesListing(Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As VelveVel.SoftwareUpdaterConsoleService.GetFileListingResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetFilesListingRequest = New VelveVel.SoftwareUpdaterConsoleService.GetFilesListingRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetFilesListingRequestBody()
            inValue.Body.Token = Token
            ' The cast to the contract reaches the prefixed member above, since this class has no
            ' other member named GetFilesListing that takes a request message.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetFilesListingResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetFilesListing(inValue)
            Return retVal.Body.GetFilesListingResult
        End Function
        
        ''' <summary>
        ''' Prefixed async implementation of GetFilesListing. It is reached the same way, through
        ''' the interface rather than by its own name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetFilesListingAsync(request As VelveVel.SoftwareUpdaterConsoleService.GetFilesListingRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetFilesListingResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetFilesListingAsync
            Return MyBase.Channel.GetFilesListingAsync(request)
        End Function
        
        ''' <summary>
        ''' Token-only async form. The listing is under Body.GetFilesListingResult of the awaited
        ''' response.
        ''' </summary>
        Public Function GetFilesListingAsync(Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetFilesListingResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetFilesListingRequest = New VelveVel.SoftwareUpdaterConsoleService.GetFilesListingRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetFilesListingRequestBody()
            inValue.Body.Token = Token
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetFilesListingAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed interface member for GetFileSize. It takes the full request message, whereas
        ''' the public wrapper takes just FileName.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetFileSize(request As VelveVel.SoftwareUpdaterConsoleService.GetFileSizeRequest) As VelveVel.SoftwareUpdaterConsoleService.GetFileSizeResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetFileSize
            Return MyBase.Channel.GetFileSize(request)
        End Function
        
        ''' <summary>
        ''' Unlike most operations here, this request body holds only FileName and no Token. The
        ''' size comes back as a Long, so values above Integer.MaxValue arrive without truncation.
        ''' </summary>
        Public Function GetFileSize(FileName As String) As Long
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetFileSizeRequest = New VelveVel.SoftwareUpdaterConsoleService.GetFileSizeRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetFileSizeRequestBody()
            inValue.Body.FileName = FileName
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetFileSizeResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetFileSize(inValue)
            ' Returns the Long taken straight from the response Body. A missing file or a server
            ' error shows up either as the value the service chose to send or as an exception from
            ' the channel.
            Return retVal.Body.GetFileSizeResult
        End Function
        
        ''' <summary>
        ''' Prefixed async implementation of GetFileSize. It forwards the request to the channel's
        ''' async method and returns its Task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetFileSizeAsync(request As VelveVel.SoftwareUpdaterConsoleService.GetFileSizeRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetFileSizeResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetFileSizeAsync
            Return MyBase.Channel.GetFileSizeAsync(request)
        End Function
        
        ''' <summary>
        ''' Async counterpart taking only FileName. The Long size is under Body.GetFileSizeResult
        ''' once the Task completes.
        ''' </summary>
        Public Function GetFileSizeAsync(FileName As String) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetFileSizeResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetFileSizeRequest = New VelveVel.SoftwareUpdaterConsoleService.GetFileSizeRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetFileSizeRequestBody()
            inValue.Body.FileName = FileName
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetFileSizeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Interface member for DownloadChunk. It keeps its plain name, and VB tells it apart from
        ''' the four-argument public overload by parameter list alone.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DownloadChunk(request As VelveVel.SoftwareUpdaterConsoleService.DownloadChunkRequest) As VelveVel.SoftwareUpdaterConsoleService.DownloadChunkResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.DownloadChunk
            Return MyBase.Channel.DownloadChunk(request)
        End Function
        
        ''' <summary>
        ''' Requests one slice of a file: FileName and FileDirectory pick the file, and Offset and
        ''' BufferSize pick the range. For example, Offset 2000 with BufferSize 1000 is sent as
        ''' exactly 2000 and 1000. The returned byte array is passed back as is, so its length is
        ''' not compared with BufferSize here.
        ''' </summary>
        Public Function DownloadChunk(FileName As String, FileDirectory As String, Offset As Long, BufferSize As Long) As Byte()
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.DownloadChunkRequest = New VelveVel.SoftwareUpdaterConsoleService.DownloadChunkRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.DownloadChunkRequestBody()
            inValue.Body.FileName = FileName
            inValue.Body.FileDirectory = FileDirectory
            ' Offset and BufferSize are both Long, matching GetFileSize's Long return. Positions
            ' beyond Integer.MaxValue can therefore be sent without conversion.
            inValue.Body.Offset = Offset
            inValue.Body.BufferSize = BufferSize
            ' Like GetFileSize, this request carries no Token; only the four file arguments are
            ' placed in the body before the call.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.DownloadChunkResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).DownloadChunk(inValue)
            Return retVal.Body.DownloadChunkResult
        End Function
        
        ''' <summary>
        ''' Async interface member for DownloadChunk. It forwards the same request type the
        ''' synchronous form uses.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DownloadChunkAsync(request As VelveVel.SoftwareUpdaterConsoleService.DownloadChunkRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.DownloadChunkResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.DownloadChunkAsync
            Return MyBase.Channel.DownloadChunkAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the same four-field body as the synchronous overload. The chunk bytes are in
        ''' Body.DownloadChunkResult of the awaited response.
        ''' </summary>
        Public Function DownloadChunkAsync(FileName As String, FileDirectory As String, Offset As Long, BufferSize As Long) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.DownloadChunkResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.DownloadChunkRequest = New VelveVel.SoftwareUpdaterConsoleService.DownloadChunkRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.DownloadChunkRequestBody()
            inValue.Body.FileName = FileName
            inValue.Body.FileDirectory = FileDirectory
            inValue.Body.Offset = Offset
            inValue.Body.BufferSize = BufferSize
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).DownloadChunkAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed interface member for UploadFileChunk. It is reached only through the contract
        ''' cast in the wrapper below or by a caller holding the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_UploadFileChunk(request As VelveVel.SoftwareUpdaterConsoleService.UploadFileChunkRequest) As VelveVel.SoftwareUpdaterConsoleService.UploadFileChunkResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.UploadFileChunk
            Return MyBase.Channel.UploadFileChunk(request)
        End Function
        
        ''' <summary>
        ''' The whole chunk description travels as one UploadFileChunkReq object placed in the body.
        ''' What a chunk contains is set by that type's fields, not by this wrapper, which adds no
        ''' Token of its own.
        ''' </summary>
        Public Function UploadFileChunk(FileRequest As VelveVel.SoftwareUpdaterConsoleService.UploadFileChunkReq) As VelveVel.SoftwareUpdaterConsoleService.UploadFileResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.UploadFileChunkRequest = New VelveVel.SoftwareUpdaterConsoleService.UploadFileChunkRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.UploadFileChunkRequestBody()
            inValue.Body.FileRequest = FileRequest
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.UploadFileChunkResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).UploadFileChunk(inValue)
            ' Returns the UploadFileResult from the response Body. Any per-chunk status the
            ' service reports is read from that object by the caller.
            Return retVal.Body.UploadFileChunkResult
        End Function
        
        ''' <summary>
        ''' Prefixed async implementation of UploadFileChunk, handing the request to the channel
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_UploadFileChunkAsync(request As VelveVel.SoftwareUpdaterConsoleService.UploadFileChunkRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.UploadFileChunkResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.UploadFileChunkAsync
            Return MyBase.Channel.UploadFileChunkAsync(request)
        End Function
        
        ''' <summary>
        ''' Async form taking the same UploadFileChunkReq. The UploadFileResult is under
        ''' Body.UploadFileChunkResult of the awaited response.
        ''' </summary>
        Public Function UploadFileChunkAsync(FileRequest As VelveVel.SoftwareUpdaterConsoleService.UploadFileChunkReq) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.UploadFileChunkResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.UploadFileChunkRequest = New VelveVel.SoftwareUpdaterConsoleService.UploadFileChunkRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.UploadFileChunkRequestBody()
            inValue.Body.FileRequest = FileRequest
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).UploadFileChunkAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed interface member for DatabaseBackupsReport. It forwards the message request to
        ''' the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_DatabaseBackupsReport(request As VelveVel.SoftwareUpdaterConsoleService.DatabaseBackupsReportRequest) As VelveVel.SoftwareUpdaterConsoleService.DatabaseBackupsReportResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.DatabaseBackupsReport
            Return MyBase.Channel.DatabaseBackupsReport(request)
        End Function
        
        ''' <summary>
        ''' Token-only request. Returns the DatabaseBackupsReportResult taken from the reply's Body.
        ''' </summary>
        Public Function DatabaseBackupsReport(Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As VelveVel.SoftwareUpdaterConsoleService.DatabaseBackupsReportResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.DatabaseBackupsReportRequest = New VelveVel.SoftwareUpdaterConsoleService.DatabaseBackupsReportRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.DatabaseBackupsReportRequestBody()
            inValue.Body.Token = Token
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.DatabaseBackupsReportResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).DatabaseBackupsReport(inValue)
            Return retVal.Body.DatabaseBackupsReportResult
        End Function
        
        ''' <summary>
        ''' Prefixed async implementation of DatabaseBackupsReport.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_DatabaseBackupsReportAsync(request As VelveVel.SoftwareUpdaterConsoleService.DatabaseBackupsReportRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.DatabaseBackupsReportResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.DatabaseBackupsReportAsync
            Return MyBase.Channel.DatabaseBackupsReportAsync(request)
        End Function
        
        ''' <summary>
        ''' Async form of the Token-only report. The report is in Body.DatabaseBackupsReportResult
        ''' after awaiting.
        ''' </summary>
        Public Function DatabaseBackupsReportAsync(Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.DatabaseBackupsReportResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.DatabaseBackupsReportRequest = New VelveVel.SoftwareUpdaterConsoleService.DatabaseBackupsReportRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.DatabaseBackupsReportRequestBody()
            inValue.Body.Token = Token
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).DatabaseBackupsReportAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed interface member for V3ToV4DownloadOverview, bound to the contract by
        ''' Implements rather than by name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_V3ToV4DownloadOverview(request As VelveVel.SoftwareUpdaterConsoleService.V3ToV4DownloadOverviewRequest) As VelveVel.SoftwareUpdaterConsoleService.V3ToV4DownloadOverviewResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.V3ToV4DownloadOverview
            Return MyBase.Channel.V3ToV4DownloadOverview(request)
        End Function
        
        ''' <summary>
        ''' Sends just the Token and returns the V3ToV4DownloadOverviewResult from the response
        ''' Body.
        ''' </summary>
        Public Function V3ToV4DownloadOverview(Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As VelveVel.SoftwareUpdaterConsoleService.V3ToV4DownloadOverviewResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.V3ToV4DownloadOverviewRequest = New VelveVel.SoftwareUpdaterConsoleService.V3ToV4DownloadOverviewRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.V3ToV4DownloadOverviewRequestBody()
            inValue.Body.Token = Token
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.V3ToV4DownloadOverviewResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).V3ToV4DownloadOverview(inValue)
            Return retVal.Body.V3ToV4DownloadOverviewResult
        End Function
        
        ''' <summary>
        ''' Prefixed async implementation of V3ToV4DownloadOverview.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_V3ToV4DownloadOverviewAsync(request As VelveVel.SoftwareUpdaterConsoleService.V3ToV4DownloadOverviewRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.V3ToV4DownloadOverviewResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.V3ToV4DownloadOverviewAsync
            Return MyBase.Channel.V3ToV4DownloadOverviewAsync(request)
        End Function
        
        ''' <summary>
        ''' Async form. The overview is read from Body.V3ToV4DownloadOverviewResult of the awaited
        ''' response.
        ''' </summary>
        Public Function V3ToV4DownloadOverviewAsync(Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.V3ToV4DownloadOverviewResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.V3ToV4DownloadOverviewRequest = New VelveVel.SoftwareUpdaterConsoleService.V3ToV4DownloadOverviewRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.V3ToV4DownloadOverviewRequestBody()
            inValue.Body.Token = Token
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).V3ToV4DownloadOverviewAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed interface member for V3ToV4PreparationReport.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_V3ToV4PreparationReport(request As VelveVel.SoftwareUpdaterConsoleService.V3ToV4PreparationReportRequest) As VelveVel.SoftwareUpdaterConsoleService.V3ToV4PreparationReportResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.V3ToV4PreparationReport
            Return MyBase.Channel.V3ToV4PreparationReport(request)
        End Function
        
        ''' <summary>
        ''' Token-only request, distinct from V3ToV4Preparation below: this one takes no machine or
        ''' account arguments. It returns the V3ToV4PreparationReportResult.
        ''' </summary>
        Public Function V3ToV4PreparationReport(Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As VelveVel.SoftwareUpdaterConsoleService.V3ToV4PreparationReportResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.V3ToV4PreparationReportRequest = New VelveVel.SoftwareUpdaterConsoleService.V3ToV4PreparationReportRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.V3ToV4PreparationReportRequestBody()
            inValue.Body.Token = Token
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.V3ToV4PreparationReportResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).V3ToV4PreparationReport(inValue)
            Return retVal.Body.V3ToV4PreparationReportResult
        End Function
        
        ''' <summary>
        ''' Prefixed async implementation of V3ToV4PreparationReport.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_V3ToV4PreparationReportAsync(request As VelveVel.SoftwareUpdaterConsoleService.V3ToV4PreparationReportRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.V3ToV4PreparationReportResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.V3ToV4PreparationReportAsync
            Return MyBase.Channel.V3ToV4PreparationReportAsync(request)
        End Function
        
        ''' <summary>
        ''' Async form. The report is under Body.V3ToV4PreparationReportResult once the Task
        ''' completes.
        ''' </summary>
        Public Function V3ToV4PreparationReportAsync(Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.V3ToV4PreparationReportResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.V3ToV4PreparationReportRequest = New VelveVel.SoftwareUpdaterConsoleService.V3ToV4PreparationReportRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.V3ToV4PreparationReportRequestBody()
            inValue.Body.Token = Token
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).V3ToV4PreparationReportAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Interface member for V3ToV4Preparation, keeping its plain name. VB separates it from the
        ''' six-argument overload by parameter list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function V3ToV4Preparation(request As VelveVel.SoftwareUpdaterConsoleService.V3ToV4PreparationRequest) As VelveVel.SoftwareUpdaterConsoleService.V3ToV4PreparationResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.V3ToV4Preparation
            Return MyBase.Channel.V3ToV4Preparation(request)
        End Function
        
        ''' <summary>
        ''' Widest request in this class: Token, a MachineInformation object, the NorleTraAnywhere
        ''' ID, username and password, and the PrepCompleted flag. Each argument is copied into the
        ''' same-named body field, all are sent in one message, and only
        ''' Body.V3ToV4PreparationResult is returned.
        ''' </summary>
        Public Function V3ToV4Preparation(Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, MachineInformation As VelveVel.SoftwareUpdaterConsoleService.MachineInformation, NorleTraAnywhereID As Integer, NorleTraAnywhereUsername As String, NorleTraAnywherePassword As String, PrepCompleted As Boolean) As VelveVel.SoftwareUpdaterConsoleService.V3ToV4PreparationResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.V3ToV4PreparationRequest = New VelveVel.SoftwareUpdaterConsoleService.V3ToV4PreparationRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.V3ToV4PreparationRequestBody()
            inValue.Body.Token = Token
            inValue.Body.MachineInformation = MachineInformation
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            inValue.Body.NorleTraAnywhereUsername = NorleTraAnywhereUsername
            inValue.Body.NorleTraAnywherePassword = NorleTraAnywherePassword
            ' PrepCompleted is sent exactly as the caller passes it. This wrapper does not derive
            ' it from any other argument.
            inValue.Body.PrepCompleted = PrepCompleted
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.V3ToV4PreparationResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).V3ToV4Preparation(inValue)
            Return retVal.Body.V3ToV4PreparationResult
        End Function
        
        ''' <summary>
        ''' Async interface member for V3ToV4Preparation, taking the fully built request message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function V3ToV4PreparationAsync(request As VelveVel.SoftwareUpdaterConsoleService.V3ToV4PreparationRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.V3ToV4PreparationResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.V3ToV4PreparationAsync
            Return MyBase.Channel.V3ToV4PreparationAsync(request)
        End Function
        
        ''' <summary>
        ''' Takes the same six arguments and fills the body identically to the synchronous overload.
        ''' If a body field is added, both overloads need the same assignment.
        ''' </summary>
        Public Function V3ToV4PreparationAsync(Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, MachineInformation As VelveVel.SoftwareUpdaterConsoleService.MachineInformation, NorleTraAnywhereID As Integer, NorleTraAnywhereUsername As String, NorleTraAnywherePassword As String, PrepCompleted As Boolean) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.V3ToV4PreparationResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.V3ToV4PreparationRequest = New VelveVel.SoftwareUpdaterConsoleService.V3ToV4PreparationRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.V3ToV4PreparationRequestBody()
            inValue.Body.Token = Token
            inValue.Body.MachineInformation = MachineInformation
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            inValue.Body.NorleTraAnywhereUsername = NorleTraAnywhereUsername
            inValue.Body.NorleTraAnywherePassword = NorleTraAnywherePassword
            inValue.Body.PrepCompleted = PrepCompleted
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).V3ToV4PreparationAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Interface member for SaveGen4MachinesForBatch, forwarding the request message unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SaveGen4MachinesForBatch(request As VelveVel.SoftwareUpdaterConsoleService.SaveGen4MachinesForBatchRequest) As VelveVel.SoftwareUpdaterConsoleService.SaveGen4MachinesForBatchResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SaveGen4MachinesForBatch
            Return MyBase.Channel.SaveGen4MachinesForBatch(request)
        End Function
        
        ''' <summary>
        ''' Sends a BatchID with an array of Gen4MachineSerialNumbers. The result type is
        ''' AddNewGen4DeliveryBatchResult, the same type AddNewGen4DeliveryBatch returns, so both
        ''' results are read the same way.
        ''' </summary>
        Public Function SaveGen4MachinesForBatch(Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, BatchID As Integer, Gen4Machines() As VelveVel.SoftwareUpdaterConsoleService.Gen4MachineSerialNumbers) As VelveVel.SoftwareUpdaterConsoleService.AddNewGen4DeliveryBatchResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SaveGen4MachinesForBatchRequest = New VelveVel.SoftwareUpdaterConsoleService.SaveGen4MachinesForBatchRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SaveGen4MachinesForBatchRequestBody()
            inValue.Body.Token = Token
            inValue.Body.BatchID = BatchID
            ' The array is assigned as given. An empty array or Nothing is not rejected here and
            ' goes to the serializer as it is.
            inValue.Body.Gen4Machines = Gen4Machines
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.SaveGen4MachinesForBatchResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SaveGen4MachinesForBatch(inValue)
            Return retVal.Body.SaveGen4MachinesForBatchResult
        End Function
        
        ''' <summary>
        ''' Async interface member for SaveGen4MachinesForBatch.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SaveGen4MachinesForBatchAsync(request As VelveVel.SoftwareUpdaterConsoleService.SaveGen4MachinesForBatchRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SaveGen4MachinesForBatchResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SaveGen4MachinesForBatchAsync
            Return MyBase.Channel.SaveGen4MachinesForBatchAsync(request)
        End Function
        
        ''' <summary>
        ''' Async form with the same Token, BatchID and machine array. The result is under
        ''' Body.SaveGen4MachinesForBatchResult after awaiting.
        ''' </summary>
        Public Function SaveGen4MachinesForBatchAsync(Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, BatchID As Integer, Gen4Machines() As VelveVel.SoftwareUpdaterConsoleService.Gen4MachineSerialNumbers) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SaveGen4MachinesForBatchResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SaveGen4MachinesForBatchRequest = New VelveVel.SoftwareUpdaterConsoleService.SaveGen4MachinesForBatchRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SaveGen4MachinesForBatchRequestBody()
            inValue.Body.Token = Token
            inValue.Body.BatchID = BatchID
            inValue.Body.Gen4Machines = Gen4Machines
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SaveGen4MachinesForBatchAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Interface member for GetGen4MachinesForBatch.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetGen4MachinesForBatch(request As VelveVel.SoftwareUpdaterConsoleService.GetGen4MachinesForBatchRequest) As VelveVel.SoftwareUpdaterConsoleService.GetGen4MachinesForBatchResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetGen4MachinesForBatch
            Return MyBase.Channel.GetGen4MachinesForBatch(request)
        End Function
        
        ''' <summary>
        ''' Takes the same Token and BatchID pair that SaveGen4MachinesForBatch sends, without the
        ''' machine array. It returns the GetGen4MachinesForBatchResult from the Body.
        ''' </summary>
        Public Function GetGen4MachinesForBatch(Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, BatchID As Integer) As VelveVel.SoftwareUpdaterConsoleService.GetGen4MachinesForBatchResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetGen4MachinesForBatchRequest = New VelveVel.SoftwareUpdaterConsoleService.GetGen4MachinesForBatchRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetGen4MachinesForBatchRequestBody()
            inValue.Body.Token = Token
            inValue.Body.BatchID = BatchID
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetGen4MachinesForBatchResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetGen4MachinesForBatch(inValue)
            Return retVal.Body.GetGen4MachinesForBatchResult
        End Function
        
        ''' <summary>
        ''' Async interface member for GetGen4MachinesForBatch.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetGen4MachinesForBatchAsync(request As VelveVel.SoftwareUpdaterConsoleService.GetGen4MachinesForBatchRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetGen4MachinesForBatchResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetGen4MachinesForBatchAsync
            Return MyBase.Channel.GetGen4MachinesForBatchAsync(request)
        End Function
        
        ''' <summary>
        ''' Async form. The machines result is read from Body.GetGen4MachinesForBatchResult of the
        ''' awaited response.
        ''' </summary>
        Public Function GetGen4MachinesForBatchAsync(Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, BatchID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetGen4MachinesForBatchResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetGen4MachinesForBatchRequest = New VelveVel.SoftwareUpdaterConsoleService.GetGen4MachinesForBatchRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetGen4MachinesForBatchRequestBody()
            inValue.Body.Token = Token
            inValue.Body.BatchID = BatchID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetGen4MachinesForBatchAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed interface member for GetGen4DeliveryBatches.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetGen4DeliveryBatches(request As VelveVel.SoftwareUpdaterConsoleService.GetGen4DeliveryBatchesRequest) As VelveVel.SoftwareUpdaterConsoleService.GetGen4DeliveryBatchesResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetGen4DeliveryBatches
            Return MyBase.Channel.GetGen4DeliveryBatches(request)
        End Function
        
        ''' <summary>
        ''' Token-only request; returns GetGen4DeliveryBatchesResult. Nothing here filters or sorts
        ''' the batches.
        ''' </summary>
        Public Function GetGen4DeliveryBatches(Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As VelveVel.SoftwareUpdaterConsoleService.GetGen4DeliveryBatchesResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetGen4DeliveryBatchesRequest = New VelveVel.SoftwareUpdaterConsoleService.GetGen4DeliveryBatchesRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetGen4DeliveryBatchesRequestBody()
            inValue.Body.Token = Token
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetGen4DeliveryBatchesResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetGen4DeliveryBatches(inValue)
            Return retVal.Body.GetGen4DeliveryBatchesResult
        End Function
        
        ''' <summary>
        ''' Prefixed async implementation of GetGen4DeliveryBatches.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetGen4DeliveryBatchesAsync(request As VelveVel.SoftwareUpdaterConsoleService.GetGen4DeliveryBatchesRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetGen4DeliveryBatchesResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetGen4DeliveryBatchesAsync
            Return MyBase.Channel.GetGen4DeliveryBatchesAsync(request)
        End Function
        
        ''' <summary>
        ''' Async form. The batch list is under Body.GetGen4DeliveryBatchesResult after awaiting.
        ''' </summary>
        Public Function GetGen4DeliveryBatchesAsync(Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetGen4DeliveryBatchesResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetGen4DeliveryBatchesRequest = New VelveVel.SoftwareUpdaterConsoleService.GetGen4DeliveryBatchesRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetGen4DeliveryBatchesRequestBody()
            inValue.Body.Token = Token
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetGen4DeliveryBatchesAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Interface member for AddNewGen4DeliveryBatch.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddNewGen4DeliveryBatch(request As VelveVel.SoftwareUpdaterConsoleService.AddNewGen4DeliveryBatchRequest) As VelveVel.SoftwareUpdaterConsoleService.AddNewGen4DeliveryBatchResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.AddNewGen4DeliveryBatch
            Return MyBase.Channel.AddNewGen4DeliveryBatch(request)
        End Function
        
        ''' <summary>
        ''' BatchInformation is one Gen4DeliveryBatchInformation object copied into the body as a
        ''' single field next to the Token. The service's AddNewGen4DeliveryBatchResult comes back
        ''' from the Body.
        ''' </summary>
        Public Function AddNewGen4DeliveryBatch(Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, BatchInformation As VelveVel.SoftwareUpdaterConsoleService.Gen4DeliveryBatchInformation) As VelveVel.SoftwareUpdaterConsoleService.AddNewGen4DeliveryBatchResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.AddNewGen4DeliveryBatchRequest = New VelveVel.SoftwareUpdaterConsoleService.AddNewGen4DeliveryBatchRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.AddNewGen4DeliveryBatchRequestBody()
            inValue.Body.Token = Token
            inValue.Body.BatchInformation = BatchInformation
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.AddNewGen4DeliveryBatchResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).AddNewGen4DeliveryBatch(inValue)
            Return retVal.Body.AddNewGen4DeliveryBatchResult
        End Function
        
        ''' <summary>
        ''' Async interface member for AddNewGen4DeliveryBatch.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddNewGen4DeliveryBatchAsync(request As VelveVel.SoftwareUpdaterConsoleService.AddNewGen4DeliveryBatchRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.AddNewGen4DeliveryBatchResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.AddNewGen4DeliveryBatchAsync
            Return MyBase.Channel.AddNewGen4DeliveryBatchAsync(request)
        End Function
        
        ''' <summary>
        ''' Async form with the same Token and BatchInformation. The result is read from
        ''' Body.AddNewGen4DeliveryBatchResult of the awaited response.
        ''' </summary>
        Public Function AddNewGen4DeliveryBatchAsync(Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, BatchInformation As VelveVel.SoftwareUpdaterConsoleService.Gen4DeliveryBatchInformation) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.AddNewGen4DeliveryBatchResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.AddNewGen4DeliveryBatchRequest = New VelveVel.SoftwareUpdaterConsoleService.AddNewGen4DeliveryBatchRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.AddNewGen4DeliveryBatchRequestBody()
            inValue.Body.Token = Token
            inValue.Body.BatchInformation = BatchInformation
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).AddNewGen4DeliveryBatchAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed interface member for the last operation in this class. Like the others, it
        ''' forwards the message request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_AllZendeskTickets(request As VelveVel.SoftwareUpdaterConsoleService.AllZendeskTicketsRequest) As VelveVel.SoftwareUpdaterConsoleService.AllZendeskTicketsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.AllZendeskTickets
            Return MyBase.Channel.AllZendeskTickets(request)
        End Function
        
        ''' <summary>
        ''' Token-only request. It returns the result object taken from the reply's Body, with no
        ''' processing in this wrapper.
        ''' </summary>
        Public Function AllZendeskTickets(Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As VelveVel.SoftwareUpdaterConsoleService.AllZendeskTicketsResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.AllZendeskTicketsRequest = New VelveVel.SoftwareUpdaterConsoleService.AllZendeskTicketsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.AllZendeskTicketsRequestBody()
            inValue.Body.Token = Token
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.AllZendeskTicketsResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).AllZendeskTickets(inValue)
            Return retVal.Body.AllZendeskTicketsResult
        End Function
        
        ''' <summary>
        ''' Prefixed async implementation of the same operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_AllZendeskTicketsAsync(request As VelveVel.SoftwareUpdaterConsoleService.AllZendeskTicketsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.AllZendeskTicketsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.AllZendeskTicketsAsync
            Return MyBase.Channel.AllZendeskTicketsAsync(request)
        End Function
        
        ''' <summary>
        ''' Async form. The result sits in the Body of the awaited response, like every other Async
        ''' wrapper here.
        ''' </summary>
        Public Function AllZendeskTicketsAsync(Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.AllZendeskTicketsResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.AllZendeskTicketsRequest = New VelveVel.SoftwareUpdaterConsoleService.AllZendeskTicketsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.AllZendeskTicketsRequestBody()
            inValue.Body.Token = Token
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).AllZendeskTicketsAsync(inValue)
        End Function
    End Class
End Namespace
