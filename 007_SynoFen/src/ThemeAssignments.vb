' Applies the current colour theme's fonts, colours and background images to a host form's
' controls, and lays those controls out for the form's size and the screen's working-area height.
' Every control is reached by name through the host's GetControl, GetTileControl and GetTileByName
' lookups, so ParentForm must be assigned first. Its setter caches three controls and subscribes
' to the host's Load and CurrentScreenChanged events. ThemeAssignments_ParentFormResized is the
' broadest entry point: it positions controls, then calls ScreenResolutionFixes,
' ThemeAssignments_BackgroundFixes and finally UpdateTheme, which itself ends with tile-control,
' tile and asset-view styling in that order. CurrentTheme supplies every font, colour and image,
' and several methods call themselves again through the delegates below when they run off the UI
' thread.
Imports DevExpress.LookAndFeel
Imports DevExpress.Skins
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DotNetHelpers.UltimateImageResizer
Imports System.Drawing
Imports System.ComponentModel
Imports DevExpress.XtraPdfViewer
Imports System.Windows.Forms

<ToolboxItem(True)>
Partial Public Class ThemeAssignments
    Inherits System.ComponentModel.Component

    ''' <summary>
    ''' Chains to the parameterless constructor, so InitializeComponent has already built the
    ''' components container. It then registers this component with the given container, so that
    ''' container disposes it along with its other members. A Nothing container is not used.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        If (container IsNot Nothing) Then
            container.Add(Me)
        End If

    End Sub

    ''' <summary>
    ''' MyBase.New sets up the Component base before InitializeComponent creates the private
    ''' container that Dispose releases.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

    End Sub

    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base Component's Dispose run even if disposing the container
        ' throws. The container is only disposed on the explicit path (disposing = True); when
        ' called with False, only the base runs.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
    End Sub

    ''' <summary>
    ''' Cached by the ParentForm setter from GetControl("grdDBS"). Every use in this class tests it
    ''' for Nothing first, so a host without this grid skips the DBS styling and layout instead of
    ''' failing.
    ''' </summary>
    Private WithEvents grdDBS As DevExpress.XtraGrid.GridControl

    ''' <summary>
    ''' Also cached once in the ParentForm setter. Unlike grdDBS, these two are used without a
    ''' Nothing test, so the host must provide controls with these names before ParentForm is set.
    ''' </summary>
    Private WithEvents pnlManualKeyboard As System.Windows.Forms.Panel
    Private WithEvents lblMainSelectAnOption As System.Windows.Forms.Label

    ''' <summary>
    ''' Backing field for ParentForm. Every other member reaches the host's controls through it, so
    ''' none of them work before the property has been assigned.
    ''' </summary>
    Private _ParentForm As BelroZo.IBaseForm
    ''' <summary>
    ''' Holds the active colour scheme together with its fonts, images and font colours. The colours
    ''' are stored as integers and turned into Color values with Color.FromArgb throughout.
    ''' AssignTileStyles and AgreementScreenAlignment read the theme through the host's
    ''' ThemeAssignmentOperator instead of this field.
    ''' </summary>
    Public WithEvents CurrentTheme As NorleTraCoreTheme.NorleTraTheme = New NorleTraCoreTheme.NorleTraTheme

    ''' <summary>
    ''' Size recorded by the last ThemeAssignments_ParentFormResized call that got past its early
    ''' exit. Because both start at 0, the first call always proceeds unless it is passed a 0 x 0
    ''' size.
    ''' </summary>
    Private OriginalWidth As Integer = 0
    Private OriginalHeight As Integer = 0
    ''' <summary>
    ''' Written by EventTileStyling with the Y of the first laid-out group of TCMainFront, when that
    ''' view has at least one group.
    ''' </summary>
    Private MainTileControlGroupTop As Integer = 0

    ''' <summary>
    ''' Each delegate matches the signature of the method that uses it. That method can then pass
    ''' itself to Control.Invoke, with its arguments packed in an Object array, and run again on the
    ''' thread that owns the control.
    ''' </summary>
    Delegate Sub MainScreenGroupTileFixDelgate(MainTileControl As DevExpress.XtraEditors.TileControl, EventsTileControl As DevExpress.XtraEditors.TileControl)
    Delegate Sub EventTileStylingDelegate(ByVal NetworkDetails As Object)
    Delegate Sub AgreementScreenAlignmentDelegate(ByVal ShowLabelPanel As Boolean)
    Delegate Sub CentraliseControlDelegate(ByVal parentControl As Windows.Forms.Control, ByVal childControl As Windows.Forms.Control, ByVal allowVerticalCentralisation As Boolean)
    Delegate Sub CentraliseControlVerticallyDelegate(ByVal parentControl As Windows.Forms.Control, ByVal childControl As Windows.Forms.Control)

    ''' <summary>
    ''' The setter does all the host wiring. It casts the value to XtraForm, so the host must be
    ''' both an IBaseForm and an XtraForm or an InvalidCastException is raised. It also reads the
    ''' named controls at that moment, so they must already exist when the property is assigned.
    ''' </summary>
    Public Property ParentForm() As BelroZo.IBaseForm
        Get
            Return Me._ParentForm
        End Get
        Set(value As BelroZo.IBaseForm)
            Me._ParentForm = value
            ' Load runs ThemeAssignments_ParentFormLoaded. CurrentScreenChanged runs
            ' ThemeAssignments_ParentFormCurrentScreenChanged, which realigns the agreement
            ' screens.
            AddHandler CType(Me._ParentForm, XtraForm).Load, AddressOf Me.ThemeAssignments_ParentFormLoaded
            AddHandler value.CurrentScreenChanged, AddressOf Me.ThemeAssignments_ParentFormCurrentScreenChanged
            ' The cached fields keep whatever these lookups return now. A control the host
            ' replaces later is not picked up again until ParentForm is reassigned.
            Me.grdDBS = CType(Me.ParentForm.GetControl("grdDBS"), DevExpress.XtraGrid.GridControl)
            Me.pnlManualKeyboard = CType(Me.ParentForm.GetControl("pnlManualKeyboard"), System.Windows.Forms.Panel)
            Me.lblMainSelectAnOption = CType(Me.ParentForm.GetControl("lblMainSelectAnOption"), System.Windows.Forms.Label)
        End Set
    End Property

    ''' <summary>
    ''' Only the four agreement screen modes react; any other screen leaves the layout as it is. The
    ''' current visibility of lblFacialRecognitionAgreement is passed along.
    ''' AgreementScreenAlignment checks that label's visibility to decide whether its height is also
    ''' subtracted from the PDF viewer's height.
    ''' </summary>
    Public Sub ThemeAssignments_ParentFormCurrentScreenChanged()
        Select Case Me.ParentForm.CurrentScreen
            Case BelroZo.IBaseForm.ScreenMode.VISITOR_AGREEMENT, BelroZo.IBaseForm.ScreenMode.EVENT_AGREEMENT, BelroZo.IBaseForm.ScreenMode.CONTACTOR_AGREEMENT, BelroZo.IBaseForm.ScreenMode.CONTACTOR_AGREEMENT_ADVANCED
                Me.AgreementScreenAlignment(Me.ParentForm.GetControl("lblFacialRecognitionAgreement").Visible)
        End Select
    End Sub


    ''' <summary>
    ''' Maps ten colour schemes to fixed opaque RGB colours, for example Blue to (18, 83, 138) and
    ''' HIGH_CONTRAST to white. A scheme not listed leaves BaseColour at its default value,
    ''' Color.Empty, which has alpha 0.
    ''' </summary>
    Public Function GetBaseColour() As Color
        Dim BaseColour As Color

        Select Case Me.CurrentTheme.CurrentColour
            Case BelroZo.ICoreNorleTraTheme.ColourScheme.Green
                BaseColour = Color.FromArgb(18, 93, 0)
            Case BelroZo.ICoreNorleTraTheme.ColourScheme.BLACK
                BaseColour = Color.FromArgb(0, 0, 0)
            Case BelroZo.ICoreNorleTraTheme.ColourScheme.Blue
                BaseColour = Color.FromArgb(18, 83, 138)
            Case BelroZo.ICoreNorleTraTheme.ColourScheme.ALTERNATIVE_GREEN
                BaseColour = Color.FromArgb(124, 185, 39)
            Case BelroZo.ICoreNorleTraTheme.ColourScheme.GREY
                BaseColour = Color.FromArgb(128, 128, 128)
            Case BelroZo.ICoreNorleTraTheme.ColourScheme.HIGH_CONTRAST
                BaseColour = Color.FromArgb(255, 255, 255)
            Case BelroZo.ICoreNorleTraTheme.ColourScheme.Orange
                BaseColour = Color.FromArgb(235, 94, 11)
            Case BelroZo.ICoreNorleTraTheme.ColourScheme.Purple
                BaseColour = Color.FromArgb(103, 0, 130)
            Case BelroZo.ICoreNorleTraTheme.ColourScheme.Red
                BaseColour = Color.FromArgb(157, 16, 6)
            Case BelroZo.ICoreNorleTraTheme.ColourScheme.Yellow
                BaseColour = Color.FromArgb(245, 158, 33)
        End Select

        Return BaseColour
    End Function

    ''' <summary>
    ''' Colours the toggle-switch skin elements for the current scheme, then attaches a handler to
    ''' AgreementToggleSwitch that recolours the track each time the switch is flipped.
    ''' </summary>
    Public Sub UpdateToggleSwitchTheme()
        ' The elements read from this skin belong to the default look and feel. Colour changes
        ' made to them show on every editor painted with that skin, not just the agreement switch.
        Dim CurrentSkin = EditorsSkins.GetSkin(UserLookAndFeel.Default.ActiveLookAndFeel)

        ' Despite its name, this element is the switch track. Its centre colour starts at the
        ' unchecked colour and is swapped by the handler below as the switch changes.
        Dim CheckedColour As SkinElement = CurrentSkin("ToggleSwitch")
        Dim UnCheckedColour As New Color
        ' Dark red (192, 0, 0) is used for every scheme except HIGH_CONTRAST, which uses white.
        UnCheckedColour = Color.FromArgb(192, 0, 0)
        ' The high-contrast (white) scheme uses white for the unchecked colour; every other scheme uses dark red.
        If Me.CurrentTheme.CurrentColour = BelroZo.ICoreNorleTraTheme.ColourScheme.HIGH_CONTRAST Then
            UnCheckedColour = Color.White
        End If

        CheckedColour.Color.SolidImageCenterColor = UnCheckedColour

        ' The thumb is black on every scheme.
        Dim toothumb As SkinElement = CurrentSkin("ToggleSwitchThumb")
        toothumb.Color.SolidImageCenterColor = Color.Black

        ' Raises a default look-and-feel change so controls repaint with the edited skin elements.
        LookAndFeelHelper.ForceDefaultLookAndFeelChanged()
        ' The handler runs on EditValueChanging, before the new value is committed, so the colour
        ' matches the value being switched to. Turning on gives green (0, 192, 0) and turning off
        ' gives dark red (192, 0, 0); on HIGH_CONTRAST these are black and white. Refresh repaints
        ' the sender with the new colour. The lambda captures CheckedColour, so it keeps editing
        ' the same skin element object.
        AddHandler CType(Me.ParentForm.GetControl("AgreementToggleSwitch"), ToggleSwitch).EditValueChanging,
            Sub(s As Object, e As ChangingEventArgs)
                ' e.NewValue is an Object, so this comparison is resolved at run time. Any value
                ' that does not equal True takes the off branch.
                If e.NewValue = True Then
                    Dim CheckColour As New Color
                    CheckColour = Color.FromArgb(0, 192, 0)
                    If Me.CurrentTheme.CurrentColour = BelroZo.ICoreNorleTraTheme.ColourScheme.HIGH_CONTRAST Then
                        CheckColour = Color.Black
                    End If

                    CheckedColour.Color.SolidImageCenterColor = CheckColour
                Else
                    Dim UnCheckColour As New Color
                    UnCheckColour = Color.FromArgb(192, 0, 0)
                    If Me.CurrentTheme.CurrentColour = BelroZo.ICoreNorleTraTheme.ColourScheme.HIGH_CONTRAST Then
                        UnCheckColour = Color.White
                    End If

                    CheckedColour.Color.SolidImageCenterColor = UnCheckColour
                End If
                CType(s, ToggleSwitch).Refresh()

            End Sub
    End Sub

    ''' <summary>
    ''' Gives the group captions of six tile controls the theme's default font, and most of their
    ''' normal items too. Four of them also get the default font colour. The sign-in/sign-out items
    ''' use the theme's font family at a fixed 22 points with a transparent back colour. UpdateTheme
    ''' calls this before AssignTileStyles, as its own comment requires.
    ''' </summary>
    Public Sub AssignTileControlStyles()

        Dim MainFrontTileControl As ITileControl = ParentForm.GetTileControl("TCMainFront")
        Dim CameraControlTileControl As ITileControl = ParentForm.GetTileControl("TCCameraControl")
        Dim SignInSignOutTileControl As ITileControl = ParentForm.GetTileControl("TCSignInSignOut")
        Dim HealthTileControl As ITileControl = Me.ParentForm.GetTileControl("UserHealthTileControl")
        Dim VisitorAcceptDeclineTileControl As ITileControl = Me.ParentForm.GetTileControl("VisitorAcceptDeclineTileControl")
        Dim LanguagesTileControl As ITileControl = Me.ParentForm.GetTileControl("tcLanguageSelection")

        ' Font colours are stored as ARGB integers, so Color.FromArgb(Integer) keeps whatever
        ' alpha the theme stores.
        MainFrontTileControl.AppearanceGroupText.Font = Me.CurrentTheme.DefaultFont
        MainFrontTileControl.AppearanceGroupText.ForeColor = Color.FromArgb(Me.CurrentTheme.DefaultFontColour)

        Dim AppearanceItem = MainFrontTileControl.AppearanceItem
        AppearanceItem.Normal.ForeColor = Color.FromArgb(Me.CurrentTheme.DefaultFontColour)

        CameraControlTileControl.AppearanceGroupText.Font = Me.CurrentTheme.DefaultFont
        CameraControlTileControl.AppearanceGroupText.ForeColor = Color.FromArgb(Me.CurrentTheme.DefaultFontColour)

        Dim AppearanceItem2 = CameraControlTileControl.AppearanceItem
        AppearanceItem2.Normal.Font = Me.CurrentTheme.DefaultFont
        AppearanceItem2.Normal.ForeColor = Color.FromArgb(Me.CurrentTheme.DefaultFontColour)

        SignInSignOutTileControl.AppearanceGroupText.Font = Me.CurrentTheme.DefaultFont
        SignInSignOutTileControl.AppearanceGroupText.ForeColor = Color.FromArgb(Me.CurrentTheme.DefaultFontColour)

        Dim AppearanceItem3 = SignInSignOutTileControl.AppearanceItem
        ' Only the family name is taken from DefaultFont, so its style is not carried over to the
        ' 22-point font.
        AppearanceItem3.Normal.Font = New Font(Me.CurrentTheme.DefaultFont.Name, 22)
        AppearanceItem3.Normal.ForeColor = Color.FromArgb(Me.CurrentTheme.DefaultFontColour)
        AppearanceItem3.Normal.BackColor = Color.Transparent

        LanguagesTileControl.AppearanceGroupText.Font = Me.CurrentTheme.DefaultFont
        LanguagesTileControl.AppearanceGroupText.ForeColor = Color.FromArgb(Me.CurrentTheme.DefaultFontColour)

        Dim AppearanceItem6 = LanguagesTileControl.AppearanceItem
        AppearanceItem6.Normal.Font = Me.CurrentTheme.DefaultFont
        AppearanceItem6.Normal.ForeColor = Color.FromArgb(Me.CurrentTheme.DefaultFontColour)

        ' Only the font is themed here for the health and visitor accept/decline controls. Their
        ' text colours are set to white below, after every other assignment, so white applies on
        ' every scheme.
        HealthTileControl.AppearanceGroupText.Font = Me.CurrentTheme.DefaultFont

        Dim AppearanceItem4 = HealthTileControl.AppearanceItem
        AppearanceItem4.Normal.Font = Me.CurrentTheme.DefaultFont

        VisitorAcceptDeclineTileControl.AppearanceGroupText.Font = Me.CurrentTheme.DefaultFont

        Dim AppearanceItem5 = VisitorAcceptDeclineTileControl.AppearanceItem
        AppearanceItem5.Normal.Font = Me.CurrentTheme.DefaultFont

        'Ok overriding how the theme starts off, this is really poor!
        HealthTileControl.AppearanceGroupText.ForeColor = Color.White
        AppearanceItem4.Normal.ForeColor = Color.White
        VisitorAcceptDeclineTileControl.AppearanceGroupText.ForeColor = Color.White
        AppearanceItem5.Normal.ForeColor = Color.White

    End Sub

    ''' <summary>
    ''' Reads the MainView of AssetManagementGridControl through a late-bound call, casts it to
    ''' BaseTileGridView and restyles each element of its tile template. Elements whose Text is
    ''' Nothing are skipped. The others get the theme colour and family, at 14 points when their
    ''' Text ends with "Column" (ignoring case) and 12 points otherwise. For example, "StatusColumn"
    ''' becomes 14 points and "Status" becomes 12.
    ''' </summary>
    Private Sub AssignAssetTileViewStyle()
        Dim AssetManagementTileControl As Object = CObj(ParentForm.GetControl("AssetManagementGridControl")).MainView
        Dim AssetMangementBaseTileGrid As BaseTileGridView = CType(AssetManagementTileControl, BaseTileGridView)


        For Each tileItem As DevExpress.XtraGrid.Views.Tile.TileViewItemElement In AssetMangementBaseTileGrid.TileTemplate
            If CType(tileItem, DevExpress.XtraGrid.Views.Tile.TileViewItemElement).Text Is Nothing Then
                Continue For
            End If
            Dim TextSize As Single = 12
            If CType(tileItem, DevExpress.XtraGrid.Views.Tile.TileViewItemElement).Text.EndsWith("Column", StringComparison.OrdinalIgnoreCase) Then
                TextSize = 14
            End If

            ' The Options.Use flags must be on for the element's own ForeColor and Font to
            ' override the view's appearance.
            CType(tileItem, DevExpress.XtraEditors.TileItemElement).Appearance.Normal.Options.UseForeColor = True
            CType(tileItem, DevExpress.XtraEditors.TileItemElement).Appearance.Normal.ForeColor = Color.FromArgb(Me.CurrentTheme.DefaultFontColour)
            CType(tileItem, DevExpress.XtraEditors.TileItemElement).Appearance.Normal.Options.UseFont = True

            CType(tileItem, DevExpress.XtraEditors.TileItemElement).Appearance.Normal.Font = New Font(Me.CurrentTheme.DefaultFont.Name, TextSize)
        Next
    End Sub

    ''' <summary>
    ''' Gives the sign-in and sign-out tiles a stretched, borderless background image chosen by the
    ''' colour scheme. The file name is the scheme's CurrentColour.ToString() in lower case plus a
    ''' fixed suffix, so the Blue scheme loads "blue-sign-in.png" and "blue-sign-out.png". The theme
    ''' is read late-bound through the host's ThemeAssignmentOperator, so it is whatever theme that
    ''' host member holds.
    ''' </summary>
    Public Sub AssignTileStyles()
        Dim SignInSignOutTileControl As ITileControl = ParentForm.GetTileControl("TCSignInSignOut")

        Dim tilesignin As TileItem = ParentForm.GetTileByName(Me.ParentForm.GetTileControl("TCSignInSignOut"), "TISignIn")
        Dim tilesignout As TileItem = ParentForm.GetTileByName(Me.ParentForm.GetTileControl("TCSignInSignOut"), "TISignOut")

        ' Stretch plus no border lets the image fill the whole tile.
        tilesignin.BackgroundImageScaleMode = TileItemImageScaleMode.Stretch
        tilesignin.BorderVisibility = TileItemBorderVisibility.Never

        tilesignin.BackgroundImage = CObj(ParentForm).ThemeAssignmentOperator.CurrentTheme.ExtractImage($"{CObj(ParentForm).ThemeAssignmentOperator.CurrentTheme.CurrentColour.ToString().ToLower() }-sign-in.png")

        tilesignout.BorderVisibility = TileItemBorderVisibility.Never
        tilesignout.BackgroundImageScaleMode = TileItemImageScaleMode.Stretch

        tilesignout.BackgroundImage = CObj(ParentForm).ThemeAssignmentOperator.CurrentTheme.ExtractImage($"{CObj(ParentForm).ThemeAssignmentOperator.CurrentTheme.CurrentColour.ToString().ToLower() }-sign-out.png")

    End Sub

    ''' <summary>
    ''' Walks the children of the given control and restyles them with the theme's font family,
    ''' keeping each child's own font size. The UserControl test and both Count tests look at the
    ''' control passed in (ChildCtrl), not at the child being visited. When that control is a
    ''' UserControl, its children are only descended into and keep their styling. Since any loop
    ''' iteration implies Count &gt; 0, the recursion always runs. A child named lblselectalanguage
    ''' (compared in lower case) gets black text and is not descended into; every other child gets
    ''' the default font colour.
    ''' </summary>
    Public Sub UpdateChildControls(ByVal ChildCtrl As Control)

        For Each ChildControl As Control In ChildCtrl.Controls
            If TypeOf (ChildCtrl) Is UserControl Then
                If ChildCtrl.Controls.Count > 0 Then
                    Me.UpdateChildControls(ChildControl)
                End If
            Else
                Select Case ChildControl.Name.ToLower
                    Case "lblselectalanguage"
                        ' New Font(name, size) takes only the family and size, so bold or italic
                        ' on the child is dropped.
                        ChildControl.Font = New Font(Me.CurrentTheme.DefaultFont.Name, ChildControl.Font.Size)
                        ChildControl.ForeColor = Color.Black

                    Case Else
                        ChildControl.Font = New Font(Me.CurrentTheme.DefaultFont.Name, ChildControl.Font.Size)

                        'Stock change
                        ChildControl.ForeColor = Color.FromArgb(Me.CurrentTheme.DefaultFontColour)

                        If ChildCtrl.Controls.Count > 0 Then
                            Me.UpdateChildControls(ChildControl)
                        End If
                End Select
            End If
        Next

    End Sub

    ''' <summary>
    ''' Applies the full-screen background to the panels and user controls that use it, colours the
    ''' host's labels, applies the HIGH_CONTRAST overrides, then runs the three tile-styling
    ''' methods. Several controls are coloured twice, and the later assignment wins.
    ''' lblmessageheader ends with the secondary colour, and on HIGH_CONTRAST lblcountdown ends
    ''' white.
    ''' </summary>
    Public Sub UpdateTheme()
        Me.pnlManualKeyboard.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlManualKeyboard.BackgroundImage = Me.CurrentTheme.FullScreenBackground
        ' The manual keyboard panel is moved to the same fixed point on every call, whatever the
        ' form size.
        pnlManualKeyboard.Location = New Point(215, 528)

        ' These members are resolved at run time through CObj, which needs Option Strict Off. A
        ' control without them raises a MissingMemberException.
        CObj(Me.ParentForm.GetControl("ctrlMultiChoiceQuestion1")).grdMultiChoiceQuestionControl.BackgroundImageLayout = ImageLayout.Stretch
        CObj(Me.ParentForm.GetControl("ctrlMultiChoiceQuestion1")).grdMultiChoiceQuestionControl.BackgroundImage = Me.CurrentTheme.FullScreenBackground

        Dim UserHealthCheckPanel As Panel = CType(Me.ParentForm.GetControl("UserHealthCheckPanel"), Panel)
        UserHealthCheckPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        UserHealthCheckPanel.BackgroundImage = Me.CurrentTheme.FullScreenBackground

        Dim UserHealthCheckLabelControl As LabelControl = CType(Me.ParentForm.GetControl("UserHealthCheckLabelControl"), LabelControl)
        UserHealthCheckLabelControl.ForeColor = Color.FromArgb(Me.CurrentTheme.DefaultSecondaryFontColour)
        UserHealthCheckLabelControl.Font = New Font(Me.CurrentTheme.DefaultFont.Name, 16)

        ' On the high-contrast (white) scheme the health label text is forced to white instead of the secondary
        ' colour.
        If Me.CurrentTheme.CurrentColour = BelroZo.ICoreNorleTraTheme.ColourScheme.HIGH_CONTRAST Then
            UserHealthCheckLabelControl.ForeColor = Color.White
        End If

        Dim PassportDashboardUserControl1 As UserControl = CType(Me.ParentForm.GetControl("PassportDashboardUserControl1"), UserControl)
        PassportDashboardUserControl1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        PassportDashboardUserControl1.BackgroundImage = Me.CurrentTheme.FullScreenBackground

        Dim CovidPassUserControl As UserControl = CType(Me.ParentForm.GetControl("CovidPassUserControl"), UserControl)
        CovidPassUserControl.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        CovidPassUserControl.BackgroundImage = Me.CurrentTheme.FullScreenBackground

        Dim VisitorAcceptDeclineUserControl As UserControl = CType(Me.ParentForm.GetControl("VisitorAcceptDeclineUserControl"), UserControl)
        VisitorAcceptDeclineUserControl.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        VisitorAcceptDeclineUserControl.BackgroundImage = CurrentTheme.FullScreenBackground


        Dim MainTileControl As Windows.Forms.Control = ParentForm.GetTileControl("TCMainFront")
        ' The layout and image are only assigned when they differ from the wanted values.
        If MainTileControl.BackgroundImageLayout <> ImageLayout.Stretch Then MainTileControl.BackgroundImageLayout = ImageLayout.Stretch
        If ParentForm.GetTileControl("TCMainFront").BackgroundImage IsNot Me.CurrentTheme.HomeScreenBackground Then ParentForm.GetTileControl("TCMainFront").BackgroundImage = Me.CurrentTheme.HomeScreenBackground


        Me.lblMainSelectAnOption.ForeColor = Color.FromArgb(Me.CurrentTheme.DefaultFontColour)
        Me.ParentForm.GetControl("lblEventsText").ForeColor = Color.FromArgb(Me.CurrentTheme.DefaultFontColour)

        Me.ParentForm.GetControl("lblSignInSignOutText").ForeColor = Color.FromArgb(Me.CurrentTheme.DefaultFontColour)
        Me.ParentForm.GetControl("lblcamerainstruction").ForeColor = Color.FromArgb(Me.CurrentTheme.DefaultFontColour)
        Me.ParentForm.GetControl("lblcountdown").ForeColor = Color.FromArgb(Me.CurrentTheme.DefaultFontColour)
        Me.ParentForm.GetControl("lblmessageheader").ForeColor = Color.FromArgb(Me.CurrentTheme.DefaultFontColour)

        'ensure top orange banner message is readable
        Me.ParentForm.GetControl("lbltimedmessage").ForeColor = Color.FromArgb(Me.CurrentTheme.TimedMessageFontColour)
        ' The banner labels use their own theme colour rather than the default font colour.
        Me.ParentForm.GetControl("lblStaticMessage").ForeColor = Color.FromArgb(Me.CurrentTheme.TimedMessageFontColour)

        Me.ParentForm.GetControl("lblagreementtext").ForeColor = Color.FromArgb(Me.CurrentTheme.DefaultFontColour)
        Me.ParentForm.GetControl("lblPreviouslyAskedQuestions").ForeColor = Color.FromArgb(Me.CurrentTheme.DefaultFontColour)

        'Specific for the text in the agreement label
        Dim CtrlAgreementLabelControl As LabelControl = TryCast(Me.ParentForm.GetControl("AgreementLabelControl"), LabelControl)

        ' This is the colour used inside the agreement label's markup. It is computed before the
        ' HIGH_CONTRAST block, so that block can change it to white.
        Dim AgreementLabelControlColour As Color = Color.FromArgb(Me.CurrentTheme.DefaultSecondaryFontColour)

        ' High-contrast (white) scheme overrides are applied after the shared colours above so they win. Only this
        ' scheme swaps the accept-agreement image, here to "pupil_tile_120x120pix_white.png".
        If Me.CurrentTheme.CurrentColour = BelroZo.ICoreNorleTraTheme.ColourScheme.HIGH_CONTRAST Then
            AgreementLabelControlColour = Color.White
            Me.ParentForm.GetControl("lblLanguageCaption").ForeColor = Color.Black
            Me.ParentForm.GetControl("lblcountdown").ForeColor = Color.White

            ' The image name uses CurrentColour.ToString() in lower case, the same pattern as the
            ' sign-in tiles, so for HIGH_CONTRAST it loads
            ' "pupil_tile_120x120pix_high_contrast.png". This replaces the theme's
            ' AcceptAgreementImage, which AgreementScreenAlignment later puts on every agreement
            ' tile.
            Me.CurrentTheme.AcceptAgreementImage = Me.CurrentTheme.ExtractImage($"pupil_tile_120x120pix_{Me.CurrentTheme.CurrentColour.ToString().ToLower()}.png")

        End If

        ' Formats R, G and B as two hex digits each and drops alpha: white gives "FFFFFF", and
        ' (18, 83, 138) gives "12538A". The label's text is wrapped in a color tag only when it
        ' has none yet, so after the first call the text keeps the colour it was first given.
        Dim hexcolor As String = String.Format("{0:X2}{1:X2}{2:X2}",
            AgreementLabelControlColour.R, AgreementLabelControlColour.G, AgreementLabelControlColour.B)

        ' If first time, add <color> tags
        If Not CtrlAgreementLabelControl.Text.Contains("<color=#") Then _
            CtrlAgreementLabelControl.Text = String.Format("<color=#{0}>{1}</color>", hexcolor, CtrlAgreementLabelControl.Text)


        ' lblPupils is a late-bound member of the control named grdPupils.
        CObj(Me.ParentForm.GetControl("grdPupils")).lblPupils.ForeColor = Color.FromArgb(Me.CurrentTheme.DefaultFontColour)

        ' The DBS title and feedback label are only styled when the host supplied grdDBS.
        If Me.grdDBS IsNot Nothing Then
            CType(Me.ParentForm.GetControl("DBSInfoTitle"), LabelControl).ForeColor = Color.FromArgb(Me.CurrentTheme.DefaultFontColour)
            CObj(Me.grdDBS).lblFeedback.ForeColor = Color.FromArgb(Me.CurrentTheme.DefaultFontColour)
        End If

        ' The diagnostic, licence, PIN and keyboard-answer text use the secondary font colour.
        Me.ParentForm.GetControl("lblDebugFeedback").ForeColor = Color.FromArgb(Me.CurrentTheme.DefaultSecondaryFontColour)

        Me.ParentForm.GetControl("lbllicienceinfo").ForeColor = Color.FromArgb(Me.CurrentTheme.DefaultSecondaryFontColour)
        Me.ParentForm.GetControl("txtpin").ForeColor = Color.FromArgb(Me.CurrentTheme.DefaultSecondaryFontColour)
        CType(Me.ParentForm.GetControl("lblKeyboardAnswer"), LabelControl).ForeColor = Color.FromArgb(Me.CurrentTheme.DefaultSecondaryFontColour)

        ' Overrides the default colour this method gave lblmessageheader earlier, so it ends with
        ' the secondary colour.
        Me.ParentForm.GetControl("lblmessageheader").ForeColor = Color.FromArgb(Me.CurrentTheme.DefaultSecondaryFontColour)

        'IF THEY ARE NOT SET before we call AssignTileStyles, the code applies it to the tile render objects which are null!
        Me.AssignTileControlStyles()

        ' Both read CurrentTheme through the host, and the asset view is styled last of the three.
        Me.AssignTileStyles()
        Me.AssignAssetTileViewStyle()

    End Sub

    ''' <summary>
    ''' Lines the events tile control up with the main one: same Top, a top padding equal to the Y
    ''' of the main control's first laid-out group, and 50 pixels at the bottom. For example, a
    ''' first group at Y = 120 gives Padding(0, 120, 0, 50). It returns at once when either control
    ''' is Nothing or has no groups, and calls itself again on the main control's thread when
    ''' needed.
    ''' </summary>
    Public Sub MainScreenGroupTileFix(MainTileControl As TileControl, EventsTileControl As TileControl)
        If MainTileControl Is Nothing Then Exit Sub
        If EventsTileControl Is Nothing Then Exit Sub
        If MainTileControl.Groups.Count = 0 Then Exit Sub
        If EventsTileControl.Groups.Count = 0 Then Exit Sub
        If MainTileControl.InvokeRequired Then
            Dim d As New MainScreenGroupTileFixDelgate(AddressOf MainScreenGroupTileFix)
            MainTileControl.Invoke(d, New Object() {MainTileControl, EventsTileControl})
        Else

            'Top
            EventsTileControl.Top = MainTileControl.Top
            'padding
            Try
                ' Any exception while reading the main control's ViewInfo is swallowed, leaving
                ' the events control's padding unchanged.
                If CType(MainTileControl, ITileControl).ViewInfo.Groups.Count > 0 Then
                    EventsTileControl.Padding = New Windows.Forms.Padding(0, CType(MainTileControl, ITileControl).ViewInfo.Groups(0).Bounds.Y, 0, 50)
                End If
            Catch ex As Exception

            End Try
        End If

    End Sub

    ''' <summary>
    ''' Loads the image into an ImageResizer in Fit mode, resizes it to the given size, and returns
    ''' the resizer's Image after disposing the resizer.
    ''' </summary>
    Public Function ResizeImage(ImageToResize As Drawing.Image, PanelSizeToFit As Drawing.Size) As Drawing.Image
        Dim objImageResizer As New ImageResizer
        objImageResizer.Mode = ResizeMode.Fit
        objImageResizer.Load(ImageToResize)
        objImageResizer.Resize(PanelSizeToFit)

        Dim ResizedImage As Drawing.Image = objImageResizer.Image

        objImageResizer.Dispose()
        Return ResizedImage
    End Function

    ''' <summary>
    ''' Gives one grid a flat look with a single back colour and fore colour. UseDefaultLookAndFeel
    ''' is turned off first so the UltraFlat style and these colours are not replaced by the
    ''' application skin. Each GridView gets the same colours on its header, rows, selected,
    ''' focused, footer, empty area and preview, so selection and focus are not shown by colour. The
    ''' header uses the theme font 2 points larger (12 becomes 14); other parts use the theme font,
    ''' while GridFont only goes to the grid control itself. Views of other types are left
    ''' unchanged.
    ''' </summary>
    Public Sub ApplyCustomThemeToGridControl(ByVal grd As DevExpress.XtraGrid.GridControl, ByVal HideGridLines As Boolean, GridFont As Font, GridBackColour As Color, GridForeColor As Color)
        Dim ColourToBeApplied As Color = GridBackColour
        Dim FontColouredBeApplied As Color = GridForeColor

        grd.LookAndFeel.UseDefaultLookAndFeel = False
        grd.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        grd.BackColor = ColourToBeApplied
        grd.Font = GridFont

        For Each view As DevExpress.XtraGrid.Views.Base.BaseView In grd.Views
            If TypeOf view Is DevExpress.XtraGrid.Views.Grid.GridView Then
                CType(view, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.HeaderPanel.BackColor = ColourToBeApplied
                ' The header font keeps only the theme's family and size, not its style.
                CType(view, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.HeaderPanel.Font = New Font(Me.CurrentTheme.DefaultFont.Name, Me.CurrentTheme.DefaultFont.Size + 2)
                CType(view, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.HeaderPanel.ForeColor = FontColouredBeApplied
                CType(view, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.Row.BackColor = ColourToBeApplied
                CType(view, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.Row.Font = Me.CurrentTheme.DefaultFont
                CType(view, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.Row.ForeColor = FontColouredBeApplied
                CType(view, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.SelectedRow.BackColor = ColourToBeApplied
                CType(view, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.SelectedRow.Font = Me.CurrentTheme.DefaultFont
                CType(view, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.SelectedRow.ForeColor = FontColouredBeApplied
                CType(view, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.FooterPanel.BackColor = ColourToBeApplied
                CType(view, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.FooterPanel.Font = Me.CurrentTheme.DefaultFont
                CType(view, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.FooterPanel.ForeColor = FontColouredBeApplied
                CType(view, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.FocusedCell.BackColor = ColourToBeApplied
                CType(view, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.FocusedCell.Font = Me.CurrentTheme.DefaultFont
                CType(view, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.FocusedCell.ForeColor = FontColouredBeApplied
                CType(view, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.FocusedRow.BackColor = ColourToBeApplied
                CType(view, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.FocusedRow.Font = Me.CurrentTheme.DefaultFont
                CType(view, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.FocusedRow.ForeColor = FontColouredBeApplied
                CType(view, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.Empty.BackColor = ColourToBeApplied
                CType(view, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.Empty.Font = Me.CurrentTheme.DefaultFont
                CType(view, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.Empty.ForeColor = FontColouredBeApplied
                CType(view, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.Preview.BackColor = ColourToBeApplied
                CType(view, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.Preview.Font = Me.CurrentTheme.DefaultFont
                CType(view, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.Preview.ForeColor = FontColouredBeApplied

                ' With HideGridLines, the line appearances are painted in the back colour and the
                ' lines plus the row indicator are switched off. When it is False, the existing
                ' line settings are left as they are.
                If HideGridLines Then
                    CType(view, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.HeaderPanel.BorderColor = Color.Transparent
                    CType(view, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.FixedLine.BackColor = ColourToBeApplied
                    CType(view, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.FixedLine.Font = Me.CurrentTheme.DefaultFont
                    CType(view, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.FixedLine.ForeColor = FontColouredBeApplied
                    CType(view, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.HorzLine.BackColor = ColourToBeApplied
                    CType(view, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.HorzLine.Font = Me.CurrentTheme.DefaultFont
                    CType(view, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.HorzLine.ForeColor = FontColouredBeApplied
                    CType(view, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.VertLine.BackColor = ColourToBeApplied
                    CType(view, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.VertLine.Font = Me.CurrentTheme.DefaultFont
                    CType(view, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.VertLine.ForeColor = FontColouredBeApplied

                    CType(view, DevExpress.XtraGrid.Views.Grid.GridView).OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
                    CType(view, DevExpress.XtraGrid.Views.Grid.GridView).OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.False
                    CType(view, DevExpress.XtraGrid.Views.Grid.GridView).OptionsView.ShowIndicator = False
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Function which all Client-Side projects can use to apply the current NorleTra theme to any grid control (as they are basically all the same.)
    ''' </summary>
    ''' <param name="grd">The Grid Control which the theme will be applied to</param>
    Public Sub ApplyThemeToGridControl(ByVal NetworkDetails As GallaLia.NetworkInfo, ByVal grd As DevExpress.XtraGrid.GridControl, ByVal HideGridLines As Boolean)

        ' The background of grd is cut from the panel named
        ' pnlPreviouslyAskedQuestions_UseFullScrBg whichever grid is passed, with grd hidden while
        ' the panel is captured. Only GridView views then get the default font colour on their
        ' rows.
        Me.GenerateControlBackgroundImage(NetworkDetails, Me.ParentForm.GetControl("pnlPreviouslyAskedQuestions_UseFullScrBg"), grd, True)

        Dim FontColouredBeApplied As Color = Color.FromArgb(Me.CurrentTheme.DefaultFontColour)

        For Each view As DevExpress.XtraGrid.Views.Base.BaseView In grd.Views
            If TypeOf view Is DevExpress.XtraGrid.Views.Grid.GridView Then
                CType(view, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.Row.ForeColor = FontColouredBeApplied
            End If
        Next

    End Sub

    ''' <summary>
    ''' Given the parent control and a child control, this function takes the image of the parent control and sets the child control background image to the same as the parent control
    ''' Good for controls which have transparancy (e.g. gridcontrols)
    ''' </summary>
    ''' <param name="ParentControl">The control to get the background image from. Try to use a full screen height control eg pnlManualKeyboard for best effect</param>
    ''' <param name="ChildControl">The control which you want to set the background image for</param>
    ''' <param name="HideControlBeforeTakingImage">When true we hide the childcontrol before taking the image and then show it before we exit</param>
    Public Sub GenerateControlBackgroundImage(ByVal NetworkDetails As GallaLia.NetworkInfo, ParentControl As Windows.Forms.Control, ChildControl As Windows.Forms.Control, HideControlBeforeTakingImage As Boolean)

        'Hide the control so it isn't in the way of the back ground image
        If HideControlBeforeTakingImage Then
            ' The child is hidden so it does not appear in the captured image of its parent.
            ChildControl.Visible = False
        End If

        'Get a picture of parent control and draw it to the bitmap
        Dim ParentControlTakeImage As Bitmap = clsImaging.getForm(ParentControl, False, 0)
        'Create bitmap & graphics components the same size as the childcontrol
        Dim BackGroundImage As Bitmap = New Bitmap(ChildControl.Size.Width, ChildControl.Size.Height)
        ' The new bitmap has the child's size. Drawing the parent's snapshot at the negative of
        ' the child's Location shifts it so the part of the parent behind the child lands at the
        ' bitmap's origin. For a child at (40, 300) sized 600 x 400, the parent is drawn at (-40,
        ' -300), and its pixels from (40, 300) to (640, 700) fill the bitmap. This matches only
        ' when the child's Location is relative to ParentControl.
        Dim BackGroundImageGraphics As Graphics = Graphics.FromImage(BackGroundImage)
        'Now draw into the bitmap at 0,0 the same background image that we have loaded into the panel
        BackGroundImageGraphics.DrawImage(ParentControlTakeImage, New Point(-ChildControl.Location.X, -ChildControl.Location.Y))
        ' The graphics object and the snapshot are released once drawn. The new bitmap is not
        ' disposed because it becomes the child's background image.
        BackGroundImageGraphics.Dispose()
        ParentControlTakeImage.Dispose()
        'Set the background image for the child control
        ChildControl.BackgroundImage = BackGroundImage

        If HideControlBeforeTakingImage Then
            ' When hiding was requested, the child is made visible here even if it was already
            ' hidden before the call.
            ChildControl.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Lays controls out in one of three tiers chosen by the screen's working-area height, not by
    ''' the form size: above 1000, 860 to 1000, and below 860. A working area of 1040 takes the
    ''' first tier, 900 the second and 768 the third. It also colours several labels. It ends by
    ''' rebuilding the keyboard grid's background from pnlManualKeyboard, since the moved controls
    ''' change what lies behind that grid.
    ''' </summary>
    Public Sub ScreenResolutionFixes(ByVal NetworkDetails As GallaLia.NetworkInfo)

        'Fix Text size and scrollbars on large screens. There were a lot of overlapping or mis placed items.

        If CType(ParentForm, Form).Height < 800 Then
            lblMainSelectAnOption.Top = 0
        Else
            ' Puts the label just above TCMainFront's padded content. With Top 152 and a top
            ' padding of 40, it lands at 152 - 40 + 5 = 117. Forms under 800 pixels high place it
            ' at the very top instead.
            lblMainSelectAnOption.Top = Me.ParentForm.GetTileControl("TCMainFront").Top - Me.ParentForm.GetTileControl("TCMainFront").Padding.Top + 5
        End If


        Dim ctrlMultiChoiceQuestion As UserControl = CType(Me.ParentForm.GetControl("CtrlMultiChoiceQuestion1"), UserControl)

        CType(CObj(ctrlMultiChoiceQuestion).lblmultiquestion, LabelControl).Appearance.ForeColor = Color.FromArgb(Me.CurrentTheme.DefaultFontColour)
        CType(CObj(ctrlMultiChoiceQuestion).lblmultiquestion, LabelControl).Font = New Font(Me.CurrentTheme.DefaultFont.Name, 24)

        If Me.grdDBS IsNot Nothing Then
            CType(CObj(Me.grdDBS).lblStaffScanCodeMessage, LabelControl).Appearance.ForeColor = Color.FromArgb(Me.CurrentTheme.DefaultFontColour)
            CType(CObj(Me.grdDBS).lblFeedback, LabelControl).Appearance.ForeColor = Color.FromArgb(Me.CurrentTheme.DefaultFontColour)
            CType(Me.ParentForm.GetControl("DBSInfoTitle"), LabelControl).Appearance.ForeColor = Color.FromArgb(Me.CurrentTheme.DefaultFontColour)
        End If

        CType(Me.ParentForm.GetControl("lblStaffScanCodeMessage"), LabelControl).ForeColor = Color.FromArgb(Me.CurrentTheme.DefaultFontColour)

        ' The grid's MainView must be a GridView or this cast fails.
        CType(CType(Me.ParentForm.GetControl("grdPreviouslyAskedQuestions"), DevExpress.XtraGrid.GridControl).MainView, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.Row.ForeColor = Color.FromArgb(Me.CurrentTheme.DefaultFontColour)


        'Striaght keyboard screen

        CType(Me.ParentForm.GetControl("lblKeyboardQuestion"), LabelControl).ForeColor = Color.FromArgb(Me.CurrentTheme.DefaultFontColour)


        'Deal with the fact we have two iphone handles and more space

        Dim ContractorCompaniesSelfSignInButton As System.Windows.Forms.Control = Me.ParentForm.GetControl("ContractorCompaniesSelfSignInButton")
        Dim ContractorCompaniesSelfSignInLabelControl As System.Windows.Forms.Control = Me.ParentForm.GetControl("ContractorCompaniesSelfSignInLabelControl")
        Dim AssetManagementButton As System.Windows.Forms.Control = Me.ParentForm.GetControl("AssetManagementButton")
        Dim NoPassButton As System.Windows.Forms.Control = Me.ParentForm.GetControl("NoPassButton")
        Dim ScanPictureBox As System.Windows.Forms.Control = Me.ParentForm.GetControl("ScanPictureBox")

        If My.Computer.Screen.WorkingArea.Height > 1000 Then
            CType(Me.ParentForm.GetControl("lblKeyboardQuestion"), LabelControl).Height = 96
            CType(Me.ParentForm.GetControl("lblKeyboardQuestion"), LabelControl).Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
            CType(Me.ParentForm.GetControl("lblKeyboardQuestion"), LabelControl).Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            CType(Me.ParentForm.GetControl("lblKeyboardAnswer"), LabelControl).Top = 145
            ' TvKeyboardControlNew is a late-bound member of the host form.
            CType(CObj(Me.ParentForm).TvKeyboardControlNew, DevExpress.XtraGrid.Views.Tile.TileView).OptionsTiles.Padding = New Padding(10, 10, 10, 10)
            CType(Me.ParentForm.GetControl("lblcountdown"), LabelControl).Top = 125
            Me.ParentForm.GetControl("picCameraView").Top = 210
            ' Centres AgreementLayoutControl in the gap between picCameraView's bottom and
            ' TCCameraControl's top, using the Top of 210 just given to picCameraView. With the
            ' camera view 480 high (bottom 690), TCCameraControl at 900 and a layout control 100
            ' high, the free space is 110 and Top = 900 - 100 - 55 = 745. The / gives a Double,
            ' which VB rounds to an Integer with banker's rounding.
            Me.ParentForm.GetControl("AgreementLayoutControl").Top = Me.ParentForm.GetControl("TCCameraControl").Top - Me.ParentForm.GetControl("AgreementLayoutControl").Height - ((Me.ParentForm.GetControl("TCCameraControl").Top - Me.ParentForm.GetControl("picCameraView").Top - Me.ParentForm.GetControl("picCameraView").Height - Me.ParentForm.GetControl("AgreementLayoutControl").Height) / 2)

            ' Positions are fixed per tier. The self sign-in label and the NoPass button share the
            ' same Y in every tier.
            ContractorCompaniesSelfSignInButton.Location = New Point(0, 900)
            ContractorCompaniesSelfSignInLabelControl.Location = New Point(0, 950)
            AssetManagementButton.Location = New Point(0, 750)
            NoPassButton.Location = New Point(0, 950)
            ' All three tiers keep the scan picture at the same 25:16 shape: 1000 x 640, 850 x 544
            ' and 725 x 464.
            ScanPictureBox.Size = New Size(1000, 640)
            ' 160 + 84 places the picture 244 pixels down in this tier; the other tiers use 160.
            ScanPictureBox.Top = 160 + 84
        ElseIf My.Computer.Screen.WorkingArea.Height >= 860 Then
            CType(Me.ParentForm.GetControl("lblKeyboardQuestion"), LabelControl).Height = 96
            CType(Me.ParentForm.GetControl("lblKeyboardQuestion"), LabelControl).Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
            CType(Me.ParentForm.GetControl("lblKeyboardQuestion"), LabelControl).Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            CType(Me.ParentForm.GetControl("lblKeyboardAnswer"), LabelControl).Top = 125
            CType(CObj(Me.ParentForm).TvKeyboardControlNew, DevExpress.XtraGrid.Views.Tile.TileView).OptionsTiles.Padding = New Padding(10, 10, 10, 10)

            CType(Me.ParentForm.GetControl("lblcountdown"), LabelControl).Top = 125
            Me.ParentForm.GetControl("picCameraView").Top = 210
            Me.ParentForm.GetControl("AgreementLayoutControl").Top = Me.ParentForm.GetControl("TCCameraControl").Top - Me.ParentForm.GetControl("AgreementLayoutControl").Height - ((Me.ParentForm.GetControl("TCCameraControl").Top - Me.ParentForm.GetControl("picCameraView").Top - Me.ParentForm.GetControl("picCameraView").Height - Me.ParentForm.GetControl("AgreementLayoutControl").Height) / 2)
            ContractorCompaniesSelfSignInButton.Location = New Point(0, 720)
            ContractorCompaniesSelfSignInLabelControl.Location = New Point(0, 770)
            AssetManagementButton.Location = New Point(0, 650)
            NoPassButton.Location = New Point(0, 770)
            ScanPictureBox.Size = New Size(850, 544)
            ScanPictureBox.Top = 160
        Else

            'Text/Vertical alignment fix for when we must align text to several lines - Prod issue
            CType(Me.ParentForm.GetControl("lblSignInSignOutText"), LabelControl).Padding = New Padding(0, 30, 0, 20)

            'Reduce gap between label and text box area
            CType(Me.ParentForm.GetControl("lblKeyboardQuestion"), LabelControl).Height = 96
            ' In the smallest tier, the keyboard question and answer labels get fixed heights to
            ' shorten the gap between them.
            CType(Me.ParentForm.GetControl("lblKeyboardAnswer"), LabelControl).Height = 60

            'reduce gap between question and answer buttons
            Dim ctrlMultiChoiceQuestion0 As UserControl = CType(Me.ParentForm.GetControl("CtrlMultiChoiceQuestion1"), UserControl)
            CType(CObj(ctrlMultiChoiceQuestion0).lblmultiquestion, LabelControl).Height = 80

            'User was unable to see agreement label as it was to large and therefore was sitting half off the page.
            'Auto align the agreement label so that the last line isn't hidden by the footer.
            Dim CurrentAgreementLayoutControl As System.Windows.Forms.Control = Me.ParentForm.GetControl("AgreementLayoutControl")
            ' Puts the bottom of the agreement layout 30 pixels below TCCameraControl's top. With
            ' that top at 600 and a height of 150, Top becomes 480 and the bottom 630.
            CurrentAgreementLayoutControl.Top = Me.ParentForm.GetControl("TCCameraControl").Top - CurrentAgreementLayoutControl.Height + 30

            'after changing these values the user should have enough hight for all of the text fields.
            ContractorCompaniesSelfSignInButton.Location = New Point(0, 620)
            ContractorCompaniesSelfSignInLabelControl.Location = New Point(0, 675)
            AssetManagementButton.Location = New Point(0, 580)
            NoPassButton.Location = New Point(0, 675)
            ScanPictureBox.Size = New Size(725, 464)
            ScanPictureBox.Top = 160
        End If

        'Update Manual Keyboard background picture, as may change when resolution changes
        GenerateControlBackgroundImage(NetworkDetails, pnlManualKeyboard, Me.ParentForm.GetControl("grdKeyboardControlNew"), True)

    End Sub


    ''' <summary>
    ''' Overload for callers with no tab page; it passes Nothing for NewTabPage.
    ''' </summary>
    Public Sub ThemeAssignments_ParentFormResized(ByVal NetworkDetails As GallaLia.NetworkInfo, ByVal CurrentSize As System.Drawing.Size)
        Me.ThemeAssignments_ParentFormResized(NetworkDetails, CurrentSize, Nothing)
    End Sub

    ''' <summary>
    ''' Repositions and restyles the host for a new size. It does nothing when ParentForm is unset
    ''' or the size matches the last one stored. The steps run in a fixed order: backgrounds and
    ''' header/footer, TCMainFront and TCEvents sizes, status icons, horizontal centring,
    ''' ScreenResolutionFixes, the previously-asked-questions grid, the maintenance panels, tile
    ''' fonts, ThemeAssignments_BackgroundFixes, and UpdateTheme last. Colours therefore go on after
    ''' layout and background capture.
    ''' </summary>
    Public Sub ThemeAssignments_ParentFormResized(ByVal NetworkDetails As GallaLia.NetworkInfo, ByVal CurrentSize As System.Drawing.Size, ByVal NewTabPage As DevExpress.XtraTab.XtraTabPage)

        If Me.ParentForm Is Nothing Then
            Exit Sub
        End If

        Try

            ' The stored size is read from the form itself, not from CurrentSize, so the early
            ' exit only triggers when callers pass the form's own size. For example, a first call
            ' with 1280 x 1024 against the stored 0 x 0 proceeds, and a second call with the same
            ' size returns at once.
            If OriginalWidth = CurrentSize.Width AndAlso OriginalHeight = CurrentSize.Height Then
                Exit Sub
            End If

            OriginalHeight = CType(Me.ParentForm, XtraForm).Height
            OriginalWidth = CType(Me.ParentForm, XtraForm).Width

            Me.ParentForm.GetControl("TCSignInSignOut").BackgroundImage = Me.CurrentTheme.FullScreenBackground

            ' The size has already been stored, so a host without pnlinfobar gets only the sign-in
            ' background here. Later calls at the same size then return early too.
            If Me.ParentForm.GetControl("pnlinfobar") Is Nothing Then Return

            ' The header sits at the origin with a fixed height of 152; TCMainFront is placed
            ' directly below it further down.
            Me.ParentForm.GetControl("pnlTopLogo").Location = New Point(0, 0)
            Me.ParentForm.GetControl("pnlTopLogo").Height = 152
            CType(Me.ParentForm.GetControl("lblKeyboardAnswer"), LabelControl).Appearance.Image = Me.CurrentTheme.TypeSizeImage
            CType(Me.ParentForm.GetControl("lblKeyboardAnswer"), LabelControl).Appearance.ImageAlign = ContentAlignment.MiddleCenter

            'Multiple lines on tiles can not be vertically centralised without the advanced text renderer

            TryCast(Me.ParentForm.GetControl("TCEvents"), ITileControl).ViewInfo.UseAdvancedTextRendering = True
            ' TryCast yields Nothing for a missing or non-ITileControl control. The member access
            ' then throws into the Catch below.
            TryCast(Me.ParentForm.GetControl("TCMainFront"), ITileControl).ViewInfo.UseAdvancedTextRendering = True

            TryCast(Me.ParentForm.GetControl("TCMaintGeneral"), ITileControl).ViewInfo.UseAdvancedTextRendering = True
            TryCast(Me.ParentForm.GetControl("TCMaintenanceSettings"), ITileControl).ViewInfo.UseAdvancedTextRendering = True

            'Re-draw the footer logo so that it has a good frame around and doesn't trickle into other controls
            Me.ParentForm.GetControl("pnlinfobar").Width = CType(Me.ParentForm, XtraForm).Width
            ' The footer image is resized to the passed width and the info bar's current height,
            ' then drawn from the left.
            CType(Me.ParentForm.GetControl("pnlinfobar"), PanelControl).ContentImage = clsImaging.ResizeImage(Me.CurrentTheme.FullFooterBackground, New Drawing.Size(CurrentSize.Width, Me.ParentForm.GetControl("pnlinfobar").Height), False)
            CType(Me.ParentForm.GetControl("pnlinfobar"), PanelControl).ContentImageAlignment = ContentAlignment.MiddleLeft


            Me.ParentForm.GetTileControl("TCMainFront").Width = CType(Me.ParentForm, XtraForm).Width
            Me.ParentForm.GetTileControl("TCMainFront").Top = CType(Me.ParentForm.GetControl("pnlTopLogo"), DragDropContainerPanel).Height

            ' TCMainFront fills the space between header and footer: a form 1024 high with a
            ' 60-pixel info bar and the 152-pixel header gives 1024 - (60 + 152) = 812. TCEvents
            ' takes the same height.
            Me.ParentForm.GetTileControl("TCMainFront").Height = CType(Me.ParentForm, XtraForm).Height - (CType(Me.ParentForm.GetControl("pnlinfobar"), PanelControl).Size.Height + CType(Me.ParentForm.GetControl("pnlTopLogo"), DragDropContainerPanel).Size.Height)
            Me.ParentForm.GetTileControl("TCMainFront").ItemBorderVisibility = TileItemBorderVisibility.Never
            Me.ParentForm.GetTileControl("TCEvents").Height = Me.ParentForm.GetTileControl("TCMainFront").Height

            ' The four status icons are placed from the right edge in steps of 46 pixels. On a
            ' form 1280 wide, their Left values are 1228, 1182, 1136 and 1090.
            Me.ParentForm.GetControl("picAudio").Left = CType(Me.ParentForm, XtraForm).Width - 52
            Me.ParentForm.GetControl("picPrinter").Left = CType(Me.ParentForm, XtraForm).Width - 98
            Me.ParentForm.GetControl("picsmiley").Left = CType(Me.ParentForm, XtraForm).Width - 144
            Me.ParentForm.GetControl("picLanguages").Left = CType(Me.ParentForm, XtraForm).Width - 190

            Dim picsmiley = TryCast(Me.ParentForm.GetControl("picsmiley"), PictureBox)

            Dim picAudio = TryCast(Me.ParentForm.GetControl("picAudio"), PictureBox)
            picsmiley.Image = CurrentTheme.GreyEyeIcon
            picAudio.Image = CurrentTheme.GreyVolumeIcon

            ' Centres horizontally only, since allowVerticalCentralisation defaults to False.
            Me.CentraliseControl(CType(Me.ParentForm, Control), Me.ParentForm.GetControl("lblKeyboardQuestion"))
            Me.CentraliseControl(CType(Me.ParentForm, Control), Me.ParentForm.GetControl("lblKeyboardAnswer"))
            Me.CentraliseControl(CType(Me.ParentForm, Control), Me.ParentForm.GetControl("AgreementLayoutControl"))
            If Me.grdDBS IsNot Nothing Then
                Me.CentraliseControl(Me.grdDBS, CObj(Me.grdDBS).btnProcess)
            End If
            Me.CentraliseControl(CType(Me.ParentForm, Control), CType(Me.ParentForm.GetControl("lblCountdown"), LabelControl))

            ' ScreenResolutionFixes runs after the centring above, so the Top values it sets,
            ' including a new Top for AgreementLayoutControl, are the ones that remain.
            Me.ScreenResolutionFixes(NetworkDetails)

            If Me.grdDBS IsNot Nothing Then
                ' The process button sits 70 pixels above the bottom of grdDBS.
                CType(CObj(Me.grdDBS).btnProcess, SimpleButton).Top = Me.grdDBS.Height - 70
            End If

            Me.ParentForm.GetControl("DBSInfoPanel").BackgroundImage = Me.CurrentTheme.FullScreenBackground
            Me.ParentForm.GetControl("DBSInfoPanel").BackgroundImageLayout = ImageLayout.Stretch
            Me.ParentForm.GetControl("DBSInfoPanel").BackColor = Color.Transparent


            ' Only the 900 to 1000 working-area range moves the grid, to Top 140.
            If My.Computer.Screen.WorkingArea.Height > 1000 Then


            ElseIf My.Computer.Screen.WorkingArea.Height >= 900 Then
                CType(Me.ParentForm.GetControl("grdPreviouslyAskedQuestions"), DevExpress.XtraGrid.GridControl).Top = 140

            Else

            End If

            ' Styles the focused view of grdPreviouslyAskedQuestions, which must be a GridView. It
            ' gets transparent rows and empty area, the theme family at 17.75 points, no
            ' indicator, find panel or focus/selection highlighting, and row auto-height.
            ' BestFitColumns runs on every resize that gets this far.
            CType(Me.ParentForm.GetControl("grdPreviouslyAskedQuestions"), DevExpress.XtraGrid.GridControl).FormsUseDefaultLookAndFeel = False
            CType(Me.ParentForm.GetControl("grdPreviouslyAskedQuestions"), DevExpress.XtraGrid.GridControl).LookAndFeel.UseDefaultLookAndFeel = False
            CType(Me.ParentForm.GetControl("grdPreviouslyAskedQuestions"), DevExpress.XtraGrid.GridControl).BackColor = Color.Transparent
            CType(Me.ParentForm.GetControl("grdPreviouslyAskedQuestions"), DevExpress.XtraGrid.GridControl).Font = New Font(Me.CurrentTheme.DefaultFont.Name, 17.75)
            CType(CType(Me.ParentForm.GetControl("grdPreviouslyAskedQuestions"), DevExpress.XtraGrid.GridControl).FocusedView, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.Row.BackColor = Color.Transparent
            CType(CType(Me.ParentForm.GetControl("grdPreviouslyAskedQuestions"), DevExpress.XtraGrid.GridControl).FocusedView, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.Row.Font = New Font(Me.CurrentTheme.DefaultFont.Name, 17.75)
            CType(CType(Me.ParentForm.GetControl("grdPreviouslyAskedQuestions"), DevExpress.XtraGrid.GridControl).FocusedView, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.Empty.BackColor = Color.Transparent
            CType(CType(Me.ParentForm.GetControl("grdPreviouslyAskedQuestions"), DevExpress.XtraGrid.GridControl).FocusedView, DevExpress.XtraGrid.Views.Grid.GridView).Appearance.Row.ForeColor = Color.FromArgb(Me.CurrentTheme.DefaultFontColour)
            CType(CType(Me.ParentForm.GetControl("grdPreviouslyAskedQuestions"), DevExpress.XtraGrid.GridControl).FocusedView, DevExpress.XtraGrid.Views.Grid.GridView).OptionsView.ShowIndicator = False
            CType(CType(Me.ParentForm.GetControl("grdPreviouslyAskedQuestions"), DevExpress.XtraGrid.GridControl).FocusedView, DevExpress.XtraGrid.Views.Grid.GridView).OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.RowSelect
            CType(CType(Me.ParentForm.GetControl("grdPreviouslyAskedQuestions"), DevExpress.XtraGrid.GridControl).FocusedView, DevExpress.XtraGrid.Views.Grid.GridView).OptionsFind.AllowFindPanel = False
            CType(CType(Me.ParentForm.GetControl("grdPreviouslyAskedQuestions"), DevExpress.XtraGrid.GridControl).FocusedView, DevExpress.XtraGrid.Views.Grid.GridView).OptionsView.RowAutoHeight = True
            CType(CType(Me.ParentForm.GetControl("grdPreviouslyAskedQuestions"), DevExpress.XtraGrid.GridControl).FocusedView, DevExpress.XtraGrid.Views.Grid.GridView).BestFitColumns(True)
            CType(CType(Me.ParentForm.GetControl("grdPreviouslyAskedQuestions"), DevExpress.XtraGrid.GridControl).FocusedView, DevExpress.XtraGrid.Views.Grid.GridView).OptionsSelection.EnableAppearanceFocusedCell = False 'this needs to be false to hide the thin blue line.
            CType(CType(Me.ParentForm.GetControl("grdPreviouslyAskedQuestions"), DevExpress.XtraGrid.GridControl).FocusedView, DevExpress.XtraGrid.Views.Grid.GridView).OptionsSelection.EnableAppearanceFocusedRow = False
            CType(CType(Me.ParentForm.GetControl("grdPreviouslyAskedQuestions"), DevExpress.XtraGrid.GridControl).FocusedView, DevExpress.XtraGrid.Views.Grid.GridView).OptionsSelection.EnableAppearanceHideSelection = False
            CType(CType(Me.ParentForm.GetControl("grdPreviouslyAskedQuestions"), DevExpress.XtraGrid.GridControl).FocusedView, DevExpress.XtraGrid.Views.Grid.GridView).FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None

            ' pnlpin gets its own theme background, stretched to its size.
            CType(Me.ParentForm.GetControl("pnlpin"), Panel).BackgroundImage = Me.CurrentTheme.PinPanelBackground
            CType(Me.ParentForm.GetControl("pnlpin"), Panel).BackgroundImageLayout = ImageLayout.Stretch

            'Resize the footer logo as it is sent to the MainForm to correct the size for the resolution
            If (Me.CurrentTheme.FooterLogo IsNot Nothing) Then
                ' The footer logo control takes the natural size of the theme's logo image. With
                ' no logo image, its size is left as it was.
                Me.ParentForm.GetControl("piclogo_FooterLogo").Size = Me.CurrentTheme.FooterLogo.Size
            End If

            'Center the footer logo and license info vertically
            Me.CentraliseControlVertically(Me.ParentForm.GetControl("pnlinfobar"), Me.ParentForm.GetControl("piclogo_FooterLogo"))
            ' Top = (bar height - control height) / 2, so a 40-pixel logo in a 60-pixel bar sits
            ' at 10.
            Me.CentraliseControlVertically(Me.ParentForm.GetControl("pnlinfobar"), Me.ParentForm.GetControl("lbllicienceinfo"))

            ' lblPupils is centred across the width of grdPupils, which holds it.
            Me.CentraliseControl(Me.ParentForm.GetControl("grdPupils"), CObj(Me.ParentForm.GetControl("grdPupils")).lblPupils, False)

            Me.CentraliseControl(CType(Me.ParentForm, Control), Me.ParentForm.GetControl("picCameraView"), False)

            Me.CentraliseControl(CType(Me.ParentForm, Control), CObj(Me.ParentForm.GetControl("grdEvents")).btnManuallySignIn, False)

            Me.CentraliseControl(CType(Me.ParentForm, Control), Me.ParentForm.GetControl("grdPreviouslyAskedQuestions"), False)
            Me.CentraliseControl(CType(Me.ParentForm, Control), Me.ParentForm.GetTileControl("TCPreviouslyAnsweredQuestions"), False)

            Me.CentraliseControl(CType(Me.ParentForm, Windows.Forms.Control), Me.ParentForm.GetControl("ctrlUserKeyboard"), False)

            ' The additional maintenance panel stretches from its own Top down to the info bar,
            ' and TCMaintenanceSettings takes the same height. The panel also takes the form width
            ' left beside the settings control. For a 1280 x 1024 form, a panel Top of 152, a
            ' 60-pixel bar and settings 400 wide, the panel becomes 880 x 812.
            Me.ParentForm.GetControl("pnlMaintAdditional").Height = CType(Me.ParentForm, Form).Height - (Me.ParentForm.GetControl("pnlMaintAdditional").Top + Me.ParentForm.GetControl("pnlinfobar").Height)
            Me.ParentForm.GetControl("TCMaintenanceSettings").Height = Me.ParentForm.GetControl("pnlMaintAdditional").Height
            CType(Me.ParentForm.GetControl("pnlMaintAdditional"), Panel).Width = CType(Me.ParentForm, Form).Width - Me.ParentForm.GetControl("TCMaintenanceSettings").Width

            Dim pnlMaintAdditional = CType(Me.ParentForm.GetControl("pnlMaintAdditional"), Panel)

            ' Each of the three tile controls keeps its current item font size and only takes the
            ' theme family.
            Me.ParentForm.GetTileControl("TCAgreement").AppearanceItem.Normal.Font = New Font(Me.CurrentTheme.DefaultFont.Name, Me.ParentForm.GetTileControl("TCAgreement").AppearanceItem.Normal.Font.Size)
            Me.ParentForm.GetTileControl("TCMaintenanceSettings").AppearanceItem.Normal.Font = New Font(Me.CurrentTheme.DefaultFont.Name, Me.ParentForm.GetTileControl("TCMaintenanceSettings").AppearanceItem.Normal.Font.Size)
            Me.ParentForm.GetTileControl("TCMaintGeneral").AppearanceItem.Normal.Font = New Font(Me.CurrentTheme.DefaultFont.Name, Me.ParentForm.GetTileControl("TCMaintGeneral").AppearanceItem.Normal.Font.Size)

            'We need this theme change
            Me.ParentForm.GetTileControl("TCAgreement").AppearanceItem.Normal.ForeColor = Color.FromArgb(Me.CurrentTheme.DefaultFontColour)
            Me.ParentForm.GetTileControl("TCMaintenanceSettings").AppearanceItem.Normal.ForeColor = Color.FromArgb(Me.CurrentTheme.DefaultFontColour)
            Me.ParentForm.GetTileControl("TCMaintGeneral").AppearanceItem.Normal.ForeColor = Color.FromArgb(Me.CurrentTheme.DefaultFontColour)

            ' The background image is captured before UpdateTheme, so the grid's backdrop is cut
            ' from the panel as it stands after the layout changes above.
            Me.ThemeAssignments_BackgroundFixes(NetworkDetails)
            Me.UpdateTheme()

        Catch ex As Exception
            ' Any exception is shown to the user with its full text in a message box instead of
            ' being logged or rethrown, and the remaining steps are skipped.
            XtraMessageBox.Show(ex.ToString)
        End Try


    End Sub

    ''' <summary>
    ''' Given a control to centralise and a parent control, this function will calculate the centre from the parent object and then centralise the given control as a screen child
    ''' </summary>
    ''' <param name="parentControl">The parent control to which we should centralise the child control</param>
    ''' <param name="childControl">The child control we should centralise within the paraent control</param>
    Public Sub CentraliseControl(ByVal parentControl As Control, ByVal childControl As Control, Optional ByVal allowVerticalCentralisation As Boolean = False)
        ' Left = (parent width - child width) / 2, so a 600-wide child in a 1280-wide parent gets
        ' Left 340. An odd difference such as 679 gives 339.5, which VB rounds to 340. The child's
        ' Left is relative to its own container, so it is centred only when that container spans
        ' the same width as parentControl. When called off the child's thread, the method calls
        ' itself again there with the same arguments.
        If childControl.InvokeRequired Then
            Dim d As New CentraliseControlDelegate(AddressOf CentraliseControl)
            childControl.Invoke(d, New Object() {parentControl, childControl, allowVerticalCentralisation})
        Else
            If childControl Is Nothing Then Exit Sub
            childControl.Left = (parentControl.Width - childControl.Width) / 2

            ' Vertical centring is optional and off by default.
            If allowVerticalCentralisation Then
                Me.CentraliseControlVertically(parentControl, childControl)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Given a control to centralise and a parent control, this function will calculate the vertical centre from the parent object and then centralise the given control as a screen child
    ''' </summary>
    ''' <param name="parentControl">The parent control to which we should centralise the child control</param>
    ''' <param name="childControl">The child control we should centralise within the paraent control</param>
    Public Sub CentraliseControlVertically(ByVal parentControl As Control, ByVal childControl As Control)
        ' Top = (parent height - child height) / 2. It runs on the child's thread through Invoke
        ' when needed.
        If childControl.InvokeRequired Then
            Dim d As New CentraliseControlVerticallyDelegate(AddressOf CentraliseControlVertically)
            childControl.Invoke(d, New Object() {parentControl, childControl})
        Else
            If childControl Is Nothing Then Exit Sub
            childControl.Top = (parentControl.Height - childControl.Height) / 2
        End If
    End Sub

    ''' <summary>
    ''' Sizes the events column on the home screen from the number of displayable events and fits
    ''' the main tiles to its right. The width is 0 with no events, 400 for one to four, and 445 for
    ''' more; for example, 3 events give 400 and 6 give 445. NetworkDetails is an Object so it can
    ''' travel through the delegate's argument array; it is only cast back when logging an error.
    ''' The event count and tile controls are read before the thread check, on the calling thread.
    ''' </summary>
    Public Sub EventTileStyling(ByVal NetworkDetails As Object)

        Dim MainTileControl As DevExpress.XtraEditors.TileControl = CType(ParentForm, BelroZo.ICoreFormMethods).GetTileControl("TCMainFront")
        Dim EventsTileControl As DevExpress.XtraEditors.TileControl = CType(ParentForm, BelroZo.ICoreFormMethods).GetTileControl("TCEvents")

        Dim EventCount As Integer = CType(ParentForm, BelroZo.ICoreFormMethods).clsEvents.DisplayableEvents.Count
        Dim WidthofEventTileControl As Integer = 0


        If EventsTileControl.InvokeRequired Then
            Dim d As New EventTileStylingDelegate(AddressOf EventTileStyling)
            EventsTileControl.Invoke(d, New Object() {NetworkDetails})

        Else

            Try

                ' Records the first group's Y only when the main view has been laid out with at
                ' least one group.
                If CType(MainTileControl, ITileControl).ViewInfo IsNot Nothing AndAlso
                    CType(MainTileControl, ITileControl).ViewInfo.Groups.Count > 0 Then
                    Me.MainTileControlGroupTop = CType(MainTileControl, ITileControl).ViewInfo.Groups(0).Bounds.Y
                End If

                'Check if the event bar should be visible
                If EventCount > 0 AndAlso
                    EventCount <= 4 Then
                    ' Zero events leave the width at 0, which collapses the events column and its
                    ' label.
                    WidthofEventTileControl = 400
                End If

                If EventCount > 4 Then
                    WidthofEventTileControl = 445
                End If

                ' The events label is only ever made visible here. With no events, it keeps its
                ' earlier visibility but gets width 0.
                If (EventCount > 0) Then
                    Me.ParentForm.GetControl("lblEventsText").Visible = True
                End If

                Me.ParentForm.GetControl("lblEventsText").Width = WidthofEventTileControl
                Me.ParentForm.GetControl("lblEventsText").Font = New Font(Me.ParentForm.GetControl("lblEventsText").Font.Name, 20)

                ' The prompt label starts where the events column ends and spans the rest of the
                ' form. On a form 1280 wide with a 400-wide column, it gets Left 400 and Width
                ' 880.
                Me.lblMainSelectAnOption.Left = WidthofEventTileControl
                Me.lblMainSelectAnOption.Width = CType(Me.ParentForm, Form).Width - Me.ParentForm.GetControl("lblEventsText").Width
                Me.lblMainSelectAnOption.Font = New Font(Me.lblMainSelectAnOption.Font.Name, 20)
                ' Controls.Find with True searches nested containers too, and FirstOrDefault
                ' returns Nothing when no such label exists.
                Dim lblLanguageCaption = CType(Me.ParentForm, Form).Controls.Find("lblLanguageCaption", True).FirstOrDefault

                'If Language label is hidden (< 1300)
                If CType(ParentForm, Form).Height > 800 AndAlso
                CType(Me.ParentForm, Form).Width >= 1300 Then

                    ' Forms taller than 800 and at least 1300 wide put both labels 5 pixels down
                    ' and pad the language caption by 25. Smaller forms use 0 and 20 and also
                    ' shrink the main tiles to size 180, which the larger branch does not restore.
                    Me.ParentForm.GetControl("lblEventsText").Top = 5
                    Me.ParentForm.GetControl("lblMainSelectAnOption").Top = 5

                    If lblLanguageCaption IsNot Nothing Then
                        lblLanguageCaption.Padding = New Padding(0, 25, 0, 0)
                    End If
                Else
                    If lblLanguageCaption IsNot Nothing Then
                        lblLanguageCaption.Padding = New Padding(0, 20, 0, 0)
                    End If

                    Me.ParentForm.GetControl("lblEventsText").Top = 0
                    Me.ParentForm.GetControl("lblMainSelectAnOption").Top = 0
                    Me.ParentForm.GetTileControl("TCMainFront").ItemSize = 180
                End If

                ' BeginUpdate and EndUpdate bracket the layout changes so both tile controls lay
                ' out once, at EndUpdate.
                MainTileControl.BeginUpdate()
                EventsTileControl.BeginUpdate()

                ' Left padding equal to the column width keeps the main tiles clear of the events
                ' column, with 50 pixels at the bottom.
                MainTileControl.Padding = New Windows.Forms.Padding(WidthofEventTileControl, 0, 0, 50)
                ' Only a single-group events control is reshaped. Up to four items use horizontal
                ' orientation with 2 columns; more use vertical orientation with 4 columns. For
                ' example, 3 events give 2 columns and 6 give 4.
                If EventsTileControl.Groups.Count = 1 Then
                    If EventsTileControl.Groups(0).Items.Count <= 4 Then
                        EventsTileControl.Orientation = System.Windows.Forms.Orientation.Horizontal 'row view
                        EventsTileControl.ColumnCount = 2
                    Else
                        'The events list needs to be a column
                        EventsTileControl.Orientation = System.Windows.Forms.Orientation.Vertical 'column view
                        EventsTileControl.ColumnCount = 4
                    End If
                End If
                EventsTileControl.HorizontalContentAlignment = DevExpress.Utils.HorzAlignment.Center
                EventsTileControl.VerticalContentAlignment = DevExpress.Utils.VertAlignment.Top
                EventsTileControl.Padding = New Windows.Forms.Padding(0, 0, 0, 50)
                EventsTileControl.ItemBackgroundImageScaleMode = TileItemImageScaleMode.Stretch
                EventsTileControl.ItemPadding = New Windows.Forms.Padding(0, 0, 10, 10) 'gives space between the tiles
                EventsTileControl.Width = WidthofEventTileControl

                EventsTileControl.Visible = True

                EventsTileControl.ItemBorderVisibility = TileItemBorderVisibility.Never

                If EventsTileControl.Groups.Count = 1 Then
                    ' A scrollbar appears only when the single group holds more than 8 items.
                    If EventsTileControl.Groups(0).Items.Count > 8 Then
                        CType(EventsTileControl, ITileControl).ScrollMode = TileControlScrollMode.ScrollBar
                    Else
                        CType(EventsTileControl, ITileControl).ScrollMode = TileControlScrollMode.None
                    End If
                End If
                EventsTileControl.EndUpdate()
                MainTileControl.EndUpdate()

            Catch ex As Exception
                ' Errors go to the host's error handler, with NetworkDetails cast back to
                ' GallaLia.NetworkInfo.
                NorletraErrorHandling.ErrorHandler.LogErrorMessage(CType(NetworkDetails, GallaLia.NetworkInfo), CType(ParentForm, Form), ex, 1070, String.Empty)

            End Try

        End If

    End Sub

    ''' <summary>
    ''' Lays out the agreement screen across the full form width and gives the PDF viewer the height
    ''' left over. Each tile in the agreement control's first group gets the theme's accept image
    ''' and font, read through the host's ThemeAssignmentOperator. The PDF height is the form height
    ''' minus the agreement text, the info bar, the agreement tiles and, only when it is visible,
    ''' the facial-recognition label: 1024 - 120 - 60 - 150 = 694, or 654 with a visible 40-pixel
    ''' label. When called off the form's thread, it calls itself again there.
    ''' </summary>
    Public Sub AgreementScreenAlignment(ByVal ShowLabelPanel As Boolean)

        If CType(Me.ParentForm, XtraForm).InvokeRequired Then

            Dim d As New AgreementScreenAlignmentDelegate(AddressOf AgreementScreenAlignment)
            CType(Me.ParentForm, XtraForm).Invoke(d, New Object() {ShowLabelPanel})

        Else

            'Ok this took a while to piece together... The agreement checkbox leaves a white border around the tile control width, this code offsets this.
            Dim ParentFormWidth As Integer = CType(Me.ParentForm, XtraForm).Width
            Dim ParentFormHeight As Integer = CType(Me.ParentForm, XtraForm).Height


            Dim agreementLayoutControl As LabelControl = CType(Me.ParentForm.GetControl("lblagreementtext"), LabelControl)


            Dim PDFAgreement As PdfViewer = CType(Me.ParentForm.GetControl("PDFAgreement"), PdfViewer)
            Dim TCAgreement As TileControl = Me.ParentForm.GetTileControl("TCAgreement")
            Dim lblFacialRecognitionAgreement As LabelControl = CType(Me.ParentForm.GetControl("lblFacialRecognitionAgreement"), LabelControl)

            Dim PanelInfoBar As PanelControl = CType(Me.ParentForm.GetControl("pnlinfobar"), PanelControl)

            Me.ParentForm.GetTileByName(Me.ParentForm.GetTileControl("TCAgreement"), "TIAgree").AppearanceItem.Normal.Font = New Font(Convert.ToString(CObj(Me.ParentForm).ThemeAssignmentOperator.CurrentTheme.DefaultFont.Name), Convert.ToSingle(CObj(Me.ParentForm).ThemeAssignmentOperator.CurrentTheme.DefaultFont.Size))

            ' The agreement tile control must have at least one group. TIAgree, if it is in that
            ' group, has its font set again here.
            For Each item As TileItem In Me.ParentForm.GetTileControl("TCAgreement").Groups(0).Items
                item.BackgroundImage = CObj(Me.ParentForm).ThemeAssignmentOperator.CurrentTheme.AcceptAgreementImage
                item.AppearanceItem.Normal.Font = New Font(Convert.ToString(CObj(Me.ParentForm).ThemeAssignmentOperator.CurrentTheme.DefaultFont.Name), Convert.ToSingle(CObj(Me.ParentForm).ThemeAssignmentOperator.CurrentTheme.DefaultFont.Size))
            Next

            ' The text, PDF viewer and tiles are all made as wide as the form.
            agreementLayoutControl.Width = ParentFormWidth
            PDFAgreement.Width = ParentFormWidth
            TCAgreement.Width = ParentFormWidth

            If lblFacialRecognitionAgreement.Visible Then
                PDFAgreement.Height = ParentFormHeight - agreementLayoutControl.Height - lblFacialRecognitionAgreement.Height - PanelInfoBar.Height - TCAgreement.Height
            Else
                PDFAgreement.Height = ParentFormHeight - agreementLayoutControl.Height - PanelInfoBar.Height - TCAgreement.Height
            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs once the host form has loaded. It sets the language icon, applies
    ''' AssignStyleToSubControls to the whole form, and gives TCMaintGeneral the stretched
    ''' full-screen background.
    ''' </summary>
    Public Sub ThemeAssignments_ParentFormLoaded()

        CObj(Me.ParentForm).picLanguages.Image = Me.CurrentTheme.GreyLanguageIcon


        Me.AssignStyleToSubControls(CType(Me.ParentForm, Control))

        CType(Me.ParentForm.GetTileControl("TCMaintGeneral"), Control).BackgroundImageLayout = ImageLayout.Stretch
        Me.ParentForm.GetTileControl("TCMaintGeneral").BackgroundImage = Me.CurrentTheme.FullScreenBackground

    End Sub

    ''' <summary>
    ''' Rebuilds grdPreviouslyAskedQuestions' background from the matching area of
    ''' pnlPreviouslyAskedQuestions_UseFullScrBg, hiding the grid during the capture. The resize
    ''' handler calls this just before UpdateTheme.
    ''' </summary>
    Public Sub ThemeAssignments_BackgroundFixes(ByVal NetworkDetails As GallaLia.NetworkInfo)

        'Update PreviouslAskedQuestion Background - should work on all resolutions
        Me.GenerateControlBackgroundImage(NetworkDetails, Me.ParentForm.GetControl("pnlPreviouslyAskedQuestions_UseFullScrBg"), Me.ParentForm.GetControl("grdPreviouslyAskedQuestions"), True)

    End Sub

End Class
