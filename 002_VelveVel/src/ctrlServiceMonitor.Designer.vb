<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ctrlServiceMonitor
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctrlServiceMonitor))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.eventGridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.eventTimeColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.eventTypeColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.eventMessageColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.serviceStatusLabel = New DevExpress.XtraEditors.LabelControl()
        Me.stopStartButton = New DevExpress.XtraEditors.SimpleButton()
        Me.restartButton = New DevExpress.XtraEditors.SimpleButton()
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.SimpleSeparator1 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.refreshGridButton = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eventGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.GridControl1)
        Me.LayoutControl1.Controls.Add(Me.serviceStatusLabel)
        Me.LayoutControl1.Controls.Add(Me.stopStartButton)
        Me.LayoutControl1.Controls.Add(Me.restartButton)
        Me.LayoutControl1.Controls.Add(Me.MemoEdit1)
        Me.LayoutControl1.Controls.Add(Me.refreshGridButton)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(424, 397, 650, 400)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1158, 552)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'GridControl1
        '
        Me.GridControl1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridControl1.Location = New System.Drawing.Point(12, 151)
        Me.GridControl1.MainView = Me.eventGridView
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1134, 227)
        Me.GridControl1.TabIndex = 7
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.eventGridView})
        '
        'eventGridView
        '
        Me.eventGridView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.eventTimeColumn, Me.eventTypeColumn, Me.eventMessageColumn})
        Me.eventGridView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        Me.eventGridView.GridControl = Me.GridControl1
        Me.eventGridView.Name = "eventGridView"
        Me.eventGridView.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.eventGridView.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.eventGridView.OptionsBehavior.Editable = False
        Me.eventGridView.OptionsBehavior.ReadOnly = True
        Me.eventGridView.OptionsMenu.EnableGroupPanelMenu = False
        Me.eventGridView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.eventGridView.OptionsView.ShowGroupPanel = False
        '
        'eventTimeColumn
        '
        Me.eventTimeColumn.Caption = "Date and Time"
        Me.eventTimeColumn.DisplayFormat.FormatString = "dd/MM/yyyy HH:mm:ss"
        Me.eventTimeColumn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.eventTimeColumn.FieldName = "TimeWritten"
        Me.eventTimeColumn.Name = "eventTimeColumn"
        Me.eventTimeColumn.Visible = True
        Me.eventTimeColumn.VisibleIndex = 0
        Me.eventTimeColumn.Width = 150
        '
        'eventTypeColumn
        '
        Me.eventTypeColumn.Caption = "Event Type"
        Me.eventTypeColumn.FieldName = "EntryType"
        Me.eventTypeColumn.Name = "eventTypeColumn"
        Me.eventTypeColumn.Visible = True
        Me.eventTypeColumn.VisibleIndex = 1
        Me.eventTypeColumn.Width = 150
        '
        'eventMessageColumn
        '
        Me.eventMessageColumn.Caption = "Message"
        Me.eventMessageColumn.FieldName = "Message"
        Me.eventMessageColumn.Name = "eventMessageColumn"
        Me.eventMessageColumn.Visible = True
        Me.eventMessageColumn.VisibleIndex = 2
        '
        'serviceStatusLabel
        '
        Me.serviceStatusLabel.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!)
        Me.serviceStatusLabel.Appearance.Image = CType(resources.GetObject("serviceStatusLabel.Appearance.Image"), System.Drawing.Image)
        Me.serviceStatusLabel.Appearance.Options.UseFont = True
        Me.serviceStatusLabel.Appearance.Options.UseImage = True
        Me.serviceStatusLabel.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.RightCenter
        Me.serviceStatusLabel.Location = New System.Drawing.Point(12, 12)
        Me.serviceStatusLabel.Name = "serviceStatusLabel"
        Me.serviceStatusLabel.Size = New System.Drawing.Size(170, 36)
        Me.serviceStatusLabel.StyleController = Me.LayoutControl1
        Me.serviceStatusLabel.TabIndex = 4
        Me.serviceStatusLabel.Text = "Service Status"
        Me.serviceStatusLabel.ToolTip = "Current service status"
        '
        'stopStartButton
        '
        Me.stopStartButton.AutoWidthInLayoutControl = True
        Me.stopStartButton.ImageOptions.Image = CType(resources.GetObject("stopStartButton.ImageOptions.Image"), System.Drawing.Image)
        Me.stopStartButton.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.stopStartButton.Location = New System.Drawing.Point(17, 79)
        Me.stopStartButton.Name = "stopStartButton"
        Me.stopStartButton.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.stopStartButton.Size = New System.Drawing.Size(40, 38)
        Me.stopStartButton.StyleController = Me.LayoutControl1
        Me.stopStartButton.TabIndex = 5
        Me.stopStartButton.ToolTip = "Start/Stop the service"
        '
        'restartButton
        '
        Me.restartButton.AutoWidthInLayoutControl = True
        Me.restartButton.ImageOptions.Image = CType(resources.GetObject("restartButton.ImageOptions.Image"), System.Drawing.Image)
        Me.restartButton.Location = New System.Drawing.Point(71, 79)
        Me.restartButton.Name = "restartButton"
        Me.restartButton.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.restartButton.Size = New System.Drawing.Size(40, 38)
        Me.restartButton.StyleController = Me.LayoutControl1
        Me.restartButton.TabIndex = 6
        Me.restartButton.ToolTip = "Restart the service"
        '
        'MemoEdit1
        '
        Me.MemoEdit1.Location = New System.Drawing.Point(12, 423)
        Me.MemoEdit1.Name = "MemoEdit1"
        Me.MemoEdit1.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MemoEdit1.Properties.Appearance.Options.UseFont = True
        Me.MemoEdit1.Properties.ReadOnly = True
        Me.MemoEdit1.Size = New System.Drawing.Size(1134, 54)
        Me.MemoEdit1.StyleController = Me.LayoutControl1
        Me.MemoEdit1.TabIndex = 8
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.EmptySpaceItem1, Me.SimpleSeparator1, Me.LayoutControlItem3, Me.LayoutControlItem2, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.EmptySpaceItem2, Me.LayoutControlItem6})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1158, 552)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.serviceStatusLabel
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1138, 40)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 469)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(1138, 63)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'SimpleSeparator1
        '
        Me.SimpleSeparator1.AllowHotTrack = False
        Me.SimpleSeparator1.Location = New System.Drawing.Point(0, 40)
        Me.SimpleSeparator1.Name = "SimpleSeparator1"
        Me.SimpleSeparator1.Size = New System.Drawing.Size(1138, 22)
        Me.SimpleSeparator1.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 10, 10)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.restartButton
        Me.LayoutControlItem3.Location = New System.Drawing.Point(54, 62)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(1084, 52)
        Me.LayoutControlItem3.Spacing = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.stopStartButton
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 62)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(54, 52)
        Me.LayoutControlItem2.Spacing = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem4.Control = Me.GridControl1
        Me.LayoutControlItem4.CustomizationFormText = "Event Log"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 124)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(1138, 246)
        Me.LayoutControlItem4.Text = "Event Log"
        Me.LayoutControlItem4.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(83, 12)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.AppearanceItemCaption.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!)
        Me.LayoutControlItem5.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem5.Control = Me.MemoEdit1
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 396)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(1138, 73)
        Me.LayoutControlItem5.Text = "Event Message"
        Me.LayoutControlItem5.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(83, 12)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 114)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(1138, 10)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'refreshGridButton
        '
        Me.refreshGridButton.AutoWidthInLayoutControl = True
        Me.refreshGridButton.ImageOptions.Image = CType(resources.GetObject("refreshGridButton.ImageOptions.Image"), System.Drawing.Image)
        Me.refreshGridButton.Location = New System.Drawing.Point(1122, 382)
        Me.refreshGridButton.Name = "refreshGridButton"
        Me.refreshGridButton.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.refreshGridButton.Size = New System.Drawing.Size(24, 22)
        Me.refreshGridButton.StyleController = Me.LayoutControl1
        Me.refreshGridButton.TabIndex = 9
        Me.refreshGridButton.ToolTip = "Refresh event log"
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.refreshGridButton
        Me.LayoutControlItem6.ControlAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 370)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(1138, 26)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'ctrlServiceMonitor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.LayoutControl1)
        Me.Name = "ctrlServiceMonitor"
        Me.Size = New System.Drawing.Size(1158, 552)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eventGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents serviceStatusLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents stopStartButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents restartButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SimpleSeparator1 As DevExpress.XtraLayout.SimpleSeparator
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents eventGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents MemoEdit1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents eventTimeColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents eventTypeColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents eventMessageColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents refreshGridButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
End Class
