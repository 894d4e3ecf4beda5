Imports System.ComponentModel
Imports System.Net
Imports System.Reflection
Imports GallaLia
Imports Xunit

''' <summary>
''' The datastore holds a site's settings before the program starts; then the program starts and
''' the Central manager signs in.
''' </summary>
Public Class SeededProgram
    Inherits RunningProgram

    ''' <summary>
    ''' VB runs field initializers after the base constructor, so the datastore server is already
    ''' up; this account is used both to seed settings and to read them back.
    ''' </summary>
    Public ReadOnly Account As New NetworkInfo With {.baseUrl = DatastoreUrl, .userName = "norletra", .userPassword = "LocalPass1", .partnerId = "LOCAL"}

    Public Sub New()
        ' Seeded before StartProgram so the settings page loads them: "0", "1" and "7" become the
        ' (False, True, 7) at the start of Loaded. The last-update marker is seeded so the save
        ' test can see it cleared.
        For Each seed In {("<NorleTraCentralSyncStaff>", "0"), ("<NorleTraCentralSyncNonStaff>", "1"), ("<NorleTraCentralPersonnelSyncInterval>", "7"),
                             ("<NorleTraCentralURL>", CentralUrl), ("<NorleTraCentralUsername>", "central"), ("<NorleTraCentralPassword>", "CentralPass1"),
                             ("<NorleTraCentralLastPersonnelRecordUpdate>", "2024-01-01")}
            ClientFunctions.SetSetting(Account, seed.Item1, seed.Item2)
        Next
        ' Wait blocks until the site record exists, so the page finds its name when it loads.
        GallaLia.Central.ClientFunctions.CreateLocalSatelliteInfoAsync(Account, "North Site").Wait()
        StartProgram()
        Dim page = MainForm.CtrlCentralSettings1
        ' Read in one UI call right after loading, before any test edits the shared page. Tests
        ' run in any order, so the load check compares against this snapshot instead of the live
        ' controls.
        Loaded = OnUi(Function() (page.swSyncStaff.IsOn, page.swSyncNonStaff.IsOn, page.tbSyncPersonnelInterval.Value,
                                  CStr(page.txtNorleTraCentralUsername.EditValue), page.txtHomeSiteName.Text, page.installButton.Enabled))
    End Sub

    ''' <summary>What the settings page showed as soon as it had loaded, before any test changed it.</summary>
    Public Loaded As (SyncStaff As Boolean, SyncNonStaff As Boolean, Interval As Integer, CentralUser As String, SiteName As String, CanInstall As Boolean)

    ''' <summary>
    ''' Any response other than OK, such as the one for a deleted setting, gives Nothing, which
    ''' tests check with Assert.Null.
    ''' </summary>
    Public Function Setting(name As String) As String
        Dim answer = ClientFunctions.GetSetting(Account, name)
        Return If(answer("response") = "OK", answer("SettingValue"), Nothing)
    End Function
End Class

''' <summary>
''' xUnit builds one SeededProgram for all classes tagged "program" and disposes it after the last
''' of them, closing the UI and killing the servers.
''' </summary>
<CollectionDefinition("program")>
Public Class ProgramCollection
    Implements ICollectionFixture(Of SeededProgram)
End Class

<Collection("program")>
Public Class SettingsJobTests

    Private ReadOnly program As SeededProgram
    Private ReadOnly settings As VelveVel.ctrlCentralSettings

    Public Sub New(program As SeededProgram)
        Me.program = program
        ' xUnit makes a new instance of this class per test, but the fixture is shared, so this is
        ' the same control every time.
        settings = program.MainForm.CtrlCentralSettings1
    End Sub

    Private Shared Function CallPrivate(target As Object, name As String, ParamArray arguments As Object()) As Object
        ' Calls a non-public instance method by name. Tests use it to raise protected On...
        ' methods the way input would, and to call private handlers; the arguments pass through
        ' unchanged.
        Return target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, arguments)
    End Function

    <Fact>
    Public Sub TheAboutPageShowsTheConnectionWithAMaskedPasswordAndTheToken()
        Dim form = program.MainForm
        ' The password label shows ten asterisks until it is hovered over, and OnMouseLeave is
        ' raised afterwards so later tests see it masked again. The token must be at least eight
        ' letters, digits or dashes.
        Assert.Equal(RunningProgram.DatastoreUrl, program.OnUi(Function() form.lblConnectionURL.Text))
        Assert.Equal("norletra", program.OnUi(Function() form.lblConnectionUsername.Text))
        Assert.Equal("**********", program.OnUi(Function() form.lblConnectionPassword.Text))
        Assert.Equal("LocalPass1", program.OnUi(Function()
                                                     CallPrivate(form.lblConnectionPassword, "OnMouseHover", EventArgs.Empty)
                                                     Return form.lblConnectionPassword.Text
                                                 End Function))
        program.OnUi(Function() CallPrivate(form.lblConnectionPassword, "OnMouseLeave", EventArgs.Empty))
        Assert.Matches("^[0-9a-zA-Z-]{8,}$", program.OnUi(Function() form.lblSecurityToken.Text))
    End Sub

    <Fact>
    Public Sub SigningInWithTheManagerAccountGivesThePermissionAndAWrongPasswordIsRefused()
        ' After StartProgram signed in with the manager account, the form reports the permission
        ' and the documents switch is enabled.
        Assert.True(program.MainForm.NorletraCentralManagerPermission)
        Assert.True(program.OnUi(Function() settings.swSyncDocuments.Enabled))

        ' A second sign-in form is shown without blocking. The OK click is posted with BeginInvoke
        ' so that its error box, which has an empty title, can be caught by NextMessage("") after
        ' OnUi has already returned.
        Dim auth As VelveVel.AuthForm = program.OnUi(Function() New VelveVel.AuthForm With {.Visible = True})
        program.OnUi(Function()
                         auth.txtUsername.Text = "manager"
                         auth.txtPassword.Text = "wrong"
                         Return program.MainForm.BeginInvoke(Sub() auth.cmdOK.PerformClick())
                     End Function)
        Assert.StartsWith("Unable to authenticate", program.NextMessage(""))
        Assert.NotEqual(DialogResult.OK, program.OnUi(Function() auth.DialogResult))
        Assert.False(auth.NorletraCentralManagerPermission)
        program.OnUi(Sub() auth.Close())
    End Sub

    <Fact>
    Public Sub TheCentralSettingsAndTheHomeSiteAreLoadedFromTheDatastore()
        ' Compares the snapshot: the seeded "0" and "1" give off and on, "7" gives the interval,
        ' the site name comes from the record made in the fixture, and installing is allowed.
        Assert.Equal((False, True, 7, "central", "North Site", True), program.Loaded)
    End Sub

    <Fact>
    Public Sub TheLicenceLabelShowsTheClientLicenceExpiredAndAClickChecksAgain()
        ' The licence text arrives asynchronously. Clearing it before the click means the second
        ' wait can only pass once the click has written it again.
        RunningProgram.WaitFor(Function() program.OnUi(Function() settings.LabelControl1.Text).StartsWith("Central Client Service Unlicenced (Expired: "))
        program.OnUi(Function()
                         settings.LabelControl1.Text = ""
                         Return CallPrivate(settings.LabelControl1, "OnClick", EventArgs.Empty)
                     End Function)
        RunningProgram.WaitFor(Function() program.OnUi(Function() settings.LabelControl1.Text).StartsWith("Central Client Service Unlicenced (Expired: "))
    End Sub

    Private Function TestConnection(url As String, user As String, password As String) As String
        program.OnUi(Function()
                         ' The result label is cleared first so an earlier result is not taken.
                         ' The wait skips a blank label and any text starting with "Connecting",
                         ' so a progress text is not returned as the result.
                         settings.LabelControl2.Text = ""
                         settings.txtNorleTraCentralURL.EditValue = url
                         settings.txtNorleTraCentralUsername.EditValue = user
                         settings.txtNorleTraCentralPassword.EditValue = password
                         Return CallPrivate(settings.testConnectionButton, "OnClick", EventArgs.Empty)
                     End Function)
        Dim result As String = Nothing
        RunningProgram.WaitFor(Function()
                                   result = program.OnUi(Function() settings.LabelControl2.Text)
                                   Return result <> "" AndAlso Not result.StartsWith("Connecting")
                               End Function)
        Return result
    End Function

    <Fact>
    Public Sub TestConnectionGivesTheCentralLicenceDateOrTheAuthOrServerError()
        ' Runs a good connection again so the URL, account and label are left as other tests
        ' expect them.
        Try
            Dim success = TestConnection(RunningProgram.CentralUrl, "central", "CentralPass1")
            Assert.StartsWith("Connection successful." + Environment.NewLine + "Central Server licence expiration date: ", success)
            ' The text after "date: " is parsed as a date and must lie in the past.
            Assert.True(Date.Parse(success.Split(New String() {"date: "}, StringSplitOptions.None)(1)) < Date.Now)

            Assert.Equal("Failed to authenticate", TestConnection(RunningProgram.CentralUrl, "central", "wrong"))

            ' The listener on port 18181 answers only the first request, with status 500 and a
            ' JSON body. The expected message joins the standard reason phrase for 500 with the
            ' body's Message, and disposing the listener closes the port.
            Using failing As New HttpListener()
                failing.Prefixes.Add("http://127.0.0.1:18181/")
                failing.Start()
                failing.BeginGetContext(Sub(ar)
                                            Dim context = failing.EndGetContext(ar)
                                            Dim body = Text.Encoding.UTF8.GetBytes("{""Message"":""licence table missing""}")
                                            context.Response.StatusCode = 500
                                            context.Response.OutputStream.Write(body, 0, body.Length)
                                            context.Response.Close()
                                        End Sub, Nothing)
                Assert.Equal("Internal Server Error: licence table missing", TestConnection("http://127.0.0.1:18181/", "central", "CentralPass1"))
            End Using
        Finally
            TestConnection(RunningProgram.CentralUrl, "central", "CentralPass1")
        End Try
    End Sub

    <Fact>
    Public Sub WithACustomProxyTheConnectionTestCarriesTheProxyAccount()
        ' The proxy settings go straight into the datastore, not through the UI. The assert shows
        ' that CentralNetworkInfoFromUi picks them up, with the port text "3128" read as the
        ' number 3128.
        For Each seed In {("<NorletraAnywhereProxyIP>", "127.0.0.1"), ("<NorletraAnywhereProxyPort>", "3128"), ("<NorletraAnywhereUsername>", "proxyuser"),
                          ("<NorletraAnywhereApiPassword>", "proxypw"), ("<NorletraAnywhereUseProxy>", "1")}
            ClientFunctions.SetSetting(program.Account, seed.Item1, seed.Item2)
        Next
        Try
            Dim proxy = CType(program.OnUi(Function() CallPrivate(settings, "CentralNetworkInfoFromUi")), NetworkInfo).proxyInfo
            Assert.Equal(("127.0.0.1", 3128, "proxyuser", "proxypw"), (proxy.address, proxy.portNumber, proxy.userName, proxy.userPassword))
            ' The proxy built from the main form's connection carries the same account, read for
            ' Basic authentication at the proxy's address.
            Dim webProxy = CType(BranoLio.ServiceConnection.GetWebProxy(program.MainForm.GetConnectionToServiceResult.NetworkDetails), WebProxy)
            Dim account = webProxy.Credentials.GetCredential(webProxy.Address, "Basic")
            Assert.Equal(("proxyuser", "proxypw"), (account.UserName, account.Password))
        Finally
            ' Only the use flag is reset, so later tests connect without the proxy while its other
            ' settings stay in the datastore.
            ClientFunctions.SetSetting(program.Account, "<NorletraAnywhereUseProxy>", "0")
        End Try
    End Sub

    <Fact>
    Public Sub SavingWritesTheSettingsClearsTheSyncMarkersRenamesTheSiteAndReportsTheExpiredLicences()
        ' The fields are set and the confirm click is posted in one UI call; posting keeps the
        ' report box from blocking OnUi.
        program.OnUi(Function()
                         settings.swVerboseLogging.EditValue = True
                         settings.swSyncDocuments.EditValue = True
                         settings.txtHomeSiteName.Text = "South Site"
                         Return program.MainForm.BeginInvoke(Sub() CallPrivate(settings.confirmButton, "OnClick", EventArgs.Empty))
                     End Function)

        Dim report = program.NextMessage("Issues whilst saving")

        ' The report starts with success and carries both expired-licence warnings, but not the
        ' one that says to stop.
        Assert.StartsWith("Settings saved successfully!", report)
        Assert.Contains("Warning: Central Server Licence has expired.", report)
        Assert.Contains("Warning: Central Client Licence has expired.", report)
        Assert.DoesNotContain("Central Server - DO NOT CONTINUE", report)
        Assert.Equal("1", program.Setting("<NorleTraCentralVerboseLogging>"))
        Assert.Equal("1", program.Setting("<NorleTraCentralSyncPersonnelDocuments>"))
        ' The interval keeps its seeded 7, and the last-update marker is gone, so Setting gives
        ' Nothing.
        Assert.Equal("7", program.Setting("<NorleTraCentralPersonnelSyncInterval>"))
        Assert.Null(program.Setting("<NorleTraCentralLastPersonnelRecordUpdate>"))
        ' Renaming changes the shared site record; Loaded was taken earlier, so the load test is
        ' unaffected.
        Assert.Equal("South Site", GallaLia.Central.ClientFunctions.CollectLocalSatelliteInfo(program.Account).Name)
        ' The saved settings reach the service by its restart.
        RunningProgram.WaitFor(Function() New VelveVel.ServiceMonitor("NorleTraCentralClientService").Status = ServiceProcess.ServiceControllerStatus.Running)
    End Sub

    <Fact>
    Public Sub SavingIsRefusedWithoutASiteNameAndStaffAndNonStaffCannotBothBeOff()
        program.OnUi(Function()
                         ' A single space counts as an empty name. The name is put back afterwards
                         ' so later saves pass.
                         settings.txtHomeSiteName.Text = " "
                         Return program.MainForm.BeginInvoke(Sub() CallPrivate(settings.confirmButton, "OnClick", EventArgs.Empty))
                     End Function)
        Assert.Equal("You can't leave the Satellite name empty!", program.NextMessage("Invalid config"))
        program.OnUi(Sub() settings.txtHomeSiteName.Text = "North Site")

        ' Staff is turned off directly. Turning non-staff off is posted because it brings up the
        ' refusal box at once, and afterwards the non-staff switch is turned back on.
        program.OnUi(Function()
                         settings.swSyncStaff.EditValue = False
                         Return program.MainForm.BeginInvoke(Sub() settings.swSyncNonStaff.EditValue = False)
                     End Function)
        Assert.StartsWith("Both Sync Staff and Sync Non-Staff cannot be set to false", program.NextMessage("Invalid config"))
        RunningProgram.WaitFor(Function() program.OnUi(Function() settings.swSyncNonStaff.IsOn))
    End Sub

    <Fact>
    Public Sub TheSiteNameMustBeFilledAndTheCentralUrlAbsoluteHttps()
        ' Sets the editor text, calls the Validating handler directly with the editor as sender,
        ' and returns Cancel, where True means the value is refused.
        Dim cancelled = Function(handler As String, editor As Control, text As String)
                            Return program.OnUi(Function()
                                                    editor.Text = text
                                                    Dim e As New CancelEventArgs
                                                    CallPrivate(settings, handler, editor, e)
                                                    Return e.Cancel
                                                End Function)
                        End Function
        Dim siteName = settings.txtHomeSiteName
        ' Whitespace and 101 characters are refused, while an ordinary name passes.
        Assert.True(cancelled("txtHomeSiteName_Validating", siteName, "  "))
        Assert.True(cancelled("txtHomeSiteName_Validating", siteName, New String("a"c, 101)))
        Assert.False(cancelled("txtHomeSiteName_Validating", siteName, "North Site"))
        Dim url = settings.txtNorleTraCentralURL
        ' A URL without a scheme and a plain http URL are refused, while the https one passes.
        Assert.True(cancelled("txtNorleTraCentralURL_Validating", url, "central.example/api"))
        Assert.True(cancelled("txtNorleTraCentralURL_Validating", url, "http://localhost:18443/"))
        Assert.False(cancelled("txtNorleTraCentralURL_Validating", url, RunningProgram.CentralUrl))
    End Sub

    <Fact>
    Public Sub TheClientLicenceIsReadFromTheLicenceXml()
        ' The stored licence XML is saved here and put back in Finally, since the cases below
        ' overwrite it and then delete it.
        Dim original = program.Setting("<LICS>")
        Try
            ' The seeded licence has already expired.
            Assert.True(VelveVel.LicenceInfo.ClientLicenceExpiration(program.Account) < Date.Now)

            ' A Lic entry whose description names the client gives its ExpiryDate. A different
            ' description, an unparseable date or a missing setting each end in an exception with
            ' its own message.
            ClientFunctions.SetSetting(program.Account, "<LICS>", "<Licences><CurrentLics><Lic><LicenceDescription>NorleTra Central Client</LicenceDescription><ExpiryDate>2031-05-04</ExpiryDate></Lic></CurrentLics></Licences>")
            Assert.Equal(New Date(2031, 5, 4), VelveVel.LicenceInfo.ClientLicenceExpiration(program.Account))

            ClientFunctions.SetSetting(program.Account, "<LICS>", "<Licences><CurrentLics><Lic><LicenceDescription>NorleTra Core</LicenceDescription><ExpiryDate>2031-05-04</ExpiryDate></Lic></CurrentLics></Licences>")
            Assert.Equal("NorleTra Central Client Licence doesn't exist", Assert.ThrowsAny(Of Exception)(Function() VelveVel.LicenceInfo.ClientLicenceExpiration(program.Account)).Message)

            ClientFunctions.SetSetting(program.Account, "<LICS>", "<Licences><CurrentLics><Lic><LicenceDescription>NorleTra Central Client</LicenceDescription><ExpiryDate>soon</ExpiryDate></Lic></CurrentLics></Licences>")
            Assert.Equal("Failed to parse NorleTra Central Client Licence expiration date", Assert.ThrowsAny(Of Exception)(Function() VelveVel.LicenceInfo.ClientLicenceExpiration(program.Account)).Message)

            ClientFunctions.DelSetting(program.Account, "<LICS>")
            Assert.Equal("Failed to get settings from local datastore", Assert.ThrowsAny(Of Exception)(Function() VelveVel.LicenceInfo.ClientLicenceExpiration(program.Account)).Message)
        Finally
            ClientFunctions.SetSetting(program.Account, "<LICS>", original)
        End Try
    End Sub

    <Fact>
    Public Sub TheAccordionSwitchesBetweenThePages()
        Dim form = program.MainForm
        Dim open = Function(element As String)
                       Return program.OnUi(Function()
                                               ' Rows is a non-public method of the nav bar. Each
                                               ' row pairs an element, whose Name is matched, with
                                               ' its rectangle, and the click lands 5 pixels inside
                                               ' the rectangle's top-left corner. The selected page
                                               ' is read in the same UI call.
                                               For Each row In CType(form.objNavBar.GetType().GetMethod("Rows", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.objNavBar, Nothing), IEnumerable)
                                                   If row.Item1.Name = element Then
                                                       Dim at As Drawing.Rectangle = row.Item2
                                                       CallPrivate(form.objNavBar, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, at.X + 5, at.Y + 5, 0))
                                                   End If
                                               Next
                                               Return form.objTabControl.SelectedTabPage
                                           End Function)
                   End Function
        Assert.Same(form.xtpAbout, open("ACEAbout"))
        Assert.Same(form.xtpService, open("ACEService"))
        Assert.Same(form.xtpCentralSettings, open("ACECentralSettings"))
    End Sub

End Class
