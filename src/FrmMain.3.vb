Partial Public Class FrmMain
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart13()
		Me.btnReplayMode.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.btnReplayMode.Location = New System.Drawing.Point(11, 16)
		Me.btnReplayMode.Name = "btnReplayMode"
		Me.btnReplayMode.Size = New System.Drawing.Size(130, 24)
		Me.btnReplayMode.TabIndex = 4
		Me.btnReplayMode.Text = "Replay Mode"
		Me.btnReplayMode.UseMnemonic = False
		Me.btnReplayMode.UseVisualStyleBackColor = True
		Me.btnClearReplayLog.FlatAppearance.BorderColor = System.Drawing.Color.Black
		Me.btnClearReplayLog.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.btnClearReplayLog.Location = New System.Drawing.Point(27, 44)
		Me.btnClearReplayLog.Name = "btnClearReplayLog"
		Me.btnClearReplayLog.Size = New System.Drawing.Size(100, 24)
		Me.btnClearReplayLog.TabIndex = 3
		Me.btnClearReplayLog.Text = "Clear Replay Log"
		Me.btnClearReplayLog.UseMnemonic = False
		Me.btnClearReplayLog.UseVisualStyleBackColor = True
		Me.grpCMU.Controls.Add(Me.lblCmuStatus)
		Me.grpCMU.Controls.Add(Me.btnCmuReset)
		Me.grpCMU.Location = New System.Drawing.Point(20, 89)
		Me.grpCMU.Name = "grpCMU"
		Me.grpCMU.Size = New System.Drawing.Size(151, 75)
		Me.grpCMU.TabIndex = 14
		Me.grpCMU.TabStop = False
		Me.grpCMU.Text = "CMU Status"
		Me.lblCmuStatus.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.lblCmuStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblCmuStatus.Location = New System.Drawing.Point(11, 16)
		Me.lblCmuStatus.Name = "lblCmuStatus"
		Me.lblCmuStatus.Size = New System.Drawing.Size(130, 24)
		Me.lblCmuStatus.TabIndex = 12
		Me.lblCmuStatus.Text = "CMU Status = Disabled"
		Me.lblCmuStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.btnCmuReset.BackColor = System.Drawing.SystemColors.ControlDark
		Me.btnCmuReset.Enabled = False
		Me.btnCmuReset.FlatAppearance.BorderColor = System.Drawing.Color.Black
		Me.btnCmuReset.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.btnCmuReset.Location = New System.Drawing.Point(32, 45)
		Me.btnCmuReset.Name = "btnCmuReset"
		Me.btnCmuReset.Size = New System.Drawing.Size(89, 22)
		Me.btnCmuReset.TabIndex = 13
		Me.btnCmuReset.Text = "Reset CMU"
		Me.btnCmuReset.UseVisualStyleBackColor = False
		Me.grpSerialLogControlCu.Controls.Add(Me.btnDisplayCuSerialLog)
		Me.grpSerialLogControlCu.Controls.Add(Me.btnClearCuSerialLog)
		Me.grpSerialLogControlCu.Location = New System.Drawing.Point(20, 285)
		Me.grpSerialLogControlCu.Name = "grpSerialLogControlCu"
		Me.grpSerialLogControlCu.Size = New System.Drawing.Size(151, 73)
		Me.grpSerialLogControlCu.TabIndex = 11
		Me.grpSerialLogControlCu.TabStop = False
		Me.grpSerialLogControlCu.Text = "Serial Trace Log Control"
		Me.btnDisplayCuSerialLog.FlatAppearance.BorderColor = System.Drawing.Color.Black
		Me.btnDisplayCuSerialLog.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.btnDisplayCuSerialLog.Location = New System.Drawing.Point(11, 16)
		Me.btnDisplayCuSerialLog.Name = "btnDisplayCuSerialLog"
		Me.btnDisplayCuSerialLog.Size = New System.Drawing.Size(130, 24)
		Me.btnDisplayCuSerialLog.TabIndex = 4
		Me.btnDisplayCuSerialLog.Text = "Display Serial Log"
		Me.btnDisplayCuSerialLog.UseMnemonic = False
		Me.btnDisplayCuSerialLog.UseVisualStyleBackColor = True
		Me.btnClearCuSerialLog.FlatAppearance.BorderColor = System.Drawing.Color.Black
		Me.btnClearCuSerialLog.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.btnClearCuSerialLog.Location = New System.Drawing.Point(27, 43)
		Me.btnClearCuSerialLog.Name = "btnClearCuSerialLog"
		Me.btnClearCuSerialLog.Size = New System.Drawing.Size(100, 24)
		Me.btnClearCuSerialLog.TabIndex = 3
		Me.btnClearCuSerialLog.Text = "Clear Serial Log"
		Me.btnClearCuSerialLog.UseMnemonic = False
		Me.btnClearCuSerialLog.UseVisualStyleBackColor = True
		Me.btnPollCuControl.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.btnPollCuControl.Enabled = False
		Me.btnPollCuControl.FlatAppearance.BorderColor = System.Drawing.Color.Black
		Me.btnPollCuControl.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.btnPollCuControl.Location = New System.Drawing.Point(30, 55)
		Me.btnPollCuControl.Name = "btnPollCuControl"
		Me.btnPollCuControl.Size = New System.Drawing.Size(130, 24)
		Me.btnPollCuControl.TabIndex = 10
		Me.btnPollCuControl.Text = "Start CU Comm"
		Me.btnPollCuControl.UseVisualStyleBackColor = False
		Me.btnClearCuCheckboxes.FlatAppearance.BorderColor = System.Drawing.Color.Black
		Me.btnClearCuCheckboxes.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.btnClearCuCheckboxes.Location = New System.Drawing.Point(31, 255)
		Me.btnClearCuCheckboxes.Name = "btnClearCuCheckboxes"
		Me.btnClearCuCheckboxes.Size = New System.Drawing.Size(130, 24)
		Me.btnClearCuCheckboxes.TabIndex = 7
		Me.btnClearCuCheckboxes.Text = "Clear Checkboxes"
		Me.btnClearCuCheckboxes.UseVisualStyleBackColor = True
		Me.picCuComm.Image = My.Resources.Resources.ExclamDia
		Me.picCuComm.Location = New System.Drawing.Point(140, 12)
		Me.picCuComm.Name = "picCuComm"
		Me.picCuComm.Size = New System.Drawing.Size(32, 32)
		Me.picCuComm.TabIndex = 3
		Me.picCuComm.TabStop = False
		Me.lblCuComm.AutoSize = True
		Me.lblCuComm.Location = New System.Drawing.Point(15, 19)
		Me.lblCuComm.Name = "lblCuComm"
		Me.lblCuComm.Size = New System.Drawing.Size(117, 13)
		Me.lblCuComm.TabIndex = 2
		Me.lblCuComm.Text = "CU Not Communicating"
		Me.ShapeContainer9.Location = New System.Drawing.Point(3, 16)
		Me.ShapeContainer9.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer9.Name = "ShapeContainer9"
		Me.ShapeContainer9.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpCuComm})
		Me.ShapeContainer9.Size = New System.Drawing.Size(186, 353)
		Me.ShapeContainer9.TabIndex = 4
		Me.ShapeContainer9.TabStop = False
		Me.shpCuComm.FillColor = System.Drawing.Color.Green
		Me.shpCuComm.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
		Me.shpCuComm.Location = New System.Drawing.Point(146, 2)
		Me.shpCuComm.Name = "shpCuComm"
		Me.shpCuComm.Size = New System.Drawing.Size(15, 15)
		Me.TimerMC.Enabled = True
		Me.TimerMC.Interval = 16
		Me.lblInputSiu3.BackColor = System.Drawing.Color.LightSteelBlue
		Me.lblInputSiu3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblInputSiu3.Location = New System.Drawing.Point(14, 656)
		Me.lblInputSiu3.Name = "lblInputSiu3"
		Me.lblInputSiu3.Padding = New System.Windows.Forms.Padding(58, 0, 63, 0)
		Me.lblInputSiu3.Size = New System.Drawing.Size(870, 18)
		Me.lblInputSiu3.TabIndex = 59
		Me.lblInputSiu3.Text = "Input SIU #3   (Address=11)"
		Me.lblInputSiu3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblInputSiu4.BackColor = System.Drawing.Color.LightSteelBlue
		Me.lblInputSiu4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblInputSiu4.Location = New System.Drawing.Point(1046, 347)
		Me.lblInputSiu4.Name = "lblInputSiu4"
		Me.lblInputSiu4.Padding = New System.Windows.Forms.Padding(58, 0, 63, 0)
		Me.lblInputSiu4.Size = New System.Drawing.Size(870, 18)
		Me.lblInputSiu4.TabIndex = 60
		Me.lblInputSiu4.Text = "Input SIU #4   (Address=12)"
		Me.lblInputSiu4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblInputSiu5.BackColor = System.Drawing.Color.LightSteelBlue
		Me.lblInputSiu5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblInputSiu5.Location = New System.Drawing.Point(1044, 381)
		Me.lblInputSiu5.Name = "lblInputSiu5"
		Me.lblInputSiu5.Padding = New System.Windows.Forms.Padding(58, 0, 63, 0)
		Me.lblInputSiu5.Size = New System.Drawing.Size(870, 18)
		Me.lblInputSiu5.TabIndex = 61
		Me.lblInputSiu5.Text = "Input SIU #5   (Address=13)"
		Me.lblInputSiu5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.OpenFileDialog1.FileName = "OpenFileDialog1"
		Me.pnlInputSiu2.BackColor = System.Drawing.SystemColors.ControlDark
		Me.pnlInputSiu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.pnlInputSiu2.Controls.Add(Me.grpInputDET2)
		Me.pnlInputSiu2.Controls.Add(Me.grpInputSIU2)
		Me.pnlInputSiu2.Location = New System.Drawing.Point(1150, 58)
		Me.pnlInputSiu2.Name = "pnlInputSiu2"
		Me.pnlInputSiu2.Size = New System.Drawing.Size(870, 573)
		Me.pnlInputSiu2.TabIndex = 62
		Me.grpInputDET2.Controls.Add(Me.grpDetSlot2_4)
		Me.grpInputDET2.Controls.Add(Me.grpDetSlot2_7)
		Me.grpInputDET2.Controls.Add(Me.grpDetCtl2)
		Me.grpInputDET2.Controls.Add(Me.grpDetSlot2_6)
		Me.grpInputDET2.Controls.Add(Me.grpDetSlot2_5)
		Me.grpInputDET2.Controls.Add(Me.grpDetSlot2_2)
		Me.grpInputDET2.Controls.Add(Me.grpDetSlot2_3)
		Me.grpInputDET2.Controls.Add(Me.grpDetSlot2_1)
		Me.grpInputDET2.Controls.Add(Me.ShapeContainer59)
		Me.grpInputDET2.Location = New System.Drawing.Point(4, 268)
		Me.grpInputDET2.Name = "grpInputDET2"
		Me.grpInputDET2.Size = New System.Drawing.Size(774, 264)
		Me.grpInputDET2.TabIndex = 28
		Me.grpInputDET2.TabStop = False
		Me.grpDetSlot2_4.BackColor = System.Drawing.SystemColors.ScrollBar
		Me.grpDetSlot2_4.Controls.Add(Me.grpCh2_16)
		Me.grpDetSlot2_4.Controls.Add(Me.grpCh2_15)
		Me.grpDetSlot2_4.Controls.Add(Me.grpCh2_14)
		Me.grpDetSlot2_4.Controls.Add(Me.grpCh2_13)
		Me.grpDetSlot2_4.Location = New System.Drawing.Point(305, 10)
		Me.grpDetSlot2_4.Name = "grpDetSlot2_4"
		Me.grpDetSlot2_4.Size = New System.Drawing.Size(93, 250)
		Me.grpDetSlot2_4.TabIndex = 31
		Me.grpDetSlot2_4.TabStop = False
		Me.grpDetSlot2_4.Text = "Slot 4"
		Me.grpCh2_16.Controls.Add(Me.ShapeContainer43)
		Me.grpCh2_16.Location = New System.Drawing.Point(3, 187)
		Me.grpCh2_16.Name = "grpCh2_16"
		Me.grpCh2_16.Size = New System.Drawing.Size(85, 58)
		Me.grpCh2_16.TabIndex = 4
		Me.grpCh2_16.TabStop = False
		Me.grpCh2_16.Text = "Ch 4"
		Me.ShapeContainer43.Location = New System.Drawing.Point(3, 16)
		Me.ShapeContainer43.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer43.Name = "ShapeContainer43"
		Me.ShapeContainer43.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED2_21})
		Me.ShapeContainer43.Size = New System.Drawing.Size(79, 39)
		Me.ShapeContainer43.TabIndex = 0
		Me.ShapeContainer43.TabStop = False
		Me.shpDetLED2_21.FillColor = System.Drawing.Color.Blue
		Me.shpDetLED2_21.Location = New System.Drawing.Point(60, 22)
		Me.shpDetLED2_21.Name = "shpDetLED2_21"
		Me.shpDetLED2_21.Size = New System.Drawing.Size(12, 12)
		Me.grpCh2_15.Controls.Add(Me.ShapeContainer44)
		Me.grpCh2_15.Location = New System.Drawing.Point(3, 129)
		Me.grpCh2_15.Name = "grpCh2_15"
		Me.grpCh2_15.Size = New System.Drawing.Size(85, 58)
		Me.grpCh2_15.TabIndex = 3
		Me.grpCh2_15.TabStop = False
		Me.grpCh2_15.Text = "Ch 3"
		Me.ShapeContainer44.Location = New System.Drawing.Point(3, 16)
		Me.ShapeContainer44.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer44.Name = "ShapeContainer44"
		Me.ShapeContainer44.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED2_20})
		Me.ShapeContainer44.Size = New System.Drawing.Size(79, 39)
		Me.ShapeContainer44.TabIndex = 0
		Me.ShapeContainer44.TabStop = False
		Me.shpDetLED2_20.FillColor = System.Drawing.Color.Blue
		Me.shpDetLED2_20.Location = New System.Drawing.Point(60, 22)
		Me.shpDetLED2_20.Name = "shpDetLED2_20"
		Me.shpDetLED2_20.Size = New System.Drawing.Size(12, 12)
		Me.grpCh2_14.Controls.Add(Me.ShapeContainer45)
		Me.grpCh2_14.Location = New System.Drawing.Point(3, 71)
		Me.grpCh2_14.Name = "grpCh2_14"
		Me.grpCh2_14.Size = New System.Drawing.Size(85, 58)
		Me.grpCh2_14.TabIndex = 2
		Me.grpCh2_14.TabStop = False
		Me.grpCh2_14.Text = "Ch 2"
		Me.ShapeContainer45.Location = New System.Drawing.Point(3, 16)
		Me.ShapeContainer45.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer45.Name = "ShapeContainer45"
		Me.ShapeContainer45.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED2_19})
		Me.ShapeContainer45.Size = New System.Drawing.Size(79, 39)
		Me.ShapeContainer45.TabIndex = 0
		Me.ShapeContainer45.TabStop = False
		Me.shpDetLED2_19.FillColor = System.Drawing.Color.Blue
		Me.shpDetLED2_19.Location = New System.Drawing.Point(59, 21)
		Me.shpDetLED2_19.Name = "shpDetLED2_19"
		Me.shpDetLED2_19.Size = New System.Drawing.Size(12, 12)
		Me.grpCh2_13.Controls.Add(Me.ShapeContainer46)
		Me.grpCh2_13.Location = New System.Drawing.Point(3, 13)
		Me.grpCh2_13.Name = "grpCh2_13"
		Me.grpCh2_13.Size = New System.Drawing.Size(85, 58)
		Me.grpCh2_13.TabIndex = 1
		Me.grpCh2_13.TabStop = False
		Me.grpCh2_13.Text = "Ch 1"
		Me.ShapeContainer46.Location = New System.Drawing.Point(3, 16)
		Me.ShapeContainer46.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer46.Name = "ShapeContainer46"
		Me.ShapeContainer46.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED2_18})
		Me.ShapeContainer46.Size = New System.Drawing.Size(79, 39)
		Me.ShapeContainer46.TabIndex = 0
		Me.ShapeContainer46.TabStop = False
		Me.shpDetLED2_18.FillColor = System.Drawing.Color.Blue
		Me.shpDetLED2_18.Location = New System.Drawing.Point(60, 22)
		Me.shpDetLED2_18.Name = "shpDetLED2_18"
		Me.shpDetLED2_18.Size = New System.Drawing.Size(12, 12)
		Me.grpDetSlot2_7.BackColor = System.Drawing.SystemColors.ScrollBar
		Me.grpDetSlot2_7.Controls.Add(Me.grpCh2_28)
		Me.grpDetSlot2_7.Controls.Add(Me.grpCh2_27)
		Me.grpDetSlot2_7.Controls.Add(Me.grpCh2_26)
		Me.grpDetSlot2_7.Controls.Add(Me.grpCh2_25)
		Me.grpDetSlot2_7.Location = New System.Drawing.Point(605, 10)
		Me.grpDetSlot2_7.Name = "grpDetSlot2_7"
		Me.grpDetSlot2_7.Size = New System.Drawing.Size(93, 250)
		Me.grpDetSlot2_7.TabIndex = 34
		Me.grpDetSlot2_7.TabStop = False
		Me.grpDetSlot2_7.Text = "Slot 7"
		Me.grpDetSlot2_7.Visible = False
		Me.grpCh2_28.Controls.Add(Me.ShapeContainer146)
		Me.grpCh2_28.Location = New System.Drawing.Point(3, 187)
		Me.grpCh2_28.Name = "grpCh2_28"
		Me.grpCh2_28.Size = New System.Drawing.Size(85, 58)
		Me.grpCh2_28.TabIndex = 4
		Me.grpCh2_28.TabStop = False
		Me.grpCh2_28.Text = "Ch 4"
		Me.ShapeContainer146.Location = New System.Drawing.Point(3, 16)
		Me.ShapeContainer146.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer146.Name = "ShapeContainer146"
		Me.ShapeContainer146.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED2_33})
		Me.ShapeContainer146.Size = New System.Drawing.Size(79, 39)
		Me.ShapeContainer146.TabIndex = 0
		Me.ShapeContainer146.TabStop = False
		Me.shpDetLED2_33.FillColor = System.Drawing.Color.Blue
		Me.shpDetLED2_33.Location = New System.Drawing.Point(60, 22)
		Me.shpDetLED2_33.Name = "shpDetLED2_33"
		Me.shpDetLED2_33.Size = New System.Drawing.Size(12, 12)
		Me.grpCh2_27.Controls.Add(Me.ShapeContainer147)
		Me.grpCh2_27.Location = New System.Drawing.Point(3, 129)
		Me.grpCh2_27.Name = "grpCh2_27"
		Me.grpCh2_27.Size = New System.Drawing.Size(85, 58)
		Me.grpCh2_27.TabIndex = 3
		Me.grpCh2_27.TabStop = False
		Me.grpCh2_27.Text = "Ch 3"
		Me.ShapeContainer147.Location = New System.Drawing.Point(3, 16)
		Me.ShapeContainer147.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer147.Name = "ShapeContainer147"
		Me.ShapeContainer147.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED2_32})
		Me.ShapeContainer147.Size = New System.Drawing.Size(79, 39)
		Me.ShapeContainer147.TabIndex = 0
		Me.ShapeContainer147.TabStop = False
		Me.shpDetLED2_32.FillColor = System.Drawing.Color.Blue
		Me.shpDetLED2_32.Location = New System.Drawing.Point(60, 22)
		Me.shpDetLED2_32.Name = "shpDetLED2_32"
		Me.shpDetLED2_32.Size = New System.Drawing.Size(12, 12)
		Me.grpCh2_26.Controls.Add(Me.ShapeContainer148)
		Me.grpCh2_26.Location = New System.Drawing.Point(3, 71)
		Me.grpCh2_26.Name = "grpCh2_26"
		Me.grpCh2_26.Size = New System.Drawing.Size(85, 58)
		Me.grpCh2_26.TabIndex = 2
		Me.grpCh2_26.TabStop = False
		Me.grpCh2_26.Text = "Ch 2"
		Me.ShapeContainer148.Location = New System.Drawing.Point(3, 16)
		Me.ShapeContainer148.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer148.Name = "ShapeContainer148"
		Me.ShapeContainer148.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED2_31})
		Me.ShapeContainer148.Size = New System.Drawing.Size(79, 39)
		Me.ShapeContainer148.TabIndex = 0
		Me.ShapeContainer148.TabStop = False
		Me.shpDetLED2_31.FillColor = System.Drawing.Color.Blue
		Me.shpDetLED2_31.Location = New System.Drawing.Point(59, 21)
		Me.shpDetLED2_31.Name = "shpDetLED2_31"
		Me.shpDetLED2_31.Size = New System.Drawing.Size(12, 12)
		Me.grpCh2_25.Controls.Add(Me.ShapeContainer149)
		Me.grpCh2_25.Location = New System.Drawing.Point(3, 13)
		Me.grpCh2_25.Name = "grpCh2_25"
		Me.grpCh2_25.Size = New System.Drawing.Size(85, 58)
		Me.grpCh2_25.TabIndex = 1
		Me.grpCh2_25.TabStop = False
		Me.grpCh2_25.Text = "Ch 1"
		Me.ShapeContainer149.Location = New System.Drawing.Point(3, 16)
		Me.ShapeContainer149.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer149.Name = "ShapeContainer149"
		Me.ShapeContainer149.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED2_30})
		Me.ShapeContainer149.Size = New System.Drawing.Size(79, 39)
		Me.ShapeContainer149.TabIndex = 0
		Me.ShapeContainer149.TabStop = False
		Me.shpDetLED2_30.FillColor = System.Drawing.Color.Blue
		Me.shpDetLED2_30.Location = New System.Drawing.Point(60, 22)
		Me.shpDetLED2_30.Name = "shpDetLED2_30"
		Me.shpDetLED2_30.Size = New System.Drawing.Size(12, 12)
		Me.grpDetCtl2.BackColor = System.Drawing.SystemColors.ScrollBar
		Me.grpDetCtl2.Controls.Add(Me.ShapeContainer135)
		Me.grpDetCtl2.Location = New System.Drawing.Point(604, 10)
		Me.grpDetCtl2.Name = "grpDetCtl2"
		Me.grpDetCtl2.Size = New System.Drawing.Size(162, 250)
		Me.grpDetCtl2.TabIndex = 29
		Me.grpDetCtl2.TabStop = False
		Me.ShapeContainer135.Location = New System.Drawing.Point(3, 16)
		Me.ShapeContainer135.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer135.Name = "ShapeContainer135"
		Me.ShapeContainer135.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED2_0, Me.shpDetLED2_54, Me.shpDetLED2_59, Me.shpDetLED2_58, Me.shpDetLED2_57, Me.shpDetLED2_56, Me.shpDetLED2_5, Me.shpDetLED2_4, Me.shpDetLED2_3, Me.shpDetLED2_2, Me.shpDetLED2_1})
		Me.ShapeContainer135.Size = New System.Drawing.Size(156, 231)
		Me.ShapeContainer135.TabIndex = 0
		Me.ShapeContainer135.TabStop = False
		Me.shpDetLED2_0.FillColor = System.Drawing.Color.Blue
		Me.shpDetLED2_0.Location = New System.Drawing.Point(137, 0)
		Me.shpDetLED2_0.Name = "shpDetLED2_0"
		Me.shpDetLED2_0.Size = New System.Drawing.Size(12, 12)
		Me.shpDetLED2_54.FillColor = System.Drawing.Color.Blue
		Me.shpDetLED2_54.Location = New System.Drawing.Point(137, 212)
		Me.shpDetLED2_54.Name = "shpDetLED2_54"
		Me.shpDetLED2_54.Size = New System.Drawing.Size(12, 12)
		Me.shpDetLED2_59.FillColor = System.Drawing.Color.Blue
		Me.shpDetLED2_59.Location = New System.Drawing.Point(137, 185)
		Me.shpDetLED2_59.Name = "shpDetLED2_59"
		Me.shpDetLED2_59.Size = New System.Drawing.Size(12, 12)
		Me.shpDetLED2_58.FillColor = System.Drawing.Color.Blue
		Me.shpDetLED2_58.Location = New System.Drawing.Point(137, 165)
		Me.shpDetLED2_58.Name = "shpDetLED2_58"
		Me.shpDetLED2_58.Size = New System.Drawing.Size(12, 12)
		Me.shpDetLED2_57.FillColor = System.Drawing.Color.Blue
		Me.shpDetLED2_57.Location = New System.Drawing.Point(137, 145)
		Me.shpDetLED2_57.Name = "shpDetLED2_57"
		Me.shpDetLED2_57.Size = New System.Drawing.Size(12, 12)
		Me.shpDetLED2_56.FillColor = System.Drawing.Color.Blue
		Me.shpDetLED2_56.Location = New System.Drawing.Point(137, 125)
		Me.shpDetLED2_56.Name = "shpDetLED2_56"
		Me.shpDetLED2_56.Size = New System.Drawing.Size(12, 12)
		Me.shpDetLED2_5.FillColor = System.Drawing.Color.Blue
		Me.shpDetLED2_5.Location = New System.Drawing.Point(137, 100)
		Me.shpDetLED2_5.Name = "shpDetLED2_5"
		Me.shpDetLED2_5.Size = New System.Drawing.Size(12, 12)
		Me.shpDetLED2_4.FillColor = System.Drawing.Color.Blue
		Me.shpDetLED2_4.Location = New System.Drawing.Point(137, 80)
		Me.shpDetLED2_4.Name = "shpDetLED2_4"
		Me.shpDetLED2_4.Size = New System.Drawing.Size(12, 12)
		Me.shpDetLED2_3.FillColor = System.Drawing.Color.Blue
		Me.shpDetLED2_3.Location = New System.Drawing.Point(137, 60)
		Me.shpDetLED2_3.Name = "shpDetLED2_3"
		Me.shpDetLED2_3.Size = New System.Drawing.Size(12, 12)
		Me.shpDetLED2_2.FillColor = System.Drawing.Color.Blue
		Me.shpDetLED2_2.Location = New System.Drawing.Point(137, 40)
		Me.shpDetLED2_2.Name = "shpDetLED2_2"
		Me.shpDetLED2_2.Size = New System.Drawing.Size(12, 12)
		Me.shpDetLED2_1.FillColor = System.Drawing.Color.Blue
		Me.shpDetLED2_1.Location = New System.Drawing.Point(137, 20)
		Me.shpDetLED2_1.Name = "shpDetLED2_1"
		Me.shpDetLED2_1.Size = New System.Drawing.Size(12, 12)
		Me.grpDetSlot2_6.BackColor = System.Drawing.SystemColors.ScrollBar
		Me.grpDetSlot2_6.Controls.Add(Me.grpCh2_24)
		Me.grpDetSlot2_6.Controls.Add(Me.grpCh2_23)
		Me.grpDetSlot2_6.Controls.Add(Me.grpCh2_22)
		Me.grpDetSlot2_6.Controls.Add(Me.grpCh2_21)
		Me.grpDetSlot2_6.Location = New System.Drawing.Point(505, 10)
		Me.grpDetSlot2_6.Name = "grpDetSlot2_6"
		Me.grpDetSlot2_6.Size = New System.Drawing.Size(93, 250)
		Me.grpDetSlot2_6.TabIndex = 33
		Me.grpDetSlot2_6.TabStop = False
		Me.grpDetSlot2_6.Text = "Slot 6"
		Me.grpCh2_24.Controls.Add(Me.ShapeContainer35)
		Me.grpCh2_24.Location = New System.Drawing.Point(3, 187)
		Me.grpCh2_24.Name = "grpCh2_24"
		Me.grpCh2_24.Size = New System.Drawing.Size(85, 58)
		Me.grpCh2_24.TabIndex = 4
		Me.grpCh2_24.TabStop = False
		Me.grpCh2_24.Text = "Ch 4"
		Me.ShapeContainer35.Location = New System.Drawing.Point(3, 16)
		Me.ShapeContainer35.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer35.Name = "ShapeContainer35"
		Me.ShapeContainer35.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED2_29})
		Me.ShapeContainer35.Size = New System.Drawing.Size(79, 39)
		Me.ShapeContainer35.TabIndex = 0
		Me.ShapeContainer35.TabStop = False
		Me.shpDetLED2_29.FillColor = System.Drawing.Color.Blue
		Me.shpDetLED2_29.Location = New System.Drawing.Point(60, 22)
		Me.shpDetLED2_29.Name = "shpDetLED2_29"
		Me.shpDetLED2_29.Size = New System.Drawing.Size(12, 12)
		Me.grpCh2_23.Controls.Add(Me.ShapeContainer36)
		Me.grpCh2_23.Location = New System.Drawing.Point(3, 129)
		Me.grpCh2_23.Name = "grpCh2_23"
		Me.grpCh2_23.Size = New System.Drawing.Size(85, 58)
		Me.grpCh2_23.TabIndex = 3
		Me.grpCh2_23.TabStop = False
		Me.grpCh2_23.Text = "Ch 3"
		Me.ShapeContainer36.Location = New System.Drawing.Point(3, 16)
		Me.ShapeContainer36.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer36.Name = "ShapeContainer36"
		Me.ShapeContainer36.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED2_28})
		Me.ShapeContainer36.Size = New System.Drawing.Size(79, 39)
		Me.ShapeContainer36.TabIndex = 0
		Me.ShapeContainer36.TabStop = False
		Me.shpDetLED2_28.FillColor = System.Drawing.Color.Blue
		Me.shpDetLED2_28.Location = New System.Drawing.Point(60, 22)
		Me.shpDetLED2_28.Name = "shpDetLED2_28"
		Me.shpDetLED2_28.Size = New System.Drawing.Size(12, 12)
		Me.grpCh2_22.Controls.Add(Me.ShapeContainer37)
		Me.grpCh2_22.Location = New System.Drawing.Point(3, 71)
		Me.grpCh2_22.Name = "grpCh2_22"
		Me.grpCh2_22.Size = New System.Drawing.Size(85, 58)
		Me.grpCh2_22.TabIndex = 2
		Me.grpCh2_22.TabStop = False
		Me.grpCh2_22.Text = "Ch 2"
		Me.ShapeContainer37.Location = New System.Drawing.Point(3, 16)
		Me.ShapeContainer37.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer37.Name = "ShapeContainer37"
		Me.ShapeContainer37.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED2_27})
		Me.ShapeContainer37.Size = New System.Drawing.Size(79, 39)
		Me.ShapeContainer37.TabIndex = 0
		Me.ShapeContainer37.TabStop = False
		Me.shpDetLED2_27.FillColor = System.Drawing.Color.Blue
		Me.shpDetLED2_27.Location = New System.Drawing.Point(59, 21)
		Me.shpDetLED2_27.Name = "shpDetLED2_27"
		Me.shpDetLED2_27.Size = New System.Drawing.Size(12, 12)
		Me.grpCh2_21.Controls.Add(Me.ShapeContainer38)
		Me.grpCh2_21.Location = New System.Drawing.Point(3, 13)
		Me.grpCh2_21.Name = "grpCh2_21"
		Me.grpCh2_21.Size = New System.Drawing.Size(85, 58)
		Me.grpCh2_21.TabIndex = 1
		Me.grpCh2_21.TabStop = False
		Me.grpCh2_21.Text = "Ch 1"
		Me.ShapeContainer38.Location = New System.Drawing.Point(3, 16)
		Me.ShapeContainer38.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer38.Name = "ShapeContainer38"
		Me.ShapeContainer38.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED2_26})
		Me.ShapeContainer38.Size = New System.Drawing.Size(79, 39)
		Me.ShapeContainer38.TabIndex = 0
		Me.ShapeContainer38.TabStop = False
		Me.shpDetLED2_26.FillColor = System.Drawing.Color.Blue
		Me.shpDetLED2_26.Location = New System.Drawing.Point(60, 22)
		Me.shpDetLED2_26.Name = "shpDetLED2_26"
		Me.shpDetLED2_26.Size = New System.Drawing.Size(12, 12)
		Me.grpDetSlot2_5.BackColor = System.Drawing.SystemColors.ScrollBar
		Me.grpDetSlot2_5.Controls.Add(Me.grpCh2_20)
		Me.grpDetSlot2_5.Controls.Add(Me.grpCh2_19)
		Me.grpDetSlot2_5.Controls.Add(Me.grpCh2_18)
		Me.grpDetSlot2_5.Controls.Add(Me.grpCh2_17)
		Me.grpDetSlot2_5.Location = New System.Drawing.Point(405, 10)
		Me.grpDetSlot2_5.Name = "grpDetSlot2_5"
		Me.grpDetSlot2_5.Size = New System.Drawing.Size(93, 250)
		Me.grpDetSlot2_5.TabIndex = 32
		Me.grpDetSlot2_5.TabStop = False
		Me.grpDetSlot2_5.Text = "Slot 5"
		Me.grpCh2_20.Controls.Add(Me.ShapeContainer39)
		Me.grpCh2_20.Location = New System.Drawing.Point(3, 187)
		Me.grpCh2_20.Name = "grpCh2_20"
		Me.grpCh2_20.Size = New System.Drawing.Size(85, 58)
		Me.grpCh2_20.TabIndex = 4
		Me.grpCh2_20.TabStop = False
		Me.grpCh2_20.Text = "Ch 4"
		Me.ShapeContainer39.Location = New System.Drawing.Point(3, 16)
		Me.ShapeContainer39.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer39.Name = "ShapeContainer39"
		Me.ShapeContainer39.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED2_25})
		Me.ShapeContainer39.Size = New System.Drawing.Size(79, 39)
		Me.ShapeContainer39.TabIndex = 0
		Me.ShapeContainer39.TabStop = False
		Me.shpDetLED2_25.FillColor = System.Drawing.Color.Blue
		Me.shpDetLED2_25.Location = New System.Drawing.Point(60, 22)
		Me.shpDetLED2_25.Name = "shpDetLED2_25"
		Me.shpDetLED2_25.Size = New System.Drawing.Size(12, 12)
		Me.grpCh2_19.Controls.Add(Me.ShapeContainer40)
		Me.grpCh2_19.Location = New System.Drawing.Point(3, 129)
		Me.grpCh2_19.Name = "grpCh2_19"
		Me.grpCh2_19.Size = New System.Drawing.Size(85, 58)
		Me.grpCh2_19.TabIndex = 3
		Me.grpCh2_19.TabStop = False
		Me.grpCh2_19.Text = "Ch 3"
		Me.ShapeContainer40.Location = New System.Drawing.Point(3, 16)
		Me.ShapeContainer40.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer40.Name = "ShapeContainer40"
		Me.ShapeContainer40.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED2_24})
		Me.ShapeContainer40.Size = New System.Drawing.Size(79, 39)
		Me.ShapeContainer40.TabIndex = 0
		Me.ShapeContainer40.TabStop = False
		Me.shpDetLED2_24.FillColor = System.Drawing.Color.Blue
		Me.shpDetLED2_24.Location = New System.Drawing.Point(60, 22)
		Me.shpDetLED2_24.Name = "shpDetLED2_24"
		Me.shpDetLED2_24.Size = New System.Drawing.Size(12, 12)
		Me.grpCh2_18.Controls.Add(Me.ShapeContainer41)
		Me.grpCh2_18.Location = New System.Drawing.Point(3, 71)
		Me.grpCh2_18.Name = "grpCh2_18"
		Me.grpCh2_18.Size = New System.Drawing.Size(85, 58)
		Me.grpCh2_18.TabIndex = 2
		Me.grpCh2_18.TabStop = False
		Me.grpCh2_18.Text = "Ch 2"
		Me.ShapeContainer41.Location = New System.Drawing.Point(3, 16)
		Me.ShapeContainer41.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer41.Name = "ShapeContainer41"
		Me.ShapeContainer41.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED2_23})
		Me.ShapeContainer41.Size = New System.Drawing.Size(79, 39)
		Me.ShapeContainer41.TabIndex = 0
		Me.ShapeContainer41.TabStop = False
		Me.shpDetLED2_23.FillColor = System.Drawing.Color.Blue
		Me.shpDetLED2_23.Location = New System.Drawing.Point(59, 21)
		Me.shpDetLED2_23.Name = "shpDetLED2_23"
		Me.shpDetLED2_23.Size = New System.Drawing.Size(12, 12)
		Me.grpCh2_17.Controls.Add(Me.ShapeContainer42)
		Me.grpCh2_17.Location = New System.Drawing.Point(3, 13)
		Me.grpCh2_17.Name = "grpCh2_17"
		Me.grpCh2_17.Size = New System.Drawing.Size(85, 58)
		Me.grpCh2_17.TabIndex = 1
		Me.grpCh2_17.TabStop = False
		Me.grpCh2_17.Text = "Ch 1"
		Me.ShapeContainer42.Location = New System.Drawing.Point(3, 16)
		Me.ShapeContainer42.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer42.Name = "ShapeContainer42"
		Me.ShapeContainer42.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED2_22})
		Me.ShapeContainer42.Size = New System.Drawing.Size(79, 39)
		Me.ShapeContainer42.TabIndex = 0
		Me.ShapeContainer42.TabStop = False
		Me.shpDetLED2_22.FillColor = System.Drawing.Color.Blue
		Me.shpDetLED2_22.Location = New System.Drawing.Point(60, 22)
		Me.shpDetLED2_22.Name = "shpDetLED2_22"
		Me.shpDetLED2_22.Size = New System.Drawing.Size(12, 12)
		Me.grpDetSlot2_2.BackColor = System.Drawing.SystemColors.ScrollBar
		Me.grpDetSlot2_2.Controls.Add(Me.grpCh2_8)
		Me.grpDetSlot2_2.Controls.Add(Me.grpCh2_7)
		Me.grpDetSlot2_2.Controls.Add(Me.grpCh2_6)
		Me.grpDetSlot2_2.Controls.Add(Me.grpCh2_5)
		Me.grpDetSlot2_2.Location = New System.Drawing.Point(105, 10)
		Me.grpDetSlot2_2.Name = "grpDetSlot2_2"
		Me.grpDetSlot2_2.Size = New System.Drawing.Size(93, 250)
		Me.grpDetSlot2_2.TabIndex = 30
		Me.grpDetSlot2_2.TabStop = False
		Me.grpDetSlot2_2.Text = "Slot 2"
		Me.grpCh2_8.Controls.Add(Me.ShapeContainer47)
		Me.grpCh2_8.Location = New System.Drawing.Point(3, 187)
		Me.grpCh2_8.Name = "grpCh2_8"
		Me.grpCh2_8.Size = New System.Drawing.Size(85, 58)
		Me.grpCh2_8.TabIndex = 4
		Me.grpCh2_8.TabStop = False
		Me.grpCh2_8.Text = "Ch 4"
		Me.ShapeContainer47.Location = New System.Drawing.Point(3, 16)
		Me.ShapeContainer47.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer47.Name = "ShapeContainer47"
		Me.ShapeContainer47.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED2_13})
		Me.ShapeContainer47.Size = New System.Drawing.Size(79, 39)
		Me.ShapeContainer47.TabIndex = 0
		Me.ShapeContainer47.TabStop = False
		Me.shpDetLED2_13.FillColor = System.Drawing.Color.Blue
		Me.shpDetLED2_13.Location = New System.Drawing.Point(60, 22)
		Me.shpDetLED2_13.Name = "shpDetLED2_13"
		Me.shpDetLED2_13.Size = New System.Drawing.Size(12, 12)
		Me.grpCh2_7.Controls.Add(Me.ShapeContainer48)
		Me.grpCh2_7.Location = New System.Drawing.Point(3, 129)
		Me.grpCh2_7.Name = "grpCh2_7"
		Me.grpCh2_7.Size = New System.Drawing.Size(85, 58)
		Me.grpCh2_7.TabIndex = 3
		Me.grpCh2_7.TabStop = False
		Me.grpCh2_7.Text = "Ch 3"
		Me.ShapeContainer48.Location = New System.Drawing.Point(3, 16)
		Me.ShapeContainer48.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer48.Name = "ShapeContainer48"
		Me.ShapeContainer48.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED2_12})
		Me.ShapeContainer48.Size = New System.Drawing.Size(79, 39)
		Me.ShapeContainer48.TabIndex = 0
		Me.ShapeContainer48.TabStop = False
		Me.shpDetLED2_12.FillColor = System.Drawing.Color.Blue
		Me.shpDetLED2_12.Location = New System.Drawing.Point(60, 22)
		Me.shpDetLED2_12.Name = "shpDetLED2_12"
		Me.shpDetLED2_12.Size = New System.Drawing.Size(12, 12)
		Me.grpCh2_6.Controls.Add(Me.ShapeContainer49)
		Me.grpCh2_6.Location = New System.Drawing.Point(3, 71)
		Me.grpCh2_6.Name = "grpCh2_6"
		Me.grpCh2_6.Size = New System.Drawing.Size(85, 58)
		Me.grpCh2_6.TabIndex = 2
		Me.grpCh2_6.TabStop = False
		Me.grpCh2_6.Text = "Ch 2"
		Me.ShapeContainer49.Location = New System.Drawing.Point(3, 16)
		Me.ShapeContainer49.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer49.Name = "ShapeContainer49"
		Me.ShapeContainer49.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED2_11})
		Me.ShapeContainer49.Size = New System.Drawing.Size(79, 39)
		Me.ShapeContainer49.TabIndex = 0
		Me.ShapeContainer49.TabStop = False
		Me.shpDetLED2_11.FillColor = System.Drawing.Color.Blue
		Me.shpDetLED2_11.Location = New System.Drawing.Point(59, 21)
		Me.shpDetLED2_11.Name = "shpDetLED2_11"
		Me.shpDetLED2_11.Size = New System.Drawing.Size(12, 12)
		Me.grpCh2_5.Controls.Add(Me.ShapeContainer50)
		Me.grpCh2_5.Location = New System.Drawing.Point(3, 13)
		Me.grpCh2_5.Name = "grpCh2_5"
		Me.grpCh2_5.Size = New System.Drawing.Size(85, 58)
		Me.grpCh2_5.TabIndex = 1
		Me.grpCh2_5.TabStop = False
		Me.grpCh2_5.Text = "Ch 1"
		Me.ShapeContainer50.Location = New System.Drawing.Point(3, 16)
		Me.ShapeContainer50.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer50.Name = "ShapeContainer50"
		Me.ShapeContainer50.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED2_10})
		Me.ShapeContainer50.Size = New System.Drawing.Size(79, 39)
		Me.ShapeContainer50.TabIndex = 0
		Me.ShapeContainer50.TabStop = False
		Me.shpDetLED2_10.FillColor = System.Drawing.Color.Blue
		Me.shpDetLED2_10.Location = New System.Drawing.Point(60, 22)
		Me.shpDetLED2_10.Name = "shpDetLED2_10"
		Me.shpDetLED2_10.Size = New System.Drawing.Size(12, 12)
		Me.grpDetSlot2_3.BackColor = System.Drawing.SystemColors.ScrollBar
		Me.grpDetSlot2_3.Controls.Add(Me.grpCh2_12)
		Me.grpDetSlot2_3.Controls.Add(Me.grpCh2_11)
		Me.grpDetSlot2_3.Controls.Add(Me.grpCh2_10)
		Me.grpDetSlot2_3.Controls.Add(Me.grpCh2_9)
		Me.grpDetSlot2_3.Location = New System.Drawing.Point(205, 10)
		Me.grpDetSlot2_3.Name = "grpDetSlot2_3"
		Me.grpDetSlot2_3.Size = New System.Drawing.Size(93, 250)
		Me.grpDetSlot2_3.TabIndex = 29
		Me.grpDetSlot2_3.TabStop = False
		Me.grpDetSlot2_3.Text = "Slot 3"
		Me.grpCh2_12.Controls.Add(Me.ShapeContainer51)
		Me.grpCh2_12.Location = New System.Drawing.Point(3, 187)
		Me.grpCh2_12.Name = "grpCh2_12"
		Me.grpCh2_12.Size = New System.Drawing.Size(85, 58)
		Me.grpCh2_12.TabIndex = 4
		Me.grpCh2_12.TabStop = False
		Me.grpCh2_12.Text = "Ch 4"
		Me.ShapeContainer51.Location = New System.Drawing.Point(3, 16)
		Me.ShapeContainer51.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer51.Name = "ShapeContainer51"
		Me.ShapeContainer51.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED2_17})
		Me.ShapeContainer51.Size = New System.Drawing.Size(79, 39)
		Me.ShapeContainer51.TabIndex = 0
		Me.ShapeContainer51.TabStop = False
		Me.shpDetLED2_17.FillColor = System.Drawing.Color.Blue
		Me.shpDetLED2_17.Location = New System.Drawing.Point(60, 22)
		Me.shpDetLED2_17.Name = "shpDetLED2_17"
		Me.shpDetLED2_17.Size = New System.Drawing.Size(12, 12)
		Me.grpCh2_11.Controls.Add(Me.ShapeContainer52)
		Me.grpCh2_11.Location = New System.Drawing.Point(3, 129)
		Me.grpCh2_11.Name = "grpCh2_11"
		Me.grpCh2_11.Size = New System.Drawing.Size(85, 58)
		Me.grpCh2_11.TabIndex = 3
		Me.grpCh2_11.TabStop = False
		Me.grpCh2_11.Text = "Ch 3"
		Me.ShapeContainer52.Location = New System.Drawing.Point(3, 16)
		Me.ShapeContainer52.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer52.Name = "ShapeContainer52"
		Me.ShapeContainer52.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED2_16})
		Me.ShapeContainer52.Size = New System.Drawing.Size(79, 39)
		Me.ShapeContainer52.TabIndex = 0
		Me.ShapeContainer52.TabStop = False
		Me.shpDetLED2_16.FillColor = System.Drawing.Color.Blue
		Me.shpDetLED2_16.Location = New System.Drawing.Point(60, 22)
		Me.shpDetLED2_16.Name = "shpDetLED2_16"
		Me.shpDetLED2_16.Size = New System.Drawing.Size(12, 12)
		Me.grpCh2_10.Controls.Add(Me.ShapeContainer53)
		Me.grpCh2_10.Location = New System.Drawing.Point(3, 71)
		Me.grpCh2_10.Name = "grpCh2_10"
		Me.grpCh2_10.Size = New System.Drawing.Size(85, 58)
		Me.grpCh2_10.TabIndex = 2
		Me.grpCh2_10.TabStop = False
		Me.grpCh2_10.Text = "Ch 2"
		Me.ShapeContainer53.Location = New System.Drawing.Point(3, 16)
		Me.ShapeContainer53.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer53.Name = "ShapeContainer53"
		Me.ShapeContainer53.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED2_15})
		Me.ShapeContainer53.Size = New System.Drawing.Size(79, 39)
		Me.ShapeContainer53.TabIndex = 0
		Me.ShapeContainer53.TabStop = False
		Me.shpDetLED2_15.FillColor = System.Drawing.Color.Blue
		Me.shpDetLED2_15.Location = New System.Drawing.Point(59, 21)
		Me.shpDetLED2_15.Name = "shpDetLED2_15"
		Me.shpDetLED2_15.Size = New System.Drawing.Size(12, 12)
		Me.grpCh2_9.Controls.Add(Me.ShapeContainer54)
		Me.grpCh2_9.Location = New System.Drawing.Point(3, 13)
		Me.grpCh2_9.Name = "grpCh2_9"
		Me.grpCh2_9.Size = New System.Drawing.Size(85, 58)
		Me.grpCh2_9.TabIndex = 1
		Me.grpCh2_9.TabStop = False
		Me.grpCh2_9.Text = "Ch 1"
		Me.ShapeContainer54.Location = New System.Drawing.Point(3, 16)
		Me.ShapeContainer54.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer54.Name = "ShapeContainer54"
		Me.ShapeContainer54.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED2_14})
		Me.ShapeContainer54.Size = New System.Drawing.Size(79, 39)
		Me.ShapeContainer54.TabIndex = 0
		Me.ShapeContainer54.TabStop = False
		Me.shpDetLED2_14.FillColor = System.Drawing.Color.Blue
		Me.shpDetLED2_14.Location = New System.Drawing.Point(60, 22)
		Me.shpDetLED2_14.Name = "shpDetLED2_14"
		Me.shpDetLED2_14.Size = New System.Drawing.Size(12, 12)
		Me.grpDetSlot2_1.BackColor = System.Drawing.SystemColors.ScrollBar
		Me.grpDetSlot2_1.Controls.Add(Me.grpCh2_4)
		Me.grpDetSlot2_1.Controls.Add(Me.grpCh2_3)
		Me.grpDetSlot2_1.Controls.Add(Me.grpCh2_2)
		Me.grpDetSlot2_1.Controls.Add(Me.grpCh2_1)
		Me.grpDetSlot2_1.Location = New System.Drawing.Point(5, 10)
		Me.grpDetSlot2_1.Name = "grpDetSlot2_1"
		Me.grpDetSlot2_1.Size = New System.Drawing.Size(93, 250)
		Me.grpDetSlot2_1.TabIndex = 26
		Me.grpDetSlot2_1.TabStop = False
		Me.grpDetSlot2_1.Text = "Slot 1"
		Me.grpCh2_4.Controls.Add(Me.ShapeContainer55)
		Me.grpCh2_4.Location = New System.Drawing.Point(3, 187)
		Me.grpCh2_4.Name = "grpCh2_4"
		Me.grpCh2_4.Size = New System.Drawing.Size(85, 58)
		Me.grpCh2_4.TabIndex = 4
		Me.grpCh2_4.TabStop = False
		Me.grpCh2_4.Text = "Ch 4"
		Me.ShapeContainer55.Location = New System.Drawing.Point(3, 16)
	End Sub
#End Region
End Class
