' Wraps each operation of the SoftwareUpdaterConsoleSoap contract in two shapes: a member that
' takes and returns the message-contract request and response types and implements the interface
' by handing them to the ClientBase channel, and a flattened overload that takes plain values,
' packs them into a new request and body, and sends that. Every flattened overload dispatches
' through a cast of Me to the service interface, so control runs from the flattened overload to
' the interface-mapped member, then to the base Channel, then to the service. Synchronous
' flattened overloads unwrap one result field from the response body, while the flattened Async
' overloads hand back the whole response task. The only state the members share is the channel
' held by the base class; each call builds its own request, and no call order is imposed here,
' though every operation except GetDateTime sends a TokenStructure.
Namespace SoftwareUpdaterConsoleService
    
    Partial Public Class SoftwareUpdaterConsoleSoapClient
        Inherits System.ServiceModel.ClientBase(Of VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap)
        Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap
        
        ''' <summary>
        ''' EditorBrowsableState.Advanced hides this request/response member from IntelliSense
        ''' unless advanced members are shown, which steers callers toward the flattened overload
        ''' below. Because it carries the service and contract prefix instead of the operation name,
        ''' code can reach it only by this long identifier or through the interface member it
        ''' implements.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetNorleTraUserFromAdminAuthToken(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetNorleTraUserFromAdminAuthTokenRequest) As VelveVel.SoftwareUpdaterConsoleService.GetNorleTraUserFromAdminAuthTokenResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetNorleTraUserFromAdminAuthToken
            ' Passes the caller's request straight to the channel proxy exposed by ClientBase,
            ' which serializes it and waits for the reply. Nothing here retries, logs or catches
            ' anything, so a communication error or SOAP fault raised by the channel reaches the
            ' caller of either overload unchanged.
            Return MyBase.Channel.GetNorleTraUserFromAdminAuthToken(request)
        End Function
        
        ''' <summary>
        ''' The caller supplies only the TokenStructure and gets back the single result object,
        ''' never seeing the request, body or response wrappers. The call blocks the calling thread
        ''' until the channel returns, so a UI thread that must stay responsive should use the Async
        ''' overload instead.
        ''' </summary>
        Public Function GetNorleTraUserFromAdminAuthToken(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As VelveVel.SoftwareUpdaterConsoleService.GetNorleTraUserFromAdminAuthTokenResult
            ' The request is a local built on every call, so two threads calling this method on
            ' one client never share a request object; the base channel is the only thing they
            ' have in common.
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetNorleTraUserFromAdminAuthTokenRequest = New VelveVel.SoftwareUpdaterConsoleService.GetNorleTraUserFromAdminAuthTokenRequest()
            ' Body is assigned right after construction and before any field write, because each
            ' following line sets a property on inValue.Body; a field assignment moved above this
            ' line would not reach this body object.
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetNorleTraUserFromAdminAuthTokenRequestBody()
            ' The token is placed into the body unchanged; nothing on this side checks it for
            ' Nothing, expiry or emptiness, so any such check has to happen before the call.
            inValue.Body.Token = Token
            ' The cast through the service interface is needed here. The interface member for this
            ' operation is implemented under the long prefixed name, and no public overload of
            ' this name takes the request type. Calling
            ' Me.GetNorleTraUserFromAdminAuthToken(inValue) would therefore bind to the Token
            ' overload and not compile. Routing through the interface always reaches the
            ' request/response implementation above.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetNorleTraUserFromAdminAuthTokenResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetNorleTraUserFromAdminAuthToken(inValue)
            ' Only the GetNorleTraUserFromAdminAuthTokenResult field of the body is returned; a
            ' caller who needs the full response object must use the request/response member or
            ' the Async overload, both of which return it whole.
            Return retVal.Body.GetNorleTraUserFromAdminAuthTokenResult
        End Function
        
        ''' <summary>
        ''' Async twin of the prefixed member, hidden from IntelliSense the same way; it implements
        ''' the interface's Async operation, which the flattened Async overload reaches through the
        ''' interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetNorleTraUserFromAdminAuthTokenAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetNorleTraUserFromAdminAuthTokenRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetNorleTraUserFromAdminAuthTokenResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetNorleTraUserFromAdminAuthTokenAsync
            ' The channel's task is returned without an Await, so this member adds no continuation
            ' and captures no synchronization context; completion, faults and cancellation all
            ' arrive through that task as the channel produces them.
            Return MyBase.Channel.GetNorleTraUserFromAdminAuthTokenAsync(request)
        End Function
        
        ''' <summary>
        ''' The flattened async overloads return the whole response wrapper, not the unwrapped
        ''' result the sync version gives. Callers must read
        ''' Body.GetNorleTraUserFromAdminAuthTokenResult after awaiting. If this is changed to return
        ''' the inner result, every caller that reads Body breaks.
        ''' </summary>
        Public Function GetNorleTraUserFromAdminAuthTokenAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetNorleTraUserFromAdminAuthTokenResponse)
            ' Builds the same request shape as the sync flattened overload, but in separate code,
            ' so a field added to the body must be set in both methods or the Async path sends it
            ' at its default value.
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetNorleTraUserFromAdminAuthTokenRequest = New VelveVel.SoftwareUpdaterConsoleService.GetNorleTraUserFromAdminAuthTokenRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetNorleTraUserFromAdminAuthTokenRequestBody()
            inValue.Body.Token = Token
            ' The interface cast lands on the prefixed Async member above; because the task is
            ' returned unawaited, an exception the channel stores in the task surfaces only when
            ' the caller awaits it.
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetNorleTraUserFromAdminAuthTokenAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Unlike the prefixed members, this request/response member shares its name with the
        ''' flattened overload below; the two coexist as overloads because their parameter lists
        ''' differ, one request object against a Token plus a SearchCriteria string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PerformMachineSearch(ByVal request As VelveVel.SoftwareUpdaterConsoleService.PerformMachineSearchRequest) As VelveVel.SoftwareUpdaterConsoleService.PerformMachineSearchResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.PerformMachineSearch
            ' Callers of this overload build the request themselves, so they must create Body
            ' before setting its fields, exactly as the flattened overload does; a request without
            ' a Body is handed to the channel as it is.
            Return MyBase.Channel.PerformMachineSearch(request)
        End Function
        
        ''' <summary>
        ''' SearchCriteria is passed through without trimming, length checks or any interpretation;
        ''' an empty string or Nothing goes into the body as given, and how it is matched is not
        ''' decided in this class.
        ''' </summary>
        Public Function PerformMachineSearch(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal SearchCriteria As String) As VelveVel.SoftwareUpdaterConsoleService.PerformMachineSearchResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.PerformMachineSearchRequest = New VelveVel.SoftwareUpdaterConsoleService.PerformMachineSearchRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.PerformMachineSearchRequestBody()
            inValue.Body.Token = Token
            inValue.Body.SearchCriteria = SearchCriteria
            ' The interface cast is used even though Me.PerformMachineSearch(inValue) would also
            ' resolve to the request overload by parameter type. Keeping every flattened method on
            ' the interface path means the target follows the Implements clauses, not the public
            ' member names, so renaming a request member leaves this call intact.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.PerformMachineSearchResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).PerformMachineSearch(inValue)
            ' Returns the PerformMachineSearchResult object from the body without inspecting it
            ' for success, failure or Nothing.
            Return retVal.Body.PerformMachineSearchResult
        End Function
        
        ''' <summary>
        ''' Its Async request/response twin also shares the plain name with the flattened Async
        ''' overload, and the two are told apart only by their parameter lists.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PerformMachineSearchAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.PerformMachineSearchRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.PerformMachineSearchResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.PerformMachineSearchAsync
            Return MyBase.Channel.PerformMachineSearchAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns Task(Of PerformMachineSearchResponse), the wrapper rather than
        ''' PerformMachineSearchResult, in line with every other flattened Async overload here;
        ''' after awaiting, the result is at Body.PerformMachineSearchResult.
        ''' </summary>
        Public Function PerformMachineSearchAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal SearchCriteria As String) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.PerformMachineSearchResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.PerformMachineSearchRequest = New VelveVel.SoftwareUpdaterConsoleService.PerformMachineSearchRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.PerformMachineSearchRequestBody()
            inValue.Body.Token = Token
            inValue.Body.SearchCriteria = SearchCriteria
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).PerformMachineSearchAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDatabaseTrendsForMachine(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseTrendsForMachineRequest) As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseTrendsForMachineResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetDatabaseTrendsForMachine
            Return MyBase.Channel.GetDatabaseTrendsForMachine(request)
        End Function
        
        ''' <summary>
        ''' MachineID is an Integer placed into the body without range checks, so zero or negative
        ''' values are sent unchanged. In every flattened overload in this class Token comes first,
        ''' and the body fields are assigned in the same order as the parameters.
        ''' </summary>
        Public Function GetDatabaseTrendsForMachine(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal MachineID As Integer) As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseTrendsForMachineResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseTrendsForMachineRequest = New VelveVel.SoftwareUpdaterConsoleService.GetDatabaseTrendsForMachineRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetDatabaseTrendsForMachineRequestBody()
            inValue.Body.Token = Token
            inValue.Body.MachineID = MachineID
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseTrendsForMachineResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetDatabaseTrendsForMachine(inValue)
            ' Unwraps to GetDatabaseTrendsForMachineResult; the overload neither checks that value
            ' for Nothing nor looks inside it.
            Return retVal.Body.GetDatabaseTrendsForMachineResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDatabaseTrendsForMachineAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseTrendsForMachineRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetDatabaseTrendsForMachineResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetDatabaseTrendsForMachineAsync
            Return MyBase.Channel.GetDatabaseTrendsForMachineAsync(request)
        End Function
        
        ''' <summary>
        ''' Carries the same Token and MachineID as the sync overload, assembled in its own code;
        ''' after awaiting, the trends object is at Body.GetDatabaseTrendsForMachineResult.
        ''' </summary>
        Public Function GetDatabaseTrendsForMachineAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal MachineID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetDatabaseTrendsForMachineResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseTrendsForMachineRequest = New VelveVel.SoftwareUpdaterConsoleService.GetDatabaseTrendsForMachineRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetDatabaseTrendsForMachineRequestBody()
            inValue.Body.Token = Token
            inValue.Body.MachineID = MachineID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetDatabaseTrendsForMachineAsync(inValue)
        End Function
        
        ''' <summary>
        ''' GetDateTime has no message-contract wrapper: it sends no token and the interface returns
        ''' Date directly, so there is no flattened overload and this single public member serves
        ''' both roles.
        ''' </summary>
        Public Function GetDateTime() As Date Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetDateTime
            ' The Date comes back exactly as deserialized from the reply; no time-zone conversion
            ' or change of Kind is applied here, so comparing it with local time is left to the
            ' caller.
            Return MyBase.Channel.GetDateTime
        End Function
        
        ''' <summary>
        ''' The async form likewise yields Task(Of Date) with no response wrapper to unpack, unlike
        ''' every other Async member in this class, which returns a response type.
        ''' </summary>
        Public Function GetDateTimeAsync() As System.Threading.Tasks.Task(Of Date) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetDateTimeAsync
            Return MyBase.Channel.GetDateTimeAsync
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAvailableApplications(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetAvailableApplicationsRequest) As VelveVel.SoftwareUpdaterConsoleService.GetAvailableApplicationsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetAvailableApplications
            Return MyBase.Channel.GetAvailableApplications(request)
        End Function
        
        ''' <summary>
        ''' This overload returns an AvailableApplication() array straight from the body instead of
        ''' a result object. The array is passed back exactly as deserialized, with no empty array
        ''' substituted for Nothing, so code that loops over it should test for Nothing first.
        ''' </summary>
        Public Function GetAvailableApplications(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraAnywhereID As Integer) As VelveVel.SoftwareUpdaterConsoleService.AvailableApplication()
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetAvailableApplicationsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetAvailableApplicationsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetAvailableApplicationsRequestBody()
            inValue.Body.Token = Token
            ' NorleTraAnywhereID is sent as given; a same-named Integer parameter also goes out
            ' with GetAvailableApplicationFiles, GetFileContentWithLogging,
            ' SetFailedFileContentWithLogging and GetDatabaseRules.
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetAvailableApplicationsResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetAvailableApplications(inValue)
            Return retVal.Body.GetAvailableApplicationsResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAvailableApplicationsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetAvailableApplicationsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetAvailableApplicationsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetAvailableApplicationsAsync
            Return MyBase.Channel.GetAvailableApplicationsAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response wrapper, so the array sits at Body.GetAvailableApplicationsResult
        ''' once the task has been awaited.
        ''' </summary>
        Public Function GetAvailableApplicationsAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraAnywhereID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetAvailableApplicationsResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetAvailableApplicationsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetAvailableApplicationsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetAvailableApplicationsRequestBody()
            inValue.Body.Token = Token
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetAvailableApplicationsAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SetFailedFileContentWithLogging(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SetFailedFileContentWithLoggingRequest) As VelveVel.SoftwareUpdaterConsoleService.SetFailedFileContentWithLoggingResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SetFailedFileContentWithLogging
            Return MyBase.Channel.SetFailedFileContentWithLogging(request)
        End Function
        
        ''' <summary>
        ''' Four values travel in the body: the token, the AvailableUpdate object, the identifier
        ''' and ExceptionToLog. ExceptionToLog is a String, so the caller must turn an exception
        ''' into text first, for example with its ToString or Message; this method never sees an
        ''' Exception object and does not shorten long text.
        ''' </summary>
        Public Function SetFailedFileContentWithLogging(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal Update As VelveVel.SoftwareUpdaterConsoleService.AvailableUpdate, ByVal NorleTraAnywhereID As Integer, ByVal ExceptionToLog As String) As VelveVel.SoftwareUpdaterConsoleService.SetFileContentWithLoggingResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SetFailedFileContentWithLoggingRequest = New VelveVel.SoftwareUpdaterConsoleService.SetFailedFileContentWithLoggingRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SetFailedFileContentWithLoggingRequestBody()
            inValue.Body.Token = Token
            inValue.Body.Update = Update
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            inValue.Body.ExceptionToLog = ExceptionToLog
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.SetFailedFileContentWithLoggingResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SetFailedFileContentWithLogging(inValue)
            ' The field read is SetFailedFileContentWithLoggingResult, but its declared type, per
            ' the signature, is SetFileContentWithLoggingResult, without Failed; look the type up
            ' under that shorter name when tracing what comes back.
            Return retVal.Body.SetFailedFileContentWithLoggingResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SetFailedFileContentWithLoggingAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SetFailedFileContentWithLoggingRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SetFailedFileContentWithLoggingResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SetFailedFileContentWithLoggingAsync
            Return MyBase.Channel.SetFailedFileContentWithLoggingAsync(request)
        End Function
        
        ''' <summary>
        ''' Assembles the same four fields as the sync overload in its own code; after awaiting, the
        ''' outcome is at Body.SetFailedFileContentWithLoggingResult, typed as
        ''' SetFileContentWithLoggingResult.
        ''' </summary>
        Public Function SetFailedFileContentWithLoggingAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal Update As VelveVel.SoftwareUpdaterConsoleService.AvailableUpdate, ByVal NorleTraAnywhereID As Integer, ByVal ExceptionToLog As String) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SetFailedFileContentWithLoggingResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SetFailedFileContentWithLoggingRequest = New VelveVel.SoftwareUpdaterConsoleService.SetFailedFileContentWithLoggingRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SetFailedFileContentWithLoggingRequestBody()
            inValue.Body.Token = Token
            inValue.Body.Update = Update
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            inValue.Body.ExceptionToLog = ExceptionToLog
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SetFailedFileContentWithLoggingAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFileContentWithLogging(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetFileContentWithLoggingRequest) As VelveVel.SoftwareUpdaterConsoleService.GetFileContentWithLoggingResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetFileContentWithLogging
            Return MyBase.Channel.GetFileContentWithLogging(request)
        End Function
        
        ''' <summary>
        ''' This variant differs from GetFileContent in two ways: it also sends NorleTraAnywhereID,
        ''' and it returns a result object instead of raw bytes. Callers choosing between the two
        ''' need to handle the different return shapes.
        ''' </summary>
        Public Function GetFileContentWithLogging(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal Update As VelveVel.SoftwareUpdaterConsoleService.AvailableUpdate, ByVal NorleTraAnywhereID As Integer) As VelveVel.SoftwareUpdaterConsoleService.GetFileContentWithLoggingResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetFileContentWithLoggingRequest = New VelveVel.SoftwareUpdaterConsoleService.GetFileContentWithLoggingRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetFileContentWithLoggingRequestBody()
            inValue.Body.Token = Token
            inValue.Body.Update = Update
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            ' Dispatches to the plain-named GetFileContentWithLogging request member, which
            ' differs from this overload only in taking a single request object.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetFileContentWithLoggingResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetFileContentWithLogging(inValue)
            Return retVal.Body.GetFileContentWithLoggingResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFileContentWithLoggingAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetFileContentWithLoggingRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetFileContentWithLoggingResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetFileContentWithLoggingAsync
            Return MyBase.Channel.GetFileContentWithLoggingAsync(request)
        End Function
        
        ''' <summary>
        ''' Sends Token, Update and NorleTraAnywhereID just as the sync version does; after
        ''' awaiting, the result object is at Body.GetFileContentWithLoggingResult.
        ''' </summary>
        Public Function GetFileContentWithLoggingAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal Update As VelveVel.SoftwareUpdaterConsoleService.AvailableUpdate, ByVal NorleTraAnywhereID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetFileContentWithLoggingResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetFileContentWithLoggingRequest = New VelveVel.SoftwareUpdaterConsoleService.GetFileContentWithLoggingRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetFileContentWithLoggingRequestBody()
            inValue.Body.Token = Token
            inValue.Body.Update = Update
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetFileContentWithLoggingAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFileContent(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetFileContentRequest) As VelveVel.SoftwareUpdaterConsoleService.GetFileContentResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetFileContent
            Return MyBase.Channel.GetFileContent(request)
        End Function
        
        ''' <summary>
        ''' Returns Byte() straight from the body, so the whole file content arrives as one array in
        ''' one response; memory use at this layer grows with the file size and nothing here splits
        ''' the download into parts.
        ''' </summary>
        Public Function GetFileContent(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal Update As VelveVel.SoftwareUpdaterConsoleService.AvailableUpdate) As Byte()
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetFileContentRequest = New VelveVel.SoftwareUpdaterConsoleService.GetFileContentRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetFileContentRequestBody()
            inValue.Body.Token = Token
            inValue.Body.Update = Update
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetFileContentResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetFileContent(inValue)
            ' Whatever array the body holds, Nothing or empty included, is handed back unchanged,
            ' so a caller writing it to disk should check it before use.
            Return retVal.Body.GetFileContentResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFileContentAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetFileContentRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetFileContentResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetFileContentAsync
            Return MyBase.Channel.GetFileContentAsync(request)
        End Function
        
        ''' <summary>
        ''' The Async form returns the response wrapper; the bytes are at Body.GetFileContentResult
        ''' once the task has been awaited.
        ''' </summary>
        Public Function GetFileContentAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal Update As VelveVel.SoftwareUpdaterConsoleService.AvailableUpdate) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetFileContentResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetFileContentRequest = New VelveVel.SoftwareUpdaterConsoleService.GetFileContentRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetFileContentRequestBody()
            inValue.Body.Token = Token
            inValue.Body.Update = Update
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetFileContentAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAvailableApplicationFiles(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetAvailableApplicationFilesRequest) As VelveVel.SoftwareUpdaterConsoleService.GetAvailableApplicationFilesResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetAvailableApplicationFiles
            Return MyBase.Channel.GetAvailableApplicationFiles(request)
        End Function
        
        ''' <summary>
        ''' ApplicationName and ApplicationID are both sent as given, and nothing here reconciles
        ''' them or prefers one over the other. The result is a ReleaseInformation object, a type
        ''' whose name matches neither the operation nor the body field it comes from.
        ''' </summary>
        Public Function GetAvailableApplicationFiles(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraAnywhereID As Integer, ByVal ApplicationName As String, ByVal ApplicationID As Integer) As VelveVel.SoftwareUpdaterConsoleService.ReleaseInformation
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetAvailableApplicationFilesRequest = New VelveVel.SoftwareUpdaterConsoleService.GetAvailableApplicationFilesRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetAvailableApplicationFilesRequestBody()
            inValue.Body.Token = Token
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            inValue.Body.ApplicationName = ApplicationName
            inValue.Body.ApplicationID = ApplicationID
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetAvailableApplicationFilesResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetAvailableApplicationFiles(inValue)
            ' The ReleaseInformation value is read from GetAvailableApplicationFilesResult and
            ' returned without any check.
            Return retVal.Body.GetAvailableApplicationFilesResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAvailableApplicationFilesAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetAvailableApplicationFilesRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetAvailableApplicationFilesResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetAvailableApplicationFilesAsync
            Return MyBase.Channel.GetAvailableApplicationFilesAsync(request)
        End Function
        
        ''' <summary>
        ''' Assembles the same four fields in its own code; after awaiting, the ReleaseInformation
        ''' is at Body.GetAvailableApplicationFilesResult.
        ''' </summary>
        Public Function GetAvailableApplicationFilesAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraAnywhereID As Integer, ByVal ApplicationName As String, ByVal ApplicationID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetAvailableApplicationFilesResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetAvailableApplicationFilesRequest = New VelveVel.SoftwareUpdaterConsoleService.GetAvailableApplicationFilesRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetAvailableApplicationFilesRequestBody()
            inValue.Body.Token = Token
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            inValue.Body.ApplicationName = ApplicationName
            inValue.Body.ApplicationID = ApplicationID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetAvailableApplicationFilesAsync(inValue)
        End Function
        
        ''' <summary>
        ''' In this file, every operation whose flattened overload takes only a Token keeps its
        ''' request/response member under the prefixed name, and every operation with more
        ''' parameters reuses the plain operation name for it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetApplicationsAndVersionsAvailableForDeletion(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetApplicationsAndVersionsAvailableForDeletionRequest) As VelveVel.SoftwareUpdaterConsoleService.GetApplicationsAndVersionsAvailableForDeletionResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetApplicationsAndVersionsAvailableForDeletion
            Return MyBase.Channel.GetApplicationsAndVersionsAvailableForDeletion(request)
        End Function
        
        ''' <summary>
        ''' Token is the only input sent; no filter, identifier or paging value travels with this
        ''' request.
        ''' </summary>
        Public Function GetApplicationsAndVersionsAvailableForDeletion(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As VelveVel.SoftwareUpdaterConsoleService.GetApplicationsAndVersionsAvailableForDeletionResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetApplicationsAndVersionsAvailableForDeletionRequest = New VelveVel.SoftwareUpdaterConsoleService.GetApplicationsAndVersionsAvailableForDeletionRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetApplicationsAndVersionsAvailableForDeletionRequestBody()
            inValue.Body.Token = Token
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetApplicationsAndVersionsAvailableForDeletionResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetApplicationsAndVersionsAvailableForDeletion(inValue)
            ' Returns GetApplicationsAndVersionsAvailableForDeletionResult as read from the body;
            ' this method deletes nothing itself, it only passes the query result back.
            Return retVal.Body.GetApplicationsAndVersionsAvailableForDeletionResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetApplicationsAndVersionsAvailableForDeletionAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetApplicationsAndVersionsAvailableForDeletionRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetApplicationsAndVersionsAvailableForDeletionResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetApplicationsAndVersionsAvailableForDeletionAsync
            Return MyBase.Channel.GetApplicationsAndVersionsAvailableForDeletionAsync(request)
        End Function
        
        ''' <summary>
        ''' Reaches the prefixed Async member through the interface; after awaiting, read
        ''' Body.GetApplicationsAndVersionsAvailableForDeletionResult.
        ''' </summary>
        Public Function GetApplicationsAndVersionsAvailableForDeletionAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetApplicationsAndVersionsAvailableForDeletionResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetApplicationsAndVersionsAvailableForDeletionRequest = New VelveVel.SoftwareUpdaterConsoleService.GetApplicationsAndVersionsAvailableForDeletionRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetApplicationsAndVersionsAvailableForDeletionRequestBody()
            inValue.Body.Token = Token
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetApplicationsAndVersionsAvailableForDeletionAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Another Token-only operation, so its request/response member also carries the prefixed
        ''' name and is hidden from IntelliSense.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetActiveDirectoryUserList(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetActiveDirectoryUserListRequest) As VelveVel.SoftwareUpdaterConsoleService.GetActiveDirectoryUserListResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetActiveDirectoryUserList
            Return MyBase.Channel.GetActiveDirectoryUserList(request)
        End Function
        
        ''' <summary>
        ''' Only the token is sent; the user list result is returned without filtering or sorting on
        ''' this side.
        ''' </summary>
        Public Function GetActiveDirectoryUserList(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As VelveVel.SoftwareUpdaterConsoleService.GetActiveDirectoryUserListResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetActiveDirectoryUserListRequest = New VelveVel.SoftwareUpdaterConsoleService.GetActiveDirectoryUserListRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetActiveDirectoryUserListRequestBody()
            inValue.Body.Token = Token
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetActiveDirectoryUserListResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetActiveDirectoryUserList(inValue)
            Return retVal.Body.GetActiveDirectoryUserListResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetActiveDirectoryUserListAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetActiveDirectoryUserListRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetActiveDirectoryUserListResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetActiveDirectoryUserListAsync
            Return MyBase.Channel.GetActiveDirectoryUserListAsync(request)
        End Function
        
        ''' <summary>
        ''' After awaiting, the list result is at Body.GetActiveDirectoryUserListResult, since the
        ''' Async overload returns the wrapper.
        ''' </summary>
        Public Function GetActiveDirectoryUserListAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetActiveDirectoryUserListResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetActiveDirectoryUserListRequest = New VelveVel.SoftwareUpdaterConsoleService.GetActiveDirectoryUserListRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetActiveDirectoryUserListRequestBody()
            inValue.Body.Token = Token
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetActiveDirectoryUserListAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_UserLastLoginReport(ByVal request As VelveVel.SoftwareUpdaterConsoleService.UserLastLoginReportRequest) As VelveVel.SoftwareUpdaterConsoleService.UserLastLoginReportResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.UserLastLoginReport
            Return MyBase.Channel.UserLastLoginReport(request)
        End Function
        
        ''' <summary>
        ''' Sends no date range or user filter, only the token, so any narrowing of the report
        ''' happens on the caller's side after it is returned.
        ''' </summary>
        Public Function UserLastLoginReport(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As VelveVel.SoftwareUpdaterConsoleService.UserLastLoginReportResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.UserLastLoginReportRequest = New VelveVel.SoftwareUpdaterConsoleService.UserLastLoginReportRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.UserLastLoginReportRequestBody()
            inValue.Body.Token = Token
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.UserLastLoginReportResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).UserLastLoginReport(inValue)
            Return retVal.Body.UserLastLoginReportResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_UserLastLoginReportAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.UserLastLoginReportRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.UserLastLoginReportResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.UserLastLoginReportAsync
            Return MyBase.Channel.UserLastLoginReportAsync(request)
        End Function
        
        ''' <summary>
        ''' After awaiting, the report is at Body.UserLastLoginReportResult.
        ''' </summary>
        Public Function UserLastLoginReportAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.UserLastLoginReportResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.UserLastLoginReportRequest = New VelveVel.SoftwareUpdaterConsoleService.UserLastLoginReportRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.UserLastLoginReportRequestBody()
            inValue.Body.Token = Token
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).UserLastLoginReportAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SendEmailToFieldEngineer(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SendEmailToFieldEngineerRequest) As VelveVel.SoftwareUpdaterConsoleService.SendEmailToFieldEngineerResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SendEmailToFieldEngineer
            Return MyBase.Channel.SendEmailToFieldEngineer(request)
        End Function
        
        ''' <summary>
        ''' This operation calls its identifier AnywhereID, while the other operations use
        ''' NorleTraAnywhereID. The body field must be set under this name or the value is not sent.
        ''' </summary>
        Public Function SendEmailToFieldEngineer(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal FieldEngineerEmailAddress As String, ByVal AnywhereID As Integer) As VelveVel.SoftwareUpdaterConsoleService.SendEmailToFieldEngineerResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SendEmailToFieldEngineerRequest = New VelveVel.SoftwareUpdaterConsoleService.SendEmailToFieldEngineerRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SendEmailToFieldEngineerRequestBody()
            inValue.Body.Token = Token
            ' The address string is neither validated nor trimmed here; an empty or malformed
            ' address goes into the body unchanged.
            inValue.Body.FieldEngineerEmailAddress = FieldEngineerEmailAddress
            inValue.Body.AnywhereID = AnywhereID
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.SendEmailToFieldEngineerResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SendEmailToFieldEngineer(inValue)
            Return retVal.Body.SendEmailToFieldEngineerResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SendEmailToFieldEngineerAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SendEmailToFieldEngineerRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SendEmailToFieldEngineerResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SendEmailToFieldEngineerAsync
            Return MyBase.Channel.SendEmailToFieldEngineerAsync(request)
        End Function
        
        ''' <summary>
        ''' Sets the same three fields as the sync overload, again under the AnywhereID body name;
        ''' after awaiting, the result is at Body.SendEmailToFieldEngineerResult.
        ''' </summary>
        Public Function SendEmailToFieldEngineerAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal FieldEngineerEmailAddress As String, ByVal AnywhereID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SendEmailToFieldEngineerResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SendEmailToFieldEngineerRequest = New VelveVel.SoftwareUpdaterConsoleService.SendEmailToFieldEngineerRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SendEmailToFieldEngineerRequestBody()
            inValue.Body.Token = Token
            inValue.Body.FieldEngineerEmailAddress = FieldEngineerEmailAddress
            inValue.Body.AnywhereID = AnywhereID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SendEmailToFieldEngineerAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetFieldEngineers(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetFieldEngineersRequest) As VelveVel.SoftwareUpdaterConsoleService.GetFieldEngineersResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetFieldEngineers
            Return MyBase.Channel.GetFieldEngineers(request)
        End Function
        
        ''' <summary>
        ''' Token-only like the other prefixed operations; the result object is returned as read
        ''' from the body.
        ''' </summary>
        Public Function GetFieldEngineers(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As VelveVel.SoftwareUpdaterConsoleService.GetFieldEngineersResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetFieldEngineersRequest = New VelveVel.SoftwareUpdaterConsoleService.GetFieldEngineersRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetFieldEngineersRequestBody()
            inValue.Body.Token = Token
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetFieldEngineersResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetFieldEngineers(inValue)
            Return retVal.Body.GetFieldEngineersResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetFieldEngineersAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetFieldEngineersRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetFieldEngineersResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetFieldEngineersAsync
            Return MyBase.Channel.GetFieldEngineersAsync(request)
        End Function
        
        ''' <summary>
        ''' After awaiting, the engineers result is at Body.GetFieldEngineersResult.
        ''' </summary>
        Public Function GetFieldEngineersAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetFieldEngineersResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetFieldEngineersRequest = New VelveVel.SoftwareUpdaterConsoleService.GetFieldEngineersRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetFieldEngineersRequestBody()
            inValue.Body.Token = Token
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetFieldEngineersAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateDatabaseWidgets(ByVal request As VelveVel.SoftwareUpdaterConsoleService.UpdateDatabaseWidgetsRequest) As VelveVel.SoftwareUpdaterConsoleService.UpdateDatabaseWidgetsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.UpdateDatabaseWidgets
            Return MyBase.Channel.UpdateDatabaseWidgets(request)
        End Function
        
        ''' <summary>
        ''' DatabaseType is a plain Integer passed through unchecked; GetDatabaseWidgets takes a
        ''' parameter of the same name and type.
        ''' </summary>
        Public Function UpdateDatabaseWidgets(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal DatabaseType As Integer, ByVal DatabaseWidgets() As VelveVel.SoftwareUpdaterConsoleService.DatabaseWidget) As VelveVel.SoftwareUpdaterConsoleService.UpdateDatabaseWidgetResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.UpdateDatabaseWidgetsRequest = New VelveVel.SoftwareUpdaterConsoleService.UpdateDatabaseWidgetsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.UpdateDatabaseWidgetsRequestBody()
            inValue.Body.Token = Token
            inValue.Body.DatabaseType = DatabaseType
            ' The body stores the caller's array reference itself, not a copy; an empty array and
            ' Nothing are both passed on without distinction here.
            inValue.Body.DatabaseWidgets = DatabaseWidgets
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.UpdateDatabaseWidgetsResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).UpdateDatabaseWidgets(inValue)
            ' The declared return type is UpdateDatabaseWidgetResult, singular, while the field
            ' read is UpdateDatabaseWidgetsResult, plural; search for the singular name when
            ' tracing the type.
            Return retVal.Body.UpdateDatabaseWidgetsResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateDatabaseWidgetsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.UpdateDatabaseWidgetsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.UpdateDatabaseWidgetsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.UpdateDatabaseWidgetsAsync
            Return MyBase.Channel.UpdateDatabaseWidgetsAsync(request)
        End Function
        
        ''' <summary>
        ''' The request built here still holds the caller's DatabaseWidgets array after this method
        ''' returns and while the task runs, so that array should be left unchanged until the task
        ''' completes.
        ''' </summary>
        Public Function UpdateDatabaseWidgetsAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal DatabaseType As Integer, ByVal DatabaseWidgets() As VelveVel.SoftwareUpdaterConsoleService.DatabaseWidget) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.UpdateDatabaseWidgetsResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.UpdateDatabaseWidgetsRequest = New VelveVel.SoftwareUpdaterConsoleService.UpdateDatabaseWidgetsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.UpdateDatabaseWidgetsRequestBody()
            inValue.Body.Token = Token
            inValue.Body.DatabaseType = DatabaseType
            inValue.Body.DatabaseWidgets = DatabaseWidgets
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).UpdateDatabaseWidgetsAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDatabaseWidgets(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseWidgetsRequest) As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseWidgetsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetDatabaseWidgets
            Return MyBase.Channel.GetDatabaseWidgets(request)
        End Function
        
        ''' <summary>
        ''' The return type is GetDatabaseWidgetResult, singular, though the field read is
        ''' GetDatabaseWidgetsResult; DatabaseType is sent unchecked, as in UpdateDatabaseWidgets.
        ''' </summary>
        Public Function GetDatabaseWidgets(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal DatabaseType As Integer) As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseWidgetResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseWidgetsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetDatabaseWidgetsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetDatabaseWidgetsRequestBody()
            inValue.Body.Token = Token
            inValue.Body.DatabaseType = DatabaseType
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseWidgetsResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetDatabaseWidgets(inValue)
            Return retVal.Body.GetDatabaseWidgetsResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDatabaseWidgetsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseWidgetsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetDatabaseWidgetsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetDatabaseWidgetsAsync
            Return MyBase.Channel.GetDatabaseWidgetsAsync(request)
        End Function
        
        ''' <summary>
        ''' After awaiting, the widgets result is at Body.GetDatabaseWidgetsResult.
        ''' </summary>
        Public Function GetDatabaseWidgetsAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal DatabaseType As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetDatabaseWidgetsResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseWidgetsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetDatabaseWidgetsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetDatabaseWidgetsRequestBody()
            inValue.Body.Token = Token
            inValue.Body.DatabaseType = DatabaseType
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetDatabaseWidgetsAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDatabaseRules(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseRulesRequest) As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseRulesResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetDatabaseRules
            Return MyBase.Channel.GetDatabaseRules(request)
        End Function
        
        ''' <summary>
        ''' Returns a GetInitialSystemRulesResult even though the operation is GetDatabaseRules and
        ''' the body field read is GetDatabaseRulesResult; the type name is the one to search for.
        ''' </summary>
        Public Function GetDatabaseRules(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraAnywhereID As Integer) As VelveVel.SoftwareUpdaterConsoleService.GetInitialSystemRulesResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseRulesRequest = New VelveVel.SoftwareUpdaterConsoleService.GetDatabaseRulesRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetDatabaseRulesRequestBody()
            inValue.Body.Token = Token
            ' NorleTraAnywhereID is forwarded unchanged, with no check for zero or negative values.
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            ' Dispatches through the interface like every other flattened overload here, and
            ' blocks until the channel returns the rules response.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseRulesResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetDatabaseRules(inValue)
            Return retVal.Body.GetDatabaseRulesResult
        End Function
    End Class
    
End Namespace
