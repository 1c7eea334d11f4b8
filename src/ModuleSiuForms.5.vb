' Converts simulator indicator states into frame and response bytes, and converts received bytes
' back into indicator states. The packing routines read filled shapes, check boxes and combo boxes
' in Module_ControlArray1. BIU3 and BIU4 write into the Outbuffer passed in. BIU9 to BIU12 write
' into module-level Response buffers. Every packer also fills a CheckBiu buffer with the check box
' states. The painting routines go the other way: they read a BIU1 buffer and set shape fills and
' marker visibility. Every byte is built least significant bit first, with bit_value doubling per
' control. BIU9 to BIU12 keep the previous input state inside their response buffer, so each call
' detects changes against the call before it.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.PowerPacks
Partial Module ModuleSiuForms
    ''' <summary>
    ''' Packs BIU3 shapes into Outbuffer bytes 3 to 7 and BIU3 check boxes into CheckBiu3 bytes 3 to
    ''' 9. Outbuffer is an array, so writing its elements changes the caller's array even though it
    ''' is passed ByVal. It needs at least eight elements, and CheckBiu3 needs at least ten.
    ''' </summary>
    Public Sub BIU3InputsToFrame(ByVal Outbuffer() As Byte)
        '*****************************************************************
        '*| Build the frame bytes from the BIU3 inputs
        '*****************************************************************
        Dim j As Integer
        Dim k As Integer

        Dim or_byte As Integer
        Dim bit_value As Integer

        '************************************************
        '| Read GUI inputs for MDR1
        '************************************************
        For j = 0 To 3
            '— Build Tf bytes 3 thru 6 from the input shapes.
            or_byte = 0
            bit_value = 1
            For k = 0 To 7
                ' Shape index is j*8+k+15, so byte 3 takes shapes 15 to 22 and byte 6 takes shapes
                ' 39 to 46. Example: with only shapes 15 and 17 solid, or_byte becomes 1 + 4 = 5
                ' and Outbuffer(3) is 5.
                If Module_ControlArray1.shpBIU3Misc((j * 8) + (k + 15)).FillStyle = FillStyle.Solid Then
                    or_byte = or_byte + bit_value
                End If
                bit_value = bit_value * 2
            Next k
            ' Eight bits sum to at most 255, and the And &HFF mask keeps the CByte conversion in
            ' range even if the loop bounds grow.
            Outbuffer(j + 3) = CByte(or_byte And &HFF)
        Next j
        '— Create a byte for the Opto inputs

        or_byte = 0
        bit_value = 1
        For k = 0 To 3
            If Module_ControlArray1.shpBIU3Opto(k).FillStyle = FillStyle.Solid Then
                or_byte = or_byte + bit_value
            End If
            bit_value = bit_value * 2
        Next k
        ' After the For j loop ends, j holds 4, so this writes Outbuffer(7). Changing the bounds
        ' of the j loop also moves this byte. Only four opto bits are set, so bits 4 to 7 stay
        ' zero.
        Outbuffer(j + 3) = CByte(or_byte And &HFF)

        '-Create a Check Parameter Byte for BiuMask Status
        or_byte = 0
        bit_value = 1
        For k = 0 To 7
            ' Check box states are packed in groups: check boxes 0 to 7 go into CheckBiu3(3), bit
            ' 0 first.
            If Module_ControlArray1.chkBIU3Misc(k).Checked = True Then
                or_byte = or_byte + bit_value
            End If
            bit_value = bit_value * 2
        Next k
        CheckBiu3(3) = CByte(or_byte And &HFF)

        or_byte = 0
        bit_value = 1
        ' Only seven check boxes, 8 to 14, feed byte 4, so its bit 7 is always zero. Because of
        ' this, the next group starts at check box 15, and CheckBiu3 bytes 5 to 8 line up with the
        ' shape indexes 15 to 46 packed into frame bytes 3 to 6.
        For k = 0 To 6
            If Module_ControlArray1.chkBIU3Misc(k + 8).Checked = True Then
                or_byte = or_byte + bit_value
            End If
            bit_value = bit_value * 2
        Next k
        CheckBiu3(4) = CByte(or_byte And &HFF)

        or_byte = 0
        bit_value = 1
        For k = 0 To 7
            If Module_ControlArray1.chkBIU3Misc(k + 15).Checked = True Then
                or_byte = or_byte + bit_value
            End If
            bit_value = bit_value * 2
        Next k
        CheckBiu3(5) = CByte(or_byte And &HFF)

        or_byte = 0
        bit_value = 1
        For k = 0 To 7
            If Module_ControlArray1.chkBIU3Misc(k + 23).Checked = True Then
                or_byte = or_byte + bit_value
            End If
            bit_value = bit_value * 2
        Next k
        CheckBiu3(6) = CByte(or_byte And &HFF)

        or_byte = 0
        bit_value = 1
        For k = 0 To 7
            If Module_ControlArray1.chkBIU3Misc(k + 31).Checked = True Then
                or_byte = or_byte + bit_value
            End If
            bit_value = bit_value * 2
        Next k
        CheckBiu3(7) = CByte(or_byte And &HFF)

        or_byte = 0
        bit_value = 1
        For k = 0 To 7
            If Module_ControlArray1.chkBIU3Misc(k + 39).Checked = True Then
                or_byte = or_byte + bit_value
            End If
            bit_value = bit_value * 2
        Next k
        CheckBiu3(8) = CByte(or_byte And &HFF)

        or_byte = 0
        bit_value = 1
        For k = 0 To 3
            ' The four opto check boxes form CheckBiu3(9) in bits 0 to 3.
            If Module_ControlArray1.chkBIU3Opto(k).Checked = True Then
                or_byte = or_byte + bit_value
            End If
            bit_value = bit_value * 2
        Next k
        CheckBiu3(9) = CByte(or_byte And &HFF)

    End Sub
    ''' <summary>
    ''' Same byte layout as BIU3InputsToFrame, but it reads the BIU4 shapes and check boxes and
    ''' writes CheckBiu4. Keep the two in step when changing the layout. Outbuffer needs at least
    ''' eight elements and CheckBiu4 at least ten.
    ''' </summary>
    Public Sub BIU4InputsToFrame(ByVal Outbuffer() As Byte)
        '*****************************************************************
        '*| Build the frame bytes from the BIU4 inputs
        '*****************************************************************
        Dim j As Integer
        Dim k As Integer

        Dim or_byte As Integer
        Dim bit_value As Integer

        '************************************************
        '| Read GUI inputs for MDR1
        '************************************************
        For j = 0 To 3
            '— Build Tf bytes 3 thru 6 from the input shapes.
            or_byte = 0
            bit_value = 1
            For k = 0 To 7
                ' Shapes 15 to 46 fill Outbuffer bytes 3 to 6, eight per byte, as in the BIU3
                ' version.
                If Module_ControlArray1.shpBIU4Misc((j * 8) + (k + 15)).FillStyle = FillStyle.Solid Then
                    or_byte = or_byte + bit_value
                End If
                bit_value = bit_value * 2
            Next k
            Outbuffer(j + 3) = CByte(or_byte And &HFF)
        Next j
        '— Create a byte for the Opto inputs

        or_byte = 0
        bit_value = 1
        For k = 0 To 3
            If Module_ControlArray1.shpBIU4Opto(k).FillStyle = FillStyle.Solid Then
                or_byte = or_byte + bit_value
            End If
            bit_value = bit_value * 2
        Next k
        ' j is 4 after the loop, so the opto bits land in Outbuffer(7).
        Outbuffer(j + 3) = CByte(or_byte And &HFF)

        '-Create a Check Parameter Byte for BiuMask Status
        or_byte = 0
        bit_value = 1
        For k = 0 To 7
            If Module_ControlArray1.chkBIU4Misc(k).Checked = True Then
                or_byte = or_byte + bit_value
            End If
            bit_value = bit_value * 2
        Next k
        CheckBiu4(3) = CByte(or_byte And &HFF)

        or_byte = 0
        bit_value = 1
        ' As for BIU3, byte 4 holds only check boxes 8 to 14, leaving bit 7 zero so the later
        ' bytes align with shape index 15.
        For k = 0 To 6
            If Module_ControlArray1.chkBIU4Misc(k + 8).Checked = True Then
                or_byte = or_byte + bit_value
            End If
            bit_value = bit_value * 2
        Next k
        CheckBiu4(4) = CByte(or_byte And &HFF)

        or_byte = 0
        bit_value = 1
        For k = 0 To 7
            If Module_ControlArray1.chkBIU4Misc(k + 15).Checked = True Then
                or_byte = or_byte + bit_value
            End If
            bit_value = bit_value * 2
        Next k
        CheckBiu4(5) = CByte(or_byte And &HFF)

        or_byte = 0
        bit_value = 1
        For k = 0 To 7
            If Module_ControlArray1.chkBIU4Misc(k + 23).Checked = True Then
                or_byte = or_byte + bit_value
            End If
            bit_value = bit_value * 2
        Next k
        CheckBiu4(6) = CByte(or_byte And &HFF)

        or_byte = 0
        bit_value = 1
        For k = 0 To 7
            If Module_ControlArray1.chkBIU4Misc(k + 31).Checked = True Then
                or_byte = or_byte + bit_value
            End If
            bit_value = bit_value * 2
        Next k
        CheckBiu4(7) = CByte(or_byte And &HFF)

        or_byte = 0
        bit_value = 1
        For k = 0 To 7
            If Module_ControlArray1.chkBIU4Misc(k + 39).Checked = True Then
                or_byte = or_byte + bit_value
            End If
            bit_value = bit_value * 2
        Next k
        CheckBiu4(8) = CByte(or_byte And &HFF)

        or_byte = 0
        bit_value = 1
        For k = 0 To 3
            If Module_ControlArray1.chkBIU4Opto(k).Checked = True Then
                or_byte = or_byte + bit_value
            End If
            bit_value = bit_value * 2
        Next k
        CheckBiu4(9) = CByte(or_byte And &HFF)

    End Sub
    ''' <summary>
    ''' Takes no arguments and works only on module-level buffers. It writes the 16 BIU9 input
    ''' states, a change mask and per-input timestamps into Response20, one-hot analog selections
    ''' into Response24, and check box groups into CheckBiu9 bytes 3 to 6. Response20 needs at least
    ''' 39 elements and Response24 at least 19. A second call with unchanged shapes gives an empty
    ''' change mask and leaves every timestamp as it was.
    ''' </summary>
    Public Sub BIU9InputsToFrame()
        '*****************************************************************
        '*| Build the frame bytes from the BIU9 inputs
        '*****************************************************************
        Dim k As Integer

        ' UInteger holds all 16 input bits and the 8-bit shifts below without sign problems.
        Dim or_byte As UInteger
        Dim bit_value As UInteger


        '* Create the input state bytes and their change bytes

        or_byte = 0
        bit_value = 1
        For k = 0 To 15
            ' Shapes 15 to 30 become bits 0 to 15; bits 0 to 7 go to the low byte and bits 8 to 15
            ' to the high byte.
            If Module_ControlArray1.shpBIU9Misc(k + 15).FillStyle = FillStyle.Solid Then
                or_byte = or_byte + bit_value
            End If
            bit_value = bit_value * 2
        Next k
        ' Change bytes 37 and 38 are the XOR of the new state with the old state still held in
        ' bytes 35 and 36. They must be computed before 35 and 36 are overwritten two lines below,
        ' or every change mask would be zero. Example: old state &H0001 and new state &H0003 give
        ' a change mask of &H0002.
        Response20(37) = CByte(or_byte And &HFF) Xor Response20(35)
        Response20(38) = CByte((or_byte >> 8) And &HFF) Xor Response20(36)
        Response20(35) = CByte(or_byte And &HFF)
        Response20(36) = CByte((or_byte >> 8) And &HFF)

        ' Rebuilds the 16-bit change mask from byte 38 (high) and byte 37 (low).
        or_byte = Response20(38)
        or_byte = ((or_byte << 8) + Response20(37))
        bit_value = 1
        For k = 0 To 15
            ' For each changed input k, MillisecondCounter_9 is stored low byte first at bytes
            ' 3+2k and 4+2k, so the slots cover bytes 3 to 34. Only the low 16 bits of the counter
            ' are kept. Continuing the example, mask &H0002 matches only k = 1, so only bytes 5
            ' and 6 are written.
            If (or_byte And bit_value) <> 0 Then
                Response20((k * 2) + 3 + 0) = CByte(MillisecondCounter_9 And &HFF)
                Response20((k * 2) + 3 + 1) = CByte(((MillisecondCounter_9) >> 8) And &HFF)
            End If
            bit_value = bit_value * 2
        Next k

        For k = 0 To 15
            ' Each combo box's selected SimAnalogChanges member becomes a one-hot byte in
            ' Response24(3+k). Unspecified gives 0, and the eight members after it give 1, 2, 4
            ' and so on up to 128. There is no Case Else, so an index that matches none of the
            ' listed members leaves the byte at its previous value.
            Select Case Module_ControlArray1.cmbBIU9Misc(k).SelectedIndex
                Case SimAnalogChanges.Unspecified
                    Response24(k + 3) = 0
                Case SimAnalogChanges.MinMinusTwo
                    Response24(k + 3) = 1
                Case SimAnalogChanges.MinMinusOne
                    Response24(k + 3) = 2
                Case SimAnalogChanges.MinDepend
                    Response24(k + 3) = 4
                Case SimAnalogChanges.MinPlusOne
                    Response24(k + 3) = 8
                Case SimAnalogChanges.MinPlusTwo
                    Response24(k + 3) = 16
                Case SimAnalogChanges.MedMinusTwo
                    Response24(k + 3) = 32
                Case SimAnalogChanges.MedMinusOne
                    Response24(k + 3) = 64
                Case SimAnalogChanges.MedDepend
                    Response24(k + 3) = 128
            End Select
        Next k


        '-Create a Check Parameter Byte for BiuMask Status

        or_byte = 0
        bit_value = 1
        For k = 0 To 7
            ' Check boxes 0 to 30 fill CheckBiu9 bytes 3 to 6 in groups of 8, 7, 8 and 8. Unlike
            ' BIU3 and BIU4, no opto byte is built.
            If Module_ControlArray1.chkBIU9Misc(k).Checked = True Then
                or_byte = or_byte + bit_value
            End If
            bit_value = bit_value * 2
        Next k
        CheckBiu9(3) = CByte(or_byte And &HFF)

        or_byte = 0
        bit_value = 1
        For k = 0 To 6
            If Module_ControlArray1.chkBIU9Misc(k + 8).Checked = True Then
                or_byte = or_byte + bit_value
            End If
            bit_value = bit_value * 2
        Next k
        CheckBiu9(4) = CByte(or_byte And &HFF)

        or_byte = 0
        bit_value = 1
        For k = 0 To 7
            If Module_ControlArray1.chkBIU9Misc(k + 15).Checked = True Then
                or_byte = or_byte + bit_value
            End If
            bit_value = bit_value * 2
        Next k
        CheckBiu9(5) = CByte(or_byte And &HFF)

        or_byte = 0
        bit_value = 1
        For k = 0 To 7
            If Module_ControlArray1.chkBIU9Misc(k + 23).Checked = True Then
                or_byte = or_byte + bit_value
            End If
            bit_value = bit_value * 2
        Next k
        CheckBiu9(6) = CByte(or_byte And &HFF)

    End Sub
    ''' <summary>
    ''' Same sequence as BIU9InputsToFrame, but it uses the BIU10 controls, Response21 for states,
    ''' changes and stamps, Response25 for analog selections, MillisecondCounter_10 and CheckBiu10.
    ''' It relies on Response21 still holding the state from the previous call.
    ''' </summary>
    Public Sub BIU10InputsToFrame()
        '*****************************************************************
        '*| Build the frame bytes from the BIU10 inputs
        '*****************************************************************
        Dim k As Integer

        Dim or_byte As UInteger
        Dim bit_value As UInteger


        '* Create the input state bytes and their change bytes

        or_byte = 0
        bit_value = 1
        For k = 0 To 15
            If Module_ControlArray1.shpBIU10Misc(k + 15).FillStyle = FillStyle.Solid Then
                or_byte = or_byte + bit_value
            End If
            bit_value = bit_value * 2
        Next k
        ' The XOR against the stored bytes 35 and 36 must run before those bytes are replaced, as
        ' in the BIU9 version.
        Response21(37) = CByte(or_byte And &HFF) Xor Response21(35)
        Response21(38) = CByte((or_byte >> 8) And &HFF) Xor Response21(36)
        Response21(35) = CByte(or_byte And &HFF)
        Response21(36) = CByte((or_byte >> 8) And &HFF)

        or_byte = Response21(38)
        or_byte = ((or_byte << 8) + Response21(37))
        bit_value = 1
        For k = 0 To 15
            ' Each changed input gets the low 16 bits of MillisecondCounter_10 at bytes 3+2k and
            ' 4+2k; unchanged inputs keep older stamps.
            If (or_byte And bit_value) <> 0 Then
                Response21((k * 2) + 3 + 0) = CByte(MillisecondCounter_10 And &HFF)
                Response21((k * 2) + 3 + 1) = CByte(((MillisecondCounter_10) >> 8) And &HFF)
            End If
            bit_value = bit_value * 2
        Next k

        For k = 0 To 15
            ' Maps the selection to a one-hot byte in Response25; an unmatched index leaves the
            ' byte unchanged.
            Select Case Module_ControlArray1.cmbBIU10Misc(k).SelectedIndex
                Case SimAnalogChanges.Unspecified
                    Response25(k + 3) = 0
                Case SimAnalogChanges.MinMinusTwo
                    Response25(k + 3) = 1
                Case SimAnalogChanges.MinMinusOne
                    Response25(k + 3) = 2
                Case SimAnalogChanges.MinDepend
                    Response25(k + 3) = 4
                Case SimAnalogChanges.MinPlusOne
                    Response25(k + 3) = 8
                Case SimAnalogChanges.MinPlusTwo
                    Response25(k + 3) = 16
                Case SimAnalogChanges.MedMinusTwo
                    Response25(k + 3) = 32
                Case SimAnalogChanges.MedMinusOne
                    Response25(k + 3) = 64
                Case SimAnalogChanges.MedDepend
                    Response25(k + 3) = 128
            End Select
        Next k


        '-Create a Check Parameter Byte for BiuMask Status

        or_byte = 0
        bit_value = 1
        For k = 0 To 7
            If Module_ControlArray1.chkBIU10Misc(k).Checked = True Then
                or_byte = or_byte + bit_value
            End If
            bit_value = bit_value * 2
        Next k
        CheckBiu10(3) = CByte(or_byte And &HFF)

        or_byte = 0
        bit_value = 1
        For k = 0 To 6
            If Module_ControlArray1.chkBIU10Misc(k + 8).Checked = True Then
                or_byte = or_byte + bit_value
            End If
            bit_value = bit_value * 2
        Next k
        CheckBiu10(4) = CByte(or_byte And &HFF)

        or_byte = 0
        bit_value = 1
        For k = 0 To 7
            If Module_ControlArray1.chkBIU10Misc(k + 15).Checked = True Then
                or_byte = or_byte + bit_value
            End If
            bit_value = bit_value * 2
        Next k
        CheckBiu10(5) = CByte(or_byte And &HFF)

        or_byte = 0
        bit_value = 1
        For k = 0 To 7
            If Module_ControlArray1.chkBIU10Misc(k + 23).Checked = True Then
                or_byte = or_byte + bit_value
            End If
            bit_value = bit_value * 2
        Next k
        CheckBiu10(6) = CByte(or_byte And &HFF)

    End Sub
    ''' <summary>
    ''' Same sequence as BIU9InputsToFrame for the BIU11 controls. It writes Response22 (states,
    ''' changes and stamps), Response26 (analog selections) and CheckBiu11, and stamps with
    ''' MillisecondCounter_11.
    ''' </summary>
    Public Sub BIU11InputsToFrame()
        '*****************************************************************
        '*| Build the frame bytes from the BIU11 inputs
        '*****************************************************************
        Dim k As Integer

        Dim or_byte As UInteger
        Dim bit_value As UInteger


        '* Create the input state bytes and their change bytes

        or_byte = 0
        bit_value = 1
        For k = 0 To 15
            If Module_ControlArray1.shpBIU11Misc(k + 15).FillStyle = FillStyle.Solid Then
                or_byte = or_byte + bit_value
            End If
            bit_value = bit_value * 2
        Next k
        ' Compare first, store second: bytes 37 and 38 need the old state from bytes 35 and 36.
        Response22(37) = CByte(or_byte And &HFF) Xor Response22(35)
        Response22(38) = CByte((or_byte >> 8) And &HFF) Xor Response22(36)
        Response22(35) = CByte(or_byte And &HFF)
        Response22(36) = CByte((or_byte >> 8) And &HFF)

        or_byte = Response22(38)
        or_byte = ((or_byte << 8) + Response22(37))
        bit_value = 1
        For k = 0 To 15
            ' A set mask bit k stamps MillisecondCounter_11, low byte first, into bytes 3+2k and
            ' 4+2k.
            If (or_byte And bit_value) <> 0 Then
                Response22((k * 2) + 3 + 0) = CByte(MillisecondCounter_11 And &HFF)
                Response22((k * 2) + 3 + 1) = CByte(((MillisecondCounter_11) >> 8) And &HFF)
            End If
            bit_value = bit_value * 2
        Next k

        For k = 0 To 15
            ' One-hot analog selection into Response26(3+k); with no Case Else, an unmatched index
            ' keeps the old byte.
            Select Case Module_ControlArray1.cmbBIU11Misc(k).SelectedIndex
                Case SimAnalogChanges.Unspecified
                    Response26(k + 3) = 0
                Case SimAnalogChanges.MinMinusTwo
                    Response26(k + 3) = 1
                Case SimAnalogChanges.MinMinusOne
                    Response26(k + 3) = 2
                Case SimAnalogChanges.MinDepend
                    Response26(k + 3) = 4
                Case SimAnalogChanges.MinPlusOne
                    Response26(k + 3) = 8
                Case SimAnalogChanges.MinPlusTwo
                    Response26(k + 3) = 16
                Case SimAnalogChanges.MedMinusTwo
                    Response26(k + 3) = 32
                Case SimAnalogChanges.MedMinusOne
                    Response26(k + 3) = 64
                Case SimAnalogChanges.MedDepend
                    Response26(k + 3) = 128
            End Select
        Next k


        '-Create a Check Parameter Byte for BiuMask Status

        or_byte = 0
        bit_value = 1
        For k = 0 To 7
            If Module_ControlArray1.chkBIU11Misc(k).Checked = True Then
                or_byte = or_byte + bit_value
            End If
            bit_value = bit_value * 2
        Next k
        CheckBiu11(3) = CByte(or_byte And &HFF)

        or_byte = 0
        bit_value = 1
        For k = 0 To 6
            If Module_ControlArray1.chkBIU11Misc(k + 8).Checked = True Then
                or_byte = or_byte + bit_value
            End If
            bit_value = bit_value * 2
        Next k
        CheckBiu11(4) = CByte(or_byte And &HFF)

        or_byte = 0
        bit_value = 1
        For k = 0 To 7
            If Module_ControlArray1.chkBIU11Misc(k + 15).Checked = True Then
                or_byte = or_byte + bit_value
            End If
            bit_value = bit_value * 2
        Next k
        CheckBiu11(5) = CByte(or_byte And &HFF)

        or_byte = 0
        bit_value = 1
        For k = 0 To 7
            If Module_ControlArray1.chkBIU11Misc(k + 23).Checked = True Then
                or_byte = or_byte + bit_value
            End If
            bit_value = bit_value * 2
        Next k
        CheckBiu11(6) = CByte(or_byte And &HFF)

    End Sub
    ''' <summary>
    ''' Same sequence as BIU9InputsToFrame for the BIU12 controls. It writes Response23 (states,
    ''' changes and stamps), Response27 (analog selections) and CheckBiu12, and stamps with
    ''' MillisecondCounter_12.
    ''' </summary>
    Public Sub BIU12InputsToFrame()
        '*****************************************************************
        '*| Build the frame bytes from the BIU12 inputs
        '*****************************************************************
        Dim k As Integer

        Dim or_byte As UInteger
        Dim bit_value As UInteger


        '* Create the input state bytes and their change bytes

        or_byte = 0
        bit_value = 1
        For k = 0 To 15
            If Module_ControlArray1.shpBIU12Misc(k + 15).FillStyle = FillStyle.Solid Then
                or_byte = or_byte + bit_value
            End If
            bit_value = bit_value * 2
        Next k
        ' The change mask depends on bytes 35 and 36 still holding the previous call's state, so
        ' these XOR lines must stay ahead of the stores.
        Response23(37) = CByte(or_byte And &HFF) Xor Response23(35)
        Response23(38) = CByte((or_byte >> 8) And &HFF) Xor Response23(36)
        Response23(35) = CByte(or_byte And &HFF)
        Response23(36) = CByte((or_byte >> 8) And &HFF)

        or_byte = Response23(38)
        or_byte = ((or_byte << 8) + Response23(37))
        bit_value = 1
        For k = 0 To 15
            ' Stamps MillisecondCounter_12 into the two-byte slot of each changed input.
            If (or_byte And bit_value) <> 0 Then
                Response23((k * 2) + 3 + 0) = CByte(MillisecondCounter_12 And &HFF)
                Response23((k * 2) + 3 + 1) = CByte(((MillisecondCounter_12) >> 8) And &HFF)
            End If
            bit_value = bit_value * 2
        Next k

        For k = 0 To 15
            ' One-hot analog selection into Response27(3+k); an unmatched index keeps the old
            ' byte.
            Select Case Module_ControlArray1.cmbBIU12Misc(k).SelectedIndex
                Case SimAnalogChanges.Unspecified
                    Response27(k + 3) = 0
                Case SimAnalogChanges.MinMinusTwo
                    Response27(k + 3) = 1
                Case SimAnalogChanges.MinMinusOne
                    Response27(k + 3) = 2
                Case SimAnalogChanges.MinDepend
                    Response27(k + 3) = 4
                Case SimAnalogChanges.MinPlusOne
                    Response27(k + 3) = 8
                Case SimAnalogChanges.MinPlusTwo
                    Response27(k + 3) = 16
                Case SimAnalogChanges.MedMinusTwo
                    Response27(k + 3) = 32
                Case SimAnalogChanges.MedMinusOne
                    Response27(k + 3) = 64
                Case SimAnalogChanges.MedDepend
                    Response27(k + 3) = 128
            End Select
        Next k


        '-Create a Check Parameter Byte for BiuMask Status

        or_byte = 0
        bit_value = 1
        For k = 0 To 7
            If Module_ControlArray1.chkBIU12Misc(k).Checked = True Then
                or_byte = or_byte + bit_value
            End If
            bit_value = bit_value * 2
        Next k
        CheckBiu12(3) = CByte(or_byte And &HFF)

        or_byte = 0
        bit_value = 1
        For k = 0 To 6
            If Module_ControlArray1.chkBIU12Misc(k + 8).Checked = True Then
                or_byte = or_byte + bit_value
            End If
            bit_value = bit_value * 2
        Next k
        CheckBiu12(4) = CByte(or_byte And &HFF)

        or_byte = 0
        bit_value = 1
        For k = 0 To 7
            If Module_ControlArray1.chkBIU12Misc(k + 15).Checked = True Then
                or_byte = or_byte + bit_value
            End If
            bit_value = bit_value * 2
        Next k
        CheckBiu12(5) = CByte(or_byte And &HFF)

        or_byte = 0
        bit_value = 1
        For k = 0 To 7
            If Module_ControlArray1.chkBIU12Misc(k + 23).Checked = True Then
                or_byte = or_byte + bit_value
            End If
            bit_value = bit_value * 2
        Next k
        CheckBiu12(6) = CByte(or_byte And &HFF)

    End Sub
    '********************************************************************************
    ' Updates all Ch Status for the given TF.
    '********************************************************************************
    Public Sub PaintBIU1(ByVal Tfbuffer() As Byte)
        ' Shows a received BIU1 frame in the controls. The 24 channel markers are refreshed on
        ' every call, while the misc and opto shapes are refreshed only when PlayLogMode is False.
        ' Any marker or shape whose lock check box is checked is skipped. Tfbuffer needs at least
        ' eleven elements.
        Dim i As Integer
        Dim j As Integer
        Dim bit_value As Integer
        For j = 0 To 5
            ' Starting at 3 and multiplying by 4 gives masks 3, 12, 48 and 192, one two-bit field
            ' per channel. Each of Tfbuffer bytes 3 to 8 carries four channels, numbered j*4+i
            ' from 0 to 23.
            bit_value = 3
            For i = 0 To 3
                If Module_ControlArray1.chkTfBiuCh((j * 4) + i).Checked = False Then
                    ' If either bit of the field is set, the off marker is hidden; otherwise it is
                    ' shown. Example: Tfbuffer(3) = &H04 matches only mask 12, so TfSignalOff(1)
                    ' is hidden and markers 0, 2 and 3 are shown.
                    If (Tfbuffer(j + 3) And bit_value) Then
                        Module_ControlArray1.TfSignalOff((j * 4) + i).Visible = False
                    Else
                        Module_ControlArray1.TfSignalOff((j * 4) + i).Visible = True
                    End If
                End If
                bit_value = bit_value * 4
            Next i
        Next j
        ' During log playback only the channel markers above change, and the misc and opto shapes
        ' keep their current fill.
        If ModuleGlobals.PlayLogMode = False Then
            '************************************************
            '| Change GUI Debug Colors for MDR1
            '************************************************

            '— Convert Tf bytes 9 and 10 into shape colors.
            bit_value = 1
            For i = 0 To 7
                If Module_ControlArray1.chkBIU1Misc(i).Checked = False Then
                    ' The frame bit, CallBiu1 and MMULogicBiu1 are combined bitwise with Or, and
                    ' the If treats any nonzero result as true. So a shape fills when any of the
                    ' three is set at that index.
                    If (Tfbuffer(9) And bit_value) Or Module_ControlArray1.CallBiu1(i) Or Module_ControlArray1.MMULogicBiu1(i) Then
                        Module_ControlArray1.shpBIU1Misc(i).FillStyle = FillStyle.Solid
                    Else
                        Module_ControlArray1.shpBIU1Misc(i).FillStyle = FillStyle.Transparent
                    End If
                End If
                bit_value = bit_value * 2
            Next i

            bit_value = 1
            For i = 0 To 6
                ' Byte 10 supplies only bits 0 to 6, for shapes 8 to 14, matching the seven-bit
                ' group used by the packers.
                If Module_ControlArray1.chkBIU1Misc(i + 8).Checked = False Then
                    If (Tfbuffer(10) And bit_value) Or Module_ControlArray1.CallBiu1(i + 8) Or Module_ControlArray1.MMULogicBiu1(i + 8) Then
                        Module_ControlArray1.shpBIU1Misc(i + 8).FillStyle = FillStyle.Solid
                    Else
                        Module_ControlArray1.shpBIU1Misc(i + 8).FillStyle = FillStyle.Transparent
                    End If
                End If
                bit_value = bit_value * 2
            Next i

            For i = 0 To 7
                ' Shapes 15 to 22 take no frame bits here and follow only CallBiu1 and
                ' MMULogicBiu1 at indexes 15 to 22.
                If Module_ControlArray1.chkBIU1Misc(i + 15).Checked = False Then
                    If (Module_ControlArray1.CallBiu1(i + 15) Or Module_ControlArray1.MMULogicBiu1(i + 15)) Then
                        Module_ControlArray1.shpBIU1Misc(i + 15).FillStyle = FillStyle.Solid
                    Else
                        Module_ControlArray1.shpBIU1Misc(i + 15).FillStyle = FillStyle.Transparent
                    End If
                End If
            Next i
            For i = 0 To 3
                If Module_ControlArray1.chkBIU1Opto(i).Checked = False Then
                    ' Opto shape i follows CallBiu1 and MMULogicBiu1 at index i+23, so indexes 23
                    ' to 26 serve the four opto shapes.
                    If (Module_ControlArray1.CallBiu1(i + 23) Or Module_ControlArray1.MMULogicBiu1(i + 23)) Then
                        Module_ControlArray1.shpBIU1Opto(i).FillStyle = FillStyle.Solid
                    Else
                        Module_ControlArray1.shpBIU1Opto(i).FillStyle = FillStyle.Transparent
                    End If
                End If
            Next i
        End If
    End Sub
    '********************************************************************************
    ' Updates all Ch Status for a response to a TF.
    '********************************************************************************
    Public Sub PaintBIU1Rsp(ByVal Tfbuffer() As Byte)
        ' Paints the BIU1 misc and opto shapes from Tfbuffer bytes 4 to 7. Unlike PaintBIU1, it
        ' runs regardless of PlayLogMode and does not consult CallBiu1 or MMULogicBiu1, so the
        ' fill reflects only the buffer. Locked shapes are skipped.
        Dim i As Integer
        Dim bit_value As Integer
        '************************************************
        '| Change GUI Debug Colors for MDR1
        '************************************************
        '— Convert Tf bytes 4 thru 7 into shape colors.
        bit_value = 2
        ' bit_value starts at 2, so bit 1 maps to shape 0 and bit 7 to shape 6, and bit 0 of byte
        ' 4 is not read.
        For i = 0 To 6
            ' With Option Strict Off, comparing the Boolean Checked to 0 is true only when the box
            ' is unchecked.
            If Module_ControlArray1.chkBIU1Misc(i).Checked = 0 Then
                If (Tfbuffer(4) And bit_value) Then
                    Module_ControlArray1.shpBIU1Misc(i).FillStyle = FillStyle.Solid
                Else
                    Module_ControlArray1.shpBIU1Misc(i).FillStyle = FillStyle.Transparent
                End If
            End If
            bit_value = bit_value * 2
        Next i

        bit_value = 1
        ' Bits 0 to 7 of byte 5 drive shapes 8 to 15 in order.
        For i = 0 To 7
            If Module_ControlArray1.chkBIU1Misc(i + 8).Checked = 0 Then
                If (Tfbuffer(5) And bit_value) Then
                    Module_ControlArray1.shpBIU1Misc(i + 8).FillStyle = FillStyle.Solid
                Else
                    Module_ControlArray1.shpBIU1Misc(i + 8).FillStyle = FillStyle.Transparent
                End If
            End If
            bit_value = bit_value * 2
        Next i

        bit_value = 1
        ' Bits 0 to 7 of byte 6 drive shapes 15 to 22.
        For i = 0 To 7
            If Module_ControlArray1.chkBIU1Misc(i + 15).Checked = 0 Then
                If (Tfbuffer(6) And bit_value) Then
                    Module_ControlArray1.shpBIU1Misc(i + 15).FillStyle = FillStyle.Solid
                Else
                    Module_ControlArray1.shpBIU1Misc(i + 15).FillStyle = FillStyle.Transparent
                End If
            End If
            bit_value = bit_value * 2
        Next i
        bit_value = 1
        ' Only bits 0 to 3 of byte 7 are used, one per opto shape.
        For i = 0 To 3
            If Module_ControlArray1.chkBIU1Opto(i).Checked = 0 Then
                If (Tfbuffer(7) And bit_value) Then
                    Module_ControlArray1.shpBIU1Opto(i).FillStyle = FillStyle.Solid
                Else
                    Module_ControlArray1.shpBIU1Opto(i).FillStyle = FillStyle.Transparent
                End If
            End If
            bit_value = bit_value * 2
        Next i

    End Sub
End Module
