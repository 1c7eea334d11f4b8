Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart16()
        Me.shpInputLED2_6.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_6.Location = New System.Drawing.Point(135, 114)
        Me.shpInputLED2_6.Name = "shpInputLED2_6"
        Me.shpInputLED2_6.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED2_7.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_7.Location = New System.Drawing.Point(135, 133)
        Me.shpInputLED2_7.Name = "shpInputLED2_7"
        Me.shpInputLED2_7.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED2_5.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_5.Location = New System.Drawing.Point(135, 95)
        Me.shpInputLED2_5.Name = "shpInputLED2_5"
        Me.shpInputLED2_5.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED2_0.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED2_0.Location = New System.Drawing.Point(135, 0)
        Me.shpInputLED2_0.Name = "shpInputLED2_0"
        Me.shpInputLED2_0.Size = New System.Drawing.Size(15, 15)
        '
        'pnlInputSiu3
        '
        Me.pnlInputSiu3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.pnlInputSiu3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlInputSiu3.Controls.Add(Me.grpInputDET3)
        Me.pnlInputSiu3.Controls.Add(Me.grpInputSIU3)
        Me.pnlInputSiu3.Location = New System.Drawing.Point(0, 450)
        Me.pnlInputSiu3.Name = "pnlInputSiu3"
        Me.pnlInputSiu3.Size = New System.Drawing.Size(870, 573)
        Me.pnlInputSiu3.TabIndex = 63
        '
        'grpInputDET3
        '
        Me.grpInputDET3.Controls.Add(Me.grpDetCtl3)
        Me.grpInputDET3.Controls.Add(Me.grpDetSlot3_6)
        Me.grpInputDET3.Controls.Add(Me.grpDetSlot3_5)
        Me.grpInputDET3.Controls.Add(Me.grpDetSlot3_4)
        Me.grpInputDET3.Controls.Add(Me.grpDetSlot3_2)
        Me.grpInputDET3.Controls.Add(Me.grpDetSlot3_3)
        Me.grpInputDET3.Controls.Add(Me.grpDetSlot3_1)
        Me.grpInputDET3.Controls.Add(Me.ShapeContainer84)
        Me.grpInputDET3.Location = New System.Drawing.Point(6, 269)
        Me.grpInputDET3.Name = "grpInputDET3"
        Me.grpInputDET3.Size = New System.Drawing.Size(774, 265)
        Me.grpInputDET3.TabIndex = 28
        Me.grpInputDET3.TabStop = False
        '
        'grpDetCtl3
        '
        Me.grpDetCtl3.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpDetCtl3.Controls.Add(Me.ShapeContainer139)
        Me.grpDetCtl3.Location = New System.Drawing.Point(604, 10)
        Me.grpDetCtl3.Name = "grpDetCtl3"
        Me.grpDetCtl3.Size = New System.Drawing.Size(163, 250)
        Me.grpDetCtl3.TabIndex = 34
        Me.grpDetCtl3.TabStop = False
        '
        'ShapeContainer139
        '
        Me.ShapeContainer139.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer139.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer139.Name = "ShapeContainer139"
        Me.ShapeContainer139.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED3_54, Me.shpDetLED3_59, Me.shpDetLED3_58, Me.shpDetLED3_57, Me.shpDetLED3_56, Me.shpDetLED3_5, Me.shpDetLED3_4, Me.shpDetLED3_3, Me.shpDetLED3_2, Me.shpDetLED3_1, Me.shpDetLED3_0})
        Me.ShapeContainer139.Size = New System.Drawing.Size(157, 231)
        Me.ShapeContainer139.TabIndex = 0
        Me.ShapeContainer139.TabStop = False
        '
        'shpDetLED3_54
        '
        Me.shpDetLED3_54.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_54.Location = New System.Drawing.Point(137, 212)
        Me.shpDetLED3_54.Name = "shpDetLED3_54"
        Me.shpDetLED3_54.Size = New System.Drawing.Size(12, 12)
        '
        'shpDetLED3_59
        '
        Me.shpDetLED3_59.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_59.Location = New System.Drawing.Point(137, 185)
        Me.shpDetLED3_59.Name = "shpDetLED3_59"
        Me.shpDetLED3_59.Size = New System.Drawing.Size(12, 12)
        '
        'shpDetLED3_58
        '
        Me.shpDetLED3_58.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_58.Location = New System.Drawing.Point(137, 165)
        Me.shpDetLED3_58.Name = "shpDetLED3_58"
        Me.shpDetLED3_58.Size = New System.Drawing.Size(12, 12)
        '
        'shpDetLED3_57
        '
        Me.shpDetLED3_57.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_57.Location = New System.Drawing.Point(137, 145)
        Me.shpDetLED3_57.Name = "shpDetLED3_57"
        Me.shpDetLED3_57.Size = New System.Drawing.Size(12, 12)
        '
        'shpDetLED3_56
        '
        Me.shpDetLED3_56.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_56.Location = New System.Drawing.Point(137, 125)
        Me.shpDetLED3_56.Name = "shpDetLED3_56"
        Me.shpDetLED3_56.Size = New System.Drawing.Size(12, 12)
        '
        'shpDetLED3_5
        '
        Me.shpDetLED3_5.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_5.Location = New System.Drawing.Point(137, 100)
        Me.shpDetLED3_5.Name = "shpDetLED3_5"
        Me.shpDetLED3_5.Size = New System.Drawing.Size(12, 12)
        '
        'shpDetLED3_4
        '
        Me.shpDetLED3_4.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_4.Location = New System.Drawing.Point(137, 80)
        Me.shpDetLED3_4.Name = "shpDetLED3_4"
        Me.shpDetLED3_4.Size = New System.Drawing.Size(12, 12)
        '
        'shpDetLED3_3
        '
        Me.shpDetLED3_3.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_3.Location = New System.Drawing.Point(137, 60)
        Me.shpDetLED3_3.Name = "shpDetLED3_3"
        Me.shpDetLED3_3.Size = New System.Drawing.Size(12, 12)
        '
        'shpDetLED3_2
        '
        Me.shpDetLED3_2.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_2.Location = New System.Drawing.Point(137, 40)
        Me.shpDetLED3_2.Name = "shpDetLED3_2"
        Me.shpDetLED3_2.Size = New System.Drawing.Size(12, 12)
        '
        'shpDetLED3_1
        '
        Me.shpDetLED3_1.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_1.Location = New System.Drawing.Point(137, 20)
        Me.shpDetLED3_1.Name = "shpDetLED3_1"
        Me.shpDetLED3_1.Size = New System.Drawing.Size(12, 12)
        '
        'shpDetLED3_0
        '
        Me.shpDetLED3_0.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_0.Location = New System.Drawing.Point(137, 0)
        Me.shpDetLED3_0.Name = "shpDetLED3_0"
        Me.shpDetLED3_0.Size = New System.Drawing.Size(12, 12)
        '
        'grpDetSlot3_6
        '
        Me.grpDetSlot3_6.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpDetSlot3_6.Controls.Add(Me.grpCh3_24)
        Me.grpDetSlot3_6.Controls.Add(Me.grpCh3_23)
        Me.grpDetSlot3_6.Controls.Add(Me.grpCh3_22)
        Me.grpDetSlot3_6.Controls.Add(Me.grpCh3_21)
        Me.grpDetSlot3_6.Location = New System.Drawing.Point(505, 10)
        Me.grpDetSlot3_6.Name = "grpDetSlot3_6"
        Me.grpDetSlot3_6.Size = New System.Drawing.Size(93, 250)
        Me.grpDetSlot3_6.TabIndex = 33
        Me.grpDetSlot3_6.TabStop = False
        Me.grpDetSlot3_6.Text = "Slot 6"
        '
        'grpCh3_24
        '
        Me.grpCh3_24.Controls.Add(Me.ShapeContainer60)
        Me.grpCh3_24.Location = New System.Drawing.Point(3, 187)
        Me.grpCh3_24.Name = "grpCh3_24"
        Me.grpCh3_24.Size = New System.Drawing.Size(85, 58)
        Me.grpCh3_24.TabIndex = 4
        Me.grpCh3_24.TabStop = False
        Me.grpCh3_24.Text = "Ch 4"
        '
        'ShapeContainer60
        '
        Me.ShapeContainer60.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer60.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer60.Name = "ShapeContainer60"
        Me.ShapeContainer60.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED3_29})
        Me.ShapeContainer60.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer60.TabIndex = 0
        Me.ShapeContainer60.TabStop = False
        '
        'shpDetLED3_29
        '
        Me.shpDetLED3_29.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_29.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED3_29.Name = "shpDetLED3_29"
        Me.shpDetLED3_29.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh3_23
        '
        Me.grpCh3_23.Controls.Add(Me.ShapeContainer61)
        Me.grpCh3_23.Location = New System.Drawing.Point(3, 129)
        Me.grpCh3_23.Name = "grpCh3_23"
        Me.grpCh3_23.Size = New System.Drawing.Size(85, 58)
        Me.grpCh3_23.TabIndex = 3
        Me.grpCh3_23.TabStop = False
        Me.grpCh3_23.Text = "Ch 3"
        '
        'ShapeContainer61
        '
        Me.ShapeContainer61.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer61.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer61.Name = "ShapeContainer61"
        Me.ShapeContainer61.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED3_28})
        Me.ShapeContainer61.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer61.TabIndex = 0
        Me.ShapeContainer61.TabStop = False
        '
        'shpDetLED3_28
        '
        Me.shpDetLED3_28.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_28.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED3_28.Name = "shpDetLED3_28"
        Me.shpDetLED3_28.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh3_22
        '
        Me.grpCh3_22.Controls.Add(Me.ShapeContainer62)
        Me.grpCh3_22.Location = New System.Drawing.Point(3, 71)
        Me.grpCh3_22.Name = "grpCh3_22"
        Me.grpCh3_22.Size = New System.Drawing.Size(85, 58)
        Me.grpCh3_22.TabIndex = 2
        Me.grpCh3_22.TabStop = False
        Me.grpCh3_22.Text = "Ch 2"
        '
        'ShapeContainer62
        '
        Me.ShapeContainer62.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer62.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer62.Name = "ShapeContainer62"
        Me.ShapeContainer62.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED3_27})
        Me.ShapeContainer62.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer62.TabIndex = 0
        Me.ShapeContainer62.TabStop = False
        '
        'shpDetLED3_27
        '
        Me.shpDetLED3_27.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_27.Location = New System.Drawing.Point(59, 21)
        Me.shpDetLED3_27.Name = "shpDetLED3_27"
        Me.shpDetLED3_27.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh3_21
        '
        Me.grpCh3_21.Controls.Add(Me.ShapeContainer63)
        Me.grpCh3_21.Location = New System.Drawing.Point(3, 13)
        Me.grpCh3_21.Name = "grpCh3_21"
        Me.grpCh3_21.Size = New System.Drawing.Size(85, 58)
        Me.grpCh3_21.TabIndex = 1
        Me.grpCh3_21.TabStop = False
        Me.grpCh3_21.Text = "Ch 1"
        '
        'ShapeContainer63
        '
        Me.ShapeContainer63.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer63.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer63.Name = "ShapeContainer63"
        Me.ShapeContainer63.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED3_26})
        Me.ShapeContainer63.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer63.TabIndex = 0
        Me.ShapeContainer63.TabStop = False
        '
        'shpDetLED3_26
        '
        Me.shpDetLED3_26.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_26.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED3_26.Name = "shpDetLED3_26"
        Me.shpDetLED3_26.Size = New System.Drawing.Size(12, 12)
        '
        'grpDetSlot3_5
        '
        Me.grpDetSlot3_5.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpDetSlot3_5.Controls.Add(Me.grpCh3_20)
        Me.grpDetSlot3_5.Controls.Add(Me.grpCh3_19)
        Me.grpDetSlot3_5.Controls.Add(Me.grpCh3_18)
        Me.grpDetSlot3_5.Controls.Add(Me.grpCh3_17)
        Me.grpDetSlot3_5.Location = New System.Drawing.Point(405, 10)
        Me.grpDetSlot3_5.Name = "grpDetSlot3_5"
        Me.grpDetSlot3_5.Size = New System.Drawing.Size(93, 250)
        Me.grpDetSlot3_5.TabIndex = 32
        Me.grpDetSlot3_5.TabStop = False
        Me.grpDetSlot3_5.Text = "Slot 5"
        '
        'grpCh3_20
        '
        Me.grpCh3_20.Controls.Add(Me.ShapeContainer64)
        Me.grpCh3_20.Location = New System.Drawing.Point(3, 187)
        Me.grpCh3_20.Name = "grpCh3_20"
        Me.grpCh3_20.Size = New System.Drawing.Size(85, 58)
        Me.grpCh3_20.TabIndex = 4
        Me.grpCh3_20.TabStop = False
        Me.grpCh3_20.Text = "Ch 4"
        '
        'ShapeContainer64
        '
        Me.ShapeContainer64.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer64.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer64.Name = "ShapeContainer64"
        Me.ShapeContainer64.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED3_25})
        Me.ShapeContainer64.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer64.TabIndex = 0
        Me.ShapeContainer64.TabStop = False
        '
        'shpDetLED3_25
        '
        Me.shpDetLED3_25.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_25.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED3_25.Name = "shpDetLED3_25"
        Me.shpDetLED3_25.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh3_19
        '
        Me.grpCh3_19.Controls.Add(Me.ShapeContainer65)
        Me.grpCh3_19.Location = New System.Drawing.Point(3, 129)
        Me.grpCh3_19.Name = "grpCh3_19"
        Me.grpCh3_19.Size = New System.Drawing.Size(85, 58)
        Me.grpCh3_19.TabIndex = 3
        Me.grpCh3_19.TabStop = False
        Me.grpCh3_19.Text = "Ch 3"
        '
        'ShapeContainer65
        '
        Me.ShapeContainer65.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer65.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer65.Name = "ShapeContainer65"
        Me.ShapeContainer65.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED3_24})
        Me.ShapeContainer65.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer65.TabIndex = 0
        Me.ShapeContainer65.TabStop = False
        '
        'shpDetLED3_24
        '
        Me.shpDetLED3_24.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_24.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED3_24.Name = "shpDetLED3_24"
        Me.shpDetLED3_24.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh3_18
        '
        Me.grpCh3_18.Controls.Add(Me.ShapeContainer66)
        Me.grpCh3_18.Location = New System.Drawing.Point(3, 71)
        Me.grpCh3_18.Name = "grpCh3_18"
        Me.grpCh3_18.Size = New System.Drawing.Size(85, 58)
        Me.grpCh3_18.TabIndex = 2
        Me.grpCh3_18.TabStop = False
        Me.grpCh3_18.Text = "Ch 2"
        '
        'ShapeContainer66
        '
        Me.ShapeContainer66.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer66.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer66.Name = "ShapeContainer66"
        Me.ShapeContainer66.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED3_23})
        Me.ShapeContainer66.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer66.TabIndex = 0
        Me.ShapeContainer66.TabStop = False
        '
        'shpDetLED3_23
        '
        Me.shpDetLED3_23.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_23.Location = New System.Drawing.Point(59, 21)
        Me.shpDetLED3_23.Name = "shpDetLED3_23"
        Me.shpDetLED3_23.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh3_17
        '
        Me.grpCh3_17.Controls.Add(Me.ShapeContainer67)
        Me.grpCh3_17.Location = New System.Drawing.Point(3, 13)
        Me.grpCh3_17.Name = "grpCh3_17"
        Me.grpCh3_17.Size = New System.Drawing.Size(85, 58)
        Me.grpCh3_17.TabIndex = 1
        Me.grpCh3_17.TabStop = False
        Me.grpCh3_17.Text = "Ch 1"
        '
        'ShapeContainer67
        '
        Me.ShapeContainer67.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer67.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer67.Name = "ShapeContainer67"
        Me.ShapeContainer67.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED3_22})
        Me.ShapeContainer67.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer67.TabIndex = 0
        Me.ShapeContainer67.TabStop = False
        '
        'shpDetLED3_22
        '
        Me.shpDetLED3_22.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_22.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED3_22.Name = "shpDetLED3_22"
        Me.shpDetLED3_22.Size = New System.Drawing.Size(12, 12)
        '
        'grpDetSlot3_4
        '
        Me.grpDetSlot3_4.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpDetSlot3_4.Controls.Add(Me.grpCh3_16)
        Me.grpDetSlot3_4.Controls.Add(Me.grpCh3_15)
        Me.grpDetSlot3_4.Controls.Add(Me.grpCh3_14)
        Me.grpDetSlot3_4.Controls.Add(Me.grpCh3_13)
        Me.grpDetSlot3_4.Location = New System.Drawing.Point(305, 10)
        Me.grpDetSlot3_4.Name = "grpDetSlot3_4"
        Me.grpDetSlot3_4.Size = New System.Drawing.Size(93, 250)
        Me.grpDetSlot3_4.TabIndex = 31
        Me.grpDetSlot3_4.TabStop = False
        Me.grpDetSlot3_4.Text = "Slot 4"
        '
        'grpCh3_16
        '
        Me.grpCh3_16.Controls.Add(Me.ShapeContainer68)
        Me.grpCh3_16.Location = New System.Drawing.Point(3, 187)
        Me.grpCh3_16.Name = "grpCh3_16"
        Me.grpCh3_16.Size = New System.Drawing.Size(85, 58)
        Me.grpCh3_16.TabIndex = 4
        Me.grpCh3_16.TabStop = False
        Me.grpCh3_16.Text = "Ch 4"
        '
        'ShapeContainer68
        '
        Me.ShapeContainer68.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer68.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer68.Name = "ShapeContainer68"
        Me.ShapeContainer68.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED3_21})
        Me.ShapeContainer68.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer68.TabIndex = 0
        Me.ShapeContainer68.TabStop = False
        '
        'shpDetLED3_21
        '
        Me.shpDetLED3_21.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_21.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED3_21.Name = "shpDetLED3_21"
        Me.shpDetLED3_21.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh3_15
        '
        Me.grpCh3_15.Controls.Add(Me.ShapeContainer69)
        Me.grpCh3_15.Location = New System.Drawing.Point(3, 129)
        Me.grpCh3_15.Name = "grpCh3_15"
        Me.grpCh3_15.Size = New System.Drawing.Size(85, 58)
        Me.grpCh3_15.TabIndex = 3
        Me.grpCh3_15.TabStop = False
        Me.grpCh3_15.Text = "Ch 3"
        '
        'ShapeContainer69
        '
        Me.ShapeContainer69.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer69.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer69.Name = "ShapeContainer69"
        Me.ShapeContainer69.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED3_20})
        Me.ShapeContainer69.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer69.TabIndex = 0
        Me.ShapeContainer69.TabStop = False
        '
        'shpDetLED3_20
        '
        Me.shpDetLED3_20.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_20.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED3_20.Name = "shpDetLED3_20"
        Me.shpDetLED3_20.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh3_14
        '
        Me.grpCh3_14.Controls.Add(Me.ShapeContainer70)
        Me.grpCh3_14.Location = New System.Drawing.Point(3, 71)
        Me.grpCh3_14.Name = "grpCh3_14"
        Me.grpCh3_14.Size = New System.Drawing.Size(85, 58)
        Me.grpCh3_14.TabIndex = 2
        Me.grpCh3_14.TabStop = False
        Me.grpCh3_14.Text = "Ch 2"
        '
        'ShapeContainer70
        '
        Me.ShapeContainer70.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer70.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer70.Name = "ShapeContainer70"
        Me.ShapeContainer70.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED3_19})
        Me.ShapeContainer70.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer70.TabIndex = 0
        Me.ShapeContainer70.TabStop = False
        '
        'shpDetLED3_19
        '
        Me.shpDetLED3_19.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_19.Location = New System.Drawing.Point(59, 21)
        Me.shpDetLED3_19.Name = "shpDetLED3_19"
        Me.shpDetLED3_19.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh3_13
        '
        Me.grpCh3_13.Controls.Add(Me.ShapeContainer71)
        Me.grpCh3_13.Location = New System.Drawing.Point(3, 13)
        Me.grpCh3_13.Name = "grpCh3_13"
        Me.grpCh3_13.Size = New System.Drawing.Size(85, 58)
        Me.grpCh3_13.TabIndex = 1
        Me.grpCh3_13.TabStop = False
        Me.grpCh3_13.Text = "Ch 1"
        '
        'ShapeContainer71
        '
        Me.ShapeContainer71.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer71.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer71.Name = "ShapeContainer71"
        Me.ShapeContainer71.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED3_18})
        Me.ShapeContainer71.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer71.TabIndex = 0
        Me.ShapeContainer71.TabStop = False
        '
        'shpDetLED3_18
        '
        Me.shpDetLED3_18.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_18.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED3_18.Name = "shpDetLED3_18"
        Me.shpDetLED3_18.Size = New System.Drawing.Size(12, 12)
        '
        'grpDetSlot3_2
        '
        Me.grpDetSlot3_2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpDetSlot3_2.Controls.Add(Me.grpCh3_8)
        Me.grpDetSlot3_2.Controls.Add(Me.grpCh3_7)
        Me.grpDetSlot3_2.Controls.Add(Me.grpCh3_6)
        Me.grpDetSlot3_2.Controls.Add(Me.grpCh3_5)
        Me.grpDetSlot3_2.Location = New System.Drawing.Point(105, 10)
        Me.grpDetSlot3_2.Name = "grpDetSlot3_2"
        Me.grpDetSlot3_2.Size = New System.Drawing.Size(93, 250)
        Me.grpDetSlot3_2.TabIndex = 30
        Me.grpDetSlot3_2.TabStop = False
        Me.grpDetSlot3_2.Text = "Slot 2"
        '
        'grpCh3_8
        '
        Me.grpCh3_8.Controls.Add(Me.ShapeContainer72)
        Me.grpCh3_8.Location = New System.Drawing.Point(3, 187)
        Me.grpCh3_8.Name = "grpCh3_8"
        Me.grpCh3_8.Size = New System.Drawing.Size(85, 58)
        Me.grpCh3_8.TabIndex = 4
        Me.grpCh3_8.TabStop = False
        Me.grpCh3_8.Text = "Ch 4"
        '
        'ShapeContainer72
        '
        Me.ShapeContainer72.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer72.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer72.Name = "ShapeContainer72"
        Me.ShapeContainer72.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED3_13})
        Me.ShapeContainer72.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer72.TabIndex = 0
        Me.ShapeContainer72.TabStop = False
        '
        'shpDetLED3_13
        '
        Me.shpDetLED3_13.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_13.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED3_13.Name = "shpDetLED3_13"
        Me.shpDetLED3_13.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh3_7
        '
        Me.grpCh3_7.Controls.Add(Me.ShapeContainer73)
        Me.grpCh3_7.Location = New System.Drawing.Point(3, 129)
        Me.grpCh3_7.Name = "grpCh3_7"
        Me.grpCh3_7.Size = New System.Drawing.Size(85, 58)
        Me.grpCh3_7.TabIndex = 3
        Me.grpCh3_7.TabStop = False
        Me.grpCh3_7.Text = "Ch 3"
        '
        'ShapeContainer73
        '
        Me.ShapeContainer73.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer73.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer73.Name = "ShapeContainer73"
        Me.ShapeContainer73.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED3_12})
        Me.ShapeContainer73.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer73.TabIndex = 0
        Me.ShapeContainer73.TabStop = False
        '
        'shpDetLED3_12
        '
        Me.shpDetLED3_12.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_12.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED3_12.Name = "shpDetLED3_12"
        Me.shpDetLED3_12.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh3_6
        '
        Me.grpCh3_6.Controls.Add(Me.ShapeContainer74)
        Me.grpCh3_6.Location = New System.Drawing.Point(3, 71)
        Me.grpCh3_6.Name = "grpCh3_6"
        Me.grpCh3_6.Size = New System.Drawing.Size(85, 58)
        Me.grpCh3_6.TabIndex = 2
        Me.grpCh3_6.TabStop = False
        Me.grpCh3_6.Text = "Ch 2"
        '
        'ShapeContainer74
        '
        Me.ShapeContainer74.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer74.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer74.Name = "ShapeContainer74"
        Me.ShapeContainer74.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED3_11})
        Me.ShapeContainer74.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer74.TabIndex = 0
        Me.ShapeContainer74.TabStop = False
        '
        'shpDetLED3_11
        '
        Me.shpDetLED3_11.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_11.Location = New System.Drawing.Point(59, 21)
        Me.shpDetLED3_11.Name = "shpDetLED3_11"
        Me.shpDetLED3_11.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh3_5
        '
        Me.grpCh3_5.Controls.Add(Me.ShapeContainer75)
        Me.grpCh3_5.Location = New System.Drawing.Point(3, 13)
        Me.grpCh3_5.Name = "grpCh3_5"
        Me.grpCh3_5.Size = New System.Drawing.Size(85, 58)
        Me.grpCh3_5.TabIndex = 1
        Me.grpCh3_5.TabStop = False
        Me.grpCh3_5.Text = "Ch 1"
        '
        'ShapeContainer75
        '
        Me.ShapeContainer75.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer75.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer75.Name = "ShapeContainer75"
        Me.ShapeContainer75.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED3_10})
        Me.ShapeContainer75.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer75.TabIndex = 0
        Me.ShapeContainer75.TabStop = False
        '
        'shpDetLED3_10
        '
        Me.shpDetLED3_10.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_10.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED3_10.Name = "shpDetLED3_10"
        Me.shpDetLED3_10.Size = New System.Drawing.Size(12, 12)
        '
        'grpDetSlot3_3
        '
        Me.grpDetSlot3_3.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpDetSlot3_3.Controls.Add(Me.grpCh3_12)
        Me.grpDetSlot3_3.Controls.Add(Me.grpCh3_11)
        Me.grpDetSlot3_3.Controls.Add(Me.grpCh3_10)
        Me.grpDetSlot3_3.Controls.Add(Me.grpCh3_9)
        Me.grpDetSlot3_3.Location = New System.Drawing.Point(205, 10)
        Me.grpDetSlot3_3.Name = "grpDetSlot3_3"
        Me.grpDetSlot3_3.Size = New System.Drawing.Size(93, 250)
        Me.grpDetSlot3_3.TabIndex = 29
        Me.grpDetSlot3_3.TabStop = False
        Me.grpDetSlot3_3.Text = "Slot 3"
        '
        'grpCh3_12
        '
        Me.grpCh3_12.Controls.Add(Me.ShapeContainer76)
        Me.grpCh3_12.Location = New System.Drawing.Point(3, 187)
        Me.grpCh3_12.Name = "grpCh3_12"
        Me.grpCh3_12.Size = New System.Drawing.Size(85, 58)
        Me.grpCh3_12.TabIndex = 4
        Me.grpCh3_12.TabStop = False
        Me.grpCh3_12.Text = "Ch 4"
        '
        'ShapeContainer76
        '
        Me.ShapeContainer76.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer76.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer76.Name = "ShapeContainer76"
        Me.ShapeContainer76.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED3_17})
        Me.ShapeContainer76.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer76.TabIndex = 0
        Me.ShapeContainer76.TabStop = False
        '
        'shpDetLED3_17
        '
        Me.shpDetLED3_17.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_17.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED3_17.Name = "shpDetLED3_17"
        Me.shpDetLED3_17.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh3_11
        '
        Me.grpCh3_11.Controls.Add(Me.ShapeContainer77)
        Me.grpCh3_11.Location = New System.Drawing.Point(3, 129)
        Me.grpCh3_11.Name = "grpCh3_11"
        Me.grpCh3_11.Size = New System.Drawing.Size(85, 58)
        Me.grpCh3_11.TabIndex = 3
        Me.grpCh3_11.TabStop = False
        Me.grpCh3_11.Text = "Ch 3"
        '
        'ShapeContainer77
        '
        Me.ShapeContainer77.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer77.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer77.Name = "ShapeContainer77"
        Me.ShapeContainer77.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED3_16})
        Me.ShapeContainer77.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer77.TabIndex = 0
        Me.ShapeContainer77.TabStop = False
        '
        'shpDetLED3_16
        '
        Me.shpDetLED3_16.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_16.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED3_16.Name = "shpDetLED3_16"
        Me.shpDetLED3_16.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh3_10
        '
        Me.grpCh3_10.Controls.Add(Me.ShapeContainer78)
        Me.grpCh3_10.Location = New System.Drawing.Point(3, 71)
        Me.grpCh3_10.Name = "grpCh3_10"
        Me.grpCh3_10.Size = New System.Drawing.Size(85, 58)
        Me.grpCh3_10.TabIndex = 2
        Me.grpCh3_10.TabStop = False
        Me.grpCh3_10.Text = "Ch 2"
        '
        'ShapeContainer78
        '
        Me.ShapeContainer78.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer78.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer78.Name = "ShapeContainer78"
        Me.ShapeContainer78.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED3_15})
        Me.ShapeContainer78.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer78.TabIndex = 0
        Me.ShapeContainer78.TabStop = False
        '
        'shpDetLED3_15
        '
        Me.shpDetLED3_15.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_15.Location = New System.Drawing.Point(59, 21)
        Me.shpDetLED3_15.Name = "shpDetLED3_15"
        Me.shpDetLED3_15.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh3_9
        '
        Me.grpCh3_9.Controls.Add(Me.ShapeContainer79)
        Me.grpCh3_9.Location = New System.Drawing.Point(3, 13)
        Me.grpCh3_9.Name = "grpCh3_9"
        Me.grpCh3_9.Size = New System.Drawing.Size(85, 58)
        Me.grpCh3_9.TabIndex = 1
        Me.grpCh3_9.TabStop = False
        Me.grpCh3_9.Text = "Ch 1"
        '
        'ShapeContainer79
        '
        Me.ShapeContainer79.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer79.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer79.Name = "ShapeContainer79"
        Me.ShapeContainer79.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED3_14})
        Me.ShapeContainer79.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer79.TabIndex = 0
        Me.ShapeContainer79.TabStop = False
        '
        'shpDetLED3_14
        '
        Me.shpDetLED3_14.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_14.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED3_14.Name = "shpDetLED3_14"
        Me.shpDetLED3_14.Size = New System.Drawing.Size(12, 12)
        '
        'grpDetSlot3_1
        '
        Me.grpDetSlot3_1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpDetSlot3_1.Controls.Add(Me.grpCh3_4)
        Me.grpDetSlot3_1.Controls.Add(Me.grpCh3_3)
        Me.grpDetSlot3_1.Controls.Add(Me.grpCh3_2)
        Me.grpDetSlot3_1.Controls.Add(Me.grpCh3_1)
        Me.grpDetSlot3_1.Location = New System.Drawing.Point(5, 10)
        Me.grpDetSlot3_1.Name = "grpDetSlot3_1"
        Me.grpDetSlot3_1.Size = New System.Drawing.Size(93, 250)
        Me.grpDetSlot3_1.TabIndex = 26
        Me.grpDetSlot3_1.TabStop = False
        Me.grpDetSlot3_1.Text = "Slot 1"
        '
        'grpCh3_4
        '
        Me.grpCh3_4.Controls.Add(Me.ShapeContainer80)
        Me.grpCh3_4.Location = New System.Drawing.Point(3, 187)
        Me.grpCh3_4.Name = "grpCh3_4"
        Me.grpCh3_4.Size = New System.Drawing.Size(85, 58)
        Me.grpCh3_4.TabIndex = 4
        Me.grpCh3_4.TabStop = False
        Me.grpCh3_4.Text = "Ch 4"
        '
        'ShapeContainer80
        '
        Me.ShapeContainer80.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer80.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer80.Name = "ShapeContainer80"
        Me.ShapeContainer80.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED3_9})
        Me.ShapeContainer80.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer80.TabIndex = 0
        Me.ShapeContainer80.TabStop = False
        '
        'shpDetLED3_9
        '
        Me.shpDetLED3_9.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_9.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED3_9.Name = "shpDetLED3_9"
        Me.shpDetLED3_9.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh3_3
        '
        Me.grpCh3_3.Controls.Add(Me.ShapeContainer81)
        Me.grpCh3_3.Location = New System.Drawing.Point(3, 129)
        Me.grpCh3_3.Name = "grpCh3_3"
        Me.grpCh3_3.Size = New System.Drawing.Size(85, 58)
        Me.grpCh3_3.TabIndex = 3
        Me.grpCh3_3.TabStop = False
        Me.grpCh3_3.Text = "Ch 3"
        '
        'ShapeContainer81
        '
        Me.ShapeContainer81.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer81.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer81.Name = "ShapeContainer81"
        Me.ShapeContainer81.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED3_8})
        Me.ShapeContainer81.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer81.TabIndex = 0
        Me.ShapeContainer81.TabStop = False
        '
        'shpDetLED3_8
        '
        Me.shpDetLED3_8.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_8.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED3_8.Name = "shpDetLED3_8"
        Me.shpDetLED3_8.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh3_2
        '
        Me.grpCh3_2.Controls.Add(Me.ShapeContainer82)
        Me.grpCh3_2.Location = New System.Drawing.Point(3, 71)
        Me.grpCh3_2.Name = "grpCh3_2"
        Me.grpCh3_2.Size = New System.Drawing.Size(85, 58)
        Me.grpCh3_2.TabIndex = 2
        Me.grpCh3_2.TabStop = False
        Me.grpCh3_2.Text = "Ch 2"
        '
        'ShapeContainer82
        '
        Me.ShapeContainer82.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer82.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer82.Name = "ShapeContainer82"
        Me.ShapeContainer82.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED3_7})
        Me.ShapeContainer82.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer82.TabIndex = 0
        Me.ShapeContainer82.TabStop = False
        '
        'shpDetLED3_7
        '
        Me.shpDetLED3_7.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_7.Location = New System.Drawing.Point(59, 21)
        Me.shpDetLED3_7.Name = "shpDetLED3_7"
        Me.shpDetLED3_7.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh3_1
        '
        Me.grpCh3_1.Controls.Add(Me.ShapeContainer83)
        Me.grpCh3_1.Location = New System.Drawing.Point(3, 13)
        Me.grpCh3_1.Name = "grpCh3_1"
        Me.grpCh3_1.Size = New System.Drawing.Size(85, 58)
        Me.grpCh3_1.TabIndex = 1
        Me.grpCh3_1.TabStop = False
        Me.grpCh3_1.Text = "Ch 1"
        '
        'ShapeContainer83
        '
        Me.ShapeContainer83.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer83.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer83.Name = "ShapeContainer83"
        Me.ShapeContainer83.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED3_6})
        Me.ShapeContainer83.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer83.TabIndex = 0
        Me.ShapeContainer83.TabStop = False
        '
        'shpDetLED3_6
        '
        Me.shpDetLED3_6.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_6.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED3_6.Name = "shpDetLED3_6"
        Me.shpDetLED3_6.Size = New System.Drawing.Size(12, 12)
        '
        'ShapeContainer84
        '
        Me.ShapeContainer84.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer84.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer84.Name = "ShapeContainer84"
        Me.ShapeContainer84.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED3_55, Me.shpDetLED3_53, Me.shpDetLED3_52, Me.shpDetLED3_51, Me.shpDetLED3_50, Me.shpDetLED3_49, Me.shpDetLED3_48, Me.shpDetLED3_47, Me.shpDetLED3_46, Me.shpDetLED3_45, Me.shpDetLED3_44, Me.shpDetLED3_43, Me.shpDetLED3_42, Me.shpDetLED3_41, Me.shpDetLED3_40, Me.shpDetLED3_39, Me.shpDetLED3_38, Me.shpDetLED3_37, Me.shpDetLED3_36, Me.shpDetLED3_35, Me.shpDetLED3_34, Me.shpDetLED3_33, Me.shpDetLED3_32, Me.shpDetLED3_31, Me.shpDetLED3_30})
        Me.ShapeContainer84.Size = New System.Drawing.Size(768, 246)
        Me.ShapeContainer84.TabIndex = 28
        Me.ShapeContainer84.TabStop = False
        '
        'shpDetLED3_55
        '
        Me.shpDetLED3_55.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_55.Location = New System.Drawing.Point(437, 39)
        Me.shpDetLED3_55.Name = "shpDetLED3_55"
        Me.shpDetLED3_55.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED3_55.Visible = False
        '
        'shpDetLED3_53
        '
        Me.shpDetLED3_53.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_53.Location = New System.Drawing.Point(416, 189)
        Me.shpDetLED3_53.Name = "shpDetLED3_53"
        Me.shpDetLED3_53.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED3_53.Visible = False
        '
        'shpDetLED3_52
        '
        Me.shpDetLED3_52.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_52.Location = New System.Drawing.Point(416, 169)
        Me.shpDetLED3_52.Name = "shpDetLED3_52"
        Me.shpDetLED3_52.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED3_52.Visible = False
        '
        'shpDetLED3_51
        '
        Me.shpDetLED3_51.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_51.Location = New System.Drawing.Point(416, 139)
        Me.shpDetLED3_51.Name = "shpDetLED3_51"
        Me.shpDetLED3_51.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED3_51.Visible = False
        '
        'shpDetLED3_50
        '
        Me.shpDetLED3_50.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_50.Location = New System.Drawing.Point(416, 119)
        Me.shpDetLED3_50.Name = "shpDetLED3_50"
        Me.shpDetLED3_50.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED3_50.Visible = False
        '
        'shpDetLED3_49
        '
        Me.shpDetLED3_49.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_49.Location = New System.Drawing.Point(416, 99)
        Me.shpDetLED3_49.Name = "shpDetLED3_49"
        Me.shpDetLED3_49.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED3_49.Visible = False
        '
        'shpDetLED3_48
        '
        Me.shpDetLED3_48.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_48.Location = New System.Drawing.Point(416, 79)
        Me.shpDetLED3_48.Name = "shpDetLED3_48"
        Me.shpDetLED3_48.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED3_48.Visible = False
        '
        'shpDetLED3_47
        '
        Me.shpDetLED3_47.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_47.Location = New System.Drawing.Point(416, 59)
        Me.shpDetLED3_47.Name = "shpDetLED3_47"
        Me.shpDetLED3_47.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED3_47.Visible = False
        '
        'shpDetLED3_46
        '
        Me.shpDetLED3_46.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_46.Location = New System.Drawing.Point(416, 39)
        Me.shpDetLED3_46.Name = "shpDetLED3_46"
        Me.shpDetLED3_46.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED3_46.Visible = False
        '
        'shpDetLED3_45
        '
        Me.shpDetLED3_45.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_45.Location = New System.Drawing.Point(397, 190)
        Me.shpDetLED3_45.Name = "shpDetLED3_45"
        Me.shpDetLED3_45.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED3_45.Visible = False
        '
        'shpDetLED3_44
        '
        Me.shpDetLED3_44.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_44.Location = New System.Drawing.Point(397, 170)
        Me.shpDetLED3_44.Name = "shpDetLED3_44"
        Me.shpDetLED3_44.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED3_44.Visible = False
        '
        'shpDetLED3_43
        '
        Me.shpDetLED3_43.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_43.Location = New System.Drawing.Point(397, 140)
        Me.shpDetLED3_43.Name = "shpDetLED3_43"
        Me.shpDetLED3_43.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED3_43.Visible = False
        '
        'shpDetLED3_42
        '
        Me.shpDetLED3_42.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_42.Location = New System.Drawing.Point(397, 120)
        Me.shpDetLED3_42.Name = "shpDetLED3_42"
        Me.shpDetLED3_42.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED3_42.Visible = False
        '
        'shpDetLED3_41
        '
        Me.shpDetLED3_41.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_41.Location = New System.Drawing.Point(397, 100)
        Me.shpDetLED3_41.Name = "shpDetLED3_41"
        Me.shpDetLED3_41.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED3_41.Visible = False
        '
        'shpDetLED3_40
        '
        Me.shpDetLED3_40.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_40.Location = New System.Drawing.Point(397, 80)
        Me.shpDetLED3_40.Name = "shpDetLED3_40"
        Me.shpDetLED3_40.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED3_40.Visible = False
        '
        'shpDetLED3_39
        '
        Me.shpDetLED3_39.FillColor = System.Drawing.Color.Blue
    End Sub

End Class
