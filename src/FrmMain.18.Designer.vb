Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart22()
        CType(Me.shpDetLED5_21, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_21.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED5_21.Name = "shpDetLED5_21"
        CType(Me.shpDetLED5_21, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.grpCh5_15.Controls.Add(Me.ShapeContainer119)
        Me.grpCh5_15.Location = New System.Drawing.Point(3, 129)
        Me.grpCh5_15.Name = "grpCh5_15"
        Me.grpCh5_15.Size = New System.Drawing.Size(85, 58)
        Me.grpCh5_15.TabIndex = 3
        Me.grpCh5_15.TabStop = False
        Me.grpCh5_15.Text = "Ch 3"
        Me.ShapeContainer119.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer119.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer119.Name = "ShapeContainer119"
        Me.ShapeContainer119.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED5_20})
        Me.ShapeContainer119.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer119.TabIndex = 0
        Me.ShapeContainer119.TabStop = False
        CType(Me.shpDetLED5_20, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_20.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED5_20.Name = "shpDetLED5_20"
        CType(Me.shpDetLED5_20, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.grpCh5_14.Controls.Add(Me.ShapeContainer120)
        Me.grpCh5_14.Location = New System.Drawing.Point(3, 71)
        Me.grpCh5_14.Name = "grpCh5_14"
        Me.grpCh5_14.Size = New System.Drawing.Size(85, 58)
        Me.grpCh5_14.TabIndex = 2
        Me.grpCh5_14.TabStop = False
        Me.grpCh5_14.Text = "Ch 2"
        Me.ShapeContainer120.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer120.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer120.Name = "ShapeContainer120"
        Me.ShapeContainer120.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED5_19})
        Me.ShapeContainer120.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer120.TabIndex = 0
        Me.ShapeContainer120.TabStop = False
        CType(Me.shpDetLED5_19, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_19.Location = New System.Drawing.Point(59, 21)
        Me.shpDetLED5_19.Name = "shpDetLED5_19"
        CType(Me.shpDetLED5_19, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.grpCh5_13.Controls.Add(Me.ShapeContainer121)
        Me.grpCh5_13.Location = New System.Drawing.Point(3, 13)
        Me.grpCh5_13.Name = "grpCh5_13"
        Me.grpCh5_13.Size = New System.Drawing.Size(85, 58)
        Me.grpCh5_13.TabIndex = 1
        Me.grpCh5_13.TabStop = False
        Me.grpCh5_13.Text = "Ch 1"
        Me.ShapeContainer121.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer121.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer121.Name = "ShapeContainer121"
        Me.ShapeContainer121.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED5_18})
        Me.ShapeContainer121.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer121.TabIndex = 0
        Me.ShapeContainer121.TabStop = False
        CType(Me.shpDetLED5_18, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_18.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED5_18.Name = "shpDetLED5_18"
        CType(Me.shpDetLED5_18, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.grpDetSlot5_2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpDetSlot5_2.Controls.Add(Me.grpCh5_8)
        Me.grpDetSlot5_2.Controls.Add(Me.grpCh5_7)
        Me.grpDetSlot5_2.Controls.Add(Me.grpCh5_6)
        Me.grpDetSlot5_2.Controls.Add(Me.grpCh5_5)
        Me.grpDetSlot5_2.Location = New System.Drawing.Point(105, 10)
        Me.grpDetSlot5_2.Name = "grpDetSlot5_2"
        Me.grpDetSlot5_2.Size = New System.Drawing.Size(93, 250)
        Me.grpDetSlot5_2.TabIndex = 30
        Me.grpDetSlot5_2.TabStop = False
        Me.grpDetSlot5_2.Text = "Slot 2"
        Me.grpCh5_8.Controls.Add(Me.ShapeContainer122)
        Me.grpCh5_8.Location = New System.Drawing.Point(3, 187)
        Me.grpCh5_8.Name = "grpCh5_8"
        Me.grpCh5_8.Size = New System.Drawing.Size(85, 58)
        Me.grpCh5_8.TabIndex = 4
        Me.grpCh5_8.TabStop = False
        Me.grpCh5_8.Text = "Ch 4"
        Me.ShapeContainer122.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer122.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer122.Name = "ShapeContainer122"
        Me.ShapeContainer122.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED5_13})
        Me.ShapeContainer122.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer122.TabIndex = 0
        Me.ShapeContainer122.TabStop = False
        CType(Me.shpDetLED5_13, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_13.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED5_13.Name = "shpDetLED5_13"
        CType(Me.shpDetLED5_13, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.grpCh5_7.Controls.Add(Me.ShapeContainer123)
        Me.grpCh5_7.Location = New System.Drawing.Point(3, 129)
        Me.grpCh5_7.Name = "grpCh5_7"
        Me.grpCh5_7.Size = New System.Drawing.Size(85, 58)
        Me.grpCh5_7.TabIndex = 3
        Me.grpCh5_7.TabStop = False
        Me.grpCh5_7.Text = "Ch 3"
        Me.ShapeContainer123.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer123.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer123.Name = "ShapeContainer123"
        Me.ShapeContainer123.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED5_12})
        Me.ShapeContainer123.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer123.TabIndex = 0
        Me.ShapeContainer123.TabStop = False
        CType(Me.shpDetLED5_12, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_12.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED5_12.Name = "shpDetLED5_12"
        CType(Me.shpDetLED5_12, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.grpCh5_6.Controls.Add(Me.ShapeContainer124)
        Me.grpCh5_6.Location = New System.Drawing.Point(3, 71)
        Me.grpCh5_6.Name = "grpCh5_6"
        Me.grpCh5_6.Size = New System.Drawing.Size(85, 58)
        Me.grpCh5_6.TabIndex = 2
        Me.grpCh5_6.TabStop = False
        Me.grpCh5_6.Text = "Ch 2"
        Me.ShapeContainer124.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer124.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer124.Name = "ShapeContainer124"
        Me.ShapeContainer124.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED5_11})
        Me.ShapeContainer124.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer124.TabIndex = 0
        Me.ShapeContainer124.TabStop = False
        CType(Me.shpDetLED5_11, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_11.Location = New System.Drawing.Point(59, 21)
        Me.shpDetLED5_11.Name = "shpDetLED5_11"
        CType(Me.shpDetLED5_11, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.grpCh5_5.Controls.Add(Me.ShapeContainer125)
        Me.grpCh5_5.Location = New System.Drawing.Point(3, 13)
        Me.grpCh5_5.Name = "grpCh5_5"
        Me.grpCh5_5.Size = New System.Drawing.Size(85, 58)
        Me.grpCh5_5.TabIndex = 1
        Me.grpCh5_5.TabStop = False
        Me.grpCh5_5.Text = "Ch 1"
        Me.ShapeContainer125.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer125.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer125.Name = "ShapeContainer125"
        Me.ShapeContainer125.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED5_10})
        Me.ShapeContainer125.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer125.TabIndex = 0
        Me.ShapeContainer125.TabStop = False
        CType(Me.shpDetLED5_10, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_10.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED5_10.Name = "shpDetLED5_10"
        CType(Me.shpDetLED5_10, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.grpDetSlot5_3.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpDetSlot5_3.Controls.Add(Me.grpCh5_12)
        Me.grpDetSlot5_3.Controls.Add(Me.grpCh5_11)
        Me.grpDetSlot5_3.Controls.Add(Me.grpCh5_10)
        Me.grpDetSlot5_3.Controls.Add(Me.grpCh5_9)
        Me.grpDetSlot5_3.Location = New System.Drawing.Point(205, 10)
        Me.grpDetSlot5_3.Name = "grpDetSlot5_3"
        Me.grpDetSlot5_3.Size = New System.Drawing.Size(93, 250)
        Me.grpDetSlot5_3.TabIndex = 29
        Me.grpDetSlot5_3.TabStop = False
        Me.grpDetSlot5_3.Text = "Slot 3"
        Me.grpCh5_12.Controls.Add(Me.ShapeContainer126)
        Me.grpCh5_12.Location = New System.Drawing.Point(3, 187)
        Me.grpCh5_12.Name = "grpCh5_12"
        Me.grpCh5_12.Size = New System.Drawing.Size(85, 58)
        Me.grpCh5_12.TabIndex = 4
        Me.grpCh5_12.TabStop = False
        Me.grpCh5_12.Text = "Ch 4"
        Me.ShapeContainer126.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer126.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer126.Name = "ShapeContainer126"
        Me.ShapeContainer126.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED5_17})
        Me.ShapeContainer126.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer126.TabIndex = 0
        Me.ShapeContainer126.TabStop = False
        CType(Me.shpDetLED5_17, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_17.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED5_17.Name = "shpDetLED5_17"
        CType(Me.shpDetLED5_17, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.grpCh5_11.Controls.Add(Me.ShapeContainer127)
        Me.grpCh5_11.Location = New System.Drawing.Point(3, 129)
        Me.grpCh5_11.Name = "grpCh5_11"
        Me.grpCh5_11.Size = New System.Drawing.Size(85, 58)
        Me.grpCh5_11.TabIndex = 3
        Me.grpCh5_11.TabStop = False
        Me.grpCh5_11.Text = "Ch 3"
        Me.ShapeContainer127.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer127.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer127.Name = "ShapeContainer127"
        Me.ShapeContainer127.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED5_16})
        Me.ShapeContainer127.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer127.TabIndex = 0
        Me.ShapeContainer127.TabStop = False
        CType(Me.shpDetLED5_16, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_16.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED5_16.Name = "shpDetLED5_16"
        CType(Me.shpDetLED5_16, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.grpCh5_10.Controls.Add(Me.ShapeContainer128)
        Me.grpCh5_10.Location = New System.Drawing.Point(3, 71)
        Me.grpCh5_10.Name = "grpCh5_10"
        Me.grpCh5_10.Size = New System.Drawing.Size(85, 58)
        Me.grpCh5_10.TabIndex = 2
        Me.grpCh5_10.TabStop = False
        Me.grpCh5_10.Text = "Ch 2"
        Me.ShapeContainer128.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer128.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer128.Name = "ShapeContainer128"
        Me.ShapeContainer128.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED5_15})
        Me.ShapeContainer128.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer128.TabIndex = 0
        Me.ShapeContainer128.TabStop = False
        CType(Me.shpDetLED5_15, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_15.Location = New System.Drawing.Point(59, 21)
        Me.shpDetLED5_15.Name = "shpDetLED5_15"
        CType(Me.shpDetLED5_15, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.grpCh5_9.Controls.Add(Me.ShapeContainer129)
        Me.grpCh5_9.Location = New System.Drawing.Point(3, 13)
        Me.grpCh5_9.Name = "grpCh5_9"
        Me.grpCh5_9.Size = New System.Drawing.Size(85, 58)
        Me.grpCh5_9.TabIndex = 1
        Me.grpCh5_9.TabStop = False
        Me.grpCh5_9.Text = "Ch 1"
        Me.ShapeContainer129.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer129.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer129.Name = "ShapeContainer129"
        Me.ShapeContainer129.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED5_14})
        Me.ShapeContainer129.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer129.TabIndex = 0
        Me.ShapeContainer129.TabStop = False
        CType(Me.shpDetLED5_14, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_14.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED5_14.Name = "shpDetLED5_14"
        CType(Me.shpDetLED5_14, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.grpDetSlot5_1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.grpDetSlot5_1.Controls.Add(Me.grpCh5_4)
        Me.grpDetSlot5_1.Controls.Add(Me.grpCh5_3)
        Me.grpDetSlot5_1.Controls.Add(Me.grpCh5_2)
        Me.grpDetSlot5_1.Controls.Add(Me.grpCh5_1)
        Me.grpDetSlot5_1.Location = New System.Drawing.Point(5, 10)
        Me.grpDetSlot5_1.Name = "grpDetSlot5_1"
        Me.grpDetSlot5_1.Size = New System.Drawing.Size(93, 250)
        Me.grpDetSlot5_1.TabIndex = 26
        Me.grpDetSlot5_1.TabStop = False
        Me.grpDetSlot5_1.Text = "Slot 1"
        Me.grpCh5_4.Controls.Add(Me.ShapeContainer130)
        Me.grpCh5_4.Location = New System.Drawing.Point(3, 187)
        Me.grpCh5_4.Name = "grpCh5_4"
        Me.grpCh5_4.Size = New System.Drawing.Size(85, 58)
        Me.grpCh5_4.TabIndex = 4
        Me.grpCh5_4.TabStop = False
        Me.grpCh5_4.Text = "Ch 4"
        Me.ShapeContainer130.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer130.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer130.Name = "ShapeContainer130"
        Me.ShapeContainer130.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED5_9})
        Me.ShapeContainer130.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer130.TabIndex = 0
        Me.ShapeContainer130.TabStop = False
        CType(Me.shpDetLED5_9, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_9.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED5_9.Name = "shpDetLED5_9"
        CType(Me.shpDetLED5_9, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.grpCh5_3.Controls.Add(Me.ShapeContainer131)
        Me.grpCh5_3.Location = New System.Drawing.Point(3, 129)
        Me.grpCh5_3.Name = "grpCh5_3"
        Me.grpCh5_3.Size = New System.Drawing.Size(85, 58)
        Me.grpCh5_3.TabIndex = 3
        Me.grpCh5_3.TabStop = False
        Me.grpCh5_3.Text = "Ch 3"
        Me.ShapeContainer131.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer131.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer131.Name = "ShapeContainer131"
        Me.ShapeContainer131.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED5_8})
        Me.ShapeContainer131.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer131.TabIndex = 0
        Me.ShapeContainer131.TabStop = False
        CType(Me.shpDetLED5_8, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_8.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED5_8.Name = "shpDetLED5_8"
        CType(Me.shpDetLED5_8, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.grpCh5_2.Controls.Add(Me.ShapeContainer132)
        Me.grpCh5_2.Location = New System.Drawing.Point(3, 71)
        Me.grpCh5_2.Name = "grpCh5_2"
        Me.grpCh5_2.Size = New System.Drawing.Size(85, 58)
        Me.grpCh5_2.TabIndex = 2
        Me.grpCh5_2.TabStop = False
        Me.grpCh5_2.Text = "Ch 2"
        Me.ShapeContainer132.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer132.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer132.Name = "ShapeContainer132"
        Me.ShapeContainer132.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED5_7})
        Me.ShapeContainer132.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer132.TabIndex = 0
        Me.ShapeContainer132.TabStop = False
        CType(Me.shpDetLED5_7, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_7.Location = New System.Drawing.Point(59, 21)
        Me.shpDetLED5_7.Name = "shpDetLED5_7"
        CType(Me.shpDetLED5_7, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.grpCh5_1.Controls.Add(Me.ShapeContainer133)
        Me.grpCh5_1.Location = New System.Drawing.Point(3, 13)
        Me.grpCh5_1.Name = "grpCh5_1"
        Me.grpCh5_1.Size = New System.Drawing.Size(85, 58)
        Me.grpCh5_1.TabIndex = 1
        Me.grpCh5_1.TabStop = False
        Me.grpCh5_1.Text = "Ch 1"
        Me.ShapeContainer133.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer133.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer133.Name = "ShapeContainer133"
        Me.ShapeContainer133.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED5_6})
        Me.ShapeContainer133.Size = New System.Drawing.Size(79, 39)
        Me.ShapeContainer133.TabIndex = 0
        Me.ShapeContainer133.TabStop = False
        CType(Me.shpDetLED5_6, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_6.Location = New System.Drawing.Point(60, 22)
        Me.shpDetLED5_6.Name = "shpDetLED5_6"
        CType(Me.shpDetLED5_6, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.ShapeContainer134.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer134.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer134.Name = "ShapeContainer134"
        Me.ShapeContainer134.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpDetLED5_55, Me.shpDetLED5_53, Me.shpDetLED5_52, Me.shpDetLED5_51, Me.shpDetLED5_50, Me.shpDetLED5_49, Me.shpDetLED5_48, Me.shpDetLED5_47, Me.shpDetLED5_46, Me.shpDetLED5_45, Me.shpDetLED5_44, Me.shpDetLED5_43, Me.shpDetLED5_42, Me.shpDetLED5_41, Me.shpDetLED5_40, Me.shpDetLED5_39, Me.shpDetLED5_38, Me.shpDetLED5_37, Me.shpDetLED5_36, Me.shpDetLED5_35, Me.shpDetLED5_34, Me.shpDetLED5_33, Me.shpDetLED5_32, Me.shpDetLED5_31, Me.shpDetLED5_30})
        Me.ShapeContainer134.Size = New System.Drawing.Size(768, 246)
        Me.ShapeContainer134.TabIndex = 28
        Me.ShapeContainer134.TabStop = False
        CType(Me.shpDetLED5_55, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_55.Location = New System.Drawing.Point(437, 39)
        Me.shpDetLED5_55.Name = "shpDetLED5_55"
        CType(Me.shpDetLED5_55, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED5_55.Visible = False
        CType(Me.shpDetLED5_53, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_53.Location = New System.Drawing.Point(416, 189)
        Me.shpDetLED5_53.Name = "shpDetLED5_53"
        CType(Me.shpDetLED5_53, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED5_53.Visible = False
        CType(Me.shpDetLED5_52, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_52.Location = New System.Drawing.Point(416, 169)
        Me.shpDetLED5_52.Name = "shpDetLED5_52"
        CType(Me.shpDetLED5_52, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED5_52.Visible = False
        CType(Me.shpDetLED5_51, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_51.Location = New System.Drawing.Point(416, 139)
        Me.shpDetLED5_51.Name = "shpDetLED5_51"
        CType(Me.shpDetLED5_51, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED5_51.Visible = False
        CType(Me.shpDetLED5_50, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_50.Location = New System.Drawing.Point(416, 119)
        Me.shpDetLED5_50.Name = "shpDetLED5_50"
        CType(Me.shpDetLED5_50, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED5_50.Visible = False
        CType(Me.shpDetLED5_49, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_49.Location = New System.Drawing.Point(416, 99)
        Me.shpDetLED5_49.Name = "shpDetLED5_49"
        CType(Me.shpDetLED5_49, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED5_49.Visible = False
        CType(Me.shpDetLED5_48, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_48.Location = New System.Drawing.Point(416, 79)
        Me.shpDetLED5_48.Name = "shpDetLED5_48"
        CType(Me.shpDetLED5_48, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED5_48.Visible = False
        CType(Me.shpDetLED5_47, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_47.Location = New System.Drawing.Point(416, 59)
        Me.shpDetLED5_47.Name = "shpDetLED5_47"
        CType(Me.shpDetLED5_47, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED5_47.Visible = False
        CType(Me.shpDetLED5_46, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_46.Location = New System.Drawing.Point(416, 39)
        Me.shpDetLED5_46.Name = "shpDetLED5_46"
        CType(Me.shpDetLED5_46, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED5_46.Visible = False
        CType(Me.shpDetLED5_45, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_45.Location = New System.Drawing.Point(397, 190)
        Me.shpDetLED5_45.Name = "shpDetLED5_45"
        CType(Me.shpDetLED5_45, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED5_45.Visible = False
        CType(Me.shpDetLED5_44, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_44.Location = New System.Drawing.Point(397, 170)
        Me.shpDetLED5_44.Name = "shpDetLED5_44"
        CType(Me.shpDetLED5_44, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED5_44.Visible = False
        CType(Me.shpDetLED5_43, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_43.Location = New System.Drawing.Point(397, 140)
        Me.shpDetLED5_43.Name = "shpDetLED5_43"
        CType(Me.shpDetLED5_43, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED5_43.Visible = False
        CType(Me.shpDetLED5_42, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_42.Location = New System.Drawing.Point(397, 120)
        Me.shpDetLED5_42.Name = "shpDetLED5_42"
        CType(Me.shpDetLED5_42, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED5_42.Visible = False
        CType(Me.shpDetLED5_41, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_41.Location = New System.Drawing.Point(397, 100)
        Me.shpDetLED5_41.Name = "shpDetLED5_41"
        CType(Me.shpDetLED5_41, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED5_41.Visible = False
        CType(Me.shpDetLED5_40, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_40.Location = New System.Drawing.Point(397, 80)
        Me.shpDetLED5_40.Name = "shpDetLED5_40"
        CType(Me.shpDetLED5_40, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED5_40.Visible = False
        CType(Me.shpDetLED5_39, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_39.Location = New System.Drawing.Point(397, 60)
        Me.shpDetLED5_39.Name = "shpDetLED5_39"
        CType(Me.shpDetLED5_39, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED5_39.Visible = False
        CType(Me.shpDetLED5_38, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_38.Location = New System.Drawing.Point(397, 40)
        Me.shpDetLED5_38.Name = "shpDetLED5_38"
        CType(Me.shpDetLED5_38, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED5_38.Visible = False
        CType(Me.shpDetLED5_37, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_37.Location = New System.Drawing.Point(378, 190)
        Me.shpDetLED5_37.Name = "shpDetLED5_37"
        CType(Me.shpDetLED5_37, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED5_37.Visible = False
        CType(Me.shpDetLED5_36, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_36.Location = New System.Drawing.Point(378, 170)
        Me.shpDetLED5_36.Name = "shpDetLED5_36"
        CType(Me.shpDetLED5_36, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED5_36.Visible = False
        CType(Me.shpDetLED5_35, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_35.Location = New System.Drawing.Point(378, 140)
        Me.shpDetLED5_35.Name = "shpDetLED5_35"
        CType(Me.shpDetLED5_35, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED5_35.Visible = False
        CType(Me.shpDetLED5_34, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_34.Location = New System.Drawing.Point(378, 120)
        Me.shpDetLED5_34.Name = "shpDetLED5_34"
        CType(Me.shpDetLED5_34, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED5_34.Visible = False
        CType(Me.shpDetLED5_33, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_33.Location = New System.Drawing.Point(378, 100)
        Me.shpDetLED5_33.Name = "shpDetLED5_33"
        CType(Me.shpDetLED5_33, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED5_33.Visible = False
        CType(Me.shpDetLED5_32, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_32.Location = New System.Drawing.Point(378, 80)
        Me.shpDetLED5_32.Name = "shpDetLED5_32"
        CType(Me.shpDetLED5_32, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED5_32.Visible = False
        CType(Me.shpDetLED5_31, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_31.Location = New System.Drawing.Point(378, 60)
        Me.shpDetLED5_31.Name = "shpDetLED5_31"
        CType(Me.shpDetLED5_31, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED5_31.Visible = False
        CType(Me.shpDetLED5_30, Microsoft.VisualBasic.PowerPacks.SimpleShape).FillColor = System.Drawing.Color.Blue
        Me.shpDetLED5_30.Location = New System.Drawing.Point(378, 40)
        Me.shpDetLED5_30.Name = "shpDetLED5_30"
        CType(Me.shpDetLED5_30, Microsoft.VisualBasic.PowerPacks.SimpleShape).Size = New System.Drawing.Size(12, 12)
        Me.shpDetLED5_30.Visible = False
        Me.grpInputSIU5.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpInputSIU5.Controls.Add(Me.btnHideSiu5)
        Me.grpInputSIU5.Controls.Add(Me.lblSIUopto5_4)
        Me.grpInputSIU5.Controls.Add(Me.lblSIUopto5_3)
        Me.grpInputSIU5.Controls.Add(Me.lblSIUopto5_2)
        Me.grpInputSIU5.Controls.Add(Me.lblSIUopto5_1)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_55)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_55)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_59)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_58)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_57)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_56)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_54)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_54)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_26)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_4)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_1)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_3)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_2)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_4)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_1)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_2)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_3)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_0)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_59)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_58)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_57)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_56)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_28)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_30)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_53)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_53)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_52)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_52)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_51)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_50)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_51)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_50)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_49)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_48)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_47)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_49)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_48)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_47)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_46)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_45)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_46)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_45)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_44)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_43)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_42)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_44)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_43)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_42)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_41)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_40)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_41)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_40)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_39)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_38)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_37)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_39)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_38)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_37)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_36)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_35)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_36)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_35)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_34)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_33)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_32)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_34)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_33)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_32)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_31)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_30)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_31)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_29)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_28)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_27)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_29)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_27)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_26)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_25)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_25)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_24)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_23)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_22)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_24)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_23)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_22)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_21)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_20)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_21)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_20)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_19)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_18)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_17)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_19)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_18)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_17)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_16)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_15)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_16)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_15)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_14)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_13)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_12)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_14)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_13)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_12)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_11)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_10)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_11)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_10)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_9)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_8)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_7)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_9)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_8)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_7)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_6)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_5)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_6)
        Me.grpInputSIU5.Controls.Add(Me.txtSIU5_5)
        Me.grpInputSIU5.Controls.Add(Me.chkSIU5_0)
        Me.grpInputSIU5.Controls.Add(Me.ShapeContainer5)
        Me.grpInputSIU5.Location = New System.Drawing.Point(5, 5)
        Me.grpInputSIU5.Name = "grpInputSIU5"
        Me.grpInputSIU5.Size = New System.Drawing.Size(858, 258)
        Me.grpInputSIU5.TabIndex = 25
        Me.grpInputSIU5.TabStop = False
        Me.btnHideSiu5.Location = New System.Drawing.Point(795, 232)
        Me.btnHideSiu5.Name = "btnHideSiu5"
        Me.btnHideSiu5.Size = New System.Drawing.Size(55, 20)
        Me.btnHideSiu5.TabIndex = 175
        Me.btnHideSiu5.Text = "Hide"
        Me.btnHideSiu5.UseVisualStyleBackColor = True
        Me.lblSIUopto5_4.AutoSize = True
        Me.lblSIUopto5_4.Location = New System.Drawing.Point(610, 237)
        Me.lblSIUopto5_4.Name = "lblSIUopto5_4"
        Me.lblSIUopto5_4.Size = New System.Drawing.Size(39, 13)
        Me.lblSIUopto5_4.TabIndex = 175
        Me.lblSIUopto5_4.Text = "Opto 4"
        Me.lblSIUopto5_4.Visible = False
        Me.lblSIUopto5_3.AutoSize = True
        Me.lblSIUopto5_3.Location = New System.Drawing.Point(435, 237)
        Me.lblSIUopto5_3.Name = "lblSIUopto5_3"
        Me.lblSIUopto5_3.Size = New System.Drawing.Size(39, 13)
        Me.lblSIUopto5_3.TabIndex = 174
        Me.lblSIUopto5_3.Text = "Opto 3"
        Me.lblSIUopto5_3.Visible = False
        Me.lblSIUopto5_2.AutoSize = True
        Me.lblSIUopto5_2.Location = New System.Drawing.Point(260, 237)
        Me.lblSIUopto5_2.Name = "lblSIUopto5_2"
        Me.lblSIUopto5_2.Size = New System.Drawing.Size(39, 13)
        Me.lblSIUopto5_2.TabIndex = 173
        Me.lblSIUopto5_2.Text = "Opto 2"
        Me.lblSIUopto5_2.Visible = False
        Me.lblSIUopto5_1.AutoSize = True
        Me.lblSIUopto5_1.Location = New System.Drawing.Point(85, 237)
        Me.lblSIUopto5_1.Name = "lblSIUopto5_1"
        Me.lblSIUopto5_1.Size = New System.Drawing.Size(39, 13)
        Me.lblSIUopto5_1.TabIndex = 172
        Me.lblSIUopto5_1.Text = "Opto 1"
        Me.lblSIUopto5_1.Visible = False
        Me.txtSIU5_55.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU5_55.Location = New System.Drawing.Point(705, 234)
        Me.txtSIU5_55.MaxLength = 10
        Me.txtSIU5_55.Multiline = True
        Me.txtSIU5_55.Name = "txtSIU5_55"
        Me.txtSIU5_55.ReadOnly = True
        Me.txtSIU5_55.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU5_55.TabIndex = 151
        Me.txtSIU5_55.Text = "<unused>"
        Me.txtSIU5_55.Visible = False
        Me.chkSIU5_55.AutoSize = True
        Me.chkSIU5_55.Location = New System.Drawing.Point(780, 236)
        Me.chkSIU5_55.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU5_55.Name = "chkSIU5_55"
        Me.chkSIU5_55.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU5_55.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU5_55.TabIndex = 150
        Me.chkSIU5_55.Text = "IO 55"
        Me.chkSIU5_55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU5_55.UseVisualStyleBackColor = True
        Me.chkSIU5_55.Visible = False
        Me.chkSIU5_59.AutoSize = True
        Me.chkSIU5_59.Location = New System.Drawing.Point(605, 236)
        Me.chkSIU5_59.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU5_59.Name = "chkSIU5_59"
        Me.chkSIU5_59.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU5_59.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU5_59.TabIndex = 149
        Me.chkSIU5_59.Text = "IO 59"
        Me.chkSIU5_59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU5_59.UseVisualStyleBackColor = True
        Me.chkSIU5_58.AutoSize = True
        Me.chkSIU5_58.Location = New System.Drawing.Point(430, 236)
        Me.chkSIU5_58.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU5_58.Name = "chkSIU5_58"
        Me.chkSIU5_58.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU5_58.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU5_58.TabIndex = 148
        Me.chkSIU5_58.Text = "IO 58"
        Me.chkSIU5_58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU5_58.UseVisualStyleBackColor = True
        Me.chkSIU5_57.AutoSize = True
        Me.chkSIU5_57.Location = New System.Drawing.Point(256, 236)
        Me.chkSIU5_57.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU5_57.Name = "chkSIU5_57"
        Me.chkSIU5_57.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU5_57.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU5_57.TabIndex = 147
        Me.chkSIU5_57.Text = "IO 57"
        Me.chkSIU5_57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU5_57.UseVisualStyleBackColor = True
        Me.chkSIU5_56.AutoSize = True
        Me.chkSIU5_56.Location = New System.Drawing.Point(80, 236)
        Me.chkSIU5_56.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU5_56.Name = "chkSIU5_56"
        Me.chkSIU5_56.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU5_56.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU5_56.TabIndex = 146
        Me.chkSIU5_56.Text = "IO 56"
        Me.chkSIU5_56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU5_56.UseVisualStyleBackColor = True
        Me.txtSIU5_54.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU5_54.Location = New System.Drawing.Point(705, 205)
        Me.txtSIU5_54.MaxLength = 10
        Me.txtSIU5_54.Multiline = True
        Me.txtSIU5_54.Name = "txtSIU5_54"
        Me.txtSIU5_54.ReadOnly = True
        Me.txtSIU5_54.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU5_54.TabIndex = 145
        Me.txtSIU5_54.Text = "Active LED"
        Me.chkSIU5_54.AutoSize = True
        Me.chkSIU5_54.Location = New System.Drawing.Point(780, 207)
        Me.chkSIU5_54.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU5_54.Name = "chkSIU5_54"
        Me.chkSIU5_54.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU5_54.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU5_54.TabIndex = 144
        Me.chkSIU5_54.Text = "IO 54"
        Me.chkSIU5_54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU5_54.UseVisualStyleBackColor = True
        Me.txtSIU5_26.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtSIU5_26.Location = New System.Drawing.Point(355, 91)
        Me.txtSIU5_26.MaxLength = 10
        Me.txtSIU5_26.Multiline = True
        Me.txtSIU5_26.Name = "txtSIU5_26"
        Me.txtSIU5_26.Size = New System.Drawing.Size(70, 17)
        Me.txtSIU5_26.TabIndex = 143
        Me.txtSIU5_26.Text = "<Name>"
        Me.chkSIU5_4.AutoSize = True
        Me.chkSIU5_4.Location = New System.Drawing.Point(80, 93)
        Me.chkSIU5_4.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU5_4.Name = "chkSIU5_4"
        Me.chkSIU5_4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU5_4.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU5_4.TabIndex = 33
        Me.chkSIU5_4.Text = "IO 4"
        Me.chkSIU5_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU5_4.UseVisualStyleBackColor = True
        Me.chkSIU5_1.AutoSize = True
        Me.chkSIU5_1.Location = New System.Drawing.Point(80, 36)
        Me.chkSIU5_1.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU5_1.Name = "chkSIU5_1"
        Me.chkSIU5_1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU5_1.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU5_1.TabIndex = 27
        Me.chkSIU5_1.Text = "IO 1"
        Me.chkSIU5_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU5_1.UseVisualStyleBackColor = True
        Me.chkSIU5_3.AutoSize = True
        Me.chkSIU5_3.Location = New System.Drawing.Point(80, 74)
        Me.chkSIU5_3.MinimumSize = New System.Drawing.Size(52, 17)
        Me.chkSIU5_3.Name = "chkSIU5_3"
        Me.chkSIU5_3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSIU5_3.Size = New System.Drawing.Size(52, 17)
        Me.chkSIU5_3.TabIndex = 32
        Me.chkSIU5_3.Text = "IO 3"
        Me.chkSIU5_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSIU5_3.UseVisualStyleBackColor = True
        Me.chkSIU5_2.AutoSize = True
        Me.chkSIU5_2.Location = New System.Drawing.Point(80, 55)
        Me.chkSIU5_2.MinimumSize = New System.Drawing.Size(52, 17)
    End Sub

End Class
