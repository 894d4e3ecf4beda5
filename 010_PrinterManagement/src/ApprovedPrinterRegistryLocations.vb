' Gives one registry location for a printer's settings: the hive and key path, whether that key
' holds a paper size, and the value name to read, which defaults to "printMediaReady".
Imports Microsoft.Win32

<Runtime.Serialization.DataContract()> _
Public Class ApprovedPrinterRegistryLocations

  Property RegistryHiveToApplySettingsFrom() As RegistryHive
  Property RegistryKeyContainsPaperSize() As Boolean
  Property RegistryKeyToApplySettingsFrom() As String
  Property PaperSizeRegistryKeyName() As String = "printMediaReady"

End Class
