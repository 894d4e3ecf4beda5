Imports System.IO
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Threading

''' <summary>
''' Starts the stand-ins from stubs/ and then the program, as stubs/start.sh does, in a fresh run
''' folder, and signs in as the Central manager. The form runs on its own UI thread.
''' </summary>
Public Class RunningProgram
    Implements IDisposable

    ''' <summary>
    ''' Start gets the port it polls from these URLs with New Uri(...).Port, so DatastoreUrl gives
    ''' 18180 and CentralUrl gives 18443. Changing a URL moves both the listening server and the
    ''' wait.
    ''' </summary>
    Public Const DatastoreUrl As String = "http://127.0.0.1:18180/"
    Public Const CentralUrl As String = "https://localhost:18443/"
    ''' <summary>
    ''' Computed once, on first use of the class, by walking up to the solution folder; every
    ''' executable path built below starts from it.
    ''' </summary>
    Public Shared ReadOnly Root As String = FindRoot()
    ''' <summary>
    ''' Each instance gets its own new folder, "run-" plus a GUID as 32 hex digits with no dashes.
    ''' The field initializer creates it before the constructor body runs, so the constructor can
    ''' point environment variables and processes into it.
    ''' </summary>
    Public ReadOnly RunFolder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "run-" + Guid.NewGuid().ToString("N"))).FullName
    ''' <summary>
    ''' Assigned on the UI thread inside StartProgram and read from test threads; it stays Nothing
    ''' until then, and OnUi, NextMessage and Dispose all go through it.
    ''' </summary>
    Friend MainForm As VelveVel.frmMain
    Private ReadOnly standIns As New List(Of Process)

    Public Sub New()
        ' The variables are set on this process before anything starts, so the child processes
        ' started below and code in this process both see them; the event log is kept under the
        ' run folder, and the folder for the service's log is made first so entries can be written
        ' there.
        Environment.SetEnvironmentVariable("MONO_EVENTLOG_TYPE", "local:" + Path.Combine(RunFolder, "eventlog"))
        Directory.CreateDirectory(Path.Combine(RunFolder, "eventlog", "InV-Central Satellite Service"))
        Environment.SetEnvironmentVariable("SC_STATE_FILE", Path.Combine(RunFolder, "services.json"))
        ' The ServiceControl folder goes in front of PATH, using the Unix ':' separator, so a tool
        ' found there wins over any tool of the same name elsewhere.
        Environment.SetEnvironmentVariable("PATH", Path.Combine(Root, "stubs", "ServiceControl") + ":" + Environment.GetEnvironmentVariable("PATH"))
        Dim datastore = StandIn("NorleTraDatastore")
        ' One executable serves both the datastore and the central server, each with its own state
        ' file in the run folder. Start returns only once each port accepts connections, so later
        ' steps can rely on them.
        Start(datastore, $"--url {DatastoreUrl} --user norletra --password LocalPass1 --state datastore.json --connection-file ""C:\ProgramData\NorleTra Ltd\NorleTra Core\1.0.0.0\ConnectionSettings.norleTra""", New Uri(DatastoreUrl).Port)
        Start(datastore, $"--url {CentralUrl} --user central --password CentralPass1 --state central.json", New Uri(CentralUrl).Port)
        Start(StandIn("NorleTraSignIn"), "--url http://127.0.0.1:18099/ --user manager --password ManagerPass1", 18099)
        ' The machine has the Central Client service installed.
        ServiceTool("create", "NorleTraCentralClientService", "binPath=", "/opt/NorleTra/NorleTraCentralClientService.exe", "obj=", ".\NorleTra", "password=", "ServicePass1")
    End Sub

    Private Shared Function FindRoot() As String
        Dim folder = AppDomain.CurrentDomain.BaseDirectory
        ' Walks up from the test binaries until a folder holds the solution file. The trailing '/'
        ' is trimmed first because GetDirectoryName of "a/b/" gives "a/b", and the walk would not
        ' move. If no ancestor holds the file, the walk ends in an exception at the filesystem
        ' root.
        While Not File.Exists(Path.Combine(folder, "NorleTra.sln"))
            folder = Path.GetDirectoryName(folder.TrimEnd("/"c))
        End While
        Return folder
    End Function

    Private Shared Function StandIn(name As String) As String
        ' Example: name X gives Root/stubs/X/bin/Debug/net48/X.exe.
        Return Path.Combine(Root, "stubs", name, "bin", "Debug", "net48", name + ".exe")
    End Function

    Private Sub Start(exe As String, arguments As String, port As Integer)
        ' The exe path is quoted so a path with spaces stays one argument to mono; the working
        ' directory makes relative state files such as datastore.json land in the run folder.
        standIns.Add(Process.Start(New ProcessStartInfo("mono", $"""{exe}"" {arguments}") With {.WorkingDirectory = RunFolder, .UseShellExecute = False, .RedirectStandardOutput = True}))
        ' Readiness means a successful TCP connect, which is closed at once. Up to 100 attempts
        ' 100 ms apart give about ten seconds plus connect time before the TimeoutException.
        For attempt = 1 To 100
            Try
                Using New TcpClient("127.0.0.1", port)
                End Using
                Return
            Catch ex As SocketException
                Thread.Sleep(100)
            End Try
        Next
        Throw New TimeoutException(exe + " did not start")
    End Sub

    ''' <summary>
    ''' Starts the program in the run folder and answers its sign-in with the given account.
    ''' Returns once the settings have loaded.
    ''' </summary>
    Public Sub StartProgram(Optional user As String = "manager", Optional password As String = "ManagerPass1")
        ' The current directory is process-wide, so from here on the program's relative paths, and
        ' those of everything else in this test process, resolve in the run folder.
        Directory.SetCurrentDirectory(RunFolder)
        Dim ui As New Thread(
            Sub()
                ' The timer belongs to the UI thread, and its ticks are dispatched by whichever
                ' message loop runs there, so it can fill in a sign-in dialog shown modally while
                ' frmMain starts. It is started before the form is built so it is already ticking
                ' by then.
                Dim signIn As New System.Windows.Forms.Timer With {.Interval = 100}
                AddHandler signIn.Tick,
                    Sub()
                        Dim auth = Application.OpenForms.OfType(Of VelveVel.AuthForm).FirstOrDefault(Function(f) f.Visible)
                        If auth Is Nothing Then Return
                        ' Stopping first means the account is entered and OK is clicked only once,
                        ' even if the dialog stays open.
                        signIn.Stop()
                        auth.txtUsername.Text = user
                        auth.txtPassword.Text = password
                        auth.cmdOK.PerformClick()
                    End Sub
                signIn.Start()
                MainForm = New VelveVel.frmMain()
                Application.Run(MainForm)
            End Sub)
        ' Windows Forms needs a single-threaded apartment; as a background thread it cannot keep
        ' the test process alive.
        ui.SetApartmentState(ApartmentState.STA)
        ui.IsBackground = True
        ui.Start()
        ' AndAlso keeps the order: Invoke needs a created handle, so MainForm must exist and have
        ' one before HasLoaded is read on the UI thread.
        WaitFor(Function() MainForm IsNot Nothing AndAlso MainForm.IsHandleCreated AndAlso OnUi(Function() MainForm.CtrlCentralSettings1.HasLoaded))
    End Sub

    Public Function OnUi(Of T)(work As Func(Of T)) As T
        ' Invoke blocks until the work has run on the UI thread and hands back its result as
        ' Object, which is cast back to T here.
        Return CType(MainForm.Invoke(work), T)
    End Function

    Public Function ServiceTool(ParamArray arguments As String()) As String
        Return VelveVel.ServiceMonitor.RunServiceTool(arguments).Output
    End Function

    Public Sub OnUi(work As Action)
        MainForm.Invoke(work)
    End Sub

    Public Shared Sub WaitFor(condition As Func(Of Boolean), Optional seconds As Integer = 30)
        ' The condition is checked before the deadline, so one that is already true returns at
        ' once; otherwise it is polled every 100 ms against local clock time, 30 seconds by
        ' default.
        Dim deadline = Date.Now.AddSeconds(seconds)
        Do Until condition()
            If Date.Now > deadline Then Throw New TimeoutException("the program did not get there")
            Thread.Sleep(100)
        Loop
    End Sub

    ''' <summary>
    ''' Waits for a message box with this caption, closes it and gives its text.
    ''' </summary>
    Public Function NextMessage(caption As String, Optional seconds As Integer = 30) As String
        Dim text As String = Nothing
        WaitFor(Function() OnUi(
            Function()
                ' The first open form whose title equals the caption is taken, and an empty
                ' caption matches a box with no title. Its text comes from a non-public field
                ' named msgbox_text, and it is closed inside the same UI call so it is gone before
                ' WaitFor returns.
                Dim box = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Text = caption)
                If box Is Nothing Then Return False
                text = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                box.Close()
                Return True
            End Function), seconds)
        Return text
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ExitThread must run on the UI thread to end its message loop, hence Invoke; then each
        ' process started by Start is killed.
        If MainForm IsNot Nothing Then MainForm.Invoke(Sub() Application.ExitThread())
        For Each server In standIns
            server.Kill()
        Next
    End Sub

End Class
