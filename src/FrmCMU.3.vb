' Emulates the monitor side of a traffic-signal monitor link. Two methods pack channel status,
' faults, the conflict map and timing options into the Response1 and Response3 frames.
' SetMonitorType adapts the window, the menus and the per-channel indicators to the chosen model,
' and it stores the CmuMaxChannel and FyaMaxChannel counts that bound the clearance loops.
' RecentFilename keeps the recent-datakey menu and settings in step. ClearanceGG and Clearance
' compare the current colour status words with previous-state fields that they overwrite on each
' call, so each call consumes the edges it sees, and both report through SetFault.
Option Compare Text

Partial Friend Class FrmCMU
    Inherits System.Windows.Forms.Form

#Region "Globals"

#End Region

    ''' <summary>
    ''' Fills bytes 3 to 12 of Response1 and leaves the earlier bytes alone. Only the low 16 bits of
    ''' each colour word are sent, low byte first. For example, GrnChStatus &amp;H0103 gives byte 3
    ''' = &amp;H03 and byte 4 = &amp;H01.
    ''' </summary>
    Public Sub GenerateResponse129()
        Response1(3) = CByte(GrnChStatus And &HFFUL)
        Response1(4) = CByte((GrnChStatus >> 8) And &HFFUL)
        Response1(5) = CByte(YelChStatus And &HFFUL)
        Response1(6) = CByte((YelChStatus >> 8) And &HFFUL)
        Response1(7) = CByte(RedChStatus And &HFFUL)
        Response1(8) = CByte((RedChStatus >> 8) And &HFFUL)
        Response1(9) = CByte(&H20) 'interface board diagnostics bits (non MMU)

        ' Byte 10 carries one bit for each listed fault, chosen from the single current Fault
        ' value; any fault not listed leaves the byte at 0.
        Select Case Fault
            Case FaultType.cConflict
                Response1(10) = CByte(&H1)
            Case FaultType.cLOS
                Response1(10) = CByte(&H2)
            Case FaultType.cMultiple
                Response1(10) = CByte(&H8)
            Case FaultType.cClearance_GG
                Response1(10) = CByte(&H40)
            Case Else
                Response1(10) = CByte(0)
        End Select

        ' Byte 11 is chosen from the same Fault value as byte 10. The short and skipped clearance
        ' faults both map to &H2, so this byte alone does not tell them apart.
        Select Case Fault
            Case FaultType.cClearance_short
                Response1(11) = CByte(&H2)
            Case FaultType.cClearance_skipped
                Response1(11) = CByte(&H2)
            Case FaultType.cSerialBus1
                Response1(11) = CByte(&H4)
            Case FaultType.cLocalFlash
                Response1(11) = CByte(&H40)
            Case Else
                Response1(11) = CByte(0)
        End Select

        ' This runs after the Select, so the &H18 bits are ORed onto the code already chosen. For
        ' a nonzero Fault with cSerialBus1 selected, byte 11 becomes &H04 Or &H18 = &H1C.
        If Fault <> 0 Then Response1(11) = Response1(11) Or CByte(&H18) 'indicates fault active
        ' The start-up flag adds cLsFlash on top of any fault bits, so both can be present at
        ' once.
        If (ControlStatus_1 And bStartUpCall) <> 0 Then Response1(11) = Response1(11) Or cLsFlash

        Response1(12) = CByte(0) 'alternate indicator for failed channels


    End Sub

    ''' <summary>
    ''' Packs ConflictMap as an upper triangle into bytes 3 to 17. Row y contributes only its bits
    ''' y+1 to 15, so each pair of channels appears once. Row 0 gives 15 bits, row 1 gives 14, and
    ''' so on down to row 14 with 1 bit, for 120 bits or exactly 15 bytes. Every bit is sent
    ''' inverted.
    ''' </summary>
    Public Sub GenerateResponse131()

        ' Example: the pair of channels 0 and 1 is ConflictMap(0) bit 1, which lands in
        ' Response3(3) bit 0. It is 0 when that map bit is set and 1 when it is clear.
        Response3(3) = CByte(Not (ConflictMap(0) >> 1) And &HFFUL)
        Response3(4) = CByte(Not (ConflictMap(0) >> 9) And &H7FUL)
        ' The masks in each byte never overlap, so += acts as Or. Each byte's first statement
        ' assigns with =, so nothing from an earlier call carries over.
        Response3(4) += CByte(Not (ConflictMap(1) << 5) And &H80UL)
        Response3(5) = CByte(Not (ConflictMap(1) >> 3) And &HFFUL)
        Response3(6) = CByte(Not (ConflictMap(1) >> 11) And &H1FUL)
        Response3(6) += CByte(Not (ConflictMap(2) << 2) And &HE0UL)
        Response3(7) = CByte(Not (ConflictMap(2) >> 6) And &HFFUL)
        Response3(8) = CByte(Not (ConflictMap(2) >> 14) And &H3UL)
        ' Here the shift runs right rather than left because row 3 starts at bit 4: bits 4 to 9
        ' shifted right by 2 land on byte bits 2 to 7.
        Response3(8) += CByte(Not (ConflictMap(3) >> 2) And &HFCUL)
        Response3(9) = CByte(Not (ConflictMap(3) >> 10) And &H3FUL)
        Response3(9) += CByte(Not (ConflictMap(4) << 1) And &HC0UL)
        Response3(10) = CByte(Not (ConflictMap(4) >> 7) And &HFFUL)
        Response3(11) = CByte(Not (ConflictMap(4) >> 15) And &H1UL)
        Response3(11) += CByte(Not (ConflictMap(5) >> 5) And &HFEUL)
        Response3(12) = CByte(Not (ConflictMap(5) >> 13) And &H7UL)
        Response3(12) += CByte(Not (ConflictMap(6) >> 4) And &HF8UL)
        Response3(13) = CByte(Not (ConflictMap(6) >> 12) And &HFUL)
        Response3(13) += CByte(Not (ConflictMap(7) >> 4) And &HF0UL)
        Response3(14) = CByte(Not (ConflictMap(7) >> 12) And &HFUL)
        Response3(14) += CByte(Not (ConflictMap(8) >> 5) And &HF0UL)
        Response3(15) = CByte(Not (ConflictMap(8) >> 13) And &H7UL)
        Response3(15) += CByte(Not (ConflictMap(9) >> 7) And &HF8UL)
        Response3(16) = CByte(Not (ConflictMap(9) >> 15) And &H1UL)
        Response3(16) += CByte(Not (ConflictMap(10) >> 10) And &H3EUL)
        Response3(16) += CByte(Not (ConflictMap(11) >> 6) And &HC0UL)
        Response3(17) = CByte(Not (ConflictMap(11) >> 14) And &H3UL)
        Response3(17) += CByte(Not (ConflictMap(12) >> 11) And &H1CUL)
        Response3(17) += CByte(Not (ConflictMap(13) >> 9) And &H60UL)
        ' Row 14 has only bit 15, which fills the top bit of byte 17 and completes the triangle.
        Response3(17) += CByte(Not (ConflictMap(14) >> 8) And &H80UL)
        ' The low 16 bits of ClearanceGGEnable are sent inverted, low byte first, the same way the
        ' conflict bits are.
        Response3(18) = CByte(Not ClearanceGGEnable And &HFFUL)
        Response3(19) = CByte(Not (ClearanceGGEnable >> 8) And &HFFUL)

        ' MMUMinFlash is sent minus one. For example, 6 gives 5, while any value of 1 or less
        ' falls back to 5.
        If MMUMinFlash > 1 Then
            Response3(20) = CByte(MMUMinFlash - 1)
        Else
            Response3(20) = CByte(5)
        End If

        ' The CVM latch flag is added as bit &H20 after the flash value. For example, 5 with the
        ' latch set gives &H25.
        If MmuCvmLatch = True Then Response3(20) += CByte(&H20)
    End Sub
    ''' <summary>
    ''' Sets MonitorModel and rewrites the captions, enables and visibility for the chosen model. It
    ''' also sets CmuMaxChannel and FyaMaxChannel, which the clearance loops use as bounds. A value
    ''' not listed changes only MonitorModel.
    ''' </summary>
    Public Sub SetMonitorType(Monitor As MonitorType)
        MonitorModel = Monitor
        Select Case Monitor
            Case MonitorType.ATCCMU
                Me.Text = "CMU-2212"
                MonitorName = "CMU"
                CMUToolStripMenuItem.Text = "CMU"
                EnableCMUToolStripMenuItem.Text = "Enable CMU"
                ConfigureLogicToolStripMenuItem.Text = "Configure CMU Logic"
                DatakeyToolStripMenuItem.Visible = True
                ToolStripMMULsFlash.Enabled = False
                ConfigureMMU2ToolStripMenuItem.Visible = False
                CMUFaultLogToolStripMenuItem.Text = "CMU Fault Log"
                CMUConfigurationToolStripMenuItem.Text = "CMU Configuration"
                DatakeyToolStripMenuItem.Text = "Datakey"
                ReadDatakeyToolStripMenuItem.Visible = True
                OpenDatakeyFileToolStripMenuItem.Text = "Open Datakey File"
                ' MonitorName is assigned first in each case, so these main-form captions pick up
                ' the name just set.
                FrmMain.grpCMU.Text = MonitorName + " Status"
                FrmMain.lblCmuStatus.Text = MonitorName + " Status = Disabled"
                FrmMain.btnCmuReset.Text = "Reset " + MonitorName
                CmuMaxChannel = 32
                chkDisableSB1.Text = "Disable SB#1 Fault"
                FyaMaxChannel = 8
                ' Each channel owns three on-indicators and three off-indicators at indexes x*3 to
                ' x*3+2, plus one label. Channel 5, for example, uses indicators 15 to 17.
                For x As Integer = 0 To (CmuMaxChannel - 1)  '32
                    CmuSignalOn(((x * 3) + 0)).Visible = True
                    CmuSignalOn(((x * 3) + 1)).Visible = True
                    CmuSignalOn(((x * 3) + 2)).Visible = True
                    CmuSignalOff(((x * 3) + 0)).Visible = True
                    CmuSignalOff(((x * 3) + 1)).Visible = True
                    CmuSignalOff(((x * 3) + 2)).Visible = True
                    lblCmuChannel(x).Visible = True
                Next
            Case MonitorType.KCL2018
                Me.Text = "CMU-2018"
                MonitorName = "CMU"
                CMUToolStripMenuItem.Text = "CMU"
                EnableCMUToolStripMenuItem.Text = "Enable CMU"
                ConfigureLogicToolStripMenuItem.Text = "Configure CMU Logic"
                DatakeyToolStripMenuItem.Visible = True
                ConfigureMMU2ToolStripMenuItem.Visible = False
                ToolStripMMULsFlash.Enabled = False
                CMUFaultLogToolStripMenuItem.Text = "CMU Fault Log"
                CMUConfigurationToolStripMenuItem.Text = "CMU Configuration"
                DatakeyToolStripMenuItem.Text = "Datakey"
                ReadDatakeyToolStripMenuItem.Visible = True
                OpenDatakeyFileToolStripMenuItem.Text = "Open Datakey File"
                FrmMain.grpCMU.Text = MonitorName + " Status"
                FrmMain.lblCmuStatus.Text = MonitorName + " Status = Disabled"
                FrmMain.btnCmuReset.Text = "Reset " + MonitorName
                CmuMaxChannel = 18
                chkDisableSB1.Text = "Disable WDT Fault"
                FyaMaxChannel = 4
                For x As Integer = 0 To (CmuMaxChannel - 1)
                    CmuSignalOn(((x * 3) + 0)).Visible = True
                    CmuSignalOn(((x * 3) + 1)).Visible = True
                    CmuSignalOn(((x * 3) + 2)).Visible = True
                    CmuSignalOff(((x * 3) + 0)).Visible = True
                    CmuSignalOff(((x * 3) + 1)).Visible = True
                    CmuSignalOff(((x * 3) + 2)).Visible = True
                    lblCmuChannel(x).Visible = True
                Next
                ' Channels from CmuMaxChannel up to 31 are hidden. Without this, the indicators
                ' for channels 18 to 31 would stay visible after switching from a 32-channel
                ' model.
                For x As Integer = CmuMaxChannel To 31
                    CmuSignalOn(((x * 3) + 0)).Visible = False
                    CmuSignalOn(((x * 3) + 1)).Visible = False
                    CmuSignalOn(((x * 3) + 2)).Visible = False
                    CmuSignalOff(((x * 3) + 0)).Visible = False
                    CmuSignalOff(((x * 3) + 1)).Visible = False
                    CmuSignalOff(((x * 3) + 2)).Visible = False
                    lblCmuChannel(x).Visible = False
                Next
            ' Unlike the other cases, this one enables CMUConfigurationToolStripMenuItem and
            ' leaves DatakeyToolStripMenuItem.Visible as it was. It relabels the datakey items as
            ' CFG items and hides ReadDatakeyToolStripMenuItem.
            Case MonitorType.MMU2
                Me.Text = "MMU2"
                MonitorName = "MMU2"
                CMUToolStripMenuItem.Text = "MMU2"
                EnableCMUToolStripMenuItem.Text = "Enable MMU2"
                ConfigureLogicToolStripMenuItem.Text = "Configure MMU2 Logic"
                ToolStripMMULsFlash.Enabled = True
                DatakeyToolStripMenuItem.Text = "MMU2 CFG"
                ReadDatakeyToolStripMenuItem.Visible = False
                OpenDatakeyFileToolStripMenuItem.Text = "Open CFG File"
                ConfigureMMU2ToolStripMenuItem.Visible = True
                CMUFaultLogToolStripMenuItem.Text = "MMU2 Fault Log"
                CMUConfigurationToolStripMenuItem.Text = "MMU2 Configuration"
                CMUConfigurationToolStripMenuItem.Enabled = True
                FrmMain.grpCMU.Text = MonitorName + " Status"
                FrmMain.lblCmuStatus.Text = MonitorName + " Status = Disabled"
                FrmMain.btnCmuReset.Text = "Reset " + MonitorName
                CmuMaxChannel = 16
                chkDisableSB1.Text = "Disable Port1 Fault"
                FyaMaxChannel = 4
                For x As Integer = 0 To (CmuMaxChannel - 1)
                    CmuSignalOn(((x * 3) + 0)).Visible = True
                    CmuSignalOn(((x * 3) + 1)).Visible = True
                    CmuSignalOn(((x * 3) + 2)).Visible = True
                    CmuSignalOff(((x * 3) + 0)).Visible = True
                    CmuSignalOff(((x * 3) + 1)).Visible = True
                    CmuSignalOff(((x * 3) + 2)).Visible = True
                    lblCmuChannel(x).Visible = True
                Next
                For x As Integer = CmuMaxChannel To 31
                    CmuSignalOn(((x * 3) + 0)).Visible = False
                    CmuSignalOn(((x * 3) + 1)).Visible = False
                    CmuSignalOn(((x * 3) + 2)).Visible = False
                    CmuSignalOff(((x * 3) + 0)).Visible = False
                    CmuSignalOff(((x * 3) + 1)).Visible = False
                    CmuSignalOff(((x * 3) + 2)).Visible = False
                    lblCmuChannel(x).Visible = False
                Next
            ' This matches the ATCCMU case except for the title. No hiding loop is needed because
            ' 32 channels cover every index from 0 to 31.
            Case MonitorType.ITSCMU
                Me.Text = "CMU-212"
                MonitorName = "CMU"
                CMUToolStripMenuItem.Text = "CMU"
                EnableCMUToolStripMenuItem.Text = "Enable CMU"
                ConfigureLogicToolStripMenuItem.Text = "Configure CMU Logic"
                DatakeyToolStripMenuItem.Visible = True
                ConfigureMMU2ToolStripMenuItem.Visible = False
                ToolStripMMULsFlash.Enabled = False
                CMUFaultLogToolStripMenuItem.Text = "CMU Fault Log"
                CMUConfigurationToolStripMenuItem.Text = "CMU Configuration"
                DatakeyToolStripMenuItem.Text = "Datakey"
                ReadDatakeyToolStripMenuItem.Visible = True
                OpenDatakeyFileToolStripMenuItem.Text = "Open Datakey File"
                FrmMain.grpCMU.Text = MonitorName + " Status"
                FrmMain.lblCmuStatus.Text = MonitorName + " Status = Disabled"
                FrmMain.btnCmuReset.Text = "Reset " + MonitorName
                CmuMaxChannel = 32
                chkDisableSB1.Text = "Disable SB#1 Fault"
                FyaMaxChannel = 8
                For x As Integer = 0 To (CmuMaxChannel - 1)  '32
                    CmuSignalOn(((x * 3) + 0)).Visible = True
                    CmuSignalOn(((x * 3) + 1)).Visible = True
                    CmuSignalOn(((x * 3) + 2)).Visible = True
                    CmuSignalOff(((x * 3) + 0)).Visible = True
                    CmuSignalOff(((x * 3) + 1)).Visible = True
                    CmuSignalOff(((x * 3) + 2)).Visible = True
                    lblCmuChannel(x).Visible = True
                Next
        End Select

    End Sub
    ''' <summary>
    ''' Updates RecentDatakeyFiles for "Add" or "Remove", then rebuilds the five menu items and the
    ''' matching settings. An empty FileName with either action returns False and changes nothing.
    ''' Any other Action skips straight to the rebuild and returns True.
    ''' </summary>
    Public Function RecentFilename(FileName As String, Action As String) As Boolean
        Dim i As Integer
        Dim New_Found = True
        ' Option Compare Text makes this Select ignore case, so "add" also matches "Add".
        Select Case Action
            Case "Add"
                If Len(FileName) > 0 Then
                    For Each MyFileName As String In RecentDatakeyFiles
                        ' StrComp is a case-insensitive whole-name test, so only a name already
                        ' stored counts as present and is not added.
                        If StrComp(MyFileName, FileName, vbTextCompare) = 0 Then
                            New_Found = False
                            Exit For
                        End If
                    Next
                    ' A new name is appended at the end. Once the count passes 5, the entry at
                    ' index 0 is dropped, so the list never holds more than five. A name already
                    ' present is not moved.
                    If New_Found Then
                        RecentDatakeyFiles.Add(FileName)
                        If RecentDatakeyFiles.Count > 5 Then RecentDatakeyFiles.RemoveAt(0)
                    End If
                Else
                    Return False
                End If

            Case "Remove"
                If Len(FileName) > 0 Then
                    For Each MyFileName As String In RecentDatakeyFiles
                        ' InStr matches when the stored name contains FileName anywhere, ignoring
                        ' case. Only the first such entry is handled before Exit For.
                        If InStr(MyFileName, FileName, vbTextCompare) <> 0 Then
                            New_Found = True
                            ' IndexOf is non-negative only for a stored entry equal to FileName.
                            ' In that case i becomes the last index: after the removal below, the
                            ' list is one shorter and the rebuild loop no longer writes that slot,
                            ' so its setting gets the placeholder here. If there is no equal
                            ' entry, i stays -1 and nothing is reset.
                            i = RecentDatakeyFiles.IndexOf(FileName)
                            If i >= 0 Then i = RecentDatakeyFiles.Count - 1
                            Select Case i
                                Case 0
                                    My.Settings.LastRecent1DKToolStripMenuItem = "Recent-1"
                                Case 1
                                    My.Settings.LastRecent2DKToolStripMenuItem = "Recent-2"
                                Case 2
                                    My.Settings.LastRecent3DKToolStripMenuItem = "Recent-3"
                                Case 3
                                    My.Settings.LastRecent4DKToolStripMenuItem = "Recent-4"
                                Case 4
                                    My.Settings.LastRecent5DKToolStripMenuItem = "Recent-5"
                            End Select
                            Exit For
                        End If
                    Next
                    ' New_Found starts True and nothing in this branch clears it, so the removal
                    ' is attempted whenever FileName is non-empty.
                    If New_Found Then
                        RecentDatakeyFiles.Remove(FileName)
                    End If
                Else
                    Return False
                End If
        End Select

        ' All five items are hidden first, so slots beyond the list's current count stay hidden.
        ' Settings for those slots are not cleared here.
        For i = 0 To 4
            RecentDKToolStripMenuItem(i).Visible = False
        Next
        For i = 0 To (RecentDatakeyFiles.Count - 1)
            RecentDKToolStripMenuItem(i).Text = RecentDatakeyFiles(i)
            RecentDKToolStripMenuItem(i).Visible = True
            Select Case i
                Case 0 'most recent 
                    My.Settings.LastRecent1DKToolStripMenuItem = RecentDKToolStripMenuItem(i).Text
                Case 1 'Second most recent 
                    My.Settings.LastRecent2DKToolStripMenuItem = RecentDKToolStripMenuItem(i).Text
                Case 2 'third  most recent 
                    My.Settings.LastRecent3DKToolStripMenuItem = RecentDKToolStripMenuItem(i).Text
                Case 3 'fourth most recent 
                    My.Settings.LastRecent4DKToolStripMenuItem = RecentDKToolStripMenuItem(i).Text
                Case 4 'fifth most recent 
                    My.Settings.LastRecent5DKToolStripMenuItem = RecentDKToolStripMenuItem(i).Text
            End Select
        Next


        Return True
    End Function

    ''' <summary>
    ''' Detects a green starting on a channel within 2700 ms of a green ending on a conflicting
    ''' channel. ClearanceGGTime holds the time each enabled channel's green last went off. The
    ''' fault bit set is that of the other channel y, not of the channel whose green just came on.
    ''' GreenPreviousState is overwritten before the loop, so each green change is seen once.
    ''' </summary>
    Private Sub ClearanceGG()
        Dim Mask As ULong
        Dim x As Integer
        Dim y As Integer
        Dim Violation As ULong = 0
        Dim GreenChange As ULong
        Dim ClearanceTimeNow As Date
        Dim dt As System.TimeSpan

        ClearanceTimeNow = Date.Now
        GreenChange = GrnChStatus Xor GreenPreviousState
        GreenPreviousState = GrnChStatus
        Mask = 1

        For x = 0 To (CmuMaxChannel - 1)
            If (GreenChange And Mask) <> 0 Then
                If (GrnChStatus And Mask) <> 0 Then
                    ' Pairs are stored once, in the row of the lower channel. For a lower y the
                    ' test reads row y, bit x. Example: if channel 1's green ended at t and
                    ' channel 3 goes green at t+2 s with ConflictMap(1) bit 3 set, dt = 2000 <
                    ' 2700, so Violation gets &H2.
                    If x > 0 Then
                        For y = x - 1 To 0 Step -1
                            If (ConflictMap(y) And (CULng(1) << x)) <> 0 Then
                                dt = ClearanceTimeNow - ClearanceGGTime(y)
                                If dt.TotalMilliseconds < 2700 Then Violation = Violation Or (CULng(1) << y)
                            End If
                        Next
                    End If
                    ' For a higher y the pair lives in row x, bit y, mirroring the loop above.
                    For y = x + 1 To CmuMaxChannel - 1
                        If (ConflictMap(x) And (CULng(1) << y)) <> 0 Then
                            dt = ClearanceTimeNow - ClearanceGGTime(y)
                            If dt.TotalMilliseconds < 2700 Then Violation = Violation Or (CULng(1) << y)
                        End If
                    Next
                Else
                    ' When green goes off, the end time is recorded only for channels enabled in
                    ' ClearanceGGEnable.
                    If (ClearanceGGEnable And Mask) <> 0 Then ClearanceGGTime(x) = Date.Now
                End If
            End If
            Mask *= 2
        Next
        If Violation <> 0 Then
            SetFault(FaultType.cClearance_GG, Violation)
        End If
    End Sub
    ''' <summary>
    ''' Checks each red turn-on against the channel's last green. ClearanceTime(x) is refreshed and
    ''' YellowTimer(x) is reloaded to 54 for as long as green shows without yellow. The timer then
    ''' drops by one on each call that sees yellow. Red arriving within 2700 ms with the timer still
    ''' at 54 means no yellow was seen, which counts as skipped; a lower value counts as shorted.
    ''' </summary>
    Private Sub Clearance()
        Dim Mask As ULong
        Dim x As Integer
        Dim Skipped As ULong = 0
        Dim Shorted As ULong = 0
        Dim CurrentTime As Date
        Dim dt As TimeSpan
        Dim RedChange As ULong


        CurrentTime = Date.Now
        RedChange = RedChStatus Xor RedPreviousState
        RedPreviousState = RedChStatus
        Mask = 1
        For x = 0 To (CmuMaxChannel - 1)

            If (ClearanceEnable And Mask) <> 0 Then
                If (YelChStatus And Mask) <> 0 Then
                    ' The nonzero test stops the countdown at 0, so a long yellow cannot push it
                    ' below zero.
                    If YellowTimer(x) Then
                        YellowTimer(x) -= 1
                    End If
                End If

                ' Only the rising edge of red is checked. An enabled green+red or yellow+red dual
                ' on the same channel suppresses the check.
                If ((RedChange And Mask) <> 0) Then
                    If ((RedChStatus And Mask) <> 0) Then
                        If ((GrnChStatus And RedChStatus And GREnable And Mask) = 0) AndAlso ((YelChStatus And RedChStatus And YREnable And Mask) = 0) Then
                            dt = CurrentTime - ClearanceTime(x)

                            If dt.TotalMilliseconds < 2700 Then

                                ' Example: green ends at t, yellow shows for 10 calls so the timer
                                ' reaches 44, and red comes on at t+1.5 s. Since 1500 < 2700 and
                                ' 44 ≠ 54, the channel is shorted. With no yellow at all the timer
                                ' stays 54, so the channel is skipped.
                                If YellowTimer(x) = 54 Then
                                    Skipped = Skipped Or Mask
                                Else
                                    Shorted = Shorted Or Mask
                                End If
                            End If

                        End If
                    End If
                End If

                ' This runs after the red check, so a channel whose green and red are both on in
                ' the same call is tested before its timer is reloaded.
                If ((GrnChStatus And Mask) <> 0) Then
                    If ((YelChStatus And Mask) = 0) Then
                        ClearanceTime(x) = Date.Now
                        YellowTimer(x) = 54
                    End If
                End If
                ' In mode G, yellow bits 8 to 11 act like a green for channels 0, 2, 4 and 6,
                ' reloading their timers while the channel's own yellow is off.
                If MmuFyaMode = MmuFyaType.cModeG Then

                    Select Case Mask
                        Case 1
                            If (YelChStatus And &H100) <> 0 Then
                                If ((YelChStatus And Mask) = 0) Then
                                    ClearanceTime(x) = Date.Now
                                    YellowTimer(x) = 54
                                End If
                            End If
                        Case 4
                            If (YelChStatus And &H200) <> 0 Then
                                If ((YelChStatus And &H4) = 0) Then
                                    ClearanceTime(x) = Date.Now
                                    YellowTimer(x) = 54
                                End If
                            End If
                        Case &H10
                            If (YelChStatus And &H400) <> 0 Then
                                If ((YelChStatus And &H10) = 0) Then
                                    ClearanceTime(x) = Date.Now
                                    YellowTimer(x) = 54
                                End If
                            End If
                        Case &H40
                            If (YelChStatus And &H800) <> 0 Then
                                If ((YelChStatus And &H40) = 0) Then
                                    ClearanceTime(x) = Date.Now
                                    YellowTimer(x) = 54
                                End If
                            End If
                    End Select
                End If
                ' Mode H does the same with yellow bits 12 to 15 for channels 0, 2, 4 and 6.
                If MmuFyaMode = MmuFyaType.cModeH Then
                    Select Case Mask
                        Case 1
                            If (YelChStatus And &H1000) <> 0 Then
                                If ((YelChStatus And Mask) = 0) Then
                                    ClearanceTime(x) = Date.Now
                                    YellowTimer(x) = 54
                                End If
                            End If
                        Case 4
                            If (YelChStatus And &H2000) <> 0 Then
                                If ((YelChStatus And &H4) = 0) Then
                                    ClearanceTime(x) = Date.Now
                                    YellowTimer(x) = 54
                                End If
                            End If

                        Case &H10
                            If (YelChStatus And &H4000) <> 0 Then
                                If ((YelChStatus And &H10) = 0) Then
                                    ClearanceTime(x) = Date.Now
                                    YellowTimer(x) = 54
                                End If
                            End If

                        Case &H40
                            If (YelChStatus And &H8000) <> 0 Then
                                If ((YelChStatus And &H40) = 0) Then
                                    ClearanceTime(x) = Date.Now
                                    YellowTimer(x) = 54
                                End If
                            End If
                    End Select
                End If
            End If
            Mask *= 2
        Next
        ' This runs outside the ClearanceEnable test. FyaOlpParam bit &H20 enables the entry, and
        ' its low five bits pick the target channel. For example, &H25 is enabled and targets
        ' channel 5, whose timer is reloaded while its FyaGaMask green shows and its FyaOLPMask
        ' yellow is off.
        For x = 0 To (FyaMaxChannel - 1)
            If (GrnChStatus And FyaGaMask(x)) AndAlso (FyaOlpParam(x) And &H20) Then
                If (YelChStatus And FyaOLPMask(x)) = 0 Then
                    ClearanceTime(FyaOlpParam(x) And &H1F) = Date.Now
                    YellowTimer(FyaOlpParam(x) And &H1F) = 54
                End If
            End If
        Next
        ' Skipped takes precedence, so when both kinds occur in one call, only the skipped
        ' channels are reported.
        If Skipped Then
            SetFault(FaultType.cClearance_skipped, Skipped)
        Else
            If Shorted Then
                SetFault(FaultType.cClearance_short, Shorted)
            End If
        End If
    End Sub
End Class
