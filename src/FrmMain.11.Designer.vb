Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.lblY19.Text = "IO 7"
        Me.lblR19.AutoSize = True
        Me.lblR19.Location = New System.Drawing.Point(5, 43)
        Me.lblR19.Name = "lblR19"
        Me.lblR19.Size = New System.Drawing.Size(27, 13)
        Me.lblR19.TabIndex = 41
        Me.lblR19.Text = "IO 6"
        Me.picSignalOffR19.ErrorImage = Nothing
        Me.picSignalOffR19.Image = CType(resources.GetObject("picSignalOffR19.Image"), System.Drawing.Image)
        Me.picSignalOffR19.InitialImage = Nothing
        Me.picSignalOffR19.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOffR19.Name = "picSignalOffR19"
        Me.picSignalOffR19.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffR19.TabIndex = 34
        Me.picSignalOffR19.TabStop = False
        Me.picSignalOffY19.Image = CType(resources.GetObject("picSignalOffY19.Image"), System.Drawing.Image)
        Me.picSignalOffY19.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOffY19.Name = "picSignalOffY19"
        Me.picSignalOffY19.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffY19.TabIndex = 38
        Me.picSignalOffY19.TabStop = False
        Me.chkGrn19.AutoSize = True
        Me.chkGrn19.Location = New System.Drawing.Point(42, 89)
        Me.chkGrn19.Name = "chkGrn19"
        Me.chkGrn19.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkGrn19.Size = New System.Drawing.Size(15, 14)
        Me.chkGrn19.TabIndex = 34
        Me.chkGrn19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkGrn19.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.chkGrn19.UseVisualStyleBackColor = True
        Me.picSignalOffG19.Image = CType(resources.GetObject("picSignalOffG19.Image"), System.Drawing.Image)
        Me.picSignalOffG19.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOffG19.Name = "picSignalOffG19"
        Me.picSignalOffG19.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffG19.TabIndex = 39
        Me.picSignalOffG19.TabStop = False
        Me.chkYel19.AutoSize = True
        Me.chkYel19.Location = New System.Drawing.Point(42, 66)
        Me.chkYel19.Name = "chkYel19"
        Me.chkYel19.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkYel19.Size = New System.Drawing.Size(15, 14)
        Me.chkYel19.TabIndex = 33
        Me.chkYel19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkYel19.UseVisualStyleBackColor = True
        Me.picSignalOnG19.ErrorImage = Nothing
        Me.picSignalOnG19.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG19.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOnG19.Name = "picSignalOnG19"
        Me.picSignalOnG19.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnG19.TabIndex = 29
        Me.picSignalOnG19.TabStop = False
        Me.chkRed19.AutoSize = True
        Me.chkRed19.Location = New System.Drawing.Point(42, 43)
        Me.chkRed19.Name = "chkRed19"
        Me.chkRed19.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkRed19.Size = New System.Drawing.Size(15, 14)
        Me.chkRed19.TabIndex = 32
        Me.chkRed19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkRed19.UseVisualStyleBackColor = True
        Me.picSignalOnY19.Image = My.Resources.Resources.YellowBallsm
        Me.picSignalOnY19.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOnY19.Name = "picSignalOnY19"
        Me.picSignalOnY19.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnY19.TabIndex = 36
        Me.picSignalOnY19.TabStop = False
        Me.picSignalOnR19.Image = My.Resources.Resources.RedBallsm
        Me.picSignalOnR19.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOnR19.Name = "picSignalOnR19"
        Me.picSignalOnR19.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnR19.TabIndex = 35
        Me.picSignalOnR19.TabStop = False
        Me.txtCh19.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtCh19.Location = New System.Drawing.Point(10, 15)
        Me.txtCh19.MaxLength = 10
        Me.txtCh19.Multiline = True
        Me.txtCh19.Name = "txtCh19"
        Me.txtCh19.Size = New System.Drawing.Size(70, 20)
        Me.txtCh19.TabIndex = 25
        Me.txtCh19.Text = "<Name>"
        Me.txtCh19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.grpChannel24.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpChannel24.ContextMenuStrip = Me.ContextMenuStripSignals
        Me.grpChannel24.Controls.Add(Me.lblG24)
        Me.grpChannel24.Controls.Add(Me.lblY24)
        Me.grpChannel24.Controls.Add(Me.lblR24)
        Me.grpChannel24.Controls.Add(Me.picSignalOffR24)
        Me.grpChannel24.Controls.Add(Me.picSignalOffY24)
        Me.grpChannel24.Controls.Add(Me.chkGrn24)
        Me.grpChannel24.Controls.Add(Me.picSignalOffG24)
        Me.grpChannel24.Controls.Add(Me.chkYel24)
        Me.grpChannel24.Controls.Add(Me.picSignalOnG24)
        Me.grpChannel24.Controls.Add(Me.chkRed24)
        Me.grpChannel24.Controls.Add(Me.picSignalOnY24)
        Me.grpChannel24.Controls.Add(Me.picSignalOnR24)
        Me.grpChannel24.Controls.Add(Me.txtCh24)
        Me.grpChannel24.Location = New System.Drawing.Point(294, 126)
        Me.grpChannel24.Name = "grpChannel24"
        Me.grpChannel24.Size = New System.Drawing.Size(90, 110)
        Me.grpChannel24.TabIndex = 45
        Me.grpChannel24.TabStop = False
        Me.grpChannel24.Text = "Channel 24"
        Me.lblG24.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblG24.AutoSize = True
        Me.lblG24.Location = New System.Drawing.Point(5, 89)
        Me.lblG24.Name = "lblG24"
        Me.lblG24.Size = New System.Drawing.Size(33, 13)
        Me.lblG24.TabIndex = 43
        Me.lblG24.Text = "IO 23"
        Me.lblY24.AutoSize = True
        Me.lblY24.Location = New System.Drawing.Point(5, 66)
        Me.lblY24.Name = "lblY24"
        Me.lblY24.Size = New System.Drawing.Size(33, 13)
        Me.lblY24.TabIndex = 42
        Me.lblY24.Text = "IO 22"
        Me.lblR24.AutoSize = True
        Me.lblR24.Location = New System.Drawing.Point(5, 43)
        Me.lblR24.Name = "lblR24"
        Me.lblR24.Size = New System.Drawing.Size(33, 13)
        Me.lblR24.TabIndex = 41
        Me.lblR24.Text = "IO 21"
        Me.picSignalOffR24.Image = My.Resources.Resources.BallOffsm
        Me.picSignalOffR24.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOffR24.Name = "picSignalOffR24"
        Me.picSignalOffR24.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffR24.TabIndex = 34
        Me.picSignalOffR24.TabStop = False
        Me.picSignalOffY24.Image = CType(resources.GetObject("picSignalOffY24.Image"), System.Drawing.Image)
        Me.picSignalOffY24.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOffY24.Name = "picSignalOffY24"
        Me.picSignalOffY24.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffY24.TabIndex = 38
        Me.picSignalOffY24.TabStop = False
        Me.chkGrn24.AutoSize = True
        Me.chkGrn24.Location = New System.Drawing.Point(42, 89)
        Me.chkGrn24.Name = "chkGrn24"
        Me.chkGrn24.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkGrn24.Size = New System.Drawing.Size(15, 14)
        Me.chkGrn24.TabIndex = 34
        Me.chkGrn24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkGrn24.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.chkGrn24.UseVisualStyleBackColor = True
        Me.picSignalOffG24.Image = CType(resources.GetObject("picSignalOffG24.Image"), System.Drawing.Image)
        Me.picSignalOffG24.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOffG24.Name = "picSignalOffG24"
        Me.picSignalOffG24.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffG24.TabIndex = 39
        Me.picSignalOffG24.TabStop = False
        Me.chkYel24.AutoSize = True
        Me.chkYel24.Location = New System.Drawing.Point(42, 66)
        Me.chkYel24.Name = "chkYel24"
        Me.chkYel24.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkYel24.Size = New System.Drawing.Size(15, 14)
        Me.chkYel24.TabIndex = 33
        Me.chkYel24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkYel24.UseVisualStyleBackColor = True
        Me.picSignalOnG24.ErrorImage = Nothing
        Me.picSignalOnG24.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG24.InitialImage = Nothing
        Me.picSignalOnG24.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOnG24.Name = "picSignalOnG24"
        Me.picSignalOnG24.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnG24.TabIndex = 29
        Me.picSignalOnG24.TabStop = False
        Me.chkRed24.AutoSize = True
        Me.chkRed24.Location = New System.Drawing.Point(42, 43)
        Me.chkRed24.Name = "chkRed24"
        Me.chkRed24.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkRed24.Size = New System.Drawing.Size(15, 14)
        Me.chkRed24.TabIndex = 32
        Me.chkRed24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkRed24.UseVisualStyleBackColor = True
        Me.picSignalOnY24.Image = My.Resources.Resources.YellowBallsm
        Me.picSignalOnY24.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOnY24.Name = "picSignalOnY24"
        Me.picSignalOnY24.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnY24.TabIndex = 36
        Me.picSignalOnY24.TabStop = False
        Me.picSignalOnR24.Image = My.Resources.Resources.RedBallsm
        Me.picSignalOnR24.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOnR24.Name = "picSignalOnR24"
        Me.picSignalOnR24.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnR24.TabIndex = 35
        Me.picSignalOnR24.TabStop = False
        Me.txtCh24.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtCh24.Location = New System.Drawing.Point(5, 15)
        Me.txtCh24.MaxLength = 10
        Me.txtCh24.Multiline = True
        Me.txtCh24.Name = "txtCh24"
        Me.txtCh24.Size = New System.Drawing.Size(70, 20)
        Me.txtCh24.TabIndex = 25
        Me.txtCh24.Text = "<Name>"
        Me.txtCh24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.grpChannel23.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpChannel23.ContextMenuStrip = Me.ContextMenuStripSignals
        Me.grpChannel23.Controls.Add(Me.lblG23)
        Me.grpChannel23.Controls.Add(Me.lblY23)
        Me.grpChannel23.Controls.Add(Me.lblR23)
        Me.grpChannel23.Controls.Add(Me.picSignalOffR23)
        Me.grpChannel23.Controls.Add(Me.picSignalOffY23)
        Me.grpChannel23.Controls.Add(Me.chkGrn23)
        Me.grpChannel23.Controls.Add(Me.picSignalOffG23)
        Me.grpChannel23.Controls.Add(Me.chkYel23)
        Me.grpChannel23.Controls.Add(Me.picSignalOnG23)
        Me.grpChannel23.Controls.Add(Me.chkRed23)
        Me.grpChannel23.Controls.Add(Me.picSignalOnY23)
        Me.grpChannel23.Controls.Add(Me.picSignalOnR23)
        Me.grpChannel23.Controls.Add(Me.txtCh23)
        Me.grpChannel23.Location = New System.Drawing.Point(294, 10)
        Me.grpChannel23.Name = "grpChannel23"
        Me.grpChannel23.Size = New System.Drawing.Size(90, 110)
        Me.grpChannel23.TabIndex = 44
        Me.grpChannel23.TabStop = False
        Me.grpChannel23.Text = "Channel 23"
        Me.lblG23.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblG23.AutoSize = True
        Me.lblG23.Location = New System.Drawing.Point(5, 89)
        Me.lblG23.Name = "lblG23"
        Me.lblG23.Size = New System.Drawing.Size(33, 13)
        Me.lblG23.TabIndex = 43
        Me.lblG23.Text = "IO 20"
        Me.lblY23.AutoSize = True
        Me.lblY23.Location = New System.Drawing.Point(5, 66)
        Me.lblY23.Name = "lblY23"
        Me.lblY23.Size = New System.Drawing.Size(33, 13)
        Me.lblY23.TabIndex = 42
        Me.lblY23.Text = "IO 19"
        Me.lblR23.AutoSize = True
        Me.lblR23.Location = New System.Drawing.Point(5, 43)
        Me.lblR23.Name = "lblR23"
        Me.lblR23.Size = New System.Drawing.Size(33, 13)
        Me.lblR23.TabIndex = 41
        Me.lblR23.Text = "IO 18"
        Me.picSignalOffR23.Image = CType(resources.GetObject("picSignalOffR23.Image"), System.Drawing.Image)
        Me.picSignalOffR23.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOffR23.Name = "picSignalOffR23"
        Me.picSignalOffR23.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffR23.TabIndex = 34
        Me.picSignalOffR23.TabStop = False
        Me.picSignalOffY23.Image = CType(resources.GetObject("picSignalOffY23.Image"), System.Drawing.Image)
        Me.picSignalOffY23.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOffY23.Name = "picSignalOffY23"
        Me.picSignalOffY23.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffY23.TabIndex = 38
        Me.picSignalOffY23.TabStop = False
        Me.chkGrn23.AutoSize = True
        Me.chkGrn23.Location = New System.Drawing.Point(42, 89)
        Me.chkGrn23.Name = "chkGrn23"
        Me.chkGrn23.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkGrn23.Size = New System.Drawing.Size(15, 14)
        Me.chkGrn23.TabIndex = 34
        Me.chkGrn23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkGrn23.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.chkGrn23.UseVisualStyleBackColor = True
        Me.picSignalOffG23.Image = CType(resources.GetObject("picSignalOffG23.Image"), System.Drawing.Image)
        Me.picSignalOffG23.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOffG23.Name = "picSignalOffG23"
        Me.picSignalOffG23.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffG23.TabIndex = 39
        Me.picSignalOffG23.TabStop = False
        Me.chkYel23.AutoSize = True
        Me.chkYel23.Location = New System.Drawing.Point(42, 66)
        Me.chkYel23.Name = "chkYel23"
        Me.chkYel23.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkYel23.Size = New System.Drawing.Size(15, 14)
        Me.chkYel23.TabIndex = 33
        Me.chkYel23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkYel23.UseVisualStyleBackColor = True
        Me.picSignalOnG23.ErrorImage = Nothing
        Me.picSignalOnG23.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG23.InitialImage = Nothing
        Me.picSignalOnG23.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOnG23.Name = "picSignalOnG23"
        Me.picSignalOnG23.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnG23.TabIndex = 29
        Me.picSignalOnG23.TabStop = False
        Me.chkRed23.AutoSize = True
        Me.chkRed23.Location = New System.Drawing.Point(42, 43)
        Me.chkRed23.Name = "chkRed23"
        Me.chkRed23.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkRed23.Size = New System.Drawing.Size(15, 14)
        Me.chkRed23.TabIndex = 32
        Me.chkRed23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkRed23.UseVisualStyleBackColor = True
        Me.picSignalOnY23.Image = My.Resources.Resources.YellowBallsm
        Me.picSignalOnY23.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOnY23.Name = "picSignalOnY23"
        Me.picSignalOnY23.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnY23.TabIndex = 36
        Me.picSignalOnY23.TabStop = False
        Me.picSignalOnR23.Image = My.Resources.Resources.RedBallsm
        Me.picSignalOnR23.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOnR23.Name = "picSignalOnR23"
        Me.picSignalOnR23.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnR23.TabIndex = 35
        Me.picSignalOnR23.TabStop = False
        Me.txtCh23.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtCh23.Location = New System.Drawing.Point(5, 15)
        Me.txtCh23.MaxLength = 10
        Me.txtCh23.Multiline = True
        Me.txtCh23.Name = "txtCh23"
        Me.txtCh23.Size = New System.Drawing.Size(70, 20)
        Me.txtCh23.TabIndex = 25
        Me.txtCh23.Text = "<Name>"
        Me.txtCh23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.grpChannel22.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpChannel22.ContextMenuStrip = Me.ContextMenuStripSignals
        Me.grpChannel22.Controls.Add(Me.lblG22)
        Me.grpChannel22.Controls.Add(Me.lblY22)
        Me.grpChannel22.Controls.Add(Me.lblR22)
        Me.grpChannel22.Controls.Add(Me.picSignalOffR22)
        Me.grpChannel22.Controls.Add(Me.picSignalOffY22)
        Me.grpChannel22.Controls.Add(Me.chkGrn22)
        Me.grpChannel22.Controls.Add(Me.picSignalOffG22)
        Me.grpChannel22.Controls.Add(Me.chkYel22)
        Me.grpChannel22.Controls.Add(Me.picSignalOnG22)
        Me.grpChannel22.Controls.Add(Me.chkRed22)
        Me.grpChannel22.Controls.Add(Me.picSignalOnY22)
        Me.grpChannel22.Controls.Add(Me.picSignalOnR22)
        Me.grpChannel22.Controls.Add(Me.txtCh22)
        Me.grpChannel22.Location = New System.Drawing.Point(198, 126)
        Me.grpChannel22.Name = "grpChannel22"
        Me.grpChannel22.Size = New System.Drawing.Size(90, 110)
        Me.grpChannel22.TabIndex = 43
        Me.grpChannel22.TabStop = False
        Me.grpChannel22.Text = "Channel 22"
        Me.lblG22.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblG22.AutoSize = True
        Me.lblG22.Location = New System.Drawing.Point(5, 89)
        Me.lblG22.Name = "lblG22"
        Me.lblG22.Size = New System.Drawing.Size(33, 13)
        Me.lblG22.TabIndex = 43
        Me.lblG22.Text = "IO 17"
        Me.lblY22.AutoSize = True
        Me.lblY22.Location = New System.Drawing.Point(5, 66)
        Me.lblY22.Name = "lblY22"
        Me.lblY22.Size = New System.Drawing.Size(33, 13)
        Me.lblY22.TabIndex = 42
        Me.lblY22.Text = "IO 16"
        Me.lblR22.AutoSize = True
        Me.lblR22.Location = New System.Drawing.Point(5, 43)
        Me.lblR22.Name = "lblR22"
        Me.lblR22.Size = New System.Drawing.Size(33, 13)
        Me.lblR22.TabIndex = 41
        Me.lblR22.Text = "IO 15"
        Me.picSignalOffR22.Image = CType(resources.GetObject("picSignalOffR22.Image"), System.Drawing.Image)
        Me.picSignalOffR22.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOffR22.Name = "picSignalOffR22"
        Me.picSignalOffR22.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffR22.TabIndex = 34
        Me.picSignalOffR22.TabStop = False
        Me.picSignalOffY22.Image = CType(resources.GetObject("picSignalOffY22.Image"), System.Drawing.Image)
        Me.picSignalOffY22.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOffY22.Name = "picSignalOffY22"
        Me.picSignalOffY22.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffY22.TabIndex = 38
        Me.picSignalOffY22.TabStop = False
        Me.chkGrn22.AutoSize = True
        Me.chkGrn22.Location = New System.Drawing.Point(42, 89)
        Me.chkGrn22.Name = "chkGrn22"
        Me.chkGrn22.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkGrn22.Size = New System.Drawing.Size(15, 14)
        Me.chkGrn22.TabIndex = 34
        Me.chkGrn22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkGrn22.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.chkGrn22.UseVisualStyleBackColor = True
        Me.picSignalOffG22.Image = CType(resources.GetObject("picSignalOffG22.Image"), System.Drawing.Image)
        Me.picSignalOffG22.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOffG22.Name = "picSignalOffG22"
        Me.picSignalOffG22.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffG22.TabIndex = 39
        Me.picSignalOffG22.TabStop = False
        Me.chkYel22.AutoSize = True
        Me.chkYel22.Location = New System.Drawing.Point(42, 66)
        Me.chkYel22.Name = "chkYel22"
        Me.chkYel22.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkYel22.Size = New System.Drawing.Size(15, 14)
        Me.chkYel22.TabIndex = 33
        Me.chkYel22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkYel22.UseVisualStyleBackColor = True
        Me.picSignalOnG22.ErrorImage = Nothing
        Me.picSignalOnG22.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG22.InitialImage = Nothing
        Me.picSignalOnG22.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOnG22.Name = "picSignalOnG22"
        Me.picSignalOnG22.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnG22.TabIndex = 29
        Me.picSignalOnG22.TabStop = False
        Me.chkRed22.AutoSize = True
        Me.chkRed22.Location = New System.Drawing.Point(42, 43)
        Me.chkRed22.Name = "chkRed22"
        Me.chkRed22.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkRed22.Size = New System.Drawing.Size(15, 14)
        Me.chkRed22.TabIndex = 32
        Me.chkRed22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkRed22.UseVisualStyleBackColor = True
        Me.picSignalOnY22.Image = My.Resources.Resources.YellowBallsm
        Me.picSignalOnY22.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOnY22.Name = "picSignalOnY22"
        Me.picSignalOnY22.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnY22.TabIndex = 36
        Me.picSignalOnY22.TabStop = False
        Me.picSignalOnR22.Image = My.Resources.Resources.RedBallsm
        Me.picSignalOnR22.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOnR22.Name = "picSignalOnR22"
        Me.picSignalOnR22.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnR22.TabIndex = 35
        Me.picSignalOnR22.TabStop = False
        Me.txtCh22.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtCh22.Location = New System.Drawing.Point(5, 15)
        Me.txtCh22.MaxLength = 10
        Me.txtCh22.Multiline = True
        Me.txtCh22.Name = "txtCh22"
        Me.txtCh22.Size = New System.Drawing.Size(70, 20)
        Me.txtCh22.TabIndex = 25
        Me.txtCh22.Text = "<Name>"
        Me.txtCh22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.grpChannel21.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpChannel21.ContextMenuStrip = Me.ContextMenuStripSignals
        Me.grpChannel21.Controls.Add(Me.lblG21)
        Me.grpChannel21.Controls.Add(Me.lblY21)
        Me.grpChannel21.Controls.Add(Me.lblR21)
        Me.grpChannel21.Controls.Add(Me.picSignalOffR21)
        Me.grpChannel21.Controls.Add(Me.picSignalOffY21)
        Me.grpChannel21.Controls.Add(Me.chkGrn21)
        Me.grpChannel21.Controls.Add(Me.picSignalOffG21)
        Me.grpChannel21.Controls.Add(Me.chkYel21)
        Me.grpChannel21.Controls.Add(Me.picSignalOnG21)
        Me.grpChannel21.Controls.Add(Me.chkRed21)
        Me.grpChannel21.Controls.Add(Me.picSignalOnY21)
        Me.grpChannel21.Controls.Add(Me.picSignalOnR21)
        Me.grpChannel21.Controls.Add(Me.txtCh21)
        Me.grpChannel21.Location = New System.Drawing.Point(198, 10)
        Me.grpChannel21.Name = "grpChannel21"
        Me.grpChannel21.Size = New System.Drawing.Size(90, 110)
        Me.grpChannel21.TabIndex = 42
        Me.grpChannel21.TabStop = False
        Me.grpChannel21.Text = "Channel 21"
        Me.lblG21.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblG21.AutoSize = True
        Me.lblG21.Location = New System.Drawing.Point(5, 89)
        Me.lblG21.Name = "lblG21"
        Me.lblG21.Size = New System.Drawing.Size(33, 13)
        Me.lblG21.TabIndex = 43
        Me.lblG21.Text = "IO 14"
        Me.lblY21.AutoSize = True
        Me.lblY21.Location = New System.Drawing.Point(5, 66)
        Me.lblY21.Name = "lblY21"
        Me.lblY21.Size = New System.Drawing.Size(33, 13)
        Me.lblY21.TabIndex = 42
        Me.lblY21.Text = "IO 13"
        Me.lblR21.AutoSize = True
        Me.lblR21.Location = New System.Drawing.Point(5, 43)
        Me.lblR21.Name = "lblR21"
        Me.lblR21.Size = New System.Drawing.Size(33, 13)
        Me.lblR21.TabIndex = 41
        Me.lblR21.Text = "IO 12"
        Me.picSignalOffR21.Image = CType(resources.GetObject("picSignalOffR21.Image"), System.Drawing.Image)
        Me.picSignalOffR21.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOffR21.Name = "picSignalOffR21"
        Me.picSignalOffR21.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffR21.TabIndex = 34
        Me.picSignalOffR21.TabStop = False
        Me.picSignalOffY21.Image = CType(resources.GetObject("picSignalOffY21.Image"), System.Drawing.Image)
        Me.picSignalOffY21.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOffY21.Name = "picSignalOffY21"
        Me.picSignalOffY21.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffY21.TabIndex = 38
        Me.picSignalOffY21.TabStop = False
        Me.chkGrn21.AutoSize = True
        Me.chkGrn21.Location = New System.Drawing.Point(42, 89)
        Me.chkGrn21.Name = "chkGrn21"
        Me.chkGrn21.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkGrn21.Size = New System.Drawing.Size(15, 14)
        Me.chkGrn21.TabIndex = 34
        Me.chkGrn21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkGrn21.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.chkGrn21.UseVisualStyleBackColor = True
        Me.picSignalOffG21.Image = CType(resources.GetObject("picSignalOffG21.Image"), System.Drawing.Image)
        Me.picSignalOffG21.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOffG21.Name = "picSignalOffG21"
        Me.picSignalOffG21.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffG21.TabIndex = 39
        Me.picSignalOffG21.TabStop = False
        Me.chkYel21.AutoSize = True
        Me.chkYel21.Location = New System.Drawing.Point(42, 66)
        Me.chkYel21.Name = "chkYel21"
        Me.chkYel21.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkYel21.Size = New System.Drawing.Size(15, 14)
        Me.chkYel21.TabIndex = 33
        Me.chkYel21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkYel21.UseVisualStyleBackColor = True
        Me.picSignalOnG21.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG21.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOnG21.Name = "picSignalOnG21"
        Me.picSignalOnG21.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnG21.TabIndex = 29
        Me.picSignalOnG21.TabStop = False
        Me.chkRed21.AutoSize = True
        Me.chkRed21.Location = New System.Drawing.Point(42, 43)
        Me.chkRed21.Name = "chkRed21"
        Me.chkRed21.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkRed21.Size = New System.Drawing.Size(15, 14)
        Me.chkRed21.TabIndex = 32
        Me.chkRed21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkRed21.UseVisualStyleBackColor = True
        Me.picSignalOnY21.Image = My.Resources.Resources.YellowBallsm
        Me.picSignalOnY21.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOnY21.Name = "picSignalOnY21"
        Me.picSignalOnY21.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnY21.TabIndex = 36
        Me.picSignalOnY21.TabStop = False
        Me.picSignalOnR21.Image = My.Resources.Resources.RedBallsm
        Me.picSignalOnR21.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOnR21.Name = "picSignalOnR21"
        Me.picSignalOnR21.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnR21.TabIndex = 35
        Me.picSignalOnR21.TabStop = False
        Me.txtCh21.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtCh21.Location = New System.Drawing.Point(5, 15)
        Me.txtCh21.MaxLength = 10
        Me.txtCh21.Multiline = True
        Me.txtCh21.Name = "txtCh21"
        Me.txtCh21.Size = New System.Drawing.Size(70, 20)
        Me.txtCh21.TabIndex = 25
        Me.txtCh21.Text = "<Name>"
        Me.txtCh21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.grpChannel20.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpChannel20.ContextMenuStrip = Me.ContextMenuStripSignals
        Me.grpChannel20.Controls.Add(Me.lblG20)
        Me.grpChannel20.Controls.Add(Me.lblY20)
        Me.grpChannel20.Controls.Add(Me.lblR20)
        Me.grpChannel20.Controls.Add(Me.picSignalOffR20)
        Me.grpChannel20.Controls.Add(Me.picSignalOffY20)
        Me.grpChannel20.Controls.Add(Me.chkGrn20)
        Me.grpChannel20.Controls.Add(Me.picSignalOffG20)
        Me.grpChannel20.Controls.Add(Me.chkYel20)
        Me.grpChannel20.Controls.Add(Me.picSignalOnG20)
        Me.grpChannel20.Controls.Add(Me.chkRed20)
        Me.grpChannel20.Controls.Add(Me.picSignalOnY20)
        Me.grpChannel20.Controls.Add(Me.picSignalOnR20)
        Me.grpChannel20.Controls.Add(Me.txtCh20)
        Me.grpChannel20.Location = New System.Drawing.Point(102, 126)
        Me.grpChannel20.Name = "grpChannel20"
        Me.grpChannel20.Size = New System.Drawing.Size(90, 110)
        Me.grpChannel20.TabIndex = 41
        Me.grpChannel20.TabStop = False
        Me.grpChannel20.Text = "Channel 20"
        Me.lblG20.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblG20.AutoSize = True
        Me.lblG20.Location = New System.Drawing.Point(5, 89)
        Me.lblG20.Name = "lblG20"
        Me.lblG20.Size = New System.Drawing.Size(33, 13)
        Me.lblG20.TabIndex = 43
        Me.lblG20.Text = "IO 11"
        Me.lblY20.AutoSize = True
        Me.lblY20.Location = New System.Drawing.Point(5, 66)
        Me.lblY20.Name = "lblY20"
        Me.lblY20.Size = New System.Drawing.Size(33, 13)
        Me.lblY20.TabIndex = 42
        Me.lblY20.Text = "IO 10"
        Me.lblR20.AutoSize = True
        Me.lblR20.Location = New System.Drawing.Point(5, 43)
        Me.lblR20.Name = "lblR20"
        Me.lblR20.Size = New System.Drawing.Size(27, 13)
        Me.lblR20.TabIndex = 41
        Me.lblR20.Text = "IO 9"
        Me.picSignalOffR20.Image = CType(resources.GetObject("picSignalOffR20.Image"), System.Drawing.Image)
        Me.picSignalOffR20.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOffR20.Name = "picSignalOffR20"
        Me.picSignalOffR20.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffR20.TabIndex = 34
        Me.picSignalOffR20.TabStop = False
        Me.picSignalOffY20.Image = CType(resources.GetObject("picSignalOffY20.Image"), System.Drawing.Image)
        Me.picSignalOffY20.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOffY20.Name = "picSignalOffY20"
        Me.picSignalOffY20.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffY20.TabIndex = 38
        Me.picSignalOffY20.TabStop = False
        Me.chkGrn20.AutoSize = True
        Me.chkGrn20.Location = New System.Drawing.Point(42, 89)
        Me.chkGrn20.Name = "chkGrn20"
        Me.chkGrn20.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkGrn20.Size = New System.Drawing.Size(15, 14)
        Me.chkGrn20.TabIndex = 34
        Me.chkGrn20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkGrn20.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.chkGrn20.UseVisualStyleBackColor = True
        Me.picSignalOffG20.Image = CType(resources.GetObject("picSignalOffG20.Image"), System.Drawing.Image)
        Me.picSignalOffG20.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOffG20.Name = "picSignalOffG20"
        Me.picSignalOffG20.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffG20.TabIndex = 39
        Me.picSignalOffG20.TabStop = False
        Me.chkYel20.AutoSize = True
        Me.chkYel20.Location = New System.Drawing.Point(42, 66)
        Me.chkYel20.Name = "chkYel20"
        Me.chkYel20.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkYel20.Size = New System.Drawing.Size(15, 14)
        Me.chkYel20.TabIndex = 33
        Me.chkYel20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkYel20.UseVisualStyleBackColor = True
        Me.picSignalOnG20.ErrorImage = Nothing
        Me.picSignalOnG20.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG20.InitialImage = Nothing
        Me.picSignalOnG20.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOnG20.Name = "picSignalOnG20"
        Me.picSignalOnG20.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnG20.TabIndex = 29
        Me.picSignalOnG20.TabStop = False
        Me.chkRed20.AutoSize = True
        Me.chkRed20.Location = New System.Drawing.Point(42, 43)
        Me.chkRed20.Name = "chkRed20"
        Me.chkRed20.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkRed20.Size = New System.Drawing.Size(15, 14)
        Me.chkRed20.TabIndex = 32
        Me.chkRed20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkRed20.UseVisualStyleBackColor = True
        Me.picSignalOnY20.ErrorImage = Nothing
        Me.picSignalOnY20.Image = My.Resources.Resources.YellowBallsm
        Me.picSignalOnY20.InitialImage = Nothing
        Me.picSignalOnY20.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOnY20.Name = "picSignalOnY20"
        Me.picSignalOnY20.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnY20.TabIndex = 36
        Me.picSignalOnY20.TabStop = False
        Me.picSignalOnR20.ErrorImage = Nothing
        Me.picSignalOnR20.Image = My.Resources.Resources.RedBallsm
        Me.picSignalOnR20.InitialImage = Nothing
        Me.picSignalOnR20.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOnR20.Name = "picSignalOnR20"
        Me.picSignalOnR20.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnR20.TabIndex = 35
        Me.picSignalOnR20.TabStop = False
        Me.txtCh20.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtCh20.Location = New System.Drawing.Point(5, 15)
        Me.txtCh20.MaxLength = 10
        Me.txtCh20.Multiline = True
        Me.txtCh20.Name = "txtCh20"
        Me.txtCh20.Size = New System.Drawing.Size(70, 20)
        Me.txtCh20.TabIndex = 25
        Me.txtCh20.Text = "<Name>"
        Me.txtCh20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.grpChannel18.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpChannel18.ContextMenuStrip = Me.ContextMenuStripSignals
        Me.grpChannel18.Controls.Add(Me.lblG18)
        Me.grpChannel18.Controls.Add(Me.lblY18)
        Me.grpChannel18.Controls.Add(Me.lblR18)
        Me.grpChannel18.Controls.Add(Me.picSignalOffR18)
        Me.grpChannel18.Controls.Add(Me.picSignalOffY18)
        Me.grpChannel18.Controls.Add(Me.chkGrn18)
        Me.grpChannel18.Controls.Add(Me.picSignalOffG18)
        Me.grpChannel18.Controls.Add(Me.chkYel18)
        Me.grpChannel18.Controls.Add(Me.picSignalOnG18)
        Me.grpChannel18.Controls.Add(Me.chkRed18)
        Me.grpChannel18.Controls.Add(Me.picSignalOnY18)
        Me.grpChannel18.Controls.Add(Me.picSignalOnR18)
        Me.grpChannel18.Controls.Add(Me.txtCh18)
        Me.grpChannel18.Location = New System.Drawing.Point(3, 126)
        Me.grpChannel18.Name = "grpChannel18"
        Me.grpChannel18.Size = New System.Drawing.Size(90, 110)
        Me.grpChannel18.TabIndex = 39
        Me.grpChannel18.TabStop = False
        Me.grpChannel18.Text = "Channel 18"
        Me.lblG18.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblG18.AutoSize = True
        Me.lblG18.Location = New System.Drawing.Point(5, 89)
        Me.lblG18.Name = "lblG18"
        Me.lblG18.Size = New System.Drawing.Size(27, 13)
        Me.lblG18.TabIndex = 43
        Me.lblG18.Text = "IO 5"
        Me.lblY18.AutoSize = True
        Me.lblY18.Location = New System.Drawing.Point(5, 66)
        Me.lblY18.Name = "lblY18"
        Me.lblY18.Size = New System.Drawing.Size(27, 13)
        Me.lblY18.TabIndex = 42
        Me.lblY18.Text = "IO 4"
        Me.lblR18.AutoSize = True
        Me.lblR18.Location = New System.Drawing.Point(5, 43)
        Me.lblR18.Name = "lblR18"
        Me.lblR18.Size = New System.Drawing.Size(27, 13)
        Me.lblR18.TabIndex = 41
        Me.lblR18.Text = "IO 3"
        Me.picSignalOffR18.ErrorImage = Nothing
        Me.picSignalOffR18.Image = CType(resources.GetObject("picSignalOffR18.Image"), System.Drawing.Image)
        Me.picSignalOffR18.InitialImage = Nothing
        Me.picSignalOffR18.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOffR18.Name = "picSignalOffR18"
        Me.picSignalOffR18.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffR18.TabIndex = 34
        Me.picSignalOffR18.TabStop = False
        Me.picSignalOffY18.Image = CType(resources.GetObject("picSignalOffY18.Image"), System.Drawing.Image)
        Me.picSignalOffY18.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOffY18.Name = "picSignalOffY18"
        Me.picSignalOffY18.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffY18.TabIndex = 38
        Me.picSignalOffY18.TabStop = False
        Me.chkGrn18.AutoSize = True
        Me.chkGrn18.Location = New System.Drawing.Point(42, 89)
        Me.chkGrn18.Name = "chkGrn18"
        Me.chkGrn18.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkGrn18.Size = New System.Drawing.Size(15, 14)
        Me.chkGrn18.TabIndex = 34
        Me.chkGrn18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkGrn18.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.chkGrn18.UseVisualStyleBackColor = True
        Me.picSignalOffG18.Image = CType(resources.GetObject("picSignalOffG18.Image"), System.Drawing.Image)
        Me.picSignalOffG18.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOffG18.Name = "picSignalOffG18"
        Me.picSignalOffG18.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffG18.TabIndex = 39
        Me.picSignalOffG18.TabStop = False
        Me.chkYel18.AutoSize = True
        Me.chkYel18.Location = New System.Drawing.Point(42, 66)
        Me.chkYel18.Name = "chkYel18"
        Me.chkYel18.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkYel18.Size = New System.Drawing.Size(15, 14)
        Me.chkYel18.TabIndex = 33
        Me.chkYel18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkYel18.UseVisualStyleBackColor = True
        Me.picSignalOnG18.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG18.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOnG18.Name = "picSignalOnG18"
        Me.picSignalOnG18.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnG18.TabIndex = 29
        Me.picSignalOnG18.TabStop = False
        Me.chkRed18.AutoSize = True
        Me.chkRed18.Location = New System.Drawing.Point(42, 43)
        Me.chkRed18.Name = "chkRed18"
        Me.chkRed18.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkRed18.Size = New System.Drawing.Size(15, 14)
        Me.chkRed18.TabIndex = 32
        Me.chkRed18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkRed18.UseVisualStyleBackColor = True
        Me.picSignalOnY18.Image = My.Resources.Resources.YellowBallsm
        Me.picSignalOnY18.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOnY18.Name = "picSignalOnY18"
        Me.picSignalOnY18.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnY18.TabIndex = 36
        Me.picSignalOnY18.TabStop = False
        Me.picSignalOnR18.Image = My.Resources.Resources.RedBallsm
        Me.picSignalOnR18.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOnR18.Name = "picSignalOnR18"
        Me.picSignalOnR18.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnR18.TabIndex = 35
        Me.picSignalOnR18.TabStop = False
        Me.txtCh18.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtCh18.Location = New System.Drawing.Point(10, 15)
        Me.txtCh18.MaxLength = 10
        Me.txtCh18.Multiline = True
        Me.txtCh18.Name = "txtCh18"
        Me.txtCh18.Size = New System.Drawing.Size(70, 20)
        Me.txtCh18.TabIndex = 25
        Me.txtCh18.Text = "<Name>"
        Me.txtCh18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.grpChannel17.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpChannel17.ContextMenuStrip = Me.ContextMenuStripSignals
        Me.grpChannel17.Controls.Add(Me.lblG17)
        Me.grpChannel17.Controls.Add(Me.lblY17)
        Me.grpChannel17.Controls.Add(Me.lblR17)
        Me.grpChannel17.Controls.Add(Me.picSignalOffR17)
        Me.grpChannel17.Controls.Add(Me.picSignalOffY17)
        Me.grpChannel17.Controls.Add(Me.chkGrn17)
        Me.grpChannel17.Controls.Add(Me.picSignalOffG17)
        Me.grpChannel17.Controls.Add(Me.chkYel17)
        Me.grpChannel17.Controls.Add(Me.picSignalOnG17)
        Me.grpChannel17.Controls.Add(Me.chkRed17)
        Me.grpChannel17.Controls.Add(Me.picSignalOnY17)
        Me.grpChannel17.Controls.Add(Me.picSignalOnR17)
        Me.grpChannel17.Controls.Add(Me.txtCh17)
        Me.grpChannel17.Location = New System.Drawing.Point(6, 10)
        Me.grpChannel17.Name = "grpChannel17"
        Me.grpChannel17.Size = New System.Drawing.Size(90, 110)
        Me.grpChannel17.TabIndex = 38
        Me.grpChannel17.TabStop = False
        Me.grpChannel17.Text = "Channel 17"
        Me.lblG17.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblG17.AutoSize = True
        Me.lblG17.Location = New System.Drawing.Point(5, 89)
        Me.lblG17.Name = "lblG17"
        Me.lblG17.Size = New System.Drawing.Size(27, 13)
        Me.lblG17.TabIndex = 43
        Me.lblG17.Text = "IO 2"
        Me.lblY17.AutoSize = True
        Me.lblY17.Location = New System.Drawing.Point(5, 66)
        Me.lblY17.Name = "lblY17"
        Me.lblY17.Size = New System.Drawing.Size(27, 13)
        Me.lblY17.TabIndex = 42
        Me.lblY17.Text = "IO 1"
        Me.lblR17.AutoSize = True
        Me.lblR17.Location = New System.Drawing.Point(5, 43)
        Me.lblR17.Name = "lblR17"
        Me.lblR17.Size = New System.Drawing.Size(27, 13)
        Me.lblR17.TabIndex = 41
        Me.lblR17.Text = "IO 0"
        Me.picSignalOffR17.ErrorImage = Nothing
        Me.picSignalOffR17.Image = My.Resources.Resources.BallOffsm
        Me.picSignalOffR17.InitialImage = Nothing
        Me.picSignalOffR17.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOffR17.Name = "picSignalOffR17"
        Me.picSignalOffR17.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffR17.TabIndex = 34
        Me.picSignalOffR17.TabStop = False
        Me.picSignalOffY17.Image = CType(resources.GetObject("picSignalOffY17.Image"), System.Drawing.Image)
        Me.picSignalOffY17.InitialImage = CType(resources.GetObject("picSignalOffY17.InitialImage"), System.Drawing.Image)
        Me.picSignalOffY17.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOffY17.Name = "picSignalOffY17"
        Me.picSignalOffY17.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffY17.TabIndex = 38
        Me.picSignalOffY17.TabStop = False
        Me.chkGrn17.AutoSize = True
        Me.chkGrn17.Location = New System.Drawing.Point(42, 89)
        Me.chkGrn17.Name = "chkGrn17"
        Me.chkGrn17.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkGrn17.Size = New System.Drawing.Size(15, 14)
        Me.chkGrn17.TabIndex = 34
        Me.chkGrn17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkGrn17.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.chkGrn17.UseVisualStyleBackColor = True
        Me.picSignalOffG17.Image = My.Resources.Resources.BallOffsm
        Me.picSignalOffG17.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOffG17.Name = "picSignalOffG17"
        Me.picSignalOffG17.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOffG17.TabIndex = 39
        Me.picSignalOffG17.TabStop = False
        Me.chkYel17.AutoSize = True
        Me.chkYel17.Location = New System.Drawing.Point(42, 66)
        Me.chkYel17.Name = "chkYel17"
        Me.chkYel17.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkYel17.Size = New System.Drawing.Size(15, 14)
        Me.chkYel17.TabIndex = 33
        Me.chkYel17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkYel17.UseVisualStyleBackColor = True
        Me.picSignalOnG17.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG17.Location = New System.Drawing.Point(63, 85)
        Me.picSignalOnG17.Name = "picSignalOnG17"
        Me.picSignalOnG17.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnG17.TabIndex = 29
        Me.picSignalOnG17.TabStop = False
        Me.chkRed17.AutoSize = True
        Me.chkRed17.Location = New System.Drawing.Point(42, 43)
        Me.chkRed17.Name = "chkRed17"
        Me.chkRed17.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkRed17.Size = New System.Drawing.Size(15, 14)
        Me.chkRed17.TabIndex = 32
        Me.chkRed17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkRed17.UseVisualStyleBackColor = True
        Me.picSignalOnY17.Image = My.Resources.Resources.YellowBallsm
        Me.picSignalOnY17.Location = New System.Drawing.Point(63, 62)
        Me.picSignalOnY17.Name = "picSignalOnY17"
        Me.picSignalOnY17.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnY17.TabIndex = 36
        Me.picSignalOnY17.TabStop = False
        Me.picSignalOnR17.Image = My.Resources.Resources.RedBallsm
        Me.picSignalOnR17.Location = New System.Drawing.Point(63, 39)
        Me.picSignalOnR17.Name = "picSignalOnR17"
        Me.picSignalOnR17.Size = New System.Drawing.Size(20, 20)
        Me.picSignalOnR17.TabIndex = 35
        Me.picSignalOnR17.TabStop = False
        Me.txtCh17.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtCh17.Location = New System.Drawing.Point(10, 15)
        Me.txtCh17.MaxLength = 10
        Me.txtCh17.Multiline = True
        Me.txtCh17.Name = "txtCh17"
        Me.txtCh17.Size = New System.Drawing.Size(70, 20)
        Me.txtCh17.TabIndex = 25
        Me.txtCh17.Text = "<Name>"
        Me.txtCh17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShapeContainer8
        '
        Me.ShapeContainer8.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer8.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer8.Name = "ShapeContainer8"
        Me.ShapeContainer8.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpSIUOut2_54, Me.shpOutputLED2_59, Me.shpOutputLED2_58, Me.shpOutputLED2_57, Me.shpOutputLED2_56})
        Me.ShapeContainer8.Size = New System.Drawing.Size(949, 266)
        Me.ShapeContainer8.TabIndex = 159
        Me.ShapeContainer8.TabStop = False
        '
        'shpSIUOut2_54
        '
        Me.shpSIUOut2_54.FillColor = System.Drawing.Color.Blue
        Me.shpSIUOut2_54.Location = New System.Drawing.Point(742, 225)
        Me.shpSIUOut2_54.Name = "shpSIUOut2_54"
        Me.shpSIUOut2_54.Size = New System.Drawing.Size(15, 15)
        '
        'shpOutputLED2_59
        '
        Me.shpOutputLED2_59.FillColor = System.Drawing.Color.Blue
        Me.shpOutputLED2_59.Location = New System.Drawing.Point(582, 225)
        Me.shpOutputLED2_59.Name = "shpOutputLED2_59"
        Me.shpOutputLED2_59.Size = New System.Drawing.Size(15, 15)
        '
        'shpOutputLED2_58
        '
        Me.shpOutputLED2_58.FillColor = System.Drawing.Color.Blue
        Me.shpOutputLED2_58.Location = New System.Drawing.Point(432, 225)
        Me.shpOutputLED2_58.Name = "shpOutputLED2_58"
        Me.shpOutputLED2_58.Size = New System.Drawing.Size(15, 15)
        '
        'shpOutputLED2_57
        '
        Me.shpOutputLED2_57.FillColor = System.Drawing.Color.Blue
        Me.shpOutputLED2_57.Location = New System.Drawing.Point(282, 225)
        Me.shpOutputLED2_57.Name = "shpOutputLED2_57"
        Me.shpOutputLED2_57.Size = New System.Drawing.Size(15, 15)
        '
        'shpOutputLED2_56
        '
        Me.shpOutputLED2_56.FillColor = System.Drawing.Color.Blue
        Me.shpOutputLED2_56.Location = New System.Drawing.Point(132, 225)
        Me.shpOutputLED2_56.Name = "shpOutputLED2_56"
        Me.shpOutputLED2_56.Size = New System.Drawing.Size(15, 15)
        '
        'lblOutputSiu2
        '
        Me.lblOutputSiu2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblOutputSiu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOutputSiu2.Location = New System.Drawing.Point(1046, 424)
        Me.lblOutputSiu2.Name = "lblOutputSiu2"
        Me.lblOutputSiu2.Size = New System.Drawing.Size(785, 18)
        Me.lblOutputSiu2.TabIndex = 53
        Me.lblOutputSiu2.Text = "Output SIU #2   (Address=3)"
        Me.lblOutputSiu2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblControls
        '
        Me.lblControls.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblControls.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblControls.Location = New System.Drawing.Point(930, 40)
        Me.lblControls.Name = "lblControls"
        Me.lblControls.Size = New System.Drawing.Size(192, 18)
        Me.lblControls.TabIndex = 54
        Me.lblControls.Text = "SIU Direct Controls"
        Me.lblControls.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BgwSB1Listener
        '
        Me.BgwSB1Listener.WorkerReportsProgress = True
        Me.BgwSB1Listener.WorkerSupportsCancellation = True
        '
        'TimerCuReceiver
        '
        Me.TimerCuReceiver.Interval = 50
        '
        'grpCuDirectControls
        '
        Me.grpCuDirectControls.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpCuDirectControls.Controls.Add(Me.grpReplayControlCu)
        Me.grpCuDirectControls.Controls.Add(Me.grpCMU)
        Me.grpCuDirectControls.Controls.Add(Me.grpSerialLogControlCu)
        Me.grpCuDirectControls.Controls.Add(Me.btnPollCuControl)
        Me.grpCuDirectControls.Controls.Add(Me.btnClearCuCheckboxes)
        Me.grpCuDirectControls.Controls.Add(Me.picCuComm)
        Me.grpCuDirectControls.Controls.Add(Me.lblCuComm)
        Me.grpCuDirectControls.Controls.Add(Me.ShapeContainer9)
        Me.grpCuDirectControls.Location = New System.Drawing.Point(930, 58)
        Me.grpCuDirectControls.Name = "grpCuDirectControls"
        Me.grpCuDirectControls.Size = New System.Drawing.Size(192, 372)
        Me.grpCuDirectControls.TabIndex = 55
        Me.grpCuDirectControls.TabStop = False
        '
        'grpReplayControlCu
        '
        Me.grpReplayControlCu.Controls.Add(Me.btnReplayMode)
        Me.grpReplayControlCu.Controls.Add(Me.btnClearReplayLog)
        Me.grpReplayControlCu.Location = New System.Drawing.Point(20, 173)
        Me.grpReplayControlCu.Name = "grpReplayControlCu"
        Me.grpReplayControlCu.Size = New System.Drawing.Size(151, 73)
        Me.grpReplayControlCu.TabIndex = 15
        Me.grpReplayControlCu.TabStop = False
        Me.grpReplayControlCu.Text = "Replay Control"
        '
        'btnReplayMode
        '
        Me.btnReplayMode.FlatAppearance.BorderColor = System.Drawing.Color.Black
    End Sub

End Class
