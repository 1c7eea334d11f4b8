Option Compare Text

Imports System.ComponentModel
Imports System.Threading
Imports Microsoft.VisualBasic.CallType
Imports Microsoft.VisualBasic.Devices

Partial Public Class FrmMain
    Inherits Form

#Region "Main Tasks"

#Region "Serial Port 1 Listener"

    ''' <summary>
    ''' Background loop for serial bus 1. Each frame is trimmed, logged, then dispatched on cabinet
    ''' model, address byte 0 and command byte 2. It is answered with a canned reply through
    ''' SendCuResponse, and stored with a Ready flag for later processing. The loop runs on the
    ''' BackgroundWorker thread until cancellation is requested.
    ''' </summary>
    Private Sub BgwSB1Listener_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) _
        Handles BgwSB1Listener.DoWork

        ' R holds one read at a time and is resized in place: trimmed once for every frame, and
        ' for some SIU and CMU commands fitted to a destination buffer before the copy. Code after
        ' the SIU and CMU blocks in the same pass therefore sees the fitted array, not the frame
        ' as read.
        Dim R As Byte()
        ' Max is read from R(0) once, after the trim, and nothing in the pass changes it. It
        ' equals R(0) wherever either is used, so the per-address tests can use either form.
        Dim Max As Integer
        ' Dt is declared once for the whole worker run with no initial value. Until the first
        ' logged frame it holds DateTime's default, and after that it keeps its value from one
        ' pass to the next because it lives outside the loop.
        Dim Dt As DateTime
        ' J is both the loop index and the entry count in the &H36 block builder. On a repeated
        ' block it takes the count read back from the stored response instead, and in both cases
        ' it locates the status byte and the AddMC start.
        Dim J As Integer
        ' N is the number of transition entries taken into one &H36 block. It starts as the full
        ' pending count and is clamped to 255, because a single count byte carries it in the
        ' reply.
        Dim N As Integer
        Dim ts As New WorkingStatus
        ts.BgwListenerErrorCode = ErrorInfo.Success

        ' Purged once before the first read, so bytes left from before the listener started are
        ' not taken as a frame.
        Port.Purge()

        ' There is no exit except the cancellation check at the bottom of the loop, and no Try
        ' block. An exception thrown inside the loop, whether from a read, a send or a copy, ends
        ' DoWork, and BackgroundWorker then reports it through RunWorkerCompleted's Error property
        ' instead of raising it on this thread.
        While True

            ' Each pass treats one read as one whole frame; nothing here joins a frame split
            ' across two reads.
            R = Port.Read(4096, 400)

            ' Reads shorter than four bytes are skipped with no logging, reply, report or purge.
            If UBound(R) >= 3 Then

                ' The last byte read is dropped, and every length check below counts only the
                ' bytes that remain. A four-byte read leaves UBound 2, the shortest frame handled,
                ' so R(2) always exists.
                ReDim Preserve R(UBound(R) - 1)

                ' Set for any frame of four bytes or more, including frames rejected below.
                Sb1Active = True
                ' Max holds byte 0, which every branch below treats as the unit address; R(2) is
                ' the command byte.
                Max = R(0)

                'log commands except in play log mode
                If PlayLogMode = False Then

                    ' Dt is set only when logging. In play log mode it keeps the time of the last
                    ' logged frame, and no CHK record uses it then.
                    Dt = DateTime.Now

                    ' SerialLog1Active picks which of the two serial logs takes the command; only
                    ' one of them is written per frame.
                    If SerialLog1Active Then
                        ' The command is logged after the trim, so the record holds the frame
                        ' without its dropped last byte. It is also logged before any validation,
                        ' so frames that are later rejected, ignored or purged still appear in the
                        ' serial log.
                        SerialLog1.Add(New SerialRecord(Dt, "CMD", R))

                        ' One removal per add keeps each log at SerialLogLength entries once it is
                        ' full, dropping the oldest first.
                        If SerialLog1.Count > SerialLogLength Then
                            ' Removing the item found at index 0 deletes the first equal entry,
                            ' which is that oldest entry itself. If the cap were 100, the 101st
                            ' add would be followed by this removal and the log would hold 100
                            ' entries again.
                            SerialLog1.Remove(SerialLog1(0))
                        End If
                    Else
                        ' The second serial log takes the command whenever SerialLog1Active is
                        ' False, with the same CMD tag, timestamp and trimmed frame that the first
                        ' log would have received.
                        SerialLog2.Add(New SerialRecord(Dt, "CMD", R))

                        ' This is the same one-for-one trimming as in the first log, checked
                        ' against the same SerialLogLength cap, so both logs have the same maximum
                        ' size.
                        If SerialLog2.Count > SerialLogLength Then
                            SerialLog2.Remove(SerialLog2(0))
                        End If
                    End If

                    ' In normal mode the replay log takes every command, whichever serial log is
                    ' active, and is capped the same way at cReplayLogLength.
                    ReplayLog.Add(New SerialRecord(Dt, "CMD", R))
                    ' The cap is checked after every add, so the replay log exceeds
                    ' cReplayLogLength by at most one entry, and only between the add and this
                    ' removal. The CHK adds further down use the same check.
                    If ReplayLog.Count > cReplayLogLength Then
                        ReplayLog.Remove(ReplayLog(0))
                    End If

                End If

                ' TS2 dispatches on the command byte first and then on BIU address. The other
                ' models dispatch on SIU address, the CMU at &HF and the &H42 frame at &HFF.
                If CabinetModel = CabinetType.TS2 Then

                    ' Command bytes not listed here are ignored silently. Every frame, whatever
                    ' its address, then goes on to the BIU check below.
                    Select Case R(2)

                        ' Cases 0, 1 and 3 also require LastCmuEnable. When it is off, even a
                        ' well-formed frame is reported and purged as a length or address error.
                        Case &H0
                            'ERSP
                            If (UBound(R) = &HF) AndAlso (Max = &H10) AndAlso (My.Settings.LastCmuEnable) Then
                                ' In every case the reply is sent before the frame is copied and
                                ' flagged, so storing never delays the answer.
                                SendCuResponse(Response0)
                                ' Command0 must hold at least the 16 bytes checked above. Unlike
                                ' the SIU and CMU cases that resize R first, this copy is not
                                ' fitted.
                                R.CopyTo(Command0, 0)
                                ' The flag is raised only after the copy completes. Command0
                                ' therefore already holds the new frame by the time Command0Ready
                                ' reads True.
                                Command0Ready = True
                            Else
                                ' Every rejection uses the same order: the two DebugRTS calls, the
                                ' report, then a purge. Only the unknown-command catch-alls purge
                                ' before reporting.
                                DebugRTS(DebugTypes.Low)
                                DebugRTS(DebugTypes.High)
                                ' The label names the command but not which test failed. A wrong
                                ' length, a wrong address and, for this command, a disabled CMU
                                ' all produce the same text.
                                DebugDisplay(R, "Type 0 Receive Frame Length or Address")
                                ' This purge discards whatever was queued behind the bad frame, so
                                ' the next read starts on new traffic instead of on leftovers from
                                ' the rejected exchange.
                                Port.Purge()
                            End If

                        ' RCONDQ frames must be exactly three bytes after the trim, that is, a
                        ' four-byte read. This is the shortest frame the listener handles, so the
                        ' command byte is also the last byte kept.
                        Case &H1
                            'RCONDQ
                            If (UBound(R) = 2) AndAlso (Max = &H10) AndAlso (My.Settings.LastCmuEnable) Then
                                ' The frame itself is not copied anywhere. The reply and
                                ' Command1Ready are the only effects of a valid RCONDQ frame.
                                SendCuResponse(Response1)
                                Command1Ready = True
                            Else
                                DebugRTS(DebugTypes.Low)
                                DebugRTS(DebugTypes.High)
                                ' For command 1 this report fires on any of three conditions: a
                                ' length other than three bytes, an address other than &H10, or
                                ' LastCmuEnable turned off.
                                DebugDisplay(R, "Type 1 Receive Frame Length or Address")
                                Port.Purge()
                            End If

                        ' PHR uses the same rules as command 1: three bytes after the trim,
                        ' address &H10 and the CMU enabled. It has its own reply and flag, and
                        ' again nothing is copied.
                        Case &H3
                            'PHR
                            If (UBound(R) = 2) AndAlso (Max = &H10) AndAlso (My.Settings.LastCmuEnable) Then
                                SendCuResponse(Response3)
                                Command3Ready = True
                            Else
                                DebugRTS(DebugTypes.Low)
                                DebugRTS(DebugTypes.High)
                                ' This is reached by the same three conditions as for command 1,
                                ' so a disabled CMU alone is enough to purge a correctly formed
                                ' PHR frame.
                                DebugDisplay(R, "Type 3 Receive Frame Length or Address")
                                Port.Purge()
                            End If

                        ' Frames to address &HFF, here and under &H12, are stored without any
                        ' reply.
                        Case &H9
                            'DP
                            If (UBound(R) = &HB) AndAlso (Max = &HFF) Then
                                ' UBound &HB means twelve bytes after the trim, a thirteen-byte
                                ' read. The whole frame goes into Command9, and this command does
                                ' not depend on LastCmuEnable.
                                R.CopyTo(Command9, 0)
                                Command9Ready = True
                            Else
                                DebugRTS(DebugTypes.Low)
                                DebugRTS(DebugTypes.High)
                                ' This is reported when the frame is not twelve bytes after the
                                ' trim or is addressed to anything other than &HFF. The CMU
                                ' setting plays no part in the decision.
                                DebugDisplay(R, "Type 9 Receive Frame Length or Address")
                                Port.Purge()
                            End If

                        ' SP frames must be three bytes after the trim and addressed to &HFF.
                        ' Nothing is copied, and at most the flag is set.
                        Case &H12
                            'SP
                            If (UBound(R) = &H2) AndAlso (Max = &HFF) Then
                                ' In play log mode the frame is still checked, but the flag is
                                ' left unset.
                                If Not PlayLogMode Then
                                    Command18Ready = True
                                End If
                            Else
                                DebugRTS(DebugTypes.Low)
                                DebugRTS(DebugTypes.High)
                                ' This is reported for a wrong length or for any address other
                                ' than &HFF, in normal and in play log mode alike, even though
                                ' play log mode would leave the flag unset.
                                DebugDisplay(R, "18 Receive Frame Length or Address")
                                Port.Purge()
                            End If

                        ' Address &H11 gets no reply to this command; only the flag is set.
                        Case &H1E
                            'DBR
                            If (UBound(R) = &H2) AndAlso (Max = &H11) Then
                                ' Three bytes after the trim at address &H11 are required. Unlike
                                ' &H12, the flag here is set in both normal and play log mode.
                                Command30Ready = True
                            Else
                                DebugRTS(DebugTypes.Low)
                                DebugRTS(DebugTypes.High)
                                ' This is reported for a wrong length or for any address other
                                ' than &H11. No reply is ever sent for this command, valid or not.
                                DebugDisplay(R, "Type 30 Receive Frame Length or Address")
                                Port.Purge()
                            End If

                        ' Only address &H10 is answered here. The same command to a BIU address is
                        ' answered in the BIU block below, so other addresses raise no error at
                        ' this point.
                        Case &H28
                            'PMR
                            If (Max = &H10) Then
                                ' The length is tested only after the address matches. A &H28
                                ' frame of any length to another address is not reported here, and
                                ' it may still be answered or ignored by the BIU block.
                                If (UBound(R) = &H2) Then
                                    ' The same Response40 is used here and in the BIU block, so
                                    ' address &H10 and every enabled BIU address get identical PMR
                                    ' replies and set the same Command40Ready.
                                    SendCuResponse(Response40)
                                    Command40Ready = True
                                Else
                                    DebugRTS(DebugTypes.Low)
                                    DebugRTS(DebugTypes.High)
                                    ' This is reached only for address &H10 with a frame other
                                    ' than three bytes after the trim.
                                    DebugDisplay(R, "Type 40 Receive Frame Length")
                                    Port.Purge()
                                End If
                            End If

                    End Select

                    'Check biu responses
                    If (Max <> &H10) Then
                        ' Only addresses accepted by BiuAddressEnabled are answered. Frames to
                        ' other addresses are dropped without report or purge.
                        If BiuAddressEnabled(Max) Then
                            ' The BIU dispatch reads the same command byte again. Of the commands
                            ' in the first Select, only &H12 and &H28 have cases here, and &H28
                            ' cannot be answered twice because address &H10 never reaches this
                            ' block. Commands 0, 1, 3, 9 and &H1E match nothing here and are
                            ' ignored.
                            Select Case R(2)
                                ' The command byte rises with the address. &HA to &HD pair with
                                ' addresses 0 to 3, and both &H14 to &H17 and &H18 to &H1B pair
                                ' with addresses 8 to &HB. A command sent to a different address
                                ' is reported and purged.
                                Case &HA
                                    'RIOR
                                    If (UBound(R) = &HA) AndAlso (Max = &H0) Then
                                        ' In play log mode the unit still answers, with the
                                        ' play-mode reply, but the command is not stored and no
                                        ' CHK record is written.
                                        If Not PlayLogMode Then
                                            ' RIOR for address 0 needs UBound &HA, which is eleven
                                            ' bytes after the trim, a twelve-byte read. The reply
                                            ' goes out first, then Command10 receives the frame,
                                            ' and the flag is raised last.
                                            SendCuResponse(Response10)
                                            R.CopyTo(Command10, 0)
                                            Command10Ready = True
                                            ' The CHK record follows the CMD record logged above
                                            ' and carries the same timestamp. Dt is current here
                                            ' because this path runs only outside play log mode.
                                            ReplayLog.Add(New SerialRecord(Dt, "CHK", CheckBiu1))
                                            ' The CHK add is capped by the same check as the CMD
                                            ' adds. A CHK record can therefore itself push out the
                                            ' oldest replay entry, which may be an older CMD
                                            ' record.
                                            If ReplayLog.Count > cReplayLogLength Then
                                                ReplayLog.Remove(ReplayLog(0))
                                            End If
                                        Else
                                            ' The play-mode reply for address 0 is its own buffer
                                            ' and is sent as it stands. Command10 and
                                            ' Command10Ready keep whatever they held before.
                                            SendCuResponse(Response10_PM)
                                        End If
                                    Else
                                        DebugRTS(DebugTypes.Low)
                                        DebugRTS(DebugTypes.High)
                                        ' This is reported when the frame is not eleven bytes
                                        ' after the trim, or when any enabled BIU address other
                                        ' than 0 sends command &HA.
                                        DebugDisplay(R, "Type 10 Receive Frame Length or Address")
                                        Port.Purge()
                                    End If

                                ' Command &HB is handled the same way as &HA, for address 1, with
                                ' the same eleven-byte length after the trim.
                                Case &HB
                                    'RIOR
                                    If (UBound(R) = &HA) AndAlso (Max = &H1) Then
                                        If Not PlayLogMode Then
                                            SendCuResponse(Response11)
                                            R.CopyTo(Command11, 0)
                                            Command11Ready = True
                                            ' CheckBiu2 is the record paired with address 1, just
                                            ' as CheckBiu1 is paired with address 0.
                                            ReplayLog.Add(New SerialRecord(Dt, "CHK", CheckBiu2))
                                            If ReplayLog.Count > cReplayLogLength Then
                                                ReplayLog.Remove(ReplayLog(0))
                                            End If
                                        Else
                                            ' In play log mode address 1 answers with
                                            ' Response11_PM, and Command11 keeps its previous
                                            ' contents.
                                            SendCuResponse(Response11_PM)
                                        End If
                                    Else
                                        DebugRTS(DebugTypes.Low)
                                        DebugRTS(DebugTypes.High)
                                        ' This is reported when address 1 sends a frame other than
                                        ' eleven bytes after the trim, or when any other enabled
                                        ' BIU address sends &HB.
                                        DebugDisplay(R, "Type 11 Receive Frame Length or Address")
                                        Port.Purge()
                                    End If

                                ' Commands &HC and &HD expect UBound 7, which is eight bytes after
                                ' the trim, a nine-byte read. They belong to addresses 2 and 3,
                                ' three bytes shorter than the frames for addresses 0 and 1.
                                Case &HC
                                    'RIOR
                                    If (UBound(R) = &H7) AndAlso (Max = &H2) Then
                                        If Not PlayLogMode Then
                                            SendCuResponse(Response12)
                                            R.CopyTo(Command12, 0)
                                            Command12Ready = True
                                            ' CheckBiu3 is the CHK record paired with address 2.
                                            ReplayLog.Add(New SerialRecord(Dt, "CHK", CheckBiu3))
                                            If ReplayLog.Count > cReplayLogLength Then
                                                ReplayLog.Remove(ReplayLog(0))
                                            End If
                                        Else
                                            SendCuResponse(Response12_PM)
                                        End If
                                    Else
                                        DebugRTS(DebugTypes.Low)
                                        DebugRTS(DebugTypes.High)
                                        ' This is reported when the frame is not eight bytes after
                                        ' the trim, or when an enabled BIU address other than 2
                                        ' sends &HC.
                                        DebugDisplay(R, "Type 12 Receive Frame Length or Address")
                                        Port.Purge()
                                    End If

                                ' Address 3 follows the same eight-byte rule as address 2, using
                                ' Response13, Command13 and CheckBiu4.
                                Case &HD
                                    'RIOR
                                    If (UBound(R) = &H7) AndAlso (Max = &H3) Then
                                        If Not PlayLogMode Then
                                            SendCuResponse(Response13)
                                            R.CopyTo(Command13, 0)
                                            Command13Ready = True
                                            ReplayLog.Add(New SerialRecord(Dt, "CHK", CheckBiu4))
                                            If ReplayLog.Count > cReplayLogLength Then
                                                ReplayLog.Remove(ReplayLog(0))
                                            End If
                                        Else
                                            ' In play log mode address 3 answers with
                                            ' Response13_PM, and Command13 keeps whatever it held
                                            ' before.
                                            SendCuResponse(Response13_PM)
                                        End If
                                    Else
                                        DebugRTS(DebugTypes.Low)
                                        DebugRTS(DebugTypes.High)
                                        ' This is reported when the frame is not eight bytes after
                                        ' the trim, or when an enabled BIU address other than 3
                                        ' sends &HD.
                                        DebugDisplay(R, "Type 13 Receive Frame Length or Address")
                                        Port.Purge()
                                    End If

                                ' Commands &H14 to &H17 are three-byte frames after the trim, the
                                ' shortest accepted, and belong to addresses 8 to &HB in that
                                ' order.
                                Case &H14
                                    'RIOR
                                    If (UBound(R) = &H2) AndAlso (Max = &H8) Then
                                        ' Unlike &HA to &HD, the reply here does not depend on
                                        ' PlayLogMode, and the frame is never copied. Only
                                        ' Command20Ready records that the poll arrived.
                                        SendCuResponse(Response20)
                                        Command20Ready = True
                                        ' These units answer, store and set the flag in both
                                        ' modes; only the CHK record is skipped in play log mode.
                                        If Not PlayLogMode Then
                                            ReplayLog.Add(New SerialRecord(Dt, "CHK", CheckBiu9))
                                            If ReplayLog.Count > cReplayLogLength Then
                                                ReplayLog.Remove(ReplayLog(0))
                                            End If
                                        End If
                                    Else
                                        DebugRTS(DebugTypes.Low)
                                        DebugRTS(DebugTypes.High)
                                        ' This is reported when the frame is not three bytes after
                                        ' the trim, or when an enabled BIU address other than 8
                                        ' sends &H14.
                                        DebugDisplay(R, "Type 20 Receive Frame Length or Address")
                                        Port.Purge()
                                    End If

                                ' Command &H15 is the address 9 counterpart of &H14: a three-byte
                                ' frame, Response21, Command21Ready, and CheckBiu10 as its CHK
                                ' record outside play log mode.
                                Case &H15
                                    'RIOR
                                    If (UBound(R) = &H2) AndAlso (Max = &H9) Then
                                        SendCuResponse(Response21)
                                        Command21Ready = True
                                        If Not PlayLogMode Then
                                            ReplayLog.Add(New SerialRecord(Dt, "CHK", CheckBiu10))
                                            If ReplayLog.Count > cReplayLogLength Then
                                                ReplayLog.Remove(ReplayLog(0))
                                            End If
                                        End If
                                    Else
                                        DebugRTS(DebugTypes.Low)
                                        DebugRTS(DebugTypes.High)
                                        ' This is reported when the frame is not three bytes after
                                        ' the trim, or when an enabled BIU address other than 9
                                        ' sends &H15.
                                        DebugDisplay(R, "Type 21 Receive Frame Length or Address")
                                        Port.Purge()
                                    End If

                                ' Command &H16 is the address &HA counterpart, answered with
                                ' Response22 and logging CheckBiu11 outside play log mode.
                                Case &H16
                                    'RIOR
                                    If (UBound(R) = &H2) AndAlso (Max = &HA) Then
                                        SendCuResponse(Response22)
                                        Command22Ready = True
                                        If Not PlayLogMode Then
                                            ReplayLog.Add(New SerialRecord(Dt, "CHK", CheckBiu11))
                                            If ReplayLog.Count > cReplayLogLength Then
                                                ReplayLog.Remove(ReplayLog(0))
                                            End If
                                        End If
                                    Else
                                        DebugRTS(DebugTypes.Low)
                                        DebugRTS(DebugTypes.High)
                                        DebugDisplay(R, "Type 22 Receive Frame Length or Address")
                                        Port.Purge()
                                    End If

                                ' Command &H17 is the address &HB counterpart, answered with
                                ' Response23 and logging CheckBiu12 outside play log mode.
                                Case &H17
                                    'RIOR
                                    If (UBound(R) = &H2) AndAlso (Max = &HB) Then
                                        SendCuResponse(Response23)
                                        Command23Ready = True
                                        If Not PlayLogMode Then
                                            ReplayLog.Add(New SerialRecord(Dt, "CHK", CheckBiu12))
                                            If ReplayLog.Count > cReplayLogLength Then
                                                ReplayLog.Remove(ReplayLog(0))
                                            End If
                                        End If
                                    Else
                                        DebugRTS(DebugTypes.Low)
                                        DebugRTS(DebugTypes.High)
                                        DebugDisplay(R, "Type 22 Receive Frame Length or Address")
                                        Port.Purge()
                                    End If

                                ' Commands &H18 to &H1B need UBound 3, four bytes after the trim
                                ' (a five-byte read). They belong to addresses 8 to &HB, the same
                                ' units that take &H14 to &H17.
                                Case &H18
                                    'PIOR
                                    If (UBound(R) = &H3) AndAlso (Max = &H8) Then
                                        ' These PIOR commands are answered, copied and flagged
                                        ' identically in both modes, and they write no CHK record
                                        ' at all.
                                        SendCuResponse(Response24)
                                        R.CopyTo(Command24, 0)
                                        Command24Ready = True
                                    Else
                                        DebugRTS(DebugTypes.Low)
                                        DebugRTS(DebugTypes.High)
                                        ' This is reported when the frame is not four bytes after
                                        ' the trim, or when an enabled BIU address other than 8
                                        ' sends &H18.
                                        DebugDisplay(R, "Type 24 Receive Frame Length or Address")
                                        Port.Purge()
                                    End If

                                ' Address 9 takes &H19 with the same four-byte rule, answered by
                                ' Response25 and stored in Command25.
                                Case &H19
                                    'PIOR
                                    If (UBound(R) = &H3) AndAlso (Max = &H9) Then
                                        SendCuResponse(Response25)
                                        R.CopyTo(Command25, 0)
                                        Command25Ready = True
                                    Else
                                        DebugRTS(DebugTypes.Low)
                                        DebugRTS(DebugTypes.High)
                                        DebugDisplay(R, "Type 25 Receive Frame Length or Address")
                                        Port.Purge()
                                    End If

                                ' Address &HA takes &H1A with the same four-byte rule, answered by
                                ' Response26 and stored in Command26.
                                Case &H1A
                                    'PIOR
                                    If (UBound(R) = &H3) AndAlso (Max = &HA) Then
                                        SendCuResponse(Response26)
                                        R.CopyTo(Command26, 0)
                                        Command26Ready = True
                                    Else
                                        DebugRTS(DebugTypes.Low)
                                        DebugRTS(DebugTypes.High)
                                        DebugDisplay(R, "Type 26 Receive Frame Length or Address")
                                        Port.Purge()
                                    End If

                                ' Address &HB takes &H1B with the same four-byte rule, answered by
                                ' Response27 and stored in Command27.
                                Case &H1B
                                    'PIOR
                                    If (UBound(R) = &H3) AndAlso (Max = &HB) Then
                                        SendCuResponse(Response27)
                                        R.CopyTo(Command27, 0)
                                        Command27Ready = True
                                    Else
                                        DebugRTS(DebugTypes.Low)
                                        DebugRTS(DebugTypes.High)
                                        DebugDisplay(R, "Type 27 Receive Frame Length or Address")
                                        Port.Purge()
                                    End If

                                ' This PMR case checks only the length. Any address that
                                ' BiuAddressEnabled accepts gets Response40, and the three-byte
                                ' rule is the same as for address &H10 above.
                                Case &H28
                                    'PMR
                                    If (UBound(R) = &H2) Then
                                        SendCuResponse(Response40)
                                        Command40Ready = True
                                    Else
                                        DebugRTS(DebugTypes.Low)
                                        DebugRTS(DebugTypes.High)
                                        ' Only a wrong length is reported here, because no address
                                        ' test is made for this command in the BIU block.
                                        DebugDisplay(R, "Type 40 Receive Frame Length")
                                        Port.Purge()
                                    End If
                                ' When address &HFF is BIU-enabled, an &H12 frame already handled
                                ' above also reaches this block and is ignored here.
                                Case &HE
                                    'future needs
                                Case &HF
                                    'future needs
                                Case &H10
                                    'future needs
                                Case &H11
                                    'future needs
                                Case &H12
                                    'future needs
                                Case &H13
                                    'future needs
                            End Select
                        End If
                    End If
                Else
                    'Check siu responses
                    If (Max <> &HF) Then
                        ' Disabled SIU addresses are dropped without reply, report or purge.
                        If SiuAddressEnabled(Max) Then

                            ' The SIU dispatch serves every non-TS2 cabinet model. The per-address
                            ' cases below list 1, 3 to 7, 9 to &HD and &H14, so addresses 2 and 8
                            ' are never in them. Only the shared-reply commands answer those two
                            ' addresses when they are enabled.
                            Select Case R(2)
                                ' Enabled addresses missing from this list get no reply. The same
                                ' holds for the other per-address lists below.
                                Case &H31
                                    'ATIR
                                    If (UBound(R) = &H3) Then
                                        'send response
                                        Select Case Max
                                            Case &H1
                                                SendCuResponse(Response49_1)
                                            Case &H3
                                                SendCuResponse(Response49_3)
                                            Case &H5
                                                SendCuResponse(Response49_5)
                                            Case &H6
                                                SendCuResponse(Response49_6)
                                            Case &H7
                                                SendCuResponse(Response49_7)
                                            Case &H4
                                                SendCuResponse(Response49_4)
                                            Case &H9
                                                SendCuResponse(Response49_9)
                                            Case &HA
                                                SendCuResponse(Response49_10)
                                            Case &HB
                                                SendCuResponse(Response49_11)
                                            Case &HC
                                                SendCuResponse(Response49_12)
                                            Case &HD
                                                SendCuResponse(Response49_13)
                                            Case &H14
                                                SendCuResponse(Response49_20)
                                        End Select
                                    Else
                                        DebugRTS(DebugTypes.Low)
                                        DebugRTS(DebugTypes.High)
                                        ' This is reported when an ATIR frame is not four bytes
                                        ' after the trim. The address is not part of this test,
                                        ' and a valid frame from an unlisted address gets no reply
                                        ' and no report.
                                        DebugDisplay(R, "49 Receive Frame Length")
                                        Port.Purge()
                                    End If

                                'ERSP
                                Case &H32
                                    'Siu watchdog manipulation
                                    If (UBound(R) = &H6) Then
                                        ' One reply buffer serves every SIU address, so byte 0
                                        ' must be set to the polled address before each send.
                                        Response50(0) = Max
                                        SendCuResponse(Response50)
                                        ' R is resized to Command50's length before the copy,
                                        ' because CopyTo throws when the source is longer than the
                                        ' destination. A shorter frame is padded with zero bytes.
                                        ' This happens after the frame was logged.
                                        ReDim Preserve R(UBound(Command50))
                                        ' Command50 is a single buffer for all SIU addresses. A
                                        ' later &H32 frame from any address replaces the earlier
                                        ' one, and only byte 0 of the stored frame tells which
                                        ' address sent it.
                                        R.CopyTo(Command50, 0)
                                        Command50Ready = True
                                    Else
                                        DebugRTS(DebugTypes.Low)
                                        DebugRTS(DebugTypes.High)
                                        ' This is reported when the frame is not seven bytes after
                                        ' the trim, that is, UBound other than 6.
                                        DebugDisplay(R, "50 Receive Frame Length")
                                        Port.Purge()
                                    End If
                                ' Byte 3 gives the number of three-byte items, so the expected
                                ' length varies. For example, R(3) = 4 requires UBound 3 + 12 =
                                ' 15, which is 16 bytes after the trim.
                                Case &H33
                                    'UDIO
                                    If (UBound(R) >= &H3) AndAlso (UBound(R) = &H3 + (R(3) * 3)) Then
                                        ' The frame passed both length tests to get here. The
                                        ' first test, UBound at least 3, keeps R(3) within range
                                        ' before it is read, because AndAlso skips the second test
                                        ' when the first fails. R(3) = 0 accepts a plain four-byte
                                        ' frame with no items.
                                        Response51(0) = Max
                                        SendCuResponse(Response51)
                                        ' Unlike Command50, each listed address has its own
                                        ' Command51 buffer and flag, so UDIO frames from different
                                        ' SIUs do not overwrite one another.
                                        Select Case Max
                                            Case &H1
                                                ' Each address buffer is redimensioned to exactly
                                                ' this frame's size, because the command has no
                                                ' fixed length. Earlier contents are discarded.
                                                ReDim Command51_1(UBound(R))
                                                R.CopyTo(Command51_1, 0)
                                                Command51_1Ready = True
                                            Case &H3
                                                ' ReDim without Preserve gives a new zeroed array of
                                                ' the frame's size, which CopyTo then fills
                                                ' completely. For example, a sixteen-byte frame from
                                                ' address 3 leaves Command51_3 with indices 0 to 15.
                                                ReDim Command51_3(UBound(R))
                                                R.CopyTo(Command51_3, 0)
                                                Command51_3Ready = True
                                            Case &H5
                                                ReDim Command51_5(UBound(R))
                                                R.CopyTo(Command51_5, 0)
                                                Command51_5Ready = True
                                            Case &H6
                                                ReDim Command51_6(UBound(R))
                                                R.CopyTo(Command51_6, 0)
                                                Command51_6Ready = True
                                            Case &H7
                                                ReDim Command51_7(UBound(R))
                                                R.CopyTo(Command51_7, 0)
                                                Command51_7Ready = True
                                            Case &H4
                                                ReDim Command51_4(UBound(R))
                                                R.CopyTo(Command51_4, 0)
                                                Command51_4Ready = True
                                            Case &H9
                                                ReDim Command51_9(UBound(R))
                                                R.CopyTo(Command51_9, 0)
                                                Command51_9Ready = True
                                            Case &HA
                                                ReDim Command51_10(UBound(R))
                                                R.CopyTo(Command51_10, 0)
                                                Command51_10Ready = True
                                            Case &HB
                                                ReDim Command51_11(UBound(R))
                                                R.CopyTo(Command51_11, 0)
                                                Command51_11Ready = True
                                            Case &HC
                                                ReDim Command51_12(UBound(R))
                                                R.CopyTo(Command51_12, 0)
                                                Command51_12Ready = True
                                            Case &HD
                                                ReDim Command51_13(UBound(R))
                                                R.CopyTo(Command51_13, 0)
                                                Command51_13Ready = True
                                            Case &H14
                                                ReDim Command51_20(UBound(R))
                                                R.CopyTo(Command51_20, 0)
                                                Command51_20Ready = True
                                        End Select
                                    Else
                                        DebugRTS(DebugTypes.Low)
                                        DebugRTS(DebugTypes.High)
                                        ' This is reported when the frame is shorter than four
                                        ' bytes after the trim or its length disagrees with the
                                        ' item count in byte 3. For example, R(3) = 2 with twelve
                                        ' bytes fails, because ten are required.
                                        DebugDisplay(R, "51 Receive Frame Length")
                                        Port.Purge()
                                    End If
                                ' MISR frames are three bytes after the trim. Outside play log
                                ' mode the reply depends on the address; inside it, one shared
                                ' reply serves every address.
                                Case &H34
                                    'MISR
                                    'may need to update biu commands 11,12,13
                                    If (UBound(R) = &H2) Then
                                        ' Outside play log mode each address gets its own reply
                                        ' and a CHK record. Address &H14 gets the reply only.
                                        If Not PlayLogMode Then
                                            Select Case Max
                                                Case &H1
                                                    SendCuResponse(Response52_1)
                                                    ' Address 1 logs CheckSiuOut1, and the cases for 3,
                                                    ' 5, 6, 7 and 4 that follow log CheckSiuOut2,
                                                    ' CheckSiuOut5, CheckSiuOut6, CheckSiuOut7 and
                                                    ' CheckSiuOut4 respectively.
                                                    ReplayLog.Add(New SerialRecord(Dt, "CHK", CheckSiuOut1))
                                                    If ReplayLog.Count > cReplayLogLength Then
                                                        ReplayLog.Remove(ReplayLog(0))
                                                    End If
                                                Case &H3
                                                    SendCuResponse(Response52_3)
                                                    ReplayLog.Add(New SerialRecord(Dt, "CHK", CheckSiuOut2))
                                                    If ReplayLog.Count > cReplayLogLength Then
                                                        ReplayLog.Remove(ReplayLog(0))
                                                    End If
                                                Case &H5
                                                    SendCuResponse(Response52_5)
                                                    ReplayLog.Add(New SerialRecord(Dt, "CHK", CheckSiuOut5))
                                                    If ReplayLog.Count > cReplayLogLength Then
                                                        ReplayLog.Remove(ReplayLog(0))
                                                    End If
                                                Case &H6
                                                    SendCuResponse(Response52_6)
                                                    ReplayLog.Add(New SerialRecord(Dt, "CHK", CheckSiuOut6))
                                                    If ReplayLog.Count > cReplayLogLength Then
                                                        ReplayLog.Remove(ReplayLog(0))
                                                    End If
                                                Case &H7
                                                    SendCuResponse(Response52_7)
                                                    ReplayLog.Add(New SerialRecord(Dt, "CHK", CheckSiuOut7))
                                                    If ReplayLog.Count > cReplayLogLength Then
                                                        ReplayLog.Remove(ReplayLog(0))
                                                    End If
                                                Case &H4
                                                    SendCuResponse(Response52_4)
                                                    ReplayLog.Add(New SerialRecord(Dt, "CHK", CheckSiuOut4))
                                                    If ReplayLog.Count > cReplayLogLength Then
                                                        ReplayLog.Remove(ReplayLog(0))
                                                    End If
                                                Case &H9
                                                    SendCuResponse(Response52_9)
                                                    ' From address 9 onward the CHK records switch to
                                                    ' CheckSiu1 to CheckSiu5, for addresses 9 to &HD in
                                                    ' order.
                                                    ReplayLog.Add(New SerialRecord(Dt, "CHK", CheckSiu1))
                                                    If ReplayLog.Count > cReplayLogLength Then
                                                        ReplayLog.Remove(ReplayLog(0))
                                                    End If
                                                Case &HA
                                                    SendCuResponse(Response52_10)
                                                    ReplayLog.Add(New SerialRecord(Dt, "CHK", CheckSiu2))
                                                    If ReplayLog.Count > cReplayLogLength Then
                                                        ReplayLog.Remove(ReplayLog(0))
                                                    End If
                                                Case &HB
                                                    SendCuResponse(Response52_11)
                                                    ReplayLog.Add(New SerialRecord(Dt, "CHK", CheckSiu3))
                                                    If ReplayLog.Count > cReplayLogLength Then
                                                        ReplayLog.Remove(ReplayLog(0))
                                                    End If
                                                Case &HC
                                                    SendCuResponse(Response52_12)
                                                    ReplayLog.Add(New SerialRecord(Dt, "CHK", CheckSiu4))
                                                    If ReplayLog.Count > cReplayLogLength Then
                                                        ReplayLog.Remove(ReplayLog(0))
                                                    End If
                                                Case &HD
                                                    SendCuResponse(Response52_13)
                                                    ReplayLog.Add(New SerialRecord(Dt, "CHK", CheckSiu5))
                                                    If ReplayLog.Count > cReplayLogLength Then
                                                        ReplayLog.Remove(ReplayLog(0))
                                                    End If
                                                Case &H14
                                                    SendCuResponse(Response52_20)
                                            End Select
                                        Else
                                            ' In play log mode every address shares one reply,
                                            ' with byte 0 set to the polled address.
                                            Response52_PM(0) = Max
                                            ' Response52_PM is shared, so after this send its byte
                                            ' 0 holds the address of the latest play-mode MISR
                                            ' poll until another one changes it.
                                            SendCuResponse(Response52_PM)
                                        End If
                                    Else
                                        DebugRTS(DebugTypes.Low)
                                        DebugRTS(DebugTypes.High)
                                        ' Only the length is tested, so a MISR frame of the wrong
                                        ' size from any enabled SIU address is reported here.
                                        DebugDisplay(R, "52 Receive Frame Length")
                                        Port.Purge()
                                    End If
                                ' ODIR frames are three bytes after the trim. Outside play log
                                ' mode the reply comes from the address's own Response53 buffer,
                                ' and inside it from the shared Response53_PM.
                                Case &H35
                                    'ODIR
                                    If (UBound(R) = &H2) Then
                                        ' This command is only answered; nothing is stored and no
                                        ' flag is set.
                                        If Not PlayLogMode Then
                                            Select Case Max
                                                Case &H1
                                                    SendCuResponse(Response53_1)
                                                Case &H3
                                                    SendCuResponse(Response53_3)
                                                Case &H5
                                                    SendCuResponse(Response53_5)
                                                Case &H6
                                                    SendCuResponse(Response53_6)
                                                Case &H7
                                                    SendCuResponse(Response53_7)
                                                Case &H4
                                                    SendCuResponse(Response53_4)
                                                Case &H9
                                                    SendCuResponse(Response53_9)
                                                Case &HA
                                                    SendCuResponse(Response53_10)
                                                Case &HB
                                                    SendCuResponse(Response53_11)
                                                Case &HC
                                                    SendCuResponse(Response53_12)
                                                Case &HD
                                                    SendCuResponse(Response53_13)
                                                Case &H14
                                                    SendCuResponse(Response53_20)
                                            End Select
                                        Else
                                            Response53_PM(0) = Max
                                            SendCuResponse(Response53_PM)
                                        End If
                                    Else
                                        DebugRTS(DebugTypes.Low)
                                        DebugRTS(DebugTypes.High)
                                        ' This is reported for any ODIR frame other than three
                                        ' bytes after the trim, whichever enabled address sent it.
                                        DebugDisplay(R, "53 Receive Frame Length")
                                        Port.Purge()
                                    End If
                                ' Each listed address drains its own TransitionBuffer into its own
                                ' Response54 array and keeps its own block number, so pending
                                ' entries and numbering never mix between SIUs.
                                Case &H36
                                    'ODR
                                    Dim M As Byte = 0
                                    ' Four bytes after the trim, that is, a five-byte read, is the
                                    ' only length accepted. The frame is copied into the shared
                                    ' Command54 before the per-address work begins.
                                    If (UBound(R) = &H3) Then
                                        ' Byte 3 of the four-byte frame is the block number
                                        ' compared below.
                                        R.CopyTo(Command54, 0)
                                        Select Case Max
                                            Case &H1
                                                ' A block number equal to the last one stored means
                                                ' the same block is being asked for again. The
                                                ' previous response is resent with status 2 and the
                                                ' transition buffer is left alone, because its
                                                ' entries were removed when that block was first
                                                ' built.
                                                If Command54(3) = Command54_BlockNumber(Max) Then
                                                    M = &H2
                                                    ' The array still has the size it was given for the
                                                    ' earlier block, so the count sent then is what
                                                    ' locates its status byte.
                                                    J = Response54_1(4)
                                                Else
                                                    ' Any block number other than the last plus one sets
                                                    ' status 1 to flag a gap. The new number is still
                                                    ' accepted and a fresh block is built from the
                                                    ' buffer.
                                                    If Command54(3) <> Command54_BlockNumber(Max) + 1 Then
                                                        M = &H1
                                                    End If
                                                    ' Each address keeps its own block number, in
                                                    ' Command54_BlockNumber(Max).
                                                    Command54_BlockNumber(Max) = Command54(3)

                                                    ' N starts as the full pending count and is lowered
                                                    ' below only when it cannot fit in the count byte.
                                                    N = TransitionBuffer1.Count
                                                    ' Byte 4 can carry at most 255 entries. When more
                                                    ' are pending, the first 255 are sent and status bit
                                                    ' &H8 reports the rest; for example, 300 pending
                                                    ' gives N = 255 and leaves 45 for the next block.
                                                    If N > 255 Then
                                                        M += &H8
                                                        N = 255
                                                    End If
                                                    ' At 1024 or more pending entries, &H4 is added on
                                                    ' top of the &H8 already added, since such a count
                                                    ' also exceeds 255. For example, 1100 pending gives
                                                    ' M = &HC, or &HD when the block number also
                                                    ' skipped, and still N = 255.
                                                    If TransitionBuffer1.Count >= 1024 Then
                                                        M += &H4
                                                        N = 255
                                                    End If

                                                    ' Sized for five header bytes, N three-byte entries,
                                                    ' the status byte and four trailing bytes for AddMC.
                                                    ' N = 0 gives indices 0 to 9 and N = 255 gives 0 to
                                                    ' 774. Preserve keeps bytes 0 to 2, which this case
                                                    ' never writes.
                                                    ReDim Preserve Response54_1(N * 3 + 9)
                                                    ' Byte 3 of the reply echoes the block number that
                                                    ' was just accepted.
                                                    Response54_1(3) = Command54(3)
                                                    ' N is at most 255 here, so it fits the byte
                                                    ' unchanged. This stored count is what a later
                                                    ' repeat reads back into J.
                                                    Response54_1(4) = N
                                                    ' With no transitions the block still goes out with
                                                    ' count 0, status at byte 5 and AddMC from byte 6.
                                                    If N = 0 Then
                                                        J = 0
                                                    Else
                                                        Response54_1(3) = Command54(3)
                                                        ' The For loop leaves J equal to N when it finishes,
                                                        ' so the status byte written after the If lands just
                                                        ' past the last entry.
                                                        For J = 0 To N - 1
                                                            ' Each entry takes three consecutive bytes in the
                                                            ' order Identifier, MC_NLSB, MC_LSB, read from the
                                                            ' front of the buffer starting at index 0.
                                                            Response54_1(J * 3 + 5) = TransitionBuffer1(J).Identifier
                                                            Response54_1(J * 3 + 6) = TransitionBuffer1(J).MC_NLSB
                                                            Response54_1(J * 3 + 7) = TransitionBuffer1(J).MC_LSB
                                                        Next
                                                        ' Entries are removed only after they are copied
                                                        ' into the response. Once removed they cannot be
                                                        ' rebuilt, which is why a repeated block number
                                                        ' resends the stored response.
                                                        TransitionBuffer1.RemoveRange(0, N)
                                                    End If
                                                End If

                                                ' The status byte goes right after the last entry. J
                                                ' is N after a fresh build, or the count read back
                                                ' from byte 4 on a repeat. For N = 3 the entries
                                                ' fill bytes 5 to 13, the status lands at 3 * 3 + 5
                                                ' = 14, and AddMC starts at 15.
                                                Response54_1(J * 3 + 5) = M
                                                ' AddMC writes from index J * 3 + 6. After a fresh
                                                ' build the array ends at N * 3 + 9, leaving exactly
                                                ' four bytes. On a repeat, J and the array size
                                                ' still agree because both came from the same
                                                ' earlier build.
                                                AddMC(Response54_1, J * 3 + 6)
                                                ' The send happens on both the fresh and the repeat
                                                ' path, so every four-byte &H36 frame from a listed
                                                ' address gets a block back.
                                                SendCuResponse(Response54_1)
                                            ' Address 3 runs the same block logic against
                                            ' TransitionBuffer3 and Response54_3, with its block
                                            ' number kept in Command54_BlockNumber(3).
                                            Case &H3
                                                If Command54(3) = Command54_BlockNumber(Max) Then
                                                    M = &H2
                                                    ' On a repeat the count stored in byte 4 is reused,
                                                    ' and the status byte is overwritten with 2. Any
                                                    ' &H8, &H4 or &H1 bits sent the first time are
                                                    ' therefore not sent again.
                                                    J = Response54_3(4)
                                                Else
                                                    If Command54(3) <> Command54_BlockNumber(Max) + 1 Then
                                                        M = &H1
                                                    End If
                                                    Command54_BlockNumber(Max) = Command54(3)

                                                    N = TransitionBuffer3.Count
                                                    If N > 255 Then
                                                        M += &H8
                                                        N = 255
                                                    End If
                                                    If TransitionBuffer3.Count >= 1024 Then
                                                        M += &H4
                                                        N = 255
                                                    End If

                                                    ReDim Preserve Response54_3(N * 3 + 9)
                                                    Response54_3(3) = Command54(3)
                                                    Response54_3(4) = N
                                                    If N = 0 Then
                                                        J = 0
                                                    Else
                                                        Response54_3(3) = Command54(3)
                                                        For J = 0 To N - 1
                                                            Response54_3(J * 3 + 5) = TransitionBuffer3(J).Identifier
                                                            Response54_3(J * 3 + 6) = TransitionBuffer3(J).MC_NLSB
                                                            Response54_3(J * 3 + 7) = TransitionBuffer3(J).MC_LSB
                                                        Next
                                                        TransitionBuffer3.RemoveRange(0, N)
                                                    End If
                                                End If

                                                Response54_3(J * 3 + 5) = M
                                                AddMC(Response54_3, J * 3 + 6)
                                                SendCuResponse(Response54_3)
                                            ' Address 5 uses TransitionBuffer5 and Response54_5.
                                            ' Its block number is tracked separately, so a gap at
                                            ' another address does not set status 1 here.
                                            Case &H5
                                                If Command54(3) = Command54_BlockNumber(Max) Then
                                                    M = &H2
                                                    J = Response54_5(4)
                                                Else
                                                    If Command54(3) <> Command54_BlockNumber(Max) + 1 Then
                                                        M = &H1
                                                    End If
                                                    Command54_BlockNumber(Max) = Command54(3)

                                                    ' For example, with 40 pending and a block number
                                                    ' one above the last, N = 40 and M stays 0. The
                                                    ' array is resized to indices 0 to 129, entries fill
                                                    ' bytes 5 to 124, the status sits at 125, and AddMC
                                                    ' fills 126 to 129.
                                                    N = TransitionBuffer5.Count
                                                    If N > 255 Then
                                                        M += &H8
                                                        N = 255
                                                    End If
                                                    If TransitionBuffer5.Count >= 1024 Then
                                                        M += &H4
                                                        N = 255
                                                    End If

                                                    ReDim Preserve Response54_5(N * 3 + 9)
                                                    Response54_5(3) = Command54(3)
                                                    Response54_5(4) = N
                                                    If N = 0 Then
                                                        J = 0
                                                    Else
                                                        Response54_5(3) = Command54(3)
                                                        For J = 0 To N - 1
                                                            Response54_5(J * 3 + 5) = TransitionBuffer5(J).Identifier
                                                            Response54_5(J * 3 + 6) = TransitionBuffer5(J).MC_NLSB
                                                            Response54_5(J * 3 + 7) = TransitionBuffer5(J).MC_LSB
                                                        Next
                                                        TransitionBuffer5.RemoveRange(0, N)
                                                    End If
                                                End If

                                                Response54_5(J * 3 + 5) = M
                                                AddMC(Response54_5, J * 3 + 6)
                                                SendCuResponse(Response54_5)
                                            ' Address 6 drains TransitionBuffer6 into
                                            ' Response54_6, and its block number is kept in
                                            ' Command54_BlockNumber(6).
                                            Case &H6
                                                If Command54(3) = Command54_BlockNumber(Max) Then
                                                    M = &H2
                                                    J = Response54_6(4)
                                                Else
                                                    If Command54(3) <> Command54_BlockNumber(Max) + 1 Then
                                                        M = &H1
                                                    End If
                                                    Command54_BlockNumber(Max) = Command54(3)

                                                    ' For example, if block 9 arrives when 7 was the
                                                    ' last, M = 1. With 2 pending, the entries fill
                                                    ' bytes 5 to 10 and the status byte 1 lands at byte
                                                    ' 11.
                                                    N = TransitionBuffer6.Count
                                                    If N > 255 Then
                                                        M += &H8
                                                        N = 255
                                                    End If
                                                    If TransitionBuffer6.Count >= 1024 Then
                                                        M += &H4
                                                        N = 255
                                                    End If

                                                    ReDim Preserve Response54_6(N * 3 + 9)
                                                    Response54_6(3) = Command54(3)
                                                    Response54_6(4) = N
                                                    If N = 0 Then
                                                        J = 0
                                                    Else
                                                        Response54_6(3) = Command54(3)
                                                        For J = 0 To N - 1
                                                            Response54_6(J * 3 + 5) = TransitionBuffer6(J).Identifier
                                                            Response54_6(J * 3 + 6) = TransitionBuffer6(J).MC_NLSB
                                                            Response54_6(J * 3 + 7) = TransitionBuffer6(J).MC_LSB
                                                        Next
                                                        TransitionBuffer6.RemoveRange(0, N)
                                                    End If
                                                End If

                                                Response54_6(J * 3 + 5) = M
                                                AddMC(Response54_6, J * 3 + 6)
                                                SendCuResponse(Response54_6)
                                            ' Address 7 drains TransitionBuffer7 into Response54_7
                                            ' with the same repeat, gap and overflow rules.
                                            Case &H7
                                                If Command54(3) = Command54_BlockNumber(Max) Then
                                                    M = &H2
                                                    J = Response54_7(4)
                                                Else
                                                    If Command54(3) <> Command54_BlockNumber(Max) + 1 Then
                                                        M = &H1
                                                    End If
                                                    Command54_BlockNumber(Max) = Command54(3)

                                                    ' For example, with 260 pending and the block in
                                                    ' sequence, M = &H8 and N = 255. The array runs from
                                                    ' 0 to 774, the status is at 770, and 5 entries stay
                                                    ' in TransitionBuffer7 for the next block.
                                                    N = TransitionBuffer7.Count
                                                    If N > 255 Then
                                                        M += &H8
                                                        N = 255
                                                    End If
                                                    If TransitionBuffer7.Count >= 1024 Then
                                                        M += &H4
                                                        N = 255
                                                    End If

                                                    ReDim Preserve Response54_7(N * 3 + 9)
                                                    Response54_7(3) = Command54(3)
                                                    Response54_7(4) = N
                                                    If N = 0 Then
                                                        J = 0
                                                    Else
                                                        Response54_7(3) = Command54(3)
                                                        For J = 0 To N - 1
                                                            Response54_7(J * 3 + 5) = TransitionBuffer7(J).Identifier
                                                            Response54_7(J * 3 + 6) = TransitionBuffer7(J).MC_NLSB
                                                            Response54_7(J * 3 + 7) = TransitionBuffer7(J).MC_LSB
                                                        Next
                                                        TransitionBuffer7.RemoveRange(0, N)
                                                    End If
                                                End If

                                                Response54_7(J * 3 + 5) = M
                                                AddMC(Response54_7, J * 3 + 6)
                                                SendCuResponse(Response54_7)
                                            ' Address 4 comes after 7 in this list. The order of
                                            ' Case clauses has no effect, because each address
                                            ' matches exactly one of them.
                                            Case &H4
                                                If Command54(3) = Command54_BlockNumber(Max) Then
                                                    M = &H2
                                                    J = Response54_4(4)
                                                Else
                                                    If Command54(3) <> Command54_BlockNumber(Max) + 1 Then
                                                        M = &H1
                                                    End If
                                                    Command54_BlockNumber(Max) = Command54(3)

                                                    N = TransitionBuffer4.Count
                                                    If N > 255 Then
                                                        M += &H8
                                                        N = 255
                                                    End If
                                                    If TransitionBuffer4.Count >= 1024 Then
                                                        M += &H4
                                                        N = 255
                                                    End If

                                                    ReDim Preserve Response54_4(N * 3 + 9)
                                                    Response54_4(3) = Command54(3)
                                                    Response54_4(4) = N
                                                    If N = 0 Then
                                                        J = 0
                                                    Else
                                                        Response54_4(3) = Command54(3)
                                                        For J = 0 To N - 1
                                                            Response54_4(J * 3 + 5) = TransitionBuffer4(J).Identifier
                                                            Response54_4(J * 3 + 6) = TransitionBuffer4(J).MC_NLSB
                                                            Response54_4(J * 3 + 7) = TransitionBuffer4(J).MC_LSB
                                                        Next
                                                        TransitionBuffer4.RemoveRange(0, N)
                                                    End If
                                                End If

                                                Response54_4(J * 3 + 5) = M
                                                AddMC(Response54_4, J * 3 + 6)
                                                SendCuResponse(Response54_4)
                                            Case &H9
                                                If Command54(3) = Command54_BlockNumber(Max) Then
                                                    M = &H2
                                                    ' For example, if Response54_9 was last built with 5
                                                    ' entries and the same block number arrives again, J
                                                    ' = 5. The status 2 goes to byte 20 and AddMC is
                                                    ' rewritten from byte 21 before the old block is
                                                    ' resent.
                                                    J = Response54_9(4)
                                                Else
                                                    If Command54(3) <> Command54_BlockNumber(Max) + 1 Then
                                                        M = &H1
                                                    End If
                                                    Command54_BlockNumber(Max) = Command54(3)

                                                    ' TransitionBuffer9 is consulted only for a new
                                                    ' block number. A repeat leaves it untouched even if
                                                    ' entries have been added since the block was built.
                                                    N = TransitionBuffer9.Count
                                                    If N > 255 Then
                                                        M += &H8
                                                        N = 255
                                                    End If
                                                    If TransitionBuffer9.Count >= 1024 Then
                                                        M += &H4
                                                        N = 255
                                                    End If

                                                    ReDim Preserve Response54_9(N * 3 + 9)
                                                    Response54_9(3) = Command54(3)
                                                    Response54_9(4) = N
                                                    If N = 0 Then
                                                        J = 0
                                                    Else
                                                        Response54_9(3) = Command54(3)
                                                        For J = 0 To N - 1
                                                            Response54_9(J * 3 + 5) = TransitionBuffer9(J).Identifier
                                                            Response54_9(J * 3 + 6) = TransitionBuffer9(J).MC_NLSB
                                                            Response54_9(J * 3 + 7) = TransitionBuffer9(J).MC_LSB
                                                        Next
                                                        TransitionBuffer9.RemoveRange(0, N)
                                                    End If
                                                End If

                                                Response54_9(J * 3 + 5) = M
                                                AddMC(Response54_9, J * 3 + 6)
                                                SendCuResponse(Response54_9)
                                            ' Address &HA uses TransitionBuffer10 and
                                            ' Response54_10, and Command54_BlockNumber(&HA) holds
                                            ' its last block number.
                                            Case &HA
                                                If Command54(3) = Command54_BlockNumber(Max) Then
                                                    M = &H2
                                                    J = Response54_10(4)
                                                Else
                                                    If Command54(3) <> Command54_BlockNumber(Max) + 1 Then
                                                        M = &H1
                                                    End If
                                                    Command54_BlockNumber(Max) = Command54(3)

                                                    N = TransitionBuffer10.Count
                                                    If N > 255 Then
                                                        M += &H8
                                                        N = 255
                                                    End If
                                                    If TransitionBuffer10.Count >= 1024 Then
                                                        M += &H4
                                                        N = 255
                                                    End If

                                                    ReDim Preserve Response54_10(N * 3 + 9)
                                                    Response54_10(3) = Command54(3)
                                                    Response54_10(4) = N
                                                    If N = 0 Then
                                                        J = 0
                                                    Else
                                                        Response54_10(3) = Command54(3)
                                                        For J = 0 To N - 1
                                                            Response54_10(J * 3 + 5) = TransitionBuffer10(J).Identifier
                                                            Response54_10(J * 3 + 6) = TransitionBuffer10(J).MC_NLSB
                                                            Response54_10(J * 3 + 7) = TransitionBuffer10(J).MC_LSB
                                                        Next
                                                        TransitionBuffer10.RemoveRange(0, N)
                                                    End If
                                                End If

                                                Response54_10(J * 3 + 5) = M
                                                AddMC(Response54_10, J * 3 + 6)
                                                SendCuResponse(Response54_10)
                                            ' Address &HB uses TransitionBuffer11 and
                                            ' Response54_11 under the same rules.
                                            Case &HB
                                                If Command54(3) = Command54_BlockNumber(Max) Then
                                                    M = &H2
                                                    J = Response54_11(4)
                                                Else
                                                    If Command54(3) <> Command54_BlockNumber(Max) + 1 Then
                                                        M = &H1
                                                    End If
                                                    Command54_BlockNumber(Max) = Command54(3)

                                                    N = TransitionBuffer11.Count
                                                    If N > 255 Then
                                                        M += &H8
                                                        N = 255
                                                    End If
                                                    If TransitionBuffer11.Count >= 1024 Then
                                                        M += &H4
                                                        N = 255
                                                    End If

                                                    ReDim Preserve Response54_11(N * 3 + 9)
                                                    Response54_11(3) = Command54(3)
                                                    Response54_11(4) = N
                                                    If N = 0 Then
                                                        J = 0
                                                    Else
                                                        Response54_11(3) = Command54(3)
                                                        For J = 0 To N - 1
                                                            Response54_11(J * 3 + 5) = TransitionBuffer11(J).Identifier
                                                            Response54_11(J * 3 + 6) = TransitionBuffer11(J).MC_NLSB
                                                            Response54_11(J * 3 + 7) = TransitionBuffer11(J).MC_LSB
                                                        Next
                                                        TransitionBuffer11.RemoveRange(0, N)
                                                    End If
                                                End If

                                                Response54_11(J * 3 + 5) = M
                                                AddMC(Response54_11, J * 3 + 6)
                                                SendCuResponse(Response54_11)
                                            ' Address &HC uses TransitionBuffer12 and
                                            ' Response54_12 under the same rules.
                                            Case &HC
                                                If Command54(3) = Command54_BlockNumber(Max) Then
                                                    M = &H2
                                                    J = Response54_12(4)
                                                Else
                                                    If Command54(3) <> Command54_BlockNumber(Max) + 1 Then
                                                        M = &H1
                                                    End If
                                                    Command54_BlockNumber(Max) = Command54(3)

                                                    N = TransitionBuffer12.Count
                                                    If N > 255 Then
                                                        M += &H8
                                                        N = 255
                                                    End If
                                                    If TransitionBuffer12.Count >= 1024 Then
                                                        M += &H4
                                                        N = 255
                                                    End If

                                                    ReDim Preserve Response54_12(N * 3 + 9)
                                                    Response54_12(3) = Command54(3)
                                                    Response54_12(4) = N
                                                    If N = 0 Then
                                                        J = 0
                                                    Else
                                                        Response54_12(3) = Command54(3)
                                                        For J = 0 To N - 1
                                                            Response54_12(J * 3 + 5) = TransitionBuffer12(J).Identifier
                                                            Response54_12(J * 3 + 6) = TransitionBuffer12(J).MC_NLSB
                                                            Response54_12(J * 3 + 7) = TransitionBuffer12(J).MC_LSB
                                                        Next
                                                        TransitionBuffer12.RemoveRange(0, N)
                                                    End If
                                                End If

                                                Response54_12(J * 3 + 5) = M
                                                AddMC(Response54_12, J * 3 + 6)
                                                SendCuResponse(Response54_12)
                                            ' Address &HD uses TransitionBuffer13 and
                                            ' Response54_13 under the same rules.
                                            Case &HD
                                                If Command54(3) = Command54_BlockNumber(Max) Then
                                                    M = &H2
                                                    J = Response54_13(4)
                                                Else
                                                    If Command54(3) <> Command54_BlockNumber(Max) + 1 Then
                                                        M = &H1
                                                    End If
                                                    Command54_BlockNumber(Max) = Command54(3)

                                                    N = TransitionBuffer13.Count
                                                    If N > 255 Then
                                                        M += &H8
                                                        N = 255
                                                    End If
                                                    If TransitionBuffer13.Count >= 1024 Then
                                                        M += &H4
                                                        N = 255
                                                    End If

                                                    ReDim Preserve Response54_13(N * 3 + 9)
                                                    Response54_13(3) = Command54(3)
                                                    Response54_13(4) = N
                                                    If N = 0 Then
                                                        J = 0
                                                    Else
                                                        Response54_13(3) = Command54(3)
                                                        For J = 0 To N - 1
                                                            Response54_13(J * 3 + 5) = TransitionBuffer13(J).Identifier
                                                            Response54_13(J * 3 + 6) = TransitionBuffer13(J).MC_NLSB
                                                            Response54_13(J * 3 + 7) = TransitionBuffer13(J).MC_LSB
                                                        Next
                                                        TransitionBuffer13.RemoveRange(0, N)
                                                    End If
                                                End If

                                                Response54_13(J * 3 + 5) = M
                                                AddMC(Response54_13, J * 3 + 6)
                                                SendCuResponse(Response54_13)
                                            ' Address &H14, written 20 in decimal in the TESTI
                                            ' case, is the last address with its own transition
                                            ' buffer, TransitionBuffer20, and reply array
                                            ' Response54_20.
                                            Case &H14
                                                If Command54(3) = Command54_BlockNumber(Max) Then
                                                    M = &H2
                                                    J = Response54_20(4)
                                                Else
                                                    If Command54(3) <> Command54_BlockNumber(Max) + 1 Then
                                                        M = &H1
                                                    End If
                                                    Command54_BlockNumber(Max) = Command54(3)

                                                    N = TransitionBuffer20.Count
                                                    If N > 255 Then
                                                        M += &H8
                                                        N = 255
                                                    End If
                                                    If TransitionBuffer20.Count >= 1024 Then
                                                        M += &H4
                                                        N = 255
                                                    End If

                                                    ReDim Preserve Response54_20(N * 3 + 9)
                                                    Response54_20(3) = Command54(3)
                                                    Response54_20(4) = N
                                                    If N = 0 Then
                                                        J = 0
                                                    Else
                                                        Response54_20(3) = Command54(3)
                                                        For J = 0 To N - 1
                                                            Response54_20(J * 3 + 5) = TransitionBuffer20(J).Identifier
                                                            Response54_20(J * 3 + 6) = TransitionBuffer20(J).MC_NLSB
                                                            Response54_20(J * 3 + 7) = TransitionBuffer20(J).MC_LSB
                                                        Next
                                                        TransitionBuffer20.RemoveRange(0, N)
                                                    End If
                                                End If

                                                Response54_20(J * 3 + 5) = M
                                                AddMC(Response54_20, J * 3 + 6)
                                                SendCuResponse(Response54_20)
                                        End Select
                                    Else
                                        DebugRTS(DebugTypes.Low)
                                        DebugRTS(DebugTypes.High)
                                        ' Only the length is tested here. A block number is never
                                        ' grounds for rejection; an unexpected one only sets
                                        ' status 1 in the reply.
                                        DebugDisplay(R, "54 Receive Frame Length")
                                        Port.Purge()
                                    End If

                                'MOR
                                Case &H37
                                    'DIO
                                    If (UBound(R) = &H12) Then
                                        ' In play log mode the command is answered with a shared
                                        ' reply but not stored.
                                        If Not PlayLogMode Then

                                            ' DIO frames need UBound &H12, which is nineteen bytes
                                            ' after the trim, a twenty-byte read. Each listed
                                            ' address has its own reply, Command55 buffer and
                                            ' flag.
                                            Select Case Max
                                                Case &H1
                                                    SendCuResponse(Response55_1)
                                                    R.CopyTo(Command55_1, 0)
                                                    Command55_1Ready = True
                                                Case &H3
                                                    SendCuResponse(Response55_3)
                                                    R.CopyTo(Command55_3, 0)
                                                    Command55_3Ready = True
                                                Case &H5
                                                    SendCuResponse(Response55_5)
                                                    R.CopyTo(Command55_5, 0)
                                                    Command55_5Ready = True
                                                Case &H6
                                                    SendCuResponse(Response55_6)
                                                    R.CopyTo(Command55_6, 0)
                                                    Command55_6Ready = True
                                                Case &H7
                                                    SendCuResponse(Response55_7)
                                                    R.CopyTo(Command55_7, 0)
                                                    Command55_7Ready = True
                                                Case &H4
                                                    SendCuResponse(Response55_4)
                                                    R.CopyTo(Command55_4, 0)
                                                    Command55_4Ready = True
                                                Case &H9
                                                    SendCuResponse(Response55_9)
                                                    R.CopyTo(Command55_9, 0)
                                                    Command55_9Ready = True
                                                Case &HA
                                                    SendCuResponse(Response55_10)
                                                    R.CopyTo(Command55_10, 0)
                                                    Command55_10Ready = True
                                                Case &HB
                                                    SendCuResponse(Response55_11)
                                                    R.CopyTo(Command55_11, 0)
                                                    Command55_11Ready = True
                                                Case &HC
                                                    SendCuResponse(Response55_12)
                                                    R.CopyTo(Command55_12, 0)
                                                    Command55_12Ready = True
                                                Case &HD
                                                    SendCuResponse(Response55_13)
                                                    R.CopyTo(Command55_13, 0)
                                                    Command55_13Ready = True
                                                Case &H14
                                                    SendCuResponse(Response55_20)
                                                    R.CopyTo(Command55_20, 0)
                                                    Command55_20Ready = True
                                            End Select
                                        Else
                                            ' In play log mode the shared Response55_PM is
                                            ' answered with the address in byte 0, and no
                                            ' Command55 buffer or flag changes.
                                            Response55_PM(0) = Max
                                            SendCuResponse(Response55_PM)
                                        End If
                                    Else
                                        DebugRTS(DebugTypes.Low)
                                        DebugRTS(DebugTypes.High)
                                        ' Only the length is tested, so a DIO frame of any size
                                        ' other than nineteen bytes after the trim is reported,
                                        ' whichever enabled address sent it.
                                        DebugDisplay(R, "55 Receive Frame Length")
                                        Port.Purge()
                                    End If

                                ' Byte 4 counts two-byte items, so R(4) = 3 requires UBound 9. The
                                ' frame is then fitted to Command56 before the copy.
                                Case &H38
                                    'MODR
                                    If (UBound(R) >= &H4) AndAlso (UBound(R) = &H3 + (R(4) * 2)) Then
                                        ' The first length test keeps R(4) within range: a frame
                                        ' of three or four bytes after the trim fails it, and
                                        ' AndAlso then skips reading R(4). Response56 and
                                        ' Command56 are shared by all SIU addresses.
                                        Response56(0) = Max
                                        SendCuResponse(Response56)
                                        ' Command56 has a fixed size. ReDim Preserve pads a
                                        ' shorter frame with zeros and cuts a longer one down to
                                        ' that size before the copy.
                                        ReDim Preserve R(UBound(Command56))
                                        R.CopyTo(Command56, 0)
                                        Command56Ready = True
                                    Else
                                        DebugRTS(DebugTypes.Low)
                                        DebugRTS(DebugTypes.High)
                                        ' This is reported when the frame is shorter than five
                                        ' bytes after the trim or its length disagrees with the
                                        ' two-byte item count in byte 4.
                                        DebugDisplay(R, "56 Receive Frame Length")
                                        Port.Purge()
                                    End If

                                'MOIW
                                Case &H39
                                    ' Byte 4 counts seven-byte items, so R(4) = 2 requires UBound
                                    ' 17. The frame is then fitted to Command57 before the copy.
                                    If (UBound(R) >= &H4) AndAlso (UBound(R) = &H3 + (R(4) * 7)) Then
                                        ' Response57 and Command57 are shared by all SIU
                                        ' addresses. Only byte 0 of the reply is rewritten to the
                                        ' polling address.
                                        Response57(0) = Max
                                        SendCuResponse(Response57)
                                        ' When the frame is longer than Command57, this resize
                                        ' drops the trailing bytes, so items beyond the buffer's
                                        ' size are lost without any report.
                                        ReDim Preserve R(UBound(Command57))
                                        R.CopyTo(Command57, 0)
                                        Command57Ready = True
                                    Else
                                        DebugRTS(DebugTypes.Low)
                                        DebugRTS(DebugTypes.High)
                                        ' This is reported when the frame is shorter than five
                                        ' bytes after the trim or its length disagrees with the
                                        ' seven-byte item count in byte 4.
                                        DebugDisplay(R, "57 Receive Frame Length")
                                        Port.Purge()
                                    End If

                                'MLOO
                                Case &H3A
                                    ' Three bytes after the trim are required, and any enabled SIU
                                    ' address gets the shared Response58 with its own address in
                                    ' byte 0.
                                    If (UBound(R) = &H2) Then
                                        Response58(0) = Max
                                        SendCuResponse(Response58)
                                        ' A zero in byte 3 is sent only once; after that first
                                        ' send it becomes 1 for every later reply.
                                        If Response58(3) = 0 Then Response58(3) = 1
                                    Else
                                        DebugRTS(DebugTypes.Low)
                                        DebugRTS(DebugTypes.High)
                                        DebugDisplay(R, "58 Receive Frame Length")
                                        Port.Purge()
                                    End If

                                'MVP
                                Case &H3B
                                    ' MVP is answered with Response59 carrying the address in byte
                                    ' 0. Nothing is stored and no flag is set.
                                    If (UBound(R) = &H2) Then
                                        Response59(0) = Max
                                        SendCuResponse(Response59)
                                    Else
                                        DebugRTS(DebugTypes.Low)
                                        DebugRTS(DebugTypes.High)
                                        DebugDisplay(R, "59 Receive Frame Length")
                                        Port.Purge()
                                    End If

                                'TESTI
                                Case &H3C
                                    ' Response60 is also used by the CMU's TESTI case, which
                                    ' rewrites bytes 0 and 3 before its own send. Whichever case
                                    ' ran last decides what those bytes hold.
                                    If (UBound(R) = &H2) Then
                                        Response60(0) = R(0)
                                        ' 20 is decimal here, the same address written &H14
                                        ' elsewhere. That address answers 1 in byte 3, while every
                                        ' other address echoes its own address there.
                                        If Max = 20 Then Response60(3) = 1 Else Response60(3) = R(0)
                                        SendCuResponse(Response60)
                                    Else
                                        DebugRTS(DebugTypes.Low)
                                        DebugRTS(DebugTypes.High)
                                        DebugDisplay(R, "60 Receive Frame Length")
                                        Port.Purge()
                                    End If
                                'CMUST
                                Case &H50
                                    'TESTS
                                    If (UBound(R) = &H2) Then
                                        ' R(0) is the same byte as Max.
                                        Select Case R(0)
                                            ' Address &H14 is not in this list, so it gets no
                                            ' reply to this command even though the other SIU
                                            ' commands answer it.
                                            Case &H1, &H3, &H4, &H5, &H6, &H7, &H9, &HA, &HB, &HC, &HD
                                                ' The SIU test reply is Response80siu. The CMU case
                                                ' further down answers the same command byte with
                                                ' Response80CmuIts or Response80CmuAtc instead.
                                                Response80siu(0) = R(0)
                                                SendCuResponse(Response80siu)
                                        End Select
                                    Else
                                        DebugRTS(DebugTypes.Low)
                                        DebugRTS(DebugTypes.High)
                                        ' This is reported for a TESTS frame that is not three
                                        ' bytes after the trim, including from address &H14, which
                                        ' gets no reply when the length is right.
                                        DebugDisplay(R, "80 Receive Frame Length")
                                        Port.Purge()
                                    End If
                                ' Any other command byte at an enabled SIU address is reported;
                                ' here the purge comes before the report.
                                Case Else
                                    Port.Purge()
                                    DebugRTS(DebugTypes.Low)
                                    DebugRTS(DebugTypes.High)
                                    ' This catch-all is reached by the command byte alone, and the
                                    ' frame length is not examined before the report.
                                    DebugDisplay(R, "SIU ?? Receive Frame Length")
                            End Select
                        End If
                    End If

                    ' Address &HF is excluded from the SIU block above and handled only here.
                    If Max = &HF Then
                        ' With the CMU disabled, frames to &HF are ignored outright: no reply,
                        ' report or purge. In the TS2 branch, by contrast, a disabled CMU sends
                        ' address &H10 frames down the error path.
                        If My.Settings.LastCmuEnable Then
                            ' The CMU dispatch handles nine command bytes, and any other byte sent
                            ' to &HF goes to the catch-all at the end.
                            Select Case R(2)
                                'MOIW
                                Case &H3E
                                    ' Four bytes after the trim, that is, a five-byte read, is the
                                    ' only length accepted for &H3E.
                                    If (UBound(R) = &H3) Then
                                        ' Response62 is sent as it stands, with no byte rewritten
                                        ' first.
                                        SendCuResponse(Response62)
                                        ' Fitted to Command62's length before the copy, as in the
                                        ' other fixed-size CMU stores.
                                        ReDim Preserve R(UBound(Command62))
                                        R.CopyTo(Command62, 0)
                                        Command62Ready = True
                                    Else
                                        DebugRTS(DebugTypes.Low)
                                        DebugRTS(DebugTypes.High)
                                        DebugDisplay(R, "62 Receive Frame Length")
                                        Port.Purge()
                                    End If
                                'CMU
                                Case &H43
                                    ' Sixteen bytes after the trim (UBound &HF), a seventeen-byte
                                    ' read, are required. The same length applies to &H51, &H53
                                    ' and &H3D.
                                    If (UBound(R) = &HF) Then
                                        SendCuResponse(Response67)
                                        ReDim Preserve R(UBound(Command67))
                                        R.CopyTo(Command67, 0)
                                        Command67Ready = True
                                    Else
                                        DebugRTS(DebugTypes.Low)
                                        DebugRTS(DebugTypes.High)
                                        DebugDisplay(R, "67 Receive Frame Length")
                                        Port.Purge()
                                    End If
                                'MOR
                                Case &H51
                                    ' This uses the same sixteen-byte rule, and the frame is
                                    ' fitted to Command81's size before the copy.
                                    If (UBound(R) = &HF) Then
                                        SendCuResponse(Response81)
                                        ReDim Preserve R(UBound(Command81))
                                        R.CopyTo(Command81, 0)
                                        Command81Ready = True
                                    Else
                                        DebugRTS(DebugTypes.Low)
                                        DebugRTS(DebugTypes.High)
                                        DebugDisplay(R, "81 Receive Frame Length")
                                        Port.Purge()
                                    End If

                                ' ALLOS frames are three bytes after the trim. Nothing is stored,
                                ' and the only side effect beyond the reply is the ControlStatus_2
                                ' change.
                                Case &H52
                                    'ALLOS
                                    If (UBound(R) = &H2) Then
                                        Response82(0) = &HF
                                        Response82(0) = &HF
                                        Response82(1) = &H83
                                        ' Byte 2 of the reply is the command byte plus &H80 (&H52
                                        ' + &H80 = &HD2), and byte 0 is the CMU address.
                                        Response82(2) = &HD2
                                        SendCuResponse(Response82)
                                        ' Bit 0 of ControlStatus_2 is cleared only after the reply
                                        ' has gone out.
                                        ControlStatus_2 = ControlStatus_2 And &HFE
                                    Else
                                        DebugRTS(DebugTypes.Low)
                                        DebugRTS(DebugTypes.High)
                                        DebugDisplay(R, "82 Receive Frame Length")
                                        Port.Purge()
                                    End If

                                ' Sixteen bytes after the trim are required. Byte 0 of Response83
                                ' is forced to &HF before every send.
                                Case &H53
                                    'MOIC
                                    If (UBound(R) = &HF) Then
                                        Response83(0) = &HF
                                        SendCuResponse(Response83)
                                        ReDim Preserve R(UBound(Command83))
                                        R.CopyTo(Command83, 0)
                                        Command83Ready = True
                                    Else
                                        DebugRTS(DebugTypes.Low)
                                        DebugRTS(DebugTypes.High)
                                        DebugDisplay(R, "83 Receive Frame Length")
                                        Port.Purge()
                                    End If

                                Case &H3C
                                    'TESTI
                                    If (UBound(R) = &H2) Then
                                        ' Unlike the SIU version, byte 3 always echoes the
                                        ' address, which is &HF here.
                                        Response60(0) = R(0)
                                        Response60(3) = R(0)
                                        SendCuResponse(Response60)
                                    Else
                                        DebugRTS(DebugTypes.Low)
                                        DebugRTS(DebugTypes.High)
                                        DebugDisplay(R, "60 Receive Frame Length")
                                        Port.Purge()
                                    End If

                                ' Three bytes after the trim are required, and the cabinet model
                                ' only decides which reply buffer is used.
                                Case &H50
                                    'TESTS
                                    If (UBound(R) = &H2) Then
                                        ' ITS cabinets get their own test reply; every other
                                        ' non-TS2 model gets the ATC reply.
                                        If (CabinetModel = CabinetType.ITS) Then
                                            Response80CmuIts(0) = R(0)
                                            SendCuResponse(Response80CmuIts)
                                        Else
                                            Response80CmuAtc(0) = R(0)
                                            SendCuResponse(Response80CmuAtc)
                                        End If
                                    Else
                                        DebugRTS(DebugTypes.Low)
                                        DebugRTS(DebugTypes.High)
                                        DebugDisplay(R, "80 Receive Frame Length")
                                        Port.Purge()
                                    End If

                                Case &H3D
                                    'MOPWC TS2
                                    If (UBound(R) = &HF) Then
                                        ' Byte 0 is fixed at &HF, the only address that reaches
                                        ' this block.
                                        Response61(0) = &HF
                                        SendCuResponse(Response61)
                                        ReDim Preserve R(UBound(Command61))
                                        R.CopyTo(Command61, 0)
                                        Command61Ready = True
                                    Else
                                        DebugRTS(DebugTypes.Low)
                                        DebugRTS(DebugTypes.High)
                                        DebugDisplay(R, "61 Receive Frame Length")
                                        Port.Purge()
                                    End If

                                ' SOPLED frames are three bytes after the trim. No frame is
                                ' stored, and the reply's first three bytes are set before each
                                ' send.
                                Case &H41
                                    'SOPLED
                                    If (UBound(R) = &H2) Then
                                        Response65(0) = &HF
                                        Response65(0) = &HF
                                        Response65(1) = &H83
                                        ' As for &H52, byte 2 is the command byte plus &H80: &H41
                                        ' + &H80 = &HC1.
                                        Response65(2) = &HC1
                                        SendCuResponse(Response65)
                                        ' Clearing bit 0 keeps every other bit: &H07 becomes &H06,
                                        ' and a value that is already even stays unchanged.
                                        ControlStatus_2 = ControlStatus_2 And &HFE
                                    Else
                                        DebugRTS(DebugTypes.Low)
                                        DebugRTS(DebugTypes.High)
                                        DebugDisplay(R, "65 Receive Frame Length")
                                        Port.Purge()
                                    End If
                                ' Any other command byte to the CMU is purged and reported, and
                                ' the frame length is not examined.
                                Case Else

                                    Port.Purge()
                                    DebugRTS(DebugTypes.Low)
                                    DebugRTS(DebugTypes.High)
                                    DebugDisplay(R, "CMU ?? Receive Frame Length")
                            End Select
                        End If
                    End If

                    ' This check runs after both the SIU and CMU blocks for every non-TS2 frame.
                    ' An &H42 frame to &HFF has therefore already passed through the SIU block,
                    ' and here it is stored with no reply.
                    If R(2) = &H42 Then

                        ' For any other address, an &H42 frame is ignored at this point with no
                        ' reply, report or purge.
                        If Max = &HFF Then
                            ' UBound 9 is ten bytes after the trim, the only length accepted for
                            ' this command.
                            If (UBound(R) = &H9) Then
                                ' CopyTo needs Command66 to hold at least the ten bytes, because
                                ' this frame is not resized first. The flag is raised after the
                                ' copy.
                                R.CopyTo(Command66, 0)
                                Command66Ready = True
                            Else
                                DebugRTS(DebugTypes.Low)
                                DebugRTS(DebugTypes.High)
                                DebugDisplay(R, "66 Receive Frame Length")
                                Port.Purge()
                            End If
                        End If
                    End If
                End If
            End If

            ' Cancellation is checked once per pass, after the frame is handled. A frame already
            ' read is therefore always answered before the worker stops.
            If BgwSB1Listener.CancellationPending Then
                ' Marks the run as cancelled, which RunWorkerCompleted sees in its Cancelled
                ' property.
                e.Cancel = True
                ' Leaving the loop returns from DoWork, after which BackgroundWorker raises
                ' RunWorkerCompleted.
                Exit While
            End If

        End While
    End Sub

#End Region

#End Region

End Class
