Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        CType(Me.shpInputLED1_31, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(485, 171)
        CType(Me.shpInputLED1_31, Microsoft.VisualBasic.PowerPacks.Shape).Name = "shpInputLED1_31"
        CType(Me.shpInputLED1_31, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(15, 15)
        CType(Me.shpInputLED1_30, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        CType(Me.shpInputLED1_30, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(485, 152)
        CType(Me.shpInputLED1_30, Microsoft.VisualBasic.PowerPacks.Shape).Name = "shpInputLED1_30"
        CType(Me.shpInputLED1_30, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(15, 15)
        CType(Me.shpInputLED1_29, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        CType(Me.shpInputLED1_29, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(485, 133)
        CType(Me.shpInputLED1_29, Microsoft.VisualBasic.PowerPacks.Shape).Name = "shpInputLED1_29"
        CType(Me.shpInputLED1_29, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(15, 15)
        CType(Me.shpInputLED1_28, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        CType(Me.shpInputLED1_28, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(485, 114)
        CType(Me.shpInputLED1_28, Microsoft.VisualBasic.PowerPacks.Shape).Name = "shpInputLED1_28"
        CType(Me.shpInputLED1_28, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(15, 15)
        CType(Me.shpInputLED1_27, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        CType(Me.shpInputLED1_27, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(485, 95)
        CType(Me.shpInputLED1_27, Microsoft.VisualBasic.PowerPacks.Shape).Name = "shpInputLED1_27"
        CType(Me.shpInputLED1_27, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(15, 15)
        CType(Me.shpInputLED1_26, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        CType(Me.shpInputLED1_26, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(485, 76)
        CType(Me.shpInputLED1_26, Microsoft.VisualBasic.PowerPacks.Shape).Name = "shpInputLED1_26"
        CType(Me.shpInputLED1_26, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(15, 15)
        CType(Me.shpInputLED1_25, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        CType(Me.shpInputLED1_25, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(485, 57)
        CType(Me.shpInputLED1_25, Microsoft.VisualBasic.PowerPacks.Shape).Name = "shpInputLED1_25"
        CType(Me.shpInputLED1_25, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(15, 15)
        CType(Me.shpInputLED1_24, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        CType(Me.shpInputLED1_24, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(485, 38)
        CType(Me.shpInputLED1_24, Microsoft.VisualBasic.PowerPacks.Shape).Name = "shpInputLED1_24"
        CType(Me.shpInputLED1_24, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(15, 15)
        CType(Me.shpInputLED1_23, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        CType(Me.shpInputLED1_23, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(485, 19)
        CType(Me.shpInputLED1_23, Microsoft.VisualBasic.PowerPacks.Shape).Name = "shpInputLED1_23"
        CType(Me.shpInputLED1_23, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(15, 15)
        CType(Me.shpInputLED1_22, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        CType(Me.shpInputLED1_22, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(485, 0)
        CType(Me.shpInputLED1_22, Microsoft.VisualBasic.PowerPacks.Shape).Name = "shpInputLED1_22"
        CType(Me.shpInputLED1_22, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(15, 15)
        CType(Me.shpInputLED1_21, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        CType(Me.shpInputLED1_21, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(313, 190)
        CType(Me.shpInputLED1_21, Microsoft.VisualBasic.PowerPacks.Shape).Name = "shpInputLED1_21"
        CType(Me.shpInputLED1_21, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(15, 15)
        CType(Me.shpInputLED1_20, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        CType(Me.shpInputLED1_20, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(313, 171)
        CType(Me.shpInputLED1_20, Microsoft.VisualBasic.PowerPacks.Shape).Name = "shpInputLED1_20"
        CType(Me.shpInputLED1_20, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(15, 15)
        CType(Me.shpInputLED1_19, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        CType(Me.shpInputLED1_19, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(313, 152)
        CType(Me.shpInputLED1_19, Microsoft.VisualBasic.PowerPacks.Shape).Name = "shpInputLED1_19"
        CType(Me.shpInputLED1_19, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(15, 15)
        CType(Me.shpInputLED1_18, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        CType(Me.shpInputLED1_18, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(313, 133)
        CType(Me.shpInputLED1_18, Microsoft.VisualBasic.PowerPacks.Shape).Name = "shpInputLED1_18"
        CType(Me.shpInputLED1_18, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(15, 15)
        CType(Me.shpInputLED1_17, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        CType(Me.shpInputLED1_17, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(313, 114)
        CType(Me.shpInputLED1_17, Microsoft.VisualBasic.PowerPacks.Shape).Name = "shpInputLED1_17"
        CType(Me.shpInputLED1_17, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(15, 15)
        CType(Me.shpInputLED1_16, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        CType(Me.shpInputLED1_16, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(313, 95)
        CType(Me.shpInputLED1_16, Microsoft.VisualBasic.PowerPacks.Shape).Name = "shpInputLED1_16"
        CType(Me.shpInputLED1_16, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(15, 15)
        CType(Me.shpInputLED1_15, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        CType(Me.shpInputLED1_15, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(313, 76)
        CType(Me.shpInputLED1_15, Microsoft.VisualBasic.PowerPacks.Shape).Name = "shpInputLED1_15"
        CType(Me.shpInputLED1_15, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(15, 15)
        CType(Me.shpInputLED1_14, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        CType(Me.shpInputLED1_14, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(313, 57)
        CType(Me.shpInputLED1_14, Microsoft.VisualBasic.PowerPacks.Shape).Name = "shpInputLED1_14"
        CType(Me.shpInputLED1_14, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(15, 15)
        CType(Me.shpInputLED1_13, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        CType(Me.shpInputLED1_13, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(313, 38)
        CType(Me.shpInputLED1_13, Microsoft.VisualBasic.PowerPacks.Shape).Name = "shpInputLED1_13"
        CType(Me.shpInputLED1_13, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(15, 15)
        CType(Me.shpInputLED1_12, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        CType(Me.shpInputLED1_12, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(313, 19)
        CType(Me.shpInputLED1_12, Microsoft.VisualBasic.PowerPacks.Shape).Name = "shpInputLED1_12"
        CType(Me.shpInputLED1_12, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(15, 15)
        CType(Me.shpInputLED1_11, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        CType(Me.shpInputLED1_11, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(313, 0)
        CType(Me.shpInputLED1_11, Microsoft.VisualBasic.PowerPacks.Shape).Name = "shpInputLED1_11"
        CType(Me.shpInputLED1_11, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(15, 15)
        CType(Me.shpInputLED1_10, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        CType(Me.shpInputLED1_10, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(135, 190)
        CType(Me.shpInputLED1_10, Microsoft.VisualBasic.PowerPacks.Shape).Name = "shpInputLED1_10"
        CType(Me.shpInputLED1_10, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(15, 15)
        CType(Me.shpInputLED1_9, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        CType(Me.shpInputLED1_9, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(135, 171)
        CType(Me.shpInputLED1_9, Microsoft.VisualBasic.PowerPacks.Shape).Name = "shpInputLED1_9"
        CType(Me.shpInputLED1_9, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(15, 15)
        CType(Me.shpInputLED1_8, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        CType(Me.shpInputLED1_8, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(135, 152)
        CType(Me.shpInputLED1_8, Microsoft.VisualBasic.PowerPacks.Shape).Name = "shpInputLED1_8"
        CType(Me.shpInputLED1_8, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(15, 15)
        CType(Me.shpInputLED1_6, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        CType(Me.shpInputLED1_6, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(135, 114)
        CType(Me.shpInputLED1_6, Microsoft.VisualBasic.PowerPacks.Shape).Name = "shpInputLED1_6"
        CType(Me.shpInputLED1_6, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(15, 15)
        CType(Me.shpInputLED1_7, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        CType(Me.shpInputLED1_7, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(135, 133)
        CType(Me.shpInputLED1_7, Microsoft.VisualBasic.PowerPacks.Shape).Name = "shpInputLED1_7"
        CType(Me.shpInputLED1_7, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(15, 15)
        CType(Me.shpInputLED1_5, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        CType(Me.shpInputLED1_5, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(135, 95)
        CType(Me.shpInputLED1_5, Microsoft.VisualBasic.PowerPacks.Shape).Name = "shpInputLED1_5"
        CType(Me.shpInputLED1_5, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(15, 15)
        CType(Me.shpInputLED1_0, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        CType(Me.shpInputLED1_0, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(135, 0)
        CType(Me.shpInputLED1_0, Microsoft.VisualBasic.PowerPacks.Shape).Name = "shpInputLED1_0"
        CType(Me.shpInputLED1_0, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(15, 15)
        Me.grpInputDET1.Controls.Add(Me.grpDetSlot1_7)
        Me.grpInputDET1.Controls.Add(Me.grpDetCtl1)
        Me.grpInputDET1.Controls.Add(Me.grpDetSlot1_6)
        Me.grpInputDET1.Controls.Add(Me.grpDetSlot1_5)
        Me.grpInputDET1.Controls.Add(Me.grpDetSlot1_4)
        Me.grpInputDET1.Controls.Add(Me.grpDetSlot1_2)
        Me.grpInputDET1.Controls.Add(Me.grpDetSlot1_3)
        Me.grpInputDET1.Controls.Add(Me.grpDetSlot1_1)
        Me.grpInputDET1.Controls.Add(Me.ShapeContainer14)
        Me.grpInputDET1.Location = New System.Drawing.Point(5, 269)
        Me.grpInputDET1.Name = "grpInputDET1"
        Me.grpInputDET1.Size = New System.Drawing.Size(775, 265)
        Me.grpInputDET1.TabIndex = 27
        Me.grpInputDET1.TabStop = False
        '
        'grpDetSlot1_7
        '
        Me.grpDetSlot1_7.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpDetSlot1_7.Controls.Add(Me.grpCh1_28)
        Me.grpDetSlot1_7.Controls.Add(Me.grpCh1_27)
        Me.grpDetSlot1_7.Controls.Add(Me.grpCh1_26)
        Me.grpDetSlot1_7.Controls.Add(Me.grpCh1_25)
        Me.grpDetSlot1_7.Location = New System.Drawing.Point(605, 10)
        Me.grpDetSlot1_7.Name = "grpDetSlot1_7"
        Me.grpDetSlot1_7.Size = New System.Drawing.Size(93, 250)
        Me.grpDetSlot1_7.TabIndex = 35
        Me.grpDetSlot1_7.TabStop = False
        Me.grpDetSlot1_7.Text = "Slot 7"
        Me.grpDetSlot1_7.Visible = False
        '
        'grpCh1_28
        '
        Me.grpCh1_28.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpCh1_28.Controls.Add(Me.ShapeContainer142)
        Me.grpCh1_28.Location = New System.Drawing.Point(3, 187)
        Me.grpCh1_28.Name = "grpCh1_28"
        Me.grpCh1_28.Size = New System.Drawing.Size(85, 58)
        Me.grpCh1_28.TabIndex = 4
        Me.grpCh1_28.TabStop = False
        Me.grpCh1_28.Text = "Ch 4"
        '
        'ShapeContainer142
        '
        Me.ShapeContainer142.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer142.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer142.Name = "ShapeContainer142"
        Me.ShapeContainer142.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED1_33})
        Me.ShapeContainer142.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer142.TabIndex = 0
        Me.ShapeContainer142.TabStop = False
        '
        'shpDetLED1_33
        '
        Me.shpDetLED1_33.FillColor = System.Drawing.Color.Blue
        CType(Me.shpDetLED1_33, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED1_33.Name = "shpDetLED1_33"
        CType(Me.shpDetLED1_33, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        '
        'grpCh1_27
        '
        Me.grpCh1_27.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpCh1_27.Controls.Add(Me.ShapeContainer143)
        Me.grpCh1_27.Location = New System.Drawing.Point(3, 129)
        Me.grpCh1_27.Name = "grpCh1_27"
        Me.grpCh1_27.Size = New System.Drawing.Size(85, 58)
        Me.grpCh1_27.TabIndex = 3
        Me.grpCh1_27.TabStop = False
        Me.grpCh1_27.Text = "Ch 3"
        '
        'ShapeContainer143
        '
        Me.ShapeContainer143.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer143.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer143.Name = "ShapeContainer143"
        Me.ShapeContainer143.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED1_32})
        Me.ShapeContainer143.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer143.TabIndex = 0
        Me.ShapeContainer143.TabStop = False
        '
        'shpDetLED1_32
        '
        Me.shpDetLED1_32.FillColor = System.Drawing.Color.Blue
        CType(Me.shpDetLED1_32, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED1_32.Name = "shpDetLED1_32"
        CType(Me.shpDetLED1_32, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        '
        'grpCh1_26
        '
        Me.grpCh1_26.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpCh1_26.Controls.Add(Me.ShapeContainer144)
        Me.grpCh1_26.Location = New System.Drawing.Point(3, 71)
        Me.grpCh1_26.Name = "grpCh1_26"
        Me.grpCh1_26.Size = New System.Drawing.Size(85, 58)
        Me.grpCh1_26.TabIndex = 2
        Me.grpCh1_26.TabStop = False
        Me.grpCh1_26.Text = "Ch 2"
        '
        'ShapeContainer144
        '
        Me.ShapeContainer144.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer144.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer144.Name = "ShapeContainer144"
        Me.ShapeContainer144.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED1_31})
        Me.ShapeContainer144.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer144.TabIndex = 0
        Me.ShapeContainer144.TabStop = False
        '
        'shpDetLED1_31
        '
        Me.shpDetLED1_31.FillColor = System.Drawing.Color.Blue
        CType(Me.shpDetLED1_31, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(59, 21)
        Me.shpDetLED1_31.Name = "shpDetLED1_31"
        CType(Me.shpDetLED1_31, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        '
        'grpCh1_25
        '
        Me.grpCh1_25.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpCh1_25.Controls.Add(Me.ShapeContainer145)
        Me.grpCh1_25.Location = New System.Drawing.Point(3, 13)
        Me.grpCh1_25.Name = "grpCh1_25"
        Me.grpCh1_25.Size = New System.Drawing.Size(85, 58)
        Me.grpCh1_25.TabIndex = 1
        Me.grpCh1_25.TabStop = False
        Me.grpCh1_25.Text = "Ch 1"
        '
        'ShapeContainer145
        '
        Me.ShapeContainer145.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer145.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer145.Name = "ShapeContainer145"
        Me.ShapeContainer145.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED1_30})
        Me.ShapeContainer145.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer145.TabIndex = 0
        Me.ShapeContainer145.TabStop = False
        '
        'shpDetLED1_30
        '
        Me.shpDetLED1_30.FillColor = System.Drawing.Color.Blue
        CType(Me.shpDetLED1_30, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED1_30.Name = "shpDetLED1_30"
        CType(Me.shpDetLED1_30, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        '
        'grpDetCtl1
        '
        Me.grpDetCtl1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpDetCtl1.Controls.Add(Me.ShapeContainer137)
        Me.grpDetCtl1.Location = New System.Drawing.Point(605, 10)
        Me.grpDetCtl1.Name = "grpDetCtl1"
        Me.grpDetCtl1.Size = New System.Drawing.Size(164, 250)
        Me.grpDetCtl1.TabIndex = 34
        Me.grpDetCtl1.TabStop = False
        '
        'ShapeContainer137
        '
        Me.ShapeContainer137.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer137.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer137.Name = "ShapeContainer137"
        Me.ShapeContainer137.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED1_54, Me.shpDetLED1_59, Me.shpDetLED1_58, Me.shpDetLED1_57, Me.shpDetLED1_56, Me.shpDetLED1_5, Me.shpDetLED1_4, Me.shpDetLED1_3, Me.shpDetLED1_2, Me.shpDetLED1_1, Me.shpDetLED1_0})
        Me.ShapeContainer137.Size = New System.Drawing.Size(158, 231)
        Me.ShapeContainer137.TabIndex = 0
        Me.ShapeContainer137.TabStop = False
        '
        'shpDetLED1_54
        '
        Me.shpDetLED1_54.FillColor = System.Drawing.Color.Blue
        CType(Me.shpDetLED1_54, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(137, 212)
        Me.shpDetLED1_54.Name = "shpDetLED1_54"
        CType(Me.shpDetLED1_54, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        '
        'shpDetLED1_59
        '
        Me.shpDetLED1_59.FillColor = System.Drawing.Color.Blue
        CType(Me.shpDetLED1_59, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(137, 185)
        Me.shpDetLED1_59.Name = "shpDetLED1_59"
        CType(Me.shpDetLED1_59, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        '
        'shpDetLED1_58
        '
        Me.shpDetLED1_58.FillColor = System.Drawing.Color.Blue
        CType(Me.shpDetLED1_58, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(137, 165)
        Me.shpDetLED1_58.Name = "shpDetLED1_58"
        CType(Me.shpDetLED1_58, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        '
        'shpDetLED1_57
        '
        Me.shpDetLED1_57.FillColor = System.Drawing.Color.Blue
        CType(Me.shpDetLED1_57, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(137, 145)
        Me.shpDetLED1_57.Name = "shpDetLED1_57"
        CType(Me.shpDetLED1_57, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        '
        'shpDetLED1_56
        '
        Me.shpDetLED1_56.FillColor = System.Drawing.Color.Blue
        CType(Me.shpDetLED1_56, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(137, 125)
        Me.shpDetLED1_56.Name = "shpDetLED1_56"
        CType(Me.shpDetLED1_56, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        '
        'shpDetLED1_5
        '
        Me.shpDetLED1_5.FillColor = System.Drawing.Color.Blue
        CType(Me.shpDetLED1_5, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(137, 100)
        Me.shpDetLED1_5.Name = "shpDetLED1_5"
        CType(Me.shpDetLED1_5, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        '
        'shpDetLED1_4
        '
        Me.shpDetLED1_4.FillColor = System.Drawing.Color.Blue
        CType(Me.shpDetLED1_4, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(137, 80)
        Me.shpDetLED1_4.Name = "shpDetLED1_4"
        CType(Me.shpDetLED1_4, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        '
        'shpDetLED1_3
        '
        Me.shpDetLED1_3.FillColor = System.Drawing.Color.Blue
        CType(Me.shpDetLED1_3, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(137, 60)
        Me.shpDetLED1_3.Name = "shpDetLED1_3"
        CType(Me.shpDetLED1_3, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        '
        'shpDetLED1_2
        '
        Me.shpDetLED1_2.FillColor = System.Drawing.Color.Blue
        CType(Me.shpDetLED1_2, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(137, 40)
        Me.shpDetLED1_2.Name = "shpDetLED1_2"
        CType(Me.shpDetLED1_2, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        '
        'shpDetLED1_1
        '
        Me.shpDetLED1_1.FillColor = System.Drawing.Color.Blue
        CType(Me.shpDetLED1_1, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(137, 20)
        Me.shpDetLED1_1.Name = "shpDetLED1_1"
        CType(Me.shpDetLED1_1, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        '
        'shpDetLED1_0
        '
        Me.shpDetLED1_0.FillColor = System.Drawing.Color.Blue
        CType(Me.shpDetLED1_0, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(137, 0)
        Me.shpDetLED1_0.Name = "shpDetLED1_0"
        CType(Me.shpDetLED1_0, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        '
        'grpDetSlot1_6
        '
        Me.grpDetSlot1_6.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpDetSlot1_6.Controls.Add(Me.grpCh1_24)
        Me.grpDetSlot1_6.Controls.Add(Me.grpCh1_23)
        Me.grpDetSlot1_6.Controls.Add(Me.grpCh1_22)
        Me.grpDetSlot1_6.Controls.Add(Me.grpCh1_21)
        Me.grpDetSlot1_6.Location = New System.Drawing.Point(505, 10)
        Me.grpDetSlot1_6.Name = "grpDetSlot1_6"
        Me.grpDetSlot1_6.Size = New System.Drawing.Size(93, 250)
        Me.grpDetSlot1_6.TabIndex = 33
        Me.grpDetSlot1_6.TabStop = False
        Me.grpDetSlot1_6.Text = "Slot 6"
        '
        'grpCh1_24
        '
        Me.grpCh1_24.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpCh1_24.Controls.Add(Me.ShapeContainer31)
        Me.grpCh1_24.Location = New System.Drawing.Point(3, 187)
        Me.grpCh1_24.Name = "grpCh1_24"
        Me.grpCh1_24.Size = New System.Drawing.Size(85, 58)
        Me.grpCh1_24.TabIndex = 4
        Me.grpCh1_24.TabStop = False
        Me.grpCh1_24.Text = "Ch 4"
        '
        'ShapeContainer31
        '
        Me.ShapeContainer31.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer31.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer31.Name = "ShapeContainer31"
        Me.ShapeContainer31.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED1_29})
        Me.ShapeContainer31.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer31.TabIndex = 0
        Me.ShapeContainer31.TabStop = False
        '
        'shpDetLED1_29
        '
        Me.shpDetLED1_29.FillColor = System.Drawing.Color.Blue
        CType(Me.shpDetLED1_29, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED1_29.Name = "shpDetLED1_29"
        CType(Me.shpDetLED1_29, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        '
        'grpCh1_23
        '
        Me.grpCh1_23.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpCh1_23.Controls.Add(Me.ShapeContainer32)
        Me.grpCh1_23.Location = New System.Drawing.Point(3, 129)
        Me.grpCh1_23.Name = "grpCh1_23"
        Me.grpCh1_23.Size = New System.Drawing.Size(85, 58)
        Me.grpCh1_23.TabIndex = 3
        Me.grpCh1_23.TabStop = False
        Me.grpCh1_23.Text = "Ch 3"
        '
        'ShapeContainer32
        '
        Me.ShapeContainer32.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer32.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer32.Name = "ShapeContainer32"
        Me.ShapeContainer32.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED1_28})
        Me.ShapeContainer32.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer32.TabIndex = 0
        Me.ShapeContainer32.TabStop = False
        '
        'shpDetLED1_28
        '
        Me.shpDetLED1_28.FillColor = System.Drawing.Color.Blue
        CType(Me.shpDetLED1_28, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED1_28.Name = "shpDetLED1_28"
        CType(Me.shpDetLED1_28, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        '
        'grpCh1_22
        '
        Me.grpCh1_22.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpCh1_22.Controls.Add(Me.ShapeContainer33)
        Me.grpCh1_22.Location = New System.Drawing.Point(3, 71)
        Me.grpCh1_22.Name = "grpCh1_22"
        Me.grpCh1_22.Size = New System.Drawing.Size(85, 58)
        Me.grpCh1_22.TabIndex = 2
        Me.grpCh1_22.TabStop = False
        Me.grpCh1_22.Text = "Ch 2"
        '
        'ShapeContainer33
        '
        Me.ShapeContainer33.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer33.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer33.Name = "ShapeContainer33"
        Me.ShapeContainer33.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED1_27})
        Me.ShapeContainer33.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer33.TabIndex = 0
        Me.ShapeContainer33.TabStop = False
        '
        'shpDetLED1_27
        '
        Me.shpDetLED1_27.FillColor = System.Drawing.Color.Blue
        CType(Me.shpDetLED1_27, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(59, 21)
        Me.shpDetLED1_27.Name = "shpDetLED1_27"
        CType(Me.shpDetLED1_27, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        '
        'grpCh1_21
        '
        Me.grpCh1_21.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpCh1_21.Controls.Add(Me.ShapeContainer34)
        Me.grpCh1_21.Location = New System.Drawing.Point(3, 13)
        Me.grpCh1_21.Name = "grpCh1_21"
        Me.grpCh1_21.Size = New System.Drawing.Size(85, 58)
        Me.grpCh1_21.TabIndex = 1
        Me.grpCh1_21.TabStop = False
        Me.grpCh1_21.Text = "Ch 1"
        '
        'ShapeContainer34
        '
        Me.ShapeContainer34.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer34.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer34.Name = "ShapeContainer34"
        Me.ShapeContainer34.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED1_26})
        Me.ShapeContainer34.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer34.TabIndex = 0
        Me.ShapeContainer34.TabStop = False
        '
        'shpDetLED1_26
        '
        Me.shpDetLED1_26.FillColor = System.Drawing.Color.Blue
        CType(Me.shpDetLED1_26, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED1_26.Name = "shpDetLED1_26"
        CType(Me.shpDetLED1_26, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        '
        'grpDetSlot1_5
        '
        Me.grpDetSlot1_5.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpDetSlot1_5.Controls.Add(Me.grpCh1_20)
        Me.grpDetSlot1_5.Controls.Add(Me.grpCh1_19)
        Me.grpDetSlot1_5.Controls.Add(Me.grpCh1_18)
        Me.grpDetSlot1_5.Controls.Add(Me.grpCh1_17)
        Me.grpDetSlot1_5.Location = New System.Drawing.Point(405, 10)
        Me.grpDetSlot1_5.Name = "grpDetSlot1_5"
        Me.grpDetSlot1_5.Size = New System.Drawing.Size(93, 250)
        Me.grpDetSlot1_5.TabIndex = 32
        Me.grpDetSlot1_5.TabStop = False
        Me.grpDetSlot1_5.Text = "Slot 5"
        '
        'grpCh1_20
        '
        Me.grpCh1_20.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpCh1_20.Controls.Add(Me.ShapeContainer27)
        Me.grpCh1_20.Location = New System.Drawing.Point(3, 187)
        Me.grpCh1_20.Name = "grpCh1_20"
        Me.grpCh1_20.Size = New System.Drawing.Size(85, 58)
        Me.grpCh1_20.TabIndex = 4
        Me.grpCh1_20.TabStop = False
        Me.grpCh1_20.Text = "Ch 4"
        '
        'ShapeContainer27
        '
        Me.ShapeContainer27.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer27.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer27.Name = "ShapeContainer27"
        Me.ShapeContainer27.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED1_25})
        Me.ShapeContainer27.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer27.TabIndex = 0
        Me.ShapeContainer27.TabStop = False
        '
        'shpDetLED1_25
        '
        Me.shpDetLED1_25.FillColor = System.Drawing.Color.Blue
        CType(Me.shpDetLED1_25, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED1_25.Name = "shpDetLED1_25"
        CType(Me.shpDetLED1_25, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        '
        'grpCh1_19
        '
        Me.grpCh1_19.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpCh1_19.Controls.Add(Me.ShapeContainer28)
        Me.grpCh1_19.Location = New System.Drawing.Point(3, 129)
        Me.grpCh1_19.Name = "grpCh1_19"
        Me.grpCh1_19.Size = New System.Drawing.Size(85, 58)
        Me.grpCh1_19.TabIndex = 3
        Me.grpCh1_19.TabStop = False
        Me.grpCh1_19.Text = "Ch 3"
        '
        'ShapeContainer28
        '
        Me.ShapeContainer28.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer28.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer28.Name = "ShapeContainer28"
        Me.ShapeContainer28.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED1_24})
        Me.ShapeContainer28.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer28.TabIndex = 0
        Me.ShapeContainer28.TabStop = False
        '
        'shpDetLED1_24
        '
        Me.shpDetLED1_24.FillColor = System.Drawing.Color.Blue
        CType(Me.shpDetLED1_24, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED1_24.Name = "shpDetLED1_24"
        CType(Me.shpDetLED1_24, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        '
        'grpCh1_18
        '
        Me.grpCh1_18.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpCh1_18.Controls.Add(Me.ShapeContainer29)
        Me.grpCh1_18.Location = New System.Drawing.Point(3, 71)
        Me.grpCh1_18.Name = "grpCh1_18"
        Me.grpCh1_18.Size = New System.Drawing.Size(85, 58)
        Me.grpCh1_18.TabIndex = 2
        Me.grpCh1_18.TabStop = False
        Me.grpCh1_18.Text = "Ch 2"
        '
        'ShapeContainer29
        '
        Me.ShapeContainer29.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer29.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer29.Name = "ShapeContainer29"
        Me.ShapeContainer29.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED1_23})
        Me.ShapeContainer29.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer29.TabIndex = 0
        Me.ShapeContainer29.TabStop = False
        '
        'shpDetLED1_23
        '
        Me.shpDetLED1_23.FillColor = System.Drawing.Color.Blue
        CType(Me.shpDetLED1_23, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(59, 21)
        Me.shpDetLED1_23.Name = "shpDetLED1_23"
        CType(Me.shpDetLED1_23, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        '
        'grpCh1_17
        '
        Me.grpCh1_17.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpCh1_17.Controls.Add(Me.ShapeContainer30)
        Me.grpCh1_17.Location = New System.Drawing.Point(3, 13)
        Me.grpCh1_17.Name = "grpCh1_17"
        Me.grpCh1_17.Size = New System.Drawing.Size(85, 58)
        Me.grpCh1_17.TabIndex = 1
        Me.grpCh1_17.TabStop = False
        Me.grpCh1_17.Text = "Ch 1"
        '
        'ShapeContainer30
        '
        Me.ShapeContainer30.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer30.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer30.Name = "ShapeContainer30"
        Me.ShapeContainer30.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED1_22})
        Me.ShapeContainer30.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer30.TabIndex = 0
        Me.ShapeContainer30.TabStop = False
        '
        'shpDetLED1_22
        '
        Me.shpDetLED1_22.FillColor = System.Drawing.Color.Blue
        CType(Me.shpDetLED1_22, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED1_22.Name = "shpDetLED1_22"
        CType(Me.shpDetLED1_22, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        '
        'grpDetSlot1_4
        '
        Me.grpDetSlot1_4.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpDetSlot1_4.Controls.Add(Me.grpCh1_16)
        Me.grpDetSlot1_4.Controls.Add(Me.grpCh1_15)
        Me.grpDetSlot1_4.Controls.Add(Me.grpCh1_14)
        Me.grpDetSlot1_4.Controls.Add(Me.grpCh1_13)
        Me.grpDetSlot1_4.Location = New System.Drawing.Point(305, 10)
        Me.grpDetSlot1_4.Name = "grpDetSlot1_4"
        Me.grpDetSlot1_4.Size = New System.Drawing.Size(93, 250)
        Me.grpDetSlot1_4.TabIndex = 31
        Me.grpDetSlot1_4.TabStop = False
        Me.grpDetSlot1_4.Text = "Slot 4"
        '
        'grpCh1_16
        '
        Me.grpCh1_16.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpCh1_16.Controls.Add(Me.ShapeContainer23)
        Me.grpCh1_16.Location = New System.Drawing.Point(3, 187)
        Me.grpCh1_16.Name = "grpCh1_16"
        Me.grpCh1_16.Size = New System.Drawing.Size(85, 58)
        Me.grpCh1_16.TabIndex = 4
        Me.grpCh1_16.TabStop = False
        Me.grpCh1_16.Text = "Ch 4"
        '
        'ShapeContainer23
        '
        Me.ShapeContainer23.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer23.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer23.Name = "ShapeContainer23"
        Me.ShapeContainer23.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED1_21})
        Me.ShapeContainer23.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer23.TabIndex = 0
        Me.ShapeContainer23.TabStop = False
        '
        'shpDetLED1_21
        '
        Me.shpDetLED1_21.FillColor = System.Drawing.Color.Blue
        CType(Me.shpDetLED1_21, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED1_21.Name = "shpDetLED1_21"
        CType(Me.shpDetLED1_21, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        '
        'grpCh1_15
        '
        Me.grpCh1_15.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpCh1_15.Controls.Add(Me.ShapeContainer24)
        Me.grpCh1_15.Location = New System.Drawing.Point(3, 129)
        Me.grpCh1_15.Name = "grpCh1_15"
        Me.grpCh1_15.Size = New System.Drawing.Size(85, 58)
        Me.grpCh1_15.TabIndex = 3
        Me.grpCh1_15.TabStop = False
        Me.grpCh1_15.Text = "Ch 3"
        '
        'ShapeContainer24
        '
        Me.ShapeContainer24.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer24.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer24.Name = "ShapeContainer24"
        Me.ShapeContainer24.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED1_20})
        Me.ShapeContainer24.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer24.TabIndex = 0
        Me.ShapeContainer24.TabStop = False
        '
        'shpDetLED1_20
        '
        Me.shpDetLED1_20.FillColor = System.Drawing.Color.Blue
        CType(Me.shpDetLED1_20, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED1_20.Name = "shpDetLED1_20"
        CType(Me.shpDetLED1_20, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        '
        'grpCh1_14
        '
        Me.grpCh1_14.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpCh1_14.Controls.Add(Me.ShapeContainer25)
        Me.grpCh1_14.Location = New System.Drawing.Point(3, 71)
        Me.grpCh1_14.Name = "grpCh1_14"
        Me.grpCh1_14.Size = New System.Drawing.Size(85, 58)
        Me.grpCh1_14.TabIndex = 2
        Me.grpCh1_14.TabStop = False
        Me.grpCh1_14.Text = "Ch 2"
        '
        'ShapeContainer25
        '
        Me.ShapeContainer25.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer25.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer25.Name = "ShapeContainer25"
        Me.ShapeContainer25.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED1_19})
        Me.ShapeContainer25.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer25.TabIndex = 0
        Me.ShapeContainer25.TabStop = False
        '
        'shpDetLED1_19
        '
        Me.shpDetLED1_19.FillColor = System.Drawing.Color.Blue
        CType(Me.shpDetLED1_19, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(59, 21)
        Me.shpDetLED1_19.Name = "shpDetLED1_19"
        CType(Me.shpDetLED1_19, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        '
        'grpCh1_13
        '
        Me.grpCh1_13.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpCh1_13.Controls.Add(Me.ShapeContainer26)
        Me.grpCh1_13.Location = New System.Drawing.Point(3, 13)
        Me.grpCh1_13.Name = "grpCh1_13"
        Me.grpCh1_13.Size = New System.Drawing.Size(85, 58)
        Me.grpCh1_13.TabIndex = 1
        Me.grpCh1_13.TabStop = False
        Me.grpCh1_13.Text = "Ch 1"
        '
        'ShapeContainer26
        '
        Me.ShapeContainer26.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer26.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer26.Name = "ShapeContainer26"
        Me.ShapeContainer26.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED1_18})
        Me.ShapeContainer26.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer26.TabIndex = 0
        Me.ShapeContainer26.TabStop = False
        '
        'shpDetLED1_18
        '
        Me.shpDetLED1_18.FillColor = System.Drawing.Color.Blue
        CType(Me.shpDetLED1_18, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED1_18.Name = "shpDetLED1_18"
        CType(Me.shpDetLED1_18, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        '
        'grpDetSlot1_2
        '
        Me.grpDetSlot1_2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpDetSlot1_2.Controls.Add(Me.grpCh1_8)
        Me.grpDetSlot1_2.Controls.Add(Me.grpCh1_7)
        Me.grpDetSlot1_2.Controls.Add(Me.grpCh1_6)
        Me.grpDetSlot1_2.Controls.Add(Me.grpCh1_5)
        Me.grpDetSlot1_2.Location = New System.Drawing.Point(105, 10)
        Me.grpDetSlot1_2.Name = "grpDetSlot1_2"
        Me.grpDetSlot1_2.Size = New System.Drawing.Size(93, 250)
        Me.grpDetSlot1_2.TabIndex = 30
        Me.grpDetSlot1_2.TabStop = False
        Me.grpDetSlot1_2.Text = "Slot 2"
        '
        'grpCh1_8
        '
        Me.grpCh1_8.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpCh1_8.Controls.Add(Me.ShapeContainer19)
        Me.grpCh1_8.Location = New System.Drawing.Point(3, 187)
        Me.grpCh1_8.Name = "grpCh1_8"
        Me.grpCh1_8.Size = New System.Drawing.Size(85, 58)
        Me.grpCh1_8.TabIndex = 4
        Me.grpCh1_8.TabStop = False
        Me.grpCh1_8.Text = "Ch 4"
        '
        'ShapeContainer19
        '
        Me.ShapeContainer19.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer19.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer19.Name = "ShapeContainer19"
        Me.ShapeContainer19.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED1_13})
        Me.ShapeContainer19.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer19.TabIndex = 0
        Me.ShapeContainer19.TabStop = False
        '
        'shpDetLED1_13
        '
        Me.shpDetLED1_13.FillColor = System.Drawing.Color.Blue
        CType(Me.shpDetLED1_13, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED1_13.Name = "shpDetLED1_13"
        CType(Me.shpDetLED1_13, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        '
        'grpCh1_7
        '
        Me.grpCh1_7.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpCh1_7.Controls.Add(Me.ShapeContainer20)
        Me.grpCh1_7.Location = New System.Drawing.Point(3, 129)
        Me.grpCh1_7.Name = "grpCh1_7"
        Me.grpCh1_7.Size = New System.Drawing.Size(85, 58)
        Me.grpCh1_7.TabIndex = 3
        Me.grpCh1_7.TabStop = False
        Me.grpCh1_7.Text = "Ch 3"
        '
        'ShapeContainer20
        '
        Me.ShapeContainer20.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer20.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer20.Name = "ShapeContainer20"
        Me.ShapeContainer20.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED1_12})
        Me.ShapeContainer20.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer20.TabIndex = 0
        Me.ShapeContainer20.TabStop = False
        '
        'shpDetLED1_12
        '
        Me.shpDetLED1_12.FillColor = System.Drawing.Color.Blue
        CType(Me.shpDetLED1_12, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED1_12.Name = "shpDetLED1_12"
        CType(Me.shpDetLED1_12, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        '
        'grpCh1_6
        '
        Me.grpCh1_6.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpCh1_6.Controls.Add(Me.ShapeContainer21)
        Me.grpCh1_6.Location = New System.Drawing.Point(3, 71)
        Me.grpCh1_6.Name = "grpCh1_6"
        Me.grpCh1_6.Size = New System.Drawing.Size(85, 58)
        Me.grpCh1_6.TabIndex = 2
        Me.grpCh1_6.TabStop = False
        Me.grpCh1_6.Text = "Ch 2"
        '
        'ShapeContainer21
        '
        Me.ShapeContainer21.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer21.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer21.Name = "ShapeContainer21"
        Me.ShapeContainer21.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED1_11})
        Me.ShapeContainer21.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer21.TabIndex = 0
        Me.ShapeContainer21.TabStop = False
        '
        'shpDetLED1_11
        '
        Me.shpDetLED1_11.FillColor = System.Drawing.Color.Blue
        CType(Me.shpDetLED1_11, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(59, 21)
        Me.shpDetLED1_11.Name = "shpDetLED1_11"
        CType(Me.shpDetLED1_11, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        '
        'grpCh1_5
        '
        Me.grpCh1_5.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpCh1_5.Controls.Add(Me.ShapeContainer22)
        Me.grpCh1_5.Location = New System.Drawing.Point(3, 13)
        Me.grpCh1_5.Name = "grpCh1_5"
        Me.grpCh1_5.Size = New System.Drawing.Size(85, 58)
        Me.grpCh1_5.TabIndex = 1
        Me.grpCh1_5.TabStop = False
        Me.grpCh1_5.Text = "Ch 1"
        '
        'ShapeContainer22
        '
        Me.ShapeContainer22.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer22.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer22.Name = "ShapeContainer22"
        Me.ShapeContainer22.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED1_10})
        Me.ShapeContainer22.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer22.TabIndex = 0
        Me.ShapeContainer22.TabStop = False
        '
        'shpDetLED1_10
        '
        Me.shpDetLED1_10.FillColor = System.Drawing.Color.Blue
        CType(Me.shpDetLED1_10, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED1_10.Name = "shpDetLED1_10"
        CType(Me.shpDetLED1_10, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        '
        'grpDetSlot1_3
        '
        Me.grpDetSlot1_3.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpDetSlot1_3.Controls.Add(Me.grpCh1_12)
        Me.grpDetSlot1_3.Controls.Add(Me.grpCh1_11)
        Me.grpDetSlot1_3.Controls.Add(Me.grpCh1_10)
        Me.grpDetSlot1_3.Controls.Add(Me.grpCh1_9)
        Me.grpDetSlot1_3.Location = New System.Drawing.Point(205, 10)
        Me.grpDetSlot1_3.Name = "grpDetSlot1_3"
        Me.grpDetSlot1_3.Size = New System.Drawing.Size(93, 250)
        Me.grpDetSlot1_3.TabIndex = 29
        Me.grpDetSlot1_3.TabStop = False
        Me.grpDetSlot1_3.Text = "Slot 3"
        '
        'grpCh1_12
        '
        Me.grpCh1_12.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpCh1_12.Controls.Add(Me.ShapeContainer15)
        Me.grpCh1_12.Location = New System.Drawing.Point(3, 187)
        Me.grpCh1_12.Name = "grpCh1_12"
        Me.grpCh1_12.Size = New System.Drawing.Size(85, 58)
        Me.grpCh1_12.TabIndex = 4
        Me.grpCh1_12.TabStop = False
        Me.grpCh1_12.Text = "Ch 4"
        '
        'ShapeContainer15
        '
        Me.ShapeContainer15.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer15.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer15.Name = "ShapeContainer15"
        Me.ShapeContainer15.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED1_17})
        Me.ShapeContainer15.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer15.TabIndex = 0
        Me.ShapeContainer15.TabStop = False
        '
        'shpDetLED1_17
        '
        Me.shpDetLED1_17.FillColor = System.Drawing.Color.Blue
        CType(Me.shpDetLED1_17, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED1_17.Name = "shpDetLED1_17"
        CType(Me.shpDetLED1_17, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        '
        'grpCh1_11
        '
        Me.grpCh1_11.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpCh1_11.Controls.Add(Me.ShapeContainer16)
        Me.grpCh1_11.Location = New System.Drawing.Point(3, 129)
        Me.grpCh1_11.Name = "grpCh1_11"
        Me.grpCh1_11.Size = New System.Drawing.Size(85, 58)
        Me.grpCh1_11.TabIndex = 3
        Me.grpCh1_11.TabStop = False
        Me.grpCh1_11.Text = "Ch 3"
        '
        'ShapeContainer16
        '
        Me.ShapeContainer16.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer16.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer16.Name = "ShapeContainer16"
        Me.ShapeContainer16.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED1_16})
        Me.ShapeContainer16.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer16.TabIndex = 0
        Me.ShapeContainer16.TabStop = False
        '
        'shpDetLED1_16
        '
        Me.shpDetLED1_16.FillColor = System.Drawing.Color.Blue
        CType(Me.shpDetLED1_16, Microsoft.VisualBasic.PowerPacks.SimpleShape).Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED1_16.Name = "shpDetLED1_16"
        CType(Me.shpDetLED1_16, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        '
        'grpCh1_10
        '
        Me.grpCh1_10.BackColor = System.Drawing.SystemColors.ScrollBar
    End Sub

#End Region
End Class
