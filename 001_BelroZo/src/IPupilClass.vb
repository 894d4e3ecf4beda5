' Declares pupil handling: a list of PupilRecord, the current pupil and pupil event, find, filter
' and grid-click steps, sign-in and sign-out reason displays, image capture, and completion of
' sign-in and sign-out. IsPupilSignedIn returns IBaseForm.ExtendedBoolean rather than Boolean.
' RecordInformationUpdated has the same signature as the event on IEventsClass.
Imports SelvoNia.Structures

Public Interface IPupilClass

    Event RecordInformationUpdated(ByVal RecordType As String, ByVal RecordDateTime As DateTime, ByVal RecordCount As Integer)

#Region "/// Class Member Properties ///"

    ReadOnly Property DataTableCorrectPupilNameExpression As String

#End Region

    Property Pupils() As List(Of PupilRecord)
    Property CurrentPupil() As PupilRecord
    Property CurrentPupilEvent() As PupilEvent
    Property LastPupilCollection() As Date

    Function IsPupilSixthForm() As Boolean
    Function IsPupilSignedIn() As IBaseForm.ExtendedBoolean
    Sub ProcessPupilGridViewClick()
    Sub ResetPupilFiltering()
    Sub FindPupil()
    Sub PopulatePupilData()
    Sub ImplementPupilFilter(ByVal FilterString As String)
    Sub FoundPupil(ByVal PupilRecord As PupilRecord)
    Sub DisplaySignInReasons()
    Sub DisplaySignOutReasons()
    Sub TakeImage()
    Sub CompletePupilSignIn()
    Sub CompletePupilSignOut()

End Interface
