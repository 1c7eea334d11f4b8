Partial Public Class frmMmuPerms
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the triangle from FrmCMU.ConflictMap. Box chkPermM_N is ticked when bit N-1 of word
    ''' M-1 is clear. Boxes whose bit is set are not touched here, so they keep the Checked state
    ''' and colour the designer gave them.
    ''' </summary>
    Private Sub FrmMmuPerms_Load(sender As Object, e As EventArgs) Handles Me.Load

        'position ourself relative to the owner form
        Dim ownerScreen As Screen = Screen.FromControl(FrmCMU.MenuStripCMU)
        ' This centres the form horizontally on the screen that holds the FrmCMU menu strip,
        ' measured from that screen's own left edge. For example, Left 1920, Right 3840 and Width
        ' 600 give 1920 + (960 - 300) = 2580.
        Dim xPos As Double = ownerScreen.Bounds.Left + ((ownerScreen.Bounds.Right - ownerScreen.Bounds.Left) / 2 - Me.Width / 2)
        ' Vertically it is centred the same way, from the screen's own top edge.
        Dim yPos As Double = ownerScreen.Bounds.Top + ((ownerScreen.Bounds.Bottom - ownerScreen.Bounds.Top) / 2 - Me.Height / 2)
        ' StartPosition is set to Manual so that the Location assigned on the next line is the one
        ' used.
        Me.StartPosition = FormStartPosition.Manual
        ' The Double values are converted to Integer when the Point is built. VB rounds a
        ' half-pixel result to the nearest even number.
        Me.Location = New Point(xPos, yPos)

        'if the form does not fit on the screen, shrink it
        If IsOnScreen(Me) = False Then
            ' IsOnScreen receives the whole form after it has been placed. Only Height changes.
            ' Width and the Location computed above stay as they were, so the top edge stays where
            ' centring with the taller height put it, and the form is no longer centred
            ' vertically.
            Me.Height = 500
        End If

        'define our arrays of checkboxes
        Dim Row1 As CheckBox() = {chkPerm1_2, chkPerm1_3, chkPerm1_4, chkPerm1_5, chkPerm1_6, chkPerm1_7, chkPerm1_8,
                   chkPerm1_9, chkPerm1_10, chkPerm1_11, chkPerm1_12, chkPerm1_13, chkPerm1_14, chkPerm1_15, chkPerm1_16}
        ' Row2 holds 14 boxes, chkPerm2_3 to chkPerm2_16, so Row2(i) is chkPerm2_(i+3). For
        ' example, Row2(0) is chkPerm2_3, tested at bit 2 of ConflictMap(1).
        Dim Row2 As CheckBox() = {chkPerm2_3, chkPerm2_4, chkPerm2_5, chkPerm2_6, chkPerm2_7, chkPerm2_8,
                  chkPerm2_9, chkPerm2_10, chkPerm2_11, chkPerm2_12, chkPerm2_13, chkPerm2_14, chkPerm2_15, chkPerm2_16}
        ' Row3 holds 13 boxes, and Row3(i) is chkPerm3_(i+4). Each RowM array is one shorter than
        ' the row above it, because pairs with N at or below M have no box.
        Dim Row3 As CheckBox() = {chkPerm3_4, chkPerm3_5, chkPerm3_6, chkPerm3_7, chkPerm3_8, chkPerm3_9, chkPerm3_10,
                  chkPerm3_11, chkPerm3_12, chkPerm3_13, chkPerm3_14, chkPerm3_15, chkPerm3_16}
        ' Row4 holds 12 boxes, starting at chkPerm4_5. Across all fifteen arrays there are 15 + 14
        ' + ... + 1 = 120 boxes, one for each pair M < N with both between 1 and 16.
        Dim Row4 As CheckBox() = {chkPerm4_5, chkPerm4_6, chkPerm4_7, chkPerm4_8, chkPerm4_9, chkPerm4_10,
                  chkPerm4_11, chkPerm4_12, chkPerm4_13, chkPerm4_14, chkPerm4_15, chkPerm4_16}
        ' Row5 holds 11 boxes, and Row5(i) is chkPerm5_(i+6).
        Dim Row5 As CheckBox() = {chkPerm5_6, chkPerm5_7, chkPerm5_8, chkPerm5_9, chkPerm5_10,
                  chkPerm5_11, chkPerm5_12, chkPerm5_13, chkPerm5_14, chkPerm5_15, chkPerm5_16}
        ' Row6 holds 10 boxes, and Row6(i) is chkPerm6_(i+7).
        Dim Row6 As CheckBox() = {chkPerm6_7, chkPerm6_8, chkPerm6_9, chkPerm6_10, chkPerm6_11,
                  chkPerm6_12, chkPerm6_13, chkPerm6_14, chkPerm6_15, chkPerm6_16}
        ' Row7 holds 9 boxes, and Row7(i) is chkPerm7_(i+8).
        Dim Row7 As CheckBox() = {chkPerm7_8, chkPerm7_9, chkPerm7_10, chkPerm7_11,
                  chkPerm7_12, chkPerm7_13, chkPerm7_14, chkPerm7_15, chkPerm7_16}
        ' Row8 holds 8 boxes, and Row8(i) is chkPerm8_(i+9).
        Dim Row8 As CheckBox() = {chkPerm8_9, chkPerm8_10, chkPerm8_11,
                  chkPerm8_12, chkPerm8_13, chkPerm8_14, chkPerm8_15, chkPerm8_16}
        ' Row9 holds 7 boxes, and Row9(i) is chkPerm9_(i+10).
        Dim Row9 As CheckBox() = {chkPerm9_10, chkPerm9_11, chkPerm9_12, chkPerm9_13, chkPerm9_14, chkPerm9_15, chkPerm9_16}
        ' Row10 holds 6 boxes, and Row10(i) is chkPerm10_(i+11).
        Dim Row10 As CheckBox() = {chkPerm10_11, chkPerm10_12, chkPerm10_13, chkPerm10_14, chkPerm10_15,
                   chkPerm10_16}
        ' Row11 to Row15 hold 5, 4, 3, 2 and 1 boxes in turn. Every row ends at chkPermM_16, which
        ' is why the highest mask tested in every row below is 32768.
        Dim Row11 As CheckBox() = {chkPerm11_12, chkPerm11_13, chkPerm11_14, chkPerm11_15, chkPerm11_16}
        Dim Row12 As CheckBox() = {chkPerm12_13, chkPerm12_14, chkPerm12_15, chkPerm12_16}
        Dim Row13 As CheckBox() = {chkPerm13_14, chkPerm13_15, chkPerm13_16}
        Dim Row14 As CheckBox() = {chkPerm14_15, chkPerm14_16}
        ' Row15 is a one-element array so it can be indexed like the others. Only index 0 exists,
        ' and both this method and Clear All address it directly rather than in a loop.
        Dim Row15 As CheckBox() = {chkPerm15_16}

        ' Row r reads word r-1 with mask 2^r * 2^i, which is bit r+i, and index i in a RowM array
        ' is chkPermM_N with N = M+1+i, so the bit tested is N-1. For example, Row1(0) =
        ' chkPerm1_2 tests mask 2 (bit 1), and Row1(14) = chkPerm1_16 tests 2 * 2^14 = 32768 (bit
        ' 15). Each array must list its boxes in ascending N and hold 16-M of them, because the
        ' loop bound is that length minus one.
        For i As Integer = 0 To 14
            ' 2 ^ i is a Double, but every power used here is at most 2^15, so it converts to
            ' UInt64 exactly. Setting Checked to True raises CheckedChanged only when the box was
            ' unticked, and that handler is what colours the box.
            If (FrmCMU.ConflictMap(0) And CType(2 * 2 ^ i, UInt64)) = 0 Then Row1(i).Checked = True
        Next

        ' The loop runs to 13 because Row2 has 14 boxes. At i = 13 the mask is 4 * 2^13 = 32768,
        ' bit 15, which is chkPerm2_16. A larger bound would index past the end of Row2 and throw
        ' IndexOutOfRangeException.
        For i As Integer = 0 To 13
            ' Word 1 is tested from bit 2 (mask 4) upward, so bits 0 and 1 are never read, since
            ' there are no boxes for pairs 2_1 or 2_2. Each later row starts one bit higher in the
            ' same way.
            If (FrmCMU.ConflictMap(1) And CType(4 * 2 ^ i, UInt64)) = 0 Then Row2(i).Checked = True
        Next

        ' Row3 has 13 boxes, so i stops at 12.
        For i As Integer = 0 To 12
            ' Mask 8 * 2^i is bit i+3 of word 2. At i = 0 it tests 8 for chkPerm3_4, and at i = 12
            ' it tests 8 * 4096 = 32768 for chkPerm3_16.
            If (FrmCMU.ConflictMap(2) And CType(8 * 2 ^ i, UInt64)) = 0 Then Row3(i).Checked = True
        Next

        ' Row4 has 12 boxes, so i stops at 11.
        For i As Integer = 0 To 11
            ' Word 3 is tested from mask 16 (bit 4) for chkPerm4_5 up to 16 * 2048 = 32768 for
            ' chkPerm4_16.
            If (FrmCMU.ConflictMap(3) And CType(16 * 2 ^ i, UInt64)) = 0 Then Row4(i).Checked = True
        Next

        For i As Integer = 0 To 10
            ' Word 4 is tested from mask 32 (bit 5) for chkPerm5_6 up to 32 * 1024 = 32768 for
            ' chkPerm5_16.
            If (FrmCMU.ConflictMap(4) And CType(32 * 2 ^ i, UInt64)) = 0 Then Row5(i).Checked = True
        Next

        For i As Integer = 0 To 9
            ' Word 5 is tested from mask 64 (bit 6) for chkPerm6_7 up to 64 * 512 = 32768 for
            ' chkPerm6_16.
            If (FrmCMU.ConflictMap(5) And CType(64 * 2 ^ i, UInt64)) = 0 Then Row6(i).Checked = True
        Next

        For i As Integer = 0 To 8
            ' Word 6 is tested from mask 128 (bit 7) for chkPerm7_8 up to 128 * 256 = 32768 for
            ' chkPerm7_16.
            If (FrmCMU.ConflictMap(6) And CType(128 * 2 ^ i, UInt64)) = 0 Then Row7(i).Checked = True
        Next

        For i As Integer = 0 To 7
            ' Word 7 is tested from mask 256 (bit 8) for chkPerm8_9 up to 256 * 128 = 32768 for
            ' chkPerm8_16.
            If (FrmCMU.ConflictMap(7) And CType(256 * 2 ^ i, UInt64)) = 0 Then Row8(i).Checked = True
        Next

        For i As Integer = 0 To 6
            ' Word 8 is tested from mask 512 (bit 9) for chkPerm9_10 up to 512 * 64 = 32768 for
            ' chkPerm9_16.
            If (FrmCMU.ConflictMap(8) And CType(512 * 2 ^ i, UInt64)) = 0 Then Row9(i).Checked = True
        Next

        For i As Integer = 0 To 5
            ' Word 9 is tested from mask 1024 (bit 10) for chkPerm10_11 up to 1024 * 32 = 32768
            ' for chkPerm10_16.
            If (FrmCMU.ConflictMap(9) And CType(1024 * 2 ^ i, UInt64)) = 0 Then Row10(i).Checked = True
        Next

        For i As Integer = 0 To 4
            ' Word 10 is tested from mask 2048 (bit 11) for chkPerm11_12 up to 2048 * 16 = 32768
            ' for chkPerm11_16.
            If (FrmCMU.ConflictMap(10) And CType(2048 * 2 ^ i, UInt64)) = 0 Then Row11(i).Checked = True
        Next

        For i As Integer = 0 To 3
            ' Word 11 is tested from mask 4096 (bit 12) for chkPerm12_13 up to 4096 * 8 = 32768
            ' for chkPerm12_16.
            If (FrmCMU.ConflictMap(11) And CType(4096 * 2 ^ i, UInt64)) = 0 Then Row12(i).Checked = True
        Next

        For i As Integer = 0 To 2
            ' Word 12 is tested from mask 8192 (bit 13) for chkPerm13_14 up to 8192 * 4 = 32768
            ' for chkPerm13_16.
            If (FrmCMU.ConflictMap(12) And CType(8192 * 2 ^ i, UInt64)) = 0 Then Row13(i).Checked = True
        Next

        ' Every row ends at mask 32768, so bits 16 and above of each word are never read. No word
        ' past index 14 is read either. ConflictMap must therefore have at least 15 elements, or
        ' reading index 14 fails with an out-of-range exception.
        For i As Integer = 0 To 1
            ' Word 13 is tested with 16384 (bit 14) for chkPerm14_15 and 32768 (bit 15) for
            ' chkPerm14_16.
            If (FrmCMU.ConflictMap(13) And CType(16384 * 2 ^ i, UInt64)) = 0 Then Row14(i).Checked = True
        Next

        ' Row 15 has a single box, chkPerm15_16, at bit 15 of word 14. 32768 is 2^15 * 2^0, which
        ' matches the pattern of the loops above.
        If (FrmCMU.ConflictMap(14) And CType(32768, UInt64)) = 0 Then Row15(0).Checked = True

    End Sub

    ''' <summary>
    ''' Unticks every box in the triangle. It changes only the check boxes and leaves
    ''' FrmCMU.ConflictMap as it is. Ticked boxes raise CheckedChanged and go back to ControlLight,
    ''' while boxes already unticked raise no event and keep their current colour.
    ''' </summary>
    Private Sub btnClearAll_Click(sender As Object, e As EventArgs) Handles btnClearAll.Click
        'define our arrays of checkboxes
        Dim Row1 As CheckBox() = {chkPerm1_2, chkPerm1_3, chkPerm1_4, chkPerm1_5, chkPerm1_6, chkPerm1_7, chkPerm1_8,
                   chkPerm1_9, chkPerm1_10, chkPerm1_11, chkPerm1_12, chkPerm1_13, chkPerm1_14, chkPerm1_15, chkPerm1_16}
        ' These arrays are locals rebuilt on each click. They hold references to the form's own
        ' check boxes, so setting Checked through them changes the controls shown on the form.
        Dim Row2 As CheckBox() = {chkPerm2_3, chkPerm2_4, chkPerm2_5, chkPerm2_6, chkPerm2_7, chkPerm2_8,
                  chkPerm2_9, chkPerm2_10, chkPerm2_11, chkPerm2_12, chkPerm2_13, chkPerm2_14, chkPerm2_15, chkPerm2_16}
        Dim Row3 As CheckBox() = {chkPerm3_4, chkPerm3_5, chkPerm3_6, chkPerm3_7, chkPerm3_8, chkPerm3_9, chkPerm3_10,
                  chkPerm3_11, chkPerm3_12, chkPerm3_13, chkPerm3_14, chkPerm3_15, chkPerm3_16}
        Dim Row4 As CheckBox() = {chkPerm4_5, chkPerm4_6, chkPerm4_7, chkPerm4_8, chkPerm4_9, chkPerm4_10,
                  chkPerm4_11, chkPerm4_12, chkPerm4_13, chkPerm4_14, chkPerm4_15, chkPerm4_16}
        Dim Row5 As CheckBox() = {chkPerm5_6, chkPerm5_7, chkPerm5_8, chkPerm5_9, chkPerm5_10,
                  chkPerm5_11, chkPerm5_12, chkPerm5_13, chkPerm5_14, chkPerm5_15, chkPerm5_16}
        Dim Row6 As CheckBox() = {chkPerm6_7, chkPerm6_8, chkPerm6_9, chkPerm6_10, chkPerm6_11,
                  chkPerm6_12, chkPerm6_13, chkPerm6_14, chkPerm6_15, chkPerm6_16}
        Dim Row7 As CheckBox() = {chkPerm7_8, chkPerm7_9, chkPerm7_10, chkPerm7_11,
                  chkPerm7_12, chkPerm7_13, chkPerm7_14, chkPerm7_15, chkPerm7_16}
        Dim Row8 As CheckBox() = {chkPerm8_9, chkPerm8_10, chkPerm8_11,
                  chkPerm8_12, chkPerm8_13, chkPerm8_14, chkPerm8_15, chkPerm8_16}
        Dim Row9 As CheckBox() = {chkPerm9_10, chkPerm9_11, chkPerm9_12, chkPerm9_13, chkPerm9_14, chkPerm9_15, chkPerm9_16}
        Dim Row10 As CheckBox() = {chkPerm10_11, chkPerm10_12, chkPerm10_13, chkPerm10_14, chkPerm10_15,
                   chkPerm10_16}
        Dim Row11 As CheckBox() = {chkPerm11_12, chkPerm11_13, chkPerm11_14, chkPerm11_15, chkPerm11_16}
        Dim Row12 As CheckBox() = {chkPerm12_13, chkPerm12_14, chkPerm12_15, chkPerm12_16}
        Dim Row13 As CheckBox() = {chkPerm13_14, chkPerm13_15, chkPerm13_16}
        Dim Row14 As CheckBox() = {chkPerm14_15, chkPerm14_16}
        Dim Row15 As CheckBox() = {chkPerm15_16}

        ' These arrays have to list the same boxes, in the same rows, as the ones in
        ' FrmMmuPerms_Load. A box left out here would still be ticked on load but never cleared by
        ' this button.
        For i As Integer = 0 To 14
            ' Setting Checked to False on a box that is already unticked raises no event, so only
            ' the boxes ticked at that moment are recoloured. The rows can be cleared in any
            ' order, because each handler changes only its own box.
            Row1(i).Checked = False
        Next

        ' Each loop bound is its row's length minus one, the same bounds the load uses.
        For i As Integer = 0 To 13
            Row2(i).Checked = False
        Next

        For i As Integer = 0 To 12
            Row3(i).Checked = False
        Next

        For i As Integer = 0 To 11
            Row4(i).Checked = False
        Next

        For i As Integer = 0 To 10
            Row5(i).Checked = False
        Next

        For i As Integer = 0 To 9
            Row6(i).Checked = False
        Next

        For i As Integer = 0 To 8
            Row7(i).Checked = False
        Next

        For i As Integer = 0 To 7
            Row8(i).Checked = False
        Next

        For i As Integer = 0 To 6
            Row9(i).Checked = False
        Next

        For i As Integer = 0 To 5
            Row10(i).Checked = False
        Next

        For i As Integer = 0 To 4
            Row11(i).Checked = False
        Next

        For i As Integer = 0 To 3
            Row12(i).Checked = False
        Next

        For i As Integer = 0 To 2
            Row13(i).Checked = False
        Next

        For i As Integer = 0 To 1
            Row14(i).Checked = False
        Next

        ' Row15 has only index 0, so it is cleared without a loop.
        Row15(0).Checked = False
    End Sub

