' Wraps a SOAP service in a WCF ClientBase. Callers can use it to fetch initial rules, DBS, pupil
' and file-badge records, system settings, files, reports, machine details and decommission
' reasons, and to save or remove system type details. Each of the sixteen operations appears four
' times: a request-level synchronous and asynchronous pair that implements the
' SoftwareUpdaterConsoleSoap contract by forwarding to the base channel, and a typed pair that
' packs plain arguments into a new request Body. The typed synchronous form calls through the
' contract and returns only the result field of the response Body, while the typed asynchronous
' form returns the whole response task unchanged. The only state the calls share is the base
' class's endpoint and channel, fixed by whichever constructor built the instance.
Namespace SoftwareUpdaterConsoleService
<System.Diagnostics.DebuggerStepThroughAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
Partial Public Class SoftwareUpdaterConsoleSoapClient
    Inherits System.ServiceModel.ClientBase(Of VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap)
    Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap

    ''' <summary>
    ''' With no arguments the base class looks in the application configuration for the client
    ''' endpoint registered for the SoftwareUpdaterConsoleSoap contract. WCF throws if it finds
    ''' none, or more than one, so a configuration that lists several endpoints for this contract
    ''' needs the named overload instead.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Selects the client endpoint entry whose name matches. Binding, behaviours and address all
    ''' come from that entry, so one contract can point at different services depending on the name
    ''' passed in.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub

    ''' <summary>
    ''' Takes binding and behaviours from the named configuration entry but replaces its address
    ''' with the given URI string, for example to aim an instance at another host without editing
    ''' configuration. A string that is not a valid absolute URI makes construction fail before any
    ''' call is made.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub

    ''' <summary>
    ''' Same as the string form, but the caller supplies a ready EndpointAddress, which can also
    ''' carry identity and headers along with the URI.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub

    ''' <summary>
    ''' Reads no client endpoint entry from configuration. Binding and address both come from code,
    ''' so transport settings for this instance are fixed entirely by the two arguments.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub

    ''' <summary>
    ''' Request-level form that satisfies the contract: the caller builds the
    ''' GetInitialSystemRulesRequest, Body included, and gets the whole response message back. The
    ''' Advanced attribute hides it from completion lists in editors set to hide advanced members,
    ''' which steers callers toward the typed overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function GetInitialSystemRules(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetInitialSystemRulesRequest) As VelveVel.SoftwareUpdaterConsoleService.GetInitialSystemRulesResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetInitialSystemRules
        ' Channel is created from the endpoint fixed by the constructor on first use, and the call
        ' blocks until the reply arrives. Service faults surface as FaultException and transport
        ' trouble as CommunicationException or TimeoutException, and nothing here catches them.
        ' Once the channel has faulted, the instance cannot carry further calls and should be
        ' aborted and replaced.
        Return MyBase.Channel.GetInitialSystemRules(request)
    End Function

    ''' <summary>
    ''' Typed convenience form: it packs Token and DatabaseType into a fresh request, sends it
    ''' through the contract member above and unwraps the answer. Example:
    ''' GetInitialSystemRules(tok, 2) sends a Body holding Token = tok and DatabaseType = 2, then
    ''' returns Body.GetInitialSystemRulesResult from the reply.
    ''' </summary>
    Public Function GetInitialSystemRules(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal DatabaseType As Integer) As VelveVel.SoftwareUpdaterConsoleService.GetInitialSystemRulesResult
        Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetInitialSystemRulesRequest = New VelveVel.SoftwareUpdaterConsoleService.GetInitialSystemRulesRequest()
        ' The Body is created here so the field assignments that follow have an object to write
        ' to. Every operation argument travels inside the Body, never on the outer request.
        inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetInitialSystemRulesRequestBody()
        inValue.Body.Token = Token
        inValue.Body.DatabaseType = DatabaseType
        ' Calling through the SoftwareUpdaterConsoleSoap cast binds to whichever member implements
        ' the contract operation, whatever its public name. Every typed wrapper uses this same
        ' route, including those whose implementing member carries a long name further down.
        Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetInitialSystemRulesResponse = CType(Me, VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetInitialSystemRules(inValue)
        ' Only the result field is handed back, and the rest of the response message is dropped.
        ' If a reply arrived without a Body, this line would raise NullReferenceException instead
        ' of returning Nothing.
        Return retVal.Body.GetInitialSystemRulesResult
    End Function

    ''' <summary>
    ''' Task-based counterpart of the request-level call. Its task completes when the reply arrives,
    ''' or completes faulted on service or transport errors.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function GetInitialSystemRulesAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetInitialSystemRulesRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetInitialSystemRulesResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetInitialSystemRulesAsync
        ' Nothing is awaited here. The channel's task is returned as is, so service and transport
        ' errors show up when the caller awaits or inspects it.
        Return MyBase.Channel.GetInitialSystemRulesAsync(request)
    End Function

    ''' <summary>
    ''' Builds the same Body as the synchronous typed overload but returns the full response task.
    ''' Callers read Body.GetInitialSystemRulesResult after awaiting, because nothing here unwraps
    ''' it.
    ''' </summary>
    Public Function GetInitialSystemRulesAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal DatabaseType As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetInitialSystemRulesResponse)
        Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetInitialSystemRulesRequest = New VelveVel.SoftwareUpdaterConsoleService.GetInitialSystemRulesRequest()
        inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetInitialSystemRulesRequestBody()
        inValue.Body.Token = Token
        inValue.Body.DatabaseType = DatabaseType
        ' Routed through the contract cast like the synchronous form, and the task handed back is
        ' the one the channel produced.
        Return (CType(Me, VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap)).GetInitialSystemRulesAsync(inValue)
    End Function

    ''' <summary>
    ''' Request-level contract member for DBS records. It forwards the caller's message to the
    ''' channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function GetInitialDBSRecords(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetInitialDBSRecordsRequest) As VelveVel.SoftwareUpdaterConsoleService.GetInitialDBSRecordsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetInitialDBSRecords
        Return MyBase.Channel.GetInitialDBSRecords(request)
    End Function

    ''' <summary>
    ''' Takes the same two arguments as the rules lookup, Token and DatabaseType. The declared
    ''' return type is GetInitialDBSRecordResult, singular, while the response field read below is
    ''' GetInitialDBSRecordsResult, plural, and both must be used as spelled.
    ''' </summary>
    Public Function GetInitialDBSRecords(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal DatabaseType As Integer) As VelveVel.SoftwareUpdaterConsoleService.GetInitialDBSRecordResult
        Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetInitialDBSRecordsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetInitialDBSRecordsRequest()
        inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetInitialDBSRecordsRequestBody()
        inValue.Body.Token = Token
        ' DatabaseType is sent without a range check, so whatever integer the caller passes, zero
        ' included, reaches the service as is.
        inValue.Body.DatabaseType = DatabaseType
        Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetInitialDBSRecordsResponse = CType(Me, VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetInitialDBSRecords(inValue)
        Return retVal.Body.GetInitialDBSRecordsResult
    End Function

    ''' <summary>
    ''' Asynchronous request-level form, whose task yields the whole GetInitialDBSRecordsResponse.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function GetInitialDBSRecordsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetInitialDBSRecordsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetInitialDBSRecordsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetInitialDBSRecordsAsync
        Return MyBase.Channel.GetInitialDBSRecordsAsync(request)
    End Function

    ''' <summary>
    ''' Returns the response task. Read Body.GetInitialDBSRecordsResult once it completes.
    ''' </summary>
    Public Function GetInitialDBSRecordsAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal DatabaseType As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetInitialDBSRecordsResponse)
        Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetInitialDBSRecordsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetInitialDBSRecordsRequest()
        inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetInitialDBSRecordsRequestBody()
        inValue.Body.Token = Token
        inValue.Body.DatabaseType = DatabaseType
        Return (CType(Me, VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap)).GetInitialDBSRecordsAsync(inValue)
    End Function

    ''' <summary>
    ''' Request-level contract member for pupil records, forwarded to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function GetInitialPupilRecords(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetInitialPupilRecordsRequest) As VelveVel.SoftwareUpdaterConsoleService.GetInitialPupilRecordsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetInitialPupilRecords
        Return MyBase.Channel.GetInitialPupilRecords(request)
    End Function

    ''' <summary>
    ''' Same shape as the DBS lookup: Token and DatabaseType go in and one result comes out. The
    ''' declared return type GetInitialPupilRecordResult is singular, but it is filled from the
    ''' plural-named field GetInitialPupilRecordsResult.
    ''' </summary>
    Public Function GetInitialPupilRecords(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal DatabaseType As Integer) As VelveVel.SoftwareUpdaterConsoleService.GetInitialPupilRecordResult
        Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetInitialPupilRecordsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetInitialPupilRecordsRequest()
        inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetInitialPupilRecordsRequestBody()
        inValue.Body.Token = Token
        inValue.Body.DatabaseType = DatabaseType
        Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetInitialPupilRecordsResponse = CType(Me, VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetInitialPupilRecords(inValue)
        Return retVal.Body.GetInitialPupilRecordsResult
    End Function

    ''' <summary>
    ''' Asynchronous request-level pupil lookup. The caller owns the whole request, Body included.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function GetInitialPupilRecordsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetInitialPupilRecordsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetInitialPupilRecordsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetInitialPupilRecordsAsync
        Return MyBase.Channel.GetInitialPupilRecordsAsync(request)
    End Function

    ''' <summary>
    ''' Returns the response task. Read Body.GetInitialPupilRecordsResult after awaiting it.
    ''' </summary>
    Public Function GetInitialPupilRecordsAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal DatabaseType As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetInitialPupilRecordsResponse)
        Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetInitialPupilRecordsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetInitialPupilRecordsRequest()
        inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetInitialPupilRecordsRequestBody()
        inValue.Body.Token = Token
        inValue.Body.DatabaseType = DatabaseType
        Return (CType(Me, VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap)).GetInitialPupilRecordsAsync(inValue)
    End Function

    ''' <summary>
    ''' Request-level contract member for file badges, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function GetInitialFileBadges(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetInitialFileBadgesRequest) As VelveVel.SoftwareUpdaterConsoleService.GetInitialFileBadgesResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetInitialFileBadges
        Return MyBase.Channel.GetInitialFileBadges(request)
    End Function

    ''' <summary>
    ''' Third lookup keyed by Token and DatabaseType. The return type GetInitialFileBadgeResult is
    ''' singular, and it comes from the plural field GetInitialFileBadgesResult.
    ''' </summary>
    Public Function GetInitialFileBadges(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal DatabaseType As Integer) As VelveVel.SoftwareUpdaterConsoleService.GetInitialFileBadgeResult
        Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetInitialFileBadgesRequest = New VelveVel.SoftwareUpdaterConsoleService.GetInitialFileBadgesRequest()
        inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetInitialFileBadgesRequestBody()
        inValue.Body.Token = Token
        inValue.Body.DatabaseType = DatabaseType
        Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetInitialFileBadgesResponse = CType(Me, VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetInitialFileBadges(inValue)
        Return retVal.Body.GetInitialFileBadgesResult
    End Function

    ''' <summary>
    ''' Asynchronous request-level file-badge lookup.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function GetInitialFileBadgesAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetInitialFileBadgesRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetInitialFileBadgesResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetInitialFileBadgesAsync
        Return MyBase.Channel.GetInitialFileBadgesAsync(request)
    End Function

    ''' <summary>
    ''' Returns the response task. Read Body.GetInitialFileBadgesResult after awaiting it.
    ''' </summary>
    Public Function GetInitialFileBadgesAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal DatabaseType As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetInitialFileBadgesResponse)
        Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetInitialFileBadgesRequest = New VelveVel.SoftwareUpdaterConsoleService.GetInitialFileBadgesRequest()
        inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetInitialFileBadgesRequestBody()
        inValue.Body.Token = Token
        inValue.Body.DatabaseType = DatabaseType
        Return (CType(Me, VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap)).GetInitialFileBadgesAsync(inValue)
    End Function

    ''' <summary>
    ''' Request-level save. The caller must fill the whole Body, including the basic details and all
    ''' seven record arrays, because this member sends the message exactly as given.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function SaveNorleTraSystemTypeDetails(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SaveNorleTraSystemTypeDetailsRequest) As VelveVel.SoftwareUpdaterConsoleService.SaveNorleTraSystemTypeDetailsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SaveNorleTraSystemTypeDetails
        Return MyBase.Channel.SaveNorleTraSystemTypeDetails(request)
    End Function

    ''' <summary>
    ''' Each of the ten parameters goes into the Body field of the same name, in the order assigned
    ''' below. The seven arrays pass through unchecked, so Nothing or an empty array reaches the
    ''' serializer exactly as given, and no element is inspected or counted here.
    ''' </summary>
    Public Function SaveNorleTraSystemTypeDetails(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal DatabaseTypeID As Integer, ByVal DatabaseTypeBasicDetails As VelveVel.SoftwareUpdaterConsoleService.DatabaseTypeBasicDetails, ByVal SystemSettingRecords() As VelveVel.SoftwareUpdaterConsoleService.SystemSettingRecord, ByVal SystemReportRecords() As VelveVel.SoftwareUpdaterConsoleService.SystemReportRecord, ByVal SystemFileRecords() As VelveVel.SoftwareUpdaterConsoleService.SystemFileRecord, ByVal InitialSystemRules() As VelveVel.SoftwareUpdaterConsoleService.InitialSystemRule, ByVal SystemSettingFileAssociations() As VelveVel.SoftwareUpdaterConsoleService.DefaultSystemSettingFileAssociation, ByVal DBSRecords() As VelveVel.SoftwareUpdaterConsoleService.InitialDBSRecord, ByVal PupilRecords() As VelveVel.SoftwareUpdaterConsoleService.InitialPupilRecord) As VelveVel.SoftwareUpdaterConsoleService.SaveNorleTraSystemTypeDetailsResult
        Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SaveNorleTraSystemTypeDetailsRequest = New VelveVel.SoftwareUpdaterConsoleService.SaveNorleTraSystemTypeDetailsRequest()
        inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SaveNorleTraSystemTypeDetailsRequestBody()
        inValue.Body.Token = Token
        ' The key for this save is DatabaseTypeID. The lookup and remove calls send their key as
        ' NorleTraSystemTypeID, so each value must go into the field its own operation declares.
        inValue.Body.DatabaseTypeID = DatabaseTypeID
        ' The basic details travel in the same message as the record arrays, so a single save call
        ' carries the details together with all seven record sets.
        inValue.Body.DatabaseTypeBasicDetails = DatabaseTypeBasicDetails
        ' The record arrays follow, each assigned to its Body field with no merging against
        ' anything the service already holds.
        inValue.Body.SystemSettingRecords = SystemSettingRecords
        inValue.Body.SystemReportRecords = SystemReportRecords
        inValue.Body.SystemFileRecords = SystemFileRecords
        inValue.Body.InitialSystemRules = InitialSystemRules
        inValue.Body.SystemSettingFileAssociations = SystemSettingFileAssociations
        ' DBSRecords and PupilRecords take InitialDBSRecord and InitialPupilRecord elements, so
        ' each array's element type keeps it from being swapped with another array by mistake.
        inValue.Body.DBSRecords = DBSRecords
        inValue.Body.PupilRecords = PupilRecords
        ' Blocks until the reply arrives. A service fault or transport error throws here, before
        ' any result is read.
        Dim retVal As VelveVel.SoftwareUpdaterConsoleService.SaveNorleTraSystemTypeDetailsResponse = CType(Me, VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SaveNorleTraSystemTypeDetails(inValue)
        ' The result type and the field read here share the name
        ' SaveNorleTraSystemTypeDetailsResult.
        Return retVal.Body.SaveNorleTraSystemTypeDetailsResult
    End Function

    ''' <summary>
    ''' Asynchronous request-level save, forwarding the caller's message unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function SaveNorleTraSystemTypeDetailsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SaveNorleTraSystemTypeDetailsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SaveNorleTraSystemTypeDetailsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SaveNorleTraSystemTypeDetailsAsync
        Return MyBase.Channel.SaveNorleTraSystemTypeDetailsAsync(request)
    End Function

    ''' <summary>
    ''' Same argument list and Body layout as the synchronous save. Only the return differs: the
    ''' response task instead of the unwrapped result.
    ''' </summary>
    Public Function SaveNorleTraSystemTypeDetailsAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal DatabaseTypeID As Integer, ByVal DatabaseTypeBasicDetails As VelveVel.SoftwareUpdaterConsoleService.DatabaseTypeBasicDetails, ByVal SystemSettingRecords() As VelveVel.SoftwareUpdaterConsoleService.SystemSettingRecord, ByVal SystemReportRecords() As VelveVel.SoftwareUpdaterConsoleService.SystemReportRecord, ByVal SystemFileRecords() As VelveVel.SoftwareUpdaterConsoleService.SystemFileRecord, ByVal InitialSystemRules() As VelveVel.SoftwareUpdaterConsoleService.InitialSystemRule, ByVal SystemSettingFileAssociations() As VelveVel.SoftwareUpdaterConsoleService.DefaultSystemSettingFileAssociation, ByVal DBSRecords() As VelveVel.SoftwareUpdaterConsoleService.InitialDBSRecord, ByVal PupilRecords() As VelveVel.SoftwareUpdaterConsoleService.InitialPupilRecord) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SaveNorleTraSystemTypeDetailsResponse)
        Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SaveNorleTraSystemTypeDetailsRequest = New VelveVel.SoftwareUpdaterConsoleService.SaveNorleTraSystemTypeDetailsRequest()
        inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SaveNorleTraSystemTypeDetailsRequestBody()
        inValue.Body.Token = Token
        inValue.Body.DatabaseTypeID = DatabaseTypeID
        inValue.Body.DatabaseTypeBasicDetails = DatabaseTypeBasicDetails
        inValue.Body.SystemSettingRecords = SystemSettingRecords
        inValue.Body.SystemReportRecords = SystemReportRecords
        inValue.Body.SystemFileRecords = SystemFileRecords
        inValue.Body.InitialSystemRules = InitialSystemRules
        inValue.Body.SystemSettingFileAssociations = SystemSettingFileAssociations
        inValue.Body.DBSRecords = DBSRecords
        inValue.Body.PupilRecords = PupilRecords
        ' Returns the response task. Body.SaveNorleTraSystemTypeDetailsResult carries the outcome
        ' once the task is awaited.
        Return (CType(Me, VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap)).SaveNorleTraSystemTypeDetailsAsync(inValue)
    End Function

    ''' <summary>
    ''' Request-level lookup of one system type's basic details.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function GetDatabaseTypeBasicDetails(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseTypeBasicDetailsRequest) As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseTypeBasicDetailsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetDatabaseTypeBasicDetails
        Return MyBase.Channel.GetDatabaseTypeBasicDetails(request)
    End Function

    ''' <summary>
    ''' Looks up one system type by NorleTraSystemTypeID. No range check is made, so zero or a
    ''' negative ID reaches the service as is.
    ''' </summary>
    Public Function GetDatabaseTypeBasicDetails(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraSystemTypeID As Integer) As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseTypeBasicDetailsResult
        Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseTypeBasicDetailsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetDatabaseTypeBasicDetailsRequest()
        inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetDatabaseTypeBasicDetailsRequestBody()
        inValue.Body.Token = Token
        inValue.Body.NorleTraSystemTypeID = NorleTraSystemTypeID
        Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseTypeBasicDetailsResponse = CType(Me, VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetDatabaseTypeBasicDetails(inValue)
        ' Hands back only GetDatabaseTypeBasicDetailsResult from the reply Body.
        Return retVal.Body.GetDatabaseTypeBasicDetailsResult
    End Function

    ''' <summary>
    ''' Asynchronous request-level form of the basic-details lookup.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function GetDatabaseTypeBasicDetailsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseTypeBasicDetailsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetDatabaseTypeBasicDetailsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetDatabaseTypeBasicDetailsAsync
        Return MyBase.Channel.GetDatabaseTypeBasicDetailsAsync(request)
    End Function

    ''' <summary>
    ''' Sends the ID in Body.NorleTraSystemTypeID like the synchronous form and returns the response
    ''' task. Read Body.GetDatabaseTypeBasicDetailsResult after awaiting it.
    ''' </summary>
    Public Function GetDatabaseTypeBasicDetailsAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraSystemTypeID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetDatabaseTypeBasicDetailsResponse)
        Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseTypeBasicDetailsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetDatabaseTypeBasicDetailsRequest()
        inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetDatabaseTypeBasicDetailsRequestBody()
        inValue.Body.Token = Token
        inValue.Body.NorleTraSystemTypeID = NorleTraSystemTypeID
        Return (CType(Me, VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap)).GetDatabaseTypeBasicDetailsAsync(inValue)
    End Function

    ''' <summary>
    ''' Request-level removal. The caller's request goes to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function RemoveNorleTraSystemType(ByVal request As VelveVel.SoftwareUpdaterConsoleService.RemoveNorleTraSystemTypeRequest) As VelveVel.SoftwareUpdaterConsoleService.RemoveNorleTraSystemTypeResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.RemoveNorleTraSystemType
        Return MyBase.Channel.RemoveNorleTraSystemType(request)
    End Function

    ''' <summary>
    ''' Removal is keyed by NorleTraSystemTypeID alone, and there is no confirmation step on this
    ''' side. SOAP faults and communication failures throw rather than appearing in the returned
    ''' result.
    ''' </summary>
    Public Function RemoveNorleTraSystemType(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraSystemTypeID As Integer) As VelveVel.SoftwareUpdaterConsoleService.RemoveNorleTraSystemTypeResult
        Dim inValue As VelveVel.SoftwareUpdaterConsoleService.RemoveNorleTraSystemTypeRequest = New VelveVel.SoftwareUpdaterConsoleService.RemoveNorleTraSystemTypeRequest()
        inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.RemoveNorleTraSystemTypeRequestBody()
        inValue.Body.Token = Token
        inValue.Body.NorleTraSystemTypeID = NorleTraSystemTypeID
        Dim retVal As VelveVel.SoftwareUpdaterConsoleService.RemoveNorleTraSystemTypeResponse = CType(Me, VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).RemoveNorleTraSystemType(inValue)
        ' Only RemoveNorleTraSystemTypeResult comes back, and the typed form gives the caller no
        ' other information about the removal.
        Return retVal.Body.RemoveNorleTraSystemTypeResult
    End Function

    ''' <summary>
    ''' Asynchronous request-level removal, whose task yields the whole response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function RemoveNorleTraSystemTypeAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.RemoveNorleTraSystemTypeRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.RemoveNorleTraSystemTypeResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.RemoveNorleTraSystemTypeAsync
        Return MyBase.Channel.RemoveNorleTraSystemTypeAsync(request)
    End Function

    ''' <summary>
    ''' Builds the same Body as the synchronous removal. A fault from the service surfaces when the
    ''' returned task is awaited, not when this method returns.
    ''' </summary>
    Public Function RemoveNorleTraSystemTypeAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraSystemTypeID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.RemoveNorleTraSystemTypeResponse)
        Dim inValue As VelveVel.SoftwareUpdaterConsoleService.RemoveNorleTraSystemTypeRequest = New VelveVel.SoftwareUpdaterConsoleService.RemoveNorleTraSystemTypeRequest()
        inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.RemoveNorleTraSystemTypeRequestBody()
        inValue.Body.Token = Token
        inValue.Body.NorleTraSystemTypeID = NorleTraSystemTypeID
        Return (CType(Me, VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap)).RemoveNorleTraSystemTypeAsync(inValue)
    End Function

    ''' <summary>
    ''' Request-level settings lookup, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function GetSystemSettings(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetSystemSettingsRequest) As VelveVel.SoftwareUpdaterConsoleService.GetSystemSettingsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetSystemSettings
        Return MyBase.Channel.GetSystemSettings(request)
    End Function

    ''' <summary>
    ''' Keyed by an integer sent as Body.SystemType, not DatabaseType. Example:
    ''' GetSystemSettings(tok, 4) sends Token = tok and SystemType = 4 and returns
    ''' Body.GetSystemSettingsResult, whose declared type is spelled GetSystemSettingResult,
    ''' singular.
    ''' </summary>
    Public Function GetSystemSettings(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal SystemType As Integer) As VelveVel.SoftwareUpdaterConsoleService.GetSystemSettingResult
        Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetSystemSettingsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetSystemSettingsRequest()
        inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetSystemSettingsRequestBody()
        inValue.Body.Token = Token
        inValue.Body.SystemType = SystemType
        Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetSystemSettingsResponse = CType(Me, VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetSystemSettings(inValue)
        Return retVal.Body.GetSystemSettingsResult
    End Function

    ''' <summary>
    ''' Asynchronous request-level settings lookup.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function GetSystemSettingsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetSystemSettingsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetSystemSettingsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetSystemSettingsAsync
        Return MyBase.Channel.GetSystemSettingsAsync(request)
    End Function

    ''' <summary>
    ''' Returns the response task. Read Body.GetSystemSettingsResult after awaiting it.
    ''' </summary>
    Public Function GetSystemSettingsAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal SystemType As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetSystemSettingsResponse)
        Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetSystemSettingsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetSystemSettingsRequest()
        inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetSystemSettingsRequestBody()
        inValue.Body.Token = Token
        inValue.Body.SystemType = SystemType
        Return (CType(Me, VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap)).GetSystemSettingsAsync(inValue)
    End Function

    ''' <summary>
    ''' Request-level file lookup, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function GetSystemFiles(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetSystemFilesRequest) As VelveVel.SoftwareUpdaterConsoleService.GetSystemFilesResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetSystemFiles
        Return MyBase.Channel.GetSystemFiles(request)
    End Function

    ''' <summary>
    ''' Takes the same Token and SystemType pair as the settings lookup and packs it the same way.
    ''' The result type and the field read below both use the plural name GetSystemFilesResult.
    ''' </summary>
    Public Function GetSystemFiles(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal SystemType As Integer) As VelveVel.SoftwareUpdaterConsoleService.GetSystemFilesResult
        Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetSystemFilesRequest = New VelveVel.SoftwareUpdaterConsoleService.GetSystemFilesRequest()
        inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetSystemFilesRequestBody()
        inValue.Body.Token = Token
        inValue.Body.SystemType = SystemType
        Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetSystemFilesResponse = CType(Me, VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetSystemFiles(inValue)
        Return retVal.Body.GetSystemFilesResult
    End Function

    ''' <summary>
    ''' Asynchronous request-level file lookup.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function GetSystemFilesAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetSystemFilesRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetSystemFilesResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetSystemFilesAsync
        Return MyBase.Channel.GetSystemFilesAsync(request)
    End Function

    ''' <summary>
    ''' Returns the response task. Read Body.GetSystemFilesResult after awaiting it.
    ''' </summary>
    Public Function GetSystemFilesAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal SystemType As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetSystemFilesResponse)
        Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetSystemFilesRequest = New VelveVel.SoftwareUpdaterConsoleService.GetSystemFilesRequest()
        inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetSystemFilesRequestBody()
        inValue.Body.Token = Token
        inValue.Body.SystemType = SystemType
        Return (CType(Me, VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap)).GetSystemFilesAsync(inValue)
    End Function

    ''' <summary>
    ''' Request-level report lookup, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function GetSystemReports(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetSystemReportsRequest) As VelveVel.SoftwareUpdaterConsoleService.GetSystemReportsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetSystemReports
        Return MyBase.Channel.GetSystemReports(request)
    End Function

    ''' <summary>
    ''' Third lookup keyed by Token and SystemType. The result type and field are both
    ''' GetSystemReportsResult.
    ''' </summary>
    Public Function GetSystemReports(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal SystemType As Integer) As VelveVel.SoftwareUpdaterConsoleService.GetSystemReportsResult
        Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetSystemReportsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetSystemReportsRequest()
        inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetSystemReportsRequestBody()
        inValue.Body.Token = Token
        inValue.Body.SystemType = SystemType
        Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetSystemReportsResponse = CType(Me, VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetSystemReports(inValue)
        Return retVal.Body.GetSystemReportsResult
    End Function

    ''' <summary>
    ''' Asynchronous request-level report lookup.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function GetSystemReportsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetSystemReportsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetSystemReportsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetSystemReportsAsync
        Return MyBase.Channel.GetSystemReportsAsync(request)
    End Function

    ''' <summary>
    ''' Returns the response task. Read Body.GetSystemReportsResult after awaiting it.
    ''' </summary>
    Public Function GetSystemReportsAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal SystemType As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetSystemReportsResponse)
        Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetSystemReportsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetSystemReportsRequest()
        inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetSystemReportsRequestBody()
        inValue.Body.Token = Token
        inValue.Body.SystemType = SystemType
        Return (CType(Me, VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap)).GetSystemReportsAsync(inValue)
    End Function

    ''' <summary>
    ''' Request-level change-history lookup, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function GetMachineChangeHistory(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetMachineChangeHistoryRequest) As VelveVel.SoftwareUpdaterConsoleService.GetMachineChangeHistoryResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetMachineChangeHistory
        Return MyBase.Channel.GetMachineChangeHistory(request)
    End Function

    ''' <summary>
    ''' Keyed by an integer sent as Body.MachineID, not by system or database type. No range check
    ''' is made before it goes out.
    ''' </summary>
    Public Function GetMachineChangeHistory(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal MachineID As Integer) As VelveVel.SoftwareUpdaterConsoleService.GetMachineChangeHistoryResult
        Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetMachineChangeHistoryRequest = New VelveVel.SoftwareUpdaterConsoleService.GetMachineChangeHistoryRequest()
        inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetMachineChangeHistoryRequestBody()
        inValue.Body.Token = Token
        inValue.Body.MachineID = MachineID
        Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetMachineChangeHistoryResponse = CType(Me, VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetMachineChangeHistory(inValue)
        Return retVal.Body.GetMachineChangeHistoryResult
    End Function

    ''' <summary>
    ''' Asynchronous request-level change-history lookup.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function GetMachineChangeHistoryAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetMachineChangeHistoryRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetMachineChangeHistoryResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetMachineChangeHistoryAsync
        Return MyBase.Channel.GetMachineChangeHistoryAsync(request)
    End Function

    ''' <summary>
    ''' Returns the response task. Read Body.GetMachineChangeHistoryResult after awaiting it.
    ''' </summary>
    Public Function GetMachineChangeHistoryAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal MachineID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetMachineChangeHistoryResponse)
        Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetMachineChangeHistoryRequest = New VelveVel.SoftwareUpdaterConsoleService.GetMachineChangeHistoryRequest()
        inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetMachineChangeHistoryRequestBody()
        inValue.Body.Token = Token
        inValue.Body.MachineID = MachineID
        Return (CType(Me, VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap)).GetMachineChangeHistoryAsync(inValue)
    End Function

    ''' <summary>
    ''' Request-level single-machine lookup, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function GetMachineByMachineID(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetMachineByMachineIDRequest) As VelveVel.SoftwareUpdaterConsoleService.GetMachineByMachineIDResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetMachineByMachineID
        Return MyBase.Channel.GetMachineByMachineID(request)
    End Function

    ''' <summary>
    ''' Takes the same Token and MachineID pair as the change-history call and packs it the same
    ''' way, returning only GetMachineByMachineIDResult.
    ''' </summary>
    Public Function GetMachineByMachineID(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal MachineID As Integer) As VelveVel.SoftwareUpdaterConsoleService.GetMachineByMachineIDResult
        Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetMachineByMachineIDRequest = New VelveVel.SoftwareUpdaterConsoleService.GetMachineByMachineIDRequest()
        inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetMachineByMachineIDRequestBody()
        inValue.Body.Token = Token
        inValue.Body.MachineID = MachineID
        Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetMachineByMachineIDResponse = CType(Me, VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetMachineByMachineID(inValue)
        Return retVal.Body.GetMachineByMachineIDResult
    End Function

    ''' <summary>
    ''' Asynchronous request-level single-machine lookup.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function GetMachineByMachineIDAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetMachineByMachineIDRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetMachineByMachineIDResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetMachineByMachineIDAsync
        Return MyBase.Channel.GetMachineByMachineIDAsync(request)
    End Function

    ''' <summary>
    ''' Returns the response task. Read Body.GetMachineByMachineIDResult after awaiting it.
    ''' </summary>
    Public Function GetMachineByMachineIDAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal MachineID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetMachineByMachineIDResponse)
        Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetMachineByMachineIDRequest = New VelveVel.SoftwareUpdaterConsoleService.GetMachineByMachineIDRequest()
        inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetMachineByMachineIDRequestBody()
        inValue.Body.Token = Token
        inValue.Body.MachineID = MachineID
        Return (CType(Me, VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap)).GetMachineByMachineIDAsync(inValue)
    End Function

    ''' <summary>
    ''' Request-level form. Its public name matches the contract member, so it is reachable on the
    ''' class directly, unlike the two long-named operations further down.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function GetMachinesByNorleTraID(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetMachinesByNorleTraIDRequest) As VelveVel.SoftwareUpdaterConsoleService.GetMachinesByNorleTraIDResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetMachinesByNorleTraID
        Return MyBase.Channel.GetMachinesByNorleTraID(request)
    End Function

    ''' <summary>
    ''' The method name says NorleTraID, but the value goes into Body.NorleTraAnywhereID. The result
    ''' type is spelled GetMachinesByNorletraIDResult, with a lower-case t, and must be used as
    ''' spelled.
    ''' </summary>
    Public Function GetMachinesByNorleTraID(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraAnywhereID As Integer) As VelveVel.SoftwareUpdaterConsoleService.GetMachinesByNorletraIDResult
        Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetMachinesByNorleTraIDRequest = New VelveVel.SoftwareUpdaterConsoleService.GetMachinesByNorleTraIDRequest()
        inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetMachinesByNorleTraIDRequestBody()
        inValue.Body.Token = Token
        inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
        Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetMachinesByNorleTraIDResponse = CType(Me, VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetMachinesByNorleTraID(inValue)
        ' The field read here, GetMachinesByNorleTraIDResult, keeps the upper-case T even though
        ' the declared return type does not.
        Return retVal.Body.GetMachinesByNorleTraIDResult
    End Function

    ''' <summary>
    ''' Asynchronous request-level machine list lookup, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function GetMachinesByNorleTraIDAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetMachinesByNorleTraIDRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetMachinesByNorleTraIDResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetMachinesByNorleTraIDAsync
        Return MyBase.Channel.GetMachinesByNorleTraIDAsync(request)
    End Function

    ''' <summary>
    ''' Returns the response task. Read Body.GetMachinesByNorleTraIDResult after awaiting it.
    ''' </summary>
    Public Function GetMachinesByNorleTraIDAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraAnywhereID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetMachinesByNorleTraIDResponse)
        Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetMachinesByNorleTraIDRequest = New VelveVel.SoftwareUpdaterConsoleService.GetMachinesByNorleTraIDRequest()
        inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetMachinesByNorleTraIDRequestBody()
        inValue.Body.Token = Token
        inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
        Return (CType(Me, VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap)).GetMachinesByNorleTraIDAsync(inValue)
    End Function

    ''' <summary>
    ''' This interface member is implemented under a longer public name, so the class exposes no
    ''' GetNorleTraMachinesResult overload that takes a request object. Code holding a
    ''' GetNorleTraMachinesResultRequest must call this long name or cast the client to
    ''' SoftwareUpdaterConsoleSoap. The Implements clause ties the method to the operation, not its
    ''' name, so that clause must stay if the method is renamed.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetNorleTraMachinesResult(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetNorleTraMachinesResultRequest) As VelveVel.SoftwareUpdaterConsoleService.GetNorleTraMachinesResultResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetNorleTraMachinesResult
        ' The channel exposes the contract's own member names, so the short name is the one called
        ' here.
        Return MyBase.Channel.GetNorleTraMachinesResult(request)
    End Function

    ''' <summary>
    ''' Only the token is set on the request body, and any other body fields keep their defaults.
    ''' The unwrapped member is GetNorleTraMachinesResultResult, with Result doubled.
    ''' </summary>
    Public Function GetNorleTraMachinesResult(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As VelveVel.SoftwareUpdaterConsoleService.NorleTraMachinesResult
        Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetNorleTraMachinesResultRequest = New VelveVel.SoftwareUpdaterConsoleService.GetNorleTraMachinesResultRequest()
        inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetNorleTraMachinesResultRequestBody()
        inValue.Body.Token = Token
        ' The contract cast is needed here. On the class, GetNorleTraMachinesResult names this
        ' very method, which takes a Token, so calling it directly with inValue would not resolve
        ' to the request-level member.
        Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetNorleTraMachinesResultResponse = CType(Me, VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetNorleTraMachinesResult(inValue)
        Return retVal.Body.GetNorleTraMachinesResultResult
    End Function

    ''' <summary>
    ''' The request-level asynchronous form is likewise reachable only by this long name or through
    ''' the SoftwareUpdaterConsoleSoap interface. The shorter GetNorleTraMachinesResultAsync on the
    ''' class takes a token instead.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetNorleTraMachinesResultAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetNorleTraMachinesResultRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetNorleTraMachinesResultResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetNorleTraMachinesResultAsync
        ' Forwards to the channel's asynchronous contract member under its short name.
        Return MyBase.Channel.GetNorleTraMachinesResultAsync(request)
    End Function

    ''' <summary>
    ''' Returns the response task. Read Body.GetNorleTraMachinesResultResult after awaiting it.
    ''' </summary>
    Public Function GetNorleTraMachinesResultAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetNorleTraMachinesResultResponse)
        Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetNorleTraMachinesResultRequest = New VelveVel.SoftwareUpdaterConsoleService.GetNorleTraMachinesResultRequest()
        inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetNorleTraMachinesResultRequestBody()
        inValue.Body.Token = Token
        ' Without the cast, GetNorleTraMachinesResultAsync on the class would mean this
        ' Token-taking method, and passing inValue would not compile.
        Return (CType(Me, VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap)).GetNorleTraMachinesResultAsync(inValue)
    End Function

    ''' <summary>
    ''' Request-level save of decommission reasons, forwarded unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function SaveDecommissionReasons(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SaveDecommissionReasonsRequest) As VelveVel.SoftwareUpdaterConsoleService.SaveDecommissionReasonsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SaveDecommissionReasons
        Return MyBase.Channel.SaveDecommissionReasons(request)
    End Function

    ''' <summary>
    ''' The parameter and Body field are spelled MachineDecomissionReasons, with a single m, while
    ''' the operation is SaveDecommissionReasons. Both spellings must be kept as they are.
    ''' </summary>
    Public Function SaveDecommissionReasons(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal MachineDecomissionReasons() As VelveVel.SoftwareUpdaterConsoleService.MachineDecomissionReason) As VelveVel.SoftwareUpdaterConsoleService.SaveDecommissionReasonsResult
        Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SaveDecommissionReasonsRequest = New VelveVel.SoftwareUpdaterConsoleService.SaveDecommissionReasonsRequest()
        inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SaveDecommissionReasonsRequestBody()
        inValue.Body.Token = Token
        ' The array is passed through unchecked, so Nothing or an empty array reaches the service
        ' as given.
        inValue.Body.MachineDecomissionReasons = MachineDecomissionReasons
        Dim retVal As VelveVel.SoftwareUpdaterConsoleService.SaveDecommissionReasonsResponse = CType(Me, VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SaveDecommissionReasons(inValue)
        ' Only SaveDecommissionReasonsResult is returned from the reply Body.
        Return retVal.Body.SaveDecommissionReasonsResult
    End Function

    ''' <summary>
    ''' Asynchronous request-level save of decommission reasons.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function SaveDecommissionReasonsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SaveDecommissionReasonsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SaveDecommissionReasonsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SaveDecommissionReasonsAsync
        Return MyBase.Channel.SaveDecommissionReasonsAsync(request)
    End Function

    ''' <summary>
    ''' Same Body as the synchronous save. Read Body.SaveDecommissionReasonsResult after awaiting
    ''' the returned task.
    ''' </summary>
    Public Function SaveDecommissionReasonsAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal MachineDecomissionReasons() As VelveVel.SoftwareUpdaterConsoleService.MachineDecomissionReason) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SaveDecommissionReasonsResponse)
        Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SaveDecommissionReasonsRequest = New VelveVel.SoftwareUpdaterConsoleService.SaveDecommissionReasonsRequest()
        inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SaveDecommissionReasonsRequestBody()
        inValue.Body.Token = Token
        inValue.Body.MachineDecomissionReasons = MachineDecomissionReasons
        Return (CType(Me, VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap)).SaveDecommissionReasonsAsync(inValue)
    End Function

    ''' <summary>
    ''' As with GetNorleTraMachinesResult, the request-level decommission lookup sits under a long
    ''' name. Calling GetMachineDecommissionReasons with a request object does not compile against
    ''' the class; cast to SoftwareUpdaterConsoleSoap or use this name.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetMachineDecommissionReasons(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetMachineDecommissionReasonsRequest) As VelveVel.SoftwareUpdaterConsoleService.GetMachineDecommissionReasonsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetMachineDecommissionReasons
        ' Forwards to the channel's contract member, which keeps the short name.
        Return MyBase.Channel.GetMachineDecommissionReasons(request)
    End Function

    ''' <summary>
    ''' Takes only a Token. The declared return type GetMachineDecomissionReasonsResult has a single
    ''' m, but it is filled from the field GetMachineDecommissionReasonsResult, which has two.
    ''' </summary>
    Public Function GetMachineDecommissionReasons(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As VelveVel.SoftwareUpdaterConsoleService.GetMachineDecomissionReasonsResult
        Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetMachineDecommissionReasonsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetMachineDecommissionReasonsRequest()
        inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetMachineDecommissionReasonsRequestBody()
        inValue.Body.Token = Token
        ' As with the machines lookup, the cast is required, because the class-level name
        ' GetMachineDecommissionReasons refers to this Token-taking method.
        Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetMachineDecommissionReasonsResponse = CType(Me, VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetMachineDecommissionReasons(inValue)
        Return retVal.Body.GetMachineDecommissionReasonsResult
    End Function

    ''' <summary>
    ''' Long-named asynchronous implementation of the decommission lookup, reachable by this name or
    ''' through the contract. The class-level GetMachineDecommissionReasonsAsync takes a Token
    ''' instead.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetMachineDecommissionReasonsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetMachineDecommissionReasonsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetMachineDecommissionReasonsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetMachineDecommissionReasonsAsync
        Return MyBase.Channel.GetMachineDecommissionReasonsAsync(request)
    End Function

    ''' <summary>
    ''' Returns the response task. Read Body.GetMachineDecommissionReasonsResult after awaiting it.
    ''' </summary>
    Public Function GetMachineDecommissionReasonsAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetMachineDecommissionReasonsResponse)
        Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetMachineDecommissionReasonsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetMachineDecommissionReasonsRequest()
        inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetMachineDecommissionReasonsRequestBody()
        inValue.Body.Token = Token
        ' The cast routes the request to the long-named member above. Without it, the call would
        ' bind to this Token-taking method and fail to compile.
        Return (CType(Me, VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap)).GetMachineDecommissionReasonsAsync(inValue)
    End Function

End Class
End Namespace
