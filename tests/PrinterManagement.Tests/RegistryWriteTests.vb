Imports Microsoft.Win32
Imports PrinterManagement
Imports Xunit

' Values are written to a fresh key of Mono's file registry; each overload keeps its value's kind.
Public Class RegistryWriteTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance for each test, so every test gets its own random key.
    ''' </summary>
    Private ReadOnly keyPath As String = "Software\NorleTra.Tests." & Guid.NewGuid().ToString("N")
    Private ReadOnly key As RegistryKey = Registry.CurrentUser.CreateSubKey(keyPath)

    ''' <summary>
    ''' The handle is closed before the tree is deleted.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        key.Dispose()
        Registry.CurrentUser.DeleteSubKeyTree(keyPath, False)
    End Sub

    <Fact>
    Public Sub EachValueIsWrittenAndTheResultNamesItsTarget()
        Dim result = PrinterRegistryCheck.SetValue(key, "printMediaReady", "62mm")

        Assert.True(result.Success)
        Assert.Null(result.Exception)
        ' The result names its target as the key's full name, a backslash and the value name.
        Assert.Equal(key.Name & "\printMediaReady", result.RegistryKey)
        Assert.Equal(Of Object)("62mm", key.GetValue("printMediaReady"))
    End Sub

    <Fact>
    Public Sub BytesTextListsAndNumbersKeepTheirRegistryKinds()
        Assert.True(PrinterRegistryCheck.SetValue(key, "DevMode", New Byte() {1, 2, 255}).Success)
        Assert.True(PrinterRegistryCheck.SetValue(key, "Trays", New String() {"Upper", "Lower"}).Success)
        ' A Long with no kind is stored as the text "5", of kind String.
        Assert.True(PrinterRegistryCheck.SetValue(key, "Copies", 5L).Success)
        ' -1 fits a DWord, so it is written as one and read back as the Integer -1.
        Assert.True(PrinterRegistryCheck.SetValue(key, "Rate", -1L, RegistryValueKind.DWord).Success)
        ' 5000000000 is more than 32 bits hold, so only QWord keeps it.
        Assert.True(PrinterRegistryCheck.SetValue(key, "Size", 5000000000L, RegistryValueKind.QWord).Success)

        Assert.Equal(RegistryValueKind.Binary, key.GetValueKind("DevMode"))
        Assert.Equal(New Byte() {1, 2, 255}, key.GetValue("DevMode"))
        Assert.Equal(RegistryValueKind.MultiString, key.GetValueKind("Trays"))
        Assert.Equal(New String() {"Upper", "Lower"}, key.GetValue("Trays"))
        Assert.Equal(RegistryValueKind.String, key.GetValueKind("Copies"))
        Assert.Equal(Of Object)("5", key.GetValue("Copies"))
        Assert.Equal(RegistryValueKind.DWord, key.GetValueKind("Rate"))
        Assert.Equal(Of Object)(-1, key.GetValue("Rate"))
        Assert.Equal(RegistryValueKind.QWord, key.GetValueKind("Size"))
        Assert.Equal(Of Object)(5000000000L, key.GetValue("Size"))
    End Sub

    <Fact>
    Public Sub AFailedWriteIsReportedNotThrown()
        ' OpenSubKey without the writable flag gives a read-only handle, so the write is refused.
        Using readOnlyKey = Registry.CurrentUser.OpenSubKey(keyPath)
            Dim denied = PrinterRegistryCheck.SetValue(readOnlyKey, "printMediaReady", "62mm")
            Assert.False(denied.Success)
            ' The failure is reported as text that starts with the exception's type name, and
            ' nothing is thrown.
            Assert.StartsWith("System.UnauthorizedAccessException", denied.Exception)
            Assert.Equal(key.Name & "\printMediaReady", denied.RegistryKey)
        End Using

        ' A null string is reported as an ArgumentNullException.
        Dim noValue = PrinterRegistryCheck.SetValue(key, "printMediaReady", CType(Nothing, String))
        Assert.False(noValue.Success)
        Assert.StartsWith("System.ArgumentNullException", noValue.Exception)
        ' 5000000000 does not fit a DWord, so that write fails as well.
        Assert.False(PrinterRegistryCheck.SetValue(key, "Rate", 5000000000L, RegistryValueKind.DWord).Success)
        ' None of the failed writes left a value behind.
        Assert.Null(key.GetValue("printMediaReady"))
    End Sub

End Class
