Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart26()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        '
        'chkTfRed3
        '
        Me.chkTfRed3.Location = New System.Drawing.Point(42, 43)
        Me.chkTfRed3.Name = "chkTfRed3"
        Me.chkTfRed3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkTfRed3.Size = New System.Drawing.Size(15, 14)
        Me.chkTfRed3.TabIndex = 32
        Me.chkTfRed3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkTfRed3.UseVisualStyleBackColor = True
        '
        'picTfSignalOnY3
        '
        Me.picTfSignalOnY3.Image = My.Resources.Resources.YellowBallsm
        Me.picTfSignalOnY3.Location = New System.Drawing.Point(63, 62)
        Me.picTfSignalOnY3.Name = "picTfSignalOnY3"
        Me.picTfSignalOnY3.Size = New System.Drawing.Size(20, 20)
        Me.picTfSignalOnY3.TabIndex = 36
        Me.picTfSignalOnY3.TabStop = False
        '
        'picTfSignalOnR3
        '
        Me.picTfSignalOnR3.Image = My.Resources.Resources.RedBallsm
        Me.picTfSignalOnR3.Location = New System.Drawing.Point(63, 39)
        Me.picTfSignalOnR3.Name = "picTfSignalOnR3"
        Me.picTfSignalOnR3.Size = New System.Drawing.Size(20, 20)
        Me.picTfSignalOnR3.TabIndex = 35
        Me.picTfSignalOnR3.TabStop = False
        '
        'txtTfCh3
        '
        Me.txtTfCh3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtTfCh3.Location = New System.Drawing.Point(5, 15)
        Me.txtTfCh3.MaxLength = 10
        Me.txtTfCh3.Multiline = True
        Me.txtTfCh3.Name = "txtTfCh3"
        Me.txtTfCh3.Size = New System.Drawing.Size(70, 20)
        Me.txtTfCh3.TabIndex = 25
        Me.txtTfCh3.Text = "<Name>"
        Me.txtTfCh3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpTfChann1
        '
        Me.grpTfChann1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpTfChann1.ContextMenuStrip = Me.ContextMenuStripSignals
        Me.grpTfChann1.Controls.Add(Me.lblTfG1)
        Me.grpTfChann1.Controls.Add(Me.lblTfY1)
        Me.grpTfChann1.Controls.Add(Me.lblTfR1)
        Me.grpTfChann1.Controls.Add(Me.picTfSignalOffR1)
        Me.grpTfChann1.Controls.Add(Me.picTfSignalOffY1)
        Me.grpTfChann1.Controls.Add(Me.chkTfGrn1)
        Me.grpTfChann1.Controls.Add(Me.picTfSignalOffG1)
        Me.grpTfChann1.Controls.Add(Me.chkTfYel1)
        Me.grpTfChann1.Controls.Add(Me.picTfSignalOnG1)
        Me.grpTfChann1.Controls.Add(Me.chkTfRed1)
        Me.grpTfChann1.Controls.Add(Me.picTfSignalOnY1)
        Me.grpTfChann1.Controls.Add(Me.picTfSignalOnR1)
        Me.grpTfChann1.Controls.Add(Me.txtTfCh1)
        Me.grpTfChann1.Location = New System.Drawing.Point(10, 20)
        Me.grpTfChann1.Name = "grpTfChann1"
        Me.grpTfChann1.Size = New System.Drawing.Size(90, 110)
        Me.grpTfChann1.TabIndex = 38
        Me.grpTfChann1.TabStop = False
        Me.grpTfChann1.Text = "Channel 1"
        '
        'lblTfG1
        '
        Me.lblTfG1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblTfG1.AutoSize = True
        Me.lblTfG1.Location = New System.Drawing.Point(5, 89)
        Me.lblTfG1.Name = "lblTfG1"
        Me.lblTfG1.Size = New System.Drawing.Size(24, 13)
        Me.lblTfG1.TabIndex = 43
        Me.lblTfG1.Text = "O 3"
        '
        'lblTfY1
        '
        Me.lblTfY1.AutoSize = True
        Me.lblTfY1.Location = New System.Drawing.Point(5, 66)
        Me.lblTfY1.Name = "lblTfY1"
        Me.lblTfY1.Size = New System.Drawing.Size(24, 13)
        Me.lblTfY1.TabIndex = 42
        Me.lblTfY1.Text = "O 2"
        '
        'lblTfR1
        '
        Me.lblTfR1.AutoSize = True
        Me.lblTfR1.Location = New System.Drawing.Point(5, 43)
        Me.lblTfR1.Name = "lblTfR1"
        Me.lblTfR1.Size = New System.Drawing.Size(24, 13)
        Me.lblTfR1.TabIndex = 41
        Me.lblTfR1.Text = "O 1"
        '
        'picTfSignalOffR1
        '
        Me.picTfSignalOffR1.ErrorImage = Nothing
        Me.picTfSignalOffR1.Image = My.Resources.Resources.BallOffsm
        Me.picTfSignalOffR1.InitialImage = Nothing
        Me.picTfSignalOffR1.Location = New System.Drawing.Point(63, 39)
        Me.picTfSignalOffR1.Name = "picTfSignalOffR1"
        Me.picTfSignalOffR1.Size = New System.Drawing.Size(20, 20)
        Me.picTfSignalOffR1.TabIndex = 34
        Me.picTfSignalOffR1.TabStop = False
        '
        'picTfSignalOffY1
        '
        Me.picTfSignalOffY1.Image = My.Resources.Resources.BallOffsm
        Me.picTfSignalOffY1.InitialImage = CType(resources.GetObject("picTfSignalOffY1.InitialImage"), System.Drawing.Image)
        Me.picTfSignalOffY1.Location = New System.Drawing.Point(63, 62)
        Me.picTfSignalOffY1.Name = "picTfSignalOffY1"
        Me.picTfSignalOffY1.Size = New System.Drawing.Size(20, 20)
        Me.picTfSignalOffY1.TabIndex = 38
        Me.picTfSignalOffY1.TabStop = False
        '
        'chkTfGrn1
        '
        Me.chkTfGrn1.AutoSize = True
        Me.chkTfGrn1.Location = New System.Drawing.Point(42, 89)
        Me.chkTfGrn1.Name = "chkTfGrn1"
        Me.chkTfGrn1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkTfGrn1.Size = New System.Drawing.Size(15, 14)
        Me.chkTfGrn1.TabIndex = 34
        Me.chkTfGrn1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkTfGrn1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.chkTfGrn1.UseVisualStyleBackColor = True
        '
        'picTfSignalOffG1
        '
        Me.picTfSignalOffG1.Image = My.Resources.Resources.BallOffsm
        Me.picTfSignalOffG1.Location = New System.Drawing.Point(63, 85)
        Me.picTfSignalOffG1.Name = "picTfSignalOffG1"
        Me.picTfSignalOffG1.Size = New System.Drawing.Size(20, 20)
        Me.picTfSignalOffG1.TabIndex = 39
        Me.picTfSignalOffG1.TabStop = False
        '
        'chkTfYel1
        '
        Me.chkTfYel1.AutoSize = True
        Me.chkTfYel1.Location = New System.Drawing.Point(42, 66)
        Me.chkTfYel1.Name = "chkTfYel1"
        Me.chkTfYel1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkTfYel1.Size = New System.Drawing.Size(15, 14)
        Me.chkTfYel1.TabIndex = 33
        Me.chkTfYel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkTfYel1.UseVisualStyleBackColor = True
        '
        'picTfSignalOnG1
        '
        Me.picTfSignalOnG1.Image = My.Resources.Resources.GreenBallsm
        Me.picTfSignalOnG1.Location = New System.Drawing.Point(63, 85)
        Me.picTfSignalOnG1.Name = "picTfSignalOnG1"
        Me.picTfSignalOnG1.Size = New System.Drawing.Size(20, 20)
        Me.picTfSignalOnG1.TabIndex = 29
        Me.picTfSignalOnG1.TabStop = False
        '
        'chkTfRed1
        '
        Me.chkTfRed1.AutoSize = True
        Me.chkTfRed1.Location = New System.Drawing.Point(42, 43)
        Me.chkTfRed1.Name = "chkTfRed1"
        Me.chkTfRed1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkTfRed1.Size = New System.Drawing.Size(15, 14)
        Me.chkTfRed1.TabIndex = 32
        Me.chkTfRed1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkTfRed1.UseVisualStyleBackColor = True
        '
        'picTfSignalOnY1
        '
        Me.picTfSignalOnY1.Image = My.Resources.Resources.YellowBallsm
        Me.picTfSignalOnY1.Location = New System.Drawing.Point(63, 62)
        Me.picTfSignalOnY1.Name = "picTfSignalOnY1"
        Me.picTfSignalOnY1.Size = New System.Drawing.Size(20, 20)
        Me.picTfSignalOnY1.TabIndex = 36
        Me.picTfSignalOnY1.TabStop = False
        '
        'picTfSignalOnR1
        '
        Me.picTfSignalOnR1.Image = My.Resources.Resources.RedBallsm
        Me.picTfSignalOnR1.Location = New System.Drawing.Point(63, 39)
        Me.picTfSignalOnR1.Name = "picTfSignalOnR1"
        Me.picTfSignalOnR1.Size = New System.Drawing.Size(20, 20)
        Me.picTfSignalOnR1.TabIndex = 35
        Me.picTfSignalOnR1.TabStop = False
        '
        'txtTfCh1
        '
        Me.txtTfCh1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtTfCh1.Location = New System.Drawing.Point(10, 15)
        Me.txtTfCh1.MaxLength = 10
        Me.txtTfCh1.Multiline = True
        Me.txtTfCh1.Name = "txtTfCh1"
        Me.txtTfCh1.Size = New System.Drawing.Size(70, 20)
        Me.txtTfCh1.TabIndex = 25
        Me.txtTfCh1.Text = "<Name>"
        Me.txtTfCh1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShapeContainer151
        '
        Me.ShapeContainer151.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer151.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer151.Name = "ShapeContainer151"
        Me.ShapeContainer151.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpBIUOpto1_4, Me.shpBIUOpto1_3, Me.shpBIUOpto1_2, Me.shpBIUOpto1_1})
        Me.ShapeContainer151.Size = New System.Drawing.Size(812, 266)
        Me.ShapeContainer151.TabIndex = 151
        Me.ShapeContainer151.TabStop = False
        '
        'shpBIUOpto1_4
        '
        Me.shpBIUOpto1_4.FillColor = System.Drawing.Color.Blue
        Me.shpBIUOpto1_4.Location = New System.Drawing.Point(625, 241)
        Me.shpBIUOpto1_4.Name = "shpBIUOpto1_4"
        Me.shpBIUOpto1_4.Size = New System.Drawing.Size(15, 15)
        '
        'shpBIUOpto1_3
        '
        Me.shpBIUOpto1_3.FillColor = System.Drawing.Color.Blue
        Me.shpBIUOpto1_3.Location = New System.Drawing.Point(465, 241)
        Me.shpBIUOpto1_3.Name = "shpBIUOpto1_3"
        Me.shpBIUOpto1_3.Size = New System.Drawing.Size(15, 15)
        '
        'shpBIUOpto1_2
        '
        Me.shpBIUOpto1_2.FillColor = System.Drawing.Color.Blue
        Me.shpBIUOpto1_2.Location = New System.Drawing.Point(306, 241)
        Me.shpBIUOpto1_2.Name = "shpBIUOpto1_2"
        Me.shpBIUOpto1_2.Size = New System.Drawing.Size(15, 15)
        '
        'shpBIUOpto1_1
        '
        Me.shpBIUOpto1_1.FillColor = System.Drawing.Color.Blue
        Me.shpBIUOpto1_1.Location = New System.Drawing.Point(145, 241)
        Me.shpBIUOpto1_1.Name = "shpBIUOpto1_1"
        Me.shpBIUOpto1_1.Size = New System.Drawing.Size(15, 15)
        '
        'lblTfBiu2
        '
        Me.lblTfBiu2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblTfBiu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTfBiu2.Location = New System.Drawing.Point(798, 446)
        Me.lblTfBiu2.Name = "lblTfBiu2"
        Me.lblTfBiu2.Padding = New System.Windows.Forms.Padding(58, 0, 63, 0)
        Me.lblTfBiu2.Size = New System.Drawing.Size(830, 18)
        Me.lblTfBiu2.TabIndex = 68
        Me.lblTfBiu2.Text = "T&&F BIU #2   (Address=1)"
        Me.lblTfBiu2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTfBiu3
        '
        Me.lblTfBiu3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblTfBiu3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTfBiu3.Location = New System.Drawing.Point(791, 483)
        Me.lblTfBiu3.Name = "lblTfBiu3"
        Me.lblTfBiu3.Padding = New System.Windows.Forms.Padding(58, 0, 63, 0)
        Me.lblTfBiu3.Size = New System.Drawing.Size(870, 18)
        Me.lblTfBiu3.TabIndex = 69
        Me.lblTfBiu3.Text = "T&&F BIU #3   (Address=2)"
        Me.lblTfBiu3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTfBiu4
        '
        Me.lblTfBiu4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblTfBiu4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTfBiu4.Location = New System.Drawing.Point(767, 549)
        Me.lblTfBiu4.Name = "lblTfBiu4"
        Me.lblTfBiu4.Padding = New System.Windows.Forms.Padding(58, 0, 63, 0)
        Me.lblTfBiu4.Size = New System.Drawing.Size(870, 18)
        Me.lblTfBiu4.TabIndex = 70
        Me.lblTfBiu4.Text = "T&&F BIU #4   (Address=3)"
        Me.lblTfBiu4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDetBiu10
        '
        Me.lblDetBiu10.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblDetBiu10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDetBiu10.Location = New System.Drawing.Point(568, 1040)
        Me.lblDetBiu10.Name = "lblDetBiu10"
        Me.lblDetBiu10.Padding = New System.Windows.Forms.Padding(58, 0, 63, 0)
        Me.lblDetBiu10.Size = New System.Drawing.Size(870, 18)
        Me.lblDetBiu10.TabIndex = 72
        Me.lblDetBiu10.Text = "Detector BIU #2   (Address=9)"
        Me.lblDetBiu10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDetBiu10.UseCompatibleTextRendering = True
        '
        'lblDetBiu11
        '
        Me.lblDetBiu11.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblDetBiu11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDetBiu11.Location = New System.Drawing.Point(397, 1019)
        Me.lblDetBiu11.Name = "lblDetBiu11"
        Me.lblDetBiu11.Padding = New System.Windows.Forms.Padding(58, 0, 63, 0)
        Me.lblDetBiu11.Size = New System.Drawing.Size(870, 18)
        Me.lblDetBiu11.TabIndex = 73
        Me.lblDetBiu11.Text = "Detector BIU #3   (Address=10)"
        Me.lblDetBiu11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDetBiu11.UseCompatibleTextRendering = True
        '
        'lblDetBiu12
        '
        Me.lblDetBiu12.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblDetBiu12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDetBiu12.Location = New System.Drawing.Point(39, 1037)
        Me.lblDetBiu12.Name = "lblDetBiu12"
        Me.lblDetBiu12.Padding = New System.Windows.Forms.Padding(58, 0, 63, 0)
        Me.lblDetBiu12.Size = New System.Drawing.Size(870, 18)
        Me.lblDetBiu12.TabIndex = 74
        Me.lblDetBiu12.Text = "Detector BIU #4   (Address=11)"
        Me.lblDetBiu12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDetBiu12.UseCompatibleTextRendering = True
        '
        'pnlOutputSiu3
        '
        Me.pnlOutputSiu3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.pnlOutputSiu3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlOutputSiu3.Controls.Add(Me.grpOutputSIU3)
        Me.pnlOutputSiu3.Location = New System.Drawing.Point(813, 383)
        Me.pnlOutputSiu3.Name = "pnlOutputSiu3"
        Me.pnlOutputSiu3.Size = New System.Drawing.Size(785, 295)
        Me.pnlOutputSiu3.TabIndex = 75
        Me.pnlOutputSiu3.Visible = False
        '
        'grpOutputSIU3
        '
        Me.grpOutputSIU3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpOutputSIU3.Controls.Add(Me.btnHideSiuOutput3)
        Me.grpOutputSIU3.Controls.Add(Me.chkSIUoptoOut3_4)
        Me.grpOutputSIU3.Controls.Add(Me.chkSIUoptoOut3_3)
        Me.grpOutputSIU3.Controls.Add(Me.chkSIUoptoOut3_2)
        Me.grpOutputSIU3.Controls.Add(Me.chkSIUoptoOut3_1)
        Me.grpOutputSIU3.Controls.Add(Me.txtSIUOut3_54)
        Me.grpOutputSIU3.Controls.Add(Me.chkSIUOut3_54)
        Me.grpOutputSIU3.Controls.Add(Me.txtSIUoptoOut3_4)
        Me.grpOutputSIU3.Controls.Add(Me.txtSIUoptoOut3_3)
        Me.grpOutputSIU3.Controls.Add(Me.txtSIUoptoOut3_2)
        Me.grpOutputSIU3.Controls.Add(Me.txtSIUoptoOut3_1)
        Me.grpOutputSIU3.Controls.Add(Me.ShapeContainer153)
        Me.grpOutputSIU3.Location = New System.Drawing.Point(5, 5)
        Me.grpOutputSIU3.Name = "grpOutputSIU3"
        Me.grpOutputSIU3.Size = New System.Drawing.Size(775, 283)
        Me.grpOutputSIU3.TabIndex = 40
        Me.grpOutputSIU3.TabStop = False
        '
        'btnHideSiuOutput3
        '
        Me.btnHideSiuOutput3.Location = New System.Drawing.Point(695, 260)
        Me.btnHideSiuOutput3.Name = "btnHideSiuOutput3"
        Me.btnHideSiuOutput3.Size = New System.Drawing.Size(55, 20)
        Me.btnHideSiuOutput3.TabIndex = 176
        Me.btnHideSiuOutput3.Text = "Hide"
        Me.btnHideSiuOutput3.UseVisualStyleBackColor = True
        '
        'chkSIUoptoOut3_4
        '
        Me.chkSIUoptoOut3_4.AutoSize = True
        Me.chkSIUoptoOut3_4.Location = New System.Drawing.Point(528, 241)
        Me.chkSIUoptoOut3_4.Name = "chkSIUoptoOut3_4"
        Me.chkSIUoptoOut3_4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIUoptoOut3_4.Size = New System.Drawing.Size(52, 17)
        Me.chkSIUoptoOut3_4.TabIndex = 171
        Me.chkSIUoptoOut3_4.Text = "IO 59"
        Me.chkSIUoptoOut3_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIUoptoOut3_4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.chkSIUoptoOut3_4.UseVisualStyleBackColor = True
        '
        'chkSIUoptoOut3_3
        '
        Me.chkSIUoptoOut3_3.AutoSize = True
        Me.chkSIUoptoOut3_3.Location = New System.Drawing.Point(378, 241)
        Me.chkSIUoptoOut3_3.Name = "chkSIUoptoOut3_3"
        Me.chkSIUoptoOut3_3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIUoptoOut3_3.Size = New System.Drawing.Size(52, 17)
        Me.chkSIUoptoOut3_3.TabIndex = 170
        Me.chkSIUoptoOut3_3.Text = "IO 58"
        Me.chkSIUoptoOut3_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIUoptoOut3_3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.chkSIUoptoOut3_3.UseVisualStyleBackColor = True
        '
        'chkSIUoptoOut3_2
        '
        Me.chkSIUoptoOut3_2.AutoSize = True
        Me.chkSIUoptoOut3_2.Location = New System.Drawing.Point(228, 241)
        Me.chkSIUoptoOut3_2.Name = "chkSIUoptoOut3_2"
        Me.chkSIUoptoOut3_2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIUoptoOut3_2.Size = New System.Drawing.Size(52, 17)
        Me.chkSIUoptoOut3_2.TabIndex = 169
        Me.chkSIUoptoOut3_2.Text = "IO 57"
        Me.chkSIUoptoOut3_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIUoptoOut3_2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.chkSIUoptoOut3_2.UseVisualStyleBackColor = True
        '
        'chkSIUoptoOut3_1
        '
        Me.chkSIUoptoOut3_1.AutoSize = True
        Me.chkSIUoptoOut3_1.Location = New System.Drawing.Point(78, 241)
        Me.chkSIUoptoOut3_1.Name = "chkSIUoptoOut3_1"
        Me.chkSIUoptoOut3_1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIUoptoOut3_1.Size = New System.Drawing.Size(52, 17)
        Me.chkSIUoptoOut3_1.TabIndex = 168
        Me.chkSIUoptoOut3_1.Text = "IO 56"
        Me.chkSIUoptoOut3_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIUoptoOut3_1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.chkSIUoptoOut3_1.UseVisualStyleBackColor = True
        '
        'txtSIUOut3_54
        '
        Me.txtSIUOut3_54.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIUOut3_54.Location = New System.Drawing.Point(608, 240)
        Me.txtSIUOut3_54.MaxLength = 10
        Me.txtSIUOut3_54.Multiline = True
        Me.txtSIUOut3_54.Name = "txtSIUOut3_54"
        Me.txtSIUOut3_54.ReadOnly = True
        Me.txtSIUOut3_54.Size = New System.Drawing.Size(70, 17)
        Me.txtSIUOut3_54.TabIndex = 161
        Me.txtSIUOut3_54.Text = "Active LED"
        '
        'chkSIUOut3_54
        '
        Me.chkSIUOut3_54.AutoSize = True
        Me.chkSIUOut3_54.Location = New System.Drawing.Point(685, 241)
        Me.chkSIUOut3_54.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIUOut3_54.Name = "chkSIUOut3_54"
        Me.chkSIUOut3_54.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIUOut3_54.Size = New System.Drawing.Size(52, 17)
        Me.chkSIUOut3_54.TabIndex = 160
        Me.chkSIUOut3_54.Text = "IO 54"
        Me.chkSIUOut3_54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIUOut3_54.UseVisualStyleBackColor = True
        '
        'txtSIUoptoOut3_4
        '
        Me.txtSIUoptoOut3_4.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIUoptoOut3_4.Location = New System.Drawing.Point(455, 240)
        Me.txtSIUoptoOut3_4.MaxLength = 10
        Me.txtSIUoptoOut3_4.Multiline = True
        Me.txtSIUoptoOut3_4.Name = "txtSIUoptoOut3_4"
        Me.txtSIUoptoOut3_4.Size = New System.Drawing.Size(70, 17)
        Me.txtSIUoptoOut3_4.TabIndex = 154
        Me.txtSIUoptoOut3_4.Text = "Opto 4"
        '
        'txtSIUoptoOut3_3
        '
        Me.txtSIUoptoOut3_3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIUoptoOut3_3.Location = New System.Drawing.Point(305, 240)
        Me.txtSIUoptoOut3_3.MaxLength = 10
        Me.txtSIUoptoOut3_3.Multiline = True
        Me.txtSIUoptoOut3_3.Name = "txtSIUoptoOut3_3"
        Me.txtSIUoptoOut3_3.Size = New System.Drawing.Size(70, 17)
        Me.txtSIUoptoOut3_3.TabIndex = 153
        Me.txtSIUoptoOut3_3.Text = "Opto 3"
        '
        'txtSIUoptoOut3_2
        '
        Me.txtSIUoptoOut3_2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIUoptoOut3_2.Location = New System.Drawing.Point(155, 240)
        Me.txtSIUoptoOut3_2.MaxLength = 10
        Me.txtSIUoptoOut3_2.Multiline = True
        Me.txtSIUoptoOut3_2.Name = "txtSIUoptoOut3_2"
        Me.txtSIUoptoOut3_2.Size = New System.Drawing.Size(70, 17)
        Me.txtSIUoptoOut3_2.TabIndex = 152
        Me.txtSIUoptoOut3_2.Text = "Opto 2"
        '
        'txtSIUoptoOut3_1
        '
        Me.txtSIUoptoOut3_1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIUoptoOut3_1.Location = New System.Drawing.Point(5, 240)
        Me.txtSIUoptoOut3_1.MaxLength = 10
        Me.txtSIUoptoOut3_1.Multiline = True
        Me.txtSIUoptoOut3_1.Name = "txtSIUoptoOut3_1"
        Me.txtSIUoptoOut3_1.Size = New System.Drawing.Size(70, 17)
        Me.txtSIUoptoOut3_1.TabIndex = 151
        Me.txtSIUoptoOut3_1.Text = "Opto 1"
        '
        'ShapeContainer153
        '
        Me.ShapeContainer153.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer153.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer153.Name = "ShapeContainer153"
        Me.ShapeContainer153.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpSIUOut3_54, Me.shpOutputLED3_59, Me.shpOutputLED3_58, Me.shpOutputLED3_57, Me.shpOutputLED3_56})
        Me.ShapeContainer153.Size = New System.Drawing.Size(769, 264)
        Me.ShapeContainer153.TabIndex = 159
        Me.ShapeContainer153.TabStop = False
        '
        'shpSIUOut3_54
        '
        Me.shpSIUOut3_54.FillColor = System.Drawing.Color.Blue
        Me.shpSIUOut3_54.Location = New System.Drawing.Point(742, 225)
        Me.shpSIUOut3_54.Name = "shpSIUOut3_54"
        Me.shpSIUOut3_54.Size = New System.Drawing.Size(15, 15)
        '
        'shpOutputLED3_59
        '
        Me.shpOutputLED3_59.FillColor = System.Drawing.Color.Blue
        Me.shpOutputLED3_59.Location = New System.Drawing.Point(582, 225)
        Me.shpOutputLED3_59.Name = "shpOutputLED3_59"
        Me.shpOutputLED3_59.Size = New System.Drawing.Size(15, 15)
        '
        'shpOutputLED3_58
        '
        Me.shpOutputLED3_58.FillColor = System.Drawing.Color.Blue
        Me.shpOutputLED3_58.Location = New System.Drawing.Point(432, 225)
        Me.shpOutputLED3_58.Name = "shpOutputLED3_58"
        Me.shpOutputLED3_58.Size = New System.Drawing.Size(15, 15)
        '
        'shpOutputLED3_57
        '
        Me.shpOutputLED3_57.FillColor = System.Drawing.Color.Blue
        Me.shpOutputLED3_57.Location = New System.Drawing.Point(282, 225)
        Me.shpOutputLED3_57.Name = "shpOutputLED3_57"
        Me.shpOutputLED3_57.Size = New System.Drawing.Size(15, 15)
        '
        'shpOutputLED3_56
        '
        Me.shpOutputLED3_56.FillColor = System.Drawing.Color.Blue
        Me.shpOutputLED3_56.Location = New System.Drawing.Point(132, 225)
        Me.shpOutputLED3_56.Name = "shpOutputLED3_56"
        Me.shpOutputLED3_56.Size = New System.Drawing.Size(15, 15)
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMargin = New System.Drawing.Size(10, 10)
        Me.AutoScrollMinSize = New System.Drawing.Size(20, 20)
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(2681, 1061)
        Me.Controls.Add(Me.lblOutputSiu3)
        Me.Controls.Add(Me.pnlOutputSiu3)
        Me.Controls.Add(Me.pnlOutputSIU2)
        Me.Controls.Add(Me.pnlTfBiu1)
        Me.Controls.Add(Me.pnlInputSiu4)
        Me.Controls.Add(Me.pnlOutputSIU1)
        Me.Controls.Add(Me.lblDetBiu12)
        Me.Controls.Add(Me.lblDetBiu11)
        Me.Controls.Add(Me.lblDetBiu10)
        Me.Controls.Add(Me.lblDetBiu9)
        Me.Controls.Add(Me.lblTfBiu4)
        Me.Controls.Add(Me.lblTfBiu3)
        Me.Controls.Add(Me.lblTfBiu2)
        Me.Controls.Add(Me.lblTfBIU1)
        Me.Controls.Add(Me.pnlInputSiu2)
        Me.Controls.Add(Me.pnlInputSiu3)
        Me.Controls.Add(Me.lblInputSiu1)
        Me.Controls.Add(Me.lblInputSiu2)
        Me.Controls.Add(Me.lblInputSiu4)
        Me.Controls.Add(Me.lblInputSiu5)
        Me.Controls.Add(Me.lblInputSiu3)
        Me.Controls.Add(Me.lblControls)
        Me.Controls.Add(Me.lblOutputSiu2)
        Me.Controls.Add(Me.lblOutputSiu1)
        Me.Controls.Add(Me.StatusStripMain)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.grpSiuDirectControls)
        Me.Controls.Add(Me.grpCuDirectControls)
        Me.Controls.Add(Me.pnlInputSiu5)
        Me.Controls.Add(Me.pnlInputSiu1)
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FrmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ATC CyberCabinet"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.grpOutputSIU1.ResumeLayout(False)
        Me.grpOutputSIU1.PerformLayout()
        Me.grpMiscIO1.ResumeLayout(False)
        Me.grpMiscIO1.PerformLayout()
        Me.grpChannel12.ResumeLayout(False)
        Me.grpChannel12.PerformLayout()
        Me.ContextMenuStripSignals.ResumeLayout(False)
        CType(Me.picSignalOffR12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpChannel13.ResumeLayout(False)
        Me.grpChannel13.PerformLayout()
        CType(Me.picSignalOffR13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpChannel9.ResumeLayout(False)
        Me.grpChannel9.PerformLayout()
        CType(Me.picSignalOffR9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpChannel11.ResumeLayout(False)
        Me.grpChannel11.PerformLayout()
        CType(Me.picSignalOffR11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpChannel16.ResumeLayout(False)
        Me.grpChannel16.PerformLayout()
        CType(Me.picSignalOffR16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpChannel15.ResumeLayout(False)
        Me.grpChannel15.PerformLayout()
        CType(Me.picSignalOffR15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpChannel14.ResumeLayout(False)
        Me.grpChannel14.PerformLayout()
        CType(Me.picSignalOffR14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpChannel10.ResumeLayout(False)
        Me.grpChannel10.PerformLayout()
        CType(Me.picSignalOffR10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpChannel3.ResumeLayout(False)
        Me.grpChannel3.PerformLayout()
        CType(Me.picSignalOffR3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpChannel8.ResumeLayout(False)
        Me.grpChannel8.PerformLayout()
        CType(Me.picSignalOffR8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpChannel7.ResumeLayout(False)
        Me.grpChannel7.PerformLayout()
        CType(Me.picSignalOffR7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpChannel6.ResumeLayout(False)
        Me.grpChannel6.PerformLayout()
        CType(Me.picSignalOffR6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpChannel5.ResumeLayout(False)
        Me.grpChannel5.PerformLayout()
        CType(Me.picSignalOffR5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpChannel4.ResumeLayout(False)
        Me.grpChannel4.PerformLayout()
        CType(Me.picSignalOffR4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpChannel2.ResumeLayout(False)
        Me.grpChannel2.PerformLayout()
        CType(Me.picSignalOffR2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpChannel1.ResumeLayout(False)
        Me.grpChannel1.PerformLayout()
        CType(Me.picSignalOffR1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInputSiu1.ResumeLayout(False)
        Me.grpInputSIU1.ResumeLayout(False)
        Me.grpInputSIU1.PerformLayout()
        Me.grpInputDET1.ResumeLayout(False)
        Me.grpDetSlot1_7.ResumeLayout(False)
        Me.grpCh1_28.ResumeLayout(False)
        Me.grpCh1_27.ResumeLayout(False)
        Me.grpCh1_26.ResumeLayout(False)
        Me.grpCh1_25.ResumeLayout(False)
        Me.grpDetCtl1.ResumeLayout(False)
        Me.grpDetSlot1_6.ResumeLayout(False)
        Me.grpCh1_24.ResumeLayout(False)
        Me.grpCh1_23.ResumeLayout(False)
        Me.grpCh1_22.ResumeLayout(False)
        Me.grpCh1_21.ResumeLayout(False)
        Me.grpDetSlot1_5.ResumeLayout(False)
        Me.grpCh1_20.ResumeLayout(False)
        Me.grpCh1_19.ResumeLayout(False)
        Me.grpCh1_18.ResumeLayout(False)
        Me.grpCh1_17.ResumeLayout(False)
        Me.grpDetSlot1_4.ResumeLayout(False)
        Me.grpCh1_16.ResumeLayout(False)
        Me.grpCh1_15.ResumeLayout(False)
        Me.grpCh1_14.ResumeLayout(False)
        Me.grpCh1_13.ResumeLayout(False)
        Me.grpDetSlot1_2.ResumeLayout(False)
        Me.grpCh1_8.ResumeLayout(False)
        Me.grpCh1_7.ResumeLayout(False)
        Me.grpCh1_6.ResumeLayout(False)
        Me.grpCh1_5.ResumeLayout(False)
        Me.grpDetSlot1_3.ResumeLayout(False)
        Me.grpCh1_12.ResumeLayout(False)
        Me.grpCh1_11.ResumeLayout(False)
        Me.grpCh1_10.ResumeLayout(False)
        Me.grpCh1_9.ResumeLayout(False)
        Me.grpDetSlot1_1.ResumeLayout(False)
        Me.grpCh1_4.ResumeLayout(False)
        Me.grpCh1_3.ResumeLayout(False)
        Me.grpCh1_2.ResumeLayout(False)
        Me.grpCh1_1.ResumeLayout(False)
        Me.grpSiuDirectControls.ResumeLayout(False)
        Me.grpSiuDirectControls.PerformLayout()
        Me.grpSerialLogControlSiu.ResumeLayout(False)
        Me.grpInputControl.ResumeLayout(False)
        Me.grpSIUDirectCtl.ResumeLayout(False)
        CType(Me.picSiuComm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStripMain.ResumeLayout(False)
        Me.StatusStripMain.PerformLayout()
        Me.pnlOutputSIU1.ResumeLayout(False)
        Me.pnlOutputSIU2.ResumeLayout(False)
        Me.grpOutputSIU2.ResumeLayout(False)
        Me.grpOutputSIU2.PerformLayout()
        Me.grpMiscIO2.ResumeLayout(False)
        Me.grpMiscIO2.PerformLayout()
        Me.grpChannel30.ResumeLayout(False)
        Me.grpChannel30.PerformLayout()
        CType(Me.picSignalOffR30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpChannel27.ResumeLayout(False)
        Me.grpChannel27.PerformLayout()
        CType(Me.picSignalOffR27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpChannel32.ResumeLayout(False)
        Me.grpChannel32.PerformLayout()
        CType(Me.picSignalOffR32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpChannel31.ResumeLayout(False)
        Me.grpChannel31.PerformLayout()
        CType(Me.picSignalOffR31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpChannel29.ResumeLayout(False)
        Me.grpChannel29.PerformLayout()
        CType(Me.picSignalOffR29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpChannel28.ResumeLayout(False)
        Me.grpChannel28.PerformLayout()
        CType(Me.picSignalOffR28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpChannel26.ResumeLayout(False)
        Me.grpChannel26.PerformLayout()
        CType(Me.picSignalOffR26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpChannel25.ResumeLayout(False)
        Me.grpChannel25.PerformLayout()
        CType(Me.picSignalOffR25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpChannel19.ResumeLayout(False)
        Me.grpChannel19.PerformLayout()
        CType(Me.picSignalOffR19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpChannel24.ResumeLayout(False)
        Me.grpChannel24.PerformLayout()
        CType(Me.picSignalOffR24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpChannel23.ResumeLayout(False)
        Me.grpChannel23.PerformLayout()
        CType(Me.picSignalOffR23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpChannel22.ResumeLayout(False)
        Me.grpChannel22.PerformLayout()
        CType(Me.picSignalOffR22, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
