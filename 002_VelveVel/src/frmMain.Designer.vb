<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain

    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer = Nothing

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.objNavBar = New DevExpress.XtraBars.Navigation.AccordionControl()
        Me.ACEGSettings = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.ACECentralSettings = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.ACEGInformation = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.ACEService = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.ACEAbout = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.objTabControl = New DevExpress.XtraTab.XtraTabControl()
        Me.xtpCentralSettings = New DevExpress.XtraTab.XtraTabPage()
        Me.CtrlCentralSettings1 = New VelveVel.ctrlCentralSettings()
        Me.xtpBlank = New DevExpress.XtraTab.XtraTabPage()
        Me.thinkingButton = New DevExpress.XtraEditors.SimpleButton()
        Me.xtpAbout = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.lblSecurityToken = New DevExpress.XtraEditors.LabelControl()
        Me.lblConnectionPassword = New DevExpress.XtraEditors.LabelControl()
        Me.lblConnectionUsername = New DevExpress.XtraEditors.LabelControl()
        Me.lblConnectionURL = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.xtpService = New DevExpress.XtraTab.XtraTabPage()
        Me.ctrlServiceMonitor = New VelveVel.ctrlServiceMonitor()
        CType(Me.objNavBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.objTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.objTabControl.SuspendLayout()
        Me.xtpCentralSettings.SuspendLayout()
        Me.xtpBlank.SuspendLayout()
        Me.xtpAbout.SuspendLayout()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtpService.SuspendLayout()
        Me.SuspendLayout()
        '
        'objNavBar
        '
        Me.objNavBar.Appearance.AccordionControl.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!)
        Me.objNavBar.Appearance.AccordionControl.Options.UseFont = True
        Me.objNavBar.Appearance.Group.Disabled.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!)
        Me.objNavBar.Appearance.Group.Disabled.Options.UseFont = True
        Me.objNavBar.Appearance.Group.Hovered.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!)
        Me.objNavBar.Appearance.Group.Hovered.Options.UseFont = True
        Me.objNavBar.Appearance.Group.Normal.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!)
        Me.objNavBar.Appearance.Group.Normal.Options.UseFont = True
        Me.objNavBar.Appearance.Group.Pressed.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!)
        Me.objNavBar.Appearance.Group.Pressed.Options.UseFont = True
        Me.objNavBar.Appearance.Item.Disabled.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!)
        Me.objNavBar.Appearance.Item.Disabled.Options.UseFont = True
        Me.objNavBar.Appearance.Item.Hovered.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!)
        Me.objNavBar.Appearance.Item.Hovered.Options.UseFont = True
        Me.objNavBar.Appearance.Item.Normal.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!)
        Me.objNavBar.Appearance.Item.Normal.Options.UseFont = True
        Me.objNavBar.Appearance.Item.Pressed.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!)
        Me.objNavBar.Appearance.Item.Pressed.Options.UseFont = True
        Me.objNavBar.Appearance.ItemWithContainer.Disabled.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!)
        Me.objNavBar.Appearance.ItemWithContainer.Disabled.Options.UseFont = True
        Me.objNavBar.Appearance.ItemWithContainer.Hovered.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!)
        Me.objNavBar.Appearance.ItemWithContainer.Hovered.Options.UseFont = True
        Me.objNavBar.Appearance.ItemWithContainer.Normal.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!)
        Me.objNavBar.Appearance.ItemWithContainer.Normal.Options.UseFont = True
        Me.objNavBar.Appearance.ItemWithContainer.Pressed.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!)
        Me.objNavBar.Appearance.ItemWithContainer.Pressed.Options.UseFont = True
        Me.objNavBar.Cursor = System.Windows.Forms.Cursors.Default
        Me.objNavBar.Dock = System.Windows.Forms.DockStyle.Left
        Me.objNavBar.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.ACEGSettings, Me.ACEGInformation})
        Me.objNavBar.Location = New System.Drawing.Point(0, 0)
        Me.objNavBar.Name = "objNavBar"
        Me.objNavBar.ScrollBarMode = DevExpress.XtraBars.Navigation.ScrollBarMode.Touch
        Me.objNavBar.Size = New System.Drawing.Size(266, 681)
        Me.objNavBar.TabIndex = 0
        Me.objNavBar.Text = "AccordionControl1"
        '
        'ACEGSettings
        '
        Me.ACEGSettings.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.ACECentralSettings})
        Me.ACEGSettings.Expanded = True
        Me.ACEGSettings.ImageOptions.Image = CType(resources.GetObject("ACEGSettings.ImageOptions.Image"), System.Drawing.Image)
        Me.ACEGSettings.Name = "ACEGSettings"
        Me.ACEGSettings.Text = "Settings"
        '
        'ACECentralSettings
        '
        Me.ACECentralSettings.Name = "ACECentralSettings"
        Me.ACECentralSettings.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.ACECentralSettings.Text = "Central Settings"
        '
        'ACEGInformation
        '
        Me.ACEGInformation.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.ACEService, Me.ACEAbout})
        Me.ACEGInformation.Expanded = True
        Me.ACEGInformation.ImageOptions.Image = CType(resources.GetObject("ACEGInformation.ImageOptions.Image"), System.Drawing.Image)
        Me.ACEGInformation.Name = "ACEGInformation"
        Me.ACEGInformation.Text = "Information"
        '
        'ACEService
        '
        Me.ACEService.Name = "ACEService"
        Me.ACEService.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.ACEService.Text = "Service Status"
        '
        'ACEAbout
        '
        Me.ACEAbout.Name = "ACEAbout"
        Me.ACEAbout.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.ACEAbout.Text = "About"
        '
        'objTabControl
        '
        Me.objTabControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.objTabControl.Location = New System.Drawing.Point(266, 0)
        Me.objTabControl.Name = "objTabControl"
        Me.objTabControl.SelectedTabPage = Me.xtpCentralSettings
        Me.objTabControl.Size = New System.Drawing.Size(1024, 689)
        Me.objTabControl.TabIndex = 1
        Me.objTabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xtpBlank, Me.xtpCentralSettings, Me.xtpAbout, Me.xtpService})
        '
        'xtpCentralSettings
        '
        Me.xtpCentralSettings.Controls.Add(Me.CtrlCentralSettings1)
        Me.xtpCentralSettings.Name = "xtpCentralSettings"
        Me.xtpCentralSettings.Size = New System.Drawing.Size(1018, 661)
        Me.xtpCentralSettings.Text = "Central Settings"
        '
        'CtrlCentralSettings1
        '
        Me.CtrlCentralSettings1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CtrlCentralSettings1.HasLoaded = False
        Me.CtrlCentralSettings1.Location = New System.Drawing.Point(0, 0)
        Me.CtrlCentralSettings1.Name = "CtrlCentralSettings1"
        Me.CtrlCentralSettings1.SatelliteInfo = Nothing
        Me.CtrlCentralSettings1.Size = New System.Drawing.Size(1018, 661)
        Me.CtrlCentralSettings1.TabIndex = 0
        '
        'xtpBlank
        '
        Me.xtpBlank.Controls.Add(Me.thinkingButton)
        Me.xtpBlank.Name = "xtpBlank"
        Me.xtpBlank.Size = New System.Drawing.Size(1118, 641)
        Me.xtpBlank.Text = "Blank Page"
        '
        'thinkingButton
        '
        Me.thinkingButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.thinkingButton.Appearance.Font = New System.Drawing.Font("Tahoma", 20.0!)
        Me.thinkingButton.Appearance.Options.UseFont = True
        Me.thinkingButton.Location = New System.Drawing.Point(485, 250)
        Me.thinkingButton.Name = "thinkingButton"
        Me.thinkingButton.Size = New System.Drawing.Size(42, 33)
        Me.thinkingButton.TabIndex = 1
        Me.thinkingButton.Text = "🤔"
        '
        'xtpAbout
        '
        Me.xtpAbout.Controls.Add(Me.LayoutControl1)
        Me.xtpAbout.Name = "xtpAbout"
        Me.xtpAbout.Size = New System.Drawing.Size(1118, 641)
        Me.xtpAbout.Text = "About"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Appearance.Control.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControl1.Appearance.Control.Options.UseFont = True
        Me.LayoutControl1.Appearance.ControlDisabled.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!)
        Me.LayoutControl1.Appearance.ControlDisabled.Options.UseFont = True
        Me.LayoutControl1.Appearance.ControlDropDown.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!)
        Me.LayoutControl1.Appearance.ControlDropDown.Options.UseFont = True
        Me.LayoutControl1.Appearance.ControlDropDownHeader.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!)
        Me.LayoutControl1.Appearance.ControlDropDownHeader.Options.UseFont = True
        Me.LayoutControl1.Appearance.ControlFocused.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!)
        Me.LayoutControl1.Appearance.ControlFocused.Options.UseFont = True
        Me.LayoutControl1.Appearance.ControlReadOnly.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!)
        Me.LayoutControl1.Appearance.ControlReadOnly.Options.UseFont = True
        Me.LayoutControl1.Controls.Add(Me.lblSecurityToken)
        Me.LayoutControl1.Controls.Add(Me.lblConnectionPassword)
        Me.LayoutControl1.Controls.Add(Me.lblConnectionUsername)
        Me.LayoutControl1.Controls.Add(Me.lblConnectionURL)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(1467, 482, 450, 400)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1118, 641)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'lblSecurityToken
        '
        Me.lblSecurityToken.Location = New System.Drawing.Point(222, 90)
        Me.lblSecurityToken.Name = "lblSecurityToken"
        Me.lblSecurityToken.Size = New System.Drawing.Size(128, 22)
        Me.lblSecurityToken.StyleController = Me.LayoutControl1
        Me.lblSecurityToken.TabIndex = 7
        Me.lblSecurityToken.Text = "LabelControl1"
        '
        'lblConnectionPassword
        '
        Me.lblConnectionPassword.Location = New System.Drawing.Point(222, 64)
        Me.lblConnectionPassword.Name = "lblConnectionPassword"
        Me.lblConnectionPassword.Size = New System.Drawing.Size(128, 22)
        Me.lblConnectionPassword.StyleController = Me.LayoutControl1
        Me.lblConnectionPassword.TabIndex = 6
        Me.lblConnectionPassword.Text = "LabelControl1"
        '
        'lblConnectionUsername
        '
        Me.lblConnectionUsername.Location = New System.Drawing.Point(222, 38)
        Me.lblConnectionUsername.Name = "lblConnectionUsername"
        Me.lblConnectionUsername.Size = New System.Drawing.Size(128, 22)
        Me.lblConnectionUsername.StyleController = Me.LayoutControl1
        Me.lblConnectionUsername.TabIndex = 5
        Me.lblConnectionUsername.Text = "LabelControl1"
        '
        'lblConnectionURL
        '
        Me.lblConnectionURL.Location = New System.Drawing.Point(222, 12)
        Me.lblConnectionURL.Name = "lblConnectionURL"
        Me.lblConnectionURL.Size = New System.Drawing.Size(128, 22)
        Me.lblConnectionURL.StyleController = Me.LayoutControl1
        Me.lblConnectionURL.TabIndex = 4
        Me.lblConnectionURL.Text = "LabelControl1"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.EmptySpaceItem1, Me.LayoutControlItem4})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1118, 641)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem1.Control = Me.lblConnectionURL
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1098, 26)
        Me.LayoutControlItem1.Text = "Connection URL:"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(207, 22)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.AppearanceItemCaption.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItem2.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem2.Control = Me.lblConnectionUsername
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(1098, 26)
        Me.LayoutControlItem2.Text = "Connection Username:"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(207, 22)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem3.Control = Me.lblConnectionPassword
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 52)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(1098, 26)
        Me.LayoutControlItem3.Text = "Connection Password:"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(207, 22)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 104)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(1098, 517)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem4.Control = Me.lblSecurityToken
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 78)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(1098, 26)
        Me.LayoutControlItem4.Text = "Security Token:"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(207, 22)
        '
        'xtpService
        '
        Me.xtpService.Controls.Add(Me.ctrlServiceMonitor)
        Me.xtpService.Name = "xtpService"
        Me.xtpService.Size = New System.Drawing.Size(1118, 641)
        Me.xtpService.Text = "Service"
        '
        'ctrlServiceMonitor
        '
        Me.ctrlServiceMonitor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ctrlServiceMonitor.Location = New System.Drawing.Point(0, 0)
        Me.ctrlServiceMonitor.Name = "ctrlServiceMonitor"
        Me.ctrlServiceMonitor.Size = New System.Drawing.Size(1118, 641)
        Me.ctrlServiceMonitor.TabIndex = 0
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1284, 681)
        Me.Controls.Add(Me.objTabControl)
        Me.Controls.Add(Me.objNavBar)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1300, 39)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NorleTra Central Client Settings"
        CType(Me.objNavBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.objTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.objTabControl.ResumeLayout(False)
        Me.xtpCentralSettings.ResumeLayout(False)
        Me.xtpBlank.ResumeLayout(False)
        Me.xtpAbout.ResumeLayout(False)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtpService.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents objNavBar As DevExpress.XtraBars.Navigation.AccordionControl
    Friend WithEvents ACEGSettings As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents objTabControl As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xtpBlank As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents xtpCentralSettings As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ACECentralSettings As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents CtrlCentralSettings1 As VelveVel.ctrlCentralSettings
    Friend WithEvents ACEGInformation As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents ACEAbout As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents xtpAbout As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents lblConnectionURL As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents lblConnectionUsername As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblConnectionPassword As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblSecurityToken As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents thinkingButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xtpService As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ACEService As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents ctrlServiceMonitor As ctrlServiceMonitor
End Class
