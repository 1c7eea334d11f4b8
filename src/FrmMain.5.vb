Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart19()
        Me.ShapeContainer86.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED4_28})
        Me.ShapeContainer86.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer86.TabIndex = 0
        Me.ShapeContainer86.TabStop = False
        '
        'shpDetLED4_28
        '
        Me.shpDetLED4_28.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_28.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED4_28.Name = "shpDetLED4_28"
        Me.shpDetLED4_28.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh4_22
        '
        Me.grpCh4_22.Controls.Add(Me.ShapeContainer87)
        Me.grpCh4_22.Location = New System.Drawing.Point(3, 71)
        Me.grpCh4_22.Name = "grpCh4_22"
        Me.grpCh4_22.Size = New System.Drawing.Size(85, 58)
        Me.grpCh4_22.TabIndex = 2
        Me.grpCh4_22.TabStop = False
        Me.grpCh4_22.Text = "Ch 2"
        '
        'ShapeContainer87
        '
        Me.ShapeContainer87.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer87.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer87.Name = "ShapeContainer87"
        Me.ShapeContainer87.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED4_27})
        Me.ShapeContainer87.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer87.TabIndex = 0
        Me.ShapeContainer87.TabStop = False
        '
        'shpDetLED4_27
        '
        Me.shpDetLED4_27.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_27.Location = New System.Drawing.Point(59, 21)
        Me.shpDetLED4_27.Name = "shpDetLED4_27"
        Me.shpDetLED4_27.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh4_21
        '
        Me.grpCh4_21.Controls.Add(Me.ShapeContainer88)
        Me.grpCh4_21.Location = New System.Drawing.Point(3, 13)
        Me.grpCh4_21.Name = "grpCh4_21"
        Me.grpCh4_21.Size = New System.Drawing.Size(85, 58)
        Me.grpCh4_21.TabIndex = 1
        Me.grpCh4_21.TabStop = False
        Me.grpCh4_21.Text = "Ch 1"
        '
        'ShapeContainer88
        '
        Me.ShapeContainer88.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer88.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer88.Name = "ShapeContainer88"
        Me.ShapeContainer88.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED4_26})
        Me.ShapeContainer88.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer88.TabIndex = 0
        Me.ShapeContainer88.TabStop = False
        '
        'shpDetLED4_26
        '
        Me.shpDetLED4_26.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_26.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED4_26.Name = "shpDetLED4_26"
        Me.shpDetLED4_26.Size = New System.Drawing.Size(12, 12)
        '
        'grpDetSlot4_5
        '
        Me.grpDetSlot4_5.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpDetSlot4_5.Controls.Add(Me.grpCh4_20)
        Me.grpDetSlot4_5.Controls.Add(Me.grpCh4_19)
        Me.grpDetSlot4_5.Controls.Add(Me.grpCh4_18)
        Me.grpDetSlot4_5.Controls.Add(Me.grpCh4_17)
        Me.grpDetSlot4_5.Location = New System.Drawing.Point(405, 10)
        Me.grpDetSlot4_5.Name = "grpDetSlot4_5"
        Me.grpDetSlot4_5.Size = New System.Drawing.Size(93, 250)
        Me.grpDetSlot4_5.TabIndex = 32
        Me.grpDetSlot4_5.TabStop = False
        Me.grpDetSlot4_5.Text = "Slot 5"
        '
        'grpCh4_20
        '
        Me.grpCh4_20.Controls.Add(Me.ShapeContainer89)
        Me.grpCh4_20.Location = New System.Drawing.Point(3, 187)
        Me.grpCh4_20.Name = "grpCh4_20"
        Me.grpCh4_20.Size = New System.Drawing.Size(85, 58)
        Me.grpCh4_20.TabIndex = 4
        Me.grpCh4_20.TabStop = False
        Me.grpCh4_20.Text = "Ch 4"
        '
        'ShapeContainer89
        '
        Me.ShapeContainer89.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer89.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer89.Name = "ShapeContainer89"
        Me.ShapeContainer89.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED4_25})
        Me.ShapeContainer89.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer89.TabIndex = 0
        Me.ShapeContainer89.TabStop = False
        '
        'shpDetLED4_25
        '
        Me.shpDetLED4_25.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_25.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED4_25.Name = "shpDetLED4_25"
        Me.shpDetLED4_25.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh4_19
        '
        Me.grpCh4_19.Controls.Add(Me.ShapeContainer90)
        Me.grpCh4_19.Location = New System.Drawing.Point(3, 129)
        Me.grpCh4_19.Name = "grpCh4_19"
        Me.grpCh4_19.Size = New System.Drawing.Size(85, 58)
        Me.grpCh4_19.TabIndex = 3
        Me.grpCh4_19.TabStop = False
        Me.grpCh4_19.Text = "Ch 3"
        '
        'ShapeContainer90
        '
        Me.ShapeContainer90.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer90.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer90.Name = "ShapeContainer90"
        Me.ShapeContainer90.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED4_24})
        Me.ShapeContainer90.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer90.TabIndex = 0
        Me.ShapeContainer90.TabStop = False
        '
        'shpDetLED4_24
        '
        Me.shpDetLED4_24.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_24.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED4_24.Name = "shpDetLED4_24"
        Me.shpDetLED4_24.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh4_18
        '
        Me.grpCh4_18.Controls.Add(Me.ShapeContainer91)
        Me.grpCh4_18.Location = New System.Drawing.Point(3, 71)
        Me.grpCh4_18.Name = "grpCh4_18"
        Me.grpCh4_18.Size = New System.Drawing.Size(85, 58)
        Me.grpCh4_18.TabIndex = 2
        Me.grpCh4_18.TabStop = False
        Me.grpCh4_18.Text = "Ch 2"
        '
        'ShapeContainer91
        '
        Me.ShapeContainer91.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer91.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer91.Name = "ShapeContainer91"
        Me.ShapeContainer91.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED4_23})
        Me.ShapeContainer91.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer91.TabIndex = 0
        Me.ShapeContainer91.TabStop = False
        '
        'shpDetLED4_23
        '
        Me.shpDetLED4_23.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_23.Location = New System.Drawing.Point(59, 21)
        Me.shpDetLED4_23.Name = "shpDetLED4_23"
        Me.shpDetLED4_23.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh4_17
        '
        Me.grpCh4_17.Controls.Add(Me.ShapeContainer92)
        Me.grpCh4_17.Location = New System.Drawing.Point(3, 13)
        Me.grpCh4_17.Name = "grpCh4_17"
        Me.grpCh4_17.Size = New System.Drawing.Size(85, 58)
        Me.grpCh4_17.TabIndex = 1
        Me.grpCh4_17.TabStop = False
        Me.grpCh4_17.Text = "Ch 1"
        '
        'ShapeContainer92
        '
        Me.ShapeContainer92.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer92.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer92.Name = "ShapeContainer92"
        Me.ShapeContainer92.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED4_22})
        Me.ShapeContainer92.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer92.TabIndex = 0
        Me.ShapeContainer92.TabStop = False
        '
        'shpDetLED4_22
        '
        Me.shpDetLED4_22.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_22.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED4_22.Name = "shpDetLED4_22"
        Me.shpDetLED4_22.Size = New System.Drawing.Size(12, 12)
        '
        'grpDetSlot4_4
        '
        Me.grpDetSlot4_4.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpDetSlot4_4.Controls.Add(Me.grpCh4_16)
        Me.grpDetSlot4_4.Controls.Add(Me.grpCh4_15)
        Me.grpDetSlot4_4.Controls.Add(Me.grpCh4_14)
        Me.grpDetSlot4_4.Controls.Add(Me.grpCh4_13)
        Me.grpDetSlot4_4.Location = New System.Drawing.Point(305, 10)
        Me.grpDetSlot4_4.Name = "grpDetSlot4_4"
        Me.grpDetSlot4_4.Size = New System.Drawing.Size(93, 250)
        Me.grpDetSlot4_4.TabIndex = 31
        Me.grpDetSlot4_4.TabStop = False
        Me.grpDetSlot4_4.Text = "Slot 4"
        '
        'grpCh4_16
        '
        Me.grpCh4_16.Controls.Add(Me.ShapeContainer93)
        Me.grpCh4_16.Location = New System.Drawing.Point(3, 187)
        Me.grpCh4_16.Name = "grpCh4_16"
        Me.grpCh4_16.Size = New System.Drawing.Size(85, 58)
        Me.grpCh4_16.TabIndex = 4
        Me.grpCh4_16.TabStop = False
        Me.grpCh4_16.Text = "Ch 4"
        '
        'ShapeContainer93
        '
        Me.ShapeContainer93.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer93.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer93.Name = "ShapeContainer93"
        Me.ShapeContainer93.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED4_21})
        Me.ShapeContainer93.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer93.TabIndex = 0
        Me.ShapeContainer93.TabStop = False
        '
        'shpDetLED4_21
        '
        Me.shpDetLED4_21.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_21.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED4_21.Name = "shpDetLED4_21"
        Me.shpDetLED4_21.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh4_15
        '
        Me.grpCh4_15.Controls.Add(Me.ShapeContainer94)
        Me.grpCh4_15.Location = New System.Drawing.Point(3, 129)
        Me.grpCh4_15.Name = "grpCh4_15"
        Me.grpCh4_15.Size = New System.Drawing.Size(85, 58)
        Me.grpCh4_15.TabIndex = 3
        Me.grpCh4_15.TabStop = False
        Me.grpCh4_15.Text = "Ch 3"
        '
        'ShapeContainer94
        '
        Me.ShapeContainer94.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer94.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer94.Name = "ShapeContainer94"
        Me.ShapeContainer94.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED4_20})
        Me.ShapeContainer94.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer94.TabIndex = 0
        Me.ShapeContainer94.TabStop = False
        '
        'shpDetLED4_20
        '
        Me.shpDetLED4_20.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_20.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED4_20.Name = "shpDetLED4_20"
        Me.shpDetLED4_20.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh4_14
        '
        Me.grpCh4_14.Controls.Add(Me.ShapeContainer95)
        Me.grpCh4_14.Location = New System.Drawing.Point(3, 71)
        Me.grpCh4_14.Name = "grpCh4_14"
        Me.grpCh4_14.Size = New System.Drawing.Size(85, 58)
        Me.grpCh4_14.TabIndex = 2
        Me.grpCh4_14.TabStop = False
        Me.grpCh4_14.Text = "Ch 2"
        '
        'ShapeContainer95
        '
        Me.ShapeContainer95.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer95.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer95.Name = "ShapeContainer95"
        Me.ShapeContainer95.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED4_19})
        Me.ShapeContainer95.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer95.TabIndex = 0
        Me.ShapeContainer95.TabStop = False
        '
        'shpDetLED4_19
        '
        Me.shpDetLED4_19.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_19.Location = New System.Drawing.Point(59, 21)
        Me.shpDetLED4_19.Name = "shpDetLED4_19"
        Me.shpDetLED4_19.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh4_13
        '
        Me.grpCh4_13.Controls.Add(Me.ShapeContainer96)
        Me.grpCh4_13.Location = New System.Drawing.Point(3, 13)
        Me.grpCh4_13.Name = "grpCh4_13"
        Me.grpCh4_13.Size = New System.Drawing.Size(85, 58)
        Me.grpCh4_13.TabIndex = 1
        Me.grpCh4_13.TabStop = False
        Me.grpCh4_13.Text = "Ch 1"
        '
        'ShapeContainer96
        '
        Me.ShapeContainer96.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer96.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer96.Name = "ShapeContainer96"
        Me.ShapeContainer96.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED4_18})
        Me.ShapeContainer96.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer96.TabIndex = 0
        Me.ShapeContainer96.TabStop = False
        '
        'shpDetLED4_18
        '
        Me.shpDetLED4_18.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_18.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED4_18.Name = "shpDetLED4_18"
        Me.shpDetLED4_18.Size = New System.Drawing.Size(12, 12)
        '
        'grpDetSlot4_2
        '
        Me.grpDetSlot4_2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpDetSlot4_2.Controls.Add(Me.grpCh4_8)
        Me.grpDetSlot4_2.Controls.Add(Me.grpCh4_7)
        Me.grpDetSlot4_2.Controls.Add(Me.grpCh4_6)
        Me.grpDetSlot4_2.Controls.Add(Me.grpCh4_5)
        Me.grpDetSlot4_2.Location = New System.Drawing.Point(105, 10)
        Me.grpDetSlot4_2.Name = "grpDetSlot4_2"
        Me.grpDetSlot4_2.Size = New System.Drawing.Size(93, 250)
        Me.grpDetSlot4_2.TabIndex = 30
        Me.grpDetSlot4_2.TabStop = False
        Me.grpDetSlot4_2.Text = "Slot 2"
        '
        'grpCh4_8
        '
        Me.grpCh4_8.Controls.Add(Me.ShapeContainer97)
        Me.grpCh4_8.Location = New System.Drawing.Point(3, 187)
        Me.grpCh4_8.Name = "grpCh4_8"
        Me.grpCh4_8.Size = New System.Drawing.Size(85, 58)
        Me.grpCh4_8.TabIndex = 4
        Me.grpCh4_8.TabStop = False
        Me.grpCh4_8.Text = "Ch 4"
        '
        'ShapeContainer97
        '
        Me.ShapeContainer97.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer97.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer97.Name = "ShapeContainer97"
        Me.ShapeContainer97.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED4_13})
        Me.ShapeContainer97.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer97.TabIndex = 0
        Me.ShapeContainer97.TabStop = False
        '
        'shpDetLED4_13
        '
        Me.shpDetLED4_13.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_13.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED4_13.Name = "shpDetLED4_13"
        Me.shpDetLED4_13.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh4_7
        '
        Me.grpCh4_7.Controls.Add(Me.ShapeContainer98)
        Me.grpCh4_7.Location = New System.Drawing.Point(3, 129)
        Me.grpCh4_7.Name = "grpCh4_7"
        Me.grpCh4_7.Size = New System.Drawing.Size(85, 58)
        Me.grpCh4_7.TabIndex = 3
        Me.grpCh4_7.TabStop = False
        Me.grpCh4_7.Text = "Ch 3"
        '
        'ShapeContainer98
        '
        Me.ShapeContainer98.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer98.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer98.Name = "ShapeContainer98"
        Me.ShapeContainer98.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED4_12})
        Me.ShapeContainer98.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer98.TabIndex = 0
        Me.ShapeContainer98.TabStop = False
        '
        'shpDetLED4_12
        '
        Me.shpDetLED4_12.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_12.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED4_12.Name = "shpDetLED4_12"
        Me.shpDetLED4_12.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh4_6
        '
        Me.grpCh4_6.Controls.Add(Me.ShapeContainer99)
        Me.grpCh4_6.Location = New System.Drawing.Point(3, 71)
        Me.grpCh4_6.Name = "grpCh4_6"
        Me.grpCh4_6.Size = New System.Drawing.Size(85, 58)
        Me.grpCh4_6.TabIndex = 2
        Me.grpCh4_6.TabStop = False
        Me.grpCh4_6.Text = "Ch 2"
        '
        'ShapeContainer99
        '
        Me.ShapeContainer99.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer99.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer99.Name = "ShapeContainer99"
        Me.ShapeContainer99.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED4_11})
        Me.ShapeContainer99.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer99.TabIndex = 0
        Me.ShapeContainer99.TabStop = False
        '
        'shpDetLED4_11
        '
        Me.shpDetLED4_11.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_11.Location = New System.Drawing.Point(59, 21)
        Me.shpDetLED4_11.Name = "shpDetLED4_11"
        Me.shpDetLED4_11.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh4_5
        '
        Me.grpCh4_5.Controls.Add(Me.ShapeContainer100)
        Me.grpCh4_5.Location = New System.Drawing.Point(3, 13)
        Me.grpCh4_5.Name = "grpCh4_5"
        Me.grpCh4_5.Size = New System.Drawing.Size(85, 58)
        Me.grpCh4_5.TabIndex = 1
        Me.grpCh4_5.TabStop = False
        Me.grpCh4_5.Text = "Ch 1"
        '
        'ShapeContainer100
        '
        Me.ShapeContainer100.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer100.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer100.Name = "ShapeContainer100"
        Me.ShapeContainer100.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED4_10})
        Me.ShapeContainer100.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer100.TabIndex = 0
        Me.ShapeContainer100.TabStop = False
        '
        'shpDetLED4_10
        '
        Me.shpDetLED4_10.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_10.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED4_10.Name = "shpDetLED4_10"
        Me.shpDetLED4_10.Size = New System.Drawing.Size(12, 12)
        '
        'grpDetSlot4_3
        '
        Me.grpDetSlot4_3.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpDetSlot4_3.Controls.Add(Me.grpCh4_12)
        Me.grpDetSlot4_3.Controls.Add(Me.grpCh4_11)
        Me.grpDetSlot4_3.Controls.Add(Me.grpCh4_10)
        Me.grpDetSlot4_3.Controls.Add(Me.grpCh4_9)
        Me.grpDetSlot4_3.Location = New System.Drawing.Point(205, 10)
        Me.grpDetSlot4_3.Name = "grpDetSlot4_3"
        Me.grpDetSlot4_3.Size = New System.Drawing.Size(93, 250)
        Me.grpDetSlot4_3.TabIndex = 29
        Me.grpDetSlot4_3.TabStop = False
        Me.grpDetSlot4_3.Text = "Slot 3"
        '
        'grpCh4_12
        '
        Me.grpCh4_12.Controls.Add(Me.ShapeContainer101)
        Me.grpCh4_12.Location = New System.Drawing.Point(3, 187)
        Me.grpCh4_12.Name = "grpCh4_12"
        Me.grpCh4_12.Size = New System.Drawing.Size(85, 58)
        Me.grpCh4_12.TabIndex = 4
        Me.grpCh4_12.TabStop = False
        Me.grpCh4_12.Text = "Ch 4"
        '
        'ShapeContainer101
        '
        Me.ShapeContainer101.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer101.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer101.Name = "ShapeContainer101"
        Me.ShapeContainer101.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED4_17})
        Me.ShapeContainer101.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer101.TabIndex = 0
        Me.ShapeContainer101.TabStop = False
        '
        'shpDetLED4_17
        '
        Me.shpDetLED4_17.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_17.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED4_17.Name = "shpDetLED4_17"
        Me.shpDetLED4_17.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh4_11
        '
        Me.grpCh4_11.Controls.Add(Me.ShapeContainer102)
        Me.grpCh4_11.Location = New System.Drawing.Point(3, 129)
        Me.grpCh4_11.Name = "grpCh4_11"
        Me.grpCh4_11.Size = New System.Drawing.Size(85, 58)
        Me.grpCh4_11.TabIndex = 3
        Me.grpCh4_11.TabStop = False
        Me.grpCh4_11.Text = "Ch 3"
        '
        'ShapeContainer102
        '
        Me.ShapeContainer102.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer102.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer102.Name = "ShapeContainer102"
        Me.ShapeContainer102.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED4_16})
        Me.ShapeContainer102.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer102.TabIndex = 0
        Me.ShapeContainer102.TabStop = False
        '
        'shpDetLED4_16
        '
        Me.shpDetLED4_16.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_16.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED4_16.Name = "shpDetLED4_16"
        Me.shpDetLED4_16.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh4_10
        '
        Me.grpCh4_10.Controls.Add(Me.ShapeContainer103)
        Me.grpCh4_10.Location = New System.Drawing.Point(3, 71)
        Me.grpCh4_10.Name = "grpCh4_10"
        Me.grpCh4_10.Size = New System.Drawing.Size(85, 58)
        Me.grpCh4_10.TabIndex = 2
        Me.grpCh4_10.TabStop = False
        Me.grpCh4_10.Text = "Ch 2"
        '
        'ShapeContainer103
        '
        Me.ShapeContainer103.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer103.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer103.Name = "ShapeContainer103"
        Me.ShapeContainer103.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED4_15})
        Me.ShapeContainer103.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer103.TabIndex = 0
        Me.ShapeContainer103.TabStop = False
        '
        'shpDetLED4_15
        '
        Me.shpDetLED4_15.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_15.Location = New System.Drawing.Point(59, 21)
        Me.shpDetLED4_15.Name = "shpDetLED4_15"
        Me.shpDetLED4_15.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh4_9
        '
        Me.grpCh4_9.Controls.Add(Me.ShapeContainer104)
        Me.grpCh4_9.Location = New System.Drawing.Point(3, 13)
        Me.grpCh4_9.Name = "grpCh4_9"
        Me.grpCh4_9.Size = New System.Drawing.Size(85, 58)
        Me.grpCh4_9.TabIndex = 1
        Me.grpCh4_9.TabStop = False
        Me.grpCh4_9.Text = "Ch 1"
        '
        'ShapeContainer104
        '
        Me.ShapeContainer104.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer104.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer104.Name = "ShapeContainer104"
        Me.ShapeContainer104.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED4_14})
        Me.ShapeContainer104.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer104.TabIndex = 0
        Me.ShapeContainer104.TabStop = False
        '
        'shpDetLED4_14
        '
        Me.shpDetLED4_14.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_14.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED4_14.Name = "shpDetLED4_14"
        Me.shpDetLED4_14.Size = New System.Drawing.Size(12, 12)
        '
        'grpDetSlot4_1
        '
        Me.grpDetSlot4_1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpDetSlot4_1.Controls.Add(Me.grpCh4_4)
        Me.grpDetSlot4_1.Controls.Add(Me.grpCh4_3)
        Me.grpDetSlot4_1.Controls.Add(Me.grpCh4_2)
        Me.grpDetSlot4_1.Controls.Add(Me.grpCh4_1)
        Me.grpDetSlot4_1.Location = New System.Drawing.Point(5, 10)
        Me.grpDetSlot4_1.Name = "grpDetSlot4_1"
        Me.grpDetSlot4_1.Size = New System.Drawing.Size(93, 250)
        Me.grpDetSlot4_1.TabIndex = 26
        Me.grpDetSlot4_1.TabStop = False
        Me.grpDetSlot4_1.Text = "Slot 1"
        '
        'grpCh4_4
        '
        Me.grpCh4_4.Controls.Add(Me.ShapeContainer105)
        Me.grpCh4_4.Location = New System.Drawing.Point(3, 187)
        Me.grpCh4_4.Name = "grpCh4_4"
        Me.grpCh4_4.Size = New System.Drawing.Size(85, 58)
        Me.grpCh4_4.TabIndex = 4
        Me.grpCh4_4.TabStop = False
        Me.grpCh4_4.Text = "Ch 4"
        '
        'ShapeContainer105
        '
        Me.ShapeContainer105.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer105.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer105.Name = "ShapeContainer105"
        Me.ShapeContainer105.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED4_9})
        Me.ShapeContainer105.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer105.TabIndex = 0
        Me.ShapeContainer105.TabStop = False
        '
        'shpDetLED4_9
        '
        Me.shpDetLED4_9.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_9.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED4_9.Name = "shpDetLED4_9"
        Me.shpDetLED4_9.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh4_3
        '
        Me.grpCh4_3.Controls.Add(Me.ShapeContainer106)
        Me.grpCh4_3.Location = New System.Drawing.Point(3, 129)
        Me.grpCh4_3.Name = "grpCh4_3"
        Me.grpCh4_3.Size = New System.Drawing.Size(85, 58)
        Me.grpCh4_3.TabIndex = 3
        Me.grpCh4_3.TabStop = False
        Me.grpCh4_3.Text = "Ch 3"
        '
        'ShapeContainer106
        '
        Me.ShapeContainer106.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer106.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer106.Name = "ShapeContainer106"
        Me.ShapeContainer106.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED4_8})
        Me.ShapeContainer106.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer106.TabIndex = 0
        Me.ShapeContainer106.TabStop = False
        '
        'shpDetLED4_8
        '
        Me.shpDetLED4_8.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_8.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED4_8.Name = "shpDetLED4_8"
        Me.shpDetLED4_8.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh4_2
        '
        Me.grpCh4_2.Controls.Add(Me.ShapeContainer107)
        Me.grpCh4_2.Location = New System.Drawing.Point(3, 71)
        Me.grpCh4_2.Name = "grpCh4_2"
        Me.grpCh4_2.Size = New System.Drawing.Size(85, 58)
        Me.grpCh4_2.TabIndex = 2
        Me.grpCh4_2.TabStop = False
        Me.grpCh4_2.Text = "Ch 2"
        '
        'ShapeContainer107
        '
        Me.ShapeContainer107.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer107.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer107.Name = "ShapeContainer107"
        Me.ShapeContainer107.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED4_7})
        Me.ShapeContainer107.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer107.TabIndex = 0
        Me.ShapeContainer107.TabStop = False
        '
        'shpDetLED4_7
        '
        Me.shpDetLED4_7.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_7.Location = New System.Drawing.Point(59, 21)
        Me.shpDetLED4_7.Name = "shpDetLED4_7"
        Me.shpDetLED4_7.Size = New System.Drawing.Size(12, 12)
        '
        'grpCh4_1
        '
        Me.grpCh4_1.Controls.Add(Me.ShapeContainer108)
        Me.grpCh4_1.Location = New System.Drawing.Point(3, 13)
        Me.grpCh4_1.Name = "grpCh4_1"
        Me.grpCh4_1.Size = New System.Drawing.Size(85, 58)
        Me.grpCh4_1.TabIndex = 1
        Me.grpCh4_1.TabStop = False
        Me.grpCh4_1.Text = "Ch 1"
        '
        'ShapeContainer108
        '
        Me.ShapeContainer108.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer108.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer108.Name = "ShapeContainer108"
        Me.ShapeContainer108.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED4_6})
        Me.ShapeContainer108.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer108.TabIndex = 0
        Me.ShapeContainer108.TabStop = False
        '
        'shpDetLED4_6
        '
        Me.shpDetLED4_6.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_6.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED4_6.Name = "shpDetLED4_6"
        Me.shpDetLED4_6.Size = New System.Drawing.Size(12, 12)
        '
        'ShapeContainer109
        '
        Me.ShapeContainer109.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer109.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer109.Name = "ShapeContainer109"
        Me.ShapeContainer109.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED4_55, Me.shpDetLED4_53, Me.shpDetLED4_52, Me.shpDetLED4_51, Me.shpDetLED4_50, Me.shpDetLED4_49, Me.shpDetLED4_48, Me.shpDetLED4_47, Me.shpDetLED4_46, Me.shpDetLED4_45, Me.shpDetLED4_44, Me.shpDetLED4_43, Me.shpDetLED4_42, Me.shpDetLED4_41, Me.shpDetLED4_40, Me.shpDetLED4_39, Me.shpDetLED4_38, Me.shpDetLED4_37, Me.shpDetLED4_36, Me.shpDetLED4_35, Me.shpDetLED4_34, Me.shpDetLED4_33, Me.shpDetLED4_32, Me.shpDetLED4_31, Me.shpDetLED4_30})
        Me.ShapeContainer109.Size = New System.Drawing.Size(768, 246)
        Me.ShapeContainer109.TabIndex = 28
        Me.ShapeContainer109.TabStop = False
        '
        'shpDetLED4_55
        '
        Me.shpDetLED4_55.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_55.Location = New System.Drawing.Point(437, 39)
        Me.shpDetLED4_55.Name = "shpDetLED4_55"
        Me.shpDetLED4_55.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED4_55.Visible = False
        '
        'shpDetLED4_53
        '
        Me.shpDetLED4_53.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_53.Location = New System.Drawing.Point(416, 189)
        Me.shpDetLED4_53.Name = "shpDetLED4_53"
        Me.shpDetLED4_53.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED4_53.Visible = False
        '
        'shpDetLED4_52
        '
        Me.shpDetLED4_52.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_52.Location = New System.Drawing.Point(416, 169)
        Me.shpDetLED4_52.Name = "shpDetLED4_52"
        Me.shpDetLED4_52.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED4_52.Visible = False
        '
        'shpDetLED4_51
        '
        Me.shpDetLED4_51.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_51.Location = New System.Drawing.Point(416, 139)
        Me.shpDetLED4_51.Name = "shpDetLED4_51"
        Me.shpDetLED4_51.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED4_51.Visible = False
        '
        'shpDetLED4_50
        '
        Me.shpDetLED4_50.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_50.Location = New System.Drawing.Point(416, 119)
        Me.shpDetLED4_50.Name = "shpDetLED4_50"
        Me.shpDetLED4_50.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED4_50.Visible = False
        '
        'shpDetLED4_49
        '
        Me.shpDetLED4_49.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_49.Location = New System.Drawing.Point(416, 99)
        Me.shpDetLED4_49.Name = "shpDetLED4_49"
        Me.shpDetLED4_49.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED4_49.Visible = False
        '
        'shpDetLED4_48
        '
        Me.shpDetLED4_48.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_48.Location = New System.Drawing.Point(416, 79)
        Me.shpDetLED4_48.Name = "shpDetLED4_48"
        Me.shpDetLED4_48.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED4_48.Visible = False
        '
        'shpDetLED4_47
        '
        Me.shpDetLED4_47.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_47.Location = New System.Drawing.Point(416, 59)
        Me.shpDetLED4_47.Name = "shpDetLED4_47"
        Me.shpDetLED4_47.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED4_47.Visible = False
        '
        'shpDetLED4_46
        '
        Me.shpDetLED4_46.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_46.Location = New System.Drawing.Point(416, 39)
        Me.shpDetLED4_46.Name = "shpDetLED4_46"
        Me.shpDetLED4_46.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED4_46.Visible = False
        '
        'shpDetLED4_45
        '
        Me.shpDetLED4_45.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_45.Location = New System.Drawing.Point(397, 190)
        Me.shpDetLED4_45.Name = "shpDetLED4_45"
        Me.shpDetLED4_45.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED4_45.Visible = False
        '
        'shpDetLED4_44
        '
        Me.shpDetLED4_44.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_44.Location = New System.Drawing.Point(397, 170)
        Me.shpDetLED4_44.Name = "shpDetLED4_44"
        Me.shpDetLED4_44.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED4_44.Visible = False
        '
        'shpDetLED4_43
        '
        Me.shpDetLED4_43.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_43.Location = New System.Drawing.Point(397, 140)
        Me.shpDetLED4_43.Name = "shpDetLED4_43"
        Me.shpDetLED4_43.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED4_43.Visible = False
        '
        'shpDetLED4_42
        '
        Me.shpDetLED4_42.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_42.Location = New System.Drawing.Point(397, 120)
        Me.shpDetLED4_42.Name = "shpDetLED4_42"
        Me.shpDetLED4_42.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED4_42.Visible = False
        '
        'shpDetLED4_41
        '
        Me.shpDetLED4_41.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_41.Location = New System.Drawing.Point(397, 100)
        Me.shpDetLED4_41.Name = "shpDetLED4_41"
        Me.shpDetLED4_41.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED4_41.Visible = False
        '
        'shpDetLED4_40
        '
        Me.shpDetLED4_40.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_40.Location = New System.Drawing.Point(397, 80)
        Me.shpDetLED4_40.Name = "shpDetLED4_40"
        Me.shpDetLED4_40.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED4_40.Visible = False
        '
        'shpDetLED4_39
        '
        Me.shpDetLED4_39.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_39.Location = New System.Drawing.Point(397, 60)
        Me.shpDetLED4_39.Name = "shpDetLED4_39"
        Me.shpDetLED4_39.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED4_39.Visible = False
        '
        'shpDetLED4_38
        '
        Me.shpDetLED4_38.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_38.Location = New System.Drawing.Point(397, 40)
        Me.shpDetLED4_38.Name = "shpDetLED4_38"
        Me.shpDetLED4_38.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED4_38.Visible = False
        '
        'shpDetLED4_37
        '
        Me.shpDetLED4_37.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_37.Location = New System.Drawing.Point(378, 190)
        Me.shpDetLED4_37.Name = "shpDetLED4_37"
        Me.shpDetLED4_37.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED4_37.Visible = False
        '
        'shpDetLED4_36
        '
        Me.shpDetLED4_36.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_36.Location = New System.Drawing.Point(378, 170)
        Me.shpDetLED4_36.Name = "shpDetLED4_36"
        Me.shpDetLED4_36.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED4_36.Visible = False
        '
        'shpDetLED4_35
        '
        Me.shpDetLED4_35.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_35.Location = New System.Drawing.Point(378, 140)
        Me.shpDetLED4_35.Name = "shpDetLED4_35"
        Me.shpDetLED4_35.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED4_35.Visible = False
        '
        'shpDetLED4_34
        '
        Me.shpDetLED4_34.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_34.Location = New System.Drawing.Point(378, 120)
        Me.shpDetLED4_34.Name = "shpDetLED4_34"
        Me.shpDetLED4_34.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED4_34.Visible = False
        '
        'shpDetLED4_33
        '
        Me.shpDetLED4_33.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_33.Location = New System.Drawing.Point(378, 100)
        Me.shpDetLED4_33.Name = "shpDetLED4_33"
        Me.shpDetLED4_33.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED4_33.Visible = False
        '
        'shpDetLED4_32
        '
        Me.shpDetLED4_32.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_32.Location = New System.Drawing.Point(378, 80)
        Me.shpDetLED4_32.Name = "shpDetLED4_32"
        Me.shpDetLED4_32.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED4_32.Visible = False
        '
        'shpDetLED4_31
        '
        Me.shpDetLED4_31.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_31.Location = New System.Drawing.Point(378, 60)
        Me.shpDetLED4_31.Name = "shpDetLED4_31"
        Me.shpDetLED4_31.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED4_31.Visible = False
        '
        'shpDetLED4_30
        '
        Me.shpDetLED4_30.FillColor = System.Drawing.Color.Blue
        Me.shpDetLED4_30.Location = New System.Drawing.Point(378, 40)
        Me.shpDetLED4_30.Name = "shpDetLED4_30"
        Me.shpDetLED4_30.Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED4_30.Visible = False
        '
        'grpInputSIU4
        '
        Me.grpInputSIU4.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpInputSIU4.Controls.Add(Me.btnHideSiu4)
        Me.grpInputSIU4.Controls.Add(Me.lblSIUopto4_4)
        Me.grpInputSIU4.Controls.Add(Me.lblSIUopto4_3)
        Me.grpInputSIU4.Controls.Add(Me.lblSIUopto4_2)
        Me.grpInputSIU4.Controls.Add(Me.lblSIUopto4_1)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_55)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_55)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_59)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_58)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_57)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_56)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_54)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_54)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_26)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_4)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_1)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_3)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_2)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_4)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_1)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_2)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_3)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_0)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_59)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_58)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_57)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_56)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_28)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_30)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_53)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_53)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_52)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_52)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_51)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_50)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_51)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_50)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_49)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_48)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_47)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_49)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_48)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_47)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_46)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_45)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_46)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_45)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_44)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_43)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_42)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_44)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_43)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_42)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_41)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_40)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_41)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_40)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_39)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_38)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_37)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_39)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_38)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_37)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_36)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_35)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_36)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_35)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_34)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_33)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_32)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_34)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_33)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_32)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_31)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_30)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_31)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_29)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_28)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_27)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_29)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_27)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_26)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_25)
        Me.grpInputSIU4.Controls.Add(Me.txtSIU4_25)
        Me.grpInputSIU4.Controls.Add(Me.chkSIU4_24)
    End Sub

End Class
