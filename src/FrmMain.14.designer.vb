Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        '
        'shpDetLED3_39
        '
        Me.shpDetLED3_39.Location = New System.Drawing.Point(397, 60)
        Me.shpDetLED3_39.Name = "shpDetLED3_39"
        Me.shpDetLED3_39.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED3_39.Visible = False
        '
        'shpDetLED3_38
        '
        Me.shpDetLED3_38.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_38.Location = New System.Drawing.Point(397, 40)
        Me.shpDetLED3_38.Name = "shpDetLED3_38"
        Me.shpDetLED3_38.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED3_38.Visible = False
        '
        'shpDetLED3_37
        '
        Me.shpDetLED3_37.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_37.Location = New System.Drawing.Point(378, 190)
        Me.shpDetLED3_37.Name = "shpDetLED3_37"
        Me.shpDetLED3_37.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED3_37.Visible = False
        '
        'shpDetLED3_36
        '
        Me.shpDetLED3_36.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_36.Location = New System.Drawing.Point(378, 170)
        Me.shpDetLED3_36.Name = "shpDetLED3_36"
        Me.shpDetLED3_36.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED3_36.Visible = False
        '
        'shpDetLED3_35
        '
        Me.shpDetLED3_35.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_35.Location = New System.Drawing.Point(378, 140)
        Me.shpDetLED3_35.Name = "shpDetLED3_35"
        Me.shpDetLED3_35.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED3_35.Visible = False
        '
        'shpDetLED3_34
        '
        Me.shpDetLED3_34.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_34.Location = New System.Drawing.Point(378, 120)
        Me.shpDetLED3_34.Name = "shpDetLED3_34"
        Me.shpDetLED3_34.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED3_34.Visible = False
        '
        'shpDetLED3_33
        '
        Me.shpDetLED3_33.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_33.Location = New System.Drawing.Point(378, 100)
        Me.shpDetLED3_33.Name = "shpDetLED3_33"
        Me.shpDetLED3_33.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED3_33.Visible = False
        '
        'shpDetLED3_32
        '
        Me.shpDetLED3_32.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_32.Location = New System.Drawing.Point(378, 80)
        Me.shpDetLED3_32.Name = "shpDetLED3_32"
        Me.shpDetLED3_32.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED3_32.Visible = False
        '
        'shpDetLED3_31
        '
        Me.shpDetLED3_31.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_31.Location = New System.Drawing.Point(378, 60)
        Me.shpDetLED3_31.Name = "shpDetLED3_31"
        Me.shpDetLED3_31.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED3_31.Visible = False
        '
        'shpDetLED3_30
        '
        Me.shpDetLED3_30.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED3_30.Location = New System.Drawing.Point(378, 40)
        Me.shpDetLED3_30.Name = "shpDetLED3_30"
        Me.shpDetLED3_30.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED3_30.Visible = False
        '
        'grpInputSIU3
        '
        Me.grpInputSIU3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpInputSIU3.Controls.Add(Me.btnHideSiu3)
        Me.grpInputSIU3.Controls.Add(Me.lblSIUopto3_4)
        Me.grpInputSIU3.Controls.Add(Me.lblSIUopto3_3)
        Me.grpInputSIU3.Controls.Add(Me.lblSIUopto3_2)
        Me.grpInputSIU3.Controls.Add(Me.lblSIUopto3_1)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_55)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_55)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_59)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_58)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_57)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_56)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_54)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_54)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_26)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_4)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_1)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_3)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_2)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_4)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_1)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_2)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_3)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_0)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_59)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_58)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_57)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_56)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_28)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_30)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_53)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_53)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_52)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_52)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_51)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_50)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_51)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_50)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_49)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_48)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_47)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_49)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_48)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_47)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_46)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_45)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_46)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_45)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_44)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_43)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_42)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_44)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_43)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_42)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_41)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_40)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_41)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_40)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_39)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_38)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_37)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_39)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_38)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_37)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_36)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_35)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_36)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_35)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_34)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_33)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_32)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_34)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_33)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_32)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_31)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_30)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_31)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_29)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_28)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_27)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_29)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_27)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_26)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_25)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_25)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_24)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_23)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_22)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_24)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_23)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_22)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_21)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_20)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_21)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_20)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_19)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_18)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_17)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_19)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_18)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_17)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_16)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_15)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_16)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_15)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_14)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_13)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_12)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_14)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_13)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_12)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_11)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_10)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_11)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_10)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_9)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_8)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_7)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_9)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_8)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_7)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_6)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_5)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_6)
        Me.grpInputSIU3.Controls.Add(Me.txtSIU3_5)
        Me.grpInputSIU3.Controls.Add(Me.chkSIU3_0)
        Me.grpInputSIU3.Controls.Add(Me.ShapeContainer3)
        Me.grpInputSIU3.Location = New System.Drawing.Point(5, 5)
        Me.grpInputSIU3.Name = "grpInputSIU3"
        Me.grpInputSIU3.Size = New System.Drawing.Size(858, 258)
        Me.grpInputSIU3.TabIndex = 25
        Me.grpInputSIU3.TabStop = False
        '
        'btnHideSiu3
        '
        Me.btnHideSiu3.Location = New System.Drawing.Point(795, 232)
        Me.btnHideSiu3.Name = "btnHideSiu3"
        Me.btnHideSiu3.Size = New System.Drawing.Size(55, 20)
        Me.btnHideSiu3.TabIndex = 176
        Me.btnHideSiu3.Text = "Hide"
        Me.btnHideSiu3.UseVisualStyleBackColor = True
        '
        'lblSIUopto3_4
        '
        Me.lblSIUopto3_4.AutoSize = True
        Me.lblSIUopto3_4.Location = New System.Drawing.Point(610, 237)
        Me.lblSIUopto3_4.Name = "lblSIUopto3_4"
        Me.lblSIUopto3_4.Size = New System.Drawing.Size(39, 13)
        Me.lblSIUopto3_4.TabIndex = 175
        Me.lblSIUopto3_4.Text = "Opto 4"
        Me.lblSIUopto3_4.Visible = False
        '
        'lblSIUopto3_3
        '
        Me.lblSIUopto3_3.AutoSize = True
        Me.lblSIUopto3_3.Location = New System.Drawing.Point(435, 237)
        Me.lblSIUopto3_3.Name = "lblSIUopto3_3"
        Me.lblSIUopto3_3.Size = New System.Drawing.Size(39, 13)
        Me.lblSIUopto3_3.TabIndex = 174
        Me.lblSIUopto3_3.Text = "Opto 3"
        Me.lblSIUopto3_3.Visible = False
        '
        'lblSIUopto3_2
        '
        Me.lblSIUopto3_2.AutoSize = True
        Me.lblSIUopto3_2.Location = New System.Drawing.Point(260, 237)
        Me.lblSIUopto3_2.Name = "lblSIUopto3_2"
        Me.lblSIUopto3_2.Size = New System.Drawing.Size(39, 13)
        Me.lblSIUopto3_2.TabIndex = 173
        Me.lblSIUopto3_2.Text = "Opto 2"
        Me.lblSIUopto3_2.Visible = False
        '
        'lblSIUopto3_1
        '
        Me.lblSIUopto3_1.AutoSize = True
        Me.lblSIUopto3_1.Location = New System.Drawing.Point(85, 237)
        Me.lblSIUopto3_1.Name = "lblSIUopto3_1"
        Me.lblSIUopto3_1.Size = New System.Drawing.Size(39, 13)
        Me.lblSIUopto3_1.TabIndex = 172
        Me.lblSIUopto3_1.Text = "Opto 1"
        Me.lblSIUopto3_1.Visible = False
        '
        'txtSIU3_55
        '
        Me.txtSIU3_55.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_55.Location = New System.Drawing.Point(705, 234)
        Me.txtSIU3_55.MaxLength = 10
        Me.txtSIU3_55.Multiline = True
        Me.txtSIU3_55.Name = "txtSIU3_55"
        Me.txtSIU3_55.ReadOnly = True
        Me.txtSIU3_55.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_55.TabIndex = 151
        Me.txtSIU3_55.Text = "<unused>"
        Me.txtSIU3_55.Visible = False
        '
        'chkSIU3_55
        '
        Me.chkSIU3_55.AutoSize = True
        Me.chkSIU3_55.Location = New System.Drawing.Point(780, 236)
        Me.chkSIU3_55.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_55.Name = "chkSIU3_55"
        Me.chkSIU3_55.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_55.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_55.TabIndex = 150
        Me.chkSIU3_55.Text = "IO 55"
        Me.chkSIU3_55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_55.UseVisualStyleBackColor = True
        Me.chkSIU3_55.Visible = False
        '
        'chkSIU3_59
        '
        Me.chkSIU3_59.AutoSize = True
        Me.chkSIU3_59.Location = New System.Drawing.Point(605, 236)
        Me.chkSIU3_59.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_59.Name = "chkSIU3_59"
        Me.chkSIU3_59.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_59.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_59.TabIndex = 149
        Me.chkSIU3_59.Text = "IO 59"
        Me.chkSIU3_59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_59.UseVisualStyleBackColor = True
        '
        'chkSIU3_58
        '
        Me.chkSIU3_58.AutoSize = True
        Me.chkSIU3_58.Location = New System.Drawing.Point(430, 236)
        Me.chkSIU3_58.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_58.Name = "chkSIU3_58"
        Me.chkSIU3_58.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_58.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_58.TabIndex = 148
        Me.chkSIU3_58.Text = "IO 58"
        Me.chkSIU3_58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_58.UseVisualStyleBackColor = True
        '
        'chkSIU3_57
        '
        Me.chkSIU3_57.AutoSize = True
        Me.chkSIU3_57.Location = New System.Drawing.Point(256, 236)
        Me.chkSIU3_57.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_57.Name = "chkSIU3_57"
        Me.chkSIU3_57.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_57.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_57.TabIndex = 147
        Me.chkSIU3_57.Text = "IO 57"
        Me.chkSIU3_57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_57.UseVisualStyleBackColor = True
        '
        'chkSIU3_56
        '
        Me.chkSIU3_56.AutoSize = True
        Me.chkSIU3_56.Location = New System.Drawing.Point(80, 236)
        Me.chkSIU3_56.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_56.Name = "chkSIU3_56"
        Me.chkSIU3_56.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_56.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_56.TabIndex = 146
        Me.chkSIU3_56.Text = "IO 56"
        Me.chkSIU3_56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_56.UseVisualStyleBackColor = True
        '
        'txtSIU3_54
        '
        Me.txtSIU3_54.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_54.Location = New System.Drawing.Point(705, 205)
        Me.txtSIU3_54.MaxLength = 10
        Me.txtSIU3_54.Multiline = True
        Me.txtSIU3_54.Name = "txtSIU3_54"
        Me.txtSIU3_54.ReadOnly = True
        Me.txtSIU3_54.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_54.TabIndex = 145
        Me.txtSIU3_54.Text = "Active LED"
        '
        'chkSIU3_54
        '
        Me.chkSIU3_54.AutoSize = True
        Me.chkSIU3_54.Location = New System.Drawing.Point(780, 207)
        Me.chkSIU3_54.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_54.Name = "chkSIU3_54"
        Me.chkSIU3_54.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_54.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_54.TabIndex = 144
        Me.chkSIU3_54.Text = "IO 54"
        Me.chkSIU3_54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_54.UseVisualStyleBackColor = True
        '
        'txtSIU3_26
        '
        Me.txtSIU3_26.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_26.Location = New System.Drawing.Point(355, 91)
        Me.txtSIU3_26.MaxLength = 10
        Me.txtSIU3_26.Multiline = True
        Me.txtSIU3_26.Name = "txtSIU3_26"
        Me.txtSIU3_26.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_26.TabIndex = 143
        Me.txtSIU3_26.Text = "<Name>"
        '
        'chkSIU3_4
        '
        Me.chkSIU3_4.AutoSize = True
        Me.chkSIU3_4.Location = New System.Drawing.Point(80, 93)
        Me.chkSIU3_4.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_4.Name = "chkSIU3_4"
        Me.chkSIU3_4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_4.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_4.TabIndex = 33
        Me.chkSIU3_4.Text = "IO 4"
        Me.chkSIU3_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_4.UseVisualStyleBackColor = True
        '
        'chkSIU3_1
        '
        Me.chkSIU3_1.AutoSize = True
        Me.chkSIU3_1.Location = New System.Drawing.Point(80, 36)
        Me.chkSIU3_1.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_1.Name = "chkSIU3_1"
        Me.chkSIU3_1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_1.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_1.TabIndex = 27
        Me.chkSIU3_1.Text = "IO 1"
        Me.chkSIU3_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_1.UseVisualStyleBackColor = True
        '
        'chkSIU3_3
        '
        Me.chkSIU3_3.AutoSize = True
        Me.chkSIU3_3.Location = New System.Drawing.Point(80, 74)
        Me.chkSIU3_3.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_3.Name = "chkSIU3_3"
        Me.chkSIU3_3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_3.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_3.TabIndex = 32
        Me.chkSIU3_3.Text = "IO 3"
        Me.chkSIU3_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_3.UseVisualStyleBackColor = True
        '
        'chkSIU3_2
        '
        Me.chkSIU3_2.AutoSize = True
        Me.chkSIU3_2.Location = New System.Drawing.Point(80, 55)
        Me.chkSIU3_2.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_2.Name = "chkSIU3_2"
        Me.chkSIU3_2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_2.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_2.TabIndex = 31
        Me.chkSIU3_2.Text = "IO 2"
        Me.chkSIU3_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_2.UseVisualStyleBackColor = True
        '
        'txtSIU3_4
        '
        Me.txtSIU3_4.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_4.Location = New System.Drawing.Point(5, 91)
        Me.txtSIU3_4.MaxLength = 10
        Me.txtSIU3_4.Multiline = True
        Me.txtSIU3_4.Name = "txtSIU3_4"
        Me.txtSIU3_4.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_4.TabIndex = 30
        Me.txtSIU3_4.Text = "<Name>"
        '
        'txtSIU3_1
        '
        Me.txtSIU3_1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_1.Location = New System.Drawing.Point(5, 34)
        Me.txtSIU3_1.MaxLength = 10
        Me.txtSIU3_1.Multiline = True
        Me.txtSIU3_1.Name = "txtSIU3_1"
        Me.txtSIU3_1.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_1.TabIndex = 25
        Me.txtSIU3_1.Text = "<Name>"
        '
        'txtSIU3_2
        '
        Me.txtSIU3_2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_2.Location = New System.Drawing.Point(5, 53)
        Me.txtSIU3_2.MaxLength = 10
        Me.txtSIU3_2.Multiline = True
        Me.txtSIU3_2.Name = "txtSIU3_2"
        Me.txtSIU3_2.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_2.TabIndex = 28
        Me.txtSIU3_2.Text = "<Name>"
        '
        'txtSIU3_3
        '
        Me.txtSIU3_3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_3.Location = New System.Drawing.Point(5, 72)
        Me.txtSIU3_3.MaxLength = 10
        Me.txtSIU3_3.Multiline = True
        Me.txtSIU3_3.Name = "txtSIU3_3"
        Me.txtSIU3_3.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_3.TabIndex = 29
        Me.txtSIU3_3.Text = "<Name>"
        '
        'txtSIU3_0
        '
        Me.txtSIU3_0.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_0.Location = New System.Drawing.Point(5, 15)
        Me.txtSIU3_0.MaxLength = 10
        Me.txtSIU3_0.Multiline = True
        Me.txtSIU3_0.Name = "txtSIU3_0"
        Me.txtSIU3_0.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_0.TabIndex = 34
        Me.txtSIU3_0.Text = "<Name>"
        '
        'txtSIU3_59
        '
        Me.txtSIU3_59.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_59.Location = New System.Drawing.Point(530, 235)
        Me.txtSIU3_59.MaxLength = 10
        Me.txtSIU3_59.Multiline = True
        Me.txtSIU3_59.Name = "txtSIU3_59"
        Me.txtSIU3_59.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_59.TabIndex = 138
        Me.txtSIU3_59.Text = "Opto 4"
        '
        'txtSIU3_58
        '
        Me.txtSIU3_58.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_58.Location = New System.Drawing.Point(355, 235)
        Me.txtSIU3_58.MaxLength = 10
        Me.txtSIU3_58.Multiline = True
        Me.txtSIU3_58.Name = "txtSIU3_58"
        Me.txtSIU3_58.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_58.TabIndex = 137
        Me.txtSIU3_58.Text = "Opto 3"
        '
        'txtSIU3_57
        '
        Me.txtSIU3_57.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_57.Location = New System.Drawing.Point(180, 235)
        Me.txtSIU3_57.MaxLength = 10
        Me.txtSIU3_57.Multiline = True
        Me.txtSIU3_57.Name = "txtSIU3_57"
        Me.txtSIU3_57.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_57.TabIndex = 136
        Me.txtSIU3_57.Text = "Opto 2"
        '
        'txtSIU3_56
        '
        Me.txtSIU3_56.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_56.Location = New System.Drawing.Point(5, 235)
        Me.txtSIU3_56.MaxLength = 10
        Me.txtSIU3_56.Multiline = True
        Me.txtSIU3_56.Name = "txtSIU3_56"
        Me.txtSIU3_56.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_56.TabIndex = 135
        Me.txtSIU3_56.Text = "Opto 1"
        '
        'txtSIU3_28
        '
        Me.txtSIU3_28.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_28.Location = New System.Drawing.Point(355, 129)
        Me.txtSIU3_28.MaxLength = 10
        Me.txtSIU3_28.Multiline = True
        Me.txtSIU3_28.Name = "txtSIU3_28"
        Me.txtSIU3_28.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_28.TabIndex = 134
        Me.txtSIU3_28.Text = "<Name>"
        '
        'txtSIU3_30
        '
        Me.txtSIU3_30.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_30.Location = New System.Drawing.Point(355, 167)
        Me.txtSIU3_30.MaxLength = 10
        Me.txtSIU3_30.Multiline = True
        Me.txtSIU3_30.Name = "txtSIU3_30"
        Me.txtSIU3_30.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_30.TabIndex = 133
        Me.txtSIU3_30.Text = "<Name>"
        '
        'chkSIU3_53
        '
        Me.chkSIU3_53.AutoSize = True
        Me.chkSIU3_53.Location = New System.Drawing.Point(780, 188)
        Me.chkSIU3_53.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_53.Name = "chkSIU3_53"
        Me.chkSIU3_53.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_53.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_53.TabIndex = 132
        Me.chkSIU3_53.Text = "IO 53"
        Me.chkSIU3_53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_53.UseVisualStyleBackColor = True
        '
        'txtSIU3_53
        '
        Me.txtSIU3_53.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_53.Location = New System.Drawing.Point(705, 186)
        Me.txtSIU3_53.MaxLength = 10
        Me.txtSIU3_53.Multiline = True
        Me.txtSIU3_53.Name = "txtSIU3_53"
        Me.txtSIU3_53.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_53.TabIndex = 131
        Me.txtSIU3_53.Text = "<Name>"
        '
        'chkSIU3_52
        '
        Me.chkSIU3_52.AutoSize = True
        Me.chkSIU3_52.Location = New System.Drawing.Point(780, 169)
        Me.chkSIU3_52.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_52.Name = "chkSIU3_52"
        Me.chkSIU3_52.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_52.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_52.TabIndex = 130
        Me.chkSIU3_52.Text = "IO 52"
        Me.chkSIU3_52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_52.UseVisualStyleBackColor = True
        '
        'txtSIU3_52
        '
        Me.txtSIU3_52.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_52.Location = New System.Drawing.Point(705, 167)
        Me.txtSIU3_52.MaxLength = 10
        Me.txtSIU3_52.Multiline = True
        Me.txtSIU3_52.Name = "txtSIU3_52"
        Me.txtSIU3_52.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_52.TabIndex = 129
        Me.txtSIU3_52.Text = "<Name>"
        '
        'chkSIU3_51
        '
        Me.chkSIU3_51.AutoSize = True
        Me.chkSIU3_51.Location = New System.Drawing.Point(780, 150)
        Me.chkSIU3_51.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_51.Name = "chkSIU3_51"
        Me.chkSIU3_51.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_51.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_51.TabIndex = 128
        Me.chkSIU3_51.Text = "IO 51"
        Me.chkSIU3_51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_51.UseVisualStyleBackColor = True
        '
        'chkSIU3_50
        '
        Me.chkSIU3_50.AutoSize = True
        Me.chkSIU3_50.Location = New System.Drawing.Point(780, 131)
        Me.chkSIU3_50.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_50.Name = "chkSIU3_50"
        Me.chkSIU3_50.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_50.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_50.TabIndex = 127
        Me.chkSIU3_50.Text = "IO 50"
        Me.chkSIU3_50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_50.UseVisualStyleBackColor = True
        '
        'txtSIU3_51
        '
        Me.txtSIU3_51.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_51.Location = New System.Drawing.Point(705, 148)
        Me.txtSIU3_51.MaxLength = 10
        Me.txtSIU3_51.Multiline = True
        Me.txtSIU3_51.Name = "txtSIU3_51"
        Me.txtSIU3_51.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_51.TabIndex = 126
        Me.txtSIU3_51.Text = "<Name>"
        '
        'txtSIU3_50
        '
        Me.txtSIU3_50.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_50.Location = New System.Drawing.Point(705, 129)
        Me.txtSIU3_50.MaxLength = 10
        Me.txtSIU3_50.Multiline = True
        Me.txtSIU3_50.Name = "txtSIU3_50"
        Me.txtSIU3_50.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_50.TabIndex = 125
        Me.txtSIU3_50.Text = "<Name>"
        '
        'chkSIU3_49
        '
        Me.chkSIU3_49.AutoSize = True
        Me.chkSIU3_49.Location = New System.Drawing.Point(780, 112)
        Me.chkSIU3_49.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_49.Name = "chkSIU3_49"
        Me.chkSIU3_49.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_49.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_49.TabIndex = 124
        Me.chkSIU3_49.Text = "IO 49"
        Me.chkSIU3_49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_49.UseVisualStyleBackColor = True
        '
        'chkSIU3_48
        '
        Me.chkSIU3_48.AutoSize = True
        Me.chkSIU3_48.Location = New System.Drawing.Point(780, 93)
        Me.chkSIU3_48.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_48.Name = "chkSIU3_48"
        Me.chkSIU3_48.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_48.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_48.TabIndex = 123
        Me.chkSIU3_48.Text = "IO 48"
        Me.chkSIU3_48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_48.UseVisualStyleBackColor = True
        '
        'chkSIU3_47
        '
        Me.chkSIU3_47.AutoSize = True
        Me.chkSIU3_47.Location = New System.Drawing.Point(780, 74)
        Me.chkSIU3_47.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_47.Name = "chkSIU3_47"
        Me.chkSIU3_47.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_47.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_47.TabIndex = 122
        Me.chkSIU3_47.Text = "IO 47"
        Me.chkSIU3_47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_47.UseVisualStyleBackColor = True
        '
        'txtSIU3_49
        '
        Me.txtSIU3_49.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_49.Location = New System.Drawing.Point(705, 110)
        Me.txtSIU3_49.MaxLength = 10
        Me.txtSIU3_49.Multiline = True
        Me.txtSIU3_49.Name = "txtSIU3_49"
        Me.txtSIU3_49.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_49.TabIndex = 121
        Me.txtSIU3_49.Text = "<Name>"
        '
        'txtSIU3_48
        '
        Me.txtSIU3_48.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_48.Location = New System.Drawing.Point(705, 91)
        Me.txtSIU3_48.MaxLength = 10
        Me.txtSIU3_48.Multiline = True
        Me.txtSIU3_48.Name = "txtSIU3_48"
        Me.txtSIU3_48.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_48.TabIndex = 120
        Me.txtSIU3_48.Text = "<Name>"
        '
        'txtSIU3_47
        '
        Me.txtSIU3_47.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_47.Location = New System.Drawing.Point(705, 72)
        Me.txtSIU3_47.MaxLength = 10
        Me.txtSIU3_47.Multiline = True
        Me.txtSIU3_47.Name = "txtSIU3_47"
        Me.txtSIU3_47.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_47.TabIndex = 119
        Me.txtSIU3_47.Text = "<Name>"
        '
        'chkSIU3_46
        '
        Me.chkSIU3_46.AutoSize = True
        Me.chkSIU3_46.Location = New System.Drawing.Point(780, 55)
        Me.chkSIU3_46.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_46.Name = "chkSIU3_46"
        Me.chkSIU3_46.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_46.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_46.TabIndex = 118
        Me.chkSIU3_46.Text = "IO 46"
        Me.chkSIU3_46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_46.UseVisualStyleBackColor = True
        '
        'chkSIU3_45
        '
        Me.chkSIU3_45.AutoSize = True
        Me.chkSIU3_45.Location = New System.Drawing.Point(780, 36)
        Me.chkSIU3_45.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_45.Name = "chkSIU3_45"
        Me.chkSIU3_45.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_45.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_45.TabIndex = 117
        Me.chkSIU3_45.Text = "IO 45"
        Me.chkSIU3_45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_45.UseVisualStyleBackColor = True
        '
        'txtSIU3_46
        '
        Me.txtSIU3_46.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_46.Location = New System.Drawing.Point(705, 53)
        Me.txtSIU3_46.MaxLength = 10
        Me.txtSIU3_46.Multiline = True
        Me.txtSIU3_46.Name = "txtSIU3_46"
        Me.txtSIU3_46.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_46.TabIndex = 116
        Me.txtSIU3_46.Text = "<Name>"
        '
        'txtSIU3_45
        '
        Me.txtSIU3_45.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_45.Location = New System.Drawing.Point(705, 34)
        Me.txtSIU3_45.MaxLength = 10
        Me.txtSIU3_45.Multiline = True
        Me.txtSIU3_45.Name = "txtSIU3_45"
        Me.txtSIU3_45.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_45.TabIndex = 115
        Me.txtSIU3_45.Text = "<Name>"
        '
        'chkSIU3_44
        '
        Me.chkSIU3_44.AutoSize = True
        Me.chkSIU3_44.Location = New System.Drawing.Point(780, 17)
        Me.chkSIU3_44.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_44.Name = "chkSIU3_44"
        Me.chkSIU3_44.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_44.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_44.TabIndex = 114
        Me.chkSIU3_44.Text = "IO 44"
        Me.chkSIU3_44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_44.UseVisualStyleBackColor = True
        '
        'chkSIU3_43
        '
        Me.chkSIU3_43.AutoSize = True
        Me.chkSIU3_43.Location = New System.Drawing.Point(605, 206)
        Me.chkSIU3_43.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_43.Name = "chkSIU3_43"
        Me.chkSIU3_43.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_43.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_43.TabIndex = 113
        Me.chkSIU3_43.Text = "IO 43"
        Me.chkSIU3_43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_43.UseVisualStyleBackColor = True
        '
        'chkSIU3_42
        '
        Me.chkSIU3_42.AutoSize = True
        Me.chkSIU3_42.Location = New System.Drawing.Point(605, 188)
        Me.chkSIU3_42.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_42.Name = "chkSIU3_42"
        Me.chkSIU3_42.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_42.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_42.TabIndex = 112
        Me.chkSIU3_42.Text = "IO 42"
        Me.chkSIU3_42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_42.UseVisualStyleBackColor = True
        '
        'txtSIU3_44
        '
        Me.txtSIU3_44.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_44.Location = New System.Drawing.Point(705, 15)
        Me.txtSIU3_44.MaxLength = 10
        Me.txtSIU3_44.Multiline = True
        Me.txtSIU3_44.Name = "txtSIU3_44"
        Me.txtSIU3_44.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_44.TabIndex = 111
        Me.txtSIU3_44.Text = "<Name>"
        '
        'txtSIU3_43
        '
        Me.txtSIU3_43.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_43.Location = New System.Drawing.Point(530, 205)
        Me.txtSIU3_43.MaxLength = 10
        Me.txtSIU3_43.Multiline = True
        Me.txtSIU3_43.Name = "txtSIU3_43"
        Me.txtSIU3_43.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_43.TabIndex = 110
        Me.txtSIU3_43.Text = "<Name>"
        '
        'txtSIU3_42
        '
        Me.txtSIU3_42.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_42.Location = New System.Drawing.Point(530, 186)
        Me.txtSIU3_42.MaxLength = 10
        Me.txtSIU3_42.Multiline = True
        Me.txtSIU3_42.Name = "txtSIU3_42"
        Me.txtSIU3_42.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_42.TabIndex = 109
        Me.txtSIU3_42.Text = "<Name>"
        '
        'chkSIU3_41
        '
        Me.chkSIU3_41.AutoSize = True
        Me.chkSIU3_41.Location = New System.Drawing.Point(605, 169)
        Me.chkSIU3_41.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_41.Name = "chkSIU3_41"
        Me.chkSIU3_41.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_41.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_41.TabIndex = 108
        Me.chkSIU3_41.Text = "IO 41"
        Me.chkSIU3_41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_41.UseVisualStyleBackColor = True
        '
        'chkSIU3_40
        '
        Me.chkSIU3_40.AutoSize = True
        Me.chkSIU3_40.Location = New System.Drawing.Point(605, 150)
        Me.chkSIU3_40.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_40.Name = "chkSIU3_40"
        Me.chkSIU3_40.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_40.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_40.TabIndex = 107
        Me.chkSIU3_40.Text = "IO 40"
        Me.chkSIU3_40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_40.UseVisualStyleBackColor = True
        '
        'txtSIU3_41
        '
        Me.txtSIU3_41.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_41.Location = New System.Drawing.Point(530, 167)
        Me.txtSIU3_41.MaxLength = 10
        Me.txtSIU3_41.Multiline = True
        Me.txtSIU3_41.Name = "txtSIU3_41"
        Me.txtSIU3_41.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_41.TabIndex = 106
        Me.txtSIU3_41.Text = "<Name>"
        '
        'txtSIU3_40
        '
        Me.txtSIU3_40.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_40.Location = New System.Drawing.Point(530, 148)
        Me.txtSIU3_40.MaxLength = 10
        Me.txtSIU3_40.Multiline = True
        Me.txtSIU3_40.Name = "txtSIU3_40"
        Me.txtSIU3_40.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_40.TabIndex = 105
        Me.txtSIU3_40.Text = "<Name>"
        '
        'chkSIU3_39
        '
        Me.chkSIU3_39.AutoSize = True
        Me.chkSIU3_39.Location = New System.Drawing.Point(605, 131)
        Me.chkSIU3_39.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_39.Name = "chkSIU3_39"
        Me.chkSIU3_39.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_39.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_39.TabIndex = 104
        Me.chkSIU3_39.Text = "IO 39"
        Me.chkSIU3_39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_39.UseVisualStyleBackColor = True
        '
        'chkSIU3_38
        '
        Me.chkSIU3_38.AutoSize = True
        Me.chkSIU3_38.Location = New System.Drawing.Point(605, 112)
        Me.chkSIU3_38.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_38.Name = "chkSIU3_38"
        Me.chkSIU3_38.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_38.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_38.TabIndex = 103
        Me.chkSIU3_38.Text = "IO 38"
        Me.chkSIU3_38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_38.UseVisualStyleBackColor = True
        '
        'chkSIU3_37
        '
        Me.chkSIU3_37.AutoSize = True
        Me.chkSIU3_37.Location = New System.Drawing.Point(605, 93)
        Me.chkSIU3_37.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_37.Name = "chkSIU3_37"
        Me.chkSIU3_37.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_37.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_37.TabIndex = 102
        Me.chkSIU3_37.Text = "IO 37"
        Me.chkSIU3_37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_37.UseVisualStyleBackColor = True
        '
        'txtSIU3_39
        '
        Me.txtSIU3_39.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_39.Location = New System.Drawing.Point(530, 129)
        Me.txtSIU3_39.MaxLength = 10
        Me.txtSIU3_39.Multiline = True
        Me.txtSIU3_39.Name = "txtSIU3_39"
        Me.txtSIU3_39.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_39.TabIndex = 101
        Me.txtSIU3_39.Text = "<Name>"
        '
        'txtSIU3_38
        '
        Me.txtSIU3_38.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_38.Location = New System.Drawing.Point(530, 110)
        Me.txtSIU3_38.MaxLength = 10
        Me.txtSIU3_38.Multiline = True
        Me.txtSIU3_38.Name = "txtSIU3_38"
        Me.txtSIU3_38.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_38.TabIndex = 100
        Me.txtSIU3_38.Text = "<Name>"
        '
        'txtSIU3_37
        '
        Me.txtSIU3_37.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_37.Location = New System.Drawing.Point(530, 91)
        Me.txtSIU3_37.MaxLength = 10
        Me.txtSIU3_37.Multiline = True
        Me.txtSIU3_37.Name = "txtSIU3_37"
        Me.txtSIU3_37.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_37.TabIndex = 99
        Me.txtSIU3_37.Text = "<Name>"
        '
        'chkSIU3_36
        '
        Me.chkSIU3_36.AutoSize = True
        Me.chkSIU3_36.Location = New System.Drawing.Point(605, 74)
        Me.chkSIU3_36.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_36.Name = "chkSIU3_36"
        Me.chkSIU3_36.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_36.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_36.TabIndex = 98
        Me.chkSIU3_36.Text = "IO 36"
        Me.chkSIU3_36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_36.UseVisualStyleBackColor = True
        '
        'chkSIU3_35
        '
        Me.chkSIU3_35.AutoSize = True
        Me.chkSIU3_35.Location = New System.Drawing.Point(605, 55)
        Me.chkSIU3_35.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_35.Name = "chkSIU3_35"
        Me.chkSIU3_35.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_35.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_35.TabIndex = 97
        Me.chkSIU3_35.Text = "IO 35"
        Me.chkSIU3_35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_35.UseVisualStyleBackColor = True
        '
        'txtSIU3_36
        '
        Me.txtSIU3_36.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_36.Location = New System.Drawing.Point(530, 72)
        Me.txtSIU3_36.MaxLength = 10
        Me.txtSIU3_36.Multiline = True
        Me.txtSIU3_36.Name = "txtSIU3_36"
        Me.txtSIU3_36.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_36.TabIndex = 96
        Me.txtSIU3_36.Text = "<Name>"
        '
        'txtSIU3_35
        '
        Me.txtSIU3_35.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_35.Location = New System.Drawing.Point(530, 53)
        Me.txtSIU3_35.MaxLength = 10
        Me.txtSIU3_35.Multiline = True
        Me.txtSIU3_35.Name = "txtSIU3_35"
        Me.txtSIU3_35.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_35.TabIndex = 95
        Me.txtSIU3_35.Text = "<Name>"
        '
        'chkSIU3_34
        '
        Me.chkSIU3_34.AutoSize = True
        Me.chkSIU3_34.Location = New System.Drawing.Point(605, 36)
        Me.chkSIU3_34.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_34.Name = "chkSIU3_34"
        Me.chkSIU3_34.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_34.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_34.TabIndex = 94
        Me.chkSIU3_34.Text = "IO 34"
        Me.chkSIU3_34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_34.UseVisualStyleBackColor = True
        '
        'chkSIU3_33
        '
        Me.chkSIU3_33.AutoSize = True
        Me.chkSIU3_33.Location = New System.Drawing.Point(605, 17)
        Me.chkSIU3_33.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_33.Name = "chkSIU3_33"
        Me.chkSIU3_33.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_33.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_33.TabIndex = 93
        Me.chkSIU3_33.Text = "IO 33"
        Me.chkSIU3_33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_33.UseVisualStyleBackColor = True
        '
        'chkSIU3_32
        '
        Me.chkSIU3_32.AutoSize = True
        Me.chkSIU3_32.Location = New System.Drawing.Point(430, 206)
        Me.chkSIU3_32.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_32.Name = "chkSIU3_32"
        Me.chkSIU3_32.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_32.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_32.TabIndex = 92
        Me.chkSIU3_32.Text = "IO 32"
        Me.chkSIU3_32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_32.UseVisualStyleBackColor = True
        '
        'txtSIU3_34
        '
        Me.txtSIU3_34.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_34.Location = New System.Drawing.Point(530, 34)
        Me.txtSIU3_34.MaxLength = 10
        Me.txtSIU3_34.Multiline = True
        Me.txtSIU3_34.Name = "txtSIU3_34"
        Me.txtSIU3_34.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_34.TabIndex = 91
        Me.txtSIU3_34.Text = "<Name>"
        '
        'txtSIU3_33
        '
        Me.txtSIU3_33.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_33.Location = New System.Drawing.Point(530, 15)
        Me.txtSIU3_33.MaxLength = 10
        Me.txtSIU3_33.Multiline = True
        Me.txtSIU3_33.Name = "txtSIU3_33"
        Me.txtSIU3_33.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_33.TabIndex = 90
        Me.txtSIU3_33.Text = "<Name>"
        '
        'txtSIU3_32
        '
        Me.txtSIU3_32.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_32.Location = New System.Drawing.Point(355, 205)
        Me.txtSIU3_32.MaxLength = 10
        Me.txtSIU3_32.Multiline = True
        Me.txtSIU3_32.Name = "txtSIU3_32"
        Me.txtSIU3_32.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_32.TabIndex = 89
        Me.txtSIU3_32.Text = "<Name>"
        '
        'chkSIU3_31
        '
        Me.chkSIU3_31.AutoSize = True
        Me.chkSIU3_31.Location = New System.Drawing.Point(430, 188)
        Me.chkSIU3_31.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_31.Name = "chkSIU3_31"
        Me.chkSIU3_31.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_31.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_31.TabIndex = 88
        Me.chkSIU3_31.Text = "IO 31"
        Me.chkSIU3_31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_31.UseVisualStyleBackColor = True
        '
        'chkSIU3_30
        '
        Me.chkSIU3_30.AutoSize = True
        Me.chkSIU3_30.Location = New System.Drawing.Point(430, 169)
        Me.chkSIU3_30.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_30.Name = "chkSIU3_30"
        Me.chkSIU3_30.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_30.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_30.TabIndex = 87
        Me.chkSIU3_30.Text = "IO 30"
        Me.chkSIU3_30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_30.UseVisualStyleBackColor = True
        '
        'txtSIU3_31
        '
        Me.txtSIU3_31.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_31.Location = New System.Drawing.Point(355, 186)
        Me.txtSIU3_31.MaxLength = 10
        Me.txtSIU3_31.Multiline = True
        Me.txtSIU3_31.Name = "txtSIU3_31"
        Me.txtSIU3_31.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_31.TabIndex = 86
        Me.txtSIU3_31.Text = "<Name>"
        '
        'chkSIU3_29
        '
        Me.chkSIU3_29.AutoSize = True
        Me.chkSIU3_29.Location = New System.Drawing.Point(430, 150)
        Me.chkSIU3_29.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_29.Name = "chkSIU3_29"
        Me.chkSIU3_29.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_29.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_29.TabIndex = 84
        Me.chkSIU3_29.Text = "IO 29"
        Me.chkSIU3_29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_29.UseVisualStyleBackColor = True
        '
        'chkSIU3_28
        '
        Me.chkSIU3_28.AutoSize = True
        Me.chkSIU3_28.Location = New System.Drawing.Point(430, 131)
        Me.chkSIU3_28.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_28.Name = "chkSIU3_28"
        Me.chkSIU3_28.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_28.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_28.TabIndex = 83
        Me.chkSIU3_28.Text = "IO 28"
        Me.chkSIU3_28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_28.UseVisualStyleBackColor = True
        '
        'chkSIU3_27
        '
        Me.chkSIU3_27.AutoSize = True
        Me.chkSIU3_27.Location = New System.Drawing.Point(430, 112)
        Me.chkSIU3_27.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_27.Name = "chkSIU3_27"
        Me.chkSIU3_27.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_27.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_27.TabIndex = 82
        Me.chkSIU3_27.Text = "IO 27"
        Me.chkSIU3_27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_27.UseVisualStyleBackColor = True
        '
        'txtSIU3_29
        '
        Me.txtSIU3_29.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_29.Location = New System.Drawing.Point(355, 148)
        Me.txtSIU3_29.MaxLength = 10
        Me.txtSIU3_29.Multiline = True
        Me.txtSIU3_29.Name = "txtSIU3_29"
        Me.txtSIU3_29.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_29.TabIndex = 81
        Me.txtSIU3_29.Text = "<Name>"
        '
        'txtSIU3_27
        '
        Me.txtSIU3_27.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_27.Location = New System.Drawing.Point(355, 110)
        Me.txtSIU3_27.MaxLength = 10
        Me.txtSIU3_27.Multiline = True
        Me.txtSIU3_27.Name = "txtSIU3_27"
        Me.txtSIU3_27.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_27.TabIndex = 79
        Me.txtSIU3_27.Text = "<Name>"
        '
        'chkSIU3_26
        '
        Me.chkSIU3_26.AutoSize = True
        Me.chkSIU3_26.Location = New System.Drawing.Point(430, 93)
        Me.chkSIU3_26.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_26.Name = "chkSIU3_26"
        Me.chkSIU3_26.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_26.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_26.TabIndex = 78
        Me.chkSIU3_26.Text = "IO 26"
        Me.chkSIU3_26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_26.UseVisualStyleBackColor = True
        '
        'chkSIU3_25
        '
        Me.chkSIU3_25.AutoSize = True
        Me.chkSIU3_25.Location = New System.Drawing.Point(430, 74)
        Me.chkSIU3_25.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_25.Name = "chkSIU3_25"
        Me.chkSIU3_25.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_25.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_25.TabIndex = 77
        Me.chkSIU3_25.Text = "IO 25"
        Me.chkSIU3_25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_25.UseVisualStyleBackColor = True
        '
        'txtSIU3_25
        '
        Me.txtSIU3_25.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU3_25.Location = New System.Drawing.Point(355, 72)
        Me.txtSIU3_25.MaxLength = 10
        Me.txtSIU3_25.Multiline = True
        Me.txtSIU3_25.Name = "txtSIU3_25"
        Me.txtSIU3_25.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU3_25.TabIndex = 75
        Me.txtSIU3_25.Text = "<Name>"
        '
        'chkSIU3_24
        '
        Me.chkSIU3_24.AutoSize = True
        Me.chkSIU3_24.Location = New System.Drawing.Point(430, 55)
        Me.chkSIU3_24.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_24.Name = "chkSIU3_24"
        Me.chkSIU3_24.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_24.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_24.TabIndex = 74
        Me.chkSIU3_24.Text = "IO 24"
        Me.chkSIU3_24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_24.UseVisualStyleBackColor = True
        '
        'chkSIU3_23
        '
        Me.chkSIU3_23.AutoSize = True
        Me.chkSIU3_23.Location = New System.Drawing.Point(430, 36)
        Me.chkSIU3_23.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_23.Name = "chkSIU3_23"
        Me.chkSIU3_23.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU3_23.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU3_23.TabIndex = 73
        Me.chkSIU3_23.Text = "IO 23"
        Me.chkSIU3_23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU3_23.UseVisualStyleBackColor = True
        '
        'chkSIU3_22
        '
        Me.chkSIU3_22.AutoSize = True
        Me.chkSIU3_22.Location = New System.Drawing.Point(430, 17)
        Me.chkSIU3_22.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU3_22.Name = "chkSIU3_22"
        Me.chkSIU3_22.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    End Sub
End Class
