' Describes DBS record handling: the time of the last collection, which name and birthday filters
' apply, and the current record and event. It raises RecordInformationUpdated with a record type,
' timestamp and count.
Imports System.ComponentModel
Imports SelvoNia.Structures

Public Interface IDBSClass

    Event RecordInformationUpdated(RecordType As String, RecordDateTime As DateTime, RecordCount As Integer)

    Property LastDBSCollection As DateTime
    Function IsDBSMemberLoggedIn(DBSID As String) As Boolean

    ReadOnly Property UseDBSFirstInitialFilter As Boolean
    ReadOnly Property UseDBSSurnameInitialFilter As Boolean
    ReadOnly Property UseDBSDOBFilter As Boolean

    Property FirstInitialOfSurnameUsed As String
    Property FirstInitialOfFirstNameUsed As String
    Property DayOfBirthUsed As Integer

    Property CurrentDBSEntry As DBSRecord
    Property CurrentDBSEvent As DBSEvent


    ''' <summary>
    ''' Backed by Short: STAFF is 0 and DBS is 1. The enum is passed to ImplementDBSFilter to choose
    ''' which population is filtered.
    ''' </summary>
    Enum DBSMode As Short
        STAFF
        DBS
    End Enum

    Sub AssignSignOutQuestions()
    Sub ImplementDBSFilter(Mode As DBSMode)

End Interface
