' Cancels print jobs on the default local printer, either once on request or in a repeating
' background loop. PerformImmediateCleanup collects the default printer's details and requires the
' printer to be approved and not a network printer. It then pauses the printer through WMI,
' cancels every queued job, resumes the printer and returns the outcome. CheckPrintQueue waits 30
' seconds and cancels only jobs older than 30 minutes. It reports each step's outcome through the
' CheckPrintQueueResult event, records the outcome in CleanPrintQueueData, then calls itself
' again. InitializeCleanup starts that loop, which ends on the first pass where the default
' printer's details cannot be collected.
Option Explicit On
Option Strict On

Imports System.Management
Imports System.Printing
Imports System.Threading.Tasks

Public Class CleanPrintQueue

#Region "Properties"

  ''' <summary>
  ''' Shared by every pass of the background loop, so the counts and timestamps build up over the
  ''' session.
  ''' </summary>
  Private _CleanPrintQueueData As New CleanPrintQueueData

  Public ReadOnly Property CleanPrintQueueData() As CleanPrintQueueData
    Get
      Return _CleanPrintQueueData
    End Get
  End Property

#End Region

#Region "Events"

  Public Event CollectCurrentDateTime(CurrentDateTime As Nullable(Of Date))
  ''' <summary>
  ''' Raised only by the background loop, once for each failed step and once for each successful
  ''' pass; PerformImmediateCleanup returns its result instead.
  ''' </summary>
  Public Event CheckPrintQueueResult(ByVal Sender As Object, ByVal e As CheckPrintQueueResultEventArgs)

#End Region

