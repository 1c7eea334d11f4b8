' Turns an output status buffer from up to three SIUs into indicator state on the module's form
' controls. Each SIU painter reads bits from fixed byte positions and uses them to hide or show a
' SignalOff overlay per channel, or to fill or clear opto and misc LED shapes. A channel whose
' check box is ticked is skipped, so it keeps whatever it last showed. Before decoding, each
' painter may OR one extra bit into bytes 8 to 10 of the caller's array, depending on the
' LastCmuLF settings, so that bit shows up on the LEDs. The cabinet model decides how many channel
' bytes the first two painters read and which SignalOff indexes they fill.
Option Compare Text
Option Strict Off
Option Explicit On

Partial Module ModuleSiuForms
    
    ''' <summary>
    ''' Decodes SIU 1 outputs into channels starting at SignalOff(0), then into its opto and misc
    ''' LEDs. Offset moves every read byte, so the same layout works for both buffer framings.
    ''' </summary>
    Public Sub PaintSIU1OutputBalls(ByVal Inbuffer() As Byte)
        Dim i, j, BitMask As Integer
        Dim IncludeTune As Boolean
        Dim Offset As Integer

        ' ATO control bit setting if required
        IncludeTune = True
        ' With the default Offset of 3, channel bytes start at Inbuffer(3). With SiuDirect they
        ' start at Inbuffer(1). For example, on ITS_6_4 in SiuDirect mode, channels 0 to 15 come
        ' from bytes 1 and 2 and channels 16 and 17 come from byte 3.
        Offset = 3
        If CommMode = CommModeType.SiuDirect Then Offset = 1
        ' The bit is injected only in CuDirect mode, when the setting is enabled, when SIU 1 is
        ' selected and when no log is playing back. In that mode Offset stays 3, so bytes 8, 9 and
        ' 10 are the same bytes read below as 5+Offset, 6+Offset and 7+Offset.
        If CommMode = CommModeType.CuDirect Then
            If My.Settings.LastCmuLFEnable = True Then
                If My.Settings.LastCmuLFSiu1 = 1 Then
                    If PlayLogMode = False Then
                        ' IncludeTune becomes False only when every bFTRCoil bit is set in
                        ' ControlStatus_1. The bit is then injected only when LastCmuLFPolarity
                        ' equals that result: a True polarity injects while the coil bits are not
                        ' all set, and a False polarity injects while they are.
                        If (ControlStatus_1 And bFTRCoil) = bFTRCoil Then IncludeTune = False
                        If My.Settings.LastCmuLFPolarity = IncludeTune Then
                            ' Each listed value sets one bit that the LED code below reads. 45 and
                            ' 46 set bits 5 and 6 of byte 8, which drive misc LEDs 0 and 1. 50 to
                            ' 53 set bits 2 to 5 of byte 9, which drive misc LEDs 2 to 5. 56 to 59
                            ' set bits 0 to 3 of byte 10, which drive opto LEDs 0 to 3. Any other
                            ' value leaves the buffer unchanged. Arrays are reference types, so
                            ' the OR also changes the caller's array even though Inbuffer is
                            ' passed ByVal.
                            Select Case My.Settings.LastCmuLFIo1
                                Case 45 : Inbuffer(8) = Inbuffer(8) Or 32
                                Case 46 : Inbuffer(8) = Inbuffer(8) Or 64
                                Case 50 : Inbuffer(9) = Inbuffer(9) Or 4
                                Case 51 : Inbuffer(9) = Inbuffer(9) Or 8
                                Case 52 : Inbuffer(9) = Inbuffer(9) Or 16
                                Case 53 : Inbuffer(9) = Inbuffer(9) Or 32
                                Case 56 : Inbuffer(10) = Inbuffer(10) Or 1
                                Case 57 : Inbuffer(10) = Inbuffer(10) Or 2
                                Case 58 : Inbuffer(10) = Inbuffer(10) Or 4
                                Case 59 : Inbuffer(10) = Inbuffer(10) Or 8
                            End Select
                        End If
                    End If
                End If
            End If
        End If

        ' The cabinet model fixes how many channel bytes are decoded and how many extra channels
        ' follow them. The 6-pole models decode 18 channels, the 14-pole models decode 42, and
        ' every other model decodes 48.
        Select Case CabinetModel
            Case CabinetType.ITS_6_4, CabinetType.ITS_6_6
                ' Channel n = i*8 + j is taken from bit j of byte i+Offset, and BitMask doubles
                ' from 1 up to 128 across each byte. For example, channel 11 has i = 1 and j = 3,
                ' so it tests mask 8 in byte 4 when Offset is 3.
                For i = 0 To 1
                    BitMask = 1
                    For j = 0 To 7
                        ' A ticked check box skips the update entirely, so the overlay keeps its
                        ' previous visibility.
                        If chkSiuCh(i * 8 + j).Checked = True Then
                            ' Nothing
                        Else
                            ' A set bit hides the SignalOff overlay and a clear bit shows it.
                            If (Inbuffer(i + Offset) And BitMask) = BitMask Then
                                SignalOff(i * 8 + j).Visible = False
                            Else
                                SignalOff(i * 8 + j).Visible = True
                            End If
                        End If
                        BitMask = BitMask * 2
                    Next j
                Next i
                ' Special bits
                If chkSiuCh(16).Checked = True Then
                    ' Nothing
                Else
                    ' Channels 16 and 17 come from bits 0 and 1 of the byte right after the two
                    ' channel bytes.
                    If (Inbuffer(2 + Offset) And 1) = 1 Then
                        SignalOff(16).Visible = False
                    Else
                        SignalOff(16).Visible = True
                    End If
                End If
                If chkSiuCh(17).Checked = True Then
                    ' Nothing
                Else
                    If (Inbuffer(2 + Offset) And 2) = 2 Then
                        SignalOff(17).Visible = False
                    Else
                        SignalOff(17).Visible = True
                    End If
                End If
            ' Five bytes give channels 0 to 39. Bits 0 and 1 of byte 5+Offset then give channels
            ' 40 and 41.
            Case CabinetType.ITS_14_4, CabinetType.ITS_14_6, CabinetType.ITS_14_14
                For i = 0 To 4
                    BitMask = 1
                    For j = 0 To 7
                        If chkSiuCh(i * 8 + j).Checked = True Then
                            ' Nothing
                        Else
                            If (Inbuffer(i + Offset) And BitMask) = BitMask Then
                                SignalOff(i * 8 + j).Visible = False
                            Else
                                SignalOff(i * 8 + j).Visible = True
                            End If
                        End If
                        BitMask = BitMask * 2
                    Next j
                Next i
                ' Special bits
                If chkSiuCh(40).Checked = True Then
                    ' Nothing
                Else
                    If (Inbuffer(5 + Offset) And 1) = 1 Then
                        SignalOff(40).Visible = False
                    Else
                        SignalOff(40).Visible = True
                    End If
                End If
                If chkSiuCh(41).Checked = True Then
                    ' Nothing
                Else
                    If (Inbuffer(5 + Offset) And 2) = 2 Then
                        SignalOff(41).Visible = False
                    Else
                        SignalOff(41).Visible = True
                    End If
                End If
            ' These models use the same 40 channels plus six more. Channels 42 to 45 come from
            ' bits 0 to 3 and bit 7 of byte 5+Offset, and channels 46 and 47 come from bits 0 and
            ' 1 of byte 6+Offset.
            Case Else
                For i = 0 To 4
                    BitMask = 1
                    For j = 0 To 7
                        If chkSiuCh(i * 8 + j).Checked = True Then
                            ' Nothing
                        Else
                            If (Inbuffer(i + Offset) And BitMask) = BitMask Then
                                SignalOff(i * 8 + j).Visible = False
                            Else
                                SignalOff(i * 8 + j).Visible = True
                            End If
                        End If
                        BitMask = BitMask * 2
                    Next j
                Next i
                ' Special bits
                If chkSiuCh(40).Checked = True Then
                    ' Nothing
                Else
                    If (Inbuffer(5 + Offset) And 1) = 1 Then
                        SignalOff(40).Visible = False
                    Else
                        SignalOff(40).Visible = True
                    End If
                End If
                If chkSiuCh(41).Checked = True Then
                    ' Nothing
                Else
                    If (Inbuffer(5 + Offset) And 2) = 2 Then
                        SignalOff(41).Visible = False
                    Else
                        SignalOff(41).Visible = True
                    End If
                End If
                If chkSiuCh(42).Checked = True Then
                    ' Nothing
                Else
                    If (Inbuffer(5 + Offset) And 4) = 4 Then
                        SignalOff(42).Visible = False
                    Else
                        SignalOff(42).Visible = True
                    End If
                End If
                If chkSiuCh(43).Checked = True Then
                    ' Nothing
                Else
                    If (Inbuffer(5 + Offset) And 8) = 8 Then
                        SignalOff(43).Visible = False
                    Else
                        SignalOff(43).Visible = True
                    End If
                End If
                If chkSiuCh(44).Checked = True Then
                    ' Nothing
                Else
                    If (Inbuffer(5 + Offset) And 16) = 16 Then
                        SignalOff(44).Visible = False
                    Else
                        SignalOff(44).Visible = True
                    End If
                End If
                If chkSiuCh(45).Checked = True Then
                    ' Nothing
                Else
                    ' Channel 45 uses bit 7 (mask 128) and skips bits 5 and 6 of this byte,
                    ' because those two bits drive misc LEDs 0 and 1 below.
                    If (Inbuffer(5 + Offset) And 128) = 128 Then
                        SignalOff(45).Visible = False
                    Else
                        SignalOff(45).Visible = True
                    End If
                End If
                If chkSiuCh(46).Checked = True Then
                    ' Nothing
                Else
                    If (Inbuffer(6 + Offset) And 1) = 1 Then
                        SignalOff(46).Visible = False
                    Else
                        SignalOff(46).Visible = True
                    End If
                End If
                If chkSiuCh(47).Checked = True Then
                    ' Nothing
                Else
                    If (Inbuffer(6 + Offset) And 2) = 2 Then
                        SignalOff(47).Visible = False
                    Else
                        SignalOff(47).Visible = True
                    End If
                End If
        End Select

        ' Opto LEDs 0 to 3 follow the low four bits of byte 7+Offset. A set bit gives a Solid fill
        ' and a clear bit gives a Transparent fill. A ticked box leaves the LED's fill unchanged.
        For j = 0 To 3
            If chkSIU1OutOpto(j).Checked = True Then
                ' Nothing
            Else
                ' The mask 2 ^ j is 1, 2, 4 or 8 for j = 0 to 3. It is a Double and is narrowed
                ' implicitly under Strict Off.
                If (Inbuffer(7 + Offset) And (2 ^ j)) <> 0 Then
                    DirectCast(SIU1OutOptoled.Item(j), PowerPacks.SimpleShape).FillStyle = PowerPacks.FillStyle.Solid
                Else
                    DirectCast(SIU1OutOptoled.Item(j), PowerPacks.SimpleShape).FillStyle = PowerPacks.FillStyle.Transparent
                End If
            End If
        Next j

        ' Misc LEDs 0 and 1 read bits 5 and 6 of byte 5+Offset. None of the SignalOff channels
        ' above reads these bits.
        If chkSIU1OutMisc(0).Checked = True Then
            ' Nothing
        Else
            If (Inbuffer(5 + Offset) And 32) <> 0 Then
                DirectCast(Siu1OutMiscLed.Item(0), PowerPacks.SimpleShape).FillStyle = PowerPacks.FillStyle.Solid
            Else
                DirectCast(Siu1OutMiscLed.Item(0), PowerPacks.SimpleShape).FillStyle = PowerPacks.FillStyle.Transparent
            End If
        End If
        If chkSIU1OutMisc(1).Checked = True Then
            ' Nothing
        Else
            If (Inbuffer(5 + Offset) And 64) <> 0 Then
                DirectCast(Siu1OutMiscLed.Item(1), PowerPacks.SimpleShape).FillStyle = PowerPacks.FillStyle.Solid
            Else
                DirectCast(Siu1OutMiscLed.Item(1), PowerPacks.SimpleShape).FillStyle = PowerPacks.FillStyle.Transparent
            End If
        End If
        ' Misc LEDs 2 to 6 read bits 2 to 6 of byte 6+Offset. For example, j = 4 gives mask 2 ^ 6
        ' = 64 and sets the fill of LED 6.
        For j = 0 To 4
            If chkSIU1OutMisc(j + 2).Checked = True Then
                ' Nothing
            Else
                If (Inbuffer(6 + Offset) And (2 ^ (j + 2))) <> 0 Then
                    DirectCast(Siu1OutMiscLed.Item(j + 2), PowerPacks.SimpleShape).FillStyle = PowerPacks.FillStyle.Solid
                Else
                    DirectCast(Siu1OutMiscLed.Item(j + 2), PowerPacks.SimpleShape).FillStyle = PowerPacks.FillStyle.Transparent
                End If
            End If
        Next j

        ' For the NYC model, the buffer is also passed with the value 2 to
        ' PaintSIU1OutputBalls_NYC. This happens after the generic painting, so that call sees any
        ' bit injected above.
        If CabinetModel = CabinetType.NYC Then PaintSIU1OutputBalls_NYC(Inbuffer, 2)

    End Sub

    ''' <summary>
    ''' Decodes SIU 2 outputs. Byte positions are fixed, starting at Inbuffer(3), with no Offset.
    ''' The first SignalOff index depends on the cabinet model, so SIU 2 channels follow those of
    ''' SIU 1 (and of SIU 3 where it is painted).
    ''' </summary>
    Public Sub PaintSIU2OutputBalls(ByVal Inbuffer() As Byte)
        Dim i, j, BitMask As Integer
        Dim IncludeTune As Boolean

        ' ATO control bit setting if required
        IncludeTune = True
        ' This uses the same injection table as SIU 1, but it needs LastCmuLFSiu1 to equal 3 and
        ' does not check CommMode. The bits land in bytes 8 to 10, which drive the SIU 2 LEDs
        ' below.
        If My.Settings.LastCmuLFEnable = True Then
            If My.Settings.LastCmuLFSiu1 = 3 Then
                If PlayLogMode = False Then
                    If (ControlStatus_1 And bFTRCoil) = bFTRCoil Then IncludeTune = False
                    If My.Settings.LastCmuLFPolarity = IncludeTune Then
                        Select Case My.Settings.LastCmuLFIo1
                            Case 45 : Inbuffer(8) = Inbuffer(8) Or 32
                            Case 46 : Inbuffer(8) = Inbuffer(8) Or 64
                            Case 50 : Inbuffer(9) = Inbuffer(9) Or 4
                            Case 51 : Inbuffer(9) = Inbuffer(9) Or 8
                            Case 52 : Inbuffer(9) = Inbuffer(9) Or 16
                            Case 53 : Inbuffer(9) = Inbuffer(9) Or 32
                            Case 56 : Inbuffer(10) = Inbuffer(10) Or 1
                            Case 57 : Inbuffer(10) = Inbuffer(10) Or 2
                            Case 58 : Inbuffer(10) = Inbuffer(10) Or 4
                            Case 59 : Inbuffer(10) = Inbuffer(10) Or 8
                        End Select
                    End If
                End If
            End If
        End If

        ' The first channel index is 18 for ITS_6_6, 42 for ITS_14_6 and ITS_14_14, and 48 for
        ' every other model. For example, on ITS_14_6 channel 52 = 42 + 8 + 2, so it comes from
        ' bit 2 of byte 4.
        Select Case CabinetModel
            Case CabinetType.ITS_6_6
                For i = 0 To 1
                    BitMask = 1
                    For j = 0 To 7
                        If chkSiuCh(i * 8 + j + 18).Checked = True Then
                            ' Nothing
                        Else
                            If (Inbuffer(i + 3) And BitMask) = BitMask Then
                                SignalOff(i * 8 + j + 18).Visible = False
                            Else
                                SignalOff(i * 8 + j + 18).Visible = True
                            End If
                        End If
                        BitMask = BitMask * 2
                    Next j
                Next i
                ' Special bits
                If chkSiuCh(34).Checked = True Then
                    ' Nothing
                Else
                    If (Inbuffer(5) And 1) = 1 Then
                        SignalOff(34).Visible = False
                    Else
                        SignalOff(34).Visible = True
                    End If
                End If
                If chkSiuCh(35).Checked = True Then
                    ' Nothing
                Else
                    If (Inbuffer(5) And 2) = 2 Then
                        SignalOff(35).Visible = False
                    Else
                        SignalOff(35).Visible = True
                    End If
                End If

            Case CabinetType.ITS_14_6
                For i = 0 To 1
                    BitMask = 1
                    For j = 0 To 7
                        If chkSiuCh(i * 8 + j + 42).Checked = True Then
                            ' Nothing
                        Else
                            If (Inbuffer(i + 3) And BitMask) = BitMask Then
                                SignalOff(i * 8 + j + 42).Visible = False
                            Else
                                SignalOff(i * 8 + j + 42).Visible = True
                            End If
                        End If
                        BitMask = BitMask * 2
                    Next j
                Next i
                ' Special bits
                If chkSiuCh(58).Checked = True Then
                    ' Nothing
                Else
                    If (Inbuffer(5) And 1) = 1 Then
                        SignalOff(58).Visible = False
                    Else
                        SignalOff(58).Visible = True
                    End If
                End If
                If chkSiuCh(59).Checked = True Then
                    ' Nothing
                Else
                    If (Inbuffer(5) And 2) = 2 Then
                        SignalOff(59).Visible = False
                    Else
                        SignalOff(59).Visible = True
                    End If
                End If

            ' Five bytes (3 to 7) give channels 42 to 81. Bits 0 and 1 of byte 8 then give
            ' channels 82 and 83.
            Case CabinetType.ITS_14_14
                For i = 0 To 4
                    BitMask = 1
                    For j = 0 To 7
                        If chkSiuCh(i * 8 + j + 42).Checked = True Then
                            ' Nothing
                        Else
                            If (Inbuffer(i + 3) And BitMask) = BitMask Then
                                SignalOff(i * 8 + j + 42).Visible = False
                            Else
                                SignalOff(i * 8 + j + 42).Visible = True
                            End If
                        End If
                        BitMask = BitMask * 2
                    Next j
                Next i
                ' Special bits
                If chkSiuCh(82).Checked = True Then
                    ' Nothing
                Else
                    If (Inbuffer(8) And 1) = 1 Then
                        SignalOff(82).Visible = False
                    Else
                        SignalOff(82).Visible = True
                    End If
                End If
                If chkSiuCh(83).Checked = True Then
                    ' Nothing
                Else
                    If (Inbuffer(8) And 2) = 2 Then
                        SignalOff(83).Visible = False
                    Else
                        SignalOff(83).Visible = True
                    End If
                End If

            ' Bytes 3 to 7 give channels 48 to 87. Channels 88 to 91 come from bits 0 to 3 of byte
            ' 8, channel 93 from bit 7 of byte 8, and channels 94 and 95 from bits 0 and 1 of byte
            ' 9.
            Case Else
                For i = 0 To 4
                    BitMask = 1
                    For j = 0 To 7
                        If chkSiuCh(i * 8 + j + 48).Checked = True Then
                            ' Nothing
                        Else
                            If (Inbuffer(i + 3) And BitMask) = BitMask Then
                                SignalOff(i * 8 + j + 48).Visible = False
                            Else
                                SignalOff(i * 8 + j + 48).Visible = True
                            End If
                        End If
                        BitMask = BitMask * 2
                    Next j
                Next i
                ' Special bits
                If chkSiuCh(88).Checked = True Then
                    ' Nothing
                Else
                    If (Inbuffer(8) And 1) = 1 Then
                        SignalOff(88).Visible = False
                    Else
                        SignalOff(88).Visible = True
                    End If
                End If
                If chkSiuCh(89).Checked = True Then
                    ' Nothing
                Else
                    If (Inbuffer(8) And 2) = 2 Then
                        SignalOff(89).Visible = False
                    Else
                        SignalOff(89).Visible = True
                    End If
                End If
                If chkSiuCh(90).Checked = True Then
                    ' Nothing
                Else
                    If (Inbuffer(8) And 4) = 4 Then
                        SignalOff(90).Visible = False
                    Else
                        SignalOff(90).Visible = True
                    End If
                End If
                If chkSiuCh(91).Checked = True Then
                    ' Nothing
                Else
                    If (Inbuffer(8) And 8) = 8 Then
                        SignalOff(91).Visible = False
                    Else
                        SignalOff(91).Visible = True
                    End If
                End If
                If chkSiuCh(92).Checked = True Then
                    ' Nothing
                Else
                    If (Inbuffer(8) And 16) = 16 Then
                        SignalOff(92).Visible = False
                    Else
                        SignalOff(92).Visible = True
                    End If
                End If
                If chkSiuCh(93).Checked = True Then
                    ' Nothing
                Else
                    ' Bit 7 is used here because bits 5 and 6 of byte 8 belong to misc LEDs 0 and
                    ' 1.
                    If (Inbuffer(8) And 128) = 128 Then
                        SignalOff(93).Visible = False
                    Else
                        SignalOff(93).Visible = True
                    End If
                End If
                If chkSiuCh(94).Checked = True Then
                    ' Nothing
                Else
                    If (Inbuffer(9) And 1) = 1 Then
                        SignalOff(94).Visible = False
                    Else
                        SignalOff(94).Visible = True
                    End If
                End If
                If chkSiuCh(95).Checked = True Then
                    ' Nothing
                Else
                    If (Inbuffer(9) And 2) = 2 Then
                        SignalOff(95).Visible = False
                    Else
                        SignalOff(95).Visible = True
                    End If
                End If


        End Select

        ' SIU 2 opto LEDs read the low four bits of byte 10. With the injection above, a setting
        ' of 56 to 59 lights opto LED 0 to 3.
        For j = 0 To 3
            If chkSIU2OutOpto(j).Checked = True Then
                ' Nothing
            Else
                If (Inbuffer(10) And (2 ^ j)) <> 0 Then
                    DirectCast(SIU2OutOptoled.Item(j), PowerPacks.SimpleShape).FillStyle = PowerPacks.FillStyle.Solid
                Else
                    DirectCast(SIU2OutOptoled.Item(j), PowerPacks.SimpleShape).FillStyle = PowerPacks.FillStyle.Transparent
                End If
            End If
        Next j

        ' Misc LEDs 0 and 1 read bits 5 and 6 of byte 8. Misc LEDs 2 to 6 then read bits 2 to 6 of
        ' byte 9, the bits that the channel decoding above leaves unread.
        If chkSIU2OutMisc(0).Checked = True Then
            ' Nothing
        Else
            If (Inbuffer(8) And 32) <> 0 Then
                DirectCast(Siu2OutMiscLed.Item(0), PowerPacks.SimpleShape).FillStyle = PowerPacks.FillStyle.Solid
            Else
                DirectCast(Siu2OutMiscLed.Item(0), PowerPacks.SimpleShape).FillStyle = PowerPacks.FillStyle.Transparent
            End If
        End If
        If chkSIU2OutMisc(1).Checked = True Then
            ' Nothing
        Else
            If (Inbuffer(8) And 64) <> 0 Then
                DirectCast(Siu2OutMiscLed.Item(1), PowerPacks.SimpleShape).FillStyle = PowerPacks.FillStyle.Solid
            Else
                DirectCast(Siu2OutMiscLed.Item(1), PowerPacks.SimpleShape).FillStyle = PowerPacks.FillStyle.Transparent
            End If
        End If
        ' For j = 0 to 4 the mask is 4, 8, 16, 32 or 64. Injected values 50 to 53 therefore show
        ' on misc LEDs 2 to 5.
        For j = 0 To 4
            If chkSIU2OutMisc(j + 2).Checked = True Then
                ' Nothing
            Else
                If (Inbuffer(9) And (2 ^ (j + 2))) <> 0 Then
                    DirectCast(Siu2OutMiscLed.Item(j + 2), PowerPacks.SimpleShape).FillStyle = PowerPacks.FillStyle.Solid
                Else
                    DirectCast(Siu2OutMiscLed.Item(j + 2), PowerPacks.SimpleShape).FillStyle = PowerPacks.FillStyle.Transparent
                End If
            End If
        Next j

    End Sub

    ''' <summary>
    ''' Paints SIU3 outputs the same way for every cabinet model. Channels 36 to 51 come from bytes
    ''' 3 and 4, and 52 and 53 from bits 0 and 1 of byte 5. Inbuffer needs at least 11 bytes.
    ''' </summary>
    Public Sub PaintSIU3OutputBalls(ByVal Inbuffer() As Byte)
        ' The loop counters and mask follow the same per-bit pattern as the SIU 1 and SIU 2
        ' painters.
        Dim i, j, BitMask As Integer
        Dim IncludeTune As Boolean

        ' ATO control bit setting if required
        IncludeTune = True
        ' This is the same injection table, gated on LastCmuLFSiu1 = 7. Only byte 10 is read back
        ' below, so only settings 56 to 59 change what this method paints.
        If My.Settings.LastCmuLFEnable = True Then
            If My.Settings.LastCmuLFSiu1 = 7 Then
                If PlayLogMode = False Then
                    If (ControlStatus_1 And bFTRCoil) = bFTRCoil Then IncludeTune = False
                    If My.Settings.LastCmuLFPolarity = IncludeTune Then
                        Select Case My.Settings.LastCmuLFIo1
                            Case 45 : Inbuffer(8) = Inbuffer(8) Or 32
                            Case 46 : Inbuffer(8) = Inbuffer(8) Or 64
                            Case 50 : Inbuffer(9) = Inbuffer(9) Or 4
                            Case 51 : Inbuffer(9) = Inbuffer(9) Or 8
                            Case 52 : Inbuffer(9) = Inbuffer(9) Or 16
                            Case 53 : Inbuffer(9) = Inbuffer(9) Or 32
                            Case 56 : Inbuffer(10) = Inbuffer(10) Or 1
                            Case 57 : Inbuffer(10) = Inbuffer(10) Or 2
                            Case 58 : Inbuffer(10) = Inbuffer(10) Or 4
                            Case 59 : Inbuffer(10) = Inbuffer(10) Or 8
                        End Select
                    End If
                End If
            End If
        End If

        ' For example, channel 45 = 1*8 + 1 + 36, so it is taken from mask 2 of byte 4.
        For i = 0 To 1
            BitMask = 1
            For j = 0 To 7
                If chkSiuCh(i * 8 + j + 36).Checked = True Then
                    ' Nothing
                Else
                    If (Inbuffer(i + 3) And BitMask) = BitMask Then
                        SignalOff(i * 8 + j + 36).Visible = False
                    Else
                        SignalOff(i * 8 + j + 36).Visible = True
                    End If
                End If
                BitMask = BitMask * 2
            Next j
        Next i
        ' Special bits
        If chkSiuCh(52).Checked = True Then
            ' Nothing
        Else
            ' Bits 0 and 1 of byte 5 finish the 18-channel block. They are the same positions that
            ' SIU 2 uses for its special bits on ITS_6_6.
            If (Inbuffer(5) And 1) = 1 Then
                SignalOff(52).Visible = False
            Else
                SignalOff(52).Visible = True
            End If
        End If
        If chkSiuCh(53).Checked = True Then
            ' Nothing
        Else
            If (Inbuffer(5) And 2) = 2 Then
                SignalOff(53).Visible = False
            Else
                SignalOff(53).Visible = True
            End If
        End If

        ' Opto LEDs 0 to 3 for SIU 3 follow bits 0 to 3 of byte 10. A set bit gives a Solid fill,
        ' a clear bit gives a Transparent fill, and a ticked box leaves the fill unchanged.
        For j = 0 To 3
            If chkSIU3OutOpto(j).Checked = True Then
                ' Nothing
            Else
                If (Inbuffer(10) And (2 ^ j)) <> 0 Then
                    DirectCast(SIU3OutOptoled.Item(j), PowerPacks.SimpleShape).FillStyle = PowerPacks.FillStyle.Solid
                Else
                    DirectCast(SIU3OutOptoled.Item(j), PowerPacks.SimpleShape).FillStyle = PowerPacks.FillStyle.Transparent
                End If
            End If
        Next j

    End Sub


End Module
