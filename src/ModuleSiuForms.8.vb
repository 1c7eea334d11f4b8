Option Compare Text

Imports Microsoft.VisualBasic.PowerPacks

Partial Module ModuleSiuForms

    ''' <summary>
    ''' Paints SIU 3 inputs 0-59 from bytes 3-10 of Inbuffer, combined with CallSIU3. An input whose
    ''' chkSIU3 box is checked is left untouched, so keyboard control takes precedence over bus
    ''' data.
    ''' </summary>
    Public Sub PaintSIU3InputBalls(ByVal Inbuffer() As Byte)
        'Controls the shapes representing off-board inputs and sensors.
        'under keyboard control use the check mark to turn the off-board sensors on/off. 
        'Under bus control, the sensors (program inputs) are controlled by the COS responces. This also allows the Cabinet to simulate a fault state

        Dim b As Integer
        Dim w As Integer
        Dim Mask As Integer
        Dim FtrPolarity As Boolean = True

        'if a specific LF CMU input is stuck turn it on
        If My.Settings.LastCmuLFEnable Then
            ' Setting value 11 selects this unit. The stuck bit is ORed into Inbuffer before
            ' painting, so it shows in this same pass. The write lands in the caller's array,
            ' because ByVal passes only the array reference.
            If My.Settings.LastCmuLFSiu1 = 11 Then
                If PlayLogMode = False Then
                    'get the polarity of the input
                    If (ControlStatus_1 And bFTRCoil) = bFTRCoil Then FtrPolarity = False
                    ' The input is forced only while the configured polarity equals the current
                    ' one. The current polarity is True unless the bFTRCoil bit is set in
                    ' ControlStatus_1.
                    If My.Settings.LastCmuLFPolarity = FtrPolarity Then
                        ' Input n lives in byte n \ 8 + 3, bit n Mod 8. For example, LastCmuLFIo1
                        ' = 21 sets &H20 in Inbuffer(5). Bits are only ever added here, never
                        ' cleared.
                        Select Case My.Settings.LastCmuLFIo1 Mod 8
                            Case 0
                                Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) Or &H1S
                            Case 1
                                Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) Or &H2S
                            Case 2
                                Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) Or &H4S
                            Case 3
                                Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) Or &H8S
                            Case 4
                                Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) Or &H10S
                            Case 5
                                Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) Or &H20S
                            Case 6
                                Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) Or &H40S
                            Case 7
                                Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) Or &H80S
                        End Select
                    End If
                End If
            End If
        End If

        ' Bytes 3-8 carry inputs 0-47, eight per byte, lowest bit first. Mask steps through 1, 2,
        ' 4 up to &H80 and is reset for each byte.
        For w = 0 To 5
            Mask = &H1%
            For b = 0 To 7
                If chkSIU3(w * 8 + b).Checked = False Then
                    ' The input is lit when either the bus bit or CallSIU3 is set. CInt(True) is
                    ' -1, so either source makes the test nonzero.
                    If ((Inbuffer(w + 3) And Mask) Or CInt(CallSIU3(w * 8 + b))) Then
                        SIU3led(w * 8 + b).FillStyle = FillStyle.Solid
                        Det3led(w * 8 + b).FillStyle = FillStyle.Solid
                    Else
                        SIU3led(w * 8 + b).FillStyle = FillStyle.Transparent
                        Det3led(w * 8 + b).FillStyle = FillStyle.Transparent

                    End If
                End If
                Mask = Mask * 2
            Next b
        Next w

        ' w is 6 here because the For loop above has finished, so this pass reads byte 9 for
        ' inputs 48-54. Resetting w before this loop would repaint from byte 3 instead. Only bits
        ' 0-6 are painted, so input 55 is not shown.
        Mask = &H1%
        For b = 0 To 6
            If chkSIU3(w * 8 + b).Checked = False Then
                If ((Inbuffer(w + 3) And Mask) Or CInt(CallSIU3(w * 8 + b))) Then
                    SIU3led(w * 8 + b).FillStyle = FillStyle.Solid
                    Det3led(w * 8 + b).FillStyle = FillStyle.Solid
                Else
                    SIU3led(w * 8 + b).FillStyle = FillStyle.Transparent
                    Det3led(w * 8 + b).FillStyle = FillStyle.Transparent

                End If
            End If
            Mask = Mask * 2
        Next b

        Mask = &H1%
        ' Bits 0-3 of byte 10 map to inputs 56-59.
        For b = &H38 To &H3B  'inputs 56-59
            If chkSIU3(b).Checked = False Then
                If ((Inbuffer(10) And Mask) Or CInt(CallSIU3(b))) Then
                    SIU3led(b).FillStyle = FillStyle.Solid
                    Det3led(b).FillStyle = FillStyle.Solid
                Else
                    SIU3led(b).FillStyle = FillStyle.Transparent
                    Det3led(b).FillStyle = FillStyle.Transparent

                End If
            End If
            Mask = Mask * 2
        Next b
    End Sub

    ''' <summary>
    ''' Same byte layout, stuck-input rule and checkbox precedence as PaintSIU3InputBalls, applied
    ''' to SIU 4 and selected by setting value 12.
    ''' </summary>
    Public Sub PaintSIU4InputBalls(ByVal Inbuffer() As Byte)
        'Controls the shapes representing off-board inputs and sensors.
        'under keyboard control use the check mark to turn the off-board sensors on/off. 
        'Under bus control, the sensors (program inputs) are controlled by the COS responces. This also allows the Cabinet to simulate a fault state

        Dim b As Integer
        Dim w As Integer
        Dim Mask As Integer
        Dim FtrPolarity As Boolean = True

        'if a specific LF CMU input is stuck turn it on
        If My.Settings.LastCmuLFEnable Then
            If My.Settings.LastCmuLFSiu1 = 12 Then
                If PlayLogMode = False Then
                    'get the polarity of the input
                    If (ControlStatus_1 And bFTRCoil) = bFTRCoil Then FtrPolarity = False
                    If My.Settings.LastCmuLFPolarity = FtrPolarity Then
                        Select Case My.Settings.LastCmuLFIo1 Mod 8
                            Case 0
                                Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) Or &H1S
                            Case 1
                                Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) Or &H2S
                            Case 2
                                Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) Or &H4S
                            Case 3
                                Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) Or &H8S
                            Case 4
                                Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) Or &H10S
                            Case 5
                                Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) Or &H20S
                            Case 6
                                Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) Or &H40S
                            Case 7
                                Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) Or &H80S
                        End Select
                    End If
                End If
            End If
        End If

        ' After this loop w is 6, which the 48-54 pass below depends on.
        For w = 0 To 5
            Mask = &H1%
            For b = 0 To 7
                If chkSIU4(w * 8 + b).Checked = False Then
                    If ((Inbuffer(w + 3) And Mask) Or CInt(CallSIU4(w * 8 + b))) Then
                        SIU4led(w * 8 + b).FillStyle = FillStyle.Solid
                        Det4led(w * 8 + b).FillStyle = FillStyle.Solid

                    Else
                        SIU4led(w * 8 + b).FillStyle = FillStyle.Transparent
                        Det4led(w * 8 + b).FillStyle = FillStyle.Transparent

                    End If
                End If
                Mask = Mask * 2
            Next b
        Next w

        Mask = &H1%
        For b = 0 To 6
            If chkSIU4(w * 8 + b).Checked = False Then
                If ((Inbuffer(w + 3) And Mask) Or CInt(CallSIU4(w * 8 + b))) Then
                    SIU4led(w * 8 + b).FillStyle = FillStyle.Solid
                    Det4led(w * 8 + b).FillStyle = FillStyle.Solid

                Else
                    SIU4led(w * 8 + b).FillStyle = FillStyle.Transparent
                    Det4led(w * 8 + b).FillStyle = FillStyle.Transparent

                End If
            End If
            Mask = Mask * 2
        Next b

        Mask = &H1%
        For b = &H38 To &H3B  'inputs 56-59
            If chkSIU4(b).Checked = False Then
                If ((Inbuffer(10) And Mask) Or CInt(CallSIU4(b))) Then
                    SIU4led(b).FillStyle = FillStyle.Solid
                    Det4led(b).FillStyle = FillStyle.Solid

                Else
                    SIU4led(b).FillStyle = FillStyle.Transparent
                    Det4led(b).FillStyle = FillStyle.Transparent

                End If
            End If
            Mask = Mask * 2
        Next b
    End Sub

    ''' <summary>
    ''' Same byte layout, stuck-input rule and checkbox precedence as PaintSIU3InputBalls, applied
    ''' to SIU 5 and selected by setting value 13.
    ''' </summary>
    Public Sub PaintSIU5InputBalls(ByVal Inbuffer() As Byte)
        'Controls the shapes representing off-board inputs and sensors.
        'under keyboard control use the check mark to turn the off-board sensors on/off. 
        'Under bus control, the sensors (program inputs) are controlled by the COS responces. This also allows the Cabinet to simulate a fault state

        Dim b As Integer
        Dim w As Integer
        Dim Mask As Integer
        Dim FtrPolarity As Boolean = True

        'if a specific LF CMU input is stuck turn it on
        If My.Settings.LastCmuLFEnable Then
            If My.Settings.LastCmuLFSiu1 = 13 Then
                If PlayLogMode = False Then
                    'get the polarity of the input
                    If (ControlStatus_1 And bFTRCoil) = bFTRCoil Then FtrPolarity = False
                    If My.Settings.LastCmuLFPolarity = FtrPolarity Then
                        Select Case My.Settings.LastCmuLFIo1 Mod 8
                            Case 0
                                Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) Or &H1S
                            Case 1
                                Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) Or &H2S
                            Case 2
                                Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) Or &H4S
                            Case 3
                                Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) Or &H8S
                            Case 4
                                Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) Or &H10S
                            Case 5
                                Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) Or &H20S
                            Case 6
                                Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) Or &H40S
                            Case 7
                                Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) = Inbuffer(My.Settings.LastCmuLFIo1 \ 8 + 3) Or &H80S
                        End Select
                    End If
                End If
            End If
        End If

        ' After this loop w is 6, which the 48-54 pass below depends on.
        For w = 0 To 5
            Mask = &H1%
            For b = 0 To 7
                If chkSIU5(w * 8 + b).Checked = False Then
                    If ((Inbuffer(w + 3) And Mask) Or CInt(CallSIU5(w * 8 + b))) Then
                        SIU5led(w * 8 + b).FillStyle = FillStyle.Solid
                        Det5led(w * 8 + b).FillStyle = FillStyle.Solid

                    Else
                        SIU5led(w * 8 + b).FillStyle = FillStyle.Transparent
                        Det5led(w * 8 + b).FillStyle = FillStyle.Transparent

                    End If
                End If
                Mask = Mask * 2
            Next b
        Next w

        Mask = &H1%
        For b = 0 To 6
            If chkSIU5(w * 8 + b).Checked = False Then
                If ((Inbuffer(w + 3) And Mask) Or CInt(CallSIU5(w * 8 + b))) Then
                    SIU5led(w * 8 + b).FillStyle = FillStyle.Solid
                    Det5led(w * 8 + b).FillStyle = FillStyle.Solid

                Else
                    SIU5led(w * 8 + b).FillStyle = FillStyle.Transparent
                    Det5led(w * 8 + b).FillStyle = FillStyle.Transparent

                End If
            End If
            Mask = Mask * 2
        Next b

        Mask = &H1%
        For b = &H38 To &H3B  'inputs 56-59
            If chkSIU5(b).Checked = False Then
                If ((Inbuffer(10) And Mask) Or CInt(CallSIU5(b))) Then
                    SIU5led(b).FillStyle = FillStyle.Solid
                    Det5led(b).FillStyle = FillStyle.Solid

                Else
                    SIU5led(b).FillStyle = FillStyle.Transparent
                    Det5led(b).FillStyle = FillStyle.Transparent

                End If
            End If
            Mask = Mask * 2
        Next b
    End Sub


    ''' <summary>
    ''' FIO inputs 0-54 follow CallSIU1 only, and Inbuffer is not read here. As in the SIU painters,
    ''' an input whose box is checked is skipped.
    ''' </summary>
    Public Sub PaintFioInputBalls(ByVal Inbuffer() As Byte)
        'Controls the shapes representing off-board inputs and sensors.
        'under keyboard control use the check mark to turn the off-board sensors on/off. 
        'Under bus control, the sensors (program inputs) are controlled by the COS responces. This also allows the Cabinet to simulate a fault state
        Dim b As Integer
        Dim w As Integer
        Dim Mask As Integer
        Dim FtrPolarity As Boolean = False

        For w = 0 To 5
            Mask = &H1%
            For b = 0 To 7
                If chkSIU1(w * 8 + b).Checked = False Then
                    If CallSIU1(w * 8 + b) Then
                        SIU1led(w * 8 + b).FillStyle = FillStyle.Solid
                        Det1led(w * 8 + b).FillStyle = FillStyle.Solid
                    Else
                        SIU1led(w * 8 + b).FillStyle = FillStyle.Transparent
                        Det1led(w * 8 + b).FillStyle = FillStyle.Transparent
                    End If
                End If
                Mask = Mask * 2
            Next b
        Next w

        Mask = &H1%
        ' w is 6 after the loop above, so this pass covers inputs 48-54.
        For b = 0 To 6
            If chkSIU1(w * 8 + b).Checked = False Then
                If CallSIU1(w * 8 + b) Then
                    SIU1led(w * 8 + b).FillStyle = FillStyle.Solid
                    Det1led(w * 8 + b).FillStyle = FillStyle.Solid
                Else
                    SIU1led(w * 8 + b).FillStyle = FillStyle.Transparent
                    Det1led(w * 8 + b).FillStyle = FillStyle.Transparent
                End If
            End If
            Mask = Mask * 2
        Next b

        'if a specific LF CMU input is stuck turn it on
        If My.Settings.LastCmuLFEnable Then
            ' Value 20 selects this unit. Unlike the SIU painters, the stuck input is applied
            ' through its checkbox, and only after painting, so the change affects which LEDs the
            ' next call paints. The index is used directly and must be zero based.
            If My.Settings.LastCmuLFSiu1 = 20 Then
                If PlayLogMode = False Then
                    'get the polarity of the input
                    If (FrmCMU.Fault <> 0) Or (FrmCMU.TimerMinFlash.Enabled = True) Then FtrPolarity = True
                    If My.Settings.LastCmuLFPolarity = FtrPolarity Then
                        'WARNING: Array indexes for these must be written in ZERO based above settings are loaded
                        chkSIU1(My.Settings.LastCmuLFIo1).Checked = True
                    Else
                        ' A polarity mismatch actively unchecks the box, which also clears any
                        ' manual check the operator set on that input.
                        chkSIU1(My.Settings.LastCmuLFIo1).Checked = False
                    End If
                End If
            End If
        End If
        'if a specific St CMU input is stuck turn it on
        If My.Settings.LastCmuStEnable Then
            ' FtrPolarity is not reset after the LF block. It is recomputed from the same
            ' condition and that assignment can only make it True, so both blocks see the same
            ' value.
            If My.Settings.LastCmuStSiu1 = 20 Then
                If PlayLogMode = False Then
                    'get the polarity of the input
                    If (FrmCMU.Fault <> 0) Or (FrmCMU.TimerMinFlash.Enabled = True) Then FtrPolarity = True
                    If My.Settings.LastCmuStPolarity = FtrPolarity Then
                        'WARNING: Array indexes for these must be written in ZERO based above settings are loaded
                        chkSIU1(My.Settings.LastCmuStIo1).Checked = True
                    Else
                        ' As in the LF block, a polarity mismatch unchecks the box and clears any
                        ' manual check on that input.
                        chkSIU1(My.Settings.LastCmuStIo1).Checked = False
                    End If
                End If
            End If
        End If

    End Sub

End Module
