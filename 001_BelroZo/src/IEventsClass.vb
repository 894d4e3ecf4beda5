' Declares the contract for event sign-in: event and attendee data held both as DataTables and as
' typed lists, the settings of the selected event, the details gathered for the current attendee,
' and the steps of sign-in and sign-out. The selected event's settings cover vehicle registration,
' company, visiting, email, photo, badge, agreement and unregistered attendees. The ActiveEvent
' and ActiveAttendee properties are shared state that callers and implementers read and write
' between steps, so a later step such as printing a badge works from whatever earlier steps stored
' there. The interface itself declares members, Description attributes and one event, and enforces
' no call order.
Imports System.ComponentModel
Imports System.Drawing
Imports SelvoNia.Structures

Public Interface IEventsClass

#Region "/// Class Member Properties ///"

    ''' <summary>
    ''' Description attributes here are System.ComponentModel metadata, readable through reflection
    ''' or TypeDescriptor; the compiler does not enforce them, so their texts are intent and not
    ''' checked behaviour.
    ''' </summary>
    <Description("Holds all of the events data in a datatable locally")>
    Property ParentDataCollection() As DataTable

    <Description("Holds all of the attendees for the current events")>
    Property ParentAttendeeDataCollection() As DataTable

    <Description("Holds the date/time that the events were last updated")>
    Property LastEventsCollection() As Date

    <Description("Holds the date/time that the attendees were last updated")>
    Property LastEventAttendeesCollection() As Date

    <Description("Holds The Currently Selected Event ID")>
    Property ActiveEventId As String

    <Description("Holds The Badge ID For The Currently Selected Event")>
    Property ActiveEventBadgeId As String

    <Description("Specifies Whether The Current Event Is Permanent - If It Is Then We Need To Show A Sign In / Sign Out Button")>
    Property IsPermanentEvent As Boolean

    Property HideSignOutButton As Boolean

    <Description("Specifies Whether A Vehicle Registration Should Be Taken For The Current Attendee")>
    Property ActiveEventAskVehicleReg As Boolean

    <Description("Specifies Whether A Company Should Be Taken For The Current Attendee")>
    Property ActiveEventAskCompany As Boolean

    ''' <summary>
    ''' The interface does not link a default to its Ask flag, so setting ActiveEventDefaultCompany
    ''' or ActiveEventDefaultVisiting has no effect here unless a caller also sets the matching
    ''' flag.
    ''' </summary>
    <Description("Specifies The Company Name Which Should Be Completed By Default For The Attendee. This Will ONLY Work When The ActiveEventAskCompany Has A Value Of True !")>
    Property ActiveEventDefaultCompany As String

    <Description("Specifies Whether Who The Attendee Is Visiting Should Be Asked")>
    Property ActiveEventAskVisiting As Boolean

    <Description("Specifies The Name Of Who The Attendee Is Visiting Which Should Be Completed By Default. This Will ONLY Work When The ActiveEventAskVisiting Has A Value Of True !")>
    Property ActiveEventDefaultVisiting As String

    Property ActiveEventAskEmail As Boolean

    <Description("Specifies Whether A Photo Should Be Taken When Completing The Sign In Process")>
    Property ActiveEventTakePhoto As Boolean

    <Description("Specifies Whether A Badge Should Be Printed When The Sign In Process Is Completed")>
    Property ActiveEventPrintBadge As Boolean

    <Description("Specifies Whether An Agreement Should Be Used For The Current Event")>
    Property ActiveEventRequireAgreement As Boolean

    <Description("Specifies The Agreement File Required For The Current Event")>
    Property ActiveEventAgreementFileName As String

    <Description("Specifies The Name Of The Current Event")>
    Property ActiveEventName As String

    <Description("Specifies Whether UnRegistered Attendees Should Be Allowed To Attend The Current Event")>
    Property ActiveEventAllowUnRegisteredAttendees As Boolean

    <Description("Specifies Whether This Event Is Going Through A Manual Sign In")>
    Property ActiveEventManualSign As Boolean

    <Description("Specifies The Sign In Message To Display Once The Sign In Process Has Completed")>
    Property ActiveEventSignInMessage As String

    <Description("Specifies The Identifier For The Current Attendee")>
    Property ActiveAttendeeID As String

    <Description("Specifies the barcode number for the current attendee")>
    Property ActiveAttendeeBarcode As String

    <Description("Specifies The Forename Of The Person Manually Signing In")>
    Property ActiveAttendeeManualSignInForename As String

    <Description("Specifies The Surname Of The Person Manually Signing In")>
    Property ActiveAttendeeManualSignInSurname As String

    <Description("Specifies The Company That This Visitior Belongs To")>
    Property ActiveAttendeeSignInCompany As String

    <Description("Specifies The Vehicle Registration For This Visitor")>
    Property ActiveAttendeeVehicleReg As String

    Property ActiveAttendeeEmail As String

    <Description("Specifies The Person Visited By The Visitor")>
    Property ActiveAttendeeSignInVisitingName As String

    <Description("Specifies The Person ID Visited By The Visitor")>
    Property ActiveAttendeeSignInVisitingID As String

    <Description("Indicated if this attendee needs assistance during an evac")>
    Property ActiveAttendeeEvacAssistance As Boolean

    <Description("Specifies The Photo For The Visitor")>
    Property ActiveAttendeePhoto As Image

