Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies
Imports BelroZo
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid

''' <summary>
''' Stands in for the kiosk's main form (not in the repository): a BaseForm holding the controls
''' that ThemeAssignments looks up by name, and the members it reads by late binding.
''' </summary>
Public Class KioskForm
    Inherits BaseForm

    ''' <summary>
    ''' The theme tests take this ThemeAssignments instance from the form and give it the form as
    ''' ParentForm.
    ''' </summary>
    Public ReadOnly Property ThemeAssignmentOperator As New ThemeAssignments
    ''' <summary>
    ''' picLanguages is a public field as well as a named child, so the test can read its Image
    ''' directly.
    ''' </summary>
    Public ReadOnly picLanguages As New PictureBox With {.Name = "picLanguages", .Visible = False}

    Public Sub New()
        ClientSize = New Size(1024, 600)
        ' Each lookup target is added hidden, so it can be found by name while only the tile
        ' controls and the two labels added at the end are visible.
        Dim AddHidden = Sub(c As Control)
                         c.Visible = False
                         Controls.Add(c)
                     End Sub

        ' The high-contrast test checks the colours of lblcountdown and lblLanguageCaption among
        ' these labels.
        For Each ControlName In {"lblEventsText", "lblSignInSignOutText", "lblcamerainstruction", "lblcountdown", "lblmessageheader",
                          "lbltimedmessage", "lblStaticMessage", "lblagreementtext", "lblPreviouslyAskedQuestions",
                          "lbllicienceinfo", "lblLanguageCaption"}
            AddHidden(New Label With {.Name = ControlName})
        Next
        For Each ControlName In {"UserHealthCheckLabelControl", "lblKeyboardAnswer"}
            AddHidden(New LabelControl With {.Name = ControlName})
        Next
        For Each ControlName In {"PassportDashboardUserControl1", "CovidPassUserControl", "VisitorAcceptDeclineUserControl"}
            AddHidden(New UserControl With {.Name = ControlName})
        Next
        For Each ControlName In {"TCCameraControl", "UserHealthTileControl", "VisitorAcceptDeclineTileControl", "tcLanguageSelection", "TCMaintGeneral"}
            AddHidden(New BaseCustomTileControl With {.Name = ControlName})
        Next
        AddHidden(New Panel With {.Name = "pnlManualKeyboard"})
        AddHidden(New Panel With {.Name = "UserHealthCheckPanel"})
        AddHidden(New TextBox With {.Name = "txtpin"})
        AddHidden(New LabelControl With {.Name = "AgreementLabelControl", .Text = "I agree"})
        AddHidden(New ToggleSwitch With {.Name = "AgreementToggleSwitch"})
        ' MultiChoiceQuestion and PupilGrid expose the public inner fields
        ' grdMultiChoiceQuestionControl and lblPupils, which can be reached by late binding.
        AddHidden(New MultiChoiceQuestion With {.Name = "ctrlMultiChoiceQuestion1"})
        AddHidden(New PupilGrid With {.Name = "grdPupils"})
        AddHidden(New BaseTileGridControl With {.Name = "AssetManagementGridControl"})
        Controls.Add(picLanguages)

        Dim SignInSignOut As New BaseCustomTileControl With {.Name = "TCSignInSignOut", .Dock = DockStyle.Right, .Width = 300}
        ' ConfigureSingleGroup leaves the single group that Groups(0) refers to before the tiles
        ' are added.
        SignInSignOut.ConfigureSingleGroup()
        SignInSignOut.Groups(0).Items.Add(Tile("TISignIn", "Sign in"))
        SignInSignOut.Groups(0).Items.Add(Tile("TISignOut", "Sign out"))

        Dim MainFront As New BaseCustomTileControl With {.Name = "TCMainFront", .Dock = DockStyle.Fill, .ItemSize = 150}
        MainFront.ConfigureSingleGroup()
        For Each Caption In {"Visitors", "Staff", "Pupils", "Contractors"}
            MainFront.Groups(0).Items.Add(Tile("TI" & Caption, Caption))
        Next

        ' MainFront goes in before the Right, Top and Bottom controls, because WinForms docks in
        ' reverse order of the collection, so Fill takes only the space they leave.
        Controls.Add(MainFront)
        Controls.Add(SignInSignOut)
        Controls.Add(New Label With {.Name = "lblMainSelectAnOption", .Text = "Please select an option", .Dock = DockStyle.Top, .Height = 40})
        Controls.Add(New Label With {.Name = "lblDebugFeedback", .Dock = DockStyle.Bottom})
    End Sub

    ''' <summary>
    ''' Name identifies the item for GetTileByName, and the single element's Text is the caption
    ''' used by GetTileByCaption.
    ''' </summary>
    Private Shared Function Tile(Name As String, Caption As String) As TileItem
        Dim Item As New TileItem With {.Name = Name}
        Item.Elements.Add(New TileItemElement With {.Text = Caption})
        Return Item
    End Function

    Public Class MultiChoiceQuestion
        Inherits UserControl
        Public ReadOnly grdMultiChoiceQuestionControl As New GridControl
    End Class

    Public Class PupilGrid
        Inherits GridControl
        Public ReadOnly lblPupils As New Label
    End Class

End Class

''' <summary>
''' The kiosk's main form as the ICoreFormMethods service locator that SetForm takes; every
''' member answers Nothing.
''' </summary>
Public Class KioskFormMethods
    Inherits RealProxy

    Private Sub New()
        ' The proxy is built over the ICoreFormMethods interface, so its transparent proxy can be
        ' cast to that interface.
        MyBase.New(GetType(ICoreFormMethods))
    End Sub

    Public Shared Function Create() As ICoreFormMethods
        ' Every call made through the transparent proxy is routed to Invoke.
        Return CType(New KioskFormMethods().GetTransparentProxy(), ICoreFormMethods)
    End Function

    Public Overrides Function Invoke(msg As IMessage) As IMessage
        ' The call message is passed back so the reply matches its call; the zero is the count of
        ' out arguments.
        Return New ReturnMessage(Nothing, Nothing, 0, Nothing, CType(msg, IMethodCallMessage))
    End Function
End Class
