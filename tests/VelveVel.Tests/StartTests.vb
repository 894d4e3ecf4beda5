Imports System.IO
Imports Xunit

''' <summary>
''' Being in the shared collection means this test never runs beside tests that use the shared
''' program.
''' </summary>
<Collection("program")>
Public Class StartTests

    Private Shared Function Run(fileName As String, arguments As String) As String
        Using tool = Process.Start(New ProcessStartInfo(fileName, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            ' ReadToEnd returns once the tool closes its output, normally when it exits.
            Return tool.StandardOutput.ReadToEnd()
        End Using
    End Function

    ' Started the README's way with no connection file, the program says "Unable to connect" instead of crashing.
    <Fact>
    Public Sub WithoutAConnectionFileTheStartShowsUnableToConnect()
        ' A new empty folder is the working directory, so nothing is found relative to it.
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())).FullName
        Dim exe = Path.Combine(RunningProgram.Root, "002_VelveVel", "src", "bin", "Debug", "net48", "VelveVel.exe")
        Using program = Process.Start(New ProcessStartInfo("mono", $"""{exe}""") With {.WorkingDirectory = folder, .UseShellExecute = False})
            Try
                ' xwininfo lists each window's title in quotes, so this waits up to 60 seconds for
                ' one titled "Unable to connect". The program must still be running at that point,
                ' and Finally kills it either way.
                RunningProgram.WaitFor(Function() Run("xwininfo", "-root -tree").Contains("""Unable to connect"""), 60)
                Assert.False(program.HasExited)
            Finally
                program.Kill()
            End Try
        End Using
    End Sub

End Class
