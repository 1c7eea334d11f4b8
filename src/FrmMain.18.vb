Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

#Region "SIU3 Entry Checkboxes"
    ''' <summary>
    ''' Each handler in this region forwards its checkbox's CheckedChanged event to the shared
    ''' ChkSIU3_CheckedChanged and passes the number from the control's name. The per-checkbox work
    ''' therefore lives in one place, and these subs only supply the index. A new checkbox needs its
    ''' own handler here with the matching number, because the shared method only sees the integer.
    ''' </summary>
    Private Sub ChkSIU3_55_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU3_55.CheckedChanged
        ChkSIU3_CheckedChanged(55)
    End Sub
    Private Sub ChkSIU3_56_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU3_56.CheckedChanged
        ChkSIU3_CheckedChanged(56)
    End Sub
    Private Sub ChkSIU3_57_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU3_57.CheckedChanged
        ChkSIU3_CheckedChanged(57)
    End Sub
    Private Sub ChkSIU3_58_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU3_58.CheckedChanged
        ChkSIU3_CheckedChanged(58)
    End Sub
    Private Sub ChkSIU3_59_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU3_59.CheckedChanged
        ChkSIU3_CheckedChanged(59)
    End Sub
    ''' <summary>
    ''' These handlers run in string-sort order of the control names (55 to 59 before 6 to 9), not
    ''' numeric order. The index passed is still the number in the name, so chkSIU3_6 passes 6, not
    ''' a position in this list.
    ''' </summary>
    Private Sub ChkSIU3_6_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU3_6.CheckedChanged
        ChkSIU3_CheckedChanged(6)
    End Sub
    Private Sub ChkSIU3_7_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU3_7.CheckedChanged
        ChkSIU3_CheckedChanged(7)
    End Sub
    Private Sub ChkSIU3_8_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU3_8.CheckedChanged
        ChkSIU3_CheckedChanged(8)
    End Sub
    Private Sub ChkSIU3_9_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU3_9.CheckedChanged
        ChkSIU3_CheckedChanged(9)
    End Sub

#End Region

    ''' <summary>
    ''' Clicking the status label does exactly what the CMU Status menu entry does, because it calls
    ''' that menu handler directly. It passes this form as sender and Nothing as the event
    ''' arguments, so that handler must not read e.
    ''' </summary>
    Private Sub LblCmuStatus_Click(sender As Object, e As EventArgs) Handles lblCmuStatus.Click
        CMUStatusToolStripMenuItem_Click(Me, Nothing)
    End Sub

    ''' <summary>
    ''' Each signal-face menu item applies one SignalType to the group currently selected.
    ''' GroupIndex is lowered by one before the call, so GroupIndex 1 reaches SetChSignalFaces as
    ''' position 0. If GroupIndex were 0, the value passed would be -1. The items differ only in the
    ''' SignalType they pass.
    ''' </summary>
    Private Sub FyaLPermToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FyaLPermToolStripMenuItem.Click
        SetChSignalFaces(GroupIndex - 1, SignalType.cFyaLPerm)
    End Sub

    Private Sub FYALeftGreenArrowToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FYALeftGreenArrowToolStripMenuItem.Click
        SetChSignalFaces(GroupIndex - 1, SignalType.cFyaLGa)
    End Sub

    ''' <summary>
    ''' The right-hand FYA items follow the same GroupIndex - 1 path as the left-hand ones above,
    ''' with their own SignalType values.
    ''' </summary>
    Private Sub FyaRPermToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FyaRPermToolStripMenuItem.Click
        SetChSignalFaces(GroupIndex - 1, SignalType.cFyaRPerm)

    End Sub

    Private Sub FYARightGreenArrowToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FYARightGreenArrowToolStripMenuItem.Click
        SetChSignalFaces(GroupIndex - 1, SignalType.cFyaRGa)

    End Sub

    ''' <summary>
    ''' cFyaProtLeftModeGH and cFyaPermLeftModeGH are applied the same way as the four FYA items
    ''' above. No other state is changed here, so SetChSignalFaces alone decides what the group
    ''' shows.
    ''' </summary>
    Private Sub FyaProtLeftModeGHToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FyaProtLeftModeGHToolStripMenuItem.Click
        SetChSignalFaces(GroupIndex - 1, SignalType.cFyaProtLeftModeGH)
    End Sub

    Private Sub FyaPermLeftModeGHToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FyaPermLeftModeGHToolStripMenuItem.Click
        SetChSignalFaces(GroupIndex - 1, SignalType.cFyaPermLeftModeGH)
    End Sub

#Region "SIU4 In checkboxes"
    ''' <summary>
    ''' The SIU4 handlers pass the number from each control's name, 0 through 59, to
    ''' ChkSIU4_CheckedChanged. Index n always comes from chkSIU4_n, which keeps the shared method's
    ''' index in step with the designer names.
    ''' </summary>
    Private Sub ChkSIU4_0_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_0.CheckedChanged
        ChkSIU4_CheckedChanged(0)
    End Sub

    Private Sub ChkSIU4_1_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_1.CheckedChanged
        ChkSIU4_CheckedChanged(1)
    End Sub

    Private Sub ChkSIU4_2_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_2.CheckedChanged
        ChkSIU4_CheckedChanged(2)
    End Sub

    Private Sub ChkSIU4_3_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_3.CheckedChanged
        ChkSIU4_CheckedChanged(3)
    End Sub

    Private Sub ChkSIU4_4_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_4.CheckedChanged
        ChkSIU4_CheckedChanged(4)
    End Sub

    Private Sub ChkSIU4_5_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_5.CheckedChanged
        ChkSIU4_CheckedChanged(5)
    End Sub

    Private Sub ChkSIU4_6_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_6.CheckedChanged
        ChkSIU4_CheckedChanged(6)
    End Sub

    Private Sub ChkSIU4_7_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_7.CheckedChanged
        ChkSIU4_CheckedChanged(7)
    End Sub

    Private Sub ChkSIU4_8_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_8.CheckedChanged
        ChkSIU4_CheckedChanged(8)
    End Sub

    Private Sub ChkSIU4_9_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_9.CheckedChanged
        ChkSIU4_CheckedChanged(9)
    End Sub

    Private Sub ChkSIU4_10_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_10.CheckedChanged
        ChkSIU4_CheckedChanged(10)

    End Sub

    Private Sub ChkSIU4_11_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_11.CheckedChanged
        ChkSIU4_CheckedChanged(11)

    End Sub

    Private Sub ChkSIU4_12_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_12.CheckedChanged
        ChkSIU4_CheckedChanged(12)

    End Sub

    Private Sub ChkSIU4_13_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_13.CheckedChanged
        ChkSIU4_CheckedChanged(13)

    End Sub

    Private Sub ChkSIU4_14_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_14.CheckedChanged
        ChkSIU4_CheckedChanged(14)

    End Sub

    Private Sub ChkSIU4_15_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_15.CheckedChanged
        ChkSIU4_CheckedChanged(15)

    End Sub

    Private Sub ChkSIU4_16_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_16.CheckedChanged
        ChkSIU4_CheckedChanged(16)

    End Sub

    Private Sub ChkSIU4_17_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_17.CheckedChanged
        ChkSIU4_CheckedChanged(17)

    End Sub

    Private Sub ChkSIU4_18_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_18.CheckedChanged
        ChkSIU4_CheckedChanged(18)

    End Sub

    Private Sub ChkSIU4_19_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_19.CheckedChanged
        ChkSIU4_CheckedChanged(19)

    End Sub

    Private Sub ChkSIU4_20_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_20.CheckedChanged
        ChkSIU4_CheckedChanged(20)

    End Sub

    Private Sub ChkSIU4_21_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_21.CheckedChanged
        ChkSIU4_CheckedChanged(21)

    End Sub

    Private Sub ChkSIU4_22_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_22.CheckedChanged
        ChkSIU4_CheckedChanged(22)

    End Sub

    Private Sub ChkSIU4_23_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_23.CheckedChanged
        ChkSIU4_CheckedChanged(23)

    End Sub

    Private Sub ChkSIU4_24_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_24.CheckedChanged
        ChkSIU4_CheckedChanged(24)

    End Sub

    Private Sub ChkSIU4_25_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_25.CheckedChanged
        ChkSIU4_CheckedChanged(25)

    End Sub

    Private Sub ChkSIU4_26_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_26.CheckedChanged
        ChkSIU4_CheckedChanged(26)

    End Sub

    Private Sub ChkSIU4_27_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_27.CheckedChanged
        ChkSIU4_CheckedChanged(27)

    End Sub

    Private Sub ChkSIU4_28_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_28.CheckedChanged
        ChkSIU4_CheckedChanged(28)

    End Sub

    Private Sub ChkSIU4_29_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_29.CheckedChanged
        ChkSIU4_CheckedChanged(29)

    End Sub

    Private Sub ChkSIU4_30_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_30.CheckedChanged
        ChkSIU4_CheckedChanged(30)

    End Sub

    Private Sub ChkSIU4_31_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_31.CheckedChanged
        ChkSIU4_CheckedChanged(31)

    End Sub

    Private Sub ChkSIU4_32_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_32.CheckedChanged
        ChkSIU4_CheckedChanged(32)

    End Sub

    Private Sub ChkSIU4_33_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_33.CheckedChanged
        ChkSIU4_CheckedChanged(33)

    End Sub

    Private Sub ChkSIU4_34_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_34.CheckedChanged
        ChkSIU4_CheckedChanged(34)

    End Sub

    Private Sub ChkSIU4_35_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_35.CheckedChanged
        ChkSIU4_CheckedChanged(35)

    End Sub

    Private Sub ChkSIU4_36_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_36.CheckedChanged
        ChkSIU4_CheckedChanged(36)

    End Sub

    Private Sub ChkSIU4_37_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_37.CheckedChanged
        ChkSIU4_CheckedChanged(37)

    End Sub

    Private Sub ChkSIU4_38_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_38.CheckedChanged
        ChkSIU4_CheckedChanged(38)

    End Sub

    Private Sub ChkSIU4_39_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_39.CheckedChanged
        ChkSIU4_CheckedChanged(39)

    End Sub

    Private Sub ChkSIU4_40_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_40.CheckedChanged
        ChkSIU4_CheckedChanged(40)

    End Sub

    Private Sub ChkSIU4_41_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_41.CheckedChanged
        ChkSIU4_CheckedChanged(41)

    End Sub

    Private Sub ChkSIU4_42_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU4_42.CheckedChanged
        ChkSIU4_CheckedChanged(42)

    End Sub

    ''' <summary>
    ''' From 43 onward the sub names end in CheckStateChanged, but their Handles clause still names
    ''' CheckedChanged. They are wired and behave exactly like the handlers above. The Handles
    ''' clause, not the sub's name, decides which event a handler receives.
    ''' </summary>
    Private Sub ChkSIU4_43_CheckStateChanged(sender As Object, e As EventArgs) Handles chkSIU4_43.CheckedChanged
        ChkSIU4_CheckedChanged(43)

    End Sub

    Private Sub ChkSIU4_44_CheckStateChanged(sender As Object, e As EventArgs) Handles chkSIU4_44.CheckedChanged
        ChkSIU4_CheckedChanged(44)

    End Sub

    Private Sub ChkSIU4_45_CheckStateChanged(sender As Object, e As EventArgs) Handles chkSIU4_45.CheckedChanged
        ChkSIU4_CheckedChanged(45)

    End Sub

    Private Sub ChkSIU4_46_CheckStateChanged(sender As Object, e As EventArgs) Handles chkSIU4_46.CheckedChanged
        ChkSIU4_CheckedChanged(46)

    End Sub

    Private Sub ChkSIU4_47_CheckStateChanged(sender As Object, e As EventArgs) Handles chkSIU4_47.CheckedChanged
        ChkSIU4_CheckedChanged(47)

    End Sub

    Private Sub ChkSIU4_48_CheckStateChanged(sender As Object, e As EventArgs) Handles chkSIU4_48.CheckedChanged
        ChkSIU4_CheckedChanged(48)

    End Sub

    Private Sub ChkSIU4_49_CheckStateChanged(sender As Object, e As EventArgs) Handles chkSIU4_49.CheckedChanged
        ChkSIU4_CheckedChanged(49)

    End Sub

    Private Sub ChkSIU4_50_CheckStateChanged(sender As Object, e As EventArgs) Handles chkSIU4_50.CheckedChanged
        ChkSIU4_CheckedChanged(50)

    End Sub

    Private Sub ChkSIU4_51_CheckStateChanged(sender As Object, e As EventArgs) Handles chkSIU4_51.CheckedChanged
        ChkSIU4_CheckedChanged(51)

    End Sub

    Private Sub ChkSIU4_52_CheckStateChanged(sender As Object, e As EventArgs) Handles chkSIU4_52.CheckedChanged
        ChkSIU4_CheckedChanged(52)

    End Sub

    Private Sub ChkSIU4_53_CheckStateChanged(sender As Object, e As EventArgs) Handles chkSIU4_53.CheckedChanged
        ChkSIU4_CheckedChanged(53)

    End Sub

    Private Sub ChkSIU4_54_CheckStateChanged(sender As Object, e As EventArgs) Handles chkSIU4_54.CheckedChanged
        ChkSIU4_CheckedChanged(54)

    End Sub

    Private Sub ChkSIU4_55_CheckStateChanged(sender As Object, e As EventArgs) Handles chkSIU4_55.CheckedChanged
        ChkSIU4_CheckedChanged(55)

    End Sub

    Private Sub ChkSIU4_56_CheckStateChanged(sender As Object, e As EventArgs) Handles chkSIU4_56.CheckedChanged
        ChkSIU4_CheckedChanged(56)

    End Sub

    Private Sub ChkSIU4_57_CheckStateChanged(sender As Object, e As EventArgs) Handles chkSIU4_57.CheckedChanged
        ChkSIU4_CheckedChanged(57)

    End Sub

    Private Sub ChkSIU4_58_CheckStateChanged(sender As Object, e As EventArgs) Handles chkSIU4_58.CheckedChanged
        ChkSIU4_CheckedChanged(58)

    End Sub

    Private Sub ChkSIU4_59_CheckStateChanged(sender As Object, e As EventArgs) Handles chkSIU4_59.CheckedChanged
        ChkSIU4_CheckedChanged(59)

    End Sub

    ''' <summary>
    ''' chkSIU4_4 is also wired through CheckStateChanged to the same index. For a two-state
    ''' CheckBox, changing Checked also changes CheckState, so one toggle raises both events.
    ''' ChkSIU4_CheckedChanged(4) therefore runs twice per click: once from here and once from
    ''' ChkSIU4_4_CheckedChanged. Anything in the shared method that is not repeatable will see both
    ''' calls.
    ''' </summary>
    Private Sub ChkSIU4_4_CheckStateChanged(sender As Object, e As EventArgs) Handles chkSIU4_4.CheckStateChanged
        ChkSIU4_CheckedChanged(4)

    End Sub
    ''' <summary>
    ''' chkSIU4_3 has the same double wiring as chkSIU4_4. A single toggle reaches
    ''' ChkSIU4_CheckedChanged(3) through both CheckStateChanged and CheckedChanged.
    ''' </summary>
    Private Sub ChkSIU4_3_CheckStateChanged(sender As Object, e As EventArgs) Handles chkSIU4_3.CheckStateChanged
        ChkSIU4_CheckedChanged(3)

    End Sub
