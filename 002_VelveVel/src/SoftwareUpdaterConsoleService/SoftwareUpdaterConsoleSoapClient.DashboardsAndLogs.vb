' Client proxy for the SoftwareUpdaterConsoleSoap service contract, covering automatic-update
' status, database size, grid layouts, troubleshooter settings, licence dashboard, conversions,
' logs and event invites. Each operation is reachable two ways. A request-wrapper method
' implements the interface member and hands the envelope straight to the channel that ClientBase
' supplies. A convenience overload takes plain arguments, builds a new request, fills its Body,
' then calls back through the interface so the wrapper method does the send. Synchronous
' convenience overloads unwrap the result property of the response Body, while asynchronous ones
' return the task of the whole response wrapper. The shared state these methods rely on is the
' inherited channel, so every call depends on how the client's endpoint is configured and on its
' lifecycle.
Option Strict On
Option Explicit On

Imports System

Namespace SoftwareUpdaterConsoleService
    
    Partial Public Class SoftwareUpdaterConsoleSoapClient
        Inherits System.ServiceModel.ClientBase(Of VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap)
        Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap
        
        ''' <summary>
        ''' Implements the contract member GetAutomaticUpdatesDisabledResult under a longer public
        ''' name. The Implements clause binds it, not the name, so code holding the class type
        ''' reaches it only by this long name or after casting to SoftwareUpdaterConsoleSoap. The
        ''' Advanced editor-browsable state hides it from IntelliSense under default settings,
        ''' steering callers to the token overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetAutomaticUpdatesDisabledResult(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetAutomaticUpdatesDisabledResultRequest) As VelveVel.SoftwareUpdaterConsoleService.GetAutomaticUpdatesDisabledResultResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetAutomaticUpdatesDisabledResult
            ' MyBase.Channel is the proxy that ClientBase creates for the configured endpoint, and
            ' the request wrapper passes through untouched. A service fault or transport failure
            ' surfaces here as an exception from the WCF runtime rather than as a returned value.
            Return MyBase.Channel.GetAutomaticUpdatesDisabledResult(request)
        End Function
        
        ''' <summary>
        ''' Convenience form for a token-only operation that returns the unwrapped
        ''' AutomaticUpdatesDisabledResult, so callers never handle the request or response
        ''' envelopes.
        ''' </summary>
        Public Function GetAutomaticUpdatesDisabledResult(ByVal Token As TokenStructure) As AutomaticUpdatesDisabledResult
            ' A fresh request is built on every call, so no envelope is shared between calls or
            ' threads using the same client.
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetAutomaticUpdatesDisabledResultRequest = New VelveVel.SoftwareUpdaterConsoleService.GetAutomaticUpdatesDisabledResultRequest()
            ' The Body has to exist before the token is set on it; without this step the next line
            ' would throw NullReferenceException.
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetAutomaticUpdatesDisabledResultRequestBody()
            inValue.Body.Token = Token
            ' Casting Me to the interface dispatches to whichever method implements
            ' GetAutomaticUpdatesDisabledResult, here the long-named wrapper above. Called on the
            ' class type, this name only offers the token overload, so passing a request without
            ' the cast would not compile.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetAutomaticUpdatesDisabledResultResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetAutomaticUpdatesDisabledResult(inValue)
            ' The answer is read from the response Body. A response arriving without a Body makes
            ' this line throw NullReferenceException rather than return Nothing.
            Return retVal.Body.GetAutomaticUpdatesDisabledResultResult
        End Function
        
        ''' <summary>
        ''' Async counterpart of the wrapper above, also bound by its Implements clause under a
        ''' prefixed name. It returns the channel's task without awaiting it, so no continuation
        ''' runs inside this class.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetAutomaticUpdatesDisabledResultAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetAutomaticUpdatesDisabledResultRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetAutomaticUpdatesDisabledResultResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetAutomaticUpdatesDisabledResultAsync
            Return MyBase.Channel.GetAutomaticUpdatesDisabledResultAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous overload, this returns a Task of the whole response wrapper.
        ''' After awaiting, callers read Body.GetAutomaticUpdatesDisabledResultResult themselves.
        ''' </summary>
        Public Function GetAutomaticUpdatesDisabledResultAsync(ByVal Token As TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetAutomaticUpdatesDisabledResultResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetAutomaticUpdatesDisabledResultRequest = New VelveVel.SoftwareUpdaterConsoleService.GetAutomaticUpdatesDisabledResultRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetAutomaticUpdatesDisabledResultRequestBody()
            inValue.Body.Token = Token
            ' Dispatch goes through the interface just as in the synchronous path, so both forms
            ' send identical envelopes and differ only in how the response is delivered.
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetAutomaticUpdatesDisabledResultAsync(inValue)
        End Function
        
        ''' <summary>
        ''' GetDatabaseSizeReport follows the same binding as the automatic-updates pair. The
        ''' contract member is implemented under the prefixed public name, and the interface cast in
        ''' the token overload below lands on it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetDatabaseSizeReport(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseSizeReportRequest) As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseSizeReportResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetDatabaseSizeReport
            ' Forwards the request unchanged, so whatever Token the caller placed in the Body is
            ' what the service receives.
            Return MyBase.Channel.GetDatabaseSizeReport(request)
        End Function
        
        ''' <summary>
        ''' Token-only operation whose synchronous overload returns GetDatabaseSizeReportResult,
        ''' taken from the response Body property of the same name.
        ''' </summary>
        Public Function GetDatabaseSizeReport(ByVal Token As TokenStructure) As GetDatabaseSizeReportResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseSizeReportRequest = New VelveVel.SoftwareUpdaterConsoleService.GetDatabaseSizeReportRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetDatabaseSizeReportRequestBody()
            inValue.Body.Token = Token
            ' The interface cast is what lets this line reach the prefixed implementation; the
            ' class type exposes no GetDatabaseSizeReport that accepts a request.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseSizeReportResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetDatabaseSizeReport(inValue)
            Return retVal.Body.GetDatabaseSizeReportResult
        End Function
        
        ''' <summary>
        ''' Prefixed async wrapper for the database size report. The task comes straight from the
        ''' channel, so cancellation, timeout and fault behaviour are those of the channel binding.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetDatabaseSizeReportAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseSizeReportRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetDatabaseSizeReportResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetDatabaseSizeReportAsync
            Return MyBase.Channel.GetDatabaseSizeReportAsync(request)
        End Function
        
        Public Function GetDatabaseSizeReportAsync(ByVal Token As TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetDatabaseSizeReportResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseSizeReportRequest = New VelveVel.SoftwareUpdaterConsoleService.GetDatabaseSizeReportRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetDatabaseSizeReportRequestBody()
            inValue.Body.Token = Token
            ' No await or ConfigureAwait is applied here, so the caller chooses the context in
            ' which the continuation resumes.
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetDatabaseSizeReportAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Here the implementing method keeps the contract name SaveNorleTraAnywhereGridLayout. It
        ''' coexists with the convenience overload below because their parameter lists differ: one
        ''' request versus a token plus a layout. Throughout this class, operations whose
        ''' convenience overload takes only a token use a prefixed implementation name, while those
        ''' taking further arguments keep the contract name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveNorleTraAnywhereGridLayout(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SaveNorleTraAnywhereGridLayoutRequest) As VelveVel.SoftwareUpdaterConsoleService.SaveNorleTraAnywhereGridLayoutResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SaveNorleTraAnywhereGridLayout
            ' Because this wrapper is public under the contract name, callers holding a prebuilt
            ' request can call it directly on the class without any cast.
            Return MyBase.Channel.SaveNorleTraAnywhereGridLayout(request)
        End Function
        
        ''' <summary>
        ''' Sends the layout as a byte array alongside the token and returns SaveGridLayoutResult
        ''' from the response Body. Neither argument is checked here, so Nothing or an empty array
        ''' is passed to the service as given.
        ''' </summary>
        Public Function SaveNorleTraAnywhereGridLayout(ByVal Token As TokenStructure, ByVal Layout() As Byte) As SaveGridLayoutResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SaveNorleTraAnywhereGridLayoutRequest = New VelveVel.SoftwareUpdaterConsoleService.SaveNorleTraAnywhereGridLayoutRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SaveNorleTraAnywhereGridLayoutRequestBody()
            inValue.Body.Token = Token
            ' Token and Layout are the two Body members this operation fills. Their order of
            ' assignment is irrelevant because nothing is sent until the interface call on the
            ' next line.
            inValue.Body.Layout = Layout
            ' With the class-typed Me, SaveNorleTraAnywhereGridLayout(inValue) would resolve to
            ' the request overload anyway, since it shares the name. The cast keeps this method
            ' uniform with the operations whose implementation is prefixed.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.SaveNorleTraAnywhereGridLayoutResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SaveNorleTraAnywhereGridLayout(inValue)
            Return retVal.Body.SaveNorleTraAnywhereGridLayoutResult
        End Function
        
        ''' <summary>
        ''' Public async wrapper under the contract name. It is distinguished from the two-argument
        ''' overload below purely by parameter list, so a caller passing a request gets this one.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveNorleTraAnywhereGridLayoutAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SaveNorleTraAnywhereGridLayoutRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SaveNorleTraAnywhereGridLayoutResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SaveNorleTraAnywhereGridLayoutAsync
            Return MyBase.Channel.SaveNorleTraAnywhereGridLayoutAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the task of the response wrapper. The save outcome is at
        ''' Body.SaveNorleTraAnywhereGridLayoutResult after awaiting.
        ''' </summary>
        Public Function SaveNorleTraAnywhereGridLayoutAsync(ByVal Token As TokenStructure, ByVal Layout() As Byte) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SaveNorleTraAnywhereGridLayoutResponse)
            ' Request construction mirrors the synchronous overload step for step; only the final
            ' call differs, handing back the task instead of unwrapping a result.
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SaveNorleTraAnywhereGridLayoutRequest = New VelveVel.SoftwareUpdaterConsoleService.SaveNorleTraAnywhereGridLayoutRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SaveNorleTraAnywhereGridLayoutRequestBody()
            inValue.Body.Token = Token
            ' The layout bytes go into the Body here just as in the synchronous form, so both
            ' paths submit the same content for the same arguments.
            inValue.Body.Layout = Layout
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SaveNorleTraAnywhereGridLayoutAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed wrapper for GetNorleTraAnywhereGridLayout; the convenience overload takes only
        ''' a token, so the implementation does not share its name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetNorleTraAnywhereGridLayout(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetNorleTraAnywhereGridLayoutRequest) As VelveVel.SoftwareUpdaterConsoleService.GetNorleTraAnywhereGridLayoutResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetNorleTraAnywhereGridLayout
            Return MyBase.Channel.GetNorleTraAnywhereGridLayout(request)
        End Function
        
        ''' <summary>
        ''' Sends only the token and returns GetGridLayoutResult from the response Body. It takes no
        ''' layout argument, unlike SaveNorleTraAnywhereGridLayout, which also sends the bytes.
        ''' </summary>
        Public Function GetNorleTraAnywhereGridLayout(ByVal Token As TokenStructure) As GetGridLayoutResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetNorleTraAnywhereGridLayoutRequest = New VelveVel.SoftwareUpdaterConsoleService.GetNorleTraAnywhereGridLayoutRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetNorleTraAnywhereGridLayoutRequestBody()
            inValue.Body.Token = Token
            ' Routed through the interface to the prefixed method above, which in turn forwards to
            ' the channel, giving two hops before the network call.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetNorleTraAnywhereGridLayoutResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetNorleTraAnywhereGridLayout(inValue)
            Return retVal.Body.GetNorleTraAnywhereGridLayoutResult
        End Function
        
        ''' <summary>
        ''' Prefixed async wrapper for reading the grid layout; like the others, it performs no work
        ''' beyond handing the request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetNorleTraAnywhereGridLayoutAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetNorleTraAnywhereGridLayoutRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetNorleTraAnywhereGridLayoutResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetNorleTraAnywhereGridLayoutAsync
            Return MyBase.Channel.GetNorleTraAnywhereGridLayoutAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the task of the response wrapper. The layout result is at
        ''' Body.GetNorleTraAnywhereGridLayoutResult after awaiting.
        ''' </summary>
        Public Function GetNorleTraAnywhereGridLayoutAsync(ByVal Token As TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetNorleTraAnywhereGridLayoutResponse)
            ' Builds the same token-only request as the synchronous overload. The difference is in
            ' the return: the response wrapper task described in the summary above.
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetNorleTraAnywhereGridLayoutRequest = New VelveVel.SoftwareUpdaterConsoleService.GetNorleTraAnywhereGridLayoutRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetNorleTraAnywhereGridLayoutRequestBody()
            inValue.Body.Token = Token
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetNorleTraAnywhereGridLayoutAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The contract name is kept here because the convenience overload takes two arguments.
        ''' Overload resolution picks this method only when the single argument is a
        ''' GetSettingsFromV4TroubleshooterRequest.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSettingsFromV4Troubleshooter(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetSettingsFromV4TroubleshooterRequest) As VelveVel.SoftwareUpdaterConsoleService.GetSettingsFromV4TroubleshooterResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetSettingsFromV4Troubleshooter
            Return MyBase.Channel.GetSettingsFromV4Troubleshooter(request)
        End Function
        
        ''' <summary>
        ''' For example, GetSettingsFromV4Troubleshooter(token, 15) builds a request whose Body
        ''' carries that token and AnywhereID 15, sends it through the wrapper above, and returns
        ''' Body.GetSettingsFromV4TroubleshooterResult typed as
        ''' GetSettingFromTroubleshooterInputResult.
        ''' </summary>
        Public Function GetSettingsFromV4Troubleshooter(ByVal Token As TokenStructure, ByVal AnywhereID As Integer) As GetSettingFromTroubleshooterInputResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetSettingsFromV4TroubleshooterRequest = New VelveVel.SoftwareUpdaterConsoleService.GetSettingsFromV4TroubleshooterRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetSettingsFromV4TroubleshooterRequestBody()
            inValue.Body.Token = Token
            ' AnywhereID is an Integer passed through without range checks, so zero or negative
            ' values are sent as they are.
            inValue.Body.AnywhereID = AnywhereID
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetSettingsFromV4TroubleshooterResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetSettingsFromV4Troubleshooter(inValue)
            Return retVal.Body.GetSettingsFromV4TroubleshooterResult
        End Function
        
        ''' <summary>
        ''' Async request wrapper under the contract name; it returns the channel's task for
        ''' GetSettingsFromV4TroubleshooterResponse unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSettingsFromV4TroubleshooterAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetSettingsFromV4TroubleshooterRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetSettingsFromV4TroubleshooterResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetSettingsFromV4TroubleshooterAsync
            Return MyBase.Channel.GetSettingsFromV4TroubleshooterAsync(request)
        End Function
        
        ''' <summary>
        ''' Same two arguments as the synchronous overload. The caller awaits and then reads
        ''' Body.GetSettingsFromV4TroubleshooterResult.
        ''' </summary>
        Public Function GetSettingsFromV4TroubleshooterAsync(ByVal Token As TokenStructure, ByVal AnywhereID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetSettingsFromV4TroubleshooterResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetSettingsFromV4TroubleshooterRequest = New VelveVel.SoftwareUpdaterConsoleService.GetSettingsFromV4TroubleshooterRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetSettingsFromV4TroubleshooterRequestBody()
            inValue.Body.Token = Token
            ' Both Body members are set before dispatch, matching the synchronous path so the two
            ' forms cannot drift in what they send.
            inValue.Body.AnywhereID = AnywhereID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetSettingsFromV4TroubleshooterAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request wrapper for UpdateSettingFromTroubleshooter under the contract name; it is
        ''' chosen over the two-argument overload by its single request parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateSettingFromTroubleshooter(ByVal request As VelveVel.SoftwareUpdaterConsoleService.UpdateSettingFromTroubleshooterRequest) As VelveVel.SoftwareUpdaterConsoleService.UpdateSettingFromTroubleshooterResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.UpdateSettingFromTroubleshooter
            Return MyBase.Channel.UpdateSettingFromTroubleshooter(request)
        End Function
        
        ''' <summary>
        ''' Sends the token plus one UpdateSettingFromTroubleshooterInput object, which travels as a
        ''' single Body member, and returns UpdateSettingFromTroubleshooterResult from the response.
        ''' </summary>
        Public Function UpdateSettingFromTroubleshooter(ByVal Token As TokenStructure, ByVal UpdateSettingFromTroubleshooterInput As UpdateSettingFromTroubleshooterInput) As UpdateSettingFromTroubleshooterResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.UpdateSettingFromTroubleshooterRequest = New VelveVel.SoftwareUpdaterConsoleService.UpdateSettingFromTroubleshooterRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.UpdateSettingFromTroubleshooterRequestBody()
            inValue.Body.Token = Token
            ' The parameter shares its name with its type, UpdateSettingFromTroubleshooterInput.
            ' In this assignment, the right-hand side refers to the parameter because it shadows
            ' the type name inside the method.
            inValue.Body.UpdateSettingFromTroubleshooterInput = UpdateSettingFromTroubleshooterInput
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.UpdateSettingFromTroubleshooterResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).UpdateSettingFromTroubleshooter(inValue)
            Return retVal.Body.UpdateSettingFromTroubleshooterResult
        End Function
        
        ''' <summary>
        ''' Async request wrapper that forwards to the channel's
        ''' UpdateSettingFromTroubleshooterAsync and returns its task as is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateSettingFromTroubleshooterAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.UpdateSettingFromTroubleshooterRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.UpdateSettingFromTroubleshooterResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.UpdateSettingFromTroubleshooterAsync
            Return MyBase.Channel.UpdateSettingFromTroubleshooterAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response wrapper task, so the update's outcome lives at
        ''' Body.UpdateSettingFromTroubleshooterResult once awaited.
        ''' </summary>
        Public Function UpdateSettingFromTroubleshooterAsync(ByVal Token As TokenStructure, ByVal UpdateSettingFromTroubleshooterInput As UpdateSettingFromTroubleshooterInput) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.UpdateSettingFromTroubleshooterResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.UpdateSettingFromTroubleshooterRequest = New VelveVel.SoftwareUpdaterConsoleService.UpdateSettingFromTroubleshooterRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.UpdateSettingFromTroubleshooterRequestBody()
            inValue.Body.Token = Token
            inValue.Body.UpdateSettingFromTroubleshooterInput = UpdateSettingFromTroubleshooterInput
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).UpdateSettingFromTroubleshooterAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed wrapper for GetNorletraLicenceDashboard, matching the pattern for token-only
        ''' operations in this class.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetNorletraLicenceDashboard(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetNorletraLicenceDashboardRequest) As VelveVel.SoftwareUpdaterConsoleService.GetNorletraLicenceDashboardResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetNorletraLicenceDashboard
            Return MyBase.Channel.GetNorletraLicenceDashboard(request)
        End Function
        
        ''' <summary>
        ''' Token-only call that returns GetNorletraLicenceDashboardResult unwrapped from the
        ''' response Body.
        ''' </summary>
        Public Function GetNorletraLicenceDashboard(ByVal Token As TokenStructure) As GetNorletraLicenceDashboardResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetNorletraLicenceDashboardRequest = New VelveVel.SoftwareUpdaterConsoleService.GetNorletraLicenceDashboardRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetNorletraLicenceDashboardRequestBody()
            inValue.Body.Token = Token
            ' The interface cast reaches the prefixed wrapper above, since no
            ' GetNorletraLicenceDashboard on the class type accepts a request.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetNorletraLicenceDashboardResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetNorletraLicenceDashboard(inValue)
            Return retVal.Body.GetNorletraLicenceDashboardResult
        End Function
        
        ''' <summary>
        ''' Prefixed async wrapper for the licence dashboard; the channel task passes straight
        ''' through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetNorletraLicenceDashboardAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetNorletraLicenceDashboardRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetNorletraLicenceDashboardResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetNorletraLicenceDashboardAsync
            Return MyBase.Channel.GetNorletraLicenceDashboardAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the task of the response wrapper. The dashboard is at
        ''' Body.GetNorletraLicenceDashboardResult after awaiting.
        ''' </summary>
        Public Function GetNorletraLicenceDashboardAsync(ByVal Token As TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetNorletraLicenceDashboardResponse)
            ' Builds the same single-token request as the synchronous overload; the summary above
            ' describes where the dashboard sits once the task completes.
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetNorletraLicenceDashboardRequest = New VelveVel.SoftwareUpdaterConsoleService.GetNorletraLicenceDashboardRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetNorletraLicenceDashboardRequestBody()
            inValue.Body.Token = Token
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetNorletraLicenceDashboardAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request wrapper for GetAllConversionsForAnywhereID, kept under the contract name because
        ''' its convenience overload has two parameters.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAllConversionsForAnywhereID(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetAllConversionsForAnywhereIDRequest) As VelveVel.SoftwareUpdaterConsoleService.GetAllConversionsForAnywhereIDResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetAllConversionsForAnywhereID
            Return MyBase.Channel.GetAllConversionsForAnywhereID(request)
        End Function
        
        ''' <summary>
        ''' Sends the token and an AnywhereID, then returns V3ToV4ConversionGetResult. The result
        ''' type's name differs from the operation name, so look it up by type rather than by the
        ''' operation name.
        ''' </summary>
        Public Function GetAllConversionsForAnywhereID(ByVal Token As TokenStructure, ByVal AnywhereID As Integer) As V3ToV4ConversionGetResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetAllConversionsForAnywhereIDRequest = New VelveVel.SoftwareUpdaterConsoleService.GetAllConversionsForAnywhereIDRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetAllConversionsForAnywhereIDRequestBody()
            inValue.Body.Token = Token
            ' As with the troubleshooter settings call, AnywhereID is forwarded without
            ' validation.
            inValue.Body.AnywhereID = AnywhereID
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetAllConversionsForAnywhereIDResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetAllConversionsForAnywhereID(inValue)
            Return retVal.Body.GetAllConversionsForAnywhereIDResult
        End Function
        
        ''' <summary>
        ''' Async request wrapper under the contract name; callers may supply their own
        ''' GetAllConversionsForAnywhereIDRequest here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAllConversionsForAnywhereIDAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetAllConversionsForAnywhereIDRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetAllConversionsForAnywhereIDResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetAllConversionsForAnywhereIDAsync
            Return MyBase.Channel.GetAllConversionsForAnywhereIDAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the task of GetAllConversionsForAnywhereIDResponse. The conversions result is at
        ''' Body.GetAllConversionsForAnywhereIDResult after awaiting.
        ''' </summary>
        Public Function GetAllConversionsForAnywhereIDAsync(ByVal Token As TokenStructure, ByVal AnywhereID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetAllConversionsForAnywhereIDResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetAllConversionsForAnywhereIDRequest = New VelveVel.SoftwareUpdaterConsoleService.GetAllConversionsForAnywhereIDRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetAllConversionsForAnywhereIDRequestBody()
            inValue.Body.Token = Token
            inValue.Body.AnywhereID = AnywhereID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetAllConversionsForAnywhereIDAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request wrapper for V3ToV4ConvertorExecution under the contract name; it forwards
        ''' whichever Body members the caller filled, with no defaults added.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function V3ToV4ConvertorExecution(ByVal request As VelveVel.SoftwareUpdaterConsoleService.V3ToV4ConvertorExecutionRequest) As VelveVel.SoftwareUpdaterConsoleService.V3ToV4ConvertorExecutionResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.V3ToV4ConvertorExecution
            Return MyBase.Channel.V3ToV4ConvertorExecution(request)
        End Function
        
        ''' <summary>
        ''' This is the widest request in the class. Five arguments map one-to-one onto Body members
        ''' in the order Token, V3ToV4ConvertorInput, AnywhereID, AnywhereUsername,
        ''' AnywherePassword. Order matters at call sites, because AnywhereUsername and
        ''' AnywherePassword are both String and swapping them still compiles.
        ''' </summary>
        Public Function V3ToV4ConvertorExecution(ByVal Token As TokenStructure, ByVal V3ToV4ConvertorInput As V3ToV4ConvertorInput, ByVal AnywhereID As Integer, ByVal AnywhereUsername As String, ByVal AnywherePassword As String) As V3ToV4ConvertorExecutionResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.V3ToV4ConvertorExecutionRequest = New VelveVel.SoftwareUpdaterConsoleService.V3ToV4ConvertorExecutionRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.V3ToV4ConvertorExecutionRequestBody()
            inValue.Body.Token = Token
            inValue.Body.V3ToV4ConvertorInput = V3ToV4ConvertorInput
            inValue.Body.AnywhereID = AnywhereID
            ' Username and password are plain String parameters copied into the Body by
            ' assignment; nothing here trims, checks or transforms them.
            inValue.Body.AnywhereUsername = AnywhereUsername
            inValue.Body.AnywherePassword = AnywherePassword
            ' The sync call blocks the calling thread until the channel returns or throws, which
            ' for this five-field request is governed by the binding's send timeout.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.V3ToV4ConvertorExecutionResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).V3ToV4ConvertorExecution(inValue)
            ' Returns V3ToV4ConvertorExecutionResult from the response Body, the only value
            ' surfaced to the caller.
            Return retVal.Body.V3ToV4ConvertorExecutionResult
        End Function
        
        ''' <summary>
        ''' Async request wrapper for V3ToV4ConvertorExecution, returning the channel's task
        ''' directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function V3ToV4ConvertorExecutionAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.V3ToV4ConvertorExecutionRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.V3ToV4ConvertorExecutionResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.V3ToV4ConvertorExecutionAsync
            Return MyBase.Channel.V3ToV4ConvertorExecutionAsync(request)
        End Function
        
        ''' <summary>
        ''' Same five positional arguments as the synchronous overload, with the same risk of
        ''' silently swapping the two String credentials at a call site.
        ''' </summary>
        Public Function V3ToV4ConvertorExecutionAsync(ByVal Token As TokenStructure, ByVal V3ToV4ConvertorInput As V3ToV4ConvertorInput, ByVal AnywhereID As Integer, ByVal AnywhereUsername As String, ByVal AnywherePassword As String) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.V3ToV4ConvertorExecutionResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.V3ToV4ConvertorExecutionRequest = New VelveVel.SoftwareUpdaterConsoleService.V3ToV4ConvertorExecutionRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.V3ToV4ConvertorExecutionRequestBody()
            inValue.Body.Token = Token
            inValue.Body.V3ToV4ConvertorInput = V3ToV4ConvertorInput
            inValue.Body.AnywhereID = AnywhereID
            inValue.Body.AnywhereUsername = AnywhereUsername
            inValue.Body.AnywherePassword = AnywherePassword
            ' Every Body member is set before the call, so the async and sync paths send identical
            ' content for identical arguments.
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).V3ToV4ConvertorExecutionAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request wrapper for SyncLogInfo under the contract name, selected when the caller passes
        ''' a SyncLogInfoRequest.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SyncLogInfo(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SyncLogInfoRequest) As VelveVel.SoftwareUpdaterConsoleService.SyncLogInfoResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SyncLogInfo
            Return MyBase.Channel.SyncLogInfo(request)
        End Function
        
        ''' <summary>
        ''' Sends a batch of SyncLog entries with the token and returns SyncLogInfoResult. The whole
        ''' array goes into one request, so its length drives the message size, and Nothing or an
        ''' empty array is not rejected here.
        ''' </summary>
        Public Function SyncLogInfo(ByVal Token As TokenStructure, ByVal LogsToSync() As SyncLog) As SyncLogInfoResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SyncLogInfoRequest = New VelveVel.SoftwareUpdaterConsoleService.SyncLogInfoRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SyncLogInfoRequestBody()
            inValue.Body.Token = Token
            ' The array is placed into the Body by assignment; any change the caller makes to it
            ' before the call serialises can affect what is sent.
            inValue.Body.LogsToSync = LogsToSync
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.SyncLogInfoResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SyncLogInfo(inValue)
            Return retVal.Body.SyncLogInfoResult
        End Function
        
        ''' <summary>
        ''' Async request wrapper for SyncLogInfo; the batch request is passed unchanged to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SyncLogInfoAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SyncLogInfoRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SyncLogInfoResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SyncLogInfoAsync
            Return MyBase.Channel.SyncLogInfoAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the SyncLogInfoResponse task; after awaiting, Body.SyncLogInfoResult holds the
        ''' outcome for the batch.
        ''' </summary>
        Public Function SyncLogInfoAsync(ByVal Token As TokenStructure, ByVal LogsToSync() As SyncLog) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SyncLogInfoResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SyncLogInfoRequest = New VelveVel.SoftwareUpdaterConsoleService.SyncLogInfoRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SyncLogInfoRequestBody()
            inValue.Body.Token = Token
            inValue.Body.LogsToSync = LogsToSync
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SyncLogInfoAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request wrapper for GetLogInfoFromApplication under the contract name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLogInfoFromApplication(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetLogInfoFromApplicationRequest) As VelveVel.SoftwareUpdaterConsoleService.GetLogInfoFromApplicationResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetLogInfoFromApplication
            Return MyBase.Channel.GetLogInfoFromApplication(request)
        End Function
        
        ''' <summary>
        ''' Sends the token with an ApplicationID and returns GetLogInfoFromApplicationResult from
        ''' the response Body.
        ''' </summary>
        Public Function GetLogInfoFromApplication(ByVal Token As TokenStructure, ByVal ApplicationID As Integer) As GetLogInfoFromApplicationResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetLogInfoFromApplicationRequest = New VelveVel.SoftwareUpdaterConsoleService.GetLogInfoFromApplicationRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetLogInfoFromApplicationRequestBody()
            inValue.Body.Token = Token
            ' ApplicationID is an Integer forwarded without range checks, as AnywhereID is
            ' elsewhere in this class.
            inValue.Body.ApplicationID = ApplicationID
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetLogInfoFromApplicationResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetLogInfoFromApplication(inValue)
            Return retVal.Body.GetLogInfoFromApplicationResult
        End Function
        
        ''' <summary>
        ''' Async request wrapper that hands the GetLogInfoFromApplicationRequest to the channel
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLogInfoFromApplicationAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetLogInfoFromApplicationRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetLogInfoFromApplicationResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetLogInfoFromApplicationAsync
            Return MyBase.Channel.GetLogInfoFromApplicationAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response wrapper task; read Body.GetLogInfoFromApplicationResult after
        ''' awaiting.
        ''' </summary>
        Public Function GetLogInfoFromApplicationAsync(ByVal Token As TokenStructure, ByVal ApplicationID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetLogInfoFromApplicationResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetLogInfoFromApplicationRequest = New VelveVel.SoftwareUpdaterConsoleService.GetLogInfoFromApplicationRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetLogInfoFromApplicationRequestBody()
            inValue.Body.Token = Token
            inValue.Body.ApplicationID = ApplicationID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetLogInfoFromApplicationAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request wrapper for GetLogsFromApplication under the contract name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLogsFromApplication(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetLogsFromApplicationRequest) As VelveVel.SoftwareUpdaterConsoleService.GetLogsFromApplicationResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetLogsFromApplication
            Return MyBase.Channel.GetLogsFromApplication(request)
        End Function
        
        ''' <summary>
        ''' Takes the same token and ApplicationID as GetLogInfoFromApplication but calls a distinct
        ''' contract operation and returns GetLogsFromApplicationResult. The two are not
        ''' interchangeable, even though their requests carry identical arguments.
        ''' </summary>
        Public Function GetLogsFromApplication(ByVal Token As TokenStructure, ByVal ApplicationID As Integer) As GetLogsFromApplicationResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetLogsFromApplicationRequest = New VelveVel.SoftwareUpdaterConsoleService.GetLogsFromApplicationRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetLogsFromApplicationRequestBody()
            inValue.Body.Token = Token
            inValue.Body.ApplicationID = ApplicationID
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetLogsFromApplicationResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetLogsFromApplication(inValue)
            Return retVal.Body.GetLogsFromApplicationResult
        End Function
        
        ''' <summary>
        ''' Async request wrapper for GetLogsFromApplication, returning the channel task directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLogsFromApplicationAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetLogsFromApplicationRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetLogsFromApplicationResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetLogsFromApplicationAsync
            Return MyBase.Channel.GetLogsFromApplicationAsync(request)
        End Function
        
        ''' <summary>
        ''' Mirrors the synchronous overload and returns the GetLogsFromApplicationResponse task for
        ''' the caller to unwrap.
        ''' </summary>
        Public Function GetLogsFromApplicationAsync(ByVal Token As TokenStructure, ByVal ApplicationID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetLogsFromApplicationResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetLogsFromApplicationRequest = New VelveVel.SoftwareUpdaterConsoleService.GetLogsFromApplicationRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetLogsFromApplicationRequestBody()
            inValue.Body.Token = Token
            inValue.Body.ApplicationID = ApplicationID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetLogsFromApplicationAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Prefixed wrapper for GetLogLookupInfo, consistent with the other token-only operations.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetLogLookupInfo(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetLogLookupInfoRequest) As VelveVel.SoftwareUpdaterConsoleService.GetLogLookupInfoResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetLogLookupInfo
            Return MyBase.Channel.GetLogLookupInfo(request)
        End Function
        
        ''' <summary>
        ''' Token-only call returning LogLookupResult. The response property read on the last line
        ''' is GetLogLookupInfoResult, so the operation name and the result type name do not match.
        ''' </summary>
        Public Function GetLogLookupInfo(ByVal Token As TokenStructure) As LogLookupResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetLogLookupInfoRequest = New VelveVel.SoftwareUpdaterConsoleService.GetLogLookupInfoRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetLogLookupInfoRequestBody()
            inValue.Body.Token = Token
            ' The interface cast reaches the prefixed wrapper above; the class type has no
            ' GetLogLookupInfo that accepts a request.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetLogLookupInfoResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetLogLookupInfo(inValue)
            Return retVal.Body.GetLogLookupInfoResult
        End Function
        
        ''' <summary>
        ''' Prefixed async wrapper for the log lookup, passing the channel's task through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetLogLookupInfoAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetLogLookupInfoRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetLogLookupInfoResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetLogLookupInfoAsync
            Return MyBase.Channel.GetLogLookupInfoAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the single-token request and returns the task of GetLogLookupInfoResponse;
        ''' callers read Body.GetLogLookupInfoResult after awaiting.
        ''' </summary>
        Public Function GetLogLookupInfoAsync(ByVal Token As TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetLogLookupInfoResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetLogLookupInfoRequest = New VelveVel.SoftwareUpdaterConsoleService.GetLogLookupInfoRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetLogLookupInfoRequestBody()
            inValue.Body.Token = Token
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetLogLookupInfoAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request wrapper for GetSingleLogInfo under the contract name, picked by overload
        ''' resolution when one request argument is passed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSingleLogInfo(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetSingleLogInfoRequest) As VelveVel.SoftwareUpdaterConsoleService.GetSingleLogInfoResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetSingleLogInfo
            Return MyBase.Channel.GetSingleLogInfo(request)
        End Function
        
        ''' <summary>
        ''' For example, GetSingleLogInfo(token, 42) sets Body.Token to that token and Body.LogID to
        ''' 42, dispatches through the interface to the wrapper above and then the channel, and
        ''' returns Body.GetSingleLogInfoResult as GetSingleLogInfoResult.
        ''' </summary>
        Public Function GetSingleLogInfo(ByVal Token As TokenStructure, ByVal LogID As Integer) As GetSingleLogInfoResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetSingleLogInfoRequest = New VelveVel.SoftwareUpdaterConsoleService.GetSingleLogInfoRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetSingleLogInfoRequestBody()
            inValue.Body.Token = Token
            ' LogID is forwarded as is, so a nonexistent or negative ID is left for the service to
            ' answer.
            inValue.Body.LogID = LogID
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetSingleLogInfoResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetSingleLogInfo(inValue)
            Return retVal.Body.GetSingleLogInfoResult
        End Function
        
        ''' <summary>
        ''' Async request wrapper that forwards a GetSingleLogInfoRequest to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSingleLogInfoAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetSingleLogInfoRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetSingleLogInfoResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetSingleLogInfoAsync
            Return MyBase.Channel.GetSingleLogInfoAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the GetSingleLogInfoResponse task; the single log result is at
        ''' Body.GetSingleLogInfoResult after awaiting.
        ''' </summary>
        Public Function GetSingleLogInfoAsync(ByVal Token As TokenStructure, ByVal LogID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetSingleLogInfoResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetSingleLogInfoRequest = New VelveVel.SoftwareUpdaterConsoleService.GetSingleLogInfoRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetSingleLogInfoRequestBody()
            inValue.Body.Token = Token
            inValue.Body.LogID = LogID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetSingleLogInfoAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request wrapper for UpdateLogInfo under the contract name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateLogInfo(ByVal request As VelveVel.SoftwareUpdaterConsoleService.UpdateLogInfoRequest) As VelveVel.SoftwareUpdaterConsoleService.UpdateLogInfoResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.UpdateLogInfo
            Return MyBase.Channel.UpdateLogInfo(request)
        End Function
        
        ''' <summary>
        ''' Sends a BasicLogInfo object with the token and returns UpdateLogResult. The log data
        ''' travels as one Body member, so the whole object is submitted in each call.
        ''' </summary>
        Public Function UpdateLogInfo(ByVal Token As TokenStructure, ByVal LogInfo As BasicLogInfo) As UpdateLogResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.UpdateLogInfoRequest = New VelveVel.SoftwareUpdaterConsoleService.UpdateLogInfoRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.UpdateLogInfoRequestBody()
            inValue.Body.Token = Token
            ' LogInfo is assigned without a null check, so Nothing is passed on to the request
            ' rather than rejected here.
            inValue.Body.LogInfo = LogInfo
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.UpdateLogInfoResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).UpdateLogInfo(inValue)
            Return retVal.Body.UpdateLogInfoResult
        End Function
        
        ''' <summary>
        ''' Async request wrapper for UpdateLogInfo, returning the channel's task directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateLogInfoAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.UpdateLogInfoRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.UpdateLogInfoResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.UpdateLogInfoAsync
            Return MyBase.Channel.UpdateLogInfoAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the UpdateLogInfoResponse task; the update outcome is at
        ''' Body.UpdateLogInfoResult after awaiting.
        ''' </summary>
        Public Function UpdateLogInfoAsync(ByVal Token As TokenStructure, ByVal LogInfo As BasicLogInfo) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.UpdateLogInfoResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.UpdateLogInfoRequest = New VelveVel.SoftwareUpdaterConsoleService.UpdateLogInfoRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.UpdateLogInfoRequestBody()
            inValue.Body.Token = Token
            inValue.Body.LogInfo = LogInfo
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).UpdateLogInfoAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request wrapper for EventInvitesGenerated under the contract name; like the others, it
        ''' adds nothing to the request before the channel sends it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EventInvitesGenerated(ByVal request As VelveVel.SoftwareUpdaterConsoleService.EventInvitesGeneratedRequest) As VelveVel.SoftwareUpdaterConsoleService.EventInvitesGeneratedResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.EventInvitesGenerated
            Return MyBase.Channel.EventInvitesGenerated(request)
        End Function
        
        ''' <summary>
        ''' Sends the token with an AnywhereID and returns EventInvitesGeneratedResult. The pattern
        ''' matches GetAllConversionsForAnywhereID: same argument shapes, but a different operation
        ''' and result type.
        ''' </summary>
        Public Function EventInvitesGenerated(ByVal Token As TokenStructure, ByVal AnywhereID As Integer) As EventInvitesGeneratedResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.EventInvitesGeneratedRequest = New VelveVel.SoftwareUpdaterConsoleService.EventInvitesGeneratedRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.EventInvitesGeneratedRequestBody()
            inValue.Body.Token = Token
            inValue.Body.AnywhereID = AnywhereID
            ' Routed through the interface to the request wrapper above, so any exception thrown
            ' by the channel propagates out of this method unchanged.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.EventInvitesGeneratedResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).EventInvitesGenerated(inValue)
            ' Unwraps Body.EventInvitesGeneratedResult; a response without a Body would throw
            ' NullReferenceException here.
            Return retVal.Body.EventInvitesGeneratedResult
        End Function
        
    End Class
    
End Namespace
