Imports System.IO
Imports System.Text
Imports System.Xml.Serialization
Imports Microsoft.Win32
Imports PrinterManagement
Imports Xunit

Public Class SerializationTests

    Private Shared Function Settings() As List(Of PrinterSettingsData)
        Return New List(Of PrinterSettingsData) From {
            New PrinterSettingsData With {.PrinterName = "Brother QL-570", .PrinterSettings = New List(Of PrinterSettingDetailData) From {
                New PrinterSettingDetailData With {.PrinterSettingName = "DevMode", .PrinterSettingBinaryValue = New Byte() {0, 1, 255}, .PrinterSettingValueKind = RegistryValueKind.Binary},
                New PrinterSettingDetailData With {.PrinterSettingName = "Trays", .PrinterSettingMultiStringValue = New String() {"Upper", "Lower"}, .PrinterSettingValueKind = RegistryValueKind.MultiString},
                New PrinterSettingDetailData With {.PrinterSettingName = "printRate", .PrinterSettingInt64Value = -1, .PrinterSettingValueKind = RegistryValueKind.DWord}}}}
    End Function

    <Fact>
    Public Sub SettingsTravelAsBase64XmlAndComeBackWhole()
        ' Serialize returns text that the next assertion decodes from Base64 and then reads as
        ' UTF-8, so the plain XML element is only visible after both steps.
        Dim text = PrinterObjectSerializer.Serialize(Settings())

        Assert.Contains("<PrinterName>Brother QL-570</PrinterName>", Encoding.UTF8.GetString(Convert.FromBase64String(text)))
        ' Deserialize takes the same Base64 text; the checks compare the byte array, the string
        ' array, the negative Int64 value and the value kind item by item with what Settings
        ' built.
        Dim back = PrinterObjectSerializer.Deserialize(Of List(Of PrinterSettingsData))(text)
        Assert.Equal("Brother QL-570", back(0).PrinterName)
        Assert.Equal(New Byte() {0, 1, 255}, back(0).PrinterSettings(0).PrinterSettingBinaryValue)
        Assert.Equal(New String() {"Upper", "Lower"}, back(0).PrinterSettings(1).PrinterSettingMultiStringValue)
        Assert.Equal(-1L, back(0).PrinterSettings(2).PrinterSettingInt64Value)
        Assert.Equal(RegistryValueKind.DWord, back(0).PrinterSettings(2).PrinterSettingValueKind)
    End Sub

    <Fact>
    Public Sub TextThatIsNotBase64IsRefused()
        ' "<xml/>" is raw XML and not Base64, so the test expects decoding to fail with
        ' FormatException before any XML is parsed.
        Assert.Throws(Of FormatException)(Function() PrinterObjectSerializer.Deserialize(Of List(Of PrinterSettingsData))("<xml/>"))
    End Sub

    ' The file's XML namespace is the file's own path.
    <Fact>
    Public Sub SettingsAreWrittenToAFileAsXmlInTheNamespaceOfItsPath()
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".xml")

        PrinterObjectSerializer.SerializeToFile(Settings(), path)

        Assert.Contains("xmlns=""" & path & """", File.ReadAllText(path))
        Using reader As New StreamReader(path)
            ' The serializer is built with the path as its default namespace so that its element
            ' names match those written to the file; with another namespace the elements would not
            ' be matched.
            Dim back = CType(New XmlSerializer(GetType(List(Of PrinterSettingsData)), path).Deserialize(reader), List(Of PrinterSettingsData))
            Assert.Equal("Trays", back(0).PrinterSettings(1).PrinterSettingName)
        End Using
        ' The test expects a folder that does not exist to make SerializeToFile throw
        ' DirectoryNotFoundException instead of creating the folder.
        Assert.Throws(Of DirectoryNotFoundException)(Sub() PrinterObjectSerializer.SerializeToFile(Settings(), IO.Path.Combine(path & ".missing", "out.xml")))
    End Sub

End Class
