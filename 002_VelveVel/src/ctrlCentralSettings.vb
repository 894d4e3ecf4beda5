' Serves as a settings panel for the central-sync client service. It takes its service monitor
' from the parent main form and validates the satellite name and the HTTPS server URL. It also
' keeps at least one of the staff and non-staff sync switches switched on. Saving writes the
' switch values, the sync interval and the credentials through the service connection in parallel
' background tasks, creates or renames the local satellite record, and clears stored last-update
' markers when certain settings are written. Licence checks against the typed values and the
' running service run alongside the save, and their outcomes are merged into one status message.
' Click handlers detach themselves while busy and reattach when done, and label updates from
' background threads go through Invoke.
Imports DevExpress.XtraEditors
Imports GallaLia
Imports BranoLio
Imports SelvoNia.Structures
Imports System.Threading

Public Class ctrlCentralSettings
    ''' <summary>
    ''' Taken from the parent frmMain in the Load handler; confirmButton_Click restarts it on a pool
    ''' thread after a successful save, so the control must have loaded before that button is used.
    ''' </summary>
    Private serviceMonitor As ServiceMonitor

    ''' <summary>
    ''' UpdateSetting throws InvalidOperationException while this is False, so every save path
    ''' depends on it being set to True first; this class only reads it.
    ''' </summary>
    Public Property HasLoaded As Boolean = False

    ''' <summary>
    ''' Nothing means no local satellite record is known yet; SaveSettings then creates one instead
    ''' of updating it.
    ''' </summary>
    Private satellite As SatelliteInfo = Nothing

    Public Property SatelliteInfo As SatelliteInfo
        Get
            Return satellite
        End Get
        Set(value As SatelliteInfo)
            satellite = value
        End Set
    End Property

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Protected Overrides Sub OnResize(e As EventArgs)
        MyBase.OnResize(e)
        ' Runs after the base handler so the footer spacing is recomputed on every size change.
        ReizeButtonLayout()
    End Sub

    Private Sub ReizeButtonLayout()
        'Get the width of the footerLayout
        Dim footerLayoutWidth As Integer = EmptySpaceItem11.Width
        ' Example: a footer width of 601 and a button group of 200 leave 401; CInt(401 / 2) rounds
        ' 200.5 to the even value 200, so EmptySpaceItem2 gets about half of the leftover width.
        Dim remainingLayoutArea As Integer = footerLayoutWidth - LayoutControlGroup4.Width
        EmptySpaceItem2.Width = CInt(remainingLayoutArea / 2)
    End Sub

    Private Sub loaded(sender As Object, e As EventArgs) Handles Me.Load
        ' ParentForm must be a frmMain or CType throws; the same cast is repeated throughout the
        ' class wherever network details or permissions are needed.
        Dim parentForm As frmMain = CType(Me.ParentForm, frmMain)
        serviceMonitor = parentForm.CentralServiceMonitor
    End Sub

    ''' <summary>
    ''' Calls SetSetting() in the GallaLia.
    ''' </summary>
    ''' <param name="SettingName">Name of the setting to set.</param>
    ''' <param name="SettingValue">Value to set.</param>
    ''' <returns>True if successful, exception otherwise.</returns>
    Function UpdateSetting(SettingName As String, SettingValue As String) As Boolean
        ' Guard for callers such as SaveSettings: writing before the control is marked loaded
        ' fails fast instead of contacting the service.
        If Not HasLoaded Then Throw New InvalidOperationException("Not yet loaded")
        Dim result As Dictionary(Of String, String)
        Select Case SettingName
            ' Changing any of these settings deletes three stored last-update markers through the
            ' service connection before the new value is written.
            Case "<NorleTraCentralSyncPersonnelDocuments>",
                 "<NorleTraCentralSyncDBSChecks>",
                 "<NorleTraCentralSyncDBSCustomFields>",
                 "<NorleTraCentralURL>",
                 "<NorleTraCentralSyncDBSImages>",
                 "<NorleTraCentralSyncBasicDetailsOnly>",
                 "<NorleTraCentralPersistStaffFlagOnPush>"
                'Invalidate last updated times
                ClientFunctions.DelSetting(CType(ParentForm, frmMain).GetConnectionToServiceResult.NetworkDetails, "<NorleTraCentralLastPersonnelRecordUpdate>")
                ClientFunctions.DelSetting(CType(ParentForm, frmMain).GetConnectionToServiceResult.NetworkDetails, "<NorleTraCentralLastNonSyncToAllRecordUpdate>")
                ClientFunctions.DelSetting(CType(ParentForm, frmMain).GetConnectionToServiceResult.NetworkDetails, "<NorleTraCentralLastPersonnelClientRecordUpdate>")

            ' The staff, non-staff and persist-staff settings clear a wider set: the personnel
            ' event marker, the three record markers and both scancode markers.
            Case "<NorleTraCentralSyncStaff>",
                 "<NorleTraCentralSyncNonStaff>",
                 "<NorleTraCentralPersistStaffFlag>"
                'Invalidate last updated times
                ClientFunctions.DelSetting(CType(ParentForm, frmMain).GetConnectionToServiceResult.NetworkDetails, "<NorleTraCentralLastPersonnelEventUpdate>")
                ClientFunctions.DelSetting(CType(ParentForm, frmMain).GetConnectionToServiceResult.NetworkDetails, "<NorleTraCentralLastPersonnelRecordUpdate>")
                ClientFunctions.DelSetting(CType(ParentForm, frmMain).GetConnectionToServiceResult.NetworkDetails, "<NorleTraCentralLastNonSyncToAllRecordUpdate>")
                ClientFunctions.DelSetting(CType(ParentForm, frmMain).GetConnectionToServiceResult.NetworkDetails, "<NorleTraCentralLastPersonnelClientRecordUpdate>")

                'Invalidate last updated scancodes.
                ClientFunctions.DelSetting(CType(ParentForm, frmMain).GetConnectionToServiceResult.NetworkDetails, "<NorleTraCentralLastFullScancodeUpdate>")
                ClientFunctions.DelSetting(CType(ParentForm, frmMain).GetConnectionToServiceResult.NetworkDetails, "<NorleTraCentralLastScancodeUpdate>")
        End Select


        ' Runs after the deletions above, so the markers are already cleared even if this write
        ' then fails.
        result = ClientFunctions.SetSetting(CType(ParentForm, frmMain).GetConnectionToServiceResult.NetworkDetails, SettingName, SettingValue)
        ' The function never returns False: it returns True on an "OK" response and otherwise
        ' throws with the service's message, which callers see as a faulted task.
        If result.Item("response") = "OK" Then
            Return True
        Else
            Throw New Exception(result.Item("message"))
        End If
    End Function

    Public Sub EnableToggles()
        'Enable the toggle buttons
        Try
            ' Only users with the central manager permission get these switches and their layout
            ' items enabled; any exception, such as a failed cast of ParentForm, is swallowed and
            ' leaves them as they were.
            If CType(ParentForm, frmMain).NorletraCentralManagerPermission = True Then
                swSyncDBSChecks.Enabled = True
                swSyncImages.Enabled = True
                swSyncCustomFields.Enabled = True
                swSyncDocuments.Enabled = True
                LayoutControlItem3.Enabled = True
                LayoutControlItem11.Enabled = True
                LayoutControlItem4.Enabled = True
                LayoutControlItem5.Enabled = True
            End If
        Catch ex As Exception

        End Try


    End Sub

    Private Sub swSyncStaff_EditValueChanged(sender As Object, e As EventArgs) Handles swSyncStaff.EditValueChanged
        ' Turning this switch off while Sync Non-Staff is already off shows a warning and turns it
        ' back on; that change raises this event again, but the check then passes because the
        ' switch is on.
        If Not CheckStaffToggles() Then
            swSyncStaff.EditValue = True
        End If
    End Sub

    Private Sub swSyncNonStaff_EditValueChanged(sender As Object, e As EventArgs) Handles swSyncNonStaff.EditValueChanged
        ' Mirror of the Sync Staff handler: at least one of the two switches always ends up on.
        If Not CheckStaffToggles() Then
            swSyncNonStaff.EditValue = True
        End If
    End Sub

    Private Function CheckStaffToggles() As Boolean
        ' Returns False only when both switches read False; EditValue is expected to hold a
        ' Boolean for DirectCast to succeed.
        If Not DirectCast(swSyncStaff.EditValue, Boolean) AndAlso Not DirectCast(swSyncNonStaff.EditValue, Boolean) Then
            XtraMessageBox.Show("Both Sync Staff and Sync Non-Staff cannot be set to false, there wouldn't be any records to sync!", "Invalid config", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub txtHomeSiteName_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles txtHomeSiteName.Validating
        Dim txtSender As String = CType(sender, DevExpress.XtraEditors.TextEdit).Text

        ' Blank, whitespace-only or longer-than-100-character names cancel validation; a name of
        ' exactly 100 characters passes and 101 fails.
        If String.IsNullOrEmpty(txtSender) OrElse String.IsNullOrWhiteSpace(txtSender) OrElse txtSender.Length > 100 Then
            e.Cancel = True
        End If
    End Sub

    Private Sub txtHomeSiteName_InvalidValue(sender As Object, e As DevExpress.XtraEditors.Controls.InvalidValueExceptionEventArgs) Handles txtHomeSiteName.InvalidValue
        ' NoAction keeps the editor from raising an exception for the invalid value; the ErrorText
        ' below is picked by the same checks that Validating uses.
        e.ExceptionMode = DevExpress.XtraEditors.Controls.ExceptionMode.NoAction

        Dim textBoxSender As String = CType(sender, DevExpress.XtraEditors.TextEdit).Text

        'If text box is empty
        If String.IsNullOrEmpty(textBoxSender) OrElse String.IsNullOrWhiteSpace(textBoxSender) Then
            e.ErrorText = "Satellite name cannot be empty"
        ElseIf textBoxSender.Length > 100 Then
            e.ErrorText = "Satellite name is too long"
        End If
    End Sub

    Private Sub txtNorleTraCentralURL_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles txtNorleTraCentralURL.Validating

        Dim textBoxSender As String = CType(sender, DevExpress.XtraEditors.TextEdit).Text
        Dim createUriResult As Uri = Nothing

        ' Requires an absolute URI: a bare host or a relative path fails to parse here and cancels
        ' validation.
        Dim createUriSuccess As Boolean = Uri.TryCreate(textBoxSender, UriKind.Absolute, createUriResult)

        'If Uri isn't absolute.
        If Not createUriSuccess Then
            e.Cancel = True
            Exit Sub
            'If protocol isn't https.
        ElseIf createUriResult.Scheme <> System.Uri.UriSchemeHttps Then
            ' Uri normalises the scheme to lowercase, so a URL typed with HTTPS in capitals still
            ' passes, while an http address is rejected.
            e.Cancel = True
            Exit Sub
        Else

        End If


    End Sub

    Private Sub txtNorleTraCentralURL_InvalidValue(sender As Object, e As DevExpress.XtraEditors.Controls.InvalidValueExceptionEventArgs) Handles txtNorleTraCentralURL.InvalidValue
        e.ExceptionMode = DevExpress.XtraEditors.Controls.ExceptionMode.NoAction

        Dim textBoxSender As String = CType(sender, DevExpress.XtraEditors.TextEdit).Text
        Dim createUriResult As Uri = Nothing

        ' Repeats the Validating checks so the error text names which rule failed: not absolute,
        ' or not HTTPS.
        Dim createUriSuccess As Boolean = Uri.TryCreate(textBoxSender, UriKind.Absolute, createUriResult)

        'If Uri isn't absolute.
        If Not createUriSuccess Then
            e.ErrorText = "URL is not valid or absolute"
            Exit Sub
            'If protocol isn't https.
        ElseIf createUriResult.Scheme <> System.Uri.UriSchemeHttps Then
            e.ErrorText = "Protocol is not HTTPS"
            Exit Sub
        Else

        End If



    End Sub

    Private Function CentralNetworkInfoFromUi() As GallaLia.NetworkInfo
        'Create and populate networkinfo object.
        Dim networkInfo As New GallaLia.NetworkInfo
        ' Reads straight from the text boxes, so a connection test or licence check uses the
        ' values as typed, even before they are saved.
        networkInfo.baseUrl = txtNorleTraCentralURL.Text
        networkInfo.userName = txtNorleTraCentralUsername.Text
        networkInfo.userPassword = txtNorleTraCentralPassword.Text
        networkInfo.partnerId = "YOUR_PARTNER_ID"
        ' The proxy settings come from the running service's network details, not from this panel.
        networkInfo.proxyInfo = ServiceConnection.GetProxyInfo(CType(ParentForm, frmMain).GetConnectionToServiceResult.NetworkDetails)
        Return networkInfo
    End Function

    Public Sub ShowLicenceInfo()
        'Check licence expiration info
        Dim centralLicenceExpiryDate As DateTime = Date.MinValue
        Try
            ' Any failure here, including a bad cast of ParentForm, falls through to the exception
            ' overload of UpdateLicenceLabel.
            centralLicenceExpiryDate = LicenceInfo.ClientLicenceExpiration(CType(ParentForm, frmMain).GetConnectionToServiceResult.NetworkDetails)


            ' Only a date strictly later than now counts as licensed; an expiry equal to the
            ' current time shows as expired.
            If centralLicenceExpiryDate > Date.Now Then
                'If licence is valid, show that
                UpdateLicenceLabel(True, centralLicenceExpiryDate)
            Else
                'Show expired info
                UpdateLicenceLabel(False, centralLicenceExpiryDate)
            End If

        Catch ex As Exception
            UpdateLicenceLabel(ex)
        End Try

    End Sub

    Private Sub UpdateLicenceLabel(ex As Exception)
        Dim labelText As String = "Error whilst checking licence: " & ex.Message
        Dim imagePath As String = "images/actions/warning_32x32.png"

        ' ShowLicenceInfo can run on a pool thread (see LabelControl1_Click), so the label is
        ' changed through Invoke on the UI thread.
        LabelControl1.Invoke(Sub()
                                 LabelControl1.Text = labelText
                                 LabelControl1.Appearance.Image = DevExpress.Images.ImageResourceCache.Default.GetImage(imagePath)
                             End Sub)
    End Sub

    Private Sub UpdateLicenceLabel(licenced As Boolean, dt As DateTime)
        Dim labelText As String = ""
        Dim imagePath As String = ""

        If licenced Then
            ' The date is shown as two-digit day, abbreviated month name and four-digit year.
            labelText = "Central Client Service Licenced (Valid until: " + dt.ToString("dd MMM yyyy") + ")"
            imagePath = "images/actions/apply_32x32.png"

        Else
            ' Date.MinValue is the unset default, so it is reported as a checking error rather
            ' than as an expiry date.
            If dt = Date.MinValue Then
                labelText = "Error whilst checking licence"
                imagePath = "images/actions/warning_32x32.png"
            Else
                labelText = "Central Client Service Unlicenced (Expired: " + dt.ToString("dd MMM yyyy") + ")"
                imagePath = "images/actions/cancel_32x32.png"
            End If
        End If

        LabelControl1.Invoke(Sub()
                                 LabelControl1.Text = labelText
                                 LabelControl1.Appearance.Image = DevExpress.Images.ImageResourceCache.Default.GetImage(imagePath)
                             End Sub)
    End Sub

    Private Sub installButton_Click(sender As Object, e As EventArgs) Handles installButton.Click
        ' Detaching the handler stops further clicks from starting a second auth or installer
        ' dialog while this one is open.
        RemoveHandler installButton.Click, AddressOf installButton_Click
        Try
            'If unauthenticated, show auth form.
            If CType(ParentForm, frmMain).NorletraCentralManagerPermission = False Then
                ' Without the manager permission, the auth dialog must return OK before
                ' installation can proceed.
                Using authForm As New AuthForm
                    Dim result As DialogResult = authForm.ShowDialog()
                    'If authentication failed or aborted, exit function.
                    If result <> DialogResult.OK Then
                        ' Exit Sub inside the Try still runs the Finally block, so the click
                        ' handler is reattached even when authentication is cancelled.
                        Exit Sub
                    End If
                End Using
            End If


            InstallService()

        Finally
            AddHandler installButton.Click, AddressOf installButton_Click
        End Try
    End Sub

    Private Sub InstallService()
        Using installerForm As New ServiceInstallerForm
            Dim result As DialogResult = installerForm.ShowDialog
            If result = DialogResult.OK Then
                ' The service monitor is reloaded only when the installer dialog reports OK.
                CType(ParentForm, frmMain).ReloadServiceMonitor()
            End If
        End Using
    End Sub

    Private Async Sub confirmButton_Click(sender As Object, e As EventArgs) Handles confirmButton.Click
        ' Detached for the whole save so repeated clicks during the awaits cannot start
        ' overlapping saves; the Finally block reattaches it.
        RemoveHandler confirmButton.Click, AddressOf confirmButton_Click

        Try
            'If unauthenticated, show auth form.
            If CType(ParentForm, frmMain).NorletraCentralManagerPermission = False Then
                Using authForm As New AuthForm
                    Dim result As DialogResult = authForm.ShowDialog()
                    'If authentication failed or aborted, exit function.
                    If result <> DialogResult.OK Then
                        Exit Sub
                    End If
                End Using
            End If

            ' Checked again here because the Validating rule only fires when the editor loses
            ' focus.
            If String.IsNullOrWhiteSpace(txtHomeSiteName.Text) Then
                XtraMessageBox.Show("You can't leave the Satellite name empty!", "Invalid config", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            ' Same rule as CheckStaffToggles, checked on IsOn before anything is written.
            If swSyncStaff.IsOn = False AndAlso swSyncNonStaff.IsOn = False Then
                XtraMessageBox.Show("Both 'sync staff' and 'sync non-staff' are set to false. Please enable at least one of them!", "Invalid config", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            ' All three licence checks and the save start before anything is awaited, so they run
            ' concurrently: the first uses the typed credentials, the other two use the running
            ' service's details.
            Dim expCheckTask As Task(Of Date) = LicenceInfo.CentralLicenceExpiration(CentralNetworkInfoFromUi())
            Dim licCheckTask As Task(Of Date) = Task.Run(Function() LicenceInfo.ClientLicenceExpiration(CType(ParentForm, frmMain).GetConnectionToServiceResult.NetworkDetails))
            Dim localExpCheckTask As Task(Of Date) = LicenceInfo.CentralLicenceExpiration(CType(ParentForm, frmMain).GetConnectionToServiceResult.NetworkDetails)

            Dim saveTask As Task(Of Boolean) = SaveSettings()
            Try
                ' WhenAll completes only after every task has finished; its exception is discarded
                ' because each task's own state is inspected below.
                Await Task.WhenAll(expCheckTask, licCheckTask, localExpCheckTask, saveTask)
            Catch ex As Exception
            End Try

            If Not saveTask.IsFaulted AndAlso saveTask.Result Then
                ' The restart runs on a pool thread and is not awaited, so the status message does
                ' not wait for it; it happens only if the save returned True.
                Task.Run(Sub() serviceMonitor.Restart()).ConfigureAwait(False)
            End If


            Dim statusMessageBuilder As New System.Text.StringBuilder
            Dim allSuccessful As Boolean = True

            'Save Settings status
            If saveTask.IsCompleted AndAlso Not saveTask.IsFaulted AndAlso saveTask.Result Then
                statusMessageBuilder.Append("Settings saved successfully!")
                ' The install button is enabled only after settings have been saved successfully.
                installButton.Enabled = True

            ElseIf saveTask.IsFaulted Then
                'Save failed. Retrieve error message.
                allSuccessful = False
                ' Lists the message of each inner exception of the faulted save task on its own
                ' line.
                statusMessageBuilder.Append("One or more settings failed to save. Error(s): " + Environment.NewLine + Environment.NewLine + String.Join(Environment.NewLine, saveTask.Exception.InnerExceptions.Select(Function(x) x.Message)))
            Else
                'Save failed, but in an unspecified way (no exception thrown)
                statusMessageBuilder.Append("One or more settings failed to save.")
            End If

            'Central server licence expiration
            If expCheckTask.IsCompleted AndAlso Not expCheckTask.IsFaulted Then
                'If expired, show warning.
                If expCheckTask.Result <= Date.Now Then
                    allSuccessful = False
                    statusMessageBuilder.Append(Environment.NewLine)
                    statusMessageBuilder.Append(Environment.NewLine)
                    statusMessageBuilder.Append("Warning: Central Server Licence has expired.")
                End If
            Else
                ' Any result other than a successful completion lands here and makes the outcome
                ' unsuccessful.
                allSuccessful = False
                'Licence check failed, show exception message
                Select Case expCheckTask.Exception.InnerException.GetType
                    ' Select Case on the type matches exact types only, so a subclass of either
                    ' exception falls to Case Else.
                    Case GetType(DatastoreAuthException)
                        statusMessageBuilder.Append(Environment.NewLine)
                        statusMessageBuilder.Append(Environment.NewLine)
                        statusMessageBuilder.Append("Warning: Failed to authenticate with Central Server.")

                    Case GetType(DatastoreInternalException)
                        statusMessageBuilder.Append(Environment.NewLine)
                        statusMessageBuilder.Append(Environment.NewLine)
                        statusMessageBuilder.Append("Warning: Internal server error when communicating with Central Server")

                    Case Else
                        statusMessageBuilder.Append(Environment.NewLine)
                        statusMessageBuilder.Append(Environment.NewLine)
                        statusMessageBuilder.Append("Warning: Error whilst checking Central Server connection: ")
                        statusMessageBuilder.Append(expCheckTask.Exception.Message)
                End Select
            End If

            'Central client licence expiration
            If licCheckTask.IsCompleted AndAlso Not licCheckTask.IsFaulted Then
                'If expired, show warning.
                If licCheckTask.Result <= Date.Now Then
                    allSuccessful = False
                    statusMessageBuilder.Append(Environment.NewLine)
                    statusMessageBuilder.Append(Environment.NewLine)
                    statusMessageBuilder.Append("Warning: Central Client Licence has expired.")
                End If
            Else
                allSuccessful = False
                'Licence check failed, show exception message
                statusMessageBuilder.Append(Environment.NewLine)
                statusMessageBuilder.Append(Environment.NewLine)
                ' A failed client licence check is reported with the task's exception message and
                ' marks the save as not fully successful.
                statusMessageBuilder.Append("Error whilst checking Central Client Licence: " + licCheckTask.Exception.Message)
            End If


            'Local Central Server licence
            If localExpCheckTask.IsCompleted AndAlso Not localExpCheckTask.IsFaulted Then
                'If this unit holds a valid server licence, show warning.
                If localExpCheckTask.Result > Date.Now Then
                    ' Here a valid licence is the problem: it means this unit answers as a Central
                    ' Server, so the outcome is marked unsuccessful; a failed check is ignored.
                    allSuccessful = False
                    statusMessageBuilder.Append(Environment.NewLine)
                    statusMessageBuilder.Append(Environment.NewLine)
                    statusMessageBuilder.Append("<b>Warning: This unit is configured as a Central Server - DO NOT CONTINUE BEFORE FIXING THIS!</b>")

                End If
            End If



            If allSuccessful Then
                XtraMessageBox.Show(statusMessageBuilder.ToString, "Settings saved successfully!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' Only after a fully successful save is the user offered to install a missing
                ' service.
                If Not CentralServiceInstaller.CheckServiceInstalled Then
                    Dim message = XtraMessageBox.Show("The Central Client Service currently isn't installed. Would you like to install it now?", "Service Installation", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If message = DialogResult.Yes Then
                        InstallService()
                    End If
                End If
            Else
                ' The final True argument allows HTML text, which renders the bold tags in the
                ' Central Server warning.
                XtraMessageBox.Show(statusMessageBuilder.ToString, "Issues whilst saving", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, DevExpress.Utils.DefaultBoolean.True)
            End If

        Catch ex As Exception
            ' Catches failures outside the awaited tasks, such as a bad ParentForm cast or an
            ' exception thrown while building the status text.
            XtraMessageBox.Show("An error has occured:" + Environment.NewLine + Environment.NewLine + ex.Message, "Error saving config", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Runs on every exit path, including the early Exit Sub returns above.
            AddHandler confirmButton.Click, AddressOf confirmButton_Click
        End Try


    End Sub

    Private Async Function SaveSettings() As Task(Of Boolean)
        ' Each setting is written in its own Task.Run through UpdateSetting, so the writes go out
        ' in parallel and any of them can fault on its own.
        Dim tasks As New List(Of Task(Of Boolean))
        'Save staff toggle
        tasks.Add(Task.Run(Function() UpdateSetting("<NorleTraCentralSyncStaff>", CType(IIf(swSyncStaff.IsOn = True, "1", "0"), String))))
        'Save DBS Toggle
        tasks.Add(Task.Run(Function() UpdateSetting("<NorleTraCentralSyncDBSChecks>", CType(IIf(swSyncDBSChecks.IsOn = True, "1", "0"), String))))
        'Save Non-Staff Toggle
        tasks.Add(Task.Run(Function() UpdateSetting("<NorleTraCentralSyncNonStaff>", CType(IIf(swSyncNonStaff.IsOn = True, "1", "0"), String))))
        'Save Documents Toggle
        tasks.Add(Task.Run(Function() UpdateSetting("<NorleTraCentralSyncPersonnelDocuments>", CType(IIf(swSyncDocuments.IsOn = True, "1", "0"), String))))
        'Save Custom Fields Toggle
        tasks.Add(Task.Run(Function() UpdateSetting("<NorleTraCentralSyncDBSCustomFields>", CType(IIf(swSyncCustomFields.IsOn = True, "1", "0"), String))))
        'Save Basic Details Toggle
        tasks.Add(Task.Run(Function() UpdateSetting("<NorleTraCentralSyncBasicDetailsOnly>", CType(IIf(swSyncBasicDetailsOnly.IsOn = True, "1", "0"), String))))
        'Save Image Toggle
        tasks.Add(Task.Run(Function() UpdateSetting("<NorleTraCentralSyncDBSImages>", CType(IIf(swSyncImages.IsOn = True, "1", "0"), String))))
        'Save Persist Staff Flag Toggle
        tasks.Add(Task.Run(Function() UpdateSetting("<NorleTraCentralPersistStaffFlag>", CType(IIf(swPersistStaffFlag.IsOn = True, "1", "0"), String))))
        'Save Persis Staff Flag Push Toggle
        tasks.Add(Task.Run(Function() UpdateSetting("<NorleTraCentralPersistStaffFlagOnPush>", CType(IIf(swPersistStaffFlagPush.IsOn = True, "1", "0"), String))))
        'Save Verbose Logging Toggle
        tasks.Add(Task.Run(Function() UpdateSetting("<NorleTraCentralVerboseLogging>", CType(IIf(swVerboseLogging.IsOn = True, "1", "0"), String))))
        'Save Sync Interval
        tasks.Add(Task.Run(Function() UpdateSetting("<NorleTraCentralPersonnelSyncInterval>", CType(tbSyncPersonnelInterval.Value.ToString, String))))

        'Save Central password
        tasks.Add(Task.Run(Function() UpdateSetting("<NorleTraCentralPassword>", CStr(txtNorleTraCentralPassword.EditValue))))
        'Save Central url
        tasks.Add(Task.Run(Function() UpdateSetting("<NorleTraCentralURL>", CStr(txtNorleTraCentralURL.EditValue))))
        'Save Central username
        tasks.Add(Task.Run(Function() UpdateSetting("<NorleTraCentralUsername>", CStr(txtNorleTraCentralUsername.EditValue))))

        'Save Satellite info
        'If unedited, create it.
        If SatelliteInfo Is Nothing Then
            ' With no known satellite record, one is created using the typed name; this task joins
            ' the same list as the setting writes.
            tasks.Add(Task.Run(Async Function() Await GallaLia.Central.ClientFunctions.CreateLocalSatelliteInfoAsync(CType(ParentForm, frmMain).GetConnectionToServiceResult.NetworkDetails, txtHomeSiteName.Text)))
        Else
            'If already exists, check if name has changed, and update it.
            If SatelliteInfo.Name <> txtHomeSiteName.Text Then
                ' The in-memory record is renamed before the update is sent, so SatelliteInfo
                ' keeps the new name even if the update fails.
                SatelliteInfo.Name = txtHomeSiteName.Text
                tasks.Add(Task.Run(Async Function() Await GallaLia.Central.ClientFunctions.UpdateLocalSatelliteInfoAsync(CType(ParentForm, frmMain).GetConnectionToServiceResult.NetworkDetails, SatelliteInfo)))
            End If
        End If

        ' If any write faulted, this await rethrows, so SaveSettings returns a faulted task that
        ' confirmButton_Click reports from saveTask.Exception.
        Await Task.WhenAll(tasks)

        If tasks.Where(Function(x) x.IsFaulted).Count > 0 Then
            Throw New InvalidOperationException(
                "The following errors occured: " + Environment.NewLine + Environment.NewLine + String.Join(
                    Environment.NewLine + Environment.NewLine,
                    tasks.Where(Function(x) x.IsFaulted).
                        Select(Function(x) x.Exception.Message)))
        End If

        ' A task returning False makes the whole save return False, which confirmButton_Click
        ' reports as an unspecified failure.
        If tasks.Where(Function(x) x.Result = False).Count > 0 Then
            Return False
        End If

        Return True
    End Function

    Private Async Sub testConnectionButton_Click(sender As Object, e As EventArgs) Handles testConnectionButton.Click
        RemoveHandler testConnectionButton.Click, AddressOf testConnectionButton_Click
        testConnectionButton.StartAnimation()
        ' Detaching the handler and showing a spinner mark the test as in progress, and the button
        ' is not clickable again until the result has been shown.
        testConnectionButton.ImageOptions.Image = My.Resources.small_spinny_boy

        ''Test connection to Central
        Dim licTask As Task(Of Date) = LicenceInfo.CentralLicenceExpiration(CentralNetworkInfoFromUi)

        Dim dotCount As Integer = 0
        ' Completion is checked only after each full cycle of four frames (about one second), so
        ' the label cycles "Connecting" with zero to three dots, and the result can appear up to a
        ' second late.
        While Not licTask.IsCompleted AndAlso Not licTask.IsFaulted
            For dotCount = 0 To 3 Step 1
                LabelControl2.Text = "Connecting" + String.Concat(Enumerable.Repeat(Of String)(".", dotCount))
                Await Task.Delay(250)
            Next
        End While

        Dim licDate As Date = Date.MinValue
        Try
            ' Awaiting the task rethrows its original exception, not an AggregateException, so the
            ' typed Catch blocks below can match it.
            licDate = Await licTask
            LabelControl2.Text = "Connection successful." + Environment.NewLine + "Central Server licence expiration date: " + licDate.ToString("dd MMM yyyy")
        Catch ex As DatastoreAuthException
            LabelControl2.Text = "Failed to authenticate"
        Catch ex As DatastoreInternalException
            LabelControl2.Text = "Internal Server Error: " + ex.Message
        Catch ex As Exception
            LabelControl2.Text = "Error: " + ex.Message
        End Try

        ' The stock radio icon and animation are restored, then the handler is reattached,
        ' whatever the test outcome.
        testConnectionButton.ImageOptions.Image = DevExpress.Images.ImageResourceCache.Default.GetImage("images/communication/radio_32x32.png")
        testConnectionButton.StopAnimation()
        AddHandler testConnectionButton.Click, AddressOf testConnectionButton_Click

    End Sub

    Private Async Sub LabelControl1_Click(sender As Object, e As EventArgs) Handles LabelControl1.Click
        RemoveHandler LabelControl1.Click, AddressOf LabelControl1_Click

        'Start button animation
        LabelControl1.StartAnimation()
        ' The handler is detached and an animated image is shown while the check is pending.
        LabelControl1.Appearance.Image = My.Resources._30

        'Check+show licence info
        Await Task.Delay(1500)
        ' ShowLicenceInfo runs on a pool thread after a 1.5-second delay; its label updates reach
        ' the UI thread through Invoke in UpdateLicenceLabel.
        Await Task.Run(Sub() ShowLicenceInfo())

        'Stop button animation
        LabelControl1.StopAnimation()

        ' Reattached only after the check finishes, so clicks during the check are ignored.
        AddHandler LabelControl1.Click, AddressOf LabelControl1_Click
    End Sub
End Class
