' Keeps the main form's saved settings usable, reports which SIU and BIU addresses are switched on
' from menu check states, and routes many checkbox and menu events into shared handlers. Each
' channel checkbox passes a fixed index to ChkCh_CheckedChanged, and each SIU checkbox passes its
' bit position to the matching ChkSIUn_CheckedChanged, so the per-control handlers hold no logic
' of their own. The signal context menu works in two steps: its Opening handler reads the group
' number from the clicked control's name into the shared GroupIndex field and checks the current
' style, then the item Click handlers apply a new style to that same group. The input SIU 1 label
' drag shares the x and y grab offset between its MouseDown and MouseMove handlers.
Option Strict On
Option Explicit On
Option Infer Off

Imports System.ComponentModel
Imports System.Math
Imports System.IO.Ports

Partial Public Class FrmMain
    Inherits Form

    ''' <summary>
    ''' Replaces any negative saved position or size with a fixed default and leaves zero and
    ''' positive values untouched. It never saves the settings and always returns True, so callers
    ''' cannot use the result to tell whether anything was repaired.
    ''' </summary>
    Function ValidateMySettings() As Boolean

        If My.Settings.LastFrmMainPositionLeft < 0 Then My.Settings.LastFrmMainPositionLeft = 50
        If My.Settings.LastFrmMainPositionTop < 0 Then My.Settings.LastFrmMainPositionTop = 50


        If My.Settings.LastFrmMainSizeWidth < 0 Then My.Settings.LastFrmMainSizeWidth = 500
        If My.Settings.LastFrmMainSizeHeight < 0 Then My.Settings.LastFrmMainSizeHeight = 500

        ' The SIU window defaults step by 10 pixels (100, 110 and on to 160 for the two output
        ' windows), so windows that are reset together open cascaded rather than exactly on top of
        ' each other.
        If My.Settings.LastSIU1Top < 0 Then My.Settings.LastSIU1Top = 100
        If My.Settings.LastSIU2Top < 0 Then My.Settings.LastSIU2Top = 110
        If My.Settings.LastSIU3Top < 0 Then My.Settings.LastSIU3Top = 120
        If My.Settings.LastSIU4Top < 0 Then My.Settings.LastSIU4Top = 130
        If My.Settings.LastSIU5Top < 0 Then My.Settings.LastSIU5Top = 140
        If My.Settings.LastSIU1OutTop < 0 Then My.Settings.LastSIU1OutTop = 150
        If My.Settings.LastSIU2OutTop < 0 Then My.Settings.LastSIU2OutTop = 160

        If My.Settings.LastSIU1Left < 0 Then My.Settings.LastSIU1Left = 100
        If My.Settings.LastSIU2Left < 0 Then My.Settings.LastSIU2Left = 110
        If My.Settings.LastSIU3Left < 0 Then My.Settings.LastSIU3Left = 120
        If My.Settings.LastSIU4Left < 0 Then My.Settings.LastSIU4Left = 130
        If My.Settings.LastSIU5Left < 0 Then My.Settings.LastSIU5Left = 140
        If My.Settings.LastSIU1OutLeft < 0 Then My.Settings.LastSIU1OutLeft = 150
        If My.Settings.LastSIU2OutLeft < 0 Then My.Settings.LastSIU2OutLeft = 160

        If My.Settings.LastControlsLeft < 0 Then My.Settings.LastControlsLeft = 50
        If My.Settings.LastControlsTop < 0 Then My.Settings.LastControlsTop = 50

        If My.Settings.LastFrmCMULeft < 0 Then My.Settings.LastFrmCMULeft = 50
        If My.Settings.LastFrmCMUTop < 0 Then My.Settings.LastFrmCMUTop = 50

        Return True
    End Function

    ''' <summary>
    ''' Maps a cabinet-specific address onto the shared menu layout, then reports whether the output
    ''' or input SIU menu item for that address is checked; unlisted addresses return False. The
    ''' address is passed ByVal, so the remapping never reaches the caller.
    ''' </summary>
    Function SiuAddressEnabled(ByVal address As Integer) As Boolean

        ' VB Or and And do not short-circuit, and And binds tighter than Or, so the parentheses
        ' are needed to apply address = 5 to both cabinet models. Example: ITS_6 with address 5
        ' becomes 1 and returns the Output SIU 1 item's state.
        If (CabinetModel = CabinetType.ITS_6 Or CabinetModel = CabinetType.ITS_6_6) And
           (address = 5) Then
            address = 1
        End If

        If CabinetModel = CabinetType.ITS_6_6 And address = 6 Then
            address = 3
        End If

        ' On ITS_14_6, address 7 becomes 3, so it answers with the Output SIU 2 item instead of
        ' reaching Case 7 and the Output SIU 3 item.
        If CabinetModel = CabinetType.ITS_14_6 And address = 7 Then
            address = 3
        End If

        ' Addresses 1, 3 and 7 read the three output SIU items, and 9 to 13 read the five input
        ' SIU items in order.
        Select Case address
            Case 1
                Return OutputSIU1ToolStripMenuItem1.Checked
            Case 3
                Return OutputSIU2ToolStripMenuItem1.Checked
            Case 7
                Return OutputSIU3ToolStripMenuItem1.Checked
            Case 9
                Return InputSIU1ToolStripMenuItem1.Checked
            Case 10
                Return InputSIU2ToolStripMenuItem1.Checked
            Case 11
                Return InputSIU3ToolStripMenuItem1.Checked
            Case 12
                Return InputSIU4ToolStripMenuItem1.Checked
            Case 13
                Return InputSIU5ToolStripMenuItem1.Checked

            ' Address 20 has no menu item. It is enabled only for the five LA and TEES cabinet
            ' models listed; any other model falls out of the Select to the False below.
            Case 20
                If CabinetModel = CabinetType.LA332 Or
                   CabinetModel = CabinetType.LA332_Aux Or
                   CabinetModel = CabinetType.LA337 Then
                    Return True
                End If

                If CabinetModel = CabinetType.TEES332 Or
                   CabinetModel = CabinetType.TEES332_Aux Then
                    Return True
                End If


        End Select

        Return False

    End Function

    ''' <summary>
    ''' Reports whether a BIU address is enabled from its menu item: 0 to 3 map to the four TF BIU
    ''' items and 8 to 11 to the four DET BIU items, in order. Address 255 is always enabled
    ''' whatever the menu says, and every other value, including 4 to 7, returns False.
    ''' </summary>
    Function BiuAddressEnabled(ByVal address As Integer) As Boolean
        Select Case address
            Case 0
                Return TFBIU1ToolStripMenuItem.Checked
            Case 1
                Return TFBIU2ToolStripMenuItem.Checked
            Case 2
                Return TFBIU3ToolStripMenuItem.Checked
            Case 3
                Return TFBIU4ToolStripMenuItem.Checked
            Case 8
                Return DETBIU1ToolStripMenuItem.Checked
            Case 9
                Return DETBIU2ToolStripMenuItem.Checked
            Case 10
                Return DETBIU3ToolStripMenuItem.Checked
            Case 11
                Return DETBIU4ToolStripMenuItem.Checked
            Case 255
                Return True

        End Select

        Return False

    End Function

    ''' <summary>
    ''' Copies stored settings into the connect dialog's auto-connect box and into the form's serial
    ''' log length and default directory fields.
    ''' </summary>
    Sub InitSettings()
        frmConnect.chkAutoConnect.Checked = My.Settings.LastAutoConnect
        ' CUShort raises an OverflowException if the stored length is below 0 or above 65535; it
        ' does not clamp the value.
        SerialLogLength = CUShort(My.Settings.LastSerialLogLength)
        fDefaultDirectory = My.Settings.DefaultDirectory

    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        ' ShowDialog blocks until the About form closes.
        FrmAbout.ShowDialog()
        Return
    End Sub

    ''' <summary>
    ''' Shuts the program down by asking the serial background worker to stop, closing the SIU port,
    ''' and then ending the process.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs)

        If BgwSerialComm.IsBusy Then
            ' CancelAsync throws InvalidOperationException when the worker does not support
            ' cancellation, hence this check. It only sets CancellationPending and does not wait
            ' for the worker to finish.
            If BgwSerialComm.WorkerSupportsCancellation Then
                BgwSerialComm.CancelAsync()
            End If

        End If

        ' The End statement after this call stops the process at once, so FormClosing and
        ' FormClosed handlers do not run and any cleanup has to happen before that point.
        frmConnect.Close_SIUport()

        End
    End Sub

    ''' <summary>
    ''' Each SIUnCheckBoxm handler forwards the zero-based bit m - 1 to the handler for SIU n, so
    ''' SIU2CheckBox5 passes 4.
    ''' </summary>
    Private Sub SIU2CheckBox5_CheckedChanged(sender As Object, e As EventArgs)
        ChkSIU2_CheckedChanged(4)
    End Sub

    ''' <summary>
    ''' SIU1CheckBox1 to 5 pass the same indexes, 0 to 4, as chkSIU1_0 to chkSIU1_4 further down.
    ''' </summary>
    Private Sub SIU1CheckBox1_CheckedChanged(sender As Object, e As EventArgs)
        ChkSIU1_CheckedChanged(0)
    End Sub

    Private Sub SIU1CheckBox2_CheckedChanged(sender As Object, e As EventArgs)
        ChkSIU1_CheckedChanged(1)
    End Sub

    Private Sub SIU1CheckBox3_CheckedChanged(sender As Object, e As EventArgs)
        ChkSIU1_CheckedChanged(2)

    End Sub

    Private Sub SIU1CheckBox4_CheckedChanged(sender As Object, e As EventArgs)
        ChkSIU1_CheckedChanged(3)

    End Sub

    Private Sub SIU1CheckBox5_CheckedChanged(sender As Object, e As EventArgs)
        ChkSIU1_CheckedChanged(4)

    End Sub

    Private Sub SIU2CheckBox1_CheckedChanged(sender As Object, e As EventArgs)
        ChkSIU2_CheckedChanged(0)
    End Sub

    Private Sub SIU2CheckBox2_CheckedChanged(sender As Object, e As EventArgs)
        ChkSIU2_CheckedChanged(1)
    End Sub

    Private Sub SIU2CheckBox3_CheckedChanged(sender As Object, e As EventArgs)
        ChkSIU2_CheckedChanged(2)
    End Sub

    Private Sub SIU2CheckBox4_CheckedChanged(sender As Object, e As EventArgs)
        ChkSIU2_CheckedChanged(3)
    End Sub

    Private Sub SIU3CheckBox1_CheckedChanged(sender As Object, e As EventArgs)
        ChkSIU3_CheckedChanged(0)
    End Sub

    Private Sub SIU3CheckBox2_CheckedChanged(sender As Object, e As EventArgs)
        ChkSIU3_CheckedChanged(1)
    End Sub

    Private Sub SIU3CheckBox3_CheckedChanged(sender As Object, e As EventArgs)
        ChkSIU3_CheckedChanged(2)
    End Sub

    Private Sub SIU3CheckBox4_CheckedChanged(sender As Object, e As EventArgs)
        ChkSIU3_CheckedChanged(3)
    End Sub

    Private Sub SIU3CheckBox5_CheckedChanged(sender As Object, e As EventArgs)
        ChkSIU3_CheckedChanged(4)
    End Sub

    Private Sub SIU4CheckBox1_CheckedChanged(sender As Object, e As EventArgs)
        ChkSIU4_CheckedChanged(0)
    End Sub

    Private Sub SIU4CheckBox2_CheckedChanged(sender As Object, e As EventArgs)
        ChkSIU4_CheckedChanged(1)
    End Sub

    Private Sub SIU4CheckBox3_CheckedChanged(sender As Object, e As EventArgs)
        ChkSIU4_CheckedChanged(2)
    End Sub

    Private Sub SIU4CheckBox4_CheckedChanged(sender As Object, e As EventArgs)
        ChkSIU4_CheckedChanged(3)
    End Sub

    Private Sub SIU4CheckBox5_CheckedChanged(sender As Object, e As EventArgs)
        ChkSIU4_CheckedChanged(4)
    End Sub

    Private Sub SIU5CheckBox1_CheckedChanged(sender As Object, e As EventArgs)
        ChkSIU5_CheckedChanged(0)
    End Sub

    Private Sub SIU5CheckBox2_CheckedChanged(sender As Object, e As EventArgs)
        ChkSIU5_CheckedChanged(1)
    End Sub

    Private Sub SIU5CheckBox3_CheckedChanged(sender As Object, e As EventArgs)
        ChkSIU5_CheckedChanged(2)
    End Sub

    Private Sub SIU5CheckBox4_CheckedChanged(sender As Object, e As EventArgs)
        ChkSIU5_CheckedChanged(3)
    End Sub

    Private Sub SIU5CheckBox5_CheckedChanged(sender As Object, e As EventArgs)
        ChkSIU5_CheckedChanged(4)
    End Sub


    ''' <summary>
    ''' Channel checkboxes map to a flat index of (n - 1) * 3 plus 0 for red, 1 for yellow or 2 for
    ''' green. Example: chkYel4 gives 3 * 3 + 1 = 10, and chkRed9 gives 8 * 3 + 0 = 24.
    ''' </summary>
    Private Sub ChkRed1_CheckedChanged(sender As Object, e As EventArgs) Handles chkRed1.CheckedChanged
        ChkCh_CheckedChanged(0)
    End Sub

    Private Sub ChkYel1_CheckedChanged(sender As Object, e As EventArgs) Handles chkYel1.CheckedChanged
        ChkCh_CheckedChanged(1)
    End Sub

    Private Sub ChkGrn1_CheckedChanged(sender As Object, e As EventArgs) Handles chkGrn1.CheckedChanged
        ChkCh_CheckedChanged(2)
    End Sub

    Private Sub ChkYel2_CheckedChanged(sender As Object, e As EventArgs) Handles chkYel2.CheckedChanged
        ChkCh_CheckedChanged(4)
    End Sub

    Private Sub ChkGrn2_CheckedChanged(sender As Object, e As EventArgs) Handles chkGrn2.CheckedChanged
        ChkCh_CheckedChanged(5)
    End Sub

    ''' <summary>
    ''' Red 2 is index 3, the first slot of group 2, even though its handler sits after the group 2
    ''' yellow and green handlers.
    ''' </summary>
    Private Sub ChkRed2_CheckedChanged(sender As Object, e As EventArgs) Handles chkRed2.CheckedChanged
        ChkCh_CheckedChanged(3)
    End Sub


    Private Sub ChkRed3_CheckedChanged(sender As Object, e As EventArgs) Handles chkRed3.CheckedChanged
        ChkCh_CheckedChanged(6)
    End Sub


    Private Sub ChkRed4_CheckedChanged(sender As Object, e As EventArgs) Handles chkRed4.CheckedChanged
        ChkCh_CheckedChanged(9)
    End Sub

    Private Sub ChkRed5_CheckedChanged(sender As Object, e As EventArgs) Handles chkRed5.CheckedChanged
        ChkCh_CheckedChanged(12)
    End Sub

    Private Sub ChkRed6_CheckedChanged(sender As Object, e As EventArgs) Handles chkRed6.CheckedChanged
        ChkCh_CheckedChanged(15)
    End Sub

    Private Sub ChkRed7_CheckedChanged(sender As Object, e As EventArgs) Handles chkRed7.CheckedChanged
        ChkCh_CheckedChanged(18)
    End Sub

    Private Sub ChkRed8_CheckedChanged(sender As Object, e As EventArgs) Handles chkRed8.CheckedChanged
        ChkCh_CheckedChanged(21)
    End Sub

    Private Sub ChkYel3_CheckedChanged(sender As Object, e As EventArgs) Handles chkYel3.CheckedChanged
        ChkCh_CheckedChanged(7)

    End Sub

    Private Sub ChkYel4_CheckedChanged(sender As Object, e As EventArgs) Handles chkYel4.CheckedChanged
        ChkCh_CheckedChanged(10)
    End Sub

    Private Sub ChkYel5_CheckedChanged(sender As Object, e As EventArgs) Handles chkYel5.CheckedChanged
        ChkCh_CheckedChanged(13)
    End Sub

    Private Sub ChkYel6_CheckedChanged(sender As Object, e As EventArgs) Handles chkYel6.CheckedChanged
        ChkCh_CheckedChanged(16)
    End Sub

    Private Sub ChkYel7_CheckedChanged(sender As Object, e As EventArgs) Handles chkYel7.CheckedChanged
        ChkCh_CheckedChanged(19)
    End Sub

    Private Sub ChkYel8_CheckedChanged(sender As Object, e As EventArgs) Handles chkYel8.CheckedChanged
        ChkCh_CheckedChanged(22)
    End Sub

    Private Sub ChkGrn3_CheckedChanged(sender As Object, e As EventArgs) Handles chkGrn3.CheckedChanged
        ChkCh_CheckedChanged(8)
    End Sub

    Private Sub ChkGrn4_CheckedChanged(sender As Object, e As EventArgs) Handles chkGrn4.CheckedChanged
        ChkCh_CheckedChanged(11)
    End Sub

    Private Sub ChkGrn5_CheckedChanged(sender As Object, e As EventArgs) Handles chkGrn5.CheckedChanged
        ChkCh_CheckedChanged(14)
    End Sub

    Private Sub ChkGrn6_CheckedChanged(sender As Object, e As EventArgs) Handles chkGrn6.CheckedChanged
        ChkCh_CheckedChanged(17)
    End Sub

    Private Sub ChkGrn7_CheckedChanged(sender As Object, e As EventArgs) Handles chkGrn7.CheckedChanged
        ChkCh_CheckedChanged(20)
    End Sub

    Private Sub ChkGrn8_CheckedChanged(sender As Object, e As EventArgs) Handles chkGrn8.CheckedChanged
        ChkCh_CheckedChanged(23)
    End Sub

    Private Sub ChkGrn3_CheckedChanged_1(sender As Object, e As EventArgs) Handles chkGrn3.CheckedChanged
        ChkCh_CheckedChanged(8)
    End Sub

    Private Sub ChkYel3_CheckedChanged_1(sender As Object, e As EventArgs) Handles chkYel3.CheckedChanged
        ChkCh_CheckedChanged(7)
    End Sub

    Private Sub ChkRed3_CheckedChanged_1(sender As Object, e As EventArgs) Handles chkRed3.CheckedChanged
        ChkCh_CheckedChanged(6)
    End Sub

    ''' <summary>
    ''' Runs before the signal menu appears. It works out which signal group the menu was opened on,
    ''' stores that group in GroupIndex for the Click handlers, and checks only the item for that
    ''' group's current style.
    ''' </summary>
    Private Sub ContextMenuStripSignals_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStripSignals.Opening
        Dim csm As ContextMenuStrip = CType(sender, ContextMenuStrip)
        ' The position of each item in mi must equal its style value minus one, because the item
        ' that gets checked is mi(style - 1). Reordering or inserting items changes which item
        ' shows as the current style.
        Dim mi() As ToolStripMenuItem = {BallsToolStripMenuItem, LeftToolStripMenuItem, PedToolStripMenuItem,
            FyaLOlpToolStripMenuItem, FyaROlpToolStripMenuItem, FyaRPermToolStripMenuItem, FyaLPermToolStripMenuItem, ProtectedRightTurnToolStripMenuItem, PPLTToolStripMenuItem, PPRTToolStripMenuItem, FYALeftGreenArrowToolStripMenuItem, FYARightGreenArrowToolStripMenuItem,
            NotUsedToolStripMenuItem, Transit2ToolStripMenuItem, Transit3ToolStripMenuItem, Bike3ToolStripMenuItem,
            BeaconRedDriverToolStripMenuItem, BeaconYellowDriverToolStripMenuItem, BeaconGreenDriverToolStripMenuItem,
            BeaconRedYellowDriverToolStripMenuItem, BeaconRedGreenDriverToolStripMenuItem, BeaconYellowGreenDriverToolStripMenuItem, BeaconRedYellowGreenDriverToolStripMenuItem, FyaProtLeftModeGHToolStripMenuItem, FyaPermLeftModeGHToolStripMenuItem}

        ' Mid is one-based, so this reads the control name from its 11th character onward. Val
        ' reads the leading digits, stops at the first non-digit, and returns 0 when there are
        ' none. Example: a name whose 11th character onward is "7" gives GroupIndex 7.
        GroupIndex = CInt(Val(Mid(csm.SourceControl.Name, 11, Len(csm.SourceControl.Name))))
        Dim index As Integer

        ' Every item is cleared first, so only one style shows as checked when the menu opens.
        For index = 0 To UBound(mi)
            mi(index).Checked = False
        Next

        BeaconsToolStripMenuItem.Checked = False

        ' GroupIndex is one-based here. A GroupIndex of 0, or a stored style outside 1 to 25,
        ' indexes past an array and throws.
        mi(ChSignalStyle(GroupIndex - 1) - 1).Checked = True

        ' Styles 17 to 23 are the seven beacon items in mi (indexes 16 to 22), so the Beacons item
        ' is checked as well as the specific beacon item.
        If ChSignalStyle(GroupIndex - 1) >= 17 And ChSignalStyle(GroupIndex - 1) <= 23 Then
            BeaconsToolStripMenuItem.Checked = True
        End If
    End Sub


    ''' <summary>
    ''' Each style handler applies to GroupIndex - 1, the zero-based group recorded by the last
    ''' Opening event, so it relies on Opening having run for the same menu.
    ''' </summary>
    Private Sub Bike3ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Bike3ToolStripMenuItem.Click
        SetChSignalFaces(GroupIndex - 1, SignalType.cBike3)
    End Sub

    Private Sub PedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PedToolStripMenuItem.Click
        SetChSignalFaces(GroupIndex - 1, SignalType.cPed)
    End Sub

    Private Sub BallsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BallsToolStripMenuItem.Click
        SetChSignalFaces(GroupIndex - 1, SignalType.cBall)
    End Sub

    Private Sub LeftToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LeftToolStripMenuItem.Click
        SetChSignalFaces(GroupIndex - 1, SignalType.cLeftArrow)
    End Sub

    Private Sub PPLTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PPLTToolStripMenuItem.Click
        SetChSignalFaces(GroupIndex - 1, SignalType.cPPLT)
    End Sub

    Private Sub PPRTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PPRTToolStripMenuItem.Click
        SetChSignalFaces(GroupIndex - 1, SignalType.cPPRT)
    End Sub

    Private Sub ProtectedRightTurnToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProtectedRightTurnToolStripMenuItem.Click
        SetChSignalFaces(GroupIndex - 1, SignalType.cRightArrow)
    End Sub


    ''' <summary>
    ''' Returns False only for an empty or Nothing name, since Len of Nothing is 0, and returns True
    ''' for any other name whether or not it was in the list. The match is a case-insensitive
    ''' substring test, so an entry only has to contain FileName to count as found.
    ''' </summary>
    Function RemoveRecentFilename(ByVal FileName As String) As Boolean
        Dim Found As Boolean = False
        Dim sFileName As String

        If Len(FileName) > 0 Then
            For Each sFileName In RecentProjectFiles
                ' The loop keeps going after a match; Found only records that at least one entry
                ' matched.
                If InStr(sFileName, FileName, CompareMethod.Text) <> 0 Then Found = True
            Next

            ' RecentFilename drops it, rebuilds the menu and settings, and frees the last slot.
            If Found Then RecentFilename(FileName, "Remove")
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Groups 9 to 16 follow the same (n - 1) * 3 plus colour layout: chkGrn9 gives 8 * 3 + 2 = 26,
    ''' and chkGrn16 gives 47, the highest channel index used here.
    ''' </summary>
    Private Sub ChkGrn9_CheckedChanged(sender As Object, e As EventArgs) Handles chkGrn9.CheckedChanged
        ChkCh_CheckedChanged(26)
    End Sub

    Private Sub ChkGrn10_CheckedChanged(sender As Object, e As EventArgs) Handles chkGrn10.CheckedChanged
        ChkCh_CheckedChanged(29)
    End Sub

    Private Sub ChkGrn11_CheckedChanged(sender As Object, e As EventArgs) Handles chkGrn11.CheckedChanged
        ChkCh_CheckedChanged(32)
    End Sub

    Private Sub ChkGrn12_CheckedChanged(sender As Object, e As EventArgs) Handles chkGrn12.CheckedChanged
        ChkCh_CheckedChanged(35)
    End Sub

    Private Sub ChkGrn13_CheckedChanged(sender As Object, e As EventArgs) Handles chkGrn13.CheckedChanged
        ChkCh_CheckedChanged(38)
    End Sub

    Private Sub ChkGrn14_CheckedChanged(sender As Object, e As EventArgs) Handles chkGrn14.CheckedChanged
        ChkCh_CheckedChanged(41)
    End Sub

    Private Sub ChkGrn15_CheckedChanged(sender As Object, e As EventArgs) Handles chkGrn15.CheckedChanged
        ChkCh_CheckedChanged(44)
    End Sub

    Private Sub ChkGrn16_CheckedChanged(sender As Object, e As EventArgs) Handles chkGrn16.CheckedChanged
        ChkCh_CheckedChanged(47)
    End Sub

    Private Sub ChkYel9_CheckedChanged(sender As Object, e As EventArgs) Handles chkYel9.CheckedChanged
        ChkCh_CheckedChanged(25)

    End Sub

    Private Sub ChkYel10_CheckedChanged(sender As Object, e As EventArgs) Handles chkYel10.CheckedChanged
        ChkCh_CheckedChanged(28)
    End Sub

    Private Sub ChkYel11_CheckedChanged(sender As Object, e As EventArgs) Handles chkYel11.CheckedChanged
        ChkCh_CheckedChanged(31)
    End Sub

    Private Sub ChkYel12_CheckedChanged(sender As Object, e As EventArgs) Handles chkYel12.CheckedChanged
        ChkCh_CheckedChanged(34)
    End Sub

    Private Sub ChkYel13_CheckedChanged(sender As Object, e As EventArgs) Handles chkYel13.CheckedChanged
        ChkCh_CheckedChanged(37)
    End Sub

    Private Sub ChkYel14_CheckedChanged(sender As Object, e As EventArgs) Handles chkYel14.CheckedChanged
        ChkCh_CheckedChanged(40)
    End Sub

    Private Sub ChkYel15_CheckedChanged(sender As Object, e As EventArgs) Handles chkYel15.CheckedChanged
        ChkCh_CheckedChanged(43)
    End Sub

    Private Sub ChkYel16_CheckedChanged(sender As Object, e As EventArgs) Handles chkYel16.CheckedChanged
        ChkCh_CheckedChanged(46)
    End Sub

    Private Sub ChkRed9_CheckedChanged(sender As Object, e As EventArgs) Handles chkRed9.CheckedChanged
        ChkCh_CheckedChanged(24)
    End Sub

    Private Sub ChkRed10_CheckedChanged(sender As Object, e As EventArgs) Handles chkRed10.CheckedChanged
        ChkCh_CheckedChanged(27)
    End Sub

    Private Sub ChkRed11_CheckedChanged(sender As Object, e As EventArgs) Handles chkRed11.CheckedChanged
        ChkCh_CheckedChanged(30)
    End Sub

    Private Sub ChkRed12_CheckedChanged(sender As Object, e As EventArgs) Handles chkRed12.CheckedChanged
        ChkCh_CheckedChanged(33)
    End Sub

    Private Sub ChkRed13_CheckedChanged(sender As Object, e As EventArgs) Handles chkRed13.CheckedChanged
        ChkCh_CheckedChanged(36)
    End Sub

    Private Sub ChkRed14_CheckedChanged(sender As Object, e As EventArgs) Handles chkRed14.CheckedChanged
        ChkCh_CheckedChanged(39)
    End Sub

    Private Sub ChkRed15_CheckedChanged(sender As Object, e As EventArgs) Handles chkRed15.CheckedChanged
        ChkCh_CheckedChanged(42)
    End Sub

    Private Sub ChkRed16_CheckedChanged(sender As Object, e As EventArgs) Handles chkRed16.CheckedChanged
        ChkCh_CheckedChanged(45)
    End Sub


    ''' <summary>
    ''' Each chkSIU1_n box passes its own suffix n as the bit index, covering 0 to 24.
    ''' </summary>
    Private Sub ChkSIU1_0_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU1_0.CheckedChanged
        ChkSIU1_CheckedChanged(0)
    End Sub

    Private Sub ChkSIU1_1_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU1_1.CheckedChanged
        ChkSIU1_CheckedChanged(1)
    End Sub

    Private Sub ChkSIU1_2_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU1_2.CheckedChanged
        ChkSIU1_CheckedChanged(2)
    End Sub

    Private Sub ChkSIU1_3_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU1_3.CheckedChanged
        ChkSIU1_CheckedChanged(3)
    End Sub

    Private Sub ChkSIU1_4_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU1_4.CheckedChanged
        ChkSIU1_CheckedChanged(4)
    End Sub


    ''' <summary>
    ''' Records the offset from the label's top-left corner to the cursor when the drag starts.
    ''' MouseMove subtracts it so the grabbed point stays under the cursor. MousePosition is in
    ''' screen coordinates and Location is in parent coordinates, but only their difference is used.
    ''' </summary>
    Private Sub LblPanel1_MouseDown(sender As Object, e As MouseEventArgs) Handles lblInputSiu1.MouseDown
        x = MousePosition.X - lblInputSiu1.Location.X
        y = MousePosition.Y - lblInputSiu1.Location.Y
    End Sub

    ''' <summary>
    ''' Despite its name, this handler belongs to chkSIU1_5 and passes bit 5.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU1_5.CheckedChanged
        ChkSIU1_CheckedChanged(5)
    End Sub

    Private Sub ChkSIU1_6_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU1_6.CheckedChanged
        ChkSIU1_CheckedChanged(6)
    End Sub

    Private Sub ChkSIU1_7_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU1_7.CheckedChanged
        ChkSIU1_CheckedChanged(7)
    End Sub

    Private Sub ChkSIU1_8_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU1_8.CheckedChanged
        ChkSIU1_CheckedChanged(8)
    End Sub

    Private Sub ChkSIU1_9_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU1_9.CheckedChanged
        ChkSIU1_CheckedChanged(9)
    End Sub

    Private Sub ChkSIU1_10_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU1_10.CheckedChanged
        ChkSIU1_CheckedChanged(10)
    End Sub

    Private Sub ChkSIU1_11_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU1_11.CheckedChanged
        ChkSIU1_CheckedChanged(11)
    End Sub

    Private Sub ChkSIU1_12_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU1_12.CheckedChanged
        ChkSIU1_CheckedChanged(12)
    End Sub

    Private Sub ChkSIU1_13_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU1_13.CheckedChanged
        ChkSIU1_CheckedChanged(13)
    End Sub

    Private Sub ChkSIU1_14_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU1_14.CheckedChanged
        ChkSIU1_CheckedChanged(14)
    End Sub

    Private Sub ChkSIU1_15_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU1_15.CheckedChanged
        ChkSIU1_CheckedChanged(15)
    End Sub

    Private Sub ChkSIU1_16_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU1_16.CheckedChanged
        ChkSIU1_CheckedChanged(16)
    End Sub

    Private Sub ChkSIU1_17_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU1_17.CheckedChanged
        ChkSIU1_CheckedChanged(17)
    End Sub

    ''' <summary>
    ''' Moves the label and its panel together only while the left button is held; other buttons or
    ''' plain hovering leave them in place.
    ''' </summary>
    Private Sub LblInputSiu1_MouseMove(sender As Object, e As MouseEventArgs) Handles lblInputSiu1.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then

            Newpoint = MousePosition
            Newpoint.X -= x
            Newpoint.Y -= y
            ' Keeps the label from being dragged above the bottom edge of the menu strip. Example:
            ' a computed Y of 5 with a 24-pixel menu strip becomes 24.
            If Newpoint.Y < MenuStrip1.Height Then
                Newpoint.Y = MenuStrip1.Height
            End If
            lblInputSiu1.Location = Newpoint
            ' The panel sits 18 pixels below the label at the same X. Example: the mouse at (400,
            ' 300) with offset (20, 10) puts the label at (380, 290) and the panel at (380, 308).
            Newpoint.Y += 18
            pnlInputSiu1.Location = Newpoint
            ' DoEvents processes pending paint messages between mouse moves, so the label and
            ' panel redraw visibly during the drag.
            Application.DoEvents()
        End If
    End Sub

    Private Sub ChkSIU1_18_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU1_18.CheckedChanged
        ChkSIU1_CheckedChanged(18)
    End Sub

    Private Sub ChkSIU1_19_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU1_19.CheckedChanged
        ChkSIU1_CheckedChanged(19)
    End Sub

    Private Sub ChkSIU1_20_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU1_20.CheckedChanged
        ChkSIU1_CheckedChanged(20)
    End Sub

    Private Sub ChkSIU1_21_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU1_21.CheckedChanged
        ChkSIU1_CheckedChanged(21)
    End Sub

    Private Sub ChkSIU1_22_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU1_22.CheckedChanged
        ChkSIU1_CheckedChanged(22)
    End Sub

    Private Sub ChkSIU1_23_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU1_23.CheckedChanged
        ChkSIU1_CheckedChanged(23)
    End Sub

    ''' <summary>
    ''' Bit 24 is the highest SIU 1 bit index this form forwards.
    ''' </summary>
    Private Sub ChkSIU1_24_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU1_24.CheckedChanged
        ChkSIU1_CheckedChanged(24)
    End Sub

End Class
