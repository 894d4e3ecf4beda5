' Records one printer registry change, holding old and new values as text, and is marked for data
' contract serialization.
Imports System.Runtime.Serialization

<DataContract()>
Public Class PrinterRegistryKeyChangesMade
    <DataMember>
    Public Property Printer As String
    <DataMember>
    Public Property DateTimeSettingValueChanged As Date
    <DataMember>
    Public Property RegistryKey As String
    <DataMember>
    Public Property OldValue As String
    <DataMember>
    Public Property NewValue As String
    <DataMember>
    Public Property Success As Boolean
    ''' <summary>
    ''' Without DataMember, data contract serialization leaves the exception text out.
    ''' </summary>
    Public Property Exception As String
End Class
