' Defines the contract every screen form shares. ScreenMode names each screen state the form can
' be in, and ExtendedBoolean adds a third, unknown state to true/false. The form exposes the
' current and previous ScreenMode, raises CurrentScreenChanged, and holds the skin and design
' layout objects. Other members look up or remove controls by name, and find DevExpress tiles
' inside a TileControl by name or by caption.
Imports DevExpress.XtraEditors


Public Interface IBaseForm

    ''' <summary>
    ''' Values are implicit and follow declaration order from 0, except for one explicit entry. The
    ''' comment groupings are loose: event screens appear under two headings, and SYSTEM_MAINTENANCE
    ''' sits among the facial recognition members.
    ''' </summary>
    Enum ScreenMode
        'Visitor Screens
        VISITOR_SIGN_IN
        VISITOR_SIGN_OUT
        VISITOR_SIGN_OUT_LIST
        VISITOR_SIGN_OUT_ALPHA_LIST
        VISITOR_SIGN_OUT_QUESTIONS
        VISITOR_AGREEMENT

        'Main Screen
        MAIN_SCREEN_LOAD

        'Event Screens
        EVENT_SIGN_IN
        EVENT_SIGN_OUT

        'Facial Recognition Screens
        VISITOR_SIGN_IN_FACIAL_RECOGNITION
        SYSTEM_MAINTENANCE
        VISITOR_FACIAL_RECOGNITION_PREVIOUS_ANSWERED_QUESTION_ACCEPTED
        VISITOR_FACIAL_RECOGNITION_PREVIOUS_ANSWERED_QUESTION_REJECTED
        VISITOR_SIGN_IN_NO_NEW_PHOTO_REQUIRED

        'System Maintenance Screens
        SYSTEM_MAINTENANCE_PIN_PAD
        SYSTEM_MAINTENANCE_SETTINGS


        'Event Screens
        EVENT_AGREEMENT
        EVENT_SIGN_IN_ALPHA_LIST
        EVENT_SIGN_IN_LIST
        EVENT_SIGN_IN_MANUALLY
        EVENT_SIGN_IN_QUESTIONS

        'Staff Screens
        STAFF_SIGN_IN
        STAFF_SIGN_OUT
        STAFF_SIGN_OUT_QUESTIONS

        'Pupil Screens
        PUPIL_FILTER_INITIAL
        PUPIL_FILTER_DATE_OF_BIRTH_BY_DAY
        PUPIL_FILTER_YEAR_GROUP
        PUPIL_FILTER_FORM_GROUP
        PUPIL_FILTER_SHOW_ALL
        PUPIL_FILTER_FINAL_CLICK
        PUPIL_FILTER_SHOW_ALL_STARTS_WITH
        PUPIL_SIGN_IN_REASON
        PUPIL_SIGN_IN_CUSTOM_QUESTION
        PUPIL_SIGN_IN_TAKE_IMAGE
        PUPIL_SIGN_OUT_REASON
        PUPIL_SIGN_OUT_CUSTOM_QUESTION
        PUPIL_SIGN_OUT_TAKE_IMAGE

        'Staff Screens
        STAFF_SIGN_IN_QUESTIONS
        STAFF_SIGN_OUT_REASONS

        EVENT_TAKE_IMAGE

        'DBS
        DBS_LIST_ALL_PEOPLE
        DBS_SIGN_OUT_REASONS
        DBS_SIGN_IN_QUESTIONS
        DBS_SIGN_OUT_QUESTIONS
        EVENT_SIGN_OUT_QUESTIONS

        VISITOR_SIGN_OUT_FACIAL_RECOGNITION
        VISITOR_SIGN_IN_OPT_INOUT_AGREEMENT
        VISITOR_SIGN_IN_SIGN_OUT_ACTIONS
        CAMERA_SCREEN

        DBS_FILTER_BY_FIRST_LETTER_FORENAME
        DBS_FILTER_BY_FIRST_LETTER_SURNAME
        DBS_FILTER_BY_DAY_OF_BIRTH

        DBS_FINAL_FILTER
        STAFF_FINAL_FILTER
        STAFF_FILTER_BY_FIRST_LETTER_FORENAME
        STAFF_FILTER_BY_FIRST_LETTER_SURNAME
        STAFF_FILTER_BY_DAY_OF_BIRTH

        LANGUAGE_SELECTION

        PUPIL_UPDATE_SCAN_CODE_ON_SIGN_IN

        PUPIL_CLUB_SIGN_IN_CUSTOM_QUESTION
        PUPIL_CLUB_SIGN_OUT_CUSTOM_QUESTION

        STAFF_PRIVATE_ACCESS_SCREEN
        STAFF_PRIVATE_ACCESS_PUPIL_GROUP_SIGN_OUT
        STAFF_PRIVATE_ACCESS_PUPIL_GROUP_MEMBERS_SIGN_OUT
        STAFF_PRIVATE_ACCESS_PUPIL_GROUP_DESTINATION_SIGN_OUT
        STAFF_PRIVATE_ACCESS_PUPIL_GROUP_SIGN_IN
        STAFF_PRIVATE_ACCESS_PUPIL_GROUP_MEMBERS_SIGN_IN

        VISITOR_SIGN_IN_QUESTIONS
        VISITOR_SIGN_IN_CUSTOM_QUESTION
        VISITOR_SIGN_IN_TAKE_PHOTO
        VISITOR_SIGN_OUT_CUSTOM_QUESTION

        PUPIL_INCIDENT_BARCODE_SCAN_CONFIRM_SIGN_OUT

        EVENT_COMPLETE_SIGN_IN

        DBS_UPDATE_PHOTO
        DBS_UPDATE_SCAN_CODE

        STAFF_PRIVATE_ACCESS_STAFF_SIGN_IN_WITH_GROUP

        PUPIL_SIGN_IN_SIGN_OUT_ACTIONS

        PUPIL_CLUB_SELECT_CLUB

        PERMANENT_EVENT_SIGN_IN_SIGN_OUT

        MAINTENANCE_SETTINGS_CAMERA_SCREEN
        MAINTENANCE_SETTINGS_SYSTEM_INFO
        MAINTENANCE_SETTINGS_DATA_PROCESS_CHECK
        MAINTENANCE_SETTINGS_ERROR_TRACKING
        MAINTENANCE_SETTINGS_PRINTER_CHECKER

        PUPIL_SCREEN_DISABLED_AWAIT_SCAN_FROM_STAFF

        STATIC_MESSAGE_SCREEN

        STAFF_SCREEN_DISABLED_AWAIT_SCAN

        VISITOR_COMPANY_LIST
        VISITOR_COMPANY_LIST_FILTER_BY_FIRST_CHARACTER

        STAFF_SIGN_IN_PUPIL_GROUP_SIGN_IN
        STAFF_SIGN_IN_PUPIL_GROUP_MEMBERS_SIGN_IN

        PUPIL_SIGN_IN_FROM_GROUP

        CONTRACTOR_COMPANY_LIST
        CONTRACTOR_COMPANY_PERSONNEL_LIST
        CONTRACTOR_SELF_SIGN_IN_QUESTIONS
        CONTRACTOR_SELF_SIGN_IN_TAKE_PHOTO
        CONTRACTOR_COMPANY_PERSONNEL_LIST_FILTER_BY_FIRST_LETTER_FORENAME
        CONTRACTOR_COMPANY_PERSONNEL_LIST_FILTER_BY_FIRST_LETTER_SURNAME
        CONTRACTOR_FILTERED_COMPANY_LIST

        'Feature Screens
        STAFF_FEATURES
        SCAN_ASSET
        MANUAL_QR_CODE_KEYBOARD
        ASSET_INFO

        'Health Check
        PERSONNEL_HEALTH_CHECK
        VISITOR_HEALTH_CHECK
        PERMANENT_EVENT_HEALTH_CHECK
        EVENT_HEALTH_CHECK

        'Passport
        PASSPORT_DASHBOARD
        LIST_EVENTS

        ''' <summary>
        ''' The only explicit value. Members above it count up from 0 by position, so LIST_EVENTS is
        ''' 108 and 109–110 are never used. Members below continue from 112: COVID_PASS_SCAN is 112
        ''' and CONTACTOR_AGREEMENT_ADVANCED is 119. Inserting three or more members anywhere above
        ''' this line would push an earlier name onto 111, and two names would then share one value.
        ''' </summary>
        CONTRACTOR_HEALTH_CHECK = 111

        'Covid Pass
        COVID_PASS_SCAN
        COVID_ACCEPT_DECLINE

        ' Contractor Sign In Screens
        CONTRACTOR_UPDATE_SCAN_CODE
        CONTRACTOR_SIGN_IN_CUSTOM_QUESTION
        CONTRACTOR_SIGN_OUT_CUSTOM_QUESTION
        CONTRACTOR_UPDATE_PHOTO

        ' Contractor Agreements
        CONTACTOR_AGREEMENT
        CONTACTOR_AGREEMENT_ADVANCED
    End Enum

    ''' <summary>
    ''' Values are pinned explicitly, so reordering the members does not change them; UNKNOWN (2)
    ''' lies outside the 0/1 range used by the other two.
    ''' </summary>
    Enum ExtendedBoolean
        [TRUE] = 1
        [FALSE] = 0
        UNKNOWN = 2
    End Enum

    ''' <summary>
    ''' Carries no arguments, so handlers must read CurrentScreen, and PreviousScreen if needed,
    ''' from the form itself.
    ''' </summary>
    Event CurrentScreenChanged()

    Property DefaultSkin As IDefaultSkin
    Property clsDesignLayout As IDesignLayout
    Property CurrentScreen As ScreenMode
    ''' <summary>
    ''' Read-only to callers, so only the implementing form decides which screen counts as previous,
    ''' typically when CurrentScreen is set.
    ''' </summary>
    ReadOnly Property PreviousScreen As ScreenMode

    Sub AcceptPreviouslyAnsweredQuestions(clsQuestions As IQuestionsClass)
    Sub RejectPreviouslyAnsweredQuestions(clsQuestions As IQuestionsClass)

    Function GetControl(ControlName As String) As Control
    Function GetTileControl(ControlName As String) As TileControl
    ''' <summary>
    ''' Searches the given TileControl by item name, while GetTileByCaption matches on the displayed
    ''' caption; the two differ whenever a caption is not the same as the item name.
    ''' </summary>
    Function GetTileByName(ByVal TileControl As TileControl, ByVal ControlName As String) As TileItem
    Function GetTileByCaption(ByVal TileControl As TileControl, ByVal ControlCaption As String) As TileItem
    Sub RemoveControl(ControlName As String)
    ''' <summary>
    ''' Overload that limits the removal to children of the given parent control instead of the
    ''' form-level lookup that the single-argument version uses.
    ''' </summary>
    Sub RemoveControl(ParentControl As Control, ControlName As String)

End Interface
