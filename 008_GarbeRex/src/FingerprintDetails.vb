' Pairs a finger type with the templates registered for it, each stamped with its registration
' date. The list starts empty.
Imports DPUruNet
Public Class FingerprintDetails
    Public Sub New()
        FingerPrintRegistrationList = New List(Of FingerPrintRegistrationInfo)
    End Sub
    Public Structure FingerPrintRegistrationInfo
        Public FMD As Fmd
        Public DateRegistered As Date
    End Structure
    Public Property FingerPrintType As ctrlFingerPrintEnrollment.FingerType
    Public Property FingerPrintRegistrationList As List(Of FingerPrintRegistrationInfo)
End Class
