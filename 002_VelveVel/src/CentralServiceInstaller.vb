Imports System.IO

''' <summary>
''' Installs the NorleTra Central Client service with sc.exe, to run as the given account. The
''' service program lies beside this one.
''' </summary>
Public Class CentralServiceInstaller

    Private Const ServiceName As String = "NorleTraCentralClientService"

    Public Function Install(userName As String, password As String) As Task
        Return Task.Run(Sub()
                            Dim servicePath = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, ServiceName + ".exe")
                            Dim result = ServiceMonitor.RunServiceTool("create", ServiceName, "binPath=", servicePath, "obj=", userName, "password=", password)
                            If result.ExitCode <> 0 Then Throw New InvalidOperationException(result.Output.Trim())
                        End Sub)
    End Function

    Public Shared Function CheckServiceInstalled() As Boolean
        Return New ServiceMonitor(ServiceName).IsInstalled
    End Function

End Class
