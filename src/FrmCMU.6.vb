' Checks a 512-byte datakey image already read into ReadDatakeyBuffer and, if it passes, unpacks
' it into the form's monitoring state. ValidateDatakey runs three stages in order. First it
' verifies the checksum and copies the image into DatakeyBuffer. Next it checks the format byte at
' offset 0 against the family of the selected CabinetModel. Last it decodes fields in the layout
' chosen by MonitorModel: it fills the shared ConflictMap rows, calls GenFyaMasks, loads the
' enable words and sets the minimum-flash timer, and two layouts also copy the key behind a
' three-byte header into a response buffer. DatakeyValid carries the outcome from one stage to the
' next and keeps the final result in form state.
Option Compare Text
Option Explicit On

Imports System.IO
Imports System.IO.Ports
Imports Microsoft.VisualBasic.CallType

Partial Friend Class FrmCMU
    Inherits System.Windows.Forms.Form

#Region "Datakey Import Commands"

    ''' <summary>
    ''' Expects ReadDatakeyBuffer to hold at least 512 bytes, and sfilename is used only in the
    ''' window title. The three layouts put the same fields at different byte offsets, so a change
    ''' to an offset must match the format tested at offset 0 and the MonitorModel branch that reads
    ''' it.
    ''' </summary>
    Private Sub ValidateDatakey(sfilename As String)
        ' Working value for unpacking one conflict row. It is a ULong so that a byte shifted up by
        ' 32 places still fits before the row is shifted back down into 32 bits.
        Dim DkEntry As ULong
        ' Shared loop counter for the buffer copies and the LosDarkMap words.
        Dim Index As Integer

        'Calculate and save the checksum 
        If CalculateCRC(ReadDatakeyBuffer, 512, CrcActionTypes.Check) = True Then
            ' The checksum covers all 512 bytes. Only an image that passes replaces DatakeyBuffer,
            ' so this copy is the single point where a new key enters the decoding state.
            DatakeyValid = True
            ReadDatakeyBuffer.CopyTo(DatakeyBuffer, 0)
        Else ' Zero out (blank) the datakey & alert the user

            ' On checksum failure DatakeyBuffer is cleared rather than left holding the previous
            ' key, and the False flag skips both later stages. ConflictMap, the enable words and
            ' the timer keep whatever values they had before this call.
            DatakeyValid = False
            For Index = 0 To 511
                DatakeyBuffer(Index) = 0
            Next Index
            MsgBox("Read Completed, but the Datakey Checksum Is Not valid. The file may be corrupted")
        End If

        ' Second stage: offset 0 of the key names its layout and must match the selected cabinet
        ' family. A cabinet type that matches no Case skips this check entirely and leaves
        ' DatakeyValid True from the checksum stage.
        If DatakeyValid = True Then
            Select Case CabinetModel
                ' ITS cabinet types accept only 0x01 at offset 0.
                Case CabinetType.ITS_14, CabinetType.ITS_14_6, CabinetType.ITS_14_14, CabinetType.ITS_6, CabinetType.ITS_6_6
                    'Validate the datakey format  
                    If DatakeyBuffer(0) <> &H1 Then
                        MsgBox("Read Completed, but Datakey Format Is Not Set To ITS (0x01)" & vbNewLine & _
                               "Change the Cabinet Type selected Or insert a properly formatted datakey", vbOKOnly + vbCritical, "Datakey Read")
                        ' On a format mismatch DatakeyBuffer still holds the checksummed image,
                        ' and only this flag stops the decoding stage.
                        DatakeyValid = False ' Get another datakey
                    Else
                        ' Each family sets a different title prefix, so the title also shows which
                        ' format check passed.
                        Me.Text = "CMU212 - Datakey Source = " & sfilename
                        DatakeyValid = True  ' No need to get another datakey, this one looks good.
                    End If
                ' ATC-family cabinet types accept only 0x20 at offset 0.
                Case CabinetType.ATCC, CabinetType.IO_combo, CabinetType.NYC
                    'Validate the datakey format  
                    If DatakeyBuffer(0) <> &H20 Then
                        MsgBox("Read Completed, but Datakey Format Is Not Set To ATC (0x20)" & vbNewLine & _
                               "Change the Cabinet Type selected Or insert a properly formatted datakey", vbOKOnly + vbCritical, "Datakey Read")
                        DatakeyValid = False ' Get another datakey
                    Else
                        Me.Text = "CMU2212 - Datakey Source = " & sfilename
                        DatakeyValid = True  ' No need to get another datakey, this one looks good.
                    End If
                ' These cabinet types compare offset 0 against c2018version rather than a literal,
                ' so the value the message quotes and the value tested are kept in different
                ' places.
                Case CabinetType.LA332, CabinetType.LA332_Aux, CabinetType.LA337, CabinetType.TEES332, CabinetType.TEES332_Aux
                    'Validate the datakey format  
                    If DatakeyBuffer(0) <> c2018version Then          'This is a 2018 Datakey
                        MsgBox("Read Completed, but Datakey Format Is Not Set To 2018KCL (0x81)" & vbNewLine & _
                               "Change the Cabinet Type selected Or insert a properly formatted datakey", vbOKOnly + vbCritical, "Datakey Read")
                        DatakeyValid = False ' Get another datakey
                    Else
                        Me.Text = "2018KCL  - Datakey Source = " & sfilename
                        DatakeyValid = True  ' No need to get another datakey, this one looks good.
                    End If
            End Select
        End If


        ' Third stage: the layout is chosen by MonitorModel, not by CabinetModel, so the two must
        ' agree for the offsets below to read the intended fields. The menu item is enabled for
        ' any key that passed, even when MonitorModel matches no Case and nothing is decoded.
        If DatakeyValid = True Then
            CMUConfigurationToolStripMenuItem.Enabled = True
            Select Case MonitorModel
                Case MonitorType.ATCCMU
                    ' Response82 gets three fixed header bytes followed by the whole 512-byte key,
                    ' so it must hold at least 515 bytes.
                    Response82(0) = &HF
                    Response82(1) = &H83
                    Response82(2) = &HD2

                    ' The copy is taken from DatakeyBuffer, not ReadDatakeyBuffer, so the response
                    ' carries exactly the image that passed both checks.
                    For Index = 0 To 511
                        Response82(Index + 3) = DatakeyBuffer(Index)
                    Next Index

                    ' Bytes 1 to 62 hold a packed triangle of bits. Row n of ConflictMap takes the
                    ' next 31 - n bits, and 31 + 30 + ... + 1 = 496 bits fills exactly 62 bytes.
                    ' Each row is shifted so its first bit lands at bit n + 1. Row 0 takes bytes
                    ' 1-3 plus the low 7 bits of byte 4, moved up one place to bits 1..31.
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(4)) And &H7F) << 24) + (Convert.ToUInt64(DatakeyBuffer(3)) << 16) + (Convert.ToUInt64(DatakeyBuffer(2)) << 8) + Convert.ToUInt64(DatakeyBuffer(1))) << 1
                    ' The Xor turns each clear key bit into a set ConflictMap bit and each set key
                    ' bit into a clear one. The mask then clears bit n and every bit below it.
                    ' Example: byte 1 = 0x01 puts a 1 at DkEntry bit 1, so bit 1 of row 0 ends
                    ' clear. If byte 1 = 0x00, bit 1 ends set.
                    ConflictMap(0) = (DkEntry Xor &HFFFFFFFFL) And &HFFFFFFFEL
                    ' Row 1 continues where row 0 stopped and takes 30 bits: bit 7 of byte 4,
                    ' bytes 5-7, and the low 5 bits of byte 8. Bit 7 of byte 4 sits at bit 7 of
                    ' the sum, and the shift right by 5 moves it to bit 2, the first index above
                    ' 1.
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(8)) And &H1F) << 32) + ((Convert.ToUInt64(DatakeyBuffer(7)) << 24) + (Convert.ToUInt64(DatakeyBuffer(6)) << 16) + (Convert.ToUInt64(DatakeyBuffer(5)) << 8) + Convert.ToUInt64(DatakeyBuffer(4)))) >> 5
                    ' The bits of byte 4 that row 0 already used end up at bits 0-1 after the
                    ' shift. The mask removes them, so each row keeps only its own bits above n.
                    ConflictMap(1) = (DkEntry Xor &HFFFFFFFF) And &HFFFFFFFCL
                    ' Row 2 takes 29 bits: the top 3 bits of byte 8, bytes 9-11, and the low 2
                    ' bits of byte 12. Bit 5 of byte 8 moves from bit 5 to bit 3.
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(12)) And &H3) << 32) + ((Convert.ToUInt64(DatakeyBuffer(11)) << 24) + (Convert.ToUInt64(DatakeyBuffer(10)) << 16) + (Convert.ToUInt64(DatakeyBuffer(9)) << 8) + Convert.ToUInt64(DatakeyBuffer(8)))) >> 2
                    ConflictMap(2) = (DkEntry Xor &HFFFFFFFF) And &HFFFFFFF8L
                    ' From here on, the shared low byte is placed at bit 8 instead of bit 0. Row 3
                    ' starts at bit 2 of byte 12, which sits at bit 10, and the shift by 6 moves
                    ' it to bit 4. Byte 12's bits 0-1 belong to row 2; they fall to bits 2-3 and
                    ' are masked away.
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(15)) And &H3F) << 32) + ((Convert.ToUInt64(DatakeyBuffer(14)) << 24) + (Convert.ToUInt64(DatakeyBuffer(13)) << 16) + (Convert.ToUInt64(DatakeyBuffer(12)) << 8))) >> 6
                    ConflictMap(3) = (DkEntry Xor &HFFFFFFFF) And &HFFFFFFF0L
                    ' Each shift amount is set so that the first unused bit of the row's lowest
                    ' byte lands at bit n + 1. Here bit 6 of byte 15, at bit 6, moves to bit 5 for
                    ' row 4.
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(19)) And &H1) << 32) + ((Convert.ToUInt64(DatakeyBuffer(18)) << 24) + (Convert.ToUInt64(DatakeyBuffer(17)) << 16) + (Convert.ToUInt64(DatakeyBuffer(16)) << 8) + Convert.ToUInt64(DatakeyBuffer(15)))) >> 1
                    ConflictMap(4) = (DkEntry Xor &HFFFFFFFF) And &HFFFFFFE0L
                    ' Row 5 begins at bit 1 of byte 19, since row 4 used only its bit 0. That bit
                    ' sits at bit 9 and the shift by 3 moves it to bit 6.
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(22)) And &H7) << 32) + ((Convert.ToUInt64(DatakeyBuffer(21)) << 24) + (Convert.ToUInt64(DatakeyBuffer(20)) << 16) + (Convert.ToUInt64(DatakeyBuffer(19)) << 8))) >> 3
                    ConflictMap(5) = (DkEntry Xor &HFFFFFFFF) And &HFFFFFFC0L
                    ' Row 6 begins at bit 3 of byte 22, after the 3 bits row 5 took. It sits at
                    ' bit 11 and moves to bit 7.
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(25)) And &HF) << 32) + ((Convert.ToUInt64(DatakeyBuffer(24)) << 24) + (Convert.ToUInt64(DatakeyBuffer(23)) << 16) + (Convert.ToUInt64(DatakeyBuffer(22)) << 8))) >> 4
                    ConflictMap(6) = (DkEntry Xor &HFFFFFFFF) And &HFFFFFF80L
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(28)) And &HF) << 32) + ((Convert.ToUInt64(DatakeyBuffer(27)) << 24) + (Convert.ToUInt64(DatakeyBuffer(26)) << 16) + (Convert.ToUInt64(DatakeyBuffer(25)) << 8))) >> 4
                    ConflictMap(7) = (DkEntry Xor &HFFFFFFFF) And &HFFFFFF00L
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(31)) And &H7) << 32) + ((Convert.ToUInt64(DatakeyBuffer(30)) << 24) + (Convert.ToUInt64(DatakeyBuffer(29)) << 16) + (Convert.ToUInt64(DatakeyBuffer(28)) << 8))) >> 3
                    ConflictMap(8) = (DkEntry Xor &HFFFFFFFF) And &HFFFFFE00L
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(34)) And &H1) << 32) + ((Convert.ToUInt64(DatakeyBuffer(33)) << 24) + (Convert.ToUInt64(DatakeyBuffer(32)) << 16) + (Convert.ToUInt64(DatakeyBuffer(31)) << 8))) >> 1
                    ConflictMap(9) = (DkEntry Xor &HFFFFFFFF) And &HFFFFFC00L
                    ' From row 10 onward, fewer than three whole bytes remain per row, so the
                    ' lowest byte is placed at bit 16 or 24. For row 10, bit 1 of byte 34 sits at
                    ' bit 17 and moves to bit 11.
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(36)) And &H3F) << 32) + ((Convert.ToUInt64(DatakeyBuffer(35)) << 24) + (Convert.ToUInt64(DatakeyBuffer(34)) << 16))) >> 6
                    ConflictMap(10) = (DkEntry Xor &HFFFFFFFF) And &HFFFFF800L
                    ' The byte between 37 and 39 is addressed through rspMonitorKeyReadPagelength
                    ' rather than a literal. Whatever that constant holds decides which key byte
                    ' feeds rows 11 and 12 here and in the ITSCMU branch.
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(39)) And &H3) << 32) + ((Convert.ToUInt64(DatakeyBuffer(rspMonitorKeyReadPagelength)) << 24) + (Convert.ToUInt64(DatakeyBuffer(37)) << 16) + (Convert.ToUInt64(DatakeyBuffer(36)) << 8))) >> 2
                    ConflictMap(11) = (DkEntry Xor &HFFFFFFFF) And &HFFFFF000L
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(41)) And &H1F) << 32) + ((Convert.ToUInt64(DatakeyBuffer(40)) << 24) + (Convert.ToUInt64(DatakeyBuffer(39)) << 16))) >> 5
                    ConflictMap(12) = (DkEntry Xor &HFFFFFFFF) And &HFFFFE000L
                    ' Row 13 takes 18 bits: the top 3 bits of byte 41, byte 42, and the low 7 bits
                    ' of byte 43. Bit 5 of byte 41 sits at bit 21 and moves to bit 14.
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(43)) And &H7F) << 32) + ((Convert.ToUInt64(DatakeyBuffer(42)) << 24) + (Convert.ToUInt64(DatakeyBuffer(41)) << 16))) >> 7
                    ConflictMap(13) = (DkEntry Xor &HFFFFFFFF) And &HFFFFC000L
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(45)) And &HFF) << 32) + ((Convert.ToUInt64(DatakeyBuffer(44)) << 24) + (Convert.ToUInt64(DatakeyBuffer(43)) << 16))) >> 8
                    ConflictMap(14) = (DkEntry Xor &HFFFFFFFF) And &HFFFF8000L
                    ' Row 14 used all of byte 45, so row 15 starts on a byte boundary. Byte 46 bit
                    ' 0 moves from bit 24 to bit 16, and the row is exactly bytes 46-47.
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(47)) And &HFF) << 32) + (Convert.ToUInt64(DatakeyBuffer(46)) << 24)) >> 8
                    ConflictMap(15) = (DkEntry Xor &HFFFFFFFF) And &HFFFF0000L
                    ' Row 16 takes 15 bits, byte 48 and the low 7 bits of byte 49; byte 48 bit 0
                    ' moves from bit 24 to bit 17.
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(49)) And &H7F) << 32) + (Convert.ToUInt64(DatakeyBuffer(48)) << 24)) >> 7
                    ConflictMap(16) = (DkEntry Xor &HFFFFFFFF) And &HFFFE0000L
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(51)) And &H1F) << 32) + ((Convert.ToUInt64(DatakeyBuffer(50)) << 24) + (Convert.ToUInt64(DatakeyBuffer(49)) << 16))) >> 5
                    ConflictMap(17) = (DkEntry Xor &HFFFFFFFF) And &HFFFC0000L
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(53)) And &H3) << 32) + ((Convert.ToUInt64(DatakeyBuffer(52)) << 24) + (Convert.ToUInt64(DatakeyBuffer(51)) << 16))) >> 2
                    ConflictMap(18) = (DkEntry Xor &HFFFFFFFF) And &HFFF80000L
                    ' Row 19 takes 12 bits: the top 6 bits of byte 53 and the low 6 bits of byte
                    ' 54. Byte 53 bit 2 moves from bit 26 to bit 20.
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(54)) And &H3F) << 32) + (Convert.ToUInt64(DatakeyBuffer(53)) << 24)) >> 6
                    ConflictMap(19) = (DkEntry Xor &HFFFFFFFF) And &HFFF00000L
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(56)) And &H1) << 32) + ((Convert.ToUInt64(DatakeyBuffer(55)) << 24) + (Convert.ToUInt64(DatakeyBuffer(54)) << 16))) >> 1
                    ConflictMap(20) = (DkEntry Xor &HFFFFFFFF) And &HFFE00000L
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(57)) And &H7) << 32) + (Convert.ToUInt64(DatakeyBuffer(56)) << 24)) >> 3
                    ConflictMap(21) = (DkEntry Xor &HFFFFFFFF) And &HFFC00000L
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(58)) And &HF) << 32) + (Convert.ToUInt64(DatakeyBuffer(57)) << 24)) >> 4
                    ConflictMap(22) = (DkEntry Xor &HFFFFFFFF) And &HFF800000L
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(59)) And &HF) << 32) + (Convert.ToUInt64(DatakeyBuffer(58)) << 24)) >> 4
                    ConflictMap(23) = (DkEntry Xor &HFFFFFFFF) And &HFF000000L
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(60)) And &H7) << 32) + (Convert.ToUInt64(DatakeyBuffer(59)) << 24)) >> 3
                    ConflictMap(24) = (DkEntry Xor &HFFFFFFFF) And &HFE000000L
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(61)) And &H1) << 32) + (Convert.ToUInt64(DatakeyBuffer(60)) << 24)) >> 1
                    ConflictMap(25) = (DkEntry Xor &HFFFFFFFF) And &HFC000000L
                    ' Row 26 lies entirely in byte 61. The 0x3E mask takes bits 1-5, which sit at
                    ' bits 33-37 and move to bits 27-31, after row 25 used bit 0.
                    DkEntry = ((Convert.ToUInt64(DatakeyBuffer(61)) And &H3E) << 32) >> 6
                    ConflictMap(26) = (DkEntry Xor &HFFFFFFFF) And &HF8000000L
                    ' Row 27 takes the top 2 bits of byte 61 and the low 2 bits of byte 62. Those
                    ' sit at bits 30-33 and move to bits 28-31.
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(62)) And &H3) << 32) + (Convert.ToUInt64(DatakeyBuffer(61)) << 24)) >> 2
                    ConflictMap(27) = (DkEntry Xor &HFFFFFFFF) And &HF0000000L
                    ' Rows 28 to 30 come from the rest of byte 62. Bits 2-4 move to bits 29-31,
                    ' bits 5-6 to bits 30-31, and bit 7 to bit 31, which ends the triangle.
                    DkEntry = ((Convert.ToUInt64(DatakeyBuffer(62)) And &H1C) << 32) >> 5
                    ConflictMap(28) = (DkEntry Xor &HFFFFFFFF) And &HE0000000L
                    DkEntry = ((Convert.ToUInt64(DatakeyBuffer(62)) And &H60) << 32) >> 7
                    ConflictMap(29) = (DkEntry Xor &HFFFFFFFF) And &HC0000000L
                    DkEntry = ((Convert.ToUInt64(DatakeyBuffer(62)) And &H80) << 32) >> 8
                    ConflictMap(30) = (DkEntry Xor &HFFFFFFFF) And &H80000000L
                    ' The last row has no higher index to pair with, so it is set to zero rather
                    ' than decoded.
                    ConflictMap(31) = &H0

                    ' Runs once all 32 conflict rows are rebuilt and before the enable words below
                    ' are loaded.
                    GenFyaMasks()

                    ' Each enable word is four key bytes read little-endian, with the lowest
                    ' offset in the low byte. LosEnable uses bytes 63-66, directly after the
                    ' 62-byte triangle.
                    LosEnable = (Val(DatakeyBuffer(66)) << 24) + (Val(DatakeyBuffer(65)) << 16) + (Val(DatakeyBuffer(64)) << 8) + Val(DatakeyBuffer(63))
                    For Index = 0 To 3
                        ' LosDarkMap holds four consecutive 32-bit words at bytes 67-82. Word i
                        ' starts at 67 + 4i, so word 3 uses bytes 79-82.
                        LosDarkMap(Index) = (Val(DatakeyBuffer(67 + (4 * Index) + 3)) << 24) + (Val(DatakeyBuffer(67 + (4 * Index) + 2)) << 16) + (Val(DatakeyBuffer(67 + (4 * Index) + 1)) << 8) + Val(DatakeyBuffer(67 + (4 * Index)))
                    Next Index
                    ' GYEnable, YREnable and GREnable occupy bytes 83-94 in order. YellowDisable
                    ' comes from bytes 103-106, after the two clearance words at 95-102 that are
                    ' loaded further down, so the statement order differs from the byte order.
                    GYEnable = (Val(DatakeyBuffer(86)) << 24) + (Val(DatakeyBuffer(85)) << 16) + (Val(DatakeyBuffer(84)) << 8) + Val(DatakeyBuffer(83))
                    YREnable = (Val(DatakeyBuffer(90)) << 24) + (Val(DatakeyBuffer(89)) << 16) + (Val(DatakeyBuffer(88)) << 8) + Val(DatakeyBuffer(87))
                    GREnable = (Val(DatakeyBuffer(94)) << 24) + (Val(DatakeyBuffer(93)) << 16) + (Val(DatakeyBuffer(92)) << 8) + Val(DatakeyBuffer(91))
                    YellowDisable = (Val(DatakeyBuffer(106)) << 24) + (Val(DatakeyBuffer(105)) << 16) + (Val(DatakeyBuffer(104)) << 8) + Val(DatakeyBuffer(103))
                    ' HdspChEnable is loaded only in the ATCCMU layout, from bytes 241-244.
                    HdspChEnable = (Val(DatakeyBuffer(244)) << 24) + (Val(DatakeyBuffer(243)) << 16) + (Val(DatakeyBuffer(242)) << 8) + Val(DatakeyBuffer(241))
                    ClearanceEnable = (Val(DatakeyBuffer(98)) << 24) + (Val(DatakeyBuffer(97)) << 16) + (Val(DatakeyBuffer(96)) << 8) + Val(DatakeyBuffer(95))
                    ' The second byte of this word is read through cActiveCurrent rather than a
                    ' literal offset, and the word is built with Convert.ToUInt64 instead of Val.
                    ClearanceGGEnable = (Convert.ToUInt64(DatakeyBuffer(102)) << 24) + (Convert.ToUInt64(DatakeyBuffer(101)) << 16) + (Convert.ToUInt64(DatakeyBuffer(cActiveCurrent)) << 8) + Convert.ToUInt64(DatakeyBuffer(99))

                    ' The key stores the minimum flash time in whole seconds, while the timer
                    ' takes milliseconds, so a stored 6 gives 6000. A stored 0 is raised to 1,
                    ' since Windows Forms timers reject values below 1.
                    TimerMinFlash.Interval = Math.Max(1.0, (Val(DatakeyBuffer(227)) * 1000))

                ' The 2018 layout fills no response buffer, and its conflict rows are whole 3-byte
                ' words rather than packed bits. Row n reads bytes 3n+1 to 3n+3 little-endian, so
                ' row 0 uses bytes 1-3 and row 16 uses bytes 49-51.
                Case MonitorType.KCL2018
                    DkEntry = (Convert.ToUInt64(DatakeyBuffer(3)) << 16) + (Convert.ToUInt64(DatakeyBuffer(2)) << 8) + Convert.ToUInt64(DatakeyBuffer(1))
                    ' Uses the same invert-and-mask as the packed layouts, with no shift because
                    ' each row starts at bit 0 of its own bytes. The Xor covers 32 bits while the
                    ' key supplies 24, so bits 24-31 come out set. Example: row 2 with bytes 7-9
                    ' all 0xFF gives DkEntry 0xFFFFFF, the Xor gives 0xFF000000, and the mask
                    ' leaves 0xFF000000.
                    ConflictMap(0) = (DkEntry Xor &HFFFFFFFFL) And &HFFFFFFFEL
                    DkEntry = (Convert.ToUInt64(DatakeyBuffer(6)) << 16) + (Convert.ToUInt64(DatakeyBuffer(5)) << 8) + Convert.ToUInt64(DatakeyBuffer(4))
                    ConflictMap(1) = (DkEntry Xor &HFFFFFFFF) And &HFFFFFFFCL
                    DkEntry = (Convert.ToUInt64(DatakeyBuffer(9)) << 16) + (Convert.ToUInt64(DatakeyBuffer(8)) << 8) + Convert.ToUInt64(DatakeyBuffer(7))
                    ConflictMap(2) = (DkEntry Xor &HFFFFFFFF) And &HFFFFFFF8L
                    DkEntry = (Convert.ToUInt64(DatakeyBuffer(12)) << 16) + (Convert.ToUInt64(DatakeyBuffer(11)) << 8) + Convert.ToUInt64(DatakeyBuffer(10))
                    ConflictMap(3) = (DkEntry Xor &HFFFFFFFF) And &HFFFFFFF0L
                    DkEntry = (Convert.ToUInt64(DatakeyBuffer(15)) << 16) + (Convert.ToUInt64(DatakeyBuffer(14)) << 8) + Convert.ToUInt64(DatakeyBuffer(13))
                    ConflictMap(4) = (DkEntry Xor &HFFFFFFFF) And &HFFFFFFE0L
                    DkEntry = (Convert.ToUInt64(DatakeyBuffer(18)) << 16) + (Convert.ToUInt64(DatakeyBuffer(17)) << 8) + Convert.ToUInt64(DatakeyBuffer(16))
                    ConflictMap(5) = (DkEntry Xor &HFFFFFFFF) And &HFFFFFFC0L
                    DkEntry = (Convert.ToUInt64(DatakeyBuffer(21)) << 16) + (Convert.ToUInt64(DatakeyBuffer(20)) << 8) + Convert.ToUInt64(DatakeyBuffer(19))
                    ConflictMap(6) = (DkEntry Xor &HFFFFFFFF) And &HFFFFFF80L
                    DkEntry = (Convert.ToUInt64(DatakeyBuffer(24)) << 16) + (Convert.ToUInt64(DatakeyBuffer(23)) << 8) + Convert.ToUInt64(DatakeyBuffer(22))
                    ConflictMap(7) = (DkEntry Xor &HFFFFFFFF) And &HFFFFFF00L
                    DkEntry = (Convert.ToUInt64(DatakeyBuffer(27)) << 16) + (Convert.ToUInt64(DatakeyBuffer(26)) << 8) + Convert.ToUInt64(DatakeyBuffer(25))
                    ConflictMap(8) = (DkEntry Xor &HFFFFFFFF) And &HFFFFFE00L
                    DkEntry = (Convert.ToUInt64(DatakeyBuffer(30)) << 16) + (Convert.ToUInt64(DatakeyBuffer(29)) << 8) + Convert.ToUInt64(DatakeyBuffer(28))
                    ConflictMap(9) = (DkEntry Xor &HFFFFFFFF) And &HFFFFFC00L
                    DkEntry = (Convert.ToUInt64(DatakeyBuffer(33)) << 16) + (Convert.ToUInt64(DatakeyBuffer(32)) << 8) + Convert.ToUInt64(DatakeyBuffer(31))
                    ConflictMap(10) = (DkEntry Xor &HFFFFFFFF) And &HFFFFF800L
                    DkEntry = (Convert.ToUInt64(DatakeyBuffer(36)) << 16) + (Convert.ToUInt64(DatakeyBuffer(35)) << 8) + Convert.ToUInt64(DatakeyBuffer(34))
                    ConflictMap(11) = (DkEntry Xor &HFFFFFFFF) And &HFFFFF000L
                    ' As in the packed layouts, the middle byte of row 12 is addressed through
                    ' rspMonitorKeyReadPagelength, between bytes 37 and 39.
                    DkEntry = (Convert.ToUInt64(DatakeyBuffer(39)) << 16) + (Convert.ToUInt64(DatakeyBuffer(rspMonitorKeyReadPagelength)) << 8) + Convert.ToUInt64(DatakeyBuffer(37))
                    ConflictMap(12) = (DkEntry Xor &HFFFFFFFF) And &HFFFFE000L
                    DkEntry = (Convert.ToUInt64(DatakeyBuffer(42)) << 16) + (Convert.ToUInt64(DatakeyBuffer(41)) << 8) + Convert.ToUInt64(DatakeyBuffer(40))
                    ConflictMap(13) = (DkEntry Xor &HFFFFFFFF) And &HFFFFC000L
                    DkEntry = (Convert.ToUInt64(DatakeyBuffer(45)) << 16) + (Convert.ToUInt64(DatakeyBuffer(44)) << 8) + Convert.ToUInt64(DatakeyBuffer(43))
                    ConflictMap(14) = (DkEntry Xor &HFFFFFFFF) And &HFFFF8000L
                    DkEntry = (Convert.ToUInt64(DatakeyBuffer(48)) << 16) + (Convert.ToUInt64(DatakeyBuffer(47)) << 8) + Convert.ToUInt64(DatakeyBuffer(46))
                    ConflictMap(15) = (DkEntry Xor &HFFFFFFFF) And &HFFFF0000L
                    DkEntry = (Convert.ToUInt64(DatakeyBuffer(51)) << 16) + (Convert.ToUInt64(DatakeyBuffer(50)) << 8) + Convert.ToUInt64(DatakeyBuffer(49))
                    ConflictMap(16) = (DkEntry Xor &HFFFFFFFF) And &HFFFE0000L
                    ' Only rows 0 to 17 are written in this layout. Rows 18 to 31 keep any values
                    ' left by an earlier key.
                    ConflictMap(17) = &H0

                    GenFyaMasks()

                    ' The 2018 enable words are 24-bit, three bytes little-endian. In byte order
                    ' they are LosEnable 52-54, GYEnable 55-57, YREnable 58-60, GREnable 61-63,
                    ' ClearanceEnable 64-66, ClearanceGGEnable 67-69 and YellowDisable 70-72. This
                    ' layout loads no LosDarkMap or HdspChEnable, so those keep their earlier
                    ' values.
                    LosEnable = (Convert.ToUInt64(DatakeyBuffer(54)) << 16) + (Convert.ToUInt64(DatakeyBuffer(53)) << 8) + Convert.ToUInt64(DatakeyBuffer(52))
                    GYEnable = (Convert.ToUInt64(DatakeyBuffer(57)) << 16) + (Convert.ToUInt64(DatakeyBuffer(56)) << 8) + Convert.ToUInt64(DatakeyBuffer(55))
                    YREnable = (Convert.ToUInt64(DatakeyBuffer(60)) << 16) + (Convert.ToUInt64(DatakeyBuffer(59)) << 8) + Convert.ToUInt64(DatakeyBuffer(58))
                    GREnable = (Convert.ToUInt64(DatakeyBuffer(63)) << 16) + (Convert.ToUInt64(DatakeyBuffer(62)) << 8) + Convert.ToUInt64(DatakeyBuffer(61))
                    YellowDisable = (Convert.ToUInt64(DatakeyBuffer(72)) << 16) + (Convert.ToUInt64(DatakeyBuffer(71)) << 8) + Convert.ToUInt64(DatakeyBuffer(70))
                    ClearanceEnable = (Convert.ToUInt64(DatakeyBuffer(66)) << 16) + (Convert.ToUInt64(DatakeyBuffer(65)) << 8) + Convert.ToUInt64(DatakeyBuffer(64))
                    ClearanceGGEnable = (Convert.ToUInt64(DatakeyBuffer(69)) << 16) + (Convert.ToUInt64(DatakeyBuffer(68)) << 8) + Convert.ToUInt64(DatakeyBuffer(67))

                    ' The minimum flash time comes from byte 73 in this layout, converted the same
                    ' way as in the ATCCMU branch.
                    TimerMinFlash.Interval = Math.Max(1.0, (Val(DatakeyBuffer(73)) * 1000))

                ' Response65 has the same header-then-key shape as Response82 but a different
                ' third header byte, so it also needs room for 515 bytes.
                Case MonitorType.ITSCMU
                    Response65(0) = &HF
                    Response65(1) = &H83
                    Response65(2) = &HC1

                    For Index = 0 To 511
                        Response65(Index + 3) = DatakeyBuffer(Index)
                    Next Index

                    ' The ITSCMU conflict rows, LosDarkMap and most enable words use the same
                    ' offsets and bit packing as the ATCCMU branch. The code is duplicated, so an
                    ' offset changed in one branch leaves the other reading the old position.
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(4)) And &H7F) << 24) + (Convert.ToUInt64(DatakeyBuffer(3)) << 16) + (Convert.ToUInt64(DatakeyBuffer(2)) << 8) + Convert.ToUInt64(DatakeyBuffer(1))) << 1
                    ConflictMap(0) = (DkEntry Xor &HFFFFFFFFL) And &HFFFFFFFEL
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(8)) And &H1F) << 32) + ((Convert.ToUInt64(DatakeyBuffer(7)) << 24) + (Convert.ToUInt64(DatakeyBuffer(6)) << 16) + (Convert.ToUInt64(DatakeyBuffer(5)) << 8) + Convert.ToUInt64(DatakeyBuffer(4)))) >> 5
                    ConflictMap(1) = (DkEntry Xor &HFFFFFFFF) And &HFFFFFFFCL
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(12)) And &H3) << 32) + ((Convert.ToUInt64(DatakeyBuffer(11)) << 24) + (Convert.ToUInt64(DatakeyBuffer(10)) << 16) + (Convert.ToUInt64(DatakeyBuffer(9)) << 8) + Convert.ToUInt64(DatakeyBuffer(8)))) >> 2
                    ConflictMap(2) = (DkEntry Xor &HFFFFFFFF) And &HFFFFFFF8L
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(15)) And &H3F) << 32) + ((Convert.ToUInt64(DatakeyBuffer(14)) << 24) + (Convert.ToUInt64(DatakeyBuffer(13)) << 16) + (Convert.ToUInt64(DatakeyBuffer(12)) << 8))) >> 6
                    ConflictMap(3) = (DkEntry Xor &HFFFFFFFF) And &HFFFFFFF0L
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(19)) And &H1) << 32) + ((Convert.ToUInt64(DatakeyBuffer(18)) << 24) + (Convert.ToUInt64(DatakeyBuffer(17)) << 16) + (Convert.ToUInt64(DatakeyBuffer(16)) << 8) + Convert.ToUInt64(DatakeyBuffer(15)))) >> 1
                    ConflictMap(4) = (DkEntry Xor &HFFFFFFFF) And &HFFFFFFE0L
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(22)) And &H7) << 32) + ((Convert.ToUInt64(DatakeyBuffer(21)) << 24) + (Convert.ToUInt64(DatakeyBuffer(20)) << 16) + (Convert.ToUInt64(DatakeyBuffer(19)) << 8))) >> 3
                    ConflictMap(5) = (DkEntry Xor &HFFFFFFFF) And &HFFFFFFC0L
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(25)) And &HF) << 32) + ((Convert.ToUInt64(DatakeyBuffer(24)) << 24) + (Convert.ToUInt64(DatakeyBuffer(23)) << 16) + (Convert.ToUInt64(DatakeyBuffer(22)) << 8))) >> 4
                    ConflictMap(6) = (DkEntry Xor &HFFFFFFFF) And &HFFFFFF80L
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(28)) And &HF) << 32) + ((Convert.ToUInt64(DatakeyBuffer(27)) << 24) + (Convert.ToUInt64(DatakeyBuffer(26)) << 16) + (Convert.ToUInt64(DatakeyBuffer(25)) << 8))) >> 4
                    ConflictMap(7) = (DkEntry Xor &HFFFFFFFF) And &HFFFFFF00L
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(31)) And &H7) << 32) + ((Convert.ToUInt64(DatakeyBuffer(30)) << 24) + (Convert.ToUInt64(DatakeyBuffer(29)) << 16) + (Convert.ToUInt64(DatakeyBuffer(28)) << 8))) >> 3
                    ConflictMap(8) = (DkEntry Xor &HFFFFFFFF) And &HFFFFFE00L
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(34)) And &H1) << 32) + ((Convert.ToUInt64(DatakeyBuffer(33)) << 24) + (Convert.ToUInt64(DatakeyBuffer(32)) << 16) + (Convert.ToUInt64(DatakeyBuffer(31)) << 8))) >> 1
                    ConflictMap(9) = (DkEntry Xor &HFFFFFFFF) And &HFFFFFC00L
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(36)) And &H3F) << 32) + ((Convert.ToUInt64(DatakeyBuffer(35)) << 24) + (Convert.ToUInt64(DatakeyBuffer(34)) << 16))) >> 6
                    ConflictMap(10) = (DkEntry Xor &HFFFFFFFF) And &HFFFFF800L
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(39)) And &H3) << 32) + ((Convert.ToUInt64(DatakeyBuffer(rspMonitorKeyReadPagelength)) << 24) + (Convert.ToUInt64(DatakeyBuffer(37)) << 16) + (Convert.ToUInt64(DatakeyBuffer(36)) << 8))) >> 2
                    ConflictMap(11) = (DkEntry Xor &HFFFFFFFF) And &HFFFFF000L
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(41)) And &H1F) << 32) + ((Convert.ToUInt64(DatakeyBuffer(40)) << 24) + (Convert.ToUInt64(DatakeyBuffer(39)) << 16))) >> 5
                    ConflictMap(12) = (DkEntry Xor &HFFFFFFFF) And &HFFFFE000L
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(43)) And &H7F) << 32) + ((Convert.ToUInt64(DatakeyBuffer(42)) << 24) + (Convert.ToUInt64(DatakeyBuffer(41)) << 16))) >> 7
                    ConflictMap(13) = (DkEntry Xor &HFFFFFFFF) And &HFFFFC000L
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(45)) And &HFF) << 32) + ((Convert.ToUInt64(DatakeyBuffer(44)) << 24) + (Convert.ToUInt64(DatakeyBuffer(43)) << 16))) >> 8
                    ConflictMap(14) = (DkEntry Xor &HFFFFFFFF) And &HFFFF8000L
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(47)) And &HFF) << 32) + (Convert.ToUInt64(DatakeyBuffer(46)) << 24)) >> 8
                    ConflictMap(15) = (DkEntry Xor &HFFFFFFFF) And &HFFFF0000L
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(49)) And &H7F) << 32) + (Convert.ToUInt64(DatakeyBuffer(48)) << 24)) >> 7
                    ConflictMap(16) = (DkEntry Xor &HFFFFFFFF) And &HFFFE0000L
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(51)) And &H1F) << 32) + ((Convert.ToUInt64(DatakeyBuffer(50)) << 24) + (Convert.ToUInt64(DatakeyBuffer(49)) << 16))) >> 5
                    ConflictMap(17) = (DkEntry Xor &HFFFFFFFF) And &HFFFC0000L
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(53)) And &H3) << 32) + ((Convert.ToUInt64(DatakeyBuffer(52)) << 24) + (Convert.ToUInt64(DatakeyBuffer(51)) << 16))) >> 2
                    ConflictMap(18) = (DkEntry Xor &HFFFFFFFF) And &HFFF80000L
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(54)) And &H3F) << 32) + (Convert.ToUInt64(DatakeyBuffer(53)) << 24)) >> 6
                    ConflictMap(19) = (DkEntry Xor &HFFFFFFFF) And &HFFF00000L
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(56)) And &H1) << 32) + ((Convert.ToUInt64(DatakeyBuffer(55)) << 24) + (Convert.ToUInt64(DatakeyBuffer(54)) << 16))) >> 1
                    ConflictMap(20) = (DkEntry Xor &HFFFFFFFF) And &HFFE00000L
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(57)) And &H7) << 32) + (Convert.ToUInt64(DatakeyBuffer(56)) << 24)) >> 3
                    ConflictMap(21) = (DkEntry Xor &HFFFFFFFF) And &HFFC00000L
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(58)) And &HF) << 32) + (Convert.ToUInt64(DatakeyBuffer(57)) << 24)) >> 4
                    ConflictMap(22) = (DkEntry Xor &HFFFFFFFF) And &HFF800000L
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(59)) And &HF) << 32) + (Convert.ToUInt64(DatakeyBuffer(58)) << 24)) >> 4
                    ConflictMap(23) = (DkEntry Xor &HFFFFFFFF) And &HFF000000L
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(60)) And &H7) << 32) + (Convert.ToUInt64(DatakeyBuffer(59)) << 24)) >> 3
                    ConflictMap(24) = (DkEntry Xor &HFFFFFFFF) And &HFE000000L
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(61)) And &H1) << 32) + (Convert.ToUInt64(DatakeyBuffer(60)) << 24)) >> 1
                    ConflictMap(25) = (DkEntry Xor &HFFFFFFFF) And &HFC000000L
                    DkEntry = ((Convert.ToUInt64(DatakeyBuffer(61)) And &H3E) << 32) >> 6
                    ConflictMap(26) = (DkEntry Xor &HFFFFFFFF) And &HF8000000L
                    DkEntry = (((Convert.ToUInt64(DatakeyBuffer(62)) And &H3) << 32) + (Convert.ToUInt64(DatakeyBuffer(61)) << 24)) >> 2
                    ConflictMap(27) = (DkEntry Xor &HFFFFFFFF) And &HF0000000L
                    DkEntry = ((Convert.ToUInt64(DatakeyBuffer(62)) And &H1C) << 32) >> 5
                    ConflictMap(28) = (DkEntry Xor &HFFFFFFFF) And &HE0000000L
                    DkEntry = ((Convert.ToUInt64(DatakeyBuffer(62)) And &H60) << 32) >> 7
                    ConflictMap(29) = (DkEntry Xor &HFFFFFFFF) And &HC0000000L
                    DkEntry = ((Convert.ToUInt64(DatakeyBuffer(62)) And &H80) << 32) >> 8
                    ConflictMap(30) = (DkEntry Xor &HFFFFFFFF) And &H80000000L
                    ConflictMap(31) = &H0

                    GenFyaMasks()

                    LosEnable = (Val(DatakeyBuffer(66)) << 24) + (Val(DatakeyBuffer(65)) << 16) + (Val(DatakeyBuffer(64)) << 8) + Val(DatakeyBuffer(63))
                    For Index = 0 To 3
                        LosDarkMap(Index) = (Val(DatakeyBuffer(67 + (4 * Index) + 3)) << 24) + (Val(DatakeyBuffer(67 + (4 * Index) + 2)) << 16) + (Val(DatakeyBuffer(67 + (4 * Index) + 1)) << 8) + Val(DatakeyBuffer(67 + (4 * Index)))
                    Next Index
                    GYEnable = (Val(DatakeyBuffer(86)) << 24) + (Val(DatakeyBuffer(85)) << 16) + (Val(DatakeyBuffer(84)) << 8) + Val(DatakeyBuffer(83))
                    YREnable = (Val(DatakeyBuffer(90)) << 24) + (Val(DatakeyBuffer(89)) << 16) + (Val(DatakeyBuffer(88)) << 8) + Val(DatakeyBuffer(87))
                    GREnable = (Val(DatakeyBuffer(94)) << 24) + (Val(DatakeyBuffer(93)) << 16) + (Val(DatakeyBuffer(92)) << 8) + Val(DatakeyBuffer(91))
                    YellowDisable = (Val(DatakeyBuffer(106)) << 24) + (Val(DatakeyBuffer(105)) << 16) + (Val(DatakeyBuffer(104)) << 8) + Val(DatakeyBuffer(103))
                    ' AmuConfig receives four raw bytes, 172-175, with no conversion. Only the
                    ' ITSCMU layout loads them, and this layout does not load HdspChEnable.
                    AmuConfig(0) = DatakeyBuffer(172)
                    AmuConfig(1) = DatakeyBuffer(173)
                    AmuConfig(2) = DatakeyBuffer(174)
                    AmuConfig(3) = DatakeyBuffer(175)
                    ClearanceEnable = (Val(DatakeyBuffer(98)) << 24) + (Val(DatakeyBuffer(97)) << 16) + (Val(DatakeyBuffer(96)) << 8) + Val(DatakeyBuffer(95))
                    ' The same cActiveCurrent index supplies the second byte here as in the ATCCMU
                    ' branch.
                    ClearanceGGEnable = (Convert.ToUInt64(DatakeyBuffer(102)) << 24) + (Convert.ToUInt64(DatakeyBuffer(101)) << 16) + (Convert.ToUInt64(DatakeyBuffer(cActiveCurrent)) << 8) + Convert.ToUInt64(DatakeyBuffer(99))

                    ' The ITSCMU key keeps the minimum flash time at byte 158, while the ATCCMU
                    ' key uses byte 227 and the 2018 key byte 73.
                    TimerMinFlash.Interval = Math.Max(1.0, (Val(DatakeyBuffer(158)) * 1000))
            End Select
        End If   ' DatakeyValid = True

    End Sub

#End Region

End Class
