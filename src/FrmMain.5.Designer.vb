Partial Class FrmMain
	Inherits System.Windows.Forms.Form

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart5()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
		Me.grpMiscIO1.Controls.Add(Me.txtSIUOut1_38)
		Me.grpMiscIO1.Controls.Add(Me.chkSIUOut1_56)
		Me.grpMiscIO1.Controls.Add(Me.txtSIUOut1_56)
		Me.grpMiscIO1.Controls.Add(Me.chkSIUOut1_55)
		Me.grpMiscIO1.Controls.Add(Me.txtSIUOut1_55)
		Me.grpMiscIO1.Controls.Add(Me.chkSIUOut1_53)
		Me.grpMiscIO1.Controls.Add(Me.chkSIUOut1_52)
		Me.grpMiscIO1.Controls.Add(Me.chkSIUOut1_51)
		Me.grpMiscIO1.Controls.Add(Me.txtSIUOut1_53)
		Me.grpMiscIO1.Controls.Add(Me.txtSIUOut1_52)
		Me.grpMiscIO1.Controls.Add(Me.txtSIUOut1_51)
		Me.grpMiscIO1.Controls.Add(Me.chkSIUOut1_50)
		Me.grpMiscIO1.Controls.Add(Me.chkSIUOut1_46)
		Me.grpMiscIO1.Controls.Add(Me.txtSIUOut1_50)
		Me.grpMiscIO1.Controls.Add(Me.txtSIUOut1_46)
		Me.grpMiscIO1.Controls.Add(Me.chkSIUOut1_45)
		Me.grpMiscIO1.Controls.Add(Me.txtSIUOut1_45)
		Me.grpMiscIO1.Controls.Add(Me.ShapeContainer140)
		Me.grpMiscIO1.Location = New System.Drawing.Point(775, 10)
		Me.grpMiscIO1.Name = "grpMiscIO1"
		Me.grpMiscIO1.Size = New System.Drawing.Size(170, 222)
		Me.grpMiscIO1.TabIndex = 172
		Me.grpMiscIO1.TabStop = False
		Me.grpMiscIO1.Text = "Misc IO"
		'
		'chkSIUOut1_39
		'
		Me.chkSIUOut1_39.AutoSize = True
		Me.chkSIUOut1_39.Location = New System.Drawing.Point(87, 203)
		Me.chkSIUOut1_39.MinimumSize = New System.Drawing.Size(52, 17)
		Me.chkSIUOut1_39.Name = "chkSIUOut1_39"
		Me.chkSIUOut1_39.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.chkSIUOut1_39.Size = New System.Drawing.Size(52, 17)
		Me.chkSIUOut1_39.TabIndex = 147
		Me.chkSIUOut1_39.Text = "IO 39"
		Me.chkSIUOut1_39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.chkSIUOut1_39.UseVisualStyleBackColor = True
		'
		'txtSIUOut1_39
		'
		Me.txtSIUOut1_39.BackColor = System.Drawing.SystemColors.ControlDark
		Me.txtSIUOut1_39.Location = New System.Drawing.Point(11, 202)
		Me.txtSIUOut1_39.MaxLength = 10
		Me.txtSIUOut1_39.Multiline = True
		Me.txtSIUOut1_39.Name = "txtSIUOut1_39"
		Me.txtSIUOut1_39.Size = New System.Drawing.Size(70, 17)
		Me.txtSIUOut1_39.TabIndex = 146
		Me.txtSIUOut1_39.Text = "<Name>"
		'
		'chkSIUOut1_38
		'
		Me.chkSIUOut1_38.AutoSize = True
		Me.chkSIUOut1_38.Location = New System.Drawing.Point(87, 185)
		Me.chkSIUOut1_38.MinimumSize = New System.Drawing.Size(52, 17)
		Me.chkSIUOut1_38.Name = "chkSIUOut1_38"
		Me.chkSIUOut1_38.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.chkSIUOut1_38.Size = New System.Drawing.Size(52, 17)
		Me.chkSIUOut1_38.TabIndex = 145
		Me.chkSIUOut1_38.Text = "IO 38"
		Me.chkSIUOut1_38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.chkSIUOut1_38.UseVisualStyleBackColor = True
		'
		'txtSIUOut1_38
		'
		Me.txtSIUOut1_38.BackColor = System.Drawing.SystemColors.ControlDark
		Me.txtSIUOut1_38.Location = New System.Drawing.Point(11, 184)
		Me.txtSIUOut1_38.MaxLength = 10
		Me.txtSIUOut1_38.Multiline = True
		Me.txtSIUOut1_38.Name = "txtSIUOut1_38"
		Me.txtSIUOut1_38.Size = New System.Drawing.Size(70, 17)
		Me.txtSIUOut1_38.TabIndex = 144
		Me.txtSIUOut1_38.Text = "<Name>"
		'
		'chkSIUOut1_56
		'
		Me.chkSIUOut1_56.AutoSize = True
		Me.chkSIUOut1_56.Location = New System.Drawing.Point(87, 167)
		Me.chkSIUOut1_56.MinimumSize = New System.Drawing.Size(52, 17)
		Me.chkSIUOut1_56.Name = "chkSIUOut1_56"
		Me.chkSIUOut1_56.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.chkSIUOut1_56.Size = New System.Drawing.Size(52, 17)
		Me.chkSIUOut1_56.TabIndex = 143
		Me.chkSIUOut1_56.Text = "IO 56"
		Me.chkSIUOut1_56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.chkSIUOut1_56.UseVisualStyleBackColor = True
		'
		'txtSIUOut1_56
		'
		Me.txtSIUOut1_56.BackColor = System.Drawing.SystemColors.ControlDark
		Me.txtSIUOut1_56.Location = New System.Drawing.Point(11, 166)
		Me.txtSIUOut1_56.MaxLength = 10
		Me.txtSIUOut1_56.Multiline = True
		Me.txtSIUOut1_56.Name = "txtSIUOut1_56"
		Me.txtSIUOut1_56.Size = New System.Drawing.Size(70, 17)
		Me.txtSIUOut1_56.TabIndex = 142
		Me.txtSIUOut1_56.Text = "<Name>"
		'
		'chkSIUOut1_55
		'
		Me.chkSIUOut1_55.AutoSize = True
		Me.chkSIUOut1_55.Location = New System.Drawing.Point(87, 149)
		Me.chkSIUOut1_55.MinimumSize = New System.Drawing.Size(52, 17)
		Me.chkSIUOut1_55.Name = "chkSIUOut1_55"
		Me.chkSIUOut1_55.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.chkSIUOut1_55.Size = New System.Drawing.Size(52, 17)
		Me.chkSIUOut1_55.TabIndex = 141
		Me.chkSIUOut1_55.Text = "IO 55"
		Me.chkSIUOut1_55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.chkSIUOut1_55.UseVisualStyleBackColor = True
		'
		'txtSIUOut1_55
		'
		Me.txtSIUOut1_55.BackColor = System.Drawing.SystemColors.ControlDark
		Me.txtSIUOut1_55.Location = New System.Drawing.Point(11, 148)
		Me.txtSIUOut1_55.MaxLength = 10
		Me.txtSIUOut1_55.Multiline = True
		Me.txtSIUOut1_55.Name = "txtSIUOut1_55"
		Me.txtSIUOut1_55.Size = New System.Drawing.Size(70, 17)
		Me.txtSIUOut1_55.TabIndex = 140
		Me.txtSIUOut1_55.Text = "<Name>"
		'
		'chkSIUOut1_53
		'
		Me.chkSIUOut1_53.AutoSize = True
		Me.chkSIUOut1_53.Location = New System.Drawing.Point(85, 111)
		Me.chkSIUOut1_53.MinimumSize = New System.Drawing.Size(52, 17)
		Me.chkSIUOut1_53.Name = "chkSIUOut1_53"
		Me.chkSIUOut1_53.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.chkSIUOut1_53.Size = New System.Drawing.Size(52, 17)
		Me.chkSIUOut1_53.TabIndex = 136
		Me.chkSIUOut1_53.Text = "IO 53"
		Me.chkSIUOut1_53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.chkSIUOut1_53.UseVisualStyleBackColor = True
		'
		'chkSIUOut1_52
		'
		Me.chkSIUOut1_52.AutoSize = True
		Me.chkSIUOut1_52.Location = New System.Drawing.Point(85, 93)
		Me.chkSIUOut1_52.MinimumSize = New System.Drawing.Size(52, 17)
		Me.chkSIUOut1_52.Name = "chkSIUOut1_52"
		Me.chkSIUOut1_52.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.chkSIUOut1_52.Size = New System.Drawing.Size(52, 17)
		Me.chkSIUOut1_52.TabIndex = 135
		Me.chkSIUOut1_52.Text = "IO 52"
		Me.chkSIUOut1_52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.chkSIUOut1_52.UseVisualStyleBackColor = True
		'
		'chkSIUOut1_51
		'
		Me.chkSIUOut1_51.AutoSize = True
		Me.chkSIUOut1_51.Location = New System.Drawing.Point(85, 74)
		Me.chkSIUOut1_51.MinimumSize = New System.Drawing.Size(52, 17)
		Me.chkSIUOut1_51.Name = "chkSIUOut1_51"
		Me.chkSIUOut1_51.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.chkSIUOut1_51.Size = New System.Drawing.Size(52, 17)
		Me.chkSIUOut1_51.TabIndex = 134
		Me.chkSIUOut1_51.Text = "IO 51"
		Me.chkSIUOut1_51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.chkSIUOut1_51.UseVisualStyleBackColor = True
		'
		'txtSIUOut1_53
		'
		Me.txtSIUOut1_53.BackColor = System.Drawing.SystemColors.ControlDark
		Me.txtSIUOut1_53.Location = New System.Drawing.Point(10, 110)
		Me.txtSIUOut1_53.MaxLength = 10
		Me.txtSIUOut1_53.Multiline = True
		Me.txtSIUOut1_53.Name = "txtSIUOut1_53"
		Me.txtSIUOut1_53.Size = New System.Drawing.Size(70, 17)
		Me.txtSIUOut1_53.TabIndex = 133
		Me.txtSIUOut1_53.Text = "<Name>"
		'
		'txtSIUOut1_52
		'
		Me.txtSIUOut1_52.BackColor = System.Drawing.SystemColors.ControlDark
		Me.txtSIUOut1_52.Location = New System.Drawing.Point(10, 91)
		Me.txtSIUOut1_52.MaxLength = 10
		Me.txtSIUOut1_52.Multiline = True
		Me.txtSIUOut1_52.Name = "txtSIUOut1_52"
		Me.txtSIUOut1_52.Size = New System.Drawing.Size(70, 17)
		Me.txtSIUOut1_52.TabIndex = 132
		Me.txtSIUOut1_52.Text = "<Name>"
		'
		'txtSIUOut1_51
		'
		Me.txtSIUOut1_51.BackColor = System.Drawing.SystemColors.ControlDark
		Me.txtSIUOut1_51.Location = New System.Drawing.Point(10, 72)
		Me.txtSIUOut1_51.MaxLength = 10
		Me.txtSIUOut1_51.Multiline = True
		Me.txtSIUOut1_51.Name = "txtSIUOut1_51"
		Me.txtSIUOut1_51.Size = New System.Drawing.Size(70, 17)
		Me.txtSIUOut1_51.TabIndex = 131
		Me.txtSIUOut1_51.Text = "<Name>"
		'
		'chkSIUOut1_50
		'
		Me.chkSIUOut1_50.AutoSize = True
		Me.chkSIUOut1_50.Location = New System.Drawing.Point(85, 55)
		Me.chkSIUOut1_50.MinimumSize = New System.Drawing.Size(52, 17)
		Me.chkSIUOut1_50.Name = "chkSIUOut1_50"
		Me.chkSIUOut1_50.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.chkSIUOut1_50.Size = New System.Drawing.Size(52, 17)
		Me.chkSIUOut1_50.TabIndex = 130
		Me.chkSIUOut1_50.Text = "IO 50"
		Me.chkSIUOut1_50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.chkSIUOut1_50.UseVisualStyleBackColor = True
		'
		'chkSIUOut1_46
		'
		Me.chkSIUOut1_46.AutoSize = True
		Me.chkSIUOut1_46.Location = New System.Drawing.Point(85, 36)
		Me.chkSIUOut1_46.MinimumSize = New System.Drawing.Size(52, 17)
		Me.chkSIUOut1_46.Name = "chkSIUOut1_46"
		Me.chkSIUOut1_46.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.chkSIUOut1_46.Size = New System.Drawing.Size(52, 17)
		Me.chkSIUOut1_46.TabIndex = 129
		Me.chkSIUOut1_46.Text = "IO 46"
		Me.chkSIUOut1_46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.chkSIUOut1_46.UseVisualStyleBackColor = True
		'
		'txtSIUOut1_50
		'
		Me.txtSIUOut1_50.BackColor = System.Drawing.SystemColors.ControlDark
		Me.txtSIUOut1_50.Location = New System.Drawing.Point(10, 53)
		Me.txtSIUOut1_50.MaxLength = 10
		Me.txtSIUOut1_50.Multiline = True
		Me.txtSIUOut1_50.Name = "txtSIUOut1_50"
		Me.txtSIUOut1_50.Size = New System.Drawing.Size(70, 17)
		Me.txtSIUOut1_50.TabIndex = 128
		Me.txtSIUOut1_50.Text = "<Name>"
		'
		'txtSIUOut1_46
		'
		Me.txtSIUOut1_46.BackColor = System.Drawing.SystemColors.ControlDark
		Me.txtSIUOut1_46.Location = New System.Drawing.Point(10, 34)
		Me.txtSIUOut1_46.MaxLength = 10
		Me.txtSIUOut1_46.Multiline = True
		Me.txtSIUOut1_46.Name = "txtSIUOut1_46"
		Me.txtSIUOut1_46.Size = New System.Drawing.Size(70, 17)
		Me.txtSIUOut1_46.TabIndex = 127
		Me.txtSIUOut1_46.Text = "<Name>"
		'
		'chkSIUOut1_45
		'
		Me.chkSIUOut1_45.AutoSize = True
		Me.chkSIUOut1_45.Location = New System.Drawing.Point(85, 17)
		Me.chkSIUOut1_45.MinimumSize = New System.Drawing.Size(52, 17)
		Me.chkSIUOut1_45.Name = "chkSIUOut1_45"
		Me.chkSIUOut1_45.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.chkSIUOut1_45.Size = New System.Drawing.Size(52, 17)
		Me.chkSIUOut1_45.TabIndex = 126
		Me.chkSIUOut1_45.Text = "IO 45"
		Me.chkSIUOut1_45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.chkSIUOut1_45.UseVisualStyleBackColor = True
		'
		'txtSIUOut1_45
		'
		Me.txtSIUOut1_45.BackColor = System.Drawing.SystemColors.ControlDark
		Me.txtSIUOut1_45.Location = New System.Drawing.Point(10, 15)
		Me.txtSIUOut1_45.MaxLength = 10
		Me.txtSIUOut1_45.Multiline = True
		Me.txtSIUOut1_45.Name = "txtSIUOut1_45"
		Me.txtSIUOut1_45.Size = New System.Drawing.Size(70, 17)
		Me.txtSIUOut1_45.TabIndex = 125
		Me.txtSIUOut1_45.Text = "<Name>"
		'
		'ShapeContainer140
		'
		Me.ShapeContainer140.Location = New System.Drawing.Point(3, 16)
		Me.ShapeContainer140.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer140.Name = "ShapeContainer140"
		Me.ShapeContainer140.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpSIUOut1_39, Me.shpSIUOut1_38, Me.shpSIUOut1_56, Me.shpSIUOut1_55, Me.shpSIUOut1_52, Me.shpSIUOut1_51, Me.shpSIUOut1_50, Me.shpSIUOut1_46, Me.shpSIUOut1_45, Me.shpSIUOut1_53})
		Me.ShapeContainer140.Size = New System.Drawing.Size(164, 203)
		Me.ShapeContainer140.TabIndex = 137
		Me.ShapeContainer140.TabStop = False
		'
		'shpSIUOut1_39
		'
		Me.shpSIUOut1_39.FillColor = System.Drawing.Color.Blue
		Me.shpSIUOut1_39.Location = New System.Drawing.Point(140, 186)
		Me.shpSIUOut1_39.Name = "shpSIUOut1_39"
		Me.shpSIUOut1_39.Size = New System.Drawing.Size(15, 15)
		'
		'shpSIUOut1_38
		'
		Me.shpSIUOut1_38.FillColor = System.Drawing.Color.Blue
		Me.shpSIUOut1_38.Location = New System.Drawing.Point(140, 168)
		Me.shpSIUOut1_38.Name = "shpSIUOut1_38"
		Me.shpSIUOut1_38.Size = New System.Drawing.Size(15, 15)
		'
		'shpSIUOut1_56
		'
		Me.shpSIUOut1_56.FillColor = System.Drawing.Color.Blue
		Me.shpSIUOut1_56.Location = New System.Drawing.Point(140, 150)
		Me.shpSIUOut1_56.Name = "shpSIUOut1_56"
		Me.shpSIUOut1_56.Size = New System.Drawing.Size(15, 15)
		'
		'shpSIUOut1_55
		'
		Me.shpSIUOut1_55.FillColor = System.Drawing.Color.Blue
		Me.shpSIUOut1_55.Location = New System.Drawing.Point(140, 132)
		Me.shpSIUOut1_55.Name = "shpSIUOut1_55"
		Me.shpSIUOut1_55.Size = New System.Drawing.Size(15, 15)
		'
		'shpSIUOut1_52
		'
		Me.shpSIUOut1_52.FillColor = System.Drawing.Color.Blue
		Me.shpSIUOut1_52.Location = New System.Drawing.Point(140, 76)
		Me.shpSIUOut1_52.Name = "shpSIUOut1_52"
		Me.shpSIUOut1_52.Size = New System.Drawing.Size(15, 15)
		'
		'shpSIUOut1_51
		'
		Me.shpSIUOut1_51.FillColor = System.Drawing.Color.Blue
		Me.shpSIUOut1_51.Location = New System.Drawing.Point(140, 57)
		Me.shpSIUOut1_51.Name = "shpSIUOut1_51"
		Me.shpSIUOut1_51.Size = New System.Drawing.Size(15, 15)
		'
		'shpSIUOut1_50
		'
		Me.shpSIUOut1_50.FillColor = System.Drawing.Color.Blue
		Me.shpSIUOut1_50.Location = New System.Drawing.Point(140, 38)
		Me.shpSIUOut1_50.Name = "shpSIUOut1_50"
		Me.shpSIUOut1_50.Size = New System.Drawing.Size(15, 15)
		'
		'shpSIUOut1_46
		'
		Me.shpSIUOut1_46.FillColor = System.Drawing.Color.Blue
		Me.shpSIUOut1_46.Location = New System.Drawing.Point(140, 19)
		Me.shpSIUOut1_46.Name = "shpSIUOut1_46"
		Me.shpSIUOut1_46.Size = New System.Drawing.Size(15, 15)
		'
		'shpSIUOut1_45
		'
		Me.shpSIUOut1_45.FillColor = System.Drawing.Color.Blue
		Me.shpSIUOut1_45.Location = New System.Drawing.Point(140, 0)
		Me.shpSIUOut1_45.Name = "shpSIUOut1_45"
		Me.shpSIUOut1_45.Size = New System.Drawing.Size(15, 15)
		'
		'shpSIUOut1_53
		'
		Me.shpSIUOut1_53.FillColor = System.Drawing.Color.Blue
		Me.shpSIUOut1_53.Location = New System.Drawing.Point(140, 95)
		Me.shpSIUOut1_53.Name = "shpSIUOut1_53"
		Me.shpSIUOut1_53.Size = New System.Drawing.Size(15, 15)
		'
		'grpChannel12
		'
		Me.grpChannel12.BackColor = System.Drawing.SystemColors.ControlDark
		Me.grpChannel12.ContextMenuStrip = Me.ContextMenuStripSignals
		Me.grpChannel12.Controls.Add(Me.lblG12)
		Me.grpChannel12.Controls.Add(Me.lblY12)
		Me.grpChannel12.Controls.Add(Me.lblR12)
		Me.grpChannel12.Controls.Add(Me.picSignalOffR12)
		Me.grpChannel12.Controls.Add(Me.picSignalOffY12)
		Me.grpChannel12.Controls.Add(Me.chkGrn12)
		Me.grpChannel12.Controls.Add(Me.picSignalOffG12)
		Me.grpChannel12.Controls.Add(Me.chkYel12)
		Me.grpChannel12.Controls.Add(Me.picSignalOnG12)
		Me.grpChannel12.Controls.Add(Me.chkRed12)
		Me.grpChannel12.Controls.Add(Me.picSignalOnY12)
		Me.grpChannel12.Controls.Add(Me.picSignalOnR12)
		Me.grpChannel12.Controls.Add(Me.txtCh12)
		Me.grpChannel12.Location = New System.Drawing.Point(486, 122)
		Me.grpChannel12.Name = "grpChannel12"
		Me.grpChannel12.Size = New System.Drawing.Size(90, 110)
		Me.grpChannel12.TabIndex = 49
		Me.grpChannel12.TabStop = False
		Me.grpChannel12.Text = "Channel 12"
		'
		'ContextMenuStripSignals
		'
		Me.ContextMenuStripSignals.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SignalTypeToolStripMenuItem})
		Me.ContextMenuStripSignals.Name = "ContextMenuStrip1"
		Me.ContextMenuStripSignals.Size = New System.Drawing.Size(134, 26)
		'
		'SignalTypeToolStripMenuItem
		'
		Me.SignalTypeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BallsToolStripMenuItem, Me.LeftToolStripMenuItem, Me.PedToolStripMenuItem, Me.FyaLOlpToolStripMenuItem, Me.FyaROlpToolStripMenuItem, Me.FyaRPermToolStripMenuItem, Me.FyaLPermToolStripMenuItem, Me.ProtectedRightTurnToolStripMenuItem, Me.PPLTToolStripMenuItem, Me.PPRTToolStripMenuItem, Me.FYALeftGreenArrowToolStripMenuItem, Me.FYARightGreenArrowToolStripMenuItem, Me.Transit2ToolStripMenuItem, Me.Transit3ToolStripMenuItem, Me.Bike3ToolStripMenuItem, Me.NotUsedToolStripMenuItem, Me.BeaconsToolStripMenuItem, Me.FyaProtLeftModeGHToolStripMenuItem, Me.FyaPermLeftModeGHToolStripMenuItem})
		Me.SignalTypeToolStripMenuItem.Name = "SignalTypeToolStripMenuItem"
		Me.SignalTypeToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
		Me.SignalTypeToolStripMenuItem.Text = "Signal Type"
		'
		'BallsToolStripMenuItem
		'
		Me.BallsToolStripMenuItem.Name = "BallsToolStripMenuItem"
		Me.BallsToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
		Me.BallsToolStripMenuItem.Text = "Thru Ball"
		'
		'LeftToolStripMenuItem
		'
		Me.LeftToolStripMenuItem.Name = "LeftToolStripMenuItem"
		Me.LeftToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
		Me.LeftToolStripMenuItem.Text = "Protected Left Turn"
		'
		'PedToolStripMenuItem
		'
		Me.PedToolStripMenuItem.Name = "PedToolStripMenuItem"
		Me.PedToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
		Me.PedToolStripMenuItem.Text = "Pedestrian"
		'
		'FyaLOlpToolStripMenuItem
		'
		Me.FyaLOlpToolStripMenuItem.Name = "FyaLOlpToolStripMenuItem"
		Me.FyaLOlpToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
		Me.FyaLOlpToolStripMenuItem.Text = "FYA Left OLP"
		'
		'FyaROlpToolStripMenuItem
		'
		Me.FyaROlpToolStripMenuItem.Name = "FyaROlpToolStripMenuItem"
		Me.FyaROlpToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
		Me.FyaROlpToolStripMenuItem.Text = "FYA Right OLP"
		'
		'FyaRPermToolStripMenuItem
		'
		Me.FyaRPermToolStripMenuItem.Name = "FyaRPermToolStripMenuItem"
		Me.FyaRPermToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
		Me.FyaRPermToolStripMenuItem.Text = "FYA Right Perm OLP"
		'
		'FyaLPermToolStripMenuItem
		'
		Me.FyaLPermToolStripMenuItem.Name = "FyaLPermToolStripMenuItem"
		Me.FyaLPermToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
		Me.FyaLPermToolStripMenuItem.Text = "FYA Left Perm OLP"
		'
		'ProtectedRightTurnToolStripMenuItem
		'
		Me.ProtectedRightTurnToolStripMenuItem.Name = "ProtectedRightTurnToolStripMenuItem"
		Me.ProtectedRightTurnToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
		Me.ProtectedRightTurnToolStripMenuItem.Text = "Protected RightTurn"
		'
		'PPLTToolStripMenuItem
		'
		Me.PPLTToolStripMenuItem.Name = "PPLTToolStripMenuItem"
		Me.PPLTToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
		Me.PPLTToolStripMenuItem.Text = "Prot-Perm Left Turn"
		'
		'PPRTToolStripMenuItem
		'
		Me.PPRTToolStripMenuItem.Name = "PPRTToolStripMenuItem"
		Me.PPRTToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
		Me.PPRTToolStripMenuItem.Text = "Prot-Perm Right Turn"
		'
		'FYALeftGreenArrowToolStripMenuItem
		'
		Me.FYALeftGreenArrowToolStripMenuItem.Name = "FYALeftGreenArrowToolStripMenuItem"
		Me.FYALeftGreenArrowToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
		Me.FYALeftGreenArrowToolStripMenuItem.Text = "FYA Left Green Arrow"
		'
		'FYARightGreenArrowToolStripMenuItem
		'
		Me.FYARightGreenArrowToolStripMenuItem.Name = "FYARightGreenArrowToolStripMenuItem"
		Me.FYARightGreenArrowToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
		Me.FYARightGreenArrowToolStripMenuItem.Text = "FYA Right Green Arrow"
		'
		'Transit2ToolStripMenuItem
		'
		Me.Transit2ToolStripMenuItem.Name = "Transit2ToolStripMenuItem"
		Me.Transit2ToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
		Me.Transit2ToolStripMenuItem.Text = "Transit-2"
		'
		'Transit3ToolStripMenuItem
		'
		Me.Transit3ToolStripMenuItem.Name = "Transit3ToolStripMenuItem"
		Me.Transit3ToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
		Me.Transit3ToolStripMenuItem.Text = "Transit-3"
		'
		'Bike3ToolStripMenuItem
		'
		Me.Bike3ToolStripMenuItem.Name = "Bike3ToolStripMenuItem"
		Me.Bike3ToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
		Me.Bike3ToolStripMenuItem.Text = "Bike-3"
		'
		'NotUsedToolStripMenuItem
		'
		Me.NotUsedToolStripMenuItem.Name = "NotUsedToolStripMenuItem"
		Me.NotUsedToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
		Me.NotUsedToolStripMenuItem.Text = "Not Used"
		'
		'BeaconsToolStripMenuItem
		'
		Me.BeaconsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BeaconRedDriverToolStripMenuItem, Me.BeaconYellowDriverToolStripMenuItem, Me.BeaconGreenDriverToolStripMenuItem, Me.BeaconRedYellowDriverToolStripMenuItem, Me.BeaconRedGreenDriverToolStripMenuItem, Me.BeaconYellowGreenDriverToolStripMenuItem, Me.BeaconRedYellowGreenDriverToolStripMenuItem})
		Me.BeaconsToolStripMenuItem.Name = "BeaconsToolStripMenuItem"
		Me.BeaconsToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
		Me.BeaconsToolStripMenuItem.Text = "Beacons..."
		'
		'BeaconRedDriverToolStripMenuItem
		'
		Me.BeaconRedDriverToolStripMenuItem.Name = "BeaconRedDriverToolStripMenuItem"
		Me.BeaconRedDriverToolStripMenuItem.Size = New System.Drawing.Size(275, 22)
		Me.BeaconRedDriverToolStripMenuItem.Text = "Beacon - Red Driver"
		'
		'BeaconYellowDriverToolStripMenuItem
		'
		Me.BeaconYellowDriverToolStripMenuItem.Name = "BeaconYellowDriverToolStripMenuItem"
		Me.BeaconYellowDriverToolStripMenuItem.Size = New System.Drawing.Size(275, 22)
		Me.BeaconYellowDriverToolStripMenuItem.Text = "Beacon - Yellow Driver"
		'
		'BeaconGreenDriverToolStripMenuItem
		'
		Me.BeaconGreenDriverToolStripMenuItem.Name = "BeaconGreenDriverToolStripMenuItem"
		Me.BeaconGreenDriverToolStripMenuItem.Size = New System.Drawing.Size(275, 22)
		Me.BeaconGreenDriverToolStripMenuItem.Text = "Beacon - GreenDriver"
		'
		'BeaconRedYellowDriverToolStripMenuItem
		'
		Me.BeaconRedYellowDriverToolStripMenuItem.Name = "BeaconRedYellowDriverToolStripMenuItem"
		Me.BeaconRedYellowDriverToolStripMenuItem.Size = New System.Drawing.Size(275, 22)
		Me.BeaconRedYellowDriverToolStripMenuItem.Text = "Beacon - Red && Yellow Driver"
		'
		'BeaconRedGreenDriverToolStripMenuItem
		'
		Me.BeaconRedGreenDriverToolStripMenuItem.Name = "BeaconRedGreenDriverToolStripMenuItem"
		Me.BeaconRedGreenDriverToolStripMenuItem.Size = New System.Drawing.Size(275, 22)
		Me.BeaconRedGreenDriverToolStripMenuItem.Text = "Beacon - Red && Green Driver"
		'
		'BeaconYellowGreenDriverToolStripMenuItem
		'
		Me.BeaconYellowGreenDriverToolStripMenuItem.Name = "BeaconYellowGreenDriverToolStripMenuItem"
		Me.BeaconYellowGreenDriverToolStripMenuItem.Size = New System.Drawing.Size(275, 22)
		Me.BeaconYellowGreenDriverToolStripMenuItem.Text = "Beacon - Yellow && Green Driver"
		'
		'BeaconRedYellowGreenDriverToolStripMenuItem
		'
		Me.BeaconRedYellowGreenDriverToolStripMenuItem.Name = "BeaconRedYellowGreenDriverToolStripMenuItem"
		Me.BeaconRedYellowGreenDriverToolStripMenuItem.Size = New System.Drawing.Size(275, 22)
		Me.BeaconRedYellowGreenDriverToolStripMenuItem.Text = "Beacon - Red && Yellow && Green Driver"
		'
		'FyaProtLeftModeGHToolStripMenuItem
		'
		Me.FyaProtLeftModeGHToolStripMenuItem.Name = "FyaProtLeftModeGHToolStripMenuItem"
		Me.FyaProtLeftModeGHToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
		Me.FyaProtLeftModeGHToolStripMenuItem.Text = "FYA Prot Left Mode G/H"
		'
		'FyaPermLeftModeGHToolStripMenuItem
		'
		Me.FyaPermLeftModeGHToolStripMenuItem.Name = "FyaPermLeftModeGHToolStripMenuItem"
		Me.FyaPermLeftModeGHToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
		Me.FyaPermLeftModeGHToolStripMenuItem.Text = "FYA Perm Left Mode G/H"
		'
		'lblG12
		'
		Me.lblG12.Anchor = System.Windows.Forms.AnchorStyles.Top
		Me.lblG12.AutoSize = True
		Me.lblG12.Location = New System.Drawing.Point(5, 89)
		Me.lblG12.Name = "lblG12"
		Me.lblG12.Size = New System.Drawing.Size(33, 13)
		Me.lblG12.TabIndex = 43
		Me.lblG12.Text = "IO 35"
		'
		'lblY12
		'
		Me.lblY12.AutoSize = True
		Me.lblY12.Location = New System.Drawing.Point(5, 66)
		Me.lblY12.Name = "lblY12"
		Me.lblY12.Size = New System.Drawing.Size(33, 13)
		Me.lblY12.TabIndex = 42
		Me.lblY12.Text = "IO 34"
		'
		'lblR12
		'
		Me.lblR12.AutoSize = True
		Me.lblR12.Location = New System.Drawing.Point(5, 43)
		Me.lblR12.Name = "lblR12"
		Me.lblR12.Size = New System.Drawing.Size(33, 13)
		Me.lblR12.TabIndex = 41
		Me.lblR12.Text = "IO 33"
		'
		'picSignalOffR12
		'
		Me.picSignalOffR12.Image = CType(resources.GetObject("picSignalOffR12.Image"), System.Drawing.Image)
		Me.picSignalOffR12.Location = New System.Drawing.Point(63, 39)
		Me.picSignalOffR12.Name = "picSignalOffR12"
		Me.picSignalOffR12.Size = New System.Drawing.Size(20, 20)
		Me.picSignalOffR12.TabIndex = 34
		Me.picSignalOffR12.TabStop = False
		'
		'picSignalOffY12
		'
		Me.picSignalOffY12.Image = CType(resources.GetObject("picSignalOffY12.Image"), System.Drawing.Image)
		Me.picSignalOffY12.Location = New System.Drawing.Point(63, 62)
		Me.picSignalOffY12.Name = "picSignalOffY12"
		Me.picSignalOffY12.Size = New System.Drawing.Size(20, 20)
		Me.picSignalOffY12.TabIndex = 38
		Me.picSignalOffY12.TabStop = False
		'
		'chkGrn12
		'
		Me.chkGrn12.AutoSize = True
		Me.chkGrn12.Location = New System.Drawing.Point(42, 89)
		Me.chkGrn12.Name = "chkGrn12"
		Me.chkGrn12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.chkGrn12.Size = New System.Drawing.Size(15, 14)
		Me.chkGrn12.TabIndex = 34
		Me.chkGrn12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.chkGrn12.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.chkGrn12.UseVisualStyleBackColor = True
		'
		'picSignalOffG12
		'
		Me.picSignalOffG12.Image = CType(resources.GetObject("picSignalOffG12.Image"), System.Drawing.Image)
		Me.picSignalOffG12.Location = New System.Drawing.Point(63, 85)
		Me.picSignalOffG12.Name = "picSignalOffG12"
		Me.picSignalOffG12.Size = New System.Drawing.Size(20, 20)
		Me.picSignalOffG12.TabIndex = 39
		Me.picSignalOffG12.TabStop = False
		'
		'chkYel12
		'
		Me.chkYel12.AutoSize = True
		Me.chkYel12.Location = New System.Drawing.Point(42, 66)
		Me.chkYel12.Name = "chkYel12"
		Me.chkYel12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.chkYel12.Size = New System.Drawing.Size(15, 14)
		Me.chkYel12.TabIndex = 33
		Me.chkYel12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.chkYel12.UseVisualStyleBackColor = True
		'
		'picSignalOnG12
		'
		Me.picSignalOnG12.ErrorImage = Nothing
		Me.picSignalOnG12.Image = My.Resources.Resources.GreenBallsm
		Me.picSignalOnG12.InitialImage = Nothing
		Me.picSignalOnG12.Location = New System.Drawing.Point(63, 85)
		Me.picSignalOnG12.Name = "picSignalOnG12"
		Me.picSignalOnG12.Size = New System.Drawing.Size(20, 20)
		Me.picSignalOnG12.TabIndex = 29
		Me.picSignalOnG12.TabStop = False
		'
		'chkRed12
		'
		Me.chkRed12.AutoSize = True
		Me.chkRed12.Location = New System.Drawing.Point(42, 43)
		Me.chkRed12.Name = "chkRed12"
		Me.chkRed12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.chkRed12.Size = New System.Drawing.Size(15, 14)
		Me.chkRed12.TabIndex = 32
		Me.chkRed12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.chkRed12.UseVisualStyleBackColor = True
		'
		'picSignalOnY12
		'
		Me.picSignalOnY12.ErrorImage = Nothing
		Me.picSignalOnY12.Image = My.Resources.Resources.YellowBallsm
		Me.picSignalOnY12.InitialImage = Nothing
		Me.picSignalOnY12.Location = New System.Drawing.Point(63, 62)
		Me.picSignalOnY12.Name = "picSignalOnY12"
		Me.picSignalOnY12.Size = New System.Drawing.Size(20, 20)
		Me.picSignalOnY12.TabIndex = 36
		Me.picSignalOnY12.TabStop = False
		'
		'picSignalOnR12
		'
		Me.picSignalOnR12.ErrorImage = Nothing
		Me.picSignalOnR12.Image = My.Resources.Resources.RedBallsm
		Me.picSignalOnR12.InitialImage = Nothing
		Me.picSignalOnR12.Location = New System.Drawing.Point(63, 39)
		Me.picSignalOnR12.Name = "picSignalOnR12"
		Me.picSignalOnR12.Size = New System.Drawing.Size(20, 20)
		Me.picSignalOnR12.TabIndex = 35
		Me.picSignalOnR12.TabStop = False
		'
		'txtCh12
		'
		Me.txtCh12.BackColor = System.Drawing.SystemColors.ControlDark
		Me.txtCh12.Location = New System.Drawing.Point(5, 15)
		Me.txtCh12.MaxLength = 10
		Me.txtCh12.Multiline = True
		Me.txtCh12.Name = "txtCh12"
		Me.txtCh12.Size = New System.Drawing.Size(70, 20)
		Me.txtCh12.TabIndex = 25
		Me.txtCh12.Text = "<Name>"
		Me.txtCh12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'grpChannel13
		'
		Me.grpChannel13.BackColor = System.Drawing.SystemColors.ControlDark
		Me.grpChannel13.ContextMenuStrip = Me.ContextMenuStripSignals
		Me.grpChannel13.Controls.Add(Me.lblG13)
		Me.grpChannel13.Controls.Add(Me.lblY13)
		Me.grpChannel13.Controls.Add(Me.lblR13)
		Me.grpChannel13.Controls.Add(Me.picSignalOffR13)
		Me.grpChannel13.Controls.Add(Me.picSignalOffY13)
		Me.grpChannel13.Controls.Add(Me.chkGrn13)
		Me.grpChannel13.Controls.Add(Me.picSignalOffG13)
		Me.grpChannel13.Controls.Add(Me.chkYel13)
		Me.grpChannel13.Controls.Add(Me.picSignalOnG13)
		Me.grpChannel13.Controls.Add(Me.chkRed13)
		Me.grpChannel13.Controls.Add(Me.picSignalOnY13)
		Me.grpChannel13.Controls.Add(Me.picSignalOnR13)
		Me.grpChannel13.Controls.Add(Me.txtCh13)
		Me.grpChannel13.Location = New System.Drawing.Point(582, 10)
		Me.grpChannel13.Name = "grpChannel13"
		Me.grpChannel13.Size = New System.Drawing.Size(90, 110)
		Me.grpChannel13.TabIndex = 50
		Me.grpChannel13.TabStop = False
		Me.grpChannel13.Text = "Channel 13"
		'
		'lblG13
		'
		Me.lblG13.Anchor = System.Windows.Forms.AnchorStyles.Top
		Me.lblG13.AutoSize = True
		Me.lblG13.Location = New System.Drawing.Point(5, 89)
		Me.lblG13.Name = "lblG13"
		Me.lblG13.Size = New System.Drawing.Size(33, 13)
		Me.lblG13.TabIndex = 43
		Me.lblG13.Text = "IO 38"
		'
		'lblY13
		'
		Me.lblY13.AutoSize = True
		Me.lblY13.Location = New System.Drawing.Point(5, 66)
		Me.lblY13.Name = "lblY13"
		Me.lblY13.Size = New System.Drawing.Size(33, 13)
		Me.lblY13.TabIndex = 42
		Me.lblY13.Text = "IO 37"
		'
		'lblR13
		'
		Me.lblR13.AutoSize = True
		Me.lblR13.Location = New System.Drawing.Point(5, 43)
		Me.lblR13.Name = "lblR13"
		Me.lblR13.Size = New System.Drawing.Size(33, 13)
		Me.lblR13.TabIndex = 41
		Me.lblR13.Text = "IO 36"
		'
		'picSignalOffR13
		'
		Me.picSignalOffR13.Image = CType(resources.GetObject("picSignalOffR13.Image"), System.Drawing.Image)
		Me.picSignalOffR13.Location = New System.Drawing.Point(63, 39)
		Me.picSignalOffR13.Name = "picSignalOffR13"
		Me.picSignalOffR13.Size = New System.Drawing.Size(20, 20)
		Me.picSignalOffR13.TabIndex = 34
		Me.picSignalOffR13.TabStop = False
		'
		'picSignalOffY13
		'
		Me.picSignalOffY13.Image = CType(resources.GetObject("picSignalOffY13.Image"), System.Drawing.Image)
		Me.picSignalOffY13.Location = New System.Drawing.Point(63, 62)
		Me.picSignalOffY13.Name = "picSignalOffY13"
		Me.picSignalOffY13.Size = New System.Drawing.Size(20, 20)
		Me.picSignalOffY13.TabIndex = 38
		Me.picSignalOffY13.TabStop = False
		'
		'chkGrn13
		'
		Me.chkGrn13.AutoSize = True
		Me.chkGrn13.Location = New System.Drawing.Point(42, 89)
		Me.chkGrn13.Name = "chkGrn13"
		Me.chkGrn13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.chkGrn13.Size = New System.Drawing.Size(15, 14)
		Me.chkGrn13.TabIndex = 34
		Me.chkGrn13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.chkGrn13.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.chkGrn13.UseVisualStyleBackColor = True
		'
		'picSignalOffG13
		'
		Me.picSignalOffG13.Image = CType(resources.GetObject("picSignalOffG13.Image"), System.Drawing.Image)
		Me.picSignalOffG13.Location = New System.Drawing.Point(63, 85)
		Me.picSignalOffG13.Name = "picSignalOffG13"
		Me.picSignalOffG13.Size = New System.Drawing.Size(20, 20)
		Me.picSignalOffG13.TabIndex = 39
		Me.picSignalOffG13.TabStop = False
		'
		'chkYel13
		'
		Me.chkYel13.AutoSize = True
		Me.chkYel13.Location = New System.Drawing.Point(42, 66)
		Me.chkYel13.Name = "chkYel13"
		Me.chkYel13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.chkYel13.Size = New System.Drawing.Size(15, 14)
		Me.chkYel13.TabIndex = 33
		Me.chkYel13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.chkYel13.UseVisualStyleBackColor = True
		'
		'picSignalOnG13
		'
		Me.picSignalOnG13.Image = My.Resources.Resources.GreenBallsm
		Me.picSignalOnG13.Location = New System.Drawing.Point(63, 85)
		Me.picSignalOnG13.Name = "picSignalOnG13"
		Me.picSignalOnG13.Size = New System.Drawing.Size(20, 20)
		Me.picSignalOnG13.TabIndex = 29
		Me.picSignalOnG13.TabStop = False
		'
		'chkRed13
		'
		Me.chkRed13.AutoSize = True
		Me.chkRed13.Location = New System.Drawing.Point(42, 43)
		Me.chkRed13.Name = "chkRed13"
		Me.chkRed13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.chkRed13.Size = New System.Drawing.Size(15, 14)
		Me.chkRed13.TabIndex = 32
		Me.chkRed13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.chkRed13.UseVisualStyleBackColor = True
		'
		'picSignalOnY13
		'
		Me.picSignalOnY13.Image = My.Resources.Resources.YellowBallsm
		Me.picSignalOnY13.Location = New System.Drawing.Point(63, 62)
		Me.picSignalOnY13.Name = "picSignalOnY13"
		Me.picSignalOnY13.Size = New System.Drawing.Size(20, 20)
		Me.picSignalOnY13.TabIndex = 36
		Me.picSignalOnY13.TabStop = False
		'
		'picSignalOnR13
		'
		Me.picSignalOnR13.Image = My.Resources.Resources.RedBallsm
		Me.picSignalOnR13.Location = New System.Drawing.Point(63, 39)
		Me.picSignalOnR13.Name = "picSignalOnR13"
		Me.picSignalOnR13.Size = New System.Drawing.Size(20, 20)
		Me.picSignalOnR13.TabIndex = 35
		Me.picSignalOnR13.TabStop = False
		'
		'txtCh13
		'
		Me.txtCh13.BackColor = System.Drawing.SystemColors.ControlDark
		Me.txtCh13.Location = New System.Drawing.Point(5, 15)
		Me.txtCh13.MaxLength = 10
		Me.txtCh13.Multiline = True
		Me.txtCh13.Name = "txtCh13"
		Me.txtCh13.Size = New System.Drawing.Size(70, 20)
		Me.txtCh13.TabIndex = 25
		Me.txtCh13.Text = "<Name>"
		Me.txtCh13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'grpChannel9
		'
		Me.grpChannel9.BackColor = System.Drawing.SystemColors.ControlDark
		Me.grpChannel9.ContextMenuStrip = Me.ContextMenuStripSignals
		Me.grpChannel9.Controls.Add(Me.lblG9)
		Me.grpChannel9.Controls.Add(Me.lblY9)
		Me.grpChannel9.Controls.Add(Me.lblR9)
		Me.grpChannel9.Controls.Add(Me.picSignalOffR9)
		Me.grpChannel9.Controls.Add(Me.picSignalOffY9)
		Me.grpChannel9.Controls.Add(Me.chkGrn9)
		Me.grpChannel9.Controls.Add(Me.picSignalOffG9)
		Me.grpChannel9.Controls.Add(Me.chkYel9)
		Me.grpChannel9.Controls.Add(Me.picSignalOnG9)
		Me.grpChannel9.Controls.Add(Me.chkRed9)
		Me.grpChannel9.Controls.Add(Me.picSignalOnY9)
		Me.grpChannel9.Controls.Add(Me.picSignalOnR9)
		Me.grpChannel9.Controls.Add(Me.txtCh9)
		Me.grpChannel9.Location = New System.Drawing.Point(390, 10)
		Me.grpChannel9.Name = "grpChannel9"
		Me.grpChannel9.Size = New System.Drawing.Size(90, 110)
		Me.grpChannel9.TabIndex = 47
		Me.grpChannel9.TabStop = False
		Me.grpChannel9.Text = "Channel 9"
		'
		'lblG9
		'
		Me.lblG9.Anchor = System.Windows.Forms.AnchorStyles.Top
		Me.lblG9.AutoSize = True
		Me.lblG9.Location = New System.Drawing.Point(5, 89)
		Me.lblG9.Name = "lblG9"
		Me.lblG9.Size = New System.Drawing.Size(33, 13)
		Me.lblG9.TabIndex = 43
		Me.lblG9.Text = "IO 26"
		'
		'lblY9
		'
		Me.lblY9.AutoSize = True
		Me.lblY9.Location = New System.Drawing.Point(5, 66)
		Me.lblY9.Name = "lblY9"
		Me.lblY9.Size = New System.Drawing.Size(33, 13)
		Me.lblY9.TabIndex = 42
		Me.lblY9.Text = "IO 25"
		'
		'lblR9
		'
		Me.lblR9.AutoSize = True
		Me.lblR9.Location = New System.Drawing.Point(5, 43)
		Me.lblR9.Name = "lblR9"
		Me.lblR9.Size = New System.Drawing.Size(33, 13)
		Me.lblR9.TabIndex = 41
		Me.lblR9.Text = "IO 24"
		'
		'picSignalOffR9
		'
		Me.picSignalOffR9.ErrorImage = Nothing
		Me.picSignalOffR9.Image = My.Resources.Resources.BallOffsm
		Me.picSignalOffR9.InitialImage = Nothing
		Me.picSignalOffR9.Location = New System.Drawing.Point(63, 39)
		Me.picSignalOffR9.Name = "picSignalOffR9"
		Me.picSignalOffR9.Size = New System.Drawing.Size(20, 20)
		Me.picSignalOffR9.TabIndex = 34
		Me.picSignalOffR9.TabStop = False
		'
		'picSignalOffY9
		'
		Me.picSignalOffY9.Image = CType(resources.GetObject("picSignalOffY9.Image"), System.Drawing.Image)
		Me.picSignalOffY9.InitialImage = CType(resources.GetObject("picSignalOffY9.InitialImage"), System.Drawing.Image)
		Me.picSignalOffY9.Location = New System.Drawing.Point(63, 62)
		Me.picSignalOffY9.Name = "picSignalOffY9"
		Me.picSignalOffY9.Size = New System.Drawing.Size(20, 20)
		Me.picSignalOffY9.TabIndex = 38
		Me.picSignalOffY9.TabStop = False
		'
		'chkGrn9
		'
		Me.chkGrn9.AutoSize = True
		Me.chkGrn9.Location = New System.Drawing.Point(42, 89)
		Me.chkGrn9.Name = "chkGrn9"
		Me.chkGrn9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.chkGrn9.Size = New System.Drawing.Size(15, 14)
		Me.chkGrn9.TabIndex = 34
		Me.chkGrn9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.chkGrn9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.chkGrn9.UseVisualStyleBackColor = True
		'
		'picSignalOffG9
		'
		Me.picSignalOffG9.Image = My.Resources.Resources.BallOffsm
		Me.picSignalOffG9.Location = New System.Drawing.Point(63, 85)
		Me.picSignalOffG9.Name = "picSignalOffG9"
		Me.picSignalOffG9.Size = New System.Drawing.Size(20, 20)
		Me.picSignalOffG9.TabIndex = 39
		Me.picSignalOffG9.TabStop = False
		'
		'chkYel9
		'
		Me.chkYel9.AutoSize = True
		Me.chkYel9.Location = New System.Drawing.Point(42, 66)
		Me.chkYel9.Name = "chkYel9"
		Me.chkYel9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.chkYel9.Size = New System.Drawing.Size(15, 14)
		Me.chkYel9.TabIndex = 33
		Me.chkYel9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.chkYel9.UseVisualStyleBackColor = True
		'
		'picSignalOnG9
		'
		Me.picSignalOnG9.Image = My.Resources.Resources.GreenBallsm
		Me.picSignalOnG9.Location = New System.Drawing.Point(63, 85)
		Me.picSignalOnG9.Name = "picSignalOnG9"
		Me.picSignalOnG9.Size = New System.Drawing.Size(20, 20)
		Me.picSignalOnG9.TabIndex = 29
		Me.picSignalOnG9.TabStop = False
		'
		'chkRed9
		'
		Me.chkRed9.AutoSize = True
		Me.chkRed9.Location = New System.Drawing.Point(42, 43)
		Me.chkRed9.Name = "chkRed9"
		Me.chkRed9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.chkRed9.Size = New System.Drawing.Size(15, 14)
		Me.chkRed9.TabIndex = 32
		Me.chkRed9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.chkRed9.UseVisualStyleBackColor = True
		'
		'picSignalOnY9
		'
		Me.picSignalOnY9.Image = My.Resources.Resources.YellowBallsm
		Me.picSignalOnY9.Location = New System.Drawing.Point(63, 62)
		Me.picSignalOnY9.Name = "picSignalOnY9"
		Me.picSignalOnY9.Size = New System.Drawing.Size(20, 20)
		Me.picSignalOnY9.TabIndex = 36
		Me.picSignalOnY9.TabStop = False
		'
		'picSignalOnR9
		'
		Me.picSignalOnR9.Image = My.Resources.Resources.RedBallsm
		Me.picSignalOnR9.Location = New System.Drawing.Point(63, 39)
		Me.picSignalOnR9.Name = "picSignalOnR9"
		Me.picSignalOnR9.Size = New System.Drawing.Size(20, 20)
		Me.picSignalOnR9.TabIndex = 35
		Me.picSignalOnR9.TabStop = False
		'
		'txtCh9
		'
		Me.txtCh9.BackColor = System.Drawing.SystemColors.ControlDark
		Me.txtCh9.Location = New System.Drawing.Point(10, 15)
		Me.txtCh9.MaxLength = 10
		Me.txtCh9.Multiline = True
		Me.txtCh9.Name = "txtCh9"
		Me.txtCh9.Size = New System.Drawing.Size(70, 20)
		Me.txtCh9.TabIndex = 25
		Me.txtCh9.Text = "<Name>"
		Me.txtCh9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'lblSIUoptoOut1_4
		'
		Me.lblSIUoptoOut1_4.AutoSize = True
		Me.lblSIUoptoOut1_4.Location = New System.Drawing.Point(542, 242)
		Me.lblSIUoptoOut1_4.Name = "lblSIUoptoOut1_4"
		Me.lblSIUoptoOut1_4.Size = New System.Drawing.Size(39, 13)
		Me.lblSIUoptoOut1_4.TabIndex = 171
		Me.lblSIUoptoOut1_4.Text = "Opto 4"
		Me.lblSIUoptoOut1_4.Visible = False
		'
		'lblSIUoptoOut1_3
		'
		Me.lblSIUoptoOut1_3.AutoSize = True
		Me.lblSIUoptoOut1_3.Location = New System.Drawing.Point(386, 242)
		Me.lblSIUoptoOut1_3.Name = "lblSIUoptoOut1_3"
		Me.lblSIUoptoOut1_3.Size = New System.Drawing.Size(39, 13)
		Me.lblSIUoptoOut1_3.TabIndex = 170
		Me.lblSIUoptoOut1_3.Text = "Opto 3"
		Me.lblSIUoptoOut1_3.Visible = False
		'
		'lblSIUoptoOut1_2
		'
		Me.lblSIUoptoOut1_2.AutoSize = True
		Me.lblSIUoptoOut1_2.Location = New System.Drawing.Point(236, 242)
		Me.lblSIUoptoOut1_2.Name = "lblSIUoptoOut1_2"
		Me.lblSIUoptoOut1_2.Size = New System.Drawing.Size(39, 13)
		Me.lblSIUoptoOut1_2.TabIndex = 169
		Me.lblSIUoptoOut1_2.Text = "Opto 2"
		Me.lblSIUoptoOut1_2.Visible = False
		'
		'lblSIUoptoOut1_1
		'
		Me.lblSIUoptoOut1_1.AutoSize = True
		Me.lblSIUoptoOut1_1.Location = New System.Drawing.Point(82, 242)
		Me.lblSIUoptoOut1_1.Name = "lblSIUoptoOut1_1"
		Me.lblSIUoptoOut1_1.Size = New System.Drawing.Size(39, 13)
		Me.lblSIUoptoOut1_1.TabIndex = 168
		Me.lblSIUoptoOut1_1.Text = "Opto 1"
		Me.lblSIUoptoOut1_1.Visible = False
		'
		'chkSIUoptoOut1_4
		'
		Me.chkSIUoptoOut1_4.AutoSize = True
		Me.chkSIUoptoOut1_4.Location = New System.Drawing.Point(525, 241)
		Me.chkSIUoptoOut1_4.Name = "chkSIUoptoOut1_4"
		Me.chkSIUoptoOut1_4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.chkSIUoptoOut1_4.Size = New System.Drawing.Size(52, 17)
		Me.chkSIUoptoOut1_4.TabIndex = 167
		Me.chkSIUoptoOut1_4.Text = "IO 59"
		Me.chkSIUoptoOut1_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.chkSIUoptoOut1_4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.chkSIUoptoOut1_4.UseVisualStyleBackColor = True
		'
		'chkSIUoptoOut1_3
		'
		Me.chkSIUoptoOut1_3.AutoSize = True
		Me.chkSIUoptoOut1_3.Location = New System.Drawing.Point(375, 241)
		Me.chkSIUoptoOut1_3.Name = "chkSIUoptoOut1_3"
		Me.chkSIUoptoOut1_3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.chkSIUoptoOut1_3.Size = New System.Drawing.Size(52, 17)
		Me.chkSIUoptoOut1_3.TabIndex = 166
		Me.chkSIUoptoOut1_3.Text = "IO 58"
		Me.chkSIUoptoOut1_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.chkSIUoptoOut1_3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.chkSIUoptoOut1_3.UseVisualStyleBackColor = True
		'
		'chkSIUoptoOut1_2
		'
		Me.chkSIUoptoOut1_2.AutoSize = True
		Me.chkSIUoptoOut1_2.Location = New System.Drawing.Point(225, 241)
		Me.chkSIUoptoOut1_2.Name = "chkSIUoptoOut1_2"
		Me.chkSIUoptoOut1_2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.chkSIUoptoOut1_2.Size = New System.Drawing.Size(52, 17)
		Me.chkSIUoptoOut1_2.TabIndex = 165
		Me.chkSIUoptoOut1_2.Text = "IO 57"
		Me.chkSIUoptoOut1_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.chkSIUoptoOut1_2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.chkSIUoptoOut1_2.UseVisualStyleBackColor = True
		'
		'chkSIUoptoOut1_1
		'
		Me.chkSIUoptoOut1_1.AutoSize = True
		Me.chkSIUoptoOut1_1.Location = New System.Drawing.Point(79, 241)
		Me.chkSIUoptoOut1_1.Name = "chkSIUoptoOut1_1"
		Me.chkSIUoptoOut1_1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.chkSIUoptoOut1_1.Size = New System.Drawing.Size(52, 17)
		Me.chkSIUoptoOut1_1.TabIndex = 164
		Me.chkSIUoptoOut1_1.Text = "IO 56"
		Me.chkSIUoptoOut1_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.chkSIUoptoOut1_1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.chkSIUoptoOut1_1.UseVisualStyleBackColor = True
		'
		'txtSIUOut1_54
		'
		Me.txtSIUOut1_54.BackColor = System.Drawing.SystemColors.ControlDark
		Me.txtSIUOut1_54.Location = New System.Drawing.Point(609, 240)
		Me.txtSIUOut1_54.MaxLength = 10
		Me.txtSIUOut1_54.Multiline = True
		Me.txtSIUOut1_54.Name = "txtSIUOut1_54"
		Me.txtSIUOut1_54.ReadOnly = True
		Me.txtSIUOut1_54.Size = New System.Drawing.Size(70, 17)
		Me.txtSIUOut1_54.TabIndex = 163
		Me.txtSIUOut1_54.Text = "Active LED"
		'
		'chkSIUOut1_54
		'
		Me.chkSIUOut1_54.AutoSize = True
		Me.chkSIUOut1_54.Location = New System.Drawing.Point(686, 241)
		Me.chkSIUOut1_54.MinimumSize = New System.Drawing.Size(52, 17)
		Me.chkSIUOut1_54.Name = "chkSIUOut1_54"
		Me.chkSIUOut1_54.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.chkSIUOut1_54.Size = New System.Drawing.Size(52, 17)
		Me.chkSIUOut1_54.TabIndex = 162
		Me.chkSIUOut1_54.Text = "IO 54"
		Me.chkSIUOut1_54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.chkSIUOut1_54.UseVisualStyleBackColor = True
		'
		'txtSIUoptoOut1_4
		'
		Me.txtSIUoptoOut1_4.BackColor = System.Drawing.SystemColors.ControlDark
		Me.txtSIUoptoOut1_4.Location = New System.Drawing.Point(456, 240)
		Me.txtSIUoptoOut1_4.MaxLength = 10
		Me.txtSIUoptoOut1_4.Multiline = True
		Me.txtSIUoptoOut1_4.Name = "txtSIUoptoOut1_4"
		Me.txtSIUoptoOut1_4.Size = New System.Drawing.Size(70, 17)
		Me.txtSIUoptoOut1_4.TabIndex = 146
		Me.txtSIUoptoOut1_4.Text = "Opto 4"
		'
		'txtSIUoptoOut1_3
		'
		Me.txtSIUoptoOut1_3.BackColor = System.Drawing.SystemColors.ControlDark
		Me.txtSIUoptoOut1_3.Location = New System.Drawing.Point(306, 240)
		Me.txtSIUoptoOut1_3.MaxLength = 10
		Me.txtSIUoptoOut1_3.Multiline = True
		Me.txtSIUoptoOut1_3.Name = "txtSIUoptoOut1_3"
		Me.txtSIUoptoOut1_3.Size = New System.Drawing.Size(70, 17)
		Me.txtSIUoptoOut1_3.TabIndex = 145
		Me.txtSIUoptoOut1_3.Text = "Opto 3"
		'
		'grpChannel11
		'
		Me.grpChannel11.BackColor = System.Drawing.SystemColors.ControlDark
		Me.grpChannel11.ContextMenuStrip = Me.ContextMenuStripSignals
		Me.grpChannel11.Controls.Add(Me.lblG11)
		Me.grpChannel11.Controls.Add(Me.lblY11)
		Me.grpChannel11.Controls.Add(Me.lblR11)
		Me.grpChannel11.Controls.Add(Me.picSignalOffR11)
		Me.grpChannel11.Controls.Add(Me.picSignalOffY11)
		Me.grpChannel11.Controls.Add(Me.chkGrn11)
		Me.grpChannel11.Controls.Add(Me.picSignalOffG11)
		Me.grpChannel11.Controls.Add(Me.chkYel11)
		Me.grpChannel11.Controls.Add(Me.picSignalOnG11)
		Me.grpChannel11.Controls.Add(Me.chkRed11)
		Me.grpChannel11.Controls.Add(Me.picSignalOnY11)
		Me.grpChannel11.Controls.Add(Me.picSignalOnR11)
		Me.grpChannel11.Controls.Add(Me.txtCh11)
		Me.grpChannel11.Location = New System.Drawing.Point(486, 10)
		Me.grpChannel11.Name = "grpChannel11"
		Me.grpChannel11.Size = New System.Drawing.Size(90, 110)
		Me.grpChannel11.TabIndex = 54
		Me.grpChannel11.TabStop = False
		Me.grpChannel11.Text = "Channel 11"
		'
		'lblG11
		'
		Me.lblG11.Anchor = System.Windows.Forms.AnchorStyles.Top
		Me.lblG11.AutoSize = True
		Me.lblG11.Location = New System.Drawing.Point(5, 89)
		Me.lblG11.Name = "lblG11"
		Me.lblG11.Size = New System.Drawing.Size(33, 13)
		Me.lblG11.TabIndex = 43
		Me.lblG11.Text = "IO 32"
		'
		'lblY11
		'
		Me.lblY11.AutoSize = True
		Me.lblY11.Location = New System.Drawing.Point(5, 66)
		Me.lblY11.Name = "lblY11"
		Me.lblY11.Size = New System.Drawing.Size(33, 13)
		Me.lblY11.TabIndex = 42
		Me.lblY11.Text = "IO 31"
		'
		'lblR11
		'
		Me.lblR11.AutoSize = True
		Me.lblR11.Location = New System.Drawing.Point(5, 43)
		Me.lblR11.Name = "lblR11"
		Me.lblR11.Size = New System.Drawing.Size(33, 13)
		Me.lblR11.TabIndex = 41
		Me.lblR11.Text = "IO 30"
		'
		'picSignalOffR11
		'
		Me.picSignalOffR11.ErrorImage = Nothing
		Me.picSignalOffR11.Image = CType(resources.GetObject("picSignalOffR11.Image"), System.Drawing.Image)
		Me.picSignalOffR11.InitialImage = Nothing
		Me.picSignalOffR11.Location = New System.Drawing.Point(63, 39)
		Me.picSignalOffR11.Name = "picSignalOffR11"
		Me.picSignalOffR11.Size = New System.Drawing.Size(20, 20)
		Me.picSignalOffR11.TabIndex = 34
		Me.picSignalOffR11.TabStop = False
		'
		'picSignalOffY11
		'
		Me.picSignalOffY11.Image = CType(resources.GetObject("picSignalOffY11.Image"), System.Drawing.Image)
		Me.picSignalOffY11.Location = New System.Drawing.Point(63, 62)
		Me.picSignalOffY11.Name = "picSignalOffY11"
		Me.picSignalOffY11.Size = New System.Drawing.Size(20, 20)
		Me.picSignalOffY11.TabIndex = 38
		Me.picSignalOffY11.TabStop = False
		'
		'chkGrn11
		'
		Me.chkGrn11.AutoSize = True
		Me.chkGrn11.Location = New System.Drawing.Point(42, 89)
		Me.chkGrn11.Name = "chkGrn11"
		Me.chkGrn11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.chkGrn11.Size = New System.Drawing.Size(15, 14)
		Me.chkGrn11.TabIndex = 34
		Me.chkGrn11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.chkGrn11.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.chkGrn11.UseVisualStyleBackColor = True
		'
		'picSignalOffG11
		'
		Me.picSignalOffG11.Image = CType(resources.GetObject("picSignalOffG11.Image"), System.Drawing.Image)
		Me.picSignalOffG11.Location = New System.Drawing.Point(63, 85)
		Me.picSignalOffG11.Name = "picSignalOffG11"
		Me.picSignalOffG11.Size = New System.Drawing.Size(20, 20)
		Me.picSignalOffG11.TabIndex = 39
		Me.picSignalOffG11.TabStop = False
		'
		'chkYel11
		'
		Me.chkYel11.AutoSize = True
		Me.chkYel11.Location = New System.Drawing.Point(42, 66)
		Me.chkYel11.Name = "chkYel11"
		Me.chkYel11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.chkYel11.Size = New System.Drawing.Size(15, 14)
		Me.chkYel11.TabIndex = 33
		Me.chkYel11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.chkYel11.UseVisualStyleBackColor = True
		'
		'picSignalOnG11
		'
		Me.picSignalOnG11.ErrorImage = Nothing
		Me.picSignalOnG11.Image = My.Resources.Resources.GreenBallsm
		Me.picSignalOnG11.Location = New System.Drawing.Point(63, 85)
		Me.picSignalOnG11.Name = "picSignalOnG11"
		Me.picSignalOnG11.Size = New System.Drawing.Size(20, 20)
		Me.picSignalOnG11.TabIndex = 29
		Me.picSignalOnG11.TabStop = False
		'
		'chkRed11
		'
		Me.chkRed11.AutoSize = True
		Me.chkRed11.Location = New System.Drawing.Point(42, 43)
		Me.chkRed11.Name = "chkRed11"
		Me.chkRed11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.chkRed11.Size = New System.Drawing.Size(15, 14)
		Me.chkRed11.TabIndex = 32
		Me.chkRed11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.chkRed11.UseVisualStyleBackColor = True
		'
		'picSignalOnY11
		'
		Me.picSignalOnY11.Image = My.Resources.Resources.YellowBallsm
		Me.picSignalOnY11.Location = New System.Drawing.Point(63, 62)
		Me.picSignalOnY11.Name = "picSignalOnY11"
		Me.picSignalOnY11.Size = New System.Drawing.Size(20, 20)
		Me.picSignalOnY11.TabIndex = 36
		Me.picSignalOnY11.TabStop = False
		'
		'picSignalOnR11
		'
		Me.picSignalOnR11.Image = My.Resources.Resources.RedBallsm
		Me.picSignalOnR11.Location = New System.Drawing.Point(63, 39)
		Me.picSignalOnR11.Name = "picSignalOnR11"
	End Sub

End Class
