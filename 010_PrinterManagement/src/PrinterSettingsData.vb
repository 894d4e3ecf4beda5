Imports System.Runtime.Serialization

''' <summary>
''' The list is never created here and stays Nothing until assigned; check it before adding or
''' looping.
''' </summary>
<DataContract()>
Public Class PrinterSettingsData

    ''' <summary>
    ''' The name of the printer.
    ''' </summary>
    <DataMember()>
    Public Property PrinterName As String

    ''' <summary>
    ''' A list of Printer Settings - each entry holds the name and the underlying data (that can be in whatever format).
    ''' </summary>
    <DataMember()>
    Public Property PrinterSettings As List(Of PrinterSettingDetailData)

End Class
