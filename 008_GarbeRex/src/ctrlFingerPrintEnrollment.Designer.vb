<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrlFingerPrintEnrollment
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
        Dim TileItemElement1 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement2 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement3 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement4 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement5 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement6 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement7 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement8 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement9 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement10 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblFingerProcessToUse = New DevExpress.XtraEditors.LabelControl()
        Me.lblFingerBeingUsed = New DevExpress.XtraEditors.LabelControl()
        Me.cmdUndoFingerSelection = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.lblFingerCounter = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblFingerBeingUsedLayoutItem = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblFingerProcessToUseLayoutItem = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblImageQuality = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.lblFingerCounterLayoutItem = New DevExpress.XtraLayout.LayoutControlItem()
        Me.tcLeftHandFingers = New DevExpress.XtraEditors.TileControl()
        Me.TileGroup2 = New DevExpress.XtraEditors.TileGroup()
        Me.TILeftHandFinger1 = New DevExpress.XtraEditors.TileItem()
        Me.TILeftHandFinger2 = New DevExpress.XtraEditors.TileItem()
        Me.TILeftHandFinger3 = New DevExpress.XtraEditors.TileItem()
        Me.TILeftHandFinger4 = New DevExpress.XtraEditors.TileItem()
        Me.TILeftHandFinger5 = New DevExpress.XtraEditors.TileItem()
        Me.tcRightHandFingers = New DevExpress.XtraEditors.TileControl()
        Me.TileGroup1 = New DevExpress.XtraEditors.TileGroup()
        Me.TIRightHandFinger1 = New DevExpress.XtraEditors.TileItem()
        Me.TIRightHandFinger2 = New DevExpress.XtraEditors.TileItem()
        Me.TIRightHandFinger3 = New DevExpress.XtraEditors.TileItem()
        Me.TIRightHandFinger4 = New DevExpress.XtraEditors.TileItem()
        Me.TIRightHandFinger5 = New DevExpress.XtraEditors.TileItem()
        Me.objTimer = New System.Windows.Forms.Timer()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFingerBeingUsedLayoutItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFingerProcessToUseLayoutItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblImageQuality, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFingerCounterLayoutItem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(473, 22)
        Me.LabelControl1.StyleController = Me.LayoutControl1
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Please Select Which Finger You Would Like To Enrol"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.PictureBox1)
        Me.LayoutControl1.Controls.Add(Me.lblFingerProcessToUse)
        Me.LayoutControl1.Controls.Add(Me.lblFingerBeingUsed)
        Me.LayoutControl1.Controls.Add(Me.cmdUndoFingerSelection)
        Me.LayoutControl1.Controls.Add(Me.LabelControl1)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton1)
        Me.LayoutControl1.Controls.Add(Me.lblFingerCounter)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(298, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(583, 737)
        Me.LayoutControl1.TabIndex = 6
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(12, 116)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(559, 559)
        Me.PictureBox1.TabIndex = 7
        Me.PictureBox1.TabStop = False
        '
        'lblFingerProcessToUse
        '
        Me.lblFingerProcessToUse.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFingerProcessToUse.Location = New System.Drawing.Point(12, 64)
        Me.lblFingerProcessToUse.Name = "lblFingerProcessToUse"
        Me.lblFingerProcessToUse.Size = New System.Drawing.Size(473, 22)
        Me.lblFingerProcessToUse.StyleController = Me.LayoutControl1
        Me.lblFingerProcessToUse.TabIndex = 6
        Me.lblFingerProcessToUse.Text = "Please Select Which Finger You Would Like To Enrol"
        Me.lblFingerProcessToUse.Visible = False
        '
        'lblFingerBeingUsed
        '
        Me.lblFingerBeingUsed.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFingerBeingUsed.Location = New System.Drawing.Point(12, 38)
        Me.lblFingerBeingUsed.Name = "lblFingerBeingUsed"
        Me.lblFingerBeingUsed.Size = New System.Drawing.Size(473, 22)
        Me.lblFingerBeingUsed.StyleController = Me.LayoutControl1
        Me.lblFingerBeingUsed.TabIndex = 5
        Me.lblFingerBeingUsed.Text = "Please Select Which Finger You Would Like To Enrol"
        Me.lblFingerBeingUsed.Visible = False
        '
        'cmdUndoFingerSelection
        '
        Me.cmdUndoFingerSelection.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUndoFingerSelection.Appearance.Options.UseFont = True
        Me.cmdUndoFingerSelection.Location = New System.Drawing.Point(12, 696)
        Me.cmdUndoFingerSelection.Name = "cmdUndoFingerSelection"
        Me.cmdUndoFingerSelection.Size = New System.Drawing.Size(277, 29)
        Me.cmdUndoFingerSelection.StyleController = Me.LayoutControl1
        Me.cmdUndoFingerSelection.TabIndex = 3
        Me.cmdUndoFingerSelection.Text = "Re-Select Finger"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Location = New System.Drawing.Point(293, 696)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(278, 29)
        Me.SimpleButton1.StyleController = Me.LayoutControl1
        Me.SimpleButton1.TabIndex = 4
        Me.SimpleButton1.Text = "SimpleButton1"
        '
        'lblFingerCounter
        '
        Me.lblFingerCounter.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFingerCounter.Location = New System.Drawing.Point(12, 90)
        Me.lblFingerCounter.Name = "lblFingerCounter"
        Me.lblFingerCounter.Size = New System.Drawing.Size(473, 22)
        Me.lblFingerCounter.StyleController = Me.LayoutControl1
        Me.lblFingerCounter.TabIndex = 6
        Me.lblFingerCounter.Text = "Please Select Which Finger You Would Like To Enrol"
        Me.lblFingerCounter.Visible = False
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.lblFingerBeingUsedLayoutItem, Me.LayoutControlItem4, Me.lblFingerProcessToUseLayoutItem, Me.LayoutControlItem6, Me.lblImageQuality, Me.lblFingerCounterLayoutItem})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(583, 737)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.cmdUndoFingerSelection
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 684)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(281, 33)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.SimpleButton1
        Me.LayoutControlItem2.Location = New System.Drawing.Point(281, 684)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(282, 33)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'lblFingerBeingUsedLayoutItem
        '
        Me.lblFingerBeingUsedLayoutItem.Control = Me.lblFingerBeingUsed
        Me.lblFingerBeingUsedLayoutItem.Location = New System.Drawing.Point(0, 26)
        Me.lblFingerBeingUsedLayoutItem.Name = "lblFingerBeingUsedLayoutItem"
        Me.lblFingerBeingUsedLayoutItem.Size = New System.Drawing.Size(563, 26)
        Me.lblFingerBeingUsedLayoutItem.TextSize = New System.Drawing.Size(0, 0)
        Me.lblFingerBeingUsedLayoutItem.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.LabelControl1
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(563, 26)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'lblFingerProcessToUseLayoutItem
        '
        Me.lblFingerProcessToUseLayoutItem.Control = Me.lblFingerProcessToUse
        Me.lblFingerProcessToUseLayoutItem.Location = New System.Drawing.Point(0, 52)
        Me.lblFingerProcessToUseLayoutItem.Name = "lblFingerProcessToUseLayoutItem"
        Me.lblFingerProcessToUseLayoutItem.Size = New System.Drawing.Size(563, 26)
        Me.lblFingerProcessToUseLayoutItem.TextSize = New System.Drawing.Size(0, 0)
        Me.lblFingerProcessToUseLayoutItem.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.PictureBox1
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 104)
        Me.LayoutControlItem6.MinSize = New System.Drawing.Size(104, 24)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(563, 563)
        Me.LayoutControlItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'lblImageQuality
        '
        Me.lblImageQuality.AllowHotTrack = False
        Me.lblImageQuality.Location = New System.Drawing.Point(0, 667)
        Me.lblImageQuality.MaxSize = New System.Drawing.Size(563, 17)
        Me.lblImageQuality.MinSize = New System.Drawing.Size(563, 17)
        Me.lblImageQuality.Name = "lblImageQuality"
        Me.lblImageQuality.Size = New System.Drawing.Size(563, 17)
        Me.lblImageQuality.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lblImageQuality.TextSize = New System.Drawing.Size(99, 13)
        '
        'lblFingerCounterLayoutItem
        '
        Me.lblFingerCounterLayoutItem.Control = Me.lblFingerCounter
        Me.lblFingerCounterLayoutItem.CustomizationFormText = "LayoutControlItem5"
        Me.lblFingerCounterLayoutItem.Location = New System.Drawing.Point(0, 78)
        Me.lblFingerCounterLayoutItem.Name = "lblFingerCounterLayoutItem"
        Me.lblFingerCounterLayoutItem.Size = New System.Drawing.Size(563, 26)
        Me.lblFingerCounterLayoutItem.Text = "LayoutControlItem5"
        Me.lblFingerCounterLayoutItem.TextSize = New System.Drawing.Size(0, 0)
        Me.lblFingerCounterLayoutItem.TextVisible = False
        '
        'tcLeftHandFingers
        '
        Me.tcLeftHandFingers.AppearanceGroupText.Font = New System.Drawing.Font("Arial Rounded MT Bold", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcLeftHandFingers.AppearanceGroupText.Options.UseFont = True
        Me.tcLeftHandFingers.Dock = System.Windows.Forms.DockStyle.Left
        Me.tcLeftHandFingers.DragSize = New System.Drawing.Size(0, 0)
        Me.tcLeftHandFingers.Groups.Add(Me.TileGroup2)
        Me.tcLeftHandFingers.Location = New System.Drawing.Point(0, 0)
        Me.tcLeftHandFingers.MaxId = 5
        Me.tcLeftHandFingers.Name = "tcLeftHandFingers"
        Me.tcLeftHandFingers.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tcLeftHandFingers.ShowGroupText = True
        Me.tcLeftHandFingers.Size = New System.Drawing.Size(298, 737)
        Me.tcLeftHandFingers.TabIndex = 1
        Me.tcLeftHandFingers.Text = "TileControl1"
        '
        'TileGroup2
        '
        Me.TileGroup2.Items.Add(Me.TILeftHandFinger1)
        Me.TileGroup2.Items.Add(Me.TILeftHandFinger2)
        Me.TileGroup2.Items.Add(Me.TILeftHandFinger3)
        Me.TileGroup2.Items.Add(Me.TILeftHandFinger4)
        Me.TileGroup2.Items.Add(Me.TILeftHandFinger5)
        Me.TileGroup2.Name = "TileGroup2"
        Me.TileGroup2.Text = "Left Hand"
        '
        'TILeftHandFinger1
        '
        TileItemElement1.Text = "Finger 1"
        Me.TILeftHandFinger1.Elements.Add(TileItemElement1)
        Me.TILeftHandFinger1.Id = 0
        Me.TILeftHandFinger1.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TILeftHandFinger1.Name = "TILeftHandFinger1"
        '
        'TILeftHandFinger2
        '
        TileItemElement2.Text = "Finger 2"
        Me.TILeftHandFinger2.Elements.Add(TileItemElement2)
        Me.TILeftHandFinger2.Id = 1
        Me.TILeftHandFinger2.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TILeftHandFinger2.Name = "TILeftHandFinger2"
        '
        'TILeftHandFinger3
        '
        TileItemElement3.Text = "Finger 3"
        Me.TILeftHandFinger3.Elements.Add(TileItemElement3)
        Me.TILeftHandFinger3.Id = 2
        Me.TILeftHandFinger3.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TILeftHandFinger3.Name = "TILeftHandFinger3"
        '
        'TILeftHandFinger4
        '
        TileItemElement4.Text = "Finger 4"
        Me.TILeftHandFinger4.Elements.Add(TileItemElement4)
        Me.TILeftHandFinger4.Id = 3
        Me.TILeftHandFinger4.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TILeftHandFinger4.Name = "TILeftHandFinger4"
        '
        'TILeftHandFinger5
        '
        TileItemElement5.Text = "Finger 5"
        Me.TILeftHandFinger5.Elements.Add(TileItemElement5)
        Me.TILeftHandFinger5.Id = 4
        Me.TILeftHandFinger5.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TILeftHandFinger5.Name = "TILeftHandFinger5"
        '
        'tcRightHandFingers
        '
        Me.tcRightHandFingers.AppearanceGroupText.Font = New System.Drawing.Font("Arial Rounded MT Bold", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcRightHandFingers.AppearanceGroupText.Options.UseFont = True
        Me.tcRightHandFingers.Dock = System.Windows.Forms.DockStyle.Right
        Me.tcRightHandFingers.DragSize = New System.Drawing.Size(0, 0)
        Me.tcRightHandFingers.Groups.Add(Me.TileGroup1)
        Me.tcRightHandFingers.Location = New System.Drawing.Point(881, 0)
        Me.tcRightHandFingers.MaxId = 5
        Me.tcRightHandFingers.Name = "tcRightHandFingers"
        Me.tcRightHandFingers.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tcRightHandFingers.ShowGroupText = True
        Me.tcRightHandFingers.Size = New System.Drawing.Size(298, 737)
        Me.tcRightHandFingers.TabIndex = 2
        Me.tcRightHandFingers.Text = "TileControl1"
        '
        'TileGroup1
        '
        Me.TileGroup1.Items.Add(Me.TIRightHandFinger1)
        Me.TileGroup1.Items.Add(Me.TIRightHandFinger2)
        Me.TileGroup1.Items.Add(Me.TIRightHandFinger3)
        Me.TileGroup1.Items.Add(Me.TIRightHandFinger4)
        Me.TileGroup1.Items.Add(Me.TIRightHandFinger5)
        Me.TileGroup1.Name = "TileGroup1"
        Me.TileGroup1.Text = "Right Hand"
        '
        'TIRightHandFinger1
        '
        TileItemElement6.Text = "Finger 1"
        Me.TIRightHandFinger1.Elements.Add(TileItemElement6)
        Me.TIRightHandFinger1.Id = 0
        Me.TIRightHandFinger1.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TIRightHandFinger1.Name = "TIRightHandFinger1"
        '
        'TIRightHandFinger2
        '
        TileItemElement7.Text = "Finger 2"
        Me.TIRightHandFinger2.Elements.Add(TileItemElement7)
        Me.TIRightHandFinger2.Id = 1
        Me.TIRightHandFinger2.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TIRightHandFinger2.Name = "TIRightHandFinger2"
        '
        'TIRightHandFinger3
        '
        TileItemElement8.Text = "Finger 3"
        Me.TIRightHandFinger3.Elements.Add(TileItemElement8)
        Me.TIRightHandFinger3.Id = 2
        Me.TIRightHandFinger3.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TIRightHandFinger3.Name = "TIRightHandFinger3"
        '
        'TIRightHandFinger4
        '
        TileItemElement9.Text = "Finger 4"
        Me.TIRightHandFinger4.Elements.Add(TileItemElement9)
        Me.TIRightHandFinger4.Id = 3
        Me.TIRightHandFinger4.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TIRightHandFinger4.Name = "TIRightHandFinger4"
        '
        'TIRightHandFinger5
        '
        TileItemElement10.Text = "Finger 5"
        Me.TIRightHandFinger5.Elements.Add(TileItemElement10)
        Me.TIRightHandFinger5.Id = 4
        Me.TIRightHandFinger5.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TIRightHandFinger5.Name = "TIRightHandFinger5"
        '
        'objTimer
        '
        Me.objTimer.Interval = 1000
        '
        'ctrlFingerPrintEnrollment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.tcRightHandFingers)
        Me.Controls.Add(Me.tcLeftHandFingers)
        Me.Name = "ctrlFingerPrintEnrollment"
        Me.Size = New System.Drawing.Size(1179, 737)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFingerBeingUsedLayoutItem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFingerProcessToUseLayoutItem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblImageQuality, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFingerCounterLayoutItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tcLeftHandFingers As DevExpress.XtraEditors.TileControl
    Friend WithEvents TileGroup2 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents TILeftHandFinger1 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TILeftHandFinger2 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TILeftHandFinger3 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TILeftHandFinger4 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TILeftHandFinger5 As DevExpress.XtraEditors.TileItem
    Friend WithEvents tcRightHandFingers As DevExpress.XtraEditors.TileControl
    Friend WithEvents TileGroup1 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents TIRightHandFinger1 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TIRightHandFinger2 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TIRightHandFinger3 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TIRightHandFinger4 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TIRightHandFinger5 As DevExpress.XtraEditors.TileItem
    Friend WithEvents cmdUndoFingerSelection As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblFingerBeingUsed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents lblFingerProcessToUse As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblFingerBeingUsedLayoutItem As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblFingerProcessToUseLayoutItem As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblImageQuality As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents objTimer As System.Windows.Forms.Timer
    Friend WithEvents lblFingerCounter As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFingerCounterLayoutItem As DevExpress.XtraLayout.LayoutControlItem
End Class
