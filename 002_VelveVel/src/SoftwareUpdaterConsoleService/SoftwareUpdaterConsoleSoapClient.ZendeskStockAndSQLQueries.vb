' Gives callers typed access to a SOAP service's Zendesk ticket and organisation lookups, stock
' location and item lists, document directories and documents, and SQL query queues and run
' history, through a WCF ClientBase client. Every operation appears four times: a message-level
' method that implements the SoftwareUpdaterConsoleSoap member by handing the whole request to
' MyBase.Channel, a flattened overload that packs its arguments into a new Request and Body, and
' the Async versions of both. Flattened overloads never call the channel themselves. They cast Me
' to the contract interface, so the call lands in the message-level method and there is one path
' to the wire. Every flattened overload puts the caller's TokenStructure in the Body next to the
' operation's own arguments, and nothing here checks it. Synchronous flattened overloads unwrap
' the result from the reply's Body, while asynchronous ones return the task of the full response
' message.
Namespace SoftwareUpdaterConsoleService
    
    Partial Public Class SoftwareUpdaterConsoleSoapClient
        Inherits System.ServiceModel.ClientBase(Of VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap)
        Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap
        
        ''' <summary>
        ''' Message-level implementation of the contract's
        ''' ZendeskTicketsCreatedAfterMovedToCurrentPhaseRelease. It has a prefixed name while the
        ''' Token-only overload below holds the plain one, so callers reach it by that name or
        ''' through the interface. EditorBrowsableState.Advanced hides it from default IntelliSense
        ''' lists. The request goes to MyBase.Channel untouched. Communication errors, timeouts and
        ''' SOAP faults from the channel are not caught here, so they reach the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_ZendeskTicketsCreatedAfterMovedToCurrentPhaseRelease(ByVal request As VelveVel.SoftwareUpdaterConsoleService.ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseRequest) As VelveVel.SoftwareUpdaterConsoleService.ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.ZendeskTicketsCreatedAfterMovedToCurrentPhaseRelease
            ' MyBase.Channel is the contract channel kept by ClientBase; calls made after the
            ' client has been closed or has faulted fail rather than reopening it.
            Return MyBase.Channel.ZendeskTicketsCreatedAfterMovedToCurrentPhaseRelease(request)
        End Function
        
        ''' <summary>
        ''' Flattened form for callers that hold only a token. A new request and a new body are
        ''' built on every call, so nothing from earlier calls is carried over, and the call blocks
        ''' until the reply is back.
        ''' </summary>
        Public Function ZendeskTicketsCreatedAfterMovedToCurrentPhaseRelease(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As VelveVel.SoftwareUpdaterConsoleService.ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseRequest = New VelveVel.SoftwareUpdaterConsoleService.ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseRequestBody()
            ' The token is the only argument this operation's body carries.
            inValue.Body.Token = Token
            ' The cast to the contract interface is needed because the plain name on Me offers
            ' only this Token overload. Through the interface, the request form resolves to the
            ' prefixed member above.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).ZendeskTicketsCreatedAfterMovedToCurrentPhaseRelease(inValue)
            ' Only the result member of the body is returned. A reply without a Body would raise
            ' NullReferenceException on this line.
            Return retVal.Body.ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseResult
        End Function
        
        ''' <summary>
        ''' Asynchronous version of the prefixed member, again under a prefixed name. The channel's
        ''' task is returned without being awaited, so a fault sent back by the service shows up
        ''' when the caller awaits the task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseAsync
            Return MyBase.Channel.ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the same request as the synchronous overload but returns the task of the full
        ''' response. After awaiting, the caller reads
        ''' Body.ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseResult itself.
        ''' </summary>
        Public Function ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseRequest = New VelveVel.SoftwareUpdaterConsoleService.ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseRequestBody()
            inValue.Body.Token = Token
            ' Going through the interface lands this call in the asynchronous message-level
            ' member, which passes it on to the channel.
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level GetAllZendeskTicketsByAnywhereID. It keeps the plain name and overloads
        ''' the flattened form below, which takes a Token and an Integer instead of one request
        ''' object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAllZendeskTicketsByAnywhereID(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetAllZendeskTicketsByAnywhereIDRequest) As VelveVel.SoftwareUpdaterConsoleService.GetAllZendeskTicketsByAnywhereIDResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetAllZendeskTicketsByAnywhereID
            Return MyBase.Channel.GetAllZendeskTicketsByAnywhereID(request)
        End Function
        
        ''' <summary>
        ''' AnywhereID is sent as given, so zero, negative and unknown values are not filtered here.
        ''' The return type is GetAllZendeskTicketsResult, the same type GetAllZendeskTickets gives,
        ''' so a ticket list from either lookup can go through the same code.
        ''' </summary>
        Public Function GetAllZendeskTicketsByAnywhereID(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal AnywhereID As Integer) As VelveVel.SoftwareUpdaterConsoleService.GetAllZendeskTicketsResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetAllZendeskTicketsByAnywhereIDRequest = New VelveVel.SoftwareUpdaterConsoleService.GetAllZendeskTicketsByAnywhereIDRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetAllZendeskTicketsByAnywhereIDRequestBody()
            inValue.Body.Token = Token
            inValue.Body.AnywhereID = AnywhereID
            ' Both methods share a name, and the interface cast makes plain which one handles the
            ' request: it ends in the message-level method above.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetAllZendeskTicketsByAnywhereIDResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetAllZendeskTicketsByAnywhereID(inValue)
            ' The reply member named for this operation is returned as the shared
            ' GetAllZendeskTicketsResult type.
            Return retVal.Body.GetAllZendeskTicketsByAnywhereIDResult
        End Function
        
        ''' <summary>
        ''' Asynchronous message-level overload under the plain name; it hands back the channel's
        ''' task unawaited.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAllZendeskTicketsByAnywhereIDAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetAllZendeskTicketsByAnywhereIDRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetAllZendeskTicketsByAnywhereIDResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetAllZendeskTicketsByAnywhereIDAsync
            Return MyBase.Channel.GetAllZendeskTicketsByAnywhereIDAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the task of the full GetAllZendeskTicketsByAnywhereIDResponse rather than the
        ''' ticket result. After awaiting, the list is in
        ''' Body.GetAllZendeskTicketsByAnywhereIDResult.
        ''' </summary>
        Public Function GetAllZendeskTicketsByAnywhereIDAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal AnywhereID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetAllZendeskTicketsByAnywhereIDResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetAllZendeskTicketsByAnywhereIDRequest = New VelveVel.SoftwareUpdaterConsoleService.GetAllZendeskTicketsByAnywhereIDRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetAllZendeskTicketsByAnywhereIDRequestBody()
            inValue.Body.Token = Token
            inValue.Body.AnywhereID = AnywhereID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetAllZendeskTicketsByAnywhereIDAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level GetAllZendeskTickets, forwarding the caller's request as built. With this
        ''' form the caller fills Token, DateFrom and DateTo in the body directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAllZendeskTickets(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetAllZendeskTicketsRequest) As VelveVel.SoftwareUpdaterConsoleService.GetAllZendeskTicketsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetAllZendeskTickets
            Return MyBase.Channel.GetAllZendeskTickets(request)
        End Function
        
        ''' <summary>
        ''' Both bounds are Nullable(Of Date), so either may be Nothing. For example, DateFrom =
        ''' Nothing with DateTo set sends a body whose DateFrom has no value. Nothing here checks
        ''' that DateFrom comes before DateTo or converts time zones, so an open or reversed range
        ''' reaches the service as given.
        ''' </summary>
        Public Function GetAllZendeskTickets(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal DateFrom As System.Nullable(Of Date), ByVal DateTo As System.Nullable(Of Date)) As VelveVel.SoftwareUpdaterConsoleService.GetAllZendeskTicketsResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetAllZendeskTicketsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetAllZendeskTicketsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetAllZendeskTicketsRequestBody()
            inValue.Body.Token = Token
            inValue.Body.DateFrom = DateFrom
            inValue.Body.DateTo = DateTo
            ' The interface cast routes the filled request to the message-level member above and
            ' on to the channel; the call waits for the reply.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetAllZendeskTicketsResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetAllZendeskTickets(inValue)
            Return retVal.Body.GetAllZendeskTicketsResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAllZendeskTicketsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetAllZendeskTicketsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetAllZendeskTicketsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetAllZendeskTicketsAsync
            Return MyBase.Channel.GetAllZendeskTicketsAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous version of the date-range lookup. The bounds follow the same rules, and the
        ''' returned task yields the response message, not the unwrapped result.
        ''' </summary>
        Public Function GetAllZendeskTicketsAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal DateFrom As System.Nullable(Of Date), ByVal DateTo As System.Nullable(Of Date)) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetAllZendeskTicketsResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetAllZendeskTicketsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetAllZendeskTicketsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetAllZendeskTicketsRequestBody()
            inValue.Body.Token = Token
            inValue.Body.DateFrom = DateFrom
            inValue.Body.DateTo = DateTo
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetAllZendeskTicketsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level member for the organisation lookup, forwarding the request to the
        ''' channel without change.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetOrganisationsFromZendesk(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetOrganisationsFromZendeskRequest) As VelveVel.SoftwareUpdaterConsoleService.GetOrganisationsFromZendeskResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetOrganisationsFromZendesk
            Return MyBase.Channel.GetOrganisationsFromZendesk(request)
        End Function
        
        ''' <summary>
        ''' Token-only organisation lookup. As with the other Token-only operations, the plain name
        ''' belongs to this flattened overload and the message form sits under the prefixed name.
        ''' </summary>
        Public Function GetOrganisationsFromZendesk(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As VelveVel.SoftwareUpdaterConsoleService.GetOrganisationsFromZendeskResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetOrganisationsFromZendeskRequest = New VelveVel.SoftwareUpdaterConsoleService.GetOrganisationsFromZendeskRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetOrganisationsFromZendeskRequestBody()
            inValue.Body.Token = Token
            ' GetOrganisationsFromZendeskResult is read from the reply's Body, and the rest of the
            ' message is discarded.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetOrganisationsFromZendeskResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetOrganisationsFromZendesk(inValue)
            Return retVal.Body.GetOrganisationsFromZendeskResult
        End Function
        
        ''' <summary>
        ''' Prefixed asynchronous message-level member; its task comes straight from the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetOrganisationsFromZendeskAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetOrganisationsFromZendeskRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetOrganisationsFromZendeskResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetOrganisationsFromZendeskAsync
            Return MyBase.Channel.GetOrganisationsFromZendeskAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response task; callers unwrap Body.GetOrganisationsFromZendeskResult after
        ''' awaiting.
        ''' </summary>
        Public Function GetOrganisationsFromZendeskAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetOrganisationsFromZendeskResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetOrganisationsFromZendeskRequest = New VelveVel.SoftwareUpdaterConsoleService.GetOrganisationsFromZendeskRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetOrganisationsFromZendeskRequestBody()
            inValue.Body.Token = Token
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetOrganisationsFromZendeskAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level SaveLocations under its plain name; the Locations array travels inside the
        ''' caller's request as built.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveLocations(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SaveLocationsRequest) As VelveVel.SoftwareUpdaterConsoleService.SaveLocationsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SaveLocations
            Return MyBase.Channel.SaveLocations(request)
        End Function
        
        ''' <summary>
        ''' Locations is an array of StockControlLocation assigned to the body with no check.
        ''' Nothing, an empty array or repeated entries therefore reach the request as given, and
        ''' the outcome is the SaveLocationsResult read from the reply.
        ''' </summary>
        Public Function SaveLocations(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal Locations() As VelveVel.SoftwareUpdaterConsoleService.StockControlLocation) As VelveVel.SoftwareUpdaterConsoleService.SaveLocationsResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SaveLocationsRequest = New VelveVel.SoftwareUpdaterConsoleService.SaveLocationsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SaveLocationsRequestBody()
            inValue.Body.Token = Token
            inValue.Body.Locations = Locations
            ' Routed through the interface to the message-level SaveLocations, which sends it on
            ' the channel; this call waits for the reply.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.SaveLocationsResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SaveLocations(inValue)
            Return retVal.Body.SaveLocationsResult
        End Function
        
        ''' <summary>
        ''' Asynchronous message-level SaveLocations, returning the channel's task unawaited.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveLocationsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SaveLocationsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SaveLocationsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SaveLocationsAsync
            Return MyBase.Channel.SaveLocationsAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous save. The array is set on the body just as in the synchronous overload, and
        ''' the task yields the full SaveLocationsResponse, whose Body holds SaveLocationsResult.
        ''' </summary>
        Public Function SaveLocationsAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal Locations() As VelveVel.SoftwareUpdaterConsoleService.StockControlLocation) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SaveLocationsResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SaveLocationsRequest = New VelveVel.SoftwareUpdaterConsoleService.SaveLocationsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SaveLocationsRequestBody()
            inValue.Body.Token = Token
            inValue.Body.Locations = Locations
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SaveLocationsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level DisplayLocations; the caller's request, including its IncludeDisabled
        ''' flag, goes to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DisplayLocations(ByVal request As VelveVel.SoftwareUpdaterConsoleService.DisplayLocationsRequest) As VelveVel.SoftwareUpdaterConsoleService.DisplayLocationsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.DisplayLocations
            Return MyBase.Channel.DisplayLocations(request)
        End Function
        
        ''' <summary>
        ''' IncludeDisabled is a plain Boolean with no unset state, so every request carries an
        ''' explicit True or False next to Token. The service decides what each value filters.
        ''' </summary>
        Public Function DisplayLocations(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal IncludeDisabled As Boolean) As VelveVel.SoftwareUpdaterConsoleService.DisplayLocationsResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.DisplayLocationsRequest = New VelveVel.SoftwareUpdaterConsoleService.DisplayLocationsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.DisplayLocationsRequestBody()
            inValue.Body.Token = Token
            inValue.Body.IncludeDisabled = IncludeDisabled
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.DisplayLocationsResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).DisplayLocations(inValue)
            ' Returns DisplayLocationsResult from the reply's Body.
            Return retVal.Body.DisplayLocationsResult
        End Function
        
        ''' <summary>
        ''' Asynchronous message-level DisplayLocations, passing the channel's task back unawaited.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DisplayLocationsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.DisplayLocationsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.DisplayLocationsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.DisplayLocationsAsync
            Return MyBase.Channel.DisplayLocationsAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the same body as the synchronous overload. The task yields
        ''' DisplayLocationsResponse, so the result sits one level down in its Body.
        ''' </summary>
        Public Function DisplayLocationsAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal IncludeDisabled As Boolean) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.DisplayLocationsResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.DisplayLocationsRequest = New VelveVel.SoftwareUpdaterConsoleService.DisplayLocationsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.DisplayLocationsRequestBody()
            inValue.Body.Token = Token
            inValue.Body.IncludeDisabled = IncludeDisabled
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).DisplayLocationsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level SaveItems, sending the caller's request with its Items array as built.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveItems(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SaveItemsRequest) As VelveVel.SoftwareUpdaterConsoleService.SaveItemsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SaveItems
            Return MyBase.Channel.SaveItems(request)
        End Function
        
        ''' <summary>
        ''' Items is an array of StockControlItem set on the body unchecked, so Nothing, an empty
        ''' array or repeated entries are sent as given. The reply's SaveItemsResult is what comes
        ''' back.
        ''' </summary>
        Public Function SaveItems(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal Items() As VelveVel.SoftwareUpdaterConsoleService.StockControlItem) As VelveVel.SoftwareUpdaterConsoleService.SaveItemsResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SaveItemsRequest = New VelveVel.SoftwareUpdaterConsoleService.SaveItemsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SaveItemsRequestBody()
            inValue.Body.Token = Token
            inValue.Body.Items = Items
            ' Routed through the interface to the message-level SaveItems and on to the channel.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.SaveItemsResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SaveItems(inValue)
            Return retVal.Body.SaveItemsResult
        End Function
        
        ''' <summary>
        ''' Asynchronous message-level SaveItems, returning the channel's task unawaited.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveItemsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SaveItemsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SaveItemsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SaveItemsAsync
            Return MyBase.Channel.SaveItemsAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous save of items; returns the task of SaveItemsResponse, whose
        ''' Body.SaveItemsResult holds the outcome.
        ''' </summary>
        Public Function SaveItemsAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal Items() As VelveVel.SoftwareUpdaterConsoleService.StockControlItem) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SaveItemsResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SaveItemsRequest = New VelveVel.SoftwareUpdaterConsoleService.SaveItemsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SaveItemsRequestBody()
            inValue.Body.Token = Token
            inValue.Body.Items = Items
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SaveItemsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level DisplayItems, forwarding the caller's request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DisplayItems(ByVal request As VelveVel.SoftwareUpdaterConsoleService.DisplayItemsRequest) As VelveVel.SoftwareUpdaterConsoleService.DisplayItemsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.DisplayItems
            Return MyBase.Channel.DisplayItems(request)
        End Function
        
        ''' <summary>
        ''' Mirrors DisplayLocations for stock items: Token and an explicit IncludeDisabled flag
        ''' make up the whole body, and the reply's DisplayItemsResult is returned.
        ''' </summary>
        Public Function DisplayItems(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal IncludeDisabled As Boolean) As VelveVel.SoftwareUpdaterConsoleService.DisplayItemsResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.DisplayItemsRequest = New VelveVel.SoftwareUpdaterConsoleService.DisplayItemsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.DisplayItemsRequestBody()
            inValue.Body.Token = Token
            inValue.Body.IncludeDisabled = IncludeDisabled
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.DisplayItemsResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).DisplayItems(inValue)
            Return retVal.Body.DisplayItemsResult
        End Function
        
        ''' <summary>
        ''' Asynchronous message-level DisplayItems, passing the channel's task through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DisplayItemsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.DisplayItemsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.DisplayItemsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.DisplayItemsAsync
            Return MyBase.Channel.DisplayItemsAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the same body as the synchronous overload and returns the task of the full
        ''' DisplayItemsResponse.
        ''' </summary>
        Public Function DisplayItemsAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal IncludeDisabled As Boolean) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.DisplayItemsResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.DisplayItemsRequest = New VelveVel.SoftwareUpdaterConsoleService.DisplayItemsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.DisplayItemsRequestBody()
            inValue.Body.Token = Token
            inValue.Body.IncludeDisabled = IncludeDisabled
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).DisplayItemsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level member for the document directory list, sent on the channel
        ''' untouched.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetDocumentDirectoryList(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetDocumentDirectoryListRequest) As VelveVel.SoftwareUpdaterConsoleService.GetDocumentDirectoryListResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetDocumentDirectoryList
            Return MyBase.Channel.GetDocumentDirectoryList(request)
        End Function
        
        ''' <summary>
        ''' Most synchronous overloads here return a Result object, but this one returns the
        ''' DocumentDirectory array from the reply directly. An empty or Nothing array is therefore
        ''' exactly what the reply carried.
        ''' </summary>
        Public Function GetDocumentDirectoryList(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As VelveVel.SoftwareUpdaterConsoleService.DocumentDirectory()
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetDocumentDirectoryListRequest = New VelveVel.SoftwareUpdaterConsoleService.GetDocumentDirectoryListRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetDocumentDirectoryListRequestBody()
            inValue.Body.Token = Token
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetDocumentDirectoryListResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetDocumentDirectoryList(inValue)
            Return retVal.Body.GetDocumentDirectoryListResult
        End Function
        
        ''' <summary>
        ''' Prefixed asynchronous message-level member whose task comes straight from the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetDocumentDirectoryListAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetDocumentDirectoryListRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetDocumentDirectoryListResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetDocumentDirectoryListAsync
            Return MyBase.Channel.GetDocumentDirectoryListAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the task of GetDocumentDirectoryListResponse; after awaiting, the array is at
        ''' Body.GetDocumentDirectoryListResult.
        ''' </summary>
        Public Function GetDocumentDirectoryListAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetDocumentDirectoryListResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetDocumentDirectoryListRequest = New VelveVel.SoftwareUpdaterConsoleService.GetDocumentDirectoryListRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetDocumentDirectoryListRequestBody()
            inValue.Body.Token = Token
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetDocumentDirectoryListAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level SaveDocumentDirectory under the plain name, sending the caller's request
        ''' as built.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveDocumentDirectory(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SaveDocumentDirectoryRequest) As VelveVel.SoftwareUpdaterConsoleService.SaveDocumentDirectoryResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SaveDocumentDirectory
            Return MyBase.Channel.SaveDocumentDirectory(request)
        End Function
        
        ''' <summary>
        ''' Sends one DocumentDirectory and returns a DocumentDirectory read from the reply. Once
        ''' the reply is deserialized, that is a different object from the argument, so any value
        ''' the service sets on save appears only in the return value.
        ''' </summary>
        Public Function SaveDocumentDirectory(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal DocumentDirectory As VelveVel.SoftwareUpdaterConsoleService.DocumentDirectory) As VelveVel.SoftwareUpdaterConsoleService.DocumentDirectory
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SaveDocumentDirectoryRequest = New VelveVel.SoftwareUpdaterConsoleService.SaveDocumentDirectoryRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SaveDocumentDirectoryRequestBody()
            inValue.Body.Token = Token
            inValue.Body.DocumentDirectory = DocumentDirectory
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.SaveDocumentDirectoryResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SaveDocumentDirectory(inValue)
            Return retVal.Body.SaveDocumentDirectoryResult
        End Function
        
        ''' <summary>
        ''' Asynchronous message-level SaveDocumentDirectory, returning the channel's task
        ''' unawaited.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveDocumentDirectoryAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SaveDocumentDirectoryRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SaveDocumentDirectoryResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SaveDocumentDirectoryAsync
            Return MyBase.Channel.SaveDocumentDirectoryAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous save of a directory; the saved DocumentDirectory is at
        ''' Body.SaveDocumentDirectoryResult once the task completes.
        ''' </summary>
        Public Function SaveDocumentDirectoryAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal DocumentDirectory As VelveVel.SoftwareUpdaterConsoleService.DocumentDirectory) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SaveDocumentDirectoryResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SaveDocumentDirectoryRequest = New VelveVel.SoftwareUpdaterConsoleService.SaveDocumentDirectoryRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SaveDocumentDirectoryRequestBody()
            inValue.Body.Token = Token
            inValue.Body.DocumentDirectory = DocumentDirectory
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SaveDocumentDirectoryAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level SaveDocument, forwarding the caller's request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveDocument(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SaveDocumentRequest) As VelveVel.SoftwareUpdaterConsoleService.SaveDocumentResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SaveDocument
            Return MyBase.Channel.SaveDocument(request)
        End Function
        
        ''' <summary>
        ''' Follows the same pattern as SaveDocumentDirectory. One Document goes out, and the
        ''' Document returned is the one read from the reply, not the argument, so callers that need
        ''' values set by the service must keep the return value.
        ''' </summary>
        Public Function SaveDocument(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal Document As VelveVel.SoftwareUpdaterConsoleService.Document) As VelveVel.SoftwareUpdaterConsoleService.Document
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SaveDocumentRequest = New VelveVel.SoftwareUpdaterConsoleService.SaveDocumentRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SaveDocumentRequestBody()
            inValue.Body.Token = Token
            inValue.Body.Document = Document
            ' The interface cast leads to the message-level SaveDocument; this call blocks until
            ' the reply arrives or the channel fails.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.SaveDocumentResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SaveDocument(inValue)
            Return retVal.Body.SaveDocumentResult
        End Function
        
        ''' <summary>
        ''' Asynchronous message-level SaveDocument, returning the channel's task unawaited.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveDocumentAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SaveDocumentRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SaveDocumentResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SaveDocumentAsync
            Return MyBase.Channel.SaveDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' The task yields SaveDocumentResponse, and the saved Document is at
        ''' Body.SaveDocumentResult.
        ''' </summary>
        Public Function SaveDocumentAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal Document As VelveVel.SoftwareUpdaterConsoleService.Document) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SaveDocumentResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SaveDocumentRequest = New VelveVel.SoftwareUpdaterConsoleService.SaveDocumentRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SaveDocumentRequestBody()
            inValue.Body.Token = Token
            inValue.Body.Document = Document
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SaveDocumentAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level lookup of SQL queries by machine, sharing its plain name with the
        ''' flattened overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSQLQueriesToRunForMachineID(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesToRunForMachineIDRequest) As VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesToRunForMachineIDResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetSQLQueriesToRunForMachineID
            Return MyBase.Channel.GetSQLQueriesToRunForMachineID(request)
        End Function
        
        ''' <summary>
        ''' MachineID is an Integer placed in the body without a check. The result type
        ''' GetSQLQueriesToRunResult is shared with GetSQLQueriesToRunForAnywhereID and
        ''' GetAllSQLQueries, so the three lookups can feed one consumer.
        ''' </summary>
        Public Function GetSQLQueriesToRunForMachineID(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal MachineID As Integer) As VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesToRunResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesToRunForMachineIDRequest = New VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesToRunForMachineIDRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesToRunForMachineIDRequestBody()
            inValue.Body.Token = Token
            inValue.Body.MachineID = MachineID
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesToRunForMachineIDResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetSQLQueriesToRunForMachineID(inValue)
            ' The body member read here is named for this operation, though its value is returned
            ' as the shared result type.
            Return retVal.Body.GetSQLQueriesToRunForMachineIDResult
        End Function
        
        ''' <summary>
        ''' Asynchronous message-level lookup by machine, returning the channel's task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSQLQueriesToRunForMachineIDAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesToRunForMachineIDRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesToRunForMachineIDResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetSQLQueriesToRunForMachineIDAsync
            Return MyBase.Channel.GetSQLQueriesToRunForMachineIDAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the task of GetSQLQueriesToRunForMachineIDResponse; after awaiting, the query
        ''' list is at Body.GetSQLQueriesToRunForMachineIDResult.
        ''' </summary>
        Public Function GetSQLQueriesToRunForMachineIDAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal MachineID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesToRunForMachineIDResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesToRunForMachineIDRequest = New VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesToRunForMachineIDRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesToRunForMachineIDRequestBody()
            inValue.Body.Token = Token
            inValue.Body.MachineID = MachineID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetSQLQueriesToRunForMachineIDAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level lookup of SQL queries by NorleTraAnywhereID; the caller's request goes to
        ''' the channel as built.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSQLQueriesToRunForAnywhereID(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesToRunForAnywhereIDRequest) As VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesToRunForAnywhereIDResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetSQLQueriesToRunForAnywhereID
            Return MyBase.Channel.GetSQLQueriesToRunForAnywhereID(request)
        End Function
        
        ''' <summary>
        ''' The parameter name is only local to this wrapper; its value is written to
        ''' Body.NorleTraAnywhereID below, with no range check on the Integer.
        ''' </summary>
        Public Function GetSQLQueriesToRunForAnywhereID(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraAnywhereID As Integer) As VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesToRunResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesToRunForAnywhereIDRequest = New VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesToRunForAnywhereIDRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesToRunForAnywhereIDRequestBody()
            inValue.Body.Token = Token
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesToRunForAnywhereIDResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetSQLQueriesToRunForAnywhereID(inValue)
            ' The reply member GetSQLQueriesToRunForAnywhereIDResult is returned as the shared
            ' GetSQLQueriesToRunResult type used by the machine lookup and the unfiltered list.
            Return retVal.Body.GetSQLQueriesToRunForAnywhereIDResult
        End Function
        
        ''' <summary>
        ''' Asynchronous message-level form of the NorleTraAnywhereID lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSQLQueriesToRunForAnywhereIDAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesToRunForAnywhereIDRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesToRunForAnywhereIDResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetSQLQueriesToRunForAnywhereIDAsync
            Return MyBase.Channel.GetSQLQueriesToRunForAnywhereIDAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the same body as the synchronous overload. The returned task yields the response
        ''' message, so the query list is one level down in its Body.
        ''' </summary>
        Public Function GetSQLQueriesToRunForAnywhereIDAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraAnywhereID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesToRunForAnywhereIDResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesToRunForAnywhereIDRequest = New VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesToRunForAnywhereIDRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesToRunForAnywhereIDRequestBody()
            inValue.Body.Token = Token
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetSQLQueriesToRunForAnywhereIDAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level SaveSQLQueriesToRun, forwarding the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveSQLQueriesToRun(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SaveSQLQueriesToRunRequest) As VelveVel.SoftwareUpdaterConsoleService.SaveSQLQueriesToRunResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SaveSQLQueriesToRun
            Return MyBase.Channel.SaveSQLQueriesToRun(request)
        End Function
        
        ''' <summary>
        ''' Everything to save travels in one SaveSQLQueriesToRunInput, so this wrapper adds only
        ''' Token. A Nothing input is assigned without a check and reaches the request as is.
        ''' </summary>
        Public Function SaveSQLQueriesToRun(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal SaveSQLQueriesToRunInput As VelveVel.SoftwareUpdaterConsoleService.SaveSQLQueriesToRunInput) As VelveVel.SoftwareUpdaterConsoleService.SaveSQLQueriesToRunResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SaveSQLQueriesToRunRequest = New VelveVel.SoftwareUpdaterConsoleService.SaveSQLQueriesToRunRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SaveSQLQueriesToRunRequestBody()
            inValue.Body.Token = Token
            inValue.Body.SaveSQLQueriesToRunInput = SaveSQLQueriesToRunInput
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.SaveSQLQueriesToRunResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SaveSQLQueriesToRun(inValue)
            ' Returns SaveSQLQueriesToRunResult from the reply's Body.
            Return retVal.Body.SaveSQLQueriesToRunResult
        End Function
        
        ''' <summary>
        ''' Asynchronous message-level save of SQL queries, returning the channel's task unawaited.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveSQLQueriesToRunAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SaveSQLQueriesToRunRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SaveSQLQueriesToRunResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SaveSQLQueriesToRunAsync
            Return MyBase.Channel.SaveSQLQueriesToRunAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous save; the task yields SaveSQLQueriesToRunResponse with the outcome in its
        ''' Body.
        ''' </summary>
        Public Function SaveSQLQueriesToRunAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal SaveSQLQueriesToRunInput As VelveVel.SoftwareUpdaterConsoleService.SaveSQLQueriesToRunInput) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SaveSQLQueriesToRunResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SaveSQLQueriesToRunRequest = New VelveVel.SoftwareUpdaterConsoleService.SaveSQLQueriesToRunRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SaveSQLQueriesToRunRequestBody()
            inValue.Body.Token = Token
            inValue.Body.SaveSQLQueriesToRunInput = SaveSQLQueriesToRunInput
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SaveSQLQueriesToRunAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed message-level member for the unfiltered query list. As with the other
        ''' Token-only operations, the plain name belongs to the flattened overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetAllSQLQueries(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetAllSQLQueriesRequest) As VelveVel.SoftwareUpdaterConsoleService.GetAllSQLQueriesResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetAllSQLQueries
            Return MyBase.Channel.GetAllSQLQueries(request)
        End Function
        
        ''' <summary>
        ''' Takes no machine or NorleTraAnywhereID key, yet returns the same
        ''' GetSQLQueriesToRunResult type as the keyed lookups. Code that shows one machine's queue
        ''' can therefore show the full list too.
        ''' </summary>
        Public Function GetAllSQLQueries(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesToRunResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetAllSQLQueriesRequest = New VelveVel.SoftwareUpdaterConsoleService.GetAllSQLQueriesRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetAllSQLQueriesRequestBody()
            inValue.Body.Token = Token
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetAllSQLQueriesResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetAllSQLQueries(inValue)
            Return retVal.Body.GetAllSQLQueriesResult
        End Function
        
        ''' <summary>
        ''' Prefixed asynchronous message-level member for the full query list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetAllSQLQueriesAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetAllSQLQueriesRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetAllSQLQueriesResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetAllSQLQueriesAsync
            Return MyBase.Channel.GetAllSQLQueriesAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the task of GetAllSQLQueriesResponse; after awaiting, the list is at
        ''' Body.GetAllSQLQueriesResult.
        ''' </summary>
        Public Function GetAllSQLQueriesAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetAllSQLQueriesResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetAllSQLQueriesRequest = New VelveVel.SoftwareUpdaterConsoleService.GetAllSQLQueriesRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetAllSQLQueriesRequestBody()
            inValue.Body.Token = Token
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetAllSQLQueriesAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-level run history lookup, passing the caller's request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSQLQueriesRunHistory(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesRunHistoryRequest) As VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesRunHistoryResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetSQLQueriesRunHistory
            Return MyBase.Channel.GetSQLQueriesRunHistory(request)
        End Function
        
        ''' <summary>
        ''' Takes the same NorleTraAnywhereID key as GetSQLQueriesToRunForAnywhereID, so one ID can
        ''' drive both the queued list and the run history.
        ''' </summary>
        Public Function GetSQLQueriesRunHistory(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraAnywhereID As Integer) As VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesRunHistoryResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesRunHistoryRequest = New VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesRunHistoryRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesRunHistoryRequestBody()
            inValue.Body.Token = Token
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesRunHistoryResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetSQLQueriesRunHistory(inValue)
            ' The history comes back as its own GetSQLQueriesRunHistoryResult type rather than the
            ' GetSQLQueriesToRunResult of the queued-query lookups.
            Return retVal.Body.GetSQLQueriesRunHistoryResult
        End Function
        
        ''' <summary>
        ''' Asynchronous message-level run history lookup, returning the channel's task unawaited.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSQLQueriesRunHistoryAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesRunHistoryRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesRunHistoryResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetSQLQueriesRunHistoryAsync
            Return MyBase.Channel.GetSQLQueriesRunHistoryAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the task of GetSQLQueriesRunHistoryResponse; once it completes, the history is
        ''' at Body.GetSQLQueriesRunHistoryResult.
        ''' </summary>
        Public Function GetSQLQueriesRunHistoryAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraAnywhereID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesRunHistoryResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesRunHistoryRequest = New VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesRunHistoryRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetSQLQueriesRunHistoryRequestBody()
            inValue.Body.Token = Token
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetSQLQueriesRunHistoryAsync(inValue)
        End Function
    End Class
End Namespace
