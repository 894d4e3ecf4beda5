' Drives a COVID pass step: showing the scan screen, processing a scanned QR code, handling the
' case with no pass, confirming pre-booked visitors, and resetting state.
Imports GarbeRex
Imports SelvoNia.Structures

Public Interface ICovidPass

    Sub ShowScanCovidPassScreen(enableBadgePrint As Boolean)
    Sub ProcessQRCode(barcodeNumber As String)
    Sub HandleNoCovidPass()
    Sub ShowVisitorAcceptDeclineScreen(prebook As BasicPreBookedDetails, startDate As Date)
    Sub Reset()

End Interface
