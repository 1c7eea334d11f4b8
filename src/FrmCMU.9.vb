' Reads a monitor datakey from a USB programmer page by page, switches the simulated monitor on
' and off, and routes menu commands to the log, configuration and MMU settings forms. A read is a
' handshake between the UI thread and BgwMonitorKey. ReadDatakeyPages sends a five-byte request
' through MonitorKeySP_GetResponse and pumps events while the worker collects the reply. The reply
' is complete when the expected byte count arrives, or TimerMonitorKeyRxTimeout sets
' MonitorkeyRxTimeout. RunWorkerCompleted then checks the CRC and publishes MonitorKeyFrame and
' MonitorKeyFrameValid. The port must be opened and MonitorKeyConnectionStatus set before pages
' are read. Option Compare Text makes string comparisons in this file case-insensitive.
Option Compare Text

Imports System.IO.Ports
Imports System.Management
Imports System.Threading
Imports System.ComponentModel
Imports Microsoft.Win32

Partial Friend Class FrmCMU
    Inherits System.Windows.Forms.Form

#Region " Enumerated Types "

    ''' <summary>
    ''' Byte offsets for one datakey layout. The b-prefixed members hold single-bit values
    ''' (&amp;H20, &amp;H1, &amp;H80, &amp;H40) rather than offsets. Because this is an enum, they
    ''' can share values with real offsets, as bWdtShort does with cConflictMapOfst.
    ''' </summary>
    Private Enum Dk2018ofst
        cDatakeyVersionOfst = &H0
        cConflictMapOfst = &H1
        ''' <summary>
        ''' The enable fields here start 3 bytes apart (&amp;H34, &amp;H37, &amp;H3A and on), but 4
        ''' bytes apart in DkCMUofst. Offsets from one layout therefore cannot be reused for the
        ''' other.
        ''' </summary>
        cLosEnableOfst = &H34
        cGYEnableOfst = &H37
        cYREnableOfst = &H3A
        cGREnableOfst = &H3D
        cClearanceEnableOfst = &H40
        cClearanceGGEnableOfst = &H43
        cYellowDisableOfst = &H46
        cMinFlashOfst = &H49
        cOptions1 = &H4A
        bRfShort = &H20
        bWdtShort = &H1
        bDualLong = &H80
        cOptions2 = &H4B
        cMonitorIdOfst = &H4E
        cMonitorNameOfst = &H52
        cFyaEnable = &H7A
        bFlashRateDisable = &H40
    End Enum

    ''' <summary>
    ''' Offsets into the 512 bytes that ReadDatakeyPages writes (16 pages of 32 bytes). The highest
    ''' entry, &amp;H1FD (509), falls inside that range. cAppMfgIdEDI_ms shares the value &amp;H0
    ''' with cDatakeyVersionOfst.
    ''' </summary>
    Private Enum DkCMUofst
        cDatakeyVersionOfst = &H0                ' Datakeydata(&H0)
        cConflictMapOfst = &H1                   ' Datakeydata(&H1)
        ''' <summary>
        ''' The conflict map runs from &amp;H1 up to this offset, a gap of &amp;H3E (62) bytes. The
        ''' enable maps that follow are spaced 4 bytes apart: &amp;H53, &amp;H57, &amp;H5B,
        ''' &amp;H5F, &amp;H63, &amp;H67.
        ''' </summary>
        cLosEnableOfst = &H3F                    ' Datakeydata(&H3F)
        cLosDarkMapOfst = &H43                   ' Datakeydata(&H43) dark channel map
        cGYEnableOfst = &H53                     ' Datakeydata(&H53)
        cYREnableOfst = &H57                     ' Datakeydata(&H57)
        cGREnableOfst = &H5B                     ' Datakeydata(&H5B)
        cClearanceEnableOfst = &H5F              ' Datakeydata(&H5F)
        cClearanceGGEnableOfst = &H63            ' Datakeydata(&H63)
        cYellowDisableOfst = &H67                ' Datakeydata(&H67)
        cMinFlashOfst = &HE3                     ' Datakeydata(&HE3) minimum flash
        cVirtualChOfst = &HE5                    ' Datakeydata(&HE5)
        cHdspChEnableOfst = &HF1                 ' Datakeydata(&HF1)
        cMonitorIdOfst = &HF5                    ' Datakeydata(&HF5)
        cUserIdOfst = &H11D                      ' Datakeydata(&H11D)
        cFyaOlpOfst = &H161                      ' Datakeydata(&H161)
        cFyaGaOfst = &H167                       ' Datakeydata(&H167)
        cFyaOppOfst = &H16D                      ' Datakeydata(&H16D)
        cAppBufferSizeOfst = &H173               ' Datakeydata(&H173)
        cAppMfgIdEDI_ls = &HD                    ' Datakeydata(&HD) low byte of manufacture ID
        cAppMfgIdEDI_ms = &H0                    ' Datakeydata(&H0) high byte of manufacture ID
        cFyaOlpMfgOfst = &H1FD                   ' Datakeydata(&H1FD) manufacture data: FYA_LOP
        cFyaGaMfgOfst = &H1FC                    ' Datakeydata(&H1FC) manufacture data: FYA_GA
        cFyaOppMfgOfst = &H1FB                   ' Datakeydata(&H1FB) manufacture data: FYA_OPP
    End Enum

    ''' <summary>
    ''' Matches DkCMUofst from cDatakeyVersionOfst through cYellowDisableOfst. From cMinFlashOfst
    ''' on, the offsets are lower (&amp;H9E here against &amp;HE3). cHdspChEnableOfst, the FYA
    ''' entries and the manufacturer entries have no counterpart here, while cAmuConfigOfst exists
    ''' only here.
    ''' </summary>
    Private Enum DkITSofst
        cDatakeyVersionOfst = &H0                ' Datakeydata(&H0)
        cConflictMapOfst = &H1                   ' Datakeydata(&H1)
        cLosEnableOfst = &H3F                    ' Datakeydata(&H3F)
        cLosDarkMapOfst = &H43                   ' Datakeydata(&H43) dark channel map
        cGYEnableOfst = &H53                     ' Datakeydata(&H53)
        cYREnableOfst = &H57                     ' Datakeydata(&H57)
        cGREnableOfst = &H5B                     ' Datakeydata(&H5B)
        cClearanceEnableOfst = &H5F              ' Datakeydata(&H5F)
        cClearanceGGEnableOfst = &H63            ' Datakeydata(&H63)
        cYellowDisableOfst = &H67                ' Datakeydata(&H67)
        cMinFlashOfst = &H9E                     ' Datakeydata(&H9E) minimum flash
        cVirtualChOfst = &HA0                    ' Datakeydata(&HA0)
        cAmuConfigOfst = &HAC                    ' Datakeydata(&HAC)
        cMonitorIdOfst = &HB0                    ' Datakeydata(&HB0)
        cUserIdOfst = &HD8                       ' Datakeydata(&HD8)
    End Enum

    ''' <summary>
    ''' The codes are not contiguous: 201 to 212 form a separate block, and cConflictTrap (135) sits
    ''' apart from the low codes. Every member has an explicit value. A new member without one would
    ''' take the previous value plus one, e.g. 24 after cConflictStuckFya, and could clash with an
    ''' existing code.
    ''' </summary>
    Public Enum FaultType
        cConflict = 3
        cSerialBus1 = 4
        cConflictTrap = 135
        cConflictStuckFya = 23

        cType62LFSA = 6
        cType62NFSA = 7
        cMultiple = 9
        cLOS = 10
        cClearance_short = 11
        cClearance_skipped = 12
        cClearance_GG = 13
        cLocalFlash = 18
        cWdtTimeout = 80

        ' No fault: the reset value, which the status display reads as CommOK.
        cNone = 0
        CommOK = cNone
        cType452Fault = 201
        cType452LoadSwitchFault = 202
        cSerialBus3 = 203
        cConfigFailure = 204
        cIO_Verification = 205
        cType412_Es = 206
        cType412_Ped = 207
        cType412_logic = 208
        cType412_LedFail = 209
        cType412_all_off = 210
        cLampStuckOn = 211
        cType412_TestKey = 212
    End Enum
    ''' <summary>
    ''' Modes run from 1 to 8 with no zero member, so an unassigned MmuFyaType (value 0) matches
    ''' none of them.
    ''' </summary>
    Public Enum MmuFyaType
        cModeA = 1
        cModeB = 2
        cModeC = 3
        cModeD = 4
        cModeE = 5
        cModeF = 6
        cModeG = 7
        cModeH = 8
    End Enum

