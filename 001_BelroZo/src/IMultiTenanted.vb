''' <summary>
''' Exposes the selected company as a nullable Guid and a name, a ParentDataCollection DataTable, a
''' company screen, and lookups returning SelvoNia.Company, where GetCompanyById takes a String.
''' </summary>
Public Interface IMultiTenanted
    ReadOnly Property SelectedCompanyId() As Guid?
    ReadOnly Property SelectedCompanyName() As String
    Property ParentDataCollection() As DataTable

    Sub ShowCompanyScreen()

    Function GetSelectedCompany() As SelvoNia.Company

    Function GetCompanyById(companyId As String) As SelvoNia.Company

End Interface
