' Forwards checkbox changes and repaints status shapes for two groups of controls on the main
' form, one suffixed 10 and one suffixed 11. Each checkbox handler passes only a fixed integer to
' a shared routine for its group: ChkBIU10_CheckedChanged, ChkBIU11_CheckedChanged or
' ChkBiu11OutOpto_CheckedChanged. That integer, not the sender, tells the routine which box
' changed. Each combo-box handler reads its own SelectedIndex and sets the FillStyle of one
' PowerPacks shape. No state is kept here; the handlers share only the form's controls and run in
' whatever order those controls change.
Imports Microsoft.VisualBasic.PowerPacks
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The O-numbered boxes pass their suffix minus one. For example, chkBiuO10_13 passes 12, so
    ''' this group's O boxes shown here send 12 to 14.
    ''' </summary>
    Private Sub chkBiuO10_13_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO10_13.CheckedChanged
        ' Neither sender nor e is forwarded, so the integer is the only thing that tells the
        ' shared routine which checkbox raised the event.
        ChkBIU10_CheckedChanged(12)
    End Sub

    ''' <summary>
    ''' CheckedChanged is raised both when the box is checked and when it is unchecked, and also
    ''' when code assigns Checked, so this call runs in both directions.
    ''' </summary>
    Private Sub chkBiuO10_14_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO10_14.CheckedChanged
        ChkBIU10_CheckedChanged(13)
    End Sub

    ''' <summary>
    ''' Index 14 is the highest O index in this group, and the IO boxes continue at 15 with no gap.
    ''' Two boxes sharing an index would look identical to the shared routine.
    ''' </summary>
    Private Sub chkBiuO10_15_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO10_15.CheckedChanged
        ChkBIU10_CheckedChanged(14)
    End Sub
    ''' <summary>
    ''' The IO boxes are offset by 14: chkBiuIO10_n passes n + 14. For example, chkBiuIO10_1 passes
    ''' 1 + 14 = 15.
    ''' </summary>
    Private Sub chkBiuIO10_1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO10_1.CheckedChanged
        ChkBIU10_CheckedChanged(15)
    End Sub

    Private Sub chkBiuIO10_2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO10_2.CheckedChanged
        ChkBIU10_CheckedChanged(16)
    End Sub
    ''' <summary>
    ''' Worked example of the offset: chkBiuIO10_3 passes 3 + 14 = 17.
    ''' </summary>
    Private Sub chkBiuIO10_3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO10_3.CheckedChanged
        ChkBIU10_CheckedChanged(17)
    End Sub

    Private Sub chkBiuIO10_4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO10_4.CheckedChanged
        ChkBIU10_CheckedChanged(18)
    End Sub
    Private Sub chkBiuIO10_5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO10_5.CheckedChanged
        ChkBIU10_CheckedChanged(19)
    End Sub

    ''' <summary>
    ''' chkBiuIO10_6 passes 6 + 14 = 20. Renumbering any box means changing the literal here,
    ''' because the index is hard-coded in each handler rather than computed from the control.
    ''' </summary>
    Private Sub chkBiuIO10_6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO10_6.CheckedChanged
        ChkBIU10_CheckedChanged(20)
    End Sub
    Private Sub chkBiuIO10_7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO10_7.CheckedChanged
        ChkBIU10_CheckedChanged(21)
    End Sub

    Private Sub chkBiuIO10_8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO10_8.CheckedChanged
        ChkBIU10_CheckedChanged(22)
    End Sub
    Private Sub chkBiuIO10_9_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO10_9.CheckedChanged
        ChkBIU10_CheckedChanged(23)
    End Sub

    ''' <summary>
    ''' chkBiuIO10_10 passes 24, following the same n + 14 rule.
    ''' </summary>
    Private Sub chkBiuIO10_10_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO10_10.CheckedChanged
        ChkBIU10_CheckedChanged(24)
    End Sub
    Private Sub chkBiuIO10_11_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO10_11.CheckedChanged
        ChkBIU10_CheckedChanged(25)
    End Sub

    Private Sub chkBiuIO10_12_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO10_12.CheckedChanged
        ChkBIU10_CheckedChanged(26)
    End Sub
    Private Sub chkBiuIO10_13_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO10_13.CheckedChanged
        ChkBIU10_CheckedChanged(27)
    End Sub

    Private Sub chkBiuIO10_14_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO10_14.CheckedChanged
        ChkBIU10_CheckedChanged(28)
    End Sub
    ''' <summary>
    ''' chkBiuIO10_15 passes 29, one below the last IO box.
    ''' </summary>
    Private Sub chkBiuIO10_15_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO10_15.CheckedChanged
        ChkBIU10_CheckedChanged(29)
    End Sub

    ''' <summary>
    ''' chkBiuIO10_16 passes 30, so the handlers in this group send indices in the range 12 to 30.
    ''' </summary>
    Private Sub chkBiuIO10_16_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO10_16.CheckedChanged
        ChkBIU10_CheckedChanged(30)
    End Sub

    ''' <summary>
    ''' Only SelectedIndex 0, the first list item, gives a solid fill. Any other value falls to the
    ''' Else branch and leaves the shape transparent, including -1 when the selection is cleared.
    ''' cmbFlt10_1 to cmbFlt10_8 drive shpBiuIO10_17 to shpBiuIO10_24, so combo n drives shape n +
    ''' 16.
    ''' </summary>
    Private Sub cmbFlt10_1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt10_1.SelectedIndexChanged
        ' The combo is read directly rather than through sender, so the handler is tied to exactly
        ' one combo and one shape.
        If (cmbFlt10_1.SelectedIndex = 0) Then shpBiuIO10_17.FillStyle = FillStyle.Solid Else shpBiuIO10_17.FillStyle = FillStyle.Transparent
    End Sub

    ''' <summary>
    ''' cmbFlt10_9 to cmbFlt10_16 drive the input shapes shpBiuI10_1 to shpBiuI10_8, so combo n
    ''' drives shape n - 8. For example, cmbFlt10_10 drives shpBiuI10_2. These handlers need not sit
    ''' in numeric order in the file, because Handles binds each one to its control.
    ''' </summary>
    Private Sub cmbFlt10_10_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt10_10.SelectedIndexChanged
        If (cmbFlt10_10.SelectedIndex = 0) Then shpBiuI10_2.FillStyle = FillStyle.Solid Else shpBiuI10_2.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt10_2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt10_2.SelectedIndexChanged
        ' Worked example: cmbFlt10_2 drives shape 2 + 16 = 18, that is, shpBiuIO10_18.
        If (cmbFlt10_2.SelectedIndex = 0) Then shpBiuIO10_18.FillStyle = FillStyle.Solid Else shpBiuIO10_18.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt10_3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt10_3.SelectedIndexChanged
        ' cmbFlt10_3 drives shpBiuIO10_19 (3 + 16).
        If (cmbFlt10_3.SelectedIndex = 0) Then shpBiuIO10_19.FillStyle = FillStyle.Solid Else shpBiuIO10_19.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt10_4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt10_4.SelectedIndexChanged
        If (cmbFlt10_4.SelectedIndex = 0) Then shpBiuIO10_20.FillStyle = FillStyle.Solid Else shpBiuIO10_20.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt10_5_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt10_5.SelectedIndexChanged
        ' SelectedIndexChanged is also raised when code sets SelectedIndex, so loading a saved
        ' selection repaints this shape the same way a user choice does.
        If (cmbFlt10_5.SelectedIndex = 0) Then shpBiuIO10_21.FillStyle = FillStyle.Solid Else shpBiuIO10_21.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt10_6_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt10_6.SelectedIndexChanged
        If (cmbFlt10_6.SelectedIndex = 0) Then shpBiuIO10_22.FillStyle = FillStyle.Solid Else shpBiuIO10_22.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt10_7_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt10_7.SelectedIndexChanged
        If (cmbFlt10_7.SelectedIndex = 0) Then shpBiuIO10_23.FillStyle = FillStyle.Solid Else shpBiuIO10_23.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt10_8_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt10_8.SelectedIndexChanged
        ' cmbFlt10_8 drives shpBiuIO10_24, the last of the IO shapes driven in this group.
        If (cmbFlt10_8.SelectedIndex = 0) Then shpBiuIO10_24.FillStyle = FillStyle.Solid Else shpBiuIO10_24.FillStyle = FillStyle.Transparent

    End Sub

    Private Sub cmbFlt10_9_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt10_9.SelectedIndexChanged
        If (cmbFlt10_9.SelectedIndex = 0) Then shpBiuI10_1.FillStyle = FillStyle.Solid Else shpBiuI10_1.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt10_11_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt10_11.SelectedIndexChanged
        If (cmbFlt10_11.SelectedIndex = 0) Then shpBiuI10_3.FillStyle = FillStyle.Solid Else shpBiuI10_3.FillStyle = FillStyle.Transparent

    End Sub

    Private Sub cmbFlt10_12_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt10_12.SelectedIndexChanged
        ' cmbFlt10_12 drives shpBiuI10_4 (12 - 8).
        If (cmbFlt10_12.SelectedIndex = 0) Then shpBiuI10_4.FillStyle = FillStyle.Solid Else shpBiuI10_4.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt10_13_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt10_13.SelectedIndexChanged
        If (cmbFlt10_13.SelectedIndex = 0) Then shpBiuI10_5.FillStyle = FillStyle.Solid Else shpBiuI10_5.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt10_14_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt10_14.SelectedIndexChanged
        ' cmbFlt10_14 drives shpBiuI10_6 (14 - 8).
        If (cmbFlt10_14.SelectedIndex = 0) Then shpBiuI10_6.FillStyle = FillStyle.Solid Else shpBiuI10_6.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt10_15_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt10_15.SelectedIndexChanged
        If (cmbFlt10_15.SelectedIndex = 0) Then shpBiuI10_7.FillStyle = FillStyle.Solid Else shpBiuI10_7.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt10_16_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt10_16.SelectedIndexChanged
        If (cmbFlt10_16.SelectedIndex = 0) Then shpBiuI10_8.FillStyle = FillStyle.Solid Else shpBiuI10_8.FillStyle = FillStyle.Transparent
    End Sub
    '_____________________________________________________________________________________________________________________

    Private Sub chkBiuOpto11_1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuOpto11_1.CheckedChanged
        ' The Opto boxes call a routine of their own with their own range, 0 to 3, since
        ' chkBiuOpto11_n passes n - 1. Index 0 here is therefore separate from index 0 sent to
        ' ChkBIU11_CheckedChanged.
        ChkBiu11OutOpto_CheckedChanged(0)
    End Sub

    Private Sub chkBiuOpto11_2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuOpto11_2.CheckedChanged
        ChkBiu11OutOpto_CheckedChanged(1)
    End Sub

    Private Sub chkBiuOpto11_3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuOpto11_3.CheckedChanged
        ChkBiu11OutOpto_CheckedChanged(2)
    End Sub

    Private Sub chkBiuOpto11_4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuOpto11_4.CheckedChanged
        ' chkBiuOpto11_4 passes 3, the highest Opto index.
        ChkBiu11OutOpto_CheckedChanged(3)
    End Sub
    Private Sub chkBiuO11_1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO11_1.CheckedChanged
        ' Group 11 uses the same scheme as group 10 but a different routine. chkBiuO11_n passes n
        ' - 1, so chkBiuO11_1 passes 0.
        ChkBIU11_CheckedChanged(0)
    End Sub


    Private Sub chkBiuO11_2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO11_2.CheckedChanged
        ChkBIU11_CheckedChanged(1)
    End Sub

    Private Sub chkBiuO11_3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO11_3.CheckedChanged
        ChkBIU11_CheckedChanged(2)
    End Sub

    Private Sub chkBiuO11_4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO11_4.CheckedChanged
        ChkBIU11_CheckedChanged(3)
    End Sub

    Private Sub chkBiuO11_5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO11_5.CheckedChanged
        ' chkBiuO11_5 passes 4 (5 - 1).
        ChkBIU11_CheckedChanged(4)
    End Sub

    Private Sub chkBiuO11_6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO11_6.CheckedChanged
        ChkBIU11_CheckedChanged(5)
    End Sub

    Private Sub chkBiuO11_7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO11_7.CheckedChanged
        ChkBIU11_CheckedChanged(6)
    End Sub

    Private Sub chkBiuO11_8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO11_8.CheckedChanged
        ChkBIU11_CheckedChanged(7)
    End Sub

    Private Sub chkBiuO11_9_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO11_9.CheckedChanged
        ' chkBiuO11_9 passes 8 (9 - 1).
        ChkBIU11_CheckedChanged(8)
    End Sub

    Private Sub chkBiuO11_11_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO11_10.CheckedChanged
        ChkBIU11_CheckedChanged(9)
    End Sub

    Private Sub chkBiuO11_12_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO11_12.CheckedChanged
        ChkBIU11_CheckedChanged(11)
    End Sub

    Private Sub chkBiuO11_13_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO11_13.CheckedChanged
        ' chkBiuO11_13 passes 12, the same index its group-10 counterpart sends to the other
        ' routine.
        ChkBIU11_CheckedChanged(12)
    End Sub
    Private Sub chkBiuO11_14_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO11_14.CheckedChanged
        ChkBIU11_CheckedChanged(13)
    End Sub
    Private Sub chkBiuO11_15_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO11_15.CheckedChanged
        ' chkBiuO11_15 passes 14. The IO boxes of this group start at 15.
        ChkBIU11_CheckedChanged(14)
    End Sub


    Private Sub chkBiuIO11_1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO11_1.CheckedChanged
        ' The IO boxes again add 14 to their suffix: chkBiuIO11_1 passes 15 and chkBiuIO11_16
        ' passes 30.
        ChkBIU11_CheckedChanged(15)
    End Sub
    Private Sub chkBiuIO11_2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO11_2.CheckedChanged
        ChkBIU11_CheckedChanged(16)
    End Sub

    Private Sub chkBiuIO11_3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO11_3.CheckedChanged
        ChkBIU11_CheckedChanged(17)
    End Sub

    Private Sub chkBiuIO11_4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO11_4.CheckedChanged
        ChkBIU11_CheckedChanged(18)
    End Sub
    Private Sub chkBiuIO11_5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO11_5.CheckedChanged
        ' chkBiuIO11_5 passes 5 + 14 = 19.
        ChkBIU11_CheckedChanged(19)
    End Sub

    Private Sub chkBiuIO11_6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO11_6.CheckedChanged
        ChkBIU11_CheckedChanged(20)
    End Sub
    Private Sub chkBiuIO11_7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO11_7.CheckedChanged
        ChkBIU11_CheckedChanged(21)
    End Sub

    Private Sub chkBiuIO11_8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO11_8.CheckedChanged
        ChkBIU11_CheckedChanged(22)
    End Sub
    Private Sub chkBiuIO11_9_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO11_9.CheckedChanged
        ChkBIU11_CheckedChanged(23)
    End Sub

    Private Sub chkBiuIO11_10_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO11_10.CheckedChanged
        ' chkBiuIO11_10 passes 24.
        ChkBIU11_CheckedChanged(24)
    End Sub
    Private Sub chkBiuIO11_11_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO11_11.CheckedChanged
        ChkBIU11_CheckedChanged(25)
    End Sub

    Private Sub chkBiuIO11_12_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO11_12.CheckedChanged
        ChkBIU11_CheckedChanged(26)
    End Sub
    Private Sub chkBiuIO11_13_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO11_13.CheckedChanged
        ChkBIU11_CheckedChanged(27)
    End Sub

    Private Sub chkBiuIO11_14_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO11_14.CheckedChanged
        ChkBIU11_CheckedChanged(28)
    End Sub
    Private Sub chkBiuIO11_15_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO11_15.CheckedChanged
        ChkBIU11_CheckedChanged(29)
    End Sub

    Private Sub chkBiuIO11_16_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuIO11_16.CheckedChanged
        ' chkBiuIO11_16 passes 30, the top of this group's IO range.
        ChkBIU11_CheckedChanged(30)
    End Sub

    Private Sub cmbFlt11_1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt11_1.SelectedIndexChanged
        ' Same rule as group 10: SelectedIndex 0 gives a solid fill, and anything else, including
        ' -1, gives a transparent one. cmbFlt11_1 to cmbFlt11_8 drive shpBiuIO11_17 to
        ' shpBiuIO11_24 (n + 16).
        If (cmbFlt11_1.SelectedIndex = 0) Then shpBiuIO11_17.FillStyle = FillStyle.Solid Else shpBiuIO11_17.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt11_10_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt11_10.SelectedIndexChanged
        ' cmbFlt11_10 drives shpBiuI11_2, following the n - 8 rule that applies from combo 9
        ' upward.
        If (cmbFlt11_10.SelectedIndex = 0) Then shpBiuI11_2.FillStyle = FillStyle.Solid Else shpBiuI11_2.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt11_2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt11_2.SelectedIndexChanged
        If (cmbFlt11_2.SelectedIndex = 0) Then shpBiuIO11_18.FillStyle = FillStyle.Solid Else shpBiuIO11_18.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt11_3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt11_3.SelectedIndexChanged
        ' cmbFlt11_3 drives shpBiuIO11_19 (3 + 16).
        If (cmbFlt11_3.SelectedIndex = 0) Then shpBiuIO11_19.FillStyle = FillStyle.Solid Else shpBiuIO11_19.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt11_4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt11_4.SelectedIndexChanged
        If (cmbFlt11_4.SelectedIndex = 0) Then shpBiuIO11_20.FillStyle = FillStyle.Solid Else shpBiuIO11_20.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt11_5_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt11_5.SelectedIndexChanged
        If (cmbFlt11_5.SelectedIndex = 0) Then shpBiuIO11_21.FillStyle = FillStyle.Solid Else shpBiuIO11_21.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt11_6_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt11_6.SelectedIndexChanged
        If (cmbFlt11_6.SelectedIndex = 0) Then shpBiuIO11_22.FillStyle = FillStyle.Solid Else shpBiuIO11_22.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt11_7_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt11_7.SelectedIndexChanged
        If (cmbFlt11_7.SelectedIndex = 0) Then shpBiuIO11_23.FillStyle = FillStyle.Solid Else shpBiuIO11_23.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt11_8_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt11_8.SelectedIndexChanged
        ' cmbFlt11_8 drives shpBiuIO11_24 (8 + 16).
        If (cmbFlt11_8.SelectedIndex = 0) Then shpBiuIO11_24.FillStyle = FillStyle.Solid Else shpBiuIO11_24.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt11_9_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt11_9.SelectedIndexChanged
        ' cmbFlt11_9 drives shpBiuI11_1 (9 - 8).
        If (cmbFlt11_9.SelectedIndex = 0) Then shpBiuI11_1.FillStyle = FillStyle.Solid Else shpBiuI11_1.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt11_11_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt11_11.SelectedIndexChanged
        If (cmbFlt11_11.SelectedIndex = 0) Then shpBiuI11_3.FillStyle = FillStyle.Solid Else shpBiuI11_3.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt11_12_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt11_12.SelectedIndexChanged
        If (cmbFlt11_12.SelectedIndex = 0) Then shpBiuI11_4.FillStyle = FillStyle.Solid Else shpBiuI11_4.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt11_13_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt11_13.SelectedIndexChanged
        ' cmbFlt11_13 drives shpBiuI11_5 (13 - 8).
        If (cmbFlt11_13.SelectedIndex = 0) Then shpBiuI11_5.FillStyle = FillStyle.Solid Else shpBiuI11_5.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt11_14_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt11_14.SelectedIndexChanged
        If (cmbFlt11_14.SelectedIndex = 0) Then shpBiuI11_6.FillStyle = FillStyle.Solid Else shpBiuI11_6.FillStyle = FillStyle.Transparent
    End Sub


    Private Sub cmbFlt11_15_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt11_15.SelectedIndexChanged
        ' cmbFlt11_15 drives shpBiuI11_7 (15 - 8). FillStyle comes from the imported PowerPacks
        ' namespace, so that Imports line must stay for these assignments to compile.
        If (cmbFlt11_15.SelectedIndex = 0) Then shpBiuI11_7.FillStyle = FillStyle.Solid Else shpBiuI11_7.FillStyle = FillStyle.Transparent
    End Sub

End Class
