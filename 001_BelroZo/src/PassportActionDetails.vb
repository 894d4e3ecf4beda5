''' <summary>
''' The Passport action in progress, as IPassportAppIntegration.CurrentPassportAction gives it.
''' </summary>
Public Class PassportActionDetails
End Class
