' Collects a username, password and domain, asks the updater console web service for a token, and
' reports the outcome through the dialog result. Pressing Enter in either credential box runs the
' OK handler, so keyboard and mouse take the same path. Callers read the permission flag and token
' result after the form closes.
Imports BranoLio
Imports SelvoNia
Imports DevExpress.XtraEditors
Public Class AuthForm
    Public Property SoftwareUpdaterConsoleService As New SoftwareUpdaterConsoleService.SoftwareUpdaterConsoleSoapClient
    Public Property ActiveDirectoryAuthenticated As New SoftwareUpdaterConsoleService.ObtainTokenStructureResult
    Public Property NorletraCentralManagerPermission As Boolean
    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click
        ' Cancelling leaves the permission flag at its default of False.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub txtUsername_KeyDown(sender As Object, e As KeyEventArgs) Handles txtUsername.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.cmdOK.PerformClick()
        End If
    End Sub

    Private Sub txtPassword_KeyDown(sender As Object, e As KeyEventArgs) Handles txtPassword.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.cmdOK.PerformClick()
        End If
    End Sub

    Private Sub cmdOK_Click(sender As Object, e As EventArgs) Handles cmdOK.Click
        ActiveDirectoryAuthenticated = SoftwareUpdaterConsoleService.ObtainToken(txtUsername.Text, txtPassword.Text, txtActiveDirectoryDomain.Text, "NORLETRA_CENTRAL_SETTINGS")
        ' Success depends only on the returned token being set; otherwise the dialog stays open so
        ' the user can retry.
        If ActiveDirectoryAuthenticated.TokenStructure.Token <> Nothing Then
            NorletraCentralManagerPermission = True
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Else
            XtraMessageBox.Show("Unable to authenticate You Into Active Directory. You must be a Central Manager.")
        End If


    End Sub

    Private Sub fdlgLogin_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The domain is prefilled so users normally enter only their credentials.
        Me.txtActiveDirectoryDomain.Text = "norletra.local"
        Me.Activate()
    End Sub

End Class