#Region "Functions"

  ''' <summary>
  ''' This will create a task to clean the print queue for the default printer on the system before the Norletra background printing process runs.
  ''' </summary>
  ''' <returns></returns>
  Async Function PerformImmediateCleanup() As Task(Of CheckPrintQueueResultEventArgs)

    ' Any exception, including one from the WMI connection, becomes a failed result rather than
    ' leaving the method.
    Try

      Dim DefaultPrinter = New DefaultPrinterDetails
      Dim PrinterChecksClass = New PrinterChecks()

      'Collect the default printer details of the PC used to run the Norletra print process.
      Dim DefaultPrinterCheck As Boolean = Await DefaultPrinter.CollectPrinterDetails(True)
      ' Stops before the queue is touched when the printer details cannot be read.
      If DefaultPrinterCheck = False Then Return New CheckPrintQueueResultEventArgs With {.Success = False, .Exception = "Unable to collect default printer details"}

      'Check that the default printer is one of the approved printers.
      If Not PrinterChecks.ApprovedPrinters.Any(Function(p) p.PrinterName = DefaultPrinter.PrinterDetails.PrinterName) Then
        Return New CheckPrintQueueResultEventArgs With {.Success = False, .Exception = "Unable to clear a print queue for a none approved printer"}
      End If

      'Exit procedure if printer is a network printer
      If DefaultPrinter.PrinterDetails.IsNetwork Then Return New CheckPrintQueueResultEventArgs With {.Success = False, .Exception = "Unable to clear a network print queue on an Norletra system"}

      'Collect the default printer print queue details and clear them as required.
      Dim ManagementScope As New ManagementScope(ManagementPath.DefaultPath)
      ' The scope must be connected before the searcher queries it.
      ManagementScope.Connect()
      Dim NumberOfJobsCleared As Integer = 0
      ' Backslashes are doubled first and then quotes escaped, so the backslash added before a
      ' quote is not doubled again: a printer named P'1 becomes P\'1 in the query. A null name
      ' becomes an empty string, so nothing matches and the result is a success with zero jobs.
      Using Searcher As New ManagementObjectSearcher(ManagementScope, New SelectQuery(String.Format("SELECT * FROM Win32_Printer WHERE Name = '{0}'", If(DefaultPrinter.PrinterDetails.PrinterName, "").Replace("\", "\\").Replace("'", "\'"))))
        For Each Printer As ManagementObject In Searcher.Get
          ' Pausing stops the printer from working on jobs while they are cancelled; the Finally
          ' block resumes the printer even if cancelling throws.
          Printer.InvokeMethod("Pause", Nothing)
          Try
          Using PrinterServer As New PrintServer
            Using PrintQueue = New PrintQueue(PrinterServer, DefaultPrinter.PrinterDetails.PrinterName, PrintSystemDesiredAccess.UsePrinter)
              For Each Job In PrintQueue.GetPrintJobInfoCollection
                ' Every job is counted and cancelled, whatever its age, unlike the 30-minute rule
                ' in the background loop.
                NumberOfJobsCleared += 1
                Job.Cancel()
              Next
            End Using
          End Using
          Finally
          Printer.InvokeMethod("Resume", Nothing)
          End Try
        Next
      End Using

      ' Reports success even when no printer matched the query.
      Return New CheckPrintQueueResultEventArgs With {.Success = True, .NumberOfPrintJobsCleared = NumberOfJobsCleared}

    Catch ex As Exception
      ' The full exception text goes into the result so the caller can log it.
      Return New CheckPrintQueueResultEventArgs With {.Success = False, .Exception = String.Format("Unable to clear print jobs with exception: {0}", ex.ToString())}
    End Try

  End Function

  Private Async Sub CheckPrintQueue()

    'Delay the next print queue cleanup check for 30 seconds so as not to overload the system with this check.
    Await Task.Delay(30000)

    ' Becomes false once the pause or clear step fails; after that, clearing is skipped and no
    ' success is reported for the pass.
    Dim PrintQueueCleanupCheck As Boolean = True

    ' Counts only the jobs actually cancelled for being older than the cutoff; this count is
    ' reported and stored.
    Dim NumberOfPrintJobsCleared As Integer = 0

    'Collect the default printer details of the PC used to run the Norletra print process.
    Dim DefaultPrinter = New DefaultPrinterDetails
    Dim DefaultPrinterCheck As Boolean = Await DefaultPrinter.CollectPrinterDetails(True)

    ' When the printer details cannot be read, no event is raised and the loop stops, because the
    ' next call sits inside this block.
    If DefaultPrinterCheck Then

      'Collect the default printer print queue details and clear them as required.
      Try
      Dim ManagementScope As New ManagementScope(ManagementPath.DefaultPath)
      ManagementScope.Connect()
      Dim NumberOfJobsCleared As Integer = 0
      ' A null printer name skips the query, but the loop still goes on to its next pass.
      If DefaultPrinter.PrinterDetails.PrinterName IsNot Nothing Then
        Dim PrinterQuerySql As String = String.Format("SELECT * FROM Win32_Printer WHERE Name = '{0}'", DefaultPrinter.PrinterDetails.PrinterName.Replace("\", "\\").Replace("'", "\'"))
        Using Searcher As New ManagementObjectSearcher(ManagementScope, New SelectQuery(PrinterQuerySql))
          For Each Printer As ManagementObject In Searcher.Get
            ' A network printer ends the scan without any pause, cancel or event.
            If CBool(Printer("Network")) Then Exit For
            Try
              ' If pausing fails, the flag below skips the clearing step, but resuming is still
              ' attempted.
              Printer.InvokeMethod("Pause", Nothing)
            Catch ex As Exception
              PrintQueueCleanupCheck = False
              RaiseEvent CheckPrintQueueResult(Me, New CheckPrintQueueResultEventArgs With {.Success = False, .Exception = String.Format("Unable To Pause Print Queue. Exception Thrown: {0}. " & Environment.NewLine & "Computer Name: {1}" & Environment.NewLine & "Default Printer Name: {2}", ex.ToString(), My.Computer.Name, DefaultPrinter.PrinterDetails.PrinterName)})
              Me.CleanPrintQueueData.LastPrintQueueCleanupSuccess = False
              Me.CleanPrintQueueData.LastPrintQueueFailureDateTime = DateTime.Now
            End Try
            Try
            If PrintQueueCleanupCheck Then
              Using PrinterServer As New PrintServer
                Dim DefaultPrinterName As String = DefaultPrinter.PrinterDetails.PrinterName.Replace("\", "\\")
                Using PrintQueue = New PrintQueue(PrinterServer, DefaultPrinterName, PrintSystemDesiredAccess.UsePrinter)
                  For Each Job In PrintQueue.GetPrintJobInfoCollection
                    NumberOfJobsCleared += 1
                    Dim CurrentDateTime As Date = DateTime.Now.ToUniversalTime
                    ' The cutoff is 30 minutes before the current UTC time: at 14:00 UTC, a job
                    ' submitted at 13:20 is cancelled and one submitted at 13:45 is kept.
                    Dim BoundDateTime As Date = CurrentDateTime.Subtract(New System.TimeSpan(0, 30, 0))
                    If Job.TimeJobSubmitted < BoundDateTime Then
                      Job.Cancel()
                      NumberOfPrintJobsCleared = NumberOfPrintJobsCleared + 1
                    End If
                  Next
                  ' The last count is overwritten on each pass, while the session total keeps
                  ' adding it up.
                  Me.CleanPrintQueueData.LastPrintQueueCleanupJobCount = NumberOfPrintJobsCleared
                  Me.CleanPrintQueueData.TotalPrintQueueCleanupJobCountThisSession += Me.CleanPrintQueueData.LastPrintQueueCleanupJobCount
                End Using
              End Using
            End If
            Catch ex As Exception
              PrintQueueCleanupCheck = False
              RaiseEvent CheckPrintQueueResult(Me, New CheckPrintQueueResultEventArgs With {.Success = False, .Exception = String.Format("Unable To Clear Print Queue. Exception Thrown: {0}. " & Environment.NewLine & "Computer Name: {1}" & Environment.NewLine & "Default Printer Name: {2}", ex.ToString(), My.Computer.Name, DefaultPrinter.PrinterDetails.PrinterName)})
              Me.CleanPrintQueueData.LastPrintQueueCleanupSuccess = False
              Me.CleanPrintQueueData.LastPrintQueueFailureDateTime = DateTime.Now
            End Try
            Try
              ' Resuming is always attempted; a failure here raises its own event but leaves the
              ' flag set, so the success event below can still follow.
              Printer.InvokeMethod("Resume", Nothing)
            Catch ex As Exception
              RaiseEvent CheckPrintQueueResult(Me, New CheckPrintQueueResultEventArgs With {.Success = False, .Exception = String.Format("Unable To Resume Print Queue. Exception Thrown: {0}. " & Environment.NewLine & "Computer Name: {1}" & Environment.NewLine & "Default Printer Name: {2}", ex.ToString(), My.Computer.Name, DefaultPrinter.PrinterDetails.PrinterName)})
              Me.CleanPrintQueueData.LastPrintQueueCleanupSuccess = False
              Me.CleanPrintQueueData.LastPrintQueueFailureDateTime = DateTime.Now
            End Try
            If PrintQueueCleanupCheck Then
              ' Raised once for each matched printer whose pause and clear steps both worked.
              RaiseEvent CheckPrintQueueResult(Me, New CheckPrintQueueResultEventArgs With {.Success = True, .NumberOfPrintJobsCleared = NumberOfPrintJobsCleared, .Exception = Nothing})
              Me.CleanPrintQueueData.LastPrintQueueCleanupSuccess = True
              Me.CleanPrintQueueData.LastPrintQueueSuccessDateTime = DateTime.Now
            End If
          Next
        End Using
      End If
      Catch ex As Exception
        ' Catches connection and query failures; the loop still continues afterwards.
        RaiseEvent CheckPrintQueueResult(Me, New CheckPrintQueueResultEventArgs With {.Success = False, .Exception = String.Format("Unable To Check Print Queue. Exception Thrown: {0}. " & Environment.NewLine & "Computer Name: {1}" & Environment.NewLine & "Default Printer Name: {2}", ex.ToString(), My.Computer.Name, DefaultPrinter.PrinterDetails.PrinterName)})
        Me.CleanPrintQueueData.LastPrintQueueCleanupSuccess = False
        Me.CleanPrintQueueData.LastPrintQueueFailureDateTime = DateTime.Now
      End Try

      ' Starts the next pass; because an Async Sub returns at its first Await, this call returns
      ' at the delay and the call stack does not deepen.
      Me.CheckPrintQueue()

    End If

  End Sub

  ''' <summary>
  ''' This will create a task to clean the print queue at system boot.
  ''' </summary>
  Async Sub InitializeCleanup()
    ' CheckPrintQueue returns at its first Await, so this awaited task finishes then, not when the
    ' cleanup loop ends.
    Await Task.Run(Sub() Me.CheckPrintQueue())
  End Sub

#End Region

End Class
