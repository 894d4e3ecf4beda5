' Drives a settings console for a client service. On load it connects through ServiceConnection,
' shows the connection details and runs the AuthForm login. It then swaps the stored credentials
' for a security token and starts parallel background tasks that read each named setting, the
' licence info and the local satellite info. Results reach the UI only through UpdateControl,
' which moves work onto the UI thread. Once every task has finished, the settings control's
' toggles are enabled. Navigation-bar clicks switch between tab pages whose headers are hidden.
Imports DevExpress.XtraEditors
Imports GallaLia
Imports SelvoNia
Imports SelvoNia.Structures
Imports BranoLio
Class frmMain
    Inherits XtraForm

    Friend Property SoftwareUpdaterConsoleService As New VelveVel.SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoapClient
    Friend Property ServiceConnection As New BranoLio.ServiceConnection
    ''' <summary>
    ''' Set once in frmMain_Load. Its NetworkDetails later carries the security token in place of
    ''' the user name and password, and every background settings read is passed this same object.
    ''' </summary>
    Friend Property GetConnectionToServiceResult As BranoLio.ServiceConnection.GetConnectionToServiceResult
    ''' <summary>
    ''' Rebuilt by ReloadServiceMonitor, using the same service name as the constructor.
    ''' </summary>
    Friend Property CentralServiceMonitor As ServiceMonitor
    Private _managerPermission As Boolean = False
    ''' <summary>
    ''' Assigned only after the login dialog returns OK, and before the token step changes
    ''' NetworkDetails.
    ''' </summary>
    Private CachedNetworkDetails As GallaLia.NetworkInfo

    ''' <summary>
    ''' Skin registration and monitor creation run before InitializeComponent, so they are in place
    ''' before the designer builds the form's controls.
    ''' </summary>
    Public Sub New()


        DevExpress.UserSkins.BonusSkins.Register()
        DevExpress.Skins.SkinManager.EnableFormSkins()

        CentralServiceMonitor = New ServiceMonitor("NorleTraCentralClientService")

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' The setter is private, so the value changes only inside this form, from the AuthForm result
    ''' during load.
    ''' </summary>
    Public Property NorletraCentralManagerPermission() As Boolean
        Get
            Return _managerPermission
        End Get
        Private Set(ByVal value As Boolean)
            _managerPermission = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs a settings-editor control with the exact key string sent to
    ''' ClientFunctions.GetSetting. The angle brackets are part of the key as written.
    ''' </summary>
    Public Structure NorleTraSettingAndControl
        Public AssociatedControl As DevExpress.XtraEditors.BaseControl
        Public SettingName As String
    End Structure

    ''' <summary>
    ''' Has the same signature as UpdateControl, so UpdateControl can re-enter itself through
    ''' Invoke.
    ''' </summary>
    Public Delegate Sub UpdateControlDelegate(ByVal AssociatedControl As System.Windows.Forms.Control, ByVal ControlValue As Object)

    ''' <summary>
    ''' Converts the incoming value by control type. A ToggleSwitch turns on only for the text "1",
    ''' a TrackBarControl takes an Int32, and a SimpleButton takes a Boolean for Enabled. Any other
    ''' control must be a BaseEdit or the cast throws.
    ''' </summary>
    Public Sub UpdateControl(ByVal AssociatedControl As System.Windows.Forms.Control, ByVal ControlValue As Object)
        ' Callers run on Task.Run threads. Invoke blocks the worker until the UI thread runs this
        ' same method again, where InvokeRequired is False.
        If AssociatedControl.InvokeRequired() = True Then
            Dim CommandDelegate As New UpdateControlDelegate(AddressOf UpdateControl)
            Me.Invoke(CommandDelegate, New Object() {AssociatedControl, ControlValue})
        Else

            If TypeOf AssociatedControl Is ToggleSwitch Then
                ' For example, "1" sets True, while "0", "true" or "" set False.
                CType(AssociatedControl, ToggleSwitch).EditValue = (ControlValue.ToString() = "1")
            ElseIf TypeOf AssociatedControl Is TrackBarControl Then
                ' A value of "15" sets position 15. Non-numeric text throws FormatException, which
                ' faults the calling load task.
                CType(AssociatedControl, TrackBarControl).EditValue = Convert.ToInt32(ControlValue)
            ElseIf TypeOf AssociatedControl Is SimpleButton Then
                CType(AssociatedControl, SimpleButton).Enabled = Convert.ToBoolean(ControlValue)
            Else
                CType(AssociatedControl, BaseEdit).EditValue = ControlValue
            End If

        End If
    End Sub


    ''' <summary>
    ''' Replaces both the monitor object and its page control. The old control is removed from the
    ''' page before it is disposed.
    ''' </summary>
    Public Sub ReloadServiceMonitor()
        Me.CentralServiceMonitor = New ServiceMonitor("NorleTraCentralClientService")
        ' The new control takes the old one's place on the Service Status page, docked as the designer docks it.
        Me.xtpService.Controls.Remove(Me.ctrlServiceMonitor)
        Me.ctrlServiceMonitor.Dispose()
        Me.ctrlServiceMonitor = New ctrlServiceMonitor With {.Dock = DockStyle.Fill}
        Me.xtpService.Controls.Add(Me.ctrlServiceMonitor)
    End Sub

    Private Sub objNavBar_ElementClick(sender As Object, e As DevExpress.XtraBars.Navigation.ElementClickEventArgs) Handles objNavBar.ElementClick
        ' Only these three element names change the page. Any other element leaves the current
        ' page selected.
        Select Case e.Element.Name

            Case "ACECentralSettings"
                objTabControl.SelectedTabPage = xtpCentralSettings
            Case "ACEAbout"
                objTabControl.SelectedTabPage = xtpAbout
            Case "ACEService"
                objTabControl.SelectedTabPage = xtpService

        End Select
    End Sub

    Private Sub lblConnectionPassword_MouseHover(sender As Object, e As EventArgs) Handles lblConnectionPassword.MouseHover
        ' Tag holds the real password, set during load, so hovering reveals it.
        lblConnectionPassword.Text = lblConnectionPassword.Tag.ToString()
    End Sub

    Private Sub lblConnectionPassword_MouseLeave(sender As Object, e As EventArgs) Handles lblConnectionPassword.MouseLeave
        ' Masks with one asterisk per character of the Tag, so an 8-character password shows
        ' "********".
        lblConnectionPassword.Text = "".PadLeft(lblConnectionPassword.Tag.ToString.Length, "*")
    End Sub

    Protected Overrides Sub OnFormClosing(e As FormClosingEventArgs)
        ' Cancel is cleared before the base method raises FormClosing, so handlers of that event
        ' can still set it.
        e.Cancel = False
        MyBase.OnFormClosing(e)
    End Sub

    ''' <summary>
    ''' Runs in stages: connect, show details, log in, exchange credentials for a token, load all
    ''' settings in parallel, then enable editing. Each failure shows a message and exits.
    ''' </summary>
    Private Async Sub frmMain_Load(sender As Object, e As EventArgs) Handles Me.Load
        System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12
        ' The splash covers only the blocking connection call and is closed before any message box
        ' can appear.
        DevExpress.XtraSplashScreen.SplashScreenManager.ShowForm(Me, GetType(WaitForm1), True, False, False)

        ' With headers hidden, objNavBar is the only way to change pages.
        objTabControl.ShowTabHeader = DevExpress.Utils.DefaultBoolean.False
        GetConnectionToServiceResult = ServiceConnection.GetConnectionToService

        DevExpress.XtraSplashScreen.SplashScreenManager.CloseForm(False)


        If GetConnectionToServiceResult.Success = False Then
            DevExpress.XtraEditors.XtraMessageBox.Show("An error has occured: " & GetConnectionToServiceResult.Exception, "Unable to connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Application.Exit does not end this method, so it returns here.
            Application.Exit()
            Return
        Else
            lblConnectionURL.Text = GetConnectionToServiceResult.NetworkDetails.baseUrl
            lblConnectionUsername.Text = GetConnectionToServiceResult.NetworkDetails.userName
            lblConnectionPassword.Tag = GetConnectionToServiceResult.NetworkDetails.userPassword
            lblConnectionPassword.Text = "".PadLeft(lblConnectionPassword.Tag.ToString.Length, "*")

            ' Closing the login dialog with anything but OK exits before any setting is read.
            Using MyLoginForm As New AuthForm
                If MyLoginForm.ShowDialog() <> DialogResult.OK Then
                    Application.Exit()
                    Return
                End If
                Me.NorletraCentralManagerPermission = MyLoginForm.NorletraCentralManagerPermission
            End Using

            Me.CachedNetworkDetails = GetConnectionToServiceResult.NetworkDetails

            ' The token is fetched while the credentials are still present. The credentials are
            ' then cleared, so every later call in this method sends the token instead.
            Dim sSecurityToken As String = ClientFunctions.GetSecurityToken(GetConnectionToServiceResult.NetworkDetails)
            GetConnectionToServiceResult.NetworkDetails.userName = Nothing
            GetConnectionToServiceResult.NetworkDetails.userPassword = Nothing
            GetConnectionToServiceResult.NetworkDetails.securityToken = sSecurityToken

            lblSecurityToken.Text = sSecurityToken

        End If

        ' Each pair added here gets its own load task below, so a new setting needs only a new
        ' entry.
        Dim NorleTraSettingsAndControls As New List(Of NorleTraSettingAndControl)

        NorleTraSettingsAndControls.Add(New NorleTraSettingAndControl With {.AssociatedControl = Me.CtrlCentralSettings1.swSyncStaff, .SettingName = "<NorleTraCentralSyncStaff>"})
        NorleTraSettingsAndControls.Add(New NorleTraSettingAndControl With {.AssociatedControl = Me.CtrlCentralSettings1.swSyncNonStaff, .SettingName = "<NorleTraCentralSyncNonStaff>"})
        NorleTraSettingsAndControls.Add(New NorleTraSettingAndControl With {.AssociatedControl = Me.CtrlCentralSettings1.swSyncDocuments, .SettingName = "<NorleTraCentralSyncPersonnelDocuments>"})
        NorleTraSettingsAndControls.Add(New NorleTraSettingAndControl With {.AssociatedControl = Me.CtrlCentralSettings1.swSyncDBSChecks, .SettingName = "<NorleTraCentralSyncDBSChecks>"})
        NorleTraSettingsAndControls.Add(New NorleTraSettingAndControl With {.AssociatedControl = Me.CtrlCentralSettings1.swSyncImages, .SettingName = "<NorleTraCentralSyncDBSImages>"})
        NorleTraSettingsAndControls.Add(New NorleTraSettingAndControl With {.AssociatedControl = Me.CtrlCentralSettings1.swSyncCustomFields, .SettingName = "<NorleTraCentralSyncDBSCustomFields>"})
        NorleTraSettingsAndControls.Add(New NorleTraSettingAndControl With {.AssociatedControl = Me.CtrlCentralSettings1.swPersistStaffFlag, .SettingName = "<NorleTraCentralPersistStaffFlag>"})
        NorleTraSettingsAndControls.Add(New NorleTraSettingAndControl With {.AssociatedControl = Me.CtrlCentralSettings1.swPersistStaffFlagPush, .SettingName = "<NorleTraCentralPersistStaffFlagOnPush>"})
        NorleTraSettingsAndControls.Add(New NorleTraSettingAndControl With {.AssociatedControl = Me.CtrlCentralSettings1.swVerboseLogging, .SettingName = "<NorleTraCentralVerboseLogging>"})
        NorleTraSettingsAndControls.Add(New NorleTraSettingAndControl With {.AssociatedControl = Me.CtrlCentralSettings1.swSyncBasicDetailsOnly, .SettingName = "<NorleTraCentralSyncBasicDetailsOnly>"})
        NorleTraSettingsAndControls.Add(New NorleTraSettingAndControl With {.AssociatedControl = Me.CtrlCentralSettings1.tbSyncPersonnelInterval, .SettingName = "<NorleTraCentralPersonnelSyncInterval>"})
        NorleTraSettingsAndControls.Add(New NorleTraSettingAndControl With {.AssociatedControl = Me.CtrlCentralSettings1.txtNorleTraCentralURL, .SettingName = "<NorleTraCentralURL>"})
        NorleTraSettingsAndControls.Add(New NorleTraSettingAndControl With {.AssociatedControl = Me.CtrlCentralSettings1.txtNorleTraCentralUsername, .SettingName = "<NorleTraCentralUsername>"})
        NorleTraSettingsAndControls.Add(New NorleTraSettingAndControl With {.AssociatedControl = Me.CtrlCentralSettings1.txtNorleTraCentralPassword, .SettingName = "<NorleTraCentralPassword>"})


        Dim LoadTasks As New List(Of Task)
        ''Load the licence information asynchronously
        LoadTasks.Add(Task.Run(Sub() Me.CtrlCentralSettings1.ShowLicenceInfo()))

        ' Each lambda captures the setting for its own iteration, so all tasks run concurrently,
        ' each with its own key.
        For Each setting In NorleTraSettingsAndControls
            LoadTasks.Add(Task.Run(
                      Sub()
                          Dim dicSettingValue As Dictionary(Of String, String) = ClientFunctions.GetSetting(Me.GetConnectionToServiceResult.NetworkDetails, setting.SettingName)
                          ' Only an "OK" response updates the control; any other response leaves
                          ' the designer value. A missing "response" key throws and faults the
                          ' task.
                          If dicSettingValue("response") = "OK" Then
                              Dim setting_value As String = dicSettingValue("SettingValue")
                              Me.UpdateControl(setting.AssociatedControl, setting_value)
                          End If
                      End Sub
                          )
                      )
        Next

        ' Both catch blocks end the task normally, so a satellite lookup failure never stops the
        ' load. The home site name and install button are set only when a non-blank name comes
        ' back.
        LoadTasks.Add(Task.Run(
                      Async Function()
                          Dim LocalSatInfo As SatelliteInfo = Nothing
                          Try
                              LocalSatInfo = Await GallaLia.Central.ClientFunctions.CollectLocalSatelliteInfoAsync(Me.GetConnectionToServiceResult.NetworkDetails)
                          Catch ex As DatastoreInternalException
                              Return
                          Catch ex As Exception

                          End Try

                          If LocalSatInfo IsNot Nothing AndAlso Not String.IsNullOrWhiteSpace(LocalSatInfo.Name) Then
                              Me.CtrlCentralSettings1.SatelliteInfo = LocalSatInfo

                              UpdateControl(Me.CtrlCentralSettings1.txtHomeSiteName, LocalSatInfo.Name)
                              UpdateControl(Me.CtrlCentralSettings1.installButton, True)

                          End If
                      End Function
                          )
                      )


        Try
            ' Awaiting WhenAll rethrows one exception from the failed tasks. An authentication
            ' failure gets its own message; any other failure shows the full exception text.
            Await Task.WhenAll(LoadTasks)
        Catch ex As DatastoreAuthException
            XtraMessageBox.Show("Failed to authenticate with local system. The application will now close.", "Authentication Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Application.Exit()
            Return
        Catch ex As Exception
            XtraMessageBox.Show("An error has occured:" & Environment.NewLine & Environment.NewLine & ex.ToString(), "Error loading config", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Application.Exit()
            Return
        End Try

        ' Reached only when no load task failed.
        Me.CtrlCentralSettings1.EnableToggles()
        ' Set after EnableToggles, once every control holds its loaded value.
        Me.CtrlCentralSettings1.HasLoaded = True
        ' Brings the form forward after the splash and login dialog have closed.
        Me.Activate()
    End Sub


    Private Async Sub thinkingButton_Click(sender As Object, e As EventArgs) Handles thinkingButton.Click
    End Sub

End Class