#Region "Manage the checkboxes"

#Region "Row 1"

    ''' <summary>
    ''' Each check box has a handler of this shape. A ticked box takes ActiveCaption and an unticked
    ''' one ControlLight, whether the change comes from a click, the load or Clear All. Because the
    ''' event fires only when Checked changes, a box shows its designer colour until its state first
    ''' changes.
    ''' </summary>
    Private Sub ChkPerm1_2_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm1_2.CheckedChanged
        ' With chkPerm1_2 names the box directly and ignores sender, so the Handles clause and the
        ' With target must name the same box. A copied handler with only one of them changed would
        ' recolour a different box from the one that raised the event.
        With chkPerm1_2
            If .Checked = True Then
                ' SystemColors.ActiveCaption comes from the current Windows colour scheme, so the
                ' exact shade differs between machines and themes.
                .BackColor = SystemColors.ActiveCaption
            Else
                ' ControlLight likewise follows the system colour scheme rather than a fixed
                ' value.
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub

    ''' <summary>
    ''' chkPerm1_3 is Row1(1), ticked on load when bit 2 (mask 4) of ConflictMap(0) is clear.
    ''' </summary>
    Private Sub ChkPerm1_3_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm1_3.CheckedChanged
        With chkPerm1_3
            If .Checked = True Then
                .BackColor = SystemColors.ActiveCaption
            Else
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm1_4_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm1_4.CheckedChanged
        With chkPerm1_4
            If .Checked = True Then
                .BackColor = SystemColors.ActiveCaption
            Else
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm1_5_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm1_5.CheckedChanged
        With chkPerm1_5
            If .Checked = True Then
                .BackColor = SystemColors.ActiveCaption
            Else
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm1_6_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm1_6.CheckedChanged
        With chkPerm1_6
            If .Checked = True Then
                .BackColor = SystemColors.ActiveCaption
            Else
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm1_7_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm1_7.CheckedChanged
        With chkPerm1_7
            If .Checked = True Then
                .BackColor = SystemColors.ActiveCaption
            Else
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm1_8_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm1_8.CheckedChanged
        With chkPerm1_8
            If .Checked = True Then
                .BackColor = SystemColors.ActiveCaption
            Else
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub

    ''' <summary>
    ''' chkPerm1_9 is Row1(7), tested with mask 2 * 2^7 = 256 (bit 8) of ConflictMap(0).
    ''' </summary>
    Private Sub ChkPerm1_9_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm1_9.CheckedChanged
        With chkPerm1_9
            If .Checked = True Then
                .BackColor = SystemColors.ActiveCaption
            Else
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm1_10_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm1_10.CheckedChanged
        With chkPerm1_10
            If .Checked = True Then
                .BackColor = SystemColors.ActiveCaption
            Else
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm1_11_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm1_11.CheckedChanged
        With chkPerm1_11
            If .Checked = True Then
                .BackColor = SystemColors.ActiveCaption
            Else
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm1_12_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm1_12.CheckedChanged
        With chkPerm1_12
            If .Checked = True Then
                .BackColor = SystemColors.ActiveCaption
            Else
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm1_13_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm1_13.CheckedChanged
        With chkPerm1_13
            If .Checked = True Then
                .BackColor = SystemColors.ActiveCaption
            Else
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm1_14_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm1_14.CheckedChanged
        With chkPerm1_14
            If .Checked = True Then
                .BackColor = SystemColors.ActiveCaption
            Else
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm1_15_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm1_15.CheckedChanged
        With chkPerm1_15
            If .Checked = True Then
                .BackColor = SystemColors.ActiveCaption
            Else
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub

    ''' <summary>
    ''' chkPerm1_16 is the last box in Row1, Row1(14), tested with mask 32768. This is the highest
    ''' bit read from word 0.
    ''' </summary>
    Private Sub ChkPerm1_16_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm1_16.CheckedChanged
        With chkPerm1_16
            If .Checked = True Then
                .BackColor = SystemColors.ActiveCaption
            Else
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub

