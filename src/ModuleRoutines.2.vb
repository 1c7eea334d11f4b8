Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.PowerPacks

Partial Module ModuleRoutines

#Region "Input Device display routines"

    ''' <summary>
    ''' Lays out the input display for one unit. It positions the text boxes, checkboxes and LED
    ''' shapes held in the txtSIUn, chkSIUn and DetNled arrays, then moves them into the form's
    ''' group boxes. Units 1 and 2 pick a layout from CabinetModel, while units 3 to 5 always get
    ''' the same 24-slot layout. The text box and checkbox arrays must hold live controls up to
    ''' index 59, because the control rows use cards 56 to 59. For the LA332 and TEES332 layouts the
    ''' LED arrays must hold cards 0 to 47.
    ''' </summary>
    Public Sub SetInputDeviceView(ByVal SiuDevice As SiuDevice)

        ' Rebuilds one unit's input display on FrmMain. It swaps the unit's SIU group for its DET
        ' group and sizes the panel and label from that group. It then gives the unit's text boxes
        ' and checkboxes fixed offsets and moves them with Controls.Add into control rows or
        ' per-slot group boxes. For units 1 and 2 it also reparents LED shapes to shape
        ' containers. A control moved into a new group leaves its old one, so each call undoes
        ' earlier placements only for the cards it moves. Unit 1 also clears each slot first, and
        ' unit 2's 332 layout copies checkbox states from unit 1.
        Dim CardCount As Integer
        ' There is no Case Else, so an SiuDevice value other than the five inputs leaves the
        ' display untouched.
        Select Case SiuDevice
            ' Unit 1 picks one of three layouts: the four 332 models, LA337, or the standard
            ' layout for every other CabinetModel value. In all three, a slot that receives an LED
            ' uses the same shape container (slot 1 uses ShapeContainer10, slot 5 uses
            ' ShapeContainer22), so only the card placed in it changes between layouts.
            Case SiuDevice.SiuInput1
                ' The card arrays txtSIU1, chkSIU1 and Det1led are written without a leading dot,
                ' so they are not looked up on FrmMain through this With block; only the dotted
                ' group, panel, label, shape and container names are.
                With FrmMain
                    'special LA332 only seven installed detectors display
                    If (CabinetModel = CabinetType.LA332 Or CabinetModel = CabinetType.LA332_Aux _
                        Or CabinetModel = CabinetType.TEES332 Or CabinetModel = CabinetType.TEES332_Aux) Then
                        ' This layout uses the slot view only, so the control-row group is hidden
                        ' and grpDetSlot1_7 is shown. The standard branch below reverses both
                        ' settings.
                        .grpDetCtl1.Visible = False
                        .grpDetSlot1_7.Visible = True
                        ' The group width is set before the panel and label are sized from it. At
                        ' 705 the panel and label become 717 wide.
                        .grpInputDET1.Width = 705
                        ' Every unit 1 branch hides grpInputSIU1 and shows grpInputDET1, so after
                        ' any unit 1 call the DET group is the one in the panel. The branches
                        ' differ only in width, in which of grpDetCtl1 and grpDetSlot1_7 is shown,
                        ' and in slot contents.
                        .grpInputSIU1.Visible = False
                        .grpInputDET1.Visible = True
                        ' The panel follows the group's size: 5 pixels taller and 12 pixels wider.
                        ' For example, a 705-wide group gives a 717-wide panel.
                        .pnlInputSiu1.Height = .grpInputDET1.Height + 5
                        .pnlInputSiu1.Width = .grpInputDET1.Width + 12
                        .lblInputSiu1.Width = .grpInputDET1.Width + 12
                        ' Top 0 and Left 5 are the same for all five units, so the DET group's
                        ' corner inside the panel does not move; a layout change alters only its
                        ' width and what it holds.
                        .grpInputDET1.Top = 0
                        .grpInputDET1.Left = 5
                        ' BringToFront puts the group above the hidden grpInputSIU1 in the panel's
                        ' z-order, at the panel's top left with a 5-pixel left margin.
                        .grpInputDET1.BringToFront()
                        ' All 48 cards get the same in-slot offsets here, so whichever card a slot
                        ' receives below is already positioned and visible before it is moved. A
                        ' card that no slot receives keeps these settings but stays in whatever
                        ' container it was in.
                        For CardCount = 0 To 47
                            ' Each text box sits at (7, 14) inside its slot and each checkbox at
                            ' (5, 37), 23 pixels lower and 2 pixels further left. The LA337,
                            ' standard and unit 2 to 5 slot loops use the same pair of offsets.
                            txtSIU1(CardCount).Left = 7
                            txtSIU1(CardCount).Top = 14
                            txtSIU1(CardCount).Visible = True
                            chkSIU1(CardCount).Left = 5
                            chkSIU1(CardCount).Top = 37
                            chkSIU1(CardCount).Visible = True
                            ' The standard layout moves Det1led entries 0 to 5 to Left 137 and
                            ' Tops 0 to 100. This loop is what puts them back at (60, 22) when the
                            ' 332 layout runs after it. Their Parent is not reset here.
                            Det1led(CardCount).Left = 60 ' add padding to shift source to standard siu
                            Det1led(CardCount).Top = 22 'plus one to account for energized border 
                            Det1led(CardCount).Visible = True
                        Next
                        'I can't find a shrinking equivalent to parent canvas with obvious 
                        'built-in method so....
                        .grpCh1_1.Controls.Clear()
                        ' Controls.Clear detaches everything in the slot without disposing it.
                        ' Controls.Add takes a control out of whatever parent it had. Together
                        ' they leave each card only in the slot named here, even if an earlier
                        ' layout call placed it elsewhere.
                        .grpCh1_1.Controls.Add(txtSIU1(17))
                        .grpCh1_1.Controls.Add(chkSIU1(17))
                        ' Clear also removed the slot's shape container, so it is added back
                        ' before the LED shape is parented to it. Without it the LED would not
                        ' draw inside this slot.
                        .grpCh1_1.Controls.Add(.ShapeContainer10)
                        ' Setting Parent moves the PowerPacks shape into ShapeContainer10. In
                        ' every slot that receives a checkbox, in all unit 1 layouts, the LED
                        ' parented is the one named for the same card, here 17. The LED therefore
                        ' stays with its card whichever slot that card lands in.
                        .shpDetLED1_17.Parent = .ShapeContainer10

                        ' Slot 2 gets only text box 55, with no checkbox and no shape container.
                        ' Card 55 is outside the 0 to 47 loop, so its position and visibility are
                        ' set here instead.
                        .grpCh1_2.Controls.Clear()
                        .grpCh1_2.Controls.Add(txtSIU1(55))
                        txtSIU1(55).Left = 7
                        txtSIU1(55).Top = 14
                        txtSIU1(55).Visible = True
                        ' The LED shape goes onto ShapeContainer137 rather than into this slot, so
                        ' slot 2 shows no LED. Slots 8, 10 and 16 follow the same text-only
                        ' pattern with cards 56, 57 and 58.
                        .shpDetLED1_7.Parent = .ShapeContainer137

                        ' Slot 3 takes card 0, one of the cards the standard layout keeps in the
                        ' control rows. This layout also puts cards 4 and 2 into slots 4 and 11,
                        ' which takes them out of grpDetCtl1; that group is hidden in this layout.
                        .grpCh1_3.Controls.Clear()
                        .grpCh1_3.Controls.Add(txtSIU1(0))
                        .grpCh1_3.Controls.Add(chkSIU1(0))
                        .grpCh1_3.Controls.Add(.ShapeContainer12)
                        .shpDetLED1_0.Parent = .ShapeContainer12

                        ' Slots 1, 3 and 4 get cards 17, 0 and 4 in both the 332 and LA337
                        ' layouts. Switching between those two cabinet models therefore leaves
                        ' these three slots with the same cards.
                        .grpCh1_4.Controls.Clear()
                        .grpCh1_4.Controls.Add(txtSIU1(4))
                        .grpCh1_4.Controls.Add(chkSIU1(4))
                        .grpCh1_4.Controls.Add(.ShapeContainer13)
                        .shpDetLED1_4.Parent = .ShapeContainer13

                        ' Slots 5 and 6 hold cards 28 and 41. From slot 5 on, container numbers
                        ' fall within each block of four slots: 22, 21, 20 and 19 for slots 5 to
                        ' 8, then 18 down to 15 for slots 9 to 12.
                        .grpCh1_5.Controls.Clear()
                        .grpCh1_5.Controls.Add(txtSIU1(28))
                        .grpCh1_5.Controls.Add(chkSIU1(28))
                        .grpCh1_5.Controls.Add(.ShapeContainer22)
                        .shpDetLED1_28.Parent = .ShapeContainer22

                        .grpCh1_6.Controls.Clear()
                        .grpCh1_6.Controls.Add(txtSIU1(41))
                        .grpCh1_6.Controls.Add(chkSIU1(41))
                        .grpCh1_6.Controls.Add(.ShapeContainer21)
                        .shpDetLED1_41.Parent = .ShapeContainer21

                        ' Slot 7 takes card 8. grpDetSlot1_7, shown at the top of this branch, is
                        ' a separate group from grpCh1_7; this method only changes its visibility
                        ' and puts nothing into it.
                        .grpCh1_7.Controls.Clear()
                        .grpCh1_7.Controls.Add(txtSIU1(8))
                        .grpCh1_7.Controls.Add(chkSIU1(8))
                        .grpCh1_7.Controls.Add(.ShapeContainer20)
                        .shpDetLED1_8.Parent = .ShapeContainer20

                        ' If an earlier layout put ShapeContainer19 in slot 8, Clear takes it out
                        ' and this branch never adds it back. Slot 8 then holds only text box 56
                        ' and no shape container.
                        .grpCh1_8.Controls.Clear()
                        .grpCh1_8.Controls.Add(txtSIU1(56))
                        txtSIU1(56).Left = 7
                        txtSIU1(56).Top = 14
                        txtSIU1(56).Visible = True
                        ' shpDetLED1_13 is the LED the standard layout shows in slot 8. The same
                        ' holds for the other parked LEDs: shpDetLED1_7, _15 and _21 are the
                        ' standard LEDs for slots 2, 10 and 16, the other text-only slots here.
                        .shpDetLED1_13.Parent = .ShapeContainer137

                        ' Slots 9 to 16 repeat slots 1 to 8 with every card two higher: 17 becomes
                        ' 19, 55 becomes 57, 0 becomes 2, 4 becomes 6, 28 becomes 30, 41 becomes
                        ' 43, 8 becomes 10 and 56 becomes 58. The text-only slots fall in matching
                        ' places, 2 and 8, then 10 and 16.
                        .grpCh1_9.Controls.Clear()
                        .grpCh1_9.Controls.Add(txtSIU1(19))
                        .grpCh1_9.Controls.Add(chkSIU1(19))
                        .grpCh1_9.Controls.Add(.ShapeContainer18)
                        .shpDetLED1_19.Parent = .ShapeContainer18

                        ' Card 57 is set up by hand, like 55 and 56, because the 0 to 47 loop
                        ' stops short of it. Its offsets match the loop's, so it lines up with the
                        ' checkbox slots.
                        .grpCh1_10.Controls.Clear()
                        .grpCh1_10.Controls.Add(txtSIU1(57))
                        txtSIU1(57).Left = 7
                        txtSIU1(57).Top = 14
                        txtSIU1(57).Visible = True
                        .shpDetLED1_15.Parent = .ShapeContainer137

                        ' Card 2 leaves the control rows for slot 11 here. The LA337 layout puts
                        ' it in slot 7, and the standard layout keeps it in the control rows at
                        ' Top 54.
                        .grpCh1_11.Controls.Clear()
                        .grpCh1_11.Controls.Add(txtSIU1(2))
                        .grpCh1_11.Controls.Add(chkSIU1(2))
                        .grpCh1_11.Controls.Add(.ShapeContainer16)
                        .shpDetLED1_2.Parent = .ShapeContainer16

                        ' Card 6 is the card the standard layout puts in slot 1 and LA337 puts in
                        ' slot 8. Here it lands in slot 12, with its LED in ShapeContainer15.
                        .grpCh1_12.Controls.Clear()
                        .grpCh1_12.Controls.Add(txtSIU1(6))
                        .grpCh1_12.Controls.Add(chkSIU1(6))
                        .grpCh1_12.Controls.Add(.ShapeContainer15)
                        .shpDetLED1_6.Parent = .ShapeContainer15

                        ' Slots 13 to 15 take cards 30, 43 and 10 with containers 26, 25 and 24.
                        ' The fourth container of that block, 23, belongs to text-only slot 16 and
                        ' is not added here.
                        .grpCh1_13.Controls.Clear()
                        .grpCh1_13.Controls.Add(txtSIU1(30))
                        .grpCh1_13.Controls.Add(chkSIU1(30))
                        .grpCh1_13.Controls.Add(.ShapeContainer26)
                        .shpDetLED1_30.Parent = .ShapeContainer26

                        .grpCh1_14.Controls.Clear()
                        .grpCh1_14.Controls.Add(txtSIU1(43))
                        .grpCh1_14.Controls.Add(chkSIU1(43))
                        .grpCh1_14.Controls.Add(.ShapeContainer25)
                        .shpDetLED1_43.Parent = .ShapeContainer25

                        .grpCh1_15.Controls.Clear()
                        .grpCh1_15.Controls.Add(txtSIU1(10))
                        .grpCh1_15.Controls.Add(chkSIU1(10))
                        .grpCh1_15.Controls.Add(.ShapeContainer24)
                        .shpDetLED1_10.Parent = .ShapeContainer24

                        ' Slot 16 is the last text-only slot. The standard layout places text box
                        ' 58 in the control rows at Top 179, so this Add takes it out of
                        ' grpDetCtl1.
                        .grpCh1_16.Controls.Clear()
                        .grpCh1_16.Controls.Add(txtSIU1(58))
                        txtSIU1(58).Left = 7
                        txtSIU1(58).Top = 14
                        txtSIU1(58).Visible = True
                        ' This parent does not last: slot 17 below sets shpDetLED1_21 to
                        ' ShapeContainer30. Of the four LEDs this branch sends to
                        ' ShapeContainer137, only shpDetLED1_7, _13 and _15 end there.
                        .shpDetLED1_21.Parent = .ShapeContainer137

                        ' Card 21 keeps the two-higher step once more (slot 1 had 17, slot 9 had
                        ' 19). Its LED moves from ShapeContainer137 into this slot's
                        ' ShapeContainer30.
                        .grpCh1_17.Controls.Clear()
                        .grpCh1_17.Controls.Add(txtSIU1(21))
                        .grpCh1_17.Controls.Add(chkSIU1(21))
                        .grpCh1_17.Controls.Add(.ShapeContainer30)
                        .shpDetLED1_21.Parent = .ShapeContainer30

                        ' Slots 18 to 20 take cards 23, 24 and 25, the same cards the standard
                        ' layout puts there (slot + 5). These three slots therefore hold the same
                        ' cards in both layouts.
                        .grpCh1_18.Controls.Clear()
                        .grpCh1_18.Controls.Add(txtSIU1(23))
                        .grpCh1_18.Controls.Add(chkSIU1(23))
                        .grpCh1_18.Controls.Add(.ShapeContainer29)
                        .shpDetLED1_23.Parent = .ShapeContainer29

                        .grpCh1_19.Controls.Clear()
                        .grpCh1_19.Controls.Add(txtSIU1(24))
                        .grpCh1_19.Controls.Add(chkSIU1(24))
                        .grpCh1_19.Controls.Add(.ShapeContainer28)
                        .shpDetLED1_24.Parent = .ShapeContainer28

                        .grpCh1_20.Controls.Clear()
                        .grpCh1_20.Controls.Add(txtSIU1(25))
                        .grpCh1_20.Controls.Add(chkSIU1(25))
                        .grpCh1_20.Controls.Add(.ShapeContainer27)
                        .shpDetLED1_25.Parent = .ShapeContainer27

                        ' Slots 21 to 24 take cards 45, 14, 32 and 34 with containers 34 down to
                        ' 31. Card 14 is also the card the standard layout puts in slot 9.
                        .grpCh1_21.Controls.Clear()
                        .grpCh1_21.Controls.Add(txtSIU1(45))
                        .grpCh1_21.Controls.Add(chkSIU1(45))
                        .grpCh1_21.Controls.Add(.ShapeContainer34)
                        .shpDetLED1_45.Parent = .ShapeContainer34

                        .grpCh1_22.Controls.Clear()
                        .grpCh1_22.Controls.Add(txtSIU1(14))
                        .grpCh1_22.Controls.Add(chkSIU1(14))
                        .grpCh1_22.Controls.Add(.ShapeContainer33)
                        .shpDetLED1_14.Parent = .ShapeContainer33

                        ' Cards 32, 34, 33, 35, 46 and 47 fill slots 23 to 28 in this order. LA337
                        ' uses the same sequence in its slots 19 to 24, four slots earlier.
                        .grpCh1_23.Controls.Clear()
                        .grpCh1_23.Controls.Add(txtSIU1(32))
                        .grpCh1_23.Controls.Add(chkSIU1(32))
                        .grpCh1_23.Controls.Add(.ShapeContainer32)
                        .shpDetLED1_32.Parent = .ShapeContainer32

                        .grpCh1_24.Controls.Clear()
                        .grpCh1_24.Controls.Add(txtSIU1(34))
                        .grpCh1_24.Controls.Add(chkSIU1(34))
                        .grpCh1_24.Controls.Add(.ShapeContainer31)
                        .shpDetLED1_34.Parent = .ShapeContainer31

                        .grpCh1_25.Controls.Clear()
                        .grpCh1_25.Controls.Add(txtSIU1(33))
                        .grpCh1_25.Controls.Add(chkSIU1(33))
                        ' Slots 25 to 28 use ShapeContainer145 down to ShapeContainer142, so the
                        ' container numbers run opposite to the slot numbers.
                        .grpCh1_25.Controls.Add(.ShapeContainer145)
                        .shpDetLED1_33.Parent = .ShapeContainer145

                        .grpCh1_26.Controls.Clear()
                        .grpCh1_26.Controls.Add(txtSIU1(35))
                        .grpCh1_26.Controls.Add(chkSIU1(35))
                        .grpCh1_26.Controls.Add(.ShapeContainer144)
                        .shpDetLED1_35.Parent = .ShapeContainer144

                        .grpCh1_27.Controls.Clear()
                        .grpCh1_27.Controls.Add(txtSIU1(46))
                        .grpCh1_27.Controls.Add(chkSIU1(46))
                        .grpCh1_27.Controls.Add(.ShapeContainer143)
                        .shpDetLED1_46.Parent = .ShapeContainer143

                        ' Slot 28 gets card 47, the highest card this layout puts in a checkbox
                        ' slot. Higher cards appear only in the text-only slots, as text boxes 55
                        ' to 58.
                        .grpCh1_28.Controls.Clear()
                        .grpCh1_28.Controls.Add(txtSIU1(47))
                        .grpCh1_28.Controls.Add(chkSIU1(47))
                        .grpCh1_28.Controls.Add(.ShapeContainer142)
                        .shpDetLED1_47.Parent = .ShapeContainer142

                    ElseIf CabinetModel = CabinetType.LA337 Then
                        ' LA337 uses the same frame as the 332 layout but is 605 wide, which gives
                        ' a 617-pixel panel and label.
                        .grpDetCtl1.Visible = False
                        .grpDetSlot1_7.Visible = True
                        .grpInputDET1.Width = 605
                        ' Apart from the 605 width, these frame settings repeat the 332 branch
                        ' line for line. The 100-pixel difference in width is therefore the only
                        ' frame change between the two models.
                        .grpInputSIU1.Visible = False
                        .grpInputDET1.Visible = True
                        .pnlInputSiu1.Height = .grpInputDET1.Height + 5
                        .pnlInputSiu1.Width = .grpInputDET1.Width + 12
                        .lblInputSiu1.Width = .grpInputDET1.Width + 12
                        .grpInputDET1.Top = 0
                        .grpInputDET1.Left = 5
                        .grpInputDET1.BringToFront()
                        ' These are the same in-slot offsets the 332 layout uses, so the slot
                        ' groups look alike in both layouts.
                        For CardCount = 0 To 47
                            txtSIU1(CardCount).Left = 7
                            txtSIU1(CardCount).Top = 14
                            txtSIU1(CardCount).Visible = True
                            chkSIU1(CardCount).Left = 5
                            chkSIU1(CardCount).Top = 37
                            chkSIU1(CardCount).Visible = True
                            Det1led(CardCount).Left = 60 ' add padding to shift source to standard siu
                            Det1led(CardCount).Top = 22 'plus one to account for energized border 
                            Det1led(CardCount).Visible = True
                        Next
                        'I can't find a shrinking equivalent to parent canvas with obvious 
                        'built-in method so....
                        .grpCh1_1.Controls.Clear()
                        ' Every LA337 slot gets a text box, a checkbox and its own shape
                        ' container. Only slots 1 to 24 are refilled in this layout; slots 25 to
                        ' 28 keep whatever they held.
                        .grpCh1_1.Controls.Add(txtSIU1(17))
                        .grpCh1_1.Controls.Add(chkSIU1(17))
                        .grpCh1_1.Controls.Add(.ShapeContainer10)
                        .shpDetLED1_17.Parent = .ShapeContainer10

                        ' Unlike the 332 layout, slot 2 here gets a checkbox card (10) and keeps
                        ' ShapeContainer11. None of cards 55 to 58 is placed, so every LA337 slot
                        ' from 1 to 24 gets an LED shape.
                        .grpCh1_2.Controls.Clear()
                        .grpCh1_2.Controls.Add(txtSIU1(10))
                        .grpCh1_2.Controls.Add(chkSIU1(10))
                        .grpCh1_2.Controls.Add(.ShapeContainer11)
                        .shpDetLED1_10.Parent = .ShapeContainer11

                        .grpCh1_3.Controls.Clear()
                        .grpCh1_3.Controls.Add(txtSIU1(0))
                        .grpCh1_3.Controls.Add(chkSIU1(0))
                        .grpCh1_3.Controls.Add(.ShapeContainer12)
                        .shpDetLED1_0.Parent = .ShapeContainer12

                        .grpCh1_4.Controls.Clear()
                        .grpCh1_4.Controls.Add(txtSIU1(4))
                        .grpCh1_4.Controls.Add(chkSIU1(4))
                        .grpCh1_4.Controls.Add(.ShapeContainer13)
                        .shpDetLED1_4.Parent = .ShapeContainer13

                        ' Card 19 goes to slot 5 here, slot 9 in the 332 layout and slot 14 in the
                        ' standard layout, so the same checkbox changes slot with each of the
                        ' three layouts.
                        .grpCh1_5.Controls.Clear()
                        .grpCh1_5.Controls.Add(txtSIU1(19))
                        .grpCh1_5.Controls.Add(chkSIU1(19))
                        .grpCh1_5.Controls.Add(.ShapeContainer22)
                        .shpDetLED1_19.Parent = .ShapeContainer22

                        .grpCh1_6.Controls.Clear()
                        .grpCh1_6.Controls.Add(txtSIU1(11))
                        .grpCh1_6.Controls.Add(chkSIU1(11))
                        .grpCh1_6.Controls.Add(.ShapeContainer21)
                        .shpDetLED1_11.Parent = .ShapeContainer21

                        ' Cards 2, 6, 1 and 3 fill slots 7 to 10. With cards 0 and 4 in slots 3
                        ' and 4, each card from 0 to 4 leaves the control rows for a slot. Card 5
                        ' is placed nowhere and stays in whatever container holds it.
                        .grpCh1_7.Controls.Clear()
                        .grpCh1_7.Controls.Add(txtSIU1(2))
                        .grpCh1_7.Controls.Add(chkSIU1(2))
                        .grpCh1_7.Controls.Add(.ShapeContainer20)
                        .shpDetLED1_2.Parent = .ShapeContainer20

                        .grpCh1_8.Controls.Clear()
                        .grpCh1_8.Controls.Add(txtSIU1(6))
                        .grpCh1_8.Controls.Add(chkSIU1(6))
                        .grpCh1_8.Controls.Add(.ShapeContainer19)
                        .shpDetLED1_6.Parent = .ShapeContainer19

                        .grpCh1_9.Controls.Clear()
                        .grpCh1_9.Controls.Add(txtSIU1(1))
                        .grpCh1_9.Controls.Add(chkSIU1(1))
                        .grpCh1_9.Controls.Add(.ShapeContainer18)
                        .shpDetLED1_1.Parent = .ShapeContainer18

                        ' Slot 10 gets card 3 and ShapeContainer17. The 332 layout leaves that
                        ' container out of this slot, and this Clear then Add puts it back.
                        .grpCh1_10.Controls.Clear()
                        .grpCh1_10.Controls.Add(txtSIU1(3))
                        .grpCh1_10.Controls.Add(chkSIU1(3))
                        .grpCh1_10.Controls.Add(.ShapeContainer17)
                        .shpDetLED1_3.Parent = .ShapeContainer17

                        ' Slots 11 to 14 hold cards 23, 20, 22 and 21, and slots 15 and 16 hold 15
                        ' and 40. Each is paired with the LED named for the same card.
                        .grpCh1_11.Controls.Clear()
                        .grpCh1_11.Controls.Add(txtSIU1(23))
                        .grpCh1_11.Controls.Add(chkSIU1(23))
                        .grpCh1_11.Controls.Add(.ShapeContainer16)
                        .shpDetLED1_23.Parent = .ShapeContainer16

                        .grpCh1_12.Controls.Clear()
                        .grpCh1_12.Controls.Add(txtSIU1(20))
                        .grpCh1_12.Controls.Add(chkSIU1(20))
                        .grpCh1_12.Controls.Add(.ShapeContainer15)
                        .shpDetLED1_20.Parent = .ShapeContainer15

                        .grpCh1_13.Controls.Clear()
                        .grpCh1_13.Controls.Add(txtSIU1(22))
                        .grpCh1_13.Controls.Add(chkSIU1(22))
                        .grpCh1_13.Controls.Add(.ShapeContainer26)
                        .shpDetLED1_22.Parent = .ShapeContainer26

                        ' shpDetLED1_21 moves to ShapeContainer25 here. The 332 layout ends it in
                        ' ShapeContainer30 and the standard layout in ShapeContainer23, so its
                        ' container depends on the layout applied last.
                        .grpCh1_14.Controls.Clear()
                        .grpCh1_14.Controls.Add(txtSIU1(21))
                        .grpCh1_14.Controls.Add(chkSIU1(21))
                        .grpCh1_14.Controls.Add(.ShapeContainer25)
                        .shpDetLED1_21.Parent = .ShapeContainer25

                        .grpCh1_15.Controls.Clear()
                        .grpCh1_15.Controls.Add(txtSIU1(15))
                        .grpCh1_15.Controls.Add(chkSIU1(15))
                        .grpCh1_15.Controls.Add(.ShapeContainer24)
                        .shpDetLED1_15.Parent = .ShapeContainer24

                        .grpCh1_16.Controls.Clear()
                        .grpCh1_16.Controls.Add(txtSIU1(40))
                        .grpCh1_16.Controls.Add(chkSIU1(40))
                        .grpCh1_16.Controls.Add(.ShapeContainer23)
                        .shpDetLED1_40.Parent = .ShapeContainer23

                        ' Cards 12 and 13 fill slots 17 and 18. In the standard layout they sit in
                        ' slots 7 and 8, five below their card numbers.
                        .grpCh1_17.Controls.Clear()
                        .grpCh1_17.Controls.Add(txtSIU1(12))
                        .grpCh1_17.Controls.Add(chkSIU1(12))
                        .grpCh1_17.Controls.Add(.ShapeContainer30)
                        .shpDetLED1_12.Parent = .ShapeContainer30

                        .grpCh1_18.Controls.Clear()
                        .grpCh1_18.Controls.Add(txtSIU1(13))
                        .grpCh1_18.Controls.Add(chkSIU1(13))
                        .grpCh1_18.Controls.Add(.ShapeContainer29)
                        .shpDetLED1_13.Parent = .ShapeContainer29

                        ' Slots 19 and 20 use ShapeContainer28 and 27, and slots 21 to 24 use 34
                        ' down to 31. These are the same containers these slots get in the other
                        ' two unit 1 layouts.
                        .grpCh1_19.Controls.Clear()
                        .grpCh1_19.Controls.Add(txtSIU1(32))
                        .grpCh1_19.Controls.Add(chkSIU1(32))
                        .grpCh1_19.Controls.Add(.ShapeContainer28)
                        .shpDetLED1_32.Parent = .ShapeContainer28

                        .grpCh1_20.Controls.Clear()
                        .grpCh1_20.Controls.Add(txtSIU1(34))
                        .grpCh1_20.Controls.Add(chkSIU1(34))
                        .grpCh1_20.Controls.Add(.ShapeContainer27)
                        .shpDetLED1_34.Parent = .ShapeContainer27

                        .grpCh1_21.Controls.Clear()
                        .grpCh1_21.Controls.Add(txtSIU1(33))
                        .grpCh1_21.Controls.Add(chkSIU1(33))
                        .grpCh1_21.Controls.Add(.ShapeContainer34)
                        .shpDetLED1_33.Parent = .ShapeContainer34

                        .grpCh1_22.Controls.Clear()
                        .grpCh1_22.Controls.Add(txtSIU1(35))
                        .grpCh1_22.Controls.Add(chkSIU1(35))
                        .grpCh1_22.Controls.Add(.ShapeContainer33)
                        .shpDetLED1_35.Parent = .ShapeContainer33

                        .grpCh1_23.Controls.Clear()
                        .grpCh1_23.Controls.Add(txtSIU1(46))
                        .grpCh1_23.Controls.Add(chkSIU1(46))
                        .grpCh1_23.Controls.Add(.ShapeContainer32)
                        .shpDetLED1_46.Parent = .ShapeContainer32

                        ' LA337 places 24 cards in total, the same count as the 332 layout's
                        ' checkbox slots, but it uses no text-only slot.
                        .grpCh1_24.Controls.Clear()
                        .grpCh1_24.Controls.Add(txtSIU1(47))
                        .grpCh1_24.Controls.Add(chkSIU1(47))
                        .grpCh1_24.Controls.Add(.ShapeContainer31)
                        .shpDetLED1_47.Parent = .ShapeContainer31

                    Else

                        ' In the standard layout the control-row group is shown and the slot-7
                        ' group hidden. The group is 775 wide, so the panel and label become 787.
                        .grpDetCtl1.Visible = True
                        .grpDetSlot1_7.Visible = False
                        .grpInputDET1.Width = 775
                        ' These frame steps match the other two unit 1 branches except for the 775
                        ' width, which is 70 pixels wider than the 332 layout.
                        .grpInputSIU1.Visible = False
                        .grpInputDET1.Visible = True
                        .pnlInputSiu1.Height = .grpInputDET1.Height + 5
                        .pnlInputSiu1.Width = .grpInputDET1.Width + 12
                        .lblInputSiu1.Width = .grpInputDET1.Width + 12
                        .grpInputDET1.Top = 0
                        .grpInputDET1.Left = 5
                        .grpInputDET1.BringToFront()

                        'now add the control display, also adds source for list view
                        txtSIU1(54).Left = 5
                        ' Card 54 goes at the bottom of the control group at Top 226, 27 pixels
                        ' below the last 56 to 59 row at 199. Each checkbox sits 75 pixels right
                        ' of its text box and one pixel lower.
                        txtSIU1(54).Top = 226
                        ' Adding card 54 to grpDetCtl1 takes it out of any slot an earlier LA332
                        ' or LA337 call put it in.
                        .grpDetCtl1.Controls.Add(txtSIU1(54))
                        chkSIU1(54).Left = 80
                        chkSIU1(54).Top = 227
                        .grpDetCtl1.Controls.Add(chkSIU1(54))
                        ' Cards 0 to 5 form the upper rows, 20 pixels apart. For example, card 5's
                        ' text box sits at Top 114 and its checkbox at 115. Their LEDs go onto
                        ' ShapeContainer137 at Top 0 to 100.
                        For CardCount = 0 To 5
                            ' This loop sets no Visible value, so cards 0 to 5 keep the visibility
                            ' they had. After a 332 or LA337 call that is True, set by the 0 to 47
                            ' loop there.
                            txtSIU1(CardCount).Left = 5
                            txtSIU1(CardCount).Top = 14 + (20 * CardCount)
                            ' Moving cards 0 to 5 here removes them from any slot they held under
                            ' an LA332 or LA337 layout.
                            .grpDetCtl1.Controls.Add(txtSIU1(CardCount))
                            chkSIU1(CardCount).Left = 80
                            chkSIU1(CardCount).Top = 15 + (20 * CardCount)
                            .grpDetCtl1.Controls.Add(chkSIU1(CardCount))
                            Det1led(CardCount).Left = 137 '19 nw-ne shift to get previous siu view  
                            ' LED Tops run 0, 20, 40, 60, 80 and 100 inside ShapeContainer137, the
                            ' same 20-pixel step as the text box rows. For example, card 3's LED
                            ' sits at Top 60 and Left 137.
                            Det1led(CardCount).Top = 0 + (20 * CardCount)
                            Det1led(CardCount).Parent = .ShapeContainer137
                        Next
                        ' Cards 56 to 59 continue the same column below the first six rows, with
                        ' text boxes at 139, 159, 179 and 199.
                        For CardCount = 0 To 3
                            ' Cards 56 to 59 get no LED and no Visible setting here. The 332
                            ' layout used cards 56 to 58 as text-only slot cards, and this Add
                            ' moves each one out of its slot into grpDetCtl1.
                            txtSIU1(CardCount + 56).Left = 5
                            txtSIU1(CardCount + 56).Top = 139 + (20 * CardCount)
                            .grpDetCtl1.Controls.Add(txtSIU1(CardCount + 56))
                            chkSIU1(CardCount + 56).Left = 80
                            chkSIU1(CardCount + 56).Top = 140 + (20 * CardCount)
                            .grpDetCtl1.Controls.Add(chkSIU1(CardCount + 56))
                        Next

                        'add array to visible slot controls
                        For CardCount = 0 To 27
                            ' The loop index plus 6 covers cards 6 to 33, one per slot. Cards 34
                            ' to 47 get no settings here. Any of them that an earlier 332 or LA337
                            ' call put into a slot is detached by the Clear calls below and not
                            ' re-added.
                            txtSIU1(CardCount + 6).Left = 7
                            txtSIU1(CardCount + 6).Top = 14
                            txtSIU1(CardCount + 6).Visible = True
                            chkSIU1(CardCount + 6).Left = 5
                            chkSIU1(CardCount + 6).Top = 37
                            chkSIU1(CardCount + 6).Visible = True
                        Next


                        'add to slot card for first seven detectors
                        .grpCh1_1.Controls.Clear()
                        ' Each slot here gets its shape container back after Clear, and the LED
                        ' for card n + 5 is parented to it. All 28 slots are filled, not only the
                        ' first seven.
                        .grpCh1_1.Controls.Add(txtSIU1(6))
                        .grpCh1_1.Controls.Add(chkSIU1(6))
                        .grpCh1_1.Controls.Add(.ShapeContainer10)
                        .shpDetLED1_6.Parent = .ShapeContainer10

                        ' Slot 2 gets card 7 and has ShapeContainer11 added back, after the 332
                        ' layout removed it from this slot. shpDetLED1_7 moves into it, out of
                        ' ShapeContainer137 if a 332 call parked it there.
                        .grpCh1_2.Controls.Clear()
                        .grpCh1_2.Controls.Add(txtSIU1(7))
                        .grpCh1_2.Controls.Add(chkSIU1(7))
                        .grpCh1_2.Controls.Add(.ShapeContainer11)
                        .shpDetLED1_7.Parent = .ShapeContainer11

                        .grpCh1_3.Controls.Clear()
                        .grpCh1_3.Controls.Add(txtSIU1(8))
                        .grpCh1_3.Controls.Add(chkSIU1(8))
                        .grpCh1_3.Controls.Add(.ShapeContainer12)
                        .shpDetLED1_8.Parent = .ShapeContainer12

                        ' Card 9 in slot 4 is 4 + 5, the rule every slot follows here. Its LED
                        ' shpDetLED1_9 goes into ShapeContainer13, the container slot 4 has in
                        ' every unit 1 layout.
                        .grpCh1_4.Controls.Clear()
                        .grpCh1_4.Controls.Add(txtSIU1(9))
                        .grpCh1_4.Controls.Add(chkSIU1(9))
                        .grpCh1_4.Controls.Add(.ShapeContainer13)
                        .shpDetLED1_9.Parent = .ShapeContainer13

                        ' Card 10 sits in slot 5 here, slot 15 in the 332 layout and slot 2 in
                        ' LA337, so its controls move among three slots as the cabinet model
                        ' changes.
                        .grpCh1_5.Controls.Clear()
                        .grpCh1_5.Controls.Add(txtSIU1(10))
                        .grpCh1_5.Controls.Add(chkSIU1(10))
                        .grpCh1_5.Controls.Add(.ShapeContainer22)
                        .shpDetLED1_10.Parent = .ShapeContainer22

                        .grpCh1_6.Controls.Clear()
                        .grpCh1_6.Controls.Add(txtSIU1(11))
                        .grpCh1_6.Controls.Add(chkSIU1(11))
                        .grpCh1_6.Controls.Add(.ShapeContainer21)
                        .shpDetLED1_11.Parent = .ShapeContainer21

                        .grpCh1_7.Controls.Clear()
                        .grpCh1_7.Controls.Add(txtSIU1(12))
                        .grpCh1_7.Controls.Add(chkSIU1(12))
                        .grpCh1_7.Controls.Add(.ShapeContainer20)
                        .shpDetLED1_12.Parent = .ShapeContainer20

                        ' Slot 8 regains ShapeContainer19 and a checkbox card (13). In the 332
                        ' layout it held only text box 56, which the 56 to 59 loop above has
                        ' already moved to grpDetCtl1.
                        .grpCh1_8.Controls.Clear()
                        .grpCh1_8.Controls.Add(txtSIU1(13))
                        .grpCh1_8.Controls.Add(chkSIU1(13))
                        .grpCh1_8.Controls.Add(.ShapeContainer19)
                        .shpDetLED1_13.Parent = .ShapeContainer19

                        .grpCh1_9.Controls.Clear()
                        .grpCh1_9.Controls.Add(txtSIU1(14))
                        .grpCh1_9.Controls.Add(chkSIU1(14))
                        .grpCh1_9.Controls.Add(.ShapeContainer18)
                        .shpDetLED1_14.Parent = .ShapeContainer18

                        ' shpDetLED1_15, parked on ShapeContainer137 by the 332 layout and placed
                        ' in slot 15 by LA337, comes to slot 10 here with card 15.
                        .grpCh1_10.Controls.Clear()
                        .grpCh1_10.Controls.Add(txtSIU1(15))
                        .grpCh1_10.Controls.Add(chkSIU1(15))
                        .grpCh1_10.Controls.Add(.ShapeContainer17)
                        .shpDetLED1_15.Parent = .ShapeContainer17

                        .grpCh1_11.Controls.Clear()
                        .grpCh1_11.Controls.Add(txtSIU1(16))
                        .grpCh1_11.Controls.Add(chkSIU1(16))
                        .grpCh1_11.Controls.Add(.ShapeContainer16)
                        .shpDetLED1_16.Parent = .ShapeContainer16

                        ' Card 17, which both the 332 and LA337 layouts put in slot 1, moves to
                        ' slot 12 here, since 12 + 5 = 17.
                        .grpCh1_12.Controls.Clear()
                        .grpCh1_12.Controls.Add(txtSIU1(17))
                        .grpCh1_12.Controls.Add(chkSIU1(17))
                        .grpCh1_12.Controls.Add(.ShapeContainer15)
                        .shpDetLED1_17.Parent = .ShapeContainer15

                        .grpCh1_13.Controls.Clear()
                        .grpCh1_13.Controls.Add(txtSIU1(18))
                        .grpCh1_13.Controls.Add(chkSIU1(18))
                        .grpCh1_13.Controls.Add(.ShapeContainer26)
                        .shpDetLED1_18.Parent = .ShapeContainer26

                        .grpCh1_14.Controls.Clear()
                        .grpCh1_14.Controls.Add(txtSIU1(19))
                        .grpCh1_14.Controls.Add(chkSIU1(19))
                        .grpCh1_14.Controls.Add(.ShapeContainer25)
                        .shpDetLED1_19.Parent = .ShapeContainer25

                        .grpCh1_15.Controls.Clear()
                        .grpCh1_15.Controls.Add(txtSIU1(20))
                        .grpCh1_15.Controls.Add(chkSIU1(20))
                        .grpCh1_15.Controls.Add(.ShapeContainer24)
                        .shpDetLED1_20.Parent = .ShapeContainer24

                        ' Slot 16 gets ShapeContainer23 back after the 332 layout left it out.
                        ' shpDetLED1_21 moves into it from whichever container the previous layout
                        ' gave it.
                        .grpCh1_16.Controls.Clear()
                        .grpCh1_16.Controls.Add(txtSIU1(21))
                        .grpCh1_16.Controls.Add(chkSIU1(21))
                        .grpCh1_16.Controls.Add(.ShapeContainer23)
                        .shpDetLED1_21.Parent = .ShapeContainer23

                        .grpCh1_17.Controls.Clear()
                        .grpCh1_17.Controls.Add(txtSIU1(22))
                        .grpCh1_17.Controls.Add(chkSIU1(22))
                        .grpCh1_17.Controls.Add(.ShapeContainer30)
                        .shpDetLED1_22.Parent = .ShapeContainer30

                        .grpCh1_18.Controls.Clear()
                        .grpCh1_18.Controls.Add(txtSIU1(23))
                        .grpCh1_18.Controls.Add(chkSIU1(23))
                        .grpCh1_18.Controls.Add(.ShapeContainer29)
                        .shpDetLED1_23.Parent = .ShapeContainer29

                        .grpCh1_19.Controls.Clear()
                        .grpCh1_19.Controls.Add(txtSIU1(24))
                        .grpCh1_19.Controls.Add(chkSIU1(24))
                        .grpCh1_19.Controls.Add(.ShapeContainer28)
                        .shpDetLED1_24.Parent = .ShapeContainer28

                        .grpCh1_20.Controls.Clear()
                        .grpCh1_20.Controls.Add(txtSIU1(25))
                        .grpCh1_20.Controls.Add(chkSIU1(25))
                        .grpCh1_20.Controls.Add(.ShapeContainer27)
                        .shpDetLED1_25.Parent = .ShapeContainer27

                        ' Slot 21 holds card 26 here. In the 332 layout it held card 45, which
                        ' Clear now detaches and nothing in this branch re-adds.
                        .grpCh1_21.Controls.Clear()
                        .grpCh1_21.Controls.Add(txtSIU1(26))
                        .grpCh1_21.Controls.Add(chkSIU1(26))
                        .grpCh1_21.Controls.Add(.ShapeContainer34)
                        .shpDetLED1_26.Parent = .ShapeContainer34

                        .grpCh1_22.Controls.Clear()
                        .grpCh1_22.Controls.Add(txtSIU1(27))
                        .grpCh1_22.Controls.Add(chkSIU1(27))
                        .grpCh1_22.Controls.Add(.ShapeContainer33)
                        .shpDetLED1_27.Parent = .ShapeContainer33

                        .grpCh1_23.Controls.Clear()
                        .grpCh1_23.Controls.Add(txtSIU1(28))
                        .grpCh1_23.Controls.Add(chkSIU1(28))
                        .grpCh1_23.Controls.Add(.ShapeContainer32)
                        .shpDetLED1_28.Parent = .ShapeContainer32

                        ' Slot 24 is the last slot the LA337 layout refills, so only this layout
                        ' and the 332 one refill slots 25 to 28 below.
                        .grpCh1_24.Controls.Clear()
                        .grpCh1_24.Controls.Add(txtSIU1(29))
                        .grpCh1_24.Controls.Add(chkSIU1(29))
                        .grpCh1_24.Controls.Add(.ShapeContainer31)
                        .shpDetLED1_29.Parent = .ShapeContainer31

                        ' Slots 25 to 28 reuse ShapeContainer145 down to 142 for cards 30 to 33.
                        ' Card 30 is the one the 332 layout puts in slot 13.
                        .grpCh1_25.Controls.Clear()
                        .grpCh1_25.Controls.Add(txtSIU1(30))
                        .grpCh1_25.Controls.Add(chkSIU1(30))
                        .grpCh1_25.Controls.Add(.ShapeContainer145)
                        .shpDetLED1_30.Parent = .ShapeContainer145

                        .grpCh1_26.Controls.Clear()
                        .grpCh1_26.Controls.Add(txtSIU1(31))
                        .grpCh1_26.Controls.Add(chkSIU1(31))
                        .grpCh1_26.Controls.Add(.ShapeContainer144)
                        .shpDetLED1_31.Parent = .ShapeContainer144

                        .grpCh1_27.Controls.Clear()
                        .grpCh1_27.Controls.Add(txtSIU1(32))
                        .grpCh1_27.Controls.Add(chkSIU1(32))
                        .grpCh1_27.Controls.Add(.ShapeContainer143)
                        .shpDetLED1_32.Parent = .ShapeContainer143


                        ' The last slot takes card 33 (28 + 5), closing the run of 28 cards from 6
                        ' to 33 that this layout places in slots.
                        .grpCh1_28.Controls.Clear()
                        .grpCh1_28.Controls.Add(txtSIU1(33))
                        .grpCh1_28.Controls.Add(chkSIU1(33))
                        .grpCh1_28.Controls.Add(.ShapeContainer142)
                        .shpDetLED1_33.Parent = .ShapeContainer142

                    End If
                End With
            ' Unit 2 branches only two ways. Unlike unit 1, it never calls Controls.Clear on a
            ' slot or adds a shape container to one, so its LEDs appear in whichever slot their
            ' containers already occupy.
            Case SiuDevice.SiuInput2
                With FrmMain
                    ' Unit 2 uses the same LA332 and TEES332 test as unit 1, but a different card
                    ' index lands in each slot. LA337 is not tested here, so it falls through to
                    ' the standard layout for this unit.
                    If CabinetModel = CabinetType.LA332 Or CabinetModel = CabinetType.LA332_Aux _
                        Or CabinetModel = CabinetType.TEES332 Or CabinetModel = CabinetType.TEES332_Aux Then
                        .grpDetCtl2.Visible = False
                        .grpDetSlot2_7.Visible = True
                        .grpInputDET2.Width = 705

                        'special LA and TEES 332 only seven installed detectors display
                        .grpDetCtl2.Visible = False
                        .grpDetSlot2_7.Visible = True
                        .grpInputDET2.Width = 705
                        .grpInputSIU2.Visible = False
                        .grpInputDET2.Visible = True
                        .pnlInputSiu2.Height = .grpInputDET2.Height + 5
                        .pnlInputSiu2.Width = .grpInputDET2.Width + 12
                        .lblInputSiu2.Width = .grpInputDET2.Width + 12
                        .grpInputDET2.Top = 0
                        .grpInputDET2.Left = 5
                        .grpInputDET2.BringToFront()
                        ' This loop matches unit 1's 0 to 47 loop value for value, applied to
                        ' txtSIU2, chkSIU2 and Det2led.
                        For CardCount = 0 To 47
                            txtSIU2(CardCount).Left = 7
                            txtSIU2(CardCount).Top = 14
                            txtSIU2(CardCount).Visible = True
                            chkSIU2(CardCount).Left = 5
                            chkSIU2(CardCount).Top = 37
                            chkSIU2(CardCount).Visible = True
                            Det2led(CardCount).Left = 60 ' add padding to shift source to standard siu
                            Det2led(CardCount).Top = 22 'plus one to account for energized border 
                            Det2led(CardCount).Visible = True
                        Next
                        'add to source just copy stuff over from the first
                        .grpCh2_1.Controls.Add(txtSIU2(16))
                        .grpCh2_1.Controls.Add(chkSIU2(16))
                        ' Slot 1 gets card 16 where unit 1's 332 layout has card 17. Slot 3 gets
                        ' card 1 where unit 1 has card 0, so the two units show different cards in
                        ' matching slots.
                        .shpDetLED2_16.Parent = .ShapeContainer58

                        ' Card 55 is outside the 0 to 47 loop, so it is placed here with the same
                        ' offsets the loop uses. Slot 2 gets no checkbox.
                        .grpCh2_2.Controls.Add(txtSIU2(55))
                        txtSIU2(55).Left = 7
                        txtSIU2(55).Top = 14
                        txtSIU2(55).Visible = True
                        ' shpDetLED2_7 goes to ShapeContainer59 here, but slot 12 below moves it
                        ' to ShapeContainer51, so it ends beside card 7 in slot 12.
                        .shpDetLED2_7.Parent = .ShapeContainer59

                        ' The standard unit 2 layout also uses ShapeContainer56 for slot 3. As for
                        ' unit 1, a slot that gets its own LED keeps the same container in both
                        ' unit 2 layouts.
                        .grpCh2_3.Controls.Add(txtSIU2(1))
                        .grpCh2_3.Controls.Add(chkSIU2(1))
                        .shpDetLED2_1.Parent = .ShapeContainer56

                        .grpCh2_4.Controls.Add(txtSIU2(5))
                        .grpCh2_4.Controls.Add(chkSIU2(5))
                        .shpDetLED2_5.Parent = .ShapeContainer55

                        'current state does not match siu rules but is what should be setup.
                        chkSIU2(16).Checked = chkSIU1(16).Checked
                        ' Each copy reads unit 1's checkbox of the same index, whatever slot unit
                        ' 1 put it in. Cards 16, 1 and 5 have no slot in unit 1's 332 layout, yet
                        ' their states are still copied.
                        chkSIU2(1).Checked = chkSIU1(1).Checked
                        chkSIU2(5).Checked = chkSIU1(5).Checked

                        ' Slots 5 to 7 take cards 29, 42 and 9 with containers 50, 49 and 48, one
                        ' lower per slot.
                        .grpCh2_5.Controls.Add(txtSIU2(29))
                        .grpCh2_5.Controls.Add(chkSIU2(29))
                        .shpDetLED2_29.Parent = .ShapeContainer50

                        .grpCh2_6.Controls.Add(txtSIU2(42))
                        .grpCh2_6.Controls.Add(chkSIU2(42))
                        .shpDetLED2_42.Parent = .ShapeContainer49

                        .grpCh2_7.Controls.Add(txtSIU2(9))
                        .grpCh2_7.Controls.Add(chkSIU2(9))
                        .shpDetLED2_9.Parent = .ShapeContainer48

                        ' If the standard layout ran before, slot 8 holds card 13. This branch
                        ' moves card 13 to slot 28, so it does not stay here beside text box 56.
                        .grpCh2_8.Controls.Add(txtSIU2(56))
                        txtSIU2(56).Left = 7
                        txtSIU2(56).Top = 14
                        txtSIU2(56).Visible = True
                        ' shpDetLED2_13 stays on ShapeContainer59 only until slot 28 sets its
                        ' parent to ShapeContainer146.
                        .shpDetLED2_13.Parent = .ShapeContainer59

                        ' These three copies cover the cards just placed in slots 5 to 7.
                        chkSIU2(29).Checked = chkSIU1(29).Checked
                        ' Assigning Checked raises CheckedChanged on a unit 2 checkbox whenever
                        ' the copied value differs from its current one. Any handler on these
                        ' checkboxes therefore runs during layout.
                        chkSIU2(42).Checked = chkSIU1(42).Checked
                        chkSIU2(9).Checked = chkSIU1(9).Checked

                        ' Slot 9 takes card 18 with ShapeContainer54, the same container the
                        ' standard layout gives this slot.
                        .grpCh2_9.Controls.Add(txtSIU2(18))
                        .grpCh2_9.Controls.Add(chkSIU2(18))
                        .shpDetLED2_18.Parent = .ShapeContainer54

                        .grpCh2_10.Controls.Add(txtSIU2(57))
                        txtSIU2(57).Left = 7
                        txtSIU2(57).Top = 14
                        txtSIU2(57).Visible = True
                        ' shpDetLED2_15 is parked here only briefly; slot 21 below moves it to
                        ' ShapeContainer38 with card 15.
                        .shpDetLED2_15.Parent = .ShapeContainer59

                        ' Slots 11 and 12 get cards 3 and 7 in ShapeContainer52 and 51. Placing
                        ' card 7 in slot 12 moves it out of slot 2, where the standard layout puts
                        ' it.
                        .grpCh2_11.Controls.Add(txtSIU2(3))
                        .grpCh2_11.Controls.Add(chkSIU2(3))
                        .shpDetLED2_3.Parent = .ShapeContainer52

                        .grpCh2_12.Controls.Add(txtSIU2(7))
                        .grpCh2_12.Controls.Add(chkSIU2(7))
                        ' This second Parent assignment replaces the earlier one to
                        ' ShapeContainer59, so shpDetLED2_7 ends in ShapeContainer51.
                        .shpDetLED2_7.Parent = .ShapeContainer51

                        ' These copies cover slots 9, 11 and 12.
                        chkSIU2(18).Checked = chkSIU1(18).Checked
                        chkSIU2(3).Checked = chkSIU1(3).Checked
                        chkSIU2(7).Checked = chkSIU1(7).Checked

                        ' Slots 13 to 15 take cards 31, 44 and 11, in containers 46, 45 and 44.
                        .grpCh2_13.Controls.Add(txtSIU2(31))
                        .grpCh2_13.Controls.Add(chkSIU2(31))
                        .shpDetLED2_31.Parent = .ShapeContainer46

                        .grpCh2_14.Controls.Add(txtSIU2(44))
                        .grpCh2_14.Controls.Add(chkSIU2(44))
                        .shpDetLED2_44.Parent = .ShapeContainer45

                        .grpCh2_15.Controls.Add(txtSIU2(11))
                        .grpCh2_15.Controls.Add(chkSIU2(11))
                        .shpDetLED2_11.Parent = .ShapeContainer44

                        ' Text box 58 is placed by hand like 55 to 57, since the 0 to 47 loop does
                        ' not reach it.
                        .grpCh2_16.Controls.Add(txtSIU2(58))
                        txtSIU2(58).Left = 7
                        txtSIU2(58).Top = 14
                        txtSIU2(58).Visible = True
                        ' Of the four LEDs this branch parks on ShapeContainer59, only
                        ' shpDetLED2_21 stays there. Slots 12, 28 and 21 move _7, _13 and _15 on.
                        .shpDetLED2_21.Parent = .ShapeContainer59

                        ' These copies follow slots 13 to 15 (cards 31, 44 and 11); text-only slot
                        ' 16 has no checkbox to copy.
                        chkSIU2(31).Checked = chkSIU1(31).Checked
                        chkSIU2(44).Checked = chkSIU1(44).Checked
                        chkSIU2(11).Checked = chkSIU1(11).Checked

                        ' Slots 17 to 20 use ShapeContainer42 down to 39 for cards 20, 22, 26 and
                        ' 27.
                        .grpCh2_17.Controls.Add(txtSIU2(20))
                        .grpCh2_17.Controls.Add(chkSIU2(20))
                        .shpDetLED2_20.Parent = .ShapeContainer42

                        .grpCh2_18.Controls.Add(txtSIU2(22))
                        .grpCh2_18.Controls.Add(chkSIU2(22))
                        .shpDetLED2_22.Parent = .ShapeContainer41

                        .grpCh2_19.Controls.Add(txtSIU2(26))
                        .grpCh2_19.Controls.Add(chkSIU2(26))
                        .shpDetLED2_26.Parent = .ShapeContainer40

                        .grpCh2_20.Controls.Add(txtSIU2(27))
                        .grpCh2_20.Controls.Add(chkSIU2(27))
                        .shpDetLED2_27.Parent = .ShapeContainer39

                        ' These copies cover slots 17 to 20.
                        chkSIU2(20).Checked = chkSIU1(20).Checked
                        chkSIU2(22).Checked = chkSIU1(22).Checked
                        chkSIU2(26).Checked = chkSIU1(26).Checked
                        chkSIU2(27).Checked = chkSIU1(27).Checked

                        ' Slot 21 gives shpDetLED2_15 its final container, ShapeContainer38, next
                        ' to card 15.
                        .grpCh2_21.Controls.Add(txtSIU2(15))
                        .grpCh2_21.Controls.Add(chkSIU2(15))
                        .shpDetLED2_15.Parent = .ShapeContainer38

                        .grpCh2_22.Controls.Add(txtSIU2(40))
                        .grpCh2_22.Controls.Add(chkSIU2(40))
                        .shpDetLED2_40.Parent = .ShapeContainer37

                        .grpCh2_23.Controls.Add(txtSIU2(36))
                        .grpCh2_23.Controls.Add(chkSIU2(36))
                        .shpDetLED2_36.Parent = .ShapeContainer36

                        .grpCh2_24.Controls.Add(txtSIU2(38))
                        .grpCh2_24.Controls.Add(chkSIU2(38))
                        .shpDetLED2_38.Parent = .ShapeContainer35

                        ' These copies cover slots 21 to 24 (cards 15, 40, 36 and 38).
                        chkSIU2(15).Checked = chkSIU1(15).Checked
                        chkSIU2(40).Checked = chkSIU1(40).Checked
                        chkSIU2(36).Checked = chkSIU1(36).Checked
                        chkSIU2(38).Checked = chkSIU1(38).Checked

                        ' Slots 25 to 28 use ShapeContainer149 down to 146, the unit 2 counterpart
                        ' of unit 1's 145 to 142.
                        .grpCh2_25.Controls.Add(txtSIU2(37))
                        .grpCh2_25.Controls.Add(chkSIU2(37))
                        .shpDetLED2_37.Parent = .ShapeContainer149

                        .grpCh2_26.Controls.Add(txtSIU2(39))
                        .grpCh2_26.Controls.Add(chkSIU2(39))
                        .shpDetLED2_39.Parent = .ShapeContainer148

                        .grpCh2_27.Controls.Add(txtSIU2(12))
                        .grpCh2_27.Controls.Add(chkSIU2(12))
                        .shpDetLED2_12.Parent = .ShapeContainer147

                        .grpCh2_28.Controls.Add(txtSIU2(13))
                        .grpCh2_28.Controls.Add(chkSIU2(13))
                        ' This gives shpDetLED2_13 its last parent in this branch,
                        ' ShapeContainer146, next to card 13.
                        .shpDetLED2_13.Parent = .ShapeContainer146

                        ' With this last group, 24 checkbox states have been copied, one for each
                        ' slot that got a checkbox. The four text-only slots copy nothing.
                        chkSIU2(37).Checked = chkSIU1(37).Checked
                        chkSIU2(39).Checked = chkSIU1(39).Checked
                        chkSIU2(12).Checked = chkSIU1(12).Checked
                        chkSIU2(13).Checked = chkSIU1(13).Checked

                    Else

                        'need reset visibility for border for others
                        .grpDetCtl2.Visible = True
                        .grpDetSlot2_7.Visible = False
                        ' The standard unit 2 layout uses the same 775 width as unit 1, so the
                        ' panel and label become 787.
                        .grpInputDET2.Width = 775
                        .grpInputSIU2.Visible = False
                        .grpInputDET2.Visible = True
                        .pnlInputSiu2.Height = .grpInputDET2.Height + 5
                        .pnlInputSiu2.Width = .grpInputDET2.Width + 12
                        .lblInputSiu2.Width = .grpInputDET2.Width + 12
                        .grpInputDET2.Top = 0
                        .grpInputDET2.Left = 5
                        .grpInputDET2.BringToFront()

                        ' The rows match unit 1, 20 pixels apart from Top 14, but the LEDs for
                        ' cards 0 to 5 go onto ShapeContainer135 instead of ShapeContainer137.
                        For CardCount = 0 To 5
                            txtSIU2(CardCount).Left = 5
                            txtSIU2(CardCount).Top = 14 + (20 * (CardCount))
                            ' Adding cards 0 to 5 to grpDetCtl2 takes cards 1, 3 and 5 out of the
                            ' slots the 332 layout gave them. Because unit 2's slots are never
                            ' cleared, this move is the only thing that takes them out.
                            .grpDetCtl2.Controls.Add(txtSIU2(CardCount))
                            chkSIU2(CardCount).Left = 80
                            chkSIU2(CardCount).Top = 15 + (20 * (CardCount))
                            .grpDetCtl2.Controls.Add(chkSIU2(CardCount))
                            Det2led(CardCount).Left = 137
                            ' Det2led Tops are written as CardCount * 20, giving the same 0 to 100
                            ' run as unit 1's 0 + 20 × n. For example, card 4's LED sits at Top
                            ' 80.
                            Det2led(CardCount).Top = (CardCount * 20)
                            Det2led(CardCount).Parent = .ShapeContainer135
                        Next

                        ' Cards 56 to 59 sit at 139 to 199, as in unit 1's standard layout.
                        For CardCount = 0 To 3
                            txtSIU2(CardCount + 56).Left = 5
                            txtSIU2(CardCount + 56).Top = 139 + (20 * CardCount)
                            .grpDetCtl2.Controls.Add(txtSIU2(CardCount + 56))
                            chkSIU2(CardCount + 56).Left = 80
                            chkSIU2(CardCount + 56).Top = 140 + (20 * CardCount)
                            .grpDetCtl2.Controls.Add(chkSIU2(CardCount + 56))
                        Next
                        'now add the control display, also adds source for list view
                        txtSIU2(54).Left = 5
                        ' Card 54 is added after cards 56 to 59 here, the reverse of unit 1's
                        ' order. The positions are the same, so only the order in
                        ' grpDetCtl2.Controls differs.
                        txtSIU2(54).Top = 226
                        .grpDetCtl2.Controls.Add(txtSIU2(54))
                        chkSIU2(54).Left = 80
                        chkSIU2(54).Top = 227
                        .grpDetCtl2.Controls.Add(chkSIU2(54))

                        'add array to visible slot controls
                        For CardCount = 0 To 27
                            ' This loop positions cards 6 to 33 but, unlike unit 1's, sets no
                            ' Visible value, so a slot card keeps the visibility it already had.
                            txtSIU2(CardCount + 6).Left = 7
                            txtSIU2(CardCount + 6).Top = 14
                            chkSIU2(CardCount + 6).Left = 5
                            chkSIU2(CardCount + 6).Top = 37
                        Next

                        'add to slot card for first seven detectors
                        .grpCh2_1.Controls.Add(txtSIU2(6))
                        .grpCh2_1.Controls.Add(chkSIU2(6))
                        ' ShapeContainer58 serves slot 1 in both unit 2 layouts. shpDetLED2_16,
                        ' which a 332 call put here, is moved to ShapeContainer52 by slot 11
                        ' below.
                        .shpDetLED2_6.Parent = .ShapeContainer58

                        .grpCh2_2.Controls.Add(txtSIU2(7))
                        .grpCh2_2.Controls.Add(chkSIU2(7))
                        ' Slot 2 uses ShapeContainer57, a container the 332 layout does not use.
                        ' That layout parks the LEDs for its text-only slots on ShapeContainer59
                        ' instead.
                        .shpDetLED2_7.Parent = .ShapeContainer57

                        .grpCh2_3.Controls.Add(txtSIU2(8))
                        .grpCh2_3.Controls.Add(chkSIU2(8))
                        .shpDetLED2_8.Parent = .ShapeContainer56

                        .grpCh2_4.Controls.Add(txtSIU2(9))
                        .grpCh2_4.Controls.Add(chkSIU2(9))
                        .shpDetLED2_9.Parent = .ShapeContainer55

                        .grpCh2_5.Controls.Add(txtSIU2(10))
                        .grpCh2_5.Controls.Add(chkSIU2(10))
                        .shpDetLED2_10.Parent = .ShapeContainer50

                        .grpCh2_6.Controls.Add(txtSIU2(11))
                        .grpCh2_6.Controls.Add(chkSIU2(11))
                        .shpDetLED2_11.Parent = .ShapeContainer49

                        .grpCh2_7.Controls.Add(txtSIU2(12))
                        .grpCh2_7.Controls.Add(chkSIU2(12))
                        .shpDetLED2_12.Parent = .ShapeContainer48

                        .grpCh2_8.Controls.Add(txtSIU2(13))
                        .grpCh2_8.Controls.Add(chkSIU2(13))
                        ' Slot 8 likewise gets ShapeContainer47, and slots 10 and 16 get 53 and
                        ' 43. The 332 branch uses none of these containers.
                        .shpDetLED2_13.Parent = .ShapeContainer47

                        .grpCh2_9.Controls.Add(txtSIU2(14))
                        .grpCh2_9.Controls.Add(chkSIU2(14))
                        .shpDetLED2_14.Parent = .ShapeContainer54

                        .grpCh2_10.Controls.Add(txtSIU2(15))
                        .grpCh2_10.Controls.Add(chkSIU2(15))
                        ' shpDetLED2_15 moves from ShapeContainer38 (slot 21 in the 332 layout) to
                        ' ShapeContainer53 here, following card 15 to slot 10.
                        .shpDetLED2_15.Parent = .ShapeContainer53

                        .grpCh2_11.Controls.Add(txtSIU2(16))
                        .grpCh2_11.Controls.Add(chkSIU2(16))
                        .shpDetLED2_16.Parent = .ShapeContainer52

                        .grpCh2_12.Controls.Add(txtSIU2(17))
                        .grpCh2_12.Controls.Add(chkSIU2(17))
                        .shpDetLED2_17.Parent = .ShapeContainer51

                        .grpCh2_13.Controls.Add(txtSIU2(18))
                        .grpCh2_13.Controls.Add(chkSIU2(18))
                        .shpDetLED2_18.Parent = .ShapeContainer46

                        .grpCh2_14.Controls.Add(txtSIU2(19))
                        .grpCh2_14.Controls.Add(chkSIU2(19))
                        .shpDetLED2_19.Parent = .ShapeContainer45

                        .grpCh2_15.Controls.Add(txtSIU2(20))
                        .grpCh2_15.Controls.Add(chkSIU2(20))
                        .shpDetLED2_20.Parent = .ShapeContainer44

                        .grpCh2_16.Controls.Add(txtSIU2(21))
                        .grpCh2_16.Controls.Add(chkSIU2(21))
                        ' shpDetLED2_21 leaves ShapeContainer59, where the 332 layout left it, for
                        ' ShapeContainer43 in slot 16.
                        .shpDetLED2_21.Parent = .ShapeContainer43

                        .grpCh2_17.Controls.Add(txtSIU2(22))
                        .grpCh2_17.Controls.Add(chkSIU2(22))
                        .shpDetLED2_22.Parent = .ShapeContainer42

                        .grpCh2_18.Controls.Add(txtSIU2(23))
                        .grpCh2_18.Controls.Add(chkSIU2(23))
                        .shpDetLED2_23.Parent = .ShapeContainer41

                        .grpCh2_19.Controls.Add(txtSIU2(24))
                        .grpCh2_19.Controls.Add(chkSIU2(24))
                        .shpDetLED2_24.Parent = .ShapeContainer40

                        .grpCh2_20.Controls.Add(txtSIU2(25))
                        .grpCh2_20.Controls.Add(chkSIU2(25))
                        .shpDetLED2_25.Parent = .ShapeContainer39

                        .grpCh2_21.Controls.Add(txtSIU2(26))
                        .grpCh2_21.Controls.Add(chkSIU2(26))
                        ' Card 26 and its LED move from slot 19 in the 332 layout to slot 21 here,
                        ' and from ShapeContainer40 to ShapeContainer38.
                        .shpDetLED2_26.Parent = .ShapeContainer38

                        .grpCh2_22.Controls.Add(txtSIU2(27))
                        .grpCh2_22.Controls.Add(chkSIU2(27))
                        .shpDetLED2_27.Parent = .ShapeContainer37

                        .grpCh2_23.Controls.Add(txtSIU2(28))
                        .grpCh2_23.Controls.Add(chkSIU2(28))
                        .shpDetLED2_28.Parent = .ShapeContainer36

                        .grpCh2_24.Controls.Add(txtSIU2(29))
                        .grpCh2_24.Controls.Add(chkSIU2(29))
                        .shpDetLED2_29.Parent = .ShapeContainer35

                        .grpCh2_25.Controls.Add(txtSIU2(30))
                        .grpCh2_25.Controls.Add(chkSIU2(30))
                        ' Slots 25 to 28 take cards 30 to 33 in ShapeContainer149 down to 146, the
                        ' same containers the 332 layout uses for these slots.
                        .shpDetLED2_30.Parent = .ShapeContainer149

                        .grpCh2_26.Controls.Add(txtSIU2(31))
                        .grpCh2_26.Controls.Add(chkSIU2(31))
                        .shpDetLED2_31.Parent = .ShapeContainer148

                        .grpCh2_27.Controls.Add(txtSIU2(32))
                        .grpCh2_27.Controls.Add(chkSIU2(32))
                        .shpDetLED2_32.Parent = .ShapeContainer147

                        .grpCh2_28.Controls.Add(txtSIU2(33))
                        .grpCh2_28.Controls.Add(chkSIU2(33))
                        ' The last unit 2 slot takes card 33. Cards such as 36 to 40, 42 and 44
                        ' that a 332 call put into slots are not moved by this branch and stay
                        ' where they are.
                        .shpDetLED2_33.Parent = .ShapeContainer146


                    End If

                End With
            ' Units 3 to 5 ignore CabinetModel and always get 24 slots. The group width is not set
            ' here, so the panel and label sizes follow whatever width grpInputDET3 already has.
            Case SiuDevice.SiuInput3
                With FrmMain
                    ' Unit 3 never sets grpDetCtl3's visibility, so the control rows show or hide
                    ' as the form already has them.
                    .grpInputSIU3.Visible = False
                    .grpInputDET3.Visible = True
                    ' For example, a grpInputDET3 that is 240 high and 700 wide gives a 245 by 712
                    ' panel and a 712-wide label.
                    .pnlInputSiu3.Height = .grpInputDET3.Height + 5
                    .pnlInputSiu3.Width = .grpInputDET3.Width + 12
                    .lblInputSiu3.Width = .grpInputDET3.Width + 12
                    .grpInputDET3.Top = 0
                    .grpInputDET3.Left = 5
                    .grpInputDET3.BringToFront()

                    ' These rows sit one pixel higher than for units 1 and 2. Text boxes are at
                    ' 13, 33 and so on up to 113, with each checkbox one pixel below its text box.
                    For CardCount = 0 To 5
                        txtSIU3(CardCount).Left = 5
                        txtSIU3(CardCount).Top = 13 + (20 * (CardCount))
                        ' Cards 0 to 5 here get no LED row. The unit 1 and 2 loops also place
                        ' Det1led or Det2led entries at Left 137.
                        .grpDetCtl3.Controls.Add(txtSIU3(CardCount))
                        chkSIU3(CardCount).Left = 80
                        chkSIU3(CardCount).Top = 14 + (20 * (CardCount))
                        .grpDetCtl3.Controls.Add(chkSIU3(CardCount))
                    Next

                    ' Cards 56 to 59 sit at 138 to 198. Card 54 then sits 28 pixels below the last
                    ' row, at 226.
                    For CardCount = 0 To 3
                        txtSIU3(CardCount + 56).Left = 5
                        txtSIU3(CardCount + 56).Top = 138 + (20 * CardCount)
                        .grpDetCtl3.Controls.Add(txtSIU3(CardCount + 56))
                        chkSIU3(CardCount + 56).Left = 80
                        chkSIU3(CardCount + 56).Top = 139 + (20 * CardCount)
                        .grpDetCtl3.Controls.Add(chkSIU3(CardCount + 56))
                    Next
                    'now add the control display, also adds source for list view
                    txtSIU3(54).Left = 5
                    txtSIU3(54).Top = 226
                    ' Card 54's text box at 226 and checkbox at 227 are the same for all five
                    ' units. Only the rows above it shift, by one pixel, between units 1 and 2 and
                    ' units 3 to 5.
                    .grpDetCtl3.Controls.Add(txtSIU3(54))
                    chkSIU3(54).Left = 80
                    chkSIU3(54).Top = 227
                    .grpDetCtl3.Controls.Add(chkSIU3(54))

                    'add array to visible slot controls
                    For CardCount = 0 To 23
                        ' The loop index plus 6 covers cards 6 to 29, one per slot. With 24 slots,
                        ' cards 30 to 33, which units 1 and 2 place in slots 25 to 28, get no
                        ' offsets here.
                        txtSIU3(CardCount + 6).Left = 7
                        txtSIU3(CardCount + 6).Top = 14
                        chkSIU3(CardCount + 6).Left = 5
                        chkSIU3(CardCount + 6).Top = 37
                    Next

                    ' Only text boxes and checkboxes are moved for units 3 to 5. No LED shape is
                    ' reparented, so the LEDs stay in the containers they already have.
                    .grpCh3_1.Controls.Add(txtSIU3(6))
                    .grpCh3_1.Controls.Add(chkSIU3(6))

                    ' Slot n takes card n + 5 as in the unit 1 and 2 standard layouts, so slot 2
                    ' gets card 7 and slot 24 gets card 29.
                    .grpCh3_2.Controls.Add(txtSIU3(7))
                    .grpCh3_2.Controls.Add(chkSIU3(7))

                    .grpCh3_3.Controls.Add(txtSIU3(8))
                    .grpCh3_3.Controls.Add(chkSIU3(8))

                    .grpCh3_4.Controls.Add(txtSIU3(9))
                    .grpCh3_4.Controls.Add(chkSIU3(9))

                    ' No slot is cleared first. Each Add only moves the card out of its previous
                    ' parent, and anything else already in the slot stays.
                    .grpCh3_5.Controls.Add(txtSIU3(10))
                    .grpCh3_5.Controls.Add(chkSIU3(10))

                    .grpCh3_6.Controls.Add(txtSIU3(11))
                    .grpCh3_6.Controls.Add(chkSIU3(11))

                    .grpCh3_7.Controls.Add(txtSIU3(12))
                    .grpCh3_7.Controls.Add(chkSIU3(12))

                    .grpCh3_8.Controls.Add(txtSIU3(13))
                    .grpCh3_8.Controls.Add(chkSIU3(13))

                    .grpCh3_9.Controls.Add(txtSIU3(14))
                    .grpCh3_9.Controls.Add(chkSIU3(14))

                    .grpCh3_10.Controls.Add(txtSIU3(15))
                    .grpCh3_10.Controls.Add(chkSIU3(15))

                    .grpCh3_11.Controls.Add(txtSIU3(16))
                    .grpCh3_11.Controls.Add(chkSIU3(16))

                    ' Card 17 in slot 12 follows the same rule: 12 + 5 = 17.
                    .grpCh3_12.Controls.Add(txtSIU3(17))
                    .grpCh3_12.Controls.Add(chkSIU3(17))

                    .grpCh3_13.Controls.Add(txtSIU3(18))
                    .grpCh3_13.Controls.Add(chkSIU3(18))

                    .grpCh3_14.Controls.Add(txtSIU3(19))
                    .grpCh3_14.Controls.Add(chkSIU3(19))

                    .grpCh3_15.Controls.Add(txtSIU3(20))
                    .grpCh3_15.Controls.Add(chkSIU3(20))

                    .grpCh3_16.Controls.Add(txtSIU3(21))
                    .grpCh3_16.Controls.Add(chkSIU3(21))

                    .grpCh3_17.Controls.Add(txtSIU3(22))
                    .grpCh3_17.Controls.Add(chkSIU3(22))

                    .grpCh3_18.Controls.Add(txtSIU3(23))
                    .grpCh3_18.Controls.Add(chkSIU3(23))

                    .grpCh3_19.Controls.Add(txtSIU3(24))
                    .grpCh3_19.Controls.Add(chkSIU3(24))

                    .grpCh3_20.Controls.Add(txtSIU3(25))
                    .grpCh3_20.Controls.Add(chkSIU3(25))

                    .grpCh3_21.Controls.Add(txtSIU3(26))
                    .grpCh3_21.Controls.Add(chkSIU3(26))

                    .grpCh3_22.Controls.Add(txtSIU3(27))
                    .grpCh3_22.Controls.Add(chkSIU3(27))

                    .grpCh3_23.Controls.Add(txtSIU3(28))
                    .grpCh3_23.Controls.Add(chkSIU3(28))

                    ' grpCh3_24 is unit 3's last slot and takes card 29, the highest card the 0 to
                    ' 23 loop positions (23 + 6).
                    .grpCh3_24.Controls.Add(txtSIU3(29))
                    .grpCh3_24.Controls.Add(chkSIU3(29))

                End With
            ' This is the same layout as unit 3, applied to unit 4's arrays and groups.
            Case SiuDevice.SiuInput4
                With FrmMain
                    ' Unit 4's frame steps repeat unit 3's on grpInputDET4, pnlInputSiu4 and
                    ' lblInputSiu4. grpInputDET4's width is not set, so the panel follows the
                    ' width it already has.
                    .grpInputSIU4.Visible = False
                    .grpInputDET4.Visible = True
                    .pnlInputSiu4.Height = .grpInputDET4.Height + 5
                    .pnlInputSiu4.Width = .grpInputDET4.Width + 12
                    .lblInputSiu4.Width = .grpInputDET4.Width + 12
                    .grpInputDET4.Top = 0
                    .grpInputDET4.Left = 5
                    .grpInputDET4.BringToFront()

                    ' These are the same row offsets as unit 3: Top 13 + 20 × n for text boxes and
                    ' one pixel lower for checkboxes.
                    For CardCount = 0 To 5
                        txtSIU4(CardCount).Left = 5
                        txtSIU4(CardCount).Top = 13 + (20 * (CardCount))
                        ' Moving these cards into grpDetCtl4 takes them out of any slot or group
                        ' that held them before. grpDetCtl4's own visibility is not set.
                        .grpDetCtl4.Controls.Add(txtSIU4(CardCount))
                        chkSIU4(CardCount).Left = 80
                        chkSIU4(CardCount).Top = 14 + (20 * (CardCount))
                        .grpDetCtl4.Controls.Add(chkSIU4(CardCount))
                    Next

                    ' Cards 56 to 59 take Tops 138, 158, 178 and 198 with checkboxes one pixel
                    ' lower, exactly as for unit 3.
                    For CardCount = 0 To 3
                        txtSIU4(CardCount + 56).Left = 5
                        txtSIU4(CardCount + 56).Top = 138 + (20 * CardCount)
                        .grpDetCtl4.Controls.Add(txtSIU4(CardCount + 56))
                        chkSIU4(CardCount + 56).Left = 80
                        chkSIU4(CardCount + 56).Top = 139 + (20 * CardCount)
                        .grpDetCtl4.Controls.Add(chkSIU4(CardCount + 56))
                    Next
                    'now add the control display, also adds source for list view
                    txtSIU4(54).Left = 5
                    txtSIU4(54).Top = 226
                    .grpDetCtl4.Controls.Add(txtSIU4(54))
                    chkSIU4(54).Left = 80
                    chkSIU4(54).Top = 227
                    .grpDetCtl4.Controls.Add(chkSIU4(54))

                    'add array to visible slot controls
                    For CardCount = 0 To 23
                        ' Only unit 1's layouts and unit 2's 332 layout set Visible on slot cards,
                        ' so unit 4's slot cards keep whatever visibility they had.
                        txtSIU4(CardCount + 6).Left = 7
                        txtSIU4(CardCount + 6).Top = 14
                        chkSIU4(CardCount + 6).Left = 5
                        chkSIU4(CardCount + 6).Top = 37
                    Next

                    ' Slot 1 starts the card n + 5 run: grpCh4_1 gets card 6, and grpCh4_24 at the
                    ' end gets card 29.
                    .grpCh4_1.Controls.Add(txtSIU4(6))
                    .grpCh4_1.Controls.Add(chkSIU4(6))

                    .grpCh4_2.Controls.Add(txtSIU4(7))
                    .grpCh4_2.Controls.Add(chkSIU4(7))

                    .grpCh4_3.Controls.Add(txtSIU4(8))
                    .grpCh4_3.Controls.Add(chkSIU4(8))

                    .grpCh4_4.Controls.Add(txtSIU4(9))
                    .grpCh4_4.Controls.Add(chkSIU4(9))

                    .grpCh4_5.Controls.Add(txtSIU4(10))
                    .grpCh4_5.Controls.Add(chkSIU4(10))

                    .grpCh4_6.Controls.Add(txtSIU4(11))
                    .grpCh4_6.Controls.Add(chkSIU4(11))

                    .grpCh4_7.Controls.Add(txtSIU4(12))
                    .grpCh4_7.Controls.Add(chkSIU4(12))

                    .grpCh4_8.Controls.Add(txtSIU4(13))
                    .grpCh4_8.Controls.Add(chkSIU4(13))

                    .grpCh4_9.Controls.Add(txtSIU4(14))
                    .grpCh4_9.Controls.Add(chkSIU4(14))

                    .grpCh4_10.Controls.Add(txtSIU4(15))
                    .grpCh4_10.Controls.Add(chkSIU4(15))

                    .grpCh4_11.Controls.Add(txtSIU4(16))
                    .grpCh4_11.Controls.Add(chkSIU4(16))

                    .grpCh4_12.Controls.Add(txtSIU4(17))
                    .grpCh4_12.Controls.Add(chkSIU4(17))

                    .grpCh4_13.Controls.Add(txtSIU4(18))
                    .grpCh4_13.Controls.Add(chkSIU4(18))

                    .grpCh4_14.Controls.Add(txtSIU4(19))
                    .grpCh4_14.Controls.Add(chkSIU4(19))

                    .grpCh4_15.Controls.Add(txtSIU4(20))
                    .grpCh4_15.Controls.Add(chkSIU4(20))

                    ' Slot 16 gets card 21 (16 + 5). A control has one parent, so this Add moves
                    ' both controls out of wherever they were.
                    .grpCh4_16.Controls.Add(txtSIU4(21))
                    .grpCh4_16.Controls.Add(chkSIU4(21))

                    .grpCh4_17.Controls.Add(txtSIU4(22))
                    .grpCh4_17.Controls.Add(chkSIU4(22))

                    .grpCh4_18.Controls.Add(txtSIU4(23))
                    .grpCh4_18.Controls.Add(chkSIU4(23))

                    .grpCh4_19.Controls.Add(txtSIU4(24))
                    .grpCh4_19.Controls.Add(chkSIU4(24))

                    .grpCh4_20.Controls.Add(txtSIU4(25))
                    .grpCh4_20.Controls.Add(chkSIU4(25))

                    .grpCh4_21.Controls.Add(txtSIU4(26))
                    .grpCh4_21.Controls.Add(chkSIU4(26))

                    .grpCh4_22.Controls.Add(txtSIU4(27))
                    .grpCh4_22.Controls.Add(chkSIU4(27))

                    .grpCh4_23.Controls.Add(txtSIU4(28))
                    .grpCh4_23.Controls.Add(chkSIU4(28))

                    ' Unit 4's last slot takes card 29, so its 24 slots hold cards 6 to 29 and no
                    ' LED shapes are moved.
                    .grpCh4_24.Controls.Add(txtSIU4(29))
                    .grpCh4_24.Controls.Add(chkSIU4(29))

                End With
            ' This is the same layout as unit 3, applied to unit 5's arrays and groups.
            Case SiuDevice.SiuInput5
                With FrmMain
                    ' Unit 5 repeats unit 4's frame steps on its own controls. grpInputDET5's
                    ' width is not set, so the panel follows the width the group already has.
                    .grpInputSIU5.Visible = False
                    .grpInputDET5.Visible = True
                    .pnlInputSiu5.Height = .grpInputDET5.Height + 5
                    .pnlInputSiu5.Width = .grpInputDET5.Width + 12
                    .lblInputSiu5.Width = .grpInputDET5.Width + 12
                    .grpInputDET5.Top = 0
                    .grpInputDET5.Left = 5
                    .grpInputDET5.BringToFront()

                    ' These are the same row offsets as units 3 and 4, with card 5's text box at
                    ' Top 113.
                    For CardCount = 0 To 5
                        txtSIU5(CardCount).Left = 5
                        txtSIU5(CardCount).Top = 13 + (20 * (CardCount))
                        .grpDetCtl5.Controls.Add(txtSIU5(CardCount))
                        chkSIU5(CardCount).Left = 80
                        chkSIU5(CardCount).Top = 14 + (20 * (CardCount))
                        .grpDetCtl5.Controls.Add(chkSIU5(CardCount))
                    Next

                    ' Units 3 to 5 each repeat these row values in their own block, so an offset
                    ' changed in one block does not reach the other two.
                    For CardCount = 0 To 3
                        txtSIU5(CardCount + 56).Left = 5
                        txtSIU5(CardCount + 56).Top = 138 + (20 * CardCount)
                        .grpDetCtl5.Controls.Add(txtSIU5(CardCount + 56))
                        chkSIU5(CardCount + 56).Left = 80
                        chkSIU5(CardCount + 56).Top = 139 + (20 * CardCount)
                        .grpDetCtl5.Controls.Add(chkSIU5(CardCount + 56))
                    Next
                    'now add the control display, also adds source for list view
                    txtSIU5(54).Left = 5
                    txtSIU5(54).Top = 226
                    .grpDetCtl5.Controls.Add(txtSIU5(54))
                    chkSIU5(54).Left = 80
                    chkSIU5(54).Top = 227
                    .grpDetCtl5.Controls.Add(chkSIU5(54))

                    'add array to visible slot controls
                    For CardCount = 0 To 23
                        ' Cards 6 to 29 get slot offsets. Cards 30 to 53 of txtSIU5 and chkSIU5
                        ' are neither positioned nor moved by this branch.
                        txtSIU5(CardCount + 6).Left = 7
                        txtSIU5(CardCount + 6).Top = 14
                        chkSIU5(CardCount + 6).Left = 5
                        chkSIU5(CardCount + 6).Top = 37
                    Next

                    .grpCh5_1.Controls.Add(txtSIU5(6))
                    .grpCh5_1.Controls.Add(chkSIU5(6))

                    .grpCh5_2.Controls.Add(txtSIU5(7))
                    .grpCh5_2.Controls.Add(chkSIU5(7))

                    .grpCh5_3.Controls.Add(txtSIU5(8))
                    .grpCh5_3.Controls.Add(chkSIU5(8))

                    .grpCh5_4.Controls.Add(txtSIU5(9))
                    .grpCh5_4.Controls.Add(chkSIU5(9))

                    .grpCh5_5.Controls.Add(txtSIU5(10))
                    .grpCh5_5.Controls.Add(chkSIU5(10))

                    .grpCh5_6.Controls.Add(txtSIU5(11))
                    .grpCh5_6.Controls.Add(chkSIU5(11))

                    .grpCh5_7.Controls.Add(txtSIU5(12))
                    .grpCh5_7.Controls.Add(chkSIU5(12))

                    ' Slot 8 gets card 13 (8 + 5), with no shape container or LED step, as for
                    ' units 3 and 4.
                    .grpCh5_8.Controls.Add(txtSIU5(13))
                    .grpCh5_8.Controls.Add(chkSIU5(13))

                    .grpCh5_9.Controls.Add(txtSIU5(14))
                    .grpCh5_9.Controls.Add(chkSIU5(14))

                    .grpCh5_10.Controls.Add(txtSIU5(15))
                    .grpCh5_10.Controls.Add(chkSIU5(15))

                    .grpCh5_11.Controls.Add(txtSIU5(16))
                    .grpCh5_11.Controls.Add(chkSIU5(16))

                    .grpCh5_12.Controls.Add(txtSIU5(17))
                    .grpCh5_12.Controls.Add(chkSIU5(17))

                    .grpCh5_13.Controls.Add(txtSIU5(18))
                    .grpCh5_13.Controls.Add(chkSIU5(18))

                    .grpCh5_14.Controls.Add(txtSIU5(19))
                    .grpCh5_14.Controls.Add(chkSIU5(19))

                    .grpCh5_15.Controls.Add(txtSIU5(20))
                    .grpCh5_15.Controls.Add(chkSIU5(20))

                    .grpCh5_16.Controls.Add(txtSIU5(21))
                    .grpCh5_16.Controls.Add(chkSIU5(21))

                    .grpCh5_17.Controls.Add(txtSIU5(22))
                    .grpCh5_17.Controls.Add(chkSIU5(22))

                    .grpCh5_18.Controls.Add(txtSIU5(23))
                    .grpCh5_18.Controls.Add(chkSIU5(23))

                    .grpCh5_19.Controls.Add(txtSIU5(24))
                    .grpCh5_19.Controls.Add(chkSIU5(24))

                    .grpCh5_20.Controls.Add(txtSIU5(25))
                    .grpCh5_20.Controls.Add(chkSIU5(25))

                    .grpCh5_21.Controls.Add(txtSIU5(26))
                    .grpCh5_21.Controls.Add(chkSIU5(26))

                    .grpCh5_22.Controls.Add(txtSIU5(27))
                    .grpCh5_22.Controls.Add(chkSIU5(27))

                    .grpCh5_23.Controls.Add(txtSIU5(28))
                    .grpCh5_23.Controls.Add(chkSIU5(28))

                    ' grpCh5_24 takes card 29. This is the last placement in the method, and no
                    ' step after it changes visibility or size.
                    .grpCh5_24.Controls.Add(txtSIU5(29))
                    .grpCh5_24.Controls.Add(chkSIU5(29))
                End With

        End Select

    End Sub

#End Region

End Module
