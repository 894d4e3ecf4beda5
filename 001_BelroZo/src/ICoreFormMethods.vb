' Acts as the central hub that screen logic reaches the rest of the system through. It extends the
' base form contract with one property per feature object (visitors, staff, pupils, events,
' questions, languages and more), keyboard and printing services, and two timers. It also provides
' shared actions such as timed messages, agreement and scan-code screens, tab switching, timeout
' resets and pass printing. Because every feature object hangs off this one interface, any of them
' can reach another through the form they share.
Imports DevExpress.XtraEditors
Imports System.Collections.Generic
Imports PrinterManagement

''' <summary>
''' Inherits IBaseForm, so screen modes, CurrentScreenChanged and the control lookups are available
''' through this type as well.
''' </summary>
Public Interface ICoreFormMethods
    Inherits IBaseForm

    ''' <summary>
    ''' Backed by Integer with implicit values 0 to 3 in declaration order, and passed as the
    ''' agreement kind to LoadAgreementScreen.
    ''' </summary>
    Enum TypeOfAgreement As Integer
        VISITOR_AGREEMENT
        EVENT_AGREEMENT
        CONTRACTOR_AGREEMENT
        CONTRACTOR_AGREEMENT_ADVANCED
    End Enum

    Property IsBarcodeScan() As Boolean

    ''' <summary>
    ''' Returns a Type rather than an instance, and AvailableKeyboards maps names to Types in the
    ''' same way, so the keyboard control has to be created from the Type by the caller.
    ''' </summary>
    Function DefaultKeyboardType() As Type

    Property IsGen6() As Boolean
    Property clsBarcodeRFID() As IBarcodeRFIDClass
    ReadOnly Property AvailableKeyboards() As Dictionary(Of String, Type)

    ReadOnly Property CleanPrintQueue() As CleanPrintQueue
    ReadOnly Property PrinterSettingsProcessor() As PrinterSettingsProcessor


    Property ctrlUserKeyboard() As Interfaces.IUserKeyboard
    Property clsLockScreen() As ILockScreen
    Property clsDateTimeFunctions() As IDateTimeFunctions
    Property clsDBSFiltering() As IDBSFiltering
    Property clsAudioHelper() As IAudioHelperClass
    Property clsLanguages() As ILanguageClass
    Property clsEvents() As IEventsClass
    Property clsVisitors() As IVisitors
    Property clsPassportAppIntegration() As IPassportAppIntegration
    Property clsContractors() As IContractors
    Property clsMultiTenanted() As IMultiTenanted
    Property clsAssetManagement() As IAssetManagement
    Property clsStaffFeatures() As IStaffFeatures

    Property clsQuestions() As IQuestionsClass
    Property clsStaff() As IStaffClass

    Property clsMotionCapture() As IMotionCaptureClass

    Property clsPupils() As IPupilClass
    Property clsPupilManagement() As IPupils
    Property clsGroupTracking() As IGroupTracking
    Property clsPassPrinting() As IPassPrinting

    Property clsMemory() As IMemory

    Property clsScanCodes() As IScanCode


    Property clsUserHealthCheck() As IUserHealthCheck
    Property clsCovidPass() As ICovidPass

    ''' <summary>
    ''' Both are System.Timers.Timer, which raises Elapsed on a thread-pool thread rather than the
    ''' UI thread unless a SynchronizingObject is set.
    ''' </summary>
    Property timclear() As Timers.Timer

    Property timBackToMainScreen() As Timers.Timer

    Function DoPossitionCheck(Possition As String) As Boolean

    Event BarcodeScanEnterComplete()

    Sub HandleKeyDownFromDialog(sender As Object, e As KeyEventArgs)

    Sub LoadInitialScreen()

    Sub ShowTimedMessage(ByVal Message As String)
    ''' <summary>
    ''' Overload that takes an explicit interval; the single-argument form leaves the interval to
    ''' the implementation.
    ''' </summary>
    Sub ShowTimedMessage(ByVal Message As String, ByVal staticInterval As Integer)

    ''' <summary>
    ''' IsBarcodeScan defaults to False, so callers from a manual path can omit it; it is separate
    ''' from the IsBarcodeScan property above.
    ''' </summary>
    Sub LoadAgreementScreen(ByVal FileID As Integer, ByVal TypeOfAgreement As TypeOfAgreement, ByVal SwitchTab As Boolean, Optional ByVal IsBarcodeScan As Boolean = False)

    Sub SwitchTabPages(ByVal NewTabPage As DevExpress.XtraTab.XtraTabPage)

    Sub ResetTimeoutTimer()
    Sub LoadScanCodeScreen(isPupil As Boolean)
    Sub SkipScanCodeFromUser()

    ''' <summary>
    ''' Returns a Task and can be awaited, unlike PrintContractorPass, which is a Sub; callers
    ''' cannot tell when the contractor pass has finished printing.
    ''' </summary>
    Function PrintVehiclePass(parentBadge As IPassPrinting.BadgeInfo) As Task
    Sub PrintContractorPass(contractorRecord As SelvoNia.Structures.DBSRecord, Optional contractorImage As Drawing.Image = Nothing)

    Sub StartTimer()
    Sub ClearCameraImageView()

End Interface
