Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart24()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.shpInputLED5_57.Location = New System.Drawing.Point(313, 219)
        Me.shpInputLED5_57.Name = "shpInputLED5_57"
        Me.shpInputLED5_57.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_56.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_56.Location = New System.Drawing.Point(135, 219)
        Me.shpInputLED5_56.Name = "shpInputLED5_56"
        Me.shpInputLED5_56.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_49.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_49.Location = New System.Drawing.Point(835, 95)
        Me.shpInputLED5_49.Name = "shpInputLED5_49"
        Me.shpInputLED5_49.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_50.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_50.Location = New System.Drawing.Point(835, 114)
        Me.shpInputLED5_50.Name = "shpInputLED5_50"
        Me.shpInputLED5_50.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_51.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_51.Location = New System.Drawing.Point(835, 133)
        Me.shpInputLED5_51.Name = "shpInputLED5_51"
        Me.shpInputLED5_51.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_52.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_52.Location = New System.Drawing.Point(835, 152)
        Me.shpInputLED5_52.Name = "shpInputLED5_52"
        Me.shpInputLED5_52.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_53.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_53.Location = New System.Drawing.Point(835, 171)
        Me.shpInputLED5_53.Name = "shpInputLED5_53"
        Me.shpInputLED5_53.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_48.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_48.Location = New System.Drawing.Point(835, 76)
        Me.shpInputLED5_48.Name = "shpInputLED5_48"
        Me.shpInputLED5_48.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_47.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_47.Location = New System.Drawing.Point(835, 57)
        Me.shpInputLED5_47.Name = "shpInputLED5_47"
        Me.shpInputLED5_47.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_46.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_46.Location = New System.Drawing.Point(835, 38)
        Me.shpInputLED5_46.Name = "shpInputLED5_46"
        Me.shpInputLED5_46.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_45.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_45.Location = New System.Drawing.Point(835, 19)
        Me.shpInputLED5_45.Name = "shpInputLED5_45"
        Me.shpInputLED5_45.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_44.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_44.Location = New System.Drawing.Point(835, 0)
        Me.shpInputLED5_44.Name = "shpInputLED5_44"
        Me.shpInputLED5_44.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_34.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_34.Location = New System.Drawing.Point(660, 19)
        Me.shpInputLED5_34.Name = "shpInputLED5_34"
        Me.shpInputLED5_34.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_35.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_35.Location = New System.Drawing.Point(660, 38)
        Me.shpInputLED5_35.Name = "shpInputLED5_35"
        Me.shpInputLED5_35.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_36.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_36.Location = New System.Drawing.Point(660, 57)
        Me.shpInputLED5_36.Name = "shpInputLED5_36"
        Me.shpInputLED5_36.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_37.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_37.Location = New System.Drawing.Point(660, 76)
        Me.shpInputLED5_37.Name = "shpInputLED5_37"
        Me.shpInputLED5_37.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_38.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_38.Location = New System.Drawing.Point(660, 95)
        Me.shpInputLED5_38.Name = "shpInputLED5_38"
        Me.shpInputLED5_38.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_39.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_39.Location = New System.Drawing.Point(660, 114)
        Me.shpInputLED5_39.Name = "shpInputLED5_39"
        Me.shpInputLED5_39.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_40.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_40.Location = New System.Drawing.Point(660, 133)
        Me.shpInputLED5_40.Name = "shpInputLED5_40"
        Me.shpInputLED5_40.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_41.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_41.Location = New System.Drawing.Point(660, 152)
        Me.shpInputLED5_41.Name = "shpInputLED5_41"
        Me.shpInputLED5_41.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_42.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_42.Location = New System.Drawing.Point(660, 171)
        Me.shpInputLED5_42.Name = "shpInputLED5_42"
        Me.shpInputLED5_42.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_43.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_43.Location = New System.Drawing.Point(660, 190)
        Me.shpInputLED5_43.Name = "shpInputLED5_43"
        Me.shpInputLED5_43.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_33.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_33.Location = New System.Drawing.Point(660, 0)
        Me.shpInputLED5_33.Name = "shpInputLED5_33"
        Me.shpInputLED5_33.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_32.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_32.Location = New System.Drawing.Point(485, 190)
        Me.shpInputLED5_32.Name = "shpInputLED5_32"
        Me.shpInputLED5_32.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_31.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_31.Location = New System.Drawing.Point(485, 171)
        Me.shpInputLED5_31.Name = "shpInputLED5_31"
        Me.shpInputLED5_31.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_30.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_30.Location = New System.Drawing.Point(485, 152)
        Me.shpInputLED5_30.Name = "shpInputLED5_30"
        Me.shpInputLED5_30.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_29.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_29.Location = New System.Drawing.Point(485, 133)
        Me.shpInputLED5_29.Name = "shpInputLED5_29"
        Me.shpInputLED5_29.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_28.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_28.Location = New System.Drawing.Point(485, 114)
        Me.shpInputLED5_28.Name = "shpInputLED5_28"
        Me.shpInputLED5_28.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_27.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_27.Location = New System.Drawing.Point(485, 95)
        Me.shpInputLED5_27.Name = "shpInputLED5_27"
        Me.shpInputLED5_27.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_26.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_26.Location = New System.Drawing.Point(485, 76)
        Me.shpInputLED5_26.Name = "shpInputLED5_26"
        Me.shpInputLED5_26.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_25.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_25.Location = New System.Drawing.Point(485, 57)
        Me.shpInputLED5_25.Name = "shpInputLED5_25"
        Me.shpInputLED5_25.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_24.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_24.Location = New System.Drawing.Point(485, 38)
        Me.shpInputLED5_24.Name = "shpInputLED5_24"
        Me.shpInputLED5_24.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_23.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_23.Location = New System.Drawing.Point(485, 19)
        Me.shpInputLED5_23.Name = "shpInputLED5_23"
        Me.shpInputLED5_23.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_22.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_22.Location = New System.Drawing.Point(485, 0)
        Me.shpInputLED5_22.Name = "shpInputLED5_22"
        Me.shpInputLED5_22.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_21.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_21.Location = New System.Drawing.Point(313, 190)
        Me.shpInputLED5_21.Name = "shpInputLED5_21"
        Me.shpInputLED5_21.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_20.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_20.Location = New System.Drawing.Point(313, 171)
        Me.shpInputLED5_20.Name = "shpInputLED5_20"
        Me.shpInputLED5_20.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_19.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_19.Location = New System.Drawing.Point(313, 152)
        Me.shpInputLED5_19.Name = "shpInputLED5_19"
        Me.shpInputLED5_19.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_18.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_18.Location = New System.Drawing.Point(313, 133)
        Me.shpInputLED5_18.Name = "shpInputLED5_18"
        Me.shpInputLED5_18.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_17.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_17.Location = New System.Drawing.Point(313, 114)
        Me.shpInputLED5_17.Name = "shpInputLED5_17"
        Me.shpInputLED5_17.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_16.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_16.Location = New System.Drawing.Point(313, 95)
        Me.shpInputLED5_16.Name = "shpInputLED5_16"
        Me.shpInputLED5_16.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_15.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_15.Location = New System.Drawing.Point(313, 76)
        Me.shpInputLED5_15.Name = "shpInputLED5_15"
        Me.shpInputLED5_15.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_14.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_14.Location = New System.Drawing.Point(313, 57)
        Me.shpInputLED5_14.Name = "shpInputLED5_14"
        Me.shpInputLED5_14.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_13.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_13.Location = New System.Drawing.Point(313, 38)
        Me.shpInputLED5_13.Name = "shpInputLED5_13"
        Me.shpInputLED5_13.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_12.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_12.Location = New System.Drawing.Point(313, 19)
        Me.shpInputLED5_12.Name = "shpInputLED5_12"
        Me.shpInputLED5_12.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_11.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_11.Location = New System.Drawing.Point(313, 0)
        Me.shpInputLED5_11.Name = "shpInputLED5_11"
        Me.shpInputLED5_11.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_10.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_10.Location = New System.Drawing.Point(135, 190)
        Me.shpInputLED5_10.Name = "shpInputLED5_10"
        Me.shpInputLED5_10.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_9.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_9.Location = New System.Drawing.Point(135, 171)
        Me.shpInputLED5_9.Name = "shpInputLED5_9"
        Me.shpInputLED5_9.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_8.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_8.Location = New System.Drawing.Point(135, 152)
        Me.shpInputLED5_8.Name = "shpInputLED5_8"
        Me.shpInputLED5_8.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_6.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_6.Location = New System.Drawing.Point(135, 114)
        Me.shpInputLED5_6.Name = "shpInputLED5_6"
        Me.shpInputLED5_6.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_7.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_7.Location = New System.Drawing.Point(135, 133)
        Me.shpInputLED5_7.Name = "shpInputLED5_7"
        Me.shpInputLED5_7.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_5.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_5.Location = New System.Drawing.Point(135, 95)
        Me.shpInputLED5_5.Name = "shpInputLED5_5"
        Me.shpInputLED5_5.Size = New System.Drawing.Size(15, 15)
        Me.shpInputLED5_0.FillColor = System.Drawing.Color.Blue
        Me.shpInputLED5_0.Location = New System.Drawing.Point(135, 0)
        Me.shpInputLED5_0.Name = "shpInputLED5_0"
        Me.shpInputLED5_0.Size = New System.Drawing.Size(15, 15)
        'lblOutputSiu3
        Me.lblOutputSiu3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblOutputSiu3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOutputSiu3.Location = New System.Drawing.Point(813, 783)
        Me.lblOutputSiu3.Name = "lblOutputSiu3"
        Me.lblOutputSiu3.Size = New System.Drawing.Size(785, 18)
        Me.lblOutputSiu3.TabIndex = 76
        Me.lblOutputSiu3.Text = "Output SIU #3   (Address=7)"
        Me.lblOutputSiu3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblOutputSiu3.Visible = False
        'TmrSplash
        Me.TmrSplash.Enabled = True
        Me.TmrSplash.Interval = 3000
        'lblTfBIU1
        Me.lblTfBIU1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblTfBIU1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTfBIU1.Location = New System.Drawing.Point(735, 521)
        Me.lblTfBIU1.Name = "lblTfBIU1"
        Me.lblTfBIU1.Padding = New System.Windows.Forms.Padding(58, 0, 63, 0)
        Me.lblTfBIU1.Size = New System.Drawing.Size(830, 18)
        Me.lblTfBIU1.TabIndex = 66
        Me.lblTfBIU1.Text = "T&&F BIU #1   (Address=0)"
        Me.lblTfBIU1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'pnlTfBiu1
        Me.pnlTfBiu1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.pnlTfBiu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlTfBiu1.Controls.Add(Me.grpTfBiu1)
        Me.pnlTfBiu1.Location = New System.Drawing.Point(1052, 466)
        Me.pnlTfBiu1.Name = "pnlTfBiu1"
        Me.pnlTfBiu1.Size = New System.Drawing.Size(830, 295)
        Me.pnlTfBiu1.TabIndex = 67
        'grpTfBiu1
        Me.grpTfBiu1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpTfBiu1.Controls.Add(Me.grpTfChann5)
        Me.grpTfBiu1.Controls.Add(Me.btnHideBiu1)
        Me.grpTfBiu1.Controls.Add(Me.grpTfMiscIO1)
        Me.grpTfBiu1.Controls.Add(Me.grpTfChann7)
        Me.grpTfBiu1.Controls.Add(Me.chkBiuOpto1_4)
        Me.grpTfBiu1.Controls.Add(Me.chkBiuOpto1_3)
        Me.grpTfBiu1.Controls.Add(Me.chkBiuOpto1_2)
        Me.grpTfBiu1.Controls.Add(Me.chkBiuOpto1_1)
        Me.grpTfBiu1.Controls.Add(Me.txtBiuOpto1_4)
        Me.grpTfBiu1.Controls.Add(Me.txtBiuOpto1_3)
        Me.grpTfBiu1.Controls.Add(Me.grpTfChann6)
        Me.grpTfBiu1.Controls.Add(Me.txtBiuOpto1_2)
        Me.grpTfBiu1.Controls.Add(Me.txtBiuOpto1_1)
        Me.grpTfBiu1.Controls.Add(Me.grpTfChann8)
        Me.grpTfBiu1.Controls.Add(Me.grpTfChann2)
        Me.grpTfBiu1.Controls.Add(Me.grpTfChann4)
        Me.grpTfBiu1.Controls.Add(Me.grpTfChann3)
        Me.grpTfBiu1.Controls.Add(Me.grpTfChann1)
        Me.grpTfBiu1.Controls.Add(Me.ShapeContainer151)
        Me.grpTfBiu1.Location = New System.Drawing.Point(5, 5)
        Me.grpTfBiu1.Name = "grpTfBiu1"
        Me.grpTfBiu1.Size = New System.Drawing.Size(818, 285)
        Me.grpTfBiu1.TabIndex = 39
        Me.grpTfBiu1.TabStop = False
        'grpTfChann5
        Me.grpTfChann5.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpTfChann5.ContextMenuStrip = Me.ContextMenuStripSignals
        Me.grpTfChann5.Controls.Add(Me.lblTfG5)
        Me.grpTfChann5.Controls.Add(Me.lblTfY5)
        Me.grpTfChann5.Controls.Add(Me.lblTfR5)
        Me.grpTfChann5.Controls.Add(Me.picTfSignalOffR5)
        Me.grpTfChann5.Controls.Add(Me.picTfSignalOffY5)
        Me.grpTfChann5.Controls.Add(Me.chkTfGrn5)
        Me.grpTfChann5.Controls.Add(Me.picTfSignalOffG5)
        Me.grpTfChann5.Controls.Add(Me.chkTfYel5)
        Me.grpTfChann5.Controls.Add(Me.picTfSignalOnG5)
        Me.grpTfChann5.Controls.Add(Me.chkTfRed5)
        Me.grpTfChann5.Controls.Add(Me.picTfSignalOnY5)
        Me.grpTfChann5.Controls.Add(Me.picTfSignalOnR5)
        Me.grpTfChann5.Controls.Add(Me.txtTfCh5)
        Me.grpTfChann5.Location = New System.Drawing.Point(415, 20)
        Me.grpTfChann5.Name = "grpTfChann5"
        Me.grpTfChann5.Size = New System.Drawing.Size(90, 110)
        Me.grpTfChann5.TabIndex = 174
        Me.grpTfChann5.TabStop = False
        Me.grpTfChann5.Text = "Channel 5"
        'lblTfG5
        Me.lblTfG5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblTfG5.AutoSize = True
        Me.lblTfG5.Location = New System.Drawing.Point(5, 89)
        Me.lblTfG5.Name = "lblTfG5"
        Me.lblTfG5.Size = New System.Drawing.Size(30, 13)
        Me.lblTfG5.TabIndex = 43
        Me.lblTfG5.Text = "O 15"
        'lblTfY5
        Me.lblTfY5.AutoSize = True
        Me.lblTfY5.Location = New System.Drawing.Point(5, 66)
        Me.lblTfY5.Name = "lblTfY5"
        Me.lblTfY5.Size = New System.Drawing.Size(30, 13)
        Me.lblTfY5.TabIndex = 42
        Me.lblTfY5.Text = "O 14"
        'lblTfR5
        Me.lblTfR5.AutoSize = True
        Me.lblTfR5.Location = New System.Drawing.Point(5, 43)
        Me.lblTfR5.Name = "lblTfR5"
        Me.lblTfR5.Size = New System.Drawing.Size(30, 13)
        Me.lblTfR5.TabIndex = 41
        Me.lblTfR5.Text = "O 13"
        'picTfSignalOffR5
        Me.picTfSignalOffR5.ErrorImage = Nothing
        Me.picTfSignalOffR5.Image = CType(resources.GetObject("picTfSignalOffR5.Image"), System.Drawing.Image)
        Me.picTfSignalOffR5.InitialImage = Nothing
        Me.picTfSignalOffR5.Location = New System.Drawing.Point(63, 39)
        Me.picTfSignalOffR5.Name = "picTfSignalOffR5"
        Me.picTfSignalOffR5.Size = New System.Drawing.Size(20, 20)
        Me.picTfSignalOffR5.TabIndex = 34
        Me.picTfSignalOffR5.TabStop = False
        'picTfSignalOffY5
        Me.picTfSignalOffY5.Image = CType(resources.GetObject("picTfSignalOffY5.Image"), System.Drawing.Image)
        Me.picTfSignalOffY5.Location = New System.Drawing.Point(63, 62)
        Me.picTfSignalOffY5.Name = "picTfSignalOffY5"
        Me.picTfSignalOffY5.Size = New System.Drawing.Size(20, 20)
        Me.picTfSignalOffY5.TabIndex = 38
        Me.picTfSignalOffY5.TabStop = False
        'chkTfGrn5
        Me.chkTfGrn5.AutoSize = True
        Me.chkTfGrn5.Location = New System.Drawing.Point(42, 89)
        Me.chkTfGrn5.Name = "chkTfGrn5"
        Me.chkTfGrn5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkTfGrn5.Size = New System.Drawing.Size(15, 14)
        Me.chkTfGrn5.TabIndex = 34
        Me.chkTfGrn5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkTfGrn5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.chkTfGrn5.UseVisualStyleBackColor = True
        'picTfSignalOffG5
        Me.picTfSignalOffG5.Image = CType(resources.GetObject("picTfSignalOffG5.Image"), System.Drawing.Image)
        Me.picTfSignalOffG5.Location = New System.Drawing.Point(63, 85)
        Me.picTfSignalOffG5.Name = "picTfSignalOffG5"
        Me.picTfSignalOffG5.Size = New System.Drawing.Size(20, 20)
        Me.picTfSignalOffG5.TabIndex = 39
        Me.picTfSignalOffG5.TabStop = False
        'chkTfYel5
        Me.chkTfYel5.AutoSize = True
        Me.chkTfYel5.Location = New System.Drawing.Point(42, 66)
        Me.chkTfYel5.Name = "chkTfYel5"
        Me.chkTfYel5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkTfYel5.Size = New System.Drawing.Size(15, 14)
        Me.chkTfYel5.TabIndex = 33
        Me.chkTfYel5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkTfYel5.UseVisualStyleBackColor = True
        'picTfSignalOnG5
        Me.picTfSignalOnG5.ErrorImage = Nothing
        Me.picTfSignalOnG5.Image = My.Resources.Resources.GreenBallsm
        Me.picTfSignalOnG5.Location = New System.Drawing.Point(63, 85)
        Me.picTfSignalOnG5.Name = "picTfSignalOnG5"
        Me.picTfSignalOnG5.Size = New System.Drawing.Size(20, 20)
        Me.picTfSignalOnG5.TabIndex = 29
        Me.picTfSignalOnG5.TabStop = False
        'chkTfRed5
        Me.chkTfRed5.AutoSize = True
        Me.chkTfRed5.Location = New System.Drawing.Point(42, 43)
        Me.chkTfRed5.Name = "chkTfRed5"
        Me.chkTfRed5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkTfRed5.Size = New System.Drawing.Size(15, 14)
        Me.chkTfRed5.TabIndex = 32
        Me.chkTfRed5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkTfRed5.UseVisualStyleBackColor = True
        'picTfSignalOnY5
        Me.picTfSignalOnY5.Image = My.Resources.Resources.YellowBallsm
        Me.picTfSignalOnY5.Location = New System.Drawing.Point(63, 62)
        Me.picTfSignalOnY5.Name = "picTfSignalOnY5"
        Me.picTfSignalOnY5.Size = New System.Drawing.Size(20, 20)
        Me.picTfSignalOnY5.TabIndex = 36
        Me.picTfSignalOnY5.TabStop = False
        'picTfSignalOnR5
        Me.picTfSignalOnR5.Image = My.Resources.Resources.RedBallsm
        Me.picTfSignalOnR5.Location = New System.Drawing.Point(63, 39)
        Me.picTfSignalOnR5.Name = "picTfSignalOnR5"
        Me.picTfSignalOnR5.Size = New System.Drawing.Size(20, 20)
        Me.picTfSignalOnR5.TabIndex = 35
        Me.picTfSignalOnR5.TabStop = False
        'txtTfCh5
        Me.txtTfCh5.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtTfCh5.Location = New System.Drawing.Point(10, 15)
        Me.txtTfCh5.MaxLength = 10
        Me.txtTfCh5.Multiline = True
        Me.txtTfCh5.Name = "txtTfCh5"
        Me.txtTfCh5.Size = New System.Drawing.Size(70, 20)
        Me.txtTfCh5.TabIndex = 25
        Me.txtTfCh5.Text = "<Name>"
        Me.txtTfCh5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'btnHideBiu1
        Me.btnHideBiu1.Location = New System.Drawing.Point(754, 255)
        Me.btnHideBiu1.Name = "btnHideBiu1"
        Me.btnHideBiu1.Size = New System.Drawing.Size(55, 20)
        Me.btnHideBiu1.TabIndex = 173
        Me.btnHideBiu1.Text = "Hide"
        Me.btnHideBiu1.UseVisualStyleBackColor = True
        'grpTfMiscIO1
        Me.grpTfMiscIO1.Controls.Add(Me.chkBiuI1_7)
        Me.grpTfMiscIO1.Controls.Add(Me.txtBiuI1_7)
        Me.grpTfMiscIO1.Controls.Add(Me.chkBiuI1_8)
        Me.grpTfMiscIO1.Controls.Add(Me.txtBiuI1_8)
        Me.grpTfMiscIO1.Controls.Add(Me.chkBiuI1_6)
        Me.grpTfMiscIO1.Controls.Add(Me.txtBiuI1_6)
        Me.grpTfMiscIO1.Controls.Add(Me.chkBiuI1_2)
        Me.grpTfMiscIO1.Controls.Add(Me.txtBiuI1_2)
        Me.grpTfMiscIO1.Controls.Add(Me.chkBiuI1_4)
        Me.grpTfMiscIO1.Controls.Add(Me.txtBiuI1_4)
        Me.grpTfMiscIO1.Controls.Add(Me.chkBiuI1_3)
        Me.grpTfMiscIO1.Controls.Add(Me.txtBiuI1_3)
        Me.grpTfMiscIO1.Controls.Add(Me.chkBiuI1_1)
        Me.grpTfMiscIO1.Controls.Add(Me.txtBiuI1_1)
        Me.grpTfMiscIO1.Controls.Add(Me.chkBiuIO1_21)
        Me.grpTfMiscIO1.Controls.Add(Me.txtBiuIO1_21)
        Me.grpTfMiscIO1.Controls.Add(Me.chkBiuIO1_23)
        Me.grpTfMiscIO1.Controls.Add(Me.txtBiuIO1_23)
        Me.grpTfMiscIO1.Controls.Add(Me.chkBiuIO1_22)
        Me.grpTfMiscIO1.Controls.Add(Me.txtBiuIO1_22)
        Me.grpTfMiscIO1.Controls.Add(Me.chkBiuIO1_20)
        Me.grpTfMiscIO1.Controls.Add(Me.txtBiuIO1_20)
        Me.grpTfMiscIO1.Controls.Add(Me.chkBiuI1_5)
        Me.grpTfMiscIO1.Controls.Add(Me.txtBiuI1_5)
        Me.grpTfMiscIO1.Controls.Add(Me.chkBiuIO1_24)
        Me.grpTfMiscIO1.Controls.Add(Me.txtBiuIO1_24)
        Me.grpTfMiscIO1.Controls.Add(Me.chkBiuIO1_19)
        Me.grpTfMiscIO1.Controls.Add(Me.txtBiuIO1_19)
        Me.grpTfMiscIO1.Controls.Add(Me.chkBiuIO1_16)
        Me.grpTfMiscIO1.Controls.Add(Me.txtBiuIO1_16)
        Me.grpTfMiscIO1.Controls.Add(Me.chkBiuIO1_18)
        Me.grpTfMiscIO1.Controls.Add(Me.txtBiuIO1_18)
        Me.grpTfMiscIO1.Controls.Add(Me.chkBiuIO1_17)
        Me.grpTfMiscIO1.Controls.Add(Me.txtBiuIO1_17)
        Me.grpTfMiscIO1.Controls.Add(Me.chkBiuIO1_15)
        Me.grpTfMiscIO1.Controls.Add(Me.chkBiuIO1_14)
        Me.grpTfMiscIO1.Controls.Add(Me.chkBiuIO1_13)
        Me.grpTfMiscIO1.Controls.Add(Me.txtBiuIO1_15)
        Me.grpTfMiscIO1.Controls.Add(Me.txtBiuIO1_14)
        Me.grpTfMiscIO1.Controls.Add(Me.txtBiuIO1_13)
        Me.grpTfMiscIO1.Controls.Add(Me.chkBiuIO1_12)
        Me.grpTfMiscIO1.Controls.Add(Me.chkBiuIO1_11)
        Me.grpTfMiscIO1.Controls.Add(Me.txtBiuIO1_12)
        Me.grpTfMiscIO1.Controls.Add(Me.txtBiuIO1_11)
        Me.grpTfMiscIO1.Controls.Add(Me.chkBiuIO1_10)
        Me.grpTfMiscIO1.Controls.Add(Me.txtBiuIO1_10)
        Me.grpTfMiscIO1.Controls.Add(Me.ShapeContainer150)
        Me.grpTfMiscIO1.Location = New System.Drawing.Point(10, 130)
        Me.grpTfMiscIO1.Name = "grpTfMiscIO1"
        Me.grpTfMiscIO1.Size = New System.Drawing.Size(799, 118)
        Me.grpTfMiscIO1.TabIndex = 172
        Me.grpTfMiscIO1.TabStop = False
        Me.grpTfMiscIO1.Text = "Misc IO"
        'chkBiuI1_7
        Me.chkBiuI1_7.AutoSize = True
        Me.chkBiuI1_7.Location = New System.Drawing.Point(720, 55)
        Me.chkBiuI1_7.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkBiuI1_7.Name = "chkBiuI1_7"
        Me.chkBiuI1_7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkBiuI1_7.Size = New System.Drawing.Size(52, 17)
        Me.chkBiuI1_7.TabIndex = 175
        Me.chkBiuI1_7.Text = "I 7"
        Me.chkBiuI1_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkBiuI1_7.UseVisualStyleBackColor = True
        'txtBiuI1_7
        Me.txtBiuI1_7.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtBiuI1_7.Location = New System.Drawing.Point(645, 53)
        Me.txtBiuI1_7.MaxLength = 10
        Me.txtBiuI1_7.Multiline = True
        Me.txtBiuI1_7.Name = "txtBiuI1_7"
        Me.txtBiuI1_7.Size = New System.Drawing.Size(70, 17)
        Me.txtBiuI1_7.TabIndex = 174
        Me.txtBiuI1_7.Text = "Call to NA"
        'chkBiuI1_8
        Me.chkBiuI1_8.AutoSize = True
        Me.chkBiuI1_8.Location = New System.Drawing.Point(720, 74)
        Me.chkBiuI1_8.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkBiuI1_8.Name = "chkBiuI1_8"
        Me.chkBiuI1_8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkBiuI1_8.Size = New System.Drawing.Size(52, 17)
        Me.chkBiuI1_8.TabIndex = 171
        Me.chkBiuI1_8.Text = "I 8"
        Me.chkBiuI1_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkBiuI1_8.UseVisualStyleBackColor = True
        'txtBiuI1_8
        Me.txtBiuI1_8.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtBiuI1_8.Location = New System.Drawing.Point(645, 72)
        Me.txtBiuI1_8.MaxLength = 10
        Me.txtBiuI1_8.Multiline = True
        Me.txtBiuI1_8.Name = "txtBiuI1_8"
        Me.txtBiuI1_8.Size = New System.Drawing.Size(70, 17)
        Me.txtBiuI1_8.TabIndex = 170
        Me.txtBiuI1_8.Text = "WalkRestMod"
        'chkBiuI1_6
        Me.chkBiuI1_6.AutoSize = True
        Me.chkBiuI1_6.Location = New System.Drawing.Point(720, 36)
        Me.chkBiuI1_6.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkBiuI1_6.Name = "chkBiuI1_6"
        Me.chkBiuI1_6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkBiuI1_6.Size = New System.Drawing.Size(52, 17)
        Me.chkBiuI1_6.TabIndex = 169
        Me.chkBiuI1_6.Text = "I 6"
        Me.chkBiuI1_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkBiuI1_6.UseVisualStyleBackColor = True
        'txtBiuI1_6
        Me.txtBiuI1_6.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtBiuI1_6.Location = New System.Drawing.Point(645, 34)
        Me.txtBiuI1_6.MaxLength = 10
        Me.txtBiuI1_6.Multiline = True
        Me.txtBiuI1_6.Name = "txtBiuI1_6"
        Me.txtBiuI1_6.Size = New System.Drawing.Size(70, 17)
        Me.txtBiuI1_6.TabIndex = 168
        Me.txtBiuI1_6.Text = "Force Off 2"
        'chkBiuI1_2
        Me.chkBiuI1_2.AutoSize = True
        Me.chkBiuI1_2.Location = New System.Drawing.Point(560, 55)
        Me.chkBiuI1_2.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkBiuI1_2.Name = "chkBiuI1_2"
        Me.chkBiuI1_2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkBiuI1_2.Size = New System.Drawing.Size(52, 17)
        Me.chkBiuI1_2.TabIndex = 167
        Me.chkBiuI1_2.Text = "I 2"
        Me.chkBiuI1_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkBiuI1_2.UseVisualStyleBackColor = True
        'txtBiuI1_2
        Me.txtBiuI1_2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtBiuI1_2.Location = New System.Drawing.Point(485, 53)
        Me.txtBiuI1_2.MaxLength = 10
        Me.txtBiuI1_2.Multiline = True
        Me.txtBiuI1_2.Name = "txtBiuI1_2"
        Me.txtBiuI1_2.Size = New System.Drawing.Size(70, 17)
        Me.txtBiuI1_2.TabIndex = 166
        Me.txtBiuI1_2.Text = "Stop Time 2"
        'chkBiuI1_4
        Me.chkBiuI1_4.AutoSize = True
        Me.chkBiuI1_4.Location = New System.Drawing.Point(560, 93)
        Me.chkBiuI1_4.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkBiuI1_4.Name = "chkBiuI1_4"
        Me.chkBiuI1_4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkBiuI1_4.Size = New System.Drawing.Size(52, 17)
        Me.chkBiuI1_4.TabIndex = 165
        Me.chkBiuI1_4.Text = "I 4"
        Me.chkBiuI1_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkBiuI1_4.UseVisualStyleBackColor = True
        'txtBiuI1_4
        Me.txtBiuI1_4.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtBiuI1_4.Location = New System.Drawing.Point(485, 91)
        Me.txtBiuI1_4.MaxLength = 10
        Me.txtBiuI1_4.Multiline = True
        Me.txtBiuI1_4.Name = "txtBiuI1_4"
        Me.txtBiuI1_4.Size = New System.Drawing.Size(70, 17)
        Me.txtBiuI1_4.TabIndex = 164
        Me.txtBiuI1_4.Text = "MaxII Sel 2"
        'chkBiuI1_3
        Me.chkBiuI1_3.AutoSize = True
        Me.chkBiuI1_3.Location = New System.Drawing.Point(560, 74)
        Me.chkBiuI1_3.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkBiuI1_3.Name = "chkBiuI1_3"
        Me.chkBiuI1_3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkBiuI1_3.Size = New System.Drawing.Size(52, 17)
        Me.chkBiuI1_3.TabIndex = 163
        Me.chkBiuI1_3.Text = "I 3"
        Me.chkBiuI1_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkBiuI1_3.UseVisualStyleBackColor = True
        'txtBiuI1_3
        Me.txtBiuI1_3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtBiuI1_3.Location = New System.Drawing.Point(485, 72)
        Me.txtBiuI1_3.MaxLength = 10
        Me.txtBiuI1_3.Multiline = True
        Me.txtBiuI1_3.Name = "txtBiuI1_3"
        Me.txtBiuI1_3.Size = New System.Drawing.Size(70, 17)
        Me.txtBiuI1_3.TabIndex = 162
        Me.txtBiuI1_3.Text = "MaxII Sel 1"
        'chkBiuI1_1
        Me.chkBiuI1_1.AutoSize = True
        Me.chkBiuI1_1.Location = New System.Drawing.Point(560, 36)
        Me.chkBiuI1_1.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkBiuI1_1.Name = "chkBiuI1_1"
        Me.chkBiuI1_1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkBiuI1_1.Size = New System.Drawing.Size(52, 17)
        Me.chkBiuI1_1.TabIndex = 161
        Me.chkBiuI1_1.Text = "I 1"
        Me.chkBiuI1_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkBiuI1_1.UseVisualStyleBackColor = True
        'txtBiuI1_1
        Me.txtBiuI1_1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtBiuI1_1.Location = New System.Drawing.Point(485, 34)
        Me.txtBiuI1_1.MaxLength = 10
        Me.txtBiuI1_1.Multiline = True
        Me.txtBiuI1_1.Name = "txtBiuI1_1"
        Me.txtBiuI1_1.Size = New System.Drawing.Size(70, 17)
        Me.txtBiuI1_1.TabIndex = 160
        Me.txtBiuI1_1.Text = "Stop Time 1"
        'chkBiuIO1_21
        Me.chkBiuIO1_21.AutoSize = True
        Me.chkBiuIO1_21.Location = New System.Drawing.Point(400, 55)
        Me.chkBiuIO1_21.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkBiuIO1_21.Name = "chkBiuIO1_21"
        Me.chkBiuIO1_21.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkBiuIO1_21.Size = New System.Drawing.Size(52, 17)
        Me.chkBiuIO1_21.TabIndex = 159
        Me.chkBiuIO1_21.Text = "IO 21"
        Me.chkBiuIO1_21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkBiuIO1_21.UseVisualStyleBackColor = True
        'txtBiuIO1_21
        Me.txtBiuIO1_21.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtBiuIO1_21.Location = New System.Drawing.Point(325, 53)
        Me.txtBiuIO1_21.MaxLength = 10
        Me.txtBiuIO1_21.Multiline = True
        Me.txtBiuIO1_21.Name = "txtBiuIO1_21"
        Me.txtBiuIO1_21.Size = New System.Drawing.Size(70, 17)
        Me.txtBiuIO1_21.TabIndex = 158
        Me.txtBiuIO1_21.Text = "IA"
        'chkBiuIO1_23
        Me.chkBiuIO1_23.AutoSize = True
        Me.chkBiuIO1_23.Location = New System.Drawing.Point(400, 93)
        Me.chkBiuIO1_23.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkBiuIO1_23.Name = "chkBiuIO1_23"
        Me.chkBiuIO1_23.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkBiuIO1_23.Size = New System.Drawing.Size(52, 17)
        Me.chkBiuIO1_23.TabIndex = 157
        Me.chkBiuIO1_23.Text = "IO 23"
        Me.chkBiuIO1_23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkBiuIO1_23.UseVisualStyleBackColor = True
        'txtBiuIO1_23
        Me.txtBiuIO1_23.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtBiuIO1_23.Location = New System.Drawing.Point(325, 91)
        Me.txtBiuIO1_23.MaxLength = 10
        Me.txtBiuIO1_23.Multiline = True
        Me.txtBiuIO1_23.Name = "txtBiuIO1_23"
        Me.txtBiuIO1_23.Size = New System.Drawing.Size(70, 17)
        Me.txtBiuIO1_23.TabIndex = 156
        Me.txtBiuIO1_23.Text = "Ext Start"
        'chkBiuIO1_22
        Me.chkBiuIO1_22.AutoSize = True
        Me.chkBiuIO1_22.Location = New System.Drawing.Point(400, 74)
        Me.chkBiuIO1_22.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkBiuIO1_22.Name = "chkBiuIO1_22"
        Me.chkBiuIO1_22.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkBiuIO1_22.Size = New System.Drawing.Size(52, 17)
        Me.chkBiuIO1_22.TabIndex = 155
        Me.chkBiuIO1_22.Text = "IO 22"
        Me.chkBiuIO1_22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkBiuIO1_22.UseVisualStyleBackColor = True
        'txtBiuIO1_22
        Me.txtBiuIO1_22.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtBiuIO1_22.Location = New System.Drawing.Point(325, 72)
        Me.txtBiuIO1_22.MaxLength = 10
        Me.txtBiuIO1_22.Multiline = True
        Me.txtBiuIO1_22.Name = "txtBiuIO1_22"
        Me.txtBiuIO1_22.Size = New System.Drawing.Size(70, 17)
        Me.txtBiuIO1_22.TabIndex = 154
        Me.txtBiuIO1_22.Text = "Ext MRecall"
        'chkBiuIO1_20
        Me.chkBiuIO1_20.AutoSize = True
        Me.chkBiuIO1_20.Location = New System.Drawing.Point(400, 36)
        Me.chkBiuIO1_20.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkBiuIO1_20.Name = "chkBiuIO1_20"
        Me.chkBiuIO1_20.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkBiuIO1_20.Size = New System.Drawing.Size(52, 17)
        Me.chkBiuIO1_20.TabIndex = 153
        Me.chkBiuIO1_20.Text = "IO 20"
        Me.chkBiuIO1_20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkBiuIO1_20.UseVisualStyleBackColor = True
        'txtBiuIO1_20
        Me.txtBiuIO1_20.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtBiuIO1_20.Location = New System.Drawing.Point(325, 34)
        Me.txtBiuIO1_20.MaxLength = 10
        Me.txtBiuIO1_20.Multiline = True
        Me.txtBiuIO1_20.Name = "txtBiuIO1_20"
        Me.txtBiuIO1_20.Size = New System.Drawing.Size(70, 17)
        Me.txtBiuIO1_20.TabIndex = 152
        Me.txtBiuIO1_20.Text = "MCE"
        'chkBiuI1_5
        Me.chkBiuI1_5.AutoSize = True
        Me.chkBiuI1_5.Location = New System.Drawing.Point(720, 17)
        Me.chkBiuI1_5.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkBiuI1_5.Name = "chkBiuI1_5"
        Me.chkBiuI1_5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkBiuI1_5.Size = New System.Drawing.Size(52, 17)
        Me.chkBiuI1_5.TabIndex = 151
        Me.chkBiuI1_5.Text = "I 5"
        Me.chkBiuI1_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkBiuI1_5.UseVisualStyleBackColor = True
        'txtBiuI1_5
        Me.txtBiuI1_5.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtBiuI1_5.Location = New System.Drawing.Point(645, 15)
        Me.txtBiuI1_5.MaxLength = 10
        Me.txtBiuI1_5.Multiline = True
        Me.txtBiuI1_5.Name = "txtBiuI1_5"
        Me.txtBiuI1_5.Size = New System.Drawing.Size(70, 17)
        Me.txtBiuI1_5.TabIndex = 150
        Me.txtBiuI1_5.Text = "Force Off 1"
        'chkBiuIO1_24
        Me.chkBiuIO1_24.AutoSize = True
        Me.chkBiuIO1_24.Location = New System.Drawing.Point(560, 17)
        Me.chkBiuIO1_24.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkBiuIO1_24.Name = "chkBiuIO1_24"
        Me.chkBiuIO1_24.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkBiuIO1_24.Size = New System.Drawing.Size(52, 17)
        Me.chkBiuIO1_24.TabIndex = 149
        Me.chkBiuIO1_24.Text = "IO 24"
        Me.chkBiuIO1_24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkBiuIO1_24.UseVisualStyleBackColor = True
        'txtBiuIO1_24
        Me.txtBiuIO1_24.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtBiuIO1_24.Location = New System.Drawing.Point(485, 15)
        Me.txtBiuIO1_24.MaxLength = 10
        Me.txtBiuIO1_24.Multiline = True
        Me.txtBiuIO1_24.Name = "txtBiuIO1_24"
        Me.txtBiuIO1_24.Size = New System.Drawing.Size(70, 17)
        Me.txtBiuIO1_24.TabIndex = 148
        Me.txtBiuIO1_24.Text = "TBC Online"
        'chkBiuIO1_19
        Me.chkBiuIO1_19.AutoSize = True
        Me.chkBiuIO1_19.Location = New System.Drawing.Point(400, 17)
        Me.chkBiuIO1_19.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkBiuIO1_19.Name = "chkBiuIO1_19"
        Me.chkBiuIO1_19.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkBiuIO1_19.Size = New System.Drawing.Size(52, 17)
        Me.chkBiuIO1_19.TabIndex = 147
        Me.chkBiuIO1_19.Text = "IO 19"
        Me.chkBiuIO1_19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkBiuIO1_19.UseVisualStyleBackColor = True
        'txtBiuIO1_19
        Me.txtBiuIO1_19.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtBiuIO1_19.Location = New System.Drawing.Point(325, 15)
        Me.txtBiuIO1_19.MaxLength = 10
        Me.txtBiuIO1_19.Multiline = True
        Me.txtBiuIO1_19.Name = "txtBiuIO1_19"
        Me.txtBiuIO1_19.Size = New System.Drawing.Size(70, 17)
        Me.txtBiuIO1_19.TabIndex = 146
        Me.txtBiuIO1_19.Text = "Dim Enable"
        'chkBiuIO1_16
        Me.chkBiuIO1_16.AutoSize = True
        Me.chkBiuIO1_16.Location = New System.Drawing.Point(240, 55)
        Me.chkBiuIO1_16.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkBiuIO1_16.Name = "chkBiuIO1_16"
        Me.chkBiuIO1_16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkBiuIO1_16.Size = New System.Drawing.Size(52, 17)
        Me.chkBiuIO1_16.TabIndex = 145
        Me.chkBiuIO1_16.Text = "IO 16"
        Me.chkBiuIO1_16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkBiuIO1_16.UseVisualStyleBackColor = True
        'txtBiuIO1_16
        Me.txtBiuIO1_16.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtBiuIO1_16.Location = New System.Drawing.Point(165, 53)
        Me.txtBiuIO1_16.MaxLength = 10
        Me.txtBiuIO1_16.Multiline = True
        Me.txtBiuIO1_16.Name = "txtBiuIO1_16"
        Me.txtBiuIO1_16.Size = New System.Drawing.Size(70, 17)
        Me.txtBiuIO1_16.TabIndex = 144
        Me.txtBiuIO1_16.Text = "Test A"
        'chkBiuIO1_18
        Me.chkBiuIO1_18.AutoSize = True
        Me.chkBiuIO1_18.Location = New System.Drawing.Point(240, 93)
        Me.chkBiuIO1_18.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkBiuIO1_18.Name = "chkBiuIO1_18"
        Me.chkBiuIO1_18.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkBiuIO1_18.Size = New System.Drawing.Size(52, 17)
        Me.chkBiuIO1_18.TabIndex = 143
        Me.chkBiuIO1_18.Text = "IO 18"
        Me.chkBiuIO1_18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkBiuIO1_18.UseVisualStyleBackColor = True
        'txtBiuIO1_18
        Me.txtBiuIO1_18.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtBiuIO1_18.Location = New System.Drawing.Point(165, 91)
        Me.txtBiuIO1_18.MaxLength = 10
        Me.txtBiuIO1_18.Multiline = True
        Me.txtBiuIO1_18.Name = "txtBiuIO1_18"
        Me.txtBiuIO1_18.Size = New System.Drawing.Size(70, 17)
        Me.txtBiuIO1_18.TabIndex = 142
        Me.txtBiuIO1_18.Text = "Auto Flash"
        'chkBiuIO1_17
        Me.chkBiuIO1_17.AutoSize = True
        Me.chkBiuIO1_17.Location = New System.Drawing.Point(240, 74)
        Me.chkBiuIO1_17.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkBiuIO1_17.Name = "chkBiuIO1_17"
        Me.chkBiuIO1_17.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkBiuIO1_17.Size = New System.Drawing.Size(52, 17)
        Me.chkBiuIO1_17.TabIndex = 141
        Me.chkBiuIO1_17.Text = "IO 17"
        Me.chkBiuIO1_17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkBiuIO1_17.UseVisualStyleBackColor = True
        'txtBiuIO1_17
        Me.txtBiuIO1_17.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtBiuIO1_17.Location = New System.Drawing.Point(165, 72)
        Me.txtBiuIO1_17.MaxLength = 10
        Me.txtBiuIO1_17.Multiline = True
        Me.txtBiuIO1_17.Name = "txtBiuIO1_17"
        Me.txtBiuIO1_17.Size = New System.Drawing.Size(70, 17)
        Me.txtBiuIO1_17.TabIndex = 140
        Me.txtBiuIO1_17.Text = "Test B"
        'chkBiuIO1_15
        Me.chkBiuIO1_15.AutoSize = True
        Me.chkBiuIO1_15.Location = New System.Drawing.Point(240, 36)
        Me.chkBiuIO1_15.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkBiuIO1_15.Name = "chkBiuIO1_15"
        Me.chkBiuIO1_15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkBiuIO1_15.Size = New System.Drawing.Size(52, 17)
        Me.chkBiuIO1_15.TabIndex = 136
        Me.chkBiuIO1_15.Text = "IO 15"
        Me.chkBiuIO1_15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkBiuIO1_15.UseVisualStyleBackColor = True
        'chkBiuIO1_14
        Me.chkBiuIO1_14.AutoSize = True
        Me.chkBiuIO1_14.Location = New System.Drawing.Point(240, 17)
        Me.chkBiuIO1_14.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkBiuIO1_14.Name = "chkBiuIO1_14"
        Me.chkBiuIO1_14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkBiuIO1_14.Size = New System.Drawing.Size(52, 17)
        Me.chkBiuIO1_14.TabIndex = 135
        Me.chkBiuIO1_14.Text = "IO 14"
        Me.chkBiuIO1_14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkBiuIO1_14.UseVisualStyleBackColor = True
        'chkBiuIO1_13
        Me.chkBiuIO1_13.AutoSize = True
        Me.chkBiuIO1_13.Location = New System.Drawing.Point(80, 74)
        Me.chkBiuIO1_13.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkBiuIO1_13.Name = "chkBiuIO1_13"
        Me.chkBiuIO1_13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkBiuIO1_13.Size = New System.Drawing.Size(52, 17)
        Me.chkBiuIO1_13.TabIndex = 134
        Me.chkBiuIO1_13.Text = "IO 13"
        Me.chkBiuIO1_13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkBiuIO1_13.UseVisualStyleBackColor = True
        'txtBiuIO1_15
        Me.txtBiuIO1_15.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtBiuIO1_15.Location = New System.Drawing.Point(165, 34)
        Me.txtBiuIO1_15.MaxLength = 10
        Me.txtBiuIO1_15.Multiline = True
        Me.txtBiuIO1_15.Name = "txtBiuIO1_15"
        Me.txtBiuIO1_15.Size = New System.Drawing.Size(70, 17)
        Me.txtBiuIO1_15.TabIndex = 133
        Me.txtBiuIO1_15.Text = "Pre 2 Detect"
        'txtBiuIO1_14
        Me.txtBiuIO1_14.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtBiuIO1_14.Location = New System.Drawing.Point(165, 15)
        Me.txtBiuIO1_14.MaxLength = 10
        Me.txtBiuIO1_14.Multiline = True
        Me.txtBiuIO1_14.Name = "txtBiuIO1_14"
    End Sub

End Class