#End Region

#Region "SIU5 Output Checkboxes"
    ''' <summary>
    ''' The SIU5 handlers follow the same rule: chkSIU5_n passes n to ChkSIU5_CheckedChanged. They
    ''' appear in string-sort order of their names (0, 1, 10, 11 …), which has no effect on the
    ''' index passed.
    ''' </summary>
    Private Sub ChkSIU5_0_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_0.CheckedChanged
        ChkSIU5_CheckedChanged(0)
    End Sub

    Private Sub ChkSIU5_1_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_1.CheckedChanged
        ChkSIU5_CheckedChanged(1)
    End Sub

    Private Sub ChkSIU5_10_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_10.CheckedChanged
        ChkSIU5_CheckedChanged(10)
    End Sub

    Private Sub ChkSIU5_11_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_11.CheckedChanged
        ChkSIU5_CheckedChanged(11)
    End Sub

    Private Sub ChkSIU5_12_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_12.CheckedChanged
        ChkSIU5_CheckedChanged(12)
    End Sub

    Private Sub ChkSIU5_13_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_13.CheckedChanged
        ChkSIU5_CheckedChanged(13)
    End Sub

    Private Sub ChkSIU5_14_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_14.CheckedChanged
        ChkSIU5_CheckedChanged(14)
    End Sub

    Private Sub ChkSIU5_15_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_15.CheckedChanged
        ChkSIU5_CheckedChanged(15)
    End Sub

    Private Sub ChkSIU5_16_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_16.CheckedChanged
        ChkSIU5_CheckedChanged(16)
    End Sub

    Private Sub ChkSIU5_17_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_17.CheckedChanged
        ChkSIU5_CheckedChanged(17)
    End Sub

    Private Sub ChkSIU5_18_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_18.CheckedChanged
        ChkSIU5_CheckedChanged(18)
    End Sub

    Private Sub ChkSIU5_19_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_19.CheckedChanged
        ChkSIU5_CheckedChanged(19)
    End Sub

    Private Sub ChkSIU5_2_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_2.CheckedChanged
        ChkSIU5_CheckedChanged(2)
    End Sub

    Private Sub ChkSIU5_20_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_20.CheckedChanged
        ChkSIU5_CheckedChanged(20)
    End Sub

    Private Sub ChkSIU5_21_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_21.CheckedChanged
        ChkSIU5_CheckedChanged(21)
    End Sub

    Private Sub ChkSIU5_22_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_22.CheckedChanged
        ChkSIU5_CheckedChanged(22)
    End Sub

    Private Sub ChkSIU5_23_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_23.CheckedChanged
        ChkSIU5_CheckedChanged(23)
    End Sub

    Private Sub ChkSIU5_24_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_24.CheckedChanged
        ChkSIU5_CheckedChanged(24)
    End Sub

    Private Sub ChkSIU5_25_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_25.CheckedChanged
        ChkSIU5_CheckedChanged(25)
    End Sub

    Private Sub ChkSIU5_26_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_26.CheckedChanged
        ChkSIU5_CheckedChanged(26)
    End Sub

    Private Sub ChkSIU5_27_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_27.CheckedChanged
        ChkSIU5_CheckedChanged(27)
    End Sub

    Private Sub ChkSIU5_28_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_28.CheckedChanged
        ChkSIU5_CheckedChanged(28)
    End Sub

    Private Sub ChkSIU5_29_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_29.CheckedChanged
        ChkSIU5_CheckedChanged(29)
    End Sub

    Private Sub ChkSIU5_3_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_3.CheckedChanged
        ChkSIU5_CheckedChanged(3)
    End Sub

    Private Sub ChkSIU5_30_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_30.CheckedChanged
        ChkSIU5_CheckedChanged(30)

    End Sub

    Private Sub ChkSIU5_31_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_31.CheckedChanged
        ChkSIU5_CheckedChanged(31)

    End Sub

    Private Sub ChkSIU5_32_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_32.CheckedChanged
        ChkSIU5_CheckedChanged(32)

    End Sub

    Private Sub ChkSIU5_33_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_33.CheckedChanged
        ChkSIU5_CheckedChanged(33)

    End Sub

    Private Sub ChkSIU5_34_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_34.CheckedChanged
        ChkSIU5_CheckedChanged(34)

    End Sub

    Private Sub ChkSIU5_35_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_35.CheckedChanged
        ChkSIU5_CheckedChanged(35)

    End Sub

    Private Sub ChkSIU5_36_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_36.CheckedChanged
        ChkSIU5_CheckedChanged(36)

    End Sub

    Private Sub ChkSIU5_37_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_37.CheckedChanged
        ChkSIU5_CheckedChanged(37)

    End Sub

    Private Sub ChkSIU5_38_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_38.CheckedChanged
        ChkSIU5_CheckedChanged(38)

    End Sub

    Private Sub ChkSIU5_39_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_39.CheckedChanged
        ChkSIU5_CheckedChanged(39)

    End Sub

    Private Sub ChkSIU5_4_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_4.CheckedChanged
        ChkSIU5_CheckedChanged(4)
    End Sub

    Private Sub ChkSIU5_40_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_40.CheckedChanged
        ChkSIU5_CheckedChanged(40)

    End Sub

    Private Sub ChkSIU5_41_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_41.CheckedChanged
        ChkSIU5_CheckedChanged(41)

    End Sub

    Private Sub ChkSIU5_42_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_42.CheckedChanged
        ChkSIU5_CheckedChanged(42)

    End Sub

    Private Sub ChkSIU5_43_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_43.CheckedChanged
        ChkSIU5_CheckedChanged(43)

    End Sub

    Private Sub ChkSIU5_44_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_44.CheckedChanged
        ChkSIU5_CheckedChanged(44)

    End Sub

    Private Sub ChkSIU5_45_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_45.CheckedChanged
        ChkSIU5_CheckedChanged(45)

    End Sub

    Private Sub ChkSIU5_46_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_46.CheckedChanged
        ChkSIU5_CheckedChanged(46)

    End Sub

    Private Sub ChkSIU5_47_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_47.CheckedChanged
        ChkSIU5_CheckedChanged(47)

    End Sub

    Private Sub ChkSIU5_48_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_48.CheckedChanged
        ChkSIU5_CheckedChanged(48)

    End Sub

    Private Sub ChkSIU5_49_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_49.CheckedChanged
        ChkSIU5_CheckedChanged(49)

    End Sub

    Private Sub ChkSIU5_5_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_5.CheckedChanged
        ChkSIU5_CheckedChanged(5)
    End Sub

    Private Sub ChkSIU5_50_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_50.CheckedChanged
        ChkSIU5_CheckedChanged(50)

    End Sub

    Private Sub ChkSIU5_51_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_51.CheckedChanged
        ChkSIU5_CheckedChanged(51)

    End Sub

    Private Sub ChkSIU5_52_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_52.CheckedChanged
        ChkSIU5_CheckedChanged(52)

    End Sub

    Private Sub ChkSIU5_53_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_53.CheckedChanged
        ChkSIU5_CheckedChanged(53)

    End Sub

    Private Sub ChkSIU5_54_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_54.CheckedChanged
        ChkSIU5_CheckedChanged(54)
    End Sub

    Private Sub ChkSIU5_55_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_55.CheckedChanged
        ChkSIU5_CheckedChanged(55)
    End Sub

    Private Sub ChkSIU5_56_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_56.CheckedChanged
        ChkSIU5_CheckedChanged(56)
    End Sub

    Private Sub ChkSIU5_57_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_57.CheckedChanged
        ChkSIU5_CheckedChanged(57)
    End Sub


    Private Sub ChkSIU5_58_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_58.CheckedChanged
        ChkSIU5_CheckedChanged(58)
    End Sub

    Private Sub ChkSIU5_59_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_59.CheckedChanged
        ChkSIU5_CheckedChanged(59)
    End Sub

    Private Sub ChkSIU5_6_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_6.CheckedChanged
        ChkSIU5_CheckedChanged(6)
    End Sub

    Private Sub ChkSIU5_7_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_7.CheckedChanged
        ChkSIU5_CheckedChanged(7)
    End Sub

    Private Sub ChkSIU5_8_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_8.CheckedChanged
        ChkSIU5_CheckedChanged(8)
    End Sub

    Private Sub ChkSIU5_9_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU5_9.CheckedChanged
        ChkSIU5_CheckedChanged(9)
    End Sub

#End Region

    ''' <summary>
    ''' Opens the download page through StartWithSystem, with "Web Site" as the label argument. The
    ''' Handles clause wires this to a menu item whose name differs from the sub's name, and the
    ''' Handles clause is what decides which click runs it.
    ''' </summary>
    Private Sub TeldaNexWebSiteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SYLELIAServicesWebSiteToolStripMenuItem.Click
        Dim strUrl As String
        strUrl = "http://www.vendor.example/downloads/"
        StartWithSystem(strUrl, "Web Site")

    End Sub
    ''' <summary>
    ''' Clears both serial logs together, so neither is left holding output the other has lost. The
    ''' replay log is not touched here; it has its own clear button further down.
    ''' </summary>
    Private Sub BtnClearCuSerialLog_Click(sender As Object, e As EventArgs) Handles btnClearCuSerialLog.Click
        SerialLog1.Clear()
        SerialLog2.Clear()
    End Sub

    ''' <summary>
    ''' One handler serves the menu item and both display buttons, so all three start a fresh
    ''' capture. Show and BringToFront run first, so the log window is on screen and in front before
    ''' the recapture starts. The recapture handler is called with Nothing as its event arguments,
    ''' so it must not depend on e. This sub is Public, so it can also be called from outside this
    ''' form.
    ''' </summary>
    Public Sub CaptureNewTraceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CaptureNewTraceToolStripMenuItem.Click, btnDisplayCuSerialLog.Click, btnDisplaySiuSerialLog.Click
        FrmLog.Show()
        FrmLog.BringToFront()
        FrmLog.BtnRecaptureLog_Click(Me, Nothing)
    End Sub
    ''' <summary>
    ''' Uses the same show-then-raise order as the capture handler, but ends in the log window's
    ''' open-file handler instead of starting a recapture. The same caution applies: that handler
    ''' receives Nothing for e.
    ''' </summary>
    Private Sub OpenSavedTraceLogToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenSavedTraceLogToolStripMenuItem.Click
        FrmLog.Show()
        FrmLog.BringToFront()
        FrmLog.BtnOpenLog_Click(Me, Nothing)
    End Sub
    ''' <summary>
    ''' Opens the same page as the web-site menu item and differs only in the label passed to
    ''' StartWithSystem. Any change to the address must be made in both handlers.
    ''' </summary>
    Private Sub CheckForUpdatesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CheckForUpdatesToolStripMenuItem.Click
        Dim strUrl As String
        strUrl = "http://www.vendor.example/downloads/"
        StartWithSystem(strUrl, "Check for Updates")

    End Sub

    ''' <summary>
    ''' Closing the main form calls Application.Exit, which asks every other open form (map, CMU,
    ''' replay, log and splash windows) to close and ends the message loops. Without it, a secondary
    ''' window that is still open could keep the process running after the main window is gone.
    ''' </summary>
    Private Sub FrmMain_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Application.Exit()
    End Sub


    Private Sub NotUsedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NotUsedToolStripMenuItem.Click

        ' Not Used goes through the same SetChSignalFaces path as every other face type, with
        ' cNotUsed as the value. The group's faces are therefore changed only by that method.
        SetChSignalFaces(GroupIndex - 1, SignalType.cNotUsed)

    End Sub

    Private Sub Transit2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Transit2ToolStripMenuItem.Click


        ' Transit2 and Transit3 each pass their own SignalType through the same GroupIndex - 1
        ' path. They rely on SetChSignalFaces to handle those types.
        SetChSignalFaces(GroupIndex - 1, SignalType.cTransit2)

    End Sub

    Private Sub Transit3ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Transit3ToolStripMenuItem.Click


        SetChSignalFaces(GroupIndex - 1, SignalType.cTransit3)

    End Sub



#Region "SIU1 Output FYAs"
    ''' <summary>
    ''' For the SIU1 FYA outputs, the index passed is not the number in the control's name. It is a
    ''' position in a compact list: chkSIUOut1_45 passes 0, chkSIUOut1_50 passes 2, and
    ''' chkSIUOut1_38 passes 9. ChkSIU1Out_CheckedChanged only sees that position, so remapping a
    ''' checkbox must be done in these handlers.
    ''' </summary>
    Private Sub ChkSIUOut1_45_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIUOut1_45.CheckedChanged
        ChkSIU1Out_CheckedChanged(0)
    End Sub


    Private Sub ChkSIUOut1_46_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIUOut1_46.CheckedChanged
        ChkSIU1Out_CheckedChanged(1)
    End Sub

    Private Sub ChkSIUOut1_50_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIUOut1_50.CheckedChanged
        ChkSIU1Out_CheckedChanged(2)

    End Sub

    Private Sub ChkSIUOut1_51_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIUOut1_51.CheckedChanged
        ChkSIU1Out_CheckedChanged(3)

    End Sub

    Private Sub ChkSIUOut1_52_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIUOut1_52.CheckedChanged
        ChkSIU1Out_CheckedChanged(4)

    End Sub

    Private Sub ChkSIUOut1_53_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIUOut1_53.CheckedChanged
        ChkSIU1Out_CheckedChanged(5)

    End Sub

    ''' <summary>
    ''' chkSIUOut1_55 passes 7, directly after chkSIUOut1_53 passes 5. The list of positions here
    ''' therefore goes from 5 to 7, and chkSIUOut1_56 continues with 8.
    ''' </summary>
    Private Sub ChkSIUOut1_55_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIUOut1_55.CheckedChanged
        ChkSIU1Out_CheckedChanged(7)

    End Sub

    Private Sub ChkSIUOut1_56_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIUOut1_56.CheckedChanged
        ChkSIU1Out_CheckedChanged(8)

    End Sub

    ''' <summary>
    ''' chkSIUOut1_38 and chkSIUOut1_39 come last and take positions 9 and 10, even though their
    ''' names carry lower numbers than the others. Only their place in the list decides the index.
    ''' </summary>
    Private Sub ChkSIUOut1_38_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIUOut1_38.CheckedChanged
        ChkSIU1Out_CheckedChanged(9)

    End Sub

    Private Sub ChkSIUOut1_39_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIUOut1_39.CheckedChanged
        ChkSIU1Out_CheckedChanged(10)

    End Sub

#End Region

#Region "SIU2 output FYAs"
    ''' <summary>
    ''' The SIU2 FYA outputs use the same compact positions, but only 0 to 5. These come from the
    ''' names 45, 46, 50, 51, 52 and 53, the same first six names as the SIU1 list. So position 2,
    ''' for example, means chkSIUOut1_50 on SIU1 and chkSIUOut2_50 on SIU2.
    ''' </summary>
    Private Sub ChkSIUOut2_45_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIUOut2_45.CheckedChanged
        ChkSIU2Out_CheckedChanged(0)
    End Sub

    Private Sub ChkSIUOut2_46_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIUOut2_46.CheckedChanged
        ChkSIU2Out_CheckedChanged(1)
    End Sub

    Private Sub ChkSIUOut2_50_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIUOut2_50.CheckedChanged
        ChkSIU2Out_CheckedChanged(2)
    End Sub

    Private Sub ChkSIUOut2_51_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIUOut2_51.CheckedChanged
        ChkSIU2Out_CheckedChanged(3)
    End Sub

    Private Sub ChkSIUOut2_52_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIUOut2_52.CheckedChanged
        ChkSIU2Out_CheckedChanged(4)
    End Sub

    Private Sub ChkSIUOut2_53_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIUOut2_53.CheckedChanged
        ChkSIU2Out_CheckedChanged(5)
    End Sub

#End Region

    ''' <summary>
    ''' The reset button forwards to the CMU window's reset handler, with this form as sender and
    ''' Nothing for e. The CMU window is not shown or raised here; only its reset logic runs.
    ''' </summary>
    Private Sub BtnCmuReset_Click(sender As Object, e As EventArgs) Handles btnCmuReset.Click
        FrmCMU.BtnReset_Click(Me, Nothing)
    End Sub

    ''' <summary>
    ''' Clicking the CMU group box opens the CMU window. Show comes before BringToFront so that a
    ''' hidden window is first made visible and then raised above the main form.
    ''' </summary>
    Private Sub GrpCMU_Click(sender As Object, e As EventArgs) Handles grpCMU.Click
        FrmCMU.Show()
        FrmCMU.BringToFront()
    End Sub

    Private Sub BgwSB1Listener_ProgressChanged(sender As Object, e As ComponentModel.ProgressChangedEventArgs) Handles BgwSB1Listener.ProgressChanged
        Dim WorkStatus As WorkingStatus = DirectCast(e.UserState, WorkingStatus)

    End Sub
    ''' <summary>
    ''' PlayLogMode is set before the replay window is shown, so any code that reads the flag when
    ''' FrmReplay appears already sees it as True. Nothing in this file sets it back to False. The
    ''' sub is Public, and the capture-replay menu item reuses it.
    ''' </summary>
    Public Sub BtnReplayMode_Click(sender As Object, e As EventArgs) Handles btnReplayMode.Click
        PlayLogMode = True
        FrmReplay.Show()
        FrmReplay.BringToFront()
    End Sub

    ''' <summary>
    ''' Clears only ReplayLog. The serial logs are left as they are.
    ''' </summary>
    Private Sub BtnClearReplayLog_Click(sender As Object, e As EventArgs) Handles btnClearReplayLog.Click
        ReplayLog.Clear()
    End Sub

    ''' <summary>
    ''' Only BringToFront is called. If the replay window has never been shown, clicking this group
    ''' box does not make it appear.
    ''' </summary>
    Private Sub GrpReplayControlCu_Click(sender As Object, e As EventArgs) Handles grpReplayControlCu.Click
        FrmReplay.BringToFront()
    End Sub

    Private Sub ViewReplayLogToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ViewReplayLogToolStripMenuItem.Click
    End Sub

    ''' <summary>
    ''' Shows the replay window and goes straight to its open-log handler. Unlike the trace-log
    ''' path, it does not call BringToFront, and it leaves PlayLogMode unchanged.
    ''' </summary>
    Private Sub OpenReplayLogToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenReplayLogToolStripMenuItem.Click
        FrmReplay.Show()
        FrmReplay.BtnOpenLog_Click(Me, Nothing)
    End Sub

    Private Sub CaptureNewReplayLogToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CaptureNewReplayLogToolStripMenuItem.Click
        ' Capturing a new replay log is the same action as the replay-mode button. Both set
        ' PlayLogMode and show FrmReplay through one code path.
        BtnReplayMode_Click(Me, Nothing)
    End Sub

    ''' <summary>
    ''' Copies the current signal display into the SIU channel checkboxes: when SignalOff(n) is
    ''' hidden, chkSiuCh(n) is checked; when it is visible, chkSiuCh(n) is unchecked. The loop
    ''' covers 0 to 95, which is 96 channels, so both SignalOff and chkSiuCh must hold at least 96
    ''' entries or the indexing throws. Setting Checked raises CheckedChanged on every box whose
    ''' value actually changes, so handlers attached to those boxes run during the loop.
    ''' </summary>
    Private Sub BtnCaptureSiuCheckboxes_Click(sender As Object, e As EventArgs) Handles btnCaptureSiuCheckboxes.Click
        Dim intX As Integer
        For intX = 0 To 95

            If SignalOff(intX).Visible = False Then
                chkSiuCh(intX).Checked = True
            Else
                chkSiuCh(intX).Checked = False

            End If
        Next

    End Sub

    ''' <summary>
    ''' Centers windows horizontally on the first entry of Screen.AllScreens, using (screen width -
    ''' form width) / 2. For example, a 1920-wide screen and a 1200-wide form give 360. The "/"
    ''' operator yields a Double, which is converted implicitly for this form and FrmMap, while
    ''' FrmCMU uses CInt. Both conversions round halves to even, so 1920 - 1001 = 919 gives 459.5,
    ''' which becomes 460. The main form is also stretched to screen height minus 100 (1080 gives
    ''' 980) and starts 25 pixels from the top.
    ''' </summary>
    Private Sub CenterAllWindowsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CenterAllWindowsToolStripMenuItem.Click
        Dim screens = Screen.AllScreens
        With Me
            .Left = (screens(0).Bounds.Width - .Width) / 2
            .Top = 25
            .Height = screens(0).Bounds.Height - 100
        End With
        ' FrmMap is placed 50 pixels from the top, below the main form's 25, and brought to the
        ' front so it sits over the freshly stretched main window.
        With FrmMap
            .Left = (screens(0).Bounds.Width - .Width) / 2
            .Top = 50
            .BringToFront()

        End With
        ' FrmCMU is only moved, using the same top offset as the main form. It is not shown or
        ' raised, so a hidden CMU window stays hidden.
        With FrmCMU
            .Top = 25
            .Left = CInt((screens(0).Bounds.Width - .Width) / 2)
        End With
    End Sub

    Private Sub TmrSpash_Tick(sender As Object, e As EventArgs) Handles TmrSplash.Tick
        ' The timer is disabled first so the splash runs only once. Without this, every later
        ' interval would fire Tick again and repeat the Hide and Show calls.
        TmrSplash.Enabled = False
        FrmSplash.Hide()
        Me.Show()
    End Sub

End Class
