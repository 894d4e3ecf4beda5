''' <summary>
''' Describes one approved printer: its name, whether its settings may be changed, a paper size to
''' check for, and the registry locations to check.
''' </summary>
<Runtime.Serialization.DataContract()> _
Public Class ApprovedPrinterDetail

  <Runtime.Serialization.DataMember()> _
  Property PrinterName() As String
  <Runtime.Serialization.DataMember()> _
  Property CanModifySettings() As Boolean
  Property DefaultPaperSizeToCheckFor() As String
  Property RegistryCheckLocations() As List(Of ApprovedPrinterRegistryLocations)

End Class
