' Declares an integration that connects to a hub and raises events for new QR codes, visitor
' sign-ins, cancellations, personnel actions, connection and disconnection. Queue, check and start
' methods handle incoming work, CurrentPassportAction exposes the action in progress, and the
' Notify methods report sign-in, sign-out and cancellation back. Dispose returns a Task and the
' interface does not inherit IDisposable, so it must be awaited explicitly and cannot be used in a
' Using block.
Imports System.Drawing
Imports System.Threading
Imports SelvoNia.Structures

Public Interface IPassportAppIntegration

    Event NewQRCode(sender As IPassportAppIntegration, e As Image)
    Event VisitorSignIn(sender As IPassportAppIntegration, data As NorleTra.Passport.Common.Content.VisitorDetailsContent)
    Event CancelledVisitorSignIn(sender As IPassportAppIntegration, data As NorleTra.Passport.Common.Content.CancellationContent)
    Event NewPersonnelAction(sender As IPassportAppIntegration, data As NorleTra.Passport.Common.Content.VisitorEmailListContent, personnel As IEnumerable(Of DBSRecord))
    Event Disconnected(sender As IPassportAppIntegration, delayReconnect As Boolean)
    Event Connected(sender As IPassportAppIntegration, e As EventArgs)

    ReadOnly Property CurrentPassportAction As PassportActionDetails

    ''' <summary>
    ''' Being nullable, this can hold Nothing when no registration exists; disposing a
    ''' CancellationTokenRegistration removes its callback from the token.
    ''' </summary>
    Property CancellationRegistrationContext As CancellationTokenRegistration?

    Sub Run()

    ''' <summary>
    ''' Reconnect returns a Task while Register, with the same parameters, is a Sub, so only
    ''' Reconnect can be awaited.
    ''' </summary>
    Function Reconnect(anywhereUsername As String, anywherePassword As String, hubUrl As String) As Task
    Sub Register(anywhereUsername As String, anywherePassword As String, hubUrl As String)
    Function IsEnabled(currentScreen As IBaseForm.ScreenMode) As Boolean
    Function Dispose() As Task

    Sub QueuePersonnelAction(data As NorleTra.Passport.Common.Content.VisitorEmailListContent, personnel As IEnumerable(Of DBSRecord))
    Sub QueueVisitorSignIn(data As NorleTra.Passport.Common.Content.VisitorDetailsContent)

    Function CheckPassportQueue() As Boolean

    Sub Reset()

    Function StartNewPassportActionAsync() As Task
    ''' <summary>
    ''' Omitting type passes Nothing, the default value of CancellationType.
    ''' </summary>
    Sub NotifyActionCancelled(Optional type As NorleTra.Passport.Common.Content.CancellationType = Nothing)
    Function PerformSynchronisedCancellation(Optional type As NorleTra.Passport.Common.Content.CancellationType = Nothing) As Boolean
    Sub SignInVisitor()
    Sub SignOutVisitor()
    Sub SignInPrebook(prebookId As String, visitingName As String)
    Sub NotifyVisitorSignedIn(expiry As Date?, location As String)
    Sub NotifyVisitorSignedOut(data As NorleTra.Passport.Common.Content.VisitorDetailsContent)
    ''' <summary>
    ''' Overloaded to take either a full VisitorDetailsContent or just an email; SyncPassportVisitor
    ''' likewise accepts either pre-booked or visitor details.
    ''' </summary>
    Sub NotifyVisitorSignedOut(email As String)
    Sub NotifyPersonnelSignedIn(location As String)
    Sub NotifyPersonnelSignedOut(id As Guid, email As String)

    Sub SyncPassportVisitor(details As BasicPreBookedDetails)
    Sub SyncPassportVisitor(details As BasicVisitorDetails)

    Function PerformSynchronisedAction(synchronisedAction As Action) As Boolean

End Interface
