''' <summary>
''' Holds one facial recognition attempt: confidence, located ID, recognised state, and start and
''' end times, alongside DurationInMs returning an Integer.
''' </summary>
Public Interface IFacialRecognitionClass

    Property RecognitionConfidence() As Integer
    Property NorletraIdLocated() As String

    Property RecogniseMode() As IMotionCaptureClass.FacialRecognitionActivityRecognisedState

    Property SignInStartTime() As Date
    Property SignInEndTime() As Date

    Function DurationInMs() As Integer

End Interface
