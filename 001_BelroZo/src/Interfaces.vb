Imports SelvoNia.Structures
Imports NorleTra.Updater.Machine
Imports NorleTra.Passport.Common.Content
Imports DevExpress.XtraGrid.Views.Tile
Imports DevExpress.XtraEditors
Imports System.Threading.Tasks

#Region "Interfaces"

''' <summary>
''' Contract for the visitor sign-in and sign-out screen. The ActiveVisitor properties hold the
''' state of the visitor now at the kiosk, and ResetFilter is the member documented to
''' reinitialize it. GetVisitorDetails is the Default property, so an implementer can be read as
''' visitors(id, False) without naming the property. VisitorDetailsRowToStructure has a String
''' overload and a DataRow overload. An untyped Nothing matches both, so a null argument must be
''' cast to pick one. ActiveVisitorEvacAssistance is a nullable Boolean, which keeps an
''' unanswered question apart from a plain No. The nested enums are reached from outside as
''' IVisitors.CurrentProcess and IVisitors.FaceRecognised.
''' </summary>
Public Interface IVisitors

    ''' <summary>
    ''' Holds the current frmCore instance
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <ComponentModel.Description("Holds the current frmCore instance")>
    Property ParentForm As ICoreFormMethods

    ''' <summary>
    ''' Holds the current list of visitors signed into the system returned from the data store
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Holds the current list of visitors signed into the system returned from the data store")>
    Property SignedInVisitors As DataTable

    ''' <summary>
    ''' Holds the date that the visitors list was last updated
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Holds the date that the visitors list was last updated")>
    Property ActiveVisitorsLastUpdated As Date

    ''' <summary>
    ''' Holds the identifier for the currently active visitor
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Holds the identifier for the currently active visitor")>
    Property ActiveVisitorID As String

    ''' <summary>
    ''' Holds the date/time that the sign in or sign out process was intialized
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Holds the date/time that the sign in or sign out process was intialized")>
    Property ActiveVisitorProcessInitialized As Date

    ''' <summary>
    ''' Holds the identifier for the last recognised person using facial recognition
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Holds the identifier for the last recognised person using facial recognition")>
    Property ActiveVisitorFacialRecognitionID As String

    ''' <summary>
    ''' Holds the activity details for the current visitor
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Holds the activity details for the current visitor")>
    Property ActiveVisitorActivity As VisitorActivity

    ''' <summary>
    ''' Holds the photo for the current visitor
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Holds the photo for the current visitor")>
    Property ActiveVisitorPhoto As Image

    ''' <summary>
    ''' Holds the DBS (staff) ID of the person visiting
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Holds the DBS (staff) ID of the person visiting")>
    Property ActiveVisitorVisiting As String

    ''' <summary>
    ''' Holds the name of the staff member being visited (this is from the keyboard input)
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Holds the name of the staff member being visited (this is from the keyboard input)")>
    Property ActiveVisitorVisitingName As String

    ''' <summary>
    ''' Holds the visitors name
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Holds the visitors name")>
    Property ActiveVisitorName As String

    ''' <summary>
    ''' Holds the company name selected by the visitor
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Holds the company name selected by the visitor")>
    Property ActiveVisitorCompanyName As String

    ''' <summary>
    ''' Specifies whether the visitor quick pick was auto selected
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Specifies whether the visitor quick pick was auto selected")>
    Property ActiveVisitorVisitingAutoSelected As Boolean

    ''' <summary>
    ''' Holds the vehicle registration of the visitor
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Holds the vehicle registration of the visitor")>
    Property ActiveVisitorVehicleRegistration As String

    ''' <summary>
    ''' Holds the custom answers list of the visitor
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Holds the custom answers list of the visitor")>
    Property ActiveVisitorAnswers As List(Of CustomAnswers)

    ''' <summary>
    ''' Holds whether a face was recognised when signing in to the system
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Holds whether a face was recognised when signing in to the system")>
    Property ActiveVisitorFaceRecognised As Boolean

    ''' <summary>
    ''' Specifies whether this user is going through the sign in or sign out mechanism
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Specifies whether this user is going through the sign in or sign out mechanism")>
    Property ActiveVisitorCurrentProcess As CurrentProcess

    ''' <summary>
    ''' Specifies whether this user is a pre-booked visitor
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Specifies whether this user is a pre-booked visitor")>
    Property ActiveVisitorIsPrebook As Boolean

    ''' <summary>
    ''' Specifies whether this user has had a pass previously printed. This is worked out based on whether they have signed in previous to now
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Specifies whether this user has had a pass previously printed. This is worked out based on whether they have signed in previous to now")>
    Property ActiveVisitorPassPreviouslyPrinted As Boolean

    ''' <summary>
    ''' Stores the ID of this pre-booked visitor based on the prebook record
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Stores the ID of this pre-booked visitor based on the prebook record")>
    Property ActiveVisitorPrebookID As String

    ''' <summary>
    ''' If the user is going through the sign in mechanism and their face has been recognised we need to store their ExtendedVisitorRecord
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("If the user is going through the sign in mechanism and their face has been recognised we need to store their ExtendedVisitorRecord")>
    Property ActiveVisitorSignInFacialRecognitionVisitorRecord As ExtendedVisitorDetails

    ''' <summary>
    ''' Stores whether or not the face of the current visitor was found on their way to the unit
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Stores whether or not the face of the current visitor was found on their way to the unit")>
    Property ActiveVisitorFacialRecognitionFaceFound As FaceRecognised

    ''' <summary>
    ''' Holds an extended visitor details structure for the owner of the scan code passed through
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Holds an extended visitor details structure for the owner of the scan code passed through")>
    Property VisitorToProcessFromBarcodeScan As ExtendedVisitorDetails

    ''' <summary>
    ''' The sign out visitor table contains an in-memory representation of the 
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("The sign out visitor table contains an in-memory representation of the ")>
    Property SignOutVisitorListing As DataTable

    ''' <summary>
    ''' If the Visitor has allowed us to keep their sign in answers
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("If the Visitor has allowed us to keep their sign in answers")>
    Property ActiveVisitorAllowVisitorMemory As Boolean

    ''' <summary>
    ''' Returns the count of active visitors in the system taken from ParentDataCollection.Rows.Count
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Returns the count of active visitors in the system taken from ParentDataCollection.Rows.Count")>
    ReadOnly Property ActiveVisitorCount As Integer

    ''' <summary>
    ''' Returns the datarow of the visitor ID passed through
    ''' </summary>
    ''' <param name="visitorID"></param>
    ''' <param name="fromFacialRecognition"></param>
    ''' <returns></returns>
    <ComponentModel.Description("Returns the datarow of the visitor ID passed through")>
    Default ReadOnly Property GetVisitorDetails(ByVal visitorID As String, ByVal fromFacialRecognition As Boolean) As DataRow

    ''' <summary>
    ''' Returns the details of the visitor ID passed through as a structure
    ''' </summary>
    ''' <param name="visitorID"></param>
    ''' <returns></returns>
    ReadOnly Property VisitorDetailsRowToStructure(ByVal visitorID As String) As ExtendedVisitorDetails

    ''' <summary>
    ''' Returns the details of the DataRow passed through as a structure
    ''' </summary>
    ''' <param name="visitorRow"></param>
    ''' <returns></returns>
    ReadOnly Property VisitorDetailsRowToStructure(ByVal visitorRow As DataRow) As ExtendedVisitorDetails

    ''' <summary>
    ''' Holds the sign in message
    ''' </summary>
    ''' <returns></returns>
    Property ActiveVisitorSignInMessage As String

    ''' <summary>
    ''' Holds the visitor's email address
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Description("Holds the visitor's email address")>
    Property ActiveVisitorEmailAddress As String

    ''' <summary>
    ''' Indicated if this visitor needs assistance during an evac
    ''' </summary>
    ''' <returns></returns>
    <ComponentModel.Description("Indicated if this visitor needs assistance during an evac")>
    Property ActiveVisitorEvacAssistance As Boolean?

    ''' <summary>
    ''' Re-initializes all settings for the start of a possible sign in or sign out
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Re-initializes all settings for the start of a possible sign in or sign out")>
    Sub ResetFilter()

    ''' <summary>
    ''' The sign in or sign out tile has been clicked. At this stage we need to reset all filter details and process
    ''' </summary>
    ''' <param name="processToFollow"></param>
    ''' <param name="resetFilters"></param>
    ''' <remarks></remarks>
    <ComponentModel.Description("The sign in or sign out tile has been clicked. At this stage we need to reset all filter details and process")>
    Sub SignInSignOutActionClicked(ByVal processToFollow As CurrentProcess, ByVal resetFilters As Boolean)

    ''' <summary>
    ''' Displays the visitor agreement screen
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Displays the visitor agreement screen")>
    Sub ProcessVisitorAgreement()

    ''' <summary>
    ''' Displays the screen to appear once a face has been recognised
    ''' </summary>
    ''' <param name="processToFollow"></param>
    ''' <remarks></remarks>
    <ComponentModel.Description("Displays the screen to appear once a face has been recognised")>
    Sub FaceDetection(ByVal processToFollow As CurrentProcess)

    ''' <summary>
    ''' Generates a list of pre-defined questions to be asked and displays them on screen
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Generates a list of pre-defined questions to be asked and displays them on screen")>
    Sub GeneratePreDefinedQuestionScreen()

    ''' <summary>
    ''' Generates a list of custom questions to be asked and displays them on screen
    ''' </summary>
    ''' <param name="questionsToProcess"></param>
    ''' <remarks></remarks>
    <ComponentModel.Description("Generates a list of custom questions to be asked and displays them on screen")>
    Sub GenerateCustomQuestionScreen(Optional ByVal questionsToProcess As IEnumerable(Of DataRow) = Nothing)


    ''' <summary>
    ''' When the previously answered questions have been accepted we need to update the local record
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("When the previously answered questions have been accepted we need to update the local record")>
    Sub FacialRecognitionPreviousAnswersAccepted()

    ''' <summary>
    ''' Displays the facial recognition agreement to the end user (if required)
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Displays the facial recognition agreement to the end user (if required)")>
    Sub DisplayFacialRecognitionAgreement()

    ''' <summary>
    ''' Displays the visitor sign in or sign out screen form
    ''' </summary>
    ''' <remarks></remarks>
    Sub ShowVisitorSignInSignOutScreen()

    ''' <summary>
    ''' Checks whether the photo on record needs changing (where the photo was picked up during facial recognition) and displays the screen accordingly
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Checks whether the photo on record needs changing (where the photo was picked up during facial recognition) and displays the screen accordingly")>
    Sub FacialRecognitionPhotoChangeCheck()

    ''' <summary>
    ''' Displays the request screen to ask the visitor if they want to change their photo on record.
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Displays the request screen to ask the visitor if they want to change their photo on record.")>
    Sub DisplayFacialRecognitionChangePhotoPage()

    ''' <summary>
    ''' Takes A Photo Of The Visitor
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Takes A Photo Of The Visitor")>
    Sub TakePhoto()

    ''' <summary>
    ''' Completes the visitor sign in
    ''' </summary>
    ''' <param name="enableBadgePrint"></param>
    ''' <param name="skipCovidPassCheck"></param>
    ''' <remarks></remarks>
    <ComponentModel.Description("Completes the visitor sign in")>
    Sub CompleteVisitorSignIn(enableBadgePrint As Boolean, Optional skipCovidPassCheck As Boolean = False)

    ''' <summary>
    ''' Completes the visitor sign out
    ''' </summary>
    ''' <param name="locationToUse"></param>
    ''' <param name="displaySignOutMessage"></param>
    ''' <remarks></remarks>
    <ComponentModel.Description("Completes the visitor sign out")>
    Sub CompleteVisitorSignOut(ByVal locationToUse As String, ByVal displaySignOutMessage As Boolean)

    ''' <summary>
    ''' Completes the visitor sign out
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Completes the visitor sign out")>
    Sub CompleteVisitorSignOut()

    ''' <summary>
    ''' Performs the filter against the visitors available to sign out
    ''' </summary>
    ''' <param name="firstInitial"></param>
    ''' <param name="useCompanyId"></param>
    ''' <remarks></remarks>
    <ComponentModel.Description("Performs the filter against the visitors available to sign out")>
    Sub SignOutFilter(ByVal firstInitial As String, Optional ByVal useCompanyId As Boolean = False)

    ''' <summary>
    ''' Displays the screen displaying the current visitors previous answers
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Displays the screen displaying the current visitors previous answers")>
    Sub DisplayVisitorsPreviousAnswers()

    ''' <summary>
    ''' Unlike GeneratePreDefinedQuestionScreen, this takes the contractor's company as an
    ''' argument, so the caller must have the company in hand before the screen is built.
    ''' </summary>
    Sub GeneratePreDefinedContractorQuestionScreen(company As SelvoNia.Company)

    ''' <summary>
    ''' The count comes back as a String, not an Integer, so a caller that needs arithmetic must
    ''' parse it. ActiveVisitorCount is the Integer-typed count on this interface.
    ''' </summary>
    function GetVisitorQuickCount() as string

    ''' <summary>
    ''' The result is a nullable BadgeInfo, so a visitor with no badge to reprint can come back
    ''' as Nothing. Callers check HasValue before reading Value.
    ''' </summary>
    Function GetVisitorBadgeForRePrinting(visitorId As String) As IPassPrinting.BadgeInfo?

    ''' <summary>
    ''' The returned List(Of DataRow) widens to the IEnumerable(Of DataRow) that
    ''' GenerateCustomQuestionScreen accepts, so it can be passed straight in.
    ''' </summary>
    Function GetQuestionsForCurrentProcess() As List(Of DataRow)

    ''' <summary>
    ''' isPrebook defaults to False, so a caller setting up a pre-booked passport visitor must
    ''' pass True explicitly. The process argument uses the same CurrentProcess enum as the rest
    ''' of this interface.
    ''' </summary>
    Sub SetupPassportVisitorProcess(visitorDetails As VisitorDetailsContent, process As CurrentProcess, id As String, Optional isPrebook As Boolean = False)

    ''' <summary>
    ''' This looks up by Guid, while the other visitor lookups here take a String ID. A passport
    ''' ID therefore stays a Guid until this call.
    ''' </summary>
    Function GetPassportVisitorDetails(passportId As Guid) As BasicVisitorDetails

    ''' <summary>
    ''' isPrebook has no default here, unlike in SetupPassportVisitorProcess, so every caller
    ''' has to state whether the record is a pre-booking.
    ''' </summary>
    Sub SignOutPassportVisitor(recordId As String, isPrebook As Boolean, passportDetails As VisitorDetailsContent)

    ''' <summary>
    ''' This flag is separate from ActiveVisitorIsPrebook, so a visitor can be both initialized
    ''' from a passport and pre-booked.
    ''' </summary>
    Property InitializedFromPassport As Boolean

    ''' <summary>
    ''' As a plain Boolean this cannot mark a pass as not yet checked. False covers both an
    ''' invalid pass and one never checked.
    ''' </summary>
    Property ActiveVisitorCovidPassValid As Boolean

    Function UpdateVisitorImage() As VisitorImage

    ''' <summary>
    ''' Enumerator that holds if a user is going through the sign in or sign out mechanism
    ''' </summary>
    ''' <remarks></remarks>
    Enum CurrentProcess
        ''' <summary>
        ''' SIGN_IN is 0 and is therefore the default of an unset CurrentProcess, so a fresh
        ''' field reads as a sign in. SIGN_OUT is 1. Reordering these changes any value compared
        ''' or stored as an integer.
        ''' </summary>
        SIGN_IN
        SIGN_OUT
    End Enum

    ''' <summary>
    ''' Enumerator that holds if the face of the current visitor was recognised on sign in / sign out
    ''' </summary>
    ''' <remarks></remarks>
    Enum FaceRecognised
        ''' <summary>
        ''' NOT_TURNED_ON is 0 and so is the default of an unset FaceRecognised. It is kept
        ''' apart from NO, which is 2, so "recognition off" and "no face found" stay distinct.
        ''' </summary>
        NOT_TURNED_ON
        YES
        NO
    End Enum

