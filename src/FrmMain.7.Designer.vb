Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        '
        'chkGrn5
        '
        Me.chkGrn5.Name = "chkGrn5"
        Me.chkGrn5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkGrn5.Size = New System.Drawing.Size(15, 14)
        Me.chkGrn5.TabIndex = 34
        Me.chkGrn5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkGrn5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.chkGrn5.UseVisualStyleBackColor = True
        '
        'picSignalOffG5
        '
        Me.picSignalOffG5.Image = CType(resources.GetObject("picSignalOffG5.Image"), System.Drawing.Image)
        Me.picSignalOffG5.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOffG5.Name = "picSignalOffG5"
        Me.picSignalOffG5.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffG5.TabIndex = 39
        Me.picSignalOffG5.TabStop = False
        '
        'chkYel5
        '
        Me.chkYel5.AutoSize = True
        Me.chkYel5.Location = New System.Drawing.Point(42, 66)
        Me.chkYel5.Name = "chkYel5"
        Me.chkYel5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkYel5.Size = New System.Drawing.Size(15, 14)
        Me.chkYel5.TabIndex = 33
        Me.chkYel5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkYel5.UseVisualStyleBackColor = True
        '
        'picSignalOnG5
        '
        Me.picSignalOnG5.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG5.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOnG5.Name = "picSignalOnG5"
        Me.picSignalOnG5.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnG5.TabIndex = 29
        Me.picSignalOnG5.TabStop = False
        '
        'chkRed5
        '
        Me.chkRed5.AutoSize = True
        Me.chkRed5.Location = New System.Drawing.Point(42, 43)
        Me.chkRed5.Name = "chkRed5"
        Me.chkRed5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkRed5.Size = New System.Drawing.Size(15, 14)
        Me.chkRed5.TabIndex = 32
        Me.chkRed5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkRed5.UseVisualStyleBackColor = True
        '
        'picSignalOnY5
        '
        Me.picSignalOnY5.Image = My.Resources.Resources.YellowBallsm
        Me.picSignalOnY5.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOnY5.Name = "picSignalOnY5"
        Me.picSignalOnY5.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnY5.TabIndex = 36
        Me.picSignalOnY5.TabStop = False
        '
        'picSignalOnR5
        '
        Me.picSignalOnR5.Image = My.Resources.Resources.RedBallsm
        Me.picSignalOnR5.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOnR5.Name = "picSignalOnR5"
        Me.picSignalOnR5.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnR5.TabIndex = 35
        Me.picSignalOnR5.TabStop = False
        '
        'txtCh5
        '
        Me.txtCh5.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtCh5.Location = New System.Drawing.Point(5, 15)
        Me.txtCh5.MaxLength = 10
        Me.txtCh5.Multiline = True
        Me.txtCh5.Name = "txtCh5"
        Me.txtCh5.Size = New System.Drawing.Size(70, 20)
        Me.txtCh5.TabIndex = 25
        Me.txtCh5.Text = "<Name>"
        Me.txtCh5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpChannel4
        '
        Me.grpChannel4.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpChannel4.ContextMenuStrip = Me.ContextMenuStripSignals
        Me.grpChannel4.Controls.Add(Me.lblG4)
        Me.grpChannel4.Controls.Add(Me.lblY4)
        Me.grpChannel4.Controls.Add(Me.lblR4)
        Me.grpChannel4.Controls.Add(Me.picSignalOffR4)
        Me.grpChannel4.Controls.Add(Me.picSignalOffY4)
        Me.grpChannel4.Controls.Add(Me.chkGrn4)
        Me.grpChannel4.Controls.Add(Me.picSignalOffG4)
        Me.grpChannel4.Controls.Add(Me.chkYel4)
        Me.grpChannel4.Controls.Add(Me.picSignalOnG4)
        Me.grpChannel4.Controls.Add(Me.chkRed4)
        Me.grpChannel4.Controls.Add(Me.picSignalOnY4)
        Me.grpChannel4.Controls.Add(Me.picSignalOnR4)
        Me.grpChannel4.Controls.Add(Me.txtCh4)
        Me.grpChannel4.Location = New System.Drawing.Point(102, 122)
        Me.grpChannel4.Name = "grpChannel4"
        Me.grpChannel4.Size = New System.Drawing.Size(90, 110)
        Me.grpChannel4.TabIndex = 41
        Me.grpChannel4.TabStop = False
        Me.grpChannel4.Text = "Channel 4"
        '
        'lblG4
        '
        Me.lblG4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblG4.AutoSize = True
        Me.lblG4.Location = New System.Drawing.Point(5, 89)
        Me.lblG4.Name = "lblG4"
        Me.lblG4.Size = New System.Drawing.Size(33, 13)
        Me.lblG4.TabIndex = 43
        Me.lblG4.Text = "IO 11"
        '
        'lblY4
        '
        Me.lblY4.AutoSize = True
        Me.lblY4.Location = New System.Drawing.Point(5, 66)
        Me.lblY4.Name = "lblY4"
        Me.lblY4.Size = New System.Drawing.Size(33, 13)
        Me.lblY4.TabIndex = 42
        Me.lblY4.Text = "IO 10"
        '
        'lblR4
        '
        Me.lblR4.AutoSize = True
        Me.lblR4.Location = New System.Drawing.Point(5, 43)
        Me.lblR4.Name = "lblR4"
        Me.lblR4.Size = New System.Drawing.Size(27, 13)
        Me.lblR4.TabIndex = 41
        Me.lblR4.Text = "IO 9"
        '
        'picSignalOffR4
        '
        Me.picSignalOffR4.Image = CType(resources.GetObject("picSignalOffR4.Image"), System.Drawing.Image)
        Me.picSignalOffR4.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOffR4.Name = "picSignalOffR4"
        Me.picSignalOffR4.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffR4.TabIndex = 34
        Me.picSignalOffR4.TabStop = False
        '
        'picSignalOffY4
        '
        Me.picSignalOffY4.Image = CType(resources.GetObject("picSignalOffY4.Image"), System.Drawing.Image)
        Me.picSignalOffY4.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOffY4.Name = "picSignalOffY4"
        Me.picSignalOffY4.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffY4.TabIndex = 38
        Me.picSignalOffY4.TabStop = False
        '
        'chkGrn4
        '
        Me.chkGrn4.AutoSize = True
        Me.chkGrn4.Location = New System.Drawing.Point(42, 89)
        Me.chkGrn4.Name = "chkGrn4"
        Me.chkGrn4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkGrn4.Size = New System.Drawing.Size(15, 14)
        Me.chkGrn4.TabIndex = 34
        Me.chkGrn4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkGrn4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.chkGrn4.UseVisualStyleBackColor = True
        '
        'picSignalOffG4
        '
        Me.picSignalOffG4.Image = CType(resources.GetObject("picSignalOffG4.Image"), System.Drawing.Image)
        Me.picSignalOffG4.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOffG4.Name = "picSignalOffG4"
        Me.picSignalOffG4.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffG4.TabIndex = 39
        Me.picSignalOffG4.TabStop = False
        '
        'chkYel4
        '
        Me.chkYel4.AutoSize = True
        Me.chkYel4.Location = New System.Drawing.Point(42, 66)
        Me.chkYel4.Name = "chkYel4"
        Me.chkYel4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkYel4.Size = New System.Drawing.Size(15, 14)
        Me.chkYel4.TabIndex = 33
        Me.chkYel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkYel4.UseVisualStyleBackColor = True
        '
        'picSignalOnG4
        '
        Me.picSignalOnG4.ErrorImage = Nothing
        Me.picSignalOnG4.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG4.InitialImage = Nothing
        Me.picSignalOnG4.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOnG4.Name = "picSignalOnG4"
        Me.picSignalOnG4.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnG4.TabIndex = 29
        Me.picSignalOnG4.TabStop = False
        '
        'chkRed4
        '
        Me.chkRed4.AutoSize = True
        Me.chkRed4.Location = New System.Drawing.Point(42, 43)
        Me.chkRed4.Name = "chkRed4"
        Me.chkRed4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkRed4.Size = New System.Drawing.Size(15, 14)
        Me.chkRed4.TabIndex = 32
        Me.chkRed4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkRed4.UseVisualStyleBackColor = True
        '
        'picSignalOnY4
        '
        Me.picSignalOnY4.ErrorImage = Nothing
        Me.picSignalOnY4.Image = My.Resources.Resources.YellowBallsm
        Me.picSignalOnY4.InitialImage = Nothing
        Me.picSignalOnY4.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOnY4.Name = "picSignalOnY4"
        Me.picSignalOnY4.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnY4.TabIndex = 36
        Me.picSignalOnY4.TabStop = False
        '
        'picSignalOnR4
        '
        Me.picSignalOnR4.ErrorImage = Nothing
        Me.picSignalOnR4.Image = My.Resources.Resources.RedBallsm
        Me.picSignalOnR4.InitialImage = Nothing
        Me.picSignalOnR4.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOnR4.Name = "picSignalOnR4"
        Me.picSignalOnR4.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnR4.TabIndex = 35
        Me.picSignalOnR4.TabStop = False
        '
        'txtCh4
        '
        Me.txtCh4.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtCh4.Location = New System.Drawing.Point(5, 15)
        Me.txtCh4.MaxLength = 10
        Me.txtCh4.Multiline = True
        Me.txtCh4.Name = "txtCh4"
        Me.txtCh4.Size = New System.Drawing.Size(70, 20)
        Me.txtCh4.TabIndex = 25
        Me.txtCh4.Text = "<Name>"
        Me.txtCh4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpChannel2
        '
        Me.grpChannel2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpChannel2.ContextMenuStrip = Me.ContextMenuStripSignals
        Me.grpChannel2.Controls.Add(Me.lblG2)
        Me.grpChannel2.Controls.Add(Me.lblY2)
        Me.grpChannel2.Controls.Add(Me.lblR2)
        Me.grpChannel2.Controls.Add(Me.picSignalOffR2)
        Me.grpChannel2.Controls.Add(Me.picSignalOffY2)
        Me.grpChannel2.Controls.Add(Me.chkGrn2)
        Me.grpChannel2.Controls.Add(Me.picSignalOffG2)
        Me.grpChannel2.Controls.Add(Me.chkYel2)
        Me.grpChannel2.Controls.Add(Me.picSignalOnG2)
        Me.grpChannel2.Controls.Add(Me.chkRed2)
        Me.grpChannel2.Controls.Add(Me.picSignalOnY2)
        Me.grpChannel2.Controls.Add(Me.picSignalOnR2)
        Me.grpChannel2.Controls.Add(Me.txtCh2)
        Me.grpChannel2.Location = New System.Drawing.Point(6, 122)
        Me.grpChannel2.Name = "grpChannel2"
        Me.grpChannel2.Size = New System.Drawing.Size(90, 110)
        Me.grpChannel2.TabIndex = 39
        Me.grpChannel2.TabStop = False
        Me.grpChannel2.Text = "Channel 2"
        '
        'lblG2
        '
        Me.lblG2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblG2.AutoSize = True
        Me.lblG2.Location = New System.Drawing.Point(5, 89)
        Me.lblG2.Name = "lblG2"
        Me.lblG2.Size = New System.Drawing.Size(27, 13)
        Me.lblG2.TabIndex = 43
        Me.lblG2.Text = "IO 5"
        '
        'lblY2
        '
        Me.lblY2.AutoSize = True
        Me.lblY2.Location = New System.Drawing.Point(5, 66)
        Me.lblY2.Name = "lblY2"
        Me.lblY2.Size = New System.Drawing.Size(27, 13)
        Me.lblY2.TabIndex = 42
        Me.lblY2.Text = "IO 4"
        '
        'lblR2
        '
        Me.lblR2.AutoSize = True
        Me.lblR2.Location = New System.Drawing.Point(5, 43)
        Me.lblR2.Name = "lblR2"
        Me.lblR2.Size = New System.Drawing.Size(27, 13)
        Me.lblR2.TabIndex = 41
        Me.lblR2.Text = "IO 3"
        '
        'picSignalOffR2
        '
        Me.picSignalOffR2.ErrorImage = Nothing
        Me.picSignalOffR2.Image = CType(resources.GetObject("picSignalOffR2.Image"), System.Drawing.Image)
        Me.picSignalOffR2.InitialImage = Nothing
        Me.picSignalOffR2.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOffR2.Name = "picSignalOffR2"
        Me.picSignalOffR2.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffR2.TabIndex = 34
        Me.picSignalOffR2.TabStop = False
        '
        'picSignalOffY2
        '
        Me.picSignalOffY2.Image = CType(resources.GetObject("picSignalOffY2.Image"), System.Drawing.Image)
        Me.picSignalOffY2.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOffY2.Name = "picSignalOffY2"
        Me.picSignalOffY2.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffY2.TabIndex = 38
        Me.picSignalOffY2.TabStop = False
        '
        'chkGrn2
        '
        Me.chkGrn2.AutoSize = True
        Me.chkGrn2.Location = New System.Drawing.Point(42, 89)
        Me.chkGrn2.Name = "chkGrn2"
        Me.chkGrn2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkGrn2.Size = New System.Drawing.Size(15, 14)
        Me.chkGrn2.TabIndex = 34
        Me.chkGrn2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkGrn2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.chkGrn2.UseVisualStyleBackColor = True
        '
        'picSignalOffG2
        '
        Me.picSignalOffG2.Image = CType(resources.GetObject("picSignalOffG2.Image"), System.Drawing.Image)
        Me.picSignalOffG2.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOffG2.Name = "picSignalOffG2"
        Me.picSignalOffG2.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffG2.TabIndex = 39
        Me.picSignalOffG2.TabStop = False
        '
        'chkYel2
        '
        Me.chkYel2.AutoSize = True
        Me.chkYel2.Location = New System.Drawing.Point(42, 66)
        Me.chkYel2.Name = "chkYel2"
        Me.chkYel2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkYel2.Size = New System.Drawing.Size(15, 14)
        Me.chkYel2.TabIndex = 33
        Me.chkYel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkYel2.UseVisualStyleBackColor = True
        '
        'picSignalOnG2
        '
        Me.picSignalOnG2.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG2.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOnG2.Name = "picSignalOnG2"
        Me.picSignalOnG2.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnG2.TabIndex = 29
        Me.picSignalOnG2.TabStop = False
        '
        'chkRed2
        '
        Me.chkRed2.AutoSize = True
        Me.chkRed2.Location = New System.Drawing.Point(42, 43)
        Me.chkRed2.Name = "chkRed2"
        Me.chkRed2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkRed2.Size = New System.Drawing.Size(15, 14)
        Me.chkRed2.TabIndex = 32
        Me.chkRed2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkRed2.UseVisualStyleBackColor = True
        '
        'picSignalOnY2
        '
        Me.picSignalOnY2.Image = My.Resources.Resources.YellowBallsm
        Me.picSignalOnY2.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOnY2.Name = "picSignalOnY2"
        Me.picSignalOnY2.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnY2.TabIndex = 36
        Me.picSignalOnY2.TabStop = False
        '
        'picSignalOnR2
        '
        Me.picSignalOnR2.Image = My.Resources.Resources.RedBallsm
        Me.picSignalOnR2.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOnR2.Name = "picSignalOnR2"
        Me.picSignalOnR2.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnR2.TabIndex = 35
        Me.picSignalOnR2.TabStop = False
        '
        'txtCh2
        '
        Me.txtCh2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtCh2.Location = New System.Drawing.Point(10, 15)
        Me.txtCh2.MaxLength = 10
        Me.txtCh2.Multiline = True
        Me.txtCh2.Name = "txtCh2"
        Me.txtCh2.Size = New System.Drawing.Size(70, 20)
        Me.txtCh2.TabIndex = 25
        Me.txtCh2.Text = "<Name>"
        Me.txtCh2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpChannel1
        '
        Me.grpChannel1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpChannel1.ContextMenuStrip = Me.ContextMenuStripSignals
        Me.grpChannel1.Controls.Add(Me.lblG1)
        Me.grpChannel1.Controls.Add(Me.lblY1)
        Me.grpChannel1.Controls.Add(Me.lblR1)
        Me.grpChannel1.Controls.Add(Me.picSignalOffR1)
        Me.grpChannel1.Controls.Add(Me.picSignalOffY1)
        Me.grpChannel1.Controls.Add(Me.chkGrn1)
        Me.grpChannel1.Controls.Add(Me.picSignalOffG1)
        Me.grpChannel1.Controls.Add(Me.chkYel1)
        Me.grpChannel1.Controls.Add(Me.picSignalOnG1)
        Me.grpChannel1.Controls.Add(Me.chkRed1)
        Me.grpChannel1.Controls.Add(Me.picSignalOnY1)
        Me.grpChannel1.Controls.Add(Me.picSignalOnR1)
        Me.grpChannel1.Controls.Add(Me.txtCh1)
        Me.grpChannel1.Location = New System.Drawing.Point(6, 10)
        Me.grpChannel1.Name = "grpChannel1"
        Me.grpChannel1.Size = New System.Drawing.Size(90, 110)
        Me.grpChannel1.TabIndex = 38
        Me.grpChannel1.TabStop = False
        Me.grpChannel1.Text = "Channel 1"
        '
        'lblG1
        '
        Me.lblG1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblG1.AutoSize = True
        Me.lblG1.Location = New System.Drawing.Point(5, 89)
        Me.lblG1.Name = "lblG1"
        Me.lblG1.Size = New System.Drawing.Size(27, 13)
        Me.lblG1.TabIndex = 43
        Me.lblG1.Text = "IO 2"
        '
        'lblY1
        '
        Me.lblY1.AutoSize = True
        Me.lblY1.Location = New System.Drawing.Point(5, 66)
        Me.lblY1.Name = "lblY1"
        Me.lblY1.Size = New System.Drawing.Size(27, 13)
        Me.lblY1.TabIndex = 42
        Me.lblY1.Text = "IO 1"
        '
        'lblR1
        '
        Me.lblR1.AutoSize = True
        Me.lblR1.Location = New System.Drawing.Point(5, 43)
        Me.lblR1.Name = "lblR1"
        Me.lblR1.Size = New System.Drawing.Size(27, 13)
        Me.lblR1.TabIndex = 41
        Me.lblR1.Text = "IO 0"
        '
        'picSignalOffR1
        '
        Me.picSignalOffR1.ErrorImage = Nothing
        Me.picSignalOffR1.Image = My.Resources.Resources.BallOffsm
        Me.picSignalOffR1.InitialImage = Nothing
        Me.picSignalOffR1.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOffR1.Name = "picSignalOffR1"
        Me.picSignalOffR1.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffR1.TabIndex = 34
        Me.picSignalOffR1.TabStop = False
        '
        'picSignalOffY1
        '
        Me.picSignalOffY1.Image = CType(resources.GetObject("picSignalOffY1.Image"), System.Drawing.Image)
        Me.picSignalOffY1.InitialImage = CType(resources.GetObject("picSignalOffY1.InitialImage"), System.Drawing.Image)
        Me.picSignalOffY1.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOffY1.Name = "picSignalOffY1"
        Me.picSignalOffY1.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffY1.TabIndex = 38
        Me.picSignalOffY1.TabStop = False
        '
        'chkGrn1
        '
        Me.chkGrn1.AutoSize = True
        Me.chkGrn1.Location = New System.Drawing.Point(42, 89)
        Me.chkGrn1.Name = "chkGrn1"
        Me.chkGrn1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkGrn1.Size = New System.Drawing.Size(15, 14)
        Me.chkGrn1.TabIndex = 34
        Me.chkGrn1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkGrn1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.chkGrn1.UseVisualStyleBackColor = True
        '
        'picSignalOffG1
        '
        Me.picSignalOffG1.Image = My.Resources.Resources.BallOffsm
        Me.picSignalOffG1.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOffG1.Name = "picSignalOffG1"
        Me.picSignalOffG1.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffG1.TabIndex = 39
        Me.picSignalOffG1.TabStop = False
        '
        'chkYel1
        '
        Me.chkYel1.AutoSize = True
        Me.chkYel1.Location = New System.Drawing.Point(42, 66)
        Me.chkYel1.Name = "chkYel1"
        Me.chkYel1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkYel1.Size = New System.Drawing.Size(15, 14)
        Me.chkYel1.TabIndex = 33
        Me.chkYel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkYel1.UseVisualStyleBackColor = True
        '
        'picSignalOnG1
        '
        Me.picSignalOnG1.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG1.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOnG1.Name = "picSignalOnG1"
        Me.picSignalOnG1.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnG1.TabIndex = 29
        Me.picSignalOnG1.TabStop = False
        '
        'chkRed1
        '
        Me.chkRed1.AutoSize = True
        Me.chkRed1.Location = New System.Drawing.Point(42, 43)
        Me.chkRed1.Name = "chkRed1"
        Me.chkRed1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkRed1.Size = New System.Drawing.Size(15, 14)
        Me.chkRed1.TabIndex = 32
        Me.chkRed1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkRed1.UseVisualStyleBackColor = True
        '
        'picSignalOnY1
        '
        Me.picSignalOnY1.Image = My.Resources.Resources.YellowBallsm
        Me.picSignalOnY1.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOnY1.Name = "picSignalOnY1"
        Me.picSignalOnY1.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnY1.TabIndex = 36
        Me.picSignalOnY1.TabStop = False
        '
        'picSignalOnR1
        '
        Me.picSignalOnR1.Image = My.Resources.Resources.RedBallsm
        Me.picSignalOnR1.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOnR1.Name = "picSignalOnR1"
        Me.picSignalOnR1.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnR1.TabIndex = 35
        Me.picSignalOnR1.TabStop = False
        '
        'txtCh1
        '
        Me.txtCh1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtCh1.Location = New System.Drawing.Point(10, 15)
        Me.txtCh1.MaxLength = 10
        Me.txtCh1.Multiline = True
        Me.txtCh1.Name = "txtCh1"
        Me.txtCh1.Size = New System.Drawing.Size(70, 20)
        Me.txtCh1.TabIndex = 25
        Me.txtCh1.Text = "<Name>"
        Me.txtCh1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShapeContainer7
        '
        Me.ShapeContainer7.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer7.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer7.Name = "ShapeContainer7"
        Me.ShapeContainer7.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpSIUOut1_54, Me.shpOutputLED1_59, Me.shpOutputLED1_58, Me.shpOutputLED1_57, Me.shpOutputLED1_56})
        Me.ShapeContainer7.Size = New System.Drawing.Size(957, 266)
        Me.ShapeContainer7.TabIndex = 151
        Me.ShapeContainer7.TabStop = False
        '
        'shpSIUOut1_54
        '
        Me.shpSIUOut1_54.FillColor = System.Drawing.Color.Blue
        Me.shpSIUOut1_54.Location = New System.Drawing.Point(740, 226)
        Me.shpSIUOut1_54.Name = "shpSIUOut1_54"
        Me.shpSIUOut1_54.Size = New System.Drawing.Size(15, 15)
        '
        'shpOutputLED1_59
        '
        Me.shpOutputLED1_59.FillColor = System.Drawing.Color.Blue
        Me.shpOutputLED1_59.Location = New System.Drawing.Point(580, 226)
        Me.shpOutputLED1_59.Name = "shpOutputLED1_59"
        Me.shpOutputLED1_59.Size = New System.Drawing.Size(15, 15)
        '
        'shpOutputLED1_58
        '
        Me.shpOutputLED1_58.FillColor = System.Drawing.Color.Blue
        Me.shpOutputLED1_58.Location = New System.Drawing.Point(430, 226)
        Me.shpOutputLED1_58.Name = "shpOutputLED1_58"
        Me.shpOutputLED1_58.Size = New System.Drawing.Size(15, 15)
        '
        'shpOutputLED1_57
        '
        Me.shpOutputLED1_57.FillColor = System.Drawing.Color.Blue
        Me.shpOutputLED1_57.Location = New System.Drawing.Point(280, 226)
        Me.shpOutputLED1_57.Name = "shpOutputLED1_57"
        Me.shpOutputLED1_57.Size = New System.Drawing.Size(15, 15)
        '
        'shpOutputLED1_56
        '
        Me.shpOutputLED1_56.FillColor = System.Drawing.Color.Blue
        Me.shpOutputLED1_56.Location = New System.Drawing.Point(130, 226)
        Me.shpOutputLED1_56.Name = "shpOutputLED1_56"
        Me.shpOutputLED1_56.Size = New System.Drawing.Size(15, 15)
        '
        'lblDetBiu9
        '
        Me.lblDetBiu9.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblDetBiu9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDetBiu9.Location = New System.Drawing.Point(832, 757)
        Me.lblDetBiu9.Name = "lblDetBiu9"
        Me.lblDetBiu9.Padding = New System.Windows.Forms.Padding(58, 0, 63, 0)
        Me.lblDetBiu9.Size = New System.Drawing.Size(870, 18)
        Me.lblDetBiu9.TabIndex = 71
        Me.lblDetBiu9.Text = "Detector BIU #1   (Address=8)"
        Me.lblDetBiu9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInputSiu2
        '
        Me.lblInputSiu2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblInputSiu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInputSiu2.Location = New System.Drawing.Point(1150, 40)
        Me.lblInputSiu2.Name = "lblInputSiu2"
        Me.lblInputSiu2.Padding = New System.Windows.Forms.Padding(58, 0, 63, 0)
        Me.lblInputSiu2.Size = New System.Drawing.Size(870, 18)
        Me.lblInputSiu2.TabIndex = 58
        Me.lblInputSiu2.Text = "Input SIU #2   (Address=10)"
        Me.lblInputSiu2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlInputSiu1
        '
        Me.pnlInputSiu1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.pnlInputSiu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlInputSiu1.Controls.Add(Me.grpInputSIU1)
        Me.pnlInputSiu1.Controls.Add(Me.grpInputDET1)
        Me.pnlInputSiu1.Location = New System.Drawing.Point(4, 25)
        Me.pnlInputSiu1.Name = "pnlInputSiu1"
        Me.pnlInputSiu1.Size = New System.Drawing.Size(870, 573)
        Me.pnlInputSiu1.TabIndex = 43
        '
        'grpInputSIU1
        '
        Me.grpInputSIU1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpInputSIU1.Controls.Add(Me.btnHideSiu1)
        Me.grpInputSIU1.Controls.Add(Me.lblSIUopto1_4)
        Me.grpInputSIU1.Controls.Add(Me.lblSIUopto1_3)
        Me.grpInputSIU1.Controls.Add(Me.lblSIUopto1_2)
        Me.grpInputSIU1.Controls.Add(Me.lblSIUopto1_1)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_55)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_55)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_59)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_58)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_57)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_56)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_54)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_54)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_26)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_4)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_1)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_3)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_2)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_4)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_1)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_2)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_3)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_0)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_59)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_58)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_57)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_56)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_28)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_30)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_53)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_53)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_52)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_52)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_51)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_50)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_51)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_50)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_49)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_48)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_47)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_49)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_48)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_47)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_46)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_45)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_46)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_45)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_44)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_43)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_42)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_44)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_43)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_42)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_41)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_40)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_41)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_40)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_39)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_38)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_37)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_39)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_38)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_37)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_36)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_35)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_36)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_35)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_34)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_33)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_32)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_34)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_33)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_32)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_31)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_30)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_31)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_29)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_28)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_27)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_29)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_27)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_26)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_25)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_25)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_24)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_23)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_22)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_24)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_23)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_22)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_21)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_20)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_21)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_20)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_19)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_18)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_17)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_19)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_18)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_17)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_16)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_15)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_16)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_15)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_14)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_13)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_12)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_14)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_13)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_12)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_11)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_10)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_11)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_10)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_9)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_8)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_7)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_9)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_8)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_7)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_6)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_5)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_6)
        Me.grpInputSIU1.Controls.Add(Me.txtSIU1_5)
        Me.grpInputSIU1.Controls.Add(Me.chkSIU1_0)
        Me.grpInputSIU1.Controls.Add(Me.ShapeContainer6)
        Me.grpInputSIU1.Location = New System.Drawing.Point(5, 5)
        Me.grpInputSIU1.Name = "grpInputSIU1"
        Me.grpInputSIU1.Size = New System.Drawing.Size(858, 265)
        Me.grpInputSIU1.TabIndex = 25
        Me.grpInputSIU1.TabStop = False
        '
        'btnHideSiu1
        '
        Me.btnHideSiu1.Location = New System.Drawing.Point(795, 232)
        Me.btnHideSiu1.Name = "btnHideSiu1"
        Me.btnHideSiu1.Size = New System.Drawing.Size(55, 20)
        Me.btnHideSiu1.TabIndex = 174
        Me.btnHideSiu1.Text = "Hide"
        Me.btnHideSiu1.UseVisualStyleBackColor = True
        '
        'lblSIUopto1_4
        '
        Me.lblSIUopto1_4.AutoSize = True
        Me.lblSIUopto1_4.Location = New System.Drawing.Point(610, 237)
        Me.lblSIUopto1_4.Name = "lblSIUopto1_4"
        Me.lblSIUopto1_4.Size = New System.Drawing.Size(39, 13)
        Me.lblSIUopto1_4.TabIndex = 175
        Me.lblSIUopto1_4.Text = "Opto 4"
        Me.lblSIUopto1_4.Visible = False
        '
        'lblSIUopto1_3
        '
        Me.lblSIUopto1_3.AutoSize = True
        Me.lblSIUopto1_3.Location = New System.Drawing.Point(435, 237)
        Me.lblSIUopto1_3.Name = "lblSIUopto1_3"
        Me.lblSIUopto1_3.Size = New System.Drawing.Size(39, 13)
        Me.lblSIUopto1_3.TabIndex = 174
        Me.lblSIUopto1_3.Text = "Opto 3"
        Me.lblSIUopto1_3.Visible = False
        '
        'lblSIUopto1_2
        '
        Me.lblSIUopto1_2.AutoSize = True
        Me.lblSIUopto1_2.Location = New System.Drawing.Point(260, 237)
        Me.lblSIUopto1_2.Name = "lblSIUopto1_2"
        Me.lblSIUopto1_2.Size = New System.Drawing.Size(39, 13)
        Me.lblSIUopto1_2.TabIndex = 173
        Me.lblSIUopto1_2.Text = "Opto 2"
        Me.lblSIUopto1_2.Visible = False
        '
        'lblSIUopto1_1
        '
        Me.lblSIUopto1_1.AutoSize = True
        Me.lblSIUopto1_1.Location = New System.Drawing.Point(85, 237)
        Me.lblSIUopto1_1.Name = "lblSIUopto1_1"
        Me.lblSIUopto1_1.Size = New System.Drawing.Size(39, 13)
        Me.lblSIUopto1_1.TabIndex = 172
        Me.lblSIUopto1_1.Text = "Opto 1"
        Me.lblSIUopto1_1.Visible = False
        '
        'txtSIU1_55
        '
        Me.txtSIU1_55.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU1_55.Location = New System.Drawing.Point(705, 234)
        Me.txtSIU1_55.MaxLength = 10
        Me.txtSIU1_55.Multiline = True
        Me.txtSIU1_55.Name = "txtSIU1_55"
        Me.txtSIU1_55.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU1_55.TabIndex = 151
        Me.txtSIU1_55.Text = "<unused>"
        Me.txtSIU1_55.Visible = False
        '
        'chkSIU1_55
        '
        Me.chkSIU1_55.AutoSize = True
        Me.chkSIU1_55.Location = New System.Drawing.Point(780, 236)
        Me.chkSIU1_55.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU1_55.Name = "chkSIU1_55"
        Me.chkSIU1_55.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU1_55.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU1_55.TabIndex = 150
        Me.chkSIU1_55.Text = "IO 55"
        Me.chkSIU1_55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU1_55.UseVisualStyleBackColor = True
        Me.chkSIU1_55.Visible = False
        '
        'chkSIU1_59
        '
        Me.chkSIU1_59.AutoSize = True
        Me.chkSIU1_59.Location = New System.Drawing.Point(605, 236)
        Me.chkSIU1_59.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU1_59.Name = "chkSIU1_59"
        Me.chkSIU1_59.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU1_59.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU1_59.TabIndex = 149
        Me.chkSIU1_59.Text = "IO 59"
        Me.chkSIU1_59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU1_59.UseVisualStyleBackColor = True
        '
        'chkSIU1_58
        '
        Me.chkSIU1_58.AutoSize = True
        Me.chkSIU1_58.Location = New System.Drawing.Point(430, 236)
        Me.chkSIU1_58.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU1_58.Name = "chkSIU1_58"
        Me.chkSIU1_58.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU1_58.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU1_58.TabIndex = 148
        Me.chkSIU1_58.Text = "IO 58"
        Me.chkSIU1_58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU1_58.UseVisualStyleBackColor = True
        '
        'chkSIU1_57
        '
        Me.chkSIU1_57.AutoSize = True
        Me.chkSIU1_57.Location = New System.Drawing.Point(256, 236)
        Me.chkSIU1_57.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU1_57.Name = "chkSIU1_57"
        Me.chkSIU1_57.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU1_57.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU1_57.TabIndex = 147
        Me.chkSIU1_57.Text = "IO 57"
        Me.chkSIU1_57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU1_57.UseVisualStyleBackColor = True
        '
        'chkSIU1_56
        '
        Me.chkSIU1_56.AutoSize = True
        Me.chkSIU1_56.Location = New System.Drawing.Point(80, 236)
        Me.chkSIU1_56.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU1_56.Name = "chkSIU1_56"
        Me.chkSIU1_56.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU1_56.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU1_56.TabIndex = 146
        Me.chkSIU1_56.Text = "IO 56"
        Me.chkSIU1_56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU1_56.UseVisualStyleBackColor = True
        '
        'txtSIU1_54
        '
        Me.txtSIU1_54.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU1_54.Location = New System.Drawing.Point(705, 205)
        Me.txtSIU1_54.MaxLength = 10
        Me.txtSIU1_54.Multiline = True
        Me.txtSIU1_54.Name = "txtSIU1_54"
        Me.txtSIU1_54.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU1_54.TabIndex = 145
        Me.txtSIU1_54.Text = "Active LED"
        '
        'chkSIU1_54
        '
        Me.chkSIU1_54.AutoSize = True
        Me.chkSIU1_54.Location = New System.Drawing.Point(780, 207)
        Me.chkSIU1_54.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU1_54.Name = "chkSIU1_54"
        Me.chkSIU1_54.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU1_54.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU1_54.TabIndex = 144
        Me.chkSIU1_54.Text = "IO 54"
        Me.chkSIU1_54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU1_54.UseVisualStyleBackColor = True
        '
        'txtSIU1_26
        '
        Me.txtSIU1_26.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU1_26.Location = New System.Drawing.Point(355, 91)
        Me.txtSIU1_26.MaxLength = 10
        Me.txtSIU1_26.Multiline = True
        Me.txtSIU1_26.Name = "txtSIU1_26"
        Me.txtSIU1_26.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU1_26.TabIndex = 143
        Me.txtSIU1_26.Text = "<Name>"
        '
        'chkSIU1_4
        '
        Me.chkSIU1_4.AutoSize = True
        Me.chkSIU1_4.Location = New System.Drawing.Point(80, 93)
        Me.chkSIU1_4.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU1_4.Name = "chkSIU1_4"
        Me.chkSIU1_4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU1_4.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU1_4.TabIndex = 33
        Me.chkSIU1_4.Text = "IO 4"
        Me.chkSIU1_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU1_4.UseVisualStyleBackColor = True
        '
        'chkSIU1_1
        '
        Me.chkSIU1_1.AutoSize = True
        Me.chkSIU1_1.Location = New System.Drawing.Point(80, 36)
        Me.chkSIU1_1.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU1_1.Name = "chkSIU1_1"
        Me.chkSIU1_1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU1_1.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU1_1.TabIndex = 27
        Me.chkSIU1_1.Text = "IO 1"
        Me.chkSIU1_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU1_1.UseVisualStyleBackColor = True
        '
        'chkSIU1_3
        '
        Me.chkSIU1_3.AutoSize = True
        Me.chkSIU1_3.Location = New System.Drawing.Point(80, 74)
        Me.chkSIU1_3.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU1_3.Name = "chkSIU1_3"
        Me.chkSIU1_3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU1_3.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU1_3.TabIndex = 32
        Me.chkSIU1_3.Text = "IO 3"
        Me.chkSIU1_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU1_3.UseVisualStyleBackColor = True
        '
        'chkSIU1_2
        '
        Me.chkSIU1_2.AutoSize = True
        Me.chkSIU1_2.Location = New System.Drawing.Point(80, 55)
        Me.chkSIU1_2.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU1_2.Name = "chkSIU1_2"
        Me.chkSIU1_2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU1_2.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU1_2.TabIndex = 31
        Me.chkSIU1_2.Text = "IO 2"
        Me.chkSIU1_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU1_2.UseVisualStyleBackColor = True
        '
        'txtSIU1_4
        '
        Me.txtSIU1_4.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU1_4.Location = New System.Drawing.Point(5, 91)
        Me.txtSIU1_4.MaxLength = 10
        Me.txtSIU1_4.Multiline = True
        Me.txtSIU1_4.Name = "txtSIU1_4"
        Me.txtSIU1_4.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU1_4.TabIndex = 30
        Me.txtSIU1_4.Text = "<Name>"
        '
        'txtSIU1_1
        '
        Me.txtSIU1_1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU1_1.Location = New System.Drawing.Point(5, 34)
        Me.txtSIU1_1.MaxLength = 10
        Me.txtSIU1_1.Multiline = True
        Me.txtSIU1_1.Name = "txtSIU1_1"
        Me.txtSIU1_1.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU1_1.TabIndex = 25
        Me.txtSIU1_1.Text = "<Name>"
        '
        'txtSIU1_2
        '
        Me.txtSIU1_2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU1_2.Location = New System.Drawing.Point(5, 53)
        Me.txtSIU1_2.MaxLength = 10
        Me.txtSIU1_2.Multiline = True
        Me.txtSIU1_2.Name = "txtSIU1_2"
        Me.txtSIU1_2.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU1_2.TabIndex = 28
        Me.txtSIU1_2.Text = "<Name>"
        '
        'txtSIU1_3
        '
        Me.txtSIU1_3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU1_3.Location = New System.Drawing.Point(5, 72)
        Me.txtSIU1_3.MaxLength = 10
        Me.txtSIU1_3.Multiline = True
        Me.txtSIU1_3.Name = "txtSIU1_3"
        Me.txtSIU1_3.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU1_3.TabIndex = 29
        Me.txtSIU1_3.Text = "<Name>"
        '
        'txtSIU1_0
        '
        Me.txtSIU1_0.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU1_0.Location = New System.Drawing.Point(5, 15)
        Me.txtSIU1_0.MaxLength = 10
        Me.txtSIU1_0.Multiline = True
        Me.txtSIU1_0.Name = "txtSIU1_0"
        Me.txtSIU1_0.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU1_0.TabIndex = 34
        Me.txtSIU1_0.Text = "<Name>"
        '
        'txtSIU1_59
        '
        Me.txtSIU1_59.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU1_59.Location = New System.Drawing.Point(530, 235)
        Me.txtSIU1_59.MaxLength = 10
        Me.txtSIU1_59.Multiline = True
        Me.txtSIU1_59.Name = "txtSIU1_59"
        Me.txtSIU1_59.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU1_59.TabIndex = 138
        Me.txtSIU1_59.Text = "Opto 4"
        '
        'txtSIU1_58
        '
        Me.txtSIU1_58.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU1_58.Location = New System.Drawing.Point(355, 235)
        Me.txtSIU1_58.MaxLength = 10
        Me.txtSIU1_58.Multiline = True
        Me.txtSIU1_58.Name = "txtSIU1_58"
        Me.txtSIU1_58.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU1_58.TabIndex = 137
        Me.txtSIU1_58.Text = "Opto 3"
        '
        'txtSIU1_57
        '
        Me.txtSIU1_57.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU1_57.Location = New System.Drawing.Point(180, 235)
        Me.txtSIU1_57.MaxLength = 10
        Me.txtSIU1_57.Multiline = True
        Me.txtSIU1_57.Name = "txtSIU1_57"
        Me.txtSIU1_57.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU1_57.TabIndex = 136
        Me.txtSIU1_57.Text = "Opto 2"
        '
        'txtSIU1_56
        '
        Me.txtSIU1_56.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU1_56.Location = New System.Drawing.Point(5, 235)
        Me.txtSIU1_56.MaxLength = 10
        Me.txtSIU1_56.Multiline = True
        Me.txtSIU1_56.Name = "txtSIU1_56"
        Me.txtSIU1_56.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU1_56.TabIndex = 135
        Me.txtSIU1_56.Text = "Opto 1"
        '
        'txtSIU1_28
        '
        Me.txtSIU1_28.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU1_28.Location = New System.Drawing.Point(355, 129)
        Me.txtSIU1_28.MaxLength = 10
        Me.txtSIU1_28.Multiline = True
        Me.txtSIU1_28.Name = "txtSIU1_28"
        Me.txtSIU1_28.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU1_28.TabIndex = 134
        Me.txtSIU1_28.Text = "<Name>"
        '
        'txtSIU1_30
        '
        Me.txtSIU1_30.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU1_30.Location = New System.Drawing.Point(355, 167)
        Me.txtSIU1_30.MaxLength = 10
        Me.txtSIU1_30.Multiline = True
        Me.txtSIU1_30.Name = "txtSIU1_30"
        Me.txtSIU1_30.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU1_30.TabIndex = 133
        Me.txtSIU1_30.Text = "<Name>"
        '
        'chkSIU1_53
        '
        Me.chkSIU1_53.AutoSize = True
        Me.chkSIU1_53.Location = New System.Drawing.Point(780, 188)
        Me.chkSIU1_53.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU1_53.Name = "chkSIU1_53"
        Me.chkSIU1_53.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU1_53.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU1_53.TabIndex = 132
        Me.chkSIU1_53.Text = "IO 53"
        Me.chkSIU1_53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU1_53.UseVisualStyleBackColor = True
        '
        'txtSIU1_53
        '
        Me.txtSIU1_53.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU1_53.Location = New System.Drawing.Point(705, 186)
        Me.txtSIU1_53.MaxLength = 10
        Me.txtSIU1_53.Multiline = True
        Me.txtSIU1_53.Name = "txtSIU1_53"
        Me.txtSIU1_53.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU1_53.TabIndex = 131
        Me.txtSIU1_53.Text = "<Name>"
        '
        'chkSIU1_52
        '
        Me.chkSIU1_52.AutoSize = True
        Me.chkSIU1_52.Location = New System.Drawing.Point(780, 169)
        Me.chkSIU1_52.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU1_52.Name = "chkSIU1_52"
        Me.chkSIU1_52.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU1_52.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU1_52.TabIndex = 130
        Me.chkSIU1_52.Text = "IO 52"
        Me.chkSIU1_52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU1_52.UseVisualStyleBackColor = True
        '
        'txtSIU1_52
        '
        Me.txtSIU1_52.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU1_52.Location = New System.Drawing.Point(705, 167)
        Me.txtSIU1_52.MaxLength = 10
        Me.txtSIU1_52.Multiline = True
        Me.txtSIU1_52.Name = "txtSIU1_52"
        Me.txtSIU1_52.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU1_52.TabIndex = 129
        Me.txtSIU1_52.Text = "<Name>"
        '
        'chkSIU1_51
        '
        Me.chkSIU1_51.AutoSize = True
        Me.chkSIU1_51.Location = New System.Drawing.Point(780, 150)
        Me.chkSIU1_51.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU1_51.Name = "chkSIU1_51"
        Me.chkSIU1_51.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU1_51.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU1_51.TabIndex = 128
        Me.chkSIU1_51.Text = "IO 51"
        Me.chkSIU1_51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU1_51.UseVisualStyleBackColor = True
        '
        'chkSIU1_50
        '
        Me.chkSIU1_50.AutoSize = True
        Me.chkSIU1_50.Location = New System.Drawing.Point(780, 131)
        Me.chkSIU1_50.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU1_50.Name = "chkSIU1_50"
        Me.chkSIU1_50.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU1_50.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU1_50.TabIndex = 127
        Me.chkSIU1_50.Text = "IO 50"
        Me.chkSIU1_50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU1_50.UseVisualStyleBackColor = True
        '
        'txtSIU1_51
        '
        Me.txtSIU1_51.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU1_51.Location = New System.Drawing.Point(705, 148)
        Me.txtSIU1_51.MaxLength = 10
        Me.txtSIU1_51.Multiline = True
        Me.txtSIU1_51.Name = "txtSIU1_51"
        Me.txtSIU1_51.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU1_51.TabIndex = 126
        Me.txtSIU1_51.Text = "<Name>"
        '
        'txtSIU1_50
        '
        Me.txtSIU1_50.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU1_50.Location = New System.Drawing.Point(705, 129)
        Me.txtSIU1_50.MaxLength = 10
        Me.txtSIU1_50.Multiline = True
        Me.txtSIU1_50.Name = "txtSIU1_50"
        Me.txtSIU1_50.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU1_50.TabIndex = 125
        Me.txtSIU1_50.Text = "<Name>"
        '
        'chkSIU1_49
        '
        Me.chkSIU1_49.AutoSize = True
        Me.chkSIU1_49.Location = New System.Drawing.Point(780, 112)
        Me.chkSIU1_49.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU1_49.Name = "chkSIU1_49"
        Me.chkSIU1_49.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU1_49.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU1_49.TabIndex = 124
        Me.chkSIU1_49.Text = "IO 49"
        Me.chkSIU1_49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU1_49.UseVisualStyleBackColor = True
        '
        'chkSIU1_48
        '
        Me.chkSIU1_48.AutoSize = True
        Me.chkSIU1_48.Location = New System.Drawing.Point(780, 93)
        Me.chkSIU1_48.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU1_48.Name = "chkSIU1_48"
        Me.chkSIU1_48.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU1_48.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU1_48.TabIndex = 123
        Me.chkSIU1_48.Text = "IO 48"
        Me.chkSIU1_48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU1_48.UseVisualStyleBackColor = True
        '
        'chkSIU1_47
        '
        Me.chkSIU1_47.AutoSize = True
        Me.chkSIU1_47.Location = New System.Drawing.Point(780, 74)
        Me.chkSIU1_47.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU1_47.Name = "chkSIU1_47"
        Me.chkSIU1_47.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU1_47.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU1_47.TabIndex = 122
        Me.chkSIU1_47.Text = "IO 47"
        Me.chkSIU1_47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU1_47.UseVisualStyleBackColor = True
        '
        'txtSIU1_49
        '
        Me.txtSIU1_49.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU1_49.Location = New System.Drawing.Point(705, 110)
        Me.txtSIU1_49.MaxLength = 10
        Me.txtSIU1_49.Multiline = True
        Me.txtSIU1_49.Name = "txtSIU1_49"
    End Sub

End Class
