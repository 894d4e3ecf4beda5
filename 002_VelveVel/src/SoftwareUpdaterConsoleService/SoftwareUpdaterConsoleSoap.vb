Imports System.ServiceModel
Imports BranoLio.SoftwareUpdaterModule
Imports SelvoNia.API.Digits.Structures
Imports SelvoNia.API.MachineStructure
Imports SelvoNia.SharedStructures


Namespace SoftwareUpdaterConsoleService
    
    ''' <summary>
    ''' The service contract every call in this file goes through. Namespace is the XML namespace of
    ''' the SOAP messages and must match the service's exactly, including case and the trailing
    ''' slash, or the service cannot read the request body. ConfigurationName is the value the
    ''' contract attribute of the client endpoint in the application config must carry. Renaming or
    ''' moving this interface in code therefore leaves endpoint lookup intact, while changing
    ''' ConfigurationName breaks it. The GeneratedCodeAttribute marks the interface as produced by
    ''' the System.ServiceModel tooling, and updating the service reference rewrites it, so hand
    ''' edits here do not survive.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="https://updater.example/", ConfigurationName:="SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap")>  _
    Public Interface SoftwareUpdaterConsoleSoap
        
        ''' <summary>
        ''' Each operation is a pair: a blocking method and a Task-returning method with the same
        ''' Action. The service dispatches on the Action string, so it must equal the service
        ''' namespace followed by the operation name, character for character. The order of
        ''' operations in this interface plays no part. ReplyAction set to the wildcard makes the
        ''' client accept the reply whatever Action header it carries. The parameters and the result
        ''' travel inside the request and response types, and their shape, not this signature,
        ''' defines the SOAP body. The blocking form holds the calling thread for the whole round
        ''' trip, up to the binding's send timeout. Called on the Windows Forms UI thread, it
        ''' freezes the window until the reply or the failure arrives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetInitialSystemRules", ReplyAction:="*")>  _
        Function GetInitialSystemRules(ByVal request As GetInitialSystemRulesRequest) As GetInitialSystemRulesResponse
        
        ''' <summary>
        ''' The Task form is not a second service operation. WCF pairs it with the method above
        ''' because three things hold: its name is that name plus Async, its Action is identical,
        ''' and the Task carries the same response type. Both forms send the same message. If any of
        ''' the three breaks, WCF sees two operations sharing one Action and refuses to build the
        ''' contract description when the channel is created. Rename, retype or remove both members
        ''' together. No cancellation token is taken, so once sent the call ends only by reply,
        ''' fault or timeout. Failures are raised when the Task is awaited, not when this method
        ''' returns. Awaiting on the UI thread resumes on it, so controls can be updated straight
        ''' after the await.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetInitialSystemRules", ReplyAction:="*")>  _
        Function GetInitialSystemRulesAsync(ByVal request As GetInitialSystemRulesRequest) As System.Threading.Tasks.Task(Of GetInitialSystemRulesResponse)
        
        ''' <summary>
        ''' An operation listed here that the service does not expose still compiles. The mismatch
        ''' shows only when it is called, as a fault from the service about an unrecognised action.
        ''' A fault sent back by the service leaves the channel usable. A communication error or a
        ''' timeout faults the channel, and every later call on that same channel fails until a new
        ''' one is created.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetInitialDBSRecords", ReplyAction:="*")>  _
        Function GetInitialDBSRecords(ByVal request As GetInitialDBSRecordsRequest) As GetInitialDBSRecordsResponse
        
        ''' <summary>
        ''' Calling the Async form sends the request at once; the returned Task only waits for the
        ''' reply. A Task that is created and never awaited still runs the operation on the service,
        ''' and any failure it ends with goes unseen.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetInitialDBSRecords", ReplyAction:="*")>  _
        Function GetInitialDBSRecordsAsync(ByVal request As GetInitialDBSRecordsRequest) As System.Threading.Tasks.Task(Of GetInitialDBSRecordsResponse)
        
        ''' <summary>
        ''' GetInitialSystemRules, GetInitialDBSRecords, GetInitialPupilRecords and
        ''' GetInitialFileBadges are four separate Actions. The contract has no combined call, so a
        ''' screen that needs all four makes four round trips, and each can fail on its own while
        ''' the others succeed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetInitialPupilRecords", ReplyAction:="*")>  _
        Function GetInitialPupilRecords(ByVal request As GetInitialPupilRecordsRequest) As GetInitialPupilRecordsResponse
        
        ''' <summary>
        ''' When the GetInitial calls are started together through their Task forms, they overlap
        ''' instead of running one after another. The contract gives no order in which their replies
        ''' come back, so code that fills one control from another's result must await the one it
        ''' depends on first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetInitialPupilRecords", ReplyAction:="*")>  _
        Function GetInitialPupilRecordsAsync(ByVal request As GetInitialPupilRecordsRequest) As System.Threading.Tasks.Task(Of GetInitialPupilRecordsResponse)
        
        ''' <summary>
        ''' VB would accept a second GetInitialFileBadges overload that takes another request type.
        ''' WCF requires every operation name in a contract to be unique, so such an overload is
        ''' rejected when the contract description is built unless the attribute gives it its own
        ''' Name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetInitialFileBadges", ReplyAction:="*")>  _
        Function GetInitialFileBadges(ByVal request As GetInitialFileBadgesRequest) As GetInitialFileBadgesResponse
        
        ''' <summary>
        ''' The Task yields the same GetInitialFileBadgesResponse type that the blocking form
        ''' returns. Moving a caller from one form to the other changes when it waits, not what it
        ''' receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetInitialFileBadges", ReplyAction:="*")>  _
        Function GetInitialFileBadgesAsync(ByVal request As GetInitialFileBadgesRequest) As System.Threading.Tasks.Task(Of GetInitialFileBadgesResponse)
        
        ''' <summary>
        ''' This writes on the service side. A client timeout says nothing about whether the service
        ''' applied the change, because the reply may be lost after the work is done. Retrying a
        ''' save after a timeout can therefore apply it twice unless the service itself rejects the
        ''' repeat. The same holds for every Save, Add, Update, Remove, Delete, Create and Clone
        ''' operation below.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SaveNorleTraSystemTypeDetails", ReplyAction:="*")>  _
        Function SaveNorleTraSystemTypeDetails(ByVal request As SaveNorleTraSystemTypeDetailsRequest) As SaveNorleTraSystemTypeDetailsResponse
        
        ''' <summary>
        ''' Once this Task has been started, the request is on its way. Closing the form that
        ''' started it, or dropping the Task, does not withdraw the save from the service, because
        ''' nothing in this contract can recall a request already sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SaveNorleTraSystemTypeDetails", ReplyAction:="*")>  _
        Function SaveNorleTraSystemTypeDetailsAsync(ByVal request As SaveNorleTraSystemTypeDetailsRequest) As System.Threading.Tasks.Task(Of SaveNorleTraSystemTypeDetailsResponse)
        
        ''' <summary>
        ''' This is a different Action from GetActiveDatabaseTypes further down. The two share a
        ''' subject in their names, but nothing in the contract makes their results agree, so one
        ''' cannot be used to check the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetDatabaseTypeBasicDetails", ReplyAction:="*")>  _
        Function GetDatabaseTypeBasicDetails(ByVal request As GetDatabaseTypeBasicDetailsRequest) As GetDatabaseTypeBasicDetailsResponse
        
        ''' <summary>
        ''' The Task completes on the thread that processed the reply. Code that awaits with
        ''' ConfigureAwait(False) and then touches Windows Forms controls makes a cross-thread call,
        ''' whereas a plain await on the UI thread avoids that.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetDatabaseTypeBasicDetails", ReplyAction:="*")>  _
        Function GetDatabaseTypeBasicDetailsAsync(ByVal request As GetDatabaseTypeBasicDetailsRequest) As System.Threading.Tasks.Task(Of GetDatabaseTypeBasicDetailsResponse)
        
        ''' <summary>
        ''' Its name pairs with SaveNorleTraSystemTypeDetails, but the Actions differ, so the
        ''' service handles the two as unrelated requests. A caller that removes and then saves
        ''' through the Task forms must await the remove before starting the save, or the two may
        ''' reach the service in either order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/RemoveNorleTraSystemType", ReplyAction:="*")>  _
        Function RemoveNorleTraSystemType(ByVal request As RemoveNorleTraSystemTypeRequest) As RemoveNorleTraSystemTypeResponse
        
        ''' <summary>
        ''' Reading Result or calling Wait on this Task blocks like the synchronous form, and a
        ''' failure then arrives wrapped in an AggregateException. An await rethrows the inner
        ''' exception directly, so catch blocks written for one style miss the other's exceptions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/RemoveNorleTraSystemType", ReplyAction:="*")>  _
        Function RemoveNorleTraSystemTypeAsync(ByVal request As RemoveNorleTraSystemTypeRequest) As System.Threading.Tasks.Task(Of RemoveNorleTraSystemTypeResponse)
        
        ''' <summary>
        ''' GetSystemSettings, GetDatabaseSettings, GetAllSettings,
        ''' GetLatestSettingsForNorleTraAnywhereClient and GetSettingsFromV4Troubleshooter are five
        ''' distinct Actions. Calling the wrong one compiles and runs but reaches a different
        ''' service operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetSystemSettings", ReplyAction:="*")>  _
        Function GetSystemSettings(ByVal request As GetSystemSettingsRequest) As GetSystemSettingsResponse
        
        ''' <summary>
        ''' Each of the settings getters returns its own response type. A result from one cannot be
        ''' handed to code written for another without a compile error, even though the names look
        ''' alike.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetSystemSettings", ReplyAction:="*")>  _
        Function GetSystemSettingsAsync(ByVal request As GetSystemSettingsRequest) As System.Threading.Tasks.Task(Of GetSystemSettingsResponse)
        
        ''' <summary>
        ''' GetSystemFiles, GetFilesListing, GetAvailableApplicationFiles and GetCustomFileListing
        ''' each have their own Action and response type. The contract relates none of them to the
        ''' others, so a list from one says nothing about the contents of another.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetSystemFiles", ReplyAction:="*")>  _
        Function GetSystemFiles(ByVal request As GetSystemFilesRequest) As GetSystemFilesResponse
        
        ''' <summary>
        ''' The whole response comes back as one reply message. A large result is therefore bound by
        ''' the client binding's received-message size quota, and going over it fails the call
        ''' rather than returning part of the data.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetSystemFiles", ReplyAction:="*")>  _
        Function GetSystemFilesAsync(ByVal request As GetSystemFilesRequest) As System.Threading.Tasks.Task(Of GetSystemFilesResponse)
        
        ''' <summary>
        ''' GetSystemReports, GetDatabaseReports and DatabaseBackupsReport are separate operations.
        ''' The words System and Database in these names select different Actions, not a filter
        ''' inside one request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetSystemReports", ReplyAction:="*")>  _
        Function GetSystemReports(ByVal request As GetSystemReportsRequest) As GetSystemReportsResponse
        
        ''' <summary>
        ''' With Task.WhenAll over several report calls, the await throws the first failure, and the
        ''' other Tasks still run to their own end. The remaining exceptions can be read from the
        ''' combined Task's Exception property.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetSystemReports", ReplyAction:="*")>  _
        Function GetSystemReportsAsync(ByVal request As GetSystemReportsRequest) As System.Threading.Tasks.Task(Of GetSystemReportsResponse)
        
        ''' <summary>
        ''' This is separate from GetComputerHistoryFromUniqueIdentifier further down. The two
        ''' differ in Action and request type, so one cannot stand in for the other even where both
        ''' seem to describe the same machine.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetMachineChangeHistory", ReplyAction:="*")>  _
        Function GetMachineChangeHistory(ByVal request As GetMachineChangeHistoryRequest) As GetMachineChangeHistoryResponse
        
        ''' <summary>
        ''' A service fault reaches the awaiting code as a FaultException. A broken connection or an
        ''' expired timeout reaches it as a CommunicationException or a TimeoutException, so
        ''' handlers that catch only FaultException let transport failures through.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetMachineChangeHistory", ReplyAction:="*")>  _
        Function GetMachineChangeHistoryAsync(ByVal request As GetMachineChangeHistoryRequest) As System.Threading.Tasks.Task(Of GetMachineChangeHistoryResponse)
        
        ''' <summary>
        ''' GetMachineByMachineID and GetMachinesByNorleTraID below carry different Actions and
        ''' request types. They are separate operations, not two forms of one lookup, and neither
        ''' falls back to the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetMachineByMachineID", ReplyAction:="*")>  _
        Function GetMachineByMachineID(ByVal request As GetMachineByMachineIDRequest) As GetMachineByMachineIDResponse
        
        ''' <summary>
        ''' The singular Machine in this Action and the plural Machines in GetMachinesByNorleTraID
        ''' are both part of the exact strings. Adding or dropping the s on one Action points that
        ''' member at an operation the service may not expose.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetMachineByMachineID", ReplyAction:="*")>  _
        Function GetMachineByMachineIDAsync(ByVal request As GetMachineByMachineIDRequest) As System.Threading.Tasks.Task(Of GetMachineByMachineIDResponse)
        
        ''' <summary>
        ''' The casing NorleTra here differs from Norletra in GetNorletraLicenceDashboard. Each
        ''' Action keeps the casing it is written with, and the service compares Actions exactly, so
        ''' bringing the names into line by editing the strings breaks dispatch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetMachinesByNorleTraID", ReplyAction:="*")>  _
        Function GetMachinesByNorleTraID(ByVal request As GetMachinesByNorleTraIDRequest) As GetMachinesByNorleTraIDResponse
        
        ''' <summary>
        ''' Its Task result type must stay GetMachinesByNorleTraIDResponse to pair with the blocking
        ''' form. Changing the response type on one member only makes WCF treat the two as clashing
        ''' operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetMachinesByNorleTraID", ReplyAction:="*")>  _
        Function GetMachinesByNorleTraIDAsync(ByVal request As GetMachinesByNorleTraIDRequest) As System.Threading.Tasks.Task(Of GetMachinesByNorleTraIDResponse)
        
        ''' <summary>
        ''' GetNorleTraMachinesResult, GetMachinesByNorleTraID and PerformMachineSearch each have
        ''' their own Action. The contract draws no line between their results, so a caller that
        ''' wants a consistent list must take it from a single one of them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetNorleTraMachinesResult", ReplyAction:="*")>  _
        Function GetNorleTraMachinesResult(ByVal request As GetNorleTraMachinesResultRequest) As GetNorleTraMachinesResultResponse
        
        ''' <summary>
        ''' Aborting the channel while this Task is pending ends the Task with an exception instead
        ''' of a result. The request may still have reached the service before the abort.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetNorleTraMachinesResult", ReplyAction:="*")>  _
        Function GetNorleTraMachinesResultAsync(ByVal request As GetNorleTraMachinesResultRequest) As System.Threading.Tasks.Task(Of GetNorleTraMachinesResultResponse)
        
        ''' <summary>
        ''' The noun differs between this Action and GetMachineDecommissionReasons: Machine appears
        ''' only in the getter. The two Actions are independent, and renaming either one for
        ''' symmetry breaks it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SaveDecommissionReasons", ReplyAction:="*")>  _
        Function SaveDecommissionReasons(ByVal request As SaveDecommissionReasonsRequest) As SaveDecommissionReasonsResponse
        
        ''' <summary>
        ''' Two SaveDecommissionReasons Tasks started without awaiting the first may reach the
        ''' service in either order. Whichever one the service handles last decides the outcome, not
        ''' the order in which the calls were made.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SaveDecommissionReasons", ReplyAction:="*")>  _
        Function SaveDecommissionReasonsAsync(ByVal request As SaveDecommissionReasonsRequest) As System.Threading.Tasks.Task(Of SaveDecommissionReasonsResponse)
        
        ''' <summary>
        ''' Nothing in the contract orders a read made with this operation after an earlier
        ''' SaveDecommissionReasons. Only awaiting the save before starting the read gives that
        ''' order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetMachineDecommissionReasons", ReplyAction:="*")>  _
        Function GetMachineDecommissionReasons(ByVal request As GetMachineDecommissionReasonsRequest) As GetMachineDecommissionReasonsResponse
        
        ''' <summary>
        ''' The Task's response type must match the blocking form's, as the pairing rule at the top
        ''' of the interface requires.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetMachineDecommissionReasons", ReplyAction:="*")>  _
        Function GetMachineDecommissionReasonsAsync(ByVal request As GetMachineDecommissionReasonsRequest) As System.Threading.Tasks.Task(Of GetMachineDecommissionReasonsResponse)
        
        ''' <summary>
        ''' The name ends in Result, yet like every other member it is simply an Action. The request
        ''' and response types, not the name, define what travels.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetAutomaticUpdatesDisabledResult", ReplyAction:="*")>  _
        Function GetAutomaticUpdatesDisabledResult(ByVal request As GetAutomaticUpdatesDisabledResultRequest) As GetAutomaticUpdatesDisabledResultResponse
        
        ''' <summary>
        ''' Awaiting this Task inside a loop of many IDs makes one round trip per ID, one after
        ''' another. The total time is roughly the sum of the replies, because the contract has no
        ''' batched form of this call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetAutomaticUpdatesDisabledResult", ReplyAction:="*")>  _
        Function GetAutomaticUpdatesDisabledResultAsync(ByVal request As GetAutomaticUpdatesDisabledResultRequest) As System.Threading.Tasks.Task(Of GetAutomaticUpdatesDisabledResultResponse)
        
        ''' <summary>
        ''' This is distinct from GetDatabaseTrendsForMachine and DatabaseBackupsReport. Each of the
        ''' three reaches its own service operation, and a change to one does not carry over to the
        ''' others.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetDatabaseSizeReport", ReplyAction:="*")>  _
        Function GetDatabaseSizeReport(ByVal request As GetDatabaseSizeReportRequest) As GetDatabaseSizeReportResponse
        
        ''' <summary>
        ''' The response of a report call can be large. Like every reply, it must fit the binding's
        ''' received-message size quota, or the Task faults instead of completing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetDatabaseSizeReport", ReplyAction:="*")>  _
        Function GetDatabaseSizeReportAsync(ByVal request As GetDatabaseSizeReportRequest) As System.Threading.Tasks.Task(Of GetDatabaseSizeReportResponse)
        
        ''' <summary>
        ''' SaveNorleTraAnywhereGridLayout and SaveReportGridLayout further down both carry
        ''' GridLayout in their names but have different Actions and request types. A layout sent
        ''' through one is not, by anything in this contract, readable through the other's getter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SaveNorleTraAnywhereGridLayout", ReplyAction:="*")>  _
        Function SaveNorleTraAnywhereGridLayout(ByVal request As SaveNorleTraAnywhereGridLayoutRequest) As SaveNorleTraAnywhereGridLayoutResponse
        
        ''' <summary>
        ''' If this Task is dropped when a form closes, the layout may or may not be stored. The
        ''' caller learns which only by awaiting, and a timeout leaves it unknown.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SaveNorleTraAnywhereGridLayout", ReplyAction:="*")>  _
        Function SaveNorleTraAnywhereGridLayoutAsync(ByVal request As SaveNorleTraAnywhereGridLayoutRequest) As System.Threading.Tasks.Task(Of SaveNorleTraAnywhereGridLayoutResponse)
        
        ''' <summary>
        ''' This getter and SaveNorleTraAnywhereGridLayout are separate round trips. Another client
        ''' saving in between can change what this call returns, since the contract has no locking
        ''' or version check.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetNorleTraAnywhereGridLayout", ReplyAction:="*")>  _
        Function GetNorleTraAnywhereGridLayout(ByVal request As GetNorleTraAnywhereGridLayoutRequest) As GetNorleTraAnywhereGridLayoutResponse
        
        ''' <summary>
        ''' The Task result is GetNorleTraAnywhereGridLayoutResponse, as on the blocking form. Any
        ''' change to that type has to be made on both members together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetNorleTraAnywhereGridLayout", ReplyAction:="*")>  _
        Function GetNorleTraAnywhereGridLayoutAsync(ByVal request As GetNorleTraAnywhereGridLayoutRequest) As System.Threading.Tasks.Task(Of GetNorleTraAnywhereGridLayoutResponse)
        
        ''' <summary>
        ''' The getter uses the plural Settings and V4, while UpdateSettingFromTroubleshooter below
        ''' uses the singular Setting and no V4. Each Action is exact, so making the names
        ''' consistent would change the wire and break both.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetSettingsFromV4Troubleshooter", ReplyAction:="*")>  _
        Function GetSettingsFromV4Troubleshooter(ByVal request As GetSettingsFromV4TroubleshooterRequest) As GetSettingsFromV4TroubleshooterResponse
        
        ''' <summary>
        ''' The V4 in this Action is literal text. It must not be renumbered to follow a naming
        ''' scheme unless the service's Action changes the same way.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetSettingsFromV4Troubleshooter", ReplyAction:="*")>  _
        Function GetSettingsFromV4TroubleshooterAsync(ByVal request As GetSettingsFromV4TroubleshooterRequest) As System.Threading.Tasks.Task(Of GetSettingsFromV4TroubleshooterResponse)
        
        ''' <summary>
        ''' This is one of three update operations for settings, along with UpdateDatabaseSettings
        ''' and UpdateSettings. The names alone do not tell which store it writes to, so the choice
        ''' between them should follow the service's definition, not the wording.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/UpdateSettingFromTroubleshooter", ReplyAction:="*")>  _
        Function UpdateSettingFromTroubleshooter(ByVal request As UpdateSettingFromTroubleshooterRequest) As UpdateSettingFromTroubleshooterResponse
        
        ''' <summary>
        ''' The Task form of this update may finish after the UI has already moved on. Code that
        ''' shows a saved state should do so only after the await returns without an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/UpdateSettingFromTroubleshooter", ReplyAction:="*")>  _
        Function UpdateSettingFromTroubleshooterAsync(ByVal request As UpdateSettingFromTroubleshooterRequest) As System.Threading.Tasks.Task(Of UpdateSettingFromTroubleshooterResponse)
        
        ''' <summary>
        ''' This Action keeps Norletra with a lowercase t and the spelling Licence. VB lets callers
        ''' type the method name in any case, but the Action string is compared exactly, so neither
        ''' the case nor the spelling may be changed here alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetNorletraLicenceDashboard", ReplyAction:="*")>  _
        Function GetNorletraLicenceDashboard(ByVal request As GetNorletraLicenceDashboardRequest) As GetNorletraLicenceDashboardResponse
        
        ''' <summary>
        ''' The Async partner repeats the same lowercase t and Licence spelling. Editing only one of
        ''' the two Actions breaks the pairing with the blocking form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetNorletraLicenceDashboard", ReplyAction:="*")>  _
        Function GetNorletraLicenceDashboardAsync(ByVal request As GetNorletraLicenceDashboardRequest) As System.Threading.Tasks.Task(Of GetNorletraLicenceDashboardResponse)
        
        ''' <summary>
        ''' The AnywhereID in this name and in GetSQLQueriesToRunForAnywhereID,
        ''' GetReleaseScheduleForAnywhereID and the others is carried inside each request type. The
        ''' contract itself does not check that the ID is valid; an unknown ID shows up only in what
        ''' the service returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetAllConversionsForAnywhereID", ReplyAction:="*")>  _
        Function GetAllConversionsForAnywhereID(ByVal request As GetAllConversionsForAnywhereIDRequest) As GetAllConversionsForAnywhereIDResponse
        
        ''' <summary>
        ''' Calls for many IDs started at once through Task forms overlap on the service. A caller
        ''' that needs them ordered must await them one at a time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetAllConversionsForAnywhereID", ReplyAction:="*")>  _
        Function GetAllConversionsForAnywhereIDAsync(ByVal request As GetAllConversionsForAnywhereIDRequest) As System.Threading.Tasks.Task(Of GetAllConversionsForAnywhereIDResponse)
        
        ''' <summary>
        ''' The spelling Convertor is part of this Action. Correcting it to Converter in the string
        ''' sends a different Action that the service may not recognise, even though the code still
        ''' compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/V3ToV4ConvertorExecution", ReplyAction:="*")>  _
        Function V3ToV4ConvertorExecution(ByVal request As V3ToV4ConvertorExecutionRequest) As V3ToV4ConvertorExecutionResponse
        
        ''' <summary>
        ''' The Async Action must keep the same Convertor spelling as the blocking one. Fixing it on
        ''' one member only makes WCF treat them as two operations with a shared name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/V3ToV4ConvertorExecution", ReplyAction:="*")>  _
        Function V3ToV4ConvertorExecutionAsync(ByVal request As V3ToV4ConvertorExecutionRequest) As System.Threading.Tasks.Task(Of V3ToV4ConvertorExecutionResponse)
        
        ''' <summary>
        ''' SyncLogInfo, GetLogInfoFromApplication, GetLogsFromApplication, GetLogLookupInfo,
        ''' GetSingleLogInfo and UpdateLogInfo are six separate Actions. The contract gives no order
        ''' among them, so any sequence a screen needs must be enforced by the caller awaiting each
        ''' step.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SyncLogInfo", ReplyAction:="*")>  _
        Function SyncLogInfo(ByVal request As SyncLogInfoRequest) As SyncLogInfoResponse
        
        ''' <summary>
        ''' If this Task faults, the contract gives no indication of how much was synchronised
        ''' before the failure. The caller sees only the exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SyncLogInfo", ReplyAction:="*")>  _
        Function SyncLogInfoAsync(ByVal request As SyncLogInfoRequest) As System.Threading.Tasks.Task(Of SyncLogInfoResponse)
        
        ''' <summary>
        ''' Note the singular Info in this Action against the plural Logs in GetLogsFromApplication
        ''' just below. They are different operations and must keep their distinct strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetLogInfoFromApplication", ReplyAction:="*")>  _
        Function GetLogInfoFromApplication(ByVal request As GetLogInfoFromApplicationRequest) As GetLogInfoFromApplicationResponse
        
        ''' <summary>
        ''' Its Task result is GetLogInfoFromApplicationResponse. It is not interchangeable with
        ''' GetLogsFromApplicationResponse, even though both names mention the application's logs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetLogInfoFromApplication", ReplyAction:="*")>  _
        Function GetLogInfoFromApplicationAsync(ByVal request As GetLogInfoFromApplicationRequest) As System.Threading.Tasks.Task(Of GetLogInfoFromApplicationResponse)
        
        ''' <summary>
        ''' Whatever list of logs the reply holds comes back in one message. A large reply has to
        ''' fit the client's received-message size quota, or the call fails as a whole.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetLogsFromApplication", ReplyAction:="*")>  _
        Function GetLogsFromApplication(ByVal request As GetLogsFromApplicationRequest) As GetLogsFromApplicationResponse
        
        ''' <summary>
        ''' Awaiting this inside a long loop keeps one request outstanding at a time. Starting many
        ''' without awaiting lets them overlap, which the binding's concurrency settings may limit.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetLogsFromApplication", ReplyAction:="*")>  _
        Function GetLogsFromApplicationAsync(ByVal request As GetLogsFromApplicationRequest) As System.Threading.Tasks.Task(Of GetLogsFromApplicationResponse)
        
        ''' <summary>
        ''' This lookup is a separate round trip from GetSingleLogInfo. Values it returns can go
        ''' stale before a later call uses them, because the contract holds no state between calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetLogLookupInfo", ReplyAction:="*")>  _
        Function GetLogLookupInfo(ByVal request As GetLogLookupInfoRequest) As GetLogLookupInfoResponse
        
        ''' <summary>
        ''' Each call stands alone. The response of this Task does not reserve or lock anything on
        ''' the service for the follow-up calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetLogLookupInfo", ReplyAction:="*")>  _
        Function GetLogLookupInfoAsync(ByVal request As GetLogLookupInfoRequest) As System.Threading.Tasks.Task(Of GetLogLookupInfoResponse)
        
        ''' <summary>
        ''' Singular Single in this name and the plural forms nearby are each fixed parts of their
        ''' Actions. Whether this finds one record or none for a given request is decided by the
        ''' service, not by this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetSingleLogInfo", ReplyAction:="*")>  _
        Function GetSingleLogInfo(ByVal request As GetSingleLogInfoRequest) As GetSingleLogInfoResponse
        
        ''' <summary>
        ''' When no matching log exists, the outcome, whether an empty response or a fault, is
        ''' defined only by the service. Callers should handle both rather than assume one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetSingleLogInfo", ReplyAction:="*")>  _
        Function GetSingleLogInfoAsync(ByVal request As GetSingleLogInfoRequest) As System.Threading.Tasks.Task(Of GetSingleLogInfoResponse)
        
        ''' <summary>
        ''' Update here and Sync in SyncLogInfo are different Actions. A change made through one is
        ''' not guaranteed by this contract to be seen through the other's getters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/UpdateLogInfo", ReplyAction:="*")>  _
        Function UpdateLogInfo(ByVal request As UpdateLogInfoRequest) As UpdateLogInfoResponse
        
        ''' <summary>
        ''' A read started before this Task has completed may or may not see the update. Only
        ''' awaiting this Task first gives read-after-write order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/UpdateLogInfo", ReplyAction:="*")>  _
        Function UpdateLogInfoAsync(ByVal request As UpdateLogInfoRequest) As System.Threading.Tasks.Task(Of UpdateLogInfoResponse)
        
        ''' <summary>
        ''' EventInvitesGenerated, EventInvitesDeleted and EventInvitesUploaded are three separate
        ''' Actions whose names differ only in the last word. Each must keep its own string, and
        ''' none falls back to another.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/EventInvitesGenerated", ReplyAction:="*")>  _
        Function EventInvitesGenerated(ByVal request As EventInvitesGeneratedRequest) As EventInvitesGeneratedResponse
        
        ''' <summary>
        ''' The past-tense names do not make these calls one-way. Every member here has a response
        ''' type, so each still waits for a reply or a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/EventInvitesGenerated", ReplyAction:="*")>  _
        Function EventInvitesGeneratedAsync(ByVal request As EventInvitesGeneratedRequest) As System.Threading.Tasks.Task(Of EventInvitesGeneratedResponse)
        
        ''' <summary>
        ''' Deleted in this name is part of the Action only. What the service does with the request
        ''' is defined on its side, and this contract exposes no undo operation for it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/EventInvitesDeleted", ReplyAction:="*")>  _
        Function EventInvitesDeleted(ByVal request As EventInvitesDeletedRequest) As EventInvitesDeletedResponse
        
        ''' <summary>
        ''' This Task still completes with a response and can still fault, even though the name
        ''' reads like a notification.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/EventInvitesDeleted", ReplyAction:="*")>  _
        Function EventInvitesDeletedAsync(ByVal request As EventInvitesDeletedRequest) As System.Threading.Tasks.Task(Of EventInvitesDeletedResponse)
        
        ''' <summary>
        ''' Uploaded is only a word in this Action. Any file data would have to travel inside the
        ''' request type, which then has to fit the binding's message size limits like every other
        ''' request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/EventInvitesUploaded", ReplyAction:="*")>  _
        Function EventInvitesUploaded(ByVal request As EventInvitesUploadedRequest) As EventInvitesUploadedResponse
        
        ''' <summary>
        ''' A timeout on this Task leaves it unknown whether the service recorded the upload.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/EventInvitesUploaded", ReplyAction:="*")>  _
        Function EventInvitesUploadedAsync(ByVal request As EventInvitesUploadedRequest) As System.Threading.Tasks.Task(Of EventInvitesUploadedResponse)
        
        ''' <summary>
        ''' GetFilesListing and GetCustomFileListing are distinct Actions. Merging callers onto one
        ''' of them changes which service operation answers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetFilesListing", ReplyAction:="*")>  _
        Function GetFilesListing(ByVal request As GetFilesListingRequest) As GetFilesListingResponse
        
        ''' <summary>
        ''' The listing returned may be out of date by the time GetFileSize or the chunk calls use
        ''' it. Nothing in this contract holds the files still between those calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetFilesListing", ReplyAction:="*")>  _
        Function GetFilesListingAsync(ByVal request As GetFilesListingRequest) As System.Threading.Tasks.Task(Of GetFilesListingResponse)
        
        ''' <summary>
        ''' This is a separate round trip from the chunk calls below. Nothing in this contract ties
        ''' a size read here to the chunks read later, so the two are only consistent if the file
        ''' does not change between the calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetFileSize", ReplyAction:="*")>  _
        Function GetFileSize(ByVal request As GetFileSizeRequest) As GetFileSizeResponse
        
        ''' <summary>
        ''' Awaiting this before starting DownloadChunkAsync calls lets the caller plan how many
        ''' chunks to request. For example, a size of 2500000 read in chunks of 1000000 gives three
        ''' calls, the last one returning the remaining 500000, provided the file does not change in
        ''' between.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetFileSize", ReplyAction:="*")>  _
        Function GetFileSizeAsync(ByVal request As GetFileSizeRequest) As System.Threading.Tasks.Task(Of GetFileSizeResponse)
        
        ''' <summary>
        ''' One chunk per round trip. Each reply has to fit within the binding's received-message
        ''' size quota, so the chunk size asked for must stay under it. A failure ends only the
        ''' current chunk call. At this level each call stands alone, so retrying or resuming a
        ''' transfer is up to the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/DownloadChunk", ReplyAction:="*")>  _
        Function DownloadChunk(ByVal request As DownloadChunkRequest) As DownloadChunkResponse
        
        ''' <summary>
        ''' Nothing in the contract orders chunk calls that are in flight together. Awaiting each
        ''' chunk before requesting the next keeps them sequential; starting several at once means
        ''' writing each into place by its own offset, not by the order in which they finish.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/DownloadChunk", ReplyAction:="*")>  _
        Function DownloadChunkAsync(ByVal request As DownloadChunkRequest) As System.Threading.Tasks.Task(Of DownloadChunkResponse)
        
        ''' <summary>
        ''' Each chunk is its own message and must fit the service's message size limit as well as
        ''' this client's. A chunk the client is able to send can still be refused by the service. A
        ''' failed chunk does not undo chunks already accepted by earlier calls, as far as this
        ''' contract shows.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/UploadFileChunk", ReplyAction:="*")>  _
        Function UploadFileChunk(ByVal request As UploadFileChunkRequest) As UploadFileChunkResponse
        
        ''' <summary>
        ''' Several UploadFileChunk Tasks started without awaiting may reach the service in any
        ''' order. Awaiting each one before sending the next is what keeps the chunks in sequence on
        ''' the client side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/UploadFileChunk", ReplyAction:="*")>  _
        Function UploadFileChunkAsync(ByVal request As UploadFileChunkRequest) As System.Threading.Tasks.Task(Of UploadFileChunkResponse)
        
        ''' <summary>
        ''' The name has no verb, unlike the Get operations nearby, but this is still an ordinary
        ''' request-reply Action with its own request and response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/DatabaseBackupsReport", ReplyAction:="*")>  _
        Function DatabaseBackupsReport(ByVal request As DatabaseBackupsReportRequest) As DatabaseBackupsReportResponse
        
        ''' <summary>
        ''' A report reply arrives whole or not at all. A reply larger than the client's
        ''' received-message quota faults this Task instead of returning a truncated report.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/DatabaseBackupsReport", ReplyAction:="*")>  _
        Function DatabaseBackupsReportAsync(ByVal request As DatabaseBackupsReportRequest) As System.Threading.Tasks.Task(Of DatabaseBackupsReportResponse)
        
        ''' <summary>
        ''' V3ToV4DownloadOverview, V3ToV4PreparationReport, V3ToV4Preparation and
        ''' V3ToV4ConvertorExecution are four separate Actions. Any required order among them is not
        ''' expressed in this contract and must be kept by the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/V3ToV4DownloadOverview", ReplyAction:="*")>  _
        Function V3ToV4DownloadOverview(ByVal request As V3ToV4DownloadOverviewRequest) As V3ToV4DownloadOverviewResponse
        
        ''' <summary>
        ''' Its Task completes with the overview response only. Nothing here triggers the other
        ''' V3ToV4 operations as a side effect that the client could observe.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/V3ToV4DownloadOverview", ReplyAction:="*")>  _
        Function V3ToV4DownloadOverviewAsync(ByVal request As V3ToV4DownloadOverviewRequest) As System.Threading.Tasks.Task(Of V3ToV4DownloadOverviewResponse)
        
        ''' <summary>
        ''' This name differs from V3ToV4Preparation below only by the Report suffix. The two
        ''' Actions are distinct, and swapping one for the other runs the other service operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/V3ToV4PreparationReport", ReplyAction:="*")>  _
        Function V3ToV4PreparationReport(ByVal request As V3ToV4PreparationReportRequest) As V3ToV4PreparationReportResponse
        
        ''' <summary>
        ''' Awaiting this report before calling V3ToV4Preparation is the only way, at this level, to
        ''' act on the report's contents before the preparation starts.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/V3ToV4PreparationReport", ReplyAction:="*")>  _
        Function V3ToV4PreparationReportAsync(ByVal request As V3ToV4PreparationReportRequest) As System.Threading.Tasks.Task(Of V3ToV4PreparationReportResponse)
        
        ''' <summary>
        ''' This is the operation without the Report suffix. A timeout here leaves it unknown
        ''' whether the service started the preparation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/V3ToV4Preparation", ReplyAction:="*")>  _
        Function V3ToV4Preparation(ByVal request As V3ToV4PreparationRequest) As V3ToV4PreparationResponse
        
        ''' <summary>
        ''' Dropping this Task does not stop the preparation once the request has been sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/V3ToV4Preparation", ReplyAction:="*")>  _
        Function V3ToV4PreparationAsync(ByVal request As V3ToV4PreparationRequest) As System.Threading.Tasks.Task(Of V3ToV4PreparationResponse)
        
        ''' <summary>
        ''' SaveGen4MachinesForBatch and GetGen4MachinesForBatch are a separate write and read. Gen4
        ''' is literal text in both Actions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SaveGen4MachinesForBatch", ReplyAction:="*")>  _
        Function SaveGen4MachinesForBatch(ByVal request As SaveGen4MachinesForBatchRequest) As SaveGen4MachinesForBatchResponse
        
        ''' <summary>
        ''' Two overlapping saves for the same batch may reach the service in either order. Only
        ''' awaiting the first before starting the second fixes the order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SaveGen4MachinesForBatch", ReplyAction:="*")>  _
        Function SaveGen4MachinesForBatchAsync(ByVal request As SaveGen4MachinesForBatchRequest) As System.Threading.Tasks.Task(Of SaveGen4MachinesForBatchResponse)
        
        ''' <summary>
        ''' A read started before the matching save's Task has completed may return the batch as it
        ''' was before the save.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetGen4MachinesForBatch", ReplyAction:="*")>  _
        Function GetGen4MachinesForBatch(ByVal request As GetGen4MachinesForBatchRequest) As GetGen4MachinesForBatchResponse
        
        ''' <summary>
        ''' The Task result type pairs with the blocking form's GetGen4MachinesForBatchResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetGen4MachinesForBatch", ReplyAction:="*")>  _
        Function GetGen4MachinesForBatchAsync(ByVal request As GetGen4MachinesForBatchRequest) As System.Threading.Tasks.Task(Of GetGen4MachinesForBatchResponse)
        
        ''' <summary>
        ''' The plural Batches here and the singular Batch in AddNewGen4DeliveryBatch and the
        ''' MachinesForBatch pair are part of each Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetGen4DeliveryBatches", ReplyAction:="*")>  _
        Function GetGen4DeliveryBatches(ByVal request As GetGen4DeliveryBatchesRequest) As GetGen4DeliveryBatchesResponse
        
        ''' <summary>
        ''' A list of batches read here can be out of date once AddNewGen4DeliveryBatch has run
        ''' elsewhere, because the contract offers no change notification.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetGen4DeliveryBatches", ReplyAction:="*")>  _
        Function GetGen4DeliveryBatchesAsync(ByVal request As GetGen4DeliveryBatchesRequest) As System.Threading.Tasks.Task(Of GetGen4DeliveryBatchesResponse)
        
        ''' <summary>
        ''' AddNew in this name, like Add elsewhere, is only the Action text. Whether the service
        ''' accepts a batch that duplicates an existing one is decided on its side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/AddNewGen4DeliveryBatch", ReplyAction:="*")>  _
        Function AddNewGen4DeliveryBatch(ByVal request As AddNewGen4DeliveryBatchRequest) As AddNewGen4DeliveryBatchResponse
        
        ''' <summary>
        ''' If this Task times out and the add is retried, the service may see two requests, as the
        ''' note on writes above describes for Add operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/AddNewGen4DeliveryBatch", ReplyAction:="*")>  _
        Function AddNewGen4DeliveryBatchAsync(ByVal request As AddNewGen4DeliveryBatchRequest) As System.Threading.Tasks.Task(Of AddNewGen4DeliveryBatchResponse)
        
        ''' <summary>
        ''' AllZendeskTickets and GetAllZendeskTickets further down carry different Actions, so they
        ''' reach different service operations. They must not be merged or swapped on the strength
        ''' of their similar names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/AllZendeskTickets", ReplyAction:="*")>  _
        Function AllZendeskTickets(ByVal request As AllZendeskTicketsRequest) As AllZendeskTicketsResponse
        
        ''' <summary>
        ''' Its Task result is AllZendeskTicketsResponse, which is not the same type as
        ''' GetAllZendeskTicketsResponse. The two cannot be swapped at a call site without a compile
        ''' error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/AllZendeskTickets", ReplyAction:="*")>  _
        Function AllZendeskTicketsAsync(ByVal request As AllZendeskTicketsRequest) As System.Threading.Tasks.Task(Of AllZendeskTicketsResponse)
        
        ''' <summary>
        ''' The Action literal is only split over two lines. The joined string must still be exactly
        ''' the service namespace plus the operation name, and must stay identical to the Action on
        ''' the Async partner below.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/ZendeskTicketsCreatedAfterMovedToCurrentPhaseRelease"& _ 
            "", ReplyAction:="*")>  _
        Function ZendeskTicketsCreatedAfterMovedToCurrentPhaseRelease(ByVal request As ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseRequest) As ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseResponse
        
        ''' <summary>
        ''' This repeats the split Action of the method above. Editing one piece on only one of the
        ''' two members breaks the sync/Async pairing described at the top of the interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/ZendeskTicketsCreatedAfterMovedToCurrentPhaseRelease"& _ 
            "", ReplyAction:="*")>  _
        Function ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseAsync(ByVal request As ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseRequest) As System.Threading.Tasks.Task(Of ZendeskTicketsCreatedAfterMovedToCurrentPhaseReleaseResponse)
        
        ''' <summary>
        ''' This operation and GetAllZendeskTickets below differ only by the ByAnywhereID suffix.
        ''' Each has its own Action and request type, so dropping the suffix reaches a different
        ''' service operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetAllZendeskTicketsByAnywhereID", ReplyAction:="*")>  _
        Function GetAllZendeskTicketsByAnywhereID(ByVal request As GetAllZendeskTicketsByAnywhereIDRequest) As GetAllZendeskTicketsByAnywhereIDResponse
        
        ''' <summary>
        ''' Ticket lists for many IDs fetched in parallel through this Task arrive in no fixed
        ''' order. Match each result to its request by the ID carried in it, not by the order of
        ''' completion.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetAllZendeskTicketsByAnywhereID", ReplyAction:="*")>  _
        Function GetAllZendeskTicketsByAnywhereIDAsync(ByVal request As GetAllZendeskTicketsByAnywhereIDRequest) As System.Threading.Tasks.Task(Of GetAllZendeskTicketsByAnywhereIDResponse)
        
        ''' <summary>
        ''' This is a different operation from AllZendeskTickets above, despite the near-identical
        ''' name. Callers choose between the two only by which method they call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetAllZendeskTickets", ReplyAction:="*")>  _
        Function GetAllZendeskTickets(ByVal request As GetAllZendeskTicketsRequest) As GetAllZendeskTicketsResponse
        
        ''' <summary>
        ''' With Task.WhenAll over the ticket calls, one faulting call makes the combined await
        ''' throw, while the others still finish in the background.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetAllZendeskTickets", ReplyAction:="*")>  _
        Function GetAllZendeskTicketsAsync(ByVal request As GetAllZendeskTicketsRequest) As System.Threading.Tasks.Task(Of GetAllZendeskTicketsResponse)
        
        ''' <summary>
        ''' The spelling Organisations is part of this Action. Changing it to another spelling in
        ''' the string sends an Action the service may not know.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetOrganisationsFromZendesk", ReplyAction:="*")>  _
        Function GetOrganisationsFromZendesk(ByVal request As GetOrganisationsFromZendeskRequest) As GetOrganisationsFromZendeskResponse
        
        ''' <summary>
        ''' The same spelling must appear in the Async partner's Action, or the pairing breaks.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetOrganisationsFromZendesk", ReplyAction:="*")>  _
        Function GetOrganisationsFromZendeskAsync(ByVal request As GetOrganisationsFromZendeskRequest) As System.Threading.Tasks.Task(Of GetOrganisationsFromZendeskResponse)
        
        ''' <summary>
        ''' SaveLocations, DisplayLocations, GetAnywhereClientLocations and
        ''' GetClientMachineLocations are four separate Actions. A save through this one is not
        ''' guaranteed by the contract to appear through the others.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SaveLocations", ReplyAction:="*")>  _
        Function SaveLocations(ByVal request As SaveLocationsRequest) As SaveLocationsResponse
        
        ''' <summary>
        ''' Awaiting this save before calling DisplayLocations is needed if the display should
        ''' reflect it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SaveLocations", ReplyAction:="*")>  _
        Function SaveLocationsAsync(ByVal request As SaveLocationsRequest) As System.Threading.Tasks.Task(Of SaveLocationsResponse)
        
        ''' <summary>
        ''' Display in the name is only the Action text. Like every member here, it sends a request
        ''' and returns a response; nothing in the contract draws anything on screen.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/DisplayLocations", ReplyAction:="*")>  _
        Function DisplayLocations(ByVal request As DisplayLocationsRequest) As DisplayLocationsResponse
        
        ''' <summary>
        ''' The Task form returns a DisplayLocationsResponse. Putting its contents on screen is left
        ''' to the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/DisplayLocations", ReplyAction:="*")>  _
        Function DisplayLocationsAsync(ByVal request As DisplayLocationsRequest) As System.Threading.Tasks.Task(Of DisplayLocationsResponse)
        
        ''' <summary>
        ''' SaveItems and DisplayItems mirror the Locations pair above with their own Actions. The
        ''' two pairs do not share data by anything in this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SaveItems", ReplyAction:="*")>  _
        Function SaveItems(ByVal request As SaveItemsRequest) As SaveItemsResponse
        
        ''' <summary>
        ''' A save started through this Task and not awaited may be overtaken by a later
        ''' DisplayItems call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SaveItems", ReplyAction:="*")>  _
        Function SaveItemsAsync(ByVal request As SaveItemsRequest) As System.Threading.Tasks.Task(Of SaveItemsResponse)
        
        ''' <summary>
        ''' Display is literal text in the Action, as with DisplayLocations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/DisplayItems", ReplyAction:="*")>  _
        Function DisplayItems(ByVal request As DisplayItemsRequest) As DisplayItemsResponse
        
        ''' <summary>
        ''' The Task result type pairs with the blocking form's DisplayItemsResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/DisplayItems", ReplyAction:="*")>  _
        Function DisplayItemsAsync(ByVal request As DisplayItemsRequest) As System.Threading.Tasks.Task(Of DisplayItemsResponse)
        
        ''' <summary>
        ''' GetDocumentDirectoryList, SaveDocumentDirectory and SaveDocument are three Actions.
        ''' Whether a document can be saved into a directory that has not yet been saved is decided
        ''' by the service, not by this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetDocumentDirectoryList", ReplyAction:="*")>  _
        Function GetDocumentDirectoryList(ByVal request As GetDocumentDirectoryListRequest) As GetDocumentDirectoryListResponse
        
        ''' <summary>
        ''' A directory list read here can be stale by the time SaveDocument uses it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetDocumentDirectoryList", ReplyAction:="*")>  _
        Function GetDocumentDirectoryListAsync(ByVal request As GetDocumentDirectoryListRequest) As System.Threading.Tasks.Task(Of GetDocumentDirectoryListResponse)
        
        ''' <summary>
        ''' Await this save before calling SaveDocument for a document in the same directory.
        ''' Otherwise the two requests may reach the service in either order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SaveDocumentDirectory", ReplyAction:="*")>  _
        Function SaveDocumentDirectory(ByVal request As SaveDocumentDirectoryRequest) As SaveDocumentDirectoryResponse
        
        ''' <summary>
        ''' The Async partner shares the blocking form's Action and response type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SaveDocumentDirectory", ReplyAction:="*")>  _
        Function SaveDocumentDirectoryAsync(ByVal request As SaveDocumentDirectoryRequest) As System.Threading.Tasks.Task(Of SaveDocumentDirectoryResponse)
        
        ''' <summary>
        ''' The whole document travels in one request message. It has to fit the message size limits
        ''' of both this client's binding and the service's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SaveDocument", ReplyAction:="*")>  _
        Function SaveDocument(ByVal request As SaveDocumentRequest) As SaveDocumentResponse
        
        ''' <summary>
        ''' Dropping this Task does not cancel the upload of a request already sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SaveDocument", ReplyAction:="*")>  _
        Function SaveDocumentAsync(ByVal request As SaveDocumentRequest) As System.Threading.Tasks.Task(Of SaveDocumentResponse)
        
        ''' <summary>
        ''' GetSQLQueriesToRunForMachineID and GetSQLQueriesToRunForAnywhereID differ only in their
        ''' final ID word. They are distinct Actions with distinct request types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetSQLQueriesToRunForMachineID", ReplyAction:="*")>  _
        Function GetSQLQueriesToRunForMachineID(ByVal request As GetSQLQueriesToRunForMachineIDRequest) As GetSQLQueriesToRunForMachineIDResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetSQLQueriesToRunForMachineIDResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetSQLQueriesToRunForMachineID", ReplyAction:="*")>  _
        Function GetSQLQueriesToRunForMachineIDAsync(ByVal request As GetSQLQueriesToRunForMachineIDRequest) As System.Threading.Tasks.Task(Of GetSQLQueriesToRunForMachineIDResponse)
        
        ''' <summary>
        ''' Passing a machine ID to this AnywhereID form does not fail at compile time if both
        ''' request types carry the ID in the same field type. The service interprets it, so the two
        ''' must not be confused.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetSQLQueriesToRunForAnywhereID", ReplyAction:="*")>  _
        Function GetSQLQueriesToRunForAnywhereID(ByVal request As GetSQLQueriesToRunForAnywhereIDRequest) As GetSQLQueriesToRunForAnywhereIDResponse
        
        ''' <summary>
        ''' Its Task result is GetSQLQueriesToRunForAnywhereIDResponse, separate from the MachineID
        ''' form's response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetSQLQueriesToRunForAnywhereID", ReplyAction:="*")>  _
        Function GetSQLQueriesToRunForAnywhereIDAsync(ByVal request As GetSQLQueriesToRunForAnywhereIDRequest) As System.Threading.Tasks.Task(Of GetSQLQueriesToRunForAnywhereIDResponse)
        
        ''' <summary>
        ''' SaveSQLQueriesToRun, GetAllSQLQueries and GetSQLQueriesRunHistory are separate Actions.
        ''' A saved query showing up in the others' results depends on the service, not on this
        ''' contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SaveSQLQueriesToRun", ReplyAction:="*")>  _
        Function SaveSQLQueriesToRun(ByVal request As SaveSQLQueriesToRunRequest) As SaveSQLQueriesToRunResponse
        
        ''' <summary>
        ''' Await this save before reading GetAllSQLQueries if the list should include it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SaveSQLQueriesToRun", ReplyAction:="*")>  _
        Function SaveSQLQueriesToRunAsync(ByVal request As SaveSQLQueriesToRunRequest) As System.Threading.Tasks.Task(Of SaveSQLQueriesToRunResponse)
        
        ''' <summary>
        ''' The full list arrives in one reply and must fit the client's received-message size
        ''' quota.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetAllSQLQueries", ReplyAction:="*")>  _
        Function GetAllSQLQueries(ByVal request As GetAllSQLQueriesRequest) As GetAllSQLQueriesResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetAllSQLQueriesResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetAllSQLQueries", ReplyAction:="*")>  _
        Function GetAllSQLQueriesAsync(ByVal request As GetAllSQLQueriesRequest) As System.Threading.Tasks.Task(Of GetAllSQLQueriesResponse)
        
        ''' <summary>
        ''' History in this name, like the other History operations, is only Action text. The
        ''' contract does not promise any particular ordering of entries in the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetSQLQueriesRunHistory", ReplyAction:="*")>  _
        Function GetSQLQueriesRunHistory(ByVal request As GetSQLQueriesRunHistoryRequest) As GetSQLQueriesRunHistoryResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetSQLQueriesRunHistoryResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetSQLQueriesRunHistory", ReplyAction:="*")>  _
        Function GetSQLQueriesRunHistoryAsync(ByVal request As GetSQLQueriesRunHistoryRequest) As System.Threading.Tasks.Task(Of GetSQLQueriesRunHistoryResponse)
        
        ''' <summary>
        ''' Whatever the request carries travels in the SOAP body. Whether it is protected in
        ''' transit depends on the binding's security mode in the application config, not on
        ''' anything in this interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetNorleTraUserFromAdminAuthToken", ReplyAction:="*")>  _
        Function GetNorleTraUserFromAdminAuthToken(ByVal request As GetNorleTraUserFromAdminAuthTokenRequest) As GetNorleTraUserFromAdminAuthTokenResponse
        
        ''' <summary>
        ''' The Async form sends the same body as the blocking one, so the binding's security
        ''' settings apply to it in exactly the same way.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetNorleTraUserFromAdminAuthToken", ReplyAction:="*")>  _
        Function GetNorleTraUserFromAdminAuthTokenAsync(ByVal request As GetNorleTraUserFromAdminAuthTokenRequest) As System.Threading.Tasks.Task(Of GetNorleTraUserFromAdminAuthTokenResponse)
        
        ''' <summary>
        ''' PerformMachineSearch is a separate Action from GetMachinesByNorleTraID and
        ''' GetNorleTraMachinesResult. Search terms travel only in its request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/PerformMachineSearch", ReplyAction:="*")>  _
        Function PerformMachineSearch(ByVal request As PerformMachineSearchRequest) As PerformMachineSearchResponse
        
        ''' <summary>
        ''' Searches started one per keystroke through this Task can finish out of order. A caller
        ''' showing results should check that a reply belongs to the latest search before displaying
        ''' it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/PerformMachineSearch", ReplyAction:="*")>  _
        Function PerformMachineSearchAsync(ByVal request As PerformMachineSearchRequest) As System.Threading.Tasks.Task(Of PerformMachineSearchResponse)
        
        ''' <summary>
        ''' ForMachine in this name and the database words around it are fixed parts of the Action.
        ''' It is not GetDatabaseSizeReport with a filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetDatabaseTrendsForMachine", ReplyAction:="*")>  _
        Function GetDatabaseTrendsForMachine(ByVal request As GetDatabaseTrendsForMachineRequest) As GetDatabaseTrendsForMachineResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetDatabaseTrendsForMachineResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetDatabaseTrendsForMachine", ReplyAction:="*")>  _
        Function GetDatabaseTrendsForMachineAsync(ByVal request As GetDatabaseTrendsForMachineRequest) As System.Threading.Tasks.Task(Of GetDatabaseTrendsForMachineResponse)
        
        ''' <summary>
        ''' This is the one operation with no request wrapper and a bare Date result, so the message
        ''' carries no parameters. The value is produced by the service, so it can differ from this
        ''' machine's clock by any amount of skew. The Kind of the returned Date depends on how the
        ''' service serialised it, so it should not be assumed to be local time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetDateTime", ReplyAction:="*")>  _
        Function GetDateTime() As Date
        
        ''' <summary>
        ''' Task(Of Date) must stay Date to pair with GetDateTime. Unlike the other pairs, there is
        ''' no response wrapper whose fields could change instead, so any change to the result type
        ''' changes both members directly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetDateTime", ReplyAction:="*")>  _
        Function GetDateTimeAsync() As System.Threading.Tasks.Task(Of Date)
        
        ''' <summary>
        ''' GetAvailableApplications, ListAllApplications and ListAllApplicationBasicDetails are
        ''' three separate Actions. What each includes is set by the service, so their lists need
        ''' not match.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetAvailableApplications", ReplyAction:="*")>  _
        Function GetAvailableApplications(ByVal request As GetAvailableApplicationsRequest) As GetAvailableApplicationsResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetAvailableApplicationsResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetAvailableApplications", ReplyAction:="*")>  _
        Function GetAvailableApplicationsAsync(ByVal request As GetAvailableApplicationsRequest) As System.Threading.Tasks.Task(Of GetAvailableApplicationsResponse)
        
        ''' <summary>
        ''' The verb Set is not in the write list above, but a timeout here leaves it just as
        ''' unknown whether the service applied the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SetFailedFileContentWithLogging", ReplyAction:="*")>  _
        Function SetFailedFileContentWithLogging(ByVal request As SetFailedFileContentWithLoggingRequest) As SetFailedFileContentWithLoggingResponse
        
        ''' <summary>
        ''' The Task result type pairs with SetFailedFileContentWithLoggingResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SetFailedFileContentWithLogging", ReplyAction:="*")>  _
        Function SetFailedFileContentWithLoggingAsync(ByVal request As SetFailedFileContentWithLoggingRequest) As System.Threading.Tasks.Task(Of SetFailedFileContentWithLoggingResponse)
        
        ''' <summary>
        ''' GetFileContentWithLogging and GetFileContent below are distinct Actions. WithLogging is
        ''' part of the string, so switching between them changes which service operation runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetFileContentWithLogging", ReplyAction:="*")>  _
        Function GetFileContentWithLogging(ByVal request As GetFileContentWithLoggingRequest) As GetFileContentWithLoggingResponse
        
        ''' <summary>
        ''' Whatever content the reply holds arrives in one message, bounded by the client's
        ''' received-message quota. Unlike the DownloadChunk pair, it cannot be split.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetFileContentWithLogging", ReplyAction:="*")>  _
        Function GetFileContentWithLoggingAsync(ByVal request As GetFileContentWithLoggingRequest) As System.Threading.Tasks.Task(Of GetFileContentWithLoggingResponse)
        
        ''' <summary>
        ''' This is the form without WithLogging. Its reply is also a single message under the same
        ''' size quota.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetFileContent", ReplyAction:="*")>  _
        Function GetFileContent(ByVal request As GetFileContentRequest) As GetFileContentResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetFileContentResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetFileContent", ReplyAction:="*")>  _
        Function GetFileContentAsync(ByVal request As GetFileContentRequest) As System.Threading.Tasks.Task(Of GetFileContentResponse)
        
        ''' <summary>
        ''' The list of files returned here is a snapshot. Fetching each file afterwards is a
        ''' separate round trip that the contract does not tie to this one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetAvailableApplicationFiles", ReplyAction:="*")>  _
        Function GetAvailableApplicationFiles(ByVal request As GetAvailableApplicationFilesRequest) As GetAvailableApplicationFilesResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetAvailableApplicationFilesResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetAvailableApplicationFiles", ReplyAction:="*")>  _
        Function GetAvailableApplicationFilesAsync(ByVal request As GetAvailableApplicationFilesRequest) As System.Threading.Tasks.Task(Of GetAvailableApplicationFilesResponse)
        
        ''' <summary>
        ''' Nothing in the contract links the list this returns to DeleteActiveUpdate or any other
        ''' delete. Acting on it later means acting on a list that may have changed since it was
        ''' read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetApplicationsAndVersionsAvailableForDeletion", ReplyAction:="*")>  _
        Function GetApplicationsAndVersionsAvailableForDeletion(ByVal request As GetApplicationsAndVersionsAvailableForDeletionRequest) As GetApplicationsAndVersionsAvailableForDeletionResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetApplicationsAndVersionsAvailableForDeletionResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetApplicationsAndVersionsAvailableForDeletion", ReplyAction:="*")>  _
        Function GetApplicationsAndVersionsAvailableForDeletionAsync(ByVal request As GetApplicationsAndVersionsAvailableForDeletionRequest) As System.Threading.Tasks.Task(Of GetApplicationsAndVersionsAvailableForDeletionResponse)
        
        ''' <summary>
        ''' The user list is produced entirely by the service. This contract carries only the
        ''' request and response types, with no directory access of its own.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetActiveDirectoryUserList", ReplyAction:="*")>  _
        Function GetActiveDirectoryUserList(ByVal request As GetActiveDirectoryUserListRequest) As GetActiveDirectoryUserListResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetActiveDirectoryUserListResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetActiveDirectoryUserList", ReplyAction:="*")>  _
        Function GetActiveDirectoryUserListAsync(ByVal request As GetActiveDirectoryUserListRequest) As System.Threading.Tasks.Task(Of GetActiveDirectoryUserListResponse)
        
        ''' <summary>
        ''' No Get prefix here, but it is an ordinary request-reply Action like the rest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/UserLastLoginReport", ReplyAction:="*")>  _
        Function UserLastLoginReport(ByVal request As UserLastLoginReportRequest) As UserLastLoginReportResponse
        
        ''' <summary>
        ''' The Task result type pairs with UserLastLoginReportResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/UserLastLoginReport", ReplyAction:="*")>  _
        Function UserLastLoginReportAsync(ByVal request As UserLastLoginReportRequest) As System.Threading.Tasks.Task(Of UserLastLoginReportResponse)
        
        ''' <summary>
        ''' Send is not in the write list above, but any operation with effects on the service side
        ''' shares the same timeout uncertainty. A retry after a timeout may repeat whatever the
        ''' service does.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SendEmailToFieldEngineer", ReplyAction:="*")>  _
        Function SendEmailToFieldEngineer(ByVal request As SendEmailToFieldEngineerRequest) As SendEmailToFieldEngineerResponse
        
        ''' <summary>
        ''' Dropping this Task does not stop the request once it has been sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SendEmailToFieldEngineer", ReplyAction:="*")>  _
        Function SendEmailToFieldEngineerAsync(ByVal request As SendEmailToFieldEngineerRequest) As System.Threading.Tasks.Task(Of SendEmailToFieldEngineerResponse)
        
        ''' <summary>
        ''' GetFieldEngineers and SendEmailToFieldEngineer are separate Actions. A list read here
        ''' may change before a later send uses it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetFieldEngineers", ReplyAction:="*")>  _
        Function GetFieldEngineers(ByVal request As GetFieldEngineersRequest) As GetFieldEngineersResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetFieldEngineersResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetFieldEngineers", ReplyAction:="*")>  _
        Function GetFieldEngineersAsync(ByVal request As GetFieldEngineersRequest) As System.Threading.Tasks.Task(Of GetFieldEngineersResponse)
        
        ''' <summary>
        ''' UpdateDatabaseWidgets and GetDatabaseWidgets are a separate write and read. Awaiting the
        ''' update first is what gives a later read the new state.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/UpdateDatabaseWidgets", ReplyAction:="*")>  _
        Function UpdateDatabaseWidgets(ByVal request As UpdateDatabaseWidgetsRequest) As UpdateDatabaseWidgetsResponse
        
        ''' <summary>
        ''' The Task result type pairs with UpdateDatabaseWidgetsResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/UpdateDatabaseWidgets", ReplyAction:="*")>  _
        Function UpdateDatabaseWidgetsAsync(ByVal request As UpdateDatabaseWidgetsRequest) As System.Threading.Tasks.Task(Of UpdateDatabaseWidgetsResponse)
        
        ''' <summary>
        ''' A read started before the update's Task has completed may return the earlier widgets.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetDatabaseWidgets", ReplyAction:="*")>  _
        Function GetDatabaseWidgets(ByVal request As GetDatabaseWidgetsRequest) As GetDatabaseWidgetsResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetDatabaseWidgetsResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetDatabaseWidgets", ReplyAction:="*")>  _
        Function GetDatabaseWidgetsAsync(ByVal request As GetDatabaseWidgetsRequest) As System.Threading.Tasks.Task(Of GetDatabaseWidgetsResponse)
        
        ''' <summary>
        ''' GetDatabaseRules and GetInitialSystemRules are distinct Actions, with Database and
        ''' System selecting different service operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetDatabaseRules", ReplyAction:="*")>  _
        Function GetDatabaseRules(ByVal request As GetDatabaseRulesRequest) As GetDatabaseRulesResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetDatabaseRulesResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetDatabaseRules", ReplyAction:="*")>  _
        Function GetDatabaseRulesAsync(ByVal request As GetDatabaseRulesRequest) As System.Threading.Tasks.Task(Of GetDatabaseRulesResponse)
        
        ''' <summary>
        ''' GetDatabaseReports and AddDatabaseReports are separate Actions. The contract does not
        ''' guarantee that a report added through one shows up in the other's result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetDatabaseReports", ReplyAction:="*")>  _
        Function GetDatabaseReports(ByVal request As GetDatabaseReportsRequest) As GetDatabaseReportsResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetDatabaseReportsResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetDatabaseReports", ReplyAction:="*")>  _
        Function GetDatabaseReportsAsync(ByVal request As GetDatabaseReportsRequest) As System.Threading.Tasks.Task(Of GetDatabaseReportsResponse)
        
        ''' <summary>
        ''' The reports travel in one request message, which must fit both bindings' size limits.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/AddDatabaseReports", ReplyAction:="*")>  _
        Function AddDatabaseReports(ByVal request As AddDatabaseReportsRequest) As AddDatabaseReportsResponse
        
        ''' <summary>
        ''' The Task result type pairs with AddDatabaseReportsResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/AddDatabaseReports", ReplyAction:="*")>  _
        Function AddDatabaseReportsAsync(ByVal request As AddDatabaseReportsRequest) As System.Threading.Tasks.Task(Of AddDatabaseReportsResponse)
        
        ''' <summary>
        ''' The files travel in one request message. Unlike UploadFileChunk, there is no chunked
        ''' form of this call, so everything sent must fit the message size limits in one go.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/AddDatabaseFiles", ReplyAction:="*")>  _
        Function AddDatabaseFiles(ByVal request As AddDatabaseFilesRequest) As AddDatabaseFilesResponse
        
        ''' <summary>
        ''' A timeout here leaves it unknown whether the files were added, as with the other Add
        ''' operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/AddDatabaseFiles", ReplyAction:="*")>  _
        Function AddDatabaseFilesAsync(ByVal request As AddDatabaseFilesRequest) As System.Threading.Tasks.Task(Of AddDatabaseFilesResponse)
        
        ''' <summary>
        ''' GetDatabaseFilesWithFileContent and GetDatabaseFilesNoFileContent are two operations
        ''' with their own Actions. The choice between them is made only by which method is called,
        ''' not by a flag inside one request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetDatabaseFilesWithFileContent", ReplyAction:="*")>  _
        Function GetDatabaseFilesWithFileContent(ByVal request As GetDatabaseFilesWithFileContentRequest) As GetDatabaseFilesWithFileContentResponse
        
        ''' <summary>
        ''' The WithFileContent reply can be much larger than the NoFileContent one. It must still
        ''' fit the client's received-message quota as a single message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetDatabaseFilesWithFileContent", ReplyAction:="*")>  _
        Function GetDatabaseFilesWithFileContentAsync(ByVal request As GetDatabaseFilesWithFileContentRequest) As System.Threading.Tasks.Task(Of GetDatabaseFilesWithFileContentResponse)
        
        ''' <summary>
        ''' This form's smaller reply is the one to use where only the list is needed. Both are
        ''' single messages under the same quota.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetDatabaseFilesNoFileContent", ReplyAction:="*")>  _
        Function GetDatabaseFilesNoFileContent(ByVal request As GetDatabaseFilesNoFileContentRequest) As GetDatabaseFilesNoFileContentResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetDatabaseFilesNoFileContentResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetDatabaseFilesNoFileContent", ReplyAction:="*")>  _
        Function GetDatabaseFilesNoFileContentAsync(ByVal request As GetDatabaseFilesNoFileContentRequest) As System.Threading.Tasks.Task(Of GetDatabaseFilesNoFileContentResponse)
        
        ''' <summary>
        ''' Latest in this name is only Action text. The contract has no version token to prove that
        ''' a later call is not returning newer settings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetLatestSettingsForNorleTraAnywhereClient", ReplyAction:="*")>  _
        Function GetLatestSettingsForNorleTraAnywhereClient(ByVal request As GetLatestSettingsForNorleTraAnywhereClientRequest) As GetLatestSettingsForNorleTraAnywhereClientResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetLatestSettingsForNorleTraAnywhereClientResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetLatestSettingsForNorleTraAnywhereClient", ReplyAction:="*")>  _
        Function GetLatestSettingsForNorleTraAnywhereClientAsync(ByVal request As GetLatestSettingsForNorleTraAnywhereClientRequest) As System.Threading.Tasks.Task(Of GetLatestSettingsForNorleTraAnywhereClientResponse)
        
        ''' <summary>
        ''' UpdateDatabaseSettings, UpdateSettings and UpdateSettingFromTroubleshooter are three
        ''' separate operations. Nothing in this contract makes a change sent through one of them
        ''' visible through the getters of the others.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/UpdateDatabaseSettings", ReplyAction:="*")>  _
        Function UpdateDatabaseSettings(ByVal request As UpdateDatabaseSettingsRequest) As UpdateDatabaseSettingsResponse
        
        ''' <summary>
        ''' Await this update before calling GetDatabaseSettings if the read should see it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/UpdateDatabaseSettings", ReplyAction:="*")>  _
        Function UpdateDatabaseSettingsAsync(ByVal request As UpdateDatabaseSettingsRequest) As System.Threading.Tasks.Task(Of UpdateDatabaseSettingsResponse)
        
        ''' <summary>
        ''' GetDatabaseSettings reads through its own Action, distinct from GetSystemSettings and
        ''' GetAllSettings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetDatabaseSettings", ReplyAction:="*")>  _
        Function GetDatabaseSettings(ByVal request As GetDatabaseSettingsRequest) As GetDatabaseSettingsResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetDatabaseSettingsResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetDatabaseSettings", ReplyAction:="*")>  _
        Function GetDatabaseSettingsAsync(ByVal request As GetDatabaseSettingsRequest) As System.Threading.Tasks.Task(Of GetDatabaseSettingsResponse)
        
        ''' <summary>
        ''' Active in this name is a fixed part of the Action. There is no parameterless all-types
        ''' form in this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetActiveDatabaseTypes", ReplyAction:="*")>  _
        Function GetActiveDatabaseTypes(ByVal request As GetActiveDatabaseTypesRequest) As GetActiveDatabaseTypesResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetActiveDatabaseTypesResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetActiveDatabaseTypes", ReplyAction:="*")>  _
        Function GetActiveDatabaseTypesAsync(ByVal request As GetActiveDatabaseTypesRequest) As System.Threading.Tasks.Task(Of GetActiveDatabaseTypesResponse)
        
        ''' <summary>
        ''' The request type is the only input this contract shows. Any identity the service uses
        ''' beyond it would come from the binding's credentials, set in config or on the channel,
        ''' not from this interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/ResetMyPassword", ReplyAction:="*")>  _
        Function ResetMyPassword(ByVal request As ResetMyPasswordRequest) As ResetMyPasswordResponse
        
        ''' <summary>
        ''' A timeout here leaves it unknown whether the reset took place. Retrying may trigger it
        ''' twice.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/ResetMyPassword", ReplyAction:="*")>  _
        Function ResetMyPasswordAsync(ByVal request As ResetMyPasswordRequest) As System.Threading.Tasks.Task(Of ResetMyPasswordResponse)
        
        ''' <summary>
        ''' ObtainToken and GetTokenHistory, GetAnywhereTokenInformation and
        ''' GetExtendedTokensLastObtained are separate Actions. Nothing here caches a token between
        ''' calls; any reuse is up to the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/ObtainToken", ReplyAction:="*")>  _
        Function ObtainToken(ByVal request As ObtainTokenRequest) As ObtainTokenResponse
        
        ''' <summary>
        ''' The Task result type pairs with ObtainTokenResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/ObtainToken", ReplyAction:="*")>  _
        Function ObtainTokenAsync(ByVal request As ObtainTokenRequest) As System.Threading.Tasks.Task(Of ObtainTokenResponse)
        
        ''' <summary>
        ''' The name repeats the contract's own name, but it is just one operation with its own
        ''' Action, not the service as a whole.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SoftwareUpdaterConsoleGroupMembership", ReplyAction:="*")>  _
        Function SoftwareUpdaterConsoleGroupMembership(ByVal request As SoftwareUpdaterConsoleGroupMembershipRequest) As SoftwareUpdaterConsoleGroupMembershipResponse
        
        ''' <summary>
        ''' The Task result type pairs with SoftwareUpdaterConsoleGroupMembershipResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SoftwareUpdaterConsoleGroupMembership", ReplyAction:="*")>  _
        Function SoftwareUpdaterConsoleGroupMembershipAsync(ByVal request As SoftwareUpdaterConsoleGroupMembershipRequest) As System.Threading.Tasks.Task(Of SoftwareUpdaterConsoleGroupMembershipResponse)
        
        ''' <summary>
        ''' The past-tense name does not make this one-way. It has a response type and waits for it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GeneratedReportsFromAnywhereClient", ReplyAction:="*")>  _
        Function GeneratedReportsFromAnywhereClient(ByVal request As GeneratedReportsFromAnywhereClientRequest) As GeneratedReportsFromAnywhereClientResponse
        
        ''' <summary>
        ''' The Task result type pairs with GeneratedReportsFromAnywhereClientResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GeneratedReportsFromAnywhereClient", ReplyAction:="*")>  _
        Function GeneratedReportsFromAnywhereClientAsync(ByVal request As GeneratedReportsFromAnywhereClientRequest) As System.Threading.Tasks.Task(Of GeneratedReportsFromAnywhereClientResponse)
        
        ''' <summary>
        ''' Licence with a c is part of this Action, as in the other Licence operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetLicenceHistory", ReplyAction:="*")>  _
        Function GetLicenceHistory(ByVal request As GetLicenceHistoryRequest) As GetLicenceHistoryResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetLicenceHistoryResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetLicenceHistory", ReplyAction:="*")>  _
        Function GetLicenceHistoryAsync(ByVal request As GetLicenceHistoryRequest) As System.Threading.Tasks.Task(Of GetLicenceHistoryResponse)
        
        ''' <summary>
        ''' The plural Licences and the phrase Vs are literal parts of the Action. No other member
        ''' in this contract shares its request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/LicencesVsNumberOfUnitsReport", ReplyAction:="*")>  _
        Function LicencesVsNumberOfUnitsReport(ByVal request As LicencesVsNumberOfUnitsReportRequest) As LicencesVsNumberOfUnitsReportResponse
        
        ''' <summary>
        ''' The Task result type pairs with LicencesVsNumberOfUnitsReportResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/LicencesVsNumberOfUnitsReport", ReplyAction:="*")>  _
        Function LicencesVsNumberOfUnitsReportAsync(ByVal request As LicencesVsNumberOfUnitsReportRequest) As System.Threading.Tasks.Task(Of LicencesVsNumberOfUnitsReportResponse)
        
        ''' <summary>
        ''' SaveAnywhereClientsCustomSQLQuery and SaveSQLQueriesToRun are distinct Actions. A query
        ''' saved through one is not guaranteed by this contract to be visible through the other's
        ''' getters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SaveAnywhereClientsCustomSQLQuery", ReplyAction:="*")>  _
        Function SaveAnywhereClientsCustomSQLQuery(ByVal request As SaveAnywhereClientsCustomSQLQueryRequest) As SaveAnywhereClientsCustomSQLQueryResponse
        
        ''' <summary>
        ''' The Task result type pairs with SaveAnywhereClientsCustomSQLQueryResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SaveAnywhereClientsCustomSQLQuery", ReplyAction:="*")>  _
        Function SaveAnywhereClientsCustomSQLQueryAsync(ByVal request As SaveAnywhereClientsCustomSQLQueryRequest) As System.Threading.Tasks.Task(Of SaveAnywhereClientsCustomSQLQueryResponse)
        
        ''' <summary>
        ''' The past-tense name does not make this a one-way notification. It still waits for a
        ''' reply or a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/ConsolePasswordChanged", ReplyAction:="*")>  _
        Function ConsolePasswordChanged(ByVal request As ConsolePasswordChangedRequest) As ConsolePasswordChangedResponse
        
        ''' <summary>
        ''' The Task result type pairs with ConsolePasswordChangedResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/ConsolePasswordChanged", ReplyAction:="*")>  _
        Function ConsolePasswordChangedAsync(ByVal request As ConsolePasswordChangedRequest) As System.Threading.Tasks.Task(Of ConsolePasswordChangedResponse)
        
        ''' <summary>
        ''' FromUniqueIdentifier is a fixed part of this Action. The identifier travels inside the
        ''' request type, not in the method signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetComputerHistoryFromUniqueIdentifier", ReplyAction:="*")>  _
        Function GetComputerHistoryFromUniqueIdentifier(ByVal request As GetComputerHistoryFromUniqueIdentifierRequest) As GetComputerHistoryFromUniqueIdentifierResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetComputerHistoryFromUniqueIdentifierResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetComputerHistoryFromUniqueIdentifier", ReplyAction:="*")>  _
        Function GetComputerHistoryFromUniqueIdentifierAsync(ByVal request As GetComputerHistoryFromUniqueIdentifierRequest) As System.Threading.Tasks.Task(Of GetComputerHistoryFromUniqueIdentifierResponse)
        
        ''' <summary>
        ''' The details travel in the SOAP body of the request. How they are protected on the wire
        ''' depends on the binding's security mode.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/AddComputerSecureDetails", ReplyAction:="*")>  _
        Function AddComputerSecureDetails(ByVal request As AddComputerSecureDetailsRequest) As AddComputerSecureDetailsResponse
        
        ''' <summary>
        ''' A timeout here leaves it unknown whether the details were stored, as with the other Add
        ''' operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/AddComputerSecureDetails", ReplyAction:="*")>  _
        Function AddComputerSecureDetailsAsync(ByVal request As AddComputerSecureDetailsRequest) As System.Threading.Tasks.Task(Of AddComputerSecureDetailsResponse)
        
        ''' <summary>
        ''' AddNewComputerSetup, EditComputer and SuggestNewComputerName are separate Actions. Any
        ''' required sequence among them is not expressed in this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/AddNewComputerSetup", ReplyAction:="*")>  _
        Function AddNewComputerSetup(ByVal request As AddNewComputerSetupRequest) As AddNewComputerSetupResponse
        
        ''' <summary>
        ''' The Task result type pairs with AddNewComputerSetupResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/AddNewComputerSetup", ReplyAction:="*")>  _
        Function AddNewComputerSetupAsync(ByVal request As AddNewComputerSetupRequest) As System.Threading.Tasks.Task(Of AddNewComputerSetupResponse)
        
        ''' <summary>
        ''' Edit is not in the write list above, but a timeout here leaves the outcome just as
        ''' unknown, and a retry may apply the edit twice.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/EditComputer", ReplyAction:="*")>  _
        Function EditComputer(ByVal request As EditComputerRequest) As EditComputerResponse
        
        ''' <summary>
        ''' The Task result type pairs with EditComputerResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/EditComputer", ReplyAction:="*")>  _
        Function EditComputerAsync(ByVal request As EditComputerRequest) As System.Threading.Tasks.Task(Of EditComputerResponse)
        
        ''' <summary>
        ''' SaveAnywhereEditableDetails and GetAnywhereEditableDetails are a separate write and
        ''' read. Two clients saving in turn each overwrite or merge as the service decides; the
        ''' contract has no version check.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SaveAnywhereEditableDetails", ReplyAction:="*")>  _
        Function SaveAnywhereEditableDetails(ByVal request As SaveAnywhereEditableDetailsRequest) As SaveAnywhereEditableDetailsResponse
        
        ''' <summary>
        ''' The Task result type pairs with SaveAnywhereEditableDetailsResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SaveAnywhereEditableDetails", ReplyAction:="*")>  _
        Function SaveAnywhereEditableDetailsAsync(ByVal request As SaveAnywhereEditableDetailsRequest) As System.Threading.Tasks.Task(Of SaveAnywhereEditableDetailsResponse)
        
        ''' <summary>
        ''' Await the save before calling this if the read must include it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetAnywhereEditableDetails", ReplyAction:="*")>  _
        Function GetAnywhereEditableDetails(ByVal request As GetAnywhereEditableDetailsRequest) As GetAnywhereEditableDetailsResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetAnywhereEditableDetailsResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetAnywhereEditableDetails", ReplyAction:="*")>  _
        Function GetAnywhereEditableDetailsAsync(ByVal request As GetAnywhereEditableDetailsRequest) As System.Threading.Tasks.Task(Of GetAnywhereEditableDetailsResponse)
        
        ''' <summary>
        ''' GetAnywhereNameAndIDs and GetAnywhereNameFromID are different Actions. One may return
        ''' many pairs and the other takes an ID, so neither replaces the other at a call site.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetAnywhereNameAndIDs", ReplyAction:="*")>  _
        Function GetAnywhereNameAndIDs(ByVal request As GetAnywhereNameAndIDsRequest) As GetAnywhereNameAndIDsResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetAnywhereNameAndIDsResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetAnywhereNameAndIDs", ReplyAction:="*")>  _
        Function GetAnywhereNameAndIDsAsync(ByVal request As GetAnywhereNameAndIDsRequest) As System.Threading.Tasks.Task(Of GetAnywhereNameAndIDsResponse)
        
        ''' <summary>
        ''' GetTokenHistory and GetAnywhereTokenInformation are separate Actions with their own
        ''' response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetTokenHistory", ReplyAction:="*")>  _
        Function GetTokenHistory(ByVal request As GetTokenHistoryRequest) As GetTokenHistoryResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetTokenHistoryResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetTokenHistory", ReplyAction:="*")>  _
        Function GetTokenHistoryAsync(ByVal request As GetTokenHistoryRequest) As System.Threading.Tasks.Task(Of GetTokenHistoryResponse)
        
        ''' <summary>
        ''' GetAnywhereOverview and GetExtendedAnywhereDetails are separate Actions. The contract
        ''' does not make one a subset of the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetAnywhereOverview", ReplyAction:="*")>  _
        Function GetAnywhereOverview(ByVal request As GetAnywhereOverviewRequest) As GetAnywhereOverviewResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetAnywhereOverviewResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetAnywhereOverview", ReplyAction:="*")>  _
        Function GetAnywhereOverviewAsync(ByVal request As GetAnywhereOverviewRequest) As System.Threading.Tasks.Task(Of GetAnywhereOverviewResponse)
        
        ''' <summary>
        ''' Sync in this name is only Action text. Like the rest, it is one request and one reply,
        ''' and a timeout leaves it unknown how much the service finished.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SyncNorleTraAnywhereClients", ReplyAction:="*")>  _
        Function SyncNorleTraAnywhereClients(ByVal request As SyncNorleTraAnywhereClientsRequest) As SyncNorleTraAnywhereClientsResponse
        
        ''' <summary>
        ''' Dropping this Task does not stop the service once the request has been sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SyncNorleTraAnywhereClients", ReplyAction:="*")>  _
        Function SyncNorleTraAnywhereClientsAsync(ByVal request As SyncNorleTraAnywhereClientsRequest) As System.Threading.Tasks.Task(Of SyncNorleTraAnywhereClientsResponse)
        
        ''' <summary>
        ''' The whole file travels in one request message, unlike the UploadFileChunk pair. It has
        ''' to fit the message size limits of both this client and the service, or the call fails as
        ''' a whole.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/PutFile", ReplyAction:="*")>  _
        Function PutFile(ByVal request As PutFileRequest) As PutFileResponse
        
        ''' <summary>
        ''' A timeout here leaves it unknown whether the file was stored, and a retry sends the
        ''' whole file again.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/PutFile", ReplyAction:="*")>  _
        Function PutFileAsync(ByVal request As PutFileRequest) As System.Threading.Tasks.Task(Of PutFileResponse)
        
        ''' <summary>
        ''' ListAllApplications and ListAllApplicationBasicDetails below are distinct Actions. Basic
        ''' in the name is part of the string, not a flag inside the request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/ListAllApplications", ReplyAction:="*")>  _
        Function ListAllApplications(ByVal request As ListAllApplicationsRequest) As ListAllApplicationsResponse
        
        ''' <summary>
        ''' The Task result type pairs with ListAllApplicationsResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/ListAllApplications", ReplyAction:="*")>  _
        Function ListAllApplicationsAsync(ByVal request As ListAllApplicationsRequest) As System.Threading.Tasks.Task(Of ListAllApplicationsResponse)
        
        ''' <summary>
        ''' The smaller BasicDetails reply is a separate operation, not a trimmed view of
        ''' ListAllApplications.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/ListAllApplicationBasicDetails", ReplyAction:="*")>  _
        Function ListAllApplicationBasicDetails(ByVal request As ListAllApplicationBasicDetailsRequest) As ListAllApplicationBasicDetailsResponse
        
        ''' <summary>
        ''' The Task result type pairs with ListAllApplicationBasicDetailsResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/ListAllApplicationBasicDetails", ReplyAction:="*")>  _
        Function ListAllApplicationBasicDetailsAsync(ByVal request As ListAllApplicationBasicDetailsRequest) As System.Threading.Tasks.Task(Of ListAllApplicationBasicDetailsResponse)
        
        ''' <summary>
        ''' The plural Applications is part of the Action. A single update is still sent through
        ''' this same operation, inside its request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/UpdateApplications", ReplyAction:="*")>  _
        Function UpdateApplications(ByVal request As UpdateApplicationsRequest) As UpdateApplicationsResponse
        
        ''' <summary>
        ''' The Task result type pairs with UpdateApplicationsResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/UpdateApplications", ReplyAction:="*")>  _
        Function UpdateApplicationsAsync(ByVal request As UpdateApplicationsRequest) As System.Threading.Tasks.Task(Of UpdateApplicationsResponse)
        
        ''' <summary>
        ''' Outstanding in this name is only Action text. The list can change as soon as the reply
        ''' is received.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/OutstandingUpdatesForApplication", ReplyAction:="*")>  _
        Function OutstandingUpdatesForApplication(ByVal request As OutstandingUpdatesForApplicationRequest) As OutstandingUpdatesForApplicationResponse
        
        ''' <summary>
        ''' The Task result type pairs with OutstandingUpdatesForApplicationResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/OutstandingUpdatesForApplication", ReplyAction:="*")>  _
        Function OutstandingUpdatesForApplicationAsync(ByVal request As OutstandingUpdatesForApplicationRequest) As System.Threading.Tasks.Task(Of OutstandingUpdatesForApplicationResponse)
        
        ''' <summary>
        ''' GetAnywhereClientLocations and GetClientMachineLocations differ in Action and request
        ''' type. Anywhere and Machine select different service operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetAnywhereClientLocations", ReplyAction:="*")>  _
        Function GetAnywhereClientLocations(ByVal request As GetAnywhereClientLocationsRequest) As GetAnywhereClientLocationsResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetAnywhereClientLocationsResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetAnywhereClientLocations", ReplyAction:="*")>  _
        Function GetAnywhereClientLocationsAsync(ByVal request As GetAnywhereClientLocationsRequest) As System.Threading.Tasks.Task(Of GetAnywhereClientLocationsResponse)
        
        ''' <summary>
        ''' This is separate from DisplayLocations and GetAnywhereClientLocations. No single call
        ''' here returns all three kinds of location.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetClientMachineLocations", ReplyAction:="*")>  _
        Function GetClientMachineLocations(ByVal request As GetClientMachineLocationsRequest) As GetClientMachineLocationsResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetClientMachineLocationsResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetClientMachineLocations", ReplyAction:="*")>  _
        Function GetClientMachineLocationsAsync(ByVal request As GetClientMachineLocationsRequest) As System.Threading.Tasks.Task(Of GetClientMachineLocationsResponse)
        
        ''' <summary>
        ''' The plural DataStores is part of the Action. The reply is a single message under the
        ''' client's size quota.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetFilesDeletedFromDataStores", ReplyAction:="*")>  _
        Function GetFilesDeletedFromDataStores(ByVal request As GetFilesDeletedFromDataStoresRequest) As GetFilesDeletedFromDataStoresResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetFilesDeletedFromDataStoresResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetFilesDeletedFromDataStores", ReplyAction:="*")>  _
        Function GetFilesDeletedFromDataStoresAsync(ByVal request As GetFilesDeletedFromDataStoresRequest) As System.Threading.Tasks.Task(Of GetFilesDeletedFromDataStoresResponse)
        
        ''' <summary>
        ''' GetReportLayoutID, GetReportLayout and GetReportLayoutsFromType are three Actions. An ID
        ''' read here is only as current as the moment of the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetReportLayoutID", ReplyAction:="*")>  _
        Function GetReportLayoutID(ByVal request As GetReportLayoutIDRequest) As GetReportLayoutIDResponse
        
        ''' <summary>
        ''' Awaiting this before calling GetReportLayout is needed when the layout call uses the ID
        ''' it returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetReportLayoutID", ReplyAction:="*")>  _
        Function GetReportLayoutIDAsync(ByVal request As GetReportLayoutIDRequest) As System.Threading.Tasks.Task(Of GetReportLayoutIDResponse)
        
        ''' <summary>
        ''' SaveReportLayout and SaveReportGridLayout are distinct Actions with distinct request
        ''' types, even though both mention a report layout.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SaveReportLayout", ReplyAction:="*")>  _
        Function SaveReportLayout(ByVal request As SaveReportLayoutRequest) As SaveReportLayoutResponse
        
        ''' <summary>
        ''' The Task result type pairs with SaveReportLayoutResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SaveReportLayout", ReplyAction:="*")>  _
        Function SaveReportLayoutAsync(ByVal request As SaveReportLayoutRequest) As System.Threading.Tasks.Task(Of SaveReportLayoutResponse)
        
        ''' <summary>
        ''' A read started before SaveReportLayout's Task has completed may return the earlier
        ''' layout.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetReportLayout", ReplyAction:="*")>  _
        Function GetReportLayout(ByVal request As GetReportLayoutRequest) As GetReportLayoutResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetReportLayoutResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetReportLayout", ReplyAction:="*")>  _
        Function GetReportLayoutAsync(ByVal request As GetReportLayoutRequest) As System.Threading.Tasks.Task(Of GetReportLayoutResponse)
        
        ''' <summary>
        ''' The GridLayout save for reports is separate from the Anywhere one above, with its own
        ''' Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SaveReportGridLayout", ReplyAction:="*")>  _
        Function SaveReportGridLayout(ByVal request As SaveReportGridLayoutRequest) As SaveReportGridLayoutResponse
        
        ''' <summary>
        ''' The Task result type pairs with SaveReportGridLayoutResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SaveReportGridLayout", ReplyAction:="*")>  _
        Function SaveReportGridLayoutAsync(ByVal request As SaveReportGridLayoutRequest) As System.Threading.Tasks.Task(Of SaveReportGridLayoutResponse)
        
        ''' <summary>
        ''' Await SaveReportGridLayout first if this read must reflect it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetReportGridLayout", ReplyAction:="*")>  _
        Function GetReportGridLayout(ByVal request As GetReportGridLayoutRequest) As GetReportGridLayoutResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetReportGridLayoutResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetReportGridLayout", ReplyAction:="*")>  _
        Function GetReportGridLayoutAsync(ByVal request As GetReportGridLayoutRequest) As System.Threading.Tasks.Task(Of GetReportGridLayoutResponse)
        
        ''' <summary>
        ''' The singular GetReportSchedule and the plural GetReportSchedules further down differ
        ''' only by the final s. They are separate Actions with separate request types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetReportSchedule", ReplyAction:="*")>  _
        Function GetReportSchedule(ByVal request As GetReportScheduleRequest) As GetReportScheduleResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetReportScheduleResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetReportSchedule", ReplyAction:="*")>  _
        Function GetReportScheduleAsync(ByVal request As GetReportScheduleRequest) As System.Threading.Tasks.Task(Of GetReportScheduleResponse)
        
        ''' <summary>
        ''' UpdateReportSchedule, DeleteReportSchedule and CreateReportSchedule are three Actions.
        ''' An update started before a create's Task has completed may reach the service first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/UpdateReportSchedule", ReplyAction:="*")>  _
        Function UpdateReportSchedule(ByVal request As UpdateReportScheduleRequest) As UpdateReportScheduleResponse
        
        ''' <summary>
        ''' The Task result type pairs with UpdateReportScheduleResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/UpdateReportSchedule", ReplyAction:="*")>  _
        Function UpdateReportScheduleAsync(ByVal request As UpdateReportScheduleRequest) As System.Threading.Tasks.Task(Of UpdateReportScheduleResponse)
        
        ''' <summary>
        ''' A delete and an update for the same schedule started together may land in either order,
        ''' so await one before starting the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/DeleteReportSchedule", ReplyAction:="*")>  _
        Function DeleteReportSchedule(ByVal request As DeleteReportScheduleRequest) As DeleteReportScheduleResponse
        
        ''' <summary>
        ''' The Task result type pairs with DeleteReportScheduleResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/DeleteReportSchedule", ReplyAction:="*")>  _
        Function DeleteReportScheduleAsync(ByVal request As DeleteReportScheduleRequest) As System.Threading.Tasks.Task(Of DeleteReportScheduleResponse)
        
        ''' <summary>
        ''' A create retried after a timeout may produce two schedules unless the service rejects
        ''' the repeat.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/CreateReportSchedule", ReplyAction:="*")>  _
        Function CreateReportSchedule(ByVal request As CreateReportScheduleRequest) As CreateReportScheduleResponse
        
        ''' <summary>
        ''' The Task result type pairs with CreateReportScheduleResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/CreateReportSchedule", ReplyAction:="*")>  _
        Function CreateReportScheduleAsync(ByVal request As CreateReportScheduleRequest) As System.Threading.Tasks.Task(Of CreateReportScheduleResponse)
        
        ''' <summary>
        ''' The plural form is its own Action, not a loop over GetReportSchedule.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetReportSchedules", ReplyAction:="*")>  _
        Function GetReportSchedules(ByVal request As GetReportSchedulesRequest) As GetReportSchedulesResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetReportSchedulesResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetReportSchedules", ReplyAction:="*")>  _
        Function GetReportSchedulesAsync(ByVal request As GetReportSchedulesRequest) As System.Threading.Tasks.Task(Of GetReportSchedulesResponse)
        
        ''' <summary>
        ''' FromType is literal text in this Action. The type value travels in the request, and the
        ''' contract does not check it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetReportLayoutsFromType", ReplyAction:="*")>  _
        Function GetReportLayoutsFromType(ByVal request As GetReportLayoutsFromTypeRequest) As GetReportLayoutsFromTypeResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetReportLayoutsFromTypeResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetReportLayoutsFromType", ReplyAction:="*")>  _
        Function GetReportLayoutsFromTypeAsync(ByVal request As GetReportLayoutsFromTypeRequest) As System.Threading.Tasks.Task(Of GetReportLayoutsFromTypeResponse)
        
        ''' <summary>
        ''' A create retried after a timeout may add a second report, as with the other Create
        ''' operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/CreateNewReport", ReplyAction:="*")>  _
        Function CreateNewReport(ByVal request As CreateNewReportRequest) As CreateNewReportResponse
        
        ''' <summary>
        ''' The Task result type pairs with CreateNewReportResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/CreateNewReport", ReplyAction:="*")>  _
        Function CreateNewReportAsync(ByVal request As CreateNewReportRequest) As System.Threading.Tasks.Task(Of CreateNewReportResponse)
        
        ''' <summary>
        ''' Token information read here can change as soon as ObtainToken runs again elsewhere.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetAnywhereTokenInformation", ReplyAction:="*")>  _
        Function GetAnywhereTokenInformation(ByVal request As GetAnywhereTokenInformationRequest) As GetAnywhereTokenInformationResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetAnywhereTokenInformationResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetAnywhereTokenInformation", ReplyAction:="*")>  _
        Function GetAnywhereTokenInformationAsync(ByVal request As GetAnywhereTokenInformationRequest) As System.Threading.Tasks.Task(Of GetAnywhereTokenInformationResponse)
        
        ''' <summary>
        ''' Any Date in the request is serialised with its Kind. Local, Utc and Unspecified values
        ''' showing the same clock time can therefore reach the service as different instants.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetFailedDownloadsByDate", ReplyAction:="*")>  _
        Function GetFailedDownloadsByDate(ByVal request As GetFailedDownloadsByDateRequest) As GetFailedDownloadsByDateResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetFailedDownloadsByDateResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetFailedDownloadsByDate", ReplyAction:="*")>  _
        Function GetFailedDownloadsByDateAsync(ByVal request As GetFailedDownloadsByDateRequest) As System.Threading.Tasks.Task(Of GetFailedDownloadsByDateResponse)
        
        ''' <summary>
        ''' HistoricalDownloadsPerAnywhereID and SchemaDownloadsPerAnywhereID share a suffix but
        ''' have separate Actions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/HistoricalDownloadsPerAnywhereID", ReplyAction:="*")>  _
        Function HistoricalDownloadsPerAnywhereID(ByVal request As HistoricalDownloadsPerAnywhereIDRequest) As HistoricalDownloadsPerAnywhereIDResponse
        
        ''' <summary>
        ''' The Task result type pairs with HistoricalDownloadsPerAnywhereIDResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/HistoricalDownloadsPerAnywhereID", ReplyAction:="*")>  _
        Function HistoricalDownloadsPerAnywhereIDAsync(ByVal request As HistoricalDownloadsPerAnywhereIDRequest) As System.Threading.Tasks.Task(Of HistoricalDownloadsPerAnywhereIDResponse)
        
        ''' <summary>
        ''' GeneralRelease in this name is part of the Action. The list can change as soon as
        ''' CloneGeneralRelease or CloneRelease runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetAllVersionsOnGeneralRelease", ReplyAction:="*")>  _
        Function GetAllVersionsOnGeneralRelease(ByVal request As GetAllVersionsOnGeneralReleaseRequest) As GetAllVersionsOnGeneralReleaseResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetAllVersionsOnGeneralReleaseResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetAllVersionsOnGeneralRelease", ReplyAction:="*")>  _
        Function GetAllVersionsOnGeneralReleaseAsync(ByVal request As GetAllVersionsOnGeneralReleaseRequest) As System.Threading.Tasks.Task(Of GetAllVersionsOnGeneralReleaseResponse)
        
        ''' <summary>
        ''' CloneGeneralRelease and CloneRelease below have distinct Actions and request types. One
        ''' is not a special case of the other at this level.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/CloneGeneralRelease", ReplyAction:="*")>  _
        Function CloneGeneralRelease(ByVal request As CloneGeneralReleaseRequest) As CloneGeneralReleaseResponse
        
        ''' <summary>
        ''' A clone retried after a timeout may produce a second copy unless the service rejects the
        ''' repeat.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/CloneGeneralRelease", ReplyAction:="*")>  _
        Function CloneGeneralReleaseAsync(ByVal request As CloneGeneralReleaseRequest) As System.Threading.Tasks.Task(Of CloneGeneralReleaseResponse)
        
        ''' <summary>
        ''' CloneRelease has its own request type, and its fields are not those of
        ''' CloneGeneralRelease.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/CloneRelease", ReplyAction:="*")>  _
        Function CloneRelease(ByVal request As CloneReleaseRequest) As CloneReleaseResponse
        
        ''' <summary>
        ''' The Task result type pairs with CloneReleaseResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/CloneRelease", ReplyAction:="*")>  _
        Function CloneReleaseAsync(ByVal request As CloneReleaseRequest) As System.Threading.Tasks.Task(Of CloneReleaseResponse)
        
        ''' <summary>
        ''' SetFileExclusions and GetFileExclusions are a separate write and read. Set is not in the
        ''' write list above, but the same timeout uncertainty applies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SetFileExclusions", ReplyAction:="*")>  _
        Function SetFileExclusions(ByVal request As SetFileExclusionsRequest) As SetFileExclusionsResponse
        
        ''' <summary>
        ''' The Task result type pairs with SetFileExclusionsResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SetFileExclusions", ReplyAction:="*")>  _
        Function SetFileExclusionsAsync(ByVal request As SetFileExclusionsRequest) As System.Threading.Tasks.Task(Of SetFileExclusionsResponse)
        
        ''' <summary>
        ''' Await SetFileExclusions first if this read must reflect it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetFileExclusions", ReplyAction:="*")>  _
        Function GetFileExclusions(ByVal request As GetFileExclusionsRequest) As GetFileExclusionsResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetFileExclusionsResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetFileExclusions", ReplyAction:="*")>  _
        Function GetFileExclusionsAsync(ByVal request As GetFileExclusionsRequest) As System.Threading.Tasks.Task(Of GetFileExclusionsResponse)
        
        ''' <summary>
        ''' PutApplicationFile and PutFile are distinct Actions. Each sends its file in a single
        ''' request message that must fit both bindings' size limits.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/PutApplicationFile", ReplyAction:="*")>  _
        Function PutApplicationFile(ByVal request As PutApplicationFileRequest) As PutApplicationFileResponse
        
        ''' <summary>
        ''' A retry after a timeout sends the whole file again.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/PutApplicationFile", ReplyAction:="*")>  _
        Function PutApplicationFileAsync(ByVal request As PutApplicationFileRequest) As System.Threading.Tasks.Task(Of PutApplicationFileResponse)
        
        ''' <summary>
        ''' GetSchemaUpdateHistoryOverview, GetLatestSchema and AddSchema are three Actions, and the
        ''' contract does not order them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetSchemaUpdateHistoryOverview", ReplyAction:="*")>  _
        Function GetSchemaUpdateHistoryOverview(ByVal request As GetSchemaUpdateHistoryOverviewRequest) As GetSchemaUpdateHistoryOverviewResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetSchemaUpdateHistoryOverviewResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetSchemaUpdateHistoryOverview", ReplyAction:="*")>  _
        Function GetSchemaUpdateHistoryOverviewAsync(ByVal request As GetSchemaUpdateHistoryOverviewRequest) As System.Threading.Tasks.Task(Of GetSchemaUpdateHistoryOverviewResponse)
        
        ''' <summary>
        ''' Between this read and a later AddSchema, another client may add a schema. The contract
        ''' has no lock or version token to detect that.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetLatestSchema", ReplyAction:="*")>  _
        Function GetLatestSchema(ByVal request As GetLatestSchemaRequest) As GetLatestSchemaResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetLatestSchemaResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetLatestSchema", ReplyAction:="*")>  _
        Function GetLatestSchemaAsync(ByVal request As GetLatestSchemaRequest) As System.Threading.Tasks.Task(Of GetLatestSchemaResponse)
        
        ''' <summary>
        ''' A retry after a timeout may add the schema twice unless the service rejects the repeat.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/AddSchema", ReplyAction:="*")>  _
        Function AddSchema(ByVal request As AddSchemaRequest) As AddSchemaResponse
        
        ''' <summary>
        ''' The Task result type pairs with AddSchemaResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/AddSchema", ReplyAction:="*")>  _
        Function AddSchemaAsync(ByVal request As AddSchemaRequest) As System.Threading.Tasks.Task(Of AddSchemaResponse)
        
        ''' <summary>
        ''' This takes an ID and is separate from GetAnywhereNameAndIDs, which needs no particular
        ''' ID at the call site.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetAnywhereNameFromID", ReplyAction:="*")>  _
        Function GetAnywhereNameFromID(ByVal request As GetAnywhereNameFromIDRequest) As GetAnywhereNameFromIDResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetAnywhereNameFromIDResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetAnywhereNameFromID", ReplyAction:="*")>  _
        Function GetAnywhereNameFromIDAsync(ByVal request As GetAnywhereNameFromIDRequest) As System.Threading.Tasks.Task(Of GetAnywhereNameFromIDResponse)
        
        ''' <summary>
        ''' Extended in this name is part of the Action. It is not GetAnywhereOverview with an extra
        ''' flag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetExtendedAnywhereDetails", ReplyAction:="*")>  _
        Function GetExtendedAnywhereDetails(ByVal request As GetExtendedAnywhereDetailsRequest) As GetExtendedAnywhereDetailsResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetExtendedAnywhereDetailsResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetExtendedAnywhereDetails", ReplyAction:="*")>  _
        Function GetExtendedAnywhereDetailsAsync(ByVal request As GetExtendedAnywhereDetailsRequest) As System.Threading.Tasks.Task(Of GetExtendedAnywhereDetailsResponse)
        
        ''' <summary>
        ''' The schema downloads counted here are a different operation from
        ''' HistoricalDownloadsPerAnywhereID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SchemaDownloadsPerAnywhereID", ReplyAction:="*")>  _
        Function SchemaDownloadsPerAnywhereID(ByVal request As SchemaDownloadsPerAnywhereIDRequest) As SchemaDownloadsPerAnywhereIDResponse
        
        ''' <summary>
        ''' The Task result type pairs with SchemaDownloadsPerAnywhereIDResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SchemaDownloadsPerAnywhereID", ReplyAction:="*")>  _
        Function SchemaDownloadsPerAnywhereIDAsync(ByVal request As SchemaDownloadsPerAnywhereIDRequest) As System.Threading.Tasks.Task(Of SchemaDownloadsPerAnywhereIDResponse)
        
        ''' <summary>
        ''' The plural Schedules is part of the Action. Several schedules still go in a single
        ''' request message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/UpdateReleaseSchedules", ReplyAction:="*")>  _
        Function UpdateReleaseSchedules(ByVal request As UpdateReleaseSchedulesRequest) As UpdateReleaseSchedulesResponse
        
        ''' <summary>
        ''' The Task result type pairs with UpdateReleaseSchedulesResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/UpdateReleaseSchedules", ReplyAction:="*")>  _
        Function UpdateReleaseSchedulesAsync(ByVal request As UpdateReleaseSchedulesRequest) As System.Threading.Tasks.Task(Of UpdateReleaseSchedulesResponse)
        
        ''' <summary>
        ''' Checker in this name is only Action text. Its answer is valid only at the time of the
        ''' call, so repeated checks are repeated round trips.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/ReleaseScheduleReloadChecker", ReplyAction:="*")>  _
        Function ReleaseScheduleReloadChecker(ByVal request As ReleaseScheduleReloadCheckerRequest) As ReleaseScheduleReloadCheckerResponse
        
        ''' <summary>
        ''' Polling this through the Task form in a timer can start a new call before the last one
        ''' has completed. Await each call before starting the next.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/ReleaseScheduleReloadChecker", ReplyAction:="*")>  _
        Function ReleaseScheduleReloadCheckerAsync(ByVal request As ReleaseScheduleReloadCheckerRequest) As System.Threading.Tasks.Task(Of ReleaseScheduleReloadCheckerResponse)
        
        ''' <summary>
        ''' GetReleaseScheduleDetailsForReleasePhase and GetReleaseScheduleDetails below are
        ''' separate operations with separate request types. Changing which one a screen calls
        ''' changes which service operation runs, not just a filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetReleaseScheduleDetailsForReleasePhase", ReplyAction:="*")>  _
        Function GetReleaseScheduleDetailsForReleasePhase(ByVal request As GetReleaseScheduleDetailsForReleasePhaseRequest) As GetReleaseScheduleDetailsForReleasePhaseResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetReleaseScheduleDetailsForReleasePhaseResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetReleaseScheduleDetailsForReleasePhase", ReplyAction:="*")>  _
        Function GetReleaseScheduleDetailsForReleasePhaseAsync(ByVal request As GetReleaseScheduleDetailsForReleasePhaseRequest) As System.Threading.Tasks.Task(Of GetReleaseScheduleDetailsForReleasePhaseResponse)
        
        ''' <summary>
        ''' This is the form without a phase in its name. Its request type is different, so a phase
        ''' cannot simply be passed to it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetReleaseScheduleDetails", ReplyAction:="*")>  _
        Function GetReleaseScheduleDetails(ByVal request As GetReleaseScheduleDetailsRequest) As GetReleaseScheduleDetailsResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetReleaseScheduleDetailsResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetReleaseScheduleDetails", ReplyAction:="*")>  _
        Function GetReleaseScheduleDetailsAsync(ByVal request As GetReleaseScheduleDetailsRequest) As System.Threading.Tasks.Task(Of GetReleaseScheduleDetailsResponse)
        
        ''' <summary>
        ''' ForAnywhereID is a fixed part of the Action. The ID is carried in the request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetReleaseScheduleForAnywhereID", ReplyAction:="*")>  _
        Function GetReleaseScheduleForAnywhereID(ByVal request As GetReleaseScheduleForAnywhereIDRequest) As GetReleaseScheduleForAnywhereIDResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetReleaseScheduleForAnywhereIDResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetReleaseScheduleForAnywhereID", ReplyAction:="*")>  _
        Function GetReleaseScheduleForAnywhereIDAsync(ByVal request As GetReleaseScheduleForAnywhereIDRequest) As System.Threading.Tasks.Task(Of GetReleaseScheduleForAnywhereIDResponse)
        
        ''' <summary>
        ''' VersionUpdateHistory has no Get prefix but is an ordinary request-reply Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/VersionUpdateHistory", ReplyAction:="*")>  _
        Function VersionUpdateHistory(ByVal request As VersionUpdateHistoryRequest) As VersionUpdateHistoryResponse
        
        ''' <summary>
        ''' The Task result type pairs with VersionUpdateHistoryResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/VersionUpdateHistory", ReplyAction:="*")>  _
        Function VersionUpdateHistoryAsync(ByVal request As VersionUpdateHistoryRequest) As System.Threading.Tasks.Task(Of VersionUpdateHistoryResponse)
        
        ''' <summary>
        ''' ForVersion is part of this Action. The version value travels in the request, and the
        ''' contract does not check it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/FileDownloadsForVersion", ReplyAction:="*")>  _
        Function FileDownloadsForVersion(ByVal request As FileDownloadsForVersionRequest) As FileDownloadsForVersionResponse
        
        ''' <summary>
        ''' The Task result type pairs with FileDownloadsForVersionResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/FileDownloadsForVersion", ReplyAction:="*")>  _
        Function FileDownloadsForVersionAsync(ByVal request As FileDownloadsForVersionRequest) As System.Threading.Tasks.Task(Of FileDownloadsForVersionResponse)
        
        ''' <summary>
        ''' Await this update before calling either GetExtendedVersionInformation form if the read
        ''' must reflect it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/UpdateExtendedVersionInformation", ReplyAction:="*")>  _
        Function UpdateExtendedVersionInformation(ByVal request As UpdateExtendedVersionInformationRequest) As UpdateExtendedVersionInformationResponse
        
        ''' <summary>
        ''' The Task result type pairs with UpdateExtendedVersionInformationResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/UpdateExtendedVersionInformation", ReplyAction:="*")>  _
        Function UpdateExtendedVersionInformationAsync(ByVal request As UpdateExtendedVersionInformationRequest) As System.Threading.Tasks.Task(Of UpdateExtendedVersionInformationResponse)
        
        ''' <summary>
        ''' GetExtendedVersionInformationByVersionString and GetExtendedVersionInformation below are
        ''' distinct operations. VB could tell them apart by their request types alone, but WCF
        ''' tells them apart only by Action, so each must keep its own.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetExtendedVersionInformationByVersionString", ReplyAction:="*")>  _
        Function GetExtendedVersionInformationByVersionString(ByVal request As GetExtendedVersionInformationByVersionStringRequest) As GetExtendedVersionInformationByVersionStringResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetExtendedVersionInformationByVersionStringResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetExtendedVersionInformationByVersionString", ReplyAction:="*")>  _
        Function GetExtendedVersionInformationByVersionStringAsync(ByVal request As GetExtendedVersionInformationByVersionStringRequest) As System.Threading.Tasks.Task(Of GetExtendedVersionInformationByVersionStringResponse)
        
        ''' <summary>
        ''' This is the form without ByVersionString. Its request type differs, so a version string
        ''' cannot simply be handed to it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetExtendedVersionInformation", ReplyAction:="*")>  _
        Function GetExtendedVersionInformation(ByVal request As GetExtendedVersionInformationRequest) As GetExtendedVersionInformationResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetExtendedVersionInformationResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetExtendedVersionInformation", ReplyAction:="*")>  _
        Function GetExtendedVersionInformationAsync(ByVal request As GetExtendedVersionInformationRequest) As System.Threading.Tasks.Task(Of GetExtendedVersionInformationResponse)
        
        ''' <summary>
        ''' AddNewNotes retried after a timeout may add the notes twice.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/AddNewNotes", ReplyAction:="*")>  _
        Function AddNewNotes(ByVal request As AddNewNotesRequest) As AddNewNotesResponse
        
        ''' <summary>
        ''' The Task result type pairs with AddNewNotesResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/AddNewNotes", ReplyAction:="*")>  _
        Function AddNewNotesAsync(ByVal request As AddNewNotesRequest) As System.Threading.Tasks.Task(Of AddNewNotesResponse)
        
        ''' <summary>
        ''' GetVersionInfo and the GetExtendedVersionInformation pair are separate Actions. Info and
        ''' Information are both literal text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetVersionInfo", ReplyAction:="*")>  _
        Function GetVersionInfo(ByVal request As GetVersionInfoRequest) As GetVersionInfoResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetVersionInfoResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetVersionInfo", ReplyAction:="*")>  _
        Function GetVersionInfoAsync(ByVal request As GetVersionInfoRequest) As System.Threading.Tasks.Task(Of GetVersionInfoResponse)
        
        ''' <summary>
        ''' GetActiveVersionsCalendarEntries and GetUpdaterCalendarData are separate Actions.
        ''' Calendar in both names does not make them the same operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetActiveVersionsCalendarEntries", ReplyAction:="*")>  _
        Function GetActiveVersionsCalendarEntries(ByVal request As GetActiveVersionsCalendarEntriesRequest) As GetActiveVersionsCalendarEntriesResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetActiveVersionsCalendarEntriesResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetActiveVersionsCalendarEntries", ReplyAction:="*")>  _
        Function GetActiveVersionsCalendarEntriesAsync(ByVal request As GetActiveVersionsCalendarEntriesRequest) As System.Threading.Tasks.Task(Of GetActiveVersionsCalendarEntriesResponse)
        
        ''' <summary>
        ''' This is separate from GetActiveVersionsCalendarEntries. It has its own request and
        ''' response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetActiveVersions", ReplyAction:="*")>  _
        Function GetActiveVersions(ByVal request As GetActiveVersionsRequest) As GetActiveVersionsResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetActiveVersionsResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetActiveVersions", ReplyAction:="*")>  _
        Function GetActiveVersionsAsync(ByVal request As GetActiveVersionsRequest) As System.Threading.Tasks.Task(Of GetActiveVersionsResponse)
        
        ''' <summary>
        ''' A create retried after a timeout may add a second version unless the service rejects the
        ''' repeat.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/CreateNewVersion", ReplyAction:="*")>  _
        Function CreateNewVersion(ByVal request As CreateNewVersionRequest) As CreateNewVersionResponse
        
        ''' <summary>
        ''' The Task result type pairs with CreateNewVersionResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/CreateNewVersion", ReplyAction:="*")>  _
        Function CreateNewVersionAsync(ByVal request As CreateNewVersionRequest) As System.Threading.Tasks.Task(Of CreateNewVersionResponse)
        
        ''' <summary>
        ''' Once this request is sent, there is no undo operation in this contract. A timeout leaves
        ''' it unknown whether the delete happened.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/DeleteActiveUpdate", ReplyAction:="*")>  _
        Function DeleteActiveUpdate(ByVal request As DeleteActiveUpdateRequest) As DeleteActiveUpdateResponse
        
        ''' <summary>
        ''' Dropping this Task does not stop the delete once it has been sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/DeleteActiveUpdate", ReplyAction:="*")>  _
        Function DeleteActiveUpdateAsync(ByVal request As DeleteActiveUpdateRequest) As System.Threading.Tasks.Task(Of DeleteActiveUpdateResponse)
        
        ''' <summary>
        ''' Advanced and Basic are literal parts of the two ForDropDown Actions. Each reaches its
        ''' own service operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetAdvancedSchemaDetailsForDropDown", ReplyAction:="*")>  _
        Function GetAdvancedSchemaDetailsForDropDown(ByVal request As GetAdvancedSchemaDetailsForDropDownRequest) As GetAdvancedSchemaDetailsForDropDownResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetAdvancedSchemaDetailsForDropDownResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetAdvancedSchemaDetailsForDropDown", ReplyAction:="*")>  _
        Function GetAdvancedSchemaDetailsForDropDownAsync(ByVal request As GetAdvancedSchemaDetailsForDropDownRequest) As System.Threading.Tasks.Task(Of GetAdvancedSchemaDetailsForDropDownResponse)
        
        ''' <summary>
        ''' ForDropDown is only Action text. Nothing here binds the result to a control.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetBasicSchemaDetailsForDropDown", ReplyAction:="*")>  _
        Function GetBasicSchemaDetailsForDropDown(ByVal request As GetBasicSchemaDetailsForDropDownRequest) As GetBasicSchemaDetailsForDropDownResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetBasicSchemaDetailsForDropDownResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetBasicSchemaDetailsForDropDown", ReplyAction:="*")>  _
        Function GetBasicSchemaDetailsForDropDownAsync(ByVal request As GetBasicSchemaDetailsForDropDownRequest) As System.Threading.Tasks.Task(Of GetBasicSchemaDetailsForDropDownResponse)
        
        ''' <summary>
        ''' This is the update without Database or Troubleshooter in its name. Await it before
        ''' GetAllSettings if the read must reflect it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/UpdateSettings", ReplyAction:="*")>  _
        Function UpdateSettings(ByVal request As UpdateSettingsRequest) As UpdateSettingsResponse
        
        ''' <summary>
        ''' The Task result type pairs with UpdateSettingsResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/UpdateSettings", ReplyAction:="*")>  _
        Function UpdateSettingsAsync(ByVal request As UpdateSettingsRequest) As System.Threading.Tasks.Task(Of UpdateSettingsResponse)
        
        ''' <summary>
        ''' All in this name is only Action text. The contract does not show which settings the
        ''' reply includes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetAllSettings", ReplyAction:="*")>  _
        Function GetAllSettings(ByVal request As GetAllSettingsRequest) As GetAllSettingsResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetAllSettingsResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetAllSettings", ReplyAction:="*")>  _
        Function GetAllSettingsAsync(ByVal request As GetAllSettingsRequest) As System.Threading.Tasks.Task(Of GetAllSettingsResponse)
        
        ''' <summary>
        ''' The custom file travels in one request message, so it must fit both bindings' size
        ''' limits.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/AddNewCustomFile", ReplyAction:="*")>  _
        Function AddNewCustomFile(ByVal request As AddNewCustomFileRequest) As AddNewCustomFileResponse
        
        ''' <summary>
        ''' The Task result type pairs with AddNewCustomFileResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/AddNewCustomFile", ReplyAction:="*")>  _
        Function AddNewCustomFileAsync(ByVal request As AddNewCustomFileRequest) As System.Threading.Tasks.Task(Of AddNewCustomFileResponse)
        
        ''' <summary>
        ''' A listing read before AddNewCustomFile's Task has completed may not include the new
        ''' file.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetCustomFileListing", ReplyAction:="*")>  _
        Function GetCustomFileListing(ByVal request As GetCustomFileListingRequest) As GetCustomFileListingResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetCustomFileListingResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetCustomFileListing", ReplyAction:="*")>  _
        Function GetCustomFileListingAsync(ByVal request As GetCustomFileListingRequest) As System.Threading.Tasks.Task(Of GetCustomFileListingResponse)
        
        ''' <summary>
        ''' This is a fifth GetInitial operation, separate from the four near the top. Licence is
        ''' spelled with a c in its Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetInitialLicenceInformation", ReplyAction:="*")>  _
        Function GetInitialLicenceInformation(ByVal request As GetInitialLicenceInformationRequest) As GetInitialLicenceInformationResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetInitialLicenceInformationResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetInitialLicenceInformation", ReplyAction:="*")>  _
        Function GetInitialLicenceInformationAsync(ByVal request As GetInitialLicenceInformationRequest) As System.Threading.Tasks.Task(Of GetInitialLicenceInformationResponse)
        
        ''' <summary>
        ''' The lowercase first letter is part of both the method name and the Action. VB ignores
        ''' identifier case, so callers may write the name either way. The Action string, however,
        ''' is compared exactly and must keep the lowercase letter the service expects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/getKeyHolderEncryptionKey", ReplyAction:="*")>  _
        Function getKeyHolderEncryptionKey(ByVal request As getKeyHolderEncryptionKeyRequest) As getKeyHolderEncryptionKeyResponse
        
        ''' <summary>
        ''' The Async suffix is added to the name exactly as cased above, and the Action must stay
        ''' identical to it. Capitalising the Action on one member only breaks both the dispatch and
        ''' the pairing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/getKeyHolderEncryptionKey", ReplyAction:="*")>  _
        Function getKeyHolderEncryptionKeyAsync(ByVal request As getKeyHolderEncryptionKeyRequest) As System.Threading.Tasks.Task(Of getKeyHolderEncryptionKeyResponse)
        
        ''' <summary>
        ''' A suggested name is only the reply to this call. Nothing in the contract reserves it, so
        ''' it may already be taken when AddNewComputerSetup or EditComputer uses it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SuggestNewComputerName", ReplyAction:="*")>  _
        Function SuggestNewComputerName(ByVal request As SuggestNewComputerNameRequest) As SuggestNewComputerNameResponse
        
        ''' <summary>
        ''' The Task result type pairs with SuggestNewComputerNameResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/SuggestNewComputerName", ReplyAction:="*")>  _
        Function SuggestNewComputerNameAsync(ByVal request As SuggestNewComputerNameRequest) As System.Threading.Tasks.Task(Of SuggestNewComputerNameResponse)
        
        ''' <summary>
        ''' MIS is literal text in this Action and is kept exactly as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetMISUsageDashboard", ReplyAction:="*")>  _
        Function GetMISUsageDashboard(ByVal request As GetMISUsageDashboardRequest) As GetMISUsageDashboardResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetMISUsageDashboardResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetMISUsageDashboard", ReplyAction:="*")>  _
        Function GetMISUsageDashboardAsync(ByVal request As GetMISUsageDashboardRequest) As System.Threading.Tasks.Task(Of GetMISUsageDashboardResponse)
        
        ''' <summary>
        ''' GetExtendedTokensLastObtained and NorleTraTokensLastAccessedCounts are separate Actions.
        ''' Obtained and Accessed select different service operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetExtendedTokensLastObtained", ReplyAction:="*")>  _
        Function GetExtendedTokensLastObtained(ByVal request As GetExtendedTokensLastObtainedRequest) As GetExtendedTokensLastObtainedResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetExtendedTokensLastObtainedResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetExtendedTokensLastObtained", ReplyAction:="*")>  _
        Function GetExtendedTokensLastObtainedAsync(ByVal request As GetExtendedTokensLastObtainedRequest) As System.Threading.Tasks.Task(Of GetExtendedTokensLastObtainedResponse)
        
        ''' <summary>
        ''' Counts in this name is only Action text. The numbers in the reply are valid only at the
        ''' time of the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/NorleTraTokensLastAccessedCounts", ReplyAction:="*")>  _
        Function NorleTraTokensLastAccessedCounts(ByVal request As NorleTraTokensLastAccessedCountsRequest) As NorleTraTokensLastAccessedCountsResponse
        
        ''' <summary>
        ''' The Task result type pairs with NorleTraTokensLastAccessedCountsResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/NorleTraTokensLastAccessedCounts", ReplyAction:="*")>  _
        Function NorleTraTokensLastAccessedCountsAsync(ByVal request As NorleTraTokensLastAccessedCountsRequest) As System.Threading.Tasks.Task(Of NorleTraTokensLastAccessedCountsResponse)
        
        ''' <summary>
        ''' MachineTypeCounts and NorleTraVersionCounts are separate Actions. Counts taken by two
        ''' calls may come from different moments on the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/MachineTypeCounts", ReplyAction:="*")>  _
        Function MachineTypeCounts(ByVal request As MachineTypeCountsRequest) As MachineTypeCountsResponse
        
        ''' <summary>
        ''' Started together with Task.WhenAll, the count calls overlap, and their results still
        ''' reflect slightly different moments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/MachineTypeCounts", ReplyAction:="*")>  _
        Function MachineTypeCountsAsync(ByVal request As MachineTypeCountsRequest) As System.Threading.Tasks.Task(Of MachineTypeCountsResponse)
        
        ''' <summary>
        ''' The Task result type pairs with NorleTraVersionCountsResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/NorleTraVersionCounts", ReplyAction:="*")>  _
        Function NorleTraVersionCounts(ByVal request As NorleTraVersionCountsRequest) As NorleTraVersionCountsResponse
        
        ''' <summary>
        ''' The Task result type pairs with NorleTraVersionCountsResponse as well, as the pairing
        ''' rule requires.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/NorleTraVersionCounts", ReplyAction:="*")>  _
        Function NorleTraVersionCountsAsync(ByVal request As NorleTraVersionCountsRequest) As System.Threading.Tasks.Task(Of NorleTraVersionCountsResponse)
        
        ''' <summary>
        ''' Calendar data read here is a snapshot, and nothing in the contract pushes later changes
        ''' to the client.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetUpdaterCalendarData", ReplyAction:="*")>  _
        Function GetUpdaterCalendarData(ByVal request As GetUpdaterCalendarDataRequest) As GetUpdaterCalendarDataResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetUpdaterCalendarDataResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetUpdaterCalendarData", ReplyAction:="*")>  _
        Function GetUpdaterCalendarDataAsync(ByVal request As GetUpdaterCalendarDataRequest) As System.Threading.Tasks.Task(Of GetUpdaterCalendarDataResponse)
        
        ''' <summary>
        ''' Another split Action literal. GetDefaultSystemSettingFileAssociation below is a
        ''' different operation, not an overload: WCF dispatches on the Action, so each of the two
        ''' keeps its own and neither may be pointed at the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetDefaultSystemSettingFileAssociationByAnywhereID"& _ 
            "", ReplyAction:="*")>  _
        Function GetDefaultSystemSettingFileAssociationByAnywhereID(ByVal request As GetDefaultSystemSettingFileAssociationByAnywhereIDRequest) As GetDefaultSystemSettingFileAssociationByAnywhereIDResponse
        
        ''' <summary>
        ''' This repeats the split Action of the blocking form above. Both pieces must stay
        ''' identical across the two members, or the pairing breaks.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetDefaultSystemSettingFileAssociationByAnywhereID"& _ 
            "", ReplyAction:="*")>  _
        Function GetDefaultSystemSettingFileAssociationByAnywhereIDAsync(ByVal request As GetDefaultSystemSettingFileAssociationByAnywhereIDRequest) As System.Threading.Tasks.Task(Of GetDefaultSystemSettingFileAssociationByAnywhereIDResponse)
        
        ''' <summary>
        ''' This is the operation without the ByAnywhereID suffix. It is a separate service
        ''' operation from the split-Action pair above, and its Action must stay distinct from
        ''' theirs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetDefaultSystemSettingFileAssociation", ReplyAction:="*")>  _
        Function GetDefaultSystemSettingFileAssociation(ByVal request As GetDefaultSystemSettingFileAssociationRequest) As GetDefaultSystemSettingFileAssociationResponse
        
        ''' <summary>
        ''' The Task result type pairs with GetDefaultSystemSettingFileAssociationResponse and must
        ''' stay distinct from the ByAnywhereID pair's response type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://updater.example/GetDefaultSystemSettingFileAssociation", ReplyAction:="*")>  _
        Function GetDefaultSystemSettingFileAssociationAsync(ByVal request As GetDefaultSystemSettingFileAssociationRequest) As System.Threading.Tasks.Task(Of GetDefaultSystemSettingFileAssociationResponse)
        
    End Interface
    
End Namespace
