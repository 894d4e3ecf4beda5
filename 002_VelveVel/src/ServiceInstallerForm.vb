' Collects an account name and password, passes them to CentralServiceInstaller, then checks that
' the service is present, and sets DialogResult to OK only when that check passes.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.Skins


imports DevExpress.UserSkins

Public Class ServiceInstallerForm

    Public Sub New()

        ' Skins are registered before InitializeComponent so that the controls are created
        ' skinned.
        BonusSkins.Register()
        SkinManager.EnableFormSkins()


        InitializeComponent()

    End Sub


    Private Sub Form_Loaded(sender As Object, e As EventArgs) Handles Me.Load

        ' Both credential boxes are prefilled on load and stay editable.
        TextEditUsername.Text = ".\NorleTra"
        TextEditPassword.Text = "PASSWORD_PLACEHOLDER"

    End Sub


    Private Async Sub installButton_Click(sender As Object, e As EventArgs) Handles installButton.Click

        Try

            Dim serviceInstaller = New CentralServiceInstaller
            Await serviceInstaller.Install(Me.TextEditUsername.Text, Me.TextEditPassword.Text)

            ' Success depends on this check, not only on Install finishing without an exception.
            If CentralServiceInstaller.CheckServiceInstalled Then

                XtraMessageBox.Show("Installation successful!", "Installation Complete", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.DialogResult = DialogResult.OK
                Me.Close()

            Else

                XtraMessageBox.Show("The installation did not complete.", "Installation Failed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.Close()

            End If


        Catch ex As Exception
            ' An exception leaves the form open for another attempt.
            XtraMessageBox.Show("Failed to install the service" + Environment.NewLine + Environment.NewLine + ex.Message, "Installation Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

End Class
