Imports BelroZo
Imports DevExpress.LookAndFeel
Imports DevExpress.Skins
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Tile
Imports Xunit

Public Class ThemeAssignmentsTests

    ''' <summary>
    ''' Each picture is a new 64 x 64 bitmap of one colour, so Assert.Same can later check that the
    ''' theme assigned these exact objects.
    ''' </summary>
    Private Shared Function Filled(Colour As Color) As Bitmap
        Dim Picture As New Bitmap(64, 64)
        Using g = Graphics.FromImage(Picture)
            g.Clear(Colour)
        End Using
        Return Picture
    End Function

    <Fact>
    Public Sub TheThemeColoursFontsAndPicturesReachTheKioskFormsControls()
        Using kiosk As New KioskForm
            Dim operatorOfTheme = kiosk.ThemeAssignmentOperator
            ' CurrentTheme is changed in place before ParentForm is set, and UpdateTheme reads it
            ' afterwards.
            Dim theme = operatorOfTheme.CurrentTheme
            theme.CurrentColour = ICoreNorleTraTheme.ColourScheme.GREEN
            theme.DefaultFont = New Font(FontFamily.GenericSerif, 16)
            theme.DefaultFontColour = Color.Gold.ToArgb
            theme.DefaultSecondaryFontColour = Color.Aqua.ToArgb
            theme.HomeScreenBackground = Filled(operatorOfTheme.GetBaseColour())
            theme.FullScreenBackground = Filled(Color.Black)
            theme.GreyLanguageIcon = Filled(Color.Gray)
            Dim asset = CType(CType(kiosk.GetControl("AssetManagementGridControl"), DevExpress.XtraGrid.GridControl).MainView, BaseTileGridView)
            ' A template element is added so its font can be checked after theming.
            asset.TileTemplate.Add(New TileViewItemElement With {.Text = "NameColumn"})

            operatorOfTheme.ParentForm = kiosk
            kiosk.Show()
            Application.DoEvents()
            ' The form is shown and events are pumped first, so handles exist before UpdateTheme
            ' walks the controls.
            operatorOfTheme.UpdateTheme()

            Dim mainFront = kiosk.GetTileControl("TCMainFront")
            ' Assert.Same shows that the theme's own image objects are assigned, not copies.
            Assert.Same(theme.HomeScreenBackground, mainFront.BackgroundImage)
            Assert.Same(theme.FullScreenBackground, kiosk.GetControl("pnlManualKeyboard").BackgroundImage)
            Assert.Same(theme.FullScreenBackground, kiosk.GetTileControl("TCMaintGeneral").BackgroundImage)
            Assert.Same(theme.GreyLanguageIcon, kiosk.picLanguages.Image)
            Assert.Equal(Color.Gold.ToArgb, kiosk.GetControl("lblMainSelectAnOption").ForeColor.ToArgb)
            Assert.Equal(Color.Gold.ToArgb, mainFront.AppearanceItem.Normal.ForeColor.ToArgb)
            ' The primary colour, Gold, goes to the main label and the tile text, and the
            ' secondary colour, Aqua, goes to lblDebugFeedback.
            Assert.Equal(Color.Aqua.ToArgb, kiosk.GetControl("lblDebugFeedback").ForeColor.ToArgb)
            ' The agreement text is wrapped in a colour tag holding the secondary colour as
            ' #RRGGBB.
            Assert.Equal("<color=#00FFFF>I agree</color>", kiosk.GetControl("AgreementLabelControl").Text)
            Assert.Equal(theme.DefaultFont.Name, kiosk.GetControl("lblMainSelectAnOption").Font.Name)
            ' The theme font is 16, yet the sign-in tiles get 22 and the asset template 14, so
            ' these sizes do not follow the default font size.
            Assert.Equal(22, kiosk.GetTileControl("TCSignInSignOut").AppearanceItem.Normal.Font.Size)
            Assert.Equal(14, asset.TileTemplate(0).Appearance.Normal.Font.Size)
        End Using
    End Sub

    <Fact>
    Public Sub TheAgreementSwitchIsGreenWhenSwitchedOnAndRedWhenSwitchedOff()
        Using kiosk As New KioskForm
            Dim operatorOfTheme = kiosk.ThemeAssignmentOperator
            operatorOfTheme.CurrentTheme.CurrentColour = ICoreNorleTraTheme.ColourScheme.GREEN
            operatorOfTheme.ParentForm = kiosk
            ' Only the toggle switch theme is applied; the track colour is then read from the
            ' "ToggleSwitch" element of the active skin.
            operatorOfTheme.UpdateToggleSwitchTheme()
            Dim track = EditorsSkins.GetSkin(UserLookAndFeel.Default.ActiveLookAndFeel)("ToggleSwitch").Color
            Dim agreement = CType(kiosk.GetControl("AgreementToggleSwitch"), ToggleSwitch)
            ' While the switch is off the track centre is (192, 0, 0); the next assertions show it
            ' follows each IsOn change.
            Assert.Equal(Color.FromArgb(192, 0, 0).ToArgb, track.SolidImageCenterColor.ToArgb)

            agreement.IsOn = True
            Assert.Equal(Color.FromArgb(0, 192, 0).ToArgb, track.SolidImageCenterColor.ToArgb)

            agreement.IsOn = False
            Assert.Equal(Color.FromArgb(192, 0, 0).ToArgb, track.SolidImageCenterColor.ToArgb)
        End Using
    End Sub

    <Fact>
    Public Sub OnHighContrastTheAgreementTextIsWhiteAndGetsItsColourTagOnlyOnce()
        Using kiosk As New KioskForm
            Dim operatorOfTheme = kiosk.ThemeAssignmentOperator
            operatorOfTheme.CurrentTheme.CurrentColour = ICoreNorleTraTheme.ColourScheme.HIGH_CONTRAST
            operatorOfTheme.CurrentTheme.DefaultSecondaryFontColour = Color.Aqua.ToArgb
            operatorOfTheme.ParentForm = kiosk

            operatorOfTheme.UpdateTheme()
            ' UpdateTheme runs twice, and the text still carries a single tag, so an existing tag
            ' is not wrapped again.
            operatorOfTheme.UpdateTheme()

            ' On high contrast the agreement text is white even though the secondary colour is
            ' Aqua, while lblLanguageCaption turns black and lblcountdown white.
            Assert.Equal("<color=#FFFFFF>I agree</color>", kiosk.GetControl("AgreementLabelControl").Text)
            Assert.Equal(Color.Black.ToArgb, kiosk.GetControl("lblLanguageCaption").ForeColor.ToArgb)
            Assert.Equal(Color.White.ToArgb, kiosk.GetControl("lblcountdown").ForeColor.ToArgb)
        End Using
    End Sub

End Class
