Imports System.Reflection
Imports System.ServiceProcess
Imports Xunit

<Collection("program")>
Public Class ServiceJobTests

    Private ReadOnly program As SeededProgram

    Public Sub New(program As SeededProgram)
        Me.program = program
    End Sub

    Private Sub Click(target As Control)
        program.OnUi(Sub() program.Form.BeginInvoke(Sub() target.GetType().GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {EventArgs.Empty})))
    End Sub

    <Fact>
    Public Sub TheServiceIsInstalledWithTheGivenAccount()
        program.ServiceTool("delete", "NorleTraCentralClientService")
        Assert.False(VelveVel.CentralServiceInstaller.CheckServiceInstalled())
        Click(program.Form.CtrlCentralSettings1.installButton)
        RunningProgram.WaitFor(Function() program.OnUi(Function() Application.OpenForms.OfType(Of VelveVel.ServiceInstallerForm).Any(Function(f) f.Visible)))
        Click(program.OnUi(Function() Application.OpenForms.OfType(Of VelveVel.ServiceInstallerForm).First().installButton))

        Assert.Equal("Installation successful!", program.NextMessage("Installation Complete"))
        Assert.True(VelveVel.CentralServiceInstaller.CheckServiceInstalled())
        Assert.Contains("SERVICE_START_NAME : .\NorleTra", program.ServiceTool("qc", "NorleTraCentralClientService"))
    End Sub

    ' The Service Status page starts the service, shows it running and its new event first.
    <Fact>
    Public Sub StartingTheServiceShowsRunningAndItsNewEventFirst()
        Dim monitor = program.OnUi(Function() program.Form.ctrlServiceMonitor)
        program.OnUi(Sub() program.Form.objTabControl.SelectedTabPage = program.Form.xtpService)
        RunningProgram.WaitFor(Function() program.OnUi(Function() monitor.serviceStatusLabel.Text).StartsWith("Service Status: "))
        If program.OnUi(Function() monitor.serviceStatusLabel.Text) = "Service Status: Running" Then
            Click(monitor.stopStartButton)
            RunningProgram.WaitFor(Function() program.OnUi(Function() monitor.serviceStatusLabel.Text) = "Service Status: Stopped")
        End If
        Click(monitor.stopStartButton)
        RunningProgram.WaitFor(Function() program.OnUi(Function() monitor.serviceStatusLabel.Text) = "Service Status: Running")

        Click(monitor.refreshGridButton)
        RunningProgram.WaitFor(Function() program.OnUi(Function() monitor.MemoEdit1.Text) = "Service started")
        Dim newest As EventLogEntry = program.OnUi(Function() monitor.eventGridView.GetRow(0))
        Assert.Equal("Service started", newest.Message)
        Dim handle = 1
        Do While program.OnUi(Function() monitor.eventGridView.GetRow(handle)) IsNot Nothing
            Assert.True(newest.TimeWritten >= program.OnUi(Function() CType(monitor.eventGridView.GetRow(handle), EventLogEntry)).TimeWritten)
            handle += 1
        Loop
    End Sub

    <Fact>
    Public Sub TheMonitorReportsThePendingStatesOnTheWayAndWaitsForASettledOne()
        Dim monitor As New VelveVel.ServiceMonitor("NorleTraCentralClientTestService")
        Assert.False(monitor.IsInstalled)
        Assert.Throws(Of InvalidOperationException)(Function() monitor.Status)
        program.ServiceTool("create", "NorleTraCentralClientTestService", "binPath=", "/opt/test.exe")
        Assert.Equal(ServiceControllerStatus.Stopped, monitor.Status)

        program.ServiceTool("start", "NorleTraCentralClientTestService")
        Assert.Equal(ServiceControllerStatus.StartPending, monitor.Status)
        Assert.Equal(ServiceControllerStatus.Running, monitor.WaitUntilRunningOrStopped().Result)

        monitor.Restart()
        Assert.Equal(ServiceControllerStatus.Running, monitor.Status)
        monitor.Stop()
        Assert.Equal(ServiceControllerStatus.Stopped, monitor.Status)
        Assert.Throws(Of InvalidOperationException)(Sub() monitor.Stop())
    End Sub

End Class
