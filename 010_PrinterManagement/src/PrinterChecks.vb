' Keeps a fixed table of approved printers and answers questions about it: whether a printer name
' is approved, whether its settings may be changed, and whether its stored paper size matches the
' expected one. Name checks find a table entry's name inside the given name, ignoring case. The
' paper-size check reads the registry key an entry lists, getting the hive from
' GetRegistryKeyFromHive. A separate instance method uses WMI to set WorkOffline on the local
' default printer.
Imports System.Management
Imports System.Printing
Imports Microsoft.Win32


Public Class PrinterChecks
    ''' <summary>
    ''' Built once per process and shared by every check. Only the QL-570 and Brother QL-800 entries
    ''' allow changes and list registry locations: one LocalMachine key that holds the paper size
    ''' under printMediaReady, and two CurrentUser DevModes keys that are flagged as not holding it.
    ''' </summary>
    Private Shared _ApprovedPrinterDetail As New List(Of ApprovedPrinterDetail) From {
        New ApprovedPrinterDetail() With {
            .PrinterName = "QL-570",
            .CanModifySettings = True,
            .DefaultPaperSizeToCheckFor = "62mm",
            .RegistryCheckLocations = New List(Of ApprovedPrinterRegistryLocations) From
            {
                New ApprovedPrinterRegistryLocations With
                {
                    .RegistryKeyContainsPaperSize = True,
                    .PaperSizeRegistryKeyName = "printMediaReady",
                    .RegistryHiveToApplySettingsFrom = RegistryHive.LocalMachine,
                    .RegistryKeyToApplySettingsFrom =
                        "Software\Microsoft\Windows NT\CurrentVersion\Print\Printers\Brother QL-570\DsDriver"
                },
                New ApprovedPrinterRegistryLocations With
                {
                    .RegistryHiveToApplySettingsFrom = RegistryHive.CurrentUser,
                    .PaperSizeRegistryKeyName = Nothing,
                    .RegistryKeyContainsPaperSize = False,
                    .RegistryKeyToApplySettingsFrom = "Printers\DevModes2"
                },
New ApprovedPrinterRegistryLocations With
                {
                    .RegistryHiveToApplySettingsFrom = RegistryHive.CurrentUser,
                    .PaperSizeRegistryKeyName = Nothing,
                    .RegistryKeyContainsPaperSize = False,
                    .RegistryKeyToApplySettingsFrom = "Printers\DevModePerUser"
                }
}},
        New ApprovedPrinterDetail() With {.PrinterName = "QL-700", .CanModifySettings = False},
        New ApprovedPrinterDetail() With {.PrinterName = "QL-720", .CanModifySettings = False},
        New ApprovedPrinterDetail() With {.PrinterName = "DCP-J4120DW", .CanModifySettings = False},
        New ApprovedPrinterDetail() With {.PrinterName = "Brother QL-820NWB", .CanModifySettings = False},
               New ApprovedPrinterDetail() With {
            .PrinterName = "Brother QL-800",
            .CanModifySettings = True,
            .DefaultPaperSizeToCheckFor = "62mm",
            .RegistryCheckLocations = New List(Of ApprovedPrinterRegistryLocations) From
            {
                New ApprovedPrinterRegistryLocations With
                {
                    .RegistryHiveToApplySettingsFrom = RegistryHive.LocalMachine,
                    .RegistryKeyToApplySettingsFrom =
                        "Software\Microsoft\Windows NT\CurrentVersion\Print\Printers\Brother QL-800\DsDriver",
                    .PaperSizeRegistryKeyName = "printMediaReady",
                    .RegistryKeyContainsPaperSize = True
                },
                New ApprovedPrinterRegistryLocations With
                {
                    .RegistryHiveToApplySettingsFrom = RegistryHive.CurrentUser,
                    .PaperSizeRegistryKeyName = Nothing,
                    .RegistryKeyContainsPaperSize = False,
                    .RegistryKeyToApplySettingsFrom = "Printers\DevModes2"
                },
New ApprovedPrinterRegistryLocations With
                {
                    .RegistryHiveToApplySettingsFrom = RegistryHive.CurrentUser,
                    .PaperSizeRegistryKeyName = Nothing,
                    .RegistryKeyContainsPaperSize = False,
                    .RegistryKeyToApplySettingsFrom = "Printers\DevModePerUser"
                }
}}
    }

    ''' <summary>
    ''' Expects an entry whose RegistryCheckLocations is set, because the filter below runs outside
    ''' the Try.
    ''' </summary>
    Public Shared Function DoesPrinterPaperSizeMatch(ApprovedPrinterDetail1 As ApprovedPrinterDetail) As Boolean

        Dim paperSizeDesired As String = ApprovedPrinterDetail1.DefaultPaperSizeToCheckFor

        ' For both entries that list locations, this leaves only the LocalMachine DsDriver key.
        Dim paperSizeRegistryLocations =
                ApprovedPrinterDetail1.RegistryCheckLocations.Where(Function(r) r.RegistryKeyContainsPaperSize)


        ' Where does not return Nothing, so the Count test decides; with no paper-size location
        ' the result is False.
        If Not paperSizeRegistryLocations Is Nothing AndAlso paperSizeRegistryLocations.Count > 0 Then
            Dim foundpaper As Boolean = True

            ' Both branches return during the first pass, so only the first paper-size location is
            ' ever compared.
            For Each s In paperSizeRegistryLocations
                Try
                    ' A missing key makes OpenSubKey return Nothing, and an unmapped hive gives
                    ' Nothing from GetRegistryKeyFromHive; either way a later call throws and the
                    ' Catch returns False.
                    Using paperSizeKey As RegistryKey =
                            GetRegistryKeyFromHive(s.RegistryHiveToApplySettingsFrom) _
                                .OpenSubKey(s.RegistryKeyToApplySettingsFrom)
                    Dim currentPaperSize As String =
                            CStr(paperSizeKey _
                                .GetValue(s.PaperSizeRegistryKeyName))

                    ' A missing value gives Nothing, whose ToLower throws into the Catch. Example:
                    ' a stored "62MM" against a desired "62mm" gives True, and "29mm" gives False.
                    If paperSizeDesired.ToLower().Equals(currentPaperSize.ToLower()) Then
                        Return True
                    Else
                        Return False

                    End If
                    End Using
                Catch ex As Exception
                    Return False
                End Try
            Next

            Return False
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Hive values not listed here, such as PerformanceData, fall through and return Nothing.
    ''' </summary>
    Public Shared Function GetRegistryKeyFromHive(Hive As RegistryHive) As RegistryKey
        Dim RegKey As RegistryKey = Nothing

        Select Case Hive
            Case RegistryHive.ClassesRoot
                RegKey = Registry.ClassesRoot
            Case RegistryHive.CurrentConfig
                RegKey = Registry.CurrentConfig
            Case RegistryHive.CurrentUser
                RegKey = Registry.CurrentUser
            Case RegistryHive.LocalMachine
                RegKey = Registry.LocalMachine
            Case RegistryHive.Users
                RegKey = Registry.Users
        End Select
        Return RegKey
    End Function

    ''' <summary>
    ''' Hands out the shared list itself, so any change made through it affects every later check.
    ''' </summary>
    Public Shared ReadOnly Property ApprovedPrinters() As List(Of ApprovedPrinterDetail)
        Get
            Return _ApprovedPrinterDetail
        End Get

    End Property

    ''' <summary>
    ''' Example: "Brother QL-570 Label" contains "ql-570", so it is approved, but a name of just
    ''' "QL-800" does not contain "brother ql-800", so it matches no entry.
    ''' </summary>
    Public Shared Function IsPrinterNorleTraApproved(PrinterName As String) As Boolean
        If PrinterName Is Nothing Then Return False
        Return ApprovedPrinters.Where(Function(p) PrinterName.ToLower().Contains(p.PrinterName.ToLower())).Count >
               0
    End Function

    ''' <summary>
    ''' Unlike IsPrinterNorleTraApproved, a Nothing name throws here. If the name matches several
    ''' entries, one entry that allows changes is enough.
    ''' </summary>
    Public Shared Function CanPrinterSettingsBeModified(PrinterName As String) As Boolean
        Return ApprovedPrinters.Where(Function(p)
                                          Return PrinterName.ToLower().Contains(p.PrinterName.ToLower()) AndAlso
                                                 p.CanModifySettings
                                      End Function).Count > 0
    End Function


    ''' <summary>
    ''' Connects to the default WMI namespace and reads every Win32_Printer. Any failure, including
    ''' a failed connection, is swallowed, so the caller gets no sign that the change did not apply.
    ''' </summary>
    Public Sub SetWorkOfflineStatus(ShouldWorkOffline As Boolean)
        Try
            Dim SpoolerScope As New ManagementScope(ManagementPath.DefaultPath)
            SpoolerScope.Connect()

            Dim SpoolerQuery As New SelectQuery("SELECT * FROM Win32_Printer")
            Dim SpoolerSearcher As New ManagementObjectSearcher(SpoolerScope, SpoolerQuery)
            Dim SpoolerCollection As ManagementObjectCollection = SpoolerSearcher.Get()

            For Each PrinterObject As ManagementObject In SpoolerCollection
                ' Convert.ToBoolean turns a property value of Nothing into False, so that printer
                ' is skipped.
                If Convert.ToBoolean(PrinterObject("Local")) AndAlso Convert.ToBoolean(PrinterObject("Default")) Then
                    PrinterObject.SetPropertyValue("WorkOffline", ShouldWorkOffline)
                    ' Put runs only for the printer whose value was changed.
                    PrinterObject.Put()
                End If
                PrinterObject.Dispose()
            Next

            SpoolerScope = Nothing
            SpoolerQuery = Nothing
            ' This cleanup is skipped if an exception jumps to the Catch.
            SpoolerCollection.Dispose()
            SpoolerSearcher.Dispose()
            SpoolerCollection = Nothing
            SpoolerSearcher = Nothing
        Catch ex As Exception

        End Try
    End Sub

End Class
