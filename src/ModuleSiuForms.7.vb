' Repaints the status indicator shapes on the forms from received byte buffers and from Call/MMU
' logic arrays, one bit per shape. Each routine walks the bits least-significant first with a
' doubling mask. A SimpleShape turns solid when its bit is set and transparent when it is clear,
' and any shape whose matching checkbox is checked is left alone. The BIU routines read fixed
' bytes 3, 35 and 36, while the SIU routines read inputs 0 to 59 except 55 from a byte offset and
' may first OR one configured low-frequency detector bit into the caller's buffer. For BIU11 and
' BIU12, the Det and non-Det routines both write Misc shapes 15 to 30, so whichever is called last
' sets their fill.
Option Compare Text

Imports Microsoft.VisualBasic.PowerPacks

Partial Module ModuleSiuForms

    ''' <summary>
    ''' Bit k of DetBuffer(35) drives Misc shape 15+k and bit k of DetBuffer(36) drives shape 23+k,
    ''' so the two bytes cover shapes 15 to 30 and the buffer must hold at least 37 bytes.
    ''' </summary>
    Sub PaintBIU10Det(ByVal DetBuffer() As Byte)
        Dim bitCount As Integer
        Dim mask As Integer

        mask = 1
        For bitCount = 0 To 7
            ' A checked box skips the shape entirely, so its last fill stays as it was instead of
            ' following the buffer.
            If chkBIU10Misc(bitCount + 15).Checked = False Then
                ' Byte And Integer yields an Integer that converts to Boolean, so any nonzero
                ' result counts as set; for example, byte value 20 with mask 4 gives 4, so shape
                ' 17 goes solid.
                If DetBuffer(35) And mask Then
                    CType(shpBIU10Misc(bitCount + 15), SimpleShape).FillStyle = FillStyle.Solid
                Else
                    CType(shpBIU10Misc(bitCount + 15), SimpleShape).FillStyle = FillStyle.Transparent
                End If
            End If
            ' Doubling steps the mask through 1, 2, 4 up to 128 in step with bitCount, reading
            ' bits from least significant up.
            mask = mask * 2
        Next bitCount


        ' The mask restarts at 1 for the second byte, whose bits continue the shape numbering at
        ' 23.
        mask = 1
        For bitCount = 0 To 7
            If chkBIU10Misc(bitCount + 23).Checked = False Then
                If DetBuffer(36) And mask Then
                    CType(shpBIU10Misc(bitCount + 23), SimpleShape).FillStyle = FillStyle.Solid
                Else
                    CType(shpBIU10Misc(bitCount + 23), SimpleShape).FillStyle = FillStyle.Transparent
                End If
            End If
            mask = mask * 2
        Next bitCount

    End Sub

    ''' <summary>
    ''' Only byte 3 of DetBuffer is read here; the remaining shapes come from the CallBiu11 and
    ''' MMULogicBiu11 arrays, entries 0 to 19.
    ''' </summary>
    Sub PaintBIU11(ByVal DetBuffer() As Byte)
        Dim bitCount As Integer
        Dim mask As Integer

        mask = 1
        ' The low four bits of byte 3 light Misc shapes 0 to 3, and bits 4 to 7 are ignored.
        For bitCount = 0 To 3
            If chkBIU11Misc(bitCount).Checked = False Then
                If DetBuffer(3) And mask Then
                    CType(shpBIU11Misc(bitCount), SimpleShape).FillStyle = FillStyle.Solid
                Else
                    CType(shpBIU11Misc(bitCount), SimpleShape).FillStyle = FillStyle.Transparent
                End If
            End If
            mask = mask * 2
        Next bitCount

        ' Skipped in play-log mode, so Misc shapes 15 to 30 then keep whatever PaintBIU11Det last
        ' painted from bytes 35 and 36.
        If PlayLogMode = False Then
            For bitCount = 0 To 15
                If chkBIU11Misc(bitCount + 15).Checked = False Then
                    ' Entry n of either array lights shape n+15; the index written as bitCount +
                    ' 16 - 1 matches the checkbox index bitCount + 15.
                    If CallBiu11(bitCount) Or MMULogicBiu11(bitCount) Then
                        CType(shpBIU11Misc(bitCount + 16 - 1), SimpleShape).FillStyle = FillStyle.Solid
                    Else
                        CType(shpBIU11Misc(bitCount + 16 - 1), SimpleShape).FillStyle = FillStyle.Transparent
                    End If
                End If
            Next bitCount
        End If

        ' Opto shapes use array entries 16 to 19 and are painted in every mode, including
        ' play-log.
        For bitCount = 0 To 3
            If chkBIU11Opto(bitCount).Checked = False Then
                If CallBiu11(bitCount + 16) Or MMULogicBiu11(bitCount + 16) Then
                    CType(shpBIU11Opto(bitCount), SimpleShape).FillStyle = FillStyle.Solid
                Else
                    CType(shpBIU11Opto(bitCount), SimpleShape).FillStyle = FillStyle.Transparent
                End If
            End If
        Next bitCount

    End Sub

    ''' <summary>
    ''' Uses the same byte-to-shape layout as PaintBIU10Det on the BIU11 shapes, and shares shapes
    ''' 15 to 30 with the array-driven loop in PaintBIU11.
    ''' </summary>
    Sub PaintBIU11Det(ByVal DetBuffer() As Byte)
        Dim bitCount As Integer
        Dim mask As Integer

        mask = 1
        For bitCount = 0 To 7
            If chkBIU11Misc(bitCount + 15).Checked = False Then
                If DetBuffer(35) And mask Then
                    CType(shpBIU11Misc(bitCount + 16 - 1), SimpleShape).FillStyle = FillStyle.Solid
                Else
                    CType(shpBIU11Misc(bitCount + 16 - 1), SimpleShape).FillStyle = FillStyle.Transparent
                End If
            End If
            mask = mask * 2
        Next bitCount


        mask = 1
        For bitCount = 0 To 7
            If chkBIU11Misc(bitCount + 23).Checked = False Then
                If DetBuffer(36) And mask Then
                    CType(shpBIU11Misc(bitCount + 23), SimpleShape).FillStyle = FillStyle.Solid
                Else
                    CType(shpBIU11Misc(bitCount + 23), SimpleShape).FillStyle = FillStyle.Transparent
                End If
            End If
            mask = mask * 2
        Next bitCount

    End Sub
    ''' <summary>
    ''' Mirrors PaintBIU11 on the BIU12 controls and the CallBiu12/MMULogicBiu12 arrays, with the
    ''' same index layout and play-log rule.
    ''' </summary>
    Sub PaintBIU12(ByVal DetBuffer() As Byte)
        Dim bitCount As Integer
        Dim mask As Integer

        mask = 1
        For bitCount = 0 To 3
            If chkBIU12Misc(bitCount).Checked = False Then
                If DetBuffer(3) And mask Then
                    CType(shpBIU12Misc(bitCount), SimpleShape).FillStyle = FillStyle.Solid
                Else
                    CType(shpBIU12Misc(bitCount), SimpleShape).FillStyle = FillStyle.Transparent
                End If
            End If
            mask = mask * 2
        Next bitCount

        If PlayLogMode = False Then
            For bitCount = 0 To 15
                If chkBIU12Misc(bitCount + 15).Checked = False Then
                    If CallBiu12(bitCount) Or MMULogicBiu12(bitCount) Then
                        CType(shpBIU12Misc(bitCount + 16 - 1), SimpleShape).FillStyle = FillStyle.Solid
                    Else
                        CType(shpBIU12Misc(bitCount + 16 - 1), SimpleShape).FillStyle = FillStyle.Transparent
                    End If
                End If
            Next bitCount
        End If

        For bitCount = 0 To 3
            If chkBIU12Opto(bitCount).Checked = False Then
                If CallBiu12(bitCount + 16) Or MMULogicBiu12(bitCount + 16) Then
                    CType(shpBIU12Opto(bitCount), SimpleShape).FillStyle = FillStyle.Solid
                Else
                    CType(shpBIU12Opto(bitCount), SimpleShape).FillStyle = FillStyle.Transparent
                End If
            End If
        Next bitCount

    End Sub

    ''' <summary>
    ''' Mirrors PaintBIU11Det for BIU12: bits of bytes 35 and 36 drive Misc shapes 15 to 30, the
    ''' same shapes PaintBIU12 fills from the arrays.
    ''' </summary>
    Sub PaintBIU12Det(ByVal DetBuffer() As Byte)
        Dim bitCount As Integer
        Dim mask As Integer

        mask = 1
        For bitCount = 0 To 7
            If chkBIU12Misc(bitCount + 15).Checked = False Then
                If DetBuffer(35) And mask Then
                    CType(shpBIU12Misc(bitCount + 16 - 1), SimpleShape).FillStyle = FillStyle.Solid
                Else
                    CType(shpBIU12Misc(bitCount + 16 - 1), SimpleShape).FillStyle = FillStyle.Transparent
                End If
            End If
            mask = mask * 2
        Next bitCount


        mask = 1
        For bitCount = 0 To 7
            If chkBIU12Misc(bitCount + 23).Checked = False Then
                If DetBuffer(36) And mask Then
                    CType(shpBIU12Misc(bitCount + 23), SimpleShape).FillStyle = FillStyle.Solid
                Else
                    CType(shpBIU12Misc(bitCount + 23), SimpleShape).FillStyle = FillStyle.Transparent
                End If
            End If
            mask = mask * 2
        Next bitCount

    End Sub

    ''' <summary>
    ''' Each input index lights both an SIU1led and a Det1led shape with the same index; input n
    ''' reads bit n Mod 8 of byte n \ 8 + modifier and is also lit when CallSIU1(n) is True.
    ''' </summary>
    Sub PaintSIU1InputBalls(ByVal Inbuffer() As Byte)
        Dim k As Integer
        Dim m As Integer
        Dim x As Integer
        Dim modifier As Integer
        Dim polarity As Boolean

        polarity = False
        ' Modifier is the offset of the first input byte: 3 normally and 1 when CommMode is
        ' SiuDirect, so the same input maps to a byte two positions earlier in that mode.
        modifier = 3

        If CommMode = CommModeType.SiuDirect Then
            modifier = 1
        End If

        'Low frequency detector routing
        If (My.Settings.LastCmuLFEnable = True) AndAlso (My.Settings.LastCmuLFSiu1 = 9) Then
            ' Routing applies only when the LF feature is enabled with LastCmuLFSiu1 set to 9, and
            ' never during log playback, so replayed buffers are shown unaltered.
            If PlayLogMode = False Then
                ' Polarity is True when the bFTRCoil bit of ControlStatus_1 is clear; the routed
                ' bit is forced on only when this matches the saved LastCmuLFPolarity.
                If (ControlStatus_1 And bFTRCoil) = 0 Then
                    polarity = True
                End If
                If My.Settings.LastCmuLFPolarity = polarity Then
                    ' LastCmuLFIo1 \ 8 picks the byte above offset modifier, and Mod 8 picks the bit. For
                    ' example, 13 sets bit 5 (value 32) of Inbuffer(1 + modifier). This writes into the
                    ' caller's array, so the routed bit is still set after this returns.
                    Select Case My.Settings.LastCmuLFIo1 Mod 8
                        Case 0
                            Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + modifier) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + modifier) Or 1
                        Case 1
                            Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + modifier) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + modifier) Or 2
                        Case 2
                            Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + modifier) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + modifier) Or 4
                        Case 3
                            Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + modifier) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + modifier) Or 8
                        Case 4
                            Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + modifier) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + modifier) Or 16
                        Case 5
                            Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + modifier) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + modifier) Or 32
                        Case 6
                            Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + modifier) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + modifier) Or 64
                        Case 7
                            Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + modifier) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + modifier) Or 128
                    End Select
                End If
            End If
        End If

        ' Six full bytes cover inputs 0 to 47; for example, with modifier 3, input 19 (m 2, k 3)
        ' tests mask 8 in Inbuffer(5).
        For m = 0 To 5  'IIN 1 thru 48
            x = 1
            For k = 0 To 7
                If chkSIU1(m * 8 + k).Checked = False Then
                    ' And binds tighter than Or, so this is (byte And x) Or CInt(CallSIU1(...));
                    ' CInt(True) is -1, which makes the whole value nonzero and lights the input
                    ' whatever the buffer bit is.
                    If Inbuffer(m + modifier) And x Or CInt(CallSIU1(m * 8 + k)) Then
                        CType(SIU1led(m * 8 + k), SimpleShape).FillStyle = FillStyle.Solid
                        CType(Det1led(m * 8 + k), SimpleShape).FillStyle = FillStyle.Solid
                    Else
                        CType(SIU1led(m * 8 + k), SimpleShape).FillStyle = FillStyle.Transparent
                        CType(Det1led(m * 8 + k), SimpleShape).FillStyle = FillStyle.Transparent
                    End If
                End If

                x = x * 2
            Next k
        Next m

        ' After the For loop ends, m holds 6, so this pass reads byte 6 + modifier for inputs 48
        ' to 54; only seven bits are used, and input 55 is not painted here.
        x = 1
        For k = 0 To 6
            If chkSIU1(m * 8 + k).Checked = False Then
                If Inbuffer(m + modifier) And x Or CInt(CallSIU1(m * 8 + k)) Then
                    CType(SIU1led(m * 8 + k), SimpleShape).FillStyle = FillStyle.Solid
                    CType(Det1led(m * 8 + k), SimpleShape).FillStyle = FillStyle.Solid
                Else
                    CType(SIU1led(m * 8 + k), SimpleShape).FillStyle = FillStyle.Transparent
                    CType(Det1led(m * 8 + k), SimpleShape).FillStyle = FillStyle.Transparent
                End If
            End If
            x = x * 2
        Next k


        x = 1
        ' Inputs 56 to 59 come from the low four bits of byte 7 + modifier, addressed by k
        ' directly instead of by m * 8 + k.
        For k = 56 To 59
            If chkSIU1(k).Checked = False Then
                If Inbuffer(7 + modifier) And x Or CInt(CallSIU1(k)) Then
                    CType(SIU1led(k), SimpleShape).FillStyle = FillStyle.Solid
                    CType(Det1led(k), SimpleShape).FillStyle = FillStyle.Solid
                Else
                    CType(SIU1led(k), SimpleShape).FillStyle = FillStyle.Transparent
                    CType(Det1led(k), SimpleShape).FillStyle = FillStyle.Transparent
                End If
            End If
            x = x * 2
        Next k

    End Sub

    ''' <summary>
    ''' Uses the same layout as PaintSIU1InputBalls for the SIU2 and Det2 shapes, except that the
    ''' byte offset is fixed at 3 whatever CommMode is, and routing applies when LastCmuLFSiu1 is
    ''' 10.
    ''' </summary>
    Sub PaintSIU2InputBalls(ByVal Inbuffer() As Byte)
        Dim k As Integer
        Dim m As Integer
        Dim x As Integer
        Dim polarity As Boolean

        ' Polarity starts True and flips to False when bFTRCoil is set, giving the same result as
        ' the SIU1 test written the other way round.
        polarity = True

        'Low frequency detector routing
        If (My.Settings.LastCmuLFEnable = True) AndAlso (My.Settings.LastCmuLFSiu1 = 10) Then
            If PlayLogMode = False Then
                If (ControlStatus_1 And bFTRCoil) = bFTRCoil Then
                    polarity = False
                End If
                If My.Settings.LastCmuLFPolarity = polarity Then
                    ' Sets bit LastCmuLFIo1 Mod 8 of Inbuffer(LastCmuLFIo1 \ 8 + 3) in the
                    ' caller's array; for example, 21 ORs 32 into Inbuffer(5).
                    Select Case My.Settings.LastCmuLFIo1 Mod 8
                        Case 0
                            Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) Or 1
                        Case 1
                            Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) Or 2
                        Case 2
                            Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) Or 4
                        Case 3
                            Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) Or 8
                        Case 4
                            Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) Or 16
                        Case 5
                            Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) Or 32
                        Case 6
                            Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) Or 64
                        Case 7
                            Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) Or 128
                    End Select
                End If
            End If
        End If

        For m = 0 To 5  'IIN 1 thru 48
            x = 1
            For k = 0 To 7
                If chkSIU2(m * 8 + k).Checked = False Then
                    If Inbuffer(m + 3) And x Or CInt(CallSIU2(m * 8 + k)) Then
                        CType(SIU2led(m * 8 + k), SimpleShape).FillStyle = FillStyle.Solid
                        CType(Det2led(m * 8 + k), SimpleShape).FillStyle = FillStyle.Solid
                    Else
                        CType(SIU2led(m * 8 + k), SimpleShape).FillStyle = FillStyle.Transparent
                        CType(Det2led(m * 8 + k), SimpleShape).FillStyle = FillStyle.Transparent
                    End If
                End If

                x = x * 2
            Next k
        Next m

        x = 1
        ' m is 6 after the loop above, so this reads Inbuffer(9) for inputs 48 to 54.
        For k = 0 To 6
            If chkSIU2(m * 8 + k).Checked = False Then
                If Inbuffer(m + 3) And x Or CInt(CallSIU2(m * 8 + k)) Then
                    CType(SIU2led(m * 8 + k), SimpleShape).FillStyle = FillStyle.Solid
                    CType(Det2led(m * 8 + k), SimpleShape).FillStyle = FillStyle.Solid
                Else
                    CType(SIU2led(m * 8 + k), SimpleShape).FillStyle = FillStyle.Transparent
                    CType(Det2led(m * 8 + k), SimpleShape).FillStyle = FillStyle.Transparent
                End If
            End If
            x = x * 2
        Next k

        x = 1
        For k = 56 To 59
            If chkSIU2(k).Checked = False Then
                ' Byte 10 is 7 + 3, the same fixed offset the earlier loops use through m + 3.
                If Inbuffer(10) And x Or CInt(CallSIU2(k)) Then
                    CType(SIU2led(k), SimpleShape).FillStyle = FillStyle.Solid
                    CType(Det2led(k), SimpleShape).FillStyle = FillStyle.Solid
                Else
                    CType(SIU2led(k), SimpleShape).FillStyle = FillStyle.Transparent
                    CType(Det2led(k), SimpleShape).FillStyle = FillStyle.Transparent
                End If
            End If
            x = x * 2
        Next k

    End Sub
End Module
