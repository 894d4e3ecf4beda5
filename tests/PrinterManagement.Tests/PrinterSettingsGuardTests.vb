Imports System.Drawing.Printing
Imports System.IO
Imports System.Threading
Imports Microsoft.Win32
Imports PrinterManagement
Imports Xunit

' The guard works on the default printer that CUPS gives System.Drawing.Printing: it must be the queue Brother_QL-570
' (.ci/run makes it). Its registry keys lie in Mono's file registry, the machine hive moved to a fresh folder for
' this process; its Windows file paths are files of those literal names in the working directory.
Public Class PrinterSettingsGuardTests
    Implements IDisposable

    Private Const Printer As String = "Brother_QL-570"
    Private Const DriverKey As String = "Software\Microsoft\Windows NT\CurrentVersion\Print\Printers\Brother QL-570\DsDriver"
    Private Const SettingsFile As String = "C:\programdata\NorleTra\PrinterSettings.invSettings"
    Private Const IgnoreFile As String = "C:\programdata\NorleTra\NorleTra Core\1.0.0.0\IgnorePrinterSettingsChanges.pbs"

    Shared Sub New()
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", Path.Combine(Path.GetTempPath(), "registry-" & Guid.NewGuid().ToString()))
    End Sub

    Public Sub New()
        Assert.True(New PrinterSettings().PrinterName = Printer, "CUPS must offer the default printer " & Printer)
        Dispose()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(SettingsFile)
        File.Delete(IgnoreFile)
        Registry.LocalMachine.DeleteSubKeyTree("Software\Microsoft\Windows NT", False)
        Registry.CurrentUser.DeleteSubKeyTree("Printers\DevModes2", False)
        Registry.CurrentUser.DeleteSubKeyTree("Printers\DevModePerUser", False)
    End Sub

    ' One pass of the guard: a new processor makes its first pass at once, on a pool thread. That pass can finish
    ' before a caller attaches to Complete, so the handler is attached to a processor not yet constructed, and the
    ' pass that its constructor starts is started after that.
    Private Shared Function Pass() As CheckPrinterSettingsCompletedEventArgs
        Dim finished As New ManualResetEventSlim()
        Dim result As CheckPrinterSettingsCompletedEventArgs = Nothing
        Dim guard = CType(Runtime.Serialization.FormatterServices.GetUninitializedObject(GetType(PrinterSettingsProcessor)), PrinterSettingsProcessor)
        AddHandler guard.Complete, Sub(sender, e)
                                       result = e
                                       finished.Set()
                                   End Sub
        GetType(PrinterSettingsProcessor).GetConstructor(Type.EmptyTypes).Invoke(guard, Nothing)
        Assert.True(finished.Wait(30000), "the guard's pass did not complete")
        Return result
    End Function

    Private Shared Sub SetUpThePrinter(paperSize As String, rate As Integer, devMode As Byte())
        Using driver = Registry.LocalMachine.CreateSubKey(DriverKey)
            driver.SetValue("printMediaReady", paperSize)
            driver.SetValue("printRate", rate)
            driver.SetValue("printBinNames", New String() {"Roll"})
        End Using
        Using devModes = Registry.CurrentUser.CreateSubKey("Printers\DevModes2")
            devModes.SetValue(Printer, devMode)
        End Using
        Using perUser = Registry.CurrentUser.CreateSubKey("Printers\DevModePerUser")
            perUser.SetValue(Printer, New Byte() {7})
        End Using
    End Sub

    <Fact>
    Public Sub TheGuardCapturesThePrintersSettingsAndPutsBackWhatChanges()
        SetUpThePrinter("29mm", 5, New Byte() {9, 9, 9})

        Dim first = Pass()

        Assert.True(first.Success, first.Exception)
        Assert.True(first.InitialSettingsFileCreated)
        Dim stored = PrinterObjectSerializer.Deserialize(Of List(Of PrinterSettingsData))(File.ReadAllText(SettingsFile)).Single()
        Assert.Equal(Printer, stored.PrinterName)
        Assert.Equal(5, stored.PrinterSettings.Count)

        SetUpThePrinter("12mm", 7, New Byte() {8})
        Dim second = Pass()

        Assert.True(second.Success, second.Exception)
        Assert.False(second.InitialSettingsFileCreated)
        Assert.Equal({Printer, "printMediaReady", "printRate"}, second.ChangesMade.Select(Function(c) c.RegistryKey.Substring(c.RegistryKey.LastIndexOf("\") + 1)).OrderBy(Function(n) n))
        Assert.True(second.ChangesMade.All(Function(c) c.Success AndAlso c.Printer = Printer))
        Using driver = Registry.LocalMachine.OpenSubKey(DriverKey)
            Assert.Equal(Of Object)("29mm", driver.GetValue("printMediaReady"))
            Assert.Equal(RegistryValueKind.DWord, driver.GetValueKind("printRate"))
            Assert.Equal(Of Object)(5, driver.GetValue("printRate"))
        End Using
        Assert.Equal(New Byte() {9, 9, 9}, Registry.CurrentUser.OpenSubKey("Printers\DevModes2").GetValue(Printer))
        Assert.Equal(New Byte() {7}, Registry.CurrentUser.OpenSubKey("Printers\DevModePerUser").GetValue(Printer))

        Assert.Empty(Pass().ChangesMade)
    End Sub

    ' The printer already has the approved 62mm paper, and the settings file holds only another printer.
    <Fact>
    Public Sub ABaselineIsStoredForAPrinterMissingFromTheFileAlsoWhenItsPaperAlreadyMatches()
        SetUpThePrinter("62mm", 5, New Byte() {9})
        File.WriteAllText(SettingsFile, PrinterObjectSerializer.Serialize(New List(Of PrinterSettingsData) From {
            New PrinterSettingsData With {.PrinterName = "Brother_QL-800", .PrinterSettings = New List(Of PrinterSettingDetailData)}}))

        Dim result = Pass()

        Assert.True(result.Success, result.Exception)
        Dim stored = PrinterObjectSerializer.Deserialize(Of List(Of PrinterSettingsData))(File.ReadAllText(SettingsFile))
        Assert.Equal({"Brother_QL-800", Printer}, stored.Select(Function(p) p.PrinterName))
        Assert.Equal(5, stored(1).PrinterSettings.Count)
    End Sub

    <Fact>
    Public Sub TheIgnoreFileStopsThePass()
        SetUpThePrinter("29mm", 5, New Byte() {9})
        File.WriteAllText(IgnoreFile, "")

        Dim result = Pass()

        Assert.False(result.Success)
        Assert.Contains("IgnorePrinterSettingsChanges.pbs", result.Exception)
        Assert.False(File.Exists(SettingsFile))
    End Sub

    <Fact>
    Public Sub WithoutThePrintersRegistryKeysNothingIsCaptured()
        Dim result = Pass()

        Assert.False(result.InitialSettingsFileCreated)
        Assert.StartsWith("Unable to locate keys from registry", result.Exception)
        Assert.False(File.Exists(SettingsFile))
    End Sub

End Class
