' Wraps a SOAP service as a WCF client whose operations cover database rules, reports, files and
' settings, active database types, licence reports, a per-client custom query, and the login-side
' calls for tokens, password resets and group membership. Each operation appears as a request-form
' member that implements the service contract and hands the whole message to the Channel kept by
' ClientBase, plus an overload that builds that message from loose arguments. Each overload
' creates the request, creates its Body, copies each argument into a Body field, and calls back
' through the contract interface, so it ends at the same Channel member as the request form.
' Synchronous overloads block and return the Result field from the response Body; asynchronous
' ones return the task of the whole response, leaving the unwrapping to the caller. Every
' operation here except ObtainToken and ResetMyPassword sends a TokenStructure; those two send
' username, password, domain and login type strings instead.
Option Strict On
Option Explicit On


Namespace SoftwareUpdaterConsoleService
    
    Partial Public Class SoftwareUpdaterConsoleSoapClient
        Inherits System.ServiceModel.ClientBase(Of VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap)
        Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap
        
        ''' <summary>
        ''' The request-form members are marked EditorBrowsable Advanced, which keeps them out of
        ''' editor completion lists under default settings so the argument overloads are offered
        ''' first; they stay callable. With no access modifier they are Public, since Visual Basic
        ''' class procedures default to Public.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDatabaseRulesAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseRulesRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetDatabaseRulesResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetDatabaseRulesAsync
            ' Returns the channel's task without awaiting it, so a fault reply from the service
            ' shows up when the caller awaits this task, not when this method returns.
            Return MyBase.Channel.GetDatabaseRulesAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response envelope, not the unwrapped rules result. The caller reads Body
        ''' after awaiting, and if Body is Nothing that read is where the failure appears. The Token
        ''' and NorleTraAnywhereID values are placed in the body exactly as given, with no check
        ''' here.
        ''' </summary>
        Public Function GetDatabaseRulesAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraAnywhereID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetDatabaseRulesResponse)
            ' A fresh request is built on every call, so two calls never share one message object,
            ' even when they pass the same Token.
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseRulesRequest = New VelveVel.SoftwareUpdaterConsoleService.GetDatabaseRulesRequest()
            ' Body is created before any field is set because each assignment that follows writes
            ' through inValue.Body.
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetDatabaseRulesRequestBody()
            inValue.Body.Token = Token
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            ' Calling through the contract interface rather than by this method's own name reaches
            ' whichever member fills that interface slot, here the request-form
            ' GetDatabaseRulesAsync above, which hands the message to the Channel. Every overload
            ' in this class uses the same cast, so the path also works for operations whose
            ' implementing member has a different name on the class.
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetDatabaseRulesAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Synchronous request form: it implements the contract member and blocks the calling
        ''' thread until the service replies or the channel raises an error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetDatabaseReports(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseReportsRequest) As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseReportsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetDatabaseReports
            ' Forwards the caller's request unchanged. Nothing in it is checked or filled in here,
            ' so a request built without a Body is handed to the channel as it is.
            Return MyBase.Channel.GetDatabaseReports(request)
        End Function
        
        ''' <summary>
        ''' Returns GetDatabaseReportResult, a different type from the DatabaseReportResult that
        ''' AddDatabaseReports returns, so the results of reading and adding reports cannot be
        ''' swapped for one another.
        ''' </summary>
        Public Function GetDatabaseReports(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraAnywhereID As Integer) As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseReportResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseReportsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetDatabaseReportsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetDatabaseReportsRequestBody()
            inValue.Body.Token = Token
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            ' The call goes through the interface and lands on the request-form
            ' GetDatabaseReports, which blocks until the reply arrives.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseReportsResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetDatabaseReports(inValue)
            ' Only the result inside the body is returned and the envelope is dropped. If the
            ' reply carries no Body, this line throws NullReferenceException inside the client
            ' rather than in the caller.
            Return retVal.Body.GetDatabaseReportsResult
        End Function
        
        ''' <summary>
        ''' Asynchronous request form for reports. Like the other Async members, it passes back the
        ''' channel's task without awaiting it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetDatabaseReportsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseReportsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetDatabaseReportsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetDatabaseReportsAsync
            Return MyBase.Channel.GetDatabaseReportsAsync(request)
        End Function
        
        ''' <summary>
        ''' Yields the full GetDatabaseReportsResponse, not GetDatabaseReportResult. After awaiting,
        ''' the caller reads Body.GetDatabaseReportsResult, which the synchronous overload does in
        ''' one step.
        ''' </summary>
        Public Function GetDatabaseReportsAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraAnywhereID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetDatabaseReportsResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseReportsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetDatabaseReportsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetDatabaseReportsRequestBody()
            inValue.Body.Token = Token
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            ' Builds the same body as the synchronous overload for the same arguments, so the two
            ' paths differ only in how the reply is delivered.
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetDatabaseReportsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Synchronous request form for adding reports. The caller supplies a request whose Body
        ''' already holds the Token and the DatabaseReports array.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddDatabaseReports(ByVal request As VelveVel.SoftwareUpdaterConsoleService.AddDatabaseReportsRequest) As VelveVel.SoftwareUpdaterConsoleService.AddDatabaseReportsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.AddDatabaseReports
            ' Passes the batch message to the channel and returns the envelope; unwrapping is left
            ' to whoever called the request form.
            Return MyBase.Channel.AddDatabaseReports(request)
        End Function
        
        ''' <summary>
        ''' Adds a batch of DatabaseReport items in one message. The whole array travels in a single
        ''' request, and a single DatabaseReportResult comes back for the batch rather than one
        ''' result per item.
        ''' </summary>
        Public Function AddDatabaseReports(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal DatabaseReports() As VelveVel.SoftwareUpdaterConsoleService.DatabaseReport) As VelveVel.SoftwareUpdaterConsoleService.DatabaseReportResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.AddDatabaseReportsRequest = New VelveVel.SoftwareUpdaterConsoleService.AddDatabaseReportsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.AddDatabaseReportsRequestBody()
            inValue.Body.Token = Token
            ' The array goes into the body with no length or Nothing check. An empty array or
            ' Nothing reaches the channel as given, and the service's reply decides what that
            ' means.
            inValue.Body.DatabaseReports = DatabaseReports
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.AddDatabaseReportsResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).AddDatabaseReports(inValue)
            ' Unwraps AddDatabaseReportsResult; a reply whose Body is Nothing throws on this line.
            Return retVal.Body.AddDatabaseReportsResult
        End Function
        
        ''' <summary>
        ''' Asynchronous request form for the batch add; the task it returns completes with the
        ''' envelope.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddDatabaseReportsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.AddDatabaseReportsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.AddDatabaseReportsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.AddDatabaseReportsAsync
            Return MyBase.Channel.AddDatabaseReportsAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous twin of the batch add. The returned task yields the response envelope, and
        ''' the DatabaseReportResult is at Body.AddDatabaseReportsResult after awaiting.
        ''' </summary>
        Public Function AddDatabaseReportsAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal DatabaseReports() As VelveVel.SoftwareUpdaterConsoleService.DatabaseReport) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.AddDatabaseReportsResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.AddDatabaseReportsRequest = New VelveVel.SoftwareUpdaterConsoleService.AddDatabaseReportsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.AddDatabaseReportsRequestBody()
            inValue.Body.Token = Token
            ' Uses the same unchecked array assignment as the synchronous overload, so both send
            ' identical bodies for identical arguments.
            inValue.Body.DatabaseReports = DatabaseReports
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).AddDatabaseReportsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Synchronous request form for adding files; it forwards the prebuilt message to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddDatabaseFiles(ByVal request As VelveVel.SoftwareUpdaterConsoleService.AddDatabaseFilesRequest) As VelveVel.SoftwareUpdaterConsoleService.AddDatabaseFilesResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.AddDatabaseFiles
            Return MyBase.Channel.AddDatabaseFiles(request)
        End Function
        
        ''' <summary>
        ''' Sends a batch of DatabaseFile items under one Token and returns one
        ''' AddDatabaseFilesResult for the whole batch. This type differs from the
        ''' DatabaseFileResult that the two file queries return.
        ''' </summary>
        Public Function AddDatabaseFiles(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal DatabaseFiles() As VelveVel.SoftwareUpdaterConsoleService.DatabaseFile) As VelveVel.SoftwareUpdaterConsoleService.AddDatabaseFilesResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.AddDatabaseFilesRequest = New VelveVel.SoftwareUpdaterConsoleService.AddDatabaseFilesRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.AddDatabaseFilesRequestBody()
            inValue.Body.Token = Token
            ' As with reports, the DatabaseFiles array is neither counted nor checked for Nothing
            ' before it is placed in the body.
            inValue.Body.DatabaseFiles = DatabaseFiles
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.AddDatabaseFilesResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).AddDatabaseFiles(inValue)
            ' Returns only AddDatabaseFilesResult; a reply with no Body throws
            ' NullReferenceException here.
            Return retVal.Body.AddDatabaseFilesResult
        End Function
        
        ''' <summary>
        ''' Asynchronous request form for adding files; it hands the caller's message to the channel
        ''' untouched.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddDatabaseFilesAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.AddDatabaseFilesRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.AddDatabaseFilesResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.AddDatabaseFilesAsync
            Return MyBase.Channel.AddDatabaseFilesAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous file batch add. The task yields the envelope, and the result is read from
        ''' Body.AddDatabaseFilesResult after awaiting.
        ''' </summary>
        Public Function AddDatabaseFilesAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal DatabaseFiles() As VelveVel.SoftwareUpdaterConsoleService.DatabaseFile) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.AddDatabaseFilesResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.AddDatabaseFilesRequest = New VelveVel.SoftwareUpdaterConsoleService.AddDatabaseFilesRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.AddDatabaseFilesRequestBody()
            inValue.Body.Token = Token
            inValue.Body.DatabaseFiles = DatabaseFiles
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).AddDatabaseFilesAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request form for the file query that includes file content; it forwards the caller's
        ''' message as it is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetDatabaseFilesWithFileContent(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseFilesWithFileContentRequest) As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseFilesWithFileContentResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetDatabaseFilesWithFileContent
            Return MyBase.Channel.GetDatabaseFilesWithFileContent(request)
        End Function
        
        ''' <summary>
        ''' This is keyed by NorleTraAnywhereID, while GetDatabaseFilesNoFileContent at 141 is keyed
        ''' by DatabaseType. Both return DatabaseFileResult and both take an Integer. Passing a
        ''' client id where a database type is expected compiles without complaint and queries by
        ''' the wrong key.
        ''' </summary>
        Public Function GetDatabaseFilesWithFileContent(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraAnywhereID As Integer) As VelveVel.SoftwareUpdaterConsoleService.DatabaseFileResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseFilesWithFileContentRequest = New VelveVel.SoftwareUpdaterConsoleService.GetDatabaseFilesWithFileContentRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetDatabaseFilesWithFileContentRequestBody()
            inValue.Body.Token = Token
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseFilesWithFileContentResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetDatabaseFilesWithFileContent(inValue)
            ' Returns only the inner DatabaseFileResult; a reply whose Body is Nothing throws on
            ' this line.
            Return retVal.Body.GetDatabaseFilesWithFileContentResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetDatabaseFilesWithFileContentAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseFilesWithFileContentRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetDatabaseFilesWithFileContentResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetDatabaseFilesWithFileContentAsync
            Return MyBase.Channel.GetDatabaseFilesWithFileContentAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of the with-content query. It uses the same NorleTraAnywhereID key,
        ''' but the task yields GetDatabaseFilesWithFileContentResponse, and the DatabaseFileResult
        ''' is at Body.GetDatabaseFilesWithFileContentResult.
        ''' </summary>
        Public Function GetDatabaseFilesWithFileContentAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraAnywhereID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetDatabaseFilesWithFileContentResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseFilesWithFileContentRequest = New VelveVel.SoftwareUpdaterConsoleService.GetDatabaseFilesWithFileContentRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetDatabaseFilesWithFileContentRequestBody()
            inValue.Body.Token = Token
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetDatabaseFilesWithFileContentAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request form for the file query without content; it forwards the message to the channel
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetDatabaseFilesNoFileContent(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseFilesNoFileContentRequest) As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseFilesNoFileContentResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetDatabaseFilesNoFileContent
            Return MyBase.Channel.GetDatabaseFilesNoFileContent(request)
        End Function
        
        ''' <summary>
        ''' The Integer here is a DatabaseType, not a NorleTraAnywhereID. Its result type is the same
        ''' as the with-content variant, so the caller must track which call filled a given
        ''' DatabaseFileResult.
        ''' </summary>
        Public Function GetDatabaseFilesNoFileContent(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal DatabaseType As Integer) As VelveVel.SoftwareUpdaterConsoleService.DatabaseFileResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseFilesNoFileContentRequest = New VelveVel.SoftwareUpdaterConsoleService.GetDatabaseFilesNoFileContentRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetDatabaseFilesNoFileContentRequestBody()
            inValue.Body.Token = Token
            ' The Integer lands in Body.DatabaseType with no conversion or range check, so 0 or a
            ' negative value is sent unchanged.
            inValue.Body.DatabaseType = DatabaseType
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseFilesNoFileContentResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetDatabaseFilesNoFileContent(inValue)
            ' Unwraps GetDatabaseFilesNoFileContentResult; a missing Body throws here, inside the
            ' client.
            Return retVal.Body.GetDatabaseFilesNoFileContentResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetDatabaseFilesNoFileContentAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseFilesNoFileContentRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetDatabaseFilesNoFileContentResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetDatabaseFilesNoFileContentAsync
            Return MyBase.Channel.GetDatabaseFilesNoFileContentAsync(request)
        End Function
        
        ''' <summary>
        ''' The asynchronous overload keeps DatabaseType as its key. Switching between the
        ''' synchronous and asynchronous calls keeps the meaning of the Integer, but switching to
        ''' the with-content variant changes it.
        ''' </summary>
        Public Function GetDatabaseFilesNoFileContentAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal DatabaseType As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetDatabaseFilesNoFileContentResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseFilesNoFileContentRequest = New VelveVel.SoftwareUpdaterConsoleService.GetDatabaseFilesNoFileContentRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetDatabaseFilesNoFileContentRequestBody()
            inValue.Body.Token = Token
            inValue.Body.DatabaseType = DatabaseType
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetDatabaseFilesNoFileContentAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request form for the latest client settings; it forwards the message unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetLatestSettingsForNorleTraAnywhereClient(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetLatestSettingsForNorleTraAnywhereClientRequest) As VelveVel.SoftwareUpdaterConsoleService.GetLatestSettingsForNorleTraAnywhereClientResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetLatestSettingsForNorleTraAnywhereClient
            Return MyBase.Channel.GetLatestSettingsForNorleTraAnywhereClient(request)
        End Function
        
        ''' <summary>
        ''' The parameter and body field are spelled NorletraAnywhereID, with a lower-case t. VB
        ''' identifiers are not case-sensitive, so this matches the body property as written. The
        ''' return type, DatabaseSettingsResult, is the same one GetDatabaseSettings returns. That
        ''' call is keyed by DatabaseType, whereas this one is keyed by a client id.
        ''' </summary>
        Public Function GetLatestSettingsForNorleTraAnywhereClient(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorletraAnywhereID As Integer) As VelveVel.SoftwareUpdaterConsoleService.DatabaseSettingsResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetLatestSettingsForNorleTraAnywhereClientRequest = New VelveVel.SoftwareUpdaterConsoleService.GetLatestSettingsForNorleTraAnywhereClientRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetLatestSettingsForNorleTraAnywhereClientRequestBody()
            inValue.Body.Token = Token
            inValue.Body.NorletraAnywhereID = NorletraAnywhereID
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetLatestSettingsForNorleTraAnywhereClientResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetLatestSettingsForNorleTraAnywhereClient(inValue)
            ' Returns the DatabaseSettingsResult from the body; a reply with no Body throws on
            ' this line.
            Return retVal.Body.GetLatestSettingsForNorleTraAnywhereClientResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetLatestSettingsForNorleTraAnywhereClientAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetLatestSettingsForNorleTraAnywhereClientRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetLatestSettingsForNorleTraAnywhereClientResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetLatestSettingsForNorleTraAnywhereClientAsync
            Return MyBase.Channel.GetLatestSettingsForNorleTraAnywhereClientAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous twin. The task yields the envelope, and the DatabaseSettingsResult is at
        ''' Body.GetLatestSettingsForNorleTraAnywhereClientResult after awaiting.
        ''' </summary>
        Public Function GetLatestSettingsForNorleTraAnywhereClientAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorletraAnywhereID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetLatestSettingsForNorleTraAnywhereClientResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetLatestSettingsForNorleTraAnywhereClientRequest = New VelveVel.SoftwareUpdaterConsoleService.GetLatestSettingsForNorleTraAnywhereClientRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetLatestSettingsForNorleTraAnywhereClientRequestBody()
            inValue.Body.Token = Token
            inValue.Body.NorletraAnywhereID = NorletraAnywhereID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetLatestSettingsForNorleTraAnywhereClientAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request form for the settings update; the caller's message already holds the Token and
        ''' the settings array.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateDatabaseSettings(ByVal request As VelveVel.SoftwareUpdaterConsoleService.UpdateDatabaseSettingsRequest) As VelveVel.SoftwareUpdaterConsoleService.UpdateDatabaseSettingsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.UpdateDatabaseSettings
            Return MyBase.Channel.UpdateDatabaseSettings(request)
        End Function
        
        ''' <summary>
        ''' Sends an array of DatabaseSetting items in one message and returns a single
        ''' UpdateDatabaseSettingsResult. The stored values are not read back here, so seeing them
        ''' takes a later GetDatabaseSettings or GetLatestSettingsForNorleTraAnywhereClient call.
        ''' </summary>
        Public Function UpdateDatabaseSettings(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal DatabaseSettings() As VelveVel.SoftwareUpdaterConsoleService.DatabaseSetting) As VelveVel.SoftwareUpdaterConsoleService.UpdateDatabaseSettingsResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.UpdateDatabaseSettingsRequest = New VelveVel.SoftwareUpdaterConsoleService.UpdateDatabaseSettingsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.UpdateDatabaseSettingsRequestBody()
            inValue.Body.Token = Token
            ' The settings array is assigned without a check, so an empty array or Nothing reaches
            ' the channel as given.
            inValue.Body.DatabaseSettings = DatabaseSettings
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.UpdateDatabaseSettingsResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).UpdateDatabaseSettings(inValue)
            ' Unwraps UpdateDatabaseSettingsResult; a reply with no Body throws here.
            Return retVal.Body.UpdateDatabaseSettingsResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateDatabaseSettingsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.UpdateDatabaseSettingsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.UpdateDatabaseSettingsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.UpdateDatabaseSettingsAsync
            Return MyBase.Channel.UpdateDatabaseSettingsAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous update. The task completes with the envelope, and the result is at
        ''' Body.UpdateDatabaseSettingsResult.
        ''' </summary>
        Public Function UpdateDatabaseSettingsAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal DatabaseSettings() As VelveVel.SoftwareUpdaterConsoleService.DatabaseSetting) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.UpdateDatabaseSettingsResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.UpdateDatabaseSettingsRequest = New VelveVel.SoftwareUpdaterConsoleService.UpdateDatabaseSettingsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.UpdateDatabaseSettingsRequestBody()
            inValue.Body.Token = Token
            inValue.Body.DatabaseSettings = DatabaseSettings
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).UpdateDatabaseSettingsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request form for reading settings by database type; it forwards the message unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetDatabaseSettings(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseSettingsRequest) As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseSettingsResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetDatabaseSettings
            Return MyBase.Channel.GetDatabaseSettings(request)
        End Function
        
        ''' <summary>
        ''' This is keyed by DatabaseType. Compare 168, which returns the same result type for a
        ''' single NorletraAnywhereID.
        ''' </summary>
        Public Function GetDatabaseSettings(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal DatabaseType As Integer) As VelveVel.SoftwareUpdaterConsoleService.DatabaseSettingsResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseSettingsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetDatabaseSettingsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetDatabaseSettingsRequestBody()
            inValue.Body.Token = Token
            inValue.Body.DatabaseType = DatabaseType
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseSettingsResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetDatabaseSettings(inValue)
            ' Returns the DatabaseSettingsResult, the same type the per-client settings call
            ' returns, so the caller has to remember which key produced it.
            Return retVal.Body.GetDatabaseSettingsResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetDatabaseSettingsAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseSettingsRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetDatabaseSettingsResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetDatabaseSettingsAsync
            Return MyBase.Channel.GetDatabaseSettingsAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous read by DatabaseType. The task yields the envelope, and the result is at
        ''' Body.GetDatabaseSettingsResult.
        ''' </summary>
        Public Function GetDatabaseSettingsAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal DatabaseType As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetDatabaseSettingsResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetDatabaseSettingsRequest = New VelveVel.SoftwareUpdaterConsoleService.GetDatabaseSettingsRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetDatabaseSettingsRequestBody()
            inValue.Body.Token = Token
            inValue.Body.DatabaseType = DatabaseType
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetDatabaseSettingsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The contract's GetActiveDatabaseTypes is implemented here under a longer name. On the
        ''' class, the short name GetActiveDatabaseTypes reaches only the Token overload below, so
        ''' code holding a prebuilt request must call this long name or go through the
        ''' SoftwareUpdaterConsoleSoap interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetActiveDatabaseTypes(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetActiveDatabaseTypesRequest) As VelveVel.SoftwareUpdaterConsoleService.GetActiveDatabaseTypesResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetActiveDatabaseTypes
            Return MyBase.Channel.GetActiveDatabaseTypes(request)
        End Function
        
        ''' <summary>
        ''' Takes only a Token, with no key, and returns DatabaseTypeResult.
        ''' </summary>
        Public Function GetActiveDatabaseTypes(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As VelveVel.SoftwareUpdaterConsoleService.DatabaseTypeResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetActiveDatabaseTypesRequest = New VelveVel.SoftwareUpdaterConsoleService.GetActiveDatabaseTypesRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetActiveDatabaseTypesRequestBody()
            inValue.Body.Token = Token
            ' The interface cast matters here. Calling GetActiveDatabaseTypes(inValue) on Me would
            ' look for a class member of that name taking a request, and the class offers that
            ' only under the long name, so the cast routes the call to the interface slot that the
            ' long-named member fills.
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetActiveDatabaseTypesResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetActiveDatabaseTypes(inValue)
            Return retVal.Body.GetActiveDatabaseTypesResult
        End Function
        
        ''' <summary>
        ''' Asynchronous implementation under the long name, for the same reason as the synchronous
        ''' one; on the class, GetActiveDatabaseTypesAsync reaches the Token overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_GetActiveDatabaseTypesAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetActiveDatabaseTypesRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetActiveDatabaseTypesResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetActiveDatabaseTypesAsync
            Return MyBase.Channel.GetActiveDatabaseTypesAsync(request)
        End Function
        
        ''' <summary>
        ''' Yields the envelope. DatabaseTypeResult is at Body.GetActiveDatabaseTypesResult after
        ''' awaiting.
        ''' </summary>
        Public Function GetActiveDatabaseTypesAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetActiveDatabaseTypesResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetActiveDatabaseTypesRequest = New VelveVel.SoftwareUpdaterConsoleService.GetActiveDatabaseTypesRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetActiveDatabaseTypesRequestBody()
            inValue.Body.Token = Token
            ' The cast again reaches the long-named implementing member, because the class has no
            ' short-named member taking the request.
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetActiveDatabaseTypesAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request form for the password reset; the caller's message carries the credentials and
        ''' the new password.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ResetMyPassword(ByVal request As VelveVel.SoftwareUpdaterConsoleService.ResetMyPasswordRequest) As VelveVel.SoftwareUpdaterConsoleService.ResetMyPasswordResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.ResetMyPassword
            Return MyBase.Channel.ResetMyPassword(request)
        End Function
        
        ''' <summary>
        ''' Sends the current Password together with NewPassword, Domain and LoginType in one
        ''' message, with no Token. Password and NewPassword are both String, so swapping them at a
        ''' call site compiles without complaint.
        ''' </summary>
        Public Function ResetMyPassword(ByVal Username As String, ByVal Password As String, ByVal Domain As String, ByVal LoginType As String, ByVal NewPassword As String) As VelveVel.SoftwareUpdaterConsoleService.ResetMyPasswordResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.ResetMyPasswordRequest = New VelveVel.SoftwareUpdaterConsoleService.ResetMyPasswordRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.ResetMyPasswordRequestBody()
            inValue.Body.Username = Username
            inValue.Body.Password = Password
            inValue.Body.Domain = Domain
            inValue.Body.LoginType = LoginType
            ' All five strings go into the body unchanged. None is trimmed, checked for Nothing or
            ' compared here, so a NewPassword equal to Password is still sent.
            inValue.Body.NewPassword = NewPassword
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.ResetMyPasswordResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).ResetMyPassword(inValue)
            ' Unwraps ResetMyPasswordResult; a reply with no Body throws on this line.
            Return retVal.Body.ResetMyPasswordResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ResetMyPasswordAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.ResetMyPasswordRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.ResetMyPasswordResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.ResetMyPasswordAsync
            Return MyBase.Channel.ResetMyPasswordAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous reset with the same five strings. The task yields the envelope, and the
        ''' result is at Body.ResetMyPasswordResult.
        ''' </summary>
        Public Function ResetMyPasswordAsync(ByVal Username As String, ByVal Password As String, ByVal Domain As String, ByVal LoginType As String, ByVal NewPassword As String) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.ResetMyPasswordResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.ResetMyPasswordRequest = New VelveVel.SoftwareUpdaterConsoleService.ResetMyPasswordRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.ResetMyPasswordRequestBody()
            inValue.Body.Username = Username
            inValue.Body.Password = Password
            inValue.Body.Domain = Domain
            inValue.Body.LoginType = LoginType
            inValue.Body.NewPassword = NewPassword
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).ResetMyPasswordAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request form for obtaining a token; it forwards the credential message unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ObtainToken(ByVal request As VelveVel.SoftwareUpdaterConsoleService.ObtainTokenRequest) As VelveVel.SoftwareUpdaterConsoleService.ObtainTokenResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.ObtainToken
            Return MyBase.Channel.ObtainToken(request)
        End Function
        
        ''' <summary>
        ''' Sends credentials without a Token and returns ObtainTokenStructureResult. That type is
        ''' distinct from the TokenStructure parameter the other calls take, so this result cannot
        ''' be passed where a TokenStructure is expected.
        ''' </summary>
        Public Function ObtainToken(ByVal Username As String, ByVal Password As String, ByVal Domain As String, ByVal LoginType As String) As VelveVel.SoftwareUpdaterConsoleService.ObtainTokenStructureResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.ObtainTokenRequest = New VelveVel.SoftwareUpdaterConsoleService.ObtainTokenRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.ObtainTokenRequestBody()
            inValue.Body.Username = Username
            inValue.Body.Password = Password
            inValue.Body.Domain = Domain
            ' LoginType is a free String rather than an enumeration, and no value is checked here;
            ' whatever is given is placed in the body for the service to judge.
            inValue.Body.LoginType = LoginType
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.ObtainTokenResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).ObtainToken(inValue)
            ' Returns only ObtainTokenResult; a reply whose Body is Nothing throws here.
            Return retVal.Body.ObtainTokenResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ObtainTokenAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.ObtainTokenRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.ObtainTokenResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.ObtainTokenAsync
            Return MyBase.Channel.ObtainTokenAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous token request. The task yields the envelope, and the
        ''' ObtainTokenStructureResult is at Body.ObtainTokenResult.
        ''' </summary>
        Public Function ObtainTokenAsync(ByVal Username As String, ByVal Password As String, ByVal Domain As String, ByVal LoginType As String) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.ObtainTokenResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.ObtainTokenRequest = New VelveVel.SoftwareUpdaterConsoleService.ObtainTokenRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.ObtainTokenRequestBody()
            inValue.Body.Username = Username
            inValue.Body.Password = Password
            inValue.Body.Domain = Domain
            inValue.Body.LoginType = LoginType
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).ObtainTokenAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request form for the group membership check; it forwards the message unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleGroupMembership(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleGroupMembershipRequest) As VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleGroupMembershipResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SoftwareUpdaterConsoleGroupMembership
            Return MyBase.Channel.SoftwareUpdaterConsoleGroupMembership(request)
        End Function
        
        ''' <summary>
        ''' Carries both a Token and a separate Username, Password and Domain, but, unlike
        ''' ObtainToken and ResetMyPassword, no LoginType. Nothing here ties the credentials in the
        ''' body to the Token, so the two are sent as independent values.
        ''' </summary>
        Public Function SoftwareUpdaterConsoleGroupMembership(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal Username As String, ByVal Password As String, ByVal Domain As String) As VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleGroupMembershipResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleGroupMembershipRequest = New VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleGroupMembershipRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleGroupMembershipRequestBody()
            inValue.Body.Token = Token
            inValue.Body.Username = Username
            inValue.Body.Password = Password
            inValue.Body.Domain = Domain
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleGroupMembershipResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SoftwareUpdaterConsoleGroupMembership(inValue)
            ' Unwraps SoftwareUpdaterConsoleGroupMembershipResult; a missing Body throws on this
            ' line.
            Return retVal.Body.SoftwareUpdaterConsoleGroupMembershipResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleGroupMembershipAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleGroupMembershipRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleGroupMembershipResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SoftwareUpdaterConsoleGroupMembershipAsync
            Return MyBase.Channel.SoftwareUpdaterConsoleGroupMembershipAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous membership check. The task yields the envelope, and the result is at
        ''' Body.SoftwareUpdaterConsoleGroupMembershipResult.
        ''' </summary>
        Public Function SoftwareUpdaterConsoleGroupMembershipAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal Username As String, ByVal Password As String, ByVal Domain As String) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleGroupMembershipResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleGroupMembershipRequest = New VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleGroupMembershipRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleGroupMembershipRequestBody()
            inValue.Body.Token = Token
            inValue.Body.Username = Username
            inValue.Body.Password = Password
            inValue.Body.Domain = Domain
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SoftwareUpdaterConsoleGroupMembershipAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request form for generated reports of one client over a date range; it forwards the
        ''' message unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GeneratedReportsFromAnywhereClient(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GeneratedReportsFromAnywhereClientRequest) As VelveVel.SoftwareUpdaterConsoleService.GeneratedReportsFromAnywhereClientResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GeneratedReportsFromAnywhereClient
            Return MyBase.Channel.GeneratedReportsFromAnywhereClient(request)
        End Function
        
        ''' <summary>
        ''' Asks for the reports of one NorleTraAnywhereID between DateFrom and DateTo and returns
        ''' one GeneratedReportResult.
        ''' </summary>
        Public Function GeneratedReportsFromAnywhereClient(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraAnywhereID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date) As VelveVel.SoftwareUpdaterConsoleService.GeneratedReportResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GeneratedReportsFromAnywhereClientRequest = New VelveVel.SoftwareUpdaterConsoleService.GeneratedReportsFromAnywhereClientRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GeneratedReportsFromAnywhereClientRequestBody()
            inValue.Body.Token = Token
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            ' Both dates are passed as given, with no order check and no change to their time
            ' part, so a DateFrom later than DateTo reaches the service unchanged.
            inValue.Body.DateFrom = DateFrom
            inValue.Body.DateTo = DateTo
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GeneratedReportsFromAnywhereClientResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GeneratedReportsFromAnywhereClient(inValue)
            ' Returns only GeneratedReportsFromAnywhereClientResult; a reply with no Body throws
            ' here.
            Return retVal.Body.GeneratedReportsFromAnywhereClientResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GeneratedReportsFromAnywhereClientAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GeneratedReportsFromAnywhereClientRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GeneratedReportsFromAnywhereClientResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GeneratedReportsFromAnywhereClientAsync
            Return MyBase.Channel.GeneratedReportsFromAnywhereClientAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous report query with the same four arguments. The task yields the envelope,
        ''' and the result is at Body.GeneratedReportsFromAnywhereClientResult.
        ''' </summary>
        Public Function GeneratedReportsFromAnywhereClientAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraAnywhereID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GeneratedReportsFromAnywhereClientResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GeneratedReportsFromAnywhereClientRequest = New VelveVel.SoftwareUpdaterConsoleService.GeneratedReportsFromAnywhereClientRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GeneratedReportsFromAnywhereClientRequestBody()
            inValue.Body.Token = Token
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            inValue.Body.DateFrom = DateFrom
            inValue.Body.DateTo = DateTo
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GeneratedReportsFromAnywhereClientAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request form for licence history; it forwards the caller's message unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetLicenceHistory(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetLicenceHistoryRequest) As VelveVel.SoftwareUpdaterConsoleService.GetLicenceHistoryResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetLicenceHistory
            Return MyBase.Channel.GetLicenceHistory(request)
        End Function
        
        ''' <summary>
        ''' Licence history is requested per NorleTraAnywhereID. Compare 427, which takes only a
        ''' Token and no client id.
        ''' </summary>
        Public Function GetLicenceHistory(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraAnywhereID As Integer) As VelveVel.SoftwareUpdaterConsoleService.GetLicenceHistoryResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetLicenceHistoryRequest = New VelveVel.SoftwareUpdaterConsoleService.GetLicenceHistoryRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetLicenceHistoryRequestBody()
            inValue.Body.Token = Token
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.GetLicenceHistoryResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetLicenceHistory(inValue)
            ' Unwraps GetLicenceHistoryResult; a reply whose Body is Nothing throws on this line.
            Return retVal.Body.GetLicenceHistoryResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetLicenceHistoryAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.GetLicenceHistoryRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetLicenceHistoryResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.GetLicenceHistoryAsync
            Return MyBase.Channel.GetLicenceHistoryAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous licence history for one client. The task yields the envelope, and the
        ''' result is at Body.GetLicenceHistoryResult.
        ''' </summary>
        Public Function GetLicenceHistoryAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal NorleTraAnywhereID As Integer) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.GetLicenceHistoryResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.GetLicenceHistoryRequest = New VelveVel.SoftwareUpdaterConsoleService.GetLicenceHistoryRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.GetLicenceHistoryRequestBody()
            inValue.Body.Token = Token
            inValue.Body.NorleTraAnywhereID = NorleTraAnywhereID
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).GetLicenceHistoryAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Implemented under a long name, like GetActiveDatabaseTypes. On the class, the short name
        ''' LicencesVsNumberOfUnitsReport reaches the Token overload, and a prebuilt request needs
        ''' this long name or the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_LicencesVsNumberOfUnitsReport(ByVal request As VelveVel.SoftwareUpdaterConsoleService.LicencesVsNumberOfUnitsReportRequest) As VelveVel.SoftwareUpdaterConsoleService.LicencesVsNumberOfUnitsReportResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.LicencesVsNumberOfUnitsReport
            Return MyBase.Channel.LicencesVsNumberOfUnitsReport(request)
        End Function
        
        ''' <summary>
        ''' This takes no client id, so the report it returns is not limited to one
        ''' NorleTraAnywhereID by any argument passed here.
        ''' </summary>
        Public Function LicencesVsNumberOfUnitsReport(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As VelveVel.SoftwareUpdaterConsoleService.GetAnywhereMachinesVsLicencesResult
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.LicencesVsNumberOfUnitsReportRequest = New VelveVel.SoftwareUpdaterConsoleService.LicencesVsNumberOfUnitsReportRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.LicencesVsNumberOfUnitsReportRequestBody()
            inValue.Body.Token = Token
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.LicencesVsNumberOfUnitsReportResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).LicencesVsNumberOfUnitsReport(inValue)
            ' The operation is named for licences against units, but the result it unwraps is
            ' typed GetAnywhereMachinesVsLicencesResult; a missing Body throws here.
            Return retVal.Body.LicencesVsNumberOfUnitsReportResult
        End Function
        
        ''' <summary>
        ''' Asynchronous implementation under the long name; on the class, the short Async name
        ''' reaches the Token overload instead.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SoftwareUpdaterConsoleService_SoftwareUpdaterConsoleSoap_LicencesVsNumberOfUnitsReportAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.LicencesVsNumberOfUnitsReportRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.LicencesVsNumberOfUnitsReportResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.LicencesVsNumberOfUnitsReportAsync
            Return MyBase.Channel.LicencesVsNumberOfUnitsReportAsync(request)
        End Function
        
        ''' <summary>
        ''' Takes only a Token. The task yields LicencesVsNumberOfUnitsReportResponse, with the
        ''' result at Body.LicencesVsNumberOfUnitsReportResult.
        ''' </summary>
        Public Function LicencesVsNumberOfUnitsReportAsync(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.LicencesVsNumberOfUnitsReportResponse)
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.LicencesVsNumberOfUnitsReportRequest = New VelveVel.SoftwareUpdaterConsoleService.LicencesVsNumberOfUnitsReportRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.LicencesVsNumberOfUnitsReportRequestBody()
            inValue.Body.Token = Token
            ' The interface cast reaches the long-named implementing member, as the class has no
            ' short-named member taking the request.
            Return CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).LicencesVsNumberOfUnitsReportAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request form for saving the custom query; it forwards the caller's message unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SaveAnywhereClientsCustomSQLQuery(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SaveAnywhereClientsCustomSQLQueryRequest) As VelveVel.SoftwareUpdaterConsoleService.SaveAnywhereClientsCustomSQLQueryResponse Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SaveAnywhereClientsCustomSQLQuery
            Return MyBase.Channel.SaveAnywhereClientsCustomSQLQuery(request)
        End Function
        
        ''' <summary>
        ''' Returns a plain Boolean rather than a result object, so a False reply comes back as a
        ''' value, not an exception, and carries no message. The key aID and the text sQry go into
        ''' the body as given; this code neither inspects nor alters sQry.
        ''' </summary>
        Public Function SaveAnywhereClientsCustomSQLQuery(ByVal Token As VelveVel.SoftwareUpdaterConsoleService.TokenStructure, ByVal aID As Integer, ByVal sQry As String) As Boolean
            Dim inValue As VelveVel.SoftwareUpdaterConsoleService.SaveAnywhereClientsCustomSQLQueryRequest = New VelveVel.SoftwareUpdaterConsoleService.SaveAnywhereClientsCustomSQLQueryRequest()
            inValue.Body = New VelveVel.SoftwareUpdaterConsoleService.SaveAnywhereClientsCustomSQLQueryRequestBody()
            inValue.Body.Token = Token
            inValue.Body.aID = aID
            inValue.Body.sQry = sQry
            Dim retVal As VelveVel.SoftwareUpdaterConsoleService.SaveAnywhereClientsCustomSQLQueryResponse = CType(Me,VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap).SaveAnywhereClientsCustomSQLQuery(inValue)
            ' Unwraps the Boolean; a reply with no Body throws NullReferenceException on this line
            ' instead of returning False.
            Return retVal.Body.SaveAnywhereClientsCustomSQLQueryResult
        End Function
        
        ''' <summary>
        ''' Asynchronous request form. Callers build the request and its Body themselves, fill
        ''' Token, aID and sQry as the synchronous overload does, and read
        ''' SaveAnywhereClientsCustomSQLQueryResult from the body after awaiting.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SaveAnywhereClientsCustomSQLQueryAsync(ByVal request As VelveVel.SoftwareUpdaterConsoleService.SaveAnywhereClientsCustomSQLQueryRequest) As System.Threading.Tasks.Task(Of VelveVel.SoftwareUpdaterConsoleService.SaveAnywhereClientsCustomSQLQueryResponse) Implements VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoap.SaveAnywhereClientsCustomSQLQueryAsync
            ' Returns the channel's task unawaited, so a fault reply appears when the caller
            ' awaits it.
            Return MyBase.Channel.SaveAnywhereClientsCustomSQLQueryAsync(request)
        End Function
    End Class
End Namespace
