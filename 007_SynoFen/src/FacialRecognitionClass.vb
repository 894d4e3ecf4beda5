''' <summary>
''' Records one facial recognition sign-in: the id found, the recognition mode, the confidence, and
''' the start and end times that give the sign-in's duration.
''' </summary>
Public Class FacialRecognitionClass
    Implements BelroZo.IFacialRecognitionClass

    Public Function DurationInMs() As Integer Implements BelroZo.IFacialRecognitionClass.DurationInMs

        ' TotalMilliseconds is a Double that is converted to Integer on return. A 1.25-second gap
        ' returns 1250, and an end before the start gives a negative value.
        Return SignInEndTime.Subtract(SignInStartTime).TotalMilliseconds

    End Function


    Public Property NorletraIdLocated As String Implements BelroZo.IFacialRecognitionClass.NorletraIdLocated
    Public Property RecogniseMode As BelroZo.IMotionCaptureClass.FacialRecognitionActivityRecognisedState Implements BelroZo.IFacialRecognitionClass.RecogniseMode
    Public Property RecognitionConfidence As Integer Implements BelroZo.IFacialRecognitionClass.RecognitionConfidence
    Public Property SignInEndTime As Date Implements BelroZo.IFacialRecognitionClass.SignInEndTime
    Public Property SignInStartTime As Date Implements BelroZo.IFacialRecognitionClass.SignInStartTime
End Class