#End Region

#Region "Row 2"

    ''' <summary>
    ''' chkPerm2_3 is Row2(0), the first box of row 2, tested with mask 4 (bit 2) of ConflictMap(1).
    ''' </summary>
    Private Sub ChkPerm2_3_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm2_3.CheckedChanged
        With chkPerm2_3
            If .Checked = True Then
                .BackColor = SystemColors.ActiveCaption
            Else
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm2_4_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm2_4.CheckedChanged
        With chkPerm2_4
            If .Checked = True Then
                .BackColor = SystemColors.ActiveCaption
            Else
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm2_5_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm2_5.CheckedChanged
        With chkPerm2_5
            If .Checked = True Then
                .BackColor = SystemColors.ActiveCaption
            Else
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm2_6_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm2_6.CheckedChanged
        With chkPerm2_6
            If .Checked = True Then
                .BackColor = SystemColors.ActiveCaption
            Else
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm2_7_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm2_7.CheckedChanged
        With chkPerm2_7
            If .Checked = True Then
                .BackColor = SystemColors.ActiveCaption
            Else
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm2_8_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm2_8.CheckedChanged
        With chkPerm2_8
            If .Checked = True Then
                .BackColor = SystemColors.ActiveCaption
            Else
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm2_9_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm2_9.CheckedChanged
        With chkPerm2_9
            If .Checked = True Then
                .BackColor = SystemColors.ActiveCaption
            Else
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub

    ''' <summary>
    ''' chkPerm2_10 is Row2(7), tested with mask 4 * 2^7 = 512 (bit 9) of ConflictMap(1).
    ''' </summary>
    Private Sub ChkPerm2_10_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm2_10.CheckedChanged
        With chkPerm2_10
            If .Checked = True Then
                .BackColor = SystemColors.ActiveCaption
            Else
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm2_11_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm2_11.CheckedChanged
        With chkPerm2_11
            If .Checked = True Then
                .BackColor = SystemColors.ActiveCaption
            Else
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm2_12_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm2_12.CheckedChanged
        With chkPerm2_12
            If .Checked = True Then
                .BackColor = SystemColors.ActiveCaption
            Else
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm2_13_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm2_13.CheckedChanged
        With chkPerm2_13
            If .Checked = True Then
                .BackColor = SystemColors.ActiveCaption
            Else
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm2_14_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm2_14.CheckedChanged
        With chkPerm2_14
            If .Checked = True Then
                .BackColor = SystemColors.ActiveCaption
            Else
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub

    Private Sub ChkPerm2_15_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm2_15.CheckedChanged
        With chkPerm2_15
            If .Checked = True Then
                .BackColor = SystemColors.ActiveCaption
            Else
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub

    ''' <summary>
    ''' chkPerm2_16 is Row2(13), the last box of row 2, tested with mask 32768 of ConflictMap(1).
    ''' </summary>
    Private Sub ChkPerm2_16_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm2_16.CheckedChanged
        With chkPerm2_16
            If .Checked = True Then
                .BackColor = SystemColors.ActiveCaption
            Else
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub

#End Region

#Region "Row 3"

    ''' <summary>
    ''' chkPerm3_4 is Row3(0), the first box of row 3, tested with mask 8 (bit 3) of ConflictMap(2).
    ''' </summary>
    Private Sub ChkPerm3_4_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm3_4.CheckedChanged
        With chkPerm3_4
            If .Checked = True Then
                .BackColor = SystemColors.ActiveCaption
            Else
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub
    Private Sub ChkPerm3_5_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm3_5.CheckedChanged
        With chkPerm3_5
            If .Checked = True Then
                .BackColor = SystemColors.ActiveCaption
            Else
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub
    Private Sub ChkPerm3_6_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm3_6.CheckedChanged
        With chkPerm3_6
            If .Checked = True Then
                .BackColor = SystemColors.ActiveCaption
            Else
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub
    Private Sub ChkPerm3_7_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm3_7.CheckedChanged
        With chkPerm3_7
            If .Checked = True Then
                .BackColor = SystemColors.ActiveCaption
            Else
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub
    Private Sub ChkPerm3_8_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm3_8.CheckedChanged
        With chkPerm3_8
            If .Checked = True Then
                .BackColor = SystemColors.ActiveCaption
            Else
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub
    Private Sub ChkPerm3_9_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm3_9.CheckedChanged
        With chkPerm3_9
            If .Checked = True Then
                .BackColor = SystemColors.ActiveCaption
            Else
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub
    ''' <summary>
    ''' chkPerm3_10 is Row3(6), tested with mask 8 * 64 = 512 (bit 9) of ConflictMap(2). This is the
    ''' same bit chkPerm2_10 uses in word 1, because the bit tested depends only on N.
    ''' </summary>
    Private Sub ChkPerm3_10_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm3_10.CheckedChanged
        With chkPerm3_10
            If .Checked = True Then
                .BackColor = SystemColors.ActiveCaption
            Else
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub
    Private Sub ChkPerm3_11_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm3_11.CheckedChanged
        With chkPerm3_11
            If .Checked = True Then
                .BackColor = SystemColors.ActiveCaption
            Else
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub
    Private Sub ChkPerm3_12_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm3_12.CheckedChanged
        With chkPerm3_12
            If .Checked = True Then
                .BackColor = SystemColors.ActiveCaption
            Else
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub
    ''' <summary>
    ''' chkPerm3_13 is Row3(9), tested with mask 8 * 2^9 = 4096 (bit 12) of ConflictMap(2).
    ''' </summary>
    Private Sub ChkPerm3_13_CheckedChanged(sender As Object, e As EventArgs) Handles chkPerm3_13.CheckedChanged
        With chkPerm3_13
            If .Checked = True Then
                .BackColor = SystemColors.ActiveCaption
            Else
                .BackColor = SystemColors.ControlLight
            End If
        End With
    End Sub
#End Region


#End Region

End Class
