' Latches monitor faults and loads monitor configuration for the form. SetFault accepts a fault
' only when none is latched, or when a Type 62 LFSA replaces a latched Type 62 NFSA. It then
' updates the control bits, shows a model-specific fault name, logs the fault with the channel
' states and highlights the faulted channel labels. ValidateCfg unpacks fixed offsets of CFGBuffer
' into the conflict map, clearance, LOS, minimum flash and FYA settings, mostly as little-endian
' 16-bit masks. Both methods write shared form state (Fault, FaultStatus, ControlStatus_1 and the
' enable masks) that other code of the form reads.
Partial Friend Class FrmCMU
    Inherits System.Windows.Forms.Form

#Region "Declaration"

#End Region

#Region "Form Controls"

    Private Sub SetFault(ByVal NewFault As FaultType, ByVal NewFaultStatus As UInt64)

        ' While the monitor is disabled, every fault is ignored and nothing is latched or logged.
        If CmuEnable = False Then Exit Sub

        ' A nonzero Fault blocks later faults, so only the first fault is shown and logged; the
        ' single exception upgrades Type 62 NFSA to LFSA.
        If (Fault = 0) Or ((Fault = FaultType.cType62NFSA) And (NewFault = FaultType.cType62LFSA)) Then

            My.Computer.Audio.Play(Application.StartupPath + "\clunk.wav")

            Fault = NewFault
            FaultStatus = NewFaultStatus

            txtFault.BackColor = cFaultcolor

            CmuFaultTime = DateTime.Now

            ' Clears the start-up call, MC coil, MC secondary and FTR coil bits, and the next line
            ' sets the output relay bit.
            ControlStatus_1 = (ControlStatus_1 And (Not (bStartUpCall + bMCCoil + bMCSecondary + bFTRCoil)))

            ControlStatus_1 = ControlStatus_1 Or bOutputRelay

            Select Case Fault
                Case FaultType.cConflict
                    txtFault.Text = "CONFLICT"
                Case FaultType.cConflictTrap
                    txtFault.Text = "CONFLICT - YELLOW TRAP"
                Case FaultType.cConflictStuckFya
                    txtFault.Text = "CONFLICT - FYA Flash Rate"
                Case FaultType.cLOS
                    ' The same fault code gets different display text depending on MonitorModel.
                    If MonitorModel = MonitorType.ATCCMU Then
                        txtFault.Text = "LACK OF SIGNAL"
                    Else
                        txtFault.Text = "RED FAIL"
                    End If
                Case FaultType.cMultiple
                    If MonitorModel = MonitorType.ATCCMU Then
                        txtFault.Text = "MULTIPLE"
                    Else
                        txtFault.Text = "DUAL INDICATION"
                    End If
                Case FaultType.cClearance_short
                    txtFault.Text = "CLEARANCE (Short)"
                Case FaultType.cClearance_skipped
                    txtFault.Text = "CLEARANCE (Skipped)"
                Case FaultType.cClearance_GG
                    txtFault.Text = "CLEARANCE (Y+R)"
                Case FaultType.cType62LFSA
                    txtFault.Text = "TYPE 62 LFSA"
                Case FaultType.cType62NFSA
                    txtFault.Text = "TYPE 62 NFSA"
                Case FaultType.cLocalFlash
                    txtFault.Text = "LOCAL FLASH"
                Case FaultType.cSerialBus1
                    If MonitorModel = MonitorType.ATCCMU Or MonitorModel = MonitorType.ITSCMU Then
                        txtFault.Text = "SERIAL BUS #1 TIMEOUT"
                    End If
                    If MonitorModel = MonitorType.MMU2 Then
                        txtFault.Text = "PORT1 TIMEOUT"
                    End If
                Case FaultType.cWdtTimeout
                    txtFault.Text = "WDT TIMEOUT"
                Case FaultType.cType452Fault
                Case FaultType.cType452LoadSwitchFault
                Case FaultType.cSerialBus3
                Case FaultType.cConfigFailure
                Case FaultType.cIO_Verification
                Case FaultType.cType412_Es
                Case FaultType.cType412_Ped
                Case FaultType.cType412_logic
                Case FaultType.cType412_LedFail
                Case FaultType.cType412_all_off
                Case FaultType.cLampStuckOn
                Case FaultType.cType412_TestKey
            End Select

            ' The log entry takes the displayed text, so it must run after the Select sets
            ' txtFault.Text.
            CmuFaultLogAdd(txtFault.Text, RedChStatus, YelChStatus, GrnChStatus, FaultStatus)

            Dim BM As UInt64
            BM = 1
            ' BM walks bits 0 to CmuMaxChannel-1; for example, NewFaultStatus = &H5 colours
            ' channel labels 0 and 2.
            For i As Integer = 0 To CmuMaxChannel - 1
                If NewFaultStatus And BM Then
                    lblCmuChannel(i).BackColor = cFaultcolor
                End If
                BM *= 2
            Next

            ' TimerTrigger is started only if log or replay triggering is checked.
            If (chkLogTrigger.Checked = True) Or (chkReplayTrigger.Checked = True) Then
                TimerTrigger.Enabled = True
            End If

        End If
    End Sub

    Private Sub ValidateCfg(ByVal sfilename As String)

        Dim I As Integer
        Dim J As Integer

        J = 0
        'Conflict Map
        For I = 0 To 14
            ' Builds 15 entries, each from two little-endian bytes starting at offset 13; entry 1
            ' reads bytes 15 and 16, so &H01, &H02 gives &H0201.
            ConflictMap(I) = CFGBuffer(I * 2 + 13) + (CFGBuffer(I * 2 + 13 + 1) * 256) And &HFFFF
        Next

        'Clearance

        ClearanceEnable = ((CFGBuffer(43) Xor &HFF) + ((CFGBuffer(44) Xor &HFF) * 256)) And &HFFFF
        ' The clearance bytes, here and on the line above, are stored inverted, so each is XORed
        ' with &HFF first; bytes &HFE, &HFF give mask &H0001.
        ClearanceGGEnable = ((CFGBuffer(45) Xor &HFF) + ((CFGBuffer(46) Xor &HFF) * 256)) And &HFFFF

        ' The GY, GR and YR masks sit at descending offsets 57-58, 55-56 and 53-54.
        GYEnable = (CFGBuffer(57) + (CFGBuffer(58) * 256)) And &HFFFF
        GREnable = (CFGBuffer(55) + (CFGBuffer(56) * 256)) And &HFFFF
        YREnable = (CFGBuffer(53) + (CFGBuffer(54) * 256)) And &HFFFF

        'Los

        LosEnable = (CFGBuffer(59) + (CFGBuffer(60) * 256)) And &HFFFF

        ' Min Flash
        MMUMinFlash = (CFGBuffer(61) And &HF) + 1

        'Fya
        Select Case (CFGBuffer(64) And &HF0)
            ' The upper nibble of byte 64 selects the FYA mode; any value not listed leaves
            ' MmuFyaMode unchanged.
            Case &H0 : MmuFyaMode = MmuFyaType.cModeA
            Case &H20 : MmuFyaMode = MmuFyaType.cModeB
            Case &H90 : MmuFyaMode = MmuFyaType.cModeC
            Case &HB0 : MmuFyaMode = MmuFyaType.cModeD
            Case &HD0 : MmuFyaMode = MmuFyaType.cModeE
            Case &HF0 : MmuFyaMode = MmuFyaType.cModeF
            Case &H50 : MmuFyaMode = MmuFyaType.cModeG
            Case &H70 : MmuFyaMode = MmuFyaType.cModeH
        End Select

        ' The lower nibbles of bytes 64 and 65 hold the FYA enable and FYA RY enable masks.
        MmuFyaEnable = (CFGBuffer(64) And &HF)
        MmuFyaRyEnable = (CFGBuffer(65) And &HF)

        ' Bit &H20 of byte 65 turns on FYA flash rate detection.
        If (CFGBuffer(65) And &H20) = &H20 Then
            MmuFyaRateDetect = True
        Else : MmuFyaRateDetect = False
        End If

        ' Bit &H10 of the same byte turns on yellow trap detection.
        If (CFGBuffer(65) And &H10) = &H10 Then
            MmuFyaTrapDetect = True
        Else : MmuFyaTrapDetect = False
        End If

    End Sub

#End Region

End Class
