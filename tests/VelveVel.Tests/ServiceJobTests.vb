Imports System.Reflection
Imports System.ServiceProcess
Imports Xunit

''' <summary>
''' All classes in the "program" collection share one SeededProgram, and xUnit runs them one at a
''' time, so each test starts from whatever state earlier tests left.
''' </summary>
<Collection("program")>
Public Class ServiceJobTests

    Private ReadOnly program As SeededProgram

    Public Sub New(program As SeededProgram)
        Me.program = program
    End Sub

    Private Sub Click(target As Control)
        ' The click is posted with BeginInvoke from inside a UI call, so OnUi returns at once and
        ' the test thread stays free to close any modal box the click opens. OnClick is found by
        ' reflection and raised as a user click would raise it.
        program.OnUi(Sub() program.MainForm.BeginInvoke(Sub() target.GetType().GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {EventArgs.Empty})))
    End Sub

    ''' <summary>
    ''' Clicks the stop/start button until the status shows the wanted one: the button answers again
    ''' only a moment after the status has settled.
    ''' </summary>
    Private Sub ClickUntil(monitor As VelveVel.ctrlServiceMonitor, wanted As String)
        ' clicked starts at Date.MinValue so the first check may click at once. Example: wanted is
        ' Running and the label shows Stopped, so it clicks, then skips clicking for two seconds;
        ' if the label still shows another settled status after that, it clicks again. A label
        ' without the "Service Status: " prefix never causes a click.
        Dim clicked = Date.MinValue
        RunningProgram.WaitFor(Function()
                                   Dim shown = program.OnUi(Function() monitor.serviceStatusLabel.Text)
                                   If shown <> wanted AndAlso shown.StartsWith("Service Status: ") AndAlso Date.Now > clicked.AddSeconds(2) Then
                                       Click(monitor.stopStartButton)
                                       clicked = Date.Now
                                   End If
                                   Return shown = wanted
                               End Function)
    End Sub

    <Fact>
    Public Sub TheServiceIsInstalledWithTheGivenAccount()
        ' Kept so the test can check below that installing replaces the page's monitor control
        ' with a new one.
        Dim before = program.OnUi(Function() program.MainForm.ctrlServiceMonitor)
        ' The fixture's constructor created the service; deleting it gives the installer something
        ' to install.
        program.ServiceTool("delete", "NorleTraCentralClientService")
        Assert.False(VelveVel.CentralServiceInstaller.CheckServiceInstalled())
        Click(program.MainForm.CtrlCentralSettings1.installButton)
        ' The installer's button is clicked only once its form is visible.
        RunningProgram.WaitFor(Function() program.OnUi(Function() Application.OpenForms.OfType(Of VelveVel.ServiceInstallerForm).Any(Function(f) f.Visible)))
        Click(program.OnUi(Function() Application.OpenForms.OfType(Of VelveVel.ServiceInstallerForm).First().installButton))

        Assert.Equal("Installation successful!", program.NextMessage("Installation Complete"))
        Assert.True(VelveVel.CentralServiceInstaller.CheckServiceInstalled())
        Assert.Contains("SERVICE_START_NAME : .\NorleTra", program.ServiceTool("qc", "NorleTraCentralClientService"))

        ' The Service Status page now shows the installed service, and its start button starts it.
        RunningProgram.WaitFor(Function() program.OnUi(Function() Not Application.OpenForms.OfType(Of VelveVel.ServiceInstallerForm).Any()))
        ' Single also checks that the page holds exactly one monitor control.
        Dim shown = program.OnUi(Function() program.MainForm.xtpService.Controls.OfType(Of VelveVel.ctrlServiceMonitor).Single())
        Assert.NotSame(before, shown)
        program.OnUi(Sub() program.MainForm.objTabControl.SelectedTabPage = program.MainForm.xtpService)
        ' A fresh install shows Stopped before ClickUntil starts it.
        RunningProgram.WaitFor(Function() program.OnUi(Function() shown.serviceStatusLabel.Text) = "Service Status: Stopped")
        ClickUntil(shown, "Service Status: Running")
    End Sub

    ' The Service Status page starts the service, shows it running and its new event first.
    <Fact>
    Public Sub StartingTheServiceShowsRunningAndItsNewEventFirst()
        ' An earlier entry of the service, so that the new one has one to come before.
        Using log As New EventLog("InV-Central Satellite Service", ".", "NorleTraCentralClientService")
            ' The log name matches the folder the RunningProgram constructor made in the run
            ' folder.
            log.WriteEntry("Sync finished", EventLogEntryType.Information)
        End Using
        Dim monitor = program.OnUi(Function() program.MainForm.ctrlServiceMonitor)
        program.OnUi(Sub() program.MainForm.objTabControl.SelectedTabPage = program.MainForm.xtpService)
        ' Other tests may leave the service running, so the status is first allowed to settle and,
        ' if it is running, the service is stopped, so that starting it writes a new event.
        RunningProgram.WaitFor(Function() {"Service Status: Running", "Service Status: Stopped"}.Contains(program.OnUi(Function() monitor.serviceStatusLabel.Text)))
        If program.OnUi(Function() monitor.serviceStatusLabel.Text) = "Service Status: Running" Then ClickUntil(monitor, "Service Status: Stopped")
        ClickUntil(monitor, "Service Status: Running")

        Click(monitor.refreshGridButton)
        ' Row 0 is the newest. The ?. keeps an empty grid from failing, and the wait goes on until
        ' the new entry appears.
        RunningProgram.WaitFor(Function() program.OnUi(Function() CType(monitor.eventGridView.GetRow(0), EventLogEntry)?.Message) = "Service started")
        Dim newest As EventLogEntry = program.OnUi(Function() monitor.eventGridView.GetRow(0))
        ' Focusing the newest entry, as a click on its row does, shows its message below.
        program.OnUi(Sub()
                         ' Moving focus to row 1 and back forces a focus change even when row 0
                         ' already has it.
                         monitor.eventGridView.FocusedRowHandle = 1
                         monitor.eventGridView.FocusedRowHandle = 0
                     End Sub)
        Assert.Equal("Service started", program.OnUi(Function() monitor.MemoEdit1.Text))
        ' Rows are walked from handle 1 until GetRow gives Nothing, and none of them may have been
        ' written after row 0.
        Dim handle = 1
        Do While program.OnUi(Function() monitor.eventGridView.GetRow(handle)) IsNot Nothing
            Assert.True(newest.TimeWritten >= program.OnUi(Function() CType(monitor.eventGridView.GetRow(handle), EventLogEntry)).TimeWritten)
            handle += 1
        Loop
    End Sub

    <Fact>
    Public Sub TheMonitorReportsThePendingStatesOnTheWayAndWaitsForASettledOne()
        ' A separate service name keeps this test off the service the page shows; before it
        ' exists, reading Status throws InvalidOperationException.
        Dim monitor As New VelveVel.ServiceMonitor("NorleTraCentralClientTestService")
        Assert.False(monitor.IsInstalled)
        Assert.Throws(Of InvalidOperationException)(Function() monitor.Status)
        program.ServiceTool("create", "NorleTraCentralClientTestService", "binPath=", "/opt/test.exe")
        Assert.Equal(ServiceControllerStatus.Stopped, monitor.Status)

        program.ServiceTool("start", "NorleTraCentralClientTestService")
        ' Right after start the status is StartPending; the task's Result blocks until the service
        ' is Running or Stopped.
        Assert.Equal(ServiceControllerStatus.StartPending, monitor.Status)
        Assert.Equal(ServiceControllerStatus.Running, monitor.WaitUntilRunningOrStopped().Result)

        ' Restart and Stop have finished by the time they return, since the status is read right
        ' after. Stopping an already stopped service throws.
        monitor.Restart()
        Assert.Equal(ServiceControllerStatus.Running, monitor.Status)
        monitor.Stop()
        Assert.Equal(ServiceControllerStatus.Stopped, monitor.Status)
        Assert.Throws(Of InvalidOperationException)(Sub() monitor.Stop())
    End Sub

End Class
