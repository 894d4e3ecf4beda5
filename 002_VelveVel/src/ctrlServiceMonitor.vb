' A WinForms user control that shows a Windows service's status, lets the user stop, start or
' restart it, and lists entries from one event log in a DevExpress grid. Init runs on Load. It
' fetches the monitor from the parent frmMain and fills the grid after a short delay. It then
' starts two background loops: one reloads the grid every 15 s while keeping the view layout, and
' one polls the service status every 5 s. Two one-slot AsyncSemaphores serialize status-label
' changes and grid reloads. Click handlers detach themselves and their siblings while they run, so
' clicks during an operation are not handled.
Imports Microsoft.VisualStudio.Threading

Public Class ctrlServiceMonitor
    Private mainForm As frmMain
    Private centralMonitor As ServiceMonitor
    Private refreshStatusPeriodicallyTask As Task
    Private refreshEventsPeriodicallyTask As Task
    ''' <summary>
    ''' Shared by both loops and cancelled only in the Disposed handler. The status loop checks only
    ''' the flag, so it ends after its current 5 s delay.
    ''' </summary>
    Private loopCancellation As System.Threading.CancellationTokenSource = New System.Threading.CancellationTokenSource()
    ''' <summary>
    ''' The EventLog whose Entries are bound to the grid. It is kept so it can be disposed when a
    ''' reload replaces it or when the control is disposed.
    ''' </summary>
    Private currentAppLog As EventLog

    ''' <summary>
    ''' Used by UpdateGridWithState to save the event view's layout before each rebind and restore
    ''' it afterwards.
    ''' </summary>
    Private gridState As GridControlState = New GridControlState({New GridControlState.ViewDescriptor("", "Index")})
    ''' <summary>
    ''' Has one slot, so RefreshServiceStatus and the stop, start and restart actions never change
    ''' the status label at the same time.
    ''' </summary>
    Private labelSemaphore As AsyncSemaphore = New AsyncSemaphore(1)
    ''' <summary>
    ''' Has one slot, so a periodic reload and a button-driven reload never rebind the grid
    ''' concurrently.
    ''' </summary>
    Private gridSemaphore As AsyncSemaphore = New AsyncSemaphore(1)

    Sub New()
        ' This call is required by the designer.
        InitializeComponent()

    End Sub

    Private Sub loaded(sender As Object, e As EventArgs) Handles Me.Load
        Me.Init()
    End Sub
    Private Sub ctrlServiceMonitor_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        loopCancellation.Cancel()
        ' Releases the log still bound to the grid; earlier logs were disposed as they were
        ' replaced.
        If currentAppLog IsNot Nothing Then currentAppLog.Dispose()
    End Sub
    Public Sub Init()

        ' CType throws unless the parent form is a frmMain. Calling Init from Load means the
        ' control is already sited on its form.
        mainForm = CType(Me.ParentForm, frmMain)
        centralMonitor = mainForm.CentralServiceMonitor

        ' update the events grid asynchronously in a thread so that the UI stays responsive
        ' give the UI 0.5s to settle first, so we don't block it
        Task.Run(Async Sub()
                     ' Runs on the thread pool, so the half-second wait does not block the UI
                     ' thread.
                     Await Task.Delay(500)
                     ' Invoke marshals onto the UI thread, because the grid's DataSource must be
                     ' set there.
                     GridControl1.Invoke(Sub() UpdateEventsGrid())
                     GridControl1.Invoke(Sub()
                                             'Update the scroll pos and index
                                             eventGridView.SortInfo.Add(New DevExpress.XtraGrid.Columns.GridColumnSortInfo(eventTimeColumn, DevExpress.Data.ColumnSortOrder.Descending))
                                             ' BestFitColumns sizes every column to its content;
                                             ' the two fixed widths that follow override that for
                                             ' the time and type columns.
                                             eventGridView.BestFitColumns()
                                             eventTimeColumn.Width = 120
                                             eventTypeColumn.Width = 80
                                             ' With the descending time sort, row 0 is the newest
                                             ' entry; focusing it raises FocusedRowChanged, which
                                             ' fills MemoEdit1.
                                             eventGridView.FocusedRowHandle = 0
                                             eventGridView.TopRowIndex = 0
                                         End Sub)
                     'Start periodic refresh of event grid
                     refreshEventsPeriodicallyTask = New TaskFactory().StartNew(Async Function()
                                                                                    While Not loopCancellation.IsCancellationRequested
                                                                                        Try
                                                                                            ' The delay comes before the reload, so the first
                                                                                            ' periodic refresh happens 15 s after the initial
                                                                                            ' fill. On cancellation the delay throws, the Catch
                                                                                            ' swallows it, and the While test ends the loop.
                                                                                            Await Task.Delay(15000, loopCancellation.Token)
                                                                                            ' Any failure of a reload is swallowed and retried
                                                                                            ' after the next 15 s delay.
                                                                                            Await UpdateGridWithState()
                                                                                        Catch
                                                                                            'Ignore and try again...
                                                                                        End Try
                                                                                    End While
                                                                                End Function, TaskCreationOptions.LongRunning)
                 End Sub).ConfigureAwait(False)

        'Get the current service status
        If Not centralMonitor.IsInstalled Then
            ' Without the service there is nothing to control, so the buttons are disabled, their
            ' handlers are detached and no status loop is started.
            Me.restartButton.Enabled = False
            Me.stopStartButton.Enabled = False
            RemoveHandler Me.restartButton.Click, AddressOf restartButton_Click
            RemoveHandler Me.stopStartButton.Click, AddressOf stopStartButton_Click
            RemoveHandler Me.serviceStatusLabel.Click, AddressOf serviceStatusLabel_Click
            Me.serviceStatusLabel.Invoke(Sub()
                                             serviceStatusLabel.Text = "Central Client Service is not installed. Please install and then restart this software."
                                             serviceStatusLabel.Appearance.Image = Nothing
                                         End Sub)
        Else

            refreshStatusPeriodicallyTask = New TaskFactory().StartNew(Async Function()
                                                                           While Not loopCancellation.IsCancellationRequested
                                                                               Try
                                                                                   ' Detaching the label handler stops a click from
                                                                                   ' starting a second refresh while this one holds
                                                                                   ' labelSemaphore.
                                                                                   RemoveHandler serviceStatusLabel.Click, AddressOf serviceStatusLabel_Click
                                                                                   ' Runs synchronously on this pool thread and blocks
                                                                                   ' while another holder has labelSemaphore.
                                                                                   RefreshServiceStatus()
                                                                                   AddHandler serviceStatusLabel.Click, AddressOf serviceStatusLabel_Click
                                                                               Catch
                                                                                   'Ignore and try again...
                                                                               End Try
                                                                               ' Waits 5000 ms, which is 5 s between polls, also
                                                                               ' when RefreshServiceStatus throws.
                                                                               Await Task.Delay(5000)
                                                                           End While
                                                                       End Function, TaskCreationOptions.LongRunning)
        End If
    End Sub
    ''' <summary>
    ''' Builds the label text from the status. Running and StartPending share the tick image;
    ''' Stopped and StopPending share the cancel image. Any other value shows its enum name in
    ''' quotes, for example "Service Status: 'Paused'".
    ''' </summary>
    Private Sub UpdateStatusLabel(status As ServiceProcess.ServiceControllerStatus)
        Dim statusText As String = "Service Status: "
        Dim statusImageUri As String = ""
        Select Case status
            Case ServiceProcess.ServiceControllerStatus.Running
                statusText += "Running"
                statusImageUri = "images/actions/apply_32x32.png"
            Case ServiceProcess.ServiceControllerStatus.StartPending
                statusText += "Starting"
                statusImageUri = "images/actions/apply_32x32.png"
            Case ServiceProcess.ServiceControllerStatus.Stopped
                statusText += "Stopped"
                statusImageUri = "images/actions/cancel_32x32.png"
            Case ServiceProcess.ServiceControllerStatus.StopPending
                statusText += "Stopping"
                statusImageUri = "images/actions/cancel_32x32.png"
            Case Else
                statusText += "'" + status.ToString + "'"
                statusImageUri = "images/programming/technology_32x32.png"
        End Select
        'Update its label
        Me.serviceStatusLabel.Invoke(Sub()
                                         serviceStatusLabel.Text = statusText
                                         ' Runs inside Invoke because the caller is often a
                                         ' background thread.
                                         serviceStatusLabel.Appearance.Image = DevExpress.Images.ImageResourceCache.Default.GetImage(statusImageUri)
                                     End Sub)
    End Sub
    ''' <summary>
    ''' Picks the stop/start button's icon: the delete image while the service is Running or
    ''' StartPending, and the play image for every other status.
    ''' </summary>
    Private Sub UpdateButtonImage(status As ServiceProcess.ServiceControllerStatus)
        Dim statusImageUri As String = ""
        Select Case status
            Case ServiceProcess.ServiceControllerStatus.Running
                statusImageUri = "images/edit/delete_32x32.png"
            Case ServiceProcess.ServiceControllerStatus.StartPending
                statusImageUri = "images/edit/delete_32x32.png"
            Case ServiceProcess.ServiceControllerStatus.Stopped
                statusImageUri = "images/arrows/play_32x32.png"
            Case ServiceProcess.ServiceControllerStatus.StopPending
                statusImageUri = "images/arrows/play_32x32.png"
            Case Else
                statusImageUri = "images/arrows/play_32x32.png"
        End Select

        Me.stopStartButton.Invoke(Sub() Me.stopStartButton.ImageOptions.Image = DevExpress.Images.ImageResourceCache.Default.GetImage(statusImageUri))
    End Sub
    ''' <summary>
    ''' Must run on the UI thread; every caller reaches it through Invoke. Each call rebinds the
    ''' grid to a fresh EventLog on the named log.
    ''' </summary>
    Private Sub UpdateEventsGrid()
        ' Get the events from the event log
        Dim appLog As EventLog = New EventLog()
        appLog.Log = "InV-Central Satellite Service"
        appLog.Source = "NorleTraCentralClientService"
        ' The old log is disposed only after the grid is bound to the new one, so the grid never
        ' shows entries from a disposed log.
        Dim previousLog As EventLog = currentAppLog
        Me.GridControl1.DataSource = appLog.Entries
        currentAppLog = appLog
        If previousLog IsNot Nothing Then previousLog.Dispose()

    End Sub
    Private Sub EventGridView_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles eventGridView.FocusedRowChanged
        ShowEventMessage(e.FocusedRowHandle)
    End Sub

    Private Sub ShowEventMessage(rowHandle As Integer)
        ' If the handle does not map to an EventLogEntry, TryCast gives Nothing and the
        ' message box is cleared.
        Me.MemoEdit1.Text = TryCast(Me.eventGridView.GetRow(rowHandle), EventLogEntry)?.Message
    End Sub

    Private Sub EventGridView_EndSorting(sender As Object, e As EventArgs) Handles eventGridView.EndSorting
        ' After any sort, focus and scroll return to the top row of the new order.
        eventGridView.FocusedRowHandle = 0
        eventGridView.TopRowIndex = 0
    End Sub

    ''' <summary>
    ''' Refreshes the status on demand off the UI thread. Errors are ignored, and Finally reattaches
    ''' the handler.
    ''' </summary>
    Private Async Sub serviceStatusLabel_Click(sender As Object, e As EventArgs) Handles serviceStatusLabel.Click
        Try
            ' While detached, further clicks on the label do nothing, so refreshes cannot pile up.
            RemoveHandler Me.serviceStatusLabel.Click, AddressOf serviceStatusLabel_Click
            Await Task.Run(Sub() RefreshServiceStatus())
        Catch
        Finally
            AddHandler Me.serviceStatusLabel.Click, AddressOf serviceStatusLabel_Click
        End Try

    End Sub
    Private Async Sub stopStartButton_Click(sender As Object, e As EventArgs) Handles stopStartButton.Click
        Try
            ' All three handlers come off, so no other service action can start until this one
            ' finishes.
            RemoveHandler restartButton.Click, AddressOf restartButton_Click
            RemoveHandler stopStartButton.Click, AddressOf stopStartButton_Click
            RemoveHandler serviceStatusLabel.Click, AddressOf serviceStatusLabel_Click

            ' Waits for the service to settle first, so a click during a pending state acts on the
            ' final state.
            Dim status = Await centralMonitor.WaitUntilRunningOrStopped()
            Await Task.Run(Async Function()
                               Dim releaser = Await labelSemaphore.EnterAsync
                               Try
                                   ' A settled Running status means stop; any other settled status
                                   ' means start.
                                   If status = ServiceProcess.ServiceControllerStatus.Running Then
                                       ' The button icon is set to the state being moved toward,
                                       ' before the slow Stop or Start call.
                                       UpdateButtonImage(ServiceProcess.ServiceControllerStatus.Stopped)
                                       serviceStatusLabel.Invoke(Sub()
                                                                     serviceStatusLabel.Text = "Stopping"
                                                                     serviceStatusLabel.Appearance.Image = My.Resources._30
                                                                 End Sub)
                                       centralMonitor.Stop()
                                   Else
                                       UpdateButtonImage(ServiceProcess.ServiceControllerStatus.Running)
                                       serviceStatusLabel.Invoke(Sub()
                                                                     serviceStatusLabel.Text = "Starting"
                                                                     serviceStatusLabel.Appearance.Image = My.Resources._30
                                                                 End Sub)
                                       centralMonitor.Start()
                                   End If
                               Finally
                                   ' Released before RefreshServiceStatus, which takes
                                   ' labelSemaphore itself. Its one slot is not re-entrant, so
                                   ' keeping it would block forever.
                                   releaser.Dispose()
                                   RefreshServiceStatus()
                               End Try
                           End Function)
        Catch ex As Exception
            ' Exceptions from the wait, Stop or Start come back through Await and are shown here
            ' instead of ending the app.
            DevExpress.XtraEditors.XtraMessageBox.Show("Error whilst interacting with the service: " + ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            ' Runs on success or failure, so the controls are always usable again.
            AddHandler restartButton.Click, AddressOf restartButton_Click
            AddHandler stopStartButton.Click, AddressOf stopStartButton_Click
            AddHandler serviceStatusLabel.Click, AddressOf serviceStatusLabel_Click
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern as stopStartButton_Click, but it does not wait for a settled state first.
    ''' </summary>
    Private Async Sub restartButton_Click(sender As Object, e As EventArgs) Handles restartButton.Click
        Try
            RemoveHandler restartButton.Click, AddressOf restartButton_Click
            RemoveHandler stopStartButton.Click, AddressOf stopStartButton_Click
            RemoveHandler serviceStatusLabel.Click, AddressOf serviceStatusLabel_Click
            Await Task.Run(Async Function()
                               Dim releaser = Await labelSemaphore.EnterAsync
                               Try
                                   Me.serviceStatusLabel.Invoke(Sub()
                                                                    serviceStatusLabel.Text = "Restarting"
                                                                    serviceStatusLabel.Appearance.Image = My.Resources._30
                                                                End Sub)
                                   ' The semaphore is held during the restart, so the periodic
                                   ' status refresh cannot overwrite the "Restarting" text.
                                   centralMonitor.Restart()
                               Finally
                                   releaser.Dispose()
                                   ' Runs after release for the same reason as in
                                   ' stopStartButton_Click.
                                   RefreshServiceStatus()
                               End Try
                           End Function)
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show("Error whilst interacting with the service: " + ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            AddHandler restartButton.Click, AddressOf restartButton_Click
            AddHandler stopStartButton.Click, AddressOf stopStartButton_Click
            AddHandler serviceStatusLabel.Click, AddressOf serviceStatusLabel_Click
        End Try
    End Sub

    Private Async Function UpdateGridWithState() As Task
        ' Serializes reloads from the 15 s loop and from the refresh button.
        Using releaser = Await gridSemaphore.EnterAsync
            Try
                ' Detached so that rebinding and restoring the layout do not call ShowEventMessage
                ' for the transient rows focused in between.
                RemoveHandler Me.eventGridView.FocusedRowChanged, AddressOf EventGridView_FocusedRowChanged
                ' Save, rebind and restore run in one UI-thread call, so no user action can change
                ' the view between them.
                Me.GridControl1.Invoke(Sub()
                                           gridState.SaveViewInfo(eventGridView)
                                           UpdateEventsGrid()
                                           gridState.LoadViewInfo(eventGridView)
                                       End Sub)

            Finally
                ' Reattached even if the reload throws, so message display keeps working.
                AddHandler Me.eventGridView.FocusedRowChanged, AddressOf EventGridView_FocusedRowChanged
            End Try
        End Using
    End Function
    Private Async Sub refreshGridButton_Click(sender As Object, e As EventArgs) Handles refreshGridButton.Click
        Try
            RemoveHandler Me.refreshGridButton.Click, AddressOf refreshGridButton_Click
            ' The layout is restored first; the steps below then move focus back to the newest
            ' entry.
            Await UpdateGridWithState()
            GridControl1.Invoke(Sub()
                                    'Update the scroll pos and index
                                    eventGridView.FocusedRowHandle = 0
                                    eventGridView.TopRowIndex = 0
                                End Sub)
        Finally
            ' Reattached in Finally, so the button stays usable after a failed reload.
            AddHandler refreshGridButton.Click, AddressOf refreshGridButton_Click
        End Try
    End Sub

    ''' <summary>
    ''' Blocks synchronously on labelSemaphore through GetResult, so a caller must not already hold
    ''' it; callers run it on pool threads.
    ''' </summary>
    Private Sub RefreshServiceStatus()
        Using releaser = labelSemaphore.EnterAsync.GetAwaiter.GetResult
            Dim status = centralMonitor.Status
            ' A transitional status such as StartPending is shown at once. A background task then
            ' waits for Running or Stopped and updates the label and button again.
            If status <> ServiceProcess.ServiceControllerStatus.Running AndAlso Not status = ServiceProcess.ServiceControllerStatus.Stopped Then
                ' Not awaited. Its later updates happen outside labelSemaphore, after this method
                ' has returned.
                Task.Run(Async Function()
                             Dim settledStatus = Await centralMonitor.WaitUntilRunningOrStopped
                             UpdateStatusLabel(settledStatus)
                             UpdateButtonImage(settledStatus)
                         End Function).ConfigureAwait(False)
            End If
            UpdateStatusLabel(status)
            UpdateButtonImage(status)
        End Using
    End Sub

End Class
