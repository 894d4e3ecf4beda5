Option Strict On
Option Explicit On


Namespace SoftwareUpdaterConsoleService
    
    Partial Public Class SoftwareUpdaterConsoleSoapClient
        Inherits System.ServiceModel.ClientBase(Of VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap)
        Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap
        
        ''' <summary>
        ''' Sends thirteen operations of the SoftwareUpdaterConsoleSoap contract to the remote
        ''' service through the WCF channel that ClientBase holds for this client. The interface
        ''' members implemented here take a request message that is already built and pass it
        ''' unchanged to MyBase.Channel. Each public overload takes plain arguments instead. It
        ''' builds a new request and Body, fills the Body's fields, and calls back through the
        ''' interface cast, so the message reaches the matching implementing member. Synchronous
        ''' overloads return only the result field of the response Body. Async overloads return the
        ''' Task of the whole response message. This file declares no fields, so every call uses
        ''' only the channel state held by ClientBase.
        ''' </summary>
        Public Function AddNewCustomFile(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal Request As VelveVel.SoftwareUpdaterConsoleService.CustomFileUploadRequest) As VelveVel.SoftwareUpdaterConsoleService.CustomFileUploadResult
            ' A new request wrapper and Body are created on every call, so no message object is
            ' shared between calls. The arguments are placed into the Body without any check here.
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.AddNewCustomFileRequest = New VelveVel.SoftwareUpdaterConsoleService.AddNewCustomFileRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.AddNewCustomFileRequestBody()
            inValue.Body.Token = Token
            inValue.Body.Request = Request
            ' The cast to the contract interface routes the call to the member of this class that
            ' implements AddNewCustomFile, which sends the message. A fault or communication error
            ' raised during the round trip reaches the caller, because nothing here catches it.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.AddNewCustomFileResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).AddNewCustomFile(inValue)
            ' Only the result field of the response Body is returned. If the reply carried no
            ' Body, this line throws a NullReferenceException rather than returning Nothing.
            Return retVal.Body.AddNewCustomFileResult
        End Function
        
        ''' <summary>
        ''' Implements the asynchronous contract member by handing the caller's request message
        ''' straight to the ClientBase channel, unchanged. EditorBrowsable Advanced only hides it
        ''' from IntelliSense. It stays callable, because a VB class member without an access
        ''' modifier is Public.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddNewCustomFileAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.AddNewCustomFileRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.AddNewCustomFileResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.AddNewCustomFileAsync
            Return MyBase.Channel.AddNewCustomFileAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of AddNewCustomFile. It fills Token and Request the same way, but
        ''' returns the Task of the whole response message, so the caller reads
        ''' Body.AddNewCustomFileResult after the Task completes.
        ''' </summary>
        Public Function AddNewCustomFileAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal Request As VelveVel.SoftwareUpdaterConsoleService.CustomFileUploadRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.AddNewCustomFileResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.AddNewCustomFileRequest = New VelveVel.SoftwareUpdaterConsoleService.AddNewCustomFileRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.AddNewCustomFileRequestBody()
            inValue.Body.Token = Token
            inValue.Body.Request = Request
            ' The call goes through the interface rather than straight to Channel, so this
            ' overload and direct users of the contract both reach the one implementing member
            ' above.
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).AddNewCustomFileAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Implements the contract's GetCustomFileListing under a different name. Code that holds
        ''' the class type can reach it only by casting to SoftwareUpdaterConsoleSoap, because the
        ''' name GetCustomFileListing on the class belongs to the Token overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetCustomFileListing(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetCustomFileListingRequest) As VelveVel.SoftwareUpdaterConsoleService.GetCustomFileListingResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetCustomFileListing
            Return MyBase.Channel.GetCustomFileListing(request)
        End Function
        
        ''' <summary>
        ''' Asks for the custom file listing with only the token as input. It returns the
        ''' CustomFileListingStructure held in the response Body.
        ''' </summary>
        Public Function GetCustomFileListing(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As VelveVel.SoftwareUpdaterConsoleService.CustomFileListingStructure
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetCustomFileListingRequest = New VelveVel.SoftwareUpdaterConsoleService.GetCustomFileListingRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetCustomFileListingRequestBody()
            inValue.Body.Token = Token
            ' Dispatch through the interface reaches the renamed implementation above, which
            ' forwards the message to MyBase.Channel.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetCustomFileListingResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetCustomFileListing(inValue)
            Return retVal.Body.GetCustomFileListingResult
        End Function
        
        ''' <summary>
        ''' Renamed asynchronous implementation. It passes the request to the channel untouched and
        ''' returns the channel's Task as is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetCustomFileListingAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetCustomFileListingRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetCustomFileListingResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetCustomFileListingAsync
            Return MyBase.Channel.GetCustomFileListingAsync(request)
        End Function
        
        ''' <summary>
        ''' Nothing is awaited here. The caller gets the Task of the full response and must read
        ''' Body.GetCustomFileListingResult from it.
        ''' </summary>
        Public Function GetCustomFileListingAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetCustomFileListingResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetCustomFileListingRequest = New VelveVel.SoftwareUpdaterConsoleService.GetCustomFileListingRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetCustomFileListingRequestBody()
            inValue.Body.Token = Token
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetCustomFileListingAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Overloads the public method below by parameter list: this one takes one request message,
        ''' the other takes a token and an Integer. The argument types at a call site decide which
        ''' one runs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetInitialLicenceInformation(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetInitialLicenceInformationRequest) As VelveVel.SoftwareUpdaterConsoleService.GetInitialLicenceInformationResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetInitialLicenceInformation
            Return MyBase.Channel.GetInitialLicenceInformation(request)
        End Function
        
        ''' <summary>
        ''' Example: GetInitialLicenceInformation(token, 42) builds a request whose Body holds token
        ''' and 42, sends it through the interface, and returns
        ''' Body.GetInitialLicenceInformationResult from the reply.
        ''' </summary>
        Public Function GetInitialLicenceInformation(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraAnywhereID As Integer) As VelveVel.SoftwareUpdaterConsoleService.GetInitialLicenceInformationResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetInitialLicenceInformationRequest = New VelveVel.SoftwareUpdaterConsoleService.GetInitialLicenceInformationRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetInitialLicenceInformationRequestBody()
            inValue.Body.Token = Token
            ' The ID is stored as given. Zero or negative values are not rejected here and reach
            ' the service unchanged.
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            ' The interface cast takes a request-message argument, so overload resolution picks
            ' the implementing member above rather than this method. The call does not recurse.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetInitialLicenceInformationResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetInitialLicenceInformation(inValue)
            Return retVal.Body.GetInitialLicenceInformationResult
        End Function
        
        ''' <summary>
        ''' Asynchronous implementation. It forwards the request message to the channel and returns
        ''' the channel's Task directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetInitialLicenceInformationAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetInitialLicenceInformationRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetInitialLicenceInformationResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetInitialLicenceInformationAsync
            Return MyBase.Channel.GetInitialLicenceInformationAsync(request)
        End Function
        
        ''' <summary>
        ''' Sets the same two Body fields as the synchronous form, but returns the Task of the
        ''' response message instead of the unwrapped result.
        ''' </summary>
        Public Function GetInitialLicenceInformationAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraAnywhereID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetInitialLicenceInformationResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetInitialLicenceInformationRequest = New VelveVel.SoftwareUpdaterConsoleService.GetInitialLicenceInformationRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetInitialLicenceInformationRequestBody()
            inValue.Body.Token = Token
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetInitialLicenceInformationAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the getKeyHolderEncryptionKey request message to the channel as is. The
        ''' lower-case first letter matches the contract member named in its Implements clause.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function getKeyHolderEncryptionKey(ByVal request As VelveVel.SoftwareUpdaterConsoleService.getKeyHolderEncryptionKeyRequest) As VelveVel.SoftwareUpdaterConsoleService.getKeyHolderEncryptionKeyResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.getKeyHolderEncryptionKey
            Return MyBase.Channel.getKeyHolderEncryptionKey(request)
        End Function
        
        ''' <summary>
        ''' Unlike the other wrappers in this file, the result is a System.Guid value rather than a
        ''' result object. It is read from Body.getKeyHolderEncryptionKeyResult after the round
        ''' trip.
        ''' </summary>
        Public Function getKeyHolderEncryptionKey(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraAnywhereID As Integer) As System.Guid
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.getKeyHolderEncryptionKeyRequest = New VelveVel.SoftwareUpdaterConsoleService.getKeyHolderEncryptionKeyRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.getKeyHolderEncryptionKeyRequestBody()
            inValue.Body.Token = Token
            ' With NorleTraAnywhereID 7, the request Body carries the token and 7, and the Guid in
            ' the reply is what this method returns.
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.getKeyHolderEncryptionKeyResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).getKeyHolderEncryptionKey(inValue)
            Return retVal.Body.getKeyHolderEncryptionKeyResult
        End Function
        
        ''' <summary>
        ''' Asynchronous implementation for the key request. The message goes to the channel
        ''' untouched.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function getKeyHolderEncryptionKeyAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.getKeyHolderEncryptionKeyRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.getKeyHolderEncryptionKeyResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.getKeyHolderEncryptionKeyAsync
            Return MyBase.Channel.getKeyHolderEncryptionKeyAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the Task of the response message. The Guid must be taken from its Body once the
        ''' Task finishes.
        ''' </summary>
        Public Function getKeyHolderEncryptionKeyAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraAnywhereID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.getKeyHolderEncryptionKeyResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.getKeyHolderEncryptionKeyRequest = New VelveVel.SoftwareUpdaterConsoleService.getKeyHolderEncryptionKeyRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.getKeyHolderEncryptionKeyRequestBody()
            inValue.Body.Token = Token
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).getKeyHolderEncryptionKeyAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Passes the SuggestNewComputerName request to the channel. It shares its name with the
        ''' five-argument public method below and is told apart from it only by parameter list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SuggestNewComputerName(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SuggestNewComputerNameRequest) As VelveVel.SoftwareUpdaterConsoleService.SuggestNewComputerNameResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SuggestNewComputerName
            Return MyBase.Channel.SuggestNewComputerName(request)
        End Function
        
        ''' <summary>
        ''' Takes the widest input in the file: besides the token, two strings, an Integer and a
        ''' Boolean. All of them are set on the Body before the single round trip.
        ''' </summary>
        Public Function SuggestNewComputerName(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal UniqueIdentifier As String, ByVal UniqueIdentifierType As String, ByVal NorletraAnywhereID As Integer, ByVal IsMainMachine As Boolean) As VelveVel.SoftwareUpdaterConsoleService.SuggestNewComputerNameStructure
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SuggestNewComputerNameRequest = New VelveVel.SoftwareUpdaterConsoleService.SuggestNewComputerNameRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SuggestNewComputerNameRequestBody()
            inValue.Body.Token = Token
            ' Both identifier strings go into the Body as passed. No check on their content is
            ' made here.
            inValue.Body.UniqueIdentifier = UniqueIdentifier
            inValue.Body.UniqueIdentifierType = UniqueIdentifierType
            inValue.Body.NorletraAnywhereID = NorletraAnywhereID
            inValue.Body.IsMainMachine = IsMainMachine
            ' The interface cast reaches the request-message overload above. The
            ' SuggestNewComputerNameStructure is then taken from the response Body and returned.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.SuggestNewComputerNameResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SuggestNewComputerName(inValue)
            Return retVal.Body.SuggestNewComputerNameResult
        End Function
        
        ''' <summary>
        ''' Asynchronous implementation. It hands the prepared message to the channel and returns
        ''' its Task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SuggestNewComputerNameAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SuggestNewComputerNameRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SuggestNewComputerNameResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SuggestNewComputerNameAsync
            Return MyBase.Channel.SuggestNewComputerNameAsync(request)
        End Function
        
        ''' <summary>
        ''' Fills all five Body fields exactly as the synchronous version does. The only difference
        ''' is the return: the Task of the response message.
        ''' </summary>
        Public Function SuggestNewComputerNameAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal UniqueIdentifier As String, ByVal UniqueIdentifierType As String, ByVal NorletraAnywhereID As Integer, ByVal IsMainMachine As Boolean) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SuggestNewComputerNameResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SuggestNewComputerNameRequest = New VelveVel.SoftwareUpdaterConsoleService.SuggestNewComputerNameRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SuggestNewComputerNameRequestBody()
            inValue.Body.Token = Token
            inValue.Body.UniqueIdentifier = UniqueIdentifier
            inValue.Body.UniqueIdentifierType = UniqueIdentifierType
            inValue.Body.NorletraAnywhereID = NorletraAnywhereID
            inValue.Body.IsMainMachine = IsMainMachine
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SuggestNewComputerNameAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Implements the contract's GetMISUsageDashboard under a longer name, leaving
        ''' GetMISUsageDashboard on the class to the Token overload. Callers that hold a request
        ''' message must go through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetMISUsageDashboard(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetMISUsageDashboardRequest) As VelveVel.SoftwareUpdaterConsoleService.GetMISUsageDashboardResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetMISUsageDashboard
            Return MyBase.Channel.GetMISUsageDashboard(request)
        End Function
        
        ''' <summary>
        ''' Sends a token-only request and returns the MISUsedResult unwrapped from the response
        ''' Body.
        ''' </summary>
        Public Function GetMISUsageDashboard(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As VelveVel.SoftwareUpdaterConsoleService.MISUsedResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetMISUsageDashboardRequest = New VelveVel.SoftwareUpdaterConsoleService.GetMISUsageDashboardRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetMISUsageDashboardRequestBody()
            inValue.Body.Token = Token
            ' Routed through the interface to the renamed member above. Errors from the channel
            ' propagate from here unchanged.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetMISUsageDashboardResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetMISUsageDashboard(inValue)
            Return retVal.Body.GetMISUsageDashboardResult
        End Function
        
        ''' <summary>
        ''' Renamed asynchronous implementation that forwards directly to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetMISUsageDashboardAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetMISUsageDashboardRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetMISUsageDashboardResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetMISUsageDashboardAsync
            Return MyBase.Channel.GetMISUsageDashboardAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the Task of the dashboard response. The caller reads
        ''' Body.GetMISUsageDashboardResult.
        ''' </summary>
        Public Function GetMISUsageDashboardAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetMISUsageDashboardResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetMISUsageDashboardRequest = New VelveVel.SoftwareUpdaterConsoleService.GetMISUsageDashboardRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetMISUsageDashboardRequestBody()
            inValue.Body.Token = Token
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetMISUsageDashboardAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Renamed implementation of GetExtendedTokensLastObtained. It passes the message unchanged
        ''' to MyBase.Channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetExtendedTokensLastObtained(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetExtendedTokensLastObtainedRequest) As VelveVel.SoftwareUpdaterConsoleService.GetExtendedTokensLastObtainedResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetExtendedTokensLastObtained
            Return MyBase.Channel.GetExtendedTokensLastObtained(request)
        End Function
        
        ''' <summary>
        ''' Returns the NorleTraTokenLastObtainedExtendedResult from the response Body. Only the
        ''' token is sent.
        ''' </summary>
        Public Function GetExtendedTokensLastObtained(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As VelveVel.SoftwareUpdaterConsoleService.NorleTraTokenLastObtainedExtendedResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetExtendedTokensLastObtainedRequest = New VelveVel.SoftwareUpdaterConsoleService.GetExtendedTokensLastObtainedRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetExtendedTokensLastObtainedRequestBody()
            inValue.Body.Token = Token
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetExtendedTokensLastObtainedResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetExtendedTokensLastObtained(inValue)
            Return retVal.Body.GetExtendedTokensLastObtainedResult
        End Function
        
        ''' <summary>
        ''' Renamed asynchronous implementation. It returns the channel's Task without awaiting it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetExtendedTokensLastObtainedAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetExtendedTokensLastObtainedRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetExtendedTokensLastObtainedResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetExtendedTokensLastObtainedAsync
            Return MyBase.Channel.GetExtendedTokensLastObtainedAsync(request)
        End Function
        
        ''' <summary>
        ''' The Task resolves to the full response message, not the extended result itself.
        ''' </summary>
        Public Function GetExtendedTokensLastObtainedAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetExtendedTokensLastObtainedResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetExtendedTokensLastObtainedRequest = New VelveVel.SoftwareUpdaterConsoleService.GetExtendedTokensLastObtainedRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetExtendedTokensLastObtainedRequestBody()
            inValue.Body.Token = Token
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetExtendedTokensLastObtainedAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Renamed implementation of NorleTraTokensLastAccessedCounts, reached only through the
        ''' contract interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_NorleTraTokensLastAccessedCounts(ByVal request As VelveVel.SoftwareUpdaterConsoleService.NorleTraTokensLastAccessedCountsRequest) As VelveVel.SoftwareUpdaterConsoleService.NorleTraTokensLastAccessedCountsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.NorleTraTokensLastAccessedCounts
            Return MyBase.Channel.NorleTraTokensLastAccessedCounts(request)
        End Function
        
        ''' <summary>
        ''' Returns a NorleTraTokenLastObtainedResult, the non-extended type. This differs from
        ''' GetExtendedTokensLastObtained above even though both take only the token.
        ''' </summary>
        Public Function NorleTraTokensLastAccessedCounts(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As VelveVel.SoftwareUpdaterConsoleService.NorleTraTokenLastObtainedResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.NorleTraTokensLastAccessedCountsRequest = New VelveVel.SoftwareUpdaterConsoleService.NorleTraTokensLastAccessedCountsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.NorleTraTokensLastAccessedCountsRequestBody()
            inValue.Body.Token = Token
            ' The interface call reaches the renamed member above.
            ' Body.NorleTraTokensLastAccessedCountsResult is then returned.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.NorleTraTokensLastAccessedCountsResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).NorleTraTokensLastAccessedCounts(inValue)
            Return retVal.Body.NorleTraTokensLastAccessedCountsResult
        End Function
        
        ''' <summary>
        ''' Renamed asynchronous implementation. The message goes directly to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_NorleTraTokensLastAccessedCountsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.NorleTraTokensLastAccessedCountsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.NorleTraTokensLastAccessedCountsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.NorleTraTokensLastAccessedCountsAsync
            Return MyBase.Channel.NorleTraTokensLastAccessedCountsAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the Task of the response message. No unwrapping happens here.
        ''' </summary>
        Public Function NorleTraTokensLastAccessedCountsAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.NorleTraTokensLastAccessedCountsResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.NorleTraTokensLastAccessedCountsRequest = New VelveVel.SoftwareUpdaterConsoleService.NorleTraTokensLastAccessedCountsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.NorleTraTokensLastAccessedCountsRequestBody()
            inValue.Body.Token = Token
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).NorleTraTokensLastAccessedCountsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Renamed implementation of MachineTypeCounts that forwards the request message to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_MachineTypeCounts(ByVal request As VelveVel.SoftwareUpdaterConsoleService.MachineTypeCountsRequest) As VelveVel.SoftwareUpdaterConsoleService.MachineTypeCountsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.MachineTypeCounts
            Return MyBase.Channel.MachineTypeCounts(request)
        End Function
        
        ''' <summary>
        ''' Sends only the token and returns the NorleTraMachineTypeCountsResult from the response
        ''' Body.
        ''' </summary>
        Public Function MachineTypeCounts(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As VelveVel.SoftwareUpdaterConsoleService.NorleTraMachineTypeCountsResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.MachineTypeCountsRequest = New VelveVel.SoftwareUpdaterConsoleService.MachineTypeCountsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.MachineTypeCountsRequestBody()
            inValue.Body.Token = Token
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.MachineTypeCountsResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).MachineTypeCounts(inValue)
            Return retVal.Body.MachineTypeCountsResult
        End Function
        
        ''' <summary>
        ''' Renamed asynchronous implementation, with no processing of its own.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_MachineTypeCountsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.MachineTypeCountsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.MachineTypeCountsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.MachineTypeCountsAsync
            Return MyBase.Channel.MachineTypeCountsAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the Task of the full response. The caller reads Body.MachineTypeCountsResult.
        ''' </summary>
        Public Function MachineTypeCountsAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.MachineTypeCountsResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.MachineTypeCountsRequest = New VelveVel.SoftwareUpdaterConsoleService.MachineTypeCountsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.MachineTypeCountsRequestBody()
            inValue.Body.Token = Token
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).MachineTypeCountsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Renamed implementation of NorleTraVersionCounts that passes the message straight to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_NorleTraVersionCounts(ByVal request As VelveVel.SoftwareUpdaterConsoleService.NorleTraVersionCountsRequest) As VelveVel.SoftwareUpdaterConsoleService.NorleTraVersionCountsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.NorleTraVersionCounts
            Return MyBase.Channel.NorleTraVersionCounts(request)
        End Function
        
        ''' <summary>
        ''' Token-only request. The NorleTraVersionCountsResult is unwrapped from the response Body.
        ''' </summary>
        Public Function NorleTraVersionCounts(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As VelveVel.SoftwareUpdaterConsoleService.NorleTraVersionCountsResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.NorleTraVersionCountsRequest = New VelveVel.SoftwareUpdaterConsoleService.NorleTraVersionCountsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.NorleTraVersionCountsRequestBody()
            inValue.Body.Token = Token
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.NorleTraVersionCountsResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).NorleTraVersionCounts(inValue)
            Return retVal.Body.NorleTraVersionCountsResult
        End Function
        
        ''' <summary>
        ''' Renamed asynchronous implementation that returns the channel's Task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_NorleTraVersionCountsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.NorleTraVersionCountsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.NorleTraVersionCountsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.NorleTraVersionCountsAsync
            Return MyBase.Channel.NorleTraVersionCountsAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the Task of the response message without awaiting it.
        ''' </summary>
        Public Function NorleTraVersionCountsAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.NorleTraVersionCountsResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.NorleTraVersionCountsRequest = New VelveVel.SoftwareUpdaterConsoleService.NorleTraVersionCountsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.NorleTraVersionCountsRequestBody()
            inValue.Body.Token = Token
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).NorleTraVersionCountsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Renamed implementation of GetUpdaterCalendarData that forwards the request message
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetUpdaterCalendarData(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetUpdaterCalendarDataRequest) As VelveVel.SoftwareUpdaterConsoleService.GetUpdaterCalendarDataResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetUpdaterCalendarData
            Return MyBase.Channel.GetUpdaterCalendarData(request)
        End Function
        
        ''' <summary>
        ''' Sends only the token and returns the UpdaterCalendarResult read from the response Body.
        ''' </summary>
        Public Function GetUpdaterCalendarData(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As VelveVel.SoftwareUpdaterConsoleService.UpdaterCalendarResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetUpdaterCalendarDataRequest = New VelveVel.SoftwareUpdaterConsoleService.GetUpdaterCalendarDataRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetUpdaterCalendarDataRequestBody()
            inValue.Body.Token = Token
            ' Dispatch goes through the interface to the renamed member above. A missing Body in
            ' the reply would throw on the next line.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetUpdaterCalendarDataResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetUpdaterCalendarData(inValue)
            Return retVal.Body.GetUpdaterCalendarDataResult
        End Function
        
        ''' <summary>
        ''' Renamed asynchronous implementation. It forwards to the channel and returns its Task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetUpdaterCalendarDataAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetUpdaterCalendarDataRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetUpdaterCalendarDataResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetUpdaterCalendarDataAsync
            Return MyBase.Channel.GetUpdaterCalendarDataAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the Task of the calendar response. Body.GetUpdaterCalendarDataResult must be
        ''' read by the caller.
        ''' </summary>
        Public Function GetUpdaterCalendarDataAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetUpdaterCalendarDataResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetUpdaterCalendarDataRequest = New VelveVel.SoftwareUpdaterConsoleService.GetUpdaterCalendarDataRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetUpdaterCalendarDataRequestBody()
            inValue.Body.Token = Token
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetUpdaterCalendarDataAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the by-ID request message to the channel. It overloads the token-and-Integer
        ''' method below by parameter list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetDefaultSystemSettingFileAssociationByAnywhereID(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetDefaultSystemSettingFileAssociationByAnywhereIDRequest) As VelveVel.SoftwareUpdaterConsoleService.GetDefaultSystemSettingFileAssociationByAnywhereIDResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetDefaultSystemSettingFileAssociationByAnywhereID
            Return MyBase.Channel.GetDefaultSystemSettingFileAssociationByAnywhereID(request)
        End Function
        
        ''' <summary>
        ''' Looks up the default system setting file association by NorleTraAnywhereID. It returns
        ''' the same DefaultSystemSettingFileAssociationResult type as
        ''' GetDefaultSystemSettingFileAssociation, which is keyed by DatabaseType instead.
        ''' </summary>
        Public Function GetDefaultSystemSettingFileAssociationByAnywhereID(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraAnywhereID As Integer) As VelveVel.SoftwareUpdaterConsoleService.DefaultSystemSettingFileAssociationResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetDefaultSystemSettingFileAssociationByAnywhereIDRequest = New VelveVel.SoftwareUpdaterConsoleService.GetDefaultSystemSettingFileAssociationByAnywhereIDRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetDefaultSystemSettingFileAssociationByAnywhereIDRequestBody()
            inValue.Body.Token = Token
            ' The ID is the only key sent besides the token. For NorleTraAnywhereID 3, the Body
            ' holds the token and 3.
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetDefaultSystemSettingFileAssociationByAnywhereIDResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetDefaultSystemSettingFileAssociationByAnywhereID(inValue)
            Return retVal.Body.GetDefaultSystemSettingFileAssociationByAnywhereIDResult
        End Function
        
        ''' <summary>
        ''' Asynchronous implementation that passes the request to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetDefaultSystemSettingFileAssociationByAnywhereIDAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetDefaultSystemSettingFileAssociationByAnywhereIDRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetDefaultSystemSettingFileAssociationByAnywhereIDResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetDefaultSystemSettingFileAssociationByAnywhereIDAsync
            Return MyBase.Channel.GetDefaultSystemSettingFileAssociationByAnywhereIDAsync(request)
        End Function
        
        ''' <summary>
        ''' Fills the token and ID like the synchronous form, but returns the Task of the response
        ''' message.
        ''' </summary>
        Public Function GetDefaultSystemSettingFileAssociationByAnywhereIDAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraAnywhereID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetDefaultSystemSettingFileAssociationByAnywhereIDResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetDefaultSystemSettingFileAssociationByAnywhereIDRequest = New VelveVel.SoftwareUpdaterConsoleService.GetDefaultSystemSettingFileAssociationByAnywhereIDRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetDefaultSystemSettingFileAssociationByAnywhereIDRequestBody()
            inValue.Body.Token = Token
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetDefaultSystemSettingFileAssociationByAnywhereIDAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the DatabaseType-keyed request message to the channel. It overloads the public
        ''' method below by parameter list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetDefaultSystemSettingFileAssociation(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetDefaultSystemSettingFileAssociationRequest) As VelveVel.SoftwareUpdaterConsoleService.GetDefaultSystemSettingFileAssociationResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetDefaultSystemSettingFileAssociation
            Return MyBase.Channel.GetDefaultSystemSettingFileAssociation(request)
        End Function
        
        ''' <summary>
        ''' Sends DatabaseType with the token and returns the
        ''' DefaultSystemSettingFileAssociationResult from the response Body.
        ''' </summary>
        Public Function GetDefaultSystemSettingFileAssociation(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal DatabaseType As Integer) As VelveVel.SoftwareUpdaterConsoleService.DefaultSystemSettingFileAssociationResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetDefaultSystemSettingFileAssociationRequest = New VelveVel.SoftwareUpdaterConsoleService.GetDefaultSystemSettingFileAssociationRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetDefaultSystemSettingFileAssociationRequestBody()
            inValue.Body.Token = Token
            ' DatabaseType is an Integer passed as given. Its range is not checked here.
            inValue.Body.DatabaseType = DatabaseType
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetDefaultSystemSettingFileAssociationResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetDefaultSystemSettingFileAssociation(inValue)
            Return retVal.Body.GetDefaultSystemSettingFileAssociationResult
        End Function
        
        ''' <summary>
        ''' Asynchronous implementation. The channel receives the message untouched.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetDefaultSystemSettingFileAssociationAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetDefaultSystemSettingFileAssociationRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetDefaultSystemSettingFileAssociationResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetDefaultSystemSettingFileAssociationAsync
            Return MyBase.Channel.GetDefaultSystemSettingFileAssociationAsync(request)
        End Function
        
        ''' <summary>
        ''' Sets Token and DatabaseType as the synchronous overload does, then returns the Task of
        ''' the whole response for the caller to unwrap.
        ''' </summary>
        Public Function GetDefaultSystemSettingFileAssociationAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal DatabaseType As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetDefaultSystemSettingFileAssociationResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetDefaultSystemSettingFileAssociationRequest = New VelveVel.SoftwareUpdaterConsoleService.GetDefaultSystemSettingFileAssociationRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetDefaultSystemSettingFileAssociationRequestBody()
            inValue.Body.Token = Token
            inValue.Body.DatabaseType = DatabaseType
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetDefaultSystemSettingFileAssociationAsync(inValue)
        End Function
    End Class
    
End Namespace
