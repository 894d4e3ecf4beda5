Imports BelroZo
Imports DevExpress.XtraEditors
Imports Xunit

Public Class BaseFormTests

    <Fact>
    Public Sub AKioskFormAnnouncesItsNewScreenAndFindsItsTilesByName()
        Using form As New BaseForm
            Dim tiles As New BaseCustomTileControl With {.Name = "TCSignInSignOut"}
            tiles.ConfigureSingleGroup()
            Dim signIn As New TileItem With {.Name = "TISignIn"}
            tiles.Groups(0).Items.Add(signIn)
            Dim feedback As New Label With {.Name = "lblDebugFeedback"}
            form.Controls.Add(tiles)
            form.Controls.Add(feedback)
            form.Show()
            Application.DoEvents()

            Dim kiosk As IBaseForm = form
            Dim announced As New List(Of IBaseForm.ScreenMode)
            AddHandler kiosk.CurrentScreenChanged, Sub() announced.Add(kiosk.CurrentScreen)

            kiosk.CurrentScreen = IBaseForm.ScreenMode.VISITOR_AGREEMENT

            Assert.Equal({IBaseForm.ScreenMode.VISITOR_AGREEMENT}, announced.ToArray())
            Assert.Equal(IBaseForm.ScreenMode.VISITOR_SIGN_IN, kiosk.PreviousScreen)
            Assert.Equal("VISITOR_AGREEMENT", feedback.Text)
            Assert.Same(signIn, kiosk.GetTileByName(kiosk.GetTileControl("TCSignInSignOut"), "TISignIn"))
        End Using
    End Sub

End Class