#End Region

#Region " Bindings "
    '_______________________________________________________________________________________
    ' This section of code reads the CMU Datakeys from the Monitor Datakey Programmer
    '_______________________________________________________________________________________
    Private Sub ReadDatakeyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadDatakeyToolStripMenuItem.Click
        Dim Request(2) As Byte

        ' BgwMonitorKey_DoWork exits as soon as this flag is False. Clearing it first stops any
        ' worker still reading from an earlier attempt.
        MonitorKeyConnectionStatus = False
        ' The programmer is found by its device name. The flag becomes True only after
        ' MonitorKeySP_Open returns without throwing.
        If DetectUSBDevice("USB MonitorKey Programmer") Then
            ' Connect to Monitor Datakey Programmer & Init com port
            Try
                MonitorKeySP_Open(MonitorKeyPortName)
                MonitorKeyConnectionStatus = True

            Catch ex As Exception
                MsgBox("Datakey Programmer will not connect." + vbNewLine _
                       + "Reconnect the Datakey Programmer USB port and try again.", vbCritical, "Datakey Read Error")
                Exit Sub
            End Try
        Else
            ' Spawn dialog to insert and read Monitor Datakey Then exit sub
            MsgBox("Datakey Programmer cannot be found." + vbNewLine _
                   + "Connect the Datakey Programmer USB port and try again.", vbCritical, "Datakey Read Error")
            Exit Sub
        End If

        ' Reached only with the port open and MonitorKeyConnectionStatus True. ReadDatakeyPages
        ' closes the port itself.
        ReadDatakeyPages()
    End Sub

    ''' <summary>
    ''' Reads the 16 datakey pages from the programmer on the open MonitorKeySP port, validates the
    ''' key and closes the port.
    ''' </summary>
    Public Sub ReadDatakeyPages()
        Dim Pages As Integer
        Dim Stop_Read As Boolean
        Dim Frame(4) As Byte

        ToolStripProgressBarMonitorKey.Visible = True
        ToolStripProgressBarMonitorKey.Value = 0
        ' The request holds the command in byte 0 and the page number in bytes 1 and 2. Bytes 3
        ' and 4 lie outside the count of 3 passed to CalculateCRC below.
        Frame(0) = 2        ' monitorkey read command

        ' One pass per page, 0 to 15, ending at &H10. Error exits leave through Exit Do or GoTo
        ' Stop_Read with Pages below 16, which skips validation.
        Do Until Pages = &H10 Or Stop_Read
            Stop_Read = False
            ' The page number is split into low and high bytes, e.g. page 5 gives 5 and 0. The
            ' high byte stays 0 for every page read here.
            Frame(1) = Pages Mod 256
            Frame(2) = Pages \ 256

            ' UBound(Frame) - 1 = 3, so Generate covers the command and both page bytes. The Check
            ' call in BgwMonitorKey_RunWorkerCompleted passes the full received length instead.
            CalculateCRC(Frame, UBound(Frame) - 1, CrcActionTypes.Generate)
            MonitorKeySP_GetResponse(Frame, rspMonitorKeyReadPagelength)

            ' DoEvents keeps the UI thread pumping, so RunWorkerCompleted and the timeout Tick,
            ' both raised on this thread, can run. MonitorKeyFrameValid is read only after this
            ' wait ends.
            Do
                Application.DoEvents()
            Loop While BgwMonitorKey.IsBusy And Not MonitorkeyRxTimeout ' no event will trigger until complete
            ' An invalid frame covers both a CRC failure and a timeout. Only the timeout shows a
            ' message; a CRC failure ends the read without one.
            If Not MonitorKeyFrameValid Then
                If MonitorkeyRxTimeout Then MsgBox("Read Error, Timeout" + vbNewLine _
                       + "Ensure that the Datakey Programmer is properly connected and the Programmer green Power Led is illuminated.", vbCritical, "Datakey Read Error")
                MonitorKeySP_Close()
                Exit Do
            Else
                ' Byte 1 of the response is a status code, and only &H1 carries page data.
                Select Case MonitorKeyFrame(1)
                    Case &H1
                        For i As Integer = 0 To 31
                            ' Bytes 2 and 3 of the response give the page (low, high), and bytes 4
                            ' to 35 hold its 32 data bytes, stored at page × 32. For example, page
                            ' 3 fills buffer bytes 96 to 127, and all 16 pages fill 0 to 511.
                            ' Placement follows the page number echoed in the response, not the
                            ' loop counter.
                            ReadDatakeyBuffer(i + (MonitorKeyFrame(2) + MonitorKeyFrame(3) * &H100) * 32) = MonitorKeyFrame(i + 4)
                        Next

                    Case &H2
                        MsgBox("Datakey is not inserted" + vbNewLine _
                               + "Insert the Datakey and try again.", vbCritical, "Datakey Read Error")
                        GoTo Stop_Read

                    Case &H3
                        MsgBox("Read Error, Datakey Page: " + CStr(Pages) + vbNewLine _
                               + "Ensure the Datakey is the correct red CMU datakey and try again.", vbCritical, "Datakey Read Error")
                        GoTo Stop_Read

                    Case &H4
                        MsgBox("Read Error, Invalid Page Number: " + CStr(Pages) + vbNewLine _
                               + "Ensure the Datakey is the correct red CMU datakey and try again.", vbCritical, "Datakey Read Error")
                        GoTo Stop_Read
                End Select

            End If

            ' At 6 per page, the bar reaches 96 after 16 pages.
            ToolStripProgressBarMonitorKey.Value += 6
            Pages += 1
        Loop