#End Region

#Region "/// Class Member Methods ///"

    <Description("Returns a datarow containing the event ")>
    Default ReadOnly Property ActiveEventRow(ByVal EventIDToDisplay As String) As DataRow

    ''' <summary>
    ''' A read-only parameterised property, so it is read as GetPrebookVisitorRow(id) rather than
    ''' called as a method.
    ''' </summary>
    <Description("Returns a datarow containing all of the relevant prebook information")>
    ReadOnly Property GetPrebookVisitorRow(ByVal PrebookedVisitorID As String) As DataRow

    <Description("Resets all data for the event")>
    Sub ResetFilter()

    <Description("Performs the filter")>
    Sub PerformFilter()

    ''' <summary>
    ''' The table is passed ByRef, so an implementation may replace the caller's DataTable reference
    ''' itself, not only fill or change the existing table.
    ''' </summary>
    Sub SetupEventAttendeesDatasource(ByRef dtCurrentAttendees As DataTable)

    <Description("This method is called when the visitor doesn't see their name on the prebook list.")>
    Sub ManualSignInButtonClick(ByVal overrideEventAgreement As Boolean)

    <Description("Signs In The Visitor (whether pre-book or not)")>
    Sub SignInEventAttendee(Optional skipImage As Boolean = False)

    <Description("Displays The Camera Screen To Take A Photo Of The Visitor")>
    Sub TakePhoto()

    <Description("Runs The Internal Mechanism To Print A Badge")>
    Sub PrintBadge()

    <Description("Handles the click of a person tile")>
    Sub ProcessPrebookNameClick()

    <Description("Handles the processing of a prebooked attendee. This uses the active event attendee field.")>
    Sub ProcessEventAttendeeActivity()

#End Region

#Region "/// Class Member Variables ///"

    Property CurrentEvents() As List(Of EventDetails)
    Property DisplayableEvents() As List(Of EventDetails)
    Property ParentForm() As ICoreFormMethods
    Property EventUpdateStatus() As Boolean
    Property EventAgreementAccepted() As Boolean
    ''' <summary>
    ''' This flag and the two Selected properties are independent members; nothing here keeps the
    ''' flag consistent with which of SelectedEventVisitor or SelectedEventAttendee is set.
    ''' </summary>
    Property SelectedEventAttendeeIsPreBook As Boolean
    Property SelectedEventVisitor As ExtendedVisitorDetails
    Property SelectedEventAttendee As ExtendedPrebookDetails

#End Region

    Property ActiveEvent As EventDetails
    Property CurrentEvent As EventDetails
    Property CurrentEventAttendees As List(Of ExtendedPrebookDetails)

    ''' <summary>
    ''' Read-only here, so callers cannot replace the list through this interface, although the List
    ''' it returns can still be changed.
    ''' </summary>
    ReadOnly Property EventQuestions As List(Of IQuestionsClass.CustomQuestion)
    Function UpdateCurrentEvents() As Boolean
    Function SetupEventQuestions() As Boolean
    Sub CompleteEventSignInForPrebook()
    Sub CompleteEventSignInForVisitor()
    ''' <summary>
    ''' Two overloads; an implementer must supply both the parameterless form and the DontAnimate
    ''' form and decide how they relate.
    ''' </summary>
    Function UpdateEventsTiles() As Boolean
    Function UpdateEventsTiles(DontAnimate As Boolean) As Boolean
    Sub InitializeEventSignIn()
    Sub SignInPreBookedVisitor()
    Sub ShowEventAgreement()
    ''' <summary>
    ''' The same signature appears on IPupilClass, but the two are separate events and a handler
    ''' must be attached to each.
    ''' </summary>
    Event RecordInformationUpdated(ByVal RecordType As String, ByVal RecordDateTime As DateTime, ByVal RecordCount As Integer)
    ''' <summary>
    ''' Returns a nullable BadgeInfo, so a caller can receive Nothing and should check HasValue
    ''' before reading Value.
    ''' </summary>
    Function GetPrebookedBadgeForRePrinting(prebookId As String) As IPassPrinting.BadgeInfo?
    ''' <summary>
    ''' Calling with no argument passes False for suppressMessage.
    ''' </summary>
    Sub HandleEventAttendeeSignOut(Optional suppressMessage As Boolean = False)
    Function StoreEventDetailsLocally() As Boolean

    Property OverrideEventAgreement As Boolean

    ''' <summary>
    ''' Returning IEnumerable allows a lazily evaluated sequence, so a caller that enumerates it
    ''' more than once should first copy it, for example with ToList.
    ''' </summary>
    Function GetPassportPrebookDetails(id As Guid, email As String) As IEnumerable(Of BasicPreBookedDetails)
    ''' <summary>
    ''' VisitorDetailsContent is the same type carried by IPassportAppIntegration's VisitorSignIn
    ''' event and accepted by its QueueVisitorSignIn.
    ''' </summary>
    Sub StartPassportVisitorEventSignIn(details As NorleTra.Passport.Common.Content.VisitorDetailsContent)
    Sub StartPassportVisitorEventSignOut(details As NorleTra.Passport.Common.Content.VisitorDetailsContent)

    ''' <summary>
    ''' Takes the clicked DataRow itself rather than an ID.
    ''' </summary>
    Sub ProcessAlphaListClick(dataRow As DataRow)

End Interface
