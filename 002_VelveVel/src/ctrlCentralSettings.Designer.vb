<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrlCentralSettings
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctrlCentralSettings))
        Dim TrackBarLabel1 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel2 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel3 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel4 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel5 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel6 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel7 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel8 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel9 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel10 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel11 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel12 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel13 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel14 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel15 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.swVerboseLogging = New DevExpress.XtraEditors.ToggleSwitch()
        Me.swPersistStaffFlag = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.confirmButton = New DevExpress.XtraEditors.SimpleButton()
        Me.swSyncBasicDetailsOnly = New DevExpress.XtraEditors.ToggleSwitch()
        Me.swSyncImages = New DevExpress.XtraEditors.ToggleSwitch()
        Me.txtNorleTraCentralPassword = New DevExpress.XtraEditors.TextEdit()
        Me.txtNorleTraCentralUsername = New DevExpress.XtraEditors.TextEdit()
        Me.txtNorleTraCentralURL = New DevExpress.XtraEditors.TextEdit()
        Me.tbSyncPersonnelInterval = New DevExpress.XtraEditors.TrackBarControl()
        Me.txtHomeSiteName = New DevExpress.XtraEditors.TextEdit()
        Me.swSyncDocuments = New DevExpress.XtraEditors.ToggleSwitch()
        Me.swSyncCustomFields = New DevExpress.XtraEditors.ToggleSwitch()
        Me.swSyncDBSChecks = New DevExpress.XtraEditors.ToggleSwitch()
        Me.swSyncNonStaff = New DevExpress.XtraEditors.ToggleSwitch()
        Me.swSyncStaff = New DevExpress.XtraEditors.ToggleSwitch()
        Me.testConnectionButton = New DevExpress.XtraEditors.SimpleButton()
        Me.installButton = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem8 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleSeparator1 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.SimpleSeparator2 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleSeparator3 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem9 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem12 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem11 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem16 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem20 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem15 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.swPersistStaffFlagPush = New DevExpress.XtraEditors.ToggleSwitch()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.swVerboseLogging.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.swPersistStaffFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.swSyncBasicDetailsOnly.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.swSyncImages.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNorleTraCentralPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNorleTraCentralUsername.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNorleTraCentralURL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbSyncPersonnelInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbSyncPersonnelInterval.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHomeSiteName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.swSyncDocuments.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.swSyncCustomFields.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.swSyncDBSChecks.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.swSyncNonStaff.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.swSyncStaff.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.swPersistStaffFlagPush.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.LabelControl2)
        Me.LayoutControl1.Controls.Add(Me.swVerboseLogging)
        Me.LayoutControl1.Controls.Add(Me.swPersistStaffFlag)
        Me.LayoutControl1.Controls.Add(Me.LabelControl1)
        Me.LayoutControl1.Controls.Add(Me.confirmButton)
        Me.LayoutControl1.Controls.Add(Me.swSyncBasicDetailsOnly)
        Me.LayoutControl1.Controls.Add(Me.swSyncImages)
        Me.LayoutControl1.Controls.Add(Me.txtNorleTraCentralPassword)
        Me.LayoutControl1.Controls.Add(Me.txtNorleTraCentralUsername)
        Me.LayoutControl1.Controls.Add(Me.txtNorleTraCentralURL)
        Me.LayoutControl1.Controls.Add(Me.tbSyncPersonnelInterval)
        Me.LayoutControl1.Controls.Add(Me.txtHomeSiteName)
        Me.LayoutControl1.Controls.Add(Me.swSyncDocuments)
        Me.LayoutControl1.Controls.Add(Me.swSyncCustomFields)
        Me.LayoutControl1.Controls.Add(Me.swSyncDBSChecks)
        Me.LayoutControl1.Controls.Add(Me.swSyncNonStaff)
        Me.LayoutControl1.Controls.Add(Me.swSyncStaff)
        Me.LayoutControl1.Controls.Add(Me.testConnectionButton)
        Me.LayoutControl1.Controls.Add(Me.installButton)
        Me.LayoutControl1.Controls.Add(Me.swPersistStaffFlagPush)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(697, 293, 733, 561)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1583, 887)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl2.AutoEllipsis = True
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Location = New System.Drawing.Point(1060, 78)
        Me.LabelControl2.MinimumSize = New System.Drawing.Size(0, 90)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(511, 90)
        Me.LabelControl2.StyleController = Me.LayoutControl1
        Me.LabelControl2.TabIndex = 21
        '
        'swVerboseLogging
        '
        Me.swVerboseLogging.Location = New System.Drawing.Point(1074, 394)
        Me.swVerboseLogging.Name = "swVerboseLogging"
        Me.swVerboseLogging.Properties.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!)
        Me.swVerboseLogging.Properties.Appearance.Options.UseFont = True
        Me.swVerboseLogging.Properties.OffText = "No"
        Me.swVerboseLogging.Properties.OnText = "Yes"
        Me.swVerboseLogging.Size = New System.Drawing.Size(497, 40)
        Me.swVerboseLogging.StyleController = Me.LayoutControl1
        Me.swVerboseLogging.TabIndex = 9
        Me.swVerboseLogging.TabStop = False
        '
        'swPersistStaffFlag
        '
        Me.swPersistStaffFlag.Location = New System.Drawing.Point(292, 350)
        Me.swPersistStaffFlag.Name = "swPersistStaffFlag"
        Me.swPersistStaffFlag.Properties.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!)
        Me.swPersistStaffFlag.Properties.Appearance.Options.UseFont = True
        Me.swPersistStaffFlag.Properties.OffText = "No"
        Me.swPersistStaffFlag.Properties.OnText = "Yes"
        Me.swPersistStaffFlag.Size = New System.Drawing.Size(498, 40)
        Me.swPersistStaffFlag.StyleController = Me.LayoutControl1
        Me.swPersistStaffFlag.TabIndex = 8
        Me.swPersistStaffFlag.TabStop = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!)
        Me.LabelControl1.Appearance.Image = CType(resources.GetObject("LabelControl1.Appearance.Image"), System.Drawing.Image)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseImage = True
        Me.LabelControl1.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.RightCenter
        Me.LabelControl1.IndentBetweenImageAndText = 20
        Me.LabelControl1.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl1.MinimumSize = New System.Drawing.Size(0, 36)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(327, 36)
        Me.LabelControl1.StyleController = Me.LayoutControl1
        Me.LabelControl1.TabIndex = 17
        Me.LabelControl1.Text = "Checking licence info..."
        Me.LabelControl1.ToolTip = "Local NorleTra Central client licence status"
        '
        'confirmButton
        '
        Me.confirmButton.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!)
        Me.confirmButton.Appearance.Options.UseFont = True
        Me.confirmButton.Appearance.Options.UseTextOptions = True
        Me.confirmButton.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.confirmButton.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.confirmButton.AutoWidthInLayoutControl = True
        Me.confirmButton.ImageOptions.Image = CType(resources.GetObject("confirmButton.ImageOptions.Image"), System.Drawing.Image)
        Me.confirmButton.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.RightCenter
        Me.confirmButton.Location = New System.Drawing.Point(570, 702)
        Me.confirmButton.MaximumSize = New System.Drawing.Size(130, 0)
        Me.confirmButton.MinimumSize = New System.Drawing.Size(130, 65)
        Me.confirmButton.Name = "confirmButton"
        Me.confirmButton.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.confirmButton.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.confirmButton.Size = New System.Drawing.Size(130, 65)
        Me.confirmButton.StyleController = Me.LayoutControl1
        Me.confirmButton.TabIndex = 16
        Me.confirmButton.Text = "Save Settings"
        Me.confirmButton.ToolTip = "Save the current configuration"
        '
        'swSyncBasicDetailsOnly
        '
        Me.swSyncBasicDetailsOnly.EditValue = True
        Me.swSyncBasicDetailsOnly.Location = New System.Drawing.Point(292, 306)
        Me.swSyncBasicDetailsOnly.Name = "swSyncBasicDetailsOnly"
        Me.swSyncBasicDetailsOnly.Properties.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!)
        Me.swSyncBasicDetailsOnly.Properties.Appearance.Options.UseFont = True
        Me.swSyncBasicDetailsOnly.Properties.OffText = "No"
        Me.swSyncBasicDetailsOnly.Properties.OnText = "Yes"
        Me.swSyncBasicDetailsOnly.Size = New System.Drawing.Size(498, 40)
        Me.swSyncBasicDetailsOnly.StyleController = Me.LayoutControl1
        Me.swSyncBasicDetailsOnly.TabIndex = 7
        Me.swSyncBasicDetailsOnly.TabStop = False
        '
        'swSyncImages
        '
        Me.swSyncImages.Location = New System.Drawing.Point(1074, 262)
        Me.swSyncImages.Name = "swSyncImages"
        Me.swSyncImages.Properties.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!)
        Me.swSyncImages.Properties.Appearance.Options.UseFont = True
        Me.swSyncImages.Properties.OffText = "No"
        Me.swSyncImages.Properties.OnText = "Yes"
        Me.swSyncImages.Size = New System.Drawing.Size(497, 40)
        Me.swSyncImages.StyleController = Me.LayoutControl1
        Me.swSyncImages.TabIndex = 11
        Me.swSyncImages.TabStop = False
        '
        'txtNorleTraCentralPassword
        '
        Me.txtNorleTraCentralPassword.Location = New System.Drawing.Point(226, 154)
        Me.txtNorleTraCentralPassword.Name = "txtNorleTraCentralPassword"
        Me.txtNorleTraCentralPassword.Properties.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNorleTraCentralPassword.Properties.Appearance.Options.UseFont = True
        Me.txtNorleTraCentralPassword.Properties.UseSystemPasswordChar = True
        Me.txtNorleTraCentralPassword.Size = New System.Drawing.Size(674, 34)
        Me.txtNorleTraCentralPassword.StyleController = Me.LayoutControl1
        Me.txtNorleTraCentralPassword.TabIndex = 3
        '
        'txtNorleTraCentralUsername
        '
        Me.txtNorleTraCentralUsername.Location = New System.Drawing.Point(226, 116)
        Me.txtNorleTraCentralUsername.Name = "txtNorleTraCentralUsername"
        Me.txtNorleTraCentralUsername.Properties.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNorleTraCentralUsername.Properties.Appearance.Options.UseFont = True
        Me.txtNorleTraCentralUsername.Size = New System.Drawing.Size(674, 34)
        Me.txtNorleTraCentralUsername.StyleController = Me.LayoutControl1
        Me.txtNorleTraCentralUsername.TabIndex = 2
        '
        'txtNorleTraCentralURL
        '
        Me.txtNorleTraCentralURL.EditValue = "https://central.example:23000/"
        Me.txtNorleTraCentralURL.Location = New System.Drawing.Point(226, 78)
        Me.txtNorleTraCentralURL.Name = "txtNorleTraCentralURL"
        Me.txtNorleTraCentralURL.Properties.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNorleTraCentralURL.Properties.Appearance.Options.UseFont = True
        Me.txtNorleTraCentralURL.Properties.Mask.EditMask = "(https)://([a-zA-Z0-9.]|%[0-9A-Za-z]|/|[0-9]?)*:([0-9]?)*/"
        Me.txtNorleTraCentralURL.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtNorleTraCentralURL.Size = New System.Drawing.Size(674, 34)
        Me.txtNorleTraCentralURL.StyleController = Me.LayoutControl1
        Me.txtNorleTraCentralURL.TabIndex = 1
        '
        'tbSyncPersonnelInterval
        '
        Me.tbSyncPersonnelInterval.EditValue = 10
        Me.tbSyncPersonnelInterval.Location = New System.Drawing.Point(292, 507)
        Me.tbSyncPersonnelInterval.Name = "tbSyncPersonnelInterval"
        Me.tbSyncPersonnelInterval.Properties.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbSyncPersonnelInterval.Properties.Appearance.Options.UseFont = True
        Me.tbSyncPersonnelInterval.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!)
        Me.tbSyncPersonnelInterval.Properties.AppearanceDisabled.Options.UseFont = True
        Me.tbSyncPersonnelInterval.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!)
        Me.tbSyncPersonnelInterval.Properties.AppearanceFocused.Options.UseFont = True
        Me.tbSyncPersonnelInterval.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!)
        Me.tbSyncPersonnelInterval.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.tbSyncPersonnelInterval.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.tbSyncPersonnelInterval.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        TrackBarLabel1.Label = "1"
        TrackBarLabel1.Value = 1
        TrackBarLabel2.Label = "2"
        TrackBarLabel2.Value = 2
        TrackBarLabel3.Label = "3"
        TrackBarLabel3.Value = 3
        TrackBarLabel4.Label = "4"
        TrackBarLabel4.Value = 4
        TrackBarLabel5.Label = "5"
        TrackBarLabel5.Value = 5
        TrackBarLabel6.Label = "6"
        TrackBarLabel6.Value = 6
        TrackBarLabel7.Label = "7"
        TrackBarLabel7.Value = 7
        TrackBarLabel8.Label = "8"
        TrackBarLabel8.Value = 8
        TrackBarLabel9.Label = "9"
        TrackBarLabel9.Value = 9
        TrackBarLabel10.Label = "10"
        TrackBarLabel10.Value = 10
        TrackBarLabel11.Label = "11"
        TrackBarLabel11.Value = 11
        TrackBarLabel12.Label = "12"
        TrackBarLabel12.Value = 12
        TrackBarLabel13.Label = "13"
        TrackBarLabel13.Value = 13
        TrackBarLabel14.Label = "14"
        TrackBarLabel14.Value = 14
        TrackBarLabel15.Label = "15"
        TrackBarLabel15.Value = 15
        Me.tbSyncPersonnelInterval.Properties.Labels.AddRange(New DevExpress.XtraEditors.Repository.TrackBarLabel() {TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15})
        Me.tbSyncPersonnelInterval.Properties.Maximum = 15
        Me.tbSyncPersonnelInterval.Properties.Minimum = 1
        Me.tbSyncPersonnelInterval.Properties.ShowLabels = True
        Me.tbSyncPersonnelInterval.Properties.TickFrequency = 2
        Me.tbSyncPersonnelInterval.Size = New System.Drawing.Size(918, 86)
        Me.tbSyncPersonnelInterval.StyleController = Me.LayoutControl1
        Me.tbSyncPersonnelInterval.TabIndex = 15
        Me.tbSyncPersonnelInterval.Value = 10
        '
        'txtHomeSiteName
        '
        Me.txtHomeSiteName.Location = New System.Drawing.Point(292, 438)
        Me.txtHomeSiteName.Name = "txtHomeSiteName"
        Me.txtHomeSiteName.Properties.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHomeSiteName.Properties.Appearance.Options.UseFont = True
        Me.txtHomeSiteName.Properties.Mask.EditMask = "[A-Za-z0-9\ ]{1,40}"
        Me.txtHomeSiteName.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtHomeSiteName.Properties.MaxLength = 40
        Me.txtHomeSiteName.Size = New System.Drawing.Size(498, 34)
        Me.txtHomeSiteName.StyleController = Me.LayoutControl1
        Me.txtHomeSiteName.TabIndex = 14
        '
        'swSyncDocuments
        '
        Me.swSyncDocuments.Location = New System.Drawing.Point(1074, 350)
        Me.swSyncDocuments.Name = "swSyncDocuments"
        Me.swSyncDocuments.Properties.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.swSyncDocuments.Properties.Appearance.Options.UseFont = True
        Me.swSyncDocuments.Properties.OffText = "No"
        Me.swSyncDocuments.Properties.OnText = "Yes"
        Me.swSyncDocuments.Size = New System.Drawing.Size(497, 40)
        Me.swSyncDocuments.StyleController = Me.LayoutControl1
        Me.swSyncDocuments.TabIndex = 13
        Me.swSyncDocuments.TabStop = False
        '
        'swSyncCustomFields
        '
        Me.swSyncCustomFields.Location = New System.Drawing.Point(1074, 306)
        Me.swSyncCustomFields.Name = "swSyncCustomFields"
        Me.swSyncCustomFields.Properties.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.swSyncCustomFields.Properties.Appearance.Options.UseFont = True
        Me.swSyncCustomFields.Properties.OffText = "No"
        Me.swSyncCustomFields.Properties.OnText = "Yes"
        Me.swSyncCustomFields.Size = New System.Drawing.Size(497, 40)
        Me.swSyncCustomFields.StyleController = Me.LayoutControl1
        Me.swSyncCustomFields.TabIndex = 12
        Me.swSyncCustomFields.TabStop = False
        '
        'swSyncDBSChecks
        '
        Me.swSyncDBSChecks.Location = New System.Drawing.Point(1074, 218)
        Me.swSyncDBSChecks.Name = "swSyncDBSChecks"
        Me.swSyncDBSChecks.Properties.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.swSyncDBSChecks.Properties.Appearance.Options.UseFont = True
        Me.swSyncDBSChecks.Properties.OffText = "No"
        Me.swSyncDBSChecks.Properties.OnText = "Yes"
        Me.swSyncDBSChecks.Size = New System.Drawing.Size(497, 40)
        Me.swSyncDBSChecks.StyleController = Me.LayoutControl1
        Me.swSyncDBSChecks.TabIndex = 10
        Me.swSyncDBSChecks.TabStop = False
        '
        'swSyncNonStaff
        '
        Me.swSyncNonStaff.Location = New System.Drawing.Point(292, 262)
        Me.swSyncNonStaff.Name = "swSyncNonStaff"
        Me.swSyncNonStaff.Properties.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.swSyncNonStaff.Properties.Appearance.Options.UseFont = True
        Me.swSyncNonStaff.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!)
        Me.swSyncNonStaff.Properties.AppearanceDisabled.Options.UseFont = True
        Me.swSyncNonStaff.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!)
        Me.swSyncNonStaff.Properties.AppearanceFocused.Options.UseFont = True
        Me.swSyncNonStaff.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!)
        Me.swSyncNonStaff.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.swSyncNonStaff.Properties.OffText = "No"
        Me.swSyncNonStaff.Properties.OnText = "Yes"
        Me.swSyncNonStaff.Size = New System.Drawing.Size(498, 40)
        Me.swSyncNonStaff.StyleController = Me.LayoutControl1
        Me.swSyncNonStaff.TabIndex = 6
        Me.swSyncNonStaff.TabStop = False
        '
        'swSyncStaff
        '
        Me.swSyncStaff.Location = New System.Drawing.Point(292, 218)
        Me.swSyncStaff.Name = "swSyncStaff"
        Me.swSyncStaff.Properties.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.swSyncStaff.Properties.Appearance.Options.UseFont = True
        Me.swSyncStaff.Properties.OffText = "No"
        Me.swSyncStaff.Properties.OnText = "Yes"
        Me.swSyncStaff.Size = New System.Drawing.Size(498, 40)
        Me.swSyncStaff.StyleController = Me.LayoutControl1
        Me.swSyncStaff.TabIndex = 0
        Me.swSyncStaff.TabStop = False
        '
        'testConnectionButton
        '
        Me.testConnectionButton.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.testConnectionButton.Appearance.Options.UseFont = True
        Me.testConnectionButton.AutoWidthInLayoutControl = True
        Me.testConnectionButton.ImageOptions.Image = CType(resources.GetObject("testConnectionButton.ImageOptions.Image"), System.Drawing.Image)
        Me.testConnectionButton.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.RightCenter
        Me.testConnectionButton.Location = New System.Drawing.Point(917, 116)
        Me.testConnectionButton.MinimumSize = New System.Drawing.Size(108, 38)
        Me.testConnectionButton.Name = "testConnectionButton"
        Me.testConnectionButton.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.testConnectionButton.Size = New System.Drawing.Size(119, 39)
        Me.testConnectionButton.StyleController = Me.LayoutControl1
        Me.testConnectionButton.TabIndex = 0
        Me.testConnectionButton.TabStop = False
        Me.testConnectionButton.Text = "Test" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Connection"
        Me.testConnectionButton.ToolTip = "Test the connection to the remote Central server using credentials to the left."
        '
        'installButton
        '
        Me.installButton.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!)
        Me.installButton.Appearance.Options.UseFont = True
        Me.installButton.Appearance.Options.UseTextOptions = True
        Me.installButton.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.installButton.AutoWidthInLayoutControl = True
        Me.installButton.Enabled = False
        Me.installButton.ImageOptions.Image = CType(resources.GetObject("installButton.ImageOptions.Image"), System.Drawing.Image)
        Me.installButton.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.RightCenter
        Me.installButton.Location = New System.Drawing.Point(786, 702)
        Me.installButton.MaximumSize = New System.Drawing.Size(130, 0)
        Me.installButton.MinimumSize = New System.Drawing.Size(130, 65)
        Me.installButton.Name = "installButton"
        Me.installButton.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.installButton.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.installButton.Size = New System.Drawing.Size(130, 65)
        Me.installButton.StyleController = Me.LayoutControl1
        Me.installButton.TabIndex = 22
        Me.installButton.Text = "Install Service"
        Me.installButton.ToolTip = "Install the Central Client Service"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.EmptySpaceItem1, Me.LayoutControlItem3, Me.LayoutControlItem5, Me.EmptySpaceItem8, Me.LayoutControlItem11, Me.LayoutControlItem4, Me.LayoutControlItem12, Me.SimpleSeparator1, Me.SimpleSeparator2, Me.LayoutControlItem14, Me.SimpleSeparator3, Me.LayoutControlItem15, Me.LayoutControlItem7, Me.LayoutControlItem17, Me.EmptySpaceItem9, Me.EmptySpaceItem12, Me.EmptySpaceItem5, Me.LayoutControlItem18, Me.LayoutControlGroup2, Me.EmptySpaceItem11, Me.LayoutControlGroup3, Me.LayoutControlItem6, Me.EmptySpaceItem15, Me.LayoutControlItem16, Me.LayoutControlItem19})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1583, 887)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem1.Control = Me.swSyncStaff
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 206)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.OptionsToolTip.ToolTip = "Enables syncing of Staff records."
        Me.LayoutControlItem1.Size = New System.Drawing.Size(782, 44)
        Me.LayoutControlItem1.Text = "Sync Staff"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(277, 28)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.AppearanceItemCaption.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItem2.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem2.Control = Me.swSyncNonStaff
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 250)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.OptionsToolTip.ToolTip = "Enables syncing of DBS records."
        Me.LayoutControlItem2.Size = New System.Drawing.Size(782, 44)
        Me.LayoutControlItem2.Text = "Sync Non-Staff (DBS)"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(277, 28)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 759)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(139, 30)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.OptionsCustomization.AllowDrag = DevExpress.XtraLayout.ItemDragDropMode.[False]
        Me.EmptySpaceItem1.OptionsCustomization.AllowDrop = DevExpress.XtraLayout.ItemDragDropMode.[False]
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(1563, 108)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem3.Control = Me.swSyncDBSChecks
        Me.LayoutControlItem3.Enabled = False
        Me.LayoutControlItem3.Location = New System.Drawing.Point(782, 206)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.OptionsToolTip.ToolTip = "Enables syncing .of the record's DBS checks."
        Me.LayoutControlItem3.Size = New System.Drawing.Size(781, 44)
        Me.LayoutControlItem3.Text = "Sync DBS Checks"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(277, 28)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.AppearanceItemCaption.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItem5.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem5.Control = Me.swSyncDocuments
        Me.LayoutControlItem5.Enabled = False
        Me.LayoutControlItem5.Location = New System.Drawing.Point(782, 338)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(781, 44)
        Me.LayoutControlItem5.Text = "Sync Documents"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(277, 28)
        '
        'EmptySpaceItem8
        '
        Me.EmptySpaceItem8.AllowHotTrack = False
        Me.EmptySpaceItem8.Location = New System.Drawing.Point(905, 66)
        Me.EmptySpaceItem8.Name = "EmptySpaceItem8"
        Me.EmptySpaceItem8.Size = New System.Drawing.Size(123, 38)
        Me.EmptySpaceItem8.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.AppearanceItemCaption.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItem11.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem11.Control = Me.swSyncImages
        Me.LayoutControlItem11.Enabled = False
        Me.LayoutControlItem11.Location = New System.Drawing.Point(782, 250)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.OptionsToolTip.ToolTip = "Enables syncing of the record's image."
        Me.LayoutControlItem11.Size = New System.Drawing.Size(781, 44)
        Me.LayoutControlItem11.Text = "Sync DBS Image"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(277, 28)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem4.Control = Me.swSyncCustomFields
        Me.LayoutControlItem4.CustomizationFormText = "Sync Custom Fields"
        Me.LayoutControlItem4.Enabled = False
        Me.LayoutControlItem4.Location = New System.Drawing.Point(782, 294)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.OptionsToolTip.ToolTip = "Enables syncing of the record's custom fields."
        Me.LayoutControlItem4.Size = New System.Drawing.Size(781, 44)
        Me.LayoutControlItem4.Text = "Sync Custom Fields"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(277, 28)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.AppearanceItemCaption.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItem12.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem12.Control = Me.swSyncBasicDetailsOnly
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 294)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.OptionsToolTip.ToolTip = "If enabled, only the basic details of a record will be synced."
        Me.LayoutControlItem12.Size = New System.Drawing.Size(782, 44)
        Me.LayoutControlItem12.Text = "Sync Basic Details Only"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(277, 28)
        '
        'SimpleSeparator1
        '
        Me.SimpleSeparator1.AllowHotTrack = False
        Me.SimpleSeparator1.Location = New System.Drawing.Point(0, 180)
        Me.SimpleSeparator1.Name = "SimpleSeparator1"
        Me.SimpleSeparator1.Size = New System.Drawing.Size(1563, 26)
        Me.SimpleSeparator1.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 12, 12)
        '
        'SimpleSeparator2
        '
        Me.SimpleSeparator2.AllowHotTrack = False
        Me.SimpleSeparator2.Location = New System.Drawing.Point(0, 585)
        Me.SimpleSeparator2.Name = "SimpleSeparator2"
        Me.SimpleSeparator2.Size = New System.Drawing.Size(1563, 26)
        Me.SimpleSeparator2.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 12, 12)
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.AppearanceItemCaption.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItem14.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem14.Control = Me.LabelControl1
        Me.LayoutControlItem14.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(1563, 40)
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem14.TextVisible = False
        '
        'SimpleSeparator3
        '
        Me.SimpleSeparator3.AllowHotTrack = False
        Me.SimpleSeparator3.Location = New System.Drawing.Point(0, 40)
        Me.SimpleSeparator3.Name = "SimpleSeparator3"
        Me.SimpleSeparator3.Size = New System.Drawing.Size(1563, 26)
        Me.SimpleSeparator3.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 12, 12)
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.AppearanceItemCaption.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!)
        Me.LayoutControlItem15.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem15.Control = Me.swPersistStaffFlag
        Me.LayoutControlItem15.Location = New System.Drawing.Point(0, 338)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.OptionsToolTip.ToolTip = "Preserves the staff flag when pulling a record from Central. If this is false, al" &
    "l pulled records will be added as non-staff (DBS)."
        Me.LayoutControlItem15.Size = New System.Drawing.Size(782, 44)
        Me.LayoutControlItem15.Text = "Persist Staff Flag (Pull)"
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(277, 28)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.AppearanceItemCaption.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItem7.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem7.Control = Me.tbSyncPersonnelInterval
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 464)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.OptionsToolTip.ToolTip = "Sets how often the syncing of data with Central occurs."
        Me.LayoutControlItem7.Size = New System.Drawing.Size(1202, 121)
        Me.LayoutControlItem7.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 31, 0)
        Me.LayoutControlItem7.Text = "Sync Every X Minutes"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(277, 28)
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.testConnectionButton
        Me.LayoutControlItem17.Location = New System.Drawing.Point(905, 104)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(123, 43)
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem17.TextVisible = False
        '
        'EmptySpaceItem9
        '
        Me.EmptySpaceItem9.AllowHotTrack = False
        Me.EmptySpaceItem9.Location = New System.Drawing.Point(892, 66)
        Me.EmptySpaceItem9.Name = "EmptySpaceItem9"
        Me.EmptySpaceItem9.Size = New System.Drawing.Size(13, 114)
        Me.EmptySpaceItem9.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem12
        '
        Me.EmptySpaceItem12.AllowHotTrack = False
        Me.EmptySpaceItem12.Location = New System.Drawing.Point(905, 147)
        Me.EmptySpaceItem12.Name = "EmptySpaceItem12"
        Me.EmptySpaceItem12.Size = New System.Drawing.Size(123, 33)
        Me.EmptySpaceItem12.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(1202, 464)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(361, 121)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.Control = Me.LabelControl2
        Me.LayoutControlItem18.ControlAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.LayoutControlItem18.Location = New System.Drawing.Point(1028, 66)
        Me.LayoutControlItem18.MaxSize = New System.Drawing.Size(0, 6)
        Me.LayoutControlItem18.MinSize = New System.Drawing.Size(39, 6)
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.Size = New System.Drawing.Size(535, 114)
        Me.LayoutControlItem18.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem18.Spacing = New DevExpress.XtraLayout.Utils.Padding(20, 0, 0, 0)
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem18.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem8, Me.LayoutControlItem9, Me.LayoutControlItem10})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 66)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.OptionsItemText.TextAlignMode = DevExpress.XtraLayout.TextAlignModeGroup.AlignLocal
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(892, 114)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.AppearanceItemCaption.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItem8.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem8.Control = Me.txtNorleTraCentralURL
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.OptionsToolTip.ToolTip = "Address of the remote NorleTra Central server, including port."
        Me.LayoutControlItem8.Size = New System.Drawing.Size(892, 38)
        Me.LayoutControlItem8.Text = "Central URL"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(211, 28)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.AppearanceItemCaption.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItem9.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem9.Control = Me.txtNorleTraCentralUsername
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 38)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.OptionsToolTip.ToolTip = "Username for the remote NorleTra Central server."
        Me.LayoutControlItem9.Size = New System.Drawing.Size(892, 38)
        Me.LayoutControlItem9.Text = "Central Username"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(211, 28)
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.AppearanceItemCaption.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItem10.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem10.Control = Me.txtNorleTraCentralPassword
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 76)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.OptionsToolTip.ToolTip = "Password for the remote NorleTra Central server."
        Me.LayoutControlItem10.Size = New System.Drawing.Size(892, 38)
        Me.LayoutControlItem10.Text = "Central Password"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(211, 28)
        '
        'EmptySpaceItem11
        '
        Me.EmptySpaceItem11.AllowHotTrack = False
        Me.EmptySpaceItem11.Location = New System.Drawing.Point(0, 611)
        Me.EmptySpaceItem11.Name = "EmptySpaceItem11"
        Me.EmptySpaceItem11.Size = New System.Drawing.Size(1563, 79)
        Me.EmptySpaceItem11.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.GroupBordersVisible = False
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem16, Me.EmptySpaceItem2, Me.LayoutControlGroup4})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 690)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.OptionsItemText.TextAlignMode = DevExpress.XtraLayout.TextAlignModeGroup.AlignLocal
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(1563, 69)
        '
        'EmptySpaceItem16
        '
        Me.EmptySpaceItem16.AllowHotTrack = False
        Me.EmptySpaceItem16.Location = New System.Drawing.Point(998, 0)
        Me.EmptySpaceItem16.Name = "EmptySpaceItem16"
        Me.EmptySpaceItem16.Size = New System.Drawing.Size(565, 69)
        Me.EmptySpaceItem16.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(558, 69)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.GroupBordersVisible = False
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem13, Me.LayoutControlItem20})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(558, 0)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(440, 69)
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.confirmButton
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(216, 69)
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextVisible = False
        '
        'LayoutControlItem20
        '
        Me.LayoutControlItem20.Control = Me.installButton
        Me.LayoutControlItem20.Location = New System.Drawing.Point(216, 0)
        Me.LayoutControlItem20.Name = "LayoutControlItem20"
        Me.LayoutControlItem20.Size = New System.Drawing.Size(224, 69)
        Me.LayoutControlItem20.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem20.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.AppearanceItemCaption.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItem6.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem6.Control = Me.txtHomeSiteName
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 426)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.OptionsToolTip.ToolTip = "Name of the Satellite. This will appear on this satellite's records that have be" &
    "en synced and shared across the Central network."
        Me.LayoutControlItem6.Size = New System.Drawing.Size(782, 38)
        Me.LayoutControlItem6.Text = "Satellite Name"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(277, 28)
        '
        'EmptySpaceItem15
        '
        Me.EmptySpaceItem15.AllowHotTrack = False
        Me.EmptySpaceItem15.Location = New System.Drawing.Point(782, 426)
        Me.EmptySpaceItem15.Name = "EmptySpaceItem15"
        Me.EmptySpaceItem15.Size = New System.Drawing.Size(781, 38)
        Me.EmptySpaceItem15.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.AppearanceItemCaption.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!)
        Me.LayoutControlItem16.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem16.Control = Me.swVerboseLogging
        Me.LayoutControlItem16.Location = New System.Drawing.Point(782, 382)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.OptionsToolTip.ToolTip = "If enabled, all kinds of events will be logged. Otherwise, just Exceptions will b" &
    "e logged."
        Me.LayoutControlItem16.Size = New System.Drawing.Size(781, 44)
        Me.LayoutControlItem16.Text = "Verbose Logging"
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(277, 28)
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.AppearanceItemCaption.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!)
        Me.LayoutControlItem19.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem19.Control = Me.swPersistStaffFlagPush
        Me.LayoutControlItem19.Location = New System.Drawing.Point(0, 382)
        Me.LayoutControlItem19.Name = "LayoutControlItem19"
        Me.LayoutControlItem19.Size = New System.Drawing.Size(782, 44)
        Me.LayoutControlItem19.Text = "Persist Staff Flag (Push)"
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(277, 28)
        '
        'swPersistStaffFlagPush
        '
        Me.swPersistStaffFlagPush.EditValue = Nothing
        Me.swPersistStaffFlagPush.Location = New System.Drawing.Point(292, 394)
        Me.swPersistStaffFlagPush.Name = "swPersistStaffFlagPush"
        Me.swPersistStaffFlagPush.Properties.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!)
        Me.swPersistStaffFlagPush.Properties.Appearance.Options.UseFont = True
        Me.swPersistStaffFlagPush.Properties.OffText = "No"
        Me.swPersistStaffFlagPush.Properties.OnText = "Yes"
        Me.swPersistStaffFlagPush.Size = New System.Drawing.Size(498, 40)
        Me.swPersistStaffFlagPush.StyleController = Me.LayoutControl1
        Me.swPersistStaffFlagPush.TabIndex = 23
        '
        'ctrlCentralSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.LayoutControl1)
        Me.DoubleBuffered = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "ctrlCentralSettings"
        Me.Size = New System.Drawing.Size(1583, 887)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.swVerboseLogging.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.swPersistStaffFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.swSyncBasicDetailsOnly.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.swSyncImages.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNorleTraCentralPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNorleTraCentralUsername.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNorleTraCentralURL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbSyncPersonnelInterval.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbSyncPersonnelInterval, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHomeSiteName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.swSyncDocuments.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.swSyncCustomFields.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.swSyncDBSChecks.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.swSyncNonStaff.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.swSyncStaff.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.swPersistStaffFlagPush.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents tbSyncPersonnelInterval As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents txtHomeSiteName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents swSyncDocuments As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents swSyncCustomFields As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents swSyncDBSChecks As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents swSyncNonStaff As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents swSyncStaff As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtNorleTraCentralPassword As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtNorleTraCentralUsername As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtNorleTraCentralURL As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem8 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents swSyncBasicDetailsOnly As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents swSyncImages As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents confirmButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SimpleSeparator1 As DevExpress.XtraLayout.SimpleSeparator
    Friend WithEvents SimpleSeparator2 As DevExpress.XtraLayout.SimpleSeparator
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SimpleSeparator3 As DevExpress.XtraLayout.SimpleSeparator
    Friend WithEvents swPersistStaffFlag As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents swVerboseLogging As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents testConnectionButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem9 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem12 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem11 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents installButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents EmptySpaceItem16 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem20 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem15 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents swPersistStaffFlagPush As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
End Class
