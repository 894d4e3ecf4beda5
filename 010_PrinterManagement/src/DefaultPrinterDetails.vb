Imports System.Management

''' <summary>
''' Provides a set of objects and methods to obtain the current default printer details.
''' </summary>
<Security.Permissions.SecurityPermission(Security.Permissions.SecurityAction.Demand)>
Public Class DefaultPrinterDetails

    ''' <summary>
    ''' Raised when the printer details are obtained
    ''' </summary>
    Public Event [PrinterDetailsObtained]()

    ''' <summary>
    ''' Raised when the printer state changes
    ''' </summary>
    Public Event PrinterStateChanged(ByVal CurrentPrinterState As PrinterState)

    ''' <summary>
    ''' The current printer details
    ''' </summary>
    Public Property PrinterDetails As PrinterDetailsData

    ''' <summary>
    ''' The current state of the default printer
    ''' </summary>
    Private CurrentPrinterState As PrinterState = PrinterState.INDETERMINATE

    ''' <summary>
    ''' Constructor for the class
    ''' </summary>
    Public Sub New()

        'Initialise the list
        _PrinterDetails = New PrinterDetailsData

    End Sub

    ''' <summary>
    ''' Starts the constant background monitoring of the default printer details
    ''' </summary>
    Public Async Function CollectPrinterDetails() As Task(Of Boolean)

        Return Await CollectPrinterDetails(False)

    End Function

    ''' <summary>
    ''' Obtains all details related to the default printer on the system - either once or constantly
    ''' </summary>
    Public Async Function CollectPrinterDetails(ByVal SingleUseMode As Boolean) As Task(Of Boolean)

        ' Any WMI failure is swallowed and the event below still fires. Fields set before the
        ' failure keep their new values while the rest keep the previous reading.
        Do
        Try

            'Looks pretty obvious what it does, but if not:
            'We get the default printer as defined at the current time
            'Obtain the printer management details
            'Populate the details into the class ready for use
            Dim PrinterQueryScope As New ManagementScope(ManagementPath.DefaultPath)
            PrinterQueryScope.Connect()
            Dim CI_Query As New SelectQuery("SELECT Name, Comment, Availability, ErrorDescription, ExtendedPrinterStatus, LastErrorCode, PortName, PrinterStatus, WorkOffline, DetectedErrorState, Network FROM Win32_Printer WHERE Default = 1")
            Using PrinterSearcher As New ManagementObjectSearcher(PrinterQueryScope, CI_Query)
                Using PrinterCollection As ManagementObjectCollection = PrinterSearcher.Get
                    If PrinterCollection.Count = 1 Then
                        Dim ReadData As ManagementObject = PrinterCollection(0)
                        PrinterDetails.PrinterName = SafeFieldChecks.SafeStringValue(ReadData.Properties("Name").Value)
                        PrinterDetails.PrinterComment = SafeFieldChecks.SafeStringValue(ReadData.Properties("Comment").Value)
                        PrinterDetails.CurrentPrinterAvailability = SafeFieldChecks.SafeIntegerValue(SafeFieldChecks.SafeStringValue(ReadData.Properties("Availability").Value))
                        PrinterDetails.ErrorDescription = SafeFieldChecks.SafeStringValue(ReadData.Properties("ErrorDescription").Value)
                        ' The state test below matches this text against "Idle" and
                        ' "Printing", so the status names must keep that spelling.
                        PrinterDetails.CurrentPrinterStatus = PrinterStatus.GetPrinterStatus(SafeFieldChecks.SafeIntegerValue(SafeFieldChecks.SafeStringValue(ReadData.Properties("PrinterStatus").Value)))
                        PrinterDetails.IsNetwork = SafeFieldChecks.SafeBooleanValue(SafeFieldChecks.SafeStringValue(ReadData.Properties("Network").Value))
                        PrinterDetails.LastErrorCode = SafeFieldChecks.SafeIntegerValue(SafeFieldChecks.SafeStringValue(ReadData.Properties("LastErrorCode").Value))
                        PrinterDetails.PortName = SafeFieldChecks.SafeStringValue(ReadData.Properties("PortName").Value)
                        PrinterDetails.WorkOffline = SafeFieldChecks.SafeBooleanValue(SafeFieldChecks.SafeStringValue(ReadData.Properties("WorkOffline").Value))
                    Else
                        ' Zero or several default printers replace the whole object with empty
                        ' values, so a reference taken earlier from PrinterDetails keeps the
                        ' old reading.
                        _PrinterDetails = New PrinterDetailsData
                    End If
                End Using
            End Using

        Catch ex As Exception

        End Try

        'Raise the Event to say we have updated the printer details
        RaiseEvent [PrinterDetailsObtained]()

        'Is the CurrentPrinterStatus either 'Idle' or 'Printing' and the printer is online and the PrinterVerification returns true
        Dim PrinterStateToChange As PrinterState
        ' OK needs all three: online, a status text of exactly "Idle" or "Printing", and an
        ' approved printer name. With no default printer the name and status are Nothing,
        ' which compares unequal to both texts, so the state is NOT_OK.
        If (PrinterDetails.WorkOffline = True OrElse (PrinterDetails.CurrentPrinterStatus <> "Idle" AndAlso PrinterDetails.CurrentPrinterStatus <> "Printing")) _
        OrElse (PrinterChecks.IsPrinterNorleTraApproved(PrinterDetails.PrinterName) <> True) Then
            PrinterStateToChange = PrinterState.NOT_OK
        Else
            PrinterStateToChange = PrinterState.OK
        End If

        'Check if the current status is what we think it is or not
        If PrinterStateToChange <> CurrentPrinterState Then
            'It's changed - raise the event to let all know
            CurrentPrinterState = PrinterStateToChange
            ' Raised only on a change. The first reading always raises it because the state
            ' starts as INDETERMINATE, which a reading never produces.
            RaiseEvent PrinterStateChanged(CurrentPrinterState)
        End If

        'And set the state back to indeterminate for the next check
        PrinterStateToChange = PrinterState.INDETERMINATE

        'Any single call mode we jump out here
        If SingleUseMode Then
            ' True is returned even when the query failed or found no default printer.
            Return True
        End If

        'Otherwise get the details again in 5 seconds - we constantly monitor in the background
        Await Task.Delay(5000)
        ' Polling goes on indefinitely in this loop, so the task from continuous mode does not
        ' complete while polling runs.
        Loop

    End Function

    ''' <summary>
    ''' The state of the current default printer
    ''' </summary>
    Public Enum PrinterState
        INDETERMINATE
        OK
        NOT_OK
    End Enum


End Class
