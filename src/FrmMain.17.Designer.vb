Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart21()
        chkSIU4_10.Name = "chkSIU4_10"
        chkSIU4_10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_10.Size = New System.Drawing.Size(52, 17)
        chkSIU4_10.TabIndex = 47
        chkSIU4_10.Text = "IO 10"
        chkSIU4_10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_10.UseVisualStyleBackColor = True
        '
        'txtSIU4_11
        '
        txtSIU4_11.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_11.Location = New System.Drawing.Point(180, 15)
        txtSIU4_11.MaxLength = 10
        txtSIU4_11.Multiline = True
        txtSIU4_11.Name = "txtSIU4_11"
        txtSIU4_11.Size = New System.Drawing.Size(70, 17)
        txtSIU4_11.TabIndex = 46
        txtSIU4_11.Text = "<Name>"
        '
        'txtSIU4_10
        '
        txtSIU4_10.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_10.Location = New System.Drawing.Point(5, 205)
        txtSIU4_10.MaxLength = 10
        txtSIU4_10.Multiline = True
        txtSIU4_10.Name = "txtSIU4_10"
        txtSIU4_10.Size = New System.Drawing.Size(70, 17)
        txtSIU4_10.TabIndex = 45
        txtSIU4_10.Text = "<Name>"
        '
        'chkSIU4_9
        '
        chkSIU4_9.AutoSize = True
        chkSIU4_9.Location = New System.Drawing.Point(80, 188)
        chkSIU4_9.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_9.Name = "chkSIU4_9"
        chkSIU4_9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_9.Size = New System.Drawing.Size(52, 17)
        chkSIU4_9.TabIndex = 44
        chkSIU4_9.Text = "IO 9"
        chkSIU4_9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_9.UseVisualStyleBackColor = True
        '
        'chkSIU4_8
        '
        chkSIU4_8.AutoSize = True
        chkSIU4_8.Location = New System.Drawing.Point(80, 169)
        chkSIU4_8.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_8.Name = "chkSIU4_8"
        chkSIU4_8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_8.Size = New System.Drawing.Size(52, 17)
        chkSIU4_8.TabIndex = 43
        chkSIU4_8.Text = "IO 8"
        chkSIU4_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_8.UseVisualStyleBackColor = True
        '
        'chkSIU4_7
        '
        chkSIU4_7.AutoSize = True
        chkSIU4_7.Location = New System.Drawing.Point(80, 150)
        chkSIU4_7.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_7.Name = "chkSIU4_7"
        chkSIU4_7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_7.Size = New System.Drawing.Size(52, 17)
        chkSIU4_7.TabIndex = 42
        chkSIU4_7.Text = "IO 7"
        chkSIU4_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_7.UseVisualStyleBackColor = True
        '
        'txtSIU4_9
        '
        txtSIU4_9.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_9.Location = New System.Drawing.Point(5, 186)
        txtSIU4_9.MaxLength = 10
        txtSIU4_9.Multiline = True
        txtSIU4_9.Name = "txtSIU4_9"
        txtSIU4_9.Size = New System.Drawing.Size(70, 17)
        txtSIU4_9.TabIndex = 41
        txtSIU4_9.Text = "<Name>"
        '
        'txtSIU4_8
        '
        txtSIU4_8.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_8.Location = New System.Drawing.Point(5, 167)
        txtSIU4_8.MaxLength = 10
        txtSIU4_8.Multiline = True
        txtSIU4_8.Name = "txtSIU4_8"
        txtSIU4_8.Size = New System.Drawing.Size(70, 17)
        txtSIU4_8.TabIndex = 40
        txtSIU4_8.Text = "<Name>"
        '
        'txtSIU4_7
        '
        txtSIU4_7.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_7.Location = New System.Drawing.Point(5, 148)
        txtSIU4_7.MaxLength = 10
        txtSIU4_7.Multiline = True
        txtSIU4_7.Name = "txtSIU4_7"
        txtSIU4_7.Size = New System.Drawing.Size(70, 17)
        txtSIU4_7.TabIndex = 39
        txtSIU4_7.Text = "<Name>"
        '
        'chkSIU4_6
        '
        chkSIU4_6.AutoSize = True
        chkSIU4_6.Location = New System.Drawing.Point(80, 131)
        chkSIU4_6.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_6.Name = "chkSIU4_6"
        chkSIU4_6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_6.Size = New System.Drawing.Size(52, 17)
        chkSIU4_6.TabIndex = 38
        chkSIU4_6.Text = "IO 6"
        chkSIU4_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_6.UseVisualStyleBackColor = True
        '
        'chkSIU4_5
        '
        chkSIU4_5.AutoSize = True
        chkSIU4_5.Location = New System.Drawing.Point(80, 112)
        chkSIU4_5.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_5.Name = "chkSIU4_5"
        chkSIU4_5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_5.Size = New System.Drawing.Size(52, 17)
        chkSIU4_5.TabIndex = 37
        chkSIU4_5.Text = "IO 5"
        chkSIU4_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_5.UseVisualStyleBackColor = True
        '
        'txtSIU4_6
        '
        txtSIU4_6.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_6.Location = New System.Drawing.Point(5, 129)
        txtSIU4_6.MaxLength = 10
        txtSIU4_6.Multiline = True
        txtSIU4_6.Name = "txtSIU4_6"
        txtSIU4_6.Size = New System.Drawing.Size(70, 17)
        txtSIU4_6.TabIndex = 36
        txtSIU4_6.Text = "<Name>"
        '
        'txtSIU4_5
        '
        txtSIU4_5.BackColor = System.Drawing.SystemColors.ControlDark
        txtSIU4_5.Location = New System.Drawing.Point(5, 110)
        txtSIU4_5.MaxLength = 10
        txtSIU4_5.Multiline = True
        txtSIU4_5.Name = "txtSIU4_5"
        txtSIU4_5.Size = New System.Drawing.Size(70, 17)
        txtSIU4_5.TabIndex = 35
        txtSIU4_5.Text = "<Name>"
        '
        'chkSIU4_0
        '
        chkSIU4_0.AutoSize = True
        chkSIU4_0.Location = New System.Drawing.Point(80, 17)
        chkSIU4_0.MinimumSize = New System.Drawing.Size(52, 17)
        chkSIU4_0.Name = "chkSIU4_0"
        chkSIU4_0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        chkSIU4_0.Size = New System.Drawing.Size(52, 17)
        chkSIU4_0.TabIndex = 26
        chkSIU4_0.Text = "IO 0"
        chkSIU4_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        chkSIU4_0.UseVisualStyleBackColor = True
        '
        'ShapeContainer4
        '
        ShapeContainer4.Location = New System.Drawing.Point(3, 16)
        ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer4.Name = "ShapeContainer4"
        ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {shpInputLED4_55, shpInputLED4_54, shpInputLED4_4, shpInputLED4_3, shpInputLED4_2, shpInputLED4_1, shpInputLED4_59, shpInputLED4_58, shpInputLED4_57, shpInputLED4_56, shpInputLED4_49, shpInputLED4_50, shpInputLED4_51, shpInputLED4_52, shpInputLED4_53, shpInputLED4_48, shpInputLED4_47, shpInputLED4_46, shpInputLED4_45, shpInputLED4_44, shpInputLED4_34, shpInputLED4_35, shpInputLED4_36, shpInputLED4_37, shpInputLED4_38, shpInputLED4_39, shpInputLED4_40, shpInputLED4_41, shpInputLED4_42, shpInputLED4_43, shpInputLED4_33, shpInputLED4_32, shpInputLED4_31, shpInputLED4_30, shpInputLED4_29, shpInputLED4_28, shpInputLED4_27, shpInputLED4_26, shpInputLED4_25, shpInputLED4_24, shpInputLED4_23, shpInputLED4_22, shpInputLED4_21, shpInputLED4_20, shpInputLED4_19, shpInputLED4_18, shpInputLED4_17, shpInputLED4_16, shpInputLED4_15, shpInputLED4_14, shpInputLED4_13, shpInputLED4_12, shpInputLED4_11, shpInputLED4_10, shpInputLED4_9, shpInputLED4_8, shpInputLED4_6, shpInputLED4_7, shpInputLED4_5, shpInputLED4_0})
        ShapeContainer4.Size = New System.Drawing.Size(852, 239)
        ShapeContainer4.TabIndex = 0
        ShapeContainer4.TabStop = False
        '
        'shpInputLED4_55
        '
        shpInputLED4_55.FillColor = System.Drawing.Color.Blue
        shpInputLED4_55.Location = New System.Drawing.Point(835, 219)
        shpInputLED4_55.Name = "shpInputLED4_55"
        shpInputLED4_55.Size = New System.Drawing.Size(15, 15)
        shpInputLED4_55.Visible = False
        '
        'shpInputLED4_54
        '
        shpInputLED4_54.FillColor = System.Drawing.Color.Blue
        shpInputLED4_54.Location = New System.Drawing.Point(835, 190)
        shpInputLED4_54.Name = "shpInputLED4_54"
        shpInputLED4_54.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_4
        '
        shpInputLED4_4.FillColor = System.Drawing.Color.Blue
        shpInputLED4_4.Location = New System.Drawing.Point(135, 76)
        shpInputLED4_4.Name = "shpInputLED4_4"
        shpInputLED4_4.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_3
        '
        shpInputLED4_3.FillColor = System.Drawing.Color.Blue
        shpInputLED4_3.Location = New System.Drawing.Point(135, 57)
        shpInputLED4_3.Name = "shpInputLED4_3"
        shpInputLED4_3.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_2
        '
        shpInputLED4_2.FillColor = System.Drawing.Color.Blue
        shpInputLED4_2.Location = New System.Drawing.Point(135, 38)
        shpInputLED4_2.Name = "shpInputLED4_2"
        shpInputLED4_2.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_1
        '
        shpInputLED4_1.FillColor = System.Drawing.Color.Blue
        shpInputLED4_1.Location = New System.Drawing.Point(135, 19)
        shpInputLED4_1.Name = "shpInputLED4_1"
        shpInputLED4_1.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_59
        '
        shpInputLED4_59.FillColor = System.Drawing.Color.Blue
        shpInputLED4_59.Location = New System.Drawing.Point(661, 219)
        shpInputLED4_59.Name = "shpInputLED4_59"
        shpInputLED4_59.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_58
        '
        shpInputLED4_58.FillColor = System.Drawing.Color.Blue
        shpInputLED4_58.Location = New System.Drawing.Point(487, 219)
        shpInputLED4_58.Name = "shpInputLED4_58"
        shpInputLED4_58.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_57
        '
        shpInputLED4_57.FillColor = System.Drawing.Color.Blue
        shpInputLED4_57.Location = New System.Drawing.Point(313, 219)
        shpInputLED4_57.Name = "shpInputLED4_57"
        shpInputLED4_57.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_56
        '
        shpInputLED4_56.FillColor = System.Drawing.Color.Blue
        shpInputLED4_56.Location = New System.Drawing.Point(135, 219)
        shpInputLED4_56.Name = "shpInputLED4_56"
        shpInputLED4_56.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_49
        '
        shpInputLED4_49.FillColor = System.Drawing.Color.Blue
        shpInputLED4_49.Location = New System.Drawing.Point(835, 95)
        shpInputLED4_49.Name = "shpInputLED4_49"
        shpInputLED4_49.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_50
        '
        shpInputLED4_50.FillColor = System.Drawing.Color.Blue
        shpInputLED4_50.Location = New System.Drawing.Point(835, 114)
        shpInputLED4_50.Name = "shpInputLED4_50"
        shpInputLED4_50.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_51
        '
        shpInputLED4_51.FillColor = System.Drawing.Color.Blue
        shpInputLED4_51.Location = New System.Drawing.Point(835, 133)
        shpInputLED4_51.Name = "shpInputLED4_51"
        shpInputLED4_51.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_52
        '
        shpInputLED4_52.FillColor = System.Drawing.Color.Blue
        shpInputLED4_52.Location = New System.Drawing.Point(835, 152)
        shpInputLED4_52.Name = "shpInputLED4_52"
        shpInputLED4_52.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_53
        '
        shpInputLED4_53.FillColor = System.Drawing.Color.Blue
        shpInputLED4_53.Location = New System.Drawing.Point(835, 171)
        shpInputLED4_53.Name = "shpInputLED4_53"
        shpInputLED4_53.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_48
        '
        shpInputLED4_48.FillColor = System.Drawing.Color.Blue
        shpInputLED4_48.Location = New System.Drawing.Point(835, 76)
        shpInputLED4_48.Name = "shpInputLED4_48"
        shpInputLED4_48.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_47
        '
        shpInputLED4_47.FillColor = System.Drawing.Color.Blue
        shpInputLED4_47.Location = New System.Drawing.Point(835, 57)
        shpInputLED4_47.Name = "shpInputLED4_47"
        shpInputLED4_47.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_46
        '
        shpInputLED4_46.FillColor = System.Drawing.Color.Blue
        shpInputLED4_46.Location = New System.Drawing.Point(835, 38)
        shpInputLED4_46.Name = "shpInputLED4_46"
        shpInputLED4_46.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_45
        '
        shpInputLED4_45.FillColor = System.Drawing.Color.Blue
        shpInputLED4_45.Location = New System.Drawing.Point(835, 19)
        shpInputLED4_45.Name = "shpInputLED4_45"
        shpInputLED4_45.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_44
        '
        shpInputLED4_44.FillColor = System.Drawing.Color.Blue
        shpInputLED4_44.Location = New System.Drawing.Point(835, 0)
        shpInputLED4_44.Name = "shpInputLED4_44"
        shpInputLED4_44.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_34
        '
        shpInputLED4_34.FillColor = System.Drawing.Color.Blue
        shpInputLED4_34.Location = New System.Drawing.Point(660, 19)
        shpInputLED4_34.Name = "shpInputLED4_34"
        shpInputLED4_34.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_35
        '
        shpInputLED4_35.FillColor = System.Drawing.Color.Blue
        shpInputLED4_35.Location = New System.Drawing.Point(660, 38)
        shpInputLED4_35.Name = "shpInputLED4_35"
        shpInputLED4_35.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_36
        '
        shpInputLED4_36.FillColor = System.Drawing.Color.Blue
        shpInputLED4_36.Location = New System.Drawing.Point(660, 57)
        shpInputLED4_36.Name = "shpInputLED4_36"
        shpInputLED4_36.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_37
        '
        shpInputLED4_37.FillColor = System.Drawing.Color.Blue
        shpInputLED4_37.Location = New System.Drawing.Point(660, 76)
        shpInputLED4_37.Name = "shpInputLED4_37"
        shpInputLED4_37.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_38
        '
        shpInputLED4_38.FillColor = System.Drawing.Color.Blue
        shpInputLED4_38.Location = New System.Drawing.Point(660, 95)
        shpInputLED4_38.Name = "shpInputLED4_38"
        shpInputLED4_38.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_39
        '
        shpInputLED4_39.FillColor = System.Drawing.Color.Blue
        shpInputLED4_39.Location = New System.Drawing.Point(660, 114)
        shpInputLED4_39.Name = "shpInputLED4_39"
        shpInputLED4_39.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_40
        '
        shpInputLED4_40.FillColor = System.Drawing.Color.Blue
        shpInputLED4_40.Location = New System.Drawing.Point(660, 133)
        shpInputLED4_40.Name = "shpInputLED4_40"
        shpInputLED4_40.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_41
        '
        shpInputLED4_41.FillColor = System.Drawing.Color.Blue
        shpInputLED4_41.Location = New System.Drawing.Point(660, 152)
        shpInputLED4_41.Name = "shpInputLED4_41"
        shpInputLED4_41.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_42
        '
        shpInputLED4_42.FillColor = System.Drawing.Color.Blue
        shpInputLED4_42.Location = New System.Drawing.Point(660, 171)
        shpInputLED4_42.Name = "shpInputLED4_42"
        shpInputLED4_42.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_43
        '
        shpInputLED4_43.FillColor = System.Drawing.Color.Blue
        shpInputLED4_43.Location = New System.Drawing.Point(660, 190)
        shpInputLED4_43.Name = "shpInputLED4_43"
        shpInputLED4_43.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_33
        '
        shpInputLED4_33.FillColor = System.Drawing.Color.Blue
        shpInputLED4_33.Location = New System.Drawing.Point(660, 0)
        shpInputLED4_33.Name = "shpInputLED4_33"
        shpInputLED4_33.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_32
        '
        shpInputLED4_32.FillColor = System.Drawing.Color.Blue
        shpInputLED4_32.Location = New System.Drawing.Point(485, 190)
        shpInputLED4_32.Name = "shpInputLED4_32"
        shpInputLED4_32.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_31
        '
        shpInputLED4_31.FillColor = System.Drawing.Color.Blue
        shpInputLED4_31.Location = New System.Drawing.Point(485, 171)
        shpInputLED4_31.Name = "shpInputLED4_31"
        shpInputLED4_31.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_30
        '
        shpInputLED4_30.FillColor = System.Drawing.Color.Blue
        shpInputLED4_30.Location = New System.Drawing.Point(485, 152)
        shpInputLED4_30.Name = "shpInputLED4_30"
        shpInputLED4_30.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_29
        '
        shpInputLED4_29.FillColor = System.Drawing.Color.Blue
        shpInputLED4_29.Location = New System.Drawing.Point(485, 133)
        shpInputLED4_29.Name = "shpInputLED4_29"
        shpInputLED4_29.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_28
        '
        shpInputLED4_28.FillColor = System.Drawing.Color.Blue
        shpInputLED4_28.Location = New System.Drawing.Point(485, 114)
        shpInputLED4_28.Name = "shpInputLED4_28"
        shpInputLED4_28.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_27
        '
        shpInputLED4_27.FillColor = System.Drawing.Color.Blue
        shpInputLED4_27.Location = New System.Drawing.Point(485, 95)
        shpInputLED4_27.Name = "shpInputLED4_27"
        shpInputLED4_27.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_26
        '
        shpInputLED4_26.FillColor = System.Drawing.Color.Blue
        shpInputLED4_26.Location = New System.Drawing.Point(485, 76)
        shpInputLED4_26.Name = "shpInputLED4_26"
        shpInputLED4_26.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_25
        '
        shpInputLED4_25.FillColor = System.Drawing.Color.Blue
        shpInputLED4_25.Location = New System.Drawing.Point(485, 57)
        shpInputLED4_25.Name = "shpInputLED4_25"
        shpInputLED4_25.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_24
        '
        shpInputLED4_24.FillColor = System.Drawing.Color.Blue
        shpInputLED4_24.Location = New System.Drawing.Point(485, 38)
        shpInputLED4_24.Name = "shpInputLED4_24"
        shpInputLED4_24.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_23
        '
        shpInputLED4_23.FillColor = System.Drawing.Color.Blue
        shpInputLED4_23.Location = New System.Drawing.Point(485, 19)
        shpInputLED4_23.Name = "shpInputLED4_23"
        shpInputLED4_23.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_22
        '
        shpInputLED4_22.FillColor = System.Drawing.Color.Blue
        shpInputLED4_22.Location = New System.Drawing.Point(485, 0)
        shpInputLED4_22.Name = "shpInputLED4_22"
        shpInputLED4_22.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_21
        '
        shpInputLED4_21.FillColor = System.Drawing.Color.Blue
        shpInputLED4_21.Location = New System.Drawing.Point(313, 190)
        shpInputLED4_21.Name = "shpInputLED4_21"
        shpInputLED4_21.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_20
        '
        shpInputLED4_20.FillColor = System.Drawing.Color.Blue
        shpInputLED4_20.Location = New System.Drawing.Point(313, 171)
        shpInputLED4_20.Name = "shpInputLED4_20"
        shpInputLED4_20.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_19
        '
        shpInputLED4_19.FillColor = System.Drawing.Color.Blue
        shpInputLED4_19.Location = New System.Drawing.Point(313, 152)
        shpInputLED4_19.Name = "shpInputLED4_19"
        shpInputLED4_19.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_18
        '
        shpInputLED4_18.FillColor = System.Drawing.Color.Blue
        shpInputLED4_18.Location = New System.Drawing.Point(313, 133)
        shpInputLED4_18.Name = "shpInputLED4_18"
        shpInputLED4_18.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_17
        '
        shpInputLED4_17.FillColor = System.Drawing.Color.Blue
        shpInputLED4_17.Location = New System.Drawing.Point(313, 114)
        shpInputLED4_17.Name = "shpInputLED4_17"
        shpInputLED4_17.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_16
        '
        shpInputLED4_16.FillColor = System.Drawing.Color.Blue
        shpInputLED4_16.Location = New System.Drawing.Point(313, 95)
        shpInputLED4_16.Name = "shpInputLED4_16"
        shpInputLED4_16.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_15
        '
        shpInputLED4_15.FillColor = System.Drawing.Color.Blue
        shpInputLED4_15.Location = New System.Drawing.Point(313, 76)
        shpInputLED4_15.Name = "shpInputLED4_15"
        shpInputLED4_15.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_14
        '
        shpInputLED4_14.FillColor = System.Drawing.Color.Blue
        shpInputLED4_14.Location = New System.Drawing.Point(313, 57)
        shpInputLED4_14.Name = "shpInputLED4_14"
        shpInputLED4_14.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_13
        '
        shpInputLED4_13.FillColor = System.Drawing.Color.Blue
        shpInputLED4_13.Location = New System.Drawing.Point(313, 38)
        shpInputLED4_13.Name = "shpInputLED4_13"
        shpInputLED4_13.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_12
        '
        shpInputLED4_12.FillColor = System.Drawing.Color.Blue
        shpInputLED4_12.Location = New System.Drawing.Point(313, 19)
        shpInputLED4_12.Name = "shpInputLED4_12"
        shpInputLED4_12.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_11
        '
        shpInputLED4_11.FillColor = System.Drawing.Color.Blue
        shpInputLED4_11.Location = New System.Drawing.Point(313, 0)
        shpInputLED4_11.Name = "shpInputLED4_11"
        shpInputLED4_11.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_10
        '
        shpInputLED4_10.FillColor = System.Drawing.Color.Blue
        shpInputLED4_10.Location = New System.Drawing.Point(135, 190)
        shpInputLED4_10.Name = "shpInputLED4_10"
        shpInputLED4_10.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_9
        '
        shpInputLED4_9.FillColor = System.Drawing.Color.Blue
        shpInputLED4_9.Location = New System.Drawing.Point(135, 171)
        shpInputLED4_9.Name = "shpInputLED4_9"
        shpInputLED4_9.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_8
        '
        shpInputLED4_8.FillColor = System.Drawing.Color.Blue
        shpInputLED4_8.Location = New System.Drawing.Point(135, 152)
        shpInputLED4_8.Name = "shpInputLED4_8"
        shpInputLED4_8.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_6
        '
        shpInputLED4_6.FillColor = System.Drawing.Color.Blue
        shpInputLED4_6.Location = New System.Drawing.Point(135, 114)
        shpInputLED4_6.Name = "shpInputLED4_6"
        shpInputLED4_6.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_7
        '
        shpInputLED4_7.FillColor = System.Drawing.Color.Blue
        shpInputLED4_7.Location = New System.Drawing.Point(135, 133)
        shpInputLED4_7.Name = "shpInputLED4_7"
        shpInputLED4_7.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_5
        '
        shpInputLED4_5.FillColor = System.Drawing.Color.Blue
        shpInputLED4_5.Location = New System.Drawing.Point(135, 95)
        shpInputLED4_5.Name = "shpInputLED4_5"
        shpInputLED4_5.Size = New System.Drawing.Size(15, 15)
        '
        'shpInputLED4_0
        '
        shpInputLED4_0.FillColor = System.Drawing.Color.Blue
        shpInputLED4_0.Location = New System.Drawing.Point(135, 0)
        shpInputLED4_0.Name = "shpInputLED4_0"
        shpInputLED4_0.Size = New System.Drawing.Size(15, 15)
        '
        'pnlInputSiu5
        '
        pnlInputSiu5.BackColor = System.Drawing.SystemColors.ControlDark
        pnlInputSiu5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        pnlInputSiu5.Controls.Add(grpInputDET5)
        pnlInputSiu5.Controls.Add(grpInputSIU5)
        pnlInputSiu5.Location = New System.Drawing.Point(26, 43)
        pnlInputSiu5.Name = "pnlInputSiu5"
        pnlInputSiu5.Size = New System.Drawing.Size(870, 570)
        pnlInputSiu5.TabIndex = 65
        '
        'grpInputDET5
        '
        grpInputDET5.Controls.Add(grpDetCtl5)
        grpInputDET5.Controls.Add(grpDetSlot5_6)
        grpInputDET5.Controls.Add(grpDetSlot5_5)
        grpInputDET5.Controls.Add(grpDetSlot5_4)
        grpInputDET5.Controls.Add(grpDetSlot5_2)
        grpInputDET5.Controls.Add(grpDetSlot5_3)
        grpInputDET5.Controls.Add(grpDetSlot5_1)
        grpInputDET5.Controls.Add(ShapeContainer134)
        grpInputDET5.Location = New System.Drawing.Point(4, 267)
        grpInputDET5.Name = "grpInputDET5"
        grpInputDET5.Size = New System.Drawing.Size(774, 265)
        grpInputDET5.TabIndex = 28
        grpInputDET5.TabStop = False
        '
        'grpDetCtl5
        '
        grpDetCtl5.BackColor = System.Drawing.SystemColors.ScrollBar
        grpDetCtl5.Controls.Add(ShapeContainer136)
        grpDetCtl5.Location = New System.Drawing.Point(605, 10)
        grpDetCtl5.Name = "grpDetCtl5"
        grpDetCtl5.Size = New System.Drawing.Size(162, 250)
        grpDetCtl5.TabIndex = 34
        grpDetCtl5.TabStop = False
        '
        'ShapeContainer136
        '
        ShapeContainer136.Location = New System.Drawing.Point(3, 16)
        ShapeContainer136.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer136.Name = "ShapeContainer136"
        ShapeContainer136.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {shpDetLED5_54, shpDetLED5_59, shpDetLED5_58, shpDetLED5_57, shpDetLED5_56, shpDetLED5_5, shpDetLED5_4, shpDetLED5_3, shpDetLED5_2, shpDetLED5_1, shpDetLED5_0})
        ShapeContainer136.Size = New System.Drawing.Size(156, 231)
        ShapeContainer136.TabIndex = 0
        ShapeContainer136.TabStop = False
        '
        'shpDetLED5_54
        '
        shpDetLED5_54.FillColor = System.Drawing.Color.Blue
        shpDetLED5_54.Location = New System.Drawing.Point(137, 212)
        shpDetLED5_54.Name = "shpDetLED5_54"
        shpDetLED5_54.Size = New System.Drawing.Size(12, 12)
        '
        'shpDetLED5_59
        '
        shpDetLED5_59.FillColor = System.Drawing.Color.Blue
        shpDetLED5_59.Location = New System.Drawing.Point(137, 185)
        shpDetLED5_59.Name = "shpDetLED5_59"
        shpDetLED5_59.Size = New System.Drawing.Size(12, 12)
        '
        'shpDetLED5_58
        '
        shpDetLED5_58.FillColor = System.Drawing.Color.Blue
        shpDetLED5_58.Location = New System.Drawing.Point(137, 165)
        shpDetLED5_58.Name = "shpDetLED5_58"
        shpDetLED5_58.Size = New System.Drawing.Size(12, 12)
        '
        'shpDetLED5_57
        '
        shpDetLED5_57.FillColor = System.Drawing.Color.Blue
        shpDetLED5_57.Location = New System.Drawing.Point(137, 145)
        shpDetLED5_57.Name = "shpDetLED5_57"
        shpDetLED5_57.Size = New System.Drawing.Size(12, 12)
        '
        'shpDetLED5_56
        '
        shpDetLED5_56.FillColor = System.Drawing.Color.Blue
        shpDetLED5_56.Location = New System.Drawing.Point(137, 125)
        shpDetLED5_56.Name = "shpDetLED5_56"
        shpDetLED5_56.Size = New System.Drawing.Size(12, 12)
        '
        'shpDetLED5_5
        '
        shpDetLED5_5.FillColor = System.Drawing.Color.Blue
        shpDetLED5_5.Location = New System.Drawing.Point(137, 100)
        shpDetLED5_5.Name = "shpDetLED5_5"
        shpDetLED5_5.Size = New System.Drawing.Size(12, 12)
        '
        'shpDetLED5_4
        '
        shpDetLED5_4.FillColor = System.Drawing.Color.Blue
        shpDetLED5_4.Location = New System.Drawing.Point(137, 80)
        shpDetLED5_4.Name = "shpDetLED5_4"
        shpDetLED5_4.Size = New System.Drawing.Size(12, 12)
        '
        'shpDetLED5_3
        '
        shpDetLED5_3.FillColor = System.Drawing.Color.Blue
        shpDetLED5_3.Location = New System.Drawing.Point(137, 60)
        shpDetLED5_3.Name = "shpDetLED5_3"
        shpDetLED5_3.Size = New System.Drawing.Size(12, 12)
        '
        'shpDetLED5_2
        '
        shpDetLED5_2.FillColor = System.Drawing.Color.Blue
        shpDetLED5_2.Location = New System.Drawing.Point(137, 40)
        shpDetLED5_2.Name = "shpDetLED5_2"
        shpDetLED5_2.Size = New System.Drawing.Size(12, 12)
        '
        'shpDetLED5_1
        '
        shpDetLED5_1.FillColor = System.Drawing.Color.Blue
        shpDetLED5_1.Location = New System.Drawing.Point(137, 20)
        shpDetLED5_1.Name = "shpDetLED5_1"
        shpDetLED5_1.Size = New System.Drawing.Size(12, 12)
        '
        'shpDetLED5_0
        '
        shpDetLED5_0.FillColor = System.Drawing.Color.Blue
        shpDetLED5_0.Location = New System.Drawing.Point(137, 0)
        shpDetLED5_0.Name = "shpDetLED5_0"
        shpDetLED5_0.Size = New System.Drawing.Size(12, 12)
        '
        'grpDetSlot5_6
        '
        grpDetSlot5_6.BackColor = System.Drawing.SystemColors.ScrollBar
        grpDetSlot5_6.Controls.Add(grpCh5_24)
        grpDetSlot5_6.Controls.Add(grpCh5_23)
        grpDetSlot5_6.Controls.Add(grpCh5_22)
        grpDetSlot5_6.Controls.Add(grpCh5_21)
        grpDetSlot5_6.Location = New System.Drawing.Point(505, 10)
        grpDetSlot5_6.Name = "grpDetSlot5_6"
        grpDetSlot5_6.Size = New System.Drawing.Size(93, 250)
        grpDetSlot5_6.TabIndex = 33
        grpDetSlot5_6.TabStop = False
        grpDetSlot5_6.Text = "Slot 6"
        '
        'grpCh5_24
        '
        grpCh5_24.Controls.Add(ShapeContainer110)
        grpCh5_24.Location = New System.Drawing.Point(3, 187)
        grpCh5_24.Name = "grpCh5_24"
        grpCh5_24.Size = New System.Drawing.Size(85, 58)
        grpCh5_24.TabIndex = 4
        grpCh5_24.TabStop = False
        grpCh5_24.Text = "Ch 4"
        '
        'ShapeContainer110
        '
        ShapeContainer110.Location = New System.Drawing.Point(3, 16)
        ShapeContainer110.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer110.Name = "ShapeContainer110"
        ShapeContainer110.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {shpDetLED5_29})
        ShapeContainer110.Size = New System.Drawing.Size(79, 39)
        ShapeContainer110.TabIndex = 0
        ShapeContainer110.TabStop = False
        '
        'shpDetLED5_29
        '
        shpDetLED5_29.FillColor = System.Drawing.Color.Blue
        shpDetLED5_29.Location = New System.Drawing.Point(60, 22)
        shpDetLED5_29.Name = "shpDetLED5_29"
        shpDetLED5_29.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh5_23
        '
        grpCh5_23.Controls.Add(ShapeContainer111)
        grpCh5_23.Location = New System.Drawing.Point(3, 129)
        grpCh5_23.Name = "grpCh5_23"
        grpCh5_23.Size = New System.Drawing.Size(85, 58)
        grpCh5_23.TabIndex = 3
        grpCh5_23.TabStop = False
        grpCh5_23.Text = "Ch 3"
        '
        'ShapeContainer111
        '
        ShapeContainer111.Location = New System.Drawing.Point(3, 16)
        ShapeContainer111.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer111.Name = "ShapeContainer111"
        ShapeContainer111.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {shpDetLED5_28})
        ShapeContainer111.Size = New System.Drawing.Size(79, 39)
        ShapeContainer111.TabIndex = 0
        ShapeContainer111.TabStop = False
        '
        'shpDetLED5_28
        '
        shpDetLED5_28.FillColor = System.Drawing.Color.Blue
        shpDetLED5_28.Location = New System.Drawing.Point(60, 22)
        shpDetLED5_28.Name = "shpDetLED5_28"
        shpDetLED5_28.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh5_22
        '
        grpCh5_22.Controls.Add(ShapeContainer112)
        grpCh5_22.Location = New System.Drawing.Point(3, 71)
        grpCh5_22.Name = "grpCh5_22"
        grpCh5_22.Size = New System.Drawing.Size(85, 58)
        grpCh5_22.TabIndex = 2
        grpCh5_22.TabStop = False
        grpCh5_22.Text = "Ch 2"
        '
        'ShapeContainer112
        '
        ShapeContainer112.Location = New System.Drawing.Point(3, 16)
        ShapeContainer112.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer112.Name = "ShapeContainer112"
        ShapeContainer112.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {shpDetLED5_27})
        ShapeContainer112.Size = New System.Drawing.Size(79, 39)
        ShapeContainer112.TabIndex = 0
        ShapeContainer112.TabStop = False
        '
        'shpDetLED5_27
        '
        shpDetLED5_27.FillColor = System.Drawing.Color.Blue
        shpDetLED5_27.Location = New System.Drawing.Point(59, 21)
        shpDetLED5_27.Name = "shpDetLED5_27"
        shpDetLED5_27.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh5_21
        '
        grpCh5_21.Controls.Add(ShapeContainer113)
        grpCh5_21.Location = New System.Drawing.Point(3, 13)
        grpCh5_21.Name = "grpCh5_21"
        grpCh5_21.Size = New System.Drawing.Size(85, 58)
        grpCh5_21.TabIndex = 1
        grpCh5_21.TabStop = False
        grpCh5_21.Text = "Ch 1"
        '
        'ShapeContainer113
        '
        ShapeContainer113.Location = New System.Drawing.Point(3, 16)
        ShapeContainer113.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer113.Name = "ShapeContainer113"
        ShapeContainer113.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {shpDetLED5_26})
        ShapeContainer113.Size = New System.Drawing.Size(79, 39)
        ShapeContainer113.TabIndex = 0
        ShapeContainer113.TabStop = False
        '
        'shpDetLED5_26
        '
        shpDetLED5_26.FillColor = System.Drawing.Color.Blue
        shpDetLED5_26.Location = New System.Drawing.Point(60, 22)
        shpDetLED5_26.Name = "shpDetLED5_26"
        shpDetLED5_26.Size = New System.Drawing.Size(12, 12)
        '
        'grpDetSlot5_5
        '
        grpDetSlot5_5.BackColor = System.Drawing.SystemColors.ScrollBar
        grpDetSlot5_5.Controls.Add(grpCh5_20)
        grpDetSlot5_5.Controls.Add(grpCh5_19)
        grpDetSlot5_5.Controls.Add(grpCh5_18)
        grpDetSlot5_5.Controls.Add(grpCh5_17)
        grpDetSlot5_5.Location = New System.Drawing.Point(405, 10)
        grpDetSlot5_5.Name = "grpDetSlot5_5"
        grpDetSlot5_5.Size = New System.Drawing.Size(93, 250)
        grpDetSlot5_5.TabIndex = 32
        grpDetSlot5_5.TabStop = False
        grpDetSlot5_5.Text = "Slot 5"
        '
        'grpCh5_20
        '
        grpCh5_20.Controls.Add(ShapeContainer114)
        grpCh5_20.Location = New System.Drawing.Point(3, 187)
        grpCh5_20.Name = "grpCh5_20"
        grpCh5_20.Size = New System.Drawing.Size(85, 58)
        grpCh5_20.TabIndex = 4
        grpCh5_20.TabStop = False
        grpCh5_20.Text = "Ch 4"
        '
        'ShapeContainer114
        '
        ShapeContainer114.Location = New System.Drawing.Point(3, 16)
        ShapeContainer114.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer114.Name = "ShapeContainer114"
        ShapeContainer114.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {shpDetLED5_25})
        ShapeContainer114.Size = New System.Drawing.Size(79, 39)
        ShapeContainer114.TabIndex = 0
        ShapeContainer114.TabStop = False
        '
        'shpDetLED5_25
        '
        shpDetLED5_25.FillColor = System.Drawing.Color.Blue
        shpDetLED5_25.Location = New System.Drawing.Point(60, 22)
        shpDetLED5_25.Name = "shpDetLED5_25"
        shpDetLED5_25.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh5_19
        '
        grpCh5_19.Controls.Add(ShapeContainer115)
        grpCh5_19.Location = New System.Drawing.Point(3, 129)
        grpCh5_19.Name = "grpCh5_19"
        grpCh5_19.Size = New System.Drawing.Size(85, 58)
        grpCh5_19.TabIndex = 3
        grpCh5_19.TabStop = False
        grpCh5_19.Text = "Ch 3"
        '
        'ShapeContainer115
        '
        ShapeContainer115.Location = New System.Drawing.Point(3, 16)
        ShapeContainer115.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer115.Name = "ShapeContainer115"
        ShapeContainer115.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {shpDetLED5_24})
        ShapeContainer115.Size = New System.Drawing.Size(79, 39)
        ShapeContainer115.TabIndex = 0
        ShapeContainer115.TabStop = False
        '
        'shpDetLED5_24
        '
        shpDetLED5_24.FillColor = System.Drawing.Color.Blue
        shpDetLED5_24.Location = New System.Drawing.Point(60, 22)
        shpDetLED5_24.Name = "shpDetLED5_24"
        shpDetLED5_24.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh5_18
        '
        grpCh5_18.Controls.Add(ShapeContainer116)
        grpCh5_18.Location = New System.Drawing.Point(3, 71)
        grpCh5_18.Name = "grpCh5_18"
        grpCh5_18.Size = New System.Drawing.Size(85, 58)
        grpCh5_18.TabIndex = 2
        grpCh5_18.TabStop = False
        grpCh5_18.Text = "Ch 2"
        '
        'ShapeContainer116
        '
        ShapeContainer116.Location = New System.Drawing.Point(3, 16)
        ShapeContainer116.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer116.Name = "ShapeContainer116"
        ShapeContainer116.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {shpDetLED5_23})
        ShapeContainer116.Size = New System.Drawing.Size(79, 39)
        ShapeContainer116.TabIndex = 0
        ShapeContainer116.TabStop = False
        '
        'shpDetLED5_23
        '
        shpDetLED5_23.FillColor = System.Drawing.Color.Blue
        shpDetLED5_23.Location = New System.Drawing.Point(59, 21)
        shpDetLED5_23.Name = "shpDetLED5_23"
        shpDetLED5_23.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh5_17
        '
        grpCh5_17.Controls.Add(ShapeContainer117)
        grpCh5_17.Location = New System.Drawing.Point(3, 13)
        grpCh5_17.Name = "grpCh5_17"
        grpCh5_17.Size = New System.Drawing.Size(85, 58)
        grpCh5_17.TabIndex = 1
        grpCh5_17.TabStop = False
        grpCh5_17.Text = "Ch 1"
        '
        'ShapeContainer117
        '
        ShapeContainer117.Location = New System.Drawing.Point(3, 16)
        ShapeContainer117.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer117.Name = "ShapeContainer117"
        ShapeContainer117.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {shpDetLED5_22})
        ShapeContainer117.Size = New System.Drawing.Size(79, 39)
        ShapeContainer117.TabIndex = 0
        ShapeContainer117.TabStop = False
        '
        'shpDetLED5_22
        '
        shpDetLED5_22.FillColor = System.Drawing.Color.Blue
        shpDetLED5_22.Location = New System.Drawing.Point(60, 22)
        shpDetLED5_22.Name = "shpDetLED5_22"
        shpDetLED5_22.Size = New System.Drawing.Size(12, 12)
        '
        'grpDetSlot5_4
        '
        grpDetSlot5_4.BackColor = System.Drawing.SystemColors.ScrollBar
        grpDetSlot5_4.Controls.Add(grpCh5_16)
        grpDetSlot5_4.Controls.Add(grpCh5_15)
        grpDetSlot5_4.Controls.Add(grpCh5_14)
        grpDetSlot5_4.Controls.Add(grpCh5_13)
        grpDetSlot5_4.Location = New System.Drawing.Point(305, 10)
        grpDetSlot5_4.Name = "grpDetSlot5_4"
        grpDetSlot5_4.Size = New System.Drawing.Size(93, 250)
        grpDetSlot5_4.TabIndex = 31
        grpDetSlot5_4.TabStop = False
        grpDetSlot5_4.Text = "Slot 4"
        '
        'grpCh5_16
        '
        grpCh5_16.Controls.Add(ShapeContainer118)
        grpCh5_16.Location = New System.Drawing.Point(3, 187)
        grpCh5_16.Name = "grpCh5_16"
        grpCh5_16.Size = New System.Drawing.Size(85, 58)
        grpCh5_16.TabIndex = 4
        grpCh5_16.TabStop = False
        grpCh5_16.Text = "Ch 4"
        '
        'ShapeContainer118
        '
        ShapeContainer118.Location = New System.Drawing.Point(3, 16)
        ShapeContainer118.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer118.Name = "ShapeContainer118"
        ShapeContainer118.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {shpDetLED5_21})
        ShapeContainer118.Size = New System.Drawing.Size(79, 39)
        ShapeContainer118.TabIndex = 0
        ShapeContainer118.TabStop = False
    End Sub

End Class
