Imports SelvoNia.Structures

''' <summary>
''' Contract for the staff screen. CompleteSignInOut takes an optional nullable Guid, and leaving it
''' out passes a Guid? with no value. RecordInformationUpdated carries the record type as a String,
''' so listeners compare text rather than an enum. LastStaffCollection is settable, while the two
''' setting-based properties are read-only.
''' </summary>
Public Interface IStaffClass

    ''' <summary>
    ''' Last staff collection of data from the database
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Property LastStaffCollection As DateTime
    ''' <summary>
    ''' Specifies whether to use the staff first initial filter
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ReadOnly Property UseStaffFirstInitialFilter As Boolean

    ''' <summary>
    ''' Specifies the name expression of staff members based on the system setting
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ReadOnly Property GetStaffNameExpression As String

    ''' <summary>
    ''' Specifies if a staff member is inactive
    ''' </summary>
    ''' <remarks></remarks>
    Property IsStaffInactive As Boolean

    ''' <summary>
    ''' Based on the Active Staff Structure Get the Actual Name Based on System Configuration
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function GetStaffName(ByVal DBSRecord As DBSRecord) As String

    ''' <summary>
    ''' Determines if the staff member specified by DBS ID is currently logged in
    ''' </summary>
    ''' <param name="DBSId">The DBS ID of the staff member to find</param>
    Function IsStaffMemberLoggedIn(ByVal DBSId As String) As Boolean

    ''' <summary>
    ''' Processes a change in the staff members log in / log out state and updates the local user interface. This function is used when a staff member does not sign in from the main system
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>Normally called only within the Data Processor</remarks>
    Sub CompleteSignInOut(Optional ByVal passportId As Guid? = Nothing)


    ''' <summary>
    ''' Specifies that the record information has been updated
    ''' </summary>
    ''' <param name="RecordType">The record type</param>
    ''' <param name="RecordDateTime">The date time that the record was last updated</param>
    ''' <param name="RecordCount">Overall count</param>
    ''' <remarks></remarks>
    Event RecordInformationUpdated(ByVal RecordType As String, ByVal RecordDateTime As Date, ByVal RecordCount As Integer)

End Interface
