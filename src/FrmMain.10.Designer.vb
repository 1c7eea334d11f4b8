Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.picSignalOffG30.Name = "picSignalOffG30"
        Me.picSignalOffG30.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffG30.TabIndex = 39
        Me.picSignalOffG30.TabStop = False
        '
        'chkYel30
        '
        Me.chkYel30.AutoSize = True
        Me.chkYel30.Location = New System.Drawing.Point(42, 66)
        Me.chkYel30.Name = "chkYel30"
        Me.chkYel30.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkYel30.Size = New System.Drawing.Size(15, 14)
        Me.chkYel30.TabIndex = 33
        Me.chkYel30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkYel30.UseVisualStyleBackColor = True
        '
        'picSignalOnG30
        '
        Me.picSignalOnG30.ErrorImage = Nothing
        Me.picSignalOnG30.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG30.InitialImage = Nothing
        Me.picSignalOnG30.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOnG30.Name = "picSignalOnG30"
        Me.picSignalOnG30.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnG30.TabIndex = 29
        Me.picSignalOnG30.TabStop = False
        '
        'chkRed30
        '
        Me.chkRed30.AutoSize = True
        Me.chkRed30.Location = New System.Drawing.Point(42, 43)
        Me.chkRed30.Name = "chkRed30"
        Me.chkRed30.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkRed30.Size = New System.Drawing.Size(15, 14)
        Me.chkRed30.TabIndex = 32
        Me.chkRed30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkRed30.UseVisualStyleBackColor = True
        '
        'picSignalOnY30
        '
        Me.picSignalOnY30.Image = My.Resources.Resources.YellowBallsm
        Me.picSignalOnY30.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOnY30.Name = "picSignalOnY30"
        Me.picSignalOnY30.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnY30.TabIndex = 36
        Me.picSignalOnY30.TabStop = False
        '
        'picSignalOnR30
        '
        Me.picSignalOnR30.Image = My.Resources.Resources.RedBallsm
        Me.picSignalOnR30.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOnR30.Name = "picSignalOnR30"
        Me.picSignalOnR30.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnR30.TabIndex = 35
        Me.picSignalOnR30.TabStop = False
        '
        'txtCh30
        '
        Me.txtCh30.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtCh30.Location = New System.Drawing.Point(5, 15)
        Me.txtCh30.MaxLength = 10
        Me.txtCh30.Multiline = True
        Me.txtCh30.Name = "txtCh30"
        Me.txtCh30.Size = New System.Drawing.Size(70, 20)
        Me.txtCh30.TabIndex = 25
        Me.txtCh30.Text = "<Name>"
        Me.txtCh30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkSIUoptoOut2_4
        '
        Me.chkSIUoptoOut2_4.AutoSize = True
        Me.chkSIUoptoOut2_4.Location = New System.Drawing.Point(528, 241)
        Me.chkSIUoptoOut2_4.Name = "chkSIUoptoOut2_4"
        Me.chkSIUoptoOut2_4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIUoptoOut2_4.Size = New System.Drawing.Size(52, 17)
        Me.chkSIUoptoOut2_4.TabIndex = 171
        Me.chkSIUoptoOut2_4.Text = "IO 59"
        Me.chkSIUoptoOut2_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIUoptoOut2_4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.chkSIUoptoOut2_4.UseVisualStyleBackColor = True
        '
        'chkSIUoptoOut2_3
        '
        Me.chkSIUoptoOut2_3.AutoSize = True
        Me.chkSIUoptoOut2_3.Location = New System.Drawing.Point(378, 241)
        Me.chkSIUoptoOut2_3.Name = "chkSIUoptoOut2_3"
        Me.chkSIUoptoOut2_3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIUoptoOut2_3.Size = New System.Drawing.Size(52, 17)
        Me.chkSIUoptoOut2_3.TabIndex = 170
        Me.chkSIUoptoOut2_3.Text = "IO 58"
        Me.chkSIUoptoOut2_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIUoptoOut2_3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.chkSIUoptoOut2_3.UseVisualStyleBackColor = True
        '
        'chkSIUoptoOut2_2
        '
        Me.chkSIUoptoOut2_2.AutoSize = True
        Me.chkSIUoptoOut2_2.Location = New System.Drawing.Point(228, 241)
        Me.chkSIUoptoOut2_2.Name = "chkSIUoptoOut2_2"
        Me.chkSIUoptoOut2_2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIUoptoOut2_2.Size = New System.Drawing.Size(52, 17)
        Me.chkSIUoptoOut2_2.TabIndex = 169
        Me.chkSIUoptoOut2_2.Text = "IO 57"
        Me.chkSIUoptoOut2_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIUoptoOut2_2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.chkSIUoptoOut2_2.UseVisualStyleBackColor = True
        '
        'chkSIUoptoOut2_1
        '
        Me.chkSIUoptoOut2_1.AutoSize = True
        Me.chkSIUoptoOut2_1.Location = New System.Drawing.Point(78, 241)
        Me.chkSIUoptoOut2_1.Name = "chkSIUoptoOut2_1"
        Me.chkSIUoptoOut2_1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIUoptoOut2_1.Size = New System.Drawing.Size(52, 17)
        Me.chkSIUoptoOut2_1.TabIndex = 168
        Me.chkSIUoptoOut2_1.Text = "IO 56"
        Me.chkSIUoptoOut2_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIUoptoOut2_1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.chkSIUoptoOut2_1.UseVisualStyleBackColor = True
        '
        'txtSIUOut2_54
        '
        Me.txtSIUOut2_54.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIUOut2_54.Location = New System.Drawing.Point(608, 240)
        Me.txtSIUOut2_54.MaxLength = 10
        Me.txtSIUOut2_54.Multiline = True
        Me.txtSIUOut2_54.Name = "txtSIUOut2_54"
        Me.txtSIUOut2_54.ReadOnly = True
        Me.txtSIUOut2_54.Size = New System.Drawing.Size(70, 17)
        Me.txtSIUOut2_54.TabIndex = 161
        Me.txtSIUOut2_54.Text = "Active LED"
        '
        'chkSIUOut2_54
        '
        Me.chkSIUOut2_54.AutoSize = True
        Me.chkSIUOut2_54.Location = New System.Drawing.Point(685, 241)
        Me.chkSIUOut2_54.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIUOut2_54.Name = "chkSIUOut2_54"
        Me.chkSIUOut2_54.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIUOut2_54.Size = New System.Drawing.Size(52, 17)
        Me.chkSIUOut2_54.TabIndex = 160
        Me.chkSIUOut2_54.Text = "IO 54"
        Me.chkSIUOut2_54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIUOut2_54.UseVisualStyleBackColor = True
        '
        'txtSIUoptoOut2_4
        '
        Me.txtSIUoptoOut2_4.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIUoptoOut2_4.Location = New System.Drawing.Point(455, 240)
        Me.txtSIUoptoOut2_4.MaxLength = 10
        Me.txtSIUoptoOut2_4.Multiline = True
        Me.txtSIUoptoOut2_4.Name = "txtSIUoptoOut2_4"
        Me.txtSIUoptoOut2_4.Size = New System.Drawing.Size(70, 17)
        Me.txtSIUoptoOut2_4.TabIndex = 154
        Me.txtSIUoptoOut2_4.Text = "Opto 4"
        '
        'txtSIUoptoOut2_3
        '
        Me.txtSIUoptoOut2_3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIUoptoOut2_3.Location = New System.Drawing.Point(305, 240)
        Me.txtSIUoptoOut2_3.MaxLength = 10
        Me.txtSIUoptoOut2_3.Multiline = True
        Me.txtSIUoptoOut2_3.Name = "txtSIUoptoOut2_3"
        Me.txtSIUoptoOut2_3.Size = New System.Drawing.Size(70, 17)
        Me.txtSIUoptoOut2_3.TabIndex = 153
        Me.txtSIUoptoOut2_3.Text = "Opto 3"
        '
        'txtSIUoptoOut2_2
        '
        Me.txtSIUoptoOut2_2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIUoptoOut2_2.Location = New System.Drawing.Point(155, 240)
        Me.txtSIUoptoOut2_2.MaxLength = 10
        Me.txtSIUoptoOut2_2.Multiline = True
        Me.txtSIUoptoOut2_2.Name = "txtSIUoptoOut2_2"
        Me.txtSIUoptoOut2_2.Size = New System.Drawing.Size(70, 17)
        Me.txtSIUoptoOut2_2.TabIndex = 152
        Me.txtSIUoptoOut2_2.Text = "Opto 2"
        '
        'txtSIUoptoOut2_1
        '
        Me.txtSIUoptoOut2_1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIUoptoOut2_1.Location = New System.Drawing.Point(5, 240)
        Me.txtSIUoptoOut2_1.MaxLength = 10
        Me.txtSIUoptoOut2_1.Multiline = True
        Me.txtSIUoptoOut2_1.Name = "txtSIUoptoOut2_1"
        Me.txtSIUoptoOut2_1.Size = New System.Drawing.Size(70, 17)
        Me.txtSIUoptoOut2_1.TabIndex = 151
        Me.txtSIUoptoOut2_1.Text = "Opto 1"
        '
        'grpChannel27
        '
        Me.grpChannel27.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpChannel27.ContextMenuStrip = Me.ContextMenuStripSignals
        Me.grpChannel27.Controls.Add(Me.lblG27)
        Me.grpChannel27.Controls.Add(Me.lblY27)
        Me.grpChannel27.Controls.Add(Me.lblR27)
        Me.grpChannel27.Controls.Add(Me.picSignalOffR27)
        Me.grpChannel27.Controls.Add(Me.picSignalOffY27)
        Me.grpChannel27.Controls.Add(Me.chkGrn27)
        Me.grpChannel27.Controls.Add(Me.picSignalOffG27)
        Me.grpChannel27.Controls.Add(Me.chkYel27)
        Me.grpChannel27.Controls.Add(Me.picSignalOnG27)
        Me.grpChannel27.Controls.Add(Me.chkRed27)
        Me.grpChannel27.Controls.Add(Me.picSignalOnY27)
        Me.grpChannel27.Controls.Add(Me.picSignalOnR27)
        Me.grpChannel27.Controls.Add(Me.txtCh27)
        Me.grpChannel27.Location = New System.Drawing.Point(486, 10)
        Me.grpChannel27.Name = "grpChannel27"
        Me.grpChannel27.Size = New System.Drawing.Size(90, 110)
        Me.grpChannel27.TabIndex = 54
        Me.grpChannel27.TabStop = False
        Me.grpChannel27.Text = "Channel 27"
        '
        'lblG27
        '
        Me.lblG27.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblG27.AutoSize = True
        Me.lblG27.Location = New System.Drawing.Point(5, 89)
        Me.lblG27.Name = "lblG27"
        Me.lblG27.Size = New System.Drawing.Size(33, 13)
        Me.lblG27.TabIndex = 43
        Me.lblG27.Text = "IO 32"
        '
        'lblY27
        '
        Me.lblY27.AutoSize = True
        Me.lblY27.Location = New System.Drawing.Point(5, 66)
        Me.lblY27.Name = "lblY27"
        Me.lblY27.Size = New System.Drawing.Size(33, 13)
        Me.lblY27.TabIndex = 42
        Me.lblY27.Text = "IO 31"
        '
        'lblR27
        '
        Me.lblR27.AutoSize = True
        Me.lblR27.Location = New System.Drawing.Point(5, 43)
        Me.lblR27.Name = "lblR27"
        Me.lblR27.Size = New System.Drawing.Size(33, 13)
        Me.lblR27.TabIndex = 41
        Me.lblR27.Text = "IO 30"
        '
        'picSignalOffR27
        '
        Me.picSignalOffR27.ErrorImage = Nothing
        Me.picSignalOffR27.Image = CType(resources.GetObject("picSignalOffR27.Image"), System.Drawing.Image)
        Me.picSignalOffR27.InitialImage = Nothing
        Me.picSignalOffR27.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOffR27.Name = "picSignalOffR27"
        Me.picSignalOffR27.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffR27.TabIndex = 34
        Me.picSignalOffR27.TabStop = False
        '
        'picSignalOffY27
        '
        Me.picSignalOffY27.Image = CType(resources.GetObject("picSignalOffY27.Image"), System.Drawing.Image)
        Me.picSignalOffY27.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOffY27.Name = "picSignalOffY27"
        Me.picSignalOffY27.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffY27.TabIndex = 38
        Me.picSignalOffY27.TabStop = False
        '
        'chkGrn27
        '
        Me.chkGrn27.AutoSize = True
        Me.chkGrn27.Location = New System.Drawing.Point(42, 89)
        Me.chkGrn27.Name = "chkGrn27"
        Me.chkGrn27.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkGrn27.Size = New System.Drawing.Size(15, 14)
        Me.chkGrn27.TabIndex = 34
        Me.chkGrn27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkGrn27.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.chkGrn27.UseVisualStyleBackColor = True
        '
        'picSignalOffG27
        '
        Me.picSignalOffG27.Image = CType(resources.GetObject("picSignalOffG27.Image"), System.Drawing.Image)
        Me.picSignalOffG27.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOffG27.Name = "picSignalOffG27"
        Me.picSignalOffG27.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffG27.TabIndex = 39
        Me.picSignalOffG27.TabStop = False
        '
        'chkYel27
        '
        Me.chkYel27.AutoSize = True
        Me.chkYel27.Location = New System.Drawing.Point(42, 66)
        Me.chkYel27.Name = "chkYel27"
        Me.chkYel27.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkYel27.Size = New System.Drawing.Size(15, 14)
        Me.chkYel27.TabIndex = 33
        Me.chkYel27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkYel27.UseVisualStyleBackColor = True
        '
        'picSignalOnG27
        '
        Me.picSignalOnG27.ErrorImage = Nothing
        Me.picSignalOnG27.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG27.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOnG27.Name = "picSignalOnG27"
        Me.picSignalOnG27.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnG27.TabIndex = 29
        Me.picSignalOnG27.TabStop = False
        '
        'chkRed27
        '
        Me.chkRed27.AutoSize = True
        Me.chkRed27.Location = New System.Drawing.Point(42, 43)
        Me.chkRed27.Name = "chkRed27"
        Me.chkRed27.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkRed27.Size = New System.Drawing.Size(15, 14)
        Me.chkRed27.TabIndex = 32
        Me.chkRed27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkRed27.UseVisualStyleBackColor = True
        '
        'picSignalOnY27
        '
        Me.picSignalOnY27.Image = My.Resources.Resources.YellowBallsm
        Me.picSignalOnY27.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOnY27.Name = "picSignalOnY27"
        Me.picSignalOnY27.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnY27.TabIndex = 36
        Me.picSignalOnY27.TabStop = False
        '
        'picSignalOnR27
        '
        Me.picSignalOnR27.Image = My.Resources.Resources.RedBallsm
        Me.picSignalOnR27.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOnR27.Name = "picSignalOnR27"
        Me.picSignalOnR27.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnR27.TabIndex = 35
        Me.picSignalOnR27.TabStop = False
        '
        'txtCh27
        '
        Me.txtCh27.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtCh27.Location = New System.Drawing.Point(10, 15)
        Me.txtCh27.MaxLength = 10
        Me.txtCh27.Multiline = True
        Me.txtCh27.Name = "txtCh27"
        Me.txtCh27.Size = New System.Drawing.Size(70, 20)
        Me.txtCh27.TabIndex = 25
        Me.txtCh27.Text = "<Name>"
        Me.txtCh27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpChannel32
        '
        Me.grpChannel32.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpChannel32.ContextMenuStrip = Me.ContextMenuStripSignals
        Me.grpChannel32.Controls.Add(Me.lblG32)
        Me.grpChannel32.Controls.Add(Me.lblY32)
        Me.grpChannel32.Controls.Add(Me.lblR32)
        Me.grpChannel32.Controls.Add(Me.picSignalOffR32)
        Me.grpChannel32.Controls.Add(Me.picSignalOffY32)
        Me.grpChannel32.Controls.Add(Me.chkGrn32)
        Me.grpChannel32.Controls.Add(Me.picSignalOffG32)
        Me.grpChannel32.Controls.Add(Me.chkYel32)
        Me.grpChannel32.Controls.Add(Me.picSignalOnG32)
        Me.grpChannel32.Controls.Add(Me.chkRed32)
        Me.grpChannel32.Controls.Add(Me.picSignalOnY32)
        Me.grpChannel32.Controls.Add(Me.picSignalOnR32)
        Me.grpChannel32.Controls.Add(Me.txtCh32)
        Me.grpChannel32.Location = New System.Drawing.Point(678, 126)
        Me.grpChannel32.Name = "grpChannel32"
        Me.grpChannel32.Size = New System.Drawing.Size(90, 110)
        Me.grpChannel32.TabIndex = 53
        Me.grpChannel32.TabStop = False
        Me.grpChannel32.Text = "Channel 32"
        '
        'lblG32
        '
        Me.lblG32.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblG32.AutoSize = True
        Me.lblG32.Location = New System.Drawing.Point(5, 89)
        Me.lblG32.Name = "lblG32"
        Me.lblG32.Size = New System.Drawing.Size(33, 13)
        Me.lblG32.TabIndex = 43
        Me.lblG32.Text = "IO 49"
        '
        'lblY32
        '
        Me.lblY32.AutoSize = True
        Me.lblY32.Location = New System.Drawing.Point(5, 66)
        Me.lblY32.Name = "lblY32"
        Me.lblY32.Size = New System.Drawing.Size(33, 13)
        Me.lblY32.TabIndex = 42
        Me.lblY32.Text = "IO 48"
        '
        'lblR32
        '
        Me.lblR32.AutoSize = True
        Me.lblR32.Location = New System.Drawing.Point(5, 43)
        Me.lblR32.Name = "lblR32"
        Me.lblR32.Size = New System.Drawing.Size(33, 13)
        Me.lblR32.TabIndex = 41
        Me.lblR32.Text = "IO 47"
        '
        'picSignalOffR32
        '
        Me.picSignalOffR32.Image = My.Resources.Resources.BallOffsm
        Me.picSignalOffR32.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOffR32.Name = "picSignalOffR32"
        Me.picSignalOffR32.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffR32.TabIndex = 34
        Me.picSignalOffR32.TabStop = False
        '
        'picSignalOffY32
        '
        Me.picSignalOffY32.Image = CType(resources.GetObject("picSignalOffY32.Image"), System.Drawing.Image)
        Me.picSignalOffY32.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOffY32.Name = "picSignalOffY32"
        Me.picSignalOffY32.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffY32.TabIndex = 38
        Me.picSignalOffY32.TabStop = False
        '
        'chkGrn32
        '
        Me.chkGrn32.AutoSize = True
        Me.chkGrn32.Location = New System.Drawing.Point(42, 89)
        Me.chkGrn32.Name = "chkGrn32"
        Me.chkGrn32.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkGrn32.Size = New System.Drawing.Size(15, 14)
        Me.chkGrn32.TabIndex = 34
        Me.chkGrn32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkGrn32.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.chkGrn32.UseVisualStyleBackColor = True
        '
        'picSignalOffG32
        '
        Me.picSignalOffG32.Image = CType(resources.GetObject("picSignalOffG32.Image"), System.Drawing.Image)
        Me.picSignalOffG32.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOffG32.Name = "picSignalOffG32"
        Me.picSignalOffG32.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffG32.TabIndex = 39
        Me.picSignalOffG32.TabStop = False
        '
        'chkYel32
        '
        Me.chkYel32.AutoSize = True
        Me.chkYel32.Location = New System.Drawing.Point(42, 66)
        Me.chkYel32.Name = "chkYel32"
        Me.chkYel32.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkYel32.Size = New System.Drawing.Size(15, 14)
        Me.chkYel32.TabIndex = 33
        Me.chkYel32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkYel32.UseVisualStyleBackColor = True
        '
        'picSignalOnG32
        '
        Me.picSignalOnG32.ErrorImage = Nothing
        Me.picSignalOnG32.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG32.InitialImage = Nothing
        Me.picSignalOnG32.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOnG32.Name = "picSignalOnG32"
        Me.picSignalOnG32.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnG32.TabIndex = 29
        Me.picSignalOnG32.TabStop = False
        '
        'chkRed32
        '
        Me.chkRed32.AutoSize = True
        Me.chkRed32.Location = New System.Drawing.Point(42, 43)
        Me.chkRed32.Name = "chkRed32"
        Me.chkRed32.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkRed32.Size = New System.Drawing.Size(15, 14)
        Me.chkRed32.TabIndex = 32
        Me.chkRed32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkRed32.UseVisualStyleBackColor = True
        '
        'picSignalOnY32
        '
        Me.picSignalOnY32.Image = My.Resources.Resources.YellowBallsm
        Me.picSignalOnY32.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOnY32.Name = "picSignalOnY32"
        Me.picSignalOnY32.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnY32.TabIndex = 36
        Me.picSignalOnY32.TabStop = False
        '
        'picSignalOnR32
        '
        Me.picSignalOnR32.Image = My.Resources.Resources.RedBallsm
        Me.picSignalOnR32.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOnR32.Name = "picSignalOnR32"
        Me.picSignalOnR32.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnR32.TabIndex = 35
        Me.picSignalOnR32.TabStop = False
        '
        'txtCh32
        '
        Me.txtCh32.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtCh32.Location = New System.Drawing.Point(5, 15)
        Me.txtCh32.MaxLength = 10
        Me.txtCh32.Multiline = True
        Me.txtCh32.Name = "txtCh32"
        Me.txtCh32.Size = New System.Drawing.Size(70, 20)
        Me.txtCh32.TabIndex = 25
        Me.txtCh32.Text = "<Name>"
        Me.txtCh32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpChannel31
        '
        Me.grpChannel31.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpChannel31.ContextMenuStrip = Me.ContextMenuStripSignals
        Me.grpChannel31.Controls.Add(Me.lblG31)
        Me.grpChannel31.Controls.Add(Me.lblY31)
        Me.grpChannel31.Controls.Add(Me.lblR31)
        Me.grpChannel31.Controls.Add(Me.picSignalOffR31)
        Me.grpChannel31.Controls.Add(Me.picSignalOffY31)
        Me.grpChannel31.Controls.Add(Me.chkGrn31)
        Me.grpChannel31.Controls.Add(Me.picSignalOffG31)
        Me.grpChannel31.Controls.Add(Me.chkYel31)
        Me.grpChannel31.Controls.Add(Me.picSignalOnG31)
        Me.grpChannel31.Controls.Add(Me.chkRed31)
        Me.grpChannel31.Controls.Add(Me.picSignalOnY31)
        Me.grpChannel31.Controls.Add(Me.picSignalOnR31)
        Me.grpChannel31.Controls.Add(Me.txtCh31)
        Me.grpChannel31.Location = New System.Drawing.Point(678, 10)
        Me.grpChannel31.Name = "grpChannel31"
        Me.grpChannel31.Size = New System.Drawing.Size(90, 110)
        Me.grpChannel31.TabIndex = 52
        Me.grpChannel31.TabStop = False
        Me.grpChannel31.Text = "Channel 31"
        '
        'lblG31
        '
        Me.lblG31.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblG31.AutoSize = True
        Me.lblG31.Location = New System.Drawing.Point(5, 89)
        Me.lblG31.Name = "lblG31"
        Me.lblG31.Size = New System.Drawing.Size(33, 13)
        Me.lblG31.TabIndex = 43
        Me.lblG31.Text = "IO 44"
        '
        'lblY31
        '
        Me.lblY31.AutoSize = True
        Me.lblY31.Location = New System.Drawing.Point(5, 66)
        Me.lblY31.Name = "lblY31"
        Me.lblY31.Size = New System.Drawing.Size(33, 13)
        Me.lblY31.TabIndex = 42
        Me.lblY31.Text = "IO 43"
        '
        'lblR31
        '
        Me.lblR31.AutoSize = True
        Me.lblR31.Location = New System.Drawing.Point(5, 43)
        Me.lblR31.Name = "lblR31"
        Me.lblR31.Size = New System.Drawing.Size(33, 13)
        Me.lblR31.TabIndex = 41
        Me.lblR31.Text = "IO 42"
        '
        'picSignalOffR31
        '
        Me.picSignalOffR31.Image = CType(resources.GetObject("picSignalOffR31.Image"), System.Drawing.Image)
        Me.picSignalOffR31.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOffR31.Name = "picSignalOffR31"
        Me.picSignalOffR31.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffR31.TabIndex = 34
        Me.picSignalOffR31.TabStop = False
        '
        'picSignalOffY31
        '
        Me.picSignalOffY31.Image = CType(resources.GetObject("picSignalOffY31.Image"), System.Drawing.Image)
        Me.picSignalOffY31.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOffY31.Name = "picSignalOffY31"
        Me.picSignalOffY31.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffY31.TabIndex = 38
        Me.picSignalOffY31.TabStop = False
        '
        'chkGrn31
        '
        Me.chkGrn31.AutoSize = True
        Me.chkGrn31.Location = New System.Drawing.Point(42, 89)
        Me.chkGrn31.Name = "chkGrn31"
        Me.chkGrn31.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkGrn31.Size = New System.Drawing.Size(15, 14)
        Me.chkGrn31.TabIndex = 34
        Me.chkGrn31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkGrn31.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.chkGrn31.UseVisualStyleBackColor = True
        '
        'picSignalOffG31
        '
        Me.picSignalOffG31.Image = CType(resources.GetObject("picSignalOffG31.Image"), System.Drawing.Image)
        Me.picSignalOffG31.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOffG31.Name = "picSignalOffG31"
        Me.picSignalOffG31.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffG31.TabIndex = 39
        Me.picSignalOffG31.TabStop = False
        '
        'chkYel31
        '
        Me.chkYel31.AutoSize = True
        Me.chkYel31.Location = New System.Drawing.Point(42, 66)
        Me.chkYel31.Name = "chkYel31"
        Me.chkYel31.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkYel31.Size = New System.Drawing.Size(15, 14)
        Me.chkYel31.TabIndex = 33
        Me.chkYel31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkYel31.UseVisualStyleBackColor = True
        '
        'picSignalOnG31
        '
        Me.picSignalOnG31.ErrorImage = Nothing
        Me.picSignalOnG31.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG31.InitialImage = Nothing
        Me.picSignalOnG31.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOnG31.Name = "picSignalOnG31"
        Me.picSignalOnG31.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnG31.TabIndex = 29
        Me.picSignalOnG31.TabStop = False
        '
        'chkRed31
        '
        Me.chkRed31.AutoSize = True
        Me.chkRed31.Location = New System.Drawing.Point(42, 43)
        Me.chkRed31.Name = "chkRed31"
        Me.chkRed31.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkRed31.Size = New System.Drawing.Size(15, 14)
        Me.chkRed31.TabIndex = 32
        Me.chkRed31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkRed31.UseVisualStyleBackColor = True
        '
        'picSignalOnY31
        '
        Me.picSignalOnY31.Image = My.Resources.Resources.YellowBallsm
        Me.picSignalOnY31.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOnY31.Name = "picSignalOnY31"
        Me.picSignalOnY31.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnY31.TabIndex = 36
        Me.picSignalOnY31.TabStop = False
        '
        'picSignalOnR31
        '
        Me.picSignalOnR31.Image = My.Resources.Resources.RedBallsm
        Me.picSignalOnR31.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOnR31.Name = "picSignalOnR31"
        Me.picSignalOnR31.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnR31.TabIndex = 35
        Me.picSignalOnR31.TabStop = False
        '
        'txtCh31
        '
        Me.txtCh31.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtCh31.Location = New System.Drawing.Point(5, 15)
        Me.txtCh31.MaxLength = 10
        Me.txtCh31.Multiline = True
        Me.txtCh31.Name = "txtCh31"
        Me.txtCh31.Size = New System.Drawing.Size(70, 20)
        Me.txtCh31.TabIndex = 25
        Me.txtCh31.Text = "<Name>"
        Me.txtCh31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpChannel29
        '
        Me.grpChannel29.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpChannel29.ContextMenuStrip = Me.ContextMenuStripSignals
        Me.grpChannel29.Controls.Add(Me.lblG29)
        Me.grpChannel29.Controls.Add(Me.lblY29)
        Me.grpChannel29.Controls.Add(Me.lblR29)
        Me.grpChannel29.Controls.Add(Me.picSignalOffR29)
        Me.grpChannel29.Controls.Add(Me.picSignalOffY29)
        Me.grpChannel29.Controls.Add(Me.chkGrn29)
        Me.grpChannel29.Controls.Add(Me.picSignalOffG29)
        Me.grpChannel29.Controls.Add(Me.chkYel29)
        Me.grpChannel29.Controls.Add(Me.picSignalOnG29)
        Me.grpChannel29.Controls.Add(Me.chkRed29)
        Me.grpChannel29.Controls.Add(Me.picSignalOnY29)
        Me.grpChannel29.Controls.Add(Me.picSignalOnR29)
        Me.grpChannel29.Controls.Add(Me.txtCh29)
        Me.grpChannel29.Location = New System.Drawing.Point(582, 10)
        Me.grpChannel29.Name = "grpChannel29"
        Me.grpChannel29.Size = New System.Drawing.Size(90, 110)
        Me.grpChannel29.TabIndex = 50
        Me.grpChannel29.TabStop = False
        Me.grpChannel29.Text = "Channel 29"
        '
        'lblG29
        '
        Me.lblG29.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblG29.AutoSize = True
        Me.lblG29.Location = New System.Drawing.Point(5, 89)
        Me.lblG29.Name = "lblG29"
        Me.lblG29.Size = New System.Drawing.Size(33, 13)
        Me.lblG29.TabIndex = 43
        Me.lblG29.Text = "IO 38"
        '
        'lblY29
        '
        Me.lblY29.AutoSize = True
        Me.lblY29.Location = New System.Drawing.Point(5, 66)
        Me.lblY29.Name = "lblY29"
        Me.lblY29.Size = New System.Drawing.Size(33, 13)
        Me.lblY29.TabIndex = 42
        Me.lblY29.Text = "IO 37"
        '
        'lblR29
        '
        Me.lblR29.AutoSize = True
        Me.lblR29.Location = New System.Drawing.Point(5, 43)
        Me.lblR29.Name = "lblR29"
        Me.lblR29.Size = New System.Drawing.Size(33, 13)
        Me.lblR29.TabIndex = 41
        Me.lblR29.Text = "IO 36"
        '
        'picSignalOffR29
        '
        Me.picSignalOffR29.Image = CType(resources.GetObject("picSignalOffR29.Image"), System.Drawing.Image)
        Me.picSignalOffR29.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOffR29.Name = "picSignalOffR29"
        Me.picSignalOffR29.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffR29.TabIndex = 34
        Me.picSignalOffR29.TabStop = False
        '
        'picSignalOffY29
        '
        Me.picSignalOffY29.Image = CType(resources.GetObject("picSignalOffY29.Image"), System.Drawing.Image)
        Me.picSignalOffY29.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOffY29.Name = "picSignalOffY29"
        Me.picSignalOffY29.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffY29.TabIndex = 38
        Me.picSignalOffY29.TabStop = False
        '
        'chkGrn29
        '
        Me.chkGrn29.AutoSize = True
        Me.chkGrn29.Location = New System.Drawing.Point(42, 89)
        Me.chkGrn29.Name = "chkGrn29"
        Me.chkGrn29.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkGrn29.Size = New System.Drawing.Size(15, 14)
        Me.chkGrn29.TabIndex = 34
        Me.chkGrn29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkGrn29.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.chkGrn29.UseVisualStyleBackColor = True
        '
        'picSignalOffG29
        '
        Me.picSignalOffG29.Image = CType(resources.GetObject("picSignalOffG29.Image"), System.Drawing.Image)
        Me.picSignalOffG29.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOffG29.Name = "picSignalOffG29"
        Me.picSignalOffG29.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffG29.TabIndex = 39
        Me.picSignalOffG29.TabStop = False
        '
        'chkYel29
        '
        Me.chkYel29.AutoSize = True
        Me.chkYel29.Location = New System.Drawing.Point(42, 66)
        Me.chkYel29.Name = "chkYel29"
        Me.chkYel29.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkYel29.Size = New System.Drawing.Size(15, 14)
        Me.chkYel29.TabIndex = 33
        Me.chkYel29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkYel29.UseVisualStyleBackColor = True
        '
        'picSignalOnG29
        '
        Me.picSignalOnG29.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG29.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOnG29.Name = "picSignalOnG29"
        Me.picSignalOnG29.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnG29.TabIndex = 29
        Me.picSignalOnG29.TabStop = False
        '
        'chkRed29
        '
        Me.chkRed29.AutoSize = True
        Me.chkRed29.Location = New System.Drawing.Point(42, 43)
        Me.chkRed29.Name = "chkRed29"
        Me.chkRed29.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkRed29.Size = New System.Drawing.Size(15, 14)
        Me.chkRed29.TabIndex = 32
        Me.chkRed29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkRed29.UseVisualStyleBackColor = True
        '
        'picSignalOnY29
        '
        Me.picSignalOnY29.Image = My.Resources.Resources.YellowBallsm
        Me.picSignalOnY29.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOnY29.Name = "picSignalOnY29"
        Me.picSignalOnY29.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnY29.TabIndex = 36
        Me.picSignalOnY29.TabStop = False
        '
        'picSignalOnR29
        '
        Me.picSignalOnR29.Image = My.Resources.Resources.RedBallsm
        Me.picSignalOnR29.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOnR29.Name = "picSignalOnR29"
        Me.picSignalOnR29.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnR29.TabIndex = 35
        Me.picSignalOnR29.TabStop = False
        '
        'txtCh29
        '
        Me.txtCh29.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtCh29.Location = New System.Drawing.Point(5, 15)
        Me.txtCh29.MaxLength = 10
        Me.txtCh29.Multiline = True
        Me.txtCh29.Name = "txtCh29"
        Me.txtCh29.Size = New System.Drawing.Size(70, 20)
        Me.txtCh29.TabIndex = 25
        Me.txtCh29.Text = "<Name>"
        Me.txtCh29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpChannel28
        '
        Me.grpChannel28.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpChannel28.ContextMenuStrip = Me.ContextMenuStripSignals
        Me.grpChannel28.Controls.Add(Me.lblG28)
        Me.grpChannel28.Controls.Add(Me.lblY28)
        Me.grpChannel28.Controls.Add(Me.lblR28)
        Me.grpChannel28.Controls.Add(Me.picSignalOffR28)
        Me.grpChannel28.Controls.Add(Me.picSignalOffY28)
        Me.grpChannel28.Controls.Add(Me.chkGrn28)
        Me.grpChannel28.Controls.Add(Me.picSignalOffG28)
        Me.grpChannel28.Controls.Add(Me.chkYel28)
        Me.grpChannel28.Controls.Add(Me.picSignalOnG28)
        Me.grpChannel28.Controls.Add(Me.chkRed28)
        Me.grpChannel28.Controls.Add(Me.picSignalOnY28)
        Me.grpChannel28.Controls.Add(Me.picSignalOnR28)
        Me.grpChannel28.Controls.Add(Me.txtCh28)
        Me.grpChannel28.Location = New System.Drawing.Point(486, 126)
        Me.grpChannel28.Name = "grpChannel28"
        Me.grpChannel28.Size = New System.Drawing.Size(90, 110)
        Me.grpChannel28.TabIndex = 49
        Me.grpChannel28.TabStop = False
        Me.grpChannel28.Text = "Channel 28"
        '
        'lblG28
        '
        Me.lblG28.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblG28.AutoSize = True
        Me.lblG28.Location = New System.Drawing.Point(5, 89)
        Me.lblG28.Name = "lblG28"
        Me.lblG28.Size = New System.Drawing.Size(33, 13)
        Me.lblG28.TabIndex = 43
        Me.lblG28.Text = "IO 35"
        '
        'lblY28
        '
        Me.lblY28.AutoSize = True
        Me.lblY28.Location = New System.Drawing.Point(5, 66)
        Me.lblY28.Name = "lblY28"
        Me.lblY28.Size = New System.Drawing.Size(33, 13)
        Me.lblY28.TabIndex = 42
        Me.lblY28.Text = "IO 34"
        '
        'lblR28
        '
        Me.lblR28.AutoSize = True
        Me.lblR28.Location = New System.Drawing.Point(5, 43)
        Me.lblR28.Name = "lblR28"
        Me.lblR28.Size = New System.Drawing.Size(33, 13)
        Me.lblR28.TabIndex = 41
        Me.lblR28.Text = "IO 33"
        '
        'picSignalOffR28
        '
        Me.picSignalOffR28.Image = CType(resources.GetObject("picSignalOffR28.Image"), System.Drawing.Image)
        Me.picSignalOffR28.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOffR28.Name = "picSignalOffR28"
        Me.picSignalOffR28.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffR28.TabIndex = 34
        Me.picSignalOffR28.TabStop = False
        '
        'picSignalOffY28
        '
        Me.picSignalOffY28.Image = CType(resources.GetObject("picSignalOffY28.Image"), System.Drawing.Image)
        Me.picSignalOffY28.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOffY28.Name = "picSignalOffY28"
        Me.picSignalOffY28.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffY28.TabIndex = 38
        Me.picSignalOffY28.TabStop = False
        '
        'chkGrn28
        '
        Me.chkGrn28.AutoSize = True
        Me.chkGrn28.Location = New System.Drawing.Point(42, 89)
        Me.chkGrn28.Name = "chkGrn28"
        Me.chkGrn28.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkGrn28.Size = New System.Drawing.Size(15, 14)
        Me.chkGrn28.TabIndex = 34
        Me.chkGrn28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkGrn28.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.chkGrn28.UseVisualStyleBackColor = True
        '
        'picSignalOffG28
        '
        Me.picSignalOffG28.Image = CType(resources.GetObject("picSignalOffG28.Image"), System.Drawing.Image)
        Me.picSignalOffG28.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOffG28.Name = "picSignalOffG28"
        Me.picSignalOffG28.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffG28.TabIndex = 39
        Me.picSignalOffG28.TabStop = False
        '
        'chkYel28
        '
        Me.chkYel28.AutoSize = True
        Me.chkYel28.Location = New System.Drawing.Point(42, 66)
        Me.chkYel28.Name = "chkYel28"
        Me.chkYel28.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkYel28.Size = New System.Drawing.Size(15, 14)
        Me.chkYel28.TabIndex = 33
        Me.chkYel28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkYel28.UseVisualStyleBackColor = True
        '
        'picSignalOnG28
        '
        Me.picSignalOnG28.ErrorImage = Nothing
        Me.picSignalOnG28.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG28.InitialImage = Nothing
        Me.picSignalOnG28.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOnG28.Name = "picSignalOnG28"
        Me.picSignalOnG28.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnG28.TabIndex = 29
        Me.picSignalOnG28.TabStop = False
        '
        'chkRed28
        '
        Me.chkRed28.AutoSize = True
        Me.chkRed28.Location = New System.Drawing.Point(42, 43)
        Me.chkRed28.Name = "chkRed28"
        Me.chkRed28.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkRed28.Size = New System.Drawing.Size(15, 14)
        Me.chkRed28.TabIndex = 32
        Me.chkRed28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkRed28.UseVisualStyleBackColor = True
        '
        'picSignalOnY28
        '
        Me.picSignalOnY28.ErrorImage = Nothing
        Me.picSignalOnY28.Image = My.Resources.Resources.YellowBallsm
        Me.picSignalOnY28.InitialImage = Nothing
        Me.picSignalOnY28.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOnY28.Name = "picSignalOnY28"
        Me.picSignalOnY28.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnY28.TabIndex = 36
        Me.picSignalOnY28.TabStop = False
        '
        'picSignalOnR28
        '
        Me.picSignalOnR28.ErrorImage = Nothing
        Me.picSignalOnR28.Image = My.Resources.Resources.RedBallsm
        Me.picSignalOnR28.InitialImage = Nothing
        Me.picSignalOnR28.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOnR28.Name = "picSignalOnR28"
        Me.picSignalOnR28.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnR28.TabIndex = 35
        Me.picSignalOnR28.TabStop = False
        '
        'txtCh28
        '
        Me.txtCh28.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtCh28.Location = New System.Drawing.Point(5, 15)
        Me.txtCh28.MaxLength = 10
        Me.txtCh28.Multiline = True
        Me.txtCh28.Name = "txtCh28"
        Me.txtCh28.Size = New System.Drawing.Size(70, 20)
        Me.txtCh28.TabIndex = 25
        Me.txtCh28.Text = "<Name>"
        Me.txtCh28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpChannel26
        '
        Me.grpChannel26.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpChannel26.ContextMenuStrip = Me.ContextMenuStripSignals
        Me.grpChannel26.Controls.Add(Me.lblG26)
        Me.grpChannel26.Controls.Add(Me.lblY26)
        Me.grpChannel26.Controls.Add(Me.lblR26)
        Me.grpChannel26.Controls.Add(Me.picSignalOffR26)
        Me.grpChannel26.Controls.Add(Me.picSignalOffY26)
        Me.grpChannel26.Controls.Add(Me.chkGrn26)
        Me.grpChannel26.Controls.Add(Me.picSignalOffG26)
        Me.grpChannel26.Controls.Add(Me.chkYel26)
        Me.grpChannel26.Controls.Add(Me.picSignalOnG26)
        Me.grpChannel26.Controls.Add(Me.chkRed26)
        Me.grpChannel26.Controls.Add(Me.picSignalOnY26)
        Me.grpChannel26.Controls.Add(Me.picSignalOnR26)
        Me.grpChannel26.Controls.Add(Me.txtCh26)
        Me.grpChannel26.Location = New System.Drawing.Point(390, 126)
        Me.grpChannel26.Name = "grpChannel26"
        Me.grpChannel26.Size = New System.Drawing.Size(90, 110)
        Me.grpChannel26.TabIndex = 48
        Me.grpChannel26.TabStop = False
        Me.grpChannel26.Text = "Channel 26"
        '
        'lblG26
        '
        Me.lblG26.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblG26.AutoSize = True
        Me.lblG26.Location = New System.Drawing.Point(5, 89)
        Me.lblG26.Name = "lblG26"
        Me.lblG26.Size = New System.Drawing.Size(33, 13)
        Me.lblG26.TabIndex = 43
        Me.lblG26.Text = "IO 29"
        '
        'lblY26
        '
        Me.lblY26.AutoSize = True
        Me.lblY26.Location = New System.Drawing.Point(5, 66)
        Me.lblY26.Name = "lblY26"
        Me.lblY26.Size = New System.Drawing.Size(33, 13)
        Me.lblY26.TabIndex = 42
        Me.lblY26.Text = "IO 28"
        '
        'lblR26
        '
        Me.lblR26.AutoSize = True
        Me.lblR26.Location = New System.Drawing.Point(5, 43)
        Me.lblR26.Name = "lblR26"
        Me.lblR26.Size = New System.Drawing.Size(33, 13)
        Me.lblR26.TabIndex = 41
        Me.lblR26.Text = "IO 27"
        '
        'picSignalOffR26
        '
        Me.picSignalOffR26.ErrorImage = Nothing
        Me.picSignalOffR26.Image = CType(resources.GetObject("picSignalOffR26.Image"), System.Drawing.Image)
        Me.picSignalOffR26.InitialImage = Nothing
        Me.picSignalOffR26.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOffR26.Name = "picSignalOffR26"
        Me.picSignalOffR26.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffR26.TabIndex = 34
        Me.picSignalOffR26.TabStop = False
        '
        'picSignalOffY26
        '
        Me.picSignalOffY26.Image = CType(resources.GetObject("picSignalOffY26.Image"), System.Drawing.Image)
        Me.picSignalOffY26.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOffY26.Name = "picSignalOffY26"
        Me.picSignalOffY26.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffY26.TabIndex = 38
        Me.picSignalOffY26.TabStop = False
        '
        'chkGrn26
        '
        Me.chkGrn26.AutoSize = True
        Me.chkGrn26.Location = New System.Drawing.Point(42, 89)
        Me.chkGrn26.Name = "chkGrn26"
        Me.chkGrn26.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkGrn26.Size = New System.Drawing.Size(15, 14)
        Me.chkGrn26.TabIndex = 34
        Me.chkGrn26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkGrn26.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.chkGrn26.UseVisualStyleBackColor = True
        '
        'picSignalOffG26
        '
        Me.picSignalOffG26.Image = CType(resources.GetObject("picSignalOffG26.Image"), System.Drawing.Image)
        Me.picSignalOffG26.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOffG26.Name = "picSignalOffG26"
        Me.picSignalOffG26.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffG26.TabIndex = 39
        Me.picSignalOffG26.TabStop = False
        '
        'chkYel26
        '
        Me.chkYel26.AutoSize = True
        Me.chkYel26.Location = New System.Drawing.Point(42, 66)
        Me.chkYel26.Name = "chkYel26"
        Me.chkYel26.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkYel26.Size = New System.Drawing.Size(15, 14)
        Me.chkYel26.TabIndex = 33
        Me.chkYel26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkYel26.UseVisualStyleBackColor = True
        '
        'picSignalOnG26
        '
        Me.picSignalOnG26.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG26.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOnG26.Name = "picSignalOnG26"
        Me.picSignalOnG26.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnG26.TabIndex = 29
        Me.picSignalOnG26.TabStop = False
        '
        'chkRed26
        '
        Me.chkRed26.AutoSize = True
        Me.chkRed26.Location = New System.Drawing.Point(42, 43)
        Me.chkRed26.Name = "chkRed26"
        Me.chkRed26.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkRed26.Size = New System.Drawing.Size(15, 14)
        Me.chkRed26.TabIndex = 32
        Me.chkRed26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkRed26.UseVisualStyleBackColor = True
        '
        'picSignalOnY26
        '
        Me.picSignalOnY26.Image = My.Resources.Resources.YellowBallsm
        Me.picSignalOnY26.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOnY26.Name = "picSignalOnY26"
        Me.picSignalOnY26.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnY26.TabIndex = 36
        Me.picSignalOnY26.TabStop = False
        '
        'picSignalOnR26
        '
        Me.picSignalOnR26.Image = My.Resources.Resources.RedBallsm
        Me.picSignalOnR26.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOnR26.Name = "picSignalOnR26"
        Me.picSignalOnR26.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnR26.TabIndex = 35
        Me.picSignalOnR26.TabStop = False
        '
        'txtCh26
        '
        Me.txtCh26.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtCh26.Location = New System.Drawing.Point(10, 15)
        Me.txtCh26.MaxLength = 10
        Me.txtCh26.Multiline = True
        Me.txtCh26.Name = "txtCh26"
        Me.txtCh26.Size = New System.Drawing.Size(70, 20)
        Me.txtCh26.TabIndex = 25
        Me.txtCh26.Text = "<Name>"
        Me.txtCh26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpChannel25
        '
        Me.grpChannel25.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpChannel25.ContextMenuStrip = Me.ContextMenuStripSignals
        Me.grpChannel25.Controls.Add(Me.lblG25)
        Me.grpChannel25.Controls.Add(Me.lblY25)
        Me.grpChannel25.Controls.Add(Me.lblR25)
        Me.grpChannel25.Controls.Add(Me.picSignalOffR25)
        Me.grpChannel25.Controls.Add(Me.picSignalOffY25)
        Me.grpChannel25.Controls.Add(Me.chkGrn25)
        Me.grpChannel25.Controls.Add(Me.picSignalOffG25)
        Me.grpChannel25.Controls.Add(Me.chkYel25)
        Me.grpChannel25.Controls.Add(Me.picSignalOnG25)
        Me.grpChannel25.Controls.Add(Me.chkRed25)
        Me.grpChannel25.Controls.Add(Me.picSignalOnY25)
        Me.grpChannel25.Controls.Add(Me.picSignalOnR25)
        Me.grpChannel25.Controls.Add(Me.txtCh25)
        Me.grpChannel25.Location = New System.Drawing.Point(390, 10)
        Me.grpChannel25.Name = "grpChannel25"
        Me.grpChannel25.Size = New System.Drawing.Size(90, 110)
        Me.grpChannel25.TabIndex = 47
        Me.grpChannel25.TabStop = False
        Me.grpChannel25.Text = "Channel 25"
        '
        'lblG25
        '
        Me.lblG25.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblG25.AutoSize = True
        Me.lblG25.Location = New System.Drawing.Point(5, 89)
        Me.lblG25.Name = "lblG25"
        Me.lblG25.Size = New System.Drawing.Size(33, 13)
        Me.lblG25.TabIndex = 43
        Me.lblG25.Text = "IO 26"
        '
        'lblY25
        '
        Me.lblY25.AutoSize = True
        Me.lblY25.Location = New System.Drawing.Point(5, 66)
        Me.lblY25.Name = "lblY25"
        Me.lblY25.Size = New System.Drawing.Size(33, 13)
        Me.lblY25.TabIndex = 42
        Me.lblY25.Text = "IO 25"
        '
        'lblR25
        '
        Me.lblR25.AutoSize = True
        Me.lblR25.Location = New System.Drawing.Point(5, 43)
        Me.lblR25.Name = "lblR25"
        Me.lblR25.Size = New System.Drawing.Size(33, 13)
        Me.lblR25.TabIndex = 41
        Me.lblR25.Text = "IO 24"
        '
        'picSignalOffR25
        '
        Me.picSignalOffR25.ErrorImage = Nothing
        Me.picSignalOffR25.Image = My.Resources.Resources.BallOffsm
        Me.picSignalOffR25.InitialImage = Nothing
        Me.picSignalOffR25.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOffR25.Name = "picSignalOffR25"
        Me.picSignalOffR25.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffR25.TabIndex = 34
        Me.picSignalOffR25.TabStop = False
        '
        'picSignalOffY25
        '
        Me.picSignalOffY25.Image = CType(resources.GetObject("picSignalOffY25.Image"), System.Drawing.Image)
        Me.picSignalOffY25.InitialImage = CType(resources.GetObject("picSignalOffY25.InitialImage"), System.Drawing.Image)
        Me.picSignalOffY25.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOffY25.Name = "picSignalOffY25"
        Me.picSignalOffY25.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffY25.TabIndex = 38
        Me.picSignalOffY25.TabStop = False
        '
        'chkGrn25
        '
        Me.chkGrn25.AutoSize = True
        Me.chkGrn25.Location = New System.Drawing.Point(42, 89)
        Me.chkGrn25.Name = "chkGrn25"
        Me.chkGrn25.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkGrn25.Size = New System.Drawing.Size(15, 14)
        Me.chkGrn25.TabIndex = 34
        Me.chkGrn25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkGrn25.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.chkGrn25.UseVisualStyleBackColor = True
        '
        'picSignalOffG25
        '
        Me.picSignalOffG25.Image = My.Resources.Resources.BallOffsm
        Me.picSignalOffG25.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOffG25.Name = "picSignalOffG25"
        Me.picSignalOffG25.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffG25.TabIndex = 39
        Me.picSignalOffG25.TabStop = False
        '
        'chkYel25
        '
        Me.chkYel25.AutoSize = True
        Me.chkYel25.Location = New System.Drawing.Point(42, 66)
        Me.chkYel25.Name = "chkYel25"
        Me.chkYel25.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkYel25.Size = New System.Drawing.Size(15, 14)
        Me.chkYel25.TabIndex = 33
        Me.chkYel25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkYel25.UseVisualStyleBackColor = True
        '
        'picSignalOnG25
        '
        Me.picSignalOnG25.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG25.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOnG25.Name = "picSignalOnG25"
        Me.picSignalOnG25.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnG25.TabIndex = 29
        Me.picSignalOnG25.TabStop = False
        '
        'chkRed25
        '
        Me.chkRed25.AutoSize = True
        Me.chkRed25.Location = New System.Drawing.Point(42, 43)
        Me.chkRed25.Name = "chkRed25"
        Me.chkRed25.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkRed25.Size = New System.Drawing.Size(15, 14)
        Me.chkRed25.TabIndex = 32
        Me.chkRed25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkRed25.UseVisualStyleBackColor = True
        '
        'picSignalOnY25
        '
        Me.picSignalOnY25.Image = My.Resources.Resources.YellowBallsm
        Me.picSignalOnY25.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOnY25.Name = "picSignalOnY25"
        Me.picSignalOnY25.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnY25.TabIndex = 36
        Me.picSignalOnY25.TabStop = False
        '
        'picSignalOnR25
        '
        Me.picSignalOnR25.Image = My.Resources.Resources.RedBallsm
        Me.picSignalOnR25.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOnR25.Name = "picSignalOnR25"
        Me.picSignalOnR25.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnR25.TabIndex = 35
        Me.picSignalOnR25.TabStop = False
        '
        'txtCh25
        '
        Me.txtCh25.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtCh25.Location = New System.Drawing.Point(10, 15)
        Me.txtCh25.MaxLength = 10
        Me.txtCh25.Multiline = True
        Me.txtCh25.Name = "txtCh25"
        Me.txtCh25.Size = New System.Drawing.Size(70, 20)
        Me.txtCh25.TabIndex = 25
        Me.txtCh25.Text = "<Name>"
        Me.txtCh25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpChannel19
        '
        Me.grpChannel19.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpChannel19.ContextMenuStrip = Me.ContextMenuStripSignals
        Me.grpChannel19.Controls.Add(Me.lblG19)
        Me.grpChannel19.Controls.Add(Me.lblY19)
        Me.grpChannel19.Controls.Add(Me.lblR19)
        Me.grpChannel19.Controls.Add(Me.picSignalOffR19)
        Me.grpChannel19.Controls.Add(Me.picSignalOffY19)
        Me.grpChannel19.Controls.Add(Me.chkGrn19)
        Me.grpChannel19.Controls.Add(Me.picSignalOffG19)
        Me.grpChannel19.Controls.Add(Me.chkYel19)
        Me.grpChannel19.Controls.Add(Me.picSignalOnG19)
        Me.grpChannel19.Controls.Add(Me.chkRed19)
        Me.grpChannel19.Controls.Add(Me.picSignalOnY19)
        Me.grpChannel19.Controls.Add(Me.picSignalOnR19)
        Me.grpChannel19.Controls.Add(Me.txtCh19)
        Me.grpChannel19.Location = New System.Drawing.Point(102, 10)
        Me.grpChannel19.Name = "grpChannel19"
        Me.grpChannel19.Size = New System.Drawing.Size(90, 110)
        Me.grpChannel19.TabIndex = 46
        Me.grpChannel19.TabStop = False
        Me.grpChannel19.Text = "Channel 19"
        '
        'lblG19
        '
        Me.lblG19.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblG19.AutoSize = True
        Me.lblG19.Location = New System.Drawing.Point(5, 89)
        Me.lblG19.Name = "lblG19"
        Me.lblG19.Size = New System.Drawing.Size(27, 13)
        Me.lblG19.TabIndex = 43
        Me.lblG19.Text = "IO 8"
        '
        'lblY19
        '
        Me.lblY19.AutoSize = True
        Me.lblY19.Location = New System.Drawing.Point(5, 66)
        Me.lblY19.Name = "lblY19"
        Me.lblY19.Size = New System.Drawing.Size(27, 13)
        Me.lblY19.TabIndex = 42
    End Sub
End Class