End Interface

''' <summary>
''' Contract for pupil sign-in and sign-out, including clubs, pupil groups and incidents. The
''' stage methods return Task so a caller can await each stage before starting the next. Calling
''' one without Await lets the following stage run before it has finished. ResetFilter here
''' takes ForceDisableScreenOverride, unlike the parameterless ResetFilter on IVisitors.
''' DayOfBirthFilter is an Integer and cannot be Nothing, so HasFilteredByDayOfBirth is what can
''' tell whether that filter applies. SelectedPupilGroupPupils holds references to DataRow
''' objects, so an edit through the array changes those rows.
''' </summary>
Public Interface IPupils
    ''' <summary>
    ''' Is This The First Time We've Seen The Sign In / Sign Out Buttons ? 
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <ComponentModel.Description("Is This The First Time We've Seen The Sign In / Sign Out Buttons ?")>
    Property SignInSignOutFirstPass As Boolean
    ''' <summary>
    ''' Stores the pupils scan code
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Stores the pupils scan code")>
    Property ActivePupilScanCode As String

    ''' <summary>
    ''' Datatable holding all of todays clubs
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Datatable holding all of todays clubs")>
    Property ActiveClubs As DataTable
    ''' <summary>
    ''' Datatable holding all of the members for the active clubs
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Datatable holding all of the members for the active clubs")>
    Property ActiveClubMembers As DataTable
    ''' <summary>
    ''' Date of the last update in the database of the active clubs
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Date of the last update in the database of the active clubs")>
    Property ActiveClubsLastUpdated As Date

    ''' <summary>
    ''' Date of the last update in the database of the active club members
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Date of the last update in the database of the active club members")>
    Property ActiveClubMembersLastUpdated As Date
    ''' <summary>
    ''' Datatable holding all pupil groups
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Datatable holding all pupil groups")>
    Property ActivePupilGroups As DataTable
    ''' <summary>
    ''' Date of the last update in the database of all the active pupil groups
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Date of the last update in the database of all the active pupil groups")>
    Property ActivePupilGroupsLastUpdated As Date
    ''' <summary>
    ''' Datatable holding all pupil group members
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Datatable holding all pupil group members")>
    Property ActivePupilGroupMembers As DataTable
    ''' <summary>
    ''' Date of the last update in the database of all the active pupil group members
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Date of the last update in the database of all the active pupil group members")>
    Property ActivePupilGroupMembersLastUpdated As Date
    ''' <summary>
    ''' Date of the last update in the database of all the active pupil group members
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Date of the last update in the database of all the active pupil group members")>
    Property ActiveGroupTrackingActivitiesLastUpdated As Date
    ''' <summary>
    ''' Specifies Whether The Current 
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Specifies Whether The Current ")>
    Property ActivePupilManualSignInSignOut As Boolean
    ''' <summary>
    ''' Datatable holding all of todays group tracking activities
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Datatable holding all of todays group tracking activities")>
    Property ActiveGroupTrackingActivities As DataTable
    ''' <summary>
    ''' Datatable holding all of destinations
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Datatable holding all of destinations")>
    Property ActiveDestinationsList As DataTable
    ''' <summary>
    ''' String value holding an incident ID taken from a barcode scan
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("String value holding an incident ID taken from a barcode scan")>
    Property ActivePupilIncidentID As String
    ''' <summary>
    ''' Parent datatable holds all pupil data
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <ComponentModel.Description("Parent datatable holds all pupil data")>
    Property ParentDataCollection As DataTable

    ''' <summary>
    ''' The active displayable data source
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <ComponentModel.Description("The active displayable data source")>
    Property ActiveDisplayableDataSource As DataTable

    ''' <summary>
    ''' The current filter applied to the displayable data source
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <ComponentModel.Description("The current filter applied to the displayable data source")>
    Property ActivePupilCoreFilter As String
    ''' <summary>
    ''' Specifies whether the filter has been done by year group as yet
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <ComponentModel.Description("Specifies whether the filter has been done by year group as yet")>
    Property HasFilteredByYearGroup As Boolean
    ''' <summary>
    ''' Specifies whether the filter has been done by form group as yet
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <ComponentModel.Description("Specifies whether the filter has been done by form group as yet")>
    Property HasFilteredByFormGroup As Boolean
    ''' <summary>
    ''' Specifies whether the filter has been done by first initial as yet
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <ComponentModel.Description("Specifies whether the filter has been done by first initial as yet")>
    Property HasFilteredByFirstInitial As Boolean

    ''' <summary>
    ''' Specifies whether the filter has been done by first initial as yet
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <ComponentModel.Description("Specifies whether the filter has been done by first initial as yet")>
    Property HasFilteredByDayOfBirth As Boolean

    ''' <summary>
    ''' Specifies the year group filter
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <ComponentModel.Description("Specifies the year group filter")>
    Property YearGroupFilter As String

    ''' <summary>
    ''' Specifies the form group filter
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <ComponentModel.Description("Specifies the form group filter")>
    Property FormGroupFilter As String

    ''' <summary>
    ''' Specifies the day of birth filter
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <ComponentModel.Description("Specifies the day of birth filter")>
    Property DayOfBirthFilter As Integer

    ''' <summary>
    ''' Specifies the first initial filter
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <ComponentModel.Description("Specifies the first initial filter")>
    Property FirstInitialFilter As String
    ''' <summary>
    ''' Specifies the ID of the selected pupil
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <ComponentModel.Description("Specifies the ID of the selected pupil")>
    Property SelectedPupilID As String
    ''' <summary>
    ''' Specifies the club that the selected pupil is signing into - guid.empty signifies no club!
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <ComponentModel.Description("Specifies the club that the selected pupil is signing into - guid.empty signifies no club!")>
    Property SelectedPupilClub As String
    ''' <summary>
    ''' Specifies the pupil group that is being processed by the member of staff
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <ComponentModel.Description("Specifies the pupil group that is being processed by the member of staff")>
    Property SelectedPupilGroup As String
    ''' <summary>
    ''' Specifies the pupil group tracking activity that is being processed by the member of staff
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <ComponentModel.Description("Specifies the pupil group tracking activity that is being processed by the member of staff")>
    Property SelectedPupilGroupTrackingActivity As String
    ''' <summary>
    ''' Specifies the pupils (as a collection of data rows) assigned to the selected group
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <ComponentModel.Description("Specifies the pupils (as a collection of data rows) assigned to the selected group")>
    Property SelectedPupilGroupPupils As DataRow()
    ''' <summary>
    ''' Specifies the member of staff signing the pupil group in or out
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <ComponentModel.Description("Specifies the member of staff signing the pupil group in or out")>
    Property SelectedPupilGroupStaffID As String
    ''' <summary>
    ''' Specifies the destination this group is attending
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <ComponentModel.Description("Specifies the destination this group is attending")>
    Property SelectedPupilGroupDestinationID As String
    ''' <summary>
    ''' Sets an event for the current pupil - this is usually created in the background
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <ComponentModel.Description("Sets an event for the current pupil - this is usually created in the background")>
    Property SelectedPupilEvent As PupilEvent

    ''' <summary>
    ''' Specifies whether the current pupil has accessed the system through biometrics / scanning or any other non-manual means.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <ComponentModel.Description("Specifies whether the current pupil has accessed the system through biometrics / scanning or any other non-manual means.")>
    Property ActivePupilBarcodeOrBiometricScanned As Boolean

    ''' <summary>
    ''' Plain Boolean that is independent of UnlockPupilTileSingleUse, so both can be True at
    ''' the same time.
    ''' </summary>
    Property LockPupilTile As Boolean

    ''' <summary>
    ''' An interface cannot clear this after one use, so any reset back to False falls to the
    ''' implementer.
    ''' </summary>
    Property UnlockPupilTileSingleUse As Boolean

    ''' <summary>
    ''' Specifies whether the current pupil is a sixth former
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <ComponentModel.Description("Specifies whether the current pupil is a sixth former")>
    ReadOnly Property IsPupilSixthForm As Boolean


    ''' <summary>
    ''' Specifies the current pupils activity state
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <ComponentModel.Description("Specifies the current pupils activity state")>
    ReadOnly Property PupilActivityState As ActivityState

    ''' <summary>
    ''' Allow access to the screen when the setting to say access has been disabled has been set
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <ComponentModel.Description("Allow access to the screen when the setting to say access has been disabled has been set")>
    ReadOnly Property WhenPupilScreenDisabledAllowPupilScreenAccessByStaff As Boolean

    ''' <summary>
    ''' Obtains a pupil record and returns to the user
    ''' </summary>
    ''' <param name="PupilID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <ComponentModel.Description("Obtains a pupil record and returns to the user")>
    Function GetPupilStructure(ByVal PupilID As String) As PupilRecord

    ''' <summary>
    ''' Obtains a pupil record and returns to the user as a datarow
    ''' </summary>
    ''' <param name="PupilID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <ComponentModel.Description("Obtains a pupil record and returns to the user as a datarow")>
    Function GetPupilRow(ByVal PupilID As String) As DataRow

    ''' <summary>
    ''' The PerformFilter method will filter through all possible mechanisms to get a pupil to sign in and out
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("The PerformFilter method will filter through all possible mechanisms to get a pupil to sign in and out")>
    Sub PerformFilter()

    ''' <summary>
    ''' The ResetFilter method will clear any active filters
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("The ResetFilter method will clear any active filters")>
    Sub ResetFilter(ByVal ForceDisableScreenOverride As Boolean)

    ''' <summary>
    ''' The pupil selected method will select the current pupil
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("The pupil selected method will select the current pupil")>
    Sub PupilSelected(ByVal PupilId As String, ByVal IsBarcodeOrBiometricScanned As Boolean)

    ''' <summary>
    ''' The system computes whether the pupil needs to be signed in or out at this stage
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("The system computes whether the pupil needs to be signed in or out at this stage")>
    Sub PupilSignInSignOut()


    ''' <summary>
    ''' If required, the pupil will be shown a sign in / sign out message
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("If required, the pupil will be shown a sign in / sign out message")>
    Sub DisplaySignInSignOut()


    ''' <summary>
    ''' If required, the pupil will be shown sign in / sign out reasons
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("If required, the pupil will be shown sign in / sign out reasons")>
    Function DisplayReasonsAsync() As Task

    ''' <summary>
    ''' If required, the pupil will be shown sign in / sign out questions
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("If required, the pupil will be shown sign in / sign out questions")>
    Function DisplayQuestionsAsync() As Task

    ''' <summary>
    ''' If required, the pupil will be shown any clubs that they are available to sign in or out of
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("If required, the pupil will be shown any clubs that they are available to sign in or out of")>
    Function DisplayClubsAsync() As Task

    ''' <summary>
    ''' If required, a photo will be taken of the pupil here. This can be normal or covert mode.
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("If required, a photo will be taken of the pupil here. This can be normal or covert mode.")>
    Function TakePupilPhotoAsync() As Task

    ''' <summary>
    ''' If required, we need to update the pupils sign in code
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("If required, we need to update the pupils sign in code")>
    Function UpdateScanCodeAsync(ByVal SkipScanCode As Boolean) As Task

    ''' <summary>
    ''' Once all questions have been answered, we need to fire this method to move onto the next stage
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Once all questions have been answered, we need to fire this method to move onto the next stage")>
    Function QuestionsCompletedAsync() As Task

    ''' <summary>
    ''' When a pupil scans in a barcode for an incident, use the incident code to 
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("When a pupil scans in a barcode for an incident, use the incident code to ")>
    Sub ProcessIncident(ByVal IncidentID As String)

    ''' <summary>
    ''' Once a club has been selected, or if no clubs are available then we move straight to this method.
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Once a club has been selected, or if no clubs are available then we move straight to this method.")>
    Function ClubSelectedAsync(ByVal ClubID As String) As Task

    ''' <summary>
    ''' Completes the final task of sending user data to the datastore
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Completes the final task of sending user data to the datastore")>
    Function CompletePupilSignInOutAsync(ByVal GroupTrackingID As String) As Task

    ''' <summary>
    ''' Checks whether this pupil is currently signed into a group. If they are we need to ask to sign them out
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Checks whether this pupil is currently signed into a group. If they are we need to ask to sign them out")>
    Function SignedInToGroupCheckAsync() As Task


    ''' <summary>
    ''' When we have a pupil who is signed into a group, and they have selected to sign out we need to process this.
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("When we have a pupil who is signed into a group, and they have selected to sign out we need to process this.")>
    Function DisplayGroupSignedInAsync(ByVal GroupTrackingID As String) As Task

    ''' <summary>
    ''' Completed the final task of signing the user out and associating the event with an incident
    ''' </summary>
    ''' <remarks></remarks>
    <ComponentModel.Description("Completed the final task of signing the user out and associating the event with an incident")>
    Sub ProcessIncidentCompleteSignOut()

    ''' <summary>
    ''' We are signing pupils back in from a group
    ''' </summary>
    ''' <param name="drSelectedPupils"></param>
    ''' <remarks></remarks>
    <ComponentModel.Description("We are signing pupils back in from a group")>
    Function SignInPupilGroupAsync(ByVal drSelectedPupils As DataRow(), ByVal SignInStaffMember As Boolean) As Task

    ''' <summary>
    ''' Asks the signed in staff member whether or not they want to sign out with the current group.
    ''' </summary>
    ''' <param name="drSelectedPupils"></param>
    ''' <remarks></remarks>
    <ComponentModel.Description("Asks the signed in staff member whether or not they want to sign out with the current group.")>
    Sub AskStaffMemberToSignInWithPupilGroup(ByVal drSelectedPupils As DataRow())

    ''' <summary>
    ''' Try pattern: the Boolean result says whether the three ByRef values were filled. When it
    ''' is False, the contract makes no promise about what they hold. Each argument must be
    ''' assignable for its value to come back. A literal or read-only expression is passed as a
    ''' copy, and the result is lost.
    ''' </summary>
    Function TryGetPupilBadgeInfoForRePrinting(pupilId As String, ByRef pupilRecord As PupilRecord, ByRef pupilEvent As PupilEvent, ByRef pupilScanCode As ScanInfo) As Boolean

    ''' <summary>
    ''' Enumerates the current state of a pupil record. Simples !
    ''' </summary>
    ''' <remarks></remarks>
    Enum ActivityState
        ''' <summary>
        ''' UNKNOWN is 0 and therefore the default of an unset ActivityState, so a pupil whose
        ''' state has not been worked out reads as neither signed in nor signed out.
        ''' </summary>
        UNKNOWN
        SIGNED_IN
        SIGNED_OUT
    End Enum

End Interface

''' <summary>
''' Scan handling shared by the screens. ParentForm is typed as ICoreFormMethods, as in
''' IVisitors and IScreenSaverClass, rather than as a concrete form.
''' </summary>
Public Interface IScanCode
    Property ParentForm As ICoreFormMethods
    Sub CancelBarcodeScanTimer()
    Sub InValidBarcodeEntered()
    ''' <summary>
    ''' The code comes back as a String, so callers must allow for a DBS ID with no code
    ''' returning Nothing.
    ''' </summary>
    Function GetSingleDBSScanCode(ByVal DBSID As String) As String
End Interface

Namespace Interfaces

    ''' <summary>
    ''' Contract for the on-screen keyboard. It inherits IDisposable, so whoever creates a keyboard
    ''' owns it and must call Dispose, or wrap it in Using, when it is no longer shown.
    ''' </summary>
    Public Interface IUserKeyboard
        Inherits IDisposable

        ''' <summary>
        ''' Handlers receive the DevExpress SimpleButton that was pressed, not a key code, so the
        ''' key is read from the button.
        ''' </summary>
        Event PerformKeyboardAction(ByVal SelectedKey As SimpleButton)

        ''' <summary>
        ''' Takes a System.Windows.Forms.Keys value, the same codes a physical keyboard raises, so a
        ''' key can be sent without a button press.
        ''' </summary>
        Sub EmulateKeyPress(ByVal KeyboardKeyCode As Windows.Forms.Keys)

        ''' <summary>
        ''' The property is ReadOnly but returns an array, so a caller can still change its
        ''' elements. Unless the implementer hands out a copy, such a change reaches the
        ''' implementer's own codes.
        ''' </summary>
        ReadOnly Property ISOCodes As String()

        Property FriendlyName As String

    End Interface

End Namespace

Namespace Passes
    ''' <summary>
    ''' DBSRecord and DBSEvent are separate settable properties, so a template can hold a record
    ''' without an event. Nothing in this contract ties the two together.
    ''' </summary>
    Public Interface IDBSPassTemplate
        Property DBSRecord As DBSRecord
        Property DBSEvent As DBSEvent

    End Interface
End Namespace
#End Region
