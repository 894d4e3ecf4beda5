' Gives callers a WCF client for the software updater console service: release schedules, version
' history and details, notes, schema lists and settings. The class derives from ClientBase and
' implements the SoftwareUpdaterConsoleSoap contract. Each operation has two kinds of method.
' Contract implementations take a complete request message and pass it straight to MyBase.Channel.
' Convenience overloads take plain arguments, build a new request and its Body, copy the token and
' other values into it, and call the contract member through a cast of Me. Blocking overloads
' unwrap the typed result from the response Body; Task overloads return the whole response
' message. Apart from the channel held by ClientBase, no state is kept between calls, so the token
' must be passed again on every call.
Imports System.ComponentModel
Imports System.Xml.Serialization


Namespace SoftwareUpdaterConsoleService
    
    Partial Public Class SoftwareUpdaterConsoleSoapClient
        Inherits System.ServiceModel.ClientBase(Of VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap)
        Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap
        
        ''' <summary>
        ''' Implements the contract's GetReleaseScheduleDetailsAsync under a longer, prefixed
        ''' class-level name. Code holding the concrete class must use this name, or cast to the
        ''' interface, to send a prepared request. EditorBrowsable Advanced keeps it out of the
        ''' default IntelliSense list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetReleaseScheduleDetailsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetReleaseScheduleDetailsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetReleaseScheduleDetailsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetReleaseScheduleDetailsAsync
            ' Sends the request message to the channel unchanged. Nothing here catches, retries or
            ' inspects the call, so communication and SOAP faults reach the caller as they are
            ' raised.
            Return MyBase.Channel.GetReleaseScheduleDetailsAsync(request)
        End Function
        
        ''' <summary>
        ''' Token-only overload. It returns the response Task rather than a result, so after
        ''' awaiting, the caller reads the schedule details from the response Body.
        ''' </summary>
        Public Function GetReleaseScheduleDetailsAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetReleaseScheduleDetailsResponse)
            ' A new request is built on every call, so separate calls never share request objects
            ' even when they run concurrently.
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetReleaseScheduleDetailsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetReleaseScheduleDetailsRequest()
            ' The body must exist before the token can be set on it in the next step.
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetReleaseScheduleDetailsRequestBody()
            ' The token reference is stored on the body as received. The client does no validation
            ' or copying of it.
            inValue.Body.Token = Token
            ' Casting Me to the contract is what reaches the prefixed implementing method. The
            ' class has no public member named GetReleaseScheduleDetailsAsync that accepts a
            ' request message.
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetReleaseScheduleDetailsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Blocking contract implementation of the schedule lookup by AnywhereID. It takes and
        ''' returns whole message objects, so a caller using it fills the request Body itself.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetReleaseScheduleForAnywhereID(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetReleaseScheduleForAnywhereIDRequest) As VelveVel.SoftwareUpdaterConsoleService.GetReleaseScheduleForAnywhereIDResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetReleaseScheduleForAnywhereID
            ' Blocks the calling thread until the service replies or the channel raises an error.
            Return MyBase.Channel.GetReleaseScheduleForAnywhereID(request)
        End Function
        
        ''' <summary>
        ''' Plain-argument overload that returns only the typed result. For example, a call with
        ''' AnywhereID 7 sends a body whose AnywhereID is 7, then returns the response Body's
        ''' GetReleaseScheduleForAnywhereIDResult.
        ''' </summary>
        Public Function GetReleaseScheduleForAnywhereID(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal AnywhereID As Integer) As VelveVel.SoftwareUpdaterConsoleService.GetReleaseScheduleForAnywhereIDResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetReleaseScheduleForAnywhereIDRequest = New VelveVel.SoftwareUpdaterConsoleService.GetReleaseScheduleForAnywhereIDRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetReleaseScheduleForAnywhereIDRequestBody()
            inValue.Body.Token = Token
            ' AnywhereID is copied as a plain Integer. No range check is applied here, so zero or
            ' negative values reach the service unchanged.
            inValue.Body.AnywhereID = AnywhereID
            ' Calls through the contract interface rather than the channel. The request therefore
            ' passes through the same implementing method that raw-message callers use.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetReleaseScheduleForAnywhereIDResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetReleaseScheduleForAnywhereID(inValue)
            ' Unwraps the result from the response Body. If the reply has no Body, this line
            ' raises a NullReferenceException.
            Return retVal.Body.GetReleaseScheduleForAnywhereIDResult
        End Function
        
        ''' <summary>
        ''' Task-based contract implementation for the AnywhereID lookup. The Task completes with
        ''' the full response message, not the unwrapped result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetReleaseScheduleForAnywhereIDAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetReleaseScheduleForAnywhereIDRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetReleaseScheduleForAnywhereIDResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetReleaseScheduleForAnywhereIDAsync
            ' The Task comes straight from the channel, so this method adds no continuation of its
            ' own.
            Return MyBase.Channel.GetReleaseScheduleForAnywhereIDAsync(request)
        End Function
        
        ''' <summary>
        ''' Packs the token and AnywhereID the same way as the blocking overload. The Body stays on
        ''' the response, so callers read GetReleaseScheduleForAnywhereIDResult after the Task
        ''' finishes.
        ''' </summary>
        Public Function GetReleaseScheduleForAnywhereIDAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal AnywhereID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetReleaseScheduleForAnywhereIDResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetReleaseScheduleForAnywhereIDRequest = New VelveVel.SoftwareUpdaterConsoleService.GetReleaseScheduleForAnywhereIDRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetReleaseScheduleForAnywhereIDRequestBody()
            inValue.Body.Token = Token
            inValue.Body.AnywhereID = AnywhereID
            ' Goes through the contract member so the message reaches MyBase.Channel via the
            ' implementing method above.
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetReleaseScheduleForAnywhereIDAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Blocking contract implementation for a version's update history. The request message is
        ''' passed on as built by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function VersionUpdateHistory(ByVal request As VelveVel.SoftwareUpdaterConsoleService.VersionUpdateHistoryRequest) As VelveVel.SoftwareUpdaterConsoleService.VersionUpdateHistoryResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.VersionUpdateHistory
            ' Blocks until the history reply arrives or the channel reports a failure.
            Return MyBase.Channel.VersionUpdateHistory(request)
        End Function
        
        ''' <summary>
        ''' History lookup by numeric VersionID that returns VersionUpdateHistoryResult directly.
        ''' For example, VersionID 42 is placed on the body as 42, and the result is read from the
        ''' reply Body after the blocking call returns.
        ''' </summary>
        Public Function VersionUpdateHistory(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal VersionID As Integer) As VelveVel.SoftwareUpdaterConsoleService.VersionUpdateHistoryResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.VersionUpdateHistoryRequest = New VelveVel.SoftwareUpdaterConsoleService.VersionUpdateHistoryRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.VersionUpdateHistoryRequestBody()
            inValue.Body.Token = Token
            ' The version is identified by Integer here. By contrast, FileDownloadsForVersion and
            ' GetExtendedVersionInformationByVersionString identify it by a string.
            inValue.Body.VersionID = VersionID
            ' Routes through the interface implementation so this call and raw-message callers
            ' share one path to the channel.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.VersionUpdateHistoryResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).VersionUpdateHistory(inValue)
            ' Returns only the history result; the rest of the response message is dropped here.
            Return retVal.Body.VersionUpdateHistoryResult
        End Function
        
        ''' <summary>
        ''' Task-based contract implementation for version history. It completes with the
        ''' VersionUpdateHistoryResponse message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function VersionUpdateHistoryAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.VersionUpdateHistoryRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.VersionUpdateHistoryResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.VersionUpdateHistoryAsync
            ' The channel's Task is returned directly, with no awaiting inside the client.
            Return MyBase.Channel.VersionUpdateHistoryAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the same request as the blocking history overload but leaves unwrapping the Body
        ''' to the caller after awaiting.
        ''' </summary>
        Public Function VersionUpdateHistoryAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal VersionID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.VersionUpdateHistoryResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.VersionUpdateHistoryRequest = New VelveVel.SoftwareUpdaterConsoleService.VersionUpdateHistoryRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.VersionUpdateHistoryRequestBody()
            inValue.Body.Token = Token
            inValue.Body.VersionID = VersionID
            ' Uses the interface cast, so the request flows through VersionUpdateHistoryAsync
            ' above.
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).VersionUpdateHistoryAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Blocking contract implementation for the file download list of a version. The caller
        ''' supplies a complete request message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FileDownloadsForVersion(ByVal request As VelveVel.SoftwareUpdaterConsoleService.FileDownloadsForVersionRequest) As VelveVel.SoftwareUpdaterConsoleService.FileDownloadsForVersionResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.FileDownloadsForVersion
            ' Sends the prepared message and blocks until the channel returns the response or
            ' throws.
            Return MyBase.Channel.FileDownloadsForVersion(request)
        End Function
        
        ''' <summary>
        ''' Download list lookup keyed by a version string, not a numeric ID. The blocking call
        ''' returns the FileDownloadForVersionStructure taken from the reply Body.
        ''' </summary>
        Public Function FileDownloadsForVersion(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal VersionString As String) As VelveVel.SoftwareUpdaterConsoleService.FileDownloadForVersionStructure
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.FileDownloadsForVersionRequest = New VelveVel.SoftwareUpdaterConsoleService.FileDownloadsForVersionRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.FileDownloadsForVersionRequestBody()
            inValue.Body.Token = Token
            ' VersionString is copied without trimming or format checks. The service receives
            ' exactly what the caller passed.
            inValue.Body.VersionString = VersionString
            ' Calls the contract member through the cast, so the message reaches the channel
            ' through the implementing method.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.FileDownloadsForVersionResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).FileDownloadsForVersion(inValue)
            ' Unwraps FileDownloadsForVersionResult from the reply Body. A reply without a Body
            ' makes this line throw.
            Return retVal.Body.FileDownloadsForVersionResult
        End Function
        
        ''' <summary>
        ''' Task-based contract implementation of the download list lookup. It returns the whole
        ''' response message when the Task completes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FileDownloadsForVersionAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.FileDownloadsForVersionRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.FileDownloadsForVersionResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.FileDownloadsForVersionAsync
            ' Returns the channel's Task as is.
            Return MyBase.Channel.FileDownloadsForVersionAsync(request)
        End Function
        
        ''' <summary>
        ''' Same packing of token and VersionString as the blocking form. The caller awaits the Task
        ''' and reads FileDownloadsForVersionResult from the Body.
        ''' </summary>
        Public Function FileDownloadsForVersionAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal VersionString As String) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.FileDownloadsForVersionResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.FileDownloadsForVersionRequest = New VelveVel.SoftwareUpdaterConsoleService.FileDownloadsForVersionRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.FileDownloadsForVersionRequestBody()
            inValue.Body.Token = Token
            inValue.Body.VersionString = VersionString
            ' The cast sends the request through FileDownloadsForVersionAsync above.
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).FileDownloadsForVersionAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Blocking contract implementation for writing extended version information. It forwards a
        ''' request the caller has already filled in.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateExtendedVersionInformation(ByVal request As VelveVel.SoftwareUpdaterConsoleService.UpdateExtendedVersionInformationRequest) As VelveVel.SoftwareUpdaterConsoleService.UpdateExtendedVersionInformationResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.UpdateExtendedVersionInformation
            ' Blocks until the service confirms the update or the channel throws.
            Return MyBase.Channel.UpdateExtendedVersionInformation(request)
        End Function
        
        ''' <summary>
        ''' Sends an ExtendedVersionInformation object together with the VersionID it belongs to.
        ''' The blocking call returns the UpdateExtendedVersionResult from the reply Body.
        ''' </summary>
        Public Function UpdateExtendedVersionInformation(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal VersionInfo As VelveVel.SoftwareUpdaterConsoleService.ExtendedVersionInformation, ByVal VersionID As Integer) As VelveVel.SoftwareUpdaterConsoleService.UpdateExtendedVersionResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.UpdateExtendedVersionInformationRequest = New VelveVel.SoftwareUpdaterConsoleService.UpdateExtendedVersionInformationRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.UpdateExtendedVersionInformationRequestBody()
            inValue.Body.Token = Token
            ' The VersionInfo reference is put on the body without copying. Changes the caller
            ' makes to that object before this method sends it would be included.
            inValue.Body.VersionInfo = VersionInfo
            ' The target version is carried separately from VersionInfo, as its own VersionID
            ' field on the body.
            inValue.Body.VersionID = VersionID
            ' Uses the interface cast so the update follows the same channel path as raw-message
            ' callers.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.UpdateExtendedVersionInformationResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).UpdateExtendedVersionInformation(inValue)
            ' Returns the update result taken from the response Body.
            Return retVal.Body.UpdateExtendedVersionInformationResult
        End Function
        
        ''' <summary>
        ''' Task-based contract implementation of the extended information update. It completes with
        ''' the full response message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateExtendedVersionInformationAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.UpdateExtendedVersionInformationRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.UpdateExtendedVersionInformationResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.UpdateExtendedVersionInformationAsync
            ' Hands back the channel's Task unchanged.
            Return MyBase.Channel.UpdateExtendedVersionInformationAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the same three-field body as the blocking update. The caller unwraps
        ''' UpdateExtendedVersionInformationResult after awaiting.
        ''' </summary>
        Public Function UpdateExtendedVersionInformationAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal VersionInfo As VelveVel.SoftwareUpdaterConsoleService.ExtendedVersionInformation, ByVal VersionID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.UpdateExtendedVersionInformationResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.UpdateExtendedVersionInformationRequest = New VelveVel.SoftwareUpdaterConsoleService.UpdateExtendedVersionInformationRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.UpdateExtendedVersionInformationRequestBody()
            inValue.Body.Token = Token
            inValue.Body.VersionInfo = VersionInfo
            inValue.Body.VersionID = VersionID
            ' Goes through the contract member so the message reaches
            ' UpdateExtendedVersionInformationAsync above.
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).UpdateExtendedVersionInformationAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Blocking contract implementation for reading extended information by version string. It
        ''' takes a complete request message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetExtendedVersionInformationByVersionString(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetExtendedVersionInformationByVersionStringRequest) As VelveVel.SoftwareUpdaterConsoleService.GetExtendedVersionInformationByVersionStringResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetExtendedVersionInformationByVersionString
            ' Blocks the caller until the reply arrives.
            Return MyBase.Channel.GetExtendedVersionInformationByVersionString(request)
        End Function
        
        ''' <summary>
        ''' String-keyed read of extended version information. It returns the same
        ''' ExtendedVersionResult type as GetExtendedVersionInformation, which is keyed by numeric
        ''' VersionID instead.
        ''' </summary>
        Public Function GetExtendedVersionInformationByVersionString(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal VersionString As String) As VelveVel.SoftwareUpdaterConsoleService.ExtendedVersionResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetExtendedVersionInformationByVersionStringRequest = New VelveVel.SoftwareUpdaterConsoleService.GetExtendedVersionInformationByVersionStringRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetExtendedVersionInformationByVersionStringRequestBody()
            inValue.Body.Token = Token
            ' The version string goes into the body as passed, without parsing or normalising.
            inValue.Body.VersionString = VersionString
            ' The call passes through the implementing method via the interface cast.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetExtendedVersionInformationByVersionStringResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetExtendedVersionInformationByVersionString(inValue)
            ' Takes GetExtendedVersionInformationByVersionStringResult from the reply Body.
            Return retVal.Body.GetExtendedVersionInformationByVersionStringResult
        End Function
        
        ''' <summary>
        ''' Task-based contract implementation of the string-keyed extended information read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetExtendedVersionInformationByVersionStringAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetExtendedVersionInformationByVersionStringRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetExtendedVersionInformationByVersionStringResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetExtendedVersionInformationByVersionStringAsync
            ' The Task from the channel is returned directly.
            Return MyBase.Channel.GetExtendedVersionInformationByVersionStringAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the string-keyed request and returns the Task of the full response. The caller
        ''' reads the result from the Body once it completes.
        ''' </summary>
        Public Function GetExtendedVersionInformationByVersionStringAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal VersionString As String) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetExtendedVersionInformationByVersionStringResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetExtendedVersionInformationByVersionStringRequest = New VelveVel.SoftwareUpdaterConsoleService.GetExtendedVersionInformationByVersionStringRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetExtendedVersionInformationByVersionStringRequestBody()
            inValue.Body.Token = Token
            inValue.Body.VersionString = VersionString
            ' The interface cast forwards the request to the Task-based implementing method above.
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetExtendedVersionInformationByVersionStringAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Blocking contract implementation for reading extended information by numeric version ID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetExtendedVersionInformation(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetExtendedVersionInformationRequest) As VelveVel.SoftwareUpdaterConsoleService.GetExtendedVersionInformationResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetExtendedVersionInformation
            ' Passes the request message straight to the channel and waits for the reply.
            Return MyBase.Channel.GetExtendedVersionInformation(request)
        End Function
        
        ''' <summary>
        ''' ID-keyed counterpart of GetExtendedVersionInformationByVersionString. For example,
        ''' VersionID 42 is sent as the body's VersionID, and the ExtendedVersionResult is unwrapped
        ''' from the response.
        ''' </summary>
        Public Function GetExtendedVersionInformation(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal VersionID As Integer) As VelveVel.SoftwareUpdaterConsoleService.ExtendedVersionResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetExtendedVersionInformationRequest = New VelveVel.SoftwareUpdaterConsoleService.GetExtendedVersionInformationRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetExtendedVersionInformationRequestBody()
            inValue.Body.Token = Token
            inValue.Body.VersionID = VersionID
            ' Calls through the contract interface so this request uses the same implementing
            ' method as raw-message callers.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetExtendedVersionInformationResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetExtendedVersionInformation(inValue)
            ' Returns only the typed result from the response Body.
            Return retVal.Body.GetExtendedVersionInformationResult
        End Function
        
        ''' <summary>
        ''' Task-based contract implementation of the ID-keyed extended information read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetExtendedVersionInformationAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetExtendedVersionInformationRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetExtendedVersionInformationResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetExtendedVersionInformationAsync
            ' Returns the channel's Task with no continuation added.
            Return MyBase.Channel.GetExtendedVersionInformationAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the same request as the blocking form. After awaiting, the caller reads
        ''' GetExtendedVersionInformationResult from the Body.
        ''' </summary>
        Public Function GetExtendedVersionInformationAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal VersionID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetExtendedVersionInformationResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetExtendedVersionInformationRequest = New VelveVel.SoftwareUpdaterConsoleService.GetExtendedVersionInformationRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetExtendedVersionInformationRequestBody()
            inValue.Body.Token = Token
            inValue.Body.VersionID = VersionID
            ' The interface cast sends the request through GetExtendedVersionInformationAsync
            ' above.
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetExtendedVersionInformationAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Blocking contract implementation for attaching notes to a version. It forwards the
        ''' caller's complete request message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddNewNotes(ByVal request As VelveVel.SoftwareUpdaterConsoleService.AddNewNotesRequest) As VelveVel.SoftwareUpdaterConsoleService.AddNewNotesResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.AddNewNotes
            ' Waits for the service to answer the note request.
            Return MyBase.Channel.AddNewNotes(request)
        End Function
        
        ''' <summary>
        ''' Sends an array of VersionNote items for one VersionID. It returns the
        ''' UpdateVersionNoteResult taken from the reply Body.
        ''' </summary>
        Public Function AddNewNotes(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal VersionID As Integer, ByVal Notes() As VelveVel.SoftwareUpdaterConsoleService.VersionNote) As VelveVel.SoftwareUpdaterConsoleService.UpdateVersionNoteResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.AddNewNotesRequest = New VelveVel.SoftwareUpdaterConsoleService.AddNewNotesRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.AddNewNotesRequestBody()
            inValue.Body.Token = Token
            inValue.Body.VersionID = VersionID
            ' The array reference is stored on the body as given. This code neither copies nor
            ' checks it, so a Nothing or empty array is passed on unchanged.
            inValue.Body.Notes = Notes
            ' Goes through the implementing method via the contract cast.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.AddNewNotesResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).AddNewNotes(inValue)
            ' Unwraps AddNewNotesResult from the response Body.
            Return retVal.Body.AddNewNotesResult
        End Function
        
        ''' <summary>
        ''' Task-based contract implementation of adding notes. It completes with the full
        ''' AddNewNotesResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddNewNotesAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.AddNewNotesRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.AddNewNotesResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.AddNewNotesAsync
            ' The channel's Task is returned as is.
            Return MyBase.Channel.AddNewNotesAsync(request)
        End Function
        
        ''' <summary>
        ''' Packs token, VersionID and the notes array exactly as the blocking overload does. The
        ''' caller unwraps the result after awaiting.
        ''' </summary>
        Public Function AddNewNotesAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal VersionID As Integer, ByVal Notes() As VelveVel.SoftwareUpdaterConsoleService.VersionNote) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.AddNewNotesResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.AddNewNotesRequest = New VelveVel.SoftwareUpdaterConsoleService.AddNewNotesRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.AddNewNotesRequestBody()
            inValue.Body.Token = Token
            inValue.Body.VersionID = VersionID
            ' Only the array reference is stored here. Later changes the caller makes to the same
            ' array object would affect what is serialised if made before the send.
            inValue.Body.Notes = Notes
            ' The cast forwards to AddNewNotesAsync above.
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).AddNewNotesAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Blocking contract implementation for basic version information.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetVersionInfo(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetVersionInfoRequest) As VelveVel.SoftwareUpdaterConsoleService.GetVersionInfoResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetVersionInfo
            ' Sends the caller's request and blocks until the channel answers.
            Return MyBase.Channel.GetVersionInfo(request)
        End Function
        
        ''' <summary>
        ''' Reads version information for one VersionID and returns the VersionInfoResult from the
        ''' reply Body.
        ''' </summary>
        Public Function GetVersionInfo(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal VersionID As Integer) As VelveVel.SoftwareUpdaterConsoleService.VersionInfoResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetVersionInfoRequest = New VelveVel.SoftwareUpdaterConsoleService.GetVersionInfoRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetVersionInfoRequestBody()
            inValue.Body.Token = Token
            inValue.Body.VersionID = VersionID
            ' Calls through the contract interface rather than the channel directly.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetVersionInfoResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetVersionInfo(inValue)
            ' Returns GetVersionInfoResult from the response Body.
            Return retVal.Body.GetVersionInfoResult
        End Function
        
        ''' <summary>
        ''' Task-based contract implementation of the version information read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetVersionInfoAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetVersionInfoRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetVersionInfoResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetVersionInfoAsync
            ' Returns the Task from the channel unchanged.
            Return MyBase.Channel.GetVersionInfoAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the VersionID request and returns the response Task. GetVersionInfoResult is read
        ''' from the Body after completion.
        ''' </summary>
        Public Function GetVersionInfoAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal VersionID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetVersionInfoResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetVersionInfoRequest = New VelveVel.SoftwareUpdaterConsoleService.GetVersionInfoRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetVersionInfoRequestBody()
            inValue.Body.Token = Token
            inValue.Body.VersionID = VersionID
            ' The interface cast forwards the request to GetVersionInfoAsync above.
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetVersionInfoAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Implements the contract's GetActiveVersionsCalendarEntries under a prefixed class-level
        ''' name. Callers with a prepared request must use that name or cast to the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetActiveVersionsCalendarEntries(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetActiveVersionsCalendarEntriesRequest) As VelveVel.SoftwareUpdaterConsoleService.GetActiveVersionsCalendarEntriesResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetActiveVersionsCalendarEntries
            ' Blocks until the calendar entries reply arrives.
            Return MyBase.Channel.GetActiveVersionsCalendarEntries(request)
        End Function
        
        ''' <summary>
        ''' Token-only overload that returns the ActiveVersionDiaryEntryResult from the reply. The
        ''' class has no other public method by this name, so this overload is what class-level
        ''' callers see.
        ''' </summary>
        Public Function GetActiveVersionsCalendarEntries(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As VelveVel.SoftwareUpdaterConsoleService.ActiveVersionDiaryEntryResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetActiveVersionsCalendarEntriesRequest = New VelveVel.SoftwareUpdaterConsoleService.GetActiveVersionsCalendarEntriesRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetActiveVersionsCalendarEntriesRequestBody()
            inValue.Body.Token = Token
            ' The cast is needed to reach the prefixed implementing method through its contract
            ' name.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetActiveVersionsCalendarEntriesResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetActiveVersionsCalendarEntries(inValue)
            ' Unwraps GetActiveVersionsCalendarEntriesResult from the response Body.
            Return retVal.Body.GetActiveVersionsCalendarEntriesResult
        End Function
        
        ''' <summary>
        ''' Prefixed Task-based implementation of the calendar entries contract member. It takes a
        ''' full request message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetActiveVersionsCalendarEntriesAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetActiveVersionsCalendarEntriesRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetActiveVersionsCalendarEntriesResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetActiveVersionsCalendarEntriesAsync
            ' Returns the channel's Task directly.
            Return MyBase.Channel.GetActiveVersionsCalendarEntriesAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds a token-only request and returns the Task of the full response for the caller to
        ''' unwrap.
        ''' </summary>
        Public Function GetActiveVersionsCalendarEntriesAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetActiveVersionsCalendarEntriesResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetActiveVersionsCalendarEntriesRequest = New VelveVel.SoftwareUpdaterConsoleService.GetActiveVersionsCalendarEntriesRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetActiveVersionsCalendarEntriesRequestBody()
            inValue.Body.Token = Token
            ' The interface cast is the only route from here to the prefixed Task-based
            ' implementation above.
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetActiveVersionsCalendarEntriesAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed contract implementation of GetActiveVersions. It is reachable by that contract
        ''' name only through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetActiveVersions(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetActiveVersionsRequest) As VelveVel.SoftwareUpdaterConsoleService.GetActiveVersionsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetActiveVersions
            ' Blocks until the active versions list comes back.
            Return MyBase.Channel.GetActiveVersions(request)
        End Function
        
        ''' <summary>
        ''' Token-only query that returns the ActiveVersion array straight from the reply Body.
        ''' Whether the array can be empty or Nothing depends on what the service sends.
        ''' </summary>
        Public Function GetActiveVersions(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As VelveVel.SoftwareUpdaterConsoleService.ActiveVersion()
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetActiveVersionsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetActiveVersionsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetActiveVersionsRequestBody()
            inValue.Body.Token = Token
            ' Calls the prefixed implementation through the contract interface.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetActiveVersionsResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetActiveVersions(inValue)
            ' Returns the array reference taken from the response Body without copying it.
            Return retVal.Body.GetActiveVersionsResult
        End Function
        
        ''' <summary>
        ''' Prefixed Task-based contract implementation of GetActiveVersions.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetActiveVersionsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetActiveVersionsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetActiveVersionsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetActiveVersionsAsync
            ' Passes the request message on and returns the channel's Task.
            Return MyBase.Channel.GetActiveVersionsAsync(request)
        End Function
        
        ''' <summary>
        ''' Token-only request whose Task completes with the full GetActiveVersionsResponse. The
        ''' array is in its Body.
        ''' </summary>
        Public Function GetActiveVersionsAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetActiveVersionsResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetActiveVersionsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetActiveVersionsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetActiveVersionsRequestBody()
            inValue.Body.Token = Token
            ' The cast reaches the prefixed Task-based implementation above.
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetActiveVersionsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Blocking contract implementation for creating a version. It forwards the caller's
        ''' complete request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CreateNewVersion(ByVal request As VelveVel.SoftwareUpdaterConsoleService.CreateNewVersionRequest) As VelveVel.SoftwareUpdaterConsoleService.CreateNewVersionResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.CreateNewVersion
            ' Blocks until the service answers the create request.
            Return MyBase.Channel.CreateNewVersion(request)
        End Function
        
        ''' <summary>
        ''' Creates a version for an application, taking a Priority and an ApplicationID instead of
        ''' a VersionID. It returns the VersionResult from the reply Body.
        ''' </summary>
        Public Function CreateNewVersion(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal Priority As VelveVel.SoftwareUpdaterConsoleService.UpdatePriority, ByVal ApplicationID As Integer) As VelveVel.SoftwareUpdaterConsoleService.VersionResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.CreateNewVersionRequest = New VelveVel.SoftwareUpdaterConsoleService.CreateNewVersionRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.CreateNewVersionRequestBody()
            inValue.Body.Token = Token
            ' Priority is an UpdatePriority enum value copied as given. This code does not check
            ' it against the defined members.
            inValue.Body.Priority = Priority
            inValue.Body.ApplicationID = ApplicationID
            ' Routes the create request through the contract implementation.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.CreateNewVersionResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).CreateNewVersion(inValue)
            ' Returns CreateNewVersionResult from the response Body.
            Return retVal.Body.CreateNewVersionResult
        End Function
        
        ''' <summary>
        ''' Task-based contract implementation of version creation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CreateNewVersionAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.CreateNewVersionRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.CreateNewVersionResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.CreateNewVersionAsync
            ' The channel's Task is handed back unchanged.
            Return MyBase.Channel.CreateNewVersionAsync(request)
        End Function
        
        ''' <summary>
        ''' Packs token, Priority and ApplicationID like the blocking form. CreateNewVersionResult
        ''' is read from the Body after awaiting.
        ''' </summary>
        Public Function CreateNewVersionAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal Priority As VelveVel.SoftwareUpdaterConsoleService.UpdatePriority, ByVal ApplicationID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.CreateNewVersionResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.CreateNewVersionRequest = New VelveVel.SoftwareUpdaterConsoleService.CreateNewVersionRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.CreateNewVersionRequestBody()
            inValue.Body.Token = Token
            inValue.Body.Priority = Priority
            inValue.Body.ApplicationID = ApplicationID
            ' The interface cast forwards to CreateNewVersionAsync above.
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).CreateNewVersionAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Blocking contract implementation for deleting an active update by version.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteActiveUpdate(ByVal request As VelveVel.SoftwareUpdaterConsoleService.DeleteActiveUpdateRequest) As VelveVel.SoftwareUpdaterConsoleService.DeleteActiveUpdateResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.DeleteActiveUpdate
            ' Blocks until the delete reply arrives or the channel throws.
            Return MyBase.Channel.DeleteActiveUpdate(request)
        End Function
        
        ''' <summary>
        ''' Deletes by numeric VersionID and returns the DeleteActiveUpdateResult from the reply.
        ''' Any outcome other than a communication error is reported only in that result.
        ''' </summary>
        Public Function DeleteActiveUpdate(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal VersionID As Integer) As VelveVel.SoftwareUpdaterConsoleService.DeleteActiveUpdateResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.DeleteActiveUpdateRequest = New VelveVel.SoftwareUpdaterConsoleService.DeleteActiveUpdateRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.DeleteActiveUpdateRequestBody()
            inValue.Body.Token = Token
            inValue.Body.VersionID = VersionID
            ' Calls through the contract interface so the delete uses the shared channel path.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.DeleteActiveUpdateResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).DeleteActiveUpdate(inValue)
            ' Unwraps DeleteActiveUpdateResult from the response Body.
            Return retVal.Body.DeleteActiveUpdateResult
        End Function
        
        ''' <summary>
        ''' Task-based contract implementation of the delete.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteActiveUpdateAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.DeleteActiveUpdateRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.DeleteActiveUpdateResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.DeleteActiveUpdateAsync
            ' Returns the channel's Task directly.
            Return MyBase.Channel.DeleteActiveUpdateAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the delete request and returns the response Task. The caller unwraps the result
        ''' after completion.
        ''' </summary>
        Public Function DeleteActiveUpdateAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal VersionID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.DeleteActiveUpdateResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.DeleteActiveUpdateRequest = New VelveVel.SoftwareUpdaterConsoleService.DeleteActiveUpdateRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.DeleteActiveUpdateRequestBody()
            inValue.Body.Token = Token
            inValue.Body.VersionID = VersionID
            ' The cast forwards the delete request to DeleteActiveUpdateAsync above.
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).DeleteActiveUpdateAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Blocking contract implementation for the advanced schema drop-down data. Unlike the
        ''' basic schema query, it is scoped to a VersionID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAdvancedSchemaDetailsForDropDown(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetAdvancedSchemaDetailsForDropDownRequest) As VelveVel.SoftwareUpdaterConsoleService.GetAdvancedSchemaDetailsForDropDownResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetAdvancedSchemaDetailsForDropDown
            ' Waits for the advanced schema reply from the channel.
            Return MyBase.Channel.GetAdvancedSchemaDetailsForDropDown(request)
        End Function
        
        ''' <summary>
        ''' Sends token and VersionID and returns the GetAdvancedSchemaDetailsForDropDownResult
        ''' taken from the reply Body.
        ''' </summary>
        Public Function GetAdvancedSchemaDetailsForDropDown(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal VersionID As Integer) As VelveVel.SoftwareUpdaterConsoleService.GetAdvancedSchemaDetailsForDropDownResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetAdvancedSchemaDetailsForDropDownRequest = New VelveVel.SoftwareUpdaterConsoleService.GetAdvancedSchemaDetailsForDropDownRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetAdvancedSchemaDetailsForDropDownRequestBody()
            inValue.Body.Token = Token
            inValue.Body.VersionID = VersionID
            ' Calls the contract member through the interface cast.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetAdvancedSchemaDetailsForDropDownResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetAdvancedSchemaDetailsForDropDown(inValue)
            ' Returns only the typed schema result from the response.
            Return retVal.Body.GetAdvancedSchemaDetailsForDropDownResult
        End Function
        
        ''' <summary>
        ''' Task-based contract implementation of the advanced schema query.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAdvancedSchemaDetailsForDropDownAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetAdvancedSchemaDetailsForDropDownRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetAdvancedSchemaDetailsForDropDownResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetAdvancedSchemaDetailsForDropDownAsync
            ' The Task from the channel is returned as is.
            Return MyBase.Channel.GetAdvancedSchemaDetailsForDropDownAsync(request)
        End Function
        
        ''' <summary>
        ''' Same VersionID packing as the blocking form. The schema result is read from the Body
        ''' after awaiting.
        ''' </summary>
        Public Function GetAdvancedSchemaDetailsForDropDownAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal VersionID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetAdvancedSchemaDetailsForDropDownResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetAdvancedSchemaDetailsForDropDownRequest = New VelveVel.SoftwareUpdaterConsoleService.GetAdvancedSchemaDetailsForDropDownRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetAdvancedSchemaDetailsForDropDownRequestBody()
            inValue.Body.Token = Token
            inValue.Body.VersionID = VersionID
            ' The interface cast routes to GetAdvancedSchemaDetailsForDropDownAsync above.
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetAdvancedSchemaDetailsForDropDownAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed contract implementation of the basic schema query. It takes no VersionID, only
        ''' the token inside the request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetBasicSchemaDetailsForDropDown(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetBasicSchemaDetailsForDropDownRequest) As VelveVel.SoftwareUpdaterConsoleService.GetBasicSchemaDetailsForDropDownResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetBasicSchemaDetailsForDropDown
            ' Blocks until the basic schema reply returns.
            Return MyBase.Channel.GetBasicSchemaDetailsForDropDown(request)
        End Function
        
        ''' <summary>
        ''' Token-only overload that returns GetBasicSchemaDetailsResult. The blocking result type
        ''' is named differently from the advanced query's.
        ''' </summary>
        Public Function GetBasicSchemaDetailsForDropDown(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As VelveVel.SoftwareUpdaterConsoleService.GetBasicSchemaDetailsResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetBasicSchemaDetailsForDropDownRequest = New VelveVel.SoftwareUpdaterConsoleService.GetBasicSchemaDetailsForDropDownRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetBasicSchemaDetailsForDropDownRequestBody()
            inValue.Body.Token = Token
            ' The cast is needed to reach the prefixed implementing method by its contract name.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetBasicSchemaDetailsForDropDownResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetBasicSchemaDetailsForDropDown(inValue)
            ' Unwraps GetBasicSchemaDetailsForDropDownResult from the response Body.
            Return retVal.Body.GetBasicSchemaDetailsForDropDownResult
        End Function
        
        ''' <summary>
        ''' Prefixed Task-based contract implementation of the basic schema query.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetBasicSchemaDetailsForDropDownAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetBasicSchemaDetailsForDropDownRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetBasicSchemaDetailsForDropDownResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetBasicSchemaDetailsForDropDownAsync
            ' Returns the channel's Task unchanged.
            Return MyBase.Channel.GetBasicSchemaDetailsForDropDownAsync(request)
        End Function
        
        ''' <summary>
        ''' Token-only request whose Task completes with the full response message for the caller to
        ''' unwrap.
        ''' </summary>
        Public Function GetBasicSchemaDetailsForDropDownAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetBasicSchemaDetailsForDropDownResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetBasicSchemaDetailsForDropDownRequest = New VelveVel.SoftwareUpdaterConsoleService.GetBasicSchemaDetailsForDropDownRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetBasicSchemaDetailsForDropDownRequestBody()
            inValue.Body.Token = Token
            ' Forwards through the interface to the prefixed Task-based implementation above.
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetBasicSchemaDetailsForDropDownAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Blocking contract implementation for saving settings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateSettings(ByVal request As VelveVel.SoftwareUpdaterConsoleService.UpdateSettingsRequest) As VelveVel.SoftwareUpdaterConsoleService.UpdateSettingsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.UpdateSettings
            ' Blocks until the service replies to the settings update.
            Return MyBase.Channel.UpdateSettings(request)
        End Function
        
        ''' <summary>
        ''' Sends a SettingsStructure and returns the Boolean found in the reply Body.
        ''' GetAllSettings returns this same SettingsStructure type, so a structure read there can
        ''' be passed back here.
        ''' </summary>
        Public Function UpdateSettings(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal Settings As VelveVel.SoftwareUpdaterConsoleService.SettingsStructure) As Boolean
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.UpdateSettingsRequest = New VelveVel.SoftwareUpdaterConsoleService.UpdateSettingsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.UpdateSettingsRequestBody()
            inValue.Body.Token = Token
            ' The settings object is stored on the body by reference, without copying or
            ' validation.
            inValue.Body.Settings = Settings
            ' Goes through the contract implementation so the update uses the shared channel path.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.UpdateSettingsResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).UpdateSettings(inValue)
            ' Returns UpdateSettingsResult as a plain Boolean. Communication failures surface as
            ' exceptions from the call, not as False.
            Return retVal.Body.UpdateSettingsResult
        End Function
        
        ''' <summary>
        ''' Task-based contract implementation of the settings update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateSettingsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.UpdateSettingsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.UpdateSettingsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.UpdateSettingsAsync
            ' Hands back the channel's Task as is.
            Return MyBase.Channel.UpdateSettingsAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the same settings request as the blocking form. The Boolean is read from the
        ''' response Body after awaiting.
        ''' </summary>
        Public Function UpdateSettingsAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal Settings As VelveVel.SoftwareUpdaterConsoleService.SettingsStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.UpdateSettingsResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.UpdateSettingsRequest = New VelveVel.SoftwareUpdaterConsoleService.UpdateSettingsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.UpdateSettingsRequestBody()
            inValue.Body.Token = Token
            inValue.Body.Settings = Settings
            ' The interface cast forwards to UpdateSettingsAsync above.
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).UpdateSettingsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed contract implementation of GetAllSettings. It takes a complete request message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetAllSettings(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetAllSettingsRequest) As VelveVel.SoftwareUpdaterConsoleService.GetAllSettingsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetAllSettings
            ' Blocks until the settings reply comes back.
            Return MyBase.Channel.GetAllSettings(request)
        End Function
        
        ''' <summary>
        ''' Token-only read that returns the SettingsStructure from the reply. It is the same type
        ''' UpdateSettings accepts.
        ''' </summary>
        Public Function GetAllSettings(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As VelveVel.SoftwareUpdaterConsoleService.SettingsStructure
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetAllSettingsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetAllSettingsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetAllSettingsRequestBody()
            inValue.Body.Token = Token
            ' The cast reaches the prefixed implementing method under its contract name.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetAllSettingsResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetAllSettings(inValue)
            ' Returns GetAllSettingsResult from the response Body.
            Return retVal.Body.GetAllSettingsResult
        End Function
        
        ''' <summary>
        ''' Prefixed Task-based contract implementation of GetAllSettings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetAllSettingsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetAllSettingsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetAllSettingsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetAllSettingsAsync
            ' Returns the channel's Task directly.
            Return MyBase.Channel.GetAllSettingsAsync(request)
        End Function
        
        ''' <summary>
        ''' Token-only request whose Task completes with the full GetAllSettingsResponse.
        ''' </summary>
        Public Function GetAllSettingsAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetAllSettingsResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetAllSettingsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetAllSettingsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetAllSettingsRequestBody()
            inValue.Body.Token = Token
            ' Forwards through the contract interface to the prefixed Task-based implementation
            ' above.
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetAllSettingsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Blocking contract implementation for adding a custom file. Like the other contract
        ''' members, it passes a ready-made request message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddNewCustomFile(ByVal request As VelveVel.SoftwareUpdaterConsoleService.AddNewCustomFileRequest) As VelveVel.SoftwareUpdaterConsoleService.AddNewCustomFileResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.AddNewCustomFile
            ' Blocks until the service replies or the channel raises an error. No handling is
            ' added on the client side.
            Return MyBase.Channel.AddNewCustomFile(request)
        End Function
        
    End Class
    
End Namespace
