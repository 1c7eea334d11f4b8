Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.picSignalOnR11.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnR11.TabIndex = 35
        Me.picSignalOnR11.TabStop = False
        '
        'txtCh11
        '
        Me.txtCh11.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtCh11.Location = New System.Drawing.Point(10, 15)
        Me.txtCh11.MaxLength = 10
        Me.txtCh11.Multiline = True
        Me.txtCh11.Name = "txtCh11"
        Me.txtCh11.Size = New System.Drawing.Size(70, 20)
        Me.txtCh11.TabIndex = 25
        Me.txtCh11.Text = "<Name>"
        Me.txtCh11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSIUoptoOut1_2
        '
        Me.txtSIUoptoOut1_2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIUoptoOut1_2.Location = New System.Drawing.Point(156, 240)
        Me.txtSIUoptoOut1_2.MaxLength = 10
        Me.txtSIUoptoOut1_2.Multiline = True
        Me.txtSIUoptoOut1_2.Name = "txtSIUoptoOut1_2"
        Me.txtSIUoptoOut1_2.Size = New System.Drawing.Size(70, 17)
        Me.txtSIUoptoOut1_2.TabIndex = 144
        Me.txtSIUoptoOut1_2.Text = "Opto 2"
        '
        'txtSIUoptoOut1_1
        '
        Me.txtSIUoptoOut1_1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIUoptoOut1_1.Location = New System.Drawing.Point(6, 240)
        Me.txtSIUoptoOut1_1.MaxLength = 10
        Me.txtSIUoptoOut1_1.Multiline = True
        Me.txtSIUoptoOut1_1.Name = "txtSIUoptoOut1_1"
        Me.txtSIUoptoOut1_1.Size = New System.Drawing.Size(70, 17)
        Me.txtSIUoptoOut1_1.TabIndex = 143
        Me.txtSIUoptoOut1_1.Text = "Opto 1"
        '
        'grpChannel16
        '
        Me.grpChannel16.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpChannel16.ContextMenuStrip = Me.ContextMenuStripSignals
        Me.grpChannel16.Controls.Add(Me.lblG16)
        Me.grpChannel16.Controls.Add(Me.lblY16)
        Me.grpChannel16.Controls.Add(Me.lblR16)
        Me.grpChannel16.Controls.Add(Me.picSignalOffR16)
        Me.grpChannel16.Controls.Add(Me.picSignalOffY16)
        Me.grpChannel16.Controls.Add(Me.chkGrn16)
        Me.grpChannel16.Controls.Add(Me.picSignalOffG16)
        Me.grpChannel16.Controls.Add(Me.chkYel16)
        Me.grpChannel16.Controls.Add(Me.picSignalOnG16)
        Me.grpChannel16.Controls.Add(Me.chkRed16)
        Me.grpChannel16.Controls.Add(Me.picSignalOnY16)
        Me.grpChannel16.Controls.Add(Me.picSignalOnR16)
        Me.grpChannel16.Controls.Add(Me.txtCh16)
        Me.grpChannel16.Location = New System.Drawing.Point(678, 122)
        Me.grpChannel16.Name = "grpChannel16"
        Me.grpChannel16.Size = New System.Drawing.Size(90, 110)
        Me.grpChannel16.TabIndex = 53
        Me.grpChannel16.TabStop = False
        Me.grpChannel16.Text = "Channel 16"
        '
        'lblG16
        '
        Me.lblG16.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblG16.AutoSize = True
        Me.lblG16.Location = New System.Drawing.Point(5, 89)
        Me.lblG16.Name = "lblG16"
        Me.lblG16.Size = New System.Drawing.Size(33, 13)
        Me.lblG16.TabIndex = 43
        Me.lblG16.Text = "IO 49"
        '
        'lblY16
        '
        Me.lblY16.AutoSize = True
        Me.lblY16.Location = New System.Drawing.Point(5, 66)
        Me.lblY16.Name = "lblY16"
        Me.lblY16.Size = New System.Drawing.Size(33, 13)
        Me.lblY16.TabIndex = 42
        Me.lblY16.Text = "IO 48"
        '
        'lblR16
        '
        Me.lblR16.AutoSize = True
        Me.lblR16.Location = New System.Drawing.Point(5, 43)
        Me.lblR16.Name = "lblR16"
        Me.lblR16.Size = New System.Drawing.Size(33, 13)
        Me.lblR16.TabIndex = 41
        Me.lblR16.Text = "IO 47"
        '
        'picSignalOffR16
        '
        Me.picSignalOffR16.Image = My.Resources.Resources.BallOffsm
        Me.picSignalOffR16.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOffR16.Name = "picSignalOffR16"
        Me.picSignalOffR16.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffR16.TabIndex = 34
        Me.picSignalOffR16.TabStop = False
        '
        'picSignalOffY16
        '
        Me.picSignalOffY16.Image = CType(resources.GetObject("picSignalOffY16.Image"), System.Drawing.Image)
        Me.picSignalOffY16.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOffY16.Name = "picSignalOffY16"
        Me.picSignalOffY16.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffY16.TabIndex = 38
        Me.picSignalOffY16.TabStop = False
        '
        'chkGrn16
        '
        Me.chkGrn16.AutoSize = True
        Me.chkGrn16.Location = New System.Drawing.Point(42, 89)
        Me.chkGrn16.Name = "chkGrn16"
        Me.chkGrn16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkGrn16.Size = New System.Drawing.Size(15, 14)
        Me.chkGrn16.TabIndex = 34
        Me.chkGrn16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkGrn16.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.chkGrn16.UseVisualStyleBackColor = True
        '
        'picSignalOffG16
        '
        Me.picSignalOffG16.Image = CType(resources.GetObject("picSignalOffG16.Image"), System.Drawing.Image)
        Me.picSignalOffG16.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOffG16.Name = "picSignalOffG16"
        Me.picSignalOffG16.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffG16.TabIndex = 39
        Me.picSignalOffG16.TabStop = False
        '
        'chkYel16
        '
        Me.chkYel16.AutoSize = True
        Me.chkYel16.Location = New System.Drawing.Point(42, 66)
        Me.chkYel16.Name = "chkYel16"
        Me.chkYel16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkYel16.Size = New System.Drawing.Size(15, 14)
        Me.chkYel16.TabIndex = 33
        Me.chkYel16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkYel16.UseVisualStyleBackColor = True
        '
        'picSignalOnG16
        '
        Me.picSignalOnG16.ErrorImage = Nothing
        Me.picSignalOnG16.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG16.InitialImage = Nothing
        Me.picSignalOnG16.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOnG16.Name = "picSignalOnG16"
        Me.picSignalOnG16.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnG16.TabIndex = 29
        Me.picSignalOnG16.TabStop = False
        '
        'chkRed16
        '
        Me.chkRed16.AutoSize = True
        Me.chkRed16.Location = New System.Drawing.Point(42, 43)
        Me.chkRed16.Name = "chkRed16"
        Me.chkRed16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkRed16.Size = New System.Drawing.Size(15, 14)
        Me.chkRed16.TabIndex = 32
        Me.chkRed16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkRed16.UseVisualStyleBackColor = True
        '
        'picSignalOnY16
        '
        Me.picSignalOnY16.Image = My.Resources.Resources.YellowBallsm
        Me.picSignalOnY16.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOnY16.Name = "picSignalOnY16"
        Me.picSignalOnY16.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnY16.TabIndex = 36
        Me.picSignalOnY16.TabStop = False
        '
        'picSignalOnR16
        '
        Me.picSignalOnR16.Image = My.Resources.Resources.RedBallsm
        Me.picSignalOnR16.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOnR16.Name = "picSignalOnR16"
        Me.picSignalOnR16.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnR16.TabIndex = 35
        Me.picSignalOnR16.TabStop = False
        '
        'txtCh16
        '
        Me.txtCh16.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtCh16.Location = New System.Drawing.Point(5, 15)
        Me.txtCh16.MaxLength = 10
        Me.txtCh16.Multiline = True
        Me.txtCh16.Name = "txtCh16"
        Me.txtCh16.Size = New System.Drawing.Size(70, 20)
        Me.txtCh16.TabIndex = 25
        Me.txtCh16.Text = "<Name>"
        Me.txtCh16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpChannel15
        '
        Me.grpChannel15.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpChannel15.ContextMenuStrip = Me.ContextMenuStripSignals
        Me.grpChannel15.Controls.Add(Me.lblG15)
        Me.grpChannel15.Controls.Add(Me.lblY15)
        Me.grpChannel15.Controls.Add(Me.lblR15)
        Me.grpChannel15.Controls.Add(Me.picSignalOffR15)
        Me.grpChannel15.Controls.Add(Me.picSignalOffY15)
        Me.grpChannel15.Controls.Add(Me.chkGrn15)
        Me.grpChannel15.Controls.Add(Me.picSignalOffG15)
        Me.grpChannel15.Controls.Add(Me.chkYel15)
        Me.grpChannel15.Controls.Add(Me.picSignalOnG15)
        Me.grpChannel15.Controls.Add(Me.chkRed15)
        Me.grpChannel15.Controls.Add(Me.picSignalOnY15)
        Me.grpChannel15.Controls.Add(Me.picSignalOnR15)
        Me.grpChannel15.Controls.Add(Me.txtCh15)
        Me.grpChannel15.Location = New System.Drawing.Point(678, 10)
        Me.grpChannel15.Name = "grpChannel15"
        Me.grpChannel15.Size = New System.Drawing.Size(90, 110)
        Me.grpChannel15.TabIndex = 52
        Me.grpChannel15.TabStop = False
        Me.grpChannel15.Text = "Channel 15"
        '
        'lblG15
        '
        Me.lblG15.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblG15.AutoSize = True
        Me.lblG15.Location = New System.Drawing.Point(5, 89)
        Me.lblG15.Name = "lblG15"
        Me.lblG15.Size = New System.Drawing.Size(33, 13)
        Me.lblG15.TabIndex = 43
        Me.lblG15.Text = "IO 44"
        '
        'lblY15
        '
        Me.lblY15.AutoSize = True
        Me.lblY15.Location = New System.Drawing.Point(5, 66)
        Me.lblY15.Name = "lblY15"
        Me.lblY15.Size = New System.Drawing.Size(33, 13)
        Me.lblY15.TabIndex = 42
        Me.lblY15.Text = "IO 43"
        '
        'lblR15
        '
        Me.lblR15.AutoSize = True
        Me.lblR15.Location = New System.Drawing.Point(5, 43)
        Me.lblR15.Name = "lblR15"
        Me.lblR15.Size = New System.Drawing.Size(33, 13)
        Me.lblR15.TabIndex = 41
        Me.lblR15.Text = "IO 42"
        '
        'picSignalOffR15
        '
        Me.picSignalOffR15.Image = CType(resources.GetObject("picSignalOffR15.Image"), System.Drawing.Image)
        Me.picSignalOffR15.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOffR15.Name = "picSignalOffR15"
        Me.picSignalOffR15.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffR15.TabIndex = 34
        Me.picSignalOffR15.TabStop = False
        '
        'picSignalOffY15
        '
        Me.picSignalOffY15.Image = CType(resources.GetObject("picSignalOffY15.Image"), System.Drawing.Image)
        Me.picSignalOffY15.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOffY15.Name = "picSignalOffY15"
        Me.picSignalOffY15.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffY15.TabIndex = 38
        Me.picSignalOffY15.TabStop = False
        '
        'chkGrn15
        '
        Me.chkGrn15.AutoSize = True
        Me.chkGrn15.Location = New System.Drawing.Point(42, 89)
        Me.chkGrn15.Name = "chkGrn15"
        Me.chkGrn15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkGrn15.Size = New System.Drawing.Size(15, 14)
        Me.chkGrn15.TabIndex = 34
        Me.chkGrn15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkGrn15.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.chkGrn15.UseVisualStyleBackColor = True
        '
        'picSignalOffG15
        '
        Me.picSignalOffG15.Image = CType(resources.GetObject("picSignalOffG15.Image"), System.Drawing.Image)
        Me.picSignalOffG15.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOffG15.Name = "picSignalOffG15"
        Me.picSignalOffG15.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffG15.TabIndex = 39
        Me.picSignalOffG15.TabStop = False
        '
        'chkYel15
        '
        Me.chkYel15.AutoSize = True
        Me.chkYel15.Location = New System.Drawing.Point(42, 66)
        Me.chkYel15.Name = "chkYel15"
        Me.chkYel15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkYel15.Size = New System.Drawing.Size(15, 14)
        Me.chkYel15.TabIndex = 33
        Me.chkYel15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkYel15.UseVisualStyleBackColor = True
        '
        'picSignalOnG15
        '
        Me.picSignalOnG15.ErrorImage = Nothing
        Me.picSignalOnG15.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG15.InitialImage = Nothing
        Me.picSignalOnG15.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOnG15.Name = "picSignalOnG15"
        Me.picSignalOnG15.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnG15.TabIndex = 29
        Me.picSignalOnG15.TabStop = False
        '
        'chkRed15
        '
        Me.chkRed15.AutoSize = True
        Me.chkRed15.Location = New System.Drawing.Point(42, 43)
        Me.chkRed15.Name = "chkRed15"
        Me.chkRed15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkRed15.Size = New System.Drawing.Size(15, 14)
        Me.chkRed15.TabIndex = 32
        Me.chkRed15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkRed15.UseVisualStyleBackColor = True
        '
        'picSignalOnY15
        '
        Me.picSignalOnY15.Image = My.Resources.Resources.YellowBallsm
        Me.picSignalOnY15.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOnY15.Name = "picSignalOnY15"
        Me.picSignalOnY15.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnY15.TabIndex = 36
        Me.picSignalOnY15.TabStop = False
        '
        'picSignalOnR15
        '
        Me.picSignalOnR15.Image = My.Resources.Resources.RedBallsm
        Me.picSignalOnR15.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOnR15.Name = "picSignalOnR15"
        Me.picSignalOnR15.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnR15.TabIndex = 35
        Me.picSignalOnR15.TabStop = False
        '
        'txtCh15
        '
        Me.txtCh15.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtCh15.Location = New System.Drawing.Point(5, 15)
        Me.txtCh15.MaxLength = 10
        Me.txtCh15.Multiline = True
        Me.txtCh15.Name = "txtCh15"
        Me.txtCh15.Size = New System.Drawing.Size(70, 20)
        Me.txtCh15.TabIndex = 25
        Me.txtCh15.Text = "<Name>"
        Me.txtCh15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpChannel14
        '
        Me.grpChannel14.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpChannel14.ContextMenuStrip = Me.ContextMenuStripSignals
        Me.grpChannel14.Controls.Add(Me.lblG14)
        Me.grpChannel14.Controls.Add(Me.lblY14)
        Me.grpChannel14.Controls.Add(Me.lblR14)
        Me.grpChannel14.Controls.Add(Me.picSignalOffR14)
        Me.grpChannel14.Controls.Add(Me.picSignalOffY14)
        Me.grpChannel14.Controls.Add(Me.chkGrn14)
        Me.grpChannel14.Controls.Add(Me.picSignalOffG14)
        Me.grpChannel14.Controls.Add(Me.chkYel14)
        Me.grpChannel14.Controls.Add(Me.picSignalOnG14)
        Me.grpChannel14.Controls.Add(Me.chkRed14)
        Me.grpChannel14.Controls.Add(Me.picSignalOnY14)
        Me.grpChannel14.Controls.Add(Me.picSignalOnR14)
        Me.grpChannel14.Controls.Add(Me.txtCh14)
        Me.grpChannel14.Location = New System.Drawing.Point(582, 122)
        Me.grpChannel14.Name = "grpChannel14"
        Me.grpChannel14.Size = New System.Drawing.Size(90, 110)
        Me.grpChannel14.TabIndex = 51
        Me.grpChannel14.TabStop = False
        Me.grpChannel14.Text = "Channel 14"
        '
        'lblG14
        '
        Me.lblG14.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblG14.AutoSize = True
        Me.lblG14.Location = New System.Drawing.Point(5, 89)
        Me.lblG14.Name = "lblG14"
        Me.lblG14.Size = New System.Drawing.Size(33, 13)
        Me.lblG14.TabIndex = 43
        Me.lblG14.Text = "IO 41"
        '
        'lblY14
        '
        Me.lblY14.AutoSize = True
        Me.lblY14.Location = New System.Drawing.Point(5, 66)
        Me.lblY14.Name = "lblY14"
        Me.lblY14.Size = New System.Drawing.Size(33, 13)
        Me.lblY14.TabIndex = 42
        Me.lblY14.Text = "IO 40"
        '
        'lblR14
        '
        Me.lblR14.AutoSize = True
        Me.lblR14.Location = New System.Drawing.Point(5, 43)
        Me.lblR14.Name = "lblR14"
        Me.lblR14.Size = New System.Drawing.Size(33, 13)
        Me.lblR14.TabIndex = 41
        Me.lblR14.Text = "IO 39"
        '
        'picSignalOffR14
        '
        Me.picSignalOffR14.Image = CType(resources.GetObject("picSignalOffR14.Image"), System.Drawing.Image)
        Me.picSignalOffR14.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOffR14.Name = "picSignalOffR14"
        Me.picSignalOffR14.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffR14.TabIndex = 34
        Me.picSignalOffR14.TabStop = False
        '
        'picSignalOffY14
        '
        Me.picSignalOffY14.Image = CType(resources.GetObject("picSignalOffY14.Image"), System.Drawing.Image)
        Me.picSignalOffY14.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOffY14.Name = "picSignalOffY14"
        Me.picSignalOffY14.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffY14.TabIndex = 38
        Me.picSignalOffY14.TabStop = False
        '
        'chkGrn14
        '
        Me.chkGrn14.AutoSize = True
        Me.chkGrn14.Location = New System.Drawing.Point(42, 89)
        Me.chkGrn14.Name = "chkGrn14"
        Me.chkGrn14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkGrn14.Size = New System.Drawing.Size(15, 14)
        Me.chkGrn14.TabIndex = 34
        Me.chkGrn14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkGrn14.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.chkGrn14.UseVisualStyleBackColor = True
        '
        'picSignalOffG14
        '
        Me.picSignalOffG14.Image = CType(resources.GetObject("picSignalOffG14.Image"), System.Drawing.Image)
        Me.picSignalOffG14.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOffG14.Name = "picSignalOffG14"
        Me.picSignalOffG14.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffG14.TabIndex = 39
        Me.picSignalOffG14.TabStop = False
        '
        'chkYel14
        '
        Me.chkYel14.AutoSize = True
        Me.chkYel14.Location = New System.Drawing.Point(42, 66)
        Me.chkYel14.Name = "chkYel14"
        Me.chkYel14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkYel14.Size = New System.Drawing.Size(15, 14)
        Me.chkYel14.TabIndex = 33
        Me.chkYel14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkYel14.UseVisualStyleBackColor = True
        '
        'picSignalOnG14
        '
        Me.picSignalOnG14.ErrorImage = Nothing
        Me.picSignalOnG14.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG14.InitialImage = Nothing
        Me.picSignalOnG14.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOnG14.Name = "picSignalOnG14"
        Me.picSignalOnG14.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnG14.TabIndex = 29
        Me.picSignalOnG14.TabStop = False
        '
        'chkRed14
        '
        Me.chkRed14.AutoSize = True
        Me.chkRed14.Location = New System.Drawing.Point(42, 43)
        Me.chkRed14.Name = "chkRed14"
        Me.chkRed14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkRed14.Size = New System.Drawing.Size(15, 14)
        Me.chkRed14.TabIndex = 32
        Me.chkRed14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkRed14.UseVisualStyleBackColor = True
        '
        'picSignalOnY14
        '
        Me.picSignalOnY14.Image = My.Resources.Resources.YellowBallsm
        Me.picSignalOnY14.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOnY14.Name = "picSignalOnY14"
        Me.picSignalOnY14.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnY14.TabIndex = 36
        Me.picSignalOnY14.TabStop = False
        '
        'picSignalOnR14
        '
        Me.picSignalOnR14.Image = My.Resources.Resources.RedBallsm
        Me.picSignalOnR14.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOnR14.Name = "picSignalOnR14"
        Me.picSignalOnR14.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnR14.TabIndex = 35
        Me.picSignalOnR14.TabStop = False
        '
        'txtCh14
        '
        Me.txtCh14.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtCh14.Location = New System.Drawing.Point(5, 15)
        Me.txtCh14.MaxLength = 10
        Me.txtCh14.Multiline = True
        Me.txtCh14.Name = "txtCh14"
        Me.txtCh14.Size = New System.Drawing.Size(70, 20)
        Me.txtCh14.TabIndex = 25
        Me.txtCh14.Text = "<Name>"
        Me.txtCh14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpChannel10
        '
        Me.grpChannel10.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpChannel10.ContextMenuStrip = Me.ContextMenuStripSignals
        Me.grpChannel10.Controls.Add(Me.lblG10)
        Me.grpChannel10.Controls.Add(Me.lblY10)
        Me.grpChannel10.Controls.Add(Me.lblR10)
        Me.grpChannel10.Controls.Add(Me.picSignalOffR10)
        Me.grpChannel10.Controls.Add(Me.picSignalOffY10)
        Me.grpChannel10.Controls.Add(Me.chkGrn10)
        Me.grpChannel10.Controls.Add(Me.picSignalOffG10)
        Me.grpChannel10.Controls.Add(Me.chkYel10)
        Me.grpChannel10.Controls.Add(Me.picSignalOnG10)
        Me.grpChannel10.Controls.Add(Me.chkRed10)
        Me.grpChannel10.Controls.Add(Me.picSignalOnY10)
        Me.grpChannel10.Controls.Add(Me.picSignalOnR10)
        Me.grpChannel10.Controls.Add(Me.txtCh10)
        Me.grpChannel10.Location = New System.Drawing.Point(390, 122)
        Me.grpChannel10.Name = "grpChannel10"
        Me.grpChannel10.Size = New System.Drawing.Size(90, 110)
        Me.grpChannel10.TabIndex = 48
        Me.grpChannel10.TabStop = False
        Me.grpChannel10.Text = "Channel 10"
        '
        'lblG10
        '
        Me.lblG10.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblG10.AutoSize = True
        Me.lblG10.Location = New System.Drawing.Point(5, 89)
        Me.lblG10.Name = "lblG10"
        Me.lblG10.Size = New System.Drawing.Size(33, 13)
        Me.lblG10.TabIndex = 43
        Me.lblG10.Text = "IO 29"
        '
        'lblY10
        '
        Me.lblY10.AutoSize = True
        Me.lblY10.Location = New System.Drawing.Point(5, 66)
        Me.lblY10.Name = "lblY10"
        Me.lblY10.Size = New System.Drawing.Size(33, 13)
        Me.lblY10.TabIndex = 42
        Me.lblY10.Text = "IO 28"
        '
        'lblR10
        '
        Me.lblR10.AutoSize = True
        Me.lblR10.Location = New System.Drawing.Point(5, 43)
        Me.lblR10.Name = "lblR10"
        Me.lblR10.Size = New System.Drawing.Size(33, 13)
        Me.lblR10.TabIndex = 41
        Me.lblR10.Text = "IO 27"
        '
        'picSignalOffR10
        '
        Me.picSignalOffR10.ErrorImage = Nothing
        Me.picSignalOffR10.Image = CType(resources.GetObject("picSignalOffR10.Image"), System.Drawing.Image)
        Me.picSignalOffR10.InitialImage = Nothing
        Me.picSignalOffR10.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOffR10.Name = "picSignalOffR10"
        Me.picSignalOffR10.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffR10.TabIndex = 34
        Me.picSignalOffR10.TabStop = False
        '
        'picSignalOffY10
        '
        Me.picSignalOffY10.Image = CType(resources.GetObject("picSignalOffY10.Image"), System.Drawing.Image)
        Me.picSignalOffY10.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOffY10.Name = "picSignalOffY10"
        Me.picSignalOffY10.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffY10.TabIndex = 38
        Me.picSignalOffY10.TabStop = False
        '
        'chkGrn10
        '
        Me.chkGrn10.AutoSize = True
        Me.chkGrn10.Location = New System.Drawing.Point(42, 89)
        Me.chkGrn10.Name = "chkGrn10"
        Me.chkGrn10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkGrn10.Size = New System.Drawing.Size(15, 14)
        Me.chkGrn10.TabIndex = 34
        Me.chkGrn10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkGrn10.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.chkGrn10.UseVisualStyleBackColor = True
        '
        'picSignalOffG10
        '
        Me.picSignalOffG10.Image = CType(resources.GetObject("picSignalOffG10.Image"), System.Drawing.Image)
        Me.picSignalOffG10.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOffG10.Name = "picSignalOffG10"
        Me.picSignalOffG10.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffG10.TabIndex = 39
        Me.picSignalOffG10.TabStop = False
        '
        'chkYel10
        '
        Me.chkYel10.AutoSize = True
        Me.chkYel10.Location = New System.Drawing.Point(42, 66)
        Me.chkYel10.Name = "chkYel10"
        Me.chkYel10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkYel10.Size = New System.Drawing.Size(15, 14)
        Me.chkYel10.TabIndex = 33
        Me.chkYel10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkYel10.UseVisualStyleBackColor = True
        '
        'picSignalOnG10
        '
        Me.picSignalOnG10.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG10.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOnG10.Name = "picSignalOnG10"
        Me.picSignalOnG10.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnG10.TabIndex = 29
        Me.picSignalOnG10.TabStop = False
        '
        'chkRed10
        '
        Me.chkRed10.AutoSize = True
        Me.chkRed10.Location = New System.Drawing.Point(42, 43)
        Me.chkRed10.Name = "chkRed10"
        Me.chkRed10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkRed10.Size = New System.Drawing.Size(15, 14)
        Me.chkRed10.TabIndex = 32
        Me.chkRed10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkRed10.UseVisualStyleBackColor = True
        '
        'picSignalOnY10
        '
        Me.picSignalOnY10.Image = My.Resources.Resources.YellowBallsm
        Me.picSignalOnY10.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOnY10.Name = "picSignalOnY10"
        Me.picSignalOnY10.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnY10.TabIndex = 36
        Me.picSignalOnY10.TabStop = False
        '
        'picSignalOnR10
        '
        Me.picSignalOnR10.Image = My.Resources.Resources.RedBallsm
        Me.picSignalOnR10.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOnR10.Name = "picSignalOnR10"
        Me.picSignalOnR10.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnR10.TabIndex = 35
        Me.picSignalOnR10.TabStop = False
        '
        'txtCh10
        '
        Me.txtCh10.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtCh10.Location = New System.Drawing.Point(10, 15)
        Me.txtCh10.MaxLength = 10
        Me.txtCh10.Multiline = True
        Me.txtCh10.Name = "txtCh10"
        Me.txtCh10.Size = New System.Drawing.Size(70, 20)
        Me.txtCh10.TabIndex = 25
        Me.txtCh10.Text = "<Name>"
        Me.txtCh10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpChannel3
        '
        Me.grpChannel3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpChannel3.ContextMenuStrip = Me.ContextMenuStripSignals
        Me.grpChannel3.Controls.Add(Me.lblG3)
        Me.grpChannel3.Controls.Add(Me.lblY3)
        Me.grpChannel3.Controls.Add(Me.lblR3)
        Me.grpChannel3.Controls.Add(Me.picSignalOffR3)
        Me.grpChannel3.Controls.Add(Me.picSignalOffY3)
        Me.grpChannel3.Controls.Add(Me.chkGrn3)
        Me.grpChannel3.Controls.Add(Me.picSignalOffG3)
        Me.grpChannel3.Controls.Add(Me.chkYel3)
        Me.grpChannel3.Controls.Add(Me.picSignalOnG3)
        Me.grpChannel3.Controls.Add(Me.chkRed3)
        Me.grpChannel3.Controls.Add(Me.picSignalOnY3)
        Me.grpChannel3.Controls.Add(Me.picSignalOnR3)
        Me.grpChannel3.Controls.Add(Me.txtCh3)
        Me.grpChannel3.Location = New System.Drawing.Point(102, 10)
        Me.grpChannel3.Name = "grpChannel3"
        Me.grpChannel3.Size = New System.Drawing.Size(90, 110)
        Me.grpChannel3.TabIndex = 46
        Me.grpChannel3.TabStop = False
        Me.grpChannel3.Text = "Channel 3"
        '
        'lblG3
        '
        Me.lblG3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblG3.AutoSize = True
        Me.lblG3.Location = New System.Drawing.Point(5, 89)
        Me.lblG3.Name = "lblG3"
        Me.lblG3.Size = New System.Drawing.Size(27, 13)
        Me.lblG3.TabIndex = 43
        Me.lblG3.Text = "IO 8"
        '
        'lblY3
        '
        Me.lblY3.AutoSize = True
        Me.lblY3.Location = New System.Drawing.Point(5, 66)
        Me.lblY3.Name = "lblY3"
        Me.lblY3.Size = New System.Drawing.Size(27, 13)
        Me.lblY3.TabIndex = 42
        Me.lblY3.Text = "IO 7"
        '
        'lblR3
        '
        Me.lblR3.AutoSize = True
        Me.lblR3.Location = New System.Drawing.Point(5, 43)
        Me.lblR3.Name = "lblR3"
        Me.lblR3.Size = New System.Drawing.Size(27, 13)
        Me.lblR3.TabIndex = 41
        Me.lblR3.Text = "IO 6"
        '
        'picSignalOffR3
        '
        Me.picSignalOffR3.ErrorImage = Nothing
        Me.picSignalOffR3.Image = CType(resources.GetObject("picSignalOffR3.Image"), System.Drawing.Image)
        Me.picSignalOffR3.InitialImage = Nothing
        Me.picSignalOffR3.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOffR3.Name = "picSignalOffR3"
        Me.picSignalOffR3.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffR3.TabIndex = 34
        Me.picSignalOffR3.TabStop = False
        '
        'picSignalOffY3
        '
        Me.picSignalOffY3.Image = CType(resources.GetObject("picSignalOffY3.Image"), System.Drawing.Image)
        Me.picSignalOffY3.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOffY3.Name = "picSignalOffY3"
        Me.picSignalOffY3.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffY3.TabIndex = 38
        Me.picSignalOffY3.TabStop = False
        '
        'chkGrn3
        '
        Me.chkGrn3.AutoSize = True
        Me.chkGrn3.Location = New System.Drawing.Point(42, 89)
        Me.chkGrn3.Name = "chkGrn3"
        Me.chkGrn3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkGrn3.Size = New System.Drawing.Size(15, 14)
        Me.chkGrn3.TabIndex = 34
        Me.chkGrn3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkGrn3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.chkGrn3.UseVisualStyleBackColor = True
        '
        'picSignalOffG3
        '
        Me.picSignalOffG3.Image = CType(resources.GetObject("picSignalOffG3.Image"), System.Drawing.Image)
        Me.picSignalOffG3.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOffG3.Name = "picSignalOffG3"
        Me.picSignalOffG3.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffG3.TabIndex = 39
        Me.picSignalOffG3.TabStop = False
        '
        'chkYel3
        '
        Me.chkYel3.AutoSize = True
        Me.chkYel3.Location = New System.Drawing.Point(42, 66)
        Me.chkYel3.Name = "chkYel3"
        Me.chkYel3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkYel3.Size = New System.Drawing.Size(15, 14)
        Me.chkYel3.TabIndex = 33
        Me.chkYel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkYel3.UseVisualStyleBackColor = True
        '
        'picSignalOnG3
        '
        Me.picSignalOnG3.ErrorImage = Nothing
        Me.picSignalOnG3.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG3.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOnG3.Name = "picSignalOnG3"
        Me.picSignalOnG3.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnG3.TabIndex = 29
        Me.picSignalOnG3.TabStop = False
        '
        'chkRed3
        '
        Me.chkRed3.AutoSize = True
        Me.chkRed3.Location = New System.Drawing.Point(42, 43)
        Me.chkRed3.Name = "chkRed3"
        Me.chkRed3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkRed3.Size = New System.Drawing.Size(15, 14)
        Me.chkRed3.TabIndex = 32
        Me.chkRed3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkRed3.UseVisualStyleBackColor = True
        '
        'picSignalOnY3
        '
        Me.picSignalOnY3.Image = My.Resources.Resources.YellowBallsm
        Me.picSignalOnY3.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOnY3.Name = "picSignalOnY3"
        Me.picSignalOnY3.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnY3.TabIndex = 36
        Me.picSignalOnY3.TabStop = False
        '
        'picSignalOnR3
        '
        Me.picSignalOnR3.Image = My.Resources.Resources.RedBallsm
        Me.picSignalOnR3.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOnR3.Name = "picSignalOnR3"
        Me.picSignalOnR3.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnR3.TabIndex = 35
        Me.picSignalOnR3.TabStop = False
        '
        'txtCh3
        '
        Me.txtCh3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtCh3.Location = New System.Drawing.Point(10, 15)
        Me.txtCh3.MaxLength = 10
        Me.txtCh3.Multiline = True
        Me.txtCh3.Name = "txtCh3"
        Me.txtCh3.Size = New System.Drawing.Size(70, 20)
        Me.txtCh3.TabIndex = 25
        Me.txtCh3.Text = "<Name>"
        Me.txtCh3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpChannel8
        '
        Me.grpChannel8.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpChannel8.ContextMenuStrip = Me.ContextMenuStripSignals
        Me.grpChannel8.Controls.Add(Me.lblG8)
        Me.grpChannel8.Controls.Add(Me.lblY8)
        Me.grpChannel8.Controls.Add(Me.lblR8)
        Me.grpChannel8.Controls.Add(Me.picSignalOffR8)
        Me.grpChannel8.Controls.Add(Me.picSignalOffY8)
        Me.grpChannel8.Controls.Add(Me.chkGrn8)
        Me.grpChannel8.Controls.Add(Me.picSignalOffG8)
        Me.grpChannel8.Controls.Add(Me.chkYel8)
        Me.grpChannel8.Controls.Add(Me.picSignalOnG8)
        Me.grpChannel8.Controls.Add(Me.chkRed8)
        Me.grpChannel8.Controls.Add(Me.picSignalOnY8)
        Me.grpChannel8.Controls.Add(Me.picSignalOnR8)
        Me.grpChannel8.Controls.Add(Me.txtCh8)
        Me.grpChannel8.Location = New System.Drawing.Point(294, 122)
        Me.grpChannel8.Name = "grpChannel8"
        Me.grpChannel8.Size = New System.Drawing.Size(90, 110)
        Me.grpChannel8.TabIndex = 45
        Me.grpChannel8.TabStop = False
        Me.grpChannel8.Text = "Channel 8"
        '
        'lblG8
        '
        Me.lblG8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblG8.AutoSize = True
        Me.lblG8.Location = New System.Drawing.Point(5, 89)
        Me.lblG8.Name = "lblG8"
        Me.lblG8.Size = New System.Drawing.Size(33, 13)
        Me.lblG8.TabIndex = 43
        Me.lblG8.Text = "IO 23"
        '
        'lblY8
        '
        Me.lblY8.AutoSize = True
        Me.lblY8.Location = New System.Drawing.Point(5, 66)
        Me.lblY8.Name = "lblY8"
        Me.lblY8.Size = New System.Drawing.Size(33, 13)
        Me.lblY8.TabIndex = 42
        Me.lblY8.Text = "IO 22"
        '
        'lblR8
        '
        Me.lblR8.AutoSize = True
        Me.lblR8.Location = New System.Drawing.Point(5, 43)
        Me.lblR8.Name = "lblR8"
        Me.lblR8.Size = New System.Drawing.Size(33, 13)
        Me.lblR8.TabIndex = 41
        Me.lblR8.Text = "IO 21"
        '
        'picSignalOffR8
        '
        Me.picSignalOffR8.Image = CType(resources.GetObject("picSignalOffR8.Image"), System.Drawing.Image)
        Me.picSignalOffR8.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOffR8.Name = "picSignalOffR8"
        Me.picSignalOffR8.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffR8.TabIndex = 34
        Me.picSignalOffR8.TabStop = False
        '
        'picSignalOffY8
        '
        Me.picSignalOffY8.Image = CType(resources.GetObject("picSignalOffY8.Image"), System.Drawing.Image)
        Me.picSignalOffY8.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOffY8.Name = "picSignalOffY8"
        Me.picSignalOffY8.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffY8.TabIndex = 38
        Me.picSignalOffY8.TabStop = False
        '
        'chkGrn8
        '
        Me.chkGrn8.AutoSize = True
        Me.chkGrn8.Location = New System.Drawing.Point(42, 89)
        Me.chkGrn8.Name = "chkGrn8"
        Me.chkGrn8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkGrn8.Size = New System.Drawing.Size(15, 14)
        Me.chkGrn8.TabIndex = 34
        Me.chkGrn8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkGrn8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.chkGrn8.UseVisualStyleBackColor = True
        '
        'picSignalOffG8
        '
        Me.picSignalOffG8.Image = CType(resources.GetObject("picSignalOffG8.Image"), System.Drawing.Image)
        Me.picSignalOffG8.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOffG8.Name = "picSignalOffG8"
        Me.picSignalOffG8.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffG8.TabIndex = 39
        Me.picSignalOffG8.TabStop = False
        '
        'chkYel8
        '
        Me.chkYel8.AutoSize = True
        Me.chkYel8.Location = New System.Drawing.Point(42, 66)
        Me.chkYel8.Name = "chkYel8"
        Me.chkYel8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkYel8.Size = New System.Drawing.Size(15, 14)
        Me.chkYel8.TabIndex = 33
        Me.chkYel8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkYel8.UseVisualStyleBackColor = True
        '
        'picSignalOnG8
        '
        Me.picSignalOnG8.ErrorImage = Nothing
        Me.picSignalOnG8.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG8.InitialImage = Nothing
        Me.picSignalOnG8.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOnG8.Name = "picSignalOnG8"
        Me.picSignalOnG8.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnG8.TabIndex = 29
        Me.picSignalOnG8.TabStop = False
        '
        'chkRed8
        '
        Me.chkRed8.AutoSize = True
        Me.chkRed8.Location = New System.Drawing.Point(42, 43)
        Me.chkRed8.Name = "chkRed8"
        Me.chkRed8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkRed8.Size = New System.Drawing.Size(15, 14)
        Me.chkRed8.TabIndex = 32
        Me.chkRed8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkRed8.UseVisualStyleBackColor = True
        '
        'picSignalOnY8
        '
        Me.picSignalOnY8.Image = My.Resources.Resources.YellowBallsm
        Me.picSignalOnY8.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOnY8.Name = "picSignalOnY8"
        Me.picSignalOnY8.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnY8.TabIndex = 36
        Me.picSignalOnY8.TabStop = False
        '
        'picSignalOnR8
        '
        Me.picSignalOnR8.Image = My.Resources.Resources.RedBallsm
        Me.picSignalOnR8.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOnR8.Name = "picSignalOnR8"
        Me.picSignalOnR8.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnR8.TabIndex = 35
        Me.picSignalOnR8.TabStop = False
        '
        'txtCh8
        '
        Me.txtCh8.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtCh8.Location = New System.Drawing.Point(5, 15)
        Me.txtCh8.MaxLength = 10
        Me.txtCh8.Multiline = True
        Me.txtCh8.Name = "txtCh8"
        Me.txtCh8.Size = New System.Drawing.Size(70, 20)
        Me.txtCh8.TabIndex = 25
        Me.txtCh8.Text = "<Name>"
        Me.txtCh8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpChannel7
        '
        Me.grpChannel7.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpChannel7.ContextMenuStrip = Me.ContextMenuStripSignals
        Me.grpChannel7.Controls.Add(Me.lblG7)
        Me.grpChannel7.Controls.Add(Me.lblY7)
        Me.grpChannel7.Controls.Add(Me.lblR7)
        Me.grpChannel7.Controls.Add(Me.picSignalOffR7)
        Me.grpChannel7.Controls.Add(Me.picSignalOffY7)
        Me.grpChannel7.Controls.Add(Me.chkGrn7)
        Me.grpChannel7.Controls.Add(Me.picSignalOffG7)
        Me.grpChannel7.Controls.Add(Me.chkYel7)
        Me.grpChannel7.Controls.Add(Me.picSignalOnG7)
        Me.grpChannel7.Controls.Add(Me.chkRed7)
        Me.grpChannel7.Controls.Add(Me.picSignalOnY7)
        Me.grpChannel7.Controls.Add(Me.picSignalOnR7)
        Me.grpChannel7.Controls.Add(Me.txtCh7)
        Me.grpChannel7.Location = New System.Drawing.Point(294, 10)
        Me.grpChannel7.Name = "grpChannel7"
        Me.grpChannel7.Size = New System.Drawing.Size(90, 110)
        Me.grpChannel7.TabIndex = 44
        Me.grpChannel7.TabStop = False
        Me.grpChannel7.Text = "Channel 7"
        '
        'lblG7
        '
        Me.lblG7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblG7.AutoSize = True
        Me.lblG7.Location = New System.Drawing.Point(5, 89)
        Me.lblG7.Name = "lblG7"
        Me.lblG7.Size = New System.Drawing.Size(33, 13)
        Me.lblG7.TabIndex = 43
        Me.lblG7.Text = "IO 20"
        '
        'lblY7
        '
        Me.lblY7.AutoSize = True
        Me.lblY7.Location = New System.Drawing.Point(5, 66)
        Me.lblY7.Name = "lblY7"
        Me.lblY7.Size = New System.Drawing.Size(33, 13)
        Me.lblY7.TabIndex = 42
        Me.lblY7.Text = "IO 19"
        '
        'lblR7
        '
        Me.lblR7.AutoSize = True
        Me.lblR7.Location = New System.Drawing.Point(5, 43)
        Me.lblR7.Name = "lblR7"
        Me.lblR7.Size = New System.Drawing.Size(33, 13)
        Me.lblR7.TabIndex = 41
        Me.lblR7.Text = "IO 18"
        '
        'picSignalOffR7
        '
        Me.picSignalOffR7.Image = CType(resources.GetObject("picSignalOffR7.Image"), System.Drawing.Image)
        Me.picSignalOffR7.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOffR7.Name = "picSignalOffR7"
        Me.picSignalOffR7.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffR7.TabIndex = 34
        Me.picSignalOffR7.TabStop = False
        '
        'picSignalOffY7
        '
        Me.picSignalOffY7.Image = CType(resources.GetObject("picSignalOffY7.Image"), System.Drawing.Image)
        Me.picSignalOffY7.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOffY7.Name = "picSignalOffY7"
        Me.picSignalOffY7.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffY7.TabIndex = 38
        Me.picSignalOffY7.TabStop = False
        '
        'chkGrn7
        '
        Me.chkGrn7.AutoSize = True
        Me.chkGrn7.Location = New System.Drawing.Point(42, 89)
        Me.chkGrn7.Name = "chkGrn7"
        Me.chkGrn7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkGrn7.Size = New System.Drawing.Size(15, 14)
        Me.chkGrn7.TabIndex = 34
        Me.chkGrn7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkGrn7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.chkGrn7.UseVisualStyleBackColor = True
        '
        'picSignalOffG7
        '
        Me.picSignalOffG7.Image = CType(resources.GetObject("picSignalOffG7.Image"), System.Drawing.Image)
        Me.picSignalOffG7.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOffG7.Name = "picSignalOffG7"
        Me.picSignalOffG7.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffG7.TabIndex = 39
        Me.picSignalOffG7.TabStop = False
        '
        'chkYel7
        '
        Me.chkYel7.AutoSize = True
        Me.chkYel7.Location = New System.Drawing.Point(42, 66)
        Me.chkYel7.Name = "chkYel7"
        Me.chkYel7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkYel7.Size = New System.Drawing.Size(15, 14)
        Me.chkYel7.TabIndex = 33
        Me.chkYel7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkYel7.UseVisualStyleBackColor = True
        '
        'picSignalOnG7
        '
        Me.picSignalOnG7.ErrorImage = Nothing
        Me.picSignalOnG7.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG7.InitialImage = Nothing
        Me.picSignalOnG7.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOnG7.Name = "picSignalOnG7"
        Me.picSignalOnG7.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnG7.TabIndex = 29
        Me.picSignalOnG7.TabStop = False
        '
        'chkRed7
        '
        Me.chkRed7.AutoSize = True
        Me.chkRed7.Location = New System.Drawing.Point(42, 43)
        Me.chkRed7.Name = "chkRed7"
        Me.chkRed7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkRed7.Size = New System.Drawing.Size(15, 14)
        Me.chkRed7.TabIndex = 32
        Me.chkRed7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkRed7.UseVisualStyleBackColor = True
        '
        'picSignalOnY7
        '
        Me.picSignalOnY7.Image = My.Resources.Resources.YellowBallsm
        Me.picSignalOnY7.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOnY7.Name = "picSignalOnY7"
        Me.picSignalOnY7.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnY7.TabIndex = 36
        Me.picSignalOnY7.TabStop = False
        '
        'picSignalOnR7
        '
        Me.picSignalOnR7.Image = My.Resources.Resources.RedBallsm
        Me.picSignalOnR7.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOnR7.Name = "picSignalOnR7"
        Me.picSignalOnR7.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnR7.TabIndex = 35
        Me.picSignalOnR7.TabStop = False
        '
        'txtCh7
        '
        Me.txtCh7.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtCh7.Location = New System.Drawing.Point(5, 15)
        Me.txtCh7.MaxLength = 10
        Me.txtCh7.Multiline = True
        Me.txtCh7.Name = "txtCh7"
        Me.txtCh7.Size = New System.Drawing.Size(70, 20)
        Me.txtCh7.TabIndex = 25
        Me.txtCh7.Text = "<Name>"
        Me.txtCh7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpChannel6
        '
        Me.grpChannel6.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpChannel6.ContextMenuStrip = Me.ContextMenuStripSignals
        Me.grpChannel6.Controls.Add(Me.lblG6)
        Me.grpChannel6.Controls.Add(Me.lblY6)
        Me.grpChannel6.Controls.Add(Me.lblR6)
        Me.grpChannel6.Controls.Add(Me.picSignalOffR6)
        Me.grpChannel6.Controls.Add(Me.picSignalOffY6)
        Me.grpChannel6.Controls.Add(Me.chkGrn6)
        Me.grpChannel6.Controls.Add(Me.picSignalOffG6)
        Me.grpChannel6.Controls.Add(Me.chkYel6)
        Me.grpChannel6.Controls.Add(Me.picSignalOnG6)
        Me.grpChannel6.Controls.Add(Me.chkRed6)
        Me.grpChannel6.Controls.Add(Me.picSignalOnY6)
        Me.grpChannel6.Controls.Add(Me.picSignalOnR6)
        Me.grpChannel6.Controls.Add(Me.txtCh6)
        Me.grpChannel6.Location = New System.Drawing.Point(198, 122)
        Me.grpChannel6.Name = "grpChannel6"
        Me.grpChannel6.Size = New System.Drawing.Size(90, 110)
        Me.grpChannel6.TabIndex = 43
        Me.grpChannel6.TabStop = False
        Me.grpChannel6.Text = "Channel 6"
        '
        'lblG6
        '
        Me.lblG6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblG6.AutoSize = True
        Me.lblG6.Location = New System.Drawing.Point(5, 89)
        Me.lblG6.Name = "lblG6"
        Me.lblG6.Size = New System.Drawing.Size(33, 13)
        Me.lblG6.TabIndex = 43
        Me.lblG6.Text = "IO 17"
        '
        'lblY6
        '
        Me.lblY6.AutoSize = True
        Me.lblY6.Location = New System.Drawing.Point(5, 66)
        Me.lblY6.Name = "lblY6"
        Me.lblY6.Size = New System.Drawing.Size(33, 13)
        Me.lblY6.TabIndex = 42
        Me.lblY6.Text = "IO 16"
        '
        'lblR6
        '
        Me.lblR6.AutoSize = True
        Me.lblR6.Location = New System.Drawing.Point(5, 43)
        Me.lblR6.Name = "lblR6"
        Me.lblR6.Size = New System.Drawing.Size(33, 13)
        Me.lblR6.TabIndex = 41
        Me.lblR6.Text = "IO 15"
        '
        'picSignalOffR6
        '
        Me.picSignalOffR6.Image = CType(resources.GetObject("picSignalOffR6.Image"), System.Drawing.Image)
        Me.picSignalOffR6.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOffR6.Name = "picSignalOffR6"
        Me.picSignalOffR6.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffR6.TabIndex = 34
        Me.picSignalOffR6.TabStop = False
        '
        'picSignalOffY6
        '
        Me.picSignalOffY6.Image = CType(resources.GetObject("picSignalOffY6.Image"), System.Drawing.Image)
        Me.picSignalOffY6.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOffY6.Name = "picSignalOffY6"
        Me.picSignalOffY6.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffY6.TabIndex = 38
        Me.picSignalOffY6.TabStop = False
        '
        'chkGrn6
        '
        Me.chkGrn6.AutoSize = True
        Me.chkGrn6.Location = New System.Drawing.Point(42, 89)
        Me.chkGrn6.Name = "chkGrn6"
        Me.chkGrn6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkGrn6.Size = New System.Drawing.Size(15, 14)
        Me.chkGrn6.TabIndex = 34
        Me.chkGrn6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkGrn6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.chkGrn6.UseVisualStyleBackColor = True
        '
        'picSignalOffG6
        '
        Me.picSignalOffG6.Image = CType(resources.GetObject("picSignalOffG6.Image"), System.Drawing.Image)
        Me.picSignalOffG6.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOffG6.Name = "picSignalOffG6"
        Me.picSignalOffG6.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffG6.TabIndex = 39
        Me.picSignalOffG6.TabStop = False
        '
        'chkYel6
        '
        Me.chkYel6.AutoSize = True
        Me.chkYel6.Location = New System.Drawing.Point(42, 66)
        Me.chkYel6.Name = "chkYel6"
        Me.chkYel6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkYel6.Size = New System.Drawing.Size(15, 14)
        Me.chkYel6.TabIndex = 33
        Me.chkYel6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkYel6.UseVisualStyleBackColor = True
        '
        'picSignalOnG6
        '
        Me.picSignalOnG6.ErrorImage = Nothing
        Me.picSignalOnG6.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG6.InitialImage = Nothing
        Me.picSignalOnG6.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOnG6.Name = "picSignalOnG6"
        Me.picSignalOnG6.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnG6.TabIndex = 29
        Me.picSignalOnG6.TabStop = False
        '
        'chkRed6
        '
        Me.chkRed6.AutoSize = True
        Me.chkRed6.Location = New System.Drawing.Point(42, 43)
        Me.chkRed6.Name = "chkRed6"
        Me.chkRed6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkRed6.Size = New System.Drawing.Size(15, 14)
        Me.chkRed6.TabIndex = 32
        Me.chkRed6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkRed6.UseVisualStyleBackColor = True
        '
        'picSignalOnY6
        '
        Me.picSignalOnY6.Image = My.Resources.Resources.YellowBallsm
        Me.picSignalOnY6.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOnY6.Name = "picSignalOnY6"
        Me.picSignalOnY6.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnY6.TabIndex = 36
        Me.picSignalOnY6.TabStop = False
        '
        'picSignalOnR6
        '
        Me.picSignalOnR6.Image = My.Resources.Resources.RedBallsm
        Me.picSignalOnR6.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOnR6.Name = "picSignalOnR6"
        Me.picSignalOnR6.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnR6.TabIndex = 35
        Me.picSignalOnR6.TabStop = False
        '
        'txtCh6
        '
        Me.txtCh6.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtCh6.Location = New System.Drawing.Point(5, 15)
        Me.txtCh6.MaxLength = 10
        Me.txtCh6.Multiline = True
        Me.txtCh6.Name = "txtCh6"
        Me.txtCh6.Size = New System.Drawing.Size(70, 20)
        Me.txtCh6.TabIndex = 25
        Me.txtCh6.Text = "<Name>"
        Me.txtCh6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpChannel5
        '
        Me.grpChannel5.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpChannel5.ContextMenuStrip = Me.ContextMenuStripSignals
        Me.grpChannel5.Controls.Add(Me.lblG5)
        Me.grpChannel5.Controls.Add(Me.lblY5)
        Me.grpChannel5.Controls.Add(Me.lblR5)
        Me.grpChannel5.Controls.Add(Me.picSignalOffR5)
        Me.grpChannel5.Controls.Add(Me.picSignalOffY5)
        Me.grpChannel5.Controls.Add(Me.chkGrn5)
        Me.grpChannel5.Controls.Add(Me.picSignalOffG5)
        Me.grpChannel5.Controls.Add(Me.chkYel5)
        Me.grpChannel5.Controls.Add(Me.picSignalOnG5)
        Me.grpChannel5.Controls.Add(Me.chkRed5)
        Me.grpChannel5.Controls.Add(Me.picSignalOnY5)
        Me.grpChannel5.Controls.Add(Me.picSignalOnR5)
        Me.grpChannel5.Controls.Add(Me.txtCh5)
        Me.grpChannel5.Location = New System.Drawing.Point(198, 10)
        Me.grpChannel5.Name = "grpChannel5"
        Me.grpChannel5.Size = New System.Drawing.Size(90, 110)
        Me.grpChannel5.TabIndex = 42
        Me.grpChannel5.TabStop = False
        Me.grpChannel5.Text = "Channel 5"
        '
        'lblG5
        '
        Me.lblG5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblG5.AutoSize = True
        Me.lblG5.Location = New System.Drawing.Point(5, 89)
        Me.lblG5.Name = "lblG5"
        Me.lblG5.Size = New System.Drawing.Size(33, 13)
        Me.lblG5.TabIndex = 43
        Me.lblG5.Text = "IO 14"
        '
        'lblY5
        '
        Me.lblY5.AutoSize = True
        Me.lblY5.Location = New System.Drawing.Point(5, 66)
        Me.lblY5.Name = "lblY5"
        Me.lblY5.Size = New System.Drawing.Size(33, 13)
        Me.lblY5.TabIndex = 42
        Me.lblY5.Text = "IO 13"
        '
        'lblR5
        '
        Me.lblR5.AutoSize = True
        Me.lblR5.Location = New System.Drawing.Point(5, 43)
        Me.lblR5.Name = "lblR5"
        Me.lblR5.Size = New System.Drawing.Size(33, 13)
        Me.lblR5.TabIndex = 41
        Me.lblR5.Text = "IO 12"
        '
        'picSignalOffR5
        '
        Me.picSignalOffR5.Image = CType(resources.GetObject("picSignalOffR5.Image"), System.Drawing.Image)
        Me.picSignalOffR5.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOffR5.Name = "picSignalOffR5"
        Me.picSignalOffR5.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffR5.TabIndex = 34
        Me.picSignalOffR5.TabStop = False
        '
        'picSignalOffY5
        '
        Me.picSignalOffY5.Image = CType(resources.GetObject("picSignalOffY5.Image"), System.Drawing.Image)
        Me.picSignalOffY5.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOffY5.Name = "picSignalOffY5"
        Me.picSignalOffY5.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffY5.TabIndex = 38
        Me.picSignalOffY5.TabStop = False
        '
        'chkGrn5
        '
        Me.chkGrn5.AutoSize = True
        Me.chkGrn5.Location = New System.Drawing.Point(42, 89)
    End Sub

End Class
