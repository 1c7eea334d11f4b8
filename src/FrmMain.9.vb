' Builds a plain-text snapshot of the program's current setup and screen layout, and returns it
' through the caller's string. The text is split into sections whose header lines start with "*".
' Each entry is a "Key: value" line, and multi-value entries are comma-separated. Values are read
' from My.Settings, module-level fields, FrmSettings, FrmCMU and this form's own controls,
' including the positions of labels and the text of the per-channel textboxes. The CMU and MMU2
' sections are written only when the communication mode is not SiuDirect.
Partial Public Class FrmMain

    ''' <summary>
    ''' Whatever sBuffer holds on entry is discarded, because the first assignment below replaces it
    ''' rather than appending. Every later line is appended with &amp;, which rebuilds the string
    ''' each time. No file is written here; the caller decides what to do with the text.
    ''' </summary>
    Public Sub GenerateProjectFile(ByRef sBuffer As String)

        Dim iSiuIdx As Integer
        Dim iChIdx As Integer
        Dim sData As String

        Dim NowDate As Date = Date.Now
        ' CStr on a Date formats it with the current culture. The header starts with "*" like the
        ' section markers.
        sBuffer = "*File Created: " & CStr(NowDate) & vbCrLf

        sBuffer = sBuffer & "*SETTINGS" & vbCrLf
        ' The same Tx_Turbo_mode key is written again just before *END, so the finished text
        ' contains it twice with the same value.
        sBuffer = sBuffer & "Tx_Turbo_mode: " & CStr(TX_Turbo) & vbCrLf
        sBuffer = sBuffer & "AutoConnect: " & CStr(FrmSettings.chkSettingsAutoConnect.Checked) & vbCrLf
        sBuffer = sBuffer & "SerialLogMax: " & SerialLogLength & vbCrLf
        sBuffer = sBuffer & "DefaultDirectory: " & fDefaultDirectory & vbCrLf
        ' The five SIU view settings are joined in order 1 to 5, giving one comma-separated field
        ' per SIU.
        sBuffer = sBuffer & "SiuDeviceView: " & My.Settings.LastSiu1View & "," & My.Settings.LastSiu2View & "," & My.Settings.LastSiu3View & "," & My.Settings.LastSiu4View & "," & My.Settings.LastSiu5View & vbCrLf
        sBuffer = sBuffer & "SiuDeviceMiscIoView: " & My.Settings.LastSiu1MiscView & "," & My.Settings.LastSiu2MiscView & vbCrLf
        sBuffer = sBuffer & "CuTimeOffset: " & My.Settings.LastCuTimeOffset.ToString & vbCrLf
        sBuffer = sBuffer & "Time12Format: " & My.Settings.LastTimeFormat & vbCrLf
        sBuffer = sBuffer & "BackgroundMode: " & My.Settings.LastBackgroundMode & vbCrLf
        sBuffer = sBuffer & "TxDriverMode: " & My.Settings.LastTx485Mode & vbCrLf
        sBuffer = sBuffer & "CmuEnable: " & My.Settings.LastCmuEnable & vbCrLf
        sBuffer = sBuffer & "*PROGRAM CONFIG" & vbCrLf
        sBuffer = sBuffer & "CabinetModel: " & CabinetModel & vbCrLf
        sBuffer = sBuffer & "CommMode: " & CommMode & vbCrLf
        sBuffer = sBuffer & "CommPort: " & My.Settings.LastSIUDirectPortName & vbCrLf
        ' Window geometry is written as Top, Left, Width, Height, then WindowState as its numeric
        ' enum value (0 Normal, 1 Minimized, 2 Maximized). The bounds are whatever the form
        ' reports in that state.
        sBuffer = sBuffer & "Main: " & CStr(Top) & "," & CStr(Left) & "," & CStr(Width) & "," & CStr(Height) & "," & CStr(Convert.ToInt16(Me.WindowState)) & vbCrLf
        ' The first three values come from lblControls, but the fourth is the height of
        ' grpCuDirectControls.
        sBuffer = sBuffer & "Control: " & lblControls.Top & "," & lblControls.Left & "," & lblControls.Width & "," & grpCuDirectControls.Height & vbCrLf
        sBuffer = sBuffer & "MapFileName: " & MapFileName & vbCrLf

        sBuffer = sBuffer & "*GROUP POSITIONS (ATCC)" & vbCrLf
        sBuffer = sBuffer & "CMU_Position: " & FrmCMU.Top & "," & FrmCMU.Left & vbCrLf

        Dim sSiuList As String = ""
        ' Enabled addresses are listed from 13 down to 1, and address 20 is appended last if it is
        ' enabled. For example, with 1, 3 and 20 enabled, the result is "3,1,20".
        For iSiuIdx = 13 To 1 Step -1
            If SiuAddressEnabled(iSiuIdx) = True Then
                sSiuList = sSiuList & iSiuIdx & ","
            End If
        Next
        ' siu address 20 is the cmu polling address, not a programmable siu addres
        If SiuAddressEnabled(20) Then
            sSiuList = sSiuList & CStr(20) & ","
        End If
        ' Len used as a condition is True for any nonzero length. The guard keeps Mid$ from being
        ' given a length of -1 when no address is enabled; in that case the line is written as
        ' "SiuEnables: " with nothing after it.
        If Len(sSiuList) Then
            sSiuList = Mid$(sSiuList, 1, Len(sSiuList) - 1)
        End If
        sBuffer = sBuffer & "SiuEnables: " & sSiuList & vbCrLf

        sBuffer = sBuffer & "OutputSiu1: " & lblOutputSiu1.Top & "," & lblOutputSiu1.Left & vbCrLf
        sBuffer = sBuffer & "OutputSiu2: " & lblOutputSiu2.Top & "," & lblOutputSiu2.Left & vbCrLf
        sBuffer = sBuffer & "OutputSiu3: " & lblOutputSiu3.Top & "," & lblOutputSiu3.Left & vbCrLf

        ' Field order for this line is 32 signal styles, then 32 channel texts, then 32 R,Y,G
        ' triplets interleaved per channel, then 4 opto texts for each of SIU 1 to 3. That is
        ' 32+32+96+12 = 172 fields.
        sData = "OutputSiuSignals: "
        For iChIdx = 0 To 31
            sData = sData & CStr(ChSignalStyle(iChIdx)) & ","
        Next
        For iChIdx = 0 To 31
            sData = sData & txtCh(iChIdx).Text & ","
        Next
        For iChIdx = 0 To 31
            sData = sData & lblR(iChIdx).Text & ","
            sData = sData & lblY(iChIdx).Text & ","
            sData = sData & lblG(iChIdx).Text & ","
        Next
        For iChIdx = 0 To 3
            sData = sData & txtSIU1OutOpto(iChIdx).Text & ","
        Next
        For iChIdx = 0 To 3
            sData = sData & txtSIU2OutOpto(iChIdx).Text & ","
        Next
        For iChIdx = 0 To 3
            sData = sData & txtSIU3OutOpto(iChIdx).Text & ","
        Next
        ' Mid$ with length Len-1 drops the trailing comma. The prefix guarantees sData is never
        ' empty, so no length check is needed here.
        sBuffer = sBuffer & Mid$(sData, 1, Len(sData) - 1) & vbCrLf
        ' The misc output lines hold 7 textbox values each, for SIU 1 and 2 only.
        sData = "OutputSiuMisc1: "
        For iChIdx = 0 To 6
            sData = sData & txtSIU1OutMisc(iChIdx).Text & ","
        Next
        sBuffer = sBuffer & Mid$(sData, 1, Len(sData) - 1) & vbCrLf
        sData = "OutputSiuMisc2: "
        For iChIdx = 0 To 6
            sData = sData & txtSIU2OutMisc(iChIdx).Text & ","
        Next
        sBuffer = sBuffer & Mid$(sData, 1, Len(sData) - 1) & vbCrLf

        ' Each InputSiu line holds the label's Top and Left followed by the 60 textbox values of
        ' that SIU, 62 fields in all.
        sData = "InputSiu1: " & lblInputSiu1.Top & "," & lblInputSiu1.Left & ","
        For iChIdx = 0 To 59
            sData = sData & txtSIU1(iChIdx).Text & ","
        Next
        sBuffer = sBuffer & Mid$(sData, 1, Len(sData) - 1) & vbCrLf

        sData = "InputSiu2: " & lblInputSiu2.Top & "," & lblInputSiu2.Left & ","
        For iChIdx = 0 To 59
            sData = sData & txtSIU2(iChIdx).Text & ","
        Next
        sBuffer = sBuffer & Mid$(sData, 1, Len(sData) - 1) & vbCrLf

        sData = "InputSiu3: " & lblInputSiu3.Top & "," & lblInputSiu3.Left & ","
        For iChIdx = 0 To 59
            sData = sData & txtSIU3(iChIdx).Text & ","
        Next
        sBuffer = sBuffer & Mid$(sData, 1, Len(sData) - 1) & vbCrLf

        sData = "InputSiu4: " & lblInputSiu4.Top & "," & lblInputSiu4.Left & ","
        For iChIdx = 0 To 59
            sData = sData & txtSIU4(iChIdx).Text & ","
        Next
        sBuffer = sBuffer & Mid$(sData, 1, Len(sData) - 1) & vbCrLf

        sData = "InputSiu5: " & lblInputSiu5.Top & "," & lblInputSiu5.Left & ","
        For iChIdx = 0 To 59
            sData = sData & txtSIU5(iChIdx).Text & ","
        Next
        sBuffer = sBuffer & Mid$(sData, 1, Len(sData) - 1) & vbCrLf


        sBuffer = sBuffer & "*GROUP POSITIONS (TS2)" & vbCrLf
        Dim sBiuList As String = ""
        ' The BIU loop runs from 15 down to 0, so address 0 can be listed, unlike the SIU list. It
        ' has the same empty-list guard.
        For iSiuIdx = 15 To 0 Step -1
            If BiuAddressEnabled(iSiuIdx) = True Then
                sBiuList = sBiuList & iSiuIdx & ","
            End If
        Next
        If Len(sBiuList) Then
            sBiuList = Mid$(sBiuList, 1, Len(sBiuList) - 1)
        End If
        sBuffer = sBuffer & "BiuEnables: " & sBiuList & vbCrLf

        ' TF BIUs 1 to 4 and detector BIUs 9 to 12 each get only a Top,Left label position.
        sBuffer = sBuffer & "TFBiu1: " & lblTfBIU1.Top & "," & lblTfBIU1.Left & vbCrLf
        sBuffer = sBuffer & "TFBiu2: " & lblTfBiu2.Top & "," & lblTfBiu2.Left & vbCrLf
        sBuffer = sBuffer & "TFBiu3: " & lblTfBiu3.Top & "," & lblTfBiu3.Left & vbCrLf
        sBuffer = sBuffer & "TFBiu4: " & lblTfBiu4.Top & "," & lblTfBiu4.Left & vbCrLf
        sBuffer = sBuffer & "DETBiu9: " & lblDetBiu9.Top & "," & lblDetBiu9.Left & vbCrLf
        sBuffer = sBuffer & "DETBiu10: " & lblDetBiu10.Top & "," & lblDetBiu10.Left & vbCrLf
        sBuffer = sBuffer & "DETBiu11: " & lblDetBiu11.Top & "," & lblDetBiu11.Left & vbCrLf
        sBuffer = sBuffer & "DETBiu12: " & lblDetBiu12.Top & "," & lblDetBiu12.Left & vbCrLf

        ' This line reads the first 16 entries of ChSignalStyle, the same array OutputSiuSignals
        ' starts from. It then adds 16 channel texts and 16 R,Y,G triplets, 80 fields in all.
        sData = "TFBiuSignals: "
        For iChIdx = 0 To 15
            sData = sData & CStr(ChSignalStyle(iChIdx)) & ","
        Next
        For iChIdx = 0 To 15
            sData = sData & txtTfBiuCh(iChIdx).Text & ","
        Next
        For iChIdx = 0 To 15
            sData = sData & lblTfBiuR(iChIdx).Text & ","
            sData = sData & lblTfBiuY(iChIdx).Text & ","
            sData = sData & lblTfBiuG(iChIdx).Text & ","
        Next

        sBuffer = sBuffer & Mid$(sData, 1, Len(sData) - 1) & vbCrLf

        ' Each opto line carries four textbox values for one BIU.
        sData = "TFBiuOpto1: "
        For iChIdx = 0 To 3
            sData = sData & txtBIU1Opto(iChIdx).Text & ","
        Next
        sBuffer = sBuffer & Mid$(sData, 1, Len(sData) - 1) & vbCrLf
        sData = "TFBiuOpto2: "
        For iChIdx = 0 To 3
            sData = sData & txtBIU2Opto(iChIdx).Text & ","
        Next
        sBuffer = sBuffer & Mid$(sData, 1, Len(sData) - 1) & vbCrLf
        sData = "TFBiuOpto3: "
        For iChIdx = 0 To 3
            sData = sData & txtBIU3Opto(iChIdx).Text & ","
        Next
        sBuffer = sBuffer & Mid$(sData, 1, Len(sData) - 1) & vbCrLf
        sData = "TFBiuOpto4: "
        For iChIdx = 0 To 3
            sData = sData & txtBIU4Opto(iChIdx).Text & ","
        Next
        sBuffer = sBuffer & Mid$(sData, 1, Len(sData) - 1) & vbCrLf

        ' The misc lines for TF BIU 1 and 2 hold 23 values each. TF BIU 3 and 4 and detector BIUs
        ' 9 to 12 hold 47 each.
        sData = "TFBiuMisc1: "
        For iChIdx = 0 To 22
            sData = sData & txtBIU1Misc(iChIdx).Text & ","
        Next
        sBuffer = sBuffer & Mid$(sData, 1, Len(sData) - 1) & vbCrLf
        sData = "TFBiuMisc2: "
        For iChIdx = 0 To 22
            sData = sData & txtBIU2Misc(iChIdx).Text & ","
        Next
        sBuffer = sBuffer & Mid$(sData, 1, Len(sData) - 1) & vbCrLf

        sData = "TFBiuMisc3: "
        For iChIdx = 0 To 46
            sData = sData & txtBIU3Misc(iChIdx).Text & ","
        Next
        sBuffer = sBuffer & Mid$(sData, 1, Len(sData) - 1) & vbCrLf
        sData = "TFBiuMisc4: "
        For iChIdx = 0 To 46
            sData = sData & txtBIU4Misc(iChIdx).Text & ","
        Next
        sBuffer = sBuffer & Mid$(sData, 1, Len(sData) - 1) & vbCrLf

        sData = "DetBiuMisc9: "
        For iChIdx = 0 To 46
            sData = sData & txtBIU9Misc(iChIdx).Text & ","
        Next
        sBuffer = sBuffer & Mid$(sData, 1, Len(sData) - 1) & vbCrLf
        sData = "DetBiuMisc10: "
        For iChIdx = 0 To 46
            sData = sData & txtBIU10Misc(iChIdx).Text & ","
        Next
        sBuffer = sBuffer & Mid$(sData, 1, Len(sData) - 1) & vbCrLf
        sData = "DetBiuMisc11: "
        For iChIdx = 0 To 46
            sData = sData & txtBIU11Misc(iChIdx).Text & ","
        Next
        sBuffer = sBuffer & Mid$(sData, 1, Len(sData) - 1) & vbCrLf
        sData = "DetBiuMisc12: "
        For iChIdx = 0 To 46
            sData = sData & txtBIU12Misc(iChIdx).Text & ","
        Next
        sBuffer = sBuffer & Mid$(sData, 1, Len(sData) - 1) & vbCrLf


        ' The detector BIU opto lines follow their misc lines. Each carries four values, the same
        ' as the TF BIU opto lines.
        sData = "DetBiuOpto9: "
        For iChIdx = 0 To 3
            sData = sData & txtBIU9Opto(iChIdx).Text & ","
        Next
        sBuffer = sBuffer & Mid$(sData, 1, Len(sData) - 1) & vbCrLf
        sData = "DetBiuOpto10: "
        For iChIdx = 0 To 3
            sData = sData & txtBIU10Opto(iChIdx).Text & ","
        Next
        sBuffer = sBuffer & Mid$(sData, 1, Len(sData) - 1) & vbCrLf
        sData = "DetBiuOpto11: "
        For iChIdx = 0 To 3
            sData = sData & txtBIU11Opto(iChIdx).Text & ","
        Next
        sBuffer = sBuffer & Mid$(sData, 1, Len(sData) - 1) & vbCrLf
        sData = "DetBiuOpto12: "
        For iChIdx = 0 To 3
            sData = sData & txtBIU12Opto(iChIdx).Text & ","
        Next
        sBuffer = sBuffer & Mid$(sData, 1, Len(sData) - 1) & vbCrLf


        ' In SiuDirect mode the *CMU section is left out entirely. Within it, DatakeyFileName is
        ' also left out when the cabinet is TS2.
        If CommMode <> CommModeType.SiuDirect Then

            sBuffer = sBuffer & "*CMU" & vbCrLf
            If CabinetModel <> CabinetType.TS2 Then
                sBuffer = sBuffer & "DatakeyFileName: " & fDatakeyFileName & vbCrLf
            End If
            ' The reset, LF and ST logic entries are read straight from My.Settings, in the comma
            ' order shown.
            sBuffer = sBuffer & "CmuResetLogic: " & My.Settings.LastCmuResetEnable & "," & My.Settings.LastCmuResetSiu & "," & My.Settings.LastCmuResetIo & vbCrLf
            sBuffer = sBuffer & "CmuLFLogic: " & My.Settings.LastCmuLFEnable & "," & My.Settings.LastCmuLFSiu1 & "," & My.Settings.LastCmuLFIo1 & "," & My.Settings.LastCmuLFPolarity & "," & My.Settings.LastCmuLFSiu2 & "," & My.Settings.LastCmuLFIo2 & vbCrLf
            sBuffer = sBuffer & "CmuSTLogic: " & My.Settings.LastCmuStEnable & "," & My.Settings.LastCmuStSiu1 & "," & My.Settings.LastCmuStIo1 & "," & My.Settings.LastCmuStPolarity & "," & My.Settings.LastCmuStSiu2 & "," & My.Settings.LastCmuStIo2 & vbCrLf


        End If

        ' The MMU2 section uses the same mode test as the CMU block, so the two sections are
        ' either both present or both absent.
        If CommMode <> CommModeType.SiuDirect Then
            sBuffer = sBuffer & "*MMU2" & vbCrLf
            sBuffer = sBuffer & "MmuPermissives: "
            ' ConflictMap entries 0 to 14 are written, giving 15 permissive values.
            For iChIdx = 0 To 14
                sBuffer = sBuffer & FrmCMU.ConflictMap(iChIdx) & ","
            Next
            ' This trims the whole sBuffer, not sData, removing the comma after the last
            ' ConflictMap entry. It relies on "," being the last character just appended.
            sBuffer = Mid$(sBuffer, 1, Len(sBuffer) - 1) & vbCrLf

            sBuffer = sBuffer & "MmuRedFailEnable: " & FrmCMU.LosEnable & vbCrLf
            ' Clearance and dual-indication entries pack several FrmCMU flags into one line each,
            ' in the order shown.
            sBuffer = sBuffer & "MmuClearanceEnable: " & FrmCMU.ClearanceEnable & "," & FrmCMU.ClearanceGGEnable & vbCrLf
            sBuffer = sBuffer & "MmuDualEnable: " & FrmCMU.GYEnable & "," & FrmCMU.YREnable & "," & FrmCMU.GREnable & vbCrLf
            ' The FYA entry holds the mode followed by three FrmCMU flags, comma-separated.
            sBuffer = sBuffer & "MmuFyaMode: " & FrmCMU.MmuFyaMode & "," & FrmCMU.MmuFyaEnable & "," & FrmCMU.MmuFyaRyEnable & "," & FrmCMU.MmuFyaRateDetect & vbCrLf
            sBuffer = sBuffer & "MmuMinFlashCVM: " & FrmCMU.MMUMinFlash & "," & FrmCMU.MmuCvmLatch & vbCrLf
            sBuffer = sBuffer & "MmuChDisable: " & FrmCMU.Mmu2ChDisable & vbCrLf
            ' The MMU configuration file name is written as it is stored in fMmuCfgFileName.
            sBuffer = sBuffer & "MmuCfgFileName: " & fMmuCfgFileName & vbCrLf
        End If
        sBuffer = sBuffer & "Tx_Turbo_mode: " & CStr(TX_Turbo) & vbCrLf

        ' *END closes the text, after the conditional sections and the repeated turbo entry.
        sBuffer = sBuffer & "*END" & vbCrLf

    End Sub

End Class
