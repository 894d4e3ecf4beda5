''' <summary>
''' Appends one timestamped line to a log file in the user's application data folder, tagging codes
''' below 1001 as INFO and all others as ERROR. Any exception raised while writing is swallowed.
''' </summary>
Public Class Helpers
    Public Shared Sub LogLocalError(ErrorCode As Integer, Message As String)
        Try
            Dim appPath As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
            Using LogWriter As IO.StreamWriter = IO.File.AppendText(appPath + "\NorleTra.log")
                If ErrorCode < 1001 Then
                    LogWriter.WriteLine("INFO - " & ErrorCode & " - " + Format(Now, "dd/MM/yyyy - HH:mm:ss - ") + Message)
                Else
                    LogWriter.WriteLine("ERROR - " & ErrorCode & " - " + Format(Now, "dd/MM/yyyy - HH:mm:ss - ") + Message)
                End If
            End Using
        Catch ex As Exception
        End Try
    End Sub
End Class
