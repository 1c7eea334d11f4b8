Partial Class FrmMain
  Inherits System.Windows.Forms.Form

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.

  'Part 10 to get Siu controls, status strip, and output SIUs 1 & 2
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponentPart10()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
    Me.grpCh1_10.Controls.Add(Me.ShapeContainer17)
    Me.grpCh1_10.Location = New System.Drawing.Point(3, 71)
    Me.grpCh1_10.Name = "grpCh1_10"
    Me.grpCh1_10.Size = New System.Drawing.Size(85, 58)
    Me.grpCh1_10.TabIndex = 2
    Me.grpCh1_10.TabStop = False
    Me.grpCh1_10.Text = "Ch 2"
    '
    'ShapeContainer17
    '
    Me.ShapeContainer17.Location = New System.Drawing.Point(3, 16)
    Me.ShapeContainer17.Margin = New System.Windows.Forms.Padding(0)
    Me.ShapeContainer17.Name = "ShapeContainer17"
    Me.ShapeContainer17.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED1_15})
    Me.ShapeContainer17.Size = New System.Drawing.Size(79, 39)
    Me.ShapeContainer17.TabIndex = 0
    Me.ShapeContainer17.TabStop = False
    '
    'shpDetLED1_15
    '
    Me.shpDetLED1_15.FillColor = System.Drawing.Color.Blue
    Me.shpDetLED1_15.Location = New System.Drawing.Point(59, 21)
    Me.shpDetLED1_15.Name = "shpDetLED1_15"
    Me.shpDetLED1_15.Size = New System.Drawing.Size(12, 12)
    '
    'grpCh1_9
    '
    Me.grpCh1_9.BackColor = System.Drawing.SystemColors.ScrollBar
    Me.grpCh1_9.Controls.Add(Me.ShapeContainer18)
    Me.grpCh1_9.Location = New System.Drawing.Point(3, 13)
    Me.grpCh1_9.Name = "grpCh1_9"
    Me.grpCh1_9.Size = New System.Drawing.Size(85, 58)
    Me.grpCh1_9.TabIndex = 1
    Me.grpCh1_9.TabStop = False
    Me.grpCh1_9.Text = "Ch 1"
    '
    'ShapeContainer18
    '
    Me.ShapeContainer18.Location = New System.Drawing.Point(3, 16)
    Me.ShapeContainer18.Margin = New System.Windows.Forms.Padding(0)
    Me.ShapeContainer18.Name = "ShapeContainer18"
    Me.ShapeContainer18.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED1_14})
    Me.ShapeContainer18.Size = New System.Drawing.Size(79, 39)
    Me.ShapeContainer18.TabIndex = 0
    Me.ShapeContainer18.TabStop = False
    '
    'shpDetLED1_14
    '
    Me.shpDetLED1_14.FillColor = System.Drawing.Color.Blue
    Me.shpDetLED1_14.Location = New System.Drawing.Point(60, 22)
    Me.shpDetLED1_14.Name = "shpDetLED1_14"
    Me.shpDetLED1_14.Size = New System.Drawing.Size(12, 12)
    '
    'grpDetSlot1_1
    '
    Me.grpDetSlot1_1.BackColor = System.Drawing.SystemColors.ScrollBar
    Me.grpDetSlot1_1.Controls.Add(Me.grpCh1_4)
    Me.grpDetSlot1_1.Controls.Add(Me.grpCh1_3)
    Me.grpDetSlot1_1.Controls.Add(Me.grpCh1_2)
    Me.grpDetSlot1_1.Controls.Add(Me.grpCh1_1)
    Me.grpDetSlot1_1.Location = New System.Drawing.Point(5, 10)
    Me.grpDetSlot1_1.Name = "grpDetSlot1_1"
    Me.grpDetSlot1_1.Size = New System.Drawing.Size(93, 250)
    Me.grpDetSlot1_1.TabIndex = 26
    Me.grpDetSlot1_1.TabStop = False
    Me.grpDetSlot1_1.Text = "Slot 1"
    '
    'grpCh1_4
    '
    Me.grpCh1_4.BackColor = System.Drawing.SystemColors.ScrollBar
    Me.grpCh1_4.Controls.Add(Me.ShapeContainer13)
    Me.grpCh1_4.Location = New System.Drawing.Point(3, 187)
    Me.grpCh1_4.Name = "grpCh1_4"
    Me.grpCh1_4.Size = New System.Drawing.Size(85, 58)
    Me.grpCh1_4.TabIndex = 4
    Me.grpCh1_4.TabStop = False
    Me.grpCh1_4.Text = "Ch 4"
    '
    'ShapeContainer13
    '
    Me.ShapeContainer13.Location = New System.Drawing.Point(3, 16)
    Me.ShapeContainer13.Margin = New System.Windows.Forms.Padding(0)
    Me.ShapeContainer13.Name = "ShapeContainer13"
    Me.ShapeContainer13.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED1_9})
    Me.ShapeContainer13.Size = New System.Drawing.Size(79, 39)
    Me.ShapeContainer13.TabIndex = 0
    Me.ShapeContainer13.TabStop = False
    '
    'shpDetLED1_9
    '
    Me.shpDetLED1_9.FillColor = System.Drawing.Color.Blue
    Me.shpDetLED1_9.Location = New System.Drawing.Point(60, 22)
    Me.shpDetLED1_9.Name = "shpDetLED1_9"
    Me.shpDetLED1_9.Size = New System.Drawing.Size(12, 12)
    '
    'grpCh1_3
    '
    Me.grpCh1_3.BackColor = System.Drawing.SystemColors.ScrollBar
    Me.grpCh1_3.Controls.Add(Me.ShapeContainer12)
    Me.grpCh1_3.Location = New System.Drawing.Point(3, 129)
    Me.grpCh1_3.Name = "grpCh1_3"
    Me.grpCh1_3.Size = New System.Drawing.Size(85, 58)
    Me.grpCh1_3.TabIndex = 3
    Me.grpCh1_3.TabStop = False
    Me.grpCh1_3.Text = "Ch 3"
    '
    'ShapeContainer12
    '
    Me.ShapeContainer12.Location = New System.Drawing.Point(3, 16)
    Me.ShapeContainer12.Margin = New System.Windows.Forms.Padding(0)
    Me.ShapeContainer12.Name = "ShapeContainer12"
    Me.ShapeContainer12.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED1_8})
    Me.ShapeContainer12.Size = New System.Drawing.Size(79, 39)
    Me.ShapeContainer12.TabIndex = 0
    Me.ShapeContainer12.TabStop = False
    '
    'shpDetLED1_8
    '
    Me.shpDetLED1_8.FillColor = System.Drawing.Color.Blue
    Me.shpDetLED1_8.Location = New System.Drawing.Point(60, 22)
    Me.shpDetLED1_8.Name = "shpDetLED1_8"
    Me.shpDetLED1_8.Size = New System.Drawing.Size(12, 12)
    '
    'grpCh1_2
    '
    Me.grpCh1_2.BackColor = System.Drawing.SystemColors.ScrollBar
    Me.grpCh1_2.Controls.Add(Me.ShapeContainer11)
    Me.grpCh1_2.Location = New System.Drawing.Point(3, 71)
    Me.grpCh1_2.Name = "grpCh1_2"
    Me.grpCh1_2.Size = New System.Drawing.Size(85, 58)
    Me.grpCh1_2.TabIndex = 2
    Me.grpCh1_2.TabStop = False
    Me.grpCh1_2.Text = "Ch 2"
    '
    'ShapeContainer11
    '
    Me.ShapeContainer11.Location = New System.Drawing.Point(3, 16)
    Me.ShapeContainer11.Margin = New System.Windows.Forms.Padding(0)
    Me.ShapeContainer11.Name = "ShapeContainer11"
    Me.ShapeContainer11.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED1_7})
    Me.ShapeContainer11.Size = New System.Drawing.Size(79, 39)
    Me.ShapeContainer11.TabIndex = 0
    Me.ShapeContainer11.TabStop = False
    '
    'shpDetLED1_7
    '
    Me.shpDetLED1_7.FillColor = System.Drawing.Color.Blue
    Me.shpDetLED1_7.Location = New System.Drawing.Point(60, 22)
    Me.shpDetLED1_7.Name = "shpDetLED1_7"
    Me.shpDetLED1_7.Size = New System.Drawing.Size(12, 12)
    '
    'grpCh1_1
    '
    Me.grpCh1_1.BackColor = System.Drawing.SystemColors.ScrollBar
    Me.grpCh1_1.Controls.Add(Me.ShapeContainer10)
    Me.grpCh1_1.Location = New System.Drawing.Point(3, 13)
    Me.grpCh1_1.Name = "grpCh1_1"
    Me.grpCh1_1.Size = New System.Drawing.Size(85, 58)
    Me.grpCh1_1.TabIndex = 1
    Me.grpCh1_1.TabStop = False
    Me.grpCh1_1.Text = "Ch 1"
    '
    'ShapeContainer10
    '
    Me.ShapeContainer10.Location = New System.Drawing.Point(3, 16)
    Me.ShapeContainer10.Margin = New System.Windows.Forms.Padding(0)
    Me.ShapeContainer10.Name = "ShapeContainer10"
    Me.ShapeContainer10.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED1_6})
    Me.ShapeContainer10.Size = New System.Drawing.Size(79, 39)
    Me.ShapeContainer10.TabIndex = 0
    Me.ShapeContainer10.TabStop = False
    '
    'shpDetLED1_6
    '
    Me.shpDetLED1_6.FillColor = System.Drawing.Color.Blue
    Me.shpDetLED1_6.Location = New System.Drawing.Point(60, 22)
    Me.shpDetLED1_6.Name = "shpDetLED1_6"
    Me.shpDetLED1_6.Size = New System.Drawing.Size(12, 12)
    '
    'ShapeContainer14
    '
    Me.ShapeContainer14.Location = New System.Drawing.Point(3, 16)
    Me.ShapeContainer14.Margin = New System.Windows.Forms.Padding(0)
    Me.ShapeContainer14.Name = "ShapeContainer14"
    Me.ShapeContainer14.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED1_55, Me.shpDetLED1_53, Me.shpDetLED1_52, Me.shpDetLED1_51, Me.shpDetLED1_50, Me.shpDetLED1_49, Me.shpDetLED1_48, Me.shpDetLED1_47, Me.shpDetLED1_46, Me.shpDetLED1_45, Me.shpDetLED1_44, Me.shpDetLED1_43, Me.shpDetLED1_42, Me.shpDetLED1_41, Me.shpDetLED1_40, Me.shpDetLED1_39, Me.shpDetLED1_38, Me.shpDetLED1_37, Me.shpDetLED1_36, Me.shpDetLED1_35, Me.shpDetLED1_34})
    Me.ShapeContainer14.Size = New System.Drawing.Size(769, 246)
    Me.ShapeContainer14.TabIndex = 28
    Me.ShapeContainer14.TabStop = False
    '
    'shpDetLED1_55
    '
    Me.shpDetLED1_55.FillColor = System.Drawing.Color.Blue
    Me.shpDetLED1_55.Location = New System.Drawing.Point(437, 39)
    Me.shpDetLED1_55.Name = "shpDetLED1_55"
    Me.shpDetLED1_55.Size = New System.Drawing.Size(12, 12)
    Me.shpDetLED1_55.Visible = False
    '
    'shpDetLED1_53
    '
    Me.shpDetLED1_53.FillColor = System.Drawing.Color.Blue
    Me.shpDetLED1_53.Location = New System.Drawing.Point(416, 189)
    Me.shpDetLED1_53.Name = "shpDetLED1_53"
    Me.shpDetLED1_53.Size = New System.Drawing.Size(12, 12)
    Me.shpDetLED1_53.Visible = False
    '
    'shpDetLED1_52
    '
    Me.shpDetLED1_52.FillColor = System.Drawing.Color.Blue
    Me.shpDetLED1_52.Location = New System.Drawing.Point(416, 169)
    Me.shpDetLED1_52.Name = "shpDetLED1_52"
    Me.shpDetLED1_52.Size = New System.Drawing.Size(12, 12)
    Me.shpDetLED1_52.Visible = False
    '
    'shpDetLED1_51
    '
    Me.shpDetLED1_51.FillColor = System.Drawing.Color.Blue
    Me.shpDetLED1_51.Location = New System.Drawing.Point(416, 139)
    Me.shpDetLED1_51.Name = "shpDetLED1_51"
    Me.shpDetLED1_51.Size = New System.Drawing.Size(12, 12)
    Me.shpDetLED1_51.Visible = False
    '
    'shpDetLED1_50
    '
    Me.shpDetLED1_50.FillColor = System.Drawing.Color.Blue
    Me.shpDetLED1_50.Location = New System.Drawing.Point(416, 119)
    Me.shpDetLED1_50.Name = "shpDetLED1_50"
    Me.shpDetLED1_50.Size = New System.Drawing.Size(12, 12)
    Me.shpDetLED1_50.Visible = False
    '
    'shpDetLED1_49
    '
    Me.shpDetLED1_49.FillColor = System.Drawing.Color.Blue
    Me.shpDetLED1_49.Location = New System.Drawing.Point(416, 99)
    Me.shpDetLED1_49.Name = "shpDetLED1_49"
    Me.shpDetLED1_49.Size = New System.Drawing.Size(12, 12)
    Me.shpDetLED1_49.Visible = False
    '
    'shpDetLED1_48
    '
    Me.shpDetLED1_48.FillColor = System.Drawing.Color.Blue
    Me.shpDetLED1_48.Location = New System.Drawing.Point(416, 79)
    Me.shpDetLED1_48.Name = "shpDetLED1_48"
    Me.shpDetLED1_48.Size = New System.Drawing.Size(12, 12)
    Me.shpDetLED1_48.Visible = False
    '
    'shpDetLED1_47
    '
    Me.shpDetLED1_47.FillColor = System.Drawing.Color.Blue
    Me.shpDetLED1_47.Location = New System.Drawing.Point(416, 59)
    Me.shpDetLED1_47.Name = "shpDetLED1_47"
    Me.shpDetLED1_47.Size = New System.Drawing.Size(12, 12)
    Me.shpDetLED1_47.Visible = False
    '
    'shpDetLED1_46
    '
    Me.shpDetLED1_46.FillColor = System.Drawing.Color.Blue
    Me.shpDetLED1_46.Location = New System.Drawing.Point(416, 39)
    Me.shpDetLED1_46.Name = "shpDetLED1_46"
    Me.shpDetLED1_46.Size = New System.Drawing.Size(12, 12)
    Me.shpDetLED1_46.Visible = False
    '
    'shpDetLED1_45
    '
    Me.shpDetLED1_45.FillColor = System.Drawing.Color.Blue
    Me.shpDetLED1_45.Location = New System.Drawing.Point(397, 190)
    Me.shpDetLED1_45.Name = "shpDetLED1_45"
    Me.shpDetLED1_45.Size = New System.Drawing.Size(12, 12)
    Me.shpDetLED1_45.Visible = False
    '
    'shpDetLED1_44
    '
    Me.shpDetLED1_44.FillColor = System.Drawing.Color.Blue
    Me.shpDetLED1_44.Location = New System.Drawing.Point(397, 170)
    Me.shpDetLED1_44.Name = "shpDetLED1_44"
    Me.shpDetLED1_44.Size = New System.Drawing.Size(12, 12)
    Me.shpDetLED1_44.Visible = False
    '
    'shpDetLED1_43
    '
    Me.shpDetLED1_43.FillColor = System.Drawing.Color.Blue
    Me.shpDetLED1_43.Location = New System.Drawing.Point(397, 140)
    Me.shpDetLED1_43.Name = "shpDetLED1_43"
    Me.shpDetLED1_43.Size = New System.Drawing.Size(12, 12)
    Me.shpDetLED1_43.Visible = False
    '
    'shpDetLED1_42
    '
    Me.shpDetLED1_42.FillColor = System.Drawing.Color.Blue
    Me.shpDetLED1_42.Location = New System.Drawing.Point(397, 120)
    Me.shpDetLED1_42.Name = "shpDetLED1_42"
    Me.shpDetLED1_42.Size = New System.Drawing.Size(12, 12)
    Me.shpDetLED1_42.Visible = False
    '
    'shpDetLED1_41
    '
    Me.shpDetLED1_41.FillColor = System.Drawing.Color.Blue
    Me.shpDetLED1_41.Location = New System.Drawing.Point(397, 100)
    Me.shpDetLED1_41.Name = "shpDetLED1_41"
    Me.shpDetLED1_41.Size = New System.Drawing.Size(12, 12)
    '
    'shpDetLED1_40
    '
    Me.shpDetLED1_40.FillColor = System.Drawing.Color.Blue
    Me.shpDetLED1_40.Location = New System.Drawing.Point(397, 80)
    Me.shpDetLED1_40.Name = "shpDetLED1_40"
    Me.shpDetLED1_40.Size = New System.Drawing.Size(12, 12)
    Me.shpDetLED1_40.Visible = False
    '
    'shpDetLED1_39
    '
    Me.shpDetLED1_39.FillColor = System.Drawing.Color.Blue
    Me.shpDetLED1_39.Location = New System.Drawing.Point(397, 60)
    Me.shpDetLED1_39.Name = "shpDetLED1_39"
    Me.shpDetLED1_39.Size = New System.Drawing.Size(12, 12)
    Me.shpDetLED1_39.Visible = False
    '
    'shpDetLED1_38
    '
    Me.shpDetLED1_38.FillColor = System.Drawing.Color.Blue
    Me.shpDetLED1_38.Location = New System.Drawing.Point(397, 40)
    Me.shpDetLED1_38.Name = "shpDetLED1_38"
    Me.shpDetLED1_38.Size = New System.Drawing.Size(12, 12)
    Me.shpDetLED1_38.Visible = False
    '
    'shpDetLED1_37
    '
    Me.shpDetLED1_37.FillColor = System.Drawing.Color.Blue
    Me.shpDetLED1_37.Location = New System.Drawing.Point(378, 190)
    Me.shpDetLED1_37.Name = "shpDetLED1_37"
    Me.shpDetLED1_37.Size = New System.Drawing.Size(12, 12)
    Me.shpDetLED1_37.Visible = False
    '
    'shpDetLED1_36
    '
    Me.shpDetLED1_36.FillColor = System.Drawing.Color.Blue
    Me.shpDetLED1_36.Location = New System.Drawing.Point(378, 170)
    Me.shpDetLED1_36.Name = "shpDetLED1_36"
    Me.shpDetLED1_36.Size = New System.Drawing.Size(12, 12)
    Me.shpDetLED1_36.Visible = False
    '
    'shpDetLED1_35
    '
    Me.shpDetLED1_35.FillColor = System.Drawing.Color.Blue
    Me.shpDetLED1_35.Location = New System.Drawing.Point(378, 140)
    Me.shpDetLED1_35.Name = "shpDetLED1_35"
    Me.shpDetLED1_35.Size = New System.Drawing.Size(12, 12)
    Me.shpDetLED1_35.Visible = False
    '
    'shpDetLED1_34
    '
    Me.shpDetLED1_34.FillColor = System.Drawing.Color.Blue
    Me.shpDetLED1_34.Location = New System.Drawing.Point(378, 120)
    Me.shpDetLED1_34.Name = "shpDetLED1_34"
    Me.shpDetLED1_34.Size = New System.Drawing.Size(12, 12)
    Me.shpDetLED1_34.Visible = False
    '
    'lblInputSiu1
    '
    Me.lblInputSiu1.BackColor = System.Drawing.Color.LightSteelBlue
    Me.lblInputSiu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lblInputSiu1.Location = New System.Drawing.Point(399, 22)
    Me.lblInputSiu1.Name = "lblInputSiu1"
    Me.lblInputSiu1.Padding = New System.Windows.Forms.Padding(58, 0, 63, 0)
    Me.lblInputSiu1.Size = New System.Drawing.Size(870, 18)
    Me.lblInputSiu1.TabIndex = 45
    Me.lblInputSiu1.Text = "Input SIU #1   (Address=9)"
    Me.lblInputSiu1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'BgwSerialComm
    '
    Me.BgwSerialComm.WorkerSupportsCancellation = True
    '
    'TimerRxTimeout
    '
    Me.TimerRxTimeout.Interval = 500
    '
    'TimerPollSiu
    '
    Me.TimerPollSiu.Interval = 50
    '
    'grpSiuDirectControls
    '
    Me.grpSiuDirectControls.BackColor = System.Drawing.SystemColors.ControlDark
    Me.grpSiuDirectControls.Controls.Add(Me.grpSerialLogControlSiu)
    Me.grpSiuDirectControls.Controls.Add(Me.btnPollSiuControl)
    Me.grpSiuDirectControls.Controls.Add(Me.btnCaptureSiuCheckboxes)
    Me.grpSiuDirectControls.Controls.Add(Me.btnClearSiuCheckboxes)
    Me.grpSiuDirectControls.Controls.Add(Me.grpInputControl)
    Me.grpSiuDirectControls.Controls.Add(Me.grpSIUDirectCtl)
    Me.grpSiuDirectControls.Controls.Add(Me.picSiuComm)
    Me.grpSiuDirectControls.Controls.Add(Me.lblSiuComm)
    Me.grpSiuDirectControls.Controls.Add(Me.ShapeContainer1)
    Me.grpSiuDirectControls.Location = New System.Drawing.Point(832, 378)
    Me.grpSiuDirectControls.Name = "grpSiuDirectControls"
    Me.grpSiuDirectControls.Size = New System.Drawing.Size(192, 377)
    Me.grpSiuDirectControls.TabIndex = 46
    Me.grpSiuDirectControls.TabStop = False
    '
    'grpSerialLogControlSiu
    '
    Me.grpSerialLogControlSiu.Controls.Add(Me.btnDisplaySiuSerialLog)
    Me.grpSerialLogControlSiu.Controls.Add(Me.btnClearSiuSerialLog)
    Me.grpSerialLogControlSiu.Location = New System.Drawing.Point(18, 287)
    Me.grpSerialLogControlSiu.Name = "grpSerialLogControlSiu"
    Me.grpSerialLogControlSiu.Size = New System.Drawing.Size(151, 73)
    Me.grpSerialLogControlSiu.TabIndex = 11
    Me.grpSerialLogControlSiu.TabStop = False
    Me.grpSerialLogControlSiu.Text = "Serial Log Control"
    '
    'btnDisplaySiuSerialLog
    '
    Me.btnDisplaySiuSerialLog.FlatAppearance.BorderColor = System.Drawing.Color.Black
    Me.btnDisplaySiuSerialLog.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.btnDisplaySiuSerialLog.Location = New System.Drawing.Point(11, 16)
    Me.btnDisplaySiuSerialLog.Name = "btnDisplaySiuSerialLog"
    Me.btnDisplaySiuSerialLog.Size = New System.Drawing.Size(130, 24)
    Me.btnDisplaySiuSerialLog.TabIndex = 4
    Me.btnDisplaySiuSerialLog.Text = "Display Serial Log"
    Me.btnDisplaySiuSerialLog.UseMnemonic = False
    Me.btnDisplaySiuSerialLog.UseVisualStyleBackColor = True
    '
    'btnClearSiuSerialLog
    '
    Me.btnClearSiuSerialLog.FlatAppearance.BorderColor = System.Drawing.Color.Black
    Me.btnClearSiuSerialLog.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.btnClearSiuSerialLog.Location = New System.Drawing.Point(11, 43)
    Me.btnClearSiuSerialLog.Name = "btnClearSiuSerialLog"
    Me.btnClearSiuSerialLog.Size = New System.Drawing.Size(130, 24)
    Me.btnClearSiuSerialLog.TabIndex = 3
    Me.btnClearSiuSerialLog.Text = "Clear Serial Log"
    Me.btnClearSiuSerialLog.UseMnemonic = False
    Me.btnClearSiuSerialLog.UseVisualStyleBackColor = True
    '
    'btnPollSiuControl
    '
    Me.btnPollSiuControl.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.btnPollSiuControl.Enabled = False
    Me.btnPollSiuControl.FlatAppearance.BorderColor = System.Drawing.Color.Black
    Me.btnPollSiuControl.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.btnPollSiuControl.Location = New System.Drawing.Point(31, 189)
    Me.btnPollSiuControl.Name = "btnPollSiuControl"
    Me.btnPollSiuControl.Size = New System.Drawing.Size(130, 24)
    Me.btnPollSiuControl.TabIndex = 10
    Me.btnPollSiuControl.Text = "Start Poll"
    Me.btnPollSiuControl.UseVisualStyleBackColor = False
    '
    'btnCaptureSiuCheckboxes
    '
    Me.btnCaptureSiuCheckboxes.FlatAppearance.BorderColor = System.Drawing.Color.Black
    Me.btnCaptureSiuCheckboxes.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.btnCaptureSiuCheckboxes.Location = New System.Drawing.Point(30, 257)
    Me.btnCaptureSiuCheckboxes.Name = "btnCaptureSiuCheckboxes"
    Me.btnCaptureSiuCheckboxes.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.btnCaptureSiuCheckboxes.Size = New System.Drawing.Size(130, 24)
    Me.btnCaptureSiuCheckboxes.TabIndex = 9
    Me.btnCaptureSiuCheckboxes.Text = "Capture Checkboxes"
    Me.btnCaptureSiuCheckboxes.UseVisualStyleBackColor = True
    '
    'btnClearSiuCheckboxes
    '
    Me.btnClearSiuCheckboxes.FlatAppearance.BorderColor = System.Drawing.Color.Black
    Me.btnClearSiuCheckboxes.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.btnClearSiuCheckboxes.Location = New System.Drawing.Point(30, 227)
    Me.btnClearSiuCheckboxes.Name = "btnClearSiuCheckboxes"
    Me.btnClearSiuCheckboxes.Size = New System.Drawing.Size(130, 24)
    Me.btnClearSiuCheckboxes.TabIndex = 7
    Me.btnClearSiuCheckboxes.Text = "Clear Checkboxes"
    Me.btnClearSiuCheckboxes.UseVisualStyleBackColor = True
    '
    'grpInputControl
    '
    Me.grpInputControl.Controls.Add(Me.rbtSIUFiltered)
    Me.grpInputControl.Controls.Add(Me.rbtSIURaw)
    Me.grpInputControl.Location = New System.Drawing.Point(21, 45)
    Me.grpInputControl.Name = "grpInputControl"
    Me.grpInputControl.Size = New System.Drawing.Size(151, 65)
    Me.grpInputControl.TabIndex = 6
    Me.grpInputControl.TabStop = False
    Me.grpInputControl.Text = "Input Control"
    '
    'rbtSIUFiltered
    '
    Me.rbtSIUFiltered.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.rbtSIUFiltered.Location = New System.Drawing.Point(15, 39)
    Me.rbtSIUFiltered.Name = "rbtSIUFiltered"
    Me.rbtSIUFiltered.Size = New System.Drawing.Size(100, 17)
    Me.rbtSIUFiltered.TabIndex = 1
    Me.rbtSIUFiltered.Text = "Filtered"
    Me.rbtSIUFiltered.UseVisualStyleBackColor = True
    '
    'rbtSIURaw
    '
    Me.rbtSIURaw.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.rbtSIURaw.Checked = True
    Me.rbtSIURaw.Location = New System.Drawing.Point(15, 18)
    Me.rbtSIURaw.Name = "rbtSIURaw"
    Me.rbtSIURaw.Size = New System.Drawing.Size(100, 17)
    Me.rbtSIURaw.TabIndex = 0
    Me.rbtSIURaw.TabStop = True
    Me.rbtSIURaw.Text = "Raw"
    Me.rbtSIURaw.UseVisualStyleBackColor = True
    '
    'grpSIUDirectCtl
    '
    Me.grpSIUDirectCtl.Controls.Add(Me.rbtSIUDirect)
    Me.grpSIUDirectCtl.Controls.Add(Me.rbtSerialBus)
    Me.grpSIUDirectCtl.Location = New System.Drawing.Point(21, 115)
    Me.grpSIUDirectCtl.Name = "grpSIUDirectCtl"
    Me.grpSIUDirectCtl.Size = New System.Drawing.Size(151, 65)
    Me.grpSIUDirectCtl.TabIndex = 5
    Me.grpSIUDirectCtl.TabStop = False
    Me.grpSIUDirectCtl.Text = "Output Control"
    '
    'rbtSIUDirect
    '
    Me.rbtSIUDirect.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.rbtSIUDirect.Location = New System.Drawing.Point(15, 39)
    Me.rbtSIUDirect.Name = "rbtSIUDirect"
    Me.rbtSIUDirect.Size = New System.Drawing.Size(100, 17)
    Me.rbtSIUDirect.TabIndex = 1
    Me.rbtSIUDirect.Text = "SIU Direct"
    Me.rbtSIUDirect.UseVisualStyleBackColor = True
    '
    'rbtSerialBus
    '
    Me.rbtSerialBus.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.rbtSerialBus.Checked = True
    Me.rbtSerialBus.Location = New System.Drawing.Point(15, 18)
    Me.rbtSerialBus.Name = "rbtSerialBus"
    Me.rbtSerialBus.Size = New System.Drawing.Size(100, 17)
    Me.rbtSerialBus.TabIndex = 0
    Me.rbtSerialBus.TabStop = True
    Me.rbtSerialBus.Text = "Serial Bus #1"
    Me.rbtSerialBus.UseVisualStyleBackColor = True
    '
    'picSiuComm
    '
    Me.picSiuComm.Image = Global.CyberCabinet.My.Resources.Resources.ExclamDia
    Me.picSiuComm.Location = New System.Drawing.Point(140, 12)
    Me.picSiuComm.Name = "picSiuComm"
    Me.picSiuComm.Size = New System.Drawing.Size(32, 32)
    Me.picSiuComm.TabIndex = 3
    Me.picSiuComm.TabStop = False
    '
    'lblSiuComm
    '
    Me.lblSiuComm.AutoSize = True
    Me.lblSiuComm.Location = New System.Drawing.Point(15, 19)
    Me.lblSiuComm.Name = "lblSiuComm"
    Me.lblSiuComm.Size = New System.Drawing.Size(105, 13)
    Me.lblSiuComm.TabIndex = 2
    Me.lblSiuComm.Text = "SIU Not Responding"
    '
    'ShapeContainer1
    '
    Me.ShapeContainer1.Location = New System.Drawing.Point(3, 16)
    Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
    Me.ShapeContainer1.Name = "ShapeContainer1"
    Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpSiuComm})
    Me.ShapeContainer1.Size = New System.Drawing.Size(186, 358)
    Me.ShapeContainer1.TabIndex = 4
    Me.ShapeContainer1.TabStop = False
    '
    'shpSiuComm
    '
    Me.shpSiuComm.FillColor = System.Drawing.Color.Green
    Me.shpSiuComm.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
    Me.shpSiuComm.Location = New System.Drawing.Point(146, 2)
    Me.shpSiuComm.Name = "shpSiuComm"
    Me.shpSiuComm.Size = New System.Drawing.Size(15, 15)
    '
    'StatusStripMain
    '
    Me.StatusStripMain.BackColor = System.Drawing.SystemColors.ControlDark
    Me.StatusStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusProject, Me.ToolStripStatusCabinetType, Me.ToolStripStatusCommMode, Me.ToolStripStatusCommPort, Me.ToolStripStatusCuTime, Me.ToolStripStatusSiuAddress, Me.ToolStripStatusSiuVersion, Me.ToolStripStatusPlayMode, Me.ddbtnViewBius})
    Me.StatusStripMain.Location = New System.Drawing.Point(0, 1272)
    Me.StatusStripMain.Margin = New System.Windows.Forms.Padding(10, 0, 0, 10)
    Me.StatusStripMain.Name = "StatusStripMain"
    Me.StatusStripMain.Size = New System.Drawing.Size(2664, 24)
    Me.StatusStripMain.TabIndex = 48
    '
    'ToolStripStatusProject
    '
    Me.ToolStripStatusProject.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
    Me.ToolStripStatusProject.Name = "ToolStripStatusProject"
    Me.ToolStripStatusProject.Size = New System.Drawing.Size(59, 19)
    Me.ToolStripStatusProject.Text = "Project: ?"
    Me.ToolStripStatusProject.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'ToolStripStatusCabinetType
    '
    Me.ToolStripStatusCabinetType.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
    Me.ToolStripStatusCabinetType.Margin = New System.Windows.Forms.Padding(0, 3, 2, 2)
    Me.ToolStripStatusCabinetType.Name = "ToolStripStatusCabinetType"
    Me.ToolStripStatusCabinetType.Size = New System.Drawing.Size(98, 19)
    Me.ToolStripStatusCabinetType.Text = "Cabinet Type = ?"
    Me.ToolStripStatusCabinetType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'ToolStripStatusCommMode
    '
    Me.ToolStripStatusCommMode.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
    Me.ToolStripStatusCommMode.Margin = New System.Windows.Forms.Padding(0, 3, 2, 2)
    Me.ToolStripStatusCommMode.Name = "ToolStripStatusCommMode"
    Me.ToolStripStatusCommMode.Size = New System.Drawing.Size(101, 19)
    Me.ToolStripStatusCommMode.Text = "Comm Mode = ?"
    '
    'ToolStripStatusCommPort
    '
    Me.ToolStripStatusCommPort.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
    Me.ToolStripStatusCommPort.Margin = New System.Windows.Forms.Padding(0, 3, 2, 2)
    Me.ToolStripStatusCommPort.Name = "ToolStripStatusCommPort"
    Me.ToolStripStatusCommPort.Size = New System.Drawing.Size(83, 19)
    Me.ToolStripStatusCommPort.Text = "COM Port = ?"
    Me.ToolStripStatusCommPort.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.ToolStripStatusCommPort.ToolTipText = "Current open port"
    '
    'ToolStripStatusCuTime
    '
    Me.ToolStripStatusCuTime.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
    Me.ToolStripStatusCuTime.Name = "ToolStripStatusCuTime"
    Me.ToolStripStatusCuTime.Size = New System.Drawing.Size(67, 19)
    Me.ToolStripStatusCuTime.Text = "CU Time: ?"
    '
    'ToolStripStatusSiuAddress
    '
    Me.ToolStripStatusSiuAddress.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
    Me.ToolStripStatusSiuAddress.Margin = New System.Windows.Forms.Padding(0, 3, 2, 2)
    Me.ToolStripStatusSiuAddress.Name = "ToolStripStatusSiuAddress"
    Me.ToolStripStatusSiuAddress.Size = New System.Drawing.Size(92, 19)
    Me.ToolStripStatusSiuAddress.Text = "SIU Address = ?"
    '
    'ToolStripStatusSiuVersion
    '
    Me.ToolStripStatusSiuVersion.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
    Me.ToolStripStatusSiuVersion.Margin = New System.Windows.Forms.Padding(0, 3, 2, 2)
    Me.ToolStripStatusSiuVersion.Name = "ToolStripStatusSiuVersion"
    Me.ToolStripStatusSiuVersion.Size = New System.Drawing.Size(105, 19)
    Me.ToolStripStatusSiuVersion.Text = "SIU Firmware = v?"
    '
    'ToolStripStatusPlayMode
    '
    Me.ToolStripStatusPlayMode.BackColor = System.Drawing.Color.DodgerBlue
    Me.ToolStripStatusPlayMode.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
    Me.ToolStripStatusPlayMode.Name = "ToolStripStatusPlayMode"
    Me.ToolStripStatusPlayMode.Size = New System.Drawing.Size(100, 19)
    Me.ToolStripStatusPlayMode.Text = "PlayMode Active"
    Me.ToolStripStatusPlayMode.Visible = False
    '
    'ddbtnViewBius
    '
    Me.ddbtnViewBius.BackColor = System.Drawing.SystemColors.ActiveCaption
    Me.ddbtnViewBius.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
    Me.ddbtnViewBius.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ddbtnShow1, Me.ddbtnShow2, Me.ddbtnShow3, Me.ddbtnShow4, Me.ddbtnShow5, Me.ddbtnShow6, Me.ddbtnShow7, Me.ddbtnShow8})
    Me.ddbtnViewBius.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.ddbtnViewBius.Name = "ddbtnViewBius"
    Me.ddbtnViewBius.Size = New System.Drawing.Size(71, 22)
    Me.ddbtnViewBius.Text = "View BIUs"
    '
    'ddbtnShow1
    '
    Me.ddbtnShow1.Name = "ddbtnShow1"
    Me.ddbtnShow1.Size = New System.Drawing.Size(160, 22)
    Me.ddbtnShow1.Text = "Show TFBIU #1"
    '
    'ddbtnShow2
    '
    Me.ddbtnShow2.Name = "ddbtnShow2"
    Me.ddbtnShow2.Size = New System.Drawing.Size(160, 22)
    Me.ddbtnShow2.Text = "Show TFBIU #2"
    '
    'ddbtnShow3
    '
    Me.ddbtnShow3.Name = "ddbtnShow3"
    Me.ddbtnShow3.Size = New System.Drawing.Size(160, 22)
    Me.ddbtnShow3.Text = "Show TFBIU #3"
    '
    'ddbtnShow4
    '
    Me.ddbtnShow4.Name = "ddbtnShow4"
    Me.ddbtnShow4.Size = New System.Drawing.Size(160, 22)
    Me.ddbtnShow4.Text = "Show TFBIU #4"
    '
    'ddbtnShow5
    '
    Me.ddbtnShow5.Name = "ddbtnShow5"
    Me.ddbtnShow5.Size = New System.Drawing.Size(160, 22)
    Me.ddbtnShow5.Text = "Show DETBIU #1"
    '
    'ddbtnShow6
    '
    Me.ddbtnShow6.Name = "ddbtnShow6"
    Me.ddbtnShow6.Size = New System.Drawing.Size(160, 22)
    Me.ddbtnShow6.Text = "Show DETBIU #2"
    '
    'ddbtnShow7
    '
    Me.ddbtnShow7.Name = "ddbtnShow7"
    Me.ddbtnShow7.Size = New System.Drawing.Size(160, 22)
    Me.ddbtnShow7.Text = "Show DETBIU #3"
    '
    'ddbtnShow8
    '
    Me.ddbtnShow8.Name = "ddbtnShow8"
    Me.ddbtnShow8.Size = New System.Drawing.Size(160, 22)
    Me.ddbtnShow8.Text = "Show DETBIU #4"
    '
    'lblOutputSiu1
    '
    Me.lblOutputSiu1.BackColor = System.Drawing.Color.LightSteelBlue
    Me.lblOutputSiu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.lblOutputSiu1.Location = New System.Drawing.Point(20, 338)
    Me.lblOutputSiu1.Name = "lblOutputSiu1"
    Me.lblOutputSiu1.Size = New System.Drawing.Size(785, 18)
    Me.lblOutputSiu1.TabIndex = 50
    Me.lblOutputSiu1.Text = "Output SIU #1   (Address=1)"
    Me.lblOutputSiu1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'pnlOutputSIU1
    '
    Me.pnlOutputSIU1.BackColor = System.Drawing.SystemColors.ControlDark
    Me.pnlOutputSIU1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.pnlOutputSIU1.Controls.Add(Me.grpOutputSIU1)
    Me.pnlOutputSIU1.Location = New System.Drawing.Point(1128, 65)
    Me.pnlOutputSIU1.Name = "pnlOutputSIU1"
    Me.pnlOutputSIU1.Size = New System.Drawing.Size(978, 295)
    Me.pnlOutputSIU1.TabIndex = 51
    '
    'pnlOutputSIU2
    '
    Me.pnlOutputSIU2.BackColor = System.Drawing.SystemColors.ControlDark
    Me.pnlOutputSIU2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.pnlOutputSIU2.Controls.Add(Me.grpOutputSIU2)
    Me.pnlOutputSIU2.Location = New System.Drawing.Point(1102, 652)
    Me.pnlOutputSIU2.Name = "pnlOutputSIU2"
    Me.pnlOutputSIU2.Size = New System.Drawing.Size(970, 295)
    Me.pnlOutputSIU2.TabIndex = 52
    '
    'grpOutputSIU2
    '
    Me.grpOutputSIU2.BackColor = System.Drawing.SystemColors.ControlDark
    Me.grpOutputSIU2.Controls.Add(Me.btnHideSiuOutput2)
    Me.grpOutputSIU2.Controls.Add(Me.grpMiscIO2)
    Me.grpOutputSIU2.Controls.Add(Me.grpChannel30)
    Me.grpOutputSIU2.Controls.Add(Me.chkSIUoptoOut2_4)
    Me.grpOutputSIU2.Controls.Add(Me.chkSIUoptoOut2_3)
    Me.grpOutputSIU2.Controls.Add(Me.chkSIUoptoOut2_2)
    Me.grpOutputSIU2.Controls.Add(Me.chkSIUoptoOut2_1)
    Me.grpOutputSIU2.Controls.Add(Me.txtSIUOut2_54)
    Me.grpOutputSIU2.Controls.Add(Me.chkSIUOut2_54)
    Me.grpOutputSIU2.Controls.Add(Me.txtSIUoptoOut2_4)
    Me.grpOutputSIU2.Controls.Add(Me.txtSIUoptoOut2_3)
    Me.grpOutputSIU2.Controls.Add(Me.txtSIUoptoOut2_2)
    Me.grpOutputSIU2.Controls.Add(Me.txtSIUoptoOut2_1)
    Me.grpOutputSIU2.Controls.Add(Me.grpChannel27)
    Me.grpOutputSIU2.Controls.Add(Me.grpChannel32)
    Me.grpOutputSIU2.Controls.Add(Me.grpChannel31)
    Me.grpOutputSIU2.Controls.Add(Me.grpChannel29)
    Me.grpOutputSIU2.Controls.Add(Me.grpChannel28)
    Me.grpOutputSIU2.Controls.Add(Me.grpChannel26)
    Me.grpOutputSIU2.Controls.Add(Me.grpChannel25)
    Me.grpOutputSIU2.Controls.Add(Me.grpChannel19)
    Me.grpOutputSIU2.Controls.Add(Me.grpChannel24)
    Me.grpOutputSIU2.Controls.Add(Me.grpChannel23)
    Me.grpOutputSIU2.Controls.Add(Me.grpChannel22)
    Me.grpOutputSIU2.Controls.Add(Me.grpChannel21)
    Me.grpOutputSIU2.Controls.Add(Me.grpChannel20)
    Me.grpOutputSIU2.Controls.Add(Me.grpChannel18)
    Me.grpOutputSIU2.Controls.Add(Me.grpChannel17)
    Me.grpOutputSIU2.Controls.Add(Me.ShapeContainer8)
    Me.grpOutputSIU2.Location = New System.Drawing.Point(5, 5)
    Me.grpOutputSIU2.Name = "grpOutputSIU2"
    Me.grpOutputSIU2.Size = New System.Drawing.Size(955, 285)
    Me.grpOutputSIU2.TabIndex = 40
    Me.grpOutputSIU2.TabStop = False
    '
    'btnHideSiuOutput2
    '
    Me.btnHideSiuOutput2.Location = New System.Drawing.Point(695, 260)
    Me.btnHideSiuOutput2.Name = "btnHideSiuOutput2"
    Me.btnHideSiuOutput2.Size = New System.Drawing.Size(55, 20)
    Me.btnHideSiuOutput2.TabIndex = 176
    Me.btnHideSiuOutput2.Text = "Hide"
    Me.btnHideSiuOutput2.UseVisualStyleBackColor = True
    '
    'grpMiscIO2
    '
    Me.grpMiscIO2.Controls.Add(Me.chkSIUOut2_53)
    Me.grpMiscIO2.Controls.Add(Me.chkSIUOut2_52)
    Me.grpMiscIO2.Controls.Add(Me.chkSIUOut2_51)
    Me.grpMiscIO2.Controls.Add(Me.txtSIUOut2_53)
    Me.grpMiscIO2.Controls.Add(Me.txtSIUOut2_52)
    Me.grpMiscIO2.Controls.Add(Me.txtSIUOut2_51)
    Me.grpMiscIO2.Controls.Add(Me.chkSIUOut2_50)
    Me.grpMiscIO2.Controls.Add(Me.chkSIUOut2_46)
    Me.grpMiscIO2.Controls.Add(Me.txtSIUOut2_50)
    Me.grpMiscIO2.Controls.Add(Me.txtSIUOut2_46)
    Me.grpMiscIO2.Controls.Add(Me.chkSIUOut2_45)
    Me.grpMiscIO2.Controls.Add(Me.txtSIUOut2_45)
    Me.grpMiscIO2.Controls.Add(Me.ShapeContainer141)
    Me.grpMiscIO2.Location = New System.Drawing.Point(774, 10)
    Me.grpMiscIO2.Name = "grpMiscIO2"
    Me.grpMiscIO2.Size = New System.Drawing.Size(170, 227)
    Me.grpMiscIO2.TabIndex = 173
    Me.grpMiscIO2.TabStop = False
    Me.grpMiscIO2.Text = "Misc IO"
    '
    'chkSIUOut2_53
    '
    Me.chkSIUOut2_53.AutoSize = True
    Me.chkSIUOut2_53.Location = New System.Drawing.Point(86, 111)
    Me.chkSIUOut2_53.MinimumSize = New System.Drawing.Size(52, 17)
    Me.chkSIUOut2_53.Name = "chkSIUOut2_53"
    Me.chkSIUOut2_53.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.chkSIUOut2_53.Size = New System.Drawing.Size(52, 17)
    Me.chkSIUOut2_53.TabIndex = 136
    Me.chkSIUOut2_53.Text = "IO 53"
    Me.chkSIUOut2_53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.chkSIUOut2_53.UseVisualStyleBackColor = True
    '
    'chkSIUOut2_52
    '
    Me.chkSIUOut2_52.AutoSize = True
    Me.chkSIUOut2_52.Location = New System.Drawing.Point(85, 93)
    Me.chkSIUOut2_52.MinimumSize = New System.Drawing.Size(52, 17)
    Me.chkSIUOut2_52.Name = "chkSIUOut2_52"
    Me.chkSIUOut2_52.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.chkSIUOut2_52.Size = New System.Drawing.Size(52, 17)
    Me.chkSIUOut2_52.TabIndex = 135
    Me.chkSIUOut2_52.Text = "IO 52"
    Me.chkSIUOut2_52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.chkSIUOut2_52.UseVisualStyleBackColor = True
    '
    'chkSIUOut2_51
    '
    Me.chkSIUOut2_51.AutoSize = True
    Me.chkSIUOut2_51.Location = New System.Drawing.Point(85, 74)
    Me.chkSIUOut2_51.MinimumSize = New System.Drawing.Size(52, 17)
    Me.chkSIUOut2_51.Name = "chkSIUOut2_51"
    Me.chkSIUOut2_51.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.chkSIUOut2_51.Size = New System.Drawing.Size(52, 17)
    Me.chkSIUOut2_51.TabIndex = 134
    Me.chkSIUOut2_51.Text = "IO 51"
    Me.chkSIUOut2_51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.chkSIUOut2_51.UseVisualStyleBackColor = True
    '
    'txtSIUOut2_53
    '
    Me.txtSIUOut2_53.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtSIUOut2_53.Location = New System.Drawing.Point(10, 110)
    Me.txtSIUOut2_53.MaxLength = 10
    Me.txtSIUOut2_53.Multiline = True
    Me.txtSIUOut2_53.Name = "txtSIUOut2_53"
    Me.txtSIUOut2_53.Size = New System.Drawing.Size(70, 17)
    Me.txtSIUOut2_53.TabIndex = 133
    Me.txtSIUOut2_53.Text = "<Name>"
    '
    'txtSIUOut2_52
    '
    Me.txtSIUOut2_52.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtSIUOut2_52.Location = New System.Drawing.Point(10, 91)
    Me.txtSIUOut2_52.MaxLength = 10
    Me.txtSIUOut2_52.Multiline = True
    Me.txtSIUOut2_52.Name = "txtSIUOut2_52"
    Me.txtSIUOut2_52.Size = New System.Drawing.Size(70, 17)
    Me.txtSIUOut2_52.TabIndex = 132
    Me.txtSIUOut2_52.Text = "<Name>"
    '
    'txtSIUOut2_51
    '
    Me.txtSIUOut2_51.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtSIUOut2_51.Location = New System.Drawing.Point(10, 72)
    Me.txtSIUOut2_51.MaxLength = 10
    Me.txtSIUOut2_51.Multiline = True
    Me.txtSIUOut2_51.Name = "txtSIUOut2_51"
    Me.txtSIUOut2_51.Size = New System.Drawing.Size(70, 17)
    Me.txtSIUOut2_51.TabIndex = 131
    Me.txtSIUOut2_51.Text = "<Name>"
    '
    'chkSIUOut2_50
    '
    Me.chkSIUOut2_50.AutoSize = True
    Me.chkSIUOut2_50.Location = New System.Drawing.Point(85, 55)
    Me.chkSIUOut2_50.MinimumSize = New System.Drawing.Size(52, 17)
    Me.chkSIUOut2_50.Name = "chkSIUOut2_50"
    Me.chkSIUOut2_50.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.chkSIUOut2_50.Size = New System.Drawing.Size(52, 17)
    Me.chkSIUOut2_50.TabIndex = 130
    Me.chkSIUOut2_50.Text = "IO 50"
    Me.chkSIUOut2_50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.chkSIUOut2_50.UseVisualStyleBackColor = True
    '
    'chkSIUOut2_46
    '
    Me.chkSIUOut2_46.AutoSize = True
    Me.chkSIUOut2_46.Location = New System.Drawing.Point(85, 36)
    Me.chkSIUOut2_46.MinimumSize = New System.Drawing.Size(52, 17)
    Me.chkSIUOut2_46.Name = "chkSIUOut2_46"
    Me.chkSIUOut2_46.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.chkSIUOut2_46.Size = New System.Drawing.Size(52, 17)
    Me.chkSIUOut2_46.TabIndex = 129
    Me.chkSIUOut2_46.Text = "IO 46"
    Me.chkSIUOut2_46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.chkSIUOut2_46.UseVisualStyleBackColor = True
    '
    'txtSIUOut2_50
    '
    Me.txtSIUOut2_50.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtSIUOut2_50.Location = New System.Drawing.Point(10, 53)
    Me.txtSIUOut2_50.MaxLength = 10
    Me.txtSIUOut2_50.Multiline = True
    Me.txtSIUOut2_50.Name = "txtSIUOut2_50"
    Me.txtSIUOut2_50.Size = New System.Drawing.Size(70, 17)
    Me.txtSIUOut2_50.TabIndex = 128
    Me.txtSIUOut2_50.Text = "<Name>"
    '
    'txtSIUOut2_46
    '
    Me.txtSIUOut2_46.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtSIUOut2_46.Location = New System.Drawing.Point(10, 34)
    Me.txtSIUOut2_46.MaxLength = 10
    Me.txtSIUOut2_46.Multiline = True
    Me.txtSIUOut2_46.Name = "txtSIUOut2_46"
    Me.txtSIUOut2_46.Size = New System.Drawing.Size(70, 17)
    Me.txtSIUOut2_46.TabIndex = 127
    Me.txtSIUOut2_46.Text = "<Name>"
    '
    'chkSIUOut2_45
    '
    Me.chkSIUOut2_45.AutoSize = True
    Me.chkSIUOut2_45.Location = New System.Drawing.Point(85, 17)
    Me.chkSIUOut2_45.MinimumSize = New System.Drawing.Size(52, 17)
    Me.chkSIUOut2_45.Name = "chkSIUOut2_45"
    Me.chkSIUOut2_45.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.chkSIUOut2_45.Size = New System.Drawing.Size(52, 17)
    Me.chkSIUOut2_45.TabIndex = 126
    Me.chkSIUOut2_45.Text = "IO 45"
    Me.chkSIUOut2_45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.chkSIUOut2_45.UseVisualStyleBackColor = True
    '
    'txtSIUOut2_45
    '
    Me.txtSIUOut2_45.BackColor = System.Drawing.SystemColors.ControlDark
    Me.txtSIUOut2_45.Location = New System.Drawing.Point(10, 15)
    Me.txtSIUOut2_45.MaxLength = 10
    Me.txtSIUOut2_45.Multiline = True
    Me.txtSIUOut2_45.Name = "txtSIUOut2_45"
    Me.txtSIUOut2_45.Size = New System.Drawing.Size(70, 17)
    Me.txtSIUOut2_45.TabIndex = 125
    Me.txtSIUOut2_45.Text = "<Name>"
    '
    'ShapeContainer141
    '
    Me.ShapeContainer141.Location = New System.Drawing.Point(3, 16)
    Me.ShapeContainer141.Margin = New System.Windows.Forms.Padding(0)
    Me.ShapeContainer141.Name = "ShapeContainer141"
    Me.ShapeContainer141.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpSIUOut2_52, Me.shpSIUOut2_51, Me.shpSIUOut2_50, Me.shpSIUOut2_46, Me.shpSIUOut2_45, Me.shpSIUOut2_53})
    Me.ShapeContainer141.Size = New System.Drawing.Size(164, 208)
    Me.ShapeContainer141.TabIndex = 137
    Me.ShapeContainer141.TabStop = False
    '
    'shpSIUOut2_52
    '
    Me.shpSIUOut2_52.FillColor = System.Drawing.Color.Blue
    Me.shpSIUOut2_52.Location = New System.Drawing.Point(140, 76)
    Me.shpSIUOut2_52.Name = "shpSIUOut2_52"
    Me.shpSIUOut2_52.Size = New System.Drawing.Size(15, 15)
    '
    'shpSIUOut2_51
    '
    Me.shpSIUOut2_51.FillColor = System.Drawing.Color.Blue
    Me.shpSIUOut2_51.Location = New System.Drawing.Point(140, 57)
    Me.shpSIUOut2_51.Name = "shpSIUOut2_51"
    Me.shpSIUOut2_51.Size = New System.Drawing.Size(15, 15)
    '
    'shpSIUOut2_50
    '
    Me.shpSIUOut2_50.FillColor = System.Drawing.Color.Blue
    Me.shpSIUOut2_50.Location = New System.Drawing.Point(140, 38)
    Me.shpSIUOut2_50.Name = "shpSIUOut2_50"
    Me.shpSIUOut2_50.Size = New System.Drawing.Size(15, 15)
    '
    'shpSIUOut2_46
    '
    Me.shpSIUOut2_46.FillColor = System.Drawing.Color.Blue
    Me.shpSIUOut2_46.Location = New System.Drawing.Point(140, 19)
    Me.shpSIUOut2_46.Name = "shpSIUOut2_46"
    Me.shpSIUOut2_46.Size = New System.Drawing.Size(15, 15)
    '
    'shpSIUOut2_45
    '
    Me.shpSIUOut2_45.FillColor = System.Drawing.Color.Blue
    Me.shpSIUOut2_45.Location = New System.Drawing.Point(140, 0)
    Me.shpSIUOut2_45.Name = "shpSIUOut2_45"
    Me.shpSIUOut2_45.Size = New System.Drawing.Size(15, 15)
    '
    'shpSIUOut2_53
    '
    Me.shpSIUOut2_53.FillColor = System.Drawing.Color.Blue
    Me.shpSIUOut2_53.Location = New System.Drawing.Point(140, 95)
    Me.shpSIUOut2_53.Name = "shpSIUOut2_53"
    Me.shpSIUOut2_53.Size = New System.Drawing.Size(15, 15)
    '
    'grpChannel30
    '
    Me.grpChannel30.BackColor = System.Drawing.SystemColors.ControlDark
    Me.grpChannel30.ContextMenuStrip = Me.ContextMenuStripSignals
    Me.grpChannel30.Controls.Add(Me.lblG30)
    Me.grpChannel30.Controls.Add(Me.lblY30)
    Me.grpChannel30.Controls.Add(Me.lblR30)
    Me.grpChannel30.Controls.Add(Me.picSignalOffR30)
    Me.grpChannel30.Controls.Add(Me.picSignalOffY30)
    Me.grpChannel30.Controls.Add(Me.chkGrn30)
    Me.grpChannel30.Controls.Add(Me.picSignalOffG30)
    Me.grpChannel30.Controls.Add(Me.chkYel30)
    Me.grpChannel30.Controls.Add(Me.picSignalOnG30)
    Me.grpChannel30.Controls.Add(Me.chkRed30)
    Me.grpChannel30.Controls.Add(Me.picSignalOnY30)
    Me.grpChannel30.Controls.Add(Me.picSignalOnR30)
    Me.grpChannel30.Controls.Add(Me.txtCh30)
    Me.grpChannel30.Location = New System.Drawing.Point(582, 126)
    Me.grpChannel30.Name = "grpChannel30"
    Me.grpChannel30.Size = New System.Drawing.Size(90, 110)
    Me.grpChannel30.TabIndex = 51
    Me.grpChannel30.TabStop = False
    Me.grpChannel30.Text = "Channel 30"
    '
    'lblG30
    '
    Me.lblG30.Anchor = System.Windows.Forms.AnchorStyles.Top
    Me.lblG30.AutoSize = True
    Me.lblG30.Location = New System.Drawing.Point(5, 89)
    Me.lblG30.Name = "lblG30"
    Me.lblG30.Size = New System.Drawing.Size(33, 13)
    Me.lblG30.TabIndex = 43
    Me.lblG30.Text = "IO 41"
    '
    'lblY30
    '
    Me.lblY30.AutoSize = True
    Me.lblY30.Location = New System.Drawing.Point(5, 66)
    Me.lblY30.Name = "lblY30"
    Me.lblY30.Size = New System.Drawing.Size(33, 13)
    Me.lblY30.TabIndex = 42
    Me.lblY30.Text = "IO 40"
    '
    'lblR30
    '
    Me.lblR30.AutoSize = True
    Me.lblR30.Location = New System.Drawing.Point(5, 43)
    Me.lblR30.Name = "lblR30"
    Me.lblR30.Size = New System.Drawing.Size(33, 13)
    Me.lblR30.TabIndex = 41
    Me.lblR30.Text = "IO 39"
    '
    'picSignalOffR30
    '
    Me.picSignalOffR30.Image = CType(resources.GetObject("picSignalOffR30.Image"), System.Drawing.Image)
    Me.picSignalOffR30.Location = New System.Drawing.Point(63, 39)
    Me.picSignalOffR30.Name = "picSignalOffR30"
    Me.picSignalOffR30.Size = New System.Drawing.Size(20, 20)
    Me.picSignalOffR30.TabIndex = 34
    Me.picSignalOffR30.TabStop = False
    '
    'picSignalOffY30
    '
    Me.picSignalOffY30.Image = CType(resources.GetObject("picSignalOffY30.Image"), System.Drawing.Image)
    Me.picSignalOffY30.Location = New System.Drawing.Point(63, 62)
    Me.picSignalOffY30.Name = "picSignalOffY30"
    Me.picSignalOffY30.Size = New System.Drawing.Size(20, 20)
    Me.picSignalOffY30.TabIndex = 38
    Me.picSignalOffY30.TabStop = False
    '
    'chkGrn30
    '
    Me.chkGrn30.AutoSize = True
    Me.chkGrn30.Location = New System.Drawing.Point(42, 89)
    Me.chkGrn30.Name = "chkGrn30"
    Me.chkGrn30.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.chkGrn30.Size = New System.Drawing.Size(15, 14)
    Me.chkGrn30.TabIndex = 34
    Me.chkGrn30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.chkGrn30.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    Me.chkGrn30.UseVisualStyleBackColor = True
    '
    'picSignalOffG30
    '
    Me.picSignalOffG30.Image = CType(resources.GetObject("picSignalOffG30.Image"), System.Drawing.Image)
    Me.picSignalOffG30.Location = New System.Drawing.Point(63, 85)
  End Sub

End Class
