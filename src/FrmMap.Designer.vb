Option Explicit On

Partial Class FrmMap
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMap))
        Me.ToolStripMap = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonEdit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonNewMap = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonOpen = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonDelete = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonRotate = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonDuplicate = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonBring2Front = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonSend2Back = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonNewLane = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonNewDivider = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonNewPaver = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonNewLabel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonNewDetector = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonNewSignal = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonNewPhoto = New System.Windows.Forms.ToolStripButton()
        Me.TimerScanMap = New System.Windows.Forms.Timer(Me.components)
        Me.btnTest = New System.Windows.Forms.Button()
        Me.ContextMenuStripSignal = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItemSignalParams = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModifySignalParametersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ContextMenuStripDetector = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItemDetectorParams = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModifyDetectorParametersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStripMap = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItemEditMode = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.FileToolStripMenuItemNewMap = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.FileToolStripMenuItemOpenMap = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenMapAsOverlayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItemSaveMap = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.Recent1MapToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Recent2MapToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Recent3MapToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Recent4MapToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Recent5MapToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.FileToolStripMenuItemCloseMap = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStripPinned = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PinnedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStripMAP = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusCMUEnable = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripCMUFlash = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripMap.SuspendLayout()
        Me.ContextMenuStripSignal.SuspendLayout()
        Me.ContextMenuStripDetector.SuspendLayout()
        Me.MenuStripMap.SuspendLayout()
        Me.ContextMenuStripPinned.SuspendLayout()
        Me.StatusStripMAP.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStripMap
        '
        Me.ToolStripMap.AutoSize = False
        Me.ToolStripMap.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonEdit, Me.ToolStripSeparator2, Me.ToolStripButtonNewMap, Me.ToolStripButtonOpen, Me.ToolStripButtonSave, Me.ToolStripSeparator1, Me.ToolStripButtonDelete, Me.ToolStripButtonRotate, Me.ToolStripButtonDuplicate, Me.ToolStripButtonBring2Front, Me.ToolStripButtonSend2Back, Me.ToolStripSeparator3, Me.ToolStripButtonNewLane, Me.ToolStripButtonNewDivider, Me.ToolStripButtonNewPaver, Me.ToolStripButtonNewLabel, Me.ToolStripSeparator4, Me.ToolStripButtonNewDetector, Me.ToolStripSeparator5, Me.ToolStripButtonNewSignal, Me.ToolStripSeparator6, Me.ToolStripButtonNewPhoto})
        Me.ToolStripMap.Location = New System.Drawing.Point(0, 24)
        Me.ToolStripMap.Name = "ToolStripMap"
        Me.ToolStripMap.Size = New System.Drawing.Size(1184, 60)
        Me.ToolStripMap.TabIndex = 1
        '
        'ToolStripButtonEdit
        '
        Me.ToolStripButtonEdit.AutoSize = False
        Me.ToolStripButtonEdit.Image = My.Resources.Resources.editOff40x40
        Me.ToolStripButtonEdit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonEdit.Name = "ToolStripButtonEdit"
        Me.ToolStripButtonEdit.Size = New System.Drawing.Size(60, 60)
        Me.ToolStripButtonEdit.Text = "Run Mode"
        Me.ToolStripButtonEdit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButtonEdit.ToolTipText = "Click to toggle Edit function"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 60)
        '
        'ToolStripButtonNewMap
        '
        Me.ToolStripButtonNewMap.AutoSize = False
        Me.ToolStripButtonNewMap.Enabled = False
        Me.ToolStripButtonNewMap.Image = CType(resources.GetObject("ToolStripButtonNewMap.Image"), System.Drawing.Image)
        Me.ToolStripButtonNewMap.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonNewMap.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonNewMap.Name = "ToolStripButtonNewMap"
        Me.ToolStripButtonNewMap.Size = New System.Drawing.Size(60, 60)
        Me.ToolStripButtonNewMap.Text = "New Map"
        Me.ToolStripButtonNewMap.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButtonNewMap.ToolTipText = "ToolStripButtonNewMap"
        '
        'ToolStripButtonOpen
        '
        Me.ToolStripButtonOpen.AutoSize = False
        Me.ToolStripButtonOpen.Enabled = False
        Me.ToolStripButtonOpen.Image = My.Resources.Resources.open40x40
        Me.ToolStripButtonOpen.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonOpen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonOpen.Name = "ToolStripButtonOpen"
        Me.ToolStripButtonOpen.Size = New System.Drawing.Size(50, 60)
        Me.ToolStripButtonOpen.Text = "Open"
        Me.ToolStripButtonOpen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButtonOpen.ToolTipText = "Open Map Data"
        '
        'ToolStripButtonSave
        '
        Me.ToolStripButtonSave.AutoSize = False
        Me.ToolStripButtonSave.Enabled = False
        Me.ToolStripButtonSave.Image = My.Resources.Resources.save40x40
        Me.ToolStripButtonSave.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonSave.Name = "ToolStripButtonSave"
        Me.ToolStripButtonSave.Size = New System.Drawing.Size(50, 60)
        Me.ToolStripButtonSave.Text = "Save"
        Me.ToolStripButtonSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButtonSave.ToolTipText = "Save Project & Map Data"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 60)
        '
        'ToolStripButtonDelete
        '
        Me.ToolStripButtonDelete.AutoSize = False
        Me.ToolStripButtonDelete.Enabled = False
        Me.ToolStripButtonDelete.Image = My.Resources.Resources.delete40x40
        Me.ToolStripButtonDelete.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonDelete.Name = "ToolStripButtonDelete"
        Me.ToolStripButtonDelete.Size = New System.Drawing.Size(50, 60)
        Me.ToolStripButtonDelete.Text = "Delete"
        Me.ToolStripButtonDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButtonDelete.ToolTipText = "Delete (Delete key)"
        '
        'ToolStripButtonRotate
        '
        Me.ToolStripButtonRotate.AutoSize = False
        Me.ToolStripButtonRotate.Enabled = False
        Me.ToolStripButtonRotate.Image = My.Resources.Resources.rotate40x40
        Me.ToolStripButtonRotate.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonRotate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonRotate.Name = "ToolStripButtonRotate"
        Me.ToolStripButtonRotate.Size = New System.Drawing.Size(50, 60)
        Me.ToolStripButtonRotate.Text = "Rotate"
        Me.ToolStripButtonRotate.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButtonDuplicate
        '
        Me.ToolStripButtonDuplicate.AutoSize = False
        Me.ToolStripButtonDuplicate.Enabled = False
        Me.ToolStripButtonDuplicate.Image = My.Resources.Resources.Duplicate50x50
        Me.ToolStripButtonDuplicate.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonDuplicate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonDuplicate.Name = "ToolStripButtonDuplicate"
        Me.ToolStripButtonDuplicate.Size = New System.Drawing.Size(60, 60)
        Me.ToolStripButtonDuplicate.Text = "Duplicate"
        Me.ToolStripButtonDuplicate.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButtonDuplicate.ToolTipText = "Duplicate (Ctl-d)"
        '
        'ToolStripButtonBring2Front
        '
        Me.ToolStripButtonBring2Front.AutoSize = False
        Me.ToolStripButtonBring2Front.Enabled = False
        Me.ToolStripButtonBring2Front.Image = My.Resources.Resources.bring_to_front_50
        Me.ToolStripButtonBring2Front.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonBring2Front.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonBring2Front.Name = "ToolStripButtonBring2Front"
        Me.ToolStripButtonBring2Front.Size = New System.Drawing.Size(60, 60)
        Me.ToolStripButtonBring2Front.Text = "SendFront"
        Me.ToolStripButtonBring2Front.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButtonSend2Back
        '
        Me.ToolStripButtonSend2Back.AutoSize = False
        Me.ToolStripButtonSend2Back.Enabled = False
        Me.ToolStripButtonSend2Back.Image = My.Resources.Resources.send_to_back_50
        Me.ToolStripButtonSend2Back.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonSend2Back.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonSend2Back.Name = "ToolStripButtonSend2Back"
        Me.ToolStripButtonSend2Back.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStripButtonSend2Back.Size = New System.Drawing.Size(60, 60)
        Me.ToolStripButtonSend2Back.Text = "SendBack"
        Me.ToolStripButtonSend2Back.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 60)
        '
        'ToolStripButtonNewLane
        '
        Me.ToolStripButtonNewLane.AutoSize = False
        Me.ToolStripButtonNewLane.Enabled = False
        Me.ToolStripButtonNewLane.Image = My.Resources.Resources.Lane_20x40
        Me.ToolStripButtonNewLane.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonNewLane.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonNewLane.Name = "ToolStripButtonNewLane"
        Me.ToolStripButtonNewLane.Size = New System.Drawing.Size(50, 60)
        Me.ToolStripButtonNewLane.Text = "Lane"
        Me.ToolStripButtonNewLane.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButtonNewLane.ToolTipText = "Add New Lane icon"
        '
        'ToolStripButtonNewDivider
        '
        Me.ToolStripButtonNewDivider.AutoSize = False
        Me.ToolStripButtonNewDivider.Enabled = False
        Me.ToolStripButtonNewDivider.Image = My.Resources.Resources.Lane_divider20x40
        Me.ToolStripButtonNewDivider.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonNewDivider.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonNewDivider.Name = "ToolStripButtonNewDivider"
        Me.ToolStripButtonNewDivider.Size = New System.Drawing.Size(50, 60)
        Me.ToolStripButtonNewDivider.Text = "Divider"
        Me.ToolStripButtonNewDivider.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButtonNewPaver
        '
        Me.ToolStripButtonNewPaver.AutoSize = False
        Me.ToolStripButtonNewPaver.Enabled = False
        Me.ToolStripButtonNewPaver.Image = My.Resources.Resources.Paver20x40
        Me.ToolStripButtonNewPaver.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonNewPaver.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonNewPaver.Name = "ToolStripButtonNewPaver"
        Me.ToolStripButtonNewPaver.Size = New System.Drawing.Size(60, 60)
        Me.ToolStripButtonNewPaver.Text = "Paver"
        Me.ToolStripButtonNewPaver.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButtonNewLabel
        '
        Me.ToolStripButtonNewLabel.AutoSize = False
        Me.ToolStripButtonNewLabel.Enabled = False
        Me.ToolStripButtonNewLabel.Image = My.Resources.Resources.Label40x40
        Me.ToolStripButtonNewLabel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonNewLabel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonNewLabel.Name = "ToolStripButtonNewLabel"
        Me.ToolStripButtonNewLabel.Size = New System.Drawing.Size(60, 60)
        Me.ToolStripButtonNewLabel.Text = "Label"
        Me.ToolStripButtonNewLabel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 60)
        '
        'ToolStripButtonNewDetector
        '
        Me.ToolStripButtonNewDetector.AutoSize = False
        Me.ToolStripButtonNewDetector.Enabled = False
        Me.ToolStripButtonNewDetector.Image = My.Resources.Resources.LoopCarMenu20x40
        Me.ToolStripButtonNewDetector.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonNewDetector.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonNewDetector.Name = "ToolStripButtonNewDetector"
        Me.ToolStripButtonNewDetector.Size = New System.Drawing.Size(60, 60)
        Me.ToolStripButtonNewDetector.Text = "Detector"
        Me.ToolStripButtonNewDetector.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 60)
        '
        'ToolStripButtonNewSignal
        '
        Me.ToolStripButtonNewSignal.AutoSize = False
        Me.ToolStripButtonNewSignal.Enabled = False
        Me.ToolStripButtonNewSignal.Image = My.Resources.Resources.Section3_40x40
        Me.ToolStripButtonNewSignal.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonNewSignal.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonNewSignal.Name = "ToolStripButtonNewSignal"
        Me.ToolStripButtonNewSignal.Size = New System.Drawing.Size(60, 60)
        Me.ToolStripButtonNewSignal.Text = "Signal"
        Me.ToolStripButtonNewSignal.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 60)
        '
        'ToolStripButtonNewPhoto
        '
        Me.ToolStripButtonNewPhoto.AutoSize = False
        Me.ToolStripButtonNewPhoto.Enabled = False
        Me.ToolStripButtonNewPhoto.Image = My.Resources.Resources.camera40x40
        Me.ToolStripButtonNewPhoto.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonNewPhoto.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonNewPhoto.Name = "ToolStripButtonNewPhoto"
        Me.ToolStripButtonNewPhoto.Size = New System.Drawing.Size(60, 60)
        Me.ToolStripButtonNewPhoto.Text = "Photo"
        Me.ToolStripButtonNewPhoto.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnTest
        '
        Me.btnTest.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnTest.Location = New System.Drawing.Point(1013, 87)
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Size = New System.Drawing.Size(57, 35)
        Me.btnTest.TabIndex = 2
        Me.btnTest.Text = "List"
        Me.btnTest.UseVisualStyleBackColor = True
        Me.btnTest.Visible = False
        '
        'ContextMenuStripSignal
        '
        Me.ContextMenuStripSignal.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemSignalParams, Me.ModifySignalParametersToolStripMenuItem})
        Me.ContextMenuStripSignal.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Table
        Me.ContextMenuStripSignal.Name = "ContextMenuStrip1"
        Me.ContextMenuStripSignal.Size = New System.Drawing.Size(210, 48)
        '
        'ToolStripMenuItemSignalParams
        '
        Me.ToolStripMenuItemSignalParams.Name = "ToolStripMenuItemSignalParams"
        Me.ToolStripMenuItemSignalParams.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuItemSignalParams.Text = "View Signal Parameters"
        '
        'ModifySignalParametersToolStripMenuItem
        '
        Me.ModifySignalParametersToolStripMenuItem.Name = "ModifySignalParametersToolStripMenuItem"
        Me.ModifySignalParametersToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.ModifySignalParametersToolStripMenuItem.Text = "Modify Signal Parameters"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 200
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipTitle = "test tool tip detector"
        '
        'ContextMenuStripDetector
        '
        Me.ContextMenuStripDetector.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemDetectorParams, Me.ModifyDetectorParametersToolStripMenuItem})
        Me.ContextMenuStripDetector.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Table
        Me.ContextMenuStripDetector.Name = "ContextMenuStripLoops"
        Me.ContextMenuStripDetector.Size = New System.Drawing.Size(223, 48)
        '
        'ToolStripMenuItemDetectorParams
        '
        Me.ToolStripMenuItemDetectorParams.Name = "ToolStripMenuItemDetectorParams"
        Me.ToolStripMenuItemDetectorParams.Size = New System.Drawing.Size(222, 22)
        Me.ToolStripMenuItemDetectorParams.Text = "&View Detector Parameters"
        '
        'ModifyDetectorParametersToolStripMenuItem
        '
        Me.ModifyDetectorParametersToolStripMenuItem.Name = "ModifyDetectorParametersToolStripMenuItem"
        Me.ModifyDetectorParametersToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.ModifyDetectorParametersToolStripMenuItem.Text = "&Modify Detector Parameters"
        '
        'MenuStripMap
        '
        Me.MenuStripMap.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStripMap.Location = New System.Drawing.Point(0, 0)
        Me.MenuStripMap.Name = "MenuStripMap"
        Me.MenuStripMap.Size = New System.Drawing.Size(1184, 24)
        Me.MenuStripMap.TabIndex = 3
        Me.MenuStripMap.TabStop = True
        Me.MenuStripMap.Text = "MenuStripMap"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItemEditMode, Me.ToolStripSeparator10, Me.FileToolStripMenuItemNewMap, Me.ToolStripSeparator7, Me.FileToolStripMenuItemOpenMap, Me.OpenMapAsOverlayToolStripMenuItem, Me.FileToolStripMenuItemSaveMap, Me.ToolStripSeparator8, Me.Recent1MapToolStripMenuItem, Me.Recent2MapToolStripMenuItem, Me.Recent3MapToolStripMenuItem, Me.Recent4MapToolStripMenuItem, Me.Recent5MapToolStripMenuItem, Me.ToolStripSeparator9, Me.FileToolStripMenuItemCloseMap})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'FileToolStripMenuItemEditMode
        '
        Me.FileToolStripMenuItemEditMode.Name = "FileToolStripMenuItemEditMode"
        Me.FileToolStripMenuItemEditMode.Size = New System.Drawing.Size(187, 22)
        Me.FileToolStripMenuItemEditMode.Text = "&Toggle Edit Mode"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(184, 6)
        '
        'FileToolStripMenuItemNewMap
        '
        Me.FileToolStripMenuItemNewMap.Enabled = False
        Me.FileToolStripMenuItemNewMap.Name = "FileToolStripMenuItemNewMap"
        Me.FileToolStripMenuItemNewMap.Size = New System.Drawing.Size(187, 22)
        Me.FileToolStripMenuItemNewMap.Text = "&New Map"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(184, 6)
        '
        'FileToolStripMenuItemOpenMap
        '
        Me.FileToolStripMenuItemOpenMap.Enabled = False
        Me.FileToolStripMenuItemOpenMap.Name = "FileToolStripMenuItemOpenMap"
        Me.FileToolStripMenuItemOpenMap.Size = New System.Drawing.Size(187, 22)
        Me.FileToolStripMenuItemOpenMap.Text = "&Open Map File"
        '
        'OpenMapAsOverlayToolStripMenuItem
        '
        Me.OpenMapAsOverlayToolStripMenuItem.Name = "OpenMapAsOverlayToolStripMenuItem"
        Me.OpenMapAsOverlayToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.OpenMapAsOverlayToolStripMenuItem.Text = "Open Map as Overlay"
        '
        'FileToolStripMenuItemSaveMap
        '
        Me.FileToolStripMenuItemSaveMap.Enabled = False
        Me.FileToolStripMenuItemSaveMap.Name = "FileToolStripMenuItemSaveMap"
        Me.FileToolStripMenuItemSaveMap.Size = New System.Drawing.Size(187, 22)
        Me.FileToolStripMenuItemSaveMap.Text = "&Save Map File"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(184, 6)
        '
        'Recent1MapToolStripMenuItem
        '
        Me.Recent1MapToolStripMenuItem.Enabled = False
        Me.Recent1MapToolStripMenuItem.Name = "Recent1MapToolStripMenuItem"
        Me.Recent1MapToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.Recent1MapToolStripMenuItem.Text = "Recent-1"
        Me.Recent1MapToolStripMenuItem.Visible = False
        '
        'Recent2MapToolStripMenuItem
        '
        Me.Recent2MapToolStripMenuItem.Enabled = False
        Me.Recent2MapToolStripMenuItem.Name = "Recent2MapToolStripMenuItem"
        Me.Recent2MapToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.Recent2MapToolStripMenuItem.Text = "Recent-2"
        Me.Recent2MapToolStripMenuItem.Visible = False
        '
        'Recent3MapToolStripMenuItem
        '
        Me.Recent3MapToolStripMenuItem.Enabled = False
        Me.Recent3MapToolStripMenuItem.Name = "Recent3MapToolStripMenuItem"
        Me.Recent3MapToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.Recent3MapToolStripMenuItem.Text = "Recent-3"
        Me.Recent3MapToolStripMenuItem.Visible = False
        '
        'Recent4MapToolStripMenuItem
        '
        Me.Recent4MapToolStripMenuItem.Enabled = False
        Me.Recent4MapToolStripMenuItem.Name = "Recent4MapToolStripMenuItem"
        Me.Recent4MapToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.Recent4MapToolStripMenuItem.Text = "Recent-4"
        Me.Recent4MapToolStripMenuItem.Visible = False
        '
        'Recent5MapToolStripMenuItem
        '
        Me.Recent5MapToolStripMenuItem.Enabled = False
        Me.Recent5MapToolStripMenuItem.Name = "Recent5MapToolStripMenuItem"
        Me.Recent5MapToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.Recent5MapToolStripMenuItem.Text = "Recent-5"
        Me.Recent5MapToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(184, 6)
        '
        'FileToolStripMenuItemCloseMap
        '
        Me.FileToolStripMenuItemCloseMap.Name = "FileToolStripMenuItemCloseMap"
        Me.FileToolStripMenuItemCloseMap.Size = New System.Drawing.Size(187, 22)
        Me.FileToolStripMenuItemCloseMap.Text = "&Close Map"
        '
        'ContextMenuStripPinned
        '
        Me.ContextMenuStripPinned.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PinnedToolStripMenuItem})
        Me.ContextMenuStripPinned.Name = "ContextMenuStripPinned"
        Me.ContextMenuStripPinned.Size = New System.Drawing.Size(112, 26)
        '
        'PinnedToolStripMenuItem
        '
        Me.PinnedToolStripMenuItem.Name = "PinnedToolStripMenuItem"
        Me.PinnedToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.PinnedToolStripMenuItem.Text = "Pinned"
        '
        'StatusStripMAP
        '
        Me.StatusStripMAP.BackColor = System.Drawing.SystemColors.ControlDark
        Me.StatusStripMAP.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusCMUEnable, Me.ToolStripCMUFlash})
        Me.StatusStripMAP.Location = New System.Drawing.Point(0, 797)
        Me.StatusStripMAP.Margin = New System.Windows.Forms.Padding(Me.cGrid, 0, 0, Me.cGrid)
        Me.StatusStripMAP.Name = "StatusStripMAP"
        Me.StatusStripMAP.Size = New System.Drawing.Size(1184, 24)
        Me.StatusStripMAP.TabIndex = 50
        '
        'ToolStripStatusCMUEnable
        '
        Me.ToolStripStatusCMUEnable.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToolStripStatusCMUEnable.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.ToolStripStatusCMUEnable.Name = "ToolStripStatusCMUEnable"
        Me.ToolStripStatusCMUEnable.Size = New System.Drawing.Size(97, 19)
        Me.ToolStripStatusCMUEnable.Text = "CMU = Disabled"
        '
        'ToolStripCMUFlash
        '
        Me.ToolStripCMUFlash.Name = "ToolStripCMUFlash"
        Me.ToolStripCMUFlash.Size = New System.Drawing.Size(52, 19)
        Me.ToolStripCMUFlash.Text = "No Fault"
        '
        'FrmMap
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMargin = New System.Drawing.Size(20, 20)
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.ControlDark
        Me.ClientSize = New System.Drawing.Size(1184, 821)
        Me.Controls.Add(Me.StatusStripMAP)
        Me.Controls.Add(Me.btnTest)
        Me.Controls.Add(Me.ToolStripMap)
        Me.Controls.Add(Me.MenuStripMap)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStripMap
        Me.Name = "FrmMap"
        Me.Text = "Intersection Map     Run Mode Active"
        Me.ToolStripMap.ResumeLayout(False)
        Me.ToolStripMap.PerformLayout()
        Me.ContextMenuStripSignal.ResumeLayout(False)
        Me.ContextMenuStripDetector.ResumeLayout(False)
        Me.MenuStripMap.ResumeLayout(False)
        Me.MenuStripMap.PerformLayout()
        Me.ContextMenuStripPinned.ResumeLayout(False)
        Me.StatusStripMAP.ResumeLayout(False)
        Me.StatusStripMAP.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
