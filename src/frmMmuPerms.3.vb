Partial Class frmMmuPerms
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each permissive box is named chkPermA_B with A lower than B, so every unordered pair of
    ''' channels gets exactly one box and one handler. A full set for sixteen channels is 16 × 15 /
    ''' 2 = 120 pairs. The Handles clause ties this method to the chkPerm3_14 field, which must be
    ''' declared WithEvents for Handles to compile. The handler name, the Handles target and the
    ''' With target below must all name the same box. If they drift apart, clicking one box
    ''' recolours a different one and leaves its own colour stale.
    ''' </summary>
    Private Sub ChkPerm3_14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm3_14.CheckedChanged
        ' The box is named directly rather than taken from sender, so sender is never used.
        ' Because of this, renaming the control means editing both this line and the Handles
        ' clause.
        With chkPerm3_14
            ' CheckedChanged is raised whenever Checked changes value, whether from a click or
            ' from code setting it, so loading saved permissions into the boxes recolours them
            ' too. Setting Checked to the value it already holds raises nothing. A box that is
            ' never changed keeps the BackColor it was created with.
            If (.Checked) Then
                ' The colour only displays the Checked state and nothing here reads it back, so
                ' any logic deciding whether a pair is permitted should test Checked, never
                ' BackColor. ActiveCaption follows the Windows colour scheme, so the exact shade
                ' differs between machines. Every handler uses the same two colours, and a colour
                ' change has to be made in each one or ticked boxes will stop looking alike across
                ' the grid.
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                ' An unticked box goes to ControlLight. A box created with some other BackColor
                ' only shows ControlLight after it has been ticked and cleared once, because this
                ' branch runs only on a change.
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    ''' <summary>
    ''' Counting pairs in row order, box A_B is pair (A − 1) × 16 − (A − 1) × A ÷ 2 + (B − A) of
    ''' 120. For 3_15 that gives 2 × 16 − 2 × 3 ÷ 2 + 12 = 32 − 3 + 12 = 41. Only 16 − 15 = 1 box,
    ''' 3_16, follows it in row 3.
    ''' </summary>
    Private Sub ChkPerm3_15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm3_15.CheckedChanged
        With chkPerm3_15
            If (.Checked) Then
                ' For a box with ThreeState turned on, Checked stays True in the Indeterminate
                ' state, so an indeterminate box also shows ActiveCaption. Moving between Checked
                ' and Indeterminate raises no CheckedChanged at all, because Checked does not
                ' change; only CheckStateChanged fires for that step.
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                ' Clearing a box that was Indeterminate changes Checked from True to False, so
                ' CheckedChanged is raised and this branch returns the box to ControlLight just as
                ' it does after a plain untick.
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    ''' <summary>
    ''' 3_16 ends the row for channel 3. Channel 16 only ever appears as the second number, since no
    ''' channel ranks above it.
    ''' </summary>
    Private Sub ChkPerm3_16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm3_16.CheckedChanged
        ' The With block reads the field chkPerm3_16 once as it starts. If another CheckBox is
        ' later assigned to that WithEvents field, the Handles binding moves to the new box and
        ' leaves the old one, so the event source and the With target keep pointing at the same
        ' control.
        With chkPerm3_16
            If (.Checked) Then
                ' By the pair formula, 3_16 is pair 32 − 3 + 13 = 44 − 2 = 42. It is the last box
                ' of row 3, with 16 − 16 = 0 boxes after it.
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    ''' <summary>
    ''' Row 4 starts at 4_5. Channel A pairs with A + 1 through 16, which gives 16 − A boxes per
    ''' row, so row 4 has 12 (4_5 to 4_16) and row 15 has 1.
    ''' </summary>
    Private Sub ChkPerm4_5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm4_5.CheckedChanged
        ' Because chkPerm4_5 is WithEvents, this handler is attached as soon as a CheckBox is
        ' assigned to the field. Any Checked = True set on the box after that point during form
        ' setup already runs this code, so the box is coloured before the form first paints.
        With chkPerm4_5
            If (.Checked) Then
                ' 4_5 opens row 4 as pair 3 × 16 − 3 × 4 ÷ 2 + 1 = 48 − 6 + 1 = 43. That comes
                ' straight after 3_16 at 42, so consecutive rows join with no gap and no overlap
                ' in the numbering.
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm4_6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm4_6.CheckedChanged
        ' CheckedChanged is raised after the new value has been stored, so .Checked here already
        ' holds the state just chosen, not the previous one. The branch picked below therefore
        ' always matches what the box now shows.
        With chkPerm4_6
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm4_7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm4_7.CheckedChanged
        ' A disabled or hidden box still raises CheckedChanged when code changes its Checked
        ' value, so this handler runs and recolours it even though the user cannot click it.
        With chkPerm4_7
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm4_8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm4_8.CheckedChanged
        ' The event is raised synchronously on whichever thread sets Checked. Checked must
        ' therefore be changed only from the form's UI thread; otherwise this assignment would
        ' touch the control from another thread.
        With chkPerm4_8
            If (.Checked) Then
                ' 4_8 is pair 42 + 4 = 46. Its B − A of 4 is also its position inside row 4, which
                ' puts 4_5 first and 4_16 twelfth.
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm4_9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm4_9.CheckedChanged
        With chkPerm4_9
            If (.Checked) Then
                ' When code sets Checked on many boxes in a loop, this handler runs for each box
                ' whose value really changes, before the loop moves on to the next box. Boxes that
                ' are set to the value they already hold run nothing.
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm4_10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm4_10.CheckedChanged
        With chkPerm4_10
            If (.Checked) Then
                ' The handler is Private, so it can be reached only through the CheckedChanged
                ' event or by a call from inside frmMmuPerms. All partial parts of the class share
                ' that access, so any of them can call it.
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm4_11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm4_11.CheckedChanged
        With chkPerm4_11
            If (.Checked) Then
                ' Only BackColor is written here, never Checked, so this handler cannot raise
                ' CheckedChanged again on its own box or on any other one, and a chain of handlers
                ' cannot start from it.
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm4_12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm4_12.CheckedChanged
        With chkPerm4_12
            If (.Checked) Then
                ' With AutoCheck set to False, a click does not change Checked, so no
                ' CheckedChanged is raised and the colour stays as it was. Code that sets Checked
                ' still triggers this handler.
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm4_13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm4_13.CheckedChanged
        With chkPerm4_13
            If (.Checked) Then
                ' 4_13 is pair 42 + 9 = 51. The 16 − 13 = 3 boxes 4_14, 4_15 and 4_16 follow it in
                ' row 4.
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm4_14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm4_14.CheckedChanged
        With chkPerm4_14
            If (.Checked) Then
                ' Pressing Space while the box has focus toggles Checked just as a mouse click
                ' does, so keyboard use recolours the box through this same path.
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm4_15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm4_15.CheckedChanged
        With chkPerm4_15
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                ' 4_15 is pair 42 + 11 = 53, and only 4_16 remains after it in row 4.
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    ''' <summary>
    ''' 4_16 ends row 4 after 12 boxes.
    ''' </summary>
    Private Sub ChkPerm4_16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm4_16.CheckedChanged
        With chkPerm4_16
            If (.Checked) Then
                ' Ending row 4 at pair 42 + 12 = 54 agrees with the running total 15 + 14 + 13 +
                ' 12 = 54 for rows 1 to 4.
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    ''' <summary>
    ''' Row 5 has 16 − 5 = 11 boxes, 5_6 through 5_16. Pair 4_5 is already covered in row 4, so no
    ''' 5_4 box is needed.
    ''' </summary>
    Private Sub ChkPerm5_6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm5_6.CheckedChanged
        ' Rows 1 to 4 hold 54 pairs, so 5_6 is pair 55. Row 5 runs to pair 54 + 11 = 65 at 5_16.
        With chkPerm5_6
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm5_7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm5_7.CheckedChanged
        ' Each open instance of frmMmuPerms has its own chkPerm5_7 field and its own Handles
        ' binding. Ticking 5_7 on one instance therefore never recolours the matching box on
        ' another instance.
        With chkPerm5_7
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm5_8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm5_8.CheckedChanged
        With chkPerm5_8
            If (.Checked) Then
                ' On a mouse click, CheckBox changes Checked before raising Click. Any Click
                ' handler on this box therefore already sees the new BackColor set here.
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm5_9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm5_9.CheckedChanged
        With chkPerm5_9
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm5_10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm5_10.CheckedChanged
        With chkPerm5_10
            ' Deleting this whole method still compiles, because a WithEvents field does not need
            ' any handler. The box would then keep its last colour while its Checked state went on
            ' changing.
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm5_11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm5_11.CheckedChanged
        With chkPerm5_11
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm5_12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm5_12.CheckedChanged
        With chkPerm5_12
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                ' 5_12 is pair 54 + 7 = 61, with 16 − 12 = 4 boxes after it in row 5.
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm5_13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm5_13.CheckedChanged
        With chkPerm5_13
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm5_14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm5_14.CheckedChanged
        With chkPerm5_14
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm5_15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm5_15.CheckedChanged
        With chkPerm5_15
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm5_16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm5_16.CheckedChanged
        With chkPerm5_16
            ' 5_16 closes row 5 as pair 54 + 11 = 65.
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    ''' <summary>
    ''' Row 6 has 16 − 6 = 10 boxes, 6_7 through 6_16.
    ''' </summary>
    Private Sub ChkPerm6_7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm6_7.CheckedChanged
        ' Rows 1 to 5 hold 65 pairs, so 6_7 is pair 66. Row 6 ends at 6_16, pair 65 + 10 = 75.
        With chkPerm6_7
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm6_8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm6_8.CheckedChanged
        With chkPerm6_8
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm6_9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm6_9.CheckedChanged
        With chkPerm6_9
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm6_10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm6_10.CheckedChanged
        ' Sorting the names as text puts chkPerm6_10 before chkPerm6_7, because the character 1
        ' sorts before 7. Code that walks the boxes in name order therefore does not walk them in
        ' row order; numeric order of the two channel numbers does.
        With chkPerm6_10
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm6_11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm6_11.CheckedChanged
        With chkPerm6_11
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm6_12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm6_12.CheckedChanged
        With chkPerm6_12
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm6_13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm6_13.CheckedChanged
        With chkPerm6_13
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm6_14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm6_14.CheckedChanged
        With chkPerm6_14
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm6_15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm6_15.CheckedChanged
        With chkPerm6_15
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm6_16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm6_16.CheckedChanged
        With chkPerm6_16
            If (.Checked) Then
                ' 6_16 is pair 75, the last of row 6. Each row from 3 to 15 here ends in a box
                ' whose second number is 16.
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    ''' <summary>
    ''' Row 7 has 16 − 7 = 9 boxes, 7_8 through 7_16.
    ''' </summary>
    Private Sub ChkPerm7_8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm7_8.CheckedChanged
        ' 7_8 is pair 76. Like every row, row 7 opens with A_(A + 1), so its first box pairs a
        ' channel with the next one up.
        With chkPerm7_8
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm7_9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm7_9.CheckedChanged
        With chkPerm7_9
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm7_10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm7_10.CheckedChanged
        With chkPerm7_10
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm7_11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm7_11.CheckedChanged
        ' The parentheses around .Checked only group the expression and change nothing; If
        ' .Checked Then behaves the same way.
        With chkPerm7_11
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm7_12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm7_12.CheckedChanged
        With chkPerm7_12
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm7_13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm7_13.CheckedChanged
        With chkPerm7_13
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm7_14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm7_14.CheckedChanged
        With chkPerm7_14
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm7_15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm7_15.CheckedChanged
        With chkPerm7_15
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm7_16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm7_16.CheckedChanged
        With chkPerm7_16
            If (.Checked) Then
                ' 7_16 ends row 7 at pair 75 + 9 = 84.
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    ''' <summary>
    ''' Row 8 has 16 − 8 = 8 boxes, 8_9 through 8_16.
    ''' </summary>
    Private Sub ChkPerm8_9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm8_9.CheckedChanged
        ' 8_9 is pair 85, and row 8 runs to 84 + 8 = 92 at 8_16.
        With chkPerm8_9
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm8_10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm8_10.CheckedChanged
        With chkPerm8_10
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm8_11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm8_11.CheckedChanged
        With chkPerm8_11
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm8_12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm8_12.CheckedChanged
        With chkPerm8_12
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm8_13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm8_13.CheckedChanged
        With chkPerm8_13
            If (.Checked) Then
                ' 8_13 is pair 84 + 5 = 89, with 16 − 13 = 3 boxes after it in row 8.
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm8_14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm8_14.CheckedChanged
        With chkPerm8_14
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm8_15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm8_15.CheckedChanged
        With chkPerm8_15
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm8_16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm8_16.CheckedChanged
        With chkPerm8_16
            If (.Checked) Then
                ' 8_16 is pair 92, the end of row 8.
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    ''' <summary>
    ''' Row 9 has 16 − 9 = 7 boxes, 9_10 through 9_16. From here on the first number has two digits
    ''' in some names, so code that splits a name into its two channels must split at the
    ''' underscore, not at a fixed position.
    ''' </summary>
    Private Sub ChkPerm9_10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm9_10.CheckedChanged
        ' 9_10 is pair 93, and row 9 ends at 92 + 7 = 99.
        With chkPerm9_10
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm9_11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm9_11.CheckedChanged
        With chkPerm9_11
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm9_12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm9_12.CheckedChanged
        With chkPerm9_12
            If (.Checked) Then
                ' For channels 12 and 9 the box is 9_12, pair 92 + 3 = 95. There is no 12_9 box,
                ' so a lookup from two channels must put the lower number first before it builds
                ' the name.
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm9_13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm9_13.CheckedChanged
        With chkPerm9_13
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm9_14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm9_14.CheckedChanged
        With chkPerm9_14
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm9_15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm9_15.CheckedChanged
        With chkPerm9_15
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm9_16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm9_16.CheckedChanged
        With chkPerm9_16
            If (.Checked) Then
                ' 9_16 is pair 99, the end of row 9.
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    ''' <summary>
    ''' Row 10 has 16 − 10 = 6 boxes, 10_11 through 10_16.
    ''' </summary>
    Private Sub ChkPerm10_11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm10_11.CheckedChanged
        ' 10_11 is pair 100, the first name with two digits on both sides of the underscore.
        ' Splitting chkPerm10_11 at the underscore gives 10 and 11, while taking one character
        ' after the prefix would give 1.
        With chkPerm10_11
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm10_12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm10_12.CheckedChanged
        With chkPerm10_12
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm10_13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm10_13.CheckedChanged
        With chkPerm10_13
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm10_14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm10_14.CheckedChanged
        With chkPerm10_14
            ' 10_14 is pair 99 + 4 = 103. As text it sorts before chkPerm4_5, for the same reason
            ' chkPerm6_10 sorts before chkPerm6_7.
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm10_15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm10_15.CheckedChanged
        With chkPerm10_15
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm10_16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm10_16.CheckedChanged
        With chkPerm10_16
            If (.Checked) Then
                ' 10_16 is pair 105, the end of row 10.
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    ''' <summary>
    ''' Row 11 has 16 − 11 = 5 boxes, 11_12 through 11_16.
    ''' </summary>
    Private Sub ChkPerm11_12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm11_12.CheckedChanged
        ' 11_12 is pair 106, and row 11 runs to 105 + 5 = 110 at 11_16.
        With chkPerm11_12
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm11_13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm11_13.CheckedChanged
        With chkPerm11_13
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm11_14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm11_14.CheckedChanged
        With chkPerm11_14
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm11_15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm11_15.CheckedChanged
        With chkPerm11_15
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm11_16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm11_16.CheckedChanged
        With chkPerm11_16
            If (.Checked) Then
                ' 11_16 is pair 110, the end of row 11.
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    ''' <summary>
    ''' Row 12 has 16 − 12 = 4 boxes, 12_13 through 12_16.
    ''' </summary>
    Private Sub ChkPerm12_13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm12_13.CheckedChanged
        ' 12_13 is pair 111, and row 12 ends at 12_16, pair 110 + 4 = 114.
        With chkPerm12_13
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm12_14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm12_14.CheckedChanged
        With chkPerm12_14
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm12_15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm12_15.CheckedChanged
        With chkPerm12_15
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm12_16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm12_16.CheckedChanged
        With chkPerm12_16
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    ''' <summary>
    ''' Row 13 has 16 − 13 = 3 boxes, 13_14 through 13_16.
    ''' </summary>
    Private Sub ChkPerm13_14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm13_14.CheckedChanged
        ' 13_14 is pair 115, and row 13 ends at 13_16, pair 114 + 3 = 117.
        With chkPerm13_14
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm13_15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm13_15.CheckedChanged
        With chkPerm13_15
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm13_16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm13_16.CheckedChanged
        With chkPerm13_16
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    ''' <summary>
    ''' Row 14 has 16 − 14 = 2 boxes, 14_15 and 14_16.
    ''' </summary>
    Private Sub ChkPerm14_15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm14_15.CheckedChanged
        ' 14_15 is pair 118 and 14_16 is pair 119, which leaves exactly one pair for row 15.
        With chkPerm14_15
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm14_16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm14_16.CheckedChanged
        With chkPerm14_16
            If (.Checked) Then
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub

    ''' <summary>
    ''' 15_16 is the only box in row 15 and the last pair overall. Channel 16 has no row of its own,
    ''' because every pair it belongs to is already written as A_16 in an earlier row.
    ''' </summary>
    Private Sub ChkPerm15_16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPerm15_16.CheckedChanged
        ' The With target must stay chkPerm15_16 to match the Handles clause. As in every handler
        ' above, only the control name changes from one handler to the next, and the colour logic
        ' is identical.
        With chkPerm15_16
            If (.Checked) Then
                ' 15_16 is pair 14 × 16 − 14 × 15 ÷ 2 + 1 = 224 − 105 + 1 = 120. That is the final
                ' pair and matches the 120 total for sixteen channels.
                .BackColor = System.Drawing.SystemColors.ActiveCaption
            Else
                .BackColor = System.Drawing.SystemColors.ControlLight
            End If
        End With
    End Sub
End Class
