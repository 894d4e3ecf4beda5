' Staff feature contract: an enabled flag plus a display call given scan results.
Imports SelvoNia.Structures

Public Interface IStaffFeatures

    ReadOnly Property Enabled As Boolean

    Sub ShowStaffFeatures(ByVal result As ScanInfo, ByVal barcodeScan As Boolean, ByVal fingerPrintScan As Boolean)
End Interface
