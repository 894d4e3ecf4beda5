Imports System.ComponentModel

Public Interface IGroupTracking

    <Description("Processes all of the functionality to enter the group tracking screen")>
    Sub ProcessGroupTracking(ByVal Result As SelvoNia.Structures.ScanInfo, ByVal BarcodeScan As Boolean, ByVal FingerPrintScan As Boolean)

    ''' <summary>
    ''' Shared by both datatable overloads and DisplayGroupMembersForGroupTracking. Adding a mode
    ''' affects all three.
    ''' </summary>
    Enum SignInSignOutMode
        ''' <summary>
        ''' SIGN_IN has the underlying value 0, so an uninitialized SignInSignOutMode variable
        ''' defaults to SIGN_IN and SIGN_OUT is 1.
        ''' </summary>
        SIGN_IN
        SIGN_OUT
    End Enum

    ''' <summary>
    ''' Both overloads return a Task, so callers must await the result before reading the table.
    ''' </summary>
    <Description("Builds the group tracking datatable with columns added to a cloned copy of the groups table")>
    Function GenerateGroupTrackingDatatableAsync(Mode As SignInSignOutMode) As Task(Of DataTable)

    ''' <summary>
    ''' StaffID is a nullable Guid; a call with two arguments selects this overload even when
    ''' StaffID is Nothing.
    ''' </summary>
    <Description("Builds the group tracking datatable with columns added to a cloned copy of the groups table where the group is already signed out with the specified staff member")>
    Function GenerateGroupTrackingDatatableAsync(Mode As SignInSignOutMode, StaffID As Guid?) As Task(Of DataTable)

    ''' <summary>
    ''' Unlike the table builders, this is a synchronous Sub, so callers have nothing to await.
    ''' </summary>
    <Description("Displays the group members for a specified group")>
    Sub DisplayGroupMembersForGroupTracking(Mode As SignInSignOutMode, GroupID As Guid?)

End Interface
