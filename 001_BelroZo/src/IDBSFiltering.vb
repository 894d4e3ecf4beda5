' Holds the state of a DBS/staff search and of the sign-in that follows it. A parent DataTable
' with its refresh time feeds a separate displayable table, which is narrowed by the surname,
' forename, all-names and day-of-birth filters. Once a record is chosen, the Active… members carry
' its ID, scan code, photo, data row, event and per-sign-in decisions such as badge printing,
' photo retake, scan-code update and evacuation questions. PerformFilter and ResetFilter drive the
' filtering, and the lookup functions all take a DBS ID string.
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Tile

Public Interface IDBSFiltering

    ''' <summary>
    ''' The full collection and the displayed source are separate tables, so filtering can narrow
    ''' ActiveDisplayableDataSource while the parent table and its ParentDataCollectionLastUpdated
    ''' timestamp stay as loaded.
    ''' </summary>
    Property ParentDataCollection() As DataTable
    Property ParentDataCollectionLastUpdated() As DateTime
    Property ActiveDisplayableDataSource() As DataTable
    Property ActiveDBSCoreFilter() As String

    ''' <summary>
    ''' The HasFilteredBy… flags are separate from the EnableFilteringBy… flags below. All-names
    ''' filtering has a Has flag and a filter string but no Enable flag.
    ''' </summary>
    Property HasFilteredBySurname() As Boolean
    Property HasFilteredByForename() As Boolean
    Property HasFilteredByAllNames() As Boolean
    Property HasFilteredByDayOfBirth() As Boolean

    Property EnableFilteringBySurname() As Boolean
    Property EnableFilteringByForename() As Boolean
    Property EnableFilteringByDayOfBirth() As Boolean

    Property FirstLetterOfSurnameFilter() As String
    Property FirstLetterOfForenameFilter() As String
    Property AllNamesFilter() As String

    ''' <summary>
    ''' An Integer, unlike the string letter filters, so it has no empty value; any "not set" value
    ''' is left to the implementation.
    ''' </summary>
    Property DayOfBirthFilter() As Integer

    Property ActiveDBSID() As String
    Property CompanyId() As String
    Property ActiveDBSScanCode() As String
    Property ActiveDBSPhoto() As Image

    ''' <summary>
    ''' Nullable Guid, so Nothing marks a staff member with no group assigned out to them.
    ''' </summary>
    <Description("Specifies if the current staff member has a group assigned out to them, the group tracking ID that is assigned out.")>
    Property ActiveDBSEntityGroupActivityID() As Guid?

    <Description("Specifies if the current staff member has a group assigned out to them, the group ID that is assigned out.")>
    Property ActiveDBSEntityGroupID() As Guid?

    <Description("Specifies whether this DBS entity has a group of pupils signed out with them during their sign in event. Note: This flag is only set when the DBS entity is marked as a member of staff.")>
    Property ActiveDBSEntityHasActiveGroupTracking() As Boolean

    <Description("Holds whether or not this DBS entity signed in using a pass or fingerprint scanner")>
    Property ActiveDBSBarcodeOrBiometricScanned() As Boolean

    <Description("Holds whether or not this DBS entity requires a day badge printing")>
    Property ActiveDBSEntityDayBadgeRequired() As Boolean

    <Description("Holds whether or not this DBS entity requires a new badge on each sign in")>
    Property ActiveDBSEntityBadgeRequired() As Boolean

    <Description("Holds whether or not to take a photo of this DBS entity on sign in")>
    Property ActiveDBSEntityRetakePhoto() As Boolean

    <Description("Holds whether or not we should be updating the scan code of the DBS entity on sign in")>
    Property ActiveDBSEntityUpdateScanCode() As Boolean

    <Description("Holds whether or not we should be asking the evac assistance required question of the DBS entity on sign in")>
    Property ActiveDBSEntityAskEvacAssistanceQuestion() As Boolean

    ''' <summary>
    ''' Nullable, so Nothing keeps "not yet answered" apart from an explicit False.
    ''' </summary>
    <Description("Holds whether or not evac assistance is required of the DBS entity on sign in")>
    Property ActiveDBSEntityEvacAssistance() As Boolean?

    <Description("Holds the information for the current DBS entity as a datarow")>
    Property ActiveDBSEntityAsDatarow() As DataRow

    Property ActiveDBSEvent() As SelvoNia.Structures.DBSEvent

    Property ActiveRecordPassedHealthCheck() As Boolean

    ''' <summary>
    ''' Same signature as IDBSClass.IsDBSMemberLoggedIn, so a class implementing both interfaces can
    ''' satisfy both with one method listed in a single Implements clause.
    ''' </summary>
    Function IsDBSMemberLoggedIn(DBSID As String) As Boolean

    Function HasDBSMemberSignedInToday(dbsId As String) As Boolean

    Function IsDBSMemberStaff(DBSID As String) As Boolean
    Function LocateDBSMemberAsDataRow(DBSID As String) As DataRow
    Function IsCRBCheckValid(ByVal DBSID As String) As Boolean
    Function IsSiteAsLocAndDifferentLocation(DBSID As String) As Boolean

    ''' <summary>
    ''' Every argument is optional. Omitting them means non-contractor with empty question IDs, so
    ''' callers supply IDs only when overriding the in or out question.
    ''' </summary>
    Sub AssignQuestions(Optional isContractor As Boolean = False, Optional InQuestionID As String = "", Optional OutQuestionID As String = "")

    ''' <summary>
    ''' Returns Task(Of Boolean), so the result is only available after an await. AskQuestions is
    ''' passed in alongside the ID.
    ''' </summary>
    Function ObtainedDBSRecord(DBSID As String, AskQuestions As Boolean) As Task(Of Boolean)
    Function ObtainDbsRecordsFromEmails(emails As IEnumerable(Of String)) As IEnumerable(Of SelvoNia.Structures.DBSRecord)

    Sub ResetScanCode()
    Sub ReTakeDBSPhoto()
    Sub PerformStaffGroupTrackingChecks()
    ''' <summary>
    ''' By default the call forces a tab page change. sourceTileType is a nullable tile type that
    ''' defaults to Nothing when no originating tile is given.
    ''' </summary>
    Sub PerformFilter(Optional forceTabPageChange As Boolean = True, Optional sourceTileType As UserThemeTile.HomeScreenTileType? = Nothing)

    <Description("Resets all variables related to the DBS sign in. If this is barcode or biometric scanned we don't want to print a badge at the end of the process.")>
    Sub ResetFilter(IsBarcodeOrBiometricScanned As Boolean)

    Sub UpdatePupilCountSigningOut()
    Sub BarcodeScanIn()

    ''' <summary>
    ''' Matches the handler signature of a DevExpress TileView ItemClick event, so it can be
    ''' attached directly with AddHandler.
    ''' </summary>
    Sub TileView_ItemClicked(sender As Object, e As TileViewItemClickEventArgs)

    ''' <summary>
    ''' The three quick counts return strings rather than numbers, ready for display.
    ''' </summary>
    Function GetDBSQuickCount() As String
    Function GetStaffQuickCount() As String
    Function GetContractorQuickCount() As String


    <Description("Where the staff member signing in has a minimum of one group signed out with them, allow them to sign in the group of there choice")>
    Sub StaffSignInGroupSelection()

    <Description("Where the staff member signing in has selected to sign in a group, allow them to select the group members to be signed in with them")>
    Sub StaffSignInGroupMemberSelection()

    Function StartPassportPersonnelActionAsync(ByVal dbsId As String) As Task
    ''' <summary>
    ''' Overload that takes an already loaded DBSRecord instead of an ID, sparing a lookup when the
    ''' caller holds the record.
    ''' </summary>
    Function StartPassportPersonnelActionAsync(ByVal dbsRecord As SelvoNia.Structures.DBSRecord) As Task

    ''' <summary>
    ''' Backed by Short: SIGN_IN is 0 and SIGN_OUT is 1.
    ''' </summary>
    Enum CurrentProcess As Short
        SIGN_IN
        SIGN_OUT
    End Enum

End Interface
