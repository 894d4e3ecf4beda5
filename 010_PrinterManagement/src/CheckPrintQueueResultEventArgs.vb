''' <summary>
''' Carries a print queue check's outcome: success, error text and number of cleared jobs.
''' </summary>
Public NotInheritable Class CheckPrintQueueResultEventArgs
    Inherits EventArgs
    Public Property Success As Boolean
    Public Property Exception As String
    Public Property NumberOfPrintJobsCleared As Integer
End Class
