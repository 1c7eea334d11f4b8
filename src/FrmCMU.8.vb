' Simulates a conflict monitor unit in a form that restores its position and recent-file menu on
' load, resets its fault state, and then runs a 50 ms timer. Each tick updates the load-switch
' flash flag, runs the fault checks while no fault and no minimum flash is active, edge-detects a
' configured reset input, drives MMU2 logic outputs for flash and status, and builds response
' messages for the chosen monitor model. BtnReset_Click and InitFaultRoutines clear the fault
' state and counters that the tick reads. The file loaders read datakey or MMU2 configuration
' bytes, validate them, add the file to the recent list and raise bit 0 of ControlStatus_2.
Option Compare Text

Imports Microsoft.VisualBasic.PowerPacks

Partial Friend Class FrmCMU
  Inherits System.Windows.Forms.Form



  Private Sub FrmCMU_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    ' Uses the screen that holds the main form's control group, so the form opens on the same
    ' monitor as the main window.
    Dim tc As Screen = Screen.FromControl(FrmMain.grpCuDirectControls)

    ' Centres horizontally within that screen: with Left 1920, Right 3840 and a form 400 wide, X =
    ' 1920 + (960 - 200) = 2680.
    Dim X = tc.Bounds.Left + ((tc.Bounds.Right - tc.Bounds.Left) / 2 - Me.Width / 2)
    Dim Y = tc.Bounds.Bottom / 2 - Me.Height / 2

    Me.StartPosition = FormStartPosition.Manual
    Me.Location = New Point(X, Y)

    ' The saved Top and Left are applied straight after Location, so the saved position replaces
    ' the centred one.
    Me.Top = My.Settings.LastFrmCMUTop
    Me.Left = My.Settings.LastFrmCMULeft

    ' Empties the recent list so it is rebuilt only from the five saved menu texts below.
    RecentDatakeyFiles.Clear()

    Me.Recent1DKToolStripMenuItem.Text = My.Settings.LastRecent1DKToolStripMenuItem
    ' A slot still holding its placeholder text ("Recent-1" and so on) is treated as unused and
    ' keeps its designer visibility. Option Compare Text makes this comparison case-insensitive.
    If Me.Recent1DKToolStripMenuItem.Text <> "Recent-1" Then
      Me.Recent1DKToolStripMenuItem.Visible = True
      RecentFilename(Me.Recent1DKToolStripMenuItem.Text, "Add")
    End If

    Me.Recent2DKToolStripMenuItem.Text = My.Settings.LastRecent2DKToolStripMenuItem
    If Me.Recent2DKToolStripMenuItem.Text <> "Recent-2" Then
      Me.Recent2DKToolStripMenuItem.Visible = True
      RecentFilename(Me.Recent2DKToolStripMenuItem.Text, "Add")
    End If

    Me.Recent3DKToolStripMenuItem.Text = My.Settings.LastRecent3DKToolStripMenuItem
    If Me.Recent3DKToolStripMenuItem.Text <> "Recent-3" Then
      Me.Recent3DKToolStripMenuItem.Visible = True
      RecentFilename(Me.Recent3DKToolStripMenuItem.Text, "Add")
    End If

    Me.Recent4DKToolStripMenuItem.Text = My.Settings.LastRecent4DKToolStripMenuItem
    If Me.Recent4DKToolStripMenuItem.Text <> "Recent-4" Then
      Me.Recent4DKToolStripMenuItem.Visible = True
      RecentFilename(Me.Recent4DKToolStripMenuItem.Text, "Add")
    End If

    Me.Recent5DKToolStripMenuItem.Text = My.Settings.LastRecent5DKToolStripMenuItem
    If Me.Recent5DKToolStripMenuItem.Text <> "Recent-5" Then
      Me.Recent5DKToolStripMenuItem.Visible = True
      RecentFilename(Me.Recent5DKToolStripMenuItem.Text, "Add")
    End If

    ' Starts the session from a cleared fault state, exactly as if the operator had pressed Reset.
    BtnReset_Click(Me, Nothing)

    ' The 50 ms tick drives every fault check and response update on this form.
    TimerCMU.Interval = 50
    TimerCMU.Enabled = True

    Me.BringToFront()

  End Sub

  ''' <summary>
  ''' Persists the window position read back on the next load and unchecks the matching menu item on
  ''' the main form.
  ''' </summary>
  Private Sub FrmCMU_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    My.Settings.LastFrmCMULeft = Me.Left
    My.Settings.LastFrmCMUTop = Me.Top
    FrmMain.CMUStatusToolStripMenuItem.Checked = False
  End Sub

  Private Sub TimerCMU_Tick(sender As Object, e As EventArgs) Handles TimerCMU.Tick

    ' Tests the cLsFlash mask bit in Command0(15). While it is set, InitFaultRoutines runs every
    ' tick; with LsFlashStatus True it leaves the conflict and multiple counters alone but clears
    ' the LOS and clearance state.
    If MonitorModel = MonitorType.MMU2 AndAlso (Command0(15) And cLsFlash) = cLsFlash Then
      LsFlashStatus = True
      ToolStripCMULsFlash.Visible = True
      InitFaultRoutines()
    Else
      LsFlashStatus = False
      ToolStripCMULsFlash.Visible = False
    End If

    ' Checks run only while no fault is latched. Once a fault is set, it stays until reset, except
    ' for local flash.
    If Fault = FaultType.cNone Then

      GetCmuChInputs()

      ' During minimum flash or while the start-up call timer runs, the counters are reinitialised
      ' instead, so nothing accumulates toward a fault in that period.
      If MinFlashCount = 0 AndAlso TimerStartupCall.Enabled = False Then
        Conflict()
        LOS()
        Multiple()
        Clearance()
        ClearanceGG()
        ' KCL2018 monitors run the watchdog check; every other model runs the SB1 timeout check.
        If MonitorModel = MonitorType.KCL2018 Then
          Watchdog()
        Else
          SB1TimeOut()
        End If
        ' An active local flash input latches a local-flash fault and starts minimum flash.
        If chkLocalFlashInput.Checked = True Then
          SetFault(FaultType.cLocalFlash, 0)
          StartMinFlash()
        End If
      Else
        InitFaultRoutines()
      End If

    Else

      ' Local flash is the only fault cleared here. Releasing the input clears it and requests a
      ' start-up call; other faults need BtnReset_Click.
      If Fault = FaultType.cLocalFlash Then
        If chkLocalFlashInput.Checked = False Then
          Fault = FaultType.cNone
          txtFault.Text = "- No Fault -"
          txtFault.BackColor = Me.BackColor
          EnableStartUpCall = True
        End If
      End If
    End If

    ' The start-up call waits until minimum flash has counted down to zero. It fires once and sets
    ' bStartUpCall in ControlStatus_1 and bit 0 in ControlStatus_2. TimerStartupCall (500 ms) also
    ' holds off the fault checks above while it runs.
    If EnableStartUpCall = True AndAlso MinFlashCount = 0 Then
      EnableStartUpCall = False
      ControlStatus_1 = ControlStatus_1 Or bStartUpCall
      ControlStatus_2 = ControlStatus_2 Or 1

      TimerStartupCall.Interval = 500
      TimerStartupCall.Enabled = True

    End If

    'handle CMU reset input...
    If My.Settings.LastCmuResetEnable = True Then
      ' The reset input is not handled in TS2 cabinets.
      If Not (CabinetModel = CabinetType.TS2) Then
        Dim Input As Integer
        ' Maps the configured I/O number to an index: 45 gives 0, 46 gives 1, and 50 or above
        ' subtracts 48 (52 gives 4). Any other value leaves Input at 0.
        If My.Settings.LastCmuResetIo = 45 Then Input = 0
        If My.Settings.LastCmuResetIo = 46 Then Input = 1
        If My.Settings.LastCmuResetIo >= 50 Then Input = My.Settings.LastCmuResetIo - 48
        Select Case My.Settings.LastCmuResetSiu
          Case 1 'SIU1-IOU (Input from channels 1-12)
            ' Reset fires only on the tick where the indicator first shows FillStyle -1.
            ' PreviousCmuReset remembers the last tick, so holding the input does not reset
            ' repeatedly.
            If CType(Siu1OutMiscLed(Input), SimpleShape).FillStyle = -1 Then
              If PreviousCmuReset = False Then BtnReset_Click(Me, Nothing)
              PreviousCmuReset = True
            Else
              PreviousCmuReset = False
            End If
          Case 3 'SIU2-IOU
            If CType(Siu2OutMiscLed(Input), SimpleShape).FillStyle = -1 Then
              If PreviousCmuReset = False Then BtnReset_Click(Me, Nothing)
              PreviousCmuReset = True
            Else
              PreviousCmuReset = False
            End If
          ' The MMU cases index their LED arrays by the raw setting value, not the mapped Input.
          Case 9 'SIU1-MMU
            If CType(SIU1led(My.Settings.LastCmuResetIo), SimpleShape).FillStyle = -1 Then
              If PreviousCmuReset = False Then BtnReset_Click(Me, Nothing)
              PreviousCmuReset = True
            Else
              PreviousCmuReset = False
            End If
          Case 10 'SIU2-MMU
            If CType(SIU2led(My.Settings.LastCmuResetIo), SimpleShape).FillStyle = -1 Then
              If PreviousCmuReset = False Then BtnReset_Click(Me, Nothing)
              PreviousCmuReset = True
            Else
              PreviousCmuReset = False
            End If
          Case 11 'SIU3-MMU
            If CType(SIU3led(My.Settings.LastCmuResetIo), SimpleShape).FillStyle = -1 Then
              If PreviousCmuReset = False Then BtnReset_Click(Me, Nothing)
              PreviousCmuReset = True
            Else
              PreviousCmuReset = False
            End If
          Case 12 'SIU4-MMU
            If CType(SIU4led(My.Settings.LastCmuResetIo), SimpleShape).FillStyle = -1 Then
              If PreviousCmuReset = False Then BtnReset_Click(Me, Nothing)
              PreviousCmuReset = True
            Else
              PreviousCmuReset = False
            End If
          Case 13 'SIU5-MMU
            If CType(SIU5led(My.Settings.LastCmuResetIo), SimpleShape).FillStyle = -1 Then
              If PreviousCmuReset = False Then BtnReset_Click(Me, Nothing)
              PreviousCmuReset = True
            Else
              PreviousCmuReset = False
            End If
          ' This case also uses the raw setting value as the index, into the SIU1 output LED
          ' array.
          Case 20 'Legacy EIA-232 Monitor Loop
            If CType(Siu1OutMiscLed(My.Settings.LastCmuResetIo), SimpleShape).FillStyle = -1 Then
              If PreviousCmuReset = False Then BtnReset_Click(Me, Nothing)
              PreviousCmuReset = True
            Else
              PreviousCmuReset = False
            End If
        End Select
      End If
    End If


    If MonitorModel = MonitorType.MMU2 Then

      Dim SetLsFlash As Boolean

      ' Outputs are not driven while a log is being played back.
      If My.Settings.LastCmuLFEnable = True AndAlso PlayLogMode = False Then
        ' The first configured output reflects only a local-flash fault.
        If Fault = FaultType.cLocalFlash Then
          SetLsFlash = True
        Else
          SetLsFlash = False
        End If
        Select Case My.Settings.LastCmuLFSiu1
          Case 0 'SIU1-IOU
            ' SIU1 and SIU2 outputs apply only below I/O 32, offset by 9 (I/O 12 writes element
            ' 3). SIU3 and SIU4 use the raw I/O number.
            If My.Settings.LastCmuLFIo1 < 32 Then
              ' The output is True when the configured polarity equals the flash state. With
              ' polarity False and local flash active, the bit is written False, which inverts the
              ' signal.
              If My.Settings.LastCmuLFPolarity = SetLsFlash Then
                MMULogicBiu1(My.Settings.LastCmuLFIo1 - 9) = True
              Else
                MMULogicBiu1(My.Settings.LastCmuLFIo1 - 9) = False
              End If
            End If
          Case 1 'SIU2-IOU
            If My.Settings.LastCmuLFIo1 < 32 Then
              If My.Settings.LastCmuLFPolarity = SetLsFlash Then
                MMULogicBiu2(My.Settings.LastCmuLFIo1 - 9) = True
              Else
                MMULogicBiu2(My.Settings.LastCmuLFIo1 - 9) = False
              End If
            End If
          Case 2 'SIU3-IOU
            If My.Settings.LastCmuLFPolarity = SetLsFlash Then
              MMULogicBiu3(My.Settings.LastCmuLFIo1) = True
            Else
              MMULogicBiu3(My.Settings.LastCmuLFIo1) = False
            End If
          Case 3 'SIU4-IOU
            If My.Settings.LastCmuLFPolarity = SetLsFlash Then
              MMULogicBiu4(My.Settings.LastCmuLFIo1) = True
            Else
              MMULogicBiu4(My.Settings.LastCmuLFIo1) = False
            End If
        End Select
        ' The second output reflects any fault or a running minimum-flash timer, with the same
        ' polarity rule.
        If Fault <> FaultType.cNone Or TimerMinFlash.Enabled = True Then
          SetLsFlash = True
        Else
          SetLsFlash = False
        End If
        Select Case My.Settings.LastCmuLFSiu2
          Case 0 'SIU1-IOU
            If My.Settings.LastCmuLFIo2 < 32 Then
              If My.Settings.LastCmuLFPolarity = SetLsFlash Then
                MMULogicBiu1(My.Settings.LastCmuLFIo2 - 9) = True
              Else
                MMULogicBiu1(My.Settings.LastCmuLFIo2 - 9) = False
              End If
            End If
          Case 1 'SIU2-IOU
            If My.Settings.LastCmuLFIo2 < 32 Then
              If My.Settings.LastCmuLFPolarity = SetLsFlash Then
                MMULogicBiu2(My.Settings.LastCmuLFIo2 - 9) = True
              Else
                MMULogicBiu2(My.Settings.LastCmuLFIo2 - 9) = False
              End If
            End If
          Case 2 'SIU3-IOU
            If My.Settings.LastCmuLFPolarity = SetLsFlash Then
              MMULogicBiu3(My.Settings.LastCmuLFIo2) = True
            Else
              MMULogicBiu3(My.Settings.LastCmuLFIo2) = False
            End If
          Case 3 'SIU4-IOU
            If My.Settings.LastCmuLFPolarity = SetLsFlash Then
              MMULogicBiu4(My.Settings.LastCmuLFIo2) = True
            Else
              MMULogicBiu4(My.Settings.LastCmuLFIo2) = False
            End If
        End Select
      End If

      ' The status outputs use the same any-fault-or-minimum-flash state and polarity rule, but
      ' with no I/O range limit for SIU1 and SIU2.
      If My.Settings.LastCmuStEnable = True Then
        If PlayLogMode = False Then
          If Fault <> FaultType.cNone Or TimerMinFlash.Enabled = True Then
            SetLsFlash = True
          Else
            SetLsFlash = False
          End If
          Select Case My.Settings.LastCmuStSiu1
            Case 0 'SIU1-IOU
              If My.Settings.LastCmuStPolarity = SetLsFlash Then
                MMULogicBiu1(My.Settings.LastCmuStIo1 - 9) = True
              Else
                MMULogicBiu1(My.Settings.LastCmuStIo1 - 9) = False
              End If
            Case 1 'SIU2-IOU
              If My.Settings.LastCmuStPolarity = SetLsFlash Then
                MMULogicBiu2(My.Settings.LastCmuStIo1 - 9) = True
              Else
                MMULogicBiu2(My.Settings.LastCmuStIo1 - 9) = False
              End If
            Case 2 'SIU3-IOU
              If My.Settings.LastCmuStPolarity = SetLsFlash Then
                MMULogicBiu3(My.Settings.LastCmuStIo1) = True
              Else
                MMULogicBiu3(My.Settings.LastCmuStIo1) = False
              End If
            Case 3 'SIU4-IOU
              If My.Settings.LastCmuStPolarity = SetLsFlash Then
                MMULogicBiu4(My.Settings.LastCmuStIo1) = True
              Else
                MMULogicBiu4(My.Settings.LastCmuStIo1) = False
              End If
          End Select
          Select Case My.Settings.LastCmuStSiu2
            Case 0 'SIU1-IOU
              If My.Settings.LastCmuStPolarity = SetLsFlash Then
                MMULogicBiu1(My.Settings.LastCmuStIo2 - 9) = True
              Else
                MMULogicBiu1(My.Settings.LastCmuStIo2 - 9) = False
              End If
            Case 1 'SIU2-IOU
              If My.Settings.LastCmuStPolarity = SetLsFlash Then
                MMULogicBiu2(My.Settings.LastCmuStIo2 - 9) = True
              Else
                MMULogicBiu2(My.Settings.LastCmuStIo2 - 9) = False
              End If
            Case 2 'SIU3-IOU
              If My.Settings.LastCmuStPolarity = SetLsFlash Then
                MMULogicBiu3(My.Settings.LastCmuStIo2) = True
              Else
                MMULogicBiu3(My.Settings.LastCmuStIo2) = False
              End If
            Case 3 'SIU4-IOU
              If My.Settings.LastCmuStPolarity = SetLsFlash Then
                MMULogicBiu4(My.Settings.LastCmuStIo2) = True
              Else
                MMULogicBiu4(My.Settings.LastCmuStIo2) = False
              End If
          End Select
        End If
      End If
    End If

    ' ATC CMU builds three response messages each tick and shows the dark map mask and both
    ' control status words in hex. A pointer outside 0 to 3 leaves the dark map text unchanged.
    If MonitorModel = MonitorType.ATCCMU Then
      GenerateResponse67() 'Device 6 Message 7
      GenerateResponse81() 'Device 8 Message 1
      GenerateResponse83() 'Device 8 Message 3
      Select Case LosDarkMapPointer
        Case 0
          ToolStripCMUDarkMap.Text = "Dark Map = Mask #1"
        Case 1
          ToolStripCMUDarkMap.Text = "Dark Map = Mask #2"
        Case 2
          ToolStripCMUDarkMap.Text = "Dark Map = Mask #3"
        Case 3
          ToolStripCMUDarkMap.Text = "Dark Map = Mask #4"
      End Select
      ToolStripCMUControl1Status.Text = "Control#1 = 0x" + Hex(ControlStatus_1)
      ToolStripCMUControl2Status.Text = "Control#2 = 0x" + Hex(ControlStatus_2)
    End If

    ' MMU2 builds only its single response message.
    If MonitorModel = MonitorType.MMU2 Then
      GenerateResponse129() 'Device 12 Message 9
    End If

    ' ITS CMU builds two response messages and shows the same dark map and status fields as ATC
    ' CMU.
    If MonitorModel = MonitorType.ITSCMU Then
      GenerateResponse67() 'Device 6 Message 7
      GenerateResponse61() 'Device 6 Message 1
      Select Case LosDarkMapPointer
        Case 0
          ToolStripCMUDarkMap.Text = "Dark Map = Mask #1"
        Case 1
          ToolStripCMUDarkMap.Text = "Dark Map = Mask #2"
        Case 2
          ToolStripCMUDarkMap.Text = "Dark Map = Mask #3"
        Case 3
          ToolStripCMUDarkMap.Text = "Dark Map = Mask #4"
      End Select
      ToolStripCMUControl1Status.Text = "Control#1 = 0x" + Hex(ControlStatus_1)
      ToolStripCMUControl2Status.Text = "Control#2 = 0x" + Hex(ControlStatus_2)
    End If

  End Sub

  ''' <summary>
  ''' Clears the channel status words and any latched fault. If a fault was active, it requests a
  ''' start-up call, which the next tick issues because minimum flash is also stopped here.
  ''' </summary>
  Public Sub BtnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click

    RedChStatus = 0
    YelChStatus = 0
    GrnChStatus = 0
    If Fault <> FaultType.cNone Then
      EnableStartUpCall = True 'bring fault off line.
    End If
    Fault = FaultType.cNone
    FaultStatus = 0
    txtFault.Text = "- No Fault -"
    txtFault.BackColor = Me.BackColor

    Dim i As Integer

    ' Repaints each channel label with the group's background colour.
    For i = 0 To CmuMaxChannel - 1
      lblCmuChannel(i).BackColor = grpChannel.BackColor
    Next

    ' Each channel owns three off-indicators in CmuSignalOff, so the loop covers CmuMaxChannel * 3
    ' entries.
    For i = 0 To (CmuMaxChannel * 3 - 1)
      CmuSignalOff(i).Visible = True
    Next

    InitFaultRoutines()

    SB1Timer = 0
    WdtTimer = 0
    SB1FaultCount = 0

    TimerMinFlash.Enabled = False
    MinFlashCount = 0

  End Sub

  ''' <summary>
  ''' Zeroes the fault counters shared with the check routines. The conflict and multiple counters
  ''' are preserved while load-switch flash is active.
  ''' </summary>
  Public Sub InitFaultRoutines()

    Dim i, j As Integer
    Dim seconds3 As TimeSpan = TimeSpan.FromSeconds(3)


    If LsFlashStatus = False Then 'No Counters while in LSFLASH mode.
      ConflictTimer = 0
      ConflictTrapTimer = 0
      For i = 0 To 7
        ConflictStuckTimer(i) = 0
        ConflictGaTimer(i) = 0
      Next i
      For j = 0 To 31
        MultipleTimer(j) = 0
      Next j
    End If

    For i = 0 To 31
      LosTimer(i) = 0
      ' Stamps each clearance time 3 seconds in the past, so any interval measured from these
      ' stamps starts at 3 seconds rather than zero.
      ClearanceGGTime(i) = Date.Now.Subtract(seconds3)
      GreenPreviousState = 0
      ' Sets all 32 red bits as the previous red state and clears all previous green bits.
      RedPreviousState = &HFFFFFFFFUL
      ClearanceTime(i) = Date.Now.Subtract(seconds3)
    Next i

    SB1Timer = 0

  End Sub

  ''' <summary>
  ''' Reads the whole file, then resizes the buffer to exactly 512 bytes: shorter files are padded
  ''' with zeros and longer ones truncated. On a read error it shows the message and returns,
  ''' leaving the earlier buffer and state unchanged.
  ''' </summary>
  Public Sub ProcessDatakeyFile(ByVal sFilename As String)

    Try
      ReadDatakeyBuffer = System.IO.File.ReadAllBytes(sFilename)
      ReDim Preserve ReadDatakeyBuffer(511)
    Catch ex As Exception
      MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Read File Error (OpenDatakeyFileToolStripMenuItem1)")
      Exit Sub
    End Try

    MsgBox("Read Datakey File Completed: " + vbCrLf + vbCrLf + Chr(39) + sFilename + Chr(39), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Read File")

    ' Only a non-empty name is recorded, validated and added to the recent list. Validation
    ' receives just the file name part.
    If Len(sFilename) > 0 Then
      fDatakeyFileName = sFilename
      ValidateDatakey(GetFileName(sFilename))
      RecentFilename(sFilename, "Add")
      ControlStatus_2 = ControlStatus_2 Or 1 'bring data available status on.
    End If

  End Sub

  ''' <summary>
  ''' Loads MMU2 configuration bytes without resizing the buffer, then validates them and shows the
  ''' source file in the caption. Read errors are handled as for datakey files.
  ''' </summary>
  Public Sub ProcessMmuCfgFile(ByVal sFilename As String)

    Try
      CFGBuffer = System.IO.File.ReadAllBytes(sFilename)
    Catch ex As Exception
      MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Read File Error (OpenDatakeyFileToolStripMenuItem1)")
      Exit Sub
    End Try

    MsgBox("Read MMU2-16LE CFG File Completed: " + vbCrLf + vbCrLf + Chr(39) + sFilename + Chr(39), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Read File")

    If Len(sFilename) > 0 Then
      ValidateCfg(GetFileName(sFilename))
      Me.Text = "MMU2 - Configuration Source = " + GetFileName(sFilename)
      RecentFilename(sFilename, "Add")
      ControlStatus_2 = ControlStatus_2 Or 1 'bring data available status on.
    End If

  End Sub

  ''' <summary>
  ''' Reuses the main form's open dialog, choosing the filter and default name by monitor model. The
  ''' chosen name is stored as the next default even when reading it failed.
  ''' </summary>
  Public Sub OpenDatakeyFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenDatakeyFileToolStripMenuItem.Click
    If MonitorModel = MonitorType.MMU2 Then
      FrmMain.OpenFileDialog1.Title = "Select a MMU2-16LE CFG file (.cfg)"
      FrmMain.OpenFileDialog1.InitialDirectory = fDefaultDirectory
      FrmMain.OpenFileDialog1.Filter = "MMU2-16LE Confuguration Files (*.cfg)|*.cfg|All Files (*.*)|*.*"
      FrmMain.OpenFileDialog1.FileName = fMmuCfgFileName
    Else
      FrmMain.OpenFileDialog1.Title = "Select a CMU Datakey file (.key)"
      FrmMain.OpenFileDialog1.InitialDirectory = fDefaultDirectory
      FrmMain.OpenFileDialog1.Filter = "Datakey Files (*.key)|*.key|All Files (*.*)|*.*"
      FrmMain.OpenFileDialog1.FileName = fDatakeyFileName
    End If

    If FrmMain.OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
      If Len(FrmMain.OpenFileDialog1.FileName) > 0 Then
        If MonitorModel = MonitorType.MMU2 Then
          ProcessMmuCfgFile(FrmMain.OpenFileDialog1.FileName)
          fMmuCfgFileName = FrmMain.OpenFileDialog1.FileName
        Else
          ProcessDatakeyFile(FrmMain.OpenFileDialog1.FileName)
          fDatakeyFileName = FrmMain.OpenFileDialog1.FileName
        End If
      End If
    End If
  End Sub

End Class
