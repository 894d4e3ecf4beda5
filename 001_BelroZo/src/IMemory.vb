''' <summary>
''' Declares lookup data for visitors, visiting and companies as DataTables, with methods to process
''' each and to clear visitor data, an IsDataLoading flag, and a QuickPickDataLoadcomplete event.
''' </summary>
Public Interface IMemory

    Event QuickPickDataLoadcomplete()

#Region "/// Class Member Properties ///"

    ReadOnly Property IsDataLoading As Boolean

    Property ParentForm() As ICoreFormMethods

    Property SearchableCompanies() As DataTable

    Property SearchableVisitors() As DataTable

    Property SearchableVisiting() As DataTable

#End Region

    Sub ProcessVisitorMemory()
    Sub ClearVisitorMemory()
    Sub ProcessVisitingMemory()
    ''' <summary>
    ''' Unlike the other process methods, this one takes the current answer as input.
    ''' </summary>
    Sub ProcessCompanyMemory(ByVal CurrentAnswer As String)

End Interface
