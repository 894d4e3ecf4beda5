Imports Microsoft.Win32
Imports PrinterManagement
Imports Xunit

''' <summary>
''' The tests pin down how PrinterChecks matches approved model names, decides whether settings may
''' be changed, finds the paper size in the registry and maps hives to root keys.
''' </summary>
Public Class ApprovedPrinterTests

    <Fact>
    Public Sub ApprovalMatchesAnApprovedModelAnywhereInTheNameIgnoringCase()
        ' The match is made on part of the name, so a copy suffix such as "(Copy 1)" still counts
        ' as approved.
        Assert.True(PrinterChecks.IsPrinterNorleTraApproved("Brother QL-570 (Copy 1)"))
        Assert.True(PrinterChecks.IsPrinterNorleTraApproved("brother ql-800"))
        Assert.False(PrinterChecks.IsPrinterNorleTraApproved("HP LaserJet 400"))
        ' A null name gives False instead of an exception.
        Assert.False(PrinterChecks.IsPrinterNorleTraApproved(Nothing))
    End Sub

    <Fact>
    Public Sub OnlyThePrintersWithRegistryLocationsMayHaveTheirSettingsModified()
        Assert.True(PrinterChecks.CanPrinterSettingsBeModified("Brother QL-570"))
        Assert.False(PrinterChecks.CanPrinterSettingsBeModified("Brother QL-700"))
        ' Unlike the approval check, a null name here is expected to throw NullReferenceException,
        ' so callers must pass a name.
        Assert.Throws(Of NullReferenceException)(Function() PrinterChecks.CanPrinterSettingsBeModified(Nothing))
    End Sub

    ' The paper size is read from the location flagged as holding it, here a key of Mono's file registry.
    <Fact>
    Public Sub ThePaperSizeMatchesWhenTheFlaggedRegistryValueHoldsItInAnyCase()
        ' A unique key under CurrentUser keeps runs apart; the Finally block removes it, and with
        ' False the delete does not throw when the key is missing.
        Dim keyPath = "Software\NorleTra.Tests." & Guid.NewGuid().ToString("N")
        ' Only the second location is flagged as holding the paper size, so printMediaReady is
        ' read from keyPath and never from the DevModes2 subkey.
        Dim printer As New ApprovedPrinterDetail With {
            .PrinterName = "QL-570", .CanModifySettings = True, .DefaultPaperSizeToCheckFor = "62mm",
            .RegistryCheckLocations = New List(Of ApprovedPrinterRegistryLocations) From {
                New ApprovedPrinterRegistryLocations With {.RegistryHiveToApplySettingsFrom = RegistryHive.CurrentUser, .RegistryKeyToApplySettingsFrom = keyPath & "\DevModes2"},
                New ApprovedPrinterRegistryLocations With {.RegistryHiveToApplySettingsFrom = RegistryHive.CurrentUser, .RegistryKeyToApplySettingsFrom = keyPath, .RegistryKeyContainsPaperSize = True}}}
        Try
            ' A missing key gives False, and so does a key that exists without the value.
            Assert.False(PrinterChecks.DoesPrinterPaperSizeMatch(printer))
            Using key = Registry.CurrentUser.CreateSubKey(keyPath)
                Assert.False(PrinterChecks.DoesPrinterPaperSizeMatch(printer))
                ' "62MM" matches the expected "62mm" because case is ignored.
                key.SetValue("printMediaReady", "62MM")
                Assert.True(PrinterChecks.DoesPrinterPaperSizeMatch(printer))
                key.SetValue("printMediaReady", "29mm")
                Assert.False(PrinterChecks.DoesPrinterPaperSizeMatch(printer))
            End Using
        Finally
            Registry.CurrentUser.DeleteSubKeyTree(keyPath, False)
        End Try
    End Sub

    <Fact>
    Public Sub EachRootHiveGivesItsRootKeyAndAnyOtherNothing()
        ' Assert.Same requires the very instances held by Registry, not new handles to the same
        ' hives.
        Assert.Same(Registry.ClassesRoot, PrinterChecks.GetRegistryKeyFromHive(RegistryHive.ClassesRoot))
        Assert.Same(Registry.CurrentConfig, PrinterChecks.GetRegistryKeyFromHive(RegistryHive.CurrentConfig))
        Assert.Same(Registry.CurrentUser, PrinterChecks.GetRegistryKeyFromHive(RegistryHive.CurrentUser))
        Assert.Same(Registry.LocalMachine, PrinterChecks.GetRegistryKeyFromHive(RegistryHive.LocalMachine))
        Assert.Same(Registry.Users, PrinterChecks.GetRegistryKeyFromHive(RegistryHive.Users))
        Assert.Null(PrinterChecks.GetRegistryKeyFromHive(RegistryHive.PerformanceData))
    End Sub

End Class
