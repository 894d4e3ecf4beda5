' Wraps a SOAP service contract in a WCF client covering report layouts, grid layouts, report
' schedules, new reports, client and machine locations, deleted data-store files, token
' information and failed or historical downloads. Each operation appears as up to four members: a
' contract implementation that takes a message-contract request and passes it to the channel, a
' public wrapper that builds that request from plain arguments and returns just the unwrapped
' result, and a Task-returning pair of the same two shapes. Control runs wrapper, then the
' contract member (reached by casting Me to the interface), then MyBase.Channel, then the service;
' the reply comes back as a message whose Body holds the result. The only shared state is the
' channel owned by ClientBase, so the client needs a usable endpoint before any call, and a
' channel that has faulted affects every member here alike.
Option Strict On
Option Explicit On


Namespace SoftwareUpdaterConsoleService
    
    Partial Public Class SoftwareUpdaterConsoleSoapClient
        Inherits System.ServiceModel.ClientBase(Of VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap)
        Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap
        
        ''' <summary>
        ''' Implements the contract's GetAnywhereClientLocations. The link to the interface comes
        ''' from the Implements clause, not from the function's own name, so the long prefixed name
        ''' can change without affecting code that calls through the contract. A VB class Function
        ''' with no access modifier is Public, so this member can still be called directly; the
        ''' Advanced browsable state only hides it from the default IntelliSense list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetAnywhereClientLocations(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereClientLocationsRequest) As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereClientLocationsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetAnywhereClientLocations
            ' Hands the finished request message to the channel that ClientBase created from its
            ' endpoint; that channel serializes, sends and deserializes. Nothing in this class
            ' catches exceptions, so communication errors and SOAP faults reach the caller
            ' unchanged.
            Return MyBase.Channel.GetAnywhereClientLocations(request)
        End Function
        
        ''' <summary>
        ''' Token-only convenience form: builds the request message, sends it synchronously and
        ''' returns only the result part of the reply, so callers never handle the message-contract
        ''' types.
        ''' </summary>
        Public Function GetAnywhereClientLocations(ByVal Token As InvService.TokenStructure) As InvService.AnywhereClientLocationResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereClientLocationsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetAnywhereClientLocationsRequest()
            ' The request wrapper and its Body are separate objects, and Body is created here
            ' before any field is assigned; moving the Token assignment above this line would
            ' dereference an empty Body.
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetAnywhereClientLocationsRequestBody()
            ' The token is the only input this operation sends, and this class passes it on
            ' without any check; judging a missing or stale token is left to the far end of the
            ' call.
            inValue.Body.Token = Token
            ' Casting Me to the contract interface makes the call go through the implementing
            ' function above, which has a different name, and through it to the channel. What
            ' comes back is the full response message, not yet unwrapped.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereClientLocationsResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetAnywhereClientLocations(inValue)
            ' Unwraps the typed result from the response Body; this is the only value from the
            ' reply that reaches the caller.
            Return retVal.Body.GetAnywhereClientLocationsResult
        End Function
        
        ''' <summary>
        ''' Task-returning counterpart of the contract member. It returns the channel's Task without
        ''' awaiting it, so completion, faults and cancellation all travel inside the returned Task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetAnywhereClientLocationsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereClientLocationsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetAnywhereClientLocationsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetAnywhereClientLocationsAsync
            Return MyBase.Channel.GetAnywhereClientLocationsAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous wrapper, this returns a Task of the whole response message. After
        ''' awaiting, the caller reads .Body.GetAnywhereClientLocationsResult itself.
        ''' </summary>
        Public Function GetAnywhereClientLocationsAsync(ByVal Token As InvService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetAnywhereClientLocationsResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereClientLocationsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetAnywhereClientLocationsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetAnywhereClientLocationsRequestBody()
            inValue.Body.Token = Token
            ' Returned as-is without Await, so this method adds no continuation and captures no
            ' synchronization context of its own.
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetAnywhereClientLocationsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Same forwarding shape as the location member above, here for client machine locations;
        ''' again the Implements clause, not the prefixed name, ties it to the contract operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetClientMachineLocations(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetClientMachineLocationsRequest) As VelveVel.SoftwareUpdaterConsoleService.GetClientMachineLocationsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetClientMachineLocations
            Return MyBase.Channel.GetClientMachineLocations(request)
        End Function
        
        ''' <summary>
        ''' Token-only wrapper: the request carries no filter or ID, so for a given token the
        ''' service alone decides which machine locations come back in the result.
        ''' </summary>
        Public Function GetClientMachineLocations(ByVal Token As InvService.TokenStructure) As InvService.ClientMachineLocationResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetClientMachineLocationsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetClientMachineLocationsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetClientMachineLocationsRequestBody()
            inValue.Body.Token = Token
            ' Goes through the contract interface rather than calling the prefixed function by
            ' name, which keeps every wrapper in this class dispatching the same way.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetClientMachineLocationsResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetClientMachineLocations(inValue)
            ' Returns Body.GetClientMachineLocationsResult; the rest of the response wrapper is
            ' dropped here.
            Return retVal.Body.GetClientMachineLocationsResult
        End Function
        
        ''' <summary>
        ''' Asynchronous contract member for machine locations; a plain pass-through to the
        ''' channel's Task-based operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetClientMachineLocationsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetClientMachineLocationsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetClientMachineLocationsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetClientMachineLocationsAsync
            Return MyBase.Channel.GetClientMachineLocationsAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response message Task; after awaiting, the caller reads
        ''' .Body.GetClientMachineLocationsResult to get the same value the synchronous wrapper
        ''' returns.
        ''' </summary>
        Public Function GetClientMachineLocationsAsync(ByVal Token As InvService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetClientMachineLocationsResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetClientMachineLocationsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetClientMachineLocationsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetClientMachineLocationsRequestBody()
            inValue.Body.Token = Token
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetClientMachineLocationsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract implementation for the deleted-files query; forwards the request object to the
        ''' channel untouched, so whatever the caller put in its Body is what gets sent.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetFilesDeletedFromDataStores(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetFilesDeletedFromDataStoresRequest) As VelveVel.SoftwareUpdaterConsoleService.GetFilesDeletedFromDataStoresResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetFilesDeletedFromDataStores
            Return MyBase.Channel.GetFilesDeletedFromDataStores(request)
        End Function
        
        ''' <summary>
        ''' Token-only query for files deleted from data stores; builds a one-field body and returns
        ''' Body.GetFilesDeletedFromDataStoresResult from the reply.
        ''' </summary>
        Public Function GetFilesDeletedFromDataStores(ByVal Token As InvService.TokenStructure) As InvService.FilesDeletedFromDataStoresResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetFilesDeletedFromDataStoresRequest = New VelveVel.SoftwareUpdaterConsoleService.GetFilesDeletedFromDataStoresRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetFilesDeletedFromDataStoresRequestBody()
            inValue.Body.Token = Token
            ' The synchronous channel call blocks the calling thread until the reply arrives or
            ' the call fails.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetFilesDeletedFromDataStoresResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetFilesDeletedFromDataStores(inValue)
            Return retVal.Body.GetFilesDeletedFromDataStoresResult
        End Function
        
        ''' <summary>
        ''' Task-based contract member for the deleted-files query; returns the channel's Task
        ''' directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetFilesDeletedFromDataStoresAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetFilesDeletedFromDataStoresRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetFilesDeletedFromDataStoresResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetFilesDeletedFromDataStoresAsync
            Return MyBase.Channel.GetFilesDeletedFromDataStoresAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the whole response message inside the Task; the caller reads
        ''' .Body.GetFilesDeletedFromDataStoresResult after awaiting.
        ''' </summary>
        Public Function GetFilesDeletedFromDataStoresAsync(ByVal Token As InvService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetFilesDeletedFromDataStoresResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetFilesDeletedFromDataStoresRequest = New VelveVel.SoftwareUpdaterConsoleService.GetFilesDeletedFromDataStoresRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetFilesDeletedFromDataStoresRequestBody()
            inValue.Body.Token = Token
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetFilesDeletedFromDataStoresAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Here the contract implementation shares the public name GetReportLayoutID with the
        ''' wrapper below. VB picks between the overloads by parameter type, so a call with a
        ''' request object lands here and a call with a token and an integer lands on the wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetReportLayoutID(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetReportLayoutIDRequest) As VelveVel.SoftwareUpdaterConsoleService.GetReportLayoutIDResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetReportLayoutID
            Return MyBase.Channel.GetReportLayoutID(request)
        End Function
        
        ''' <summary>
        ''' Asks for the layout ID of a report. Example: GetReportLayoutID(token, 7) sets Body.Token
        ''' to token and Body.ReportID to 7, then returns retVal.Body.GetReportLayoutIDResult.
        ''' ReportID gets no range check, so zero or negative values are sent as given.
        ''' </summary>
        Public Function GetReportLayoutID(ByVal Token As InvService.TokenStructure, ByVal ReportID As Integer) As InvService.GetReportLayoutIDResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetReportLayoutIDRequest = New VelveVel.SoftwareUpdaterConsoleService.GetReportLayoutIDRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetReportLayoutIDRequestBody()
            inValue.Body.Token = Token
            inValue.Body.ReportID = ReportID
            ' The cast to the contract calls the interface member, which here is the
            ' request-taking overload with the same name; the integer-taking wrapper is not
            ' re-entered because the argument is a request object.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetReportLayoutIDResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetReportLayoutID(inValue)
            Return retVal.Body.GetReportLayoutIDResult
        End Function
        
        ''' <summary>
        ''' Task-based overload sharing the wrapper's name; chosen whenever the argument is a
        ''' GetReportLayoutIDRequest.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetReportLayoutIDAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetReportLayoutIDRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetReportLayoutIDResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetReportLayoutIDAsync
            Return MyBase.Channel.GetReportLayoutIDAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the same two-field body as the synchronous form; after awaiting, the result is in
        ''' .Body.GetReportLayoutIDResult of the returned response.
        ''' </summary>
        Public Function GetReportLayoutIDAsync(ByVal Token As InvService.TokenStructure, ByVal ReportID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetReportLayoutIDResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetReportLayoutIDRequest = New VelveVel.SoftwareUpdaterConsoleService.GetReportLayoutIDRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetReportLayoutIDRequestBody()
            inValue.Body.Token = Token
            inValue.Body.ReportID = ReportID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetReportLayoutIDAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for saving a layout; a request-object call with this name resolves here,
        ''' and a call with token, ID and string resolves to the wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SaveReportLayout(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SaveReportLayoutRequest) As VelveVel.SoftwareUpdaterConsoleService.SaveReportLayoutResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SaveReportLayout
            Return MyBase.Channel.SaveReportLayout(request)
        End Function
        
        ''' <summary>
        ''' Sends layout text for a layout ID. The string goes into the message unchanged: this
        ''' class neither checks its format nor rejects an empty or Nothing value, so whatever the
        ''' caller passes reaches the service as it is.
        ''' </summary>
        Public Function SaveReportLayout(ByVal Token As InvService.TokenStructure, ByVal ReportLayoutID As Integer, ByVal ReportLayout As String) As InvService.SaveReportLayoutResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SaveReportLayoutRequest = New VelveVel.SoftwareUpdaterConsoleService.SaveReportLayoutRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SaveReportLayoutRequestBody()
            inValue.Body.Token = Token
            inValue.Body.ReportLayoutID = ReportLayoutID
            inValue.Body.ReportLayout = ReportLayout
            ' Sends the three-field message synchronously; the reply carries a
            ' SaveReportLayoutResult in its Body.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.SaveReportLayoutResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SaveReportLayout(inValue)
            ' Returns only the save result; the caller must look inside it to tell whether the
            ' save succeeded, since this method throws only on transport or fault errors.
            Return retVal.Body.SaveReportLayoutResult
        End Function
        
        ''' <summary>
        ''' Task-based contract member for saving a layout; passes the channel's Task through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SaveReportLayoutAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SaveReportLayoutRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SaveReportLayoutResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SaveReportLayoutAsync
            Return MyBase.Channel.SaveReportLayoutAsync(request)
        End Function
        
        ''' <summary>
        ''' Fills ReportLayoutID and ReportLayout in the same way as the synchronous form, so both
        ''' send identical messages; read .Body.SaveReportLayoutResult after awaiting.
        ''' </summary>
        Public Function SaveReportLayoutAsync(ByVal Token As InvService.TokenStructure, ByVal ReportLayoutID As Integer, ByVal ReportLayout As String) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SaveReportLayoutResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SaveReportLayoutRequest = New VelveVel.SoftwareUpdaterConsoleService.SaveReportLayoutRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SaveReportLayoutRequestBody()
            inValue.Body.Token = Token
            inValue.Body.ReportLayoutID = ReportLayoutID
            inValue.Body.ReportLayout = ReportLayout
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SaveReportLayoutAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for fetching a layout, overloaded by name with the wrapper below and
        ''' told apart by parameter type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetReportLayout(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetReportLayoutRequest) As VelveVel.SoftwareUpdaterConsoleService.GetReportLayoutResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetReportLayout
            Return MyBase.Channel.GetReportLayout(request)
        End Function
        
        ''' <summary>
        ''' The integer goes into Body.ReportTimeTableID, whereas SaveReportLayout fills
        ''' Body.ReportLayoutID. The wrapper only carries the number across, so the field it lands
        ''' in decides what kind of ID the service treats it as.
        ''' </summary>
        Public Function GetReportLayout(ByVal Token As InvService.TokenStructure, ByVal ReportTimeTableID As Integer) As InvService.GetReportLayoutResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetReportLayoutRequest = New VelveVel.SoftwareUpdaterConsoleService.GetReportLayoutRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetReportLayoutRequestBody()
            inValue.Body.Token = Token
            inValue.Body.ReportTimeTableID = ReportTimeTableID
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetReportLayoutResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetReportLayout(inValue)
            ' Returns Body.GetReportLayoutResult, a different type from the SaveReportLayoutResult
            ' that the save call returns.
            Return retVal.Body.GetReportLayoutResult
        End Function
        
        ''' <summary>
        ''' Task-based contract member for fetching a layout; no extra work beyond the channel call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetReportLayoutAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetReportLayoutRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetReportLayoutResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetReportLayoutAsync
            Return MyBase.Channel.GetReportLayoutAsync(request)
        End Function
        
        ''' <summary>
        ''' Same body as the synchronous form; after awaiting, read .Body.GetReportLayoutResult.
        ''' </summary>
        Public Function GetReportLayoutAsync(ByVal Token As InvService.TokenStructure, ByVal ReportTimeTableID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetReportLayoutResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetReportLayoutRequest = New VelveVel.SoftwareUpdaterConsoleService.GetReportLayoutRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetReportLayoutRequestBody()
            inValue.Body.Token = Token
            inValue.Body.ReportTimeTableID = ReportTimeTableID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetReportLayoutAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for saving a grid layout; forwards the four-field request as built by
        ''' the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SaveReportGridLayout(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SaveReportGridLayoutRequest) As VelveVel.SoftwareUpdaterConsoleService.SaveReportGridLayoutResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SaveReportGridLayout
            Return MyBase.Channel.SaveReportGridLayout(request)
        End Function
        
        ''' <summary>
        ''' Sends a grid-layout description with its layout ID and report type. Despite its
        ''' verb-like name, GetReportGridLayoutInformation is a data object and goes into the body
        ''' as given. The return type, InvService.ReportGridLayoutResult, is the same one
        ''' GetReportGridLayout returns, so save and fetch hand back results of one shape.
        ''' </summary>
        Public Function SaveReportGridLayout(ByVal Token As InvService.TokenStructure, ByVal ReportLayoutID As Integer, ByVal GetReportGridLayoutInformation As InvService.GetReportGridLayoutInformation, ByVal ReportType As InvStructures.ReportTypes) As InvService.ReportGridLayoutResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SaveReportGridLayoutRequest = New VelveVel.SoftwareUpdaterConsoleService.SaveReportGridLayoutRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SaveReportGridLayoutRequestBody()
            inValue.Body.Token = Token
            inValue.Body.ReportLayoutID = ReportLayoutID
            inValue.Body.GetReportGridLayoutInformation = GetReportGridLayoutInformation
            ' ReportType is an InvStructures enum value; it is serialized as given, so a number
            ' outside the enum's defined members is not stopped here.
            inValue.Body.ReportType = ReportType
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.SaveReportGridLayoutResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SaveReportGridLayout(inValue)
            ' Returns Body.SaveReportGridLayoutResult from the reply.
            Return retVal.Body.SaveReportGridLayoutResult
        End Function
        
        ''' <summary>
        ''' Task-based contract member for saving a grid layout; passes the channel's Task through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SaveReportGridLayoutAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SaveReportGridLayoutRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SaveReportGridLayoutResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SaveReportGridLayoutAsync
            Return MyBase.Channel.SaveReportGridLayoutAsync(request)
        End Function
        
        ''' <summary>
        ''' Sets the same four body fields as the synchronous form; after awaiting, read
        ''' .Body.SaveReportGridLayoutResult.
        ''' </summary>
        Public Function SaveReportGridLayoutAsync(ByVal Token As InvService.TokenStructure, ByVal ReportLayoutID As Integer, ByVal GetReportGridLayoutInformation As InvService.GetReportGridLayoutInformation, ByVal ReportType As InvStructures.ReportTypes) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SaveReportGridLayoutResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SaveReportGridLayoutRequest = New VelveVel.SoftwareUpdaterConsoleService.SaveReportGridLayoutRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SaveReportGridLayoutRequestBody()
            inValue.Body.Token = Token
            inValue.Body.ReportLayoutID = ReportLayoutID
            inValue.Body.GetReportGridLayoutInformation = GetReportGridLayoutInformation
            inValue.Body.ReportType = ReportType
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SaveReportGridLayoutAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for fetching a grid layout, overloaded by name with the wrapper below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetReportGridLayout(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetReportGridLayoutRequest) As VelveVel.SoftwareUpdaterConsoleService.GetReportGridLayoutResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetReportGridLayout
            Return MyBase.Channel.GetReportGridLayout(request)
        End Function
        
        ''' <summary>
        ''' Looks the grid layout up by ReportType alone. Unlike SaveReportGridLayout, no
        ''' ReportLayoutID is sent, so the lookup key is just the type and the token.
        ''' </summary>
        Public Function GetReportGridLayout(ByVal Token As InvService.TokenStructure, ByVal ReportType As InvStructures.ReportTypes) As InvService.ReportGridLayoutResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetReportGridLayoutRequest = New VelveVel.SoftwareUpdaterConsoleService.GetReportGridLayoutRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetReportGridLayoutRequestBody()
            inValue.Body.Token = Token
            inValue.Body.ReportType = ReportType
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetReportGridLayoutResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetReportGridLayout(inValue)
            ' Returns Body.GetReportGridLayoutResult, typed as ReportGridLayoutResult like the
            ' save call's result.
            Return retVal.Body.GetReportGridLayoutResult
        End Function
        
        ''' <summary>
        ''' Task-based contract member for fetching a grid layout; returns the channel's Task
        ''' directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetReportGridLayoutAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetReportGridLayoutRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetReportGridLayoutResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetReportGridLayoutAsync
            Return MyBase.Channel.GetReportGridLayoutAsync(request)
        End Function
        
        ''' <summary>
        ''' After awaiting, the grid layout is in .Body.GetReportGridLayoutResult of the returned
        ''' response.
        ''' </summary>
        Public Function GetReportGridLayoutAsync(ByVal Token As InvService.TokenStructure, ByVal ReportType As InvStructures.ReportTypes) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetReportGridLayoutResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetReportGridLayoutRequest = New VelveVel.SoftwareUpdaterConsoleService.GetReportGridLayoutRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetReportGridLayoutRequestBody()
            inValue.Body.Token = Token
            inValue.Body.ReportType = ReportType
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetReportGridLayoutAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for reading a single report schedule; forwards to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetReportSchedule(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetReportScheduleRequest) As VelveVel.SoftwareUpdaterConsoleService.GetReportScheduleResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetReportSchedule
            Return MyBase.Channel.GetReportSchedule(request)
        End Function
        
        ''' <summary>
        ''' Reads one schedule by ReportScheduleID and returns its ReportScheduleInformationResult
        ''' from the response Body; the ID is sent without validation.
        ''' </summary>
        Public Function GetReportSchedule(ByVal Token As InvService.TokenStructure, ByVal ReportScheduleID As Integer) As InvService.ReportScheduleInformationResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetReportScheduleRequest = New VelveVel.SoftwareUpdaterConsoleService.GetReportScheduleRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetReportScheduleRequestBody()
            inValue.Body.Token = Token
            inValue.Body.ReportScheduleID = ReportScheduleID
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetReportScheduleResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetReportSchedule(inValue)
            Return retVal.Body.GetReportScheduleResult
        End Function
        
        ''' <summary>
        ''' Task-based contract member for reading a schedule.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetReportScheduleAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetReportScheduleRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetReportScheduleResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetReportScheduleAsync
            Return MyBase.Channel.GetReportScheduleAsync(request)
        End Function
        
        ''' <summary>
        ''' After awaiting, read .Body.GetReportScheduleResult to get the schedule information.
        ''' </summary>
        Public Function GetReportScheduleAsync(ByVal Token As InvService.TokenStructure, ByVal ReportScheduleID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetReportScheduleResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetReportScheduleRequest = New VelveVel.SoftwareUpdaterConsoleService.GetReportScheduleRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetReportScheduleRequestBody()
            inValue.Body.Token = Token
            inValue.Body.ReportScheduleID = ReportScheduleID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetReportScheduleAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for updating a schedule; forwards the request message unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateReportSchedule(ByVal request As VelveVel.SoftwareUpdaterConsoleService.UpdateReportScheduleRequest) As VelveVel.SoftwareUpdaterConsoleService.UpdateReportScheduleResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.UpdateReportSchedule
            Return MyBase.Channel.UpdateReportSchedule(request)
        End Function
        
        ''' <summary>
        ''' Sends a whole ReportScheduleInformation object rather than single fields. It shares the
        ''' SaveReportScheduleResult return type with CreateReportSchedule; the two differ only in
        ''' which contract operation they call, so the object passed must match what the chosen
        ''' operation expects.
        ''' </summary>
        Public Function UpdateReportSchedule(ByVal Token As InvService.TokenStructure, ByVal ReportSchedule As InvStructures.ReportScheduleInformation) As InvService.SaveReportScheduleResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.UpdateReportScheduleRequest = New VelveVel.SoftwareUpdaterConsoleService.UpdateReportScheduleRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.UpdateReportScheduleRequestBody()
            inValue.Body.Token = Token
            inValue.Body.ReportSchedule = ReportSchedule
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.UpdateReportScheduleResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).UpdateReportSchedule(inValue)
            ' Returns Body.UpdateReportScheduleResult; the caller checks this result for the
            ' outcome of the update.
            Return retVal.Body.UpdateReportScheduleResult
        End Function
        
        ''' <summary>
        ''' Task-based contract member for updating a schedule.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateReportScheduleAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.UpdateReportScheduleRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.UpdateReportScheduleResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.UpdateReportScheduleAsync
            Return MyBase.Channel.UpdateReportScheduleAsync(request)
        End Function
        
        ''' <summary>
        ''' Same two-field body as the synchronous update; after awaiting, read
        ''' .Body.UpdateReportScheduleResult.
        ''' </summary>
        Public Function UpdateReportScheduleAsync(ByVal Token As InvService.TokenStructure, ByVal ReportSchedule As InvStructures.ReportScheduleInformation) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.UpdateReportScheduleResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.UpdateReportScheduleRequest = New VelveVel.SoftwareUpdaterConsoleService.UpdateReportScheduleRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.UpdateReportScheduleRequestBody()
            inValue.Body.Token = Token
            inValue.Body.ReportSchedule = ReportSchedule
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).UpdateReportScheduleAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for deleting a schedule; forwards to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeleteReportSchedule(ByVal request As VelveVel.SoftwareUpdaterConsoleService.DeleteReportScheduleRequest) As VelveVel.SoftwareUpdaterConsoleService.DeleteReportScheduleResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.DeleteReportSchedule
            Return MyBase.Channel.DeleteReportSchedule(request)
        End Function
        
        ''' <summary>
        ''' Deletion is keyed by Body.TimetableID, while GetReportSchedule sends
        ''' Body.ReportScheduleID; the wrapper does not convert between them, it only places the
        ''' given integer in the TimetableID field.
        ''' </summary>
        Public Function DeleteReportSchedule(ByVal Token As InvService.TokenStructure, ByVal TimetableID As Integer) As InvService.DeleteReportScheduleResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.DeleteReportScheduleRequest = New VelveVel.SoftwareUpdaterConsoleService.DeleteReportScheduleRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.DeleteReportScheduleRequestBody()
            inValue.Body.Token = Token
            inValue.Body.TimetableID = TimetableID
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.DeleteReportScheduleResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).DeleteReportSchedule(inValue)
            ' Returns Body.DeleteReportScheduleResult; a failed delete shows up in this result
            ' unless the call itself throws.
            Return retVal.Body.DeleteReportScheduleResult
        End Function
        
        ''' <summary>
        ''' Task-based contract member for deleting a schedule.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeleteReportScheduleAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.DeleteReportScheduleRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.DeleteReportScheduleResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.DeleteReportScheduleAsync
            Return MyBase.Channel.DeleteReportScheduleAsync(request)
        End Function
        
        ''' <summary>
        ''' After awaiting, read .Body.DeleteReportScheduleResult from the returned response.
        ''' </summary>
        Public Function DeleteReportScheduleAsync(ByVal Token As InvService.TokenStructure, ByVal TimetableID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.DeleteReportScheduleResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.DeleteReportScheduleRequest = New VelveVel.SoftwareUpdaterConsoleService.DeleteReportScheduleRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.DeleteReportScheduleRequestBody()
            inValue.Body.Token = Token
            inValue.Body.TimetableID = TimetableID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).DeleteReportScheduleAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for creating a schedule; forwards to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CreateReportSchedule(ByVal request As VelveVel.SoftwareUpdaterConsoleService.CreateReportScheduleRequest) As VelveVel.SoftwareUpdaterConsoleService.CreateReportScheduleResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.CreateReportSchedule
            Return MyBase.Channel.CreateReportSchedule(request)
        End Function
        
        ''' <summary>
        ''' Builds the same body shape as UpdateReportSchedule (token plus
        ''' ReportScheduleInformation) but calls the create operation, and returns
        ''' Body.CreateReportScheduleResult typed as SaveReportScheduleResult.
        ''' </summary>
        Public Function CreateReportSchedule(ByVal Token As InvService.TokenStructure, ByVal ReportSchedule As InvStructures.ReportScheduleInformation) As InvService.SaveReportScheduleResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.CreateReportScheduleRequest = New VelveVel.SoftwareUpdaterConsoleService.CreateReportScheduleRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.CreateReportScheduleRequestBody()
            inValue.Body.Token = Token
            inValue.Body.ReportSchedule = ReportSchedule
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.CreateReportScheduleResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).CreateReportSchedule(inValue)
            Return retVal.Body.CreateReportScheduleResult
        End Function
        
        ''' <summary>
        ''' Task-based contract member for creating a schedule.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CreateReportScheduleAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.CreateReportScheduleRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.CreateReportScheduleResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.CreateReportScheduleAsync
            Return MyBase.Channel.CreateReportScheduleAsync(request)
        End Function
        
        ''' <summary>
        ''' After awaiting, read .Body.CreateReportScheduleResult from the returned response.
        ''' </summary>
        Public Function CreateReportScheduleAsync(ByVal Token As InvService.TokenStructure, ByVal ReportSchedule As InvStructures.ReportScheduleInformation) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.CreateReportScheduleResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.CreateReportScheduleRequest = New VelveVel.SoftwareUpdaterConsoleService.CreateReportScheduleRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.CreateReportScheduleRequestBody()
            inValue.Body.Token = Token
            inValue.Body.ReportSchedule = ReportSchedule
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).CreateReportScheduleAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for listing schedules; forwards to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetReportSchedules(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetReportSchedulesRequest) As VelveVel.SoftwareUpdaterConsoleService.GetReportSchedulesResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetReportSchedules
            Return MyBase.Channel.GetReportSchedules(request)
        End Function
        
        ''' <summary>
        ''' Lists schedules for one layout: the integer goes into Body.LayoutID, and the whole set
        ''' comes back in a single GetReportSchedulesResult.
        ''' </summary>
        Public Function GetReportSchedules(ByVal Token As InvService.TokenStructure, ByVal LayoutID As Integer) As InvService.GetReportSchedulesResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetReportSchedulesRequest = New VelveVel.SoftwareUpdaterConsoleService.GetReportSchedulesRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetReportSchedulesRequestBody()
            inValue.Body.Token = Token
            inValue.Body.LayoutID = LayoutID
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetReportSchedulesResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetReportSchedules(inValue)
            Return retVal.Body.GetReportSchedulesResult
        End Function
        
        ''' <summary>
        ''' Task-based contract member for listing schedules.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetReportSchedulesAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetReportSchedulesRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetReportSchedulesResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetReportSchedulesAsync
            Return MyBase.Channel.GetReportSchedulesAsync(request)
        End Function
        
        ''' <summary>
        ''' After awaiting, read .Body.GetReportSchedulesResult from the returned response.
        ''' </summary>
        Public Function GetReportSchedulesAsync(ByVal Token As InvService.TokenStructure, ByVal LayoutID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetReportSchedulesResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetReportSchedulesRequest = New VelveVel.SoftwareUpdaterConsoleService.GetReportSchedulesRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetReportSchedulesRequestBody()
            inValue.Body.Token = Token
            inValue.Body.LayoutID = LayoutID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetReportSchedulesAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for listing layouts by report type; forwards to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetReportLayoutsFromType(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetReportLayoutsFromTypeRequest) As VelveVel.SoftwareUpdaterConsoleService.GetReportLayoutsFromTypeResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetReportLayoutsFromType
            Return MyBase.Channel.GetReportLayoutsFromType(request)
        End Function
        
        ''' <summary>
        ''' Sends only the token and a ReportTypes value, and returns every layout result the
        ''' service reports for that type inside one GetReportLayoutsFromTypeResult.
        ''' </summary>
        Public Function GetReportLayoutsFromType(ByVal Token As InvService.TokenStructure, ByVal ReportType As InvStructures.ReportTypes) As InvService.GetReportLayoutsFromTypeResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetReportLayoutsFromTypeRequest = New VelveVel.SoftwareUpdaterConsoleService.GetReportLayoutsFromTypeRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetReportLayoutsFromTypeRequestBody()
            inValue.Body.Token = Token
            inValue.Body.ReportType = ReportType
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetReportLayoutsFromTypeResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetReportLayoutsFromType(inValue)
            Return retVal.Body.GetReportLayoutsFromTypeResult
        End Function
        
        ''' <summary>
        ''' Task-based contract member for listing layouts by type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetReportLayoutsFromTypeAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetReportLayoutsFromTypeRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetReportLayoutsFromTypeResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetReportLayoutsFromTypeAsync
            Return MyBase.Channel.GetReportLayoutsFromTypeAsync(request)
        End Function
        
        ''' <summary>
        ''' After awaiting, read .Body.GetReportLayoutsFromTypeResult from the returned response.
        ''' </summary>
        Public Function GetReportLayoutsFromTypeAsync(ByVal Token As InvService.TokenStructure, ByVal ReportType As InvStructures.ReportTypes) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetReportLayoutsFromTypeResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetReportLayoutsFromTypeRequest = New VelveVel.SoftwareUpdaterConsoleService.GetReportLayoutsFromTypeRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetReportLayoutsFromTypeRequestBody()
            inValue.Body.Token = Token
            inValue.Body.ReportType = ReportType
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetReportLayoutsFromTypeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for creating a report; forwards to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CreateNewReport(ByVal request As VelveVel.SoftwareUpdaterConsoleService.CreateNewReportRequest) As VelveVel.SoftwareUpdaterConsoleService.CreateNewReportResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.CreateNewReport
            Return MyBase.Channel.CreateNewReport(request)
        End Function
        
        ''' <summary>
        ''' Creates a report from a name and a type. The name is sent as given with no check for
        ''' empty, duplicate or over-long values, so any such rule is left to the far end of the
        ''' call; the outcome comes back as CreateNewReportResult.
        ''' </summary>
        Public Function CreateNewReport(ByVal Token As InvService.TokenStructure, ByVal ReportName As String, ByVal ReportType As InvStructures.ReportTypes) As InvService.CreateNewReportResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.CreateNewReportRequest = New VelveVel.SoftwareUpdaterConsoleService.CreateNewReportRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.CreateNewReportRequestBody()
            inValue.Body.Token = Token
            inValue.Body.ReportName = ReportName
            inValue.Body.ReportType = ReportType
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.CreateNewReportResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).CreateNewReport(inValue)
            ' Returns Body.CreateNewReportResult; any new report's identifying data is found in
            ' this result.
            Return retVal.Body.CreateNewReportResult
        End Function
        
        ''' <summary>
        ''' Task-based contract member for creating a report.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CreateNewReportAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.CreateNewReportRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.CreateNewReportResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.CreateNewReportAsync
            Return MyBase.Channel.CreateNewReportAsync(request)
        End Function
        
        ''' <summary>
        ''' After awaiting, read .Body.CreateNewReportResult from the returned response.
        ''' </summary>
        Public Function CreateNewReportAsync(ByVal Token As InvService.TokenStructure, ByVal ReportName As String, ByVal ReportType As InvStructures.ReportTypes) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.CreateNewReportResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.CreateNewReportRequest = New VelveVel.SoftwareUpdaterConsoleService.CreateNewReportRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.CreateNewReportRequestBody()
            inValue.Body.Token = Token
            inValue.Body.ReportName = ReportName
            inValue.Body.ReportType = ReportType
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).CreateNewReportAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract implementation for the token-information query, again under a prefixed name
        ''' joined to the contract only through its Implements clause.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetAnywhereTokenInformation(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereTokenInformationRequest) As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereTokenInformationResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetAnywhereTokenInformation
            Return MyBase.Channel.GetAnywhereTokenInformation(request)
        End Function
        
        ''' <summary>
        ''' Token-only query that returns information about the token being sent; the token is both
        ''' the credential and the subject of the request.
        ''' </summary>
        Public Function GetAnywhereTokenInformation(ByVal Token As InvService.TokenStructure) As InvService.AnywhereTokenInformationResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereTokenInformationRequest = New VelveVel.SoftwareUpdaterConsoleService.GetAnywhereTokenInformationRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetAnywhereTokenInformationRequestBody()
            inValue.Body.Token = Token
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereTokenInformationResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetAnywhereTokenInformation(inValue)
            Return retVal.Body.GetAnywhereTokenInformationResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetAnywhereTokenInformationAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereTokenInformationRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetAnywhereTokenInformationResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetAnywhereTokenInformationAsync
            Return MyBase.Channel.GetAnywhereTokenInformationAsync(request)
        End Function
        
        ''' <summary>
        ''' After awaiting, read .Body.GetAnywhereTokenInformationResult from the returned response.
        ''' </summary>
        Public Function GetAnywhereTokenInformationAsync(ByVal Token As InvService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetAnywhereTokenInformationResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereTokenInformationRequest = New VelveVel.SoftwareUpdaterConsoleService.GetAnywhereTokenInformationRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetAnywhereTokenInformationRequestBody()
            inValue.Body.Token = Token
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetAnywhereTokenInformationAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for the failed-downloads query; forwards to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFailedDownloadsByDate(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetFailedDownloadsByDateRequest) As VelveVel.SoftwareUpdaterConsoleService.GetFailedDownloadsByDateResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetFailedDownloadsByDate
            Return MyBase.Channel.GetFailedDownloadsByDate(request)
        End Function
        
        ''' <summary>
        ''' Sends a date range. DateFrom and DateTo are placed in the body as given: this class
        ''' neither checks that DateFrom comes before DateTo nor changes their Kind, so a reversed
        ''' range or time-zone differences are handled, or not, past this point.
        ''' </summary>
        Public Function GetFailedDownloadsByDate(ByVal Token As InvService.TokenStructure, ByVal DateFrom As Date, ByVal DateTo As Date) As InvService.FailedDownloadStructureResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetFailedDownloadsByDateRequest = New VelveVel.SoftwareUpdaterConsoleService.GetFailedDownloadsByDateRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetFailedDownloadsByDateRequestBody()
            inValue.Body.Token = Token
            inValue.Body.DateFrom = DateFrom
            inValue.Body.DateTo = DateTo
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetFailedDownloadsByDateResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetFailedDownloadsByDate(inValue)
            ' Returns Body.GetFailedDownloadsByDateResult, a FailedDownloadStructureResult.
            Return retVal.Body.GetFailedDownloadsByDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFailedDownloadsByDateAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetFailedDownloadsByDateRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetFailedDownloadsByDateResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetFailedDownloadsByDateAsync
            Return MyBase.Channel.GetFailedDownloadsByDateAsync(request)
        End Function
        
        ''' <summary>
        ''' Same three-field body as the synchronous form; after awaiting, read
        ''' .Body.GetFailedDownloadsByDateResult.
        ''' </summary>
        Public Function GetFailedDownloadsByDateAsync(ByVal Token As InvService.TokenStructure, ByVal DateFrom As Date, ByVal DateTo As Date) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetFailedDownloadsByDateResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetFailedDownloadsByDateRequest = New VelveVel.SoftwareUpdaterConsoleService.GetFailedDownloadsByDateRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetFailedDownloadsByDateRequestBody()
            inValue.Body.Token = Token
            inValue.Body.DateFrom = DateFrom
            inValue.Body.DateTo = DateTo
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetFailedDownloadsByDateAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for HistoricalDownloadsPerAnywhereID. The request message is built by
        ''' the caller, and the Body of the returned response is read by the caller, as with the
        ''' other request-taking members.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function HistoricalDownloadsPerAnywhereID(ByVal request As VelveVel.SoftwareUpdaterConsoleService.HistoricalDownloadsPerAnywhereIDRequest) As VelveVel.SoftwareUpdaterConsoleService.HistoricalDownloadsPerAnywhereIDResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.HistoricalDownloadsPerAnywhereID
            Return MyBase.Channel.HistoricalDownloadsPerAnywhereID(request)
        End Function
        
    End Class
    
End Namespace
