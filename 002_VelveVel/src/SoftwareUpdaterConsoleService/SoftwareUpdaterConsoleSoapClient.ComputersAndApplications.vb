' Exposes the service's computer, remote-site and application operations as a WCF client built on
' ClientBase, with two layers for each operation. Each contract member marked Implements takes a
' whole request message and passes it straight to MyBase.Channel, so that channel is the state
' those members share. Each overload whose first parameter is a Token builds the request, creates
' its Body before setting any field, and sends it through a cast of Me to the contract interface.
' The synchronous overloads return the result held in the response Body, while the Async overloads
' return the contract member's Task of the full response, which the caller awaits and unwraps.
' Nothing on this side checks or changes an argument: Nothing, zero, negative numbers and empty
' arrays all go into the message as passed.
Option Strict On
Option Explicit On


Namespace SoftwareUpdaterConsoleService
    
    Partial Public Class SoftwareUpdaterConsoleSoapClient
        Inherits System.ServiceModel.ClientBase(Of VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap)
        Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap
        
        ''' <summary>
        ''' Builds a SaveAnywhereClientsCustomSQLQueryRequest from the token, aID and sQry, and
        ''' returns the contract's async Task without awaiting it. The caller awaits that Task and
        ''' reads the outcome from the response's Body. sQry is copied into the body exactly as
        ''' passed, and Nothing is sent as Nothing.
        ''' </summary>
        Public Function SaveAnywhereClientsCustomSQLQueryAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal aID As Integer, ByVal sQry As String) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SaveAnywhereClientsCustomSQLQueryResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SaveAnywhereClientsCustomSQLQueryRequest = New VelveVel.SoftwareUpdaterConsoleService.SaveAnywhereClientsCustomSQLQueryRequest()
            ' Each call gets its own new Body, created before any field is assigned, so no value
            ' carries over from an earlier request built by this client.
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SaveAnywhereClientsCustomSQLQueryRequestBody()
            inValue.Body.Token = Token
            inValue.Body.aID = aID
            inValue.Body.sQry = sQry
            ' The cast to the contract interface sends the call to the member of this class that
            ' implements SaveAnywhereClientsCustomSQLQueryAsync. A faulted or cancelled Task
            ' reaches the caller unchanged.
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SaveAnywhereClientsCustomSQLQueryAsync(inValue)
        End Function
        
        ''' <summary>
        ''' This is the contract member for ConsolePasswordChanged. It hands the caller's complete
        ''' request message to the ClientBase channel and returns the channel's response unchanged.
        ''' EditorBrowsable Advanced keeps it out of ordinary IntelliSense listings, so most callers
        ''' see the Token overload below instead.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ConsolePasswordChanged(ByVal request As VelveVel.SoftwareUpdaterConsoleService.ConsolePasswordChangedRequest) As VelveVel.SoftwareUpdaterConsoleService.ConsolePasswordChangedResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.ConsolePasswordChanged
            ' MyBase.Channel is the proxy ClientBase provides for this client's endpoint. A SOAP
            ' fault from the service comes back as a FaultException, and a transport or timeout
            ' failure as a CommunicationException or TimeoutException, raised from this line to
            ' the caller.
            Return MyBase.Channel.ConsolePasswordChanged(request)
        End Function
        
        ''' <summary>
        ''' This is the synchronous convenience form. It packs the four arguments into a
        ''' ConsolePasswordChangedRequest, sends it through the contract member above, and returns
        ''' only the ConsolePasswordChangedResult from the response body. MachineID and AnywhereID
        ''' are separate Integers placed side by side in the body, and nothing here relates one to
        ''' the other.
        ''' </summary>
        Public Function ConsolePasswordChanged(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal MachineID As Integer, ByVal AnywhereID As Integer, ByVal NewConsolePassword As String) As VelveVel.SoftwareUpdaterConsoleService.ConsolePasswordChangedResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.ConsolePasswordChangedRequest = New VelveVel.SoftwareUpdaterConsoleService.ConsolePasswordChangedRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.ConsolePasswordChangedRequestBody()
            inValue.Body.Token = Token
            inValue.Body.MachineID = MachineID
            inValue.Body.AnywhereID = AnywhereID
            ' The new password travels in the body as the caller gave it. No trimming, length
            ' limit or emptiness check is applied before sending.
            inValue.Body.NewConsolePassword = NewConsolePassword
            ' This call blocks until the channel returns a response or throws. Going through the
            ' interface makes it land on the Implements member declared just above, which forwards
            ' to the channel.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.ConsolePasswordChangedResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).ConsolePasswordChanged(inValue)
            ' Only the result object is handed back, and the response wrapper is dropped. The read
            ' goes through retVal.Body with no guard, so a response whose Body is Nothing would
            ' raise NullReferenceException at this point.
            Return retVal.Body.ConsolePasswordChangedResult
        End Function
        
        ''' <summary>
        ''' This is the async contract member. It returns the channel's Task directly, adding no
        ''' await or continuation, so completion, faults and cancellation are all observed on that
        ''' Task by whoever awaits it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ConsolePasswordChangedAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.ConsolePasswordChangedRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.ConsolePasswordChangedResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.ConsolePasswordChangedAsync
            Return MyBase.Channel.ConsolePasswordChangedAsync(request)
        End Function
        
        ''' <summary>
        ''' This async counterpart of the Token overload fills the request the same way, but returns
        ''' Task(Of ConsolePasswordChangedResponse). The caller must await it and read
        ''' Body.ConsolePasswordChangedResult itself, which is the unwrapping step the synchronous
        ''' version does for them.
        ''' </summary>
        Public Function ConsolePasswordChangedAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal MachineID As Integer, ByVal AnywhereID As Integer, ByVal NewConsolePassword As String) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.ConsolePasswordChangedResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.ConsolePasswordChangedRequest = New VelveVel.SoftwareUpdaterConsoleService.ConsolePasswordChangedRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.ConsolePasswordChangedRequestBody()
            inValue.Body.Token = Token
            inValue.Body.MachineID = MachineID
            inValue.Body.AnywhereID = AnywhereID
            inValue.Body.NewConsolePassword = NewConsolePassword
            ' The interface cast reaches ConsolePasswordChangedAsync(request) above, so the Task
            ' returned here is the channel's own Task.
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).ConsolePasswordChangedAsync(inValue)
        End Function
        
        ''' <summary>
        ''' This is the contract member for GetComputerHistoryFromUniqueIdentifier. It sends the
        ''' prebuilt request to the channel and returns the whole response message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetComputerHistoryFromUniqueIdentifier(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetComputerHistoryFromUniqueIdentifierRequest) As VelveVel.SoftwareUpdaterConsoleService.GetComputerHistoryFromUniqueIdentifierResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetComputerHistoryFromUniqueIdentifier
            ' Like the other contract members, this line is the only point in the operation that
            ' touches the channel. Any change to how the request is sent affects both the Token
            ' overload and callers who build the request themselves.
            Return MyBase.Channel.GetComputerHistoryFromUniqueIdentifier(request)
        End Function
        
        ''' <summary>
        ''' Both identifier strings go into the request untouched. The client does not interpret
        ''' UniqueIdentifierType or check that it matches the form of UniqueIdentifier, so whatever
        ''' pairing the caller passes is what the service receives.
        ''' </summary>
        Public Function GetComputerHistoryFromUniqueIdentifier(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal UniqueIdentifier As String, ByVal UniqueIdentifierType As String) As VelveVel.SoftwareUpdaterConsoleService.GetComputerHistoryFromUniqueIdentifierResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetComputerHistoryFromUniqueIdentifierRequest = New VelveVel.SoftwareUpdaterConsoleService.GetComputerHistoryFromUniqueIdentifierRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetComputerHistoryFromUniqueIdentifierRequestBody()
            inValue.Body.Token = Token
            inValue.Body.UniqueIdentifier = UniqueIdentifier
            inValue.Body.UniqueIdentifierType = UniqueIdentifierType
            ' The synchronous path blocks here. The response message comes back from the channel
            ' through the Implements member above.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetComputerHistoryFromUniqueIdentifierResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetComputerHistoryFromUniqueIdentifier(inValue)
            ' The caller receives only the GetComputerHistoryFromUniqueIdentifierResult carried in
            ' the body, not the response envelope.
            Return retVal.Body.GetComputerHistoryFromUniqueIdentifierResult
        End Function
        
        ''' <summary>
        ''' This async contract member hands the request to the channel and returns its Task of the
        ''' full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetComputerHistoryFromUniqueIdentifierAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetComputerHistoryFromUniqueIdentifierRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetComputerHistoryFromUniqueIdentifierResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetComputerHistoryFromUniqueIdentifierAsync
            Return MyBase.Channel.GetComputerHistoryFromUniqueIdentifierAsync(request)
        End Function
        
        ''' <summary>
        ''' This overload builds the same request as the synchronous Token overload but does not
        ''' wait for a reply. The returned Task yields the whole
        ''' GetComputerHistoryFromUniqueIdentifierResponse, and the result sits at
        ''' Body.GetComputerHistoryFromUniqueIdentifierResult.
        ''' </summary>
        Public Function GetComputerHistoryFromUniqueIdentifierAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal UniqueIdentifier As String, ByVal UniqueIdentifierType As String) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetComputerHistoryFromUniqueIdentifierResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetComputerHistoryFromUniqueIdentifierRequest = New VelveVel.SoftwareUpdaterConsoleService.GetComputerHistoryFromUniqueIdentifierRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetComputerHistoryFromUniqueIdentifierRequestBody()
            inValue.Body.Token = Token
            inValue.Body.UniqueIdentifier = UniqueIdentifier
            inValue.Body.UniqueIdentifierType = UniqueIdentifierType
            ' The request object is not kept after this line, so the client holds no per-call
            ' state once the Task is returned.
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetComputerHistoryFromUniqueIdentifierAsync(inValue)
        End Function
        
        ''' <summary>
        ''' This is the contract member for AddComputerSecureDetails. It passes the request message
        ''' straight to the channel and returns the channel's response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddComputerSecureDetails(ByVal request As VelveVel.SoftwareUpdaterConsoleService.AddComputerSecureDetailsRequest) As VelveVel.SoftwareUpdaterConsoleService.AddComputerSecureDetailsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.AddComputerSecureDetails
            Return MyBase.Channel.AddComputerSecureDetails(request)
        End Function
        
        ''' <summary>
        ''' The ComputerSecureDetails object is sent as one body field next to the token. The client
        ''' neither copies it nor inspects its fields, and the service's verdict comes back as an
        ''' AddComputerSecureDetailsResult.
        ''' </summary>
        Public Function AddComputerSecureDetails(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal ComputerSecureDetails As VelveVel.SoftwareUpdaterConsoleService.ComputerSecureDetails) As VelveVel.SoftwareUpdaterConsoleService.AddComputerSecureDetailsResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.AddComputerSecureDetailsRequest = New VelveVel.SoftwareUpdaterConsoleService.AddComputerSecureDetailsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.AddComputerSecureDetailsRequestBody()
            inValue.Body.Token = Token
            ' The body keeps a reference to the caller's ComputerSecureDetails instance. If the
            ' caller changes that instance before serialization happens, the changed values are
            ' what get sent.
            inValue.Body.ComputerSecureDetails = ComputerSecureDetails
            ' This is a blocking round trip through the interface to the Implements member above,
            ' and then to the channel.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.AddComputerSecureDetailsResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).AddComputerSecureDetails(inValue)
            Return retVal.Body.AddComputerSecureDetailsResult
        End Function
        
        ''' <summary>
        ''' This async contract member returns the channel's Task of
        ''' AddComputerSecureDetailsResponse unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddComputerSecureDetailsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.AddComputerSecureDetailsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.AddComputerSecureDetailsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.AddComputerSecureDetailsAsync
            Return MyBase.Channel.AddComputerSecureDetailsAsync(request)
        End Function
        
        ''' <summary>
        ''' This is the asynchronous Token overload. The request is built just as in the synchronous
        ''' form, and the Task resolves to the full response, whose Body carries
        ''' AddComputerSecureDetailsResult.
        ''' </summary>
        Public Function AddComputerSecureDetailsAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal ComputerSecureDetails As VelveVel.SoftwareUpdaterConsoleService.ComputerSecureDetails) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.AddComputerSecureDetailsResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.AddComputerSecureDetailsRequest = New VelveVel.SoftwareUpdaterConsoleService.AddComputerSecureDetailsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.AddComputerSecureDetailsRequestBody()
            inValue.Body.Token = Token
            inValue.Body.ComputerSecureDetails = ComputerSecureDetails
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).AddComputerSecureDetailsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' This is the contract member for AddNewComputerSetup. It forwards the request message to
        ''' the channel and returns the channel's response unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddNewComputerSetup(ByVal request As VelveVel.SoftwareUpdaterConsoleService.AddNewComputerSetupRequest) As VelveVel.SoftwareUpdaterConsoleService.AddNewComputerSetupResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.AddNewComputerSetup
            Return MyBase.Channel.AddNewComputerSetup(request)
        End Function
        
        ''' <summary>
        ''' This overload sends two independent objects, ComputerAssignments and
        ''' ComputerSetupChecklist, in one request body together with the token. The client does not
        ''' check that they describe the same computer or that either is present. A single
        ''' AddNewComputerSetupResult is returned for the pair.
        ''' </summary>
        Public Function AddNewComputerSetup(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal ComputerAssignments As VelveVel.SoftwareUpdaterConsoleService.ComputerAssignments, ByVal ComputerSetupChecklist As VelveVel.SoftwareUpdaterConsoleService.ComputerSetupChecklist) As VelveVel.SoftwareUpdaterConsoleService.AddNewComputerSetupResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.AddNewComputerSetupRequest = New VelveVel.SoftwareUpdaterConsoleService.AddNewComputerSetupRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.AddNewComputerSetupRequestBody()
            inValue.Body.Token = Token
            ' Both objects are assigned into the body before the send, and the order of the two
            ' assignments does not matter, because both are in place when the call below runs.
            inValue.Body.ComputerAssignments = ComputerAssignments
            inValue.Body.ComputerSetupChecklist = ComputerSetupChecklist
            ' The call blocks until the round trip through the channel completes or throws.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.AddNewComputerSetupResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).AddNewComputerSetup(inValue)
            Return retVal.Body.AddNewComputerSetupResult
        End Function
        
        ''' <summary>
        ''' This async contract member returns the channel's Task directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddNewComputerSetupAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.AddNewComputerSetupRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.AddNewComputerSetupResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.AddNewComputerSetupAsync
            Return MyBase.Channel.AddNewComputerSetupAsync(request)
        End Function
        
        ''' <summary>
        ''' This async form takes the same two objects, but returns the Task of the whole
        ''' AddNewComputerSetupResponse. The caller reads Body.AddNewComputerSetupResult after
        ''' awaiting.
        ''' </summary>
        Public Function AddNewComputerSetupAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal ComputerAssignments As VelveVel.SoftwareUpdaterConsoleService.ComputerAssignments, ByVal ComputerSetupChecklist As VelveVel.SoftwareUpdaterConsoleService.ComputerSetupChecklist) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.AddNewComputerSetupResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.AddNewComputerSetupRequest = New VelveVel.SoftwareUpdaterConsoleService.AddNewComputerSetupRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.AddNewComputerSetupRequestBody()
            inValue.Body.Token = Token
            inValue.Body.ComputerAssignments = ComputerAssignments
            inValue.Body.ComputerSetupChecklist = ComputerSetupChecklist
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).AddNewComputerSetupAsync(inValue)
        End Function
        
        ''' <summary>
        ''' This is the contract member for EditComputer. It hands the complete request to the
        ''' channel and returns the channel's response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EditComputer(ByVal request As VelveVel.SoftwareUpdaterConsoleService.EditComputerRequest) As VelveVel.SoftwareUpdaterConsoleService.EditComputerResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.EditComputer
            Return MyBase.Channel.EditComputer(request)
        End Function
        
        ''' <summary>
        ''' As a worked trace, EditComputer(token, detail) creates an EditComputerRequest, gives it
        ''' a new body, and sets Body.Token to token and Body.EditComputerDetail to detail. Through
        ''' the interface cast it reaches the Implements member, which calls Channel.EditComputer,
        ''' and the response's Body.EditComputerResult is what this method returns.
        ''' </summary>
        Public Function EditComputer(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal EditComputerDetail As VelveVel.SoftwareUpdaterConsoleService.EditComputerDetail) As VelveVel.SoftwareUpdaterConsoleService.EditComputerResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.EditComputerRequest = New VelveVel.SoftwareUpdaterConsoleService.EditComputerRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.EditComputerRequestBody()
            inValue.Body.Token = Token
            ' The whole set of changes travels in this one EditComputerDetail object. Which
            ' computer it targets is decided by its contents, not by any separate argument of this
            ' method.
            inValue.Body.EditComputerDetail = EditComputerDetail
            ' The request goes through the interface so that it reaches the request-level
            ' EditComputer member rather than this Token overload.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.EditComputerResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).EditComputer(inValue)
            Return retVal.Body.EditComputerResult
        End Function
        
        ''' <summary>
        ''' This async contract member passes the request to the channel and returns its Task of
        ''' EditComputerResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EditComputerAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.EditComputerRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.EditComputerResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.EditComputerAsync
            Return MyBase.Channel.EditComputerAsync(request)
        End Function
        
        ''' <summary>
        ''' This overload returns the Task of the full EditComputerResponse instead of the unwrapped
        ''' result, so callers awaiting it must read Body.EditComputerResult themselves.
        ''' </summary>
        Public Function EditComputerAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal EditComputerDetail As VelveVel.SoftwareUpdaterConsoleService.EditComputerDetail) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.EditComputerResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.EditComputerRequest = New VelveVel.SoftwareUpdaterConsoleService.EditComputerRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.EditComputerRequestBody()
            inValue.Body.Token = Token
            inValue.Body.EditComputerDetail = EditComputerDetail
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).EditComputerAsync(inValue)
        End Function
        
        ''' <summary>
        ''' This is the contract member for SaveAnywhereEditableDetails. It forwards the request to
        ''' the channel and returns the response untouched.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveAnywhereEditableDetails(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SaveAnywhereEditableDetailsRequest) As VelveVel.SoftwareUpdaterConsoleService.SaveAnywhereEditableDetailsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SaveAnywhereEditableDetails
            Return MyBase.Channel.SaveAnywhereEditableDetails(request)
        End Function
        
        ''' <summary>
        ''' NorleTraAnywhereID and the details object are sent side by side. Nothing here checks that
        ''' they refer to the same record.
        ''' </summary>
        Public Function SaveAnywhereEditableDetails(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraAnywhereID As Integer, ByVal AnywhereEditableDetails As VelveVel.SoftwareUpdaterConsoleService.AnywhereEditableDetails) As VelveVel.SoftwareUpdaterConsoleService.SaveAnywhereEditableDetailsResult
            ' The ID and the details object are packed into one request, as the Token overloads
            ' for the other site operations also do.
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SaveAnywhereEditableDetailsRequest = New VelveVel.SoftwareUpdaterConsoleService.SaveAnywhereEditableDetailsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SaveAnywhereEditableDetailsRequestBody()
            inValue.Body.Token = Token
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            inValue.Body.AnywhereEditableDetails = AnywhereEditableDetails
            ' This blocking call reaches the Implements member above through the interface cast.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.SaveAnywhereEditableDetailsResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SaveAnywhereEditableDetails(inValue)
            ' Only SaveAnywhereEditableDetailsResult is returned. The response wrapper and any
            ' other body content are discarded.
            Return retVal.Body.SaveAnywhereEditableDetailsResult
        End Function
        
        ''' <summary>
        ''' This async contract member returns the channel's Task of
        ''' SaveAnywhereEditableDetailsResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveAnywhereEditableDetailsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SaveAnywhereEditableDetailsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SaveAnywhereEditableDetailsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SaveAnywhereEditableDetailsAsync
            Return MyBase.Channel.SaveAnywhereEditableDetailsAsync(request)
        End Function
        
        ''' <summary>
        ''' This async form of the save takes the same three arguments. Its Task resolves to the
        ''' full response, and the save outcome is at Body.SaveAnywhereEditableDetailsResult.
        ''' </summary>
        Public Function SaveAnywhereEditableDetailsAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraAnywhereID As Integer, ByVal AnywhereEditableDetails As VelveVel.SoftwareUpdaterConsoleService.AnywhereEditableDetails) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SaveAnywhereEditableDetailsResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SaveAnywhereEditableDetailsRequest = New VelveVel.SoftwareUpdaterConsoleService.SaveAnywhereEditableDetailsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SaveAnywhereEditableDetailsRequestBody()
            inValue.Body.Token = Token
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            inValue.Body.AnywhereEditableDetails = AnywhereEditableDetails
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SaveAnywhereEditableDetailsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' This is the contract member for GetAnywhereEditableDetails. It passes the prebuilt
        ''' request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAnywhereEditableDetails(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereEditableDetailsRequest) As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereEditableDetailsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetAnywhereEditableDetails
            Return MyBase.Channel.GetAnywhereEditableDetails(request)
        End Function
        
        ''' <summary>
        ''' Takes the same kind of Integer NorleTraAnywhereID as the save call above. The value is
        ''' forwarded unchanged, including zero or negative numbers.
        ''' </summary>
        Public Function GetAnywhereEditableDetails(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraAnywhereID As Integer) As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereEditableDetailsResult
            ' Only the token and the site ID are sent. The details to read are chosen entirely on
            ' the service side from those two values.
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereEditableDetailsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetAnywhereEditableDetailsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetAnywhereEditableDetailsRequestBody()
            inValue.Body.Token = Token
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereEditableDetailsResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetAnywhereEditableDetails(inValue)
            ' This returns the GetAnywhereEditableDetailsResult found in the response body.
            Return retVal.Body.GetAnywhereEditableDetailsResult
        End Function
        
        ''' <summary>
        ''' This async contract member returns the channel's Task of the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAnywhereEditableDetailsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereEditableDetailsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetAnywhereEditableDetailsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetAnywhereEditableDetailsAsync
            Return MyBase.Channel.GetAnywhereEditableDetailsAsync(request)
        End Function
        
        ''' <summary>
        ''' This is the asynchronous read of the same details. The Task yields
        ''' GetAnywhereEditableDetailsResponse, and the caller takes
        ''' Body.GetAnywhereEditableDetailsResult from it.
        ''' </summary>
        Public Function GetAnywhereEditableDetailsAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraAnywhereID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetAnywhereEditableDetailsResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereEditableDetailsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetAnywhereEditableDetailsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetAnywhereEditableDetailsRequestBody()
            inValue.Body.Token = Token
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetAnywhereEditableDetailsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' This implements the contract's GetAnywhereNameAndIDs under a longer, qualified name.
        ''' Calling GetAnywhereNameAndIDs on a variable typed as this class binds to the Token
        ''' overload. To send a request you have built yourself, call this member by name or go
        ''' through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetAnywhereNameAndIDs(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereNameAndIDsRequest) As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereNameAndIDsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetAnywhereNameAndIDs
            Return MyBase.Channel.GetAnywhereNameAndIDs(request)
        End Function
        
        ''' <summary>
        ''' Only the token is needed. The service decides which sites come back in the
        ''' AnywhereNameAndIDCollectionResult.
        ''' </summary>
        Public Function GetAnywhereNameAndIDs(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As VelveVel.SoftwareUpdaterConsoleService.AnywhereNameAndIDCollectionResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereNameAndIDsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetAnywhereNameAndIDsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetAnywhereNameAndIDsRequestBody()
            inValue.Body.Token = Token
            ' Going through the interface is required here. On the class, GetAnywhereNameAndIDs
            ' names only this Token overload, so under Option Strict On a direct call with inValue
            ' would not compile.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereNameAndIDsResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetAnywhereNameAndIDs(inValue)
            Return retVal.Body.GetAnywhereNameAndIDsResult
        End Function
        
        ''' <summary>
        ''' This is the qualified-name implementation of GetAnywhereNameAndIDsAsync. The plain async
        ''' name on the class is kept for the Token overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetAnywhereNameAndIDsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereNameAndIDsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetAnywhereNameAndIDsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetAnywhereNameAndIDsAsync
            Return MyBase.Channel.GetAnywhereNameAndIDsAsync(request)
        End Function
        
        ''' <summary>
        ''' This async listing returns Task(Of GetAnywhereNameAndIDsResponse). The collection result
        ''' is at Body.GetAnywhereNameAndIDsResult once the Task completes.
        ''' </summary>
        Public Function GetAnywhereNameAndIDsAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetAnywhereNameAndIDsResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereNameAndIDsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetAnywhereNameAndIDsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetAnywhereNameAndIDsRequestBody()
            inValue.Body.Token = Token
            ' The interface cast is what reaches the qualified async member above, since the
            ' class-level name resolves to this method.
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetAnywhereNameAndIDsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' This is the contract member for GetTokenHistory. It forwards the request message to the
        ''' channel and returns its response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTokenHistory(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetTokenHistoryRequest) As VelveVel.SoftwareUpdaterConsoleService.GetTokenHistoryResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetTokenHistory
            Return MyBase.Channel.GetTokenHistory(request)
        End Function
        
        ''' <summary>
        ''' The returned type is AnywhereTokenHistoryResult, whose name differs from the operation
        ''' name. The NorleTraAnywhereID is forwarded without any check.
        ''' </summary>
        Public Function GetTokenHistory(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraAnywhereID As Integer) As VelveVel.SoftwareUpdaterConsoleService.AnywhereTokenHistoryResult
            ' This overload builds the request from the token and the site ID and sends it on the
            ' blocking path.
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetTokenHistoryRequest = New VelveVel.SoftwareUpdaterConsoleService.GetTokenHistoryRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetTokenHistoryRequestBody()
            inValue.Body.Token = Token
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            ' The blocking round trip goes through the Implements member declared above.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetTokenHistoryResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetTokenHistory(inValue)
            Return retVal.Body.GetTokenHistoryResult
        End Function
        
        ''' <summary>
        ''' This async contract member returns the channel's Task of GetTokenHistoryResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTokenHistoryAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetTokenHistoryRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetTokenHistoryResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetTokenHistoryAsync
            Return MyBase.Channel.GetTokenHistoryAsync(request)
        End Function
        
        ''' <summary>
        ''' The asynchronous history lookup leaves unwrapping to the caller. After awaiting, the
        ''' history is at Body.GetTokenHistoryResult, typed as AnywhereTokenHistoryResult.
        ''' </summary>
        Public Function GetTokenHistoryAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraAnywhereID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetTokenHistoryResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetTokenHistoryRequest = New VelveVel.SoftwareUpdaterConsoleService.GetTokenHistoryRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetTokenHistoryRequestBody()
            inValue.Body.Token = Token
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetTokenHistoryAsync(inValue)
        End Function
        
        ''' <summary>
        ''' This is the contract member for GetAnywhereOverview. It hands the request to the channel
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAnywhereOverview(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereOverviewRequest) As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereOverviewResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetAnywhereOverview
            Return MyBase.Channel.GetAnywhereOverview(request)
        End Function
        
        ''' <summary>
        ''' One overview result is returned for one NorleTraAnywhereID per call. Several sites need
        ''' several calls.
        ''' </summary>
        Public Function GetAnywhereOverview(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraAnywhereID As Integer) As VelveVel.SoftwareUpdaterConsoleService.AnywhereInformationResult
            ' This overload builds the request from the token and the one site ID it is given.
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereOverviewRequest = New VelveVel.SoftwareUpdaterConsoleService.GetAnywhereOverviewRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetAnywhereOverviewRequestBody()
            inValue.Body.Token = Token
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereOverviewResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetAnywhereOverview(inValue)
            ' This returns the AnywhereInformationResult carried in the response body.
            Return retVal.Body.GetAnywhereOverviewResult
        End Function
        
        ''' <summary>
        ''' This async contract member returns the channel's Task directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAnywhereOverviewAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereOverviewRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetAnywhereOverviewResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetAnywhereOverviewAsync
            Return MyBase.Channel.GetAnywhereOverviewAsync(request)
        End Function
        
        ''' <summary>
        ''' The async overview has the same one-site-per-call shape. Firing several of these Tasks
        ''' at once on one client shares the same channel, and the caller awaits each Task and reads
        ''' Body.GetAnywhereOverviewResult.
        ''' </summary>
        Public Function GetAnywhereOverviewAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraAnywhereID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetAnywhereOverviewResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereOverviewRequest = New VelveVel.SoftwareUpdaterConsoleService.GetAnywhereOverviewRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetAnywhereOverviewRequestBody()
            inValue.Body.Token = Token
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetAnywhereOverviewAsync(inValue)
        End Function
        
        ''' <summary>
        ''' As with GetAnywhereNameAndIDs, the contract member is implemented under this qualified
        ''' name. The plain name SyncNorleTraAnywhereClients refers only to the Token overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_SyncNorleTraAnywhereClients(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SyncNorleTraAnywhereClientsRequest) As VelveVel.SoftwareUpdaterConsoleService.SyncNorleTraAnywhereClientsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SyncNorleTraAnywhereClients
            ' Forwards to the channel's SyncNorleTraAnywhereClients with the request exactly as
            ' received.
            Return MyBase.Channel.SyncNorleTraAnywhereClients(request)
        End Function
        
        ''' <summary>
        ''' This overload returns the body's AnywhereClients array directly, not a result wrapper.
        ''' Whether that array is empty or Nothing is decided by what the service sends back.
        ''' </summary>
        Public Function SyncNorleTraAnywhereClients(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As VelveVel.SoftwareUpdaterConsoleService.AnywhereClients()
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SyncNorleTraAnywhereClientsRequest = New VelveVel.SoftwareUpdaterConsoleService.SyncNorleTraAnywhereClientsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SyncNorleTraAnywhereClientsRequestBody()
            inValue.Body.Token = Token
            ' The request can only reach the message-level member through the interface cast,
            ' because SyncNorleTraAnywhereClients on the class itself takes a Token.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.SyncNorleTraAnywhereClientsResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SyncNorleTraAnywhereClients(inValue)
            ' The array reference from the response body is handed back as is, without a copy.
            Return retVal.Body.SyncNorleTraAnywhereClientsResult
        End Function
        
        ''' <summary>
        ''' Qualified name for the async contract member, so SyncNorleTraAnywhereClientsAsync on the
        ''' class refers only to the Token overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_SyncNorleTraAnywhereClientsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SyncNorleTraAnywhereClientsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SyncNorleTraAnywhereClientsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SyncNorleTraAnywhereClientsAsync
            ' Returns the channel's Task of the full sync response.
            Return MyBase.Channel.SyncNorleTraAnywhereClientsAsync(request)
        End Function
        
        ''' <summary>
        ''' This async sync call gives back the response Task, and the AnywhereClients array is
        ''' reached through Body.SyncNorleTraAnywhereClientsResult after awaiting.
        ''' </summary>
        Public Function SyncNorleTraAnywhereClientsAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SyncNorleTraAnywhereClientsResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SyncNorleTraAnywhereClientsRequest = New VelveVel.SoftwareUpdaterConsoleService.SyncNorleTraAnywhereClientsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SyncNorleTraAnywhereClientsRequestBody()
            inValue.Body.Token = Token
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SyncNorleTraAnywhereClientsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' This is the contract member for PutFile. It forwards the request message to the channel
        ''' and returns the response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PutFile(ByVal request As VelveVel.SoftwareUpdaterConsoleService.PutFileRequest) As VelveVel.SoftwareUpdaterConsoleService.PutFileResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.PutFile
            Return MyBase.Channel.PutFile(request)
        End Function
        
        ''' <summary>
        ''' The whole NorleTraFileStructure goes in a single request body next to the token. The
        ''' client does not split it into pieces or stream it, and the service's answer returns as a
        ''' PutFileResult.
        ''' </summary>
        Public Function PutFile(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal File As VelveVel.SoftwareUpdaterConsoleService.NorleTraFileStructure) As VelveVel.SoftwareUpdaterConsoleService.PutFileResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.PutFileRequest = New VelveVel.SoftwareUpdaterConsoleService.PutFileRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.PutFileRequestBody()
            inValue.Body.Token = Token
            ' The body holds the caller's file structure object itself. Its contents are read when
            ' the message is serialized during the send below.
            inValue.Body.File = File
            ' This is a blocking send. For a large file structure, the call lasts as long as the
            ' upload and the reply take, within the binding's configured timeouts.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.PutFileResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).PutFile(inValue)
            Return retVal.Body.PutFileResult
        End Function
        
        ''' <summary>
        ''' This async contract member returns the channel's Task of PutFileResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PutFileAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.PutFileRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.PutFileResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.PutFileAsync
            Return MyBase.Channel.PutFileAsync(request)
        End Function
        
        ''' <summary>
        ''' This asynchronous upload returns the response Task without waiting, and PutFileResult is
        ''' at Body.PutFileResult after awaiting.
        ''' </summary>
        Public Function PutFileAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal File As VelveVel.SoftwareUpdaterConsoleService.NorleTraFileStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.PutFileResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.PutFileRequest = New VelveVel.SoftwareUpdaterConsoleService.PutFileRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.PutFileRequestBody()
            inValue.Body.Token = Token
            inValue.Body.File = File
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).PutFileAsync(inValue)
        End Function
        
        ''' <summary>
        ''' This implements the contract's ListAllApplications under a qualified name. On the class,
        ''' the plain name refers only to the Token overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_ListAllApplications(ByVal request As VelveVel.SoftwareUpdaterConsoleService.ListAllApplicationsRequest) As VelveVel.SoftwareUpdaterConsoleService.ListAllApplicationsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.ListAllApplications
            Return MyBase.Channel.ListAllApplications(request)
        End Function
        
        ''' <summary>
        ''' This overload returns the body's ApplicationStructure array itself, so callers get the
        ''' list with no wrapper object. Its contents and length come from the service.
        ''' </summary>
        Public Function ListAllApplications(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As VelveVel.SoftwareUpdaterConsoleService.ApplicationStructure()
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.ListAllApplicationsRequest = New VelveVel.SoftwareUpdaterConsoleService.ListAllApplicationsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.ListAllApplicationsRequestBody()
            inValue.Body.Token = Token
            ' As with the other qualified operations, the interface cast is the route to the
            ' request-level member, since ListAllApplications on the class takes a Token.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.ListAllApplicationsResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).ListAllApplications(inValue)
            Return retVal.Body.ListAllApplicationsResult
        End Function
        
        ''' <summary>
        ''' This is the qualified-name implementation of ListAllApplicationsAsync, forwarding to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_ListAllApplicationsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.ListAllApplicationsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.ListAllApplicationsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.ListAllApplicationsAsync
            Return MyBase.Channel.ListAllApplicationsAsync(request)
        End Function
        
        ''' <summary>
        ''' The async listing returns Task(Of ListAllApplicationsResponse), and the array is at
        ''' Body.ListAllApplicationsResult.
        ''' </summary>
        Public Function ListAllApplicationsAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.ListAllApplicationsResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.ListAllApplicationsRequest = New VelveVel.SoftwareUpdaterConsoleService.ListAllApplicationsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.ListAllApplicationsRequestBody()
            inValue.Body.Token = Token
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).ListAllApplicationsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' This implements the contract's ListAllApplicationBasicDetails under a qualified name,
        ''' leaving the plain name to the Token overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_ListAllApplicationBasicDetails(ByVal request As VelveVel.SoftwareUpdaterConsoleService.ListAllApplicationBasicDetailsRequest) As VelveVel.SoftwareUpdaterConsoleService.ListAllApplicationBasicDetailsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.ListAllApplicationBasicDetails
            Return MyBase.Channel.ListAllApplicationBasicDetails(request)
        End Function
        
        ''' <summary>
        ''' This overload returns an array of ShortApplicationStructure, the reduced per-application
        ''' record, rather than the full ApplicationStructure that ListAllApplications returns.
        ''' </summary>
        Public Function ListAllApplicationBasicDetails(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As VelveVel.SoftwareUpdaterConsoleService.ShortApplicationStructure()
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.ListAllApplicationBasicDetailsRequest = New VelveVel.SoftwareUpdaterConsoleService.ListAllApplicationBasicDetailsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.ListAllApplicationBasicDetailsRequestBody()
            inValue.Body.Token = Token
            ' The interface cast reaches the qualified member above, because a direct call by the
            ' plain name would resolve to this Token overload.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.ListAllApplicationBasicDetailsResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).ListAllApplicationBasicDetails(inValue)
            Return retVal.Body.ListAllApplicationBasicDetailsResult
        End Function
        
        ''' <summary>
        ''' This is the qualified-name async member. It returns the channel's Task unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_ListAllApplicationBasicDetailsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.ListAllApplicationBasicDetailsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.ListAllApplicationBasicDetailsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.ListAllApplicationBasicDetailsAsync
            Return MyBase.Channel.ListAllApplicationBasicDetailsAsync(request)
        End Function
        
        ''' <summary>
        ''' This async form returns the whole response, and the short application records are at
        ''' Body.ListAllApplicationBasicDetailsResult.
        ''' </summary>
        Public Function ListAllApplicationBasicDetailsAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.ListAllApplicationBasicDetailsResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.ListAllApplicationBasicDetailsRequest = New VelveVel.SoftwareUpdaterConsoleService.ListAllApplicationBasicDetailsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.ListAllApplicationBasicDetailsRequestBody()
            inValue.Body.Token = Token
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).ListAllApplicationBasicDetailsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' This is the contract member for UpdateApplications. It forwards the request message to
        ''' the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateApplications(ByVal request As VelveVel.SoftwareUpdaterConsoleService.UpdateApplicationsRequest) As VelveVel.SoftwareUpdaterConsoleService.UpdateApplicationsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.UpdateApplications
            Return MyBase.Channel.UpdateApplications(request)
        End Function
        
        ''' <summary>
        ''' The whole Application array is sent in one request, and one ApplicationResult comes back
        ''' for the batch rather than one per element. For example, passing three
        ''' ApplicationStructure items gives a single message whose Body.Application holds those
        ''' three, answered by a single result.
        ''' </summary>
        Public Function UpdateApplications(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal Application() As VelveVel.SoftwareUpdaterConsoleService.ApplicationStructure) As VelveVel.SoftwareUpdaterConsoleService.ApplicationResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.UpdateApplicationsRequest = New VelveVel.SoftwareUpdaterConsoleService.UpdateApplicationsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.UpdateApplicationsRequestBody()
            inValue.Body.Token = Token
            ' The caller's array is placed in the body as is, whether it is empty, Nothing or
            ' holds repeated entries.
            inValue.Body.Application = Application
            ' This is a blocking round trip through the Implements member above.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.UpdateApplicationsResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).UpdateApplications(inValue)
            Return retVal.Body.UpdateApplicationsResult
        End Function
        
        ''' <summary>
        ''' This async contract member returns the channel's Task of UpdateApplicationsResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateApplicationsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.UpdateApplicationsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.UpdateApplicationsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.UpdateApplicationsAsync
            Return MyBase.Channel.UpdateApplicationsAsync(request)
        End Function
        
        ''' <summary>
        ''' The async batch update also returns one response for the whole array, and the caller
        ''' reads Body.UpdateApplicationsResult after awaiting.
        ''' </summary>
        Public Function UpdateApplicationsAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal Application() As VelveVel.SoftwareUpdaterConsoleService.ApplicationStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.UpdateApplicationsResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.UpdateApplicationsRequest = New VelveVel.SoftwareUpdaterConsoleService.UpdateApplicationsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.UpdateApplicationsRequestBody()
            inValue.Body.Token = Token
            inValue.Body.Application = Application
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).UpdateApplicationsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' This is the contract member for OutstandingUpdatesForApplication. It passes the request
        ''' to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function OutstandingUpdatesForApplication(ByVal request As VelveVel.SoftwareUpdaterConsoleService.OutstandingUpdatesForApplicationRequest) As VelveVel.SoftwareUpdaterConsoleService.OutstandingUpdatesForApplicationResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.OutstandingUpdatesForApplication
            Return MyBase.Channel.OutstandingUpdatesForApplication(request)
        End Function
        
        ''' <summary>
        ''' This overload asks about one application per call, chosen by ApplicationID. The Integer
        ''' is sent unchanged, and zero or negative values are not filtered out here.
        ''' </summary>
        Public Function OutstandingUpdatesForApplication(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal ApplicationID As Integer) As VelveVel.SoftwareUpdaterConsoleService.ApplicationOutstandingUpdateStructure
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.OutstandingUpdatesForApplicationRequest = New VelveVel.SoftwareUpdaterConsoleService.OutstandingUpdatesForApplicationRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.OutstandingUpdatesForApplicationRequestBody()
            inValue.Body.Token = Token
            inValue.Body.ApplicationID = ApplicationID
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.OutstandingUpdatesForApplicationResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).OutstandingUpdatesForApplication(inValue)
            ' This returns the ApplicationOutstandingUpdateStructure carried in the response body.
            Return retVal.Body.OutstandingUpdatesForApplicationResult
        End Function
        
        ''' <summary>
        ''' This async contract member returns the channel's Task directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function OutstandingUpdatesForApplicationAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.OutstandingUpdatesForApplicationRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.OutstandingUpdatesForApplicationResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.OutstandingUpdatesForApplicationAsync
            Return MyBase.Channel.OutstandingUpdatesForApplicationAsync(request)
        End Function
        
        ''' <summary>
        ''' The async form returns the response Task, and the outstanding-update structure is at
        ''' Body.OutstandingUpdatesForApplicationResult once it completes.
        ''' </summary>
        Public Function OutstandingUpdatesForApplicationAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal ApplicationID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.OutstandingUpdatesForApplicationResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.OutstandingUpdatesForApplicationRequest = New VelveVel.SoftwareUpdaterConsoleService.OutstandingUpdatesForApplicationRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.OutstandingUpdatesForApplicationRequestBody()
            inValue.Body.Token = Token
            inValue.Body.ApplicationID = ApplicationID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).OutstandingUpdatesForApplicationAsync(inValue)
        End Function
    End Class
End Namespace
