Imports System.ServiceProcess

''' <summary>
''' Watches and drives one Windows service through Windows' own service tool, sc.exe, as the
''' other NorleTra tools drive netsh and net.exe. The state numbers sc prints are those of
''' ServiceControllerStatus.
''' </summary>
Public Class ServiceMonitor

    Private ReadOnly serviceName As String

    Public Sub New(serviceName As String)
        Me.serviceName = serviceName
    End Sub

    Public ReadOnly Property IsInstalled As Boolean
        Get
            Return RunServiceTool("query", serviceName).ExitCode = 0
        End Get
    End Property

    ''' <summary>
    ''' The state sc reports now, pending states included. Throws when the service is not installed.
    ''' </summary>
    Public ReadOnly Property Status As ServiceControllerStatus
        Get
            Dim result = RunServiceTool("query", serviceName)
            Dim state = Text.RegularExpressions.Regex.Match(result.Output, "STATE\s*:\s*(\d+)")
            If result.ExitCode <> 0 OrElse Not state.Success Then
                Throw New InvalidOperationException($"Service {serviceName} was not found: {result.Output.Trim()}")
            End If
            Return CType(CInt(state.Groups(1).Value), ServiceControllerStatus)
        End Get
    End Property

    Public Async Function WaitUntilRunningOrStopped() As Task(Of ServiceControllerStatus)
        Dim current = Status
        While current <> ServiceControllerStatus.Running AndAlso current <> ServiceControllerStatus.Stopped
            Await Task.Delay(250)
            current = Status
        End While
        Return current
    End Function

    Public Sub Start()
        SendCommand("start")
        WaitFor(ServiceControllerStatus.Running)
    End Sub

    Public Sub [Stop]()
        SendCommand("stop")
        WaitFor(ServiceControllerStatus.Stopped)
    End Sub

    Public Sub Restart()
        If WaitUntilRunningOrStopped().Result = ServiceControllerStatus.Running Then [Stop]()
        Start()
    End Sub

    Private Sub SendCommand(command As String)
        Dim result = RunServiceTool(command, serviceName)
        If result.ExitCode <> 0 Then Throw New InvalidOperationException(result.Output.Trim())
    End Sub

    Private Sub WaitFor(wanted As ServiceControllerStatus)
        Dim deadline = Date.Now.AddSeconds(30)
        While Status <> wanted
            If Date.Now > deadline Then Throw New TimeoutException($"Service {serviceName} did not reach {wanted}.")
            Threading.Thread.Sleep(250)
        End While
    End Sub

    ''' <summary>
    ''' Runs sc with the given arguments and gives its exit code and what it printed.
    ''' </summary>
    Friend Shared Function RunServiceTool(ParamArray arguments As String()) As (ExitCode As Integer, Output As String)
        Dim startInfo As New ProcessStartInfo("sc", String.Join(" ", arguments.Select(Function(a) $"""{a}"""))) With {
            .UseShellExecute = False,
            .RedirectStandardOutput = True,
            .RedirectStandardError = True,
            .CreateNoWindow = True
        }
        Using tool = Process.Start(startInfo)
            Dim output = tool.StandardOutput.ReadToEnd() + tool.StandardError.ReadToEnd()
            tool.WaitForExit()
            Return (tool.ExitCode, output)
        End Using
    End Function

End Class
