Imports System.Runtime.Serialization

''' <summary>
''' A fresh instance replaces the current one when no single default printer is found, leaving
''' strings Nothing, numbers 0 and flags False. CurrentPrinterStatus holds text, and the OK
''' state needs exactly "Idle" or "Printing". WorkOffline set to True always gives NOT_OK.
''' </summary>
<DataContract()>
Public Class PrinterDetailsData

    ''' <summary>
    ''' The name of the printer.
    ''' </summary>
    <DataMember()>
    Public Property PrinterName As String

    ''' <summary>
    ''' Whatever comment there is attached to the ';Comment'
    ''' </summary>
    <DataMember()>
    Public Property PrinterComment As String

    ''' <summary>
    ''' For more details please see: https://msdn.microsoft.com/en-us/library/windows/desktop/aa394961(v=vs.85).aspx
    ''' </summary>
    <DataMember()>
    Public Property CurrentPrinterAvailability As Integer

    ''' <summary>
    ''' Detailed description of any errors on the printer
    ''' </summary>
    <DataMember()>
    Public Property ErrorDescription As String

    ''' <summary>
    ''' For more details please see: https://msdn.microsoft.com/en-us/library/windows/desktop/cc567209(v=vs.85).aspx
    ''' </summary>
    <DataMember()>
    Public Property CurrentPrinterStatus As String

    ''' <summary>
    ''' For more details please see: https://msdn.microsoft.com/en-us/library/windows/desktop/aa394981(v=vs.85).aspx
    ''' </summary>
    <DataMember()>
    Public Property LastErrorCode As Integer

    ''' <summary>
    ''' Standard port name (i.e. Name:Port).  Can be LPT1:, etc...
    ''' </summary>
    <DataMember()>
    Public Property PortName As String

    ''' <summary>
    ''' Is the printer set to work offline.  If True then the printer is not available to be used.
    ''' </summary>
    <DataMember()>
    Public Property WorkOffline As Boolean

    ''' <summary>
    ''' Is this a network printer or not
    ''' </summary>
    <DataMember()>
    Public Property IsNetwork As Boolean

End Class
