Imports BelroZo
Imports DevExpress.XtraEditors
Imports Xunit

Public Class BaseFormTests

    <Fact>
    Public Sub AKioskFormAnnouncesItsNewScreenAndFindsItsTilesByNameAndByCaption()
        Using form As New BaseForm
            Dim tiles As New BaseCustomTileControl With {.Name = "TCSignInSignOut"}
            tiles.ConfigureSingleGroup()
            Dim signIn As New TileItem With {.Name = "TISignIn"}
            signIn.Elements.Add(New TileItemElement With {.Text = "Sign in"})
            tiles.Groups(0).Items.Add(signIn)
            Dim feedback As New Label With {.Name = "lblDebugFeedback"}
            form.Controls.Add(tiles)
            form.Controls.Add(feedback)
            ' Showing the form and pumping events lets the handles and layout exist before the
            ' lookups run.
            form.Show()
            Application.DoEvents()

            Dim kiosk As IBaseForm = form
            Dim announced As New List(Of IBaseForm.ScreenMode)
            AddHandler kiosk.CurrentScreenChanged, Sub() announced.Add(kiosk.CurrentScreen)

            ' This is the first change from the starting screen, so the handler fires once with
            ' the new screen, PreviousScreen becomes VISITOR_SIGN_IN, and lblDebugFeedback shows
            ' the screen's enum name.
            kiosk.CurrentScreen = IBaseForm.ScreenMode.VISITOR_AGREEMENT

            Assert.Equal({IBaseForm.ScreenMode.VISITOR_AGREEMENT}, announced.ToArray())
            Assert.Equal(IBaseForm.ScreenMode.VISITOR_SIGN_IN, kiosk.PreviousScreen)
            Assert.Equal("VISITOR_AGREEMENT", feedback.Text)
            ' GetTileByName matches the item's Name, while GetTileByCaption matches its element
            ' text, so asking by caption with the name "TISignIn" finds nothing.
            Assert.Same(signIn, kiosk.GetTileByName(kiosk.GetTileControl("TCSignInSignOut"), "TISignIn"))
            Assert.Same(signIn, kiosk.GetTileByCaption(kiosk.GetTileControl("TCSignInSignOut"), "Sign in"))
            Assert.Null(kiosk.GetTileByCaption(kiosk.GetTileControl("TCSignInSignOut"), "TISignIn"))
        End Using
    End Sub

    <Fact>
    Public Sub SettingTheScreenItAlreadyShowsAnnouncesNothing()
        Using form As New BaseForm
            Dim kiosk As IBaseForm = form
            kiosk.CurrentScreen = IBaseForm.ScreenMode.VISITOR_AGREEMENT
            Dim announced = 0
            AddHandler kiosk.CurrentScreenChanged, Sub() announced += 1

            ' Setting the screen already shown raises no event and leaves PreviousScreen at
            ' VISITOR_SIGN_IN, so a repeat is not recorded as a move.
            kiosk.CurrentScreen = IBaseForm.ScreenMode.VISITOR_AGREEMENT

            Assert.Equal(0, announced)
            Assert.Equal(IBaseForm.ScreenMode.VISITOR_SIGN_IN, kiosk.PreviousScreen)
        End Using
    End Sub

    <Fact>
    Public Sub AConfigurationItemFallsBackToItsDefaultOnlyWhenNothingOrEmpty()
        Assert.Equal("30", BaseForm.GetConfigurationItem(Nothing, "30"))
        Assert.Equal("30", BaseForm.GetConfigurationItem("", "30"))
        ' Only Nothing and "" fall back to the default; a single space is returned as given, so
        ' the value is not trimmed.
        Assert.Equal(" ", BaseForm.GetConfigurationItem(" ", "30"))
    End Sub

    <Fact>
    Public Sub LookUpsGiveNothingForAMissingOrAmbiguousControlAGrouplessTileControlOrAMissingTile()
        Using form As New BaseForm
            Dim tiles As New BaseCustomTileControl With {.Name = "TCSignInSignOut"}
            form.Controls.Add(tiles)
            form.Controls.Add(New Label With {.Name = "lblTwin"})
            form.Controls.Add(New Panel With {.Name = "pnlTwin"})
            ' The second lblTwin sits inside pnlTwin, so the name matches two controls at
            ' different depths and the test expects GetControl to return Nothing for it.
            form.Controls("pnlTwin").Controls.Add(New Label With {.Name = "lblTwin"})
            Dim kiosk As IBaseForm = form

            Assert.Null(kiosk.GetControl("lblTwin"))
            Assert.Null(kiosk.GetTileControl("TCMissing"))
            ' Each lookup gives Nothing: a null tile control, a tile control with no groups, and
            ' one whose only group lacks the tile.
            Assert.Null(kiosk.GetTileByName(Nothing, "TISignIn"))
            Assert.Null(kiosk.GetTileByName(tiles, "TISignIn"))
            tiles.ConfigureSingleGroup()
            Assert.Null(kiosk.GetTileByName(tiles, "TISignIn"))
        End Using
    End Sub

End Class
