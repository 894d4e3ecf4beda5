' Declares the camera and facial recognition contract: loading, switching, restarting and stopping
' DevExpress CameraControl instances (default, second and in use), taking photos and covert images
' as Bitmap or string, flash control, and collection of face data with recognition settings.
' Camera type is reported through IsGen5, IsGen6 and IsDualCamera. ActiveFacialRecognition and
' CurrentFaceIdent carry the state of the current recognition. Timer and BackgroundWorker handlers
' are public members of the interface, so callers can invoke them directly as well as through
' events.
Imports DevExpress.XtraEditors.Camera
Imports System.Drawing
Imports System.Drawing.Imaging
Imports SelvoNia.Structures
Imports System.Windows.Forms
Imports System.ComponentModel

Public Interface IMotionCaptureClass
    ReadOnly Property IsDualCamera() As Boolean
    ReadOnly Property IsGen6 As Boolean
    ReadOnly Property IsGen5 As Boolean
    Property LastFacialDataCollection() As Date

    ReadOnly Property NumberOfPeopleInPhoto() As Integer

    Property ActiveFacialRecognition() As IFacialRecognitionClass

    ReadOnly Property FaceAgreementType() As FacialAgreementType

    ReadOnly Property FaceDataExtractionNumberOfDays() As Integer

    Property NumberOfSecondsToDisableFacialRecognition As Integer

    ReadOnly Property IsCameraOnline() As Boolean

    ReadOnly Property FacialRecognitionMinimumPercentageRequired As Integer

    Property ManualFacialRecognitionDatetime As Date

    ''' <summary>
    ''' Values start at 0, so NONE is what an unset FacialAgreementType holds.
    ''' </summary>
    Enum FacialAgreementType
        NONE
        TEXT_PANEL_ON_AGREEMENT
        USE_OPT_IN_SCREEN
    End Enum

    ReadOnly Property UseFacialRecognition() As Boolean
    ReadOnly Property GetFaceCountInImages() As Boolean

    Property CurrentFaceIdent() As IFaceIdent

    ''' <summary>
    ''' The type of IFacialRecognitionClass.RecogniseMode; NEW_ENTITY is value 0 and so the default.
    ''' </summary>
    Enum FacialRecognitionActivityRecognisedState
        NEW_ENTITY
        ENTITY_RECOGNISED
        ENTITY_RECOGNISED_REJECTED
        FACIAL_RECOGNITION_TURNED_OFF
    End Enum

    Property ImageToSave() As Drawing.Bitmap
    Property userDetails() As Collection
    Property CurrentPerson() As String
    Property FaceHolder() As Byte()

    Property tempImage As Bitmap

    ''' <summary>
    ''' A value type with one Boolean, so Success is False unless set; GetFaceDataForToday returns
    ''' it.
    ''' </summary>
    Structure SignOutStructure
        Dim Success As Boolean
    End Structure

    Property CoreLoaded() As Boolean

    Property CameraFailure() As Boolean

    ReadOnly Property FlashControlInUse As IFlashControl

    ReadOnly Property DefaultCameraCapture As CameraControl
    ReadOnly Property SecondCameraCapture As CameraControl
    ReadOnly Property CameraCaptureInUse As CameraControl

    Property RunCountdown As Boolean

    Function LoadCamera() As Boolean
    Sub ResetGen6Cameras()

    Function FacialRecognitionImage(imge As Bitmap, pictureBox As Windows.Forms.PictureBox, ShowStream As Boolean, flip As Boolean, RecogniseFaces As Boolean) As Bitmap
    Function GetFaceDataForToday() As SignOutStructure
    Function GetFinalImage() As Bitmap
    Function GetFinalImageAsString() As String
    Sub GetBackgroundFacialInfo()
    Sub LoadCameraScreen(Optional startCountdown As Boolean = True)
    Sub StopCameras()
    ''' <summary>
    ''' These signatures match BackgroundWorker.RunWorkerCompleted and Timer.Tick, so an
    ''' implementation can wire them with Handles or AddHandler.
    ''' </summary>
    Sub BGFacialRecognition_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
    Sub CameraTimer_Tick(sender As Object, e As EventArgs)
    Function AssignDefaultCamera() As Boolean
    Sub timFacialRecognition_Tick(sender As Object, e As EventArgs)
    ''' <summary>
    ''' Returns a Task; a caller should await it to see completion and any exception raised inside.
    ''' </summary>
    Function GetFaceDataFromAPIAsync() As Task
    Sub AddFaceData(ID As String, ImageData As Bitmap)
    Function TakeCovertImage() As Image
    Function TakeCovertImageToString() As String
    Sub TakePhoto()
    Sub EnableCameraDefaults()
    ''' <summary>
    ''' Calling with no argument passes True for displayGen5Text.
    ''' </summary>
    Function SwitchCamera(Optional displayGen5Text As Boolean = True) As Boolean
    Sub StopSecondaryCamera()
    Function StartSecondaryCamera() As Boolean
    Sub CameraRestartTimerComplete()

    Sub EnableFlash()
    Sub DisableFlash()
    Sub ToggleFlash()

End Interface
