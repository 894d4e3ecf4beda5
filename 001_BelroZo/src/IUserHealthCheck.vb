' Contract for health check screens for personnel, visitors, contractors and events, plus a
' per-record permission check.
Imports DevExpress.XtraGrid.Views.Tile
Imports SelvoNia.Structures

Public Interface IUserHealthCheck
    Sub ShowPersonnelHealthCheckScreen(ByVal dbsId As String, Optional ByVal barcodeNumber As String = Nothing)
    ''' <summary>
    ''' Overload taking a contractor tile click instead of an optional barcode number.
    ''' </summary>
    Sub ShowPersonnelHealthCheckScreen(ByVal dbsId As String, ByVal contractorEventArgs As TileViewItemClickEventArgs)
    Sub ShowVisitorHealthCheckScreen()
    Sub ShowContractorHealthCheckScreen()
    Sub ShowPermanentEventHealthCheckScreen()
    Sub ShowEventHealthCheckScreen()
    Function AllowPersonnelUserHealthChecks(ByVal record As DBSRecord) As Boolean
End Interface