Stop_Read:
        ' Only a full 16-page read validates the buffer and sets bit 0 of ControlStatus_2. An
        ' aborted read keeps the pages already stored but is never validated.
        If Pages = 16 Then  ' Read successfull, 16 pages
            ValidateDatakey("MonitorKey Read")
            ControlStatus_2 = ControlStatus_2 Or 1 ' MonitorKey Read Successfull
        End If

        ToolStripProgressBarMonitorKey.Visible = False
        ' Every way out of the loop reaches this close, so no read attempt leaves the port open.
        MonitorKeySP_Close()
        MonitorKeyConnectionStatus = False
    End Sub

    ''' <summary>
    ''' Runs on a worker thread. It polls the port until Arguments.count bytes have arrived,
    ''' MonitorkeyRxTimeout is set, or MonitorKeyConnectionStatus goes False. The bytes go back
    ''' through e.Result.
    ''' </summary>
    Private Sub BgwMonitorKey_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BgwMonitorKey.DoWork
        Dim Arguments As ArgumentType = CType(e.Argument, ArgumentType)
        Dim BytesRead As Integer
        Dim TotalBytesRead As Integer
        Dim FrameStartPtr As Integer
        Dim BytesRemainingToRead As Integer = Arguments.count
        Dim OutBuffer(Arguments.count - 1) As Byte

        Try
            Do
                If Not MonitorKeyConnectionStatus Then Exit Try ' Monitorkey Port closed while reading then exit

                If Arguments.port.BytesToRead > 0 Then
                    ' Each read starts at FrameStartPtr and asks only for the bytes still missing,
                    ' so a reply arriving in chunks assembles in order. For example, a 40-byte
                    ' reply arriving as 20 and 20 lands at offsets 0 and 20.
                    BytesRead = Arguments.port.Read(OutBuffer, FrameStartPtr, BytesRemainingToRead)
                    TotalBytesRead += BytesRead
                    FrameStartPtr += BytesRead
                    BytesRemainingToRead = BytesRemainingToRead - BytesRead
                End If
            Loop While (TotalBytesRead < Arguments.count) And Not MonitorkeyRxTimeout

        Catch
            ' clean buffer to the number of successful bytes read 
            ReDim Preserve OutBuffer(0 To TotalBytesRead - 1)

        End Try

        ' The timeout timer belongs to the form, so it is stopped through Invoke on the UI thread
        ' rather than from this worker thread.
        Invoke(New MethodInvoker(Sub() TimerMonitorKeyRxTimeout.Enabled = False))
        ' On timeout the buffer is cut to the bytes received. If none arrived it becomes an empty
        ' array, which RunWorkerCompleted treats as a timeout.
        If MonitorkeyRxTimeout Then ReDim Preserve OutBuffer(0 To TotalBytesRead - 1)  ' clean buffer 
        e.Result = OutBuffer

    End Sub

    ''' <summary>
    ''' Runs on the UI thread after DoWork. MonitorKeyFrameDone is set last, so anything waiting on
    ''' it finds MonitorKeyFrame and MonitorKeyFrameValid already updated.
    ''' </summary>
    Private Sub BgwMonitorKey_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BgwMonitorKey.RunWorkerCompleted
        ' UBound above 0 means at least two bytes were received. An empty or one-byte result takes
        ' the timeout branch.
        If UBound(CType(e.Result, Byte())) > 0 Then
            ' The CRC check covers every received byte, e.g. 40 bytes gives UBound 39 + 1 = 40.
            If CalculateCRC(e.Result, UBound(e.Result) + 1, CrcActionTypes.Check) = True Then
                MonitorKeyFrame = CType(e.Result, Byte())
                MonitorKeyFrameValid = True

                DebugDisplay(MonitorKeyFrame, "Valid")
                SerialLogAdd("RSP", MonitorKeyFrame)

            Else    ' invalid CRC
                ' MonitorKeyFrame keeps its previous contents; only the flag marks this reply as
                ' bad.
                MonitorKeyFrameValid = False
                DebugDisplay(CType(e.Result, Byte()), "CRC Error")
            End If

        Else
            MonitorKeyFrame = CType(e.Result, Byte())    ' timeout, read aborted
            ReDim MonitorKeyFrame(0)    ' return a one byte frame as an indication that the read timed out
            SerialLogAdd("RSP", MonitorKeyFrame)
            Console.WriteLine(vbCrLf + "Rx TimeOut")
            DebugDisplay(CType(e.Result, Byte()), "Rx TimeOut")
        End If

        MonitorKeyFrameDone = True
    End Sub

    ''' <summary>
    ''' Only raises the flag, which DoWork and ReadDatakeyPages poll; DoWork stops this timer. The
    ''' Tick also stops FrmMain's own receive timer.
    ''' </summary>
    Private Sub TimerMonitorKeyRxTimeout_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerMonitorKeyRxTimeout.Tick
        MonitorkeyRxTimeout = True
        My.Forms.FrmMain.TimerRxTimeout.Enabled = False
    End Sub

    ''' <summary>
    ''' A checked item means the monitor is on, so a click asks EnableCMU for the opposite state.
    ''' Passing UpdateCheck True makes the check mark follow.
    ''' </summary>
    Private Sub EnableCMUToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnableCMUToolStripMenuItem.Click
        If EnableCMUToolStripMenuItem.Checked = True Then
            EnableCMU(False, True)
        Else
            EnableCMU(True, True)
        End If
    End Sub

    ''' <summary>
    ''' EnableState chooses the direction, and UpdateCheck False leaves the menu check mark to the
    ''' caller. Enabling on a non-TS2 cabinet without a valid datakey only shows a message. The
    ''' closing lines then reapply the unchanged CmuEnable.
    ''' </summary>
    Public Sub EnableCMU(ByVal EnableState As Boolean, ByVal UpdateCheck As Boolean)
        If EnableState = False Then ' disable CMU
            If UpdateCheck Then EnableCMUToolStripMenuItem.Checked = False
            CmuEnable = False
            ToolStripStatusCMUEnable.BackColor = cFaultcolor
            ToolStripStatusCMUEnable.Text = MonitorName + " = Disabled"
            My.Forms.FrmMap.ToolStripStatusCMUEnable.BackColor = cFaultcolor
            My.Forms.FrmMap.ToolStripStatusCMUEnable.Text = MonitorName + " = Disabled"
            EnableCMUToolStripMenuItem.Text = "Enable " + MonitorName

            chkDisableSB1.Enabled = False
            chkLocalFlashInput.Enabled = False
            chkLogTrigger.Enabled = False
            chkReplayTrigger.Enabled = False
            grpChannel.Enabled = CmuEnable

            My.Forms.FrmMain.btnCmuReset.Enabled = False

        Else    ' enable CMU
            If ((CabinetModel <> CabinetType.TS2) AndAlso (DatakeyValid = False)) Then
                MsgBox("A Datakey has not been loaded yet." + vbNewLine + vbNewLine _
                       + "Use menu items:" + vbNewLine + "Datakey / Read Datakey Or Datakey / Open Datakey File", vbCritical, "Enable CMU Error")
            Else

                If UpdateCheck Then EnableCMUToolStripMenuItem.Checked = True
                ' Fault routines are set up before CmuEnable becomes True, so nothing that checks
                ' the flag sees it on first.
                InitFaultRoutines()
                CmuEnable = True

                chkDisableSB1.Enabled = True
                chkLocalFlashInput.Enabled = True
                ' In log playback mode the trigger boxes stay disabled even with the monitor on.
                If Not PlayLogMode Then
                    chkLogTrigger.Enabled = True
                    chkReplayTrigger.Enabled = True
                End If

                ToolStripStatusCMUEnable.BackColor = StatusStripCMU.BackColor
                ToolStripStatusCMUEnable.Text = MonitorName + " = Enabled"
                My.Forms.FrmMap.ToolStripStatusCMUEnable.BackColor = StatusStripCMU.BackColor
                My.Forms.FrmMap.ToolStripStatusCMUEnable.Text = MonitorName + " = Enabled"
                EnableCMUToolStripMenuItem.Text = "Disable " + MonitorName
                My.Forms.FrmMain.btnCmuReset.Enabled = True


            End If
        End If
        ' These lines run on every path, including a refused enable, so the channel group and
        ' fault display always match CmuEnable.
        grpChannel.Enabled = CmuEnable
        txtFault.Enabled = CmuEnable
        lblFault.Enabled = CmuEnable
    End Sub

    ''' <summary>
    ''' MinFlashCount acts as a Boolean, and any non-zero value counts down by one per tick.
    ''' Starting at 3, the ticks show 2, 1 and 0 seconds, then a fourth tick shows "- No Fault -"
    ''' and stops the timer. While Fault is non-zero the text is left alone, so fault messages stay
    ''' visible.
    ''' </summary>
    Private Sub TimerMinFlash_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerMinFlash.Tick
        If MinFlashCount Then
            MinFlashCount -= 1
            If Fault = 0 Then txtFault.Text = "Minimum Flash = " & MinFlashCount & " seconds"
            ' Whatever interval started the timer, later ticks come one second apart.
            TimerMinFlash.Interval = 1000
            TimerMinFlash.Enabled = True
        Else
            If Fault = 0 Then txtFault.Text = "- No Fault -"
            TimerMinFlash.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' One-shot: disables itself first. The masks are built by adding the bit constants; it clears
    ''' bStartUpCall and bOutputRelay, then sets bMCCoil, bMCSecondary and bFTRCoil in
    ''' ControlStatus_1.
    ''' </summary>
    Private Sub TimerStartupCall_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerStartupCall.Tick
        TimerStartupCall.Enabled = False
        ControlStatus_1 = ControlStatus_1 And (Not (bStartUpCall + bOutputRelay))
        ControlStatus_1 = ControlStatus_1 Or bMCCoil + bMCSecondary + bFTRCoil
    End Sub

    ''' <summary>
    ''' The fault color shows that the local flash input is active.
    ''' </summary>
    Private Sub ChkLocalFlashInput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLocalFlashInput.Click
        If chkLocalFlashInput.Checked = True Then
            chkLocalFlashInput.BackColor = cFaultcolor
        Else
            chkLocalFlashInput.BackColor = Me.BackColor
        End If
    End Sub

    ''' <summary>
    ''' TS2 cabinets open the configuration without a datakey; other cabinets need DatakeyValid.
    ''' </summary>
    Private Sub CMUConfigurationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMUConfigurationToolStripMenuItem.Click
        If CabinetModel = CabinetType.TS2 Then
            FormatCmuConfig()
            My.Forms.FrmCmuConfig.Show()

        ElseIf DatakeyValid Then  ' datakey loaded
            FormatCmuConfig()
            My.Forms.FrmCmuConfig.Show()

        Else
            MsgBox("The Datakey buffer is not valid. Read a valid Datakey or Datakey File.")
        End If
    End Sub

    ''' <summary>
    ''' MMU2 monitors open the entry as a CFG file and all others as a datakey file. A missing file
    ''' is reported and dropped from the recent list through RecentFilename with "Remove".
    ''' </summary>
    Private Sub Recent1DKToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Recent1DKToolStripMenuItem.Click
        If MonitorModel = MonitorType.MMU2 Then
            If System.IO.File.Exists(RecentDatakeyFiles(0)) Then
                ProcessMmuCfgFile(RecentDatakeyFiles(0))
            Else
                Dim dlgResult As DialogResult = MessageBox.Show("The file '" + RecentDatakeyFiles(0) + "' was not found. It has been removed from this list.", "Open CFG File", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                RecentFilename(RecentDatakeyFiles(0), "Remove")
            End If
        Else
            If System.IO.File.Exists(RecentDatakeyFiles(0)) Then
                ProcessDatakeyFile(RecentDatakeyFiles(0))
            Else
                Dim dlgResult As DialogResult = MessageBox.Show("The file '" + RecentDatakeyFiles(0) + "' was not found. It has been removed from this list.", "Open Datakey File", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                RecentFilename(RecentDatakeyFiles(0), "Remove")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same handling for recent entry 1.
    ''' </summary>
    Private Sub Recent2DKToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Recent2DKToolStripMenuItem.Click
        If MonitorModel = MonitorType.MMU2 Then
            If System.IO.File.Exists(RecentDatakeyFiles(1)) Then
                ProcessMmuCfgFile(RecentDatakeyFiles(1))
            Else
                Dim dlgResult As DialogResult = MessageBox.Show("The file '" + RecentDatakeyFiles(1) + "' was not found. It has been removed from this list.", "Open CFG File", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                RecentFilename(RecentDatakeyFiles(1), "Remove")
            End If
        Else
            If System.IO.File.Exists(RecentDatakeyFiles(1)) Then
                ProcessDatakeyFile(RecentDatakeyFiles(1))
            Else
                Dim dlgResult As DialogResult = MessageBox.Show("The file '" + RecentDatakeyFiles(1) + "' was not found. It has been removed from this list.", "Open Datakey File", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                RecentFilename(RecentDatakeyFiles(1), "Remove")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same handling for recent entry 2.
    ''' </summary>
    Private Sub Recent3DKToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Recent3DKToolStripMenuItem.Click
        If MonitorModel = MonitorType.MMU2 Then
            If System.IO.File.Exists(RecentDatakeyFiles(2)) Then
                ProcessMmuCfgFile(RecentDatakeyFiles(2))
            Else
                Dim dlgResult As DialogResult = MessageBox.Show("The file '" + RecentDatakeyFiles(2) + "' was not found. It has been removed from this list.", "Open CFG File", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                RecentFilename(RecentDatakeyFiles(2), "Remove")
            End If
        Else
            If System.IO.File.Exists(RecentDatakeyFiles(2)) Then
                ProcessDatakeyFile(RecentDatakeyFiles(2))
            Else
                Dim dlgResult As DialogResult = MessageBox.Show("The file '" + RecentDatakeyFiles(2) + "' was not found. It has been removed from this list.", "Open Datakey File", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                RecentFilename(RecentDatakeyFiles(2), "Remove")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same handling for recent entry 3.
    ''' </summary>
    Private Sub Recent4DKToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Recent4DKToolStripMenuItem.Click
        If MonitorModel = MonitorType.MMU2 Then
            If System.IO.File.Exists(RecentDatakeyFiles(3)) Then
                ProcessMmuCfgFile(RecentDatakeyFiles(3))
            Else
                Dim dlgResult As DialogResult = MessageBox.Show("The file '" + RecentDatakeyFiles(3) + "' was not found. It has been removed from this list.", "Open CFG File", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                RecentFilename(RecentDatakeyFiles(3), "Remove")
            End If
        Else
            If System.IO.File.Exists(RecentDatakeyFiles(3)) Then
                ProcessDatakeyFile(RecentDatakeyFiles(3))
            Else
                Dim dlgResult As DialogResult = MessageBox.Show("The file '" + RecentDatakeyFiles(3) + "' was not found. It has been removed from this list.", "Open Datakey File", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                RecentFilename(RecentDatakeyFiles(3), "Remove")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same handling for recent entry 4.
    ''' </summary>
    Private Sub Recent5DKToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Recent5DKToolStripMenuItem.Click
        If MonitorModel = MonitorType.MMU2 Then
            If System.IO.File.Exists(RecentDatakeyFiles(4)) Then
                ProcessMmuCfgFile(RecentDatakeyFiles(4))
            Else
                Dim dlgResult As DialogResult = MessageBox.Show("The file '" + RecentDatakeyFiles(4) + "' was not found. It has been removed from this list.", "Open CFG File", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                RecentFilename(RecentDatakeyFiles(4), "Remove")
            End If
        Else
            If System.IO.File.Exists(RecentDatakeyFiles(4)) Then
                ProcessDatakeyFile(RecentDatakeyFiles(4))
            Else
                Dim dlgResult As DialogResult = MessageBox.Show("The file '" + RecentDatakeyFiles(4) + "' was not found. It has been removed from this list.", "Open Datakey File", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                RecentFilename(RecentDatakeyFiles(4), "Remove")
            End If
        End If
    End Sub

    Private Sub ViewLogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewLogToolStripMenuItem.Click
        My.Forms.FrmCmuLog.Show()
    End Sub
    ''' <summary>
    ''' Stamps the record with the current time and appends it. Once the count passes CmuLogLength,
    ''' item 0, the oldest, is removed. With a length of 100, for example, the 101st add drops the
    ''' first record.
    ''' </summary>
    Public Sub CmuFaultLogAdd(ByVal faulttype As String, ByVal Redstatus As ULong, ByVal Yelstatus As ULong, ByVal Grnstatus As ULong, ByVal FaultStatus As ULong)
        Dim LogTime As DateTime = DateTime.Now
        CmuFaultLog.Add(New CmuFaultRecord(LogTime, faulttype, Redstatus, Yelstatus, Grnstatus, FaultStatus))
        ' Only one record is removed per call, so the list stays at CmuLogLength or below as long
        ' as it started within that limit.
        If CmuFaultLog.Count > CmuLogLength Then
            CmuFaultLog.Remove(CmuFaultLog.Item(0))
        End If
    End Sub

    Private Sub ChkDisableSB1_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDisableSB1.CheckStateChanged
        If chkDisableSB1.Checked = True Then
            chkDisableSB1.BackColor = cFaultcolor
        Else
            chkDisableSB1.BackColor = Me.BackColor
        End If
    End Sub
    ''' <summary>
    ''' These three menu items call the log form's button handlers, so the menu and the log window
    ''' share one implementation.
    ''' </summary>
    Private Sub SaveLogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveLogToolStripMenuItem.Click
        My.Forms.FrmCmuLog.BtnSaveLog_Click(Me, Nothing)
    End Sub

    Private Sub RefreshLogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshLogToolStripMenuItem.Click
        My.Forms.FrmCmuLog.BtnRefreshLog_Click(Me, Nothing)
    End Sub

    Private Sub ClearLogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearLogToolStripMenuItem.Click
        My.Forms.FrmCmuLog.BtnClearLog_Click(Me, Nothing)
    End Sub

    ''' <summary>
    ''' Checked means armed; TimerTrigger_Tick fires the capture and disarms it.
    ''' </summary>
    Private Sub ChkLogTrigger_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLogTrigger.CheckedChanged

        If chkLogTrigger.Checked = True Then
            chkLogTrigger.BackColor = cFaultcolor
            chkLogTrigger.Text = "Trigger Trace Log Armed"
        Else
            chkLogTrigger.BackColor = Me.BackColor
            chkLogTrigger.Text = "Trigger Trace Log on Fault"
        End If
    End Sub

    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Hiding keeps the default form instance, so its timers keep running and its state is kept
        ' until it is shown again. The main form's menu check follows, as FrmCMU_FormClosing does.
        Me.Hide()
        FrmMain.CMUStatusToolStripMenuItem.Checked = False
    End Sub

    Private Sub ConfigureLogicToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigureLogicToolStripMenuItem.Click
        My.Forms.FrmCmuLogic.ShowDialog()
    End Sub

    Private Sub ChkReplayTrigger_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkReplayTrigger.CheckedChanged

        If chkReplayTrigger.Checked = True Then
            chkReplayTrigger.BackColor = cFaultcolor
            chkReplayTrigger.Text = "Trigger Replay Log Armed"
        Else
            chkReplayTrigger.BackColor = Me.BackColor
            chkReplayTrigger.Text = "Trigger Replay Log on Fault"
        End If
    End Sub

    ''' <summary>
    ''' One-shot. Each armed trigger is unchecked before its action runs, so it fires once. When
    ''' both are armed, replay starts before the new trace capture.
    ''' </summary>
    Private Sub TimerTrigger_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerTrigger.Tick
        TimerTrigger.Enabled = False

        If chkReplayTrigger.Checked = True Then
            chkReplayTrigger.Checked = False
            My.Forms.FrmMain.BtnReplayMode_Click(Me, Nothing)
        End If
        If chkLogTrigger.Checked = True Then
            chkLogTrigger.Checked = False
            My.Forms.FrmMain.CaptureNewTraceToolStripMenuItem_Click(Me, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Refreshes the enable item's text from its check state on each click, so the label follows
    ''' the current MonitorName.
    ''' </summary>
    Private Sub CMUToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMUToolStripMenuItem.Click
        If MonitorModel = MonitorType.MMU2 Then
            If EnableCMUToolStripMenuItem.Checked = True Then
                EnableCMUToolStripMenuItem.Text = "Disable " + MonitorName
            Else
                EnableCMUToolStripMenuItem.Text = "Enable " + MonitorName
            End If
        Else
            If EnableCMUToolStripMenuItem.Checked = True Then
                EnableCMUToolStripMenuItem.Text = "Disable " + MonitorName
            Else
                EnableCMUToolStripMenuItem.Text = "Enable " + MonitorName
            End If
        End If
    End Sub

    ''' <summary>
    ''' These handlers open the MMU settings forms with no datakey or cabinet check.
    ''' </summary>
    Private Sub PermissivesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PermissivesToolStripMenuItem.Click
        My.Forms.frmMmuPerms.Show()
    End Sub

    Private Sub RedFailToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RedFailToolStripMenuItem.Click
        My.Forms.frmMmuRedFail.Show()
    End Sub

    Private Sub ChannelDisableToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChannelDisableToolStripMenuItem.Click
        My.Forms.frmMmuChDisable.Show()
    End Sub

    Private Sub DualIndicationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DualIndicationToolStripMenuItem.Click
        My.Forms.frmMmuDualInd.Show()
    End Sub

    Private Sub ClearanceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClearanceToolStripMenuItem.Click
        My.Forms.frmMmuClearance.Show()
    End Sub

    Private Sub UnitDataToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UnitDataToolStripMenuItem.Click
        My.Forms.frmMmuUnitData.Show()
    End Sub
#End Region
End Class

    ''' <summary>
    ''' Holds one CmuFaultLog entry as built by CmuFaultLogAdd. It keeps the time, the fault type
    ''' text, the red, yellow and green status words and the fault status, each status as a 64-bit
    ''' value.
    ''' </summary>
    Public Class CmuFaultRecord
        Private _timestamp As DateTime
        Private _faulttype As String
        Private _redStatus As ULong
        Private _yelStatus As ULong
        Private _grnStatus As ULong
        Private _faultStatus As ULong
        Public Sub New(ByVal timestamp As DateTime, ByVal faulttype As String, ByVal redstatus As ULong, ByVal yelstatus As ULong, ByVal grnstatus As ULong, ByVal faultStatus As ULong)
            _timestamp = timestamp
            _faulttype = faulttype
            _redStatus = redstatus
            _yelStatus = yelstatus
            _grnStatus = grnstatus
            _faultStatus = faultStatus
        End Sub

        Public Property Timestamp() As DateTime
            Get
                Return _timestamp
            End Get
            Set(ByVal value As DateTime)
                _timestamp = value
            End Set
        End Property

        Public Property FaultType() As String
            Get
                Return _faulttype
            End Get
            Set(ByVal Value As String)
                _faulttype = Value
            End Set
        End Property

        Public Property RedStatus() As ULong
            Get
                Return _redStatus
            End Get
            Set(value As ULong)
                _redStatus = value
            End Set
        End Property

        Public Property YelStatus() As ULong
            Get
                Return _yelStatus
            End Get
            Set(value As ULong)
                _yelStatus = value
            End Set
        End Property

        Public Property GrnStatus() As ULong
            Get
                Return _grnStatus
            End Get
            Set(value As ULong)
                _grnStatus = value
            End Set
        End Property

        Public Property FaultStatus() As ULong
            Get
                Return _faultStatus
            End Get
            Set(value As ULong)
                _faultStatus = value
            End Set
        End Property

    End Class
