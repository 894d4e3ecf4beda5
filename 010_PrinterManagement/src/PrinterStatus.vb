''' <summary>
''' The text of a Win32_Printer PrinterStatus code. DefaultPrinterDetails compares the result with
''' "Idle" and "Printing".
''' </summary>
Module PrinterStatus

    Public Function GetPrinterStatus(ByVal StatusCode As Integer) As String
        Select Case StatusCode
            Case 1 : Return "Other"
            Case 3 : Return "Idle"
            Case 4 : Return "Printing"
            Case 5 : Return "Warmup"
            Case 6 : Return "Stopped Printing"
            Case 7 : Return "Offline"
            Case Else : Return "Unknown"
        End Select
    End Function

End Module
