' Connects each checkbox's CheckedChanged event to one of a few shared routines, passing a fixed
' integer index so the shared routine can tell which box changed. It also lets three title labels
' be dragged with the mouse, carrying their panels along. Within each group of boxes the indexes
' follow simple arithmetic, so a new box must get the index its position in the sequence implies.
' All three labels share the x, y and Newpoint fields for dragging: MouseDown on a label records
' the cursor offset, and later MouseMove events reuse it. Clicking a label raises it, its panel
' and its group box above sibling controls.
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ' Points for last mouse position

    Private Sub ChkTfYel13_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfYel13.CheckedChanged
        ' The red, yellow and green boxes map to index 3 × (number − 1), plus 0 for red, 1 for
        ' yellow and 2 for green. For example, yellow 13 gives 3 × 12 + 1 = 37. Every box in this
        ' family sends its index to the same ChkBiuCh_CheckedChanged routine, so two boxes given
        ' the same index could not be told apart there.
        ChkBiuCh_CheckedChanged(37)
    End Sub

    ''' <summary>
    ''' Green 13 is 3 × 12 + 2 = 38, one above yellow 13, so the three colours of one number sit in
    ''' consecutive indexes.
    ''' </summary>
    Private Sub ChkTfGrn13_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfGrn13.CheckedChanged
        ChkBiuCh_CheckedChanged(38)
    End Sub

    ''' <summary>
    ''' Red 14 starts the next group at 3 × 13 = 39, directly after green 13 at 38, so the numbered
    ''' groups of three run without gaps.
    ''' </summary>
    Private Sub ChkTfRed14_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfRed14.CheckedChanged
        ChkBiuCh_CheckedChanged(39)
    End Sub

    Private Sub ChkTfYel14_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfYel14.CheckedChanged
        ChkBiuCh_CheckedChanged(40)
    End Sub

    Private Sub ChkTfGrn14_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfGrn14.CheckedChanged
        ChkBiuCh_CheckedChanged(41)
    End Sub

    Private Sub ChkTfRed15_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfRed15.CheckedChanged
        ChkBiuCh_CheckedChanged(42)
    End Sub

    Private Sub ChkTfYel15_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfYel15.CheckedChanged
        ChkBiuCh_CheckedChanged(43)
    End Sub

    ''' <summary>
    ''' Green 15 is 3 × 14 + 2 = 44, and red 16 continues at 45.
    ''' </summary>
    Private Sub ChkTfGrn15_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfGrn15.CheckedChanged
        ChkBiuCh_CheckedChanged(44)
    End Sub

    Private Sub ChkTfRed16_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfRed16.CheckedChanged
        ChkBiuCh_CheckedChanged(45)
    End Sub

    ''' <summary>
    ''' The lower-case start of this handler name has no effect, because the Handles clause alone
    ''' binds it to the yellow 16 box. Its index 46 fits the same formula, 3 × 15 + 1.
    ''' </summary>
    Private Sub chkTfYel16_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfYel16.CheckedChanged
        ChkBiuCh_CheckedChanged(46)
    End Sub

    ''' <summary>
    ''' At 3 × 15 + 2 = 47, this is the highest index any handler here sends to
    ''' ChkBiuCh_CheckedChanged.
    ''' </summary>
    Private Sub ChkTfGrn16_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfGrn16.CheckedChanged
        ChkBiuCh_CheckedChanged(47)
    End Sub

    ''' <summary>
    ''' Red 8 follows the same formula, 3 × 7 = 21, so these three handlers fill indexes 21 to 23 of
    ''' the same range even though they sit apart from the handlers for 13 to 16.
    ''' </summary>
    Private Sub chkTfRed8_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfRed8.CheckedChanged
        ChkBiuCh_CheckedChanged(21)
    End Sub

    Private Sub chkTfYel8_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfYel8.CheckedChanged
        ChkBiuCh_CheckedChanged(22)
    End Sub

    ''' <summary>
    ''' The mixed-case handler name does not matter; the Handles clause binds it to the green 8 box,
    ''' which sends 3 × 7 + 2 = 23.
    ''' </summary>
    Private Sub chktFGrn8_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfGrn8.CheckedChanged
        ChkBiuCh_CheckedChanged(23)
    End Sub

    ''' <summary>
    ''' The first unit's IO boxes are numbered 10 to 24 and send number − 10, giving indexes 0 to
    ''' 14. For example, IO1_17 sends 7. Because the numbering here starts at 10, the offset is 10,
    ''' unlike the third and fourth units, whose IO boxes start at 1.
    ''' </summary>
    Private Sub chkBiuIO1_10_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO1_10.CheckedChanged
        ChkBIU1_CheckedChanged(0)
    End Sub

    Private Sub chkBiuIO1_11_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO1_11.CheckedChanged
        ChkBIU1_CheckedChanged(1)
    End Sub

    Private Sub chkBiuIO1_12_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO1_12.CheckedChanged
        ChkBIU1_CheckedChanged(2)
    End Sub

    Private Sub chkBiuIO1_13_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO1_13.CheckedChanged
        ChkBIU1_CheckedChanged(3)
    End Sub

    Private Sub chkBiuIO1_14_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO1_14.CheckedChanged
        ChkBIU1_CheckedChanged(4)
    End Sub

    Private Sub chkBiuIO1_15_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO1_15.CheckedChanged
        ChkBIU1_CheckedChanged(5)
    End Sub

    Private Sub chkBiuIO1_16_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO1_16.CheckedChanged
        ChkBIU1_CheckedChanged(6)
    End Sub

    Private Sub chkBiuIO1_17_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO1_17.CheckedChanged
        ChkBIU1_CheckedChanged(7)
    End Sub

    Private Sub chkBiuIO1_18_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO1_18.CheckedChanged
        ChkBIU1_CheckedChanged(8)
    End Sub

    ''' <summary>
    ''' IO1_19 sends 19 − 10 = 9, keeping the one-to-one run from 0 upward.
    ''' </summary>
    Private Sub chkBiuIO1_19_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO1_19.CheckedChanged
        ChkBIU1_CheckedChanged(9)
    End Sub

    Private Sub chkBiuIO1_20_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO1_20.CheckedChanged
        ChkBIU1_CheckedChanged(10)
    End Sub

    Private Sub chkBiuIO1_21_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO1_21.CheckedChanged
        ChkBIU1_CheckedChanged(11)
    End Sub

    Private Sub chkBiuIO1_22_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO1_22.CheckedChanged
        ChkBIU1_CheckedChanged(12)
    End Sub

    Private Sub chkBiuIO1_23_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO1_23.CheckedChanged
        ChkBIU1_CheckedChanged(13)
    End Sub

    Private Sub chkBiuIO1_24_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO1_24.CheckedChanged
        ChkBIU1_CheckedChanged(14)
    End Sub

    ''' <summary>
    ''' Input boxes 1 to 8 of the first unit continue after the IO block at indexes 15 to 22, that
    ''' is, number + 14. For example, I1_5 sends 19.
    ''' </summary>
    Private Sub chkBiuI1_1_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuI1_1.CheckedChanged
        ChkBIU1_CheckedChanged(15)
    End Sub

    Private Sub chkBiuI1_2_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuI1_2.CheckedChanged
        ChkBIU1_CheckedChanged(16)
    End Sub

    Private Sub chkBiuI1_3_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuI1_3.CheckedChanged
        ChkBIU1_CheckedChanged(17)
    End Sub

    Private Sub chkBiuI1_4_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuI1_4.CheckedChanged
        ChkBIU1_CheckedChanged(18)
    End Sub

    ''' <summary>
    ''' I1_5 sends 5 + 14 = 19, and I1_8 ends the run at 22.
    ''' </summary>
    Private Sub chkBiuI1_5_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuI1_5.CheckedChanged
        ChkBIU1_CheckedChanged(19)
    End Sub

    Private Sub chkBiuI1_6_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuI1_6.CheckedChanged
        ChkBIU1_CheckedChanged(20)
    End Sub

    Private Sub chkBiuI1_7_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuI1_7.CheckedChanged
        ChkBIU1_CheckedChanged(21)
    End Sub

    Private Sub chkBiuI1_8_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuI1_8.CheckedChanged
        ChkBIU1_CheckedChanged(22)
    End Sub

    ''' <summary>
    ''' Each opto box sends number − 1, so a unit's four boxes cover indexes 0 to 3. The unit is
    ''' chosen by which routine is called (ChkBiu1OutOpto, ChkBiu2OutOpto or ChkBiu3OutOpto), not by
    ''' the index.
    ''' </summary>
    Private Sub chkBiuOpto1_1_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuOpto1_1.CheckedChanged
        ChkBiu1OutOpto_CheckedChanged(0)
    End Sub

    Private Sub chkBiuOpto1_2_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuOpto1_2.CheckedChanged
        ChkBiu1OutOpto_CheckedChanged(1)
    End Sub

    Private Sub chkBiuOpto1_3_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuOpto1_3.CheckedChanged
        ChkBiu1OutOpto_CheckedChanged(2)
    End Sub

    Private Sub chkBiuOpto1_4_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuOpto1_4.CheckedChanged
        ChkBiu1OutOpto_CheckedChanged(3)
    End Sub

    ''' <summary>
    ''' The second unit's opto boxes reuse indexes 0 to 3, since they go to a separate routine from
    ''' the first unit's.
    ''' </summary>
    Private Sub chkBiuOpto2_1_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuOpto2_1.CheckedChanged
        ChkBiu2OutOpto_CheckedChanged(0)
    End Sub

    Private Sub chkBiuOpto2_2_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuOpto2_2.CheckedChanged
        ChkBiu2OutOpto_CheckedChanged(1)
    End Sub

    Private Sub chkBiuOpto2_3_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuOpto2_3.CheckedChanged
        ChkBiu2OutOpto_CheckedChanged(2)
    End Sub

    ''' <summary>
    ''' Opto2_4 sends 3, the top of the 0 to 3 range shared by each unit's opto routine.
    ''' </summary>
    Private Sub chkBiuOpto2_4_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuOpto2_4.CheckedChanged
        ChkBiu2OutOpto_CheckedChanged(3)
    End Sub

    ''' <summary>
    ''' The third unit's opto boxes also send 0 to 3, sent to their own routine.
    ''' </summary>
    Private Sub chkBiuOpto3_1_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuOpto3_1.CheckedChanged
        ChkBiu3OutOpto_CheckedChanged(0)
    End Sub

    Private Sub chkBiuOpto3_2_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuOpto3_2.CheckedChanged
        ChkBiu3OutOpto_CheckedChanged(1)
    End Sub

    Private Sub chkBiuOpto3_3_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuOpto3_3.CheckedChanged
        ChkBiu3OutOpto_CheckedChanged(2)
    End Sub

    Private Sub chkBiuOpto3_4_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuOpto3_4.CheckedChanged
        ChkBiu3OutOpto_CheckedChanged(3)
    End Sub

    ''' <summary>
    ''' BringToFront moves a control to the top of its parent's z-order. The calls run label, then
    ''' panel, then group box, so where these controls share a parent the group box ends on top, the
    ''' panel under it and the label under both.
    ''' </summary>
    Private Sub lblTfBiu2_Click(sender As Object, e As EventArgs) Handles lblTfBiu2.Click
        lblTfBiu2.BringToFront()
        pnlTfBiu2.BringToFront()
        grpTfbiu2.BringToFront()
    End Sub

    ''' <summary>
    ''' Stores the offset from the label's top-left corner to the cursor. Control.MousePosition is
    ''' in screen coordinates while Location is relative to the parent, and MouseMove subtracts this
    ''' offset from a later screen position. That cancels the difference between the two systems and
    ''' moves the label by exactly the cursor's travel. Example: with the cursor at screen (300,
    ''' 200) and the label at (250, 180), the offset is x = 50 and y = 20.
    ''' </summary>
    Private Sub lblTfBiu2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTfBiu2.MouseDown
        x = Control.MousePosition.X - lblTfBiu2.Location.X
        y = Control.MousePosition.Y - lblTfBiu2.Location.Y
    End Sub

    ''' <summary>
    ''' Runs only while the left button is held, so moving the mouse without a press never moves
    ''' anything. It uses x and y from the most recent MouseDown. Because those fields are shared
    ''' with the other two draggable labels, the offset is correct only when the press began on this
    ''' label.
    ''' </summary>
    Private Sub lblTfBiu2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTfBiu2.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Continuing the MouseDown example, moving the cursor to screen (400, 230) gives
            ' Newpoint (350, 210), so the label shifts 100 right and 30 down, matching the
            ' cursor's travel.
            Newpoint = Control.MousePosition
            Newpoint.X -= x
            Newpoint.Y -= y
            'MenuBar is outside of formrange
            If Newpoint.Y < MenuStrip1.Height Then
                ' Limits the top edge to the menu strip's height so the label cannot be dragged up
                ' under the menu. With a 24-pixel strip, a computed Y of 10 becomes 24. Only the
                ' top edge is limited; X and the bottom are left unbounded.
                Newpoint.Y = MenuStrip1.Height
            End If
            ' The label is placed at the limited point first, so the panel below is positioned
            ' from the same adjusted value.
            lblTfBiu2.Location = Newpoint
            'Adjust for label height so it physically moves under the cursor
            Newpoint.Y += 18
            ' The panel keeps the label's X and sits 18 pixels below the label's top edge, so a
            ' label at Y 24 puts the panel at Y 42. The 18 is tied to the label's height, so
            ' changing one without the other leaves a gap or an overlap.
            pnlTfBiu2.Location = Newpoint
            ' Processes pending window messages so the moved label and panel repaint during the
            ' drag, not only after the mouse stops.
            System.Windows.Forms.Application.DoEvents()
        End If
    End Sub


    ''' <summary>
    ''' Uses the same raise order as the second unit's label, with the group box called last so it
    ''' ends on top.
    ''' </summary>
    Private Sub lblTfBiu3_Click(sender As Object, e As EventArgs) Handles lblTfBiu3.Click
        lblTfBiu3.BringToFront()
        pnlTfBiu3.BringToFront()
        grpTfBiu3.BringToFront()
    End Sub

    ''' <summary>
    ''' Same raise order for the fourth unit's label, panel and group box.
    ''' </summary>
    Private Sub lblTfBiu4_Click(sender As Object, e As EventArgs) Handles lblTfBiu4.Click
        lblTfBiu4.BringToFront()
        pnlTfBiu4.BringToFront()
        grpTfBIU4.BringToFront()
    End Sub

    ''' <summary>
    ''' Records the third label's offset into the shared x and y fields, replacing any value left
    ''' from another label.
    ''' </summary>
    Private Sub lblTfBiu3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTfBiu3.MouseDown
        x = Control.MousePosition.X - lblTfBiu3.Location.X
        y = Control.MousePosition.Y - lblTfBiu3.Location.Y
    End Sub

    ''' <summary>
    ''' Records the fourth label's offset into the same shared fields, so only the label pressed
    ''' last has a valid offset.
    ''' </summary>
    Private Sub lblTfBiu4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTfBiu4.MouseDown
        x = Control.MousePosition.X - lblTfBiu4.Location.X
        y = Control.MousePosition.Y - lblTfBiu4.Location.Y
    End Sub

    ''' <summary>
    ''' Same drag steps as for the second label, applied to the third label and its panel. The menu
    ''' limit and the 18-pixel panel offset are identical.
    ''' </summary>
    Private Sub lblTfBiu3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTfBiu3.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Newpoint = Control.MousePosition
            Newpoint.X -= x
            Newpoint.Y -= y
            'MenuBar is outside of formrange
            If Newpoint.Y < MenuStrip1.Height Then
                Newpoint.Y = MenuStrip1.Height
            End If
            lblTfBiu3.Location = Newpoint
            'Adjust for label height so it physically moves under the cursor
            Newpoint.Y += 18
            pnlTfBiu3.Location = Newpoint
            System.Windows.Forms.Application.DoEvents()
        End If
    End Sub
    ''' <summary>
    ''' Same drag steps again for the fourth label and panel, reading the offset stored by that
    ''' label's MouseDown.
    ''' </summary>
    Private Sub lblTfBiu4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTfBiu4.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Newpoint = Control.MousePosition
            Newpoint.X -= x
            Newpoint.Y -= y
            'MenuBar is outside of formrange
            If Newpoint.Y < MenuStrip1.Height Then
                Newpoint.Y = MenuStrip1.Height
            End If
            lblTfBiu4.Location = Newpoint
            'Adjust for label height so it physically moves under the cursor
            Newpoint.Y += 18
            pnlTfBiu4.Location = Newpoint
            System.Windows.Forms.Application.DoEvents()
        End If
    End Sub


    ''' <summary>
    ''' The second unit's input boxes 1 to 8 map to 15 to 22 (number + 14), the same layout as the
    ''' first unit's but sent to ChkBIU2_CheckedChanged.
    ''' </summary>
    Private Sub chkbiuI2_1_CheckedChanged(sender As Object, e As EventArgs) Handles chkbiuI2_1.CheckedChanged
        ChkBIU2_CheckedChanged(15)
    End Sub

    Private Sub chkbiuI2_2_CheckedChanged(sender As Object, e As EventArgs) Handles chkbiuI2_2.CheckedChanged
        ChkBIU2_CheckedChanged(16)
    End Sub

    Private Sub chkbiuI2_3_CheckedChanged(sender As Object, e As EventArgs) Handles chkbiuI2_3.CheckedChanged
        ChkBIU2_CheckedChanged(17)
    End Sub

    Private Sub chkbiuI2_4_CheckedChanged(sender As Object, e As EventArgs) Handles chkbiuI2_4.CheckedChanged
        ChkBIU2_CheckedChanged(18)
    End Sub

    Private Sub chkbiuI2_5_CheckedChanged(sender As Object, e As EventArgs) Handles chkbiuI2_5.CheckedChanged
        ChkBIU2_CheckedChanged(19)
    End Sub

    Private Sub chkbiuI2_6_CheckedChanged(sender As Object, e As EventArgs) Handles chkbiuI2_6.CheckedChanged
        ChkBIU2_CheckedChanged(20)
    End Sub

    Private Sub chkbiuI2_7_CheckedChanged(sender As Object, e As EventArgs) Handles chkbiuI2_7.CheckedChanged
        ChkBIU2_CheckedChanged(21)
    End Sub

    Private Sub chkbiuI2_8_CheckedChanged(sender As Object, e As EventArgs) Handles chkbiuI2_8.CheckedChanged
        ChkBIU2_CheckedChanged(22)
    End Sub

    ''' <summary>
    ''' The second unit's IO boxes 10 to 24 map to 0 to 14 (number − 10), like the first unit's. For
    ''' example, IO2_24 sends 14.
    ''' </summary>
    Private Sub chkbiuIO2_10_CheckedChanged(sender As Object, e As EventArgs) Handles chkbiuIO2_10.CheckedChanged
        ChkBIU2_CheckedChanged(0)
    End Sub

    Private Sub chkbiuIO2_11_CheckedChanged(sender As Object, e As EventArgs) Handles chkbiuIO2_11.CheckedChanged
        ChkBIU2_CheckedChanged(1)
    End Sub

    Private Sub chkbiuIO2_12_CheckedChanged(sender As Object, e As EventArgs) Handles chkbiuIO2_12.CheckedChanged
        ChkBIU2_CheckedChanged(2)
    End Sub

    Private Sub chkbiuIO2_13_CheckedChanged(sender As Object, e As EventArgs) Handles chkbiuIO2_13.CheckedChanged
        ChkBIU2_CheckedChanged(3)
    End Sub

    Private Sub chkbiuIO2_14_CheckedChanged(sender As Object, e As EventArgs) Handles chkbiuIO2_14.CheckedChanged
        ChkBIU2_CheckedChanged(4)
    End Sub

    Private Sub chkbiuIO2_15_CheckedChanged(sender As Object, e As EventArgs) Handles chkbiuIO2_15.CheckedChanged
        ChkBIU2_CheckedChanged(5)
    End Sub

    Private Sub chkbiuIO2_16_CheckedChanged(sender As Object, e As EventArgs) Handles chkbiuIO2_16.CheckedChanged
        ChkBIU2_CheckedChanged(6)
    End Sub

    Private Sub chkbiuIO2_17_CheckedChanged(sender As Object, e As EventArgs) Handles chkbiuIO2_17.CheckedChanged
        ChkBIU2_CheckedChanged(7)
    End Sub

    Private Sub chkbiuIO2_18_CheckedChanged(sender As Object, e As EventArgs) Handles chkbiuIO2_18.CheckedChanged
        ChkBIU2_CheckedChanged(8)
    End Sub

    Private Sub chkbiuIO2_19_CheckedChanged(sender As Object, e As EventArgs) Handles chkbiuIO2_19.CheckedChanged
        ChkBIU2_CheckedChanged(9)
    End Sub

    Private Sub chkbiuIO2_20_CheckedChanged(sender As Object, e As EventArgs) Handles chkbiuIO2_20.CheckedChanged
        ChkBIU2_CheckedChanged(10)
    End Sub

    Private Sub chkbiuIO2_21_CheckedChanged(sender As Object, e As EventArgs) Handles chkbiuIO2_21.CheckedChanged
        ChkBIU2_CheckedChanged(11)
    End Sub

    Private Sub chkbiuIO2_22_CheckedChanged(sender As Object, e As EventArgs) Handles chkbiuIO2_22.CheckedChanged
        ChkBIU2_CheckedChanged(12)
    End Sub

    Private Sub chkbiuIO2_23_CheckedChanged(sender As Object, e As EventArgs) Handles chkbiuIO2_23.CheckedChanged
        ChkBIU2_CheckedChanged(13)
    End Sub

    Private Sub chkbiuIO2_24_CheckedChanged(sender As Object, e As EventArgs) Handles chkbiuIO2_24.CheckedChanged
        ChkBIU2_CheckedChanged(14)
    End Sub

    ''' <summary>
    ''' The fourth unit's output boxes 1 to 15 map to number − 1, indexes 0 to 14. These are the
    ''' slots the first two units give to their IO boxes.
    ''' </summary>
    Private Sub chkBiuO4_1_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuO4_1.CheckedChanged
        ChkBIU4_CheckedChanged(0)
    End Sub

    Private Sub chkBiuO4_2_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuO4_2.CheckedChanged
        ChkBIU4_CheckedChanged(1)
    End Sub

    Private Sub chkBiuO4_3_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuO4_3.CheckedChanged
        ChkBIU4_CheckedChanged(2)
    End Sub

    Private Sub chkBiuO4_4_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuO4_4.CheckedChanged
        ChkBIU4_CheckedChanged(3)
    End Sub

    Private Sub chkBiuO4_5_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuO4_5.CheckedChanged
        ChkBIU4_CheckedChanged(4)
    End Sub

    Private Sub chkBiuO4_6_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuO4_6.CheckedChanged
        ChkBIU4_CheckedChanged(5)
    End Sub

    Private Sub chkBiuO4_7_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuO4_7.CheckedChanged
        ChkBIU4_CheckedChanged(6)
    End Sub

    Private Sub chkBiuO4_8_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuO4_8.CheckedChanged
        ChkBIU4_CheckedChanged(7)
    End Sub

    ''' <summary>
    ''' O4_9 sends 8, continuing the number − 1 run.
    ''' </summary>
    Private Sub chkBiuO4_9_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuO4_9.CheckedChanged
        ChkBIU4_CheckedChanged(8)
    End Sub

    Private Sub chkBiuO4_10_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuO4_10.CheckedChanged
        ChkBIU4_CheckedChanged(9)
    End Sub

    Private Sub chkBiuO4_11_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuO4_11.CheckedChanged
        ChkBIU4_CheckedChanged(10)
    End Sub

    Private Sub chkBiuO4_12_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuO4_12.CheckedChanged
        ChkBIU4_CheckedChanged(11)
    End Sub

    Private Sub chkBiuO4_13_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuO4_13.CheckedChanged
        ChkBIU4_CheckedChanged(12)
    End Sub

    Private Sub chkBiuO4_14_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuO4_14.CheckedChanged
        ChkBIU4_CheckedChanged(13)
    End Sub

    Private Sub chkBiuO4_15_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuO4_15.CheckedChanged
        ChkBIU4_CheckedChanged(14)
    End Sub

    ''' <summary>
    ''' The fourth unit's inputs 1 to 8 map to number + 38, indexes 39 to 46. I4_1 sends 39, right
    ''' after the IO block that ends at 38.
    ''' </summary>
    Private Sub chkBiuI4_1_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuI4_1.CheckedChanged
        ChkBIU4_CheckedChanged(39)
    End Sub

    Private Sub chkBiuI4_2_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuI4_2.CheckedChanged
        ChkBIU4_CheckedChanged(40)
    End Sub

    Private Sub chkBiuI4_3_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuI4_3.CheckedChanged
        ChkBIU4_CheckedChanged(41)
    End Sub

    Private Sub chkBiuI4_4_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuI4_4.CheckedChanged
        ChkBIU4_CheckedChanged(42)
    End Sub

    Private Sub chkBiuI4_5_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuI4_5.CheckedChanged
        ChkBIU4_CheckedChanged(43)
    End Sub

    Private Sub chkBiuI4_6_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuI4_6.CheckedChanged
        ChkBIU4_CheckedChanged(44)
    End Sub

    Private Sub chkBiuI4_7_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuI4_7.CheckedChanged
        ChkBIU4_CheckedChanged(45)
    End Sub

    Private Sub chkBiuI4_8_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuI4_8.CheckedChanged
        ChkBIU4_CheckedChanged(46)
    End Sub

    ''' <summary>
    ''' The third unit's IO boxes start at 1 and map to number + 14, so IO3_1 sends 15 and IO3_24
    ''' sends 38. Indexes 0 to 14 belong to the output boxes.
    ''' </summary>
    Private Sub chkBiuIO3_1_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO3_1.CheckedChanged
        ChkBIU3_CheckedChanged(15)
    End Sub

    Private Sub chkBiuIO3_2_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO3_2.CheckedChanged
        ChkBIU3_CheckedChanged(16)
    End Sub

    Private Sub chkBiuIO3_3_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO3_3.CheckedChanged
        ChkBIU3_CheckedChanged(17)
    End Sub

    Private Sub chkBiuIO3_4_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO3_4.CheckedChanged
        ChkBIU3_CheckedChanged(18)
    End Sub

    Private Sub chkBiuIO3_5_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO3_5.CheckedChanged
        ChkBIU3_CheckedChanged(19)
    End Sub

    Private Sub chkBiuIO3_6_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO3_6.CheckedChanged
        ChkBIU3_CheckedChanged(20)
    End Sub

    Private Sub chkBiuIO3_7_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO3_7.CheckedChanged
        ChkBIU3_CheckedChanged(21)
    End Sub

    Private Sub chkBiuIO3_8_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO3_8.CheckedChanged
        ChkBIU3_CheckedChanged(22)
    End Sub

    Private Sub chkBiuIO3_9_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO3_9.CheckedChanged
        ChkBIU3_CheckedChanged(23)
    End Sub

    Private Sub chkBiuIO3_10_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO3_10.CheckedChanged
        ChkBIU3_CheckedChanged(24)
    End Sub

    Private Sub chkBiuIO3_11_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO3_11.CheckedChanged
        ChkBIU3_CheckedChanged(25)
    End Sub

    Private Sub chkBiuIO3_12_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO3_12.CheckedChanged
        ChkBIU3_CheckedChanged(26)
    End Sub

    Private Sub chkBiuIO3_13_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO3_13.CheckedChanged
        ChkBIU3_CheckedChanged(27)
    End Sub

    Private Sub chkBiuIO3_14_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO3_14.CheckedChanged
        ChkBIU3_CheckedChanged(28)
    End Sub

    Private Sub chkBiuIO3_15_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO3_15.CheckedChanged
        ChkBIU3_CheckedChanged(29)
    End Sub

    ''' <summary>
    ''' IO3_16 sends 16 + 14 = 30.
    ''' </summary>
    Private Sub chkBiuIO3_16_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO3_16.CheckedChanged
        ChkBIU3_CheckedChanged(30)
    End Sub

    Private Sub chkBiuIO3_17_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO3_17.CheckedChanged
        ChkBIU3_CheckedChanged(31)
    End Sub

    Private Sub chkBiuIO3_18_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO3_18.CheckedChanged
        ChkBIU3_CheckedChanged(32)
    End Sub

    Private Sub chkBiuIO3_19_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO3_19.CheckedChanged
        ChkBIU3_CheckedChanged(33)
    End Sub

    Private Sub chkBiuIO3_20_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO3_20.CheckedChanged
        ChkBIU3_CheckedChanged(34)
    End Sub

    Private Sub chkBiuIO3_21_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO3_21.CheckedChanged
        ChkBIU3_CheckedChanged(35)
    End Sub

    Private Sub chkBiuIO3_22_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO3_22.CheckedChanged
        ChkBIU3_CheckedChanged(36)
    End Sub

    Private Sub chkBiuIO3_23_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO3_23.CheckedChanged
        ChkBIU3_CheckedChanged(37)
    End Sub

    Private Sub chkBiuIO3_24_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO3_24.CheckedChanged
        ChkBIU3_CheckedChanged(38)
    End Sub

    ''' <summary>
    ''' The fourth unit's IO boxes use the same number + 14 mapping as the third unit's, covering
    ''' indexes 15 to 38.
    ''' </summary>
    Private Sub chkBiuIO4_1_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO4_1.CheckedChanged
        ChkBIU4_CheckedChanged(15)
    End Sub

    Private Sub chkBiuIO4_2_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO4_2.CheckedChanged
        ChkBIU4_CheckedChanged(16)
    End Sub

    Private Sub chkBiuIO4_3_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO4_3.CheckedChanged
        ChkBIU4_CheckedChanged(17)
    End Sub

    Private Sub chkBiuIO4_4_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO4_4.CheckedChanged
        ChkBIU4_CheckedChanged(18)
    End Sub

    Private Sub chkBiuIO4_5_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO4_5.CheckedChanged
        ChkBIU4_CheckedChanged(19)
    End Sub

    Private Sub chkBiuIO4_6_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO4_6.CheckedChanged
        ChkBIU4_CheckedChanged(20)
    End Sub

    Private Sub chkBiuIO4_7_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO4_7.CheckedChanged
        ChkBIU4_CheckedChanged(21)
    End Sub

    Private Sub chkBiuIO4_8_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO4_8.CheckedChanged
        ChkBIU4_CheckedChanged(22)
    End Sub

    Private Sub chkBiuIO4_9_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO4_9.CheckedChanged
        ChkBIU4_CheckedChanged(23)
    End Sub

    Private Sub chkBiuIO4_10_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO4_10.CheckedChanged
        ChkBIU4_CheckedChanged(24)
    End Sub

    Private Sub chkBiuIO4_11_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO4_11.CheckedChanged
        ChkBIU4_CheckedChanged(25)
    End Sub

    Private Sub chkBiuIO4_12_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO4_12.CheckedChanged
        ChkBIU4_CheckedChanged(26)
    End Sub

    Private Sub chkBiuIO4_13_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO4_13.CheckedChanged
        ChkBIU4_CheckedChanged(27)
    End Sub

    Private Sub chkBiuIO4_14_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO4_14.CheckedChanged
        ChkBIU4_CheckedChanged(28)
    End Sub

    Private Sub chkBiuIO4_15_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO4_15.CheckedChanged
        ChkBIU4_CheckedChanged(29)
    End Sub

    Private Sub chkBiuIO4_16_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO4_16.CheckedChanged
        ChkBIU4_CheckedChanged(30)
    End Sub

    Private Sub chkBiuIO4_17_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO4_17.CheckedChanged
        ChkBIU4_CheckedChanged(31)
    End Sub

    Private Sub chkBiuIO4_18_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO4_18.CheckedChanged
        ChkBIU4_CheckedChanged(32)
    End Sub

    Private Sub chkBiuIO4_19_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO4_19.CheckedChanged
        ChkBIU4_CheckedChanged(33)
    End Sub

    Private Sub chkBiuIO4_20_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO4_20.CheckedChanged
        ChkBIU4_CheckedChanged(34)
    End Sub

    Private Sub chkBiuIO4_21_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO4_21.CheckedChanged
        ChkBIU4_CheckedChanged(35)
    End Sub

    Private Sub chkBiuIO4_22_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO4_22.CheckedChanged
        ChkBIU4_CheckedChanged(36)
    End Sub

    Private Sub chkBiuIO4_23_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO4_23.CheckedChanged
        ChkBIU4_CheckedChanged(37)
    End Sub

    Private Sub chkBiuIO4_24_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO4_24.CheckedChanged
        ChkBIU4_CheckedChanged(38)
    End Sub

    ''' <summary>
    ''' The third unit's inputs map to number + 38, indexes 39 to 46, the same as the fourth unit's
    ''' inputs.
    ''' </summary>
    Private Sub chkBiuI3_1_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuI3_1.CheckedChanged
        ChkBIU3_CheckedChanged(39)
    End Sub

    Private Sub chkBiuI3_2_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuI3_2.CheckedChanged
        ChkBIU3_CheckedChanged(40)
    End Sub

    Private Sub chkBiuI3_3_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuI3_3.CheckedChanged
        ChkBIU3_CheckedChanged(41)
    End Sub

    Private Sub chkBiuI3_4_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuI3_4.CheckedChanged
        ChkBIU3_CheckedChanged(42)
    End Sub

    Private Sub chkBiuI3_5_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuI3_5.CheckedChanged
        ChkBIU3_CheckedChanged(43)
    End Sub

    Private Sub chkBiuI3_6_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuI3_6.CheckedChanged
        ChkBIU3_CheckedChanged(44)
    End Sub

    Private Sub chkBiuI3_7_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuI3_7.CheckedChanged
        ChkBIU3_CheckedChanged(45)
    End Sub

    Private Sub chkBiuI3_8_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuI3_8.CheckedChanged
        ChkBIU3_CheckedChanged(46)
    End Sub

    ''' <summary>
    ''' The third unit's output boxes map to number − 1, like the fourth unit's, and these four
    ''' cover indexes 0 to 3.
    ''' </summary>
    Private Sub chkBiuO3_1_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuO3_1.CheckedChanged
        ChkBIU3_CheckedChanged(0)
    End Sub

    Private Sub chkBiuO3_2_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuO3_2.CheckedChanged
        ChkBIU3_CheckedChanged(1)
    End Sub

    Private Sub chkBiuO3_3_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuO3_3.CheckedChanged
        ChkBIU3_CheckedChanged(2)
    End Sub

    ''' <summary>
    ''' O3_4 sends 4 − 1 = 3.
    ''' </summary>
    Private Sub chkBiuO3_4_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuO3_4.CheckedChanged
        ChkBIU3_CheckedChanged(3)
    End Sub
End Class
