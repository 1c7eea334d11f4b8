Imports System.Threading
Imports System.Drawing.Drawing2D
Imports System.IO.Ports
Imports Microsoft.Win32
Imports System.Management

Partial Public Class FrmMain
    Inherits Form
#Region "Events"


    ''' <summary>
    ''' Each pass reads the buffers of whichever frames are flagged Ready, paints the matching
    ''' displays, updates per-address transition state, and then refreshes the comm icon and monitor
    ''' status. This handler clears Ready flags but never sets one, and each flag is cleared only
    ''' after its frame is used, so a frame is acted on once. CabinetModel alone picks which half
    ''' runs, while the comm and status steps at the end run on every pass.
    ''' </summary>
    Private Sub TimerCuReceiver_Tick(sender As Object, e As EventArgs) Handles TimerCuReceiver.Tick
        ' The timer stays off until the last statement of this handler, so the next interval is
        ' counted from the end of this pass.
        TimerCuReceiver.Enabled = False 'should never run beyond once per millisecond. prevents lockups on startup
        ' Declared without a value, so it holds Date's default of 1 Jan 0001 at midnight on each
        ' pass. The TS2 and SIU branches are exclusive, so at most one of Command9 or Command66
        ' builds a time from it per tick. That keeps the minimum-based Adds valid.
        Dim CuTime As Date
        ' Any CabinetModel other than TS2 takes the SIU path.
        If CabinetModel = CabinetType.TS2 Then
            ' BiuAddressEnabled is zero-based, so index 8 gates BIU9 and Command24.
            If BiuAddressEnabled(8) Then
                ' BIU9 to BIU12 repaint on every tick straight from their live command buffers,
                ' with no Ready flag and no copy. BIU1 to BIU4 are different: they wait for
                ' Command18.
                PaintBIU9(Command24)
                ' Unlike BIU1 to BIU4, these InputsToFrame calls take no response buffer.
                BIU9InputsToFrame()
            End If
            If BiuAddressEnabled(9) Then
                PaintBIU10(Command25)
                BIU10InputsToFrame()
            End If
            If BiuAddressEnabled(10) Then
                PaintBIU11(Command26)
                BIU11InputsToFrame()
            End If
            If BiuAddressEnabled(11) Then
                PaintBIU12(Command27)
                BIU12InputsToFrame()
            End If

            ' Command0 is handled before Command18 and Command9, so when several frames are ready
            ' on one tick they are applied in that fixed order.
            If Command0Ready Then
                ' Command0 is the only frame in the TS2 branch that calls AdjustSB1Timeout.
                FrmCMU.AdjustSB1Timeout()

                ' The label is rewritten on each Command0 frame, so it follows the latest byte 15
                ' together with FrmCMU.b_MMULsFlash. Between frames it keeps its last text.
                If Command0(15) And FrmCMU.b_MMULsFlash Then
                    FrmCMU.ToolStripMMULsFlash.Text = "CU LS Flash Bit = True"
                Else
                    FrmCMU.ToolStripMMULsFlash.Text = "CU LS Flash Bit = False"
                End If

                ' Each Ready flag is cleared after its frame is handled, so the same frame is not
                ' processed again on the next tick.
                Command0Ready = False
            End If
            ' Indices 0 to 3 of BiuAddressEnabled gate BIU1 to BIU4, in the same zero-based scheme
            ' as BIU9 to BIU12.
            If Command18Ready Then
                If BiuAddressEnabled(0) Then
                    ' Frames 10 to 13 are painted only when Command18 has arrived, and they are
                    ' painted from a copy taken at that point.
                    Command10.CopyTo(Command10_18, 0)
                    ' Painting uses the _18 copy, so a later write to Command10 does not change
                    ' what this pass paints. CopyTo needs Command10_18 to be at least as long as
                    ' Command10.
                    PaintBIU1(Command10_18)
                    ' Each BIU gets its own response buffer, Response10 to Response13, in step
                    ' with the command numbers.
                    BIU1InputsToFrame(Response10)
                End If
                If BiuAddressEnabled(1) Then
                    Command11.CopyTo(Command11_18, 0)
                    PaintBIU2(Command11_18)
                    BIU2InputsToFrame(Response11) 'note response buffer not used. will run off actual buttons
                End If
                If BiuAddressEnabled(2) Then
                    Command12.CopyTo(Command12_18, 0)
                    PaintBIU3(Command12_18)
                    BIU3InputsToFrame(Response12)
                End If
                If BiuAddressEnabled(3) Then
                    Command13.CopyTo(Command13_18, 0)
                    PaintBIU4(Command13_18)
                    BIU4InputsToFrame(Response13)
                End If
                ' Cleared even when no BIU1 to BIU4 is enabled, so such a Command18 frame is
                ' dropped rather than held for later.
                Command18Ready = False
            End If
            If Command9Ready Then
                ' The six bytes are month, day, two-digit year, hour, minute and second. When all
                ' six are zero the block is skipped and the last shown time stays.
                If Command9(3) + Command9(4) + Command9(5) + Command9(6) + Command9(7) + Command9(8) Then
                    ' The time is built up from Date's minimum, 1 Jan of year 1, so month and day
                    ' are added minus 1 and the year as 2000 + value - 1. These Adds depend on
                    ' CuTime still holding that minimum. Example: 6, 15, 24, 13, 5, 9 gives 15 Jun
                    ' 2024 13:05:09.
                    CuTime = CuTime.AddYears(Command9(5) + 2000 - 1)
                    CuTime = CuTime.AddMonths(Command9(3) - 1)
                    CuTime = CuTime.AddDays(Command9(4) - 1) 'note add seems to work, others do not. try .timespan
                    CuTime = CuTime.AddHours(Command9(6))
                    CuTime = CuTime.AddMinutes(Command9(7))
                    CuTime = CuTime.AddSeconds(Command9(8))
                    ' True selects 12-hour time with AM/PM.
                    If My.Settings.LastTimeFormat Then
                        ' Only the time of day is printed. The date parts from bytes 3 to 5 matter
                        ' only to the drift check, where a wrong day shows up as a large offset.
                        ToolStripStatusCuTime.Text = "CU Time: " & CuTime.ToString("hh:mm:ss tt")
                    Else
                        ToolStripStatusCuTime.Text = "CU Time: " & CuTime.ToString("HH:mm:ss")
                    End If
                    ' The setting limits the size of the drift. The shown offset is signed and is
                    ' positive when the controller is ahead of this PC. The ".0" format prints one
                    ' decimal and no leading zero below 1, e.g. ".5".
                    If Math.Abs((CuTime - Date.Now).TotalSeconds) > My.Settings.LastCuTimeOffset Then
                        ' The fault color stays until a later time frame falls back within the
                        ' allowed offset.
                        ToolStripStatusCuTime.BackColor = cFaultcolor
                        ' Date.Now is read again here, so the printed value can differ slightly
                        ' from the one just tested. Example: a controller 2.5 s behind prints
                        ' "-2.5", and one 0.5 s behind prints "-.5".
                        ToolStripStatusCuTime.Text &= "  * Offset = " & (CuTime - Date.Now).TotalSeconds.ToString(".0") & " seconds"
                    Else
                        ' Resetting to ControlDark here is what clears a fault color left by an
                        ' earlier frame.
                        ToolStripStatusCuTime.BackColor = Color.FromKnownColor(KnownColor.ControlDark)
                    End If
                End If
                ' Cleared even when all six bytes are zero, so an empty time frame is consumed
                ' without changing the label.
                Command9Ready = False
            End If
        Else
            ' SiuAddressEnabled is indexed by the address itself, matching the _1, _3 and later
            ' suffixes.
            If SiuAddressEnabled(1) Then AddMC(Response49_1, 6)
            If SiuAddressEnabled(3) Then AddMC(Response49_3, 6)
            If SiuAddressEnabled(5) Then AddMC(Response49_5, 6)
            If SiuAddressEnabled(6) Then AddMC(Response49_6, 6)
            If SiuAddressEnabled(7) Then AddMC(Response49_7, 6)
            If SiuAddressEnabled(9) Then AddMC(Response49_9, 6)
            If SiuAddressEnabled(10) Then AddMC(Response49_10, 6)
            If SiuAddressEnabled(11) Then AddMC(Response49_11, 6)
            If SiuAddressEnabled(12) Then AddMC(Response49_12, 6)
            If SiuAddressEnabled(13) Then AddMC(Response49_13, 6)
            If SiuAddressEnabled(20) Then AddMC(Response49_20, 6)
            ' Response56 is added on every tick, whatever addresses are enabled.
            AddMC(Response56, 4)
            ' Each enabled SIU address runs the same four steps: save the frame, pass it to its
            ' ToFrame method, mirror it into Response53 with byte 2 replaced, and log masked bit
            ' changes. Only the ToFrame method differs. Address 1 uses CuOutput1ToFrame; addresses
            ' 3, 5, 6 and 7 use CuOutput2ToFrame; addresses 9 to 13 use CuInput1ToFrame to
            ' CuInput5ToFrame; and address 20 uses CuFioToFrame.
            If SiuAddressEnabled(1) Then
                ' The copy is taken just before the buffer goes to CuOutput1ToFrame, so the Xor
                ' compares the frame before and after that call. If nothing writes to Response52_1
                ' in between, every byte matches and no transitions are logged. Taking the copy
                ' after the call would hide every change.
                Response52_1.CopyTo(Response52_1_Previous, 0)
                CuOutput1ToFrame(Response52_1)
                ' Response53_1 takes the whole frame first and byte 2 is overwritten afterwards.
                ' Swapping these two steps would lose the overwrite.
                Response52_1.CopyTo(Response53_1, 0)
                Response53_1(2) = 181
                ' These locals are scoped to this If block, so each address block declares its own
                ' set.
                Dim msg   As Byte
                ' Byte holds every value bit can take; the largest is 7 * 8 + 7 + 128 = 191.
                Dim bit   As Byte
                Dim data1 As Byte
                ' Index 10 is read from Response52_1, its Previous copy and TransitionEnable1, so
                ' each must have at least 11 elements.
                For j As Integer = 3 To 10
                    ' A bit is recorded only when it differs between the two buffers and its
                    ' TransitionEnable bit is set. A zero byte skips the inner scan.
                    msg = (Response52_1_Previous(j) Xor Response52_1(j)) And TransitionEnable1(j)
                    If msg Then
                        ' data1 holds the new value of the byte, so the 128 flag reports the level
                        ' after the change, not before.
                        data1 = Response52_1(j)
                        For i As Integer = 0 To 7
                            If msg And &H1 Then
                                ' Bit numbers run 0 to 63 across bytes 3 to 10, eight per byte,
                                ' least significant bit first. 128 is added when the bit is now 1.
                                ' Example: byte 5, bit 2 turning on gives 2*8+2+128 = 146.
                                bit = (j - 3) * 8 + i
                                If data1 And &H1 Then
                                    bit = bit + 128
                                End If
                                ' Only the low 16 bits of the counter are stored, high byte first.
                                ' For 74565 (0x12345) that is 0x23 then 0x45, so the stamp wraps
                                ' every 65536 ms. Each part is masked to 0..255 before
                                ' Convert.ToByte, so the conversion cannot overflow.
                                TransitionBuffer1.Add(New TransitionRecord(bit, Convert.ToByte(MillisecondCounter_1 >> 8 And 255), Convert.ToByte(MillisecondCounter_1 And 255)))
                            End If
                            ' msg and data1 shift together, so bit 0 of each always refers to
                            ' input i.
                            msg = msg >> 1
                            data1 = data1 >> 1
                        Next
                    End If
                Next
            End If

            If SiuAddressEnabled(3) Then
                Response52_3.CopyTo(Response52_3_Previous, 0)
                ' Addresses 3, 5, 6 and 7 share CuOutput2ToFrame, so that one method feeds the
                ' before and after comparison for four different buffers.
                CuOutput2ToFrame(Response52_3)
                Response52_3.CopyTo(Response53_3, 0)
                Response53_3(2) = 181
                Dim msg   As Byte
                Dim bit   As Byte
                Dim data1 As Byte
                For j As Integer = 3 To 10
                    ' Each address uses only its own Previous buffer, enable mask, millisecond
                    ' counter and transition buffer. Nothing is shared between address blocks.
                    msg = (Response52_3_Previous(j) Xor Response52_3(j)) And TransitionEnable3(j)
                    If msg Then
                        data1 = Response52_3(j)
                        For i As Integer = 0 To 7
                            If msg And &H1 Then
                                bit = (j - 3) * 8 + i
                                If data1 And &H1 Then
                                    bit = bit + 128
                                End If
                                ' The stamp uses MillisecondCounter_3. In this handler it changes
                                ' only when a Command50 with byte 0 equal to 3 is handled.
                                TransitionBuffer3.Add(New TransitionRecord(bit, Convert.ToByte(MillisecondCounter_3 >> 8 And 255), Convert.ToByte(MillisecondCounter_3 And 255)))
                            End If
                            msg = msg >> 1
                            data1 = data1 >> 1
                        Next
                    End If
                Next
            End If

            If SiuAddressEnabled(5) Then
                Response52_5.CopyTo(Response52_5_Previous, 0)
                CuOutput2ToFrame(Response52_5)
                Response52_5.CopyTo(Response53_5, 0)
                Response53_5(2) = 181
                Dim msg   As Byte
                Dim bit   As Byte
                Dim data1 As Byte
                For j As Integer = 3 To 10
                    msg = (Response52_5_Previous(j) Xor Response52_5(j)) And TransitionEnable5(j)
                    If msg Then
                        data1 = Response52_5(j)
                        For i As Integer = 0 To 7
                            If msg And &H1 Then
                                bit = (j - 3) * 8 + i
                                If data1 And &H1 Then
                                    bit = bit + 128
                                End If
                                ' Numbering is the same as for address 1. Example: byte 4, bit 7
                                ' changing to 0 is recorded as (4 - 3) * 8 + 7 = 15, with no 128
                                ' added.
                                TransitionBuffer5.Add(New TransitionRecord(bit, Convert.ToByte(MillisecondCounter_5 >> 8 And 255), Convert.ToByte(MillisecondCounter_5 And 255)))
                            End If
                            msg = msg >> 1
                            data1 = data1 >> 1
                        Next
                    End If
                Next
            End If

            If SiuAddressEnabled(6) Then
                Response52_6.CopyTo(Response52_6_Previous, 0)
                CuOutput2ToFrame(Response52_6)
                Response52_6.CopyTo(Response53_6, 0)
                Response53_6(2) = 181
                Dim msg   As Byte
                Dim bit   As Byte
                Dim data1 As Byte
                For j As Integer = 3 To 10
                    msg = (Response52_6_Previous(j) Xor Response52_6(j)) And TransitionEnable6(j)
                    If msg Then
                        data1 = Response52_6(j)
                        For i As Integer = 0 To 7
                            If msg And &H1 Then
                                bit = (j - 3) * 8 + i
                                If data1 And &H1 Then
                                    bit = bit + 128
                                End If
                                ' Records are appended in scan order, byte 3 first and lowest bit
                                ' first. The counter does not change during the scan, so all
                                ' changes from one pass carry the same two-byte stamp.
                                TransitionBuffer6.Add(New TransitionRecord(bit, Convert.ToByte(MillisecondCounter_6 >> 8 And 255), Convert.ToByte(MillisecondCounter_6 And 255)))
                            End If
                            msg = msg >> 1
                            data1 = data1 >> 1
                        Next
                    End If
                Next
            End If

            If SiuAddressEnabled(7) Then
                Response52_7.CopyTo(Response52_7_Previous, 0)
                CuOutput2ToFrame(Response52_7)
                Response52_7.CopyTo(Response53_7, 0)
                Response53_7(2) = 181
                Dim msg   As Byte
                Dim bit   As Byte
                Dim data1 As Byte
                For j As Integer = 3 To 10
                    msg = (Response52_7_Previous(j) Xor Response52_7(j)) And TransitionEnable7(j)
                    If msg Then
                        data1 = Response52_7(j)
                        For i As Integer = 0 To 7
                            If msg And &H1 Then
                                bit = (j - 3) * 8 + i
                                If data1 And &H1 Then
                                    bit = bit + 128
                                End If
                                TransitionBuffer7.Add(New TransitionRecord(bit, Convert.ToByte(MillisecondCounter_7 >> 8 And 255), Convert.ToByte(MillisecondCounter_7 And 255)))
                            End If
                            msg = msg >> 1
                            data1 = data1 >> 1
                        Next
                    End If
                Next
            End If


            If SiuAddressEnabled(9) Then
                Response52_9.CopyTo(Response52_9_Previous, 0)
                ' Addresses 9 to 13 feed CuInput1ToFrame to CuInput5ToFrame in order. Their input
                ' displays are painted later from Command55 buffers, not from these frames.
                CuInput1ToFrame(Response52_9)
                Response52_9.CopyTo(Response53_9, 0)
                Response53_9(2) = 181
                Dim msg   As Byte
                Dim bit   As Byte
                Dim data1 As Byte
                For j As Integer = 3 To 10
                    msg = (Response52_9_Previous(j) Xor Response52_9(j)) And TransitionEnable9(j)
                    If msg Then
                        data1 = Response52_9(j)
                        For i As Integer = 0 To 7
                            If msg And &H1 Then
                                bit = (j - 3) * 8 + i
                                If data1 And &H1 Then
                                    bit = bit + 128
                                End If
                                TransitionBuffer9.Add(New TransitionRecord(bit, Convert.ToByte(MillisecondCounter_9 >> 8 And 255), Convert.ToByte(MillisecondCounter_9 And 255)))
                            End If
                            msg = msg >> 1
                            data1 = data1 >> 1
                        Next
                    End If
                Next
            End If

            If SiuAddressEnabled(10) Then
                Response52_10.CopyTo(Response52_10_Previous, 0)
                CuInput2ToFrame(Response52_10)
                Response52_10.CopyTo(Response53_10, 0)
                Response53_10(2) = 181
                Dim msg   As Byte
                Dim bit   As Byte
                Dim data1 As Byte
                For j As Integer = 3 To 10
                    msg = (Response52_10_Previous(j) Xor Response52_10(j)) And TransitionEnable10(j)
                    If msg Then
                        data1 = Response52_10(j)
                        For i As Integer = 0 To 7
                            If msg And &H1 Then
                                bit = (j - 3) * 8 + i
                                If data1 And &H1 Then
                                    bit = bit + 128
                                End If
                                TransitionBuffer10.Add(New TransitionRecord(bit, Convert.ToByte(MillisecondCounter_10 >> 8 And 255), Convert.ToByte(MillisecondCounter_10 And 255)))
                            End If
                            msg = msg >> 1
                            data1 = data1 >> 1
                        Next
                    End If
                Next
            End If

            If SiuAddressEnabled(11) Then
                Response52_11.CopyTo(Response52_11_Previous, 0)
                CuInput3ToFrame(Response52_11)
                Response52_11.CopyTo(Response53_11, 0)
                Response53_11(2) = 181
                Dim msg   As Byte
                Dim bit   As Byte
                Dim data1 As Byte
                For j As Integer = 3 To 10
                    msg = (Response52_11_Previous(j) Xor Response52_11(j)) And TransitionEnable11(j)
                    If msg Then
                        data1 = Response52_11(j)
                        For i As Integer = 0 To 7
                            If msg And &H1 Then
                                bit = (j - 3) * 8 + i
                                If data1 And &H1 Then
                                    bit = bit + 128
                                End If
                                TransitionBuffer11.Add(New TransitionRecord(bit, Convert.ToByte(MillisecondCounter_11 >> 8 And 255), Convert.ToByte(MillisecondCounter_11 And 255)))
                            End If
                            msg = msg >> 1
                            data1 = data1 >> 1
                        Next
                    End If
                Next
            End If

            If SiuAddressEnabled(12) Then
                Response52_12.CopyTo(Response52_12_Previous, 0)
                CuInput4ToFrame(Response52_12)
                Response52_12.CopyTo(Response53_12, 0)
                Response53_12(2) = 181
                Dim msg   As Byte
                Dim bit   As Byte
                Dim data1 As Byte
                For j As Integer = 3 To 10
                    msg = (Response52_12_Previous(j) Xor Response52_12(j)) And TransitionEnable12(j)
                    If msg Then
                        data1 = Response52_12(j)
                        For i As Integer = 0 To 7
                            If msg And &H1 Then
                                bit = (j - 3) * 8 + i
                                If data1 And &H1 Then
                                    bit = bit + 128
                                End If
                                TransitionBuffer12.Add(New TransitionRecord(bit, Convert.ToByte(MillisecondCounter_12 >> 8 And 255), Convert.ToByte(MillisecondCounter_12 And 255)))
                            End If
                            msg = msg >> 1
                            data1 = data1 >> 1
                        Next
                    End If
                Next
            End If

            If SiuAddressEnabled(13) Then
                Response52_13.CopyTo(Response52_13_Previous, 0)
                CuInput5ToFrame(Response52_13)
                Response52_13.CopyTo(Response53_13, 0)
                Response53_13(2) = 181
                Dim msg   As Byte
                Dim bit   As Byte
                Dim data1 As Byte
                For j As Integer = 3 To 10
                    msg = (Response52_13_Previous(j) Xor Response52_13(j)) And TransitionEnable13(j)
                    If msg Then
                        data1 = Response52_13(j)
                        For i As Integer = 0 To 7
                            If msg And &H1 Then
                                bit = (j - 3) * 8 + i
                                If data1 And &H1 Then
                                    bit = bit + 128
                                End If
                                TransitionBuffer13.Add(New TransitionRecord(bit, Convert.ToByte(MillisecondCounter_13 >> 8 And 255), Convert.ToByte(MillisecondCounter_13 And 255)))
                            End If
                            msg = msg >> 1
                            data1 = data1 >> 1
                        Next
                    End If
                Next
            End If

            If SiuAddressEnabled(20) Then
                Response52_20.CopyTo(Response52_20_Previous, 0)
                ' Address 20 is the only one passed to CuFioToFrame. Its Command55_20 buffer is
                ' also painted later as both FIO inputs and FIO outputs.
                CuFioToFrame(Response52_20)
                Response52_20.CopyTo(Response53_20, 0)
                Response53_20(2) = 181
                Dim msg   As Byte
                Dim bit   As Byte
                Dim data1 As Byte
                For j As Integer = 3 To 10
                    msg = (Response52_20_Previous(j) Xor Response52_20(j)) And TransitionEnable20(j)
                    If msg Then
                        data1 = Response52_20(j)
                        For i As Integer = 0 To 7
                            If msg And &H1 Then
                                bit = (j - 3) * 8 + i
                                If data1 And &H1 Then
                                    bit = bit + 128
                                End If
                                ' All addresses use the same record encoding, so a record does not
                                ' say which address it came from. That is known only from which
                                ' TransitionBuffer holds it.
                                TransitionBuffer20.Add(New TransitionRecord(bit, Convert.ToByte(MillisecondCounter_20 >> 8 And 255), Convert.ToByte(MillisecondCounter_20 And 255)))
                            End If
                            msg = msg >> 1
                            data1 = data1 >> 1
                        Next
                    End If
                Next
            End If

            If Command50Ready Then
                ' The counter arrives big-endian in bytes 3 to 6. Each byte is widened to Long
                ' before shifting, because shifting a Byte masks the shift count to 0..7 and the
                ' high bytes would be lost. Example: 00 01 23 45 gives 74565.
                Dim timer As Long = (CLng(Command50(3)) << 24)
                timer = timer + (CLng(Command50(4)) << 16)
                timer = timer + (CLng(Command50(5)) << 8)
                ' The last byte is added without a shift. Adding gives the same result as Or
                ' because no two shifted bytes overlap.
                timer = timer + Command50(6)
                ' Byte 0 selects which unit's counter is set, and addresses without a counter are
                ' ignored. Counters are set after this tick's transitions were stamped, so those
                ' stamps used the value from an earlier Command50.
                Select Case Command50(0)
                    Case 1
                        MillisecondCounter_1 = timer
                    Case 3
                        MillisecondCounter_3 = timer
                    Case 5
                        MillisecondCounter_5 = timer
                    Case 6
                        MillisecondCounter_6 = timer
                    Case 7
                        MillisecondCounter_7 = timer
                    Case 9
                        MillisecondCounter_9 = timer
                    Case 10
                        MillisecondCounter_10 = timer
                    Case 11
                        MillisecondCounter_11 = timer
                    Case 12
                        MillisecondCounter_12 = timer
                    Case 13
                        MillisecondCounter_13 = timer
                    Case 20
                        MillisecondCounter_20 = timer
                End Select
                ' Cleared even when byte 0 names no listed address, so such frames are dropped.
                Command50Ready = False
            End If

            ' No work is tied to the Command55_9 to _13 flags; they are only cleared. The input
            ' displays repaint from these buffers on every tick whether or not a flag was set.
            If Command55_9Ready Then
                Command55_9Ready = False
            End If

            If Command55_10Ready Then
                Command55_10Ready = False
            End If

            If Command55_11Ready Then
                Command55_11Ready = False
            End If

            If Command55_12Ready Then
                Command55_12Ready = False
            End If
            If Command55_13Ready Then
                Command55_13Ready = False
            End If
            ' Input displays repaint on every tick from the current buffers, not only when a
            ' Command55 flag is set. They are skipped during log playback.
            If Not PlayLogMode Then
                If SiuAddressEnabled(9) Then
                    ' Address 9 feeds the SIU1 input display, and 10 to 13 feed SIU2 to SIU5,
                    ' matching the CuInput numbering.
                    PaintSIU1InputBalls(Command55_9)
                End If
                If SiuAddressEnabled(10) Then
                    PaintSIU2InputBalls(Command55_10)
                End If
                If SiuAddressEnabled(11) Then
                    PaintSIU3InputBalls(Command55_11)
                End If
                If SiuAddressEnabled(12) Then
                    PaintSIU4InputBalls(Command55_12)
                End If
                If SiuAddressEnabled(13) Then
                    PaintSIU5InputBalls(Command55_13)
                End If
                If SiuAddressEnabled(20) Then
                    PaintFioInputBalls(Command55_20)
                End If

            End If
            ' Output displays are painted only when a new frame is flagged. Unlike the input
            ' displays, they are painted during log playback too.
            If Command55_1Ready Then
                PaintSIU1OutputBalls(Command55_1)
                Command55_1Ready = False
                ' Re-enabling the monitor takes two output frames. The first frame after arming
                ' only sets ReplayCmuTrigger, and the next one applies the enable state from the
                ' menu. Frames from addresses 1 and 20 share these flags, so either one advances
                ' the sequence.
                If ReplayCmuArmed Then
                    ReplayCmuArmed = False
                    ReplayCmuTrigger = True
                Else
                    If ReplayCmuTrigger Then
                        ReplayCmuTrigger = False
                        ' The monitor ends up enabled or disabled to match the menu check, with
                        ' False as the second argument on both paths.
                        If FrmCMU.EnableCMUToolStripMenuItem.Checked Then
                            FrmCMU.EnableCMU(True, False)
                        Else
                            FrmCMU.EnableCMU(False, False)
                        End If
                    End If
                End If
            End If

            If Command55_3Ready Then
                PaintSIU2OutputBalls(Command55_3)
                Command55_3Ready = False
            End If
            If Command55_5Ready Then
                ' Address 5 paints the same SIU1 output display as address 1, and address 6 shares
                ' SIU2 with address 3. When both of a pair are ready on one tick, the later block
                ' wins, so 5 overwrites 1 and 6 overwrites 3.
                PaintSIU1OutputBalls(Command55_5)
                Command55_5Ready = False
            End If
            If Command55_6Ready Then
                PaintSIU2OutputBalls(Command55_6)
                Command55_6Ready = False
            End If
            If Command55_7Ready Then
                ' Address 7 is the only address that paints the SIU3 output display.
                PaintSIU3OutputBalls(Command55_7)
                Command55_7Ready = False
            End If
            If Command55_20Ready Then
                ' Address 20's frame drives the same monitor re-enable sequence as address 1. If
                ' both are ready on one tick while armed, address 1 sets the trigger and address
                ' 20 applies the enable in that same pass.
                PaintFioOutputBalls(Command55_20)
                Command55_20Ready = False
                If ReplayCmuArmed Then
                    ReplayCmuArmed = False
                    ReplayCmuTrigger = True
                Else
                    If ReplayCmuTrigger Then
                        ReplayCmuTrigger = False
                        If FrmCMU.EnableCMUToolStripMenuItem.Checked Then
                            FrmCMU.EnableCMU(True, False)
                        Else
                            FrmCMU.EnableCMU(False, False)
                        End If
                    End If
                End If
            End If

            If Command51_1Ready Then
                ' Byte 3 holds the entry count, and three-byte entries follow from byte 4. Only
                ' the first byte of each entry is read. A count of 0 changes nothing.
                For i As Integer = 0 To Command51_1(3) - 1
                    ' Entry i is read at byte 4 + 3i. Example: a count of 2 reads bytes 4 and 7,
                    ' so the frame must reach byte 3 * count + 1.
                    Dim bit As Byte = Command51_1(3 + i * 3 + 1)

                    ' A set high bit means disable and is stripped before use, while a clear high
                    ' bit means enable. This is the opposite sense of the 128 flag in transition
                    ' records. Bit n maps to byte 3 + n \ 8 with mask 1 << (n Mod 8), the same
                    ' layout the transition scan reads. Mod binds tighter than <<. Example: entry
                    ' 0x92 clears bit 2 of byte 5.
                    If bit And &H80 Then
                        ' After masking, bit is 0 to 127 on both paths, so the byte index 3 + bit
                        ' \ 8 runs from 3 to 18.
                        bit = bit And &H7F
                        ' Not is applied to the Integer mask, so its upper bits are set too.
                        ' And-ing with the stored byte keeps the result within 0 to 255.
                        TransitionEnable1(3 + bit \ 8) = TransitionEnable1(3 + bit \ 8) And Not (1 << bit Mod 8)
                    Else
                        ' Only bytes 3 to 10 (bits 0 to 63) are read by the transition scan.
                        TransitionEnable1(3 + bit \ 8) = TransitionEnable1(3 + bit \ 8) Or (1 << bit Mod 8)
                    End If
                Next
                ' Entries are applied in order, so if one frame both enables and disables a bit,
                ' the later entry decides.
                Command51_1Ready = False
            End If

            If Command51_3Ready Then
                ' Same handling as address 1, applied to TransitionEnable3. Each address's
                ' Command51 changes only its own mask. Mask changes take effect on the next tick's
                ' scan, because the scan has already run in this pass.
                For i As Integer = 0 To Command51_3(3) - 1
                    Dim bit As Byte = Command51_3(3 + i * 3 + 1)

                    If bit And &H80 Then
                        bit = bit And &H7F
                        TransitionEnable3(3 + bit \ 8) = TransitionEnable3(3 + bit \ 8) And Not (1 << bit Mod 8)
                    Else
                        TransitionEnable3(3 + bit \ 8) = TransitionEnable3(3 + bit \ 8) Or (1 << bit Mod 8)
                    End If
                Next
                Command51_3Ready = False
            End If

            If Command51_5Ready Then
                For i As Integer = 0 To Command51_5(3) - 1
                    Dim bit As Byte = Command51_5(3 + i * 3 + 1)

                    If bit And &H80 Then
                        bit = bit And &H7F
                        TransitionEnable5(3 + bit \ 8) = TransitionEnable5(3 + bit \ 8) And Not (1 << bit Mod 8)
                    Else
                        TransitionEnable5(3 + bit \ 8) = TransitionEnable5(3 + bit \ 8) Or (1 << bit Mod 8)
                    End If
                Next
                Command51_5Ready = False
            End If


            If Command51_6Ready Then
                For i As Integer = 0 To Command51_6(3) - 1
                    Dim bit As Byte = Command51_6(3 + i * 3 + 1)

                    If bit And &H80 Then
                        bit = bit And &H7F
                        TransitionEnable6(3 + bit \ 8) = TransitionEnable6(3 + bit \ 8) And Not (1 << bit Mod 8)
                    Else
                        TransitionEnable6(3 + bit \ 8) = TransitionEnable6(3 + bit \ 8) Or (1 << bit Mod 8)
                    End If
                Next
                Command51_6Ready = False
            End If

            If Command51_7Ready Then
                For i As Integer = 0 To Command51_7(3) - 1
                    Dim bit As Byte = Command51_7(3 + i * 3 + 1)

                    If bit And &H80 Then
                        bit = bit And &H7F
                        TransitionEnable7(3 + bit \ 8) = TransitionEnable7(3 + bit \ 8) And Not (1 << bit Mod 8)
                    Else
                        TransitionEnable7(3 + bit \ 8) = TransitionEnable7(3 + bit \ 8) Or (1 << bit Mod 8)
                    End If
                Next
                Command51_7Ready = False
            End If
            If Command51_9Ready Then
                For i As Integer = 0 To Command51_9(3) - 1
                    Dim bit As Byte = Command51_9(3 + i * 3 + 1)

                    If bit And &H80 Then
                        bit = bit And &H7F
                        TransitionEnable9(3 + bit \ 8) = TransitionEnable9(3 + bit \ 8) And Not (1 << bit Mod 8)
                    Else
                        TransitionEnable9(3 + bit \ 8) = TransitionEnable9(3 + bit \ 8) Or (1 << bit Mod 8)
                    End If
                Next
                Command51_9Ready = False
            End If

            If Command51_10Ready Then
                For i As Integer = 0 To Command51_10(3) - 1
                    Dim bit As Byte = Command51_10(3 + i * 3 + 1)

                    If bit And &H80 Then
                        bit = bit And &H7F
                        TransitionEnable10(3 + bit \ 8) = TransitionEnable10(3 + bit \ 8) And Not (1 << bit Mod 8)
                    Else
                        TransitionEnable10(3 + bit \ 8) = TransitionEnable10(3 + bit \ 8) Or (1 << bit Mod 8)
                    End If
                Next
                Command51_10Ready = False
            End If

            If Command51_11Ready Then
                For i As Integer = 0 To Command51_11(3) - 1
                    Dim bit As Byte = Command51_11(3 + i * 3 + 1)

                    If bit And &H80 Then
                        bit = bit And &H7F
                        TransitionEnable11(3 + bit \ 8) = TransitionEnable11(3 + bit \ 8) And Not (1 << bit Mod 8)
                    Else
                        TransitionEnable11(3 + bit \ 8) = TransitionEnable11(3 + bit \ 8) Or (1 << bit Mod 8)
                    End If
                Next
                Command51_11Ready = False
            End If

            If Command51_12Ready Then
                For i As Integer = 0 To Command51_12(3) - 1
                    Dim bit As Byte = Command51_12(3 + i * 3 + 1)

                    If bit And &H80 Then
                        bit = bit And &H7F
                        TransitionEnable12(3 + bit \ 8) = TransitionEnable12(3 + bit \ 8) And Not (1 << bit Mod 8)
                    Else
                        TransitionEnable12(3 + bit \ 8) = TransitionEnable12(3 + bit \ 8) Or (1 << bit Mod 8)
                    End If
                Next
                Command51_12Ready = False
            End If

            If Command51_13Ready Then
                For i As Integer = 0 To Command51_13(3) - 1
                    Dim bit As Byte = Command51_13(3 + i * 3 + 1)

                    If bit And &H80 Then
                        bit = bit And &H7F
                        TransitionEnable13(3 + bit \ 8) = TransitionEnable13(3 + bit \ 8) And Not (1 << bit Mod 8)
                    Else
                        TransitionEnable13(3 + bit \ 8) = TransitionEnable13(3 + bit \ 8) Or (1 << bit Mod 8)
                    End If
                Next
                Command51_13Ready = False
            End If

            If Command51_20Ready Then
                ' Changes to TransitionEnable20 also take effect on the next pass, for the same
                ' ordering reason as the other addresses.
                For i As Integer = 0 To Command51_20(3) - 1
                    Dim bit As Byte = Command51_20(3 + i * 3 + 1)

                    If bit And &H80 Then
                        bit = bit And &H7F
                        TransitionEnable20(3 + bit \ 8) = TransitionEnable20(3 + bit \ 8) And Not (1 << bit Mod 8)
                    Else
                        TransitionEnable20(3 + bit \ 8) = TransitionEnable20(3 + bit \ 8) Or (1 << bit Mod 8)
                    End If
                Next
                Command51_20Ready = False
            End If
            If Command62Ready Then
                ' Only byte 3 of the Command62 frame is handed to FrmCMU.ProcessType62.
                FrmCMU.ProcessType62(Command62(3))
                Command62Ready = False
            End If

            If Command66Ready Then
                ' Same layout and handling as Command9 in the TS2 branch.
                If Command66(3) + Command66(4) + Command66(5) + Command66(6) + Command66(7) + Command66(8) Then
                    CuTime = CuTime.AddYears(Command66(5) + 2000 - 1)
                    CuTime = CuTime.AddMonths(Command66(3) - 1)
                    CuTime = CuTime.AddDays(Command66(4) - 1) 'note add seems to work, others do not. try .timespan
                    CuTime = CuTime.AddHours(Command66(6))
                    CuTime = CuTime.AddMinutes(Command66(7))
                    CuTime = CuTime.AddSeconds(Command66(8))
                    If My.Settings.LastTimeFormat Then
                        ToolStripStatusCuTime.Text = "CU Time: " & CuTime.ToString("hh:mm:ss tt")
                    Else
                        ToolStripStatusCuTime.Text = "CU Time: " & CuTime.ToString("HH:mm:ss")
                    End If
                    If Math.Abs((CuTime - Date.Now).TotalSeconds) > My.Settings.LastCuTimeOffset Then
                        ToolStripStatusCuTime.BackColor = cFaultcolor
                        ToolStripStatusCuTime.Text &= "  * Offset = " & (CuTime - Date.Now).TotalSeconds.ToString(".0") & " seconds"
                    Else
                        ToolStripStatusCuTime.BackColor = Color.FromKnownColor(KnownColor.ControlDark)
                    End If
                End If
                ' Cleared whether or not a time was shown, as with Command9.
                Command66Ready = False
            End If

            If Command67Ready Then
                FrmCMU.AdjustSB1Timeout()
                ' Commands 67, 81 and 83 are handled alike: each refreshes the SB1 timeout and
                ' takes byte 15 as LosDarkMapPointer.
                FrmCMU.LosDarkMapPointer = Command67(15)
                Command67Ready = False

            End If

            If Command81Ready Then
                FrmCMU.AdjustSB1Timeout()
                FrmCMU.LosDarkMapPointer = Command81(15)
                Command81Ready = False
            End If
            If Command83Ready Then
                FrmCMU.AdjustSB1Timeout()
                ' If more than one of 67, 81 and 83 is ready on one tick, 83 is handled last, so
                ' its byte 15 is the LosDarkMapPointer that remains.
                FrmCMU.LosDarkMapPointer = Command83(15)
                Command83Ready = False
            End If
        End If
        ' Toggling Enabled off and on restarts TimerRxTimeout's interval, and setting True on a
        ' running timer would not. The timeout therefore fires only after a full interval with no
        ' Sb1 activity.
        If Sb1Active Then
            ' The icon is refreshed only on ticks where Sb1Active is set. The flag is then
            ' cleared, so a later tick refreshes only after new activity sets it again.
            SetCuCommIcon()
            Sb1Active = False
            TimerRxTimeout.Enabled = False
            TimerRxTimeout.Enabled = True
        End If
        ' Only FaultType.CommOK counts as no fault, and every other value shows Fault. A disabled
        ' monitor is also shown in the fault color. The main label and the map strip always get
        ' the same text and color.
        If CmuEnable Then
            ' The fault check is re-evaluated on every tick, so the label and map strip follow the
            ' current value of FrmCMU.Fault.
            If FrmCMU.Fault = FrmCMU.FaultType.CommOK Then
                lblCmuStatus.Text = FrmCMU.MonitorName & " Status = No Fault"
                lblCmuStatus.BackColor = cNoFaultcolor
                FrmMap.ToolStripCMUFlash.Text = FrmCMU.MonitorName & " Status = No Fault"
                FrmMap.ToolStripCMUFlash.BackColor = cNoFaultcolor
            Else
                lblCmuStatus.Text = FrmCMU.MonitorName & " Status = Fault"
                lblCmuStatus.BackColor = cFaultcolor
                FrmMap.ToolStripCMUFlash.Text = FrmCMU.MonitorName & " Status = Fault"
                FrmMap.ToolStripCMUFlash.BackColor = cFaultcolor
            End If
        Else
            lblCmuStatus.Text = FrmCMU.MonitorName & " Status = Disabled"
            lblCmuStatus.BackColor = cFaultcolor
            FrmMap.ToolStripCMUFlash.Text = FrmCMU.MonitorName & " Status = Disabled"
            FrmMap.ToolStripCMUFlash.BackColor = cFaultcolor
        End If
        ' Re-enabled last, after both the branch and the status updates. The handler has no early
        ' exit, so every pass that completes ends here.
        TimerCuReceiver.Enabled = True
    End Sub
#End Region
End Class
