' Repaints the status indicators of several units on a form from received byte buffers, using the
' indexed control arrays on Module_ControlArray1. Each routine tests single bits (or, for one
' block, bit pairs) at fixed buffer positions and sets the matching shape's FillStyle, or a signal
' marker's visibility. Before each update it checks a parallel checkbox array at the same index,
' and a checked box leaves that control untouched. The PaintBIUn routines also OR in the module's
' CallBiun and MMULogicBiun arrays and skip those blocks when PlayLogMode is set. The Rsp and Det
' routines use the buffer alone. Routines for the same unit write to shared shape arrays, so
' whichever runs last decides any index they both cover.
Imports Microsoft.VisualBasic.PowerPacks

Partial Module ModuleSiuForms
    ''' <summary>
    ''' Reads bytes 3 to 10 of Tfbuffer, so the array must reach index 10. In PlayLogMode it stops
    ''' after the signal block and reads only bytes 3 to 8.
    ''' </summary>
    Public Sub PaintBIU2(ByVal Tfbuffer() As Byte)

        Dim I, i2 As Integer
        Dim B As Integer

        ' Each of bytes 3 to 8 holds four 2-bit fields, giving 6 × 4 = 24 markers in all,
        ' TfSignalOff indices 24 to 47. For example, i2 = 1 and I = 2 read byte 4 with mask 48 and
        ' drive marker 30.
        For i2 = 0 To 5
            ' The mask restarts at binary 11 for each byte, so every field tests two adjacent bits
            ' rather than one.
            B = 3
            For I = 0 To 3
                If Not Module_ControlArray1.chkTfBiuCh((i2 * 4) + I + 24).Checked Then
                    ' And yields an Integer, and If treats any nonzero result as true. The marker
                    ' is therefore hidden if either bit of the pair is set and shown only when
                    ' both bits are clear.
                    If (Tfbuffer(i2 + 3) And B) Then
                        Module_ControlArray1.TfSignalOff((i2 * 4) + I + 24).Visible = False
                    Else
                        Module_ControlArray1.TfSignalOff((i2 * 4) + I + 24).Visible = True
                    End If
                End If
                ' The mask moves up two bits per step: 3, 12, 48, 192. The value 768 left after
                ' the last field is never used, because the mask is reset for the next byte.
                B = B * 4
            Next I
        Next i2

        ' During log playback the CallBiu2 and MMULogicBiu2 flags are not merged in. Every misc
        ' and opto shape therefore keeps its previous fill.
        If PlayLogMode Then Exit Sub

        B = 1
        For I = 0 To 7
            If Not Module_ControlArray1.chkBIU2Misc(I).Checked Then
                If (Tfbuffer(9) And B) Or CallBiu2(I) Or MMULogicBiu2(I) Then
                    ' The fill style is set from the numeric code -1 when the condition holds and
                    ' -2 otherwise. The same pair of codes is used for every shape in this module.
                    CType(Module_ControlArray1.shpBIU2Misc(I), SimpleShape).FillStyle = CType(-1, FillStyle)
                Else
                    CType(Module_ControlArray1.shpBIU2Misc(I), SimpleShape).FillStyle = CType(-2, FillStyle)
                End If
            End If
            B = B * 2

        Next I
        B = 1

        ' Only seven bits of byte 10 are used, bits 0 to 6, driving misc shapes 8 to 14.
        For I = 0 To 6
            If Not Module_ControlArray1.chkBIU2Misc(I + 8).Checked Then
                If (Tfbuffer(10) And B) Or CallBiu2(I + 8) Or MMULogicBiu2(I + 8) Then
                    CType(Module_ControlArray1.shpBIU2Misc(I + 8), SimpleShape).FillStyle = CType(-1, FillStyle)
                Else
                    CType(Module_ControlArray1.shpBIU2Misc(I + 8), SimpleShape).FillStyle = CType(-2, FillStyle)
                End If
            End If
            B = B * 2

        Next I

        ' Misc shapes 15 to 22 have no buffer bit here and are driven by the flag arrays alone, at
        ' indices 15 to 22.
        For I = 0 To 7

            If Not Module_ControlArray1.chkBIU2Misc(I + 15).Checked Then
                If CallBiu2(I + 15) Or MMULogicBiu2(I + 15) Then
                    CType(Module_ControlArray1.shpBIU2Misc(I + 15), SimpleShape).FillStyle = CType(-1, FillStyle)
                Else
                    CType(Module_ControlArray1.shpBIU2Misc(I + 15), SimpleShape).FillStyle = CType(-2, FillStyle)
                End If
            End If

        Next I

        ' The opto shapes continue the flag numbering: opto 0 to 3 read flag indices 23 to 26.
        For I = 0 To 3

            If Not Module_ControlArray1.chkBIU2Opto(I).Checked Then
                If CallBiu2(I + 23) Or MMULogicBiu2(I + 23) Then
                    CType(Module_ControlArray1.shpBIU2Opto(I), SimpleShape).FillStyle = CType(-1, FillStyle)
                Else
                    CType(Module_ControlArray1.shpBIU2Opto(I), SimpleShape).FillStyle = CType(-2, FillStyle)
                End If
            End If

        Next I

    End Sub

    ''' <summary>
    ''' Reads bytes 4 to 7 of Tfbuffer, so the array must reach index 7. It ignores PlayLogMode and
    ''' the flag arrays and leaves the signal markers alone.
    ''' </summary>
    Public Sub PaintBIU2Rsp(ByVal Tfbuffer() As Byte)

        Dim I As Integer
        Dim B As Integer

        ' The mask starts at 2, so bit 0 of byte 4 is skipped and bits 1 to 7 drive misc shapes 0
        ' to 6. For example, I = 3 tests mask 16.
        B = 2
        For I = 0 To 6

            If Not Module_ControlArray1.chkBIU2Misc(I).Checked Then
                If (Tfbuffer(4) And B) Then
                    CType(Module_ControlArray1.shpBIU2Misc(I), SimpleShape).FillStyle = CType(-1, FillStyle)
                Else
                    CType(Module_ControlArray1.shpBIU2Misc(I), SimpleShape).FillStyle = CType(-2, FillStyle)
                End If
            End If
            B = B * 2

        Next I

        ' Byte 5, bits 0 to 7, drives misc shapes 8 to 15.
        B = 1
        For I = 0 To 7

            If Not Module_ControlArray1.chkBIU2Misc(I + 8).Checked Then
                If (Tfbuffer(5) And B) Then
                    CType(Module_ControlArray1.shpBIU2Misc(I + 8), SimpleShape).FillStyle = CType(-1, FillStyle)
                Else
                    CType(Module_ControlArray1.shpBIU2Misc(I + 8), SimpleShape).FillStyle = CType(-2, FillStyle)
                End If
            End If
            B = B * 2

        Next I

        ' Byte 6, bits 0 to 7, drives misc shapes 15 to 22.
        B = 1
        For I = 0 To 7

            If Not Module_ControlArray1.chkBIU2Misc(I + 15).Checked Then
                If (Tfbuffer(6) And B) Then
                    CType(Module_ControlArray1.shpBIU2Misc(I + 15), SimpleShape).FillStyle = CType(-1, FillStyle)
                Else
                    CType(Module_ControlArray1.shpBIU2Misc(I + 15), SimpleShape).FillStyle = CType(-2, FillStyle)
                End If
            End If
            B = B * 2

        Next I

        ' Only the low four bits of byte 7 are used, one per opto shape.
        B = 1
        For I = 0 To 3

            If Not Module_ControlArray1.chkBIU2Opto(I).Checked Then
                If (Tfbuffer(7) And B) Then
                    CType(Module_ControlArray1.shpBIU2Opto(I), SimpleShape).FillStyle = CType(-1, FillStyle)
                Else
                    CType(Module_ControlArray1.shpBIU2Opto(I), SimpleShape).FillStyle = CType(-2, FillStyle)
                End If
            End If
            B = B * 2

        Next I

    End Sub

    ''' <summary>
    ''' Reads up to Tfbuffer index 10 in the first block. Unlike PaintBIU2, the flag arrays here are
    ''' indexed from 0 for misc shape 15, so flag k pairs with shape k + 15.
    ''' </summary>
    Public Sub PaintBIU3(ByVal Tfbuffer() As Byte)

        Dim I, i2 As Integer
        Dim B As Integer

        B = 1
        ' Both the byte and the mask advance with I. For example, I = 2 tests mask 4 in
        ' Tfbuffer(5).
        For I = 0 To 7
            If Not Module_ControlArray1.chkBIU3Misc(I).Checked Then
                If (Tfbuffer(I + 3) And B) Then
                    CType(Module_ControlArray1.shpBIU3Misc(I), SimpleShape).FillStyle = CType(-1, FillStyle)
                Else
                    CType(Module_ControlArray1.shpBIU3Misc(I), SimpleShape).FillStyle = CType(-2, FillStyle)
                End If
            End If
            B = B * 2
        Next I

        ' Same pattern shifted by one byte: I = 0 tests bit 0 of byte 4, and I = 6 tests bit 6 of
        ' byte 10. The results go to misc shapes 8 to 14.
        B = 1
        For I = 0 To 6
            If Not Module_ControlArray1.chkBIU3Misc(I + 8).Checked Then
                If (Tfbuffer(I + 3 + 1) And B) Then
                    CType(Module_ControlArray1.shpBIU3Misc(I + 8), SimpleShape).FillStyle = CType(-1, FillStyle)
                Else
                    CType(Module_ControlArray1.shpBIU3Misc(I + 8), SimpleShape).FillStyle = CType(-2, FillStyle)
                End If
            End If
            B = B * 2
        Next I

        ' In playback mode the remaining blocks are skipped, leaving misc shapes 15 to 46 and the
        ' optos unchanged.
        If PlayLogMode Then Exit Sub
        ' Bytes 5, 6 and 7 each supply eight bits for 24 shapes, misc 15 to 38. For example, i2 =
        ' 2 and I = 5 test mask 32 in byte 7 together with flag 21 and shape 36.
        For i2 = 0 To 2
            B = 1
            For I = 0 To 7
                If Not Module_ControlArray1.chkBIU3Misc(i2 * 8 + I + 15).Checked Then
                    If (Tfbuffer(i2 + 3 + 2) And B) Or CallBiu3(i2 * 8 + I) Or MMULogicBiu3(i2 * 8 + I) Then
                        CType(Module_ControlArray1.shpBIU3Misc(i2 * 8 + I + 15), SimpleShape).FillStyle = CType(-1, FillStyle)
                    Else
                        CType(Module_ControlArray1.shpBIU3Misc(i2 * 8 + I + 15), SimpleShape).FillStyle = CType(-2, FillStyle)
                    End If
                End If
                B = B * 2
            Next I
        Next i2

        ' Misc shapes 39 to 46 come from flags 24 to 31 only, with no buffer bit.
        For I = 0 To 7
            If Not Module_ControlArray1.chkBIU3Misc(I + 39).Checked Then
                If CallBiu3(I + 24) Or MMULogicBiu3(I + 24) Then
                    CType(Module_ControlArray1.shpBIU3Misc(I + 39), SimpleShape).FillStyle = CType(-1, FillStyle)
                Else
                    CType(Module_ControlArray1.shpBIU3Misc(I + 39), SimpleShape).FillStyle = CType(-2, FillStyle)
                End If
            End If

        Next I

        ' Opto shapes 0 to 3 read flags 32 to 35, continuing the flag numbering after the misc
        ' block.
        For I = 0 To 3
            If Not Module_ControlArray1.chkBIU3Opto(I).Checked Then
                If CallBiu3(I + 32) Or MMULogicBiu3(I + 32) Then
                    CType(Module_ControlArray1.shpBIU3Opto(I), SimpleShape).FillStyle = CType(-1, FillStyle)
                Else
                    CType(Module_ControlArray1.shpBIU3Opto(I), SimpleShape).FillStyle = CType(-2, FillStyle)
                End If
            End If
        Next I

    End Sub

    ''' <summary>
    ''' Needs Tfbuffer through index 7. Misc shapes 0 to 14 are not touched. Bytes 3 to 6 map one
    ''' bit each onto misc shapes 15 to 46 in consecutive runs of eight.
    ''' </summary>
    Public Sub PaintBIU3Rsp(ByVal Tfbuffer() As Byte)

        Dim I As Integer
        Dim B As Integer

        B = 1
        For I = 0 To 7
            If Not Module_ControlArray1.chkBIU3Misc(I + 15).Checked Then
                If (Tfbuffer(3) And B) Then
                    CType(Module_ControlArray1.shpBIU3Misc(I + 15), SimpleShape).FillStyle = CType(-1, FillStyle)
                Else
                    CType(Module_ControlArray1.shpBIU3Misc(I + 15), SimpleShape).FillStyle = CType(-2, FillStyle)
                End If
            End If
            B = B * 2
        Next I

        B = 1
        For I = 0 To 7
            If Not Module_ControlArray1.chkBIU3Misc(I + 23).Checked Then
                If (Tfbuffer(4) And B) Then
                    CType(Module_ControlArray1.shpBIU3Misc(I + 23), SimpleShape).FillStyle = CType(-1, FillStyle)
                Else
                    CType(Module_ControlArray1.shpBIU3Misc(I + 23), SimpleShape).FillStyle = CType(-2, FillStyle)
                End If
            End If
            B = B * 2
        Next I

        B = 1
        For I = 0 To 7
            If Not Module_ControlArray1.chkBIU3Misc(I + 31).Checked Then
                If (Tfbuffer(5) And B) Then
                    CType(Module_ControlArray1.shpBIU3Misc(I + 31), SimpleShape).FillStyle = CType(-1, FillStyle)
                Else
                    CType(Module_ControlArray1.shpBIU3Misc(I + 31), SimpleShape).FillStyle = CType(-2, FillStyle)
                End If
            End If
            B = B * 2
        Next I

        B = 1
        For I = 0 To 7
            If Not Module_ControlArray1.chkBIU3Misc(I + 39).Checked Then
                If (Tfbuffer(6) And B) Then
                    CType(Module_ControlArray1.shpBIU3Misc(I + 39), SimpleShape).FillStyle = CType(-1, FillStyle)
                Else
                    CType(Module_ControlArray1.shpBIU3Misc(I + 39), SimpleShape).FillStyle = CType(-2, FillStyle)
                End If
            End If
            B = B * 2
        Next I

        B = 1
        ' Only bits 0 to 3 of byte 7 are used, one per opto shape.
        For I = 0 To 3
            If Not Module_ControlArray1.chkBIU3Opto(I).Checked Then
                If (Tfbuffer(7) And B) Then
                    CType(Module_ControlArray1.shpBIU3Opto(I), SimpleShape).FillStyle = CType(-1, FillStyle)
                Else
                    CType(Module_ControlArray1.shpBIU3Opto(I), SimpleShape).FillStyle = CType(-2, FillStyle)
                End If
            End If
            B = B * 2
        Next I

    End Sub

    ''' <summary>
    ''' Same layout and buffer positions as PaintBIU3, applied to the BIU4 control arrays and the
    ''' CallBiu4 and MMULogicBiu4 flags.
    ''' </summary>
    Public Sub PaintBIU4(ByVal Tfbuffer() As Byte)

        Dim I, i2 As Integer
        Dim B As Integer

        B = 1
        For I = 0 To 7
            If Not Module_ControlArray1.chkBIU4Misc(I).Checked Then
                If (Tfbuffer(I + 3) And B) Then
                    CType(Module_ControlArray1.shpBIU4Misc(I), SimpleShape).FillStyle = CType(-1, FillStyle)
                Else
                    CType(Module_ControlArray1.shpBIU4Misc(I), SimpleShape).FillStyle = CType(-2, FillStyle)
                End If
            End If
            B = B * 2
        Next I

        B = 1
        For I = 0 To 6
            If Not Module_ControlArray1.chkBIU4Misc(I + 8).Checked Then
                If (Tfbuffer(I + 3 + 1) And B) Then
                    CType(Module_ControlArray1.shpBIU4Misc(I + 8), SimpleShape).FillStyle = CType(-1, FillStyle)
                Else
                    CType(Module_ControlArray1.shpBIU4Misc(I + 8), SimpleShape).FillStyle = CType(-2, FillStyle)
                End If
            End If
            B = B * 2
        Next I

        ' Exiting here also skips the opto block below, not just the flag-driven misc shapes.
        If PlayLogMode Then Exit Sub
        For i2 = 0 To 2
            B = 1
            For I = 0 To 7
                If Not Module_ControlArray1.chkBIU4Misc(i2 * 8 + I + 15).Checked Then
                    If (Tfbuffer(i2 + 3 + 2) And B) Or CallBiu4(i2 * 8 + I) Or MMULogicBiu4(i2 * 8 + I) Then
                        CType(Module_ControlArray1.shpBIU4Misc(i2 * 8 + I + 15), SimpleShape).FillStyle = CType(-1, FillStyle)
                    Else
                        CType(Module_ControlArray1.shpBIU4Misc(i2 * 8 + I + 15), SimpleShape).FillStyle = CType(-2, FillStyle)
                    End If
                End If
                B = B * 2
            Next I
        Next i2

        ' Flags 24 to 31 drive misc shapes 39 to 46 without a buffer bit.
        For I = 0 To 7
            If Not Module_ControlArray1.chkBIU4Misc(I + 39).Checked Then
                If CallBiu4(I + 24) Or MMULogicBiu4(I + 24) Then
                    CType(Module_ControlArray1.shpBIU4Misc(I + 39), SimpleShape).FillStyle = CType(-1, FillStyle)
                Else
                    CType(Module_ControlArray1.shpBIU4Misc(I + 39), SimpleShape).FillStyle = CType(-2, FillStyle)
                End If
            End If
        Next I

        For I = 0 To 3
            If Not Module_ControlArray1.chkBIU4Opto(I).Checked Then
                If CallBiu4(I + 32) Or MMULogicBiu4(I + 32) Then
                    CType(Module_ControlArray1.shpBIU4Opto(I), SimpleShape).FillStyle = CType(-1, FillStyle)
                Else
                    CType(Module_ControlArray1.shpBIU4Opto(I), SimpleShape).FillStyle = CType(-2, FillStyle)
                End If
            End If
        Next I

    End Sub

    ''' <summary>
    ''' Mirrors PaintBIU3Rsp for the BIU4 arrays. Bytes 3 to 6 drive misc shapes 15 to 46, and the
    ''' low nibble of byte 7 drives the optos.
    ''' </summary>
    Public Sub PaintBIU4Rsp(ByVal Tfbuffer() As Byte)

        Dim I As Integer
        Dim B As Integer

        B = 1
        For I = 0 To 7
            If Not Module_ControlArray1.chkBIU4Misc(I + 15).Checked Then
                If (Tfbuffer(3) And B) Then
                    CType(Module_ControlArray1.shpBIU4Misc(I + 15), SimpleShape).FillStyle = CType(-1, FillStyle)
                Else
                    CType(Module_ControlArray1.shpBIU4Misc(I + 15), SimpleShape).FillStyle = CType(-2, FillStyle)
                End If
            End If
            B = B * 2
        Next I

        B = 1
        For I = 0 To 7
            If Not Module_ControlArray1.chkBIU4Misc(I + 23).Checked Then
                If (Tfbuffer(4) And B) Then
                    CType(Module_ControlArray1.shpBIU4Misc(I + 23), SimpleShape).FillStyle = CType(-1, FillStyle)
                Else
                    CType(Module_ControlArray1.shpBIU4Misc(I + 23), SimpleShape).FillStyle = CType(-2, FillStyle)
                End If
            End If
            B = B * 2
        Next I

        B = 1
        For I = 0 To 7
            If Not Module_ControlArray1.chkBIU4Misc(I + 31).Checked Then
                If (Tfbuffer(5) And B) Then
                    CType(Module_ControlArray1.shpBIU4Misc(I + 31), SimpleShape).FillStyle = CType(-1, FillStyle)
                Else
                    CType(Module_ControlArray1.shpBIU4Misc(I + 31), SimpleShape).FillStyle = CType(-2, FillStyle)
                End If
            End If
            B = B * 2
        Next I

        B = 1
        For I = 0 To 7
            If Not Module_ControlArray1.chkBIU4Misc(I + 39).Checked Then
                If (Tfbuffer(6) And B) Then
                    CType(Module_ControlArray1.shpBIU4Misc(I + 39), SimpleShape).FillStyle = CType(-1, FillStyle)
                Else
                    CType(Module_ControlArray1.shpBIU4Misc(I + 39), SimpleShape).FillStyle = CType(-2, FillStyle)
                End If
            End If
            B = B * 2
        Next I

        B = 1
        For I = 0 To 3
            If Not Module_ControlArray1.chkBIU4Opto(I).Checked Then
                If (Tfbuffer(7) And B) Then
                    CType(Module_ControlArray1.shpBIU4Opto(I), SimpleShape).FillStyle = CType(-1, FillStyle)
                Else
                    CType(Module_ControlArray1.shpBIU4Opto(I), SimpleShape).FillStyle = CType(-2, FillStyle)
                End If
            End If
            B = B * 2
        Next I

    End Sub

    ''' <summary>
    ''' Needs only DetBuffer index 3. The low four bits of that byte drive misc shapes 0 to 3.
    ''' </summary>
    Public Sub PaintBIU9(ByVal DetBuffer() As Byte)
        '9 - Detector BIU status
        Dim I As Integer
        Dim B As Integer

        B = 1
        For I = 0 To 3
            If Not Module_ControlArray1.chkBIU9Misc(I).Checked Then
                If (DetBuffer(3) And B) Then
                    CType(Module_ControlArray1.shpBIU9Misc(I), SimpleShape).FillStyle = CType(-1, FillStyle)
                Else
                    CType(Module_ControlArray1.shpBIU9Misc(I), SimpleShape).FillStyle = CType(-2, FillStyle)
                End If
            End If
            B = B * 2
        Next I

        ' Unlike the earlier routines, playback mode skips only this block. The opto loop below
        ' still runs when PlayLogMode is set.
        If Not PlayLogMode Then

            ' Flags 0 to 15 drive misc shapes 15 to 30, the same shapes that PaintBIU9Det sets
            ' from buffer bits.
            For I = 0 To 15
                If Not Module_ControlArray1.chkBIU9Misc(I + 15).Checked Then
                    If CallBiu9(I) Or MMULogicBiu9(I) Then
                        CType(Module_ControlArray1.shpBIU9Misc(I + 15), SimpleShape).FillStyle = CType(-1, FillStyle)
                    Else
                        CType(Module_ControlArray1.shpBIU9Misc(I + 15), SimpleShape).FillStyle = CType(-2, FillStyle)
                    End If
                End If
            Next I

        End If

        ' The optos read flags 16 to 19, which follow directly after the 16 misc flags.
        For I = 0 To 3
            If Not Module_ControlArray1.chkBIU9Opto(I).Checked Then
                If CallBiu9(I + 16) Or MMULogicBiu9(I + 16) Then
                    CType(Module_ControlArray1.shpBIU9Opto(I), SimpleShape).FillStyle = CType(-1, FillStyle)
                Else
                    CType(Module_ControlArray1.shpBIU9Opto(I), SimpleShape).FillStyle = CType(-2, FillStyle)
                End If
            End If
        Next I

    End Sub

    ''' <summary>
    ''' Needs DetBuffer through index 35 and 36. It writes only misc shapes 15 to 30, so calling it
    ''' after PaintBIU9 replaces the flag-driven fills with buffer bits.
    ''' </summary>
    Public Sub PaintBIU9Det(ByVal DetBuffer() As Byte)
        '9 - Detector BIU status
        Dim I As Integer
        Dim B As Integer

        B = 1
        For I = 0 To 7
            If Not Module_ControlArray1.chkBIU9Misc(I + 15).Checked Then
                If (DetBuffer(35) And B) Then
                    CType(Module_ControlArray1.shpBIU9Misc(I + 15), SimpleShape).FillStyle = CType(-1, FillStyle)
                Else
                    CType(Module_ControlArray1.shpBIU9Misc(I + 15), SimpleShape).FillStyle = CType(-2, FillStyle)
                End If
            End If
            B = B * 2
        Next I
        B = 1
        For I = 0 To 7
            If Not Module_ControlArray1.chkBIU9Misc(I + 23).Checked Then
                If (DetBuffer(36) And B) Then
                    CType(Module_ControlArray1.shpBIU9Misc(I + 23), SimpleShape).FillStyle = CType(-1, FillStyle)
                Else
                    CType(Module_ControlArray1.shpBIU9Misc(I + 23), SimpleShape).FillStyle = CType(-2, FillStyle)
                End If
            End If
            B = B * 2
        Next I

    End Sub

    ''' <summary>
    ''' Same structure as PaintBIU9 for the BIU10 arrays. Bits 0 to 3 of DetBuffer(3) drive misc
    ''' shapes 0 to 3.
    ''' </summary>
    Public Sub PaintBIU10(ByVal DetBuffer() As Byte)
        '10 - Detector BIU status
        Dim I As Integer
        Dim B As Integer

        B = 1
        For I = 0 To 3
            If Not Module_ControlArray1.chkBIU10Misc(I).Checked Then
                If (DetBuffer(3) And B) Then
                    CType(Module_ControlArray1.shpBIU10Misc(I), SimpleShape).FillStyle = CType(-1, FillStyle)
                Else
                    CType(Module_ControlArray1.shpBIU10Misc(I), SimpleShape).FillStyle = CType(-2, FillStyle)
                End If
            End If
            B = B * 2
        Next I

        ' Only the flag-driven misc block is skipped during playback. Misc shapes 15 to 30 keep
        ' their previous fill.
        If Not PlayLogMode Then

            For I = 0 To 15
                If Not Module_ControlArray1.chkBIU10Misc(I + 15).Checked Then
                    If CallBiu10(I) Or MMULogicBiu10(I) Then
                        CType(Module_ControlArray1.shpBIU10Misc(I + 15), SimpleShape).FillStyle = CType(-1, FillStyle)
                    Else
                        CType(Module_ControlArray1.shpBIU10Misc(I + 15), SimpleShape).FillStyle = CType(-2, FillStyle)
                    End If
                End If
            Next I

        End If

        ' The opto shapes use flags 16 to 19 and are updated even in playback mode.
        For I = 0 To 3
            If Not Module_ControlArray1.chkBIU10Opto(I).Checked Then
                If CallBiu10(I + 16) Or MMULogicBiu10(I + 16) Then
                    CType(Module_ControlArray1.shpBIU10Opto(I), SimpleShape).FillStyle = CType(-1, FillStyle)
                Else
                    CType(Module_ControlArray1.shpBIU10Opto(I), SimpleShape).FillStyle = CType(-2, FillStyle)
                End If
            End If
        Next I


    End Sub

End Module
