Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        '
        'ShapeContainer55
        '
        Me.ShapeContainer55.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer55.Name = "ShapeContainer55"
        Me.ShapeContainer55.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED2_9})
        Me.ShapeContainer55.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer55.TabIndex = 0
        Me.ShapeContainer55.TabStop = False
        '
        'shpDetLED2_9
        '
        Me.shpDetLED2_9.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED2_9.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED2_9.Name = "shpDetLED1_9"
        Me.shpDetLED2_9.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh2_3
        '
        Me.grpCh2_3.Controls.Add(Me.ShapeContainer56)
        Me.grpCh2_3.Location = New System.Drawing.Point(3, 129)
        Me.grpCh2_3.Name = "grpCh2_3"
        Me.grpCh2_3.Size = New System.Drawing.Size(85, 58)
        Me.grpCh2_3.TabIndex = 3
        Me.grpCh2_3.TabStop = False
        Me.grpCh2_3.Text = "Ch 3"
        '
        'ShapeContainer56
        '
        Me.ShapeContainer56.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer56.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer56.Name = "ShapeContainer56"
        Me.ShapeContainer56.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED2_8})
        Me.ShapeContainer56.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer56.TabIndex = 0
        Me.ShapeContainer56.TabStop = False
        '
        'shpDetLED2_8
        '
        Me.shpDetLED2_8.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED2_8.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED2_8.Name = "shpDetLED1_8"
        Me.shpDetLED2_8.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh2_2
        '
        Me.grpCh2_2.Controls.Add(Me.ShapeContainer57)
        Me.grpCh2_2.Location = New System.Drawing.Point(3, 71)
        Me.grpCh2_2.Name = "grpCh2_2"
        Me.grpCh2_2.Size = New System.Drawing.Size(85, 58)
        Me.grpCh2_2.TabIndex = 2
        Me.grpCh2_2.TabStop = False
        Me.grpCh2_2.Text = "Ch 2"
        '
        'ShapeContainer57
        '
        Me.ShapeContainer57.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer57.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer57.Name = "ShapeContainer57"
        Me.ShapeContainer57.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED2_7})
        Me.ShapeContainer57.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer57.TabIndex = 0
        Me.ShapeContainer57.TabStop = False
        '
        'shpDetLED2_7
        '
        Me.shpDetLED2_7.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED2_7.Location = New System.Drawing.Point(59, 21)
        Me.shpDetLED2_7.Name = "shpDetLED1_7"
        Me.shpDetLED2_7.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh2_1
        '
        Me.grpCh2_1.Controls.Add(Me.ShapeContainer58)
        Me.grpCh2_1.Location = New System.Drawing.Point(3, 13)
        Me.grpCh2_1.Name = "grpCh2_1"
        Me.grpCh2_1.Size = New System.Drawing.Size(85, 58)
        Me.grpCh2_1.TabIndex = 1
        Me.grpCh2_1.TabStop = False
        Me.grpCh2_1.Text = "Ch 1"
        '
        'ShapeContainer58
        '
        Me.ShapeContainer58.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer58.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer58.Name = "ShapeContainer58"
        Me.ShapeContainer58.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED2_6})
        Me.ShapeContainer58.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer58.TabIndex = 0
        Me.ShapeContainer58.TabStop = False
        '
        'shpDetLED2_6
        '
        Me.shpDetLED2_6.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED2_6.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED2_6.Name = "shpDetLED2_6"
        Me.shpDetLED2_6.Size = New System.Drawing.Size(12, 12)
        '
        'ShapeContainer59
        '
        Me.ShapeContainer59.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer59.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer59.Name = "ShapeContainer59"
        Me.ShapeContainer59.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED2_55, Me.shpDetLED2_53, Me.shpDetLED2_52, Me.shpDetLED2_51, Me.shpDetLED2_50, Me.shpDetLED2_49, Me.shpDetLED2_48, Me.shpDetLED2_47, Me.shpDetLED2_46, Me.shpDetLED2_45, Me.shpDetLED2_44, Me.shpDetLED2_43, Me.shpDetLED2_42, Me.shpDetLED2_41, Me.shpDetLED2_40, Me.shpDetLED2_39, Me.shpDetLED2_38, Me.shpDetLED2_37, Me.shpDetLED2_36, Me.shpDetLED2_35, Me.shpDetLED2_34})
        Me.ShapeContainer59.Size = New System.Drawing.Size(768, 245)
        Me.ShapeContainer59.TabIndex = 28
        Me.ShapeContainer59.TabStop = False
        '
        'shpDetLED2_55
        '
        Me.shpDetLED2_55.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED2_55.Location = New System.Drawing.Point(437, 39)
        Me.shpDetLED2_55.Name = "shpDetLED2_55"
        Me.shpDetLED2_55.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED2_55.Visible = False
        '
        'shpDetLED2_53
        '
        Me.shpDetLED2_53.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED2_53.Location = New System.Drawing.Point(416, 189)
        Me.shpDetLED2_53.Name = "shpDetLED2_53"
        Me.shpDetLED2_53.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED2_53.Visible = False
        '
        'shpDetLED2_52
        '
        Me.shpDetLED2_52.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED2_52.Location = New System.Drawing.Point(416, 169)
        Me.shpDetLED2_52.Name = "shpDetLED2_52"
        Me.shpDetLED2_52.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED2_52.Visible = False
        '
        'shpDetLED2_51
        '
        Me.shpDetLED2_51.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED2_51.Location = New System.Drawing.Point(416, 139)
        Me.shpDetLED2_51.Name = "shpDetLED2_51"
        Me.shpDetLED2_51.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED2_51.Visible = False
        '
        'shpDetLED2_50
        '
        Me.shpDetLED2_50.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED2_50.Location = New System.Drawing.Point(416, 119)
        Me.shpDetLED2_50.Name = "shpDetLED2_50"
        Me.shpDetLED2_50.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED2_50.Visible = False
        '
        'shpDetLED2_49
        '
        Me.shpDetLED2_49.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED2_49.Location = New System.Drawing.Point(416, 99)
        Me.shpDetLED2_49.Name = "shpDetLED2_49"
        Me.shpDetLED2_49.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED2_49.Visible = False
        '
        'shpDetLED2_48
        '
        Me.shpDetLED2_48.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED2_48.Location = New System.Drawing.Point(416, 79)
        Me.shpDetLED2_48.Name = "shpDetLED2_48"
        Me.shpDetLED2_48.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED2_48.Visible = False
        '
        'shpDetLED2_47
        '
        Me.shpDetLED2_47.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED2_47.Location = New System.Drawing.Point(416, 59)
        Me.shpDetLED2_47.Name = "shpDetLED2_47"
        Me.shpDetLED2_47.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED2_47.Visible = False
        '
        'shpDetLED2_46
        '
        Me.shpDetLED2_46.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED2_46.Location = New System.Drawing.Point(416, 39)
        Me.shpDetLED2_46.Name = "shpDetLED2_46"
        Me.shpDetLED2_46.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED2_46.Visible = False
        '
        'shpDetLED2_45
        '
        Me.shpDetLED2_45.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED2_45.Location = New System.Drawing.Point(397, 190)
        Me.shpDetLED2_45.Name = "shpDetLED2_45"
        Me.shpDetLED2_45.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED2_45.Visible = False
        '
        'shpDetLED2_44
        '
        Me.shpDetLED2_44.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED2_44.Location = New System.Drawing.Point(397, 170)
        Me.shpDetLED2_44.Name = "shpDetLED2_44"
        Me.shpDetLED2_44.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED2_44.Visible = False
        '
        'shpDetLED2_43
        '
        Me.shpDetLED2_43.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED2_43.Location = New System.Drawing.Point(397, 140)
        Me.shpDetLED2_43.Name = "shpDetLED2_43"
        Me.shpDetLED2_43.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED2_43.Visible = False
        '
        'shpDetLED2_42
        '
        Me.shpDetLED2_42.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED2_42.Location = New System.Drawing.Point(397, 120)
        Me.shpDetLED2_42.Name = "shpDetLED2_42"
        Me.shpDetLED2_42.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED2_42.Visible = False
        '
        'shpDetLED2_41
        '
        Me.shpDetLED2_41.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED2_41.Location = New System.Drawing.Point(397, 100)
        Me.shpDetLED2_41.Name = "shpDetLED2_41"
        Me.shpDetLED2_41.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED2_41.Visible = False
        '
        'shpDetLED2_40
        '
        Me.shpDetLED2_40.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED2_40.Location = New System.Drawing.Point(397, 80)
        Me.shpDetLED2_40.Name = "shpDetLED2_40"
        Me.shpDetLED2_40.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED2_40.Visible = False
        '
        'shpDetLED2_39
        '
        Me.shpDetLED2_39.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED2_39.Location = New System.Drawing.Point(397, 60)
        Me.shpDetLED2_39.Name = "shpDetLED2_39"
        Me.shpDetLED2_39.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED2_39.Visible = False
        '
        'shpDetLED2_38
        '
        Me.shpDetLED2_38.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED2_38.Location = New System.Drawing.Point(397, 40)
        Me.shpDetLED2_38.Name = "shpDetLED2_38"
        Me.shpDetLED2_38.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED2_38.Visible = False
        '
        'shpDetLED2_37
        '
        Me.shpDetLED2_37.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED2_37.Location = New System.Drawing.Point(378, 190)
        Me.shpDetLED2_37.Name = "shpDetLED2_37"
        Me.shpDetLED2_37.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED2_37.Visible = False
        '
        'shpDetLED2_36
        '
        Me.shpDetLED2_36.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED2_36.Location = New System.Drawing.Point(378, 170)
        Me.shpDetLED2_36.Name = "shpDetLED2_36"
        Me.shpDetLED2_36.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED2_36.Visible = False
        '
        'shpDetLED2_35
        '
        Me.shpDetLED2_35.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED2_35.Location = New System.Drawing.Point(378, 140)
        Me.shpDetLED2_35.Name = "shpDetLED2_35"
        Me.shpDetLED2_35.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED2_35.Visible = False
        '
        'shpDetLED2_34
        '
        Me.shpDetLED2_34.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED2_34.Location = New System.Drawing.Point(378, 120)
        Me.shpDetLED2_34.Name = "shpDetLED2_34"
        Me.shpDetLED2_34.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED2_34.Visible = False
        '
        'grpInputSIU2
        '
        Me.grpInputSIU2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpInputSIU2.Controls.Add(Me.btnHideSiu2)
        Me.grpInputSIU2.Controls.Add(Me.lblSIUopto2_4)
        Me.grpInputSIU2.Controls.Add(Me.lblSIUopto2_3)
        Me.grpInputSIU2.Controls.Add(Me.lblSIUopto2_2)
        Me.grpInputSIU2.Controls.Add(Me.lblSIUopto2_1)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_55)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_55)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_59)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_58)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_57)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_56)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_54)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_54)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_26)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_4)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_1)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_3)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_2)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_4)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_1)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_2)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_3)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_0)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_59)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_58)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_57)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_56)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_28)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_30)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_53)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_53)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_52)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_52)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_51)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_50)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_51)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_50)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_49)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_48)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_47)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_49)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_48)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_47)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_46)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_45)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_46)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_45)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_44)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_43)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_42)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_44)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_43)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_42)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_41)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_40)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_41)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_40)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_39)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_38)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_37)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_39)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_38)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_37)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_36)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_35)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_36)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_35)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_34)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_33)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_32)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_34)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_33)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_32)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_31)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_30)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_31)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_29)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_28)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_27)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_29)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_27)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_26)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_25)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_25)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_24)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_23)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_22)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_24)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_23)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_22)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_21)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_20)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_21)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_20)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_19)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_18)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_17)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_19)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_18)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_17)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_16)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_15)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_16)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_15)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_14)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_13)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_12)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_14)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_13)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_12)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_11)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_10)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_11)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_10)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_9)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_8)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_7)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_9)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_8)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_7)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_6)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_5)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_6)
        Me.grpInputSIU2.Controls.Add(Me.txtSIU2_5)
        Me.grpInputSIU2.Controls.Add(Me.chkSIU2_0)
        Me.grpInputSIU2.Controls.Add(Me.ShapeContainer2)
        Me.grpInputSIU2.Location = New System.Drawing.Point(5, 5)
        Me.grpInputSIU2.Name = "grpInputSIU2"
        Me.grpInputSIU2.Size = New System.Drawing.Size(858, 258)
        Me.grpInputSIU2.TabIndex = 25
        Me.grpInputSIU2.TabStop = False
        '
        'btnHideSiu2
        '
        Me.btnHideSiu2.Location = New System.Drawing.Point(795, 232)
        Me.btnHideSiu2.Name = "btnHideSiu2"
        Me.btnHideSiu2.Size = New System.Drawing.Size(55, 20)
        Me.btnHideSiu2.TabIndex = 175
        Me.btnHideSiu2.Text = "Hide"
        Me.btnHideSiu2.UseVisualStyleBackColor = True
        '
        'lblSIUopto2_4
        '
        Me.lblSIUopto2_4.AutoSize = True
        Me.lblSIUopto2_4.Location = New System.Drawing.Point(610, 237)
        Me.lblSIUopto2_4.Name = "lblSIUopto2_4"
        Me.lblSIUopto2_4.Size = New System.Drawing.Size(39, 13)
        Me.lblSIUopto2_4.TabIndex = 175
        Me.lblSIUopto2_4.Text = "Opto 4"
        Me.lblSIUopto2_4.Visible = False
        '
        'lblSIUopto2_3
        '
        Me.lblSIUopto2_3.AutoSize = True
        Me.lblSIUopto2_3.Location = New System.Drawing.Point(435, 237)
        Me.lblSIUopto2_3.Name = "lblSIUopto2_3"
        Me.lblSIUopto2_3.Size = New System.Drawing.Size(39, 13)
        Me.lblSIUopto2_3.TabIndex = 174
        Me.lblSIUopto2_3.Text = "Opto 3"
        Me.lblSIUopto2_3.Visible = False
        '
        'lblSIUopto2_2
        '
        Me.lblSIUopto2_2.AutoSize = True
        Me.lblSIUopto2_2.Location = New System.Drawing.Point(260, 237)
        Me.lblSIUopto2_2.Name = "lblSIUopto2_2"
        Me.lblSIUopto2_2.Size = New System.Drawing.Size(39, 13)
        Me.lblSIUopto2_2.TabIndex = 173
        Me.lblSIUopto2_2.Text = "Opto 2"
        Me.lblSIUopto2_2.Visible = False
        '
        'lblSIUopto2_1
        '
        Me.lblSIUopto2_1.AutoSize = True
        Me.lblSIUopto2_1.Location = New System.Drawing.Point(85, 237)
        Me.lblSIUopto2_1.Name = "lblSIUopto2_1"
        Me.lblSIUopto2_1.Size = New System.Drawing.Size(39, 13)
        Me.lblSIUopto2_1.TabIndex = 172
        Me.lblSIUopto2_1.Text = "Opto 1"
        Me.lblSIUopto2_1.Visible = False
        '
        'txtSIU2_55
        '
        Me.txtSIU2_55.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_55.Location = New System.Drawing.Point(705, 234)
        Me.txtSIU2_55.MaxLength = 10
        Me.txtSIU2_55.Multiline = True
        Me.txtSIU2_55.Name = "txtSIU2_55"
        Me.txtSIU2_55.ReadOnly = True
        Me.txtSIU2_55.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_55.TabIndex = 151
        Me.txtSIU2_55.Text = "<unused>"
        Me.txtSIU2_55.Visible = False
        '
        'chkSIU2_55
        '
        Me.chkSIU2_55.AutoSize = True
        Me.chkSIU2_55.Location = New System.Drawing.Point(780, 236)
        Me.chkSIU2_55.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_55.Name = "chkSIU2_55"
        Me.chkSIU2_55.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_55.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_55.TabIndex = 150
        Me.chkSIU2_55.Text = "IO 55"
        Me.chkSIU2_55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_55.UseVisualStyleBackColor = True
        Me.chkSIU2_55.Visible = False
        '
        'chkSIU2_59
        '
        Me.chkSIU2_59.AutoSize = True
        Me.chkSIU2_59.Location = New System.Drawing.Point(605, 236)
        Me.chkSIU2_59.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_59.Name = "chkSIU2_59"
        Me.chkSIU2_59.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_59.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_59.TabIndex = 149
        Me.chkSIU2_59.Text = "IO 59"
        Me.chkSIU2_59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_59.UseVisualStyleBackColor = True
        '
        'chkSIU2_58
        '
        Me.chkSIU2_58.AutoSize = True
        Me.chkSIU2_58.Location = New System.Drawing.Point(430, 236)
        Me.chkSIU2_58.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_58.Name = "chkSIU2_58"
        Me.chkSIU2_58.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_58.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_58.TabIndex = 148
        Me.chkSIU2_58.Text = "IO 58"
        Me.chkSIU2_58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_58.UseVisualStyleBackColor = True
        '
        'chkSIU2_57
        '
        Me.chkSIU2_57.AutoSize = True
        Me.chkSIU2_57.Location = New System.Drawing.Point(256, 236)
        Me.chkSIU2_57.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_57.Name = "chkSIU2_57"
        Me.chkSIU2_57.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_57.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_57.TabIndex = 147
        Me.chkSIU2_57.Text = "IO 57"
        Me.chkSIU2_57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_57.UseVisualStyleBackColor = True
        '
        'chkSIU2_56
        '
        Me.chkSIU2_56.AutoSize = True
        Me.chkSIU2_56.Location = New System.Drawing.Point(80, 236)
        Me.chkSIU2_56.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_56.Name = "chkSIU2_56"
        Me.chkSIU2_56.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_56.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_56.TabIndex = 146
        Me.chkSIU2_56.Text = "IO 56"
        Me.chkSIU2_56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_56.UseVisualStyleBackColor = True
        '
        'txtSIU2_54
        '
        Me.txtSIU2_54.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_54.Location = New System.Drawing.Point(705, 205)
        Me.txtSIU2_54.MaxLength = 10
        Me.txtSIU2_54.Multiline = True
        Me.txtSIU2_54.Name = "txtSIU2_54"
        Me.txtSIU2_54.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_54.TabIndex = 145
        Me.txtSIU2_54.Text = "Active LED"
        '
        'chkSIU2_54
        '
        Me.chkSIU2_54.AutoSize = True
        Me.chkSIU2_54.Location = New System.Drawing.Point(780, 207)
        Me.chkSIU2_54.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_54.Name = "chkSIU2_54"
        Me.chkSIU2_54.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_54.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_54.TabIndex = 144
        Me.chkSIU2_54.Text = "IO 54"
        Me.chkSIU2_54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_54.UseVisualStyleBackColor = True
        '
        'txtSIU2_26
        '
        Me.txtSIU2_26.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_26.Location = New System.Drawing.Point(355, 91)
        Me.txtSIU2_26.MaxLength = 10
        Me.txtSIU2_26.Multiline = True
        Me.txtSIU2_26.Name = "txtSIU2_26"
        Me.txtSIU2_26.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_26.TabIndex = 143
        Me.txtSIU2_26.Text = "<Name>"
        '
        'chkSIU2_4
        '
        Me.chkSIU2_4.AutoSize = True
        Me.chkSIU2_4.Location = New System.Drawing.Point(80, 93)
        Me.chkSIU2_4.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_4.Name = "chkSIU2_4"
        Me.chkSIU2_4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_4.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_4.TabIndex = 33
        Me.chkSIU2_4.Text = "IO 4"
        Me.chkSIU2_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_4.UseVisualStyleBackColor = True
        '
        'chkSIU2_1
        '
        Me.chkSIU2_1.AutoSize = True
        Me.chkSIU2_1.Location = New System.Drawing.Point(80, 36)
        Me.chkSIU2_1.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_1.Name = "chkSIU2_1"
        Me.chkSIU2_1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_1.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_1.TabIndex = 27
        Me.chkSIU2_1.Text = "IO 1"
        Me.chkSIU2_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_1.UseVisualStyleBackColor = True
        '
        'chkSIU2_3
        '
        Me.chkSIU2_3.AutoSize = True
        Me.chkSIU2_3.Location = New System.Drawing.Point(80, 74)
        Me.chkSIU2_3.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_3.Name = "chkSIU2_3"
        Me.chkSIU2_3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_3.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_3.TabIndex = 32
        Me.chkSIU2_3.Text = "IO 3"
        Me.chkSIU2_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_3.UseVisualStyleBackColor = True
        '
        'chkSIU2_2
        '
        Me.chkSIU2_2.AutoSize = True
        Me.chkSIU2_2.Location = New System.Drawing.Point(80, 55)
        Me.chkSIU2_2.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_2.Name = "chkSIU2_2"
        Me.chkSIU2_2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_2.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_2.TabIndex = 31
        Me.chkSIU2_2.Text = "IO 2"
        Me.chkSIU2_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_2.UseVisualStyleBackColor = True
        '
        'txtSIU2_4
        '
        Me.txtSIU2_4.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_4.Location = New System.Drawing.Point(5, 91)
        Me.txtSIU2_4.MaxLength = 10
        Me.txtSIU2_4.Multiline = True
        Me.txtSIU2_4.Name = "txtSIU2_4"
        Me.txtSIU2_4.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_4.TabIndex = 30
        Me.txtSIU2_4.Text = "<Name>"
        '
        'txtSIU2_1
        '
        Me.txtSIU2_1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_1.Location = New System.Drawing.Point(5, 34)
        Me.txtSIU2_1.MaxLength = 10
        Me.txtSIU2_1.Multiline = True
        Me.txtSIU2_1.Name = "txtSIU2_1"
        Me.txtSIU2_1.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_1.TabIndex = 25
        Me.txtSIU2_1.Text = "<Name>"
        '
        'txtSIU2_2
        '
        Me.txtSIU2_2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_2.Location = New System.Drawing.Point(5, 53)
        Me.txtSIU2_2.MaxLength = 10
        Me.txtSIU2_2.Multiline = True
        Me.txtSIU2_2.Name = "txtSIU2_2"
        Me.txtSIU2_2.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_2.TabIndex = 28
        Me.txtSIU2_2.Text = "<Name>"
        '
        'txtSIU2_3
        '
        Me.txtSIU2_3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_3.Location = New System.Drawing.Point(5, 72)
        Me.txtSIU2_3.MaxLength = 10
        Me.txtSIU2_3.Multiline = True
        Me.txtSIU2_3.Name = "txtSIU2_3"
        Me.txtSIU2_3.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_3.TabIndex = 29
        Me.txtSIU2_3.Text = "<Name>"
        '
        'txtSIU2_0
        '
        Me.txtSIU2_0.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_0.Location = New System.Drawing.Point(5, 15)
        Me.txtSIU2_0.MaxLength = 10
        Me.txtSIU2_0.Multiline = True
        Me.txtSIU2_0.Name = "txtSIU2_0"
        Me.txtSIU2_0.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_0.TabIndex = 34
        Me.txtSIU2_0.Text = "<Name>"
        '
        'txtSIU2_59
        '
        Me.txtSIU2_59.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_59.Location = New System.Drawing.Point(530, 235)
        Me.txtSIU2_59.MaxLength = 10
        Me.txtSIU2_59.Multiline = True
        Me.txtSIU2_59.Name = "txtSIU2_59"
        Me.txtSIU2_59.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_59.TabIndex = 138
        Me.txtSIU2_59.Text = "Opto 4"
        '
        'txtSIU2_58
        '
        Me.txtSIU2_58.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_58.Location = New System.Drawing.Point(355, 235)
        Me.txtSIU2_58.MaxLength = 10
        Me.txtSIU2_58.Multiline = True
        Me.txtSIU2_58.Name = "txtSIU2_58"
        Me.txtSIU2_58.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_58.TabIndex = 137
        Me.txtSIU2_58.Text = "Opto 3"
        '
        'txtSIU2_57
        '
        Me.txtSIU2_57.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_57.Location = New System.Drawing.Point(180, 235)
        Me.txtSIU2_57.MaxLength = 10
        Me.txtSIU2_57.Multiline = True
        Me.txtSIU2_57.Name = "txtSIU2_57"
        Me.txtSIU2_57.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_57.TabIndex = 136
        Me.txtSIU2_57.Text = "Opto 2"
        '
        'txtSIU2_56
        '
        Me.txtSIU2_56.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_56.Location = New System.Drawing.Point(5, 235)
        Me.txtSIU2_56.MaxLength = 10
        Me.txtSIU2_56.Multiline = True
        Me.txtSIU2_56.Name = "txtSIU2_56"
        Me.txtSIU2_56.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_56.TabIndex = 135
        Me.txtSIU2_56.Text = "Opto 1"
        '
        'txtSIU2_28
        '
        Me.txtSIU2_28.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_28.Location = New System.Drawing.Point(355, 129)
        Me.txtSIU2_28.MaxLength = 10
        Me.txtSIU2_28.Multiline = True
        Me.txtSIU2_28.Name = "txtSIU2_28"
        Me.txtSIU2_28.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_28.TabIndex = 134
        Me.txtSIU2_28.Text = "<Name>"
        '
        'txtSIU2_30
        '
        Me.txtSIU2_30.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_30.Location = New System.Drawing.Point(355, 167)
        Me.txtSIU2_30.MaxLength = 10
        Me.txtSIU2_30.Multiline = True
        Me.txtSIU2_30.Name = "txtSIU2_30"
        Me.txtSIU2_30.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_30.TabIndex = 133
        Me.txtSIU2_30.Text = "<Name>"
        '
        'chkSIU2_53
        '
        Me.chkSIU2_53.AutoSize = True
        Me.chkSIU2_53.Location = New System.Drawing.Point(780, 188)
        Me.chkSIU2_53.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_53.Name = "chkSIU2_53"
        Me.chkSIU2_53.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_53.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_53.TabIndex = 132
        Me.chkSIU2_53.Text = "IO 53"
        Me.chkSIU2_53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_53.UseVisualStyleBackColor = True
        '
        'txtSIU2_53
        '
        Me.txtSIU2_53.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_53.Location = New System.Drawing.Point(705, 186)
        Me.txtSIU2_53.MaxLength = 10
        Me.txtSIU2_53.Multiline = True
        Me.txtSIU2_53.Name = "txtSIU2_53"
        Me.txtSIU2_53.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_53.TabIndex = 131
        Me.txtSIU2_53.Text = "<Name>"
        '
        'chkSIU2_52
        '
        Me.chkSIU2_52.AutoSize = True
        Me.chkSIU2_52.Location = New System.Drawing.Point(780, 169)
        Me.chkSIU2_52.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_52.Name = "chkSIU2_52"
        Me.chkSIU2_52.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_52.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_52.TabIndex = 130
        Me.chkSIU2_52.Text = "IO 52"
        Me.chkSIU2_52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_52.UseVisualStyleBackColor = True
        '
        'txtSIU2_52
        '
        Me.txtSIU2_52.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_52.Location = New System.Drawing.Point(705, 167)
        Me.txtSIU2_52.MaxLength = 10
        Me.txtSIU2_52.Multiline = True
        Me.txtSIU2_52.Name = "txtSIU2_52"
        Me.txtSIU2_52.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_52.TabIndex = 129
        Me.txtSIU2_52.Text = "<Name>"
        '
        'chkSIU2_51
        '
        Me.chkSIU2_51.AutoSize = True
        Me.chkSIU2_51.Location = New System.Drawing.Point(780, 150)
        Me.chkSIU2_51.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_51.Name = "chkSIU2_51"
        Me.chkSIU2_51.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_51.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_51.TabIndex = 128
        Me.chkSIU2_51.Text = "IO 51"
        Me.chkSIU2_51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_51.UseVisualStyleBackColor = True
        '
        'chkSIU2_50
        '
        Me.chkSIU2_50.AutoSize = True
        Me.chkSIU2_50.Location = New System.Drawing.Point(780, 131)
        Me.chkSIU2_50.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_50.Name = "chkSIU2_50"
        Me.chkSIU2_50.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_50.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_50.TabIndex = 127
        Me.chkSIU2_50.Text = "IO 50"
        Me.chkSIU2_50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_50.UseVisualStyleBackColor = True
        '
        'txtSIU2_51
        '
        Me.txtSIU2_51.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_51.Location = New System.Drawing.Point(705, 148)
        Me.txtSIU2_51.MaxLength = 10
        Me.txtSIU2_51.Multiline = True
        Me.txtSIU2_51.Name = "txtSIU2_51"
        Me.txtSIU2_51.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_51.TabIndex = 126
        Me.txtSIU2_51.Text = "<Name>"
        '
        'txtSIU2_50
        '
        Me.txtSIU2_50.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_50.Location = New System.Drawing.Point(705, 129)
        Me.txtSIU2_50.MaxLength = 10
        Me.txtSIU2_50.Multiline = True
        Me.txtSIU2_50.Name = "txtSIU2_50"
        Me.txtSIU2_50.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_50.TabIndex = 125
        Me.txtSIU2_50.Text = "<Name>"
        '
        'chkSIU2_49
        '
        Me.chkSIU2_49.AutoSize = True
        Me.chkSIU2_49.Location = New System.Drawing.Point(780, 112)
        Me.chkSIU2_49.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_49.Name = "chkSIU2_49"
        Me.chkSIU2_49.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_49.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_49.TabIndex = 124
        Me.chkSIU2_49.Text = "IO 49"
        Me.chkSIU2_49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_49.UseVisualStyleBackColor = True
        '
        'chkSIU2_48
        '
        Me.chkSIU2_48.AutoSize = True
        Me.chkSIU2_48.Location = New System.Drawing.Point(780, 93)
        Me.chkSIU2_48.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_48.Name = "chkSIU2_48"
        Me.chkSIU2_48.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_48.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_48.TabIndex = 123
        Me.chkSIU2_48.Text = "IO 48"
        Me.chkSIU2_48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_48.UseVisualStyleBackColor = True
        '
        'chkSIU2_47
        '
        Me.chkSIU2_47.AutoSize = True
        Me.chkSIU2_47.Location = New System.Drawing.Point(780, 74)
        Me.chkSIU2_47.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_47.Name = "chkSIU2_47"
        Me.chkSIU2_47.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_47.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_47.TabIndex = 122
        Me.chkSIU2_47.Text = "IO 47"
        Me.chkSIU2_47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_47.UseVisualStyleBackColor = True
        '
        'txtSIU2_49
        '
        Me.txtSIU2_49.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_49.Location = New System.Drawing.Point(705, 110)
        Me.txtSIU2_49.MaxLength = 10
        Me.txtSIU2_49.Multiline = True
        Me.txtSIU2_49.Name = "txtSIU2_49"
        Me.txtSIU2_49.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_49.TabIndex = 121
        Me.txtSIU2_49.Text = "<Name>"
        '
        'txtSIU2_48
        '
        Me.txtSIU2_48.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_48.Location = New System.Drawing.Point(705, 91)
        Me.txtSIU2_48.MaxLength = 10
        Me.txtSIU2_48.Multiline = True
        Me.txtSIU2_48.Name = "txtSIU2_48"
        Me.txtSIU2_48.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_48.TabIndex = 120
        Me.txtSIU2_48.Text = "<Name>"
        '
        'txtSIU2_47
        '
        Me.txtSIU2_47.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_47.Location = New System.Drawing.Point(705, 72)
        Me.txtSIU2_47.MaxLength = 10
        Me.txtSIU2_47.Multiline = True
        Me.txtSIU2_47.Name = "txtSIU2_47"
        Me.txtSIU2_47.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_47.TabIndex = 119
        Me.txtSIU2_47.Text = "<Name>"
        '
        'chkSIU2_46
        '
        Me.chkSIU2_46.AutoSize = True
        Me.chkSIU2_46.Location = New System.Drawing.Point(780, 55)
        Me.chkSIU2_46.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_46.Name = "chkSIU2_46"
        Me.chkSIU2_46.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_46.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_46.TabIndex = 118
        Me.chkSIU2_46.Text = "IO 46"
        Me.chkSIU2_46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_46.UseVisualStyleBackColor = True
        '
        'chkSIU2_45
        '
        Me.chkSIU2_45.AutoSize = True
        Me.chkSIU2_45.Location = New System.Drawing.Point(780, 36)
        Me.chkSIU2_45.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_45.Name = "chkSIU2_45"
        Me.chkSIU2_45.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_45.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_45.TabIndex = 117
        Me.chkSIU2_45.Text = "IO 45"
        Me.chkSIU2_45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_45.UseVisualStyleBackColor = True
        '
        'txtSIU2_46
        '
        Me.txtSIU2_46.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_46.Location = New System.Drawing.Point(705, 53)
        Me.txtSIU2_46.MaxLength = 10
        Me.txtSIU2_46.Multiline = True
        Me.txtSIU2_46.Name = "txtSIU2_46"
        Me.txtSIU2_46.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_46.TabIndex = 116
        Me.txtSIU2_46.Text = "<Name>"
        '
        'txtSIU2_45
        '
        Me.txtSIU2_45.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_45.Location = New System.Drawing.Point(705, 34)
        Me.txtSIU2_45.MaxLength = 10
        Me.txtSIU2_45.Multiline = True
        Me.txtSIU2_45.Name = "txtSIU2_45"
        Me.txtSIU2_45.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_45.TabIndex = 115
        Me.txtSIU2_45.Text = "<Name>"
        '
        'chkSIU2_44
        '
        Me.chkSIU2_44.AutoSize = True
        Me.chkSIU2_44.Location = New System.Drawing.Point(780, 17)
        Me.chkSIU2_44.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_44.Name = "chkSIU2_44"
        Me.chkSIU2_44.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_44.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_44.TabIndex = 114
        Me.chkSIU2_44.Text = "IO 44"
        Me.chkSIU2_44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_44.UseVisualStyleBackColor = True
        '
        'chkSIU2_43
        '
        Me.chkSIU2_43.AutoSize = True
        Me.chkSIU2_43.Location = New System.Drawing.Point(605, 206)
        Me.chkSIU2_43.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_43.Name = "chkSIU2_43"
        Me.chkSIU2_43.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_43.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_43.TabIndex = 113
        Me.chkSIU2_43.Text = "IO 43"
        Me.chkSIU2_43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_43.UseVisualStyleBackColor = True
        '
        'chkSIU2_42
        '
        Me.chkSIU2_42.AutoSize = True
        Me.chkSIU2_42.Location = New System.Drawing.Point(605, 188)
        Me.chkSIU2_42.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_42.Name = "chkSIU2_42"
        Me.chkSIU2_42.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_42.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_42.TabIndex = 112
        Me.chkSIU2_42.Text = "IO 42"
        Me.chkSIU2_42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_42.UseVisualStyleBackColor = True
        '
        'txtSIU2_44
        '
        Me.txtSIU2_44.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_44.Location = New System.Drawing.Point(705, 15)
        Me.txtSIU2_44.MaxLength = 10
        Me.txtSIU2_44.Multiline = True
        Me.txtSIU2_44.Name = "txtSIU2_44"
        Me.txtSIU2_44.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_44.TabIndex = 111
        Me.txtSIU2_44.Text = "<Name>"
        '
        'txtSIU2_43
        '
        Me.txtSIU2_43.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_43.Location = New System.Drawing.Point(530, 205)
        Me.txtSIU2_43.MaxLength = 10
        Me.txtSIU2_43.Multiline = True
        Me.txtSIU2_43.Name = "txtSIU2_43"
        Me.txtSIU2_43.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_43.TabIndex = 110
        Me.txtSIU2_43.Text = "<Name>"
        '
        'txtSIU2_42
        '
        Me.txtSIU2_42.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_42.Location = New System.Drawing.Point(530, 186)
        Me.txtSIU2_42.MaxLength = 10
        Me.txtSIU2_42.Multiline = True
        Me.txtSIU2_42.Name = "txtSIU2_42"
        Me.txtSIU2_42.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_42.TabIndex = 109
        Me.txtSIU2_42.Text = "<Name>"
        '
        'chkSIU2_41
        '
        Me.chkSIU2_41.AutoSize = True
        Me.chkSIU2_41.Location = New System.Drawing.Point(605, 169)
        Me.chkSIU2_41.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_41.Name = "chkSIU2_41"
        Me.chkSIU2_41.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_41.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_41.TabIndex = 108
        Me.chkSIU2_41.Text = "IO 41"
        Me.chkSIU2_41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_41.UseVisualStyleBackColor = True
        '
        'chkSIU2_40
        '
        Me.chkSIU2_40.AutoSize = True
        Me.chkSIU2_40.Location = New System.Drawing.Point(605, 150)
        Me.chkSIU2_40.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_40.Name = "chkSIU2_40"
        Me.chkSIU2_40.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_40.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_40.TabIndex = 107
        Me.chkSIU2_40.Text = "IO 40"
        Me.chkSIU2_40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_40.UseVisualStyleBackColor = True
        '
        'txtSIU2_41
        '
        Me.txtSIU2_41.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_41.Location = New System.Drawing.Point(530, 167)
        Me.txtSIU2_41.MaxLength = 10
        Me.txtSIU2_41.Multiline = True
        Me.txtSIU2_41.Name = "txtSIU2_41"
        Me.txtSIU2_41.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_41.TabIndex = 106
        Me.txtSIU2_41.Text = "<Name>"
        '
        'txtSIU2_40
        '
        Me.txtSIU2_40.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_40.Location = New System.Drawing.Point(530, 148)
        Me.txtSIU2_40.MaxLength = 10
        Me.txtSIU2_40.Multiline = True
        Me.txtSIU2_40.Name = "txtSIU2_40"
        Me.txtSIU2_40.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_40.TabIndex = 105
        Me.txtSIU2_40.Text = "<Name>"
        '
        'chkSIU2_39
        '
        Me.chkSIU2_39.AutoSize = True
        Me.chkSIU2_39.Location = New System.Drawing.Point(605, 131)
        Me.chkSIU2_39.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_39.Name = "chkSIU2_39"
        Me.chkSIU2_39.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_39.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_39.TabIndex = 104
        Me.chkSIU2_39.Text = "IO 39"
        Me.chkSIU2_39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_39.UseVisualStyleBackColor = True
        '
        'chkSIU2_38
        '
        Me.chkSIU2_38.AutoSize = True
        Me.chkSIU2_38.Location = New System.Drawing.Point(605, 112)
        Me.chkSIU2_38.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_38.Name = "chkSIU2_38"
        Me.chkSIU2_38.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_38.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_38.TabIndex = 103
        Me.chkSIU2_38.Text = "IO 38"
        Me.chkSIU2_38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_38.UseVisualStyleBackColor = True
        '
        'chkSIU2_37
        '
        Me.chkSIU2_37.AutoSize = True
        Me.chkSIU2_37.Location = New System.Drawing.Point(605, 93)
        Me.chkSIU2_37.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU2_37.Name = "chkSIU2_37"
        Me.chkSIU2_37.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU2_37.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU2_37.TabIndex = 102
        Me.chkSIU2_37.Text = "IO 37"
        Me.chkSIU2_37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU2_37.UseVisualStyleBackColor = True
        '
        'txtSIU2_39
        '
        Me.txtSIU2_39.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_39.Location = New System.Drawing.Point(530, 129)
        Me.txtSIU2_39.MaxLength = 10
        Me.txtSIU2_39.Multiline = True
        Me.txtSIU2_39.Name = "txtSIU2_39"
        Me.txtSIU2_39.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_39.TabIndex = 101
        Me.txtSIU2_39.Text = "<Name>"
        '
        'txtSIU2_38
        '
        Me.txtSIU2_38.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_38.Location = New System.Drawing.Point(530, 110)
        Me.txtSIU2_38.MaxLength = 10
        Me.txtSIU2_38.Multiline = True
        Me.txtSIU2_38.Name = "txtSIU2_38"
        Me.txtSIU2_38.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU2_38.TabIndex = 100
        Me.txtSIU2_38.Text = "<Name>"
        '
        'txtSIU2_37
        '
        Me.txtSIU2_37.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU2_37.Location = New System.Drawing.Point(530, 91)
        Me.txtSIU2_37.MaxLength = 10
        Me.txtSIU2_37.Multiline = True
        Me.txtSIU2_37.Name = "txtSIU2_37"
    End Sub
End Class
