<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrConsoleFingerPrintEnrollment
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
        Dim TileItemElement4 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GCPrints = New DevExpress.XtraGrid.GridControl
        Me.WinExplorerView5 = New DevExpress.XtraGrid.Views.WinExplorer.WinExplorerView
        Me.GridColumn75 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn76 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn120 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemPictureEdit9 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
        Me.GCID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.Sort = New DevExpress.XtraGrid.Columns.GridColumn
        Me.Tags = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemImageEdit9 = New DevExpress.XtraEditors.Repository.RepositoryItemImageEdit
        Me.RepositoryItemImageEdit10 = New DevExpress.XtraEditors.Repository.RepositoryItemImageEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.TileNavPane1 = New DevExpress.XtraBars.Navigation.TileNavPane
        Me.navDelete = New DevExpress.XtraBars.Navigation.NavButton
        Me.navstartagain = New DevExpress.XtraBars.Navigation.NavButton
        Me.pichands = New System.Windows.Forms.PictureBox
        Me.XTCRegister = New DevExpress.XtraTab.XtraTabControl
        Me.XTPStart = New DevExpress.XtraTab.XtraTabPage
        Me.TCStart = New DevExpress.XtraEditors.TileControl
        Me.TileGroup2 = New DevExpress.XtraEditors.TileGroup
        Me.TIBegin = New DevExpress.XtraEditors.TileItem
        Me.XTPSelectFinger = New DevExpress.XtraTab.XtraTabPage
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lblrlittle = New System.Windows.Forms.Label
        Me.lblrring = New System.Windows.Forms.Label
        Me.lblrmiddle = New System.Windows.Forms.Label
        Me.lblrindex = New System.Windows.Forms.Label
        Me.lblrthumb = New System.Windows.Forms.Label
        Me.lbllthumb = New System.Windows.Forms.Label
        Me.lbllindex = New System.Windows.Forms.Label
        Me.lbllmiddle = New System.Windows.Forms.Label
        Me.lbllring = New System.Windows.Forms.Label
        Me.lblllittle = New System.Windows.Forms.Label
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.XTPRegisterFinger = New DevExpress.XtraTab.XtraTabPage
        Me.picprint = New System.Windows.Forms.PictureBox
        Me.lblcount = New DevExpress.XtraEditors.LabelControl
        Me.lblregisterfinger = New DevExpress.XtraEditors.LabelControl
        Me.XTPComplete = New DevExpress.XtraTab.XtraTabPage
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.btnsave = New DevExpress.XtraEditors.SimpleButton
        Me.txtdescription = New DevExpress.XtraEditors.TextEdit
        Me.lblcomplete = New DevExpress.XtraEditors.LabelControl
        Me.Panel1.SuspendLayout()
        CType(Me.GCPrints, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WinExplorerView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageEdit9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageEdit10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pichands, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XTCRegister, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XTCRegister.SuspendLayout()
        Me.XTPStart.SuspendLayout()
        Me.XTPSelectFinger.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.XTPRegisterFinger.SuspendLayout()
        CType(Me.picprint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XTPComplete.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.txtdescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GCPrints)
        Me.Panel1.Controls.Add(Me.LabelControl1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 65)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(285, 646)
        Me.Panel1.TabIndex = 0
        '
        'GCPrints
        '
        Me.GCPrints.AllowDrop = True
        Me.GCPrints.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.GCPrints.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GCPrints.Location = New System.Drawing.Point(0, 28)
        Me.GCPrints.MainView = Me.WinExplorerView5
        Me.GCPrints.Name = "GCPrints"
        Me.GCPrints.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageEdit9, Me.RepositoryItemImageEdit10, Me.RepositoryItemPictureEdit9})
        Me.GCPrints.Size = New System.Drawing.Size(285, 618)
        Me.GCPrints.TabIndex = 9
        Me.GCPrints.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.WinExplorerView5})
        '
        'WinExplorerView5
        '
        Me.WinExplorerView5.Appearance.ItemDescriptionNormal.Options.UseTextOptions = True
        Me.WinExplorerView5.Appearance.ItemDescriptionNormal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.WinExplorerView5.Appearance.ItemDescriptionNormal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.WinExplorerView5.Appearance.ItemNormal.Font = New System.Drawing.Font("Arial Rounded MT Bold", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinExplorerView5.Appearance.ItemNormal.ForeColor = System.Drawing.Color.SteelBlue
        Me.WinExplorerView5.Appearance.ItemNormal.Options.UseFont = True
        Me.WinExplorerView5.Appearance.ItemNormal.Options.UseForeColor = True
        Me.WinExplorerView5.Appearance.ViewCaption.Options.UseTextOptions = True
        Me.WinExplorerView5.Appearance.ViewCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.WinExplorerView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn75, Me.GridColumn76, Me.GridColumn120, Me.GCID, Me.Sort, Me.Tags})
        Me.WinExplorerView5.ColumnSet.DescriptionColumn = Me.GridColumn76
        Me.WinExplorerView5.ColumnSet.ExtraLargeImageColumn = Me.GridColumn120
        Me.WinExplorerView5.ColumnSet.LargeImageColumn = Me.GridColumn120
        Me.WinExplorerView5.ColumnSet.SmallImageColumn = Me.GridColumn120
        Me.WinExplorerView5.ColumnSet.TextColumn = Me.GridColumn75
        Me.WinExplorerView5.GridControl = Me.GCPrints
        Me.WinExplorerView5.Name = "WinExplorerView5"
        Me.WinExplorerView5.OptionsBehavior.Editable = False
        Me.WinExplorerView5.OptionsFind.FindDelay = 100
        Me.WinExplorerView5.OptionsFind.FindMode = DevExpress.XtraEditors.FindMode.Always
        Me.WinExplorerView5.OptionsFind.HighlightFindResults = False
        Me.WinExplorerView5.OptionsFind.ShowFindButton = False
        Me.WinExplorerView5.OptionsView.ScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        Me.WinExplorerView5.OptionsView.Style = DevExpress.XtraGrid.Views.WinExplorer.WinExplorerViewStyle.List
        Me.WinExplorerView5.OptionsViewStyles.Content.DescriptionMaxOffset = -1
        Me.WinExplorerView5.OptionsViewStyles.Content.DescriptionMinOffset = 250
        Me.WinExplorerView5.OptionsViewStyles.Content.DescriptionMinWidth = -1
        Me.WinExplorerView5.OptionsViewStyles.Content.ItemWidth = 364
        Me.WinExplorerView5.OptionsViewStyles.Tiles.ItemWidth = 320
        Me.WinExplorerView5.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.Sort, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'GridColumn75
        '
        Me.GridColumn75.Caption = "Name"
        Me.GridColumn75.FieldName = "Description"
        Me.GridColumn75.Name = "GridColumn75"
        Me.GridColumn75.Visible = True
        Me.GridColumn75.VisibleIndex = 0
        '
        'GridColumn76
        '
        Me.GridColumn76.Caption = "Caption"
        Me.GridColumn76.FieldName = "Finger"
        Me.GridColumn76.Name = "GridColumn76"
        Me.GridColumn76.Visible = True
        Me.GridColumn76.VisibleIndex = 1
        '
        'GridColumn120
        '
        Me.GridColumn120.Caption = "Pic"
        Me.GridColumn120.ColumnEdit = Me.RepositoryItemPictureEdit9
        Me.GridColumn120.FieldName = "img"
        Me.GridColumn120.Name = "GridColumn120"
        Me.GridColumn120.Visible = True
        Me.GridColumn120.VisibleIndex = 0
        '
        'RepositoryItemPictureEdit9
        '
        Me.RepositoryItemPictureEdit9.Name = "RepositoryItemPictureEdit9"
        '
        'GCID
        '
        Me.GCID.Caption = "ID"
        Me.GCID.FieldName = "ID"
        Me.GCID.Name = "GCID"
        Me.GCID.Visible = True
        Me.GCID.VisibleIndex = 2
        '
        'Sort
        '
        Me.Sort.Caption = "Sort"
        Me.Sort.FieldName = "Sort"
        Me.Sort.Name = "Sort"
        Me.Sort.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.Sort.Visible = True
        Me.Sort.VisibleIndex = 2
        '
        'Tags
        '
        Me.Tags.Caption = "Tags"
        Me.Tags.FieldName = "Tags"
        Me.Tags.Name = "Tags"
        Me.Tags.Visible = True
        Me.Tags.VisibleIndex = 2
        '
        'RepositoryItemImageEdit9
        '
        Me.RepositoryItemImageEdit9.AutoHeight = False
        Me.RepositoryItemImageEdit9.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageEdit9.Name = "RepositoryItemImageEdit9"
        '
        'RepositoryItemImageEdit10
        '
        Me.RepositoryItemImageEdit10.AutoHeight = False
        Me.RepositoryItemImageEdit10.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageEdit10.Name = "RepositoryItemImageEdit10"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.SteelBlue
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl1.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(285, 28)
        Me.LabelControl1.TabIndex = 10
        Me.LabelControl1.Text = "Current registered finger prints"
        '
        'TileNavPane1
        '
        Me.TileNavPane1.ButtonPadding = New System.Windows.Forms.Padding(12)
        Me.TileNavPane1.Buttons.Add(Me.navDelete)
        Me.TileNavPane1.Buttons.Add(Me.navstartagain)
        '
        '
        '
        Me.TileNavPane1.DefaultCategory.Name = "TileNavCategory1"
        Me.TileNavPane1.DefaultCategory.OptionsDropDown.BackColor = System.Drawing.Color.Empty
        Me.TileNavPane1.DefaultCategory.OwnerCollection = Nothing
        Me.TileNavPane1.DefaultCategory.Tile.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        Me.TileNavPane1.DefaultCategory.Tile.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.[Default]
        Me.TileNavPane1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TileNavPane1.Location = New System.Drawing.Point(0, 0)
        Me.TileNavPane1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TileNavPane1.Name = "TileNavPane1"
        Me.TileNavPane1.OptionsPrimaryDropDown.BackColor = System.Drawing.Color.Empty
        Me.TileNavPane1.OptionsSecondaryDropDown.BackColor = System.Drawing.Color.Empty
        Me.TileNavPane1.Size = New System.Drawing.Size(1243, 65)
        Me.TileNavPane1.TabIndex = 1
        Me.TileNavPane1.Text = "TileNavPane1"
        '
        'navDelete
        '
        Me.navDelete.Alignment = DevExpress.XtraBars.Navigation.NavButtonAlignment.Left
        Me.navDelete.Caption = "Remove selected finger print"
        Me.navDelete.Name = "navDelete"
        '
        'navstartagain
        '
        Me.navstartagain.Alignment = DevExpress.XtraBars.Navigation.NavButtonAlignment.Right
        Me.navstartagain.Caption = "Start again"
        Me.navstartagain.Name = "navstartagain"
        '
        'pichands
        '
        Me.pichands.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.pichands.Image = Global.GarbeRex.My.Resources.Resources.hands
        Me.pichands.Location = New System.Drawing.Point(8, 8)
        Me.pichands.Name = "pichands"
        Me.pichands.Size = New System.Drawing.Size(757, 465)
        Me.pichands.TabIndex = 2
        Me.pichands.TabStop = False
        '
        'XTCRegister
        '
        Me.XTCRegister.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XTCRegister.Location = New System.Drawing.Point(285, 65)
        Me.XTCRegister.Name = "XTCRegister"
        Me.XTCRegister.SelectedTabPage = Me.XTPStart
        Me.XTCRegister.Size = New System.Drawing.Size(958, 646)
        Me.XTCRegister.TabIndex = 3
        Me.XTCRegister.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XTPStart, Me.XTPSelectFinger, Me.XTPRegisterFinger, Me.XTPComplete})
        '
        'XTPStart
        '
        Me.XTPStart.Controls.Add(Me.TCStart)
        Me.XTPStart.Name = "XTPStart"
        Me.XTPStart.Size = New System.Drawing.Size(956, 621)
        Me.XTPStart.Text = "Start"
        '
        'TCStart
        '
        Me.TCStart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TCStart.DragSize = New System.Drawing.Size(0, 0)
        Me.TCStart.Groups.Add(Me.TileGroup2)
        Me.TCStart.Location = New System.Drawing.Point(0, 0)
        Me.TCStart.MaxId = 2
        Me.TCStart.Name = "TCStart"
        Me.TCStart.Size = New System.Drawing.Size(956, 621)
        Me.TCStart.TabIndex = 0
        Me.TCStart.Text = "TileControl1"
        '
        'TileGroup2
        '
        Me.TileGroup2.Items.Add(Me.TIBegin)
        Me.TileGroup2.Name = "TileGroup2"
        '
        'TIBegin
        '
        Me.TIBegin.AppearanceItem.Normal.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TIBegin.AppearanceItem.Normal.Options.UseFont = True
        Me.TIBegin.BackgroundImage = Global.GarbeRex.My.Resources.Resources.large_tile_blue
        Me.TIBegin.BackgroundImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.Stretch
        TileItemElement4.Text = "Register new finger print"
        TileItemElement4.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TIBegin.Elements.Add(TileItemElement4)
        Me.TIBegin.Id = 1
        Me.TIBegin.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TIBegin.Name = "TIBegin"
        '
        'XTPSelectFinger
        '
        Me.XTPSelectFinger.Controls.Add(Me.Panel2)
        Me.XTPSelectFinger.Controls.Add(Me.LabelControl2)
        Me.XTPSelectFinger.Name = "XTPSelectFinger"
        Me.XTPSelectFinger.Size = New System.Drawing.Size(956, 621)
        Me.XTPSelectFinger.Text = "Select finger"
        '
        'Panel2
        '
        Me.Panel2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel2.Controls.Add(Me.lblrlittle)
        Me.Panel2.Controls.Add(Me.lblrring)
        Me.Panel2.Controls.Add(Me.lblrmiddle)
        Me.Panel2.Controls.Add(Me.lblrindex)
        Me.Panel2.Controls.Add(Me.lblrthumb)
        Me.Panel2.Controls.Add(Me.lbllthumb)
        Me.Panel2.Controls.Add(Me.lbllindex)
        Me.Panel2.Controls.Add(Me.lbllmiddle)
        Me.Panel2.Controls.Add(Me.lbllring)
        Me.Panel2.Controls.Add(Me.lblllittle)
        Me.Panel2.Controls.Add(Me.pichands)
        Me.Panel2.Location = New System.Drawing.Point(92, 91)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(774, 485)
        Me.Panel2.TabIndex = 12
        '
        'lblrlittle
        '
        Me.lblrlittle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblrlittle.Location = New System.Drawing.Point(655, 85)
        Me.lblrlittle.Name = "lblrlittle"
        Me.lblrlittle.Size = New System.Drawing.Size(46, 50)
        Me.lblrlittle.TabIndex = 12
        '
        'lblrring
        '
        Me.lblrring.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblrring.Location = New System.Drawing.Point(597, 26)
        Me.lblrring.Name = "lblrring"
        Me.lblrring.Size = New System.Drawing.Size(46, 50)
        Me.lblrring.TabIndex = 11
        '
        'lblrmiddle
        '
        Me.lblrmiddle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblrmiddle.Location = New System.Drawing.Point(536, 8)
        Me.lblrmiddle.Name = "lblrmiddle"
        Me.lblrmiddle.Size = New System.Drawing.Size(46, 50)
        Me.lblrmiddle.TabIndex = 10
        '
        'lblrindex
        '
        Me.lblrindex.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblrindex.Location = New System.Drawing.Point(465, 50)
        Me.lblrindex.Name = "lblrindex"
        Me.lblrindex.Size = New System.Drawing.Size(46, 50)
        Me.lblrindex.TabIndex = 9
        '
        'lblrthumb
        '
        Me.lblrthumb.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblrthumb.Location = New System.Drawing.Point(390, 209)
        Me.lblrthumb.Name = "lblrthumb"
        Me.lblrthumb.Size = New System.Drawing.Size(54, 63)
        Me.lblrthumb.TabIndex = 8
        '
        'lbllthumb
        '
        Me.lbllthumb.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbllthumb.Location = New System.Drawing.Point(331, 209)
        Me.lbllthumb.Name = "lbllthumb"
        Me.lbllthumb.Size = New System.Drawing.Size(53, 50)
        Me.lbllthumb.TabIndex = 7
        '
        'lbllindex
        '
        Me.lbllindex.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbllindex.Location = New System.Drawing.Point(261, 41)
        Me.lbllindex.Name = "lbllindex"
        Me.lbllindex.Size = New System.Drawing.Size(46, 50)
        Me.lbllindex.TabIndex = 6
        '
        'lbllmiddle
        '
        Me.lbllmiddle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbllmiddle.Location = New System.Drawing.Point(186, 8)
        Me.lbllmiddle.Name = "lbllmiddle"
        Me.lbllmiddle.Size = New System.Drawing.Size(46, 50)
        Me.lbllmiddle.TabIndex = 5
        '
        'lbllring
        '
        Me.lbllring.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbllring.Location = New System.Drawing.Point(118, 17)
        Me.lbllring.Name = "lbllring"
        Me.lbllring.Size = New System.Drawing.Size(46, 50)
        Me.lbllring.TabIndex = 4
        '
        'lblllittle
        '
        Me.lblllittle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblllittle.Location = New System.Drawing.Point(43, 67)
        Me.lblllittle.Name = "lblllittle"
        Me.lblllittle.Size = New System.Drawing.Size(57, 50)
        Me.lblllittle.TabIndex = 3
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.SteelBlue
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl2.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(956, 71)
        Me.LabelControl2.TabIndex = 11
        Me.LabelControl2.Text = "Select which finger you want to register"
        '
        'XTPRegisterFinger
        '
        Me.XTPRegisterFinger.Controls.Add(Me.picprint)
        Me.XTPRegisterFinger.Controls.Add(Me.lblcount)
        Me.XTPRegisterFinger.Controls.Add(Me.lblregisterfinger)
        Me.XTPRegisterFinger.Name = "XTPRegisterFinger"
        Me.XTPRegisterFinger.Size = New System.Drawing.Size(956, 621)
        Me.XTPRegisterFinger.Text = "register finger"
        '
        'picprint
        '
        Me.picprint.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.picprint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picprint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picprint.Location = New System.Drawing.Point(303, 156)
        Me.picprint.Name = "picprint"
        Me.picprint.Size = New System.Drawing.Size(348, 379)
        Me.picprint.TabIndex = 14
        Me.picprint.TabStop = False
        '
        'lblcount
        '
        Me.lblcount.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcount.Appearance.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblcount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblcount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblcount.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblcount.Location = New System.Drawing.Point(0, 71)
        Me.lblcount.Name = "lblcount"
        Me.lblcount.Size = New System.Drawing.Size(956, 71)
        Me.lblcount.TabIndex = 13
        Me.lblcount.Text = "0"
        '
        'lblregisterfinger
        '
        Me.lblregisterfinger.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblregisterfinger.Appearance.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblregisterfinger.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblregisterfinger.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblregisterfinger.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblregisterfinger.Location = New System.Drawing.Point(0, 0)
        Me.lblregisterfinger.Name = "lblregisterfinger"
        Me.lblregisterfinger.Size = New System.Drawing.Size(956, 71)
        Me.lblregisterfinger.TabIndex = 12
        Me.lblregisterfinger.Text = "Place your right index finger on and off the reader 4 times"
        '
        'XTPComplete
        '
        Me.XTPComplete.Controls.Add(Me.Panel3)
        Me.XTPComplete.Controls.Add(Me.lblcomplete)
        Me.XTPComplete.Name = "XTPComplete"
        Me.XTPComplete.Size = New System.Drawing.Size(956, 621)
        Me.XTPComplete.Text = "complete"
        '
        'Panel3
        '
        Me.Panel3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel3.Controls.Add(Me.btnsave)
        Me.Panel3.Controls.Add(Me.txtdescription)
        Me.Panel3.Location = New System.Drawing.Point(235, 111)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(487, 159)
        Me.Panel3.TabIndex = 14
        '
        'btnsave
        '
        Me.btnsave.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnsave.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsave.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnsave.Appearance.Options.UseBackColor = True
        Me.btnsave.Appearance.Options.UseFont = True
        Me.btnsave.Appearance.Options.UseForeColor = True
        Me.btnsave.BackgroundImage = Global.GarbeRex.My.Resources.Resources.large_tile_blue
        Me.btnsave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnsave.Location = New System.Drawing.Point(153, 77)
        Me.btnsave.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnsave.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(194, 44)
        Me.btnsave.TabIndex = 1
        Me.btnsave.Text = "Save"
        '
        'txtdescription
        '
        Me.txtdescription.Location = New System.Drawing.Point(32, 23)
        Me.txtdescription.Name = "txtdescription"
        Me.txtdescription.Size = New System.Drawing.Size(420, 20)
        Me.txtdescription.TabIndex = 0
        '
        'lblcomplete
        '
        Me.lblcomplete.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcomplete.Appearance.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblcomplete.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblcomplete.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblcomplete.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblcomplete.Location = New System.Drawing.Point(0, 0)
        Me.lblcomplete.Name = "lblcomplete"
        Me.lblcomplete.Size = New System.Drawing.Size(956, 71)
        Me.lblcomplete.TabIndex = 13
        Me.lblcomplete.Text = "Please confirm the description and save the fingerprint!"
        '
        'ctrConsoleFingerPrintEnrollment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.XTCRegister)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TileNavPane1)
        Me.Name = "ctrConsoleFingerPrintEnrollment"
        Me.Size = New System.Drawing.Size(1243, 711)
        Me.Panel1.ResumeLayout(False)
        CType(Me.GCPrints, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WinExplorerView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageEdit9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageEdit10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pichands, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XTCRegister, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XTCRegister.ResumeLayout(False)
        Me.XTPStart.ResumeLayout(False)
        Me.XTPSelectFinger.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.XTPRegisterFinger.ResumeLayout(False)
        CType(Me.picprint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XTPComplete.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.txtdescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GCPrints As DevExpress.XtraGrid.GridControl
    Friend WithEvents WinExplorerView5 As DevExpress.XtraGrid.Views.WinExplorer.WinExplorerView
    Friend WithEvents GridColumn75 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn76 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn120 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemPictureEdit9 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents GCID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Sort As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Tags As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageEdit9 As DevExpress.XtraEditors.Repository.RepositoryItemImageEdit
    Friend WithEvents RepositoryItemImageEdit10 As DevExpress.XtraEditors.Repository.RepositoryItemImageEdit
    Friend WithEvents TileNavPane1 As DevExpress.XtraBars.Navigation.TileNavPane
    Friend WithEvents pichands As System.Windows.Forms.PictureBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XTCRegister As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XTPStart As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TCStart As DevExpress.XtraEditors.TileControl
    Friend WithEvents TileGroup2 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents TIBegin As DevExpress.XtraEditors.TileItem
    Friend WithEvents XTPSelectFinger As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents navDelete As DevExpress.XtraBars.Navigation.NavButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XTPRegisterFinger As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lblcount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblregisterfinger As DevExpress.XtraEditors.LabelControl
    Friend WithEvents picprint As System.Windows.Forms.PictureBox
    Friend WithEvents lblrlittle As System.Windows.Forms.Label
    Friend WithEvents lblrring As System.Windows.Forms.Label
    Friend WithEvents lblrmiddle As System.Windows.Forms.Label
    Friend WithEvents lblrindex As System.Windows.Forms.Label
    Friend WithEvents lblrthumb As System.Windows.Forms.Label
    Friend WithEvents lbllthumb As System.Windows.Forms.Label
    Friend WithEvents lbllindex As System.Windows.Forms.Label
    Friend WithEvents lbllmiddle As System.Windows.Forms.Label
    Friend WithEvents lbllring As System.Windows.Forms.Label
    Friend WithEvents lblllittle As System.Windows.Forms.Label
    Friend WithEvents XTPComplete As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lblcomplete As DevExpress.XtraEditors.LabelControl
    Friend WithEvents navstartagain As DevExpress.XtraBars.Navigation.NavButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btnsave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtdescription As DevExpress.XtraEditors.TextEdit

End Class
