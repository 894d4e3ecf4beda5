Imports System.Runtime.Serialization

''' <summary>
''' Only the field matching PrinterSettingValueKind carries data; the rest stay at their
''' defaults. A PrinterSettingInt64Value of 0 can therefore mean nothing was stored, so branch
''' on the kind before reading any value.
''' </summary>
<DataContract()>
Public Class PrinterSettingDetailData

    ''' <summary>
    ''' The name of the Printer Setting 
    ''' </summary>
    <DataMember()>
    Public Property PrinterSettingName As String

    ''' <summary>
    ''' The registry key the value was captured from; it is restored only to that key.
    ''' </summary>
    <DataMember()>
    Public Property PrinterSettingRegistryKey As String

    ''' <summary>
    ''' If the value is a string this property will be set
    ''' </summary>
    <DataMember()>
    Public Property PrinterSettingStringValue As String

    ''' <summary>
    ''' If the value is a list of strings this property will be set
    ''' </summary>
    <DataMember()>
    Public Property PrinterSettingMultiStringValue As String()

    ''' <summary>
    ''' If the value is Binary this property will be set
    ''' </summary>
    <DataMember()>
    Public Property PrinterSettingBinaryValue As Byte()

    ''' <summary>
    ''' If the value is an Integer64 this property will be set
    ''' </summary>
    <DataMember()>
    Public Property PrinterSettingInt64Value As Long

    ''' <summary>
    ''' This is the RegistryValueKind of the value - only those listed earlier are supported.
    ''' </summary>
    <DataMember()>
    Public Property PrinterSettingValueKind As Microsoft.Win32.RegistryValueKind

End Class
