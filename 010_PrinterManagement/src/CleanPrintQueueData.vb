Imports System.Runtime.Serialization

''' <summary>
''' Serialised through its data contract, so only DataMember properties are written and read.
''' Both times are nullable and may arrive as null, so readers must check HasValue before using
''' them.
''' </summary>
<DataContract()>
Public Class CleanPrintQueueData

    ''' <summary>
    ''' The result of the last print queue cleanup action.
    ''' </summary>
    <DataMember()>
    Public Property LastPrintQueueCleanupSuccess As Boolean

    ''' <summary>
    ''' The number of jobs deleted in the last cleanup action.
    ''' </summary>
    <DataMember()>
    Public Property LastPrintQueueCleanupJobCount As Integer

    ''' <summary>
    ''' The total number of jobs cleared this session.
    ''' </summary>
    <DataMember()>
    Public Property TotalPrintQueueCleanupJobCountThisSession As Integer

    ''' <summary>
    ''' The date time of the last single point of failure to clear the print queue (a null value infers no failure has happened yet).
    ''' </summary>
    <DataMember()>
    Public Property LastPrintQueueFailureDateTime As DateTime?

    ''' <summary>        
    ''' The date time of the last successful attempt to clear the print queue (a null value infers it has never been a successful).
    ''' </summary>
    <DataMember()>
    Public Property LastPrintQueueSuccessDateTime As DateTime?

End Class
