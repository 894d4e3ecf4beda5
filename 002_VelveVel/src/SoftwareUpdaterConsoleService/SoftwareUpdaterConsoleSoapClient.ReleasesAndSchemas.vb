' Wraps a SOAP service's operations as typed calls on a WCF ClientBase client. The operations
' cover general releases, release cloning, file exclusions, application file uploads, schemas,
' Anywhere lookups, download statistics and release schedules. An operation can have two shapes. A
' message-level member takes and returns the whole request/response wrapper and hands it to
' MyBase.Channel. A flat overload builds a new request and body from its arguments, then calls
' back through the SoftwareUpdaterConsoleSoap interface, so the message reaches the channel
' through whichever member carries the Implements clause. Synchronous flat overloads return only
' Body.<Operation>Result, while asynchronous ones return the channel's Task of the full response.
' The members here read no fields of their own; the only shared state they use is the channel that
' ClientBase holds.
Namespace SoftwareUpdaterConsoleService
    
    Partial Public Class SoftwareUpdaterConsoleSoapClient
        Inherits System.ServiceModel.ClientBase(Of VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap)
        Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap
        
        ''' <summary>
        ''' Flat synchronous form of the download-statistics call. It packs the token,
        ''' NorleTraAnywhereID and the DateFrom/DateTo range into a new request and blocks until the
        ''' reply arrives. It then returns only Body.HistoricalDownloadsPerAnywhereIDResult, so the
        ''' caller never handles the response wrapper. No ordering is checked between the two dates:
        ''' a DateFrom later than DateTo is copied into the body exactly as given. Nothing here
        ''' catches exceptions, so any fault or communication error from the channel call reaches
        ''' the caller directly.
        ''' </summary>
        Public Function HistoricalDownloadsPerAnywhereID(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraAnywhereID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date) As VelveVel.SoftwareUpdaterConsoleService.DownloadStatisticsStructure
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.HistoricalDownloadsPerAnywhereIDRequest = New VelveVel.SoftwareUpdaterConsoleService.HistoricalDownloadsPerAnywhereIDRequest()
            ' Body gets a new instance before any field is written, so the assignments below never
            ' depend on what the request constructor left in it. Because each call builds its own
            ' request and body, no request data carries over from one call to the next.
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.HistoricalDownloadsPerAnywhereIDRequestBody()
            inValue.Body.Token = Token
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            inValue.Body.DateFrom = DateFrom
            inValue.Body.DateTo = DateTo
            ' The cast to SoftwareUpdaterConsoleSoap binds the call to the member that implements
            ' the interface's HistoricalDownloadsPerAnywhereID, whatever that member is named in
            ' this class. The message therefore takes the same route to the channel as a
            ' message-level call.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.HistoricalDownloadsPerAnywhereIDResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).HistoricalDownloadsPerAnywhereID(inValue)
            ' If a reply came back with Body set to Nothing, this dereference would throw
            ' NullReferenceException instead of returning Nothing. A result field that is Nothing
            ' inside a present body is returned as Nothing.
            Return retVal.Body.HistoricalDownloadsPerAnywhereIDResult
        End Function
        
        ''' <summary>
        ''' Message-level asynchronous member: it implements the interface's
        ''' HistoricalDownloadsPerAnywhereIDAsync and passes the caller's request to the channel
        ''' without reading or changing any of its fields. The Advanced EditorBrowsable setting
        ''' keeps it out of default IntelliSense listings, which points callers toward the flat
        ''' overload below. That overload still ends up here through its interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HistoricalDownloadsPerAnywhereIDAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.HistoricalDownloadsPerAnywhereIDRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.HistoricalDownloadsPerAnywhereIDResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.HistoricalDownloadsPerAnywhereIDAsync
            Return MyBase.Channel.HistoricalDownloadsPerAnywhereIDAsync(request)
        End Function
        
        ''' <summary>
        ''' Flat asynchronous counterpart of the first method. It builds the same request from the
        ''' same four arguments, but returns the Task of the full
        ''' HistoricalDownloadsPerAnywhereIDResponse rather than the unwrapped statistics. The
        ''' caller awaits it and reads Body.HistoricalDownloadsPerAnywhereIDResult itself, because
        ''' no continuation is attached here.
        ''' </summary>
        Public Function HistoricalDownloadsPerAnywhereIDAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraAnywhereID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.HistoricalDownloadsPerAnywhereIDResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.HistoricalDownloadsPerAnywhereIDRequest = New VelveVel.SoftwareUpdaterConsoleService.HistoricalDownloadsPerAnywhereIDRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.HistoricalDownloadsPerAnywhereIDRequestBody()
            inValue.Body.Token = Token
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            inValue.Body.DateFrom = DateFrom
            inValue.Body.DateTo = DateTo
            ' The Task is returned as soon as the channel produces it; this method does no
            ' awaiting. Any fault therefore shows up when the caller waits on or inspects the
            ' Task.
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).HistoricalDownloadsPerAnywhereIDAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Implements the interface's GetAllVersionsOnGeneralRelease by passing the caller-built
        ''' request to MyBase.Channel and returning the response untouched. Every synchronous flat
        ''' call for this operation arrives here through the interface cast. Anything added to this
        ''' member therefore applies to both entry points.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAllVersionsOnGeneralRelease(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetAllVersionsOnGeneralReleaseRequest) As VelveVel.SoftwareUpdaterConsoleService.GetAllVersionsOnGeneralReleaseResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetAllVersionsOnGeneralRelease
            Return MyBase.Channel.GetAllVersionsOnGeneralRelease(request)
        End Function
        
        ''' <summary>
        ''' Flat overload taking only the token and FetchDeleted. FetchDeleted is a plain Boolean
        ''' copied into the body; True and False both produce a request, and this method does
        ''' nothing else with it. The value returned is Body.GetAllVersionsOnGeneralReleaseResult of
        ''' the reply.
        ''' </summary>
        Public Function GetAllVersionsOnGeneralRelease(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal FetchDeleted As Boolean) As VelveVel.SoftwareUpdaterConsoleService.GetAllVersionsOnGeneralReleaseResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetAllVersionsOnGeneralReleaseRequest = New VelveVel.SoftwareUpdaterConsoleService.GetAllVersionsOnGeneralReleaseRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetAllVersionsOnGeneralReleaseRequestBody()
            inValue.Body.Token = Token
            inValue.Body.FetchDeleted = FetchDeleted
            ' Going through the interface rather than calling the channel here keeps a single
            ' route for the message: flat overload, then the implementing member, then the
            ' channel.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetAllVersionsOnGeneralReleaseResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetAllVersionsOnGeneralRelease(inValue)
            Return retVal.Body.GetAllVersionsOnGeneralReleaseResult
        End Function
        
        ''' <summary>
        ''' Asynchronous message-level member for the same operation. It forwards the request to the
        ''' channel and returns the channel's Task unchanged, so that Task alone decides both
        ''' completion and any fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAllVersionsOnGeneralReleaseAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetAllVersionsOnGeneralReleaseRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetAllVersionsOnGeneralReleaseResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetAllVersionsOnGeneralReleaseAsync
            Return MyBase.Channel.GetAllVersionsOnGeneralReleaseAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the same token and FetchDeleted body as the synchronous overload, but returns the
        ''' Task of GetAllVersionsOnGeneralReleaseResponse. After completion, callers find the
        ''' versions result in Body.GetAllVersionsOnGeneralReleaseResult.
        ''' </summary>
        Public Function GetAllVersionsOnGeneralReleaseAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal FetchDeleted As Boolean) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetAllVersionsOnGeneralReleaseResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetAllVersionsOnGeneralReleaseRequest = New VelveVel.SoftwareUpdaterConsoleService.GetAllVersionsOnGeneralReleaseRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetAllVersionsOnGeneralReleaseRequestBody()
            inValue.Body.Token = Token
            inValue.Body.FetchDeleted = FetchDeleted
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetAllVersionsOnGeneralReleaseAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Implements the interface's CloneGeneralRelease. Its flat overload returns
        ''' CloneReleaseResult, the same result type that the flat CloneRelease returns, so one
        ''' piece of handling code can accept the outcome of either clone call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CloneGeneralRelease(ByVal request As VelveVel.SoftwareUpdaterConsoleService.CloneGeneralReleaseRequest) As VelveVel.SoftwareUpdaterConsoleService.CloneGeneralReleaseResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.CloneGeneralRelease
            Return MyBase.Channel.CloneGeneralRelease(request)
        End Function
        
        ''' <summary>
        ''' Sends a single VersionID together with the token. VersionID is an Integer, unlike the
        ''' String Version parameters taken by PutApplicationFile and
        ''' GetSchemaUpdateHistoryOverview, and no conversion between the two kinds happens anywhere
        ''' in this class. A zero or negative ID is not rejected here.
        ''' </summary>
        Public Function CloneGeneralRelease(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal VersionID As Integer) As VelveVel.SoftwareUpdaterConsoleService.CloneReleaseResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.CloneGeneralReleaseRequest = New VelveVel.SoftwareUpdaterConsoleService.CloneGeneralReleaseRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.CloneGeneralReleaseRequestBody()
            inValue.Body.Token = Token
            inValue.Body.VersionID = VersionID
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.CloneGeneralReleaseResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).CloneGeneralRelease(inValue)
            ' Unwraps Body.CloneGeneralReleaseResult from the reply. The full
            ' CloneGeneralReleaseResponse is discarded once this field is read.
            Return retVal.Body.CloneGeneralReleaseResult
        End Function
        
        ''' <summary>
        ''' Asynchronous message-level member for CloneGeneralRelease; the flat async overload
        ''' reaches it through the interface cast. It adds nothing to the request before handing it
        ''' to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CloneGeneralReleaseAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.CloneGeneralReleaseRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.CloneGeneralReleaseResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.CloneGeneralReleaseAsync
            Return MyBase.Channel.CloneGeneralReleaseAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous flat form: it builds the same VersionID body as the synchronous version,
        ''' but returns the Task of CloneGeneralReleaseResponse rather than the CloneReleaseResult
        ''' inside it.
        ''' </summary>
        Public Function CloneGeneralReleaseAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal VersionID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.CloneGeneralReleaseResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.CloneGeneralReleaseRequest = New VelveVel.SoftwareUpdaterConsoleService.CloneGeneralReleaseRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.CloneGeneralReleaseRequestBody()
            inValue.Body.Token = Token
            inValue.Body.VersionID = VersionID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).CloneGeneralReleaseAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Implements CloneRelease, a separate operation from CloneGeneralRelease even though their
        ''' flat parameters match. The two use distinct request and response types, so a request
        ''' built for one cannot be passed to the other's message-level member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CloneRelease(ByVal request As VelveVel.SoftwareUpdaterConsoleService.CloneReleaseRequest) As VelveVel.SoftwareUpdaterConsoleService.CloneReleaseResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.CloneRelease
            Return MyBase.Channel.CloneRelease(request)
        End Function
        
        ''' <summary>
        ''' The argument list is identical to CloneGeneralRelease(Token, VersionID), so either name
        ''' compiles at a call site and only the method name decides which operation runs. For
        ''' example, CloneRelease(token, 12) sends a CloneReleaseRequest whose Body.VersionID is 12
        ''' and returns that reply's Body.CloneReleaseResult.
        ''' </summary>
        Public Function CloneRelease(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal VersionID As Integer) As VelveVel.SoftwareUpdaterConsoleService.CloneReleaseResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.CloneReleaseRequest = New VelveVel.SoftwareUpdaterConsoleService.CloneReleaseRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.CloneReleaseRequestBody()
            inValue.Body.Token = Token
            inValue.Body.VersionID = VersionID
            ' This blocks the calling thread until the channel returns a response or throws.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.CloneReleaseResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).CloneRelease(inValue)
            Return retVal.Body.CloneReleaseResult
        End Function
        
        ''' <summary>
        ''' Asynchronous message-level CloneRelease: it passes the request to the channel's
        ''' CloneReleaseAsync and returns that Task as it is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CloneReleaseAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.CloneReleaseRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.CloneReleaseResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.CloneReleaseAsync
            Return MyBase.Channel.CloneReleaseAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the CloneRelease body and returns the Task of the whole response. Unlike the
        ''' synchronous overload it does no Body unwrapping, so awaiting it yields a
        ''' CloneReleaseResponse and not a CloneReleaseResult.
        ''' </summary>
        Public Function CloneReleaseAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal VersionID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.CloneReleaseResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.CloneReleaseRequest = New VelveVel.SoftwareUpdaterConsoleService.CloneReleaseRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.CloneReleaseRequestBody()
            inValue.Body.Token = Token
            inValue.Body.VersionID = VersionID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).CloneReleaseAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Implements SetFileExclusions by forwarding the request unchanged. The application ID and
        ''' the exclusion entries travel together inside the request's Body.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SetFileExclusions(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SetFileExclusionsRequest) As VelveVel.SoftwareUpdaterConsoleService.SetFileExclusionsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SetFileExclusions
            Return MyBase.Channel.SetFileExclusions(request)
        End Function
        
        ''' <summary>
        ''' Sends an ApplicationID together with an array of FileExclusionStructure entries and
        ''' returns a FileExclusionPutResult. The array is not checked for Nothing or for being
        ''' empty, and duplicates are not removed. For example, a two-element array holding the same
        ''' entry twice is placed in the body with both elements.
        ''' </summary>
        Public Function SetFileExclusions(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal ApplicationID As Integer, ByVal FileExclusionStructures() As VelveVel.SoftwareUpdaterConsoleService.FileExclusionStructure) As VelveVel.SoftwareUpdaterConsoleService.FileExclusionPutResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SetFileExclusionsRequest = New VelveVel.SoftwareUpdaterConsoleService.SetFileExclusionsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SetFileExclusionsRequestBody()
            inValue.Body.Token = Token
            inValue.Body.ApplicationID = ApplicationID
            inValue.Body.FileExclusionStructures = FileExclusionStructures
            ' All exclusion entries go in this one request, so a single round trip carries the
            ' whole array, however many entries it holds.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.SetFileExclusionsResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SetFileExclusions(inValue)
            Return retVal.Body.SetFileExclusionsResult
        End Function
        
        ''' <summary>
        ''' Asynchronous message-level SetFileExclusions: it forwards the request to the channel and
        ''' returns the channel's Task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SetFileExclusionsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SetFileExclusionsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SetFileExclusionsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SetFileExclusionsAsync
            Return MyBase.Channel.SetFileExclusionsAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the same body as the synchronous overload: token, ApplicationID and exclusion
        ''' array. The Task's result is the full SetFileExclusionsResponse, and the
        ''' FileExclusionPutResult sits at Body.SetFileExclusionsResult.
        ''' </summary>
        Public Function SetFileExclusionsAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal ApplicationID As Integer, ByVal FileExclusionStructures() As VelveVel.SoftwareUpdaterConsoleService.FileExclusionStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SetFileExclusionsResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SetFileExclusionsRequest = New VelveVel.SoftwareUpdaterConsoleService.SetFileExclusionsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SetFileExclusionsRequestBody()
            inValue.Body.Token = Token
            inValue.Body.ApplicationID = ApplicationID
            inValue.Body.FileExclusionStructures = FileExclusionStructures
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SetFileExclusionsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Implements GetFileExclusions. Like SetFileExclusions it takes an ApplicationID, and it
        ''' forwards the caller's request to the channel without changing it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFileExclusions(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetFileExclusionsRequest) As VelveVel.SoftwareUpdaterConsoleService.GetFileExclusionsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetFileExclusions
            Return MyBase.Channel.GetFileExclusions(request)
        End Function
        
        ''' <summary>
        ''' Takes only the token and ApplicationID and returns FileExclusionResult, a different type
        ''' from SetFileExclusions' FileExclusionPutResult. Tracing GetFileExclusions(token, 7): a
        ''' new request gets Body.Token = token and Body.ApplicationID = 7, the interface call
        ''' carries it to the channel, and the reply's Body.GetFileExclusionsResult is returned.
        ''' </summary>
        Public Function GetFileExclusions(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal ApplicationID As Integer) As VelveVel.SoftwareUpdaterConsoleService.FileExclusionResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetFileExclusionsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetFileExclusionsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetFileExclusionsRequestBody()
            inValue.Body.Token = Token
            inValue.Body.ApplicationID = ApplicationID
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetFileExclusionsResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetFileExclusions(inValue)
            ' Only the result field is passed back; the rest of the response wrapper is dropped
            ' here.
            Return retVal.Body.GetFileExclusionsResult
        End Function
        
        ''' <summary>
        ''' Asynchronous message-level GetFileExclusions; the flat async overload below arrives here
        ''' through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFileExclusionsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetFileExclusionsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetFileExclusionsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetFileExclusionsAsync
            Return MyBase.Channel.GetFileExclusionsAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous flat form keyed by ApplicationID. It returns the Task of
        ''' GetFileExclusionsResponse, so callers read Body.GetFileExclusionsResult after awaiting.
        ''' </summary>
        Public Function GetFileExclusionsAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal ApplicationID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetFileExclusionsResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetFileExclusionsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetFileExclusionsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetFileExclusionsRequestBody()
            inValue.Body.Token = Token
            inValue.Body.ApplicationID = ApplicationID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetFileExclusionsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Implements PutApplicationFile by handing the caller's request, including its file
        ''' structure, to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PutApplicationFile(ByVal request As VelveVel.SoftwareUpdaterConsoleService.PutApplicationFileRequest) As VelveVel.SoftwareUpdaterConsoleService.PutApplicationFileResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.PutApplicationFile
            Return MyBase.Channel.PutApplicationFile(request)
        End Function
        
        ''' <summary>
        ''' Sends a PutFileStructure with a Version string and an ApplicationID, and returns
        ''' PutApplicationFileStructure. Version is copied as received, so Nothing or any text
        ''' reaches the body unvalidated. This method never looks inside FileStruct.
        ''' </summary>
        Public Function PutApplicationFile(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal FileStruct As VelveVel.SoftwareUpdaterConsoleService.PutFileStructure, ByVal Version As String, ByVal ApplicationID As Integer) As VelveVel.SoftwareUpdaterConsoleService.PutApplicationFileStructure
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.PutApplicationFileRequest = New VelveVel.SoftwareUpdaterConsoleService.PutApplicationFileRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.PutApplicationFileRequestBody()
            inValue.Body.Token = Token
            inValue.Body.FileStruct = FileStruct
            inValue.Body.Version = Version
            inValue.Body.ApplicationID = ApplicationID
            ' The whole FileStruct travels in one request message, and the calling thread waits
            ' here until the reply arrives or the channel throws.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.PutApplicationFileResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).PutApplicationFile(inValue)
            Return retVal.Body.PutApplicationFileResult
        End Function
        
        ''' <summary>
        ''' Asynchronous message-level PutApplicationFile; it returns the channel's Task without
        ''' touching the request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PutApplicationFileAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.PutApplicationFileRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.PutApplicationFileResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.PutApplicationFileAsync
            Return MyBase.Channel.PutApplicationFileAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the same four-field body as the synchronous overload, but returns the Task of the
        ''' full PutApplicationFileResponse. The PutApplicationFileStructure is at
        ''' Body.PutApplicationFileResult.
        ''' </summary>
        Public Function PutApplicationFileAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal FileStruct As VelveVel.SoftwareUpdaterConsoleService.PutFileStructure, ByVal Version As String, ByVal ApplicationID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.PutApplicationFileResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.PutApplicationFileRequest = New VelveVel.SoftwareUpdaterConsoleService.PutApplicationFileRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.PutApplicationFileRequestBody()
            inValue.Body.Token = Token
            inValue.Body.FileStruct = FileStruct
            inValue.Body.Version = Version
            inValue.Body.ApplicationID = ApplicationID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).PutApplicationFileAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Implements GetSchemaUpdateHistoryOverview, forwarding the caller's request message
        ''' straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSchemaUpdateHistoryOverview(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetSchemaUpdateHistoryOverviewRequest) As VelveVel.SoftwareUpdaterConsoleService.GetSchemaUpdateHistoryOverviewResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetSchemaUpdateHistoryOverview
            Return MyBase.Channel.GetSchemaUpdateHistoryOverview(request)
        End Function
        
        ''' <summary>
        ''' Flat overload keyed by a Version string. It returns SchemaUpdateHistoryOverviewResult,
        ''' and Version is copied without any check, so Nothing or any text is sent as it is.
        ''' </summary>
        Public Function GetSchemaUpdateHistoryOverview(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal Version As String) As VelveVel.SoftwareUpdaterConsoleService.SchemaUpdateHistoryOverviewResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetSchemaUpdateHistoryOverviewRequest = New VelveVel.SoftwareUpdaterConsoleService.GetSchemaUpdateHistoryOverviewRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetSchemaUpdateHistoryOverviewRequestBody()
            inValue.Body.Token = Token
            inValue.Body.Version = Version
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetSchemaUpdateHistoryOverviewResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetSchemaUpdateHistoryOverview(inValue)
            ' Returns only the overview result from the reply body.
            Return retVal.Body.GetSchemaUpdateHistoryOverviewResult
        End Function
        
        ''' <summary>
        ''' Asynchronous message-level member for the schema history overview; it passes the request
        ''' to the channel and returns its Task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSchemaUpdateHistoryOverviewAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetSchemaUpdateHistoryOverviewRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetSchemaUpdateHistoryOverviewResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetSchemaUpdateHistoryOverviewAsync
            Return MyBase.Channel.GetSchemaUpdateHistoryOverviewAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous flat form taking the same token and Version string. The caller receives the
        ''' Task of the whole response and unwraps Body.GetSchemaUpdateHistoryOverviewResult itself.
        ''' </summary>
        Public Function GetSchemaUpdateHistoryOverviewAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal Version As String) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetSchemaUpdateHistoryOverviewResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetSchemaUpdateHistoryOverviewRequest = New VelveVel.SoftwareUpdaterConsoleService.GetSchemaUpdateHistoryOverviewRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetSchemaUpdateHistoryOverviewRequestBody()
            inValue.Body.Token = Token
            inValue.Body.Version = Version
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetSchemaUpdateHistoryOverviewAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Implements the interface's GetLatestSchema under a longer name, which leaves the short
        ''' name GetLatestSchema to the token-only overload below. Code holding a
        ''' GetLatestSchemaRequest reaches this member by its long name or through the
        ''' SoftwareUpdaterConsoleSoap interface; the short name on the class does not lead here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetLatestSchema(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetLatestSchemaRequest) As VelveVel.SoftwareUpdaterConsoleService.GetLatestSchemaResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetLatestSchema
            Return MyBase.Channel.GetLatestSchema(request)
        End Function
        
        ''' <summary>
        ''' Token-only overload: the body carries nothing but the token, so the caller has no
        ''' parameter for choosing a schema. It returns SchemaResult, the same type AddSchema
        ''' returns.
        ''' </summary>
        Public Function GetLatestSchema(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As VelveVel.SoftwareUpdaterConsoleService.SchemaResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetLatestSchemaRequest = New VelveVel.SoftwareUpdaterConsoleService.GetLatestSchemaRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetLatestSchemaRequestBody()
            inValue.Body.Token = Token
            ' The interface cast matters most here. Me.GetLatestSchema(inValue) would look up the
            ' short name, which on this class belongs to the token-only overload, so only the cast
            ' reaches the long-named implementing member.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetLatestSchemaResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetLatestSchema(inValue)
            Return retVal.Body.GetLatestSchemaResult
        End Function
        
        ''' <summary>
        ''' Asynchronous implementing member, also under a long name for the same reason. It
        ''' forwards the request to the channel's GetLatestSchemaAsync.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetLatestSchemaAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetLatestSchemaRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetLatestSchemaResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetLatestSchemaAsync
            Return MyBase.Channel.GetLatestSchemaAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous token-only call. Because the implementing async member carries the long
        ''' name, the interface cast is again the route to the channel. The Task yields a
        ''' GetLatestSchemaResponse, with the SchemaResult in Body.GetLatestSchemaResult.
        ''' </summary>
        Public Function GetLatestSchemaAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetLatestSchemaResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetLatestSchemaRequest = New VelveVel.SoftwareUpdaterConsoleService.GetLatestSchemaRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetLatestSchemaRequestBody()
            inValue.Body.Token = Token
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetLatestSchemaAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Implements AddSchema by passing the caller's request to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddSchema(ByVal request As VelveVel.SoftwareUpdaterConsoleService.AddSchemaRequest) As VelveVel.SoftwareUpdaterConsoleService.AddSchemaResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.AddSchema
            Return MyBase.Channel.AddSchema(request)
        End Function
        
        ''' <summary>
        ''' Sends a Schema string, an Integer MinimumVersion and two more strings,
        ''' ProgramaticDetails and ProgramaticDetailsSchema, and returns SchemaResult. None of the
        ''' strings is checked for Nothing or content, and a zero or negative MinimumVersion is not
        ''' rejected. All five values go into the body exactly as received.
        ''' </summary>
        Public Function AddSchema(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal Schema As String, ByVal MinimumVersion As Integer, ByVal ProgramaticDetails As String, ByVal ProgramaticDetailsSchema As String) As VelveVel.SoftwareUpdaterConsoleService.SchemaResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.AddSchemaRequest = New VelveVel.SoftwareUpdaterConsoleService.AddSchemaRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.AddSchemaRequestBody()
            inValue.Body.Token = Token
            inValue.Body.Schema = Schema
            ' MinimumVersion stays an Integer in the body; no step in this class turns it into or
            ' out of the String Version used by other calls.
            inValue.Body.MinimumVersion = MinimumVersion
            inValue.Body.ProgramaticDetails = ProgramaticDetails
            inValue.Body.ProgramaticDetailsSchema = ProgramaticDetailsSchema
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.AddSchemaResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).AddSchema(inValue)
            Return retVal.Body.AddSchemaResult
        End Function
        
        ''' <summary>
        ''' Asynchronous message-level AddSchema; it returns the channel's Task for the caller's
        ''' request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddSchemaAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.AddSchemaRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.AddSchemaResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.AddSchemaAsync
            Return MyBase.Channel.AddSchemaAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous flat form carrying the same five values as the synchronous overload. The
        ''' result is the Task of AddSchemaResponse, whose Body.AddSchemaResult holds the
        ''' SchemaResult.
        ''' </summary>
        Public Function AddSchemaAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal Schema As String, ByVal MinimumVersion As Integer, ByVal ProgramaticDetails As String, ByVal ProgramaticDetailsSchema As String) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.AddSchemaResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.AddSchemaRequest = New VelveVel.SoftwareUpdaterConsoleService.AddSchemaRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.AddSchemaRequestBody()
            inValue.Body.Token = Token
            inValue.Body.Schema = Schema
            inValue.Body.MinimumVersion = MinimumVersion
            inValue.Body.ProgramaticDetails = ProgramaticDetails
            inValue.Body.ProgramaticDetailsSchema = ProgramaticDetailsSchema
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).AddSchemaAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Implements GetAnywhereNameFromID, forwarding the request message to the channel without
        ''' changes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAnywhereNameFromID(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereNameFromIDRequest) As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereNameFromIDResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetAnywhereNameFromID
            Return MyBase.Channel.GetAnywhereNameFromID(request)
        End Function
        
        ''' <summary>
        ''' Takes an AnywhereID, the same parameter name that GetExtendedAnywhereDetails and
        ''' SchemaDownloadsPerAnywhereID use, and returns GetAnywhereNameFromIDResult. Zero or
        ''' negative IDs are passed on without a check.
        ''' </summary>
        Public Function GetAnywhereNameFromID(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal AnywhereID As Integer) As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereNameFromIDResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereNameFromIDRequest = New VelveVel.SoftwareUpdaterConsoleService.GetAnywhereNameFromIDRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetAnywhereNameFromIDRequestBody()
            inValue.Body.Token = Token
            inValue.Body.AnywhereID = AnywhereID
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereNameFromIDResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetAnywhereNameFromID(inValue)
            Return retVal.Body.GetAnywhereNameFromIDResult
        End Function
        
        ''' <summary>
        ''' Asynchronous message-level name lookup; it returns the channel's Task for the given
        ''' request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAnywhereNameFromIDAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereNameFromIDRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetAnywhereNameFromIDResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetAnywhereNameFromIDAsync
            Return MyBase.Channel.GetAnywhereNameFromIDAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous flat form that returns the Task of the full GetAnywhereNameFromIDResponse
        ''' instead of the unwrapped result.
        ''' </summary>
        Public Function GetAnywhereNameFromIDAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal AnywhereID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetAnywhereNameFromIDResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereNameFromIDRequest = New VelveVel.SoftwareUpdaterConsoleService.GetAnywhereNameFromIDRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetAnywhereNameFromIDRequestBody()
            inValue.Body.Token = Token
            inValue.Body.AnywhereID = AnywhereID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetAnywhereNameFromIDAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Implements GetExtendedAnywhereDetails by handing the request to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetExtendedAnywhereDetails(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetExtendedAnywhereDetailsRequest) As VelveVel.SoftwareUpdaterConsoleService.GetExtendedAnywhereDetailsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetExtendedAnywhereDetails
            Return MyBase.Channel.GetExtendedAnywhereDetails(request)
        End Function
        
        ''' <summary>
        ''' Same token-plus-AnywhereID request shape as GetAnywhereNameFromID, but a separate
        ''' operation that returns GetExtendedAnywhereDetailsResult. Fetching both the name and the
        ''' extended details for one ID takes two round trips, because no member here combines them.
        ''' </summary>
        Public Function GetExtendedAnywhereDetails(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal AnywhereID As Integer) As VelveVel.SoftwareUpdaterConsoleService.GetExtendedAnywhereDetailsResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetExtendedAnywhereDetailsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetExtendedAnywhereDetailsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetExtendedAnywhereDetailsRequestBody()
            inValue.Body.Token = Token
            inValue.Body.AnywhereID = AnywhereID
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetExtendedAnywhereDetailsResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetExtendedAnywhereDetails(inValue)
            ' Only the extended-details result from the reply body goes back to the caller.
            Return retVal.Body.GetExtendedAnywhereDetailsResult
        End Function
        
        ''' <summary>
        ''' Asynchronous message-level member for the extended details; it forwards to the channel
        ''' and returns its Task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetExtendedAnywhereDetailsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetExtendedAnywhereDetailsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetExtendedAnywhereDetailsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetExtendedAnywhereDetailsAsync
            Return MyBase.Channel.GetExtendedAnywhereDetailsAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous flat form: callers await the response and read
        ''' Body.GetExtendedAnywhereDetailsResult themselves.
        ''' </summary>
        Public Function GetExtendedAnywhereDetailsAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal AnywhereID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetExtendedAnywhereDetailsResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetExtendedAnywhereDetailsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetExtendedAnywhereDetailsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetExtendedAnywhereDetailsRequestBody()
            inValue.Body.Token = Token
            inValue.Body.AnywhereID = AnywhereID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetExtendedAnywhereDetailsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Implements SchemaDownloadsPerAnywhereID, passing the caller's request message straight
        ''' to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SchemaDownloadsPerAnywhereID(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SchemaDownloadsPerAnywhereIDRequest) As VelveVel.SoftwareUpdaterConsoleService.SchemaDownloadsPerAnywhereIDResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SchemaDownloadsPerAnywhereID
            Return MyBase.Channel.SchemaDownloadsPerAnywhereID(request)
        End Function
        
        ''' <summary>
        ''' Takes AnywhereID, whereas HistoricalDownloadsPerAnywhereID takes NorleTraAnywhereID. No
        ''' mapping between the two is done in this class.
        ''' </summary>
        Public Function SchemaDownloadsPerAnywhereID(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal AnywhereID As Integer) As VelveVel.SoftwareUpdaterConsoleService.SchemaDownloadsPerAnywhereIDResult
            ' A new request is built on every call, and the AnywhereID argument goes into
            ' Body.AnywhereID exactly as received.
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SchemaDownloadsPerAnywhereIDRequest = New VelveVel.SoftwareUpdaterConsoleService.SchemaDownloadsPerAnywhereIDRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SchemaDownloadsPerAnywhereIDRequestBody()
            inValue.Body.Token = Token
            inValue.Body.AnywhereID = AnywhereID
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.SchemaDownloadsPerAnywhereIDResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SchemaDownloadsPerAnywhereID(inValue)
            ' Returns SchemaDownloadsPerAnywhereIDResult taken from the reply body; the rest of
            ' the wrapper is discarded.
            Return retVal.Body.SchemaDownloadsPerAnywhereIDResult
        End Function
        
        ''' <summary>
        ''' Asynchronous message-level member for schema downloads; it returns the channel's Task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SchemaDownloadsPerAnywhereIDAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SchemaDownloadsPerAnywhereIDRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SchemaDownloadsPerAnywhereIDResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SchemaDownloadsPerAnywhereIDAsync
            Return MyBase.Channel.SchemaDownloadsPerAnywhereIDAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous flat form built from the token and AnywhereID. The Task's result is the
        ''' whole SchemaDownloadsPerAnywhereIDResponse.
        ''' </summary>
        Public Function SchemaDownloadsPerAnywhereIDAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal AnywhereID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SchemaDownloadsPerAnywhereIDResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SchemaDownloadsPerAnywhereIDRequest = New VelveVel.SoftwareUpdaterConsoleService.SchemaDownloadsPerAnywhereIDRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SchemaDownloadsPerAnywhereIDRequestBody()
            inValue.Body.Token = Token
            inValue.Body.AnywhereID = AnywhereID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SchemaDownloadsPerAnywhereIDAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Implements UpdateReleaseSchedules by forwarding the request, with its array of schedule
        ''' details, to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateReleaseSchedules(ByVal request As VelveVel.SoftwareUpdaterConsoleService.UpdateReleaseSchedulesRequest) As VelveVel.SoftwareUpdaterConsoleService.UpdateReleaseSchedulesResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.UpdateReleaseSchedules
            Return MyBase.Channel.UpdateReleaseSchedules(request)
        End Function
        
        ''' <summary>
        ''' Sends an array of ReleaseScheduleDetail entries in one request and returns
        ''' UpdateReleaseSchedulesResult. The array goes into the body as given: Nothing, an empty
        ''' array or repeated entries are not filtered, and every entry travels in the same message,
        ''' so one call covers the whole batch.
        ''' </summary>
        Public Function UpdateReleaseSchedules(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal lstScheduleDetails() As VelveVel.SoftwareUpdaterConsoleService.ReleaseScheduleDetail) As VelveVel.SoftwareUpdaterConsoleService.UpdateReleaseSchedulesResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.UpdateReleaseSchedulesRequest = New VelveVel.SoftwareUpdaterConsoleService.UpdateReleaseSchedulesRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.UpdateReleaseSchedulesRequestBody()
            inValue.Body.Token = Token
            inValue.Body.lstScheduleDetails = lstScheduleDetails
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.UpdateReleaseSchedulesResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).UpdateReleaseSchedules(inValue)
            ' The single result returned here covers the whole submitted array, not one result per
            ' entry.
            Return retVal.Body.UpdateReleaseSchedulesResult
        End Function
        
        ''' <summary>
        ''' Asynchronous message-level UpdateReleaseSchedules; it forwards the request to the
        ''' channel and returns the Task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateReleaseSchedulesAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.UpdateReleaseSchedulesRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.UpdateReleaseSchedulesResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.UpdateReleaseSchedulesAsync
            Return MyBase.Channel.UpdateReleaseSchedulesAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous flat form with the same token and schedule array. The caller receives the
        ''' Task of UpdateReleaseSchedulesResponse and reads Body.UpdateReleaseSchedulesResult.
        ''' </summary>
        Public Function UpdateReleaseSchedulesAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal lstScheduleDetails() As VelveVel.SoftwareUpdaterConsoleService.ReleaseScheduleDetail) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.UpdateReleaseSchedulesResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.UpdateReleaseSchedulesRequest = New VelveVel.SoftwareUpdaterConsoleService.UpdateReleaseSchedulesRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.UpdateReleaseSchedulesRequestBody()
            inValue.Body.Token = Token
            inValue.Body.lstScheduleDetails = lstScheduleDetails
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).UpdateReleaseSchedulesAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Implements the interface's ReleaseScheduleReloadChecker under a longer name, which
        ''' leaves the short name to the token-only overload below. A caller holding a request
        ''' message uses this long name or the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_ReleaseScheduleReloadChecker(ByVal request As VelveVel.SoftwareUpdaterConsoleService.ReleaseScheduleReloadCheckerRequest) As VelveVel.SoftwareUpdaterConsoleService.ReleaseScheduleReloadCheckerResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.ReleaseScheduleReloadChecker
            Return MyBase.Channel.ReleaseScheduleReloadChecker(request)
        End Function
        
        ''' <summary>
        ''' Token-only call returning ReleaseScheduleDetailResult, the same type that
        ''' GetReleaseScheduleDetails and GetReleaseScheduleDetailsForReleasePhase return, so one
        ''' handler can consume the output of all three. The body carries nothing except the token.
        ''' </summary>
        Public Function ReleaseScheduleReloadChecker(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As VelveVel.SoftwareUpdaterConsoleService.ReleaseScheduleDetailResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.ReleaseScheduleReloadCheckerRequest = New VelveVel.SoftwareUpdaterConsoleService.ReleaseScheduleReloadCheckerRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.ReleaseScheduleReloadCheckerRequestBody()
            inValue.Body.Token = Token
            ' As with GetLatestSchema, the short name here belongs to this overload, so the
            ' interface cast is what reaches the long-named implementing member and the channel.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.ReleaseScheduleReloadCheckerResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).ReleaseScheduleReloadChecker(inValue)
            Return retVal.Body.ReleaseScheduleReloadCheckerResult
        End Function
        
        ''' <summary>
        ''' Asynchronous implementing member, again under a long name; it forwards to the channel's
        ''' ReleaseScheduleReloadCheckerAsync.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_ReleaseScheduleReloadCheckerAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.ReleaseScheduleReloadCheckerRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.ReleaseScheduleReloadCheckerResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.ReleaseScheduleReloadCheckerAsync
            Return MyBase.Channel.ReleaseScheduleReloadCheckerAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous token-only form that goes through the interface cast to the long-named
        ''' member. Awaiting it yields a ReleaseScheduleReloadCheckerResponse rather than the
        ''' ReleaseScheduleDetailResult inside it.
        ''' </summary>
        Public Function ReleaseScheduleReloadCheckerAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.ReleaseScheduleReloadCheckerResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.ReleaseScheduleReloadCheckerRequest = New VelveVel.SoftwareUpdaterConsoleService.ReleaseScheduleReloadCheckerRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.ReleaseScheduleReloadCheckerRequestBody()
            inValue.Body.Token = Token
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).ReleaseScheduleReloadCheckerAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Implements GetReleaseScheduleDetailsForReleasePhase, handing the caller's request to the
        ''' channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetReleaseScheduleDetailsForReleasePhase(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetReleaseScheduleDetailsForReleasePhaseRequest) As VelveVel.SoftwareUpdaterConsoleService.GetReleaseScheduleDetailsForReleasePhaseResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetReleaseScheduleDetailsForReleasePhase
            Return MyBase.Channel.GetReleaseScheduleDetailsForReleasePhase(request)
        End Function
        
        ''' <summary>
        ''' Sends a ReleasePhase string instead of an ID. The string is copied as given, with no
        ''' check for Nothing, letter case or allowed values, and the result type is
        ''' ReleaseScheduleDetailResult.
        ''' </summary>
        Public Function GetReleaseScheduleDetailsForReleasePhase(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal ReleasePhase As String) As VelveVel.SoftwareUpdaterConsoleService.ReleaseScheduleDetailResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetReleaseScheduleDetailsForReleasePhaseRequest = New VelveVel.SoftwareUpdaterConsoleService.GetReleaseScheduleDetailsForReleasePhaseRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetReleaseScheduleDetailsForReleasePhaseRequestBody()
            inValue.Body.Token = Token
            inValue.Body.ReleasePhase = ReleasePhase
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetReleaseScheduleDetailsForReleasePhaseResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetReleaseScheduleDetailsForReleasePhase(inValue)
            ' The reply's result field is returned and the response wrapper is dropped.
            Return retVal.Body.GetReleaseScheduleDetailsForReleasePhaseResult
        End Function
        
        ''' <summary>
        ''' Asynchronous message-level member for the per-phase schedule details; it returns the
        ''' channel's Task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetReleaseScheduleDetailsForReleasePhaseAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetReleaseScheduleDetailsForReleasePhaseRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetReleaseScheduleDetailsForReleasePhaseResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetReleaseScheduleDetailsForReleasePhaseAsync
            Return MyBase.Channel.GetReleaseScheduleDetailsForReleasePhaseAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous flat form taking the same token and ReleasePhase string. It returns the
        ''' Task of the full response, with the details at
        ''' Body.GetReleaseScheduleDetailsForReleasePhaseResult.
        ''' </summary>
        Public Function GetReleaseScheduleDetailsForReleasePhaseAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal ReleasePhase As String) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetReleaseScheduleDetailsForReleasePhaseResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetReleaseScheduleDetailsForReleasePhaseRequest = New VelveVel.SoftwareUpdaterConsoleService.GetReleaseScheduleDetailsForReleasePhaseRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetReleaseScheduleDetailsForReleasePhaseRequestBody()
            inValue.Body.Token = Token
            inValue.Body.ReleasePhase = ReleasePhase
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetReleaseScheduleDetailsForReleasePhaseAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Implements the interface's GetReleaseScheduleDetails under a longer name, so the short
        ''' name stays free for the token-only overload that follows.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetReleaseScheduleDetails(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetReleaseScheduleDetailsRequest) As VelveVel.SoftwareUpdaterConsoleService.GetReleaseScheduleDetailsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetReleaseScheduleDetails
            Return MyBase.Channel.GetReleaseScheduleDetails(request)
        End Function
        
        ''' <summary>
        ''' Token-only overload returning ReleaseScheduleDetailResult. It differs from
        ''' GetReleaseScheduleDetailsForReleasePhase only in sending no ReleasePhase, since the body
        ''' holds the token alone.
        ''' </summary>
        Public Function GetReleaseScheduleDetails(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As VelveVel.SoftwareUpdaterConsoleService.ReleaseScheduleDetailResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetReleaseScheduleDetailsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetReleaseScheduleDetailsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetReleaseScheduleDetailsRequestBody()
            inValue.Body.Token = Token
            ' The short name on the class is this overload itself, so the interface cast is the
            ' only route from here to the long-named implementing member and the channel.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetReleaseScheduleDetailsResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetReleaseScheduleDetails(inValue)
            Return retVal.Body.GetReleaseScheduleDetailsResult
        End Function
    End Class
End Namespace
