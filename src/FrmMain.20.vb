' Wires FrmMain's per-control events to shared routines. Each check box handler passes a fixed
' zero-based index to a per-unit routine (ChkBIU3_, ChkBIU9_ and ChkBIU10_CheckedChanged, plus the
' OutOpto variants), so the index, not the sender, tells the routine which box changed. The
' lblDetBiu9 to lblDetBiu12 labels work as drag handles. MouseDown stores the cursor-to-label
' offset in the shared fields x and y, and MouseMove reuses it to move the label and its panel
' together, so MouseDown must come first for a drag to follow the right label. The cmbFlt9 combos
' switch a matching shape between transparent and solid fill, and each clear-faults button resets
' sixteen combos of its unit to their first entry.
Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class FrmMain
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' The index passed on is one less than the box's number: chkBiuO3_5 sends 4, up to chkBiuO3_15
	''' sending 14. Keep that offset when adding or renaming a box, or ChkBIU3_CheckedChanged will
	''' act on the neighbouring position.
	''' </summary>
	Private Sub chkBiuO3_5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO3_5.CheckedChanged
		ChkBIU3_CheckedChanged(4)
	End Sub

	Private Sub chkBiuO3_6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO3_6.CheckedChanged
		ChkBIU3_CheckedChanged(5)
	End Sub

	Private Sub chkBiuO3_7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO3_7.CheckedChanged
		ChkBIU3_CheckedChanged(6)
	End Sub

	Private Sub chkBiuO3_8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO3_8.CheckedChanged
		ChkBIU3_CheckedChanged(7)
	End Sub

	Private Sub chkBiuO3_9_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO3_9.CheckedChanged
		ChkBIU3_CheckedChanged(8)
	End Sub

	Private Sub chkBiuO3_10_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO3_10.CheckedChanged
		ChkBIU3_CheckedChanged(9)
	End Sub

	Private Sub chkBiuO3_11_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO3_11.CheckedChanged
		ChkBIU3_CheckedChanged(10)
	End Sub

	Private Sub chkBiuO3_12_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO3_12.CheckedChanged
		ChkBIU3_CheckedChanged(11)
	End Sub

	Private Sub chkBiuO3_13_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO3_13.CheckedChanged
		ChkBIU3_CheckedChanged(12)
	End Sub

	Private Sub chkBiuO3_14_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO3_14.CheckedChanged
		ChkBIU3_CheckedChanged(13)
	End Sub

	''' <summary>
	''' This is the highest unit-3 output index, 14, that this part of the form sends.
	''' </summary>
	Private Sub chkBiuO3_15_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO3_15.CheckedChanged
		ChkBIU3_CheckedChanged(14)
	End Sub

	''' <summary>
	''' The four unit-4 opto boxes send 0 to 3, again the box number minus one, and use their own
	''' routine, ChkBiu4OutOpto_CheckedChanged, rather than ChkBIU3_CheckedChanged's index range.
	''' </summary>
	Private Sub chkBiuOpto4_1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuOpto4_1.CheckedChanged
		ChkBiu4OutOpto_CheckedChanged(0)
	End Sub

	Private Sub chkBiuOpto4_2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuOpto4_2.CheckedChanged
		ChkBiu4OutOpto_CheckedChanged(1)
	End Sub

	Private Sub chkBiuOpto4_3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuOpto4_3.CheckedChanged
		ChkBiu4OutOpto_CheckedChanged(2)
	End Sub

	Private Sub chkBiuOpto4_4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuOpto4_4.CheckedChanged
		ChkBiu4OutOpto_CheckedChanged(3)
	End Sub

    ''' <summary>
    ''' A click raises the label, its detail panel and grpBIU9. BringToFront puts each control on
    ''' top of its own container's z-order. If the three share a container, the group box, raised
    ''' last, ends up above the other two, so changing the order of these calls changes what stays
    ''' visible.
    ''' </summary>
    Private Sub lblDetBiu9_Click(sender As Object, e As System.EventArgs) Handles lblDetBiu9.Click
        lblDetBiu9.BringToFront()
        pnlDetBiu9.BringToFront()
        grpBIU9.BringToFront()
    End Sub

	''' <summary>
	''' The offset is the screen cursor position minus the label's Location. For example, cursor
	''' (500, 300) and label (100, 50) store x = 400, y = 250. The same coordinate mix is used again
	''' in MouseMove, so it cancels out and the label moves by exactly the cursor's movement.
	''' </summary>
	Private Sub lblDetBiu9_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblDetBiu9.MouseDown
		x = MousePosition.X - lblDetBiu9.Location.X
		y = MousePosition.Y - lblDetBiu9.Location.Y
	End Sub

	''' <summary>
	''' Only a drag with the left button held moves anything. Hovering, or moving with another
	''' button held, leaves the label where it is.
	''' </summary>
	Private Sub lblDetBiu9_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblDetBiu9.MouseMove
		If e.Button = System.Windows.Forms.MouseButtons.Left Then

			' Newpoint is a shared field, so the With block edits it in place. Continuing the
			' example, a cursor at (520, 270) minus the stored (400, 250) gives (120, 20).
			Newpoint = MousePosition
			With Newpoint
				.X = .X - x
				.Y = .Y - y

				' The clamp stops the label going above the menu strip's height. With a menu
				' height of 24, the (120, 20) from the example becomes (120, 24).
				If .Y < MenuStrip1.Height Then .Y = MenuStrip1.Height
			End With
			' The label is placed before Newpoint is shifted, so it gets the clamped point and the
			' panel gets the shifted one.
			lblDetBiu9.Location = Newpoint
			With Newpoint
				' The panel always sits 18 pixels below its label. In the example the label is at
				' (120, 24) and the panel at (120, 42), and because the clamp comes first, the
				' panel never goes above the menu height plus 18.
				.Y = .Y + 18
			End With
			pnlDetBiu9.Location = Newpoint
			' DoEvents lets the form repaint the moved controls while the drag is under way. It
			' also runs any other queued events inside this handler before it returns.
			System.Windows.Forms.Application.DoEvents()
		End If
	End Sub

	''' <summary>
	''' This is the same raise order as the unit-9 label, applied to lblDetBiu10, pnlDetBiu10 and
	''' grpBIU10.
	''' </summary>
	Private Sub lblDetBiu10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDetBiu10.Click
		lblDetBiu10.BringToFront()
		pnlDetBiu10.BringToFront()
		grpBIU10.BringToFront()
	End Sub

	''' <summary>
	''' x and y are shared by all four drag labels, so pressing on this label replaces any offset
	''' left by another one.
	''' </summary>
	Private Sub lblDetBiu10_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblDetBiu10.MouseDown
		x = MousePosition.X - lblDetBiu10.Location.X
		y = MousePosition.Y - lblDetBiu10.Location.Y
	End Sub

	''' <summary>
	''' This follows the same drag steps as unit 9: subtract the stored offset, clamp Y to
	''' MenuStrip1.Height, then put pnlDetBiu10 18 pixels below the label.
	''' </summary>
	Private Sub lblDetBiu10_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblDetBiu10.MouseMove
		If e.Button = System.Windows.Forms.MouseButtons.Left Then

			Newpoint = MousePosition
			With Newpoint
				.X = .X - x
				.Y = .Y - y

				If .Y < MenuStrip1.Height Then .Y = MenuStrip1.Height
			End With
			lblDetBiu10.Location = Newpoint
			With Newpoint
				.Y = .Y + 18
			End With
			pnlDetBiu10.Location = Newpoint
			System.Windows.Forms.Application.DoEvents()
		End If
	End Sub

	''' <summary>
	''' Raises the unit-11 label, panel and group box in the same order as the other units.
	''' </summary>
	Private Sub lblDetBiu11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDetBiu11.Click
		lblDetBiu11.BringToFront()
		pnlDetBiu11.BringToFront()
		grpBIU11.BringToFront()
	End Sub

	''' <summary>
	''' Like the other labels, this overwrites the shared x and y offset.
	''' </summary>
	Private Sub lblDetBiu11_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblDetBiu11.MouseDown
		x = MousePosition.X - lblDetBiu11.Location.X
		y = MousePosition.Y - lblDetBiu11.Location.Y
	End Sub

	''' <summary>
	''' Unit 11's drag matches the others, moving lblDetBiu11 and pnlDetBiu11 as a pair.
	''' </summary>
	Private Sub lblDetBiu11_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblDetBiu11.MouseMove
		If e.Button = System.Windows.Forms.MouseButtons.Left Then

			Newpoint = MousePosition
			With Newpoint
				.X = .X - x
				.Y = .Y - y

				If .Y < MenuStrip1.Height Then .Y = MenuStrip1.Height
			End With
			lblDetBiu11.Location = Newpoint
			With Newpoint
				.Y = .Y + 18
			End With
			pnlDetBiu11.Location = Newpoint
			System.Windows.Forms.Application.DoEvents()
		End If
	End Sub

	''' <summary>
	''' Raises the unit-12 label, panel and group box, with the group box raised last.
	''' </summary>
	Private Sub lblDetBiu12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDetBiu12.Click
		lblDetBiu12.BringToFront()
		pnlDetBiu12.BringToFront()
		grpBIU12.BringToFront()
	End Sub

	''' <summary>
	''' Stores the unit-12 drag offset in the same shared fields.
	''' </summary>
	Private Sub lblDetBiu12_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblDetBiu12.MouseDown
		x = MousePosition.X - lblDetBiu12.Location.X
		y = MousePosition.Y - lblDetBiu12.Location.Y
	End Sub

	''' <summary>
	''' The unit-12 drag uses the same clamp and 18-pixel panel gap as the other units.
	''' </summary>
	Private Sub lblDetBiu12_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblDetBiu12.MouseMove
		If e.Button = System.Windows.Forms.MouseButtons.Left Then

			Newpoint = MousePosition
			With Newpoint
				.X = .X - x
				.Y = .Y - y

				If .Y < MenuStrip1.Height Then .Y = MenuStrip1.Height
			End With
			lblDetBiu12.Location = Newpoint
			With Newpoint
				.Y = .Y + 18
			End With
			pnlDetBiu12.Location = Newpoint
			System.Windows.Forms.Application.DoEvents()
		End If
	End Sub

	''' <summary>
	''' Only index 0 gives a transparent fill. Any other value is treated as a fault and gives a
	''' solid fill, and so does -1, which SelectedIndex returns when nothing is selected.
	''' </summary>
	Private Sub cmbFlt9_1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt9_1.SelectedIndexChanged
		If cmbFlt9_1.SelectedIndex = 0 Then
			shpBiuIO9_17.FillStyle = PowerPacks.FillStyle.Transparent
		Else
			shpBiuIO9_17.FillStyle = PowerPacks.FillStyle.Solid
		End If
	End Sub

	''' <summary>
	''' cmbFlt9_10 fills shpBiuI9_2. Combos 9 to 16 drive shpBiuI9_1 to shpBiuI9_8, so the shape
	''' number is the combo number minus eight.
	''' </summary>
	Private Sub cmbFlt9_10_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt9_10.SelectedIndexChanged
		If cmbFlt9_10.SelectedIndex = 0 Then
			shpBiuI9_2.FillStyle = PowerPacks.FillStyle.Transparent
		Else
			shpBiuI9_2.FillStyle = PowerPacks.FillStyle.Solid
		End If
	End Sub

	''' <summary>
	''' Combos cmbFlt9_1 to cmbFlt9_8 drive shpBiuIO9_17 to shpBiuIO9_24, so the shape number is the
	''' combo number plus sixteen. cmbFlt9_2 therefore fills shape 18.
	''' </summary>
	Private Sub cmbFlt9_2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt9_2.SelectedIndexChanged
		If cmbFlt9_2.SelectedIndex = 0 Then
			shpBiuIO9_18.FillStyle = PowerPacks.FillStyle.Transparent
		Else
			shpBiuIO9_18.FillStyle = PowerPacks.FillStyle.Solid
		End If
	End Sub

	Private Sub cmbFlt9_3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt9_3.SelectedIndexChanged
		If cmbFlt9_3.SelectedIndex = 0 Then
			shpBiuIO9_19.FillStyle = PowerPacks.FillStyle.Transparent
		Else
			shpBiuIO9_19.FillStyle = PowerPacks.FillStyle.Solid
		End If
	End Sub

	''' <summary>
	''' cmbFlt9_4 fills shpBiuIO9_20, following the plus-sixteen rule.
	''' </summary>
	Private Sub cmbFlt9_4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt9_4.SelectedIndexChanged
		If cmbFlt9_4.SelectedIndex = 0 Then
			shpBiuIO9_20.FillStyle = PowerPacks.FillStyle.Transparent
		Else
			shpBiuIO9_20.FillStyle = PowerPacks.FillStyle.Solid
		End If
	End Sub

	Private Sub cmbFlt9_5_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt9_5.SelectedIndexChanged
		If cmbFlt9_5.SelectedIndex = 0 Then
			shpBiuIO9_21.FillStyle = PowerPacks.FillStyle.Transparent
		Else
			shpBiuIO9_21.FillStyle = PowerPacks.FillStyle.Solid
		End If
	End Sub

	Private Sub cmbFlt9_6_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt9_6.SelectedIndexChanged
		If cmbFlt9_6.SelectedIndex = 0 Then
			shpBiuIO9_22.FillStyle = PowerPacks.FillStyle.Transparent
		Else
			shpBiuIO9_22.FillStyle = PowerPacks.FillStyle.Solid
		End If
	End Sub

	Private Sub cmbFlt9_7_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt9_7.SelectedIndexChanged
		If cmbFlt9_7.SelectedIndex = 0 Then
			shpBiuIO9_23.FillStyle = PowerPacks.FillStyle.Transparent
		Else
			shpBiuIO9_23.FillStyle = PowerPacks.FillStyle.Solid
		End If
	End Sub

	''' <summary>
	''' cmbFlt9_8 is the last combo on the plus-sixteen rule, ending at shpBiuIO9_24.
	''' </summary>
	Private Sub cmbFlt9_8_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt9_8.SelectedIndexChanged
		If cmbFlt9_8.SelectedIndex = 0 Then
			shpBiuIO9_24.FillStyle = PowerPacks.FillStyle.Transparent
		Else
			shpBiuIO9_24.FillStyle = PowerPacks.FillStyle.Solid
		End If
	End Sub

	''' <summary>
	''' cmbFlt9_9 starts the minus-eight rule, filling shpBiuI9_1.
	''' </summary>
	Private Sub cmbFlt9_9_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt9_9.SelectedIndexChanged
		If cmbFlt9_9.SelectedIndex = 0 Then
			shpBiuI9_1.FillStyle = PowerPacks.FillStyle.Transparent
		Else
			shpBiuI9_1.FillStyle = PowerPacks.FillStyle.Solid
		End If
	End Sub

	Private Sub cmbFlt9_11_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt9_11.SelectedIndexChanged
		If cmbFlt9_11.SelectedIndex = 0 Then
			shpBiuI9_3.FillStyle = PowerPacks.FillStyle.Transparent
		Else
			shpBiuI9_3.FillStyle = PowerPacks.FillStyle.Solid
		End If
	End Sub

	Private Sub cmbFlt9_12_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt9_12.SelectedIndexChanged
		If cmbFlt9_12.SelectedIndex = 0 Then
			shpBiuI9_4.FillStyle = PowerPacks.FillStyle.Transparent
		Else
			shpBiuI9_4.FillStyle = PowerPacks.FillStyle.Solid
		End If
	End Sub

	Private Sub cmbFlt9_13_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt9_13.SelectedIndexChanged
		If cmbFlt9_13.SelectedIndex = 0 Then
			shpBiuI9_5.FillStyle = PowerPacks.FillStyle.Transparent
		Else
			shpBiuI9_5.FillStyle = PowerPacks.FillStyle.Solid
		End If
	End Sub

	Private Sub cmbFlt9_14_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt9_14.SelectedIndexChanged
		If cmbFlt9_14.SelectedIndex = 0 Then
			shpBiuI9_6.FillStyle = PowerPacks.FillStyle.Transparent
		Else
			shpBiuI9_6.FillStyle = PowerPacks.FillStyle.Solid
		End If
	End Sub

	Private Sub cmbFlt9_15_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt9_15.SelectedIndexChanged
		If cmbFlt9_15.SelectedIndex = 0 Then
			shpBiuI9_7.FillStyle = PowerPacks.FillStyle.Transparent
		Else
			shpBiuI9_7.FillStyle = PowerPacks.FillStyle.Solid
		End If
	End Sub

	''' <summary>
	''' cmbFlt9_16 ends the minus-eight rule at shpBiuI9_8.
	''' </summary>
	Private Sub cmbFlt9_16_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt9_16.SelectedIndexChanged
		If cmbFlt9_16.SelectedIndex = 0 Then
			shpBiuI9_8.FillStyle = PowerPacks.FillStyle.Transparent
		Else
			shpBiuI9_8.FillStyle = PowerPacks.FillStyle.Solid
		End If
	End Sub

	''' <summary>
	''' The IO boxes send their number plus 14, so chkBiuIO9_1 to chkBiuIO9_16 cover 15 to 30. They
	''' sit right after the output boxes' 0 to 14, so ChkBIU9_CheckedChanged gets one index range, 0
	''' to 30, with no gaps or repeats.
	''' </summary>
	Private Sub chkBiuIO9_1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO9_1.CheckedChanged
		ChkBIU9_CheckedChanged(15)
	End Sub

	Private Sub ChkBiuIO9_2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO9_2.CheckedChanged
		ChkBIU9_CheckedChanged(16)
	End Sub

	Private Sub ChkBiuIO9_3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO9_3.CheckedChanged
		ChkBIU9_CheckedChanged(17)
	End Sub

	Private Sub ChkBiuIO9_4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO9_4.CheckedChanged
		ChkBIU9_CheckedChanged(18)
	End Sub

	Private Sub ChkBiuIO9_5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO9_5.CheckedChanged
		ChkBIU9_CheckedChanged(19)
	End Sub

	Private Sub ChkBiuIO9_6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO9_6.CheckedChanged
		ChkBIU9_CheckedChanged(20)
	End Sub

	Private Sub ChkBiuIO9_7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO9_7.CheckedChanged
		ChkBIU9_CheckedChanged(21)
	End Sub

	Private Sub ChkBiuIO9_8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO9_8.CheckedChanged
		ChkBIU9_CheckedChanged(22)
	End Sub

	''' <summary>
	''' chkBiuIO9_9 sends 23, which is 9 plus 14.
	''' </summary>
	Private Sub ChkBiuIO9_9_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO9_9.CheckedChanged
		ChkBIU9_CheckedChanged(23)
	End Sub

	Private Sub ChkBiuIO9_10_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO9_10.CheckedChanged
		ChkBIU9_CheckedChanged(24)
	End Sub

	Private Sub ChkBiuIO9_11_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO9_11.CheckedChanged
		ChkBIU9_CheckedChanged(25)
	End Sub

	Private Sub ChkBiuIO9_12_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO9_12.CheckedChanged
		ChkBIU9_CheckedChanged(26)
	End Sub

	Private Sub ChkBiuIO9_13_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO9_13.CheckedChanged
		ChkBIU9_CheckedChanged(27)
	End Sub

	Private Sub ChkBiuIO9_14_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO9_14.CheckedChanged
		ChkBIU9_CheckedChanged(28)
	End Sub

	Private Sub chkBiuIO9_15_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO9_15.CheckedChanged
		ChkBIU9_CheckedChanged(29)
	End Sub

	''' <summary>
	''' chkBiuIO9_16 sends 30, the top of unit 9's index range.
	''' </summary>
	Private Sub chkBiuIO9_16_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO9_16.CheckedChanged
		ChkBIU9_CheckedChanged(30)
	End Sub

	''' <summary>
	''' The output boxes send their number minus one: chkBiuO9_1 sends 0.
	''' </summary>
	Private Sub chkBiuO9_1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO9_1.CheckedChanged
		ChkBIU9_CheckedChanged(0)
	End Sub

	Private Sub chkBiuO9_2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO9_2.CheckedChanged
		ChkBIU9_CheckedChanged(1)
	End Sub

	Private Sub chkBiuO9_3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO9_3.CheckedChanged
		ChkBIU9_CheckedChanged(2)
	End Sub

	Private Sub chkBiuO9_4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO9_4.CheckedChanged
		ChkBIU9_CheckedChanged(3)
	End Sub

	Private Sub chkBiuO9_5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO9_5.CheckedChanged
		ChkBIU9_CheckedChanged(4)
	End Sub

	Private Sub chkBiuO9_6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO9_6.CheckedChanged
		ChkBIU9_CheckedChanged(5)
	End Sub

	Private Sub chkBiuO9_7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO9_7.CheckedChanged
		ChkBIU9_CheckedChanged(6)
	End Sub

	Private Sub chkBiuO9_8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO9_8.CheckedChanged
		ChkBIU9_CheckedChanged(7)
	End Sub

	''' <summary>
	''' chkBiuO9_9 sends 8.
	''' </summary>
	Private Sub chkBiuO9_9_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO9_9.CheckedChanged
		ChkBIU9_CheckedChanged(8)
	End Sub

	Private Sub chkBiuO9_10_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO9_10.CheckedChanged
		ChkBIU9_CheckedChanged(9)
	End Sub

	Private Sub chkBiuO9_11_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO9_11.CheckedChanged
		ChkBIU9_CheckedChanged(10)
	End Sub

	Private Sub chkBiuO9_12_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO9_12.CheckedChanged
		ChkBIU9_CheckedChanged(11)
	End Sub

	Private Sub chkBiuO9_13_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO9_13.CheckedChanged
		ChkBIU9_CheckedChanged(12)
	End Sub

	Private Sub chkBiuO9_14_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO9_14.CheckedChanged
		ChkBIU9_CheckedChanged(13)
	End Sub

	''' <summary>
	''' chkBiuO9_15 sends 14, the position just before chkBiuIO9_1's 15. Adding output boxes would
	''' clash with the IO indexes unless both groups are renumbered.
	''' </summary>
	Private Sub chkBiuO9_15_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO9_15.CheckedChanged
		ChkBIU9_CheckedChanged(14)
	End Sub

	''' <summary>
	''' The unit-9 opto boxes send 0 to 3 to ChkBiu9OutOpto_CheckedChanged, an index range separate
	''' from ChkBIU9_CheckedChanged's.
	''' </summary>
	Private Sub chkBiuOpto9_1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuOpto9_1.CheckedChanged
		ChkBiu9OutOpto_CheckedChanged(0)
	End Sub

	Private Sub chkBiuOpto9_2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuOpto9_2.CheckedChanged
		ChkBiu9OutOpto_CheckedChanged(1)
	End Sub

	Private Sub chkBiuOpto9_3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuOpto9_3.CheckedChanged
		ChkBiu9OutOpto_CheckedChanged(2)
	End Sub

	Private Sub chkBiuOpto9_4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuOpto9_4.CheckedChanged
		ChkBiu9OutOpto_CheckedChanged(3)
	End Sub

	''' <summary>
	''' The unit-10 opto boxes follow the same pattern, sending 0 to 3 to
	''' ChkBiu10OutOpto_CheckedChanged.
	''' </summary>
	Private Sub chkBiuOpto10_1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuOpto10_1.CheckedChanged
		ChkBiu10OutOpto_CheckedChanged(0)
	End Sub

	Private Sub chkBiuOpto10_2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuOpto10_2.CheckedChanged
		ChkBiu10OutOpto_CheckedChanged(1)
	End Sub

	Private Sub chkBiuOpto10_3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuOpto10_3.CheckedChanged
		ChkBiu10OutOpto_CheckedChanged(2)
	End Sub

	Private Sub chkBiuOpto10_4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuOpto10_4.CheckedChanged
		ChkBiu10OutOpto_CheckedChanged(3)
	End Sub

	''' <summary>
	''' Resets all sixteen of unit 9's miscellaneous combos to their first entry.
	''' </summary>
	Private Sub btnClearFaults9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearFaults9.Click
		Dim j As Integer

		' The loop bounds are inclusive, so it covers sixteen entries, 0 to 15. cmbBIU9Misc must
		' hold at least sixteen combos, or the loop fails at the first missing index.
		For j = 0 To 15
			' Setting SelectedIndex fires that combo's SelectedIndexChanged whenever the value
			' actually changes, so fill updates wired to these combos run during the clear. A
			' combo with no items throws ArgumentOutOfRangeException here, and the loop stops at
			' that combo.
			cmbBIU9Misc(j).SelectedIndex = 0
		Next j
	End Sub

	''' <summary>
	''' Does the same reset for cmbBIU10Misc, with the same sixteen-element requirement.
	''' </summary>
	Private Sub btnClearFaults10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearFaults10.Click
		Dim j As Integer

		For j = 0 To 15
			cmbBIU10Misc(j).SelectedIndex = 0
		Next j
	End Sub

	''' <summary>
	''' Does the same reset for cmbBIU11Misc.
	''' </summary>
	Private Sub btnClearFaults11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearFaults11.Click
		Dim j As Integer

		For j = 0 To 15
			cmbBIU11Misc(j).SelectedIndex = 0
		Next j
	End Sub

	''' <summary>
	''' Does the same reset for cmbBIU12Misc.
	''' </summary>
	Private Sub btnClearFaults12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearFaults12.Click
		Dim j As Integer

		For j = 0 To 15
			cmbBIU12Misc(j).SelectedIndex = 0
		Next j
	End Sub

	''' <summary>
	''' Unit 10's output boxes send their number minus one, so chkBiuO10_1 sends 0.
	''' </summary>
	Private Sub chkBiuO10_1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO10_1.CheckedChanged
		ChkBIU10_CheckedChanged(0)
	End Sub

	Private Sub chkBiuO10_2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO10_2.CheckedChanged
		ChkBIU10_CheckedChanged(1)
	End Sub

	Private Sub chkBiuO10_3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO10_3.CheckedChanged
		ChkBIU10_CheckedChanged(2)
	End Sub

	Private Sub chkBiuO10_4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO10_4.CheckedChanged
		ChkBIU10_CheckedChanged(3)
	End Sub

	Private Sub chkBiuO10_5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO10_5.CheckedChanged
		ChkBIU10_CheckedChanged(4)
	End Sub

	Private Sub chkBiuO10_6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO10_6.CheckedChanged
		ChkBIU10_CheckedChanged(5)
	End Sub

	Private Sub chkBiuO10_7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO10_7.CheckedChanged
		ChkBIU10_CheckedChanged(6)
	End Sub

	''' <summary>
	''' chkBiuO10_8 sends 7.
	''' </summary>
	Private Sub chkBiuO10_8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO10_8.CheckedChanged
		ChkBIU10_CheckedChanged(7)
	End Sub

	Private Sub chkBiuO10_9_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO10_9.CheckedChanged
		ChkBIU10_CheckedChanged(8)
	End Sub

	Private Sub chkBiuO10_10_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO10_10.CheckedChanged
		ChkBIU10_CheckedChanged(9)
	End Sub

	Private Sub chkBiuO10_11_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO10_11.CheckedChanged
		ChkBIU10_CheckedChanged(10)
	End Sub

	''' <summary>
	''' chkBiuO10_12 sends 11, the highest unit-10 output index sent by these handlers.
	''' </summary>
	Private Sub chkBiuO10_12_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO10_12.CheckedChanged
		ChkBIU10_CheckedChanged(11)
	End Sub

End Class
