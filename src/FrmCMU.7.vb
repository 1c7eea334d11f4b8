' Turns the signal lamps shown on the form into the monitor's channel inputs. GetCmuChInputs
' rebuilds the shared red, yellow and green bitmasks (RedChStatus, YelChStatus, GrnChStatus), one
' bit per channel, and shows or hides each lamp of the CmuSignalOff array to match, with separate
' rules for each monitor model. PaintCmuFrom55 instead sets the same lamp array straight from a
' six-byte bit field, and GetMonitorKeyStatus sends a three-byte request through ModuleComm. Lamps
' are indexed three per channel in red, yellow, green order, so lamp Ch belongs to mask bit Ch \
' 3. GetCmuChInputs reads CabinetModel, MonitorModel, the FYA settings and DatakeyBuffer, so these
' must be set before it runs.
Option Strict Off
Option Explicit On

Partial Friend Class FrmCMU
    Inherits System.Windows.Forms.Form

    'MMU2, 01/14/13

    'CMU



    'MMU2, 2/8/13

    'END MMU2

    Private Sub GetMonitorKeyStatus()
        'MODIFIED 02/15/13 FOR MMU2
        Dim TempArray() As Byte = {1, 0, 0}

        ' Builds a request whose first byte is 1 and runs ModuleComm.CalculateCRC on it with the
        ' Generate action; the count passed is UBound(TempArray) - 1, which is 1 for this
        ' three-byte array.
        ModuleComm.CalculateCRC(TempArray, UBound(TempArray) - 1, ModuleComm.CrcActionTypes.Generate)
        ' Sends the buffer through ModuleComm.SP_GetResponse with 9 as its second argument; this
        ' Sub keeps no result of the call.
        ModuleComm.SP_GetResponse(TempArray, 9)
    End Sub

    ''' <summary>
    ''' Zeroes the three masks, then for each monitor model walks the lamp indices, sets a mask bit
    ''' for each lit input and applies rules that clear or move bits. For ITSCMU, ATCCMU and KCL2018
    ''' the lamps are updated as the bits are set. For MMU2 the lamps are drawn only in a final pass
    ''' from the finished masks. Any other MonitorModel leaves all three masks at zero and touches
    ''' no lamp.
    ''' </summary>
    Private Sub GetCmuChInputs()
        '*************************************************************************************************
        'Module    : GetCmuChInputs
        'Created   : 3/19/03
        'Modified  :
        'Parameters: None
        ' Purpose  : To get CMU chanels input and put into its status
        ' Special Cases: Make sure CabModel was set before routine was called
        ' Input: Serial buffer
        ' Output: CMU Input Chanels status
        ' Globals : CabModel, MonModel, DatakeyBuffer()
        ' SubRoutine called: None
        '*************************************************************************************************
        Dim Ch As Integer
        Dim Index As Integer
        ' ChSelect is the bit of the current channel. It doubles each time Ch reaches a multiple
        ' of 3, so it equals 2 ^ (Ch \ 3) while the loops run in order; for example, Ch = 7 gives
        ' 4, which is bit 2 for channel 3. Being UInteger lets it hold bit 31, reached at Ch = 93.
        Dim ChSelect As UInteger
        Dim i As Integer
        ' SpColonByte2 indexes the DatakeyBuffer bytes that remap lamps 84 to 95.
        Dim SpColonByte2 As Integer

        ChSelect = 1
        ' The masks are cleared first because every branch below only adds or clears bits.
        RedChStatus = 0
        YelChStatus = 0
        GrnChStatus = 0

        Select Case MonitorModel
            Case MonitorType.ATCCMU, MonitorType.ITSCMU
                ' HdspChEnable is loaded here only for ITSCMU. For ATCCMU, and for a cabinet not
                ' listed, the value already in the field is used. The listed cabinets enable runs
                ' of 6, 12, 14, 20 or 28 channels upward from channel 1.
                If MonitorModel = MonitorType.ITSCMU Then
                    Select Case CabinetModel
                        'TS2 2070 Cabinet
                        Case CabinetType.ITS_6
                            HdspChEnable = &B111111s
                        Case CabinetType.ITS_6_6
                            HdspChEnable = &B111111111111s
                        Case CabinetType.ITS_14
                            HdspChEnable = &B11111111111111s
                        Case CabinetType.ITS_14_6
                            HdspChEnable = &B11111111111111111111

                        Case CabinetType.ITS_14_14
                            HdspChEnable = &B1111111111111111111111111111
                    End Select

                End If
                ' Lamps 0 to 47 are channels 1 to 16 and follow the SIU1 menu item; with that item
                ' unchecked, every lamp in this range is shown off.
                For Ch = 0 To 47
                    If (Ch <> 0) And (Ch Mod 3 = 0) Then ChSelect = ChSelect * 2
                    If FrmMain.OutputSIU1ToolStripMenuItem1.Checked Then
                        If ChSelect And HdspChEnable Then
                            ' An input counts as on when its SignalOff lamp is hidden or its
                            ' chkSiuCh box is checked, so either the lit display or the checkbox
                            ' drives the monitor input.
                            If Not Module_ControlArray1.SignalOff(Ch).Visible Or Module_ControlArray1.chkSiuCh(Ch).Checked Then
                                ' Ch Mod 3 picks the color: 0 is red, 1 is yellow and 2 is green.
                                Select Case (Ch Mod 3)
                                    Case 0
                                        ' Adding ChSelect acts as setting the bit, since each lamp
                                        ' is visited once per call and the mask starts at zero.
                                        Module_ControlArray1.CmuSignalOff(Ch).Visible = False
                                        RedChStatus += ChSelect 'Turn on red
                                    Case 1
                                        ' A yellow input is dropped when the channel's bit is set
                                        ' in YellowDisable; the lamp is shown off and the bit
                                        ' stays clear from the reset at the start.
                                        If (YellowDisable And ChSelect) = 0 Then
                                            Module_ControlArray1.CmuSignalOff(Ch).Visible = False
                                            YelChStatus += ChSelect
                                        Else
                                            Module_ControlArray1.CmuSignalOff(Ch).Visible = True
                                            'Turn off yellow; already initialized off

                                        End If

                                    Case 2
                                        Module_ControlArray1.CmuSignalOff(Ch).Visible = False
                                        'Turn on green
                                        GrnChStatus += ChSelect
                                End Select
                            Else
                                Module_ControlArray1.CmuSignalOff(Ch).Visible = True
                            End If

                        Else
                            ' Channels outside HdspChEnable are forced off whatever their input.
                            Module_ControlArray1.CmuSignalOff(Ch).Visible = True
                        End If
                    Else
                        Module_ControlArray1.CmuSignalOff(Ch).Visible = True
                    End If

                Next Ch
                ' ChSelect is not reset, so at Ch = 48 it doubles from 2^15 to 2^16. Lamps 48 to
                ' 83 are channels 17 to 28 and follow the SIU2 menu item.
                For Ch = 48 To 83
                    If (Ch <> 0) And (Ch Mod 3 = 0) Then ChSelect = ChSelect * 2
                    If FrmMain.OutputSIU2ToolStripMenuItem1.Checked Then
                        If ChSelect And HdspChEnable Then
                            If Not Module_ControlArray1.SignalOff(Ch).Visible Or Module_ControlArray1.chkSiuCh(Ch).Checked Then
                                Select Case (Ch Mod 3)
                                    Case 0
                                        Module_ControlArray1.CmuSignalOff(Ch).Visible = False
                                        'Turn on red
                                        RedChStatus += ChSelect
                                    Case 1
                                        If (YellowDisable And ChSelect) = 0 Then
                                            Module_ControlArray1.CmuSignalOff(Ch).Visible = False
                                            'Turn on yellow
                                            YelChStatus += ChSelect

                                        Else
                                            Module_ControlArray1.CmuSignalOff(Ch).Visible = True
                                            'Turn off yellow; already initialized off

                                        End If

                                    Case 2
                                        Module_ControlArray1.CmuSignalOff(Ch).Visible = False
                                        'Turn on green
                                        GrnChStatus += ChSelect
                                End Select
                            Else
                                Module_ControlArray1.CmuSignalOff(Ch).Visible = True
                            End If
                        Else
                            Module_ControlArray1.CmuSignalOff(Ch).Visible = True
                        End If
                    Else
                        Module_ControlArray1.CmuSignalOff(Ch).Visible = True
                    End If
                Next Ch
                'On Screen, Phase 6-8 are Crosswalks
                'Outputs need to be from V1 to V2
                If MonitorModel = MonitorType.ITSCMU Then
                    ' SpColonByte2 starts one below the first remap byte because it is incremented
                    ' before each read. For ITSCMU, lamps 84 to 95 read DatakeyBuffer(160) to
                    ' (171); for ATCCMU they read (229) to (240).
                    SpColonByte2 = 159
                Else
                    'Monitor 1
                    SpColonByte2 = 228
                End If
                '84-95 is Xwalk from balance key
                For Ch = 84 To 95
                    ' Lamps 84 to 95 are channels 29 to 32 (bits 28 to 31), with one remap byte
                    ' per lamp rather than per channel.
                    If (Ch <> 0) And (Ch Mod 3 = 0) Then ChSelect = ChSelect * 2
                    'Track the Z in Bytes of
                    SpColonByte2 = SpColonByte2 + 1

                    ' Here HdspChEnable is tested before the SIU2 item. An enabled channel follows
                    ' the normal rule, while a disabled one can mirror another lamp through its
                    ' DatakeyBuffer byte.
                    If (HdspChEnable And ChSelect) <> 0 Then
                        If FrmMain.OutputSIU2ToolStripMenuItem1.Checked Then
                            If Not Module_ControlArray1.SignalOff(Ch).Visible Or Module_ControlArray1.chkSiuCh(Ch).Checked Then
                                Select Case (Ch Mod 3)
                                    Case 0
                                        Module_ControlArray1.CmuSignalOff(Ch).Visible = False
                                        RedChStatus += ChSelect
                                    Case 1 'yellow
                                        If (YellowDisable And ChSelect) = 0 Then
                                            Module_ControlArray1.CmuSignalOff(Ch).Visible = False
                                            YelChStatus += ChSelect
                                        Else
                                            Module_ControlArray1.CmuSignalOff(Ch).Visible = True
                                        End If
                                    Case 2
                                        Module_ControlArray1.CmuSignalOff(Ch).Visible = False
                                        GrnChStatus += ChSelect
                                End Select
                            Else
                                Module_ControlArray1.CmuSignalOff(Ch).Visible = True
                            End If
                        Else
                            Module_ControlArray1.CmuSignalOff(Ch).Visible = True
                        End If
                    Else
                        ' A zero remap byte leaves the lamp off.
                        If DatakeyBuffer(SpColonByte2) = 0 Then
                            Module_ControlArray1.CmuSignalOff(Ch).Visible = True
                        Else
                            'V1 to V2 to V1
                            Index = (((DatakeyBuffer(SpColonByte2) And &H1Fs) - 1) * 3) + (((DatakeyBuffer(SpColonByte2) And &H60s) >> 5) - 1)
                            ' The byte's low five bits are a 1-based channel and bits 5 and 6 a
                            ' 1-based color, which together give the source lamp Index. For
                            ' example, &H45 has channel 5 and color 2, so Index = 4 * 3 + 1 = 13,
                            ' the yellow lamp of channel 5. If that source is on, this lamp's own
                            ' color bit is set.
                            If Not Module_ControlArray1.SignalOff(Index).Visible Or Module_ControlArray1.chkSiuCh(Index).Checked Then
                                Select Case (Ch Mod 3)
                                    Case 0
                                        Module_ControlArray1.CmuSignalOff(Ch).Visible = False
                                        RedChStatus += ChSelect
                                    Case 1
                                        If (YellowDisable And ChSelect) = 0 Then
                                            Module_ControlArray1.CmuSignalOff(Ch).Visible = False
                                            YelChStatus += ChSelect
                                        Else
                                            Module_ControlArray1.CmuSignalOff(Ch).Visible = True
                                        End If
                                    Case 2
                                        Module_ControlArray1.CmuSignalOff(Ch).Visible = False
                                        GrnChStatus += ChSelect
                                End Select
                                'turn-on x-walk signals
                                Select Case (Index Mod 3)
                                    Case 0
                                        Module_ControlArray1.CmuSignalOff(Index).Visible = True
                                        RedChStatus = RedChStatus And ((1 << ((DatakeyBuffer(SpColonByte2) And &H1Fs) - 1)) Xor &HFFFFFFFFL)
                                    Case 1
                                        Module_ControlArray1.CmuSignalOff(Index).Visible = True
                                        YelChStatus = YelChStatus And ((1 << ((DatakeyBuffer(SpColonByte2) And &H1Fs) - 1)) Xor &HFFFFFFFFL)


                                    Case 2
                                        Module_ControlArray1.CmuSignalOff(Index).Visible = True
                                        GrnChStatus = GrnChStatus And ((1 << ((DatakeyBuffer(SpColonByte2) And &H1Fs) - 1)) Xor &HFFFFFFFFL)

                                End Select

                            Else
                                ' If the source is off, only this lamp is shown off and the source
                                ' keeps its state.
                                Module_ControlArray1.CmuSignalOff(Ch).Visible = True
                            End If
                        End If

                    End If

                Next Ch
                'To handle monitor flash on RYG
                For Ch = 0 To 7
                    ' This runs after all three loops, so it overrides them. For each of eight FYA
                    ' entries with bit &H20 set in FyaOlpParam, a nonzero FyaGaParam with bit &H40
                    ' clear names a 1-based channel in its low six bits. That channel's red and
                    ' yellow bits are cleared and both lamps are shown off; for example,
                    ' FyaGaParam = 9 clears bit 8 and shows lamps 24 and 25 off.
                    If (FyaOlpParam(Ch) And &H20s) Then
                        If (FyaGaParam(Ch) And &H40s) = 0 AndAlso FyaGaParam(Ch) <> 0 Then
                            RedChStatus = RedChStatus And Not (1 << ((FyaGaParam(Ch) And &H3Fs) - 1))
                            Module_ControlArray1.CmuSignalOff(((FyaGaParam(Ch) And &H3Fs) * 3) - 3).Visible = True
                            YelChStatus = YelChStatus And Not (1 << ((FyaGaParam(Ch) And &H3Fs) - 1))
                            Module_ControlArray1.CmuSignalOff(((FyaGaParam(Ch) And &H3Fs) * 3) - 2).Visible = True
                        End If
                    End If

                Next
            ' KCL2018 ignores the SIU menu items and HdspChEnable. Lamps 0 to 53 give channels 1
            ' to 18, and the rules after the loops then rewrite channels 9 to 12 and the
            ' cabinet-specific ranges.
            Case MonitorType.KCL2018
                'To handle timed sign flash
                'Monitor KCL2018 signal input
                For Ch = 0 To 47
                    If (Ch <> 0) And (Ch Mod 3 = 0) Then ChSelect = ChSelect * 2
                    If Not Module_ControlArray1.SignalOff(Ch).Visible Or Module_ControlArray1.chkSiuCh(Ch).Checked Then
                        Select Case (Ch Mod 3)
                            Case 0
                                Module_ControlArray1.CmuSignalOff(Ch).Visible = False
                                'Turn on red
                                RedChStatus += ChSelect
                            Case 1
                                If (YellowDisable And ChSelect) = 0 Then
                                    Module_ControlArray1.CmuSignalOff(Ch).Visible = False
                                    YelChStatus += ChSelect
                                Else
                                    Module_ControlArray1.CmuSignalOff(Ch).Visible = True
                                End If
                            Case 2
                                Module_ControlArray1.CmuSignalOff(Ch).Visible = False
                                'Turn on green
                                GrnChStatus += ChSelect
                        End Select
                    Else
                        Module_ControlArray1.CmuSignalOff(Ch).Visible = True
                    End If
                Next Ch
                ' ChSelect continues from the first loop, reaching 2^16 at lamp 48 and 2^17 at
                ' lamp 51.
                For Ch = 48 To 53
                    If (Ch <> 0) And (Ch Mod 3 = 0) Then ChSelect = ChSelect * 2
                    If Not Module_ControlArray1.SignalOff(Ch).Visible Or Module_ControlArray1.chkSiuCh(Ch).Checked Then
                        Select Case (Ch Mod 3)
                            Case 0
                                Module_ControlArray1.CmuSignalOff(Ch).Visible = False
                                'Turn on red
                                RedChStatus += ChSelect
                            Case 1
                                If (YellowDisable And ChSelect) = 0 Then
                                    Module_ControlArray1.CmuSignalOff(Ch).Visible = False
                                    YelChStatus += ChSelect
                                Else
                                    Module_ControlArray1.CmuSignalOff(Ch).Visible = True
                                End If
                            Case 2
                                Module_ControlArray1.CmuSignalOff(Ch).Visible = False
                                'Turn on green
                                GrnChStatus += ChSelect
                        End Select

                    Else
                        Module_ControlArray1.CmuSignalOff(Ch).Visible = True
                    End If

                Next Ch
                ' The flash rules run only when the bits of DatakeyBuffer(122) under &H90 equal
                ' cLsFlash and at least one of its low four bits is set; each low bit governs one
                ' green among channels 9 to 12.
                If (DatakeyBuffer(122) And &H90s) = cLsFlash Then
                    If (DatakeyBuffer(122) And &HFs) <> 0 Then
                        ' If bit &H1 is clear, channel 9 green (bit 8, lamp 26) is dropped.
                        If (DatakeyBuffer(122) And &H1s) = 0 Then
                            'No FY
                            GrnChStatus = GrnChStatus And &H3FEFF
                            Module_ControlArray1.CmuSignalOff(26).Visible = True
                        End If
                        ' Bit &H4 governs channel 11 green. If it is set and channel 10 green is
                        ' on, that green moves to channel 11 (bit 9 to bit 10, lamp 29 to lamp
                        ' 32); otherwise channel 11 green is cleared. This block must come before
                        ' the &H2 block, which rewrites bit 9.
                        If (DatakeyBuffer(122) And &H4s) = 0 Then
                            'BrownFY Not BSL
                            GrnChStatus = GrnChStatus And &H3FBFF
                            Module_ControlArray1.CmuSignalOff(32).Visible = True
                        Else
                            If GrnChStatus And &H200 Then
                                GrnChStatus = GrnChStatus Or &H400
                                Module_ControlArray1.CmuSignalOff(32).Visible = False
                                GrnChStatus = GrnChStatus And Not &H200
                                Module_ControlArray1.CmuSignalOff(29).Visible = True
                            Else
                                GrnChStatus = GrnChStatus And &H3FBFF
                                Module_ControlArray1.CmuSignalOff(32).Visible = True
                            End If

                        End If
                        ' Bit &H2 governs channel 10 green. If it is set and channel 9 yellow (bit
                        ' 8, lamp 25) is on, that yellow becomes channel 10 green; otherwise bit 9
                        ' is cleared. With the block above, a lit channel 10 green moves on to
                        ' channel 11 before a lit channel 9 yellow takes its place.
                        If (DatakeyBuffer(122) And &H2s) = 0 Then
                            'YelFY
                            GrnChStatus = GrnChStatus And &H3FDFF
                            Module_ControlArray1.CmuSignalOff(29).Visible = True
                        Else
                            If YelChStatus And &H100 Then
                                GrnChStatus = GrnChStatus Or &H200
                                Module_ControlArray1.CmuSignalOff(29).Visible = False
                                YelChStatus = YelChStatus And Not &H100
                                Module_ControlArray1.CmuSignalOff(25).Visible = True
                            Else
                                GrnChStatus = GrnChStatus And &H3FDFF
                                Module_ControlArray1.CmuSignalOff(29).Visible = True
                            End If
                        End If
                        ' Bit &H8 governs channel 12 green (bit 11, lamp 35). The green is lit
                        ' only when the bit is set and channel 10 yellow (bit 9) is on; otherwise
                        ' it is cleared and its lamp shown off.
                        If (DatakeyBuffer(122) And &H8s) = 0 Then
                            GrnChStatus = GrnChStatus And &H3F7FF
                            Module_ControlArray1.CmuSignalOff(35).Visible = True
                        Else
                            If YelChStatus And &H200 Then
                                GrnChStatus = GrnChStatus Or &H800
                                Module_ControlArray1.CmuSignalOff(35).Visible = False
                                YelChStatus = YelChStatus Or &H800
                                Module_ControlArray1.CmuSignalOff(28).Visible = False
                            Else
                                GrnChStatus = GrnChStatus And &H3F7FF
                                Module_ControlArray1.CmuSignalOff(35).Visible = True
                            End If
                        End If
                        'When FY around turn off
                        RedChStatus = RedChStatus And &H3F0FF
                        ' The &H3F0FF mask just applied clears bits 8 to 11, so red and yellow of
                        ' channels 9 to 12 end up off in this branch, overriding any yellow bit
                        ' set above. Lamps 24, 27, 30 and 33 are their reds; lamps 25, 28, 31 and
                        ' 34 are their yellows.
                        Module_ControlArray1.CmuSignalOff(24).Visible = True
                        Module_ControlArray1.CmuSignalOff(27).Visible = True
                        Module_ControlArray1.CmuSignalOff(30).Visible = True
                        Module_ControlArray1.CmuSignalOff(33).Visible = True

                        YelChStatus = YelChStatus And &H3F0FF
                        Module_ControlArray1.CmuSignalOff(25).Visible = True
                        Module_ControlArray1.CmuSignalOff(28).Visible = True
                        Module_ControlArray1.CmuSignalOff(31).Visible = True
                        Module_ControlArray1.CmuSignalOff(34).Visible = True


                    End If
                End If
                'Check for BSL/WALK ONLY
                Select Case CabinetModel
                    ' LA332 and TEES332 keep only channels 1 to 16 (mask &HFFFF) and blank lamps
                    ' 48 to 53, which are channels 17 and 18.
                    Case CabinetType.LA332, CabinetType.TEES332
                        RedChStatus = RedChStatus And &HFFFF
                        Module_ControlArray1.CmuSignalOff(48).Visible = True
                        Module_ControlArray1.CmuSignalOff(51).Visible = True
                        YelChStatus = YelChStatus And &HFFFF
                        Module_ControlArray1.CmuSignalOff(49).Visible = True
                        Module_ControlArray1.CmuSignalOff(52).Visible = True
                        GrnChStatus = GrnChStatus And &HFFFF
                        Module_ControlArray1.CmuSignalOff(50).Visible = True
                        Module_ControlArray1.CmuSignalOff(53).Visible = True
                    ' LA337 keeps red and green of channels 1 to 7 and yellow of channels 1 to 4.
                    ' It blanks every lamp from 21 (channel 8) upward and lamps 13, 16 and 19, the
                    ' yellows of channels 5 to 7.
                    Case CabinetType.LA337
                        RedChStatus = RedChStatus And &H7Fs
                        YelChStatus = YelChStatus And &HFs
                        GrnChStatus = GrnChStatus And &H7Fs
                        For i = 21 To 53
                            Module_ControlArray1.CmuSignalOff(i).Visible = True
                        Next
                        Module_ControlArray1.CmuSignalOff(13).Visible = True
                        Module_ControlArray1.CmuSignalOff(16).Visible = True
                        Module_ControlArray1.CmuSignalOff(19).Visible = True

                End Select
            ' MMU2 reads the TfSignalOff lamps and chkTfBiuCh boxes of channels 1 to 16 and only
            ' builds the masks here; the lamps are drawn in the last loop, after every FYA
            ' rewrite.
            Case MonitorType.MMU2
                For Ch = 0 To 47
                    If Ch <> 0 And (Ch Mod 3) = 0 Then ChSelect *= 2
                    If Not Module_ControlArray1.TfSignalOff(Ch).Visible Or Module_ControlArray1.chkTfBiuCh(Ch).Checked Then
                        Select Case Ch Mod 3
                            Case 0
                                'Red
                                RedChStatus += ChSelect
                            Case 1
                                'Yellow
                                'No yellow on farm and utton crosswalk on NJ
                                If (YellowDisable And ChSelect) = 0 Then
                                    YelChStatus += ChSelect
                                End If
                            Case 2
                                'Green
                                GrnChStatus += ChSelect
                        End Select
                    End If
                Next Ch

                'Clear unused channels
                RedChStatus = RedChStatus And (Mmu2ChDisable Xor &HFFFF)
                ' Mmu2ChDisable Xor &HFFFF inverts its low 16 bits, so each disabled channel is
                ' cleared in all three masks, and any bit above 15 is cleared too.
                YelChStatus = YelChStatus And (Mmu2ChDisable Xor &HFFFF)
                GrnChStatus = GrnChStatus And (Mmu2ChDisable Xor &HFFFF)

                'MODIFIED 05/03/13 FOR MMU2: ADD 8 FYA LT. CONFIGURABLE OPTION
                Select Case MmuFyaMode
                    ' Mode E moves a lit yellow of channels 13 to 16 to the green of channels 9 to
                    ' 12, one pair per MmuFyaEnable bit: &H1 moves bit 12 to bit 8, &H2 moves 13
                    ' to 9, &H4 moves 14 to 10 and &H8 moves 15 to 11. For example, MmuFyaEnable =
                    ' &H1 with YelChStatus = &H1000 leaves yellow at 0 and adds &H100 to green.
                    Case MmuFyaType.cModeE
                        If MmuFyaEnable And &H1 Then
                            'FR01A
                            If YelChStatus And &H1000s Then
                                YelChStatus = YelChStatus And &HEFFF
                                GrnChStatus = GrnChStatus Or &H100s
                            End If
                        End If
                        If MmuFyaEnable And &H2s Then
                            'FR02A
                            If YelChStatus And &H2000s Then
                                YelChStatus = YelChStatus And &HDFFF
                                GrnChStatus = GrnChStatus Or &H200s
                            End If
                        End If
                        If MmuFyaEnable And &H4s Then
                            'EA03A
                            If YelChStatus And &H4000s Then
                                YelChStatus = YelChStatus And &HBFFF
                                GrnChStatus = GrnChStatus Or &H400s


                            End If
                        End If
                        If MmuFyaEnable And &H8s Then
                            'EA04A

                            If YelChStatus And &H8000 Then
                                YelChStatus = YelChStatus And &H7FFF
                                GrnChStatus = GrnChStatus Or &H800s
                            End If


                        End If
                    ' Mode F is the reverse pairing: yellow of channels 9 to 12 (bits 8 to 11)
                    ' moves to green of channels 13 to 16 (bits 12 to 15).
                    Case MmuFyaType.cModeF
                        If MmuFyaEnable And &H1 Then
                            'FR01B or FR04B
                            If YelChStatus And &H100s Then
                                YelChStatus = YelChStatus And &HFEFF
                                GrnChStatus = GrnChStatus Or &H1000s
                            End If
                        End If
                        If MmuFyaEnable And &H2s Then
                            'FR02B or EA03B
                            If YelChStatus And &H200s Then
                                YelChStatus = YelChStatus And &HFDFF
                                GrnChStatus = GrnChStatus Or &H2000s
                            End If
                        End If

                        If MmuFyaEnable And &H4s Then
                            'FR03B
                            If YelChStatus And &H400s Then
                                YelChStatus = YelChStatus And &HFBFF
                                GrnChStatus = GrnChStatus Or &H4000s
                            End If
                        End If
                        If MmuFyaEnable And &H8s Then
                            'EA04B
                            If YelChStatus And &H800s Then
                                YelChStatus = YelChStatus And &HF7FF
                                GrnChStatus = GrnChStatus Or &H8000
                            End If
                        End If


                End Select
                'MMU2
                Select Case MmuFyaMode
                    ' For each enabled FYA bit whose MmuFyaRyEnable bit is clear, red and yellow
                    ' of one channel are removed. Modes A and B act on channels 1, 3, 5 and 7
                    ' (bits 0, 2, 4 and 6); for example, MmuFyaEnable = &H2 with MmuFyaRyEnable =
                    ' 0 clears bit 2 through &HFFFB. This runs after the mode E and F moves, so a
                    ' green added there is kept.
                    Case MmuFyaType.cModeA, MmuFyaType.cModeB
                        'FR03A: FR04A
                        'If Ch 1 set to A then Ch 2 is set to B

                        If MmuFyaEnable And &H1s Then

                            If (MmuFyaRyEnable And &H1s) = 0 Then
                                RedChStatus = RedChStatus And &HFFFE
                                YelChStatus = YelChStatus And &HFFFE
                            End If
                        End If
                        If MmuFyaEnable And &H2s Then
                            If (MmuFyaRyEnable And &H2s) = 0 Then
                                RedChStatus = RedChStatus And &HFFFB
                                YelChStatus = YelChStatus And &HFFFB
                            End If
                        End If
                        If MmuFyaEnable And &H4s Then
                            '4 LT (FR13A)
                            If (MmuFyaRyEnable And &H4s) = 0 Then
                                RedChStatus = RedChStatus And &HFFEF
                                YelChStatus = YelChStatus And &HFFEF
                            End If
                        End If
                        If MmuFyaEnable And &H8s Then
                            '5 LT (FR14A)
                            If (MmuFyaRyEnable And &H8s) = 0 Then
                                RedChStatus = RedChStatus And &HFFBF
                                YelChStatus = YelChStatus And &HFFBF
                            End If
                        End If
                    ' Modes C and E clear channels 9 to 12 (bits 8 to 11), and modes D and F below
                    ' clear channels 13 to 16 (bits 12 to 15), the same channels that gained green
                    ' in mode E or F.
                    Case MmuFyaType.cModeC, MmuFyaType.cModeE
                        If MmuFyaEnable And &H1s Then

                            If (MmuFyaRyEnable And &H1s) = 0 Then
                                RedChStatus = RedChStatus And &HFEFF
                                YelChStatus = YelChStatus And &HFEFF
                            End If
                        End If
                        If MmuFyaEnable And &H2s Then
                            If (MmuFyaRyEnable And &H2s) = 0 Then
                                RedChStatus = RedChStatus And &HFDFF
                                YelChStatus = YelChStatus And &HFDFF
                            End If
                        End If
                        If MmuFyaEnable And &H4s Then
                            '4 LT (FR13A)
                            If (MmuFyaRyEnable And &H4s) = 0 Then
                                RedChStatus = RedChStatus And &HFBFF
                                YelChStatus = YelChStatus And &HFBFF
                            End If
                        End If
                        If MmuFyaEnable And &H8s Then
                            '5 LT (FR14A)
                            If (MmuFyaRyEnable And &H8s) = 0 Then
                                RedChStatus = RedChStatus And &HF7FF
                                YelChStatus = YelChStatus And &HF7FF
                            End If
                        End If
                    Case MmuFyaType.cModeD, MmuFyaType.cModeF
                        If MmuFyaEnable And &H1s Then

                            If (MmuFyaRyEnable And &H1s) = 0 Then
                                RedChStatus = RedChStatus And &HEFFF
                                YelChStatus = YelChStatus And &HEFFF
                            End If
                        End If
                        If MmuFyaEnable And &H2s Then
                            If (MmuFyaRyEnable And &H2s) = 0 Then
                                RedChStatus = RedChStatus And &HDFFF
                                YelChStatus = YelChStatus And &HDFFF
                            End If
                        End If
                        If MmuFyaEnable And &H4s Then
                            '4 LT (FR13A)
                            If (MmuFyaRyEnable And &H4s) = 0 Then
                                RedChStatus = RedChStatus And &HBFFF
                                YelChStatus = YelChStatus And &HBFFF
                            End If
                        End If
                        If MmuFyaEnable And &H8s Then
                            '5 LT (FR14A)
                            If (MmuFyaRyEnable And &H8s) = 0 Then
                                RedChStatus = RedChStatus And &H7FFF
                                YelChStatus = YelChStatus And &H7FFF
                            End If
                        End If
                    ' Modes G and H reverse the test: when the MmuFyaRyEnable bit is set, red and
                    ' green, not yellow, are cleared on channels 9 to 12 for G or 13 to 16 for H.
                    Case MmuFyaType.cModeG
                        If MmuFyaEnable And &H1s Then

                            If (MmuFyaRyEnable And &H1s) Then
                                'RED CHANNEL
                                RedChStatus = RedChStatus And &HFEFF
                                GrnChStatus = GrnChStatus And &HFEFF
                            End If
                        End If
                        If MmuFyaEnable And &H2s Then
                            If (MmuFyaRyEnable And &H2s) Then
                                RedChStatus = RedChStatus And &HFDFF
                                GrnChStatus = GrnChStatus And &HFDFF
                            End If
                        End If
                        If MmuFyaEnable And &H4s Then
                            '4 LT (FR13A)
                            If (MmuFyaRyEnable And &H4s) Then
                                RedChStatus = RedChStatus And &HFBFF
                                GrnChStatus = GrnChStatus And &HFBFF
                            End If
                        End If
                        If MmuFyaEnable And &H8s Then
                            '5 LT (FR14A)
                            If (MmuFyaRyEnable And &H8s) Then
                                RedChStatus = RedChStatus And &HF7FF
                                GrnChStatus = GrnChStatus And &HF7FF
                            End If
                        End If
                    Case MmuFyaType.cModeH
                        If MmuFyaEnable And &H1s Then

                            If (MmuFyaRyEnable And &H1s) Then
                                'RED CHANNEL
                                'UD
                                RedChStatus = RedChStatus And &HEFFF
                                GrnChStatus = GrnChStatus And &HEFFF
                            End If
                        End If
                        If MmuFyaEnable And &H2s Then
                            If (MmuFyaRyEnable And &H2s) Then
                                RedChStatus = RedChStatus And &HDFFF
                                GrnChStatus = GrnChStatus And &HDFFF
                            End If
                        End If
                        If MmuFyaEnable And &H4s Then
                            '4 LT (FR13A)
                            If (MmuFyaRyEnable And &H4s) Then
                                RedChStatus = RedChStatus And &HBFFF
                                GrnChStatus = GrnChStatus And &HBFFF
                            End If
                        End If
                        If MmuFyaEnable And &H8s Then
                            '5 LT (FR14A)
                            If (MmuFyaRyEnable And &H8s) Then
                                RedChStatus = RedChStatus And &H7FFF
                                GrnChStatus = GrnChStatus And &H7FFF
                            End If
                        End If

                    ' Any other mode leaves the masks unchanged.
                    Case Else
                End Select

                ' ChSelect is reset because the first MMU2 loop left it at 2^15, and the loop
                ' below walks the same 48 lamps again.
                ChSelect = 1

                ' Each lamp is hidden (lit) when its bit is set in the mask of its color and shown
                ' otherwise, so the screen matches the final masks.
                For Ch = 0 To 47
                    If Ch <> 0 And (Ch Mod 3) = 0 Then ChSelect *= 2

                    Select Case Ch Mod 3
                        Case 0
                            'Red
                            If (RedChStatus And ChSelect) Then
                                Module_ControlArray1.CmuSignalOff(Ch).Visible = False
                            Else
                                Module_ControlArray1.CmuSignalOff(Ch).Visible = True
                            End If
                        Case 1
                            'Yellow
                            If (YelChStatus And ChSelect) Then
                                Module_ControlArray1.CmuSignalOff(Ch).Visible = False
                            Else
                                Module_ControlArray1.CmuSignalOff(Ch).Visible = True
                            End If
                        Case 2
                            'Green
                            If (GrnChStatus And ChSelect) Then
                                Module_ControlArray1.CmuSignalOff(Ch).Visible = False
                            Else
                                Module_ControlArray1.CmuSignalOff(Ch).Visible = True
                            End If
                    End Select
                Next Ch
        End Select

    End Sub
    ''' <summary>
    ''' Sets 48 lamps directly from Buffer(1) to Buffer(6), leaving the channel masks untouched. Bit
    ''' J of Buffer(K + 1) controls lamp K * 8 + J, offset by 48 when Address is 3. So Address 3
    ''' paints lamps 48 to 95, and any other value paints lamps 0 to 47. Buffer(0) is never read,
    ''' and Buffer must hold at least seven bytes.
    ''' </summary>
    Public Sub PaintCmuFrom55(Buffer() As Byte, Address As Byte)
        '*************************************************************************************************
        'Module    : PaintCmuFrom55
        'Created   : 10/29/02
        'Modified  : 08/02/06 Changed Low level pictures to Red
        '*************************************************************************************************
        ' Purpose: Monitor 2070 CMU display
        '   Parameters: Buffer()
        ' Called By: 55 command from cabinet 2070
        ' Globals : SignalOff(), Module Control FrmMonitor.AllSignal(), DatakeyBuffer()(initialized by 49h)
        ' SubRoutine called: None
        '*************************************************************************************************
        Dim K As Integer, Kt As Integer
        Dim Th As Integer
        Dim J As Integer

        Th = 0
        If Address = 3 Then Th = 48
        For K = 0 To 5
            Kt = 1
            For J = 0 To 7
                ' Kt runs through 1, 2, 4 and on up to 128, so J = 0 is the lowest bit. A set bit
                ' hides the lamp and a clear bit shows it; for example, Address = 3 with Buffer(2)
                ' = &H05 hides lamps 56 and 58.
                If Buffer(K + 1) And Kt Then
                    Module_ControlArray1.CmuSignalOff(K * 8 + J + Th).Visible = False
                Else
                    Module_ControlArray1.CmuSignalOff(K * 8 + J + Th).Visible = True
                End If

                Kt *= 2
            Next J
        Next K


    End Sub

End Class
