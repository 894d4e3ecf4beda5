Imports SelvoNia.Structures

''' <summary>
''' Leave this as the attributes / functions that this visitor class should have and then submit to the underlying class for writing
''' </summary>
''' <remarks></remarks>
Public Interface IVisitorActionsClass

    ''' <summary>
    ''' Holdsan inmemory quick pick list of visitors containing the ViewID / FirstName / Surname / EncID / TimeIn / TimeOut fields for all visitors currently visiting.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Property VisitorQuickPickList As List(Of String)

    ''' <summary>
    ''' Holds the VisitorQuickPickList based on the visitors current company selection. It holds distinct names on the same company. If the quick pick list changes, code needs to ensure the certain visitors exist
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Property VisitorCompanyQuickPickList As List(Of String)

    ''' <summary>
    ''' Visitor Quick Pick List number of days to restrict to when  found in SystemSettings
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ReadOnly Property VisitorMemoryDaysToUse As Integer


    ''' <summary>
    ''' Contains the number of days to restrict the company list to when found in SystemSettings
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ReadOnly Property VisitorCompanyMemoryDaysToUse As Integer

    ''' <summary>
    ''' Start of the visitor sign in diagnostic period
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Property SignInStartDate As Date
    ''' <summary>
    ''' End of the visitor sign in diagnostic period 
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Property SignInEndDate As Date

    Function SignInMilliseconds() As Double
    ''' <summary>
    ''' Start of the visitor sign out diagnostic period
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Property SignOutStartDate As Date
    ''' <summary>
    ''' End of the visitor sign out diagnostic period 
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Property SignOutEndDate As Date
    Function SignOutMilliseconds() As Double


    ''' <summary>
    ''' Datarow of the visitor ID of the visitor to be processed
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Property VisitorToProcess As ExtendedVisitorDetails

    Property PreviousVisitors As List(Of ExtendedVisitorDetails)

    Property SelectedPreviousVisitor As ExtendedVisitorDetails

    ''' <summary>
    ''' The sign out message for this visitor taken by calculating the dwell of this visitor now. Passed to frmVisitorSignOut after a sign out has occurred to display how long the visitor has dwelled
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Property VisitorSignOutMessage As String

    Property StoredVisitorImage As Image
    ''' <summary>
    ''' Holds the active visitor being processed for sign in, sign out or prebooking
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Property ActiveVisitor As ExtendedVisitorDetails

    ''' <summary>
    ''' This is a List of structures kept apart from IVisitors.SignedInVisitors, which is a
    ''' DataTable. Neither contract keeps the two in step.
    ''' </summary>
    Property CurrentlySignedInVisitors As List(Of ExtendedVisitorDetails)

    Property LastVisitorCollection As DateTime
    ''' <summary>
    ''' Processes a values against any Visitor face detected
    ''' </summary>
    ''' <param name="Mode">Specifies which mode the system should process for</param>
    ''' <remarks></remarks>
    Function FaceFound(ByVal Mode As FaceFoundMode) As Boolean

    Function GetCurrentVisitor(ByVal VisitorId As String) As ExtendedVisitorDetails

    ''' <summary>
    ''' An untyped Nothing matches both this String overload and the DataRow overload below, so a
    ''' null argument must be cast to pick one.
    ''' </summary>
    Sub CompleteVisitorSignOut(VisitorId As String)

    Sub CompleteVisitorSignOut(dr As DataRow)

    ''' <summary>
    ''' Unlike IVisitors.FaceDetection, the process arrives here as a Boolean. This contract does
    ''' not say which value means sign in.
    ''' </summary>
    Sub FaceDetection(VisitorDetails As ExtendedVisitorDetails, SignInOut As Boolean)

    ''' <summary>
    ''' Completes the process of ignoring Facial Recognition (FR)
    ''' </summary>
    ''' <remarks></remarks>
    Sub OptOutFacialDetection(ByVal UploadImage As Boolean, ByVal PrintBadge As Boolean)

    Sub SignInVisitor(ByVal UploadImage As Boolean, ByVal PrintBadge As Boolean)

    Sub ProcessVisitorMemory()

    ''' <summary>
    ''' CharToSearch is a single Char, so the sign-out search filters on one character at a time.
    ''' </summary>
    Sub SignOutVisitorProcess(ByVal CharToSearch As Char, ByVal VisitorSignOutMessage As String)

    Sub SignOutVisitor(ByVal LocalSystemSettings As GarbeRex.Structures.SystemSettings)

    Sub ProcessCompanyMemory()

    Sub StorePreviousVisitors()
    Sub ResetVisitorDetails()
    Sub InitializeSignIn()
    Sub InitializeSignOut()
    ''' <summary>
    ''' Enumeration for whether the system should evaluate for a face when, in the possible methods for Facial Recognition
    ''' </summary>
    ''' <remarks></remarks>
    Enum FaceFoundMode
        ''' <summary>
        ''' VISITOR_SIGN_IN is 0, so an unset FaceFoundMode reads as sign in. Reordering the members
        ''' changes any value stored as an integer.
        ''' </summary>
        VISITOR_SIGN_IN
        VISITOR_SIGN_OUT
    End Enum
    ''' <summary>
    ''' Specifies that the record information has been updated
    ''' </summary>
    ''' <param name="RecordType">The record type</param>
    ''' <param name="RecordDateTime">The date time that the record was last updated</param>
    ''' <param name="RecordCount">Overall count</param>
    ''' <remarks></remarks>
    Event RecordInformationUpdated(ByVal RecordType As String, ByVal RecordDateTime As Date, ByVal RecordCount As Integer)

End Interface
