' Turns status bytes from SIU and BIU units into the checked state of module-level check box
' arrays, and writes a millisecond counter into outgoing buffers. In each buffer, byte 0 picks the
' unit and the set of boxes, and the payload starts at byte 3, read least significant bit first.
' The SIU channel boxes for codes 1 and 3 are also filtered through the shared Command55_1 and
' Command55_3 byte arrays. A code with no matching Case changes no boxes, while AddMC writes zeros
' for such a code. No method checks buffer length.
Partial Module ModuleSiuForms
    ''' <summary>
    ''' Sets or clears every box the code in Inbuffer(0) covers, so boxes reflect only the current
    ''' buffer and nothing carries over from earlier calls. Codes 1 and 3 read up to Inbuffer(10),
    ''' and so do codes 9 to 13. Code 20 reads only up to Inbuffer(9). A shorter array raises an
    ''' index error partway through, and any boxes already updated keep their new state.
    ''' </summary>
    Public Sub SiuSetChkBoxes(ByVal Inbuffer() As Byte)
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        ' Codes 1 and 3 fill channel, opto and misc boxes, with the channel bits masked. Codes 9
        ' to 13 and 20 copy raw bits into chkSIU1 to chkSIU5. Codes 2 and 4 to 8, and every code
        ' not listed, do nothing.
        Select Case Inbuffer(0)
            ' Layout for code 1: bytes 3 to 7 map to chkSiuCh(0..39). Byte 8 bits 0-4 map to
            ' chkSiuCh(40..44), bits 5-6 to chkSIU1OutMisc(0..1) and bit 7 to chkSiuCh(45). Byte 9
            ' bits 0-1 map to chkSiuCh(46..47) and bits 2-6 to chkSIU1OutMisc(2..6). Byte 10 bits
            ' 0-3 map to chkSIU1OutOpto(0..3).
            Case 1
                i = 0
                Do
                    k = 1
                    j = 0
                    Do
                        ' Not binds tighter than And, so a box is checked only when its bit is set
                        ' in Inbuffer and clear in Command55_1 at the same index. For example,
                        ' with Inbuffer(3)=&H0F, Command55_1(3)=&H05 and k=2, the result is &H0F
                        ' And &HFA And 2 = 2, so chkSiuCh(1) is checked. With k=1 the result is 0.
                        If CBool(Inbuffer(i + 3) And Not (Command55_1(i + 3)) And k) Then
                            chkSiuCh(i * 8 + j).Checked = True
                        Else
                            chkSiuCh(i * 8 + j).Checked = False
                        End If
                        k = k * 2
                        j += 1
                    Loop While (j <= 7)
                    i += 1
                Loop While (i <= 4)
                ' The outer loop exits with i=5, so i+3 now points at byte 8 and i*8+j continues
                ' the numbering at chkSiuCh(40).
                k = 1
                j = 0
                Do
                    If CBool(Inbuffer(i + 3) And Not (Command55_1(i + 3)) And k) Then
                        chkSiuCh(i * 8 + j).Checked = True
                    Else
                        chkSiuCh(i * 8 + j).Checked = False
                    End If
                    k = k * 2
                    j += 1
                Loop While (j <= 4)
                ' Bit 7 of byte 8 belongs to a channel, but bits 5 and 6 sit between it and bits
                ' 0-4, so it gets its own test. It goes to index 45, right after the five boxes
                ' set above.
                If CBool((Inbuffer(i + 3)) And Not (Command55_1(i + 3)) And (128)) Then
                    chkSiuCh(45).Checked = True
                Else
                    chkSiuCh(45).Checked = False
                End If
                k = 1
                ' i becomes 6, so this reads byte 9. Its two low bits land on fixed indexes 46 and
                ' 47, which are not computed from i.
                i += 1
                j = 0
                Do
                    If CBool(Inbuffer(i + 3) And Not (Command55_1(i + 3)) And k) Then
                        chkSiuCh(46 + j).Checked = True
                    Else
                        chkSiuCh(46 + j).Checked = False
                    End If
                    k = k * 2
                    j += 1
                Loop While (j <= 1)
                k = 1
                j = 0
                Do
                    ' Byte 10 is tested without Command55_1, so the opto boxes show the raw bits
                    ' 0-3.
                    If CBool(Inbuffer(10) And k) Then
                        chkSIU1OutOpto(j).Checked = True
                    Else
                        chkSIU1OutOpto(j).Checked = False
                    End If
                    k = k * 2
                    j += 1
                Loop While (j <= 3)
                ' Starting k at 32 skips bits 0-4 of byte 8, which went to channels above. Two
                ' passes read bits 5 and 6, and bit 7 was already used for chkSiuCh(45).
                k = 32
                j = 0
                Do
                    If CBool(Inbuffer(8) And Not (Command55_1(8)) And k) Then
                        chkSIU1OutMisc(j).Checked = True
                    Else
                        chkSIU1OutMisc(j).Checked = False
                    End If
                    k = k * 2
                    j += 1
                Loop While (j <= 1)
                ' Starting k at 4 skips the channel bits 0-1 of byte 9. Five passes read bits 2 to
                ' 6 into chkSIU1OutMisc(2..6), and bit 7 of byte 9 is not read.
                k = 4
                j = 0
                Do
                    If CBool(Inbuffer(9) And Not (Command55_1(9)) And k) Then
                        chkSIU1OutMisc(j + 2).Checked = True
                    Else
                        chkSIU1OutMisc(j + 2).Checked = False
                    End If
                    k = k * 2
                    j += 1
                Loop While (j <= 4)
            ' Same layout as code 1, but filtered by Command55_3 and shifted by 48, so it fills
            ' chkSiuCh(48..95). The chkSiuCh array needs at least 96 elements for this branch.
            Case 3
                i = 0
                Do
                    k = 1
                    j = 0
                    Do
                        If CBool(Inbuffer(i + 3) And Not (Command55_3(i + 3)) And k) Then
                            chkSiuCh(i * 8 + j + 48).Checked = True
                        Else
                            chkSiuCh(i * 8 + j + 48).Checked = False
                        End If
                        k = k * 2
                        j += 1
                    Loop While (j <= 7)
                    i += 1
                Loop While (i <= 4)
                ' Here i is 5 again, so byte 8 bits 0-4 fill chkSiuCh(88..92).
                k = 1
                j = 0
                Do
                    If CBool(Inbuffer(i + 3) And Not (Command55_3(i + 3)) And k) Then
                        chkSiuCh(i * 8 + j + 48).Checked = True
                    Else
                        chkSiuCh(i * 8 + j + 48).Checked = False
                    End If
                    k = k * 2
                    j += 1
                Loop While (j <= 4)
                ' Bit 7 of byte 8 goes to 93, which is 45+48 and keeps the same offset as code 1.
                If CBool(Inbuffer(i + 3) And Not (Command55_3(i + 3)) And (128)) Then
                    chkSiuCh(93).Checked = True
                Else
                    chkSiuCh(93).Checked = False
                End If
                k = 1
                i += 1
                j = 0
                Do
                    ' With i=6, bits 0-1 of byte 9 land on chkSiuCh(94) and chkSiuCh(95).
                    If CBool(Inbuffer(i + 3) And Not (Command55_3(i + 3)) And k) Then
                        chkSiuCh(46 + j + 48).Checked = True
                    Else
                        chkSiuCh(46 + j + 48).Checked = False
                    End If
                    k = k * 2
                    j += 1
                Loop While (j <= 1)
                k = 1
                j = 0
                Do
                    ' Byte 10 is read unmasked here too, into the second unit's opto boxes.
                    If CBool(Inbuffer(10) And k) Then
                        chkSIU2OutOpto(j).Checked = True
                    Else
                        chkSIU2OutOpto(j).Checked = False
                    End If
                    k = k * 2
                    j += 1
                Loop While (j <= 3)
                k = 32
                j = 0
                Do
                    ' Bits 5-6 of byte 8, then bits 2-6 of byte 9 below, fill chkSIU2OutMisc(0..6)
                    ' with the Command55_3 mask applied.
                    If CBool(Inbuffer(8) And Not (Command55_3(8)) And k) Then
                        chkSIU2OutMisc(j).Checked = True
                    Else
                        chkSIU2OutMisc(j).Checked = False
                    End If
                    k = k * 2
                    j += 1
                Loop While (j <= 1)
                k = 4
                j = 0
                Do
                    If CBool(Inbuffer(9) And Not (Command55_3(9)) And k) Then
                        chkSIU2OutMisc(j + 2).Checked = True
                    Else
                        chkSIU2OutMisc(j + 2).Checked = False
                    End If
                    k = k * 2
                    j += 1
                Loop While (j <= 4)
            ' Unmasked copy: bytes 3 to 9 give 56 boxes, chkSIU1(0..55), bit by bit. The tail
            ' below adds four more, for 60 in all.
            Case 9
                i = 0
                Do
                    k = 1
                    j = 0
                    Do
                        If CBool(Inbuffer(i + 3) And k) Then
                            chkSIU1(i * 8 + j).Checked = True
                        Else
                            chkSIU1(i * 8 + j).Checked = False
                        End If
                        k = k * 2
                        j += 1
                    Loop While (j <= 7)
                    i += 1
                Loop While (i <= 6)
                ' The loop left i=7, so this reads bits 0-3 of byte 10 into chkSIU1(56..59). Bits
                ' 4-7 of byte 10 are ignored.
                k = 1
                j = 0
                Do
                    If CBool(Inbuffer(i + 3) And k) Then
                        chkSIU1(i * 8 + j).Checked = True
                    Else
                        chkSIU1(i * 8 + j).Checked = False
                    End If
                    k = k * 2
                    j += 1
                Loop While (j <= 3)
            ' Same 60-bit layout as code 9, but the target is chkSIU2.
            Case 10
                i = 0
                Do
                    k = 1
                    j = 0
                    Do
                        If CBool(Inbuffer(i + 3) And k) Then
                            chkSIU2(i * 8 + j).Checked = True
                        Else
                            chkSIU2(i * 8 + j).Checked = False
                        End If
                        k = k * 2
                        j += 1
                    Loop While (j <= 7)
                    i += 1
                Loop While (i <= 6)
                k = 1
                j = 0
                Do
                    If CBool(Inbuffer(i + 3) And k) Then
                        chkSIU2(i * 8 + j).Checked = True
                    Else
                        chkSIU2(i * 8 + j).Checked = False
                    End If
                    k = k * 2
                    j += 1
                Loop While (j <= 3)
            ' Same 60-bit layout as code 9, but the target is chkSIU3.
            Case 11
                i = 0
                Do
                    k = 1
                    j = 0
                    Do
                        If CBool(Inbuffer(i + 3) And k) Then
                            chkSIU3(i * 8 + j).Checked = True
                        Else
                            chkSIU3(i * 8 + j).Checked = False
                        End If
                        k = k * 2
                        j += 1
                    Loop While (j <= 7)
                    i += 1
                Loop While (i <= 6)
                k = 1
                j = 0
                Do
                    If CBool(Inbuffer(i + 3) And k) Then
                        chkSIU3(i * 8 + j).Checked = True
                    Else
                        chkSIU3(i * 8 + j).Checked = False
                    End If
                    k = k * 2
                    j += 1
                Loop While (j <= 3)
            ' Same 60-bit layout as code 9, but the target is chkSIU4.
            Case 12
                i = 0
                Do
                    k = 1
                    j = 0
                    Do
                        If CBool(Inbuffer(i + 3) And k) Then
                            chkSIU4(i * 8 + j).Checked = True
                        Else
                            chkSIU4(i * 8 + j).Checked = False
                        End If
                        k = k * 2
                        j += 1
                    Loop While (j <= 7)
                    i += 1
                Loop While (i <= 6)
                k = 1
                j = 0
                Do
                    If CBool(Inbuffer(i + 3) And k) Then
                        chkSIU4(i * 8 + j).Checked = True
                    Else
                        chkSIU4(i * 8 + j).Checked = False
                    End If
                    k = k * 2
                    j += 1
                Loop While (j <= 3)
            ' Same 60-bit layout as code 9, but the target is chkSIU5.
            Case 13
                i = 0
                Do
                    k = 1
                    j = 0
                    Do
                        If CBool(Inbuffer(i + 3) And k) Then
                            chkSIU5(i * 8 + j).Checked = True
                        Else
                            chkSIU5(i * 8 + j).Checked = False
                        End If
                        k = k * 2
                        j += 1
                    Loop While (j <= 7)
                    i += 1
                Loop While (i <= 6)
                k = 1
                j = 0
                Do
                    If CBool(Inbuffer(i + 3) And k) Then
                        chkSIU5(i * 8 + j).Checked = True
                    Else
                        chkSIU5(i * 8 + j).Checked = False
                    End If
                    k = k * 2
                    j += 1
                Loop While (j <= 3)
            ' Writes the same chkSIU1 boxes as code 9, but only bytes 3 to 9, so chkSIU1(56..59)
            ' keep their previous state and byte 10 is never read.
            Case 20
                i = 0
                Do
                    k = 1
                    j = 0
                    Do
                        If CBool(Inbuffer(i + 3) And k) Then
                            chkSIU1(i * 8 + j).Checked = True
                        Else
                            chkSIU1(i * 8 + j).Checked = False
                        End If
                        k = k * 2
                        j += 1
                    Loop While (j <= 7)
                    i += 1
                Loop While (i <= 6)
            ' These codes are listed but have no body, so a buffer with one of them changes no
            ' boxes.
            Case 2
            Case 4
            Case 5
            Case 6
            Case 7
            Case 8
        End Select
    End Sub

    ''' <summary>
    ''' Writes the low 32 bits of the counter chosen by OutBuffer(0) into OutBuffer(Offset) through
    ''' OutBuffer(Offset+3), most significant byte first. The caller must set byte 0 before calling,
    ''' and the array must reach index Offset+3. The writes land in the caller's array.
    ''' </summary>
    Public Sub AddMC(ByRef OutBuffer() As Byte, ByVal Offset As Integer)
        Dim i As Integer
        Dim Temp As ULong

        ' Codes 1 and 5 share one counter, and codes 3 and 6 share another. Codes 2, 4, 7, 8 and
        ' any unlisted code leave Temp at its default of 0, so four zero bytes are written.
        Select Case OutBuffer(0)
            Case 1, 5
                Temp = MillisecondCounter_1
            Case 3, 6
                Temp = MillisecondCounter_3
            Case 9
                Temp = MillisecondCounter_9
            Case 10
                Temp = MillisecondCounter_10
            Case 11
                Temp = MillisecondCounter_11
            Case 12
                Temp = MillisecondCounter_12
            Case 13
                Temp = MillisecondCounter_13
            Case 20
                Temp = MillisecondCounter_20
            Case 2
            Case 4
            Case 7
            Case 8
        End Select

        ' The loop takes byte i of Temp and stores it at Offset+3-i, which gives big-endian order.
        ' For example, Temp=&H12345678 with Offset=4 writes OutBuffer(4..7) = &H12, &H34, &H56,
        ' &H78. Bits above 31 are dropped, so a larger counter wraps in the output.
        For i = 0 To 3
            OutBuffer(Offset + 3 - i) = CByte((Temp >> (i * 8)) And CULng(&HFFS))
        Next
    End Sub

    ''' <summary>
    ''' Sets or clears the BIU boxes for the code in ChkBuffer(0). Unlike the SIU decoder, no mask
    ''' array is applied, so each box shows its bit as received. Codes 0 to 3 read up to
    ''' ChkBuffer(9), and codes 8 to 11 read up to ChkBuffer(6).
    ''' </summary>
    Public Sub BiuSetChkBoxes(ByVal ChkBuffer() As Byte)
        Dim j As Integer
        Dim i As Integer
        ' Codes 0 and 1 split their bits between the shared chkTfBiuCh array and per-unit Misc and
        ' Opto boxes. Codes 2 and 3 fill only Misc and Opto boxes. Codes 8 to 11 fill only Misc
        ' boxes, and every other code changes nothing.
        Select Case ChkBuffer(0)
            ' Layout for code 0: byte 3 maps to chkTfBiuCh(0..7) and byte 4 bits 0-6 to
            ' chkTfBiuCh(8..14). Byte 5 maps to chkTfBiuCh(15..22) and byte 6 bit 0 to
            ' chkTfBiuCh(23). The rest of byte 6 and bytes 7 and 8 map to chkBIU1Misc(0..22), and
            ' byte 9 bits 0-3 map to chkBIU1Opto(0..3).
            Case 0
                j = 1
                For i = 0 To 7
                    If CBool(ChkBuffer(3) And j) Then
                        chkTfBiuCh(i).Checked = True
                    Else
                        chkTfBiuCh(i).Checked = False
                    End If
                    j *= 2
                Next
                j = 1
                ' Only bits 0-6 of byte 4 are read, so bit 7 is ignored and the numbering picks up
                ' at 15 with byte 5.
                For i = 0 To 6
                    If CBool(ChkBuffer(4) And j) Then
                        chkTfBiuCh(i + 8).Checked = True
                    Else
                        chkTfBiuCh(i + 8).Checked = False
                    End If
                    j *= 2
                Next
                j = 1
                For i = 0 To 7
                    If CBool(ChkBuffer(5) And j) Then
                        chkTfBiuCh(i + 15).Checked = True
                    Else
                        chkTfBiuCh(i + 15).Checked = False
                    End If
                    j *= 2
                Next
                ' After For i = 0 To 7 finishes, i holds 8, so i+15 is 23. This line depends on
                ' that exit value: changing the loop above changes which box gets bit 0 of byte 6.
                If CBool(ChkBuffer(6) And 1) Then
                    chkTfBiuCh(i + 15).Checked = True
                Else
                    chkTfBiuCh(i + 15).Checked = False
                End If

                ' Starting j at 2 skips bit 0, which went to chkTfBiuCh(23) above. Seven passes
                ' read bits 1 to 7 into chkBIU1Misc(0..6).
                j = 2
                For i = 0 To 6
                    If CBool(ChkBuffer(6) And j) Then
                        chkBIU1Misc(i).Checked = True
                    Else
                        chkBIU1Misc(i).Checked = False
                    End If
                    j *= 2
                Next
                j = 1
                For i = 0 To 7
                    If CBool(ChkBuffer(7) And j) Then
                        chkBIU1Misc(i + 7).Checked = True
                    Else
                        chkBIU1Misc(i + 7).Checked = False
                    End If
                    j *= 2
                Next
                j = 1
                For i = 0 To 7
                    If CBool(ChkBuffer(8) And j) Then
                        chkBIU1Misc(i + 15).Checked = True
                    Else
                        chkBIU1Misc(i + 15).Checked = False
                    End If
                    j *= 2
                Next
                j = 1
                ' Only the low four bits of byte 9 are read, into the four opto boxes. Bits 4-7
                ' are ignored.
                For i = 0 To 3
                    If CBool(ChkBuffer(9) And j) Then
                        chkBIU1Opto(i).Checked = True
                    Else
                        chkBIU1Opto(i).Checked = False
                    End If
                    j *= 2
                Next

            ' Same layout as code 0, shifted by 24 in chkTfBiuCh: byte 3 maps to 24..31, byte 4
            ' bits 0-6 to 32..38, and byte 5 to 39..46. The Misc and Opto bits go to the BIU2
            ' boxes.
            Case 1
                j = 1
                For i = 0 To 7
                    If CBool(ChkBuffer(3) And j) Then
                        chkTfBiuCh(i + 24).Checked = True
                    Else
                        chkTfBiuCh(i + 24).Checked = False
                    End If
                    j *= 2
                Next
                j = 1
                For i = 0 To 6
                    If CBool(ChkBuffer(4) And j) Then
                        chkTfBiuCh(i + 32).Checked = True
                    Else
                        chkTfBiuCh(i + 32).Checked = False
                    End If
                    j *= 2
                Next
                j = 1
                For i = 0 To 7
                    If CBool(ChkBuffer(5) And j) Then
                        chkTfBiuCh(i + 39).Checked = True
                    Else
                        chkTfBiuCh(i + 39).Checked = False
                    End If
                    j *= 2
                Next
                ' The loop leaves i at 8 here too, so this is chkTfBiuCh(47), the last of the
                ' second block of 24.
                If CBool(ChkBuffer(6) And 1) Then
                    chkTfBiuCh(i + 39).Checked = True
                Else
                    chkTfBiuCh(i + 39).Checked = False
                End If

                j = 2
                For i = 0 To 6
                    If CBool(ChkBuffer(6) And j) Then
                        chkBIU2Misc(i).Checked = True
                    Else
                        chkBIU2Misc(i).Checked = False
                    End If
                    j *= 2
                Next
                j = 1
                For i = 0 To 7
                    If CBool(ChkBuffer(7) And j) Then
                        chkBIU2Misc(i + 7).Checked = True
                    Else
                        chkBIU2Misc(i + 7).Checked = False
                    End If
                    j *= 2
                Next
                j = 1
                For i = 0 To 7
                    If CBool(ChkBuffer(8) And j) Then
                        chkBIU2Misc(i + 15).Checked = True
                    Else
                        chkBIU2Misc(i + 15).Checked = False
                    End If
                    j *= 2
                Next
                j = 1
                For i = 0 To 3
                    If CBool(ChkBuffer(9) And j) Then
                        chkBIU2Opto(i).Checked = True
                    Else
                        chkBIU2Opto(i).Checked = False
                    End If
                    j *= 2
                Next

            ' Layout for code 2, with no chkTfBiuCh boxes: bytes 3 to 8 fill chkBIU3Misc(0..46),
            ' except bit 7 of byte 4, which is skipped. Byte 9 bits 0-3 fill chkBIU3Opto.
            Case 2
                j = 1
                For i = 0 To 7
                    If CBool(ChkBuffer(3) And j) Then
                        chkBIU3Misc(i).Checked = True
                    Else
                        chkBIU3Misc(i).Checked = False
                    End If
                    j *= 2
                Next
                j = 1
                ' As in the other branches, byte 4 gives only seven boxes, so byte 5 starts at
                ' index 15.
                For i = 0 To 6
                    If CBool(ChkBuffer(4) And j) Then
                        chkBIU3Misc(i + 8).Checked = True
                    Else
                        chkBIU3Misc(i + 8).Checked = False
                    End If
                    j *= 2
                Next
                j = 1
                For i = 0 To 7
                    If CBool(ChkBuffer(5) And j) Then
                        chkBIU3Misc(i + 15).Checked = True
                    Else
                        chkBIU3Misc(i + 15).Checked = False
                    End If
                    j *= 2
                Next
                j = 1
                For i = 0 To 7
                    If CBool(ChkBuffer(6) And j) Then
                        chkBIU3Misc(i + 23).Checked = True
                    Else
                        chkBIU3Misc(i + 23).Checked = False
                    End If
                    j *= 2
                Next
                j = 1
                For i = 0 To 7
                    If CBool(ChkBuffer(7) And j) Then
                        chkBIU3Misc(i + 31).Checked = True
                    Else
                        chkBIU3Misc(i + 31).Checked = False
                    End If
                    j *= 2
                Next
                j = 1
                For i = 0 To 7
                    If CBool(ChkBuffer(8) And j) Then
                        chkBIU3Misc(i + 39).Checked = True
                    Else
                        chkBIU3Misc(i + 39).Checked = False
                    End If
                    j *= 2
                Next
                j = 1
                For i = 0 To 3
                    If CBool(ChkBuffer(9) And j) Then
                        chkBIU3Opto(i).Checked = True
                    Else
                        chkBIU3Opto(i).Checked = False
                    End If
                    j *= 2
                Next


            ' Same layout as code 2, written to chkBIU4Misc and chkBIU4Opto.
            Case 3
                j = 1
                For i = 0 To 7
                    If CBool(ChkBuffer(3) And j) Then
                        chkBIU4Misc(i).Checked = True
                    Else
                        chkBIU4Misc(i).Checked = False
                    End If
                    j *= 2
                Next
                j = 1
                For i = 0 To 6
                    If CBool(ChkBuffer(4) And j) Then
                        chkBIU4Misc(i + 8).Checked = True
                    Else
                        chkBIU4Misc(i + 8).Checked = False
                    End If
                    j *= 2
                Next
                j = 1
                For i = 0 To 7
                    If CBool(ChkBuffer(5) And j) Then
                        chkBIU4Misc(i + 15).Checked = True
                    Else
                        chkBIU4Misc(i + 15).Checked = False
                    End If
                    j *= 2
                Next
                j = 1
                For i = 0 To 7
                    If CBool(ChkBuffer(6) And j) Then
                        chkBIU4Misc(i + 23).Checked = True
                    Else
                        chkBIU4Misc(i + 23).Checked = False
                    End If
                    j *= 2
                Next
                j = 1
                For i = 0 To 7
                    If CBool(ChkBuffer(7) And j) Then
                        chkBIU4Misc(i + 31).Checked = True
                    Else
                        chkBIU4Misc(i + 31).Checked = False
                    End If
                    j *= 2
                Next
                j = 1
                For i = 0 To 7
                    If CBool(ChkBuffer(8) And j) Then
                        chkBIU4Misc(i + 39).Checked = True
                    Else
                        chkBIU4Misc(i + 39).Checked = False
                    End If
                    j *= 2
                Next
                j = 1
                For i = 0 To 3
                    If CBool(ChkBuffer(9) And j) Then
                        chkBIU4Opto(i).Checked = True
                    Else
                        chkBIU4Opto(i).Checked = False
                    End If
                    j *= 2
                Next


            ' Code 8 reads only bytes 3 to 6, giving 31 boxes in chkBIU9Misc(0..30), with bit 7 of
            ' byte 4 skipped. No opto boxes are set.
            Case 8
                j = 1
                For i = 0 To 7
                    If CBool(ChkBuffer(3) And j) Then
                        chkBIU9Misc(i).Checked = True
                    Else
                        chkBIU9Misc(i).Checked = False
                    End If
                    j *= 2
                Next
                j = 1
                For i = 0 To 6
                    If CBool(ChkBuffer(4) And j) Then
                        chkBIU9Misc(i + 8).Checked = True
                    Else
                        chkBIU9Misc(i + 8).Checked = False
                    End If
                    j *= 2
                Next
                j = 1
                For i = 0 To 7
                    If CBool(ChkBuffer(5) And j) Then
                        chkBIU9Misc(i + 15).Checked = True
                    Else
                        chkBIU9Misc(i + 15).Checked = False
                    End If
                    j *= 2
                Next
                j = 1
                For i = 0 To 7
                    If CBool(ChkBuffer(6) And j) Then
                        chkBIU9Misc(i + 23).Checked = True
                    Else
                        chkBIU9Misc(i + 23).Checked = False
                    End If
                    j *= 2
                Next

            ' Same four-byte layout as code 8, written to chkBIU10Misc.
            Case 9
                j = 1
                For i = 0 To 7
                    If CBool(ChkBuffer(3) And j) Then
                        chkBIU10Misc(i).Checked = True
                    Else
                        chkBIU10Misc(i).Checked = False
                    End If
                    j *= 2
                Next
                j = 1
                For i = 0 To 6
                    If CBool(ChkBuffer(4) And j) Then
                        chkBIU10Misc(i + 8).Checked = True
                    Else
                        chkBIU10Misc(i + 8).Checked = False
                    End If
                    j *= 2
                Next
                j = 1
                For i = 0 To 7
                    If CBool(ChkBuffer(5) And j) Then
                        chkBIU10Misc(i + 15).Checked = True
                    Else
                        chkBIU10Misc(i + 15).Checked = False
                    End If
                    j *= 2
                Next
                j = 1
                For i = 0 To 7
                    If CBool(ChkBuffer(6) And j) Then
                        chkBIU10Misc(i + 23).Checked = True
                    Else
                        chkBIU10Misc(i + 23).Checked = False
                    End If
                    j *= 2
                Next

            ' Same four-byte layout as code 8, written to chkBIU11Misc.
            Case 10
                j = 1
                For i = 0 To 7
                    If CBool(ChkBuffer(3) And j) Then
                        chkBIU11Misc(i).Checked = True
                    Else
                        chkBIU11Misc(i).Checked = False
                    End If
                    j *= 2
                Next
                j = 1
                For i = 0 To 6
                    If CBool(ChkBuffer(4) And j) Then
                        chkBIU11Misc(i + 8).Checked = True
                    Else
                        chkBIU11Misc(i + 8).Checked = False
                    End If
                    j *= 2
                Next
                j = 1
                For i = 0 To 7
                    If CBool(ChkBuffer(5) And j) Then
                        chkBIU11Misc(i + 15).Checked = True
                    Else
                        chkBIU11Misc(i + 15).Checked = False
                    End If
                    j *= 2
                Next
                j = 1
                For i = 0 To 7
                    If CBool(ChkBuffer(6) And j) Then
                        chkBIU11Misc(i + 23).Checked = True
                    Else
                        chkBIU11Misc(i + 23).Checked = False
                    End If
                    j *= 2
                Next

            ' Same four-byte layout as code 8, written to chkBIU12Misc.
            Case 11
                j = 1
                For i = 0 To 7
                    If CBool(ChkBuffer(3) And j) Then
                        chkBIU12Misc(i).Checked = True
                    Else
                        chkBIU12Misc(i).Checked = False
                    End If
                    j *= 2
                Next
                j = 1
                For i = 0 To 6
                    If CBool(ChkBuffer(4) And j) Then
                        chkBIU12Misc(i + 8).Checked = True
                    Else
                        chkBIU12Misc(i + 8).Checked = False
                    End If
                    j *= 2
                Next
                j = 1
                For i = 0 To 7
                    If CBool(ChkBuffer(5) And j) Then
                        chkBIU12Misc(i + 15).Checked = True
                    Else
                        chkBIU12Misc(i + 15).Checked = False
                    End If
                    j *= 2
                Next
                j = 1
                For i = 0 To 7
                    If CBool(ChkBuffer(6) And j) Then
                        chkBIU12Misc(i + 23).Checked = True
                    Else
                        chkBIU12Misc(i + 23).Checked = False
                    End If
                    j *= 2
                Next

        End Select
    End Sub

End Module
