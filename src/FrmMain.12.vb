' Drives a serial-port test form: it forwards checkbox changes to shared handlers by index, polls
' a device on a timer, and shows or hides input and output panels. Cabinet and communication-mode
' menu choices rearrange the form and are saved to My.Settings. On each poll tick, TimerPoll_Tick
' chooses a status, output or input request from PollCount, but only while BgwSerialComm is idle.
' BgwSerialComm_DoWork then collects reply bytes until the expected count arrives or
' TimerRxTimeout_Tick raises RxTimeout, and BgwSerialComm_RunWorkerCompleted checks and stores the
' frame. These methods share ConnectionStatus, RxTimeout, ResponseFrame, ResponseFrameValid and
' ResponseFrameDone, and the drag handlers share x, y and Newpoint.
Option Compare Text

Imports System.ComponentModel
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Management
Imports System.Windows

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form


    'SWITCH INPUTS
    Private Sub ChkSIU1_25_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSIU1_25.CheckedChanged
        ' Each switch-input handler below passes only its own number, here 25 through 53, to
        ' ChkSIU1_CheckedChanged, so the shared handler does the real work for every box.
        ChkSIU1_CheckedChanged(25)
    End Sub
    Private Sub ChkSIU1_26_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSIU1_26.CheckedChanged
        ChkSIU1_CheckedChanged(26)
    End Sub
    Private Sub ChkSIU1_27_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSIU1_27.CheckedChanged
        ChkSIU1_CheckedChanged(27)
    End Sub
    Private Sub ChkSIU1_28_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSIU1_28.CheckedChanged
        ChkSIU1_CheckedChanged(28)
    End Sub
    Private Sub ChkSIU1_29_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSIU1_29.CheckedChanged
        ChkSIU1_CheckedChanged(29)
    End Sub

    Private Sub ChkSIU1_30_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSIU1_30.CheckedChanged
        ChkSIU1_CheckedChanged(30)
    End Sub
    Private Sub ChkSIU1_31_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSIU1_31.CheckedChanged
        ChkSIU1_CheckedChanged(31)
    End Sub
    Private Sub ChkSIU1_32_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSIU1_32.CheckedChanged
        ChkSIU1_CheckedChanged(32)
    End Sub
    Private Sub ChkSIU1_33_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSIU1_33.CheckedChanged
        ChkSIU1_CheckedChanged(33)
    End Sub
    Private Sub ChkSIU1_34_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSIU1_34.CheckedChanged
        ChkSIU1_CheckedChanged(34)
    End Sub
    Private Sub ChkSIU1_35_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSIU1_35.CheckedChanged
        ChkSIU1_CheckedChanged(35)
    End Sub

    Private Sub ChkSIU1_36_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSIU1_36.CheckedChanged
        ChkSIU1_CheckedChanged(36)
    End Sub
    Private Sub ChkSIU1_37_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSIU1_37.CheckedChanged
        ChkSIU1_CheckedChanged(37)
    End Sub
    Private Sub ChkSIU1_38_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSIU1_38.CheckedChanged
        ChkSIU1_CheckedChanged(38)
    End Sub
    Private Sub ChkSIU1_39_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSIU1_39.CheckedChanged
        ChkSIU1_CheckedChanged(39)
    End Sub
    Private Sub ChkSIU1_40_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSIU1_40.CheckedChanged
        ChkSIU1_CheckedChanged(40)
    End Sub

    Private Sub ChkSIU1_41_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSIU1_41.CheckedChanged
        ChkSIU1_CheckedChanged(41)
    End Sub
    Private Sub ChkSIU1_42_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSIU1_42.CheckedChanged
        ChkSIU1_CheckedChanged(42)
    End Sub
    Private Sub ChkSIU1_43_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSIU1_43.CheckedChanged
        ChkSIU1_CheckedChanged(43)
    End Sub
    Private Sub ChkSIU1_44_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSIU1_44.CheckedChanged
        ChkSIU1_CheckedChanged(44)
    End Sub
    Private Sub ChkSIU1_45_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSIU1_45.CheckedChanged
        ChkSIU1_CheckedChanged(45)
    End Sub

    Private Sub ChkSIU1_46_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSIU1_46.CheckedChanged
        ChkSIU1_CheckedChanged(46)
    End Sub
    Private Sub ChkSIU1_47_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSIU1_47.CheckedChanged
        ChkSIU1_CheckedChanged(47)
    End Sub
    Private Sub ChkSIU1_48_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSIU1_48.CheckedChanged
        ChkSIU1_CheckedChanged(48)
    End Sub
    Private Sub ChkSIU1_49_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSIU1_49.CheckedChanged
        ChkSIU1_CheckedChanged(49)
    End Sub
    Private Sub ChkSIU1_50_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSIU1_50.CheckedChanged
        ChkSIU1_CheckedChanged(50)
    End Sub

    Private Sub ChkSIU1_51_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSIU1_51.CheckedChanged
        ChkSIU1_CheckedChanged(51)
    End Sub
    Private Sub ChkSIU1_52_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSIU1_52.CheckedChanged
        ChkSIU1_CheckedChanged(52)
    End Sub
    ''' <summary>
    ''' Runs on the worker thread and gathers exactly args.count reply bytes from args.port,
    ''' possibly over several partial reads. It stops early on disconnect, on cancellation or once
    ''' RxTimeout is set, and it hands back the bytes through e.Result.
    ''' </summary>
    Private Sub BgwSerialComm_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BgwSerialComm.DoWork

        Dim args As ArgumentType = e.Argument
        Dim length As Integer = args.count
        Dim offset As Integer
        ' The buffer is sized to the full expected reply, so a complete read returns it unchanged.
        Dim tempBuffer(0 To args.count - 1) As Byte
        Dim actual As Integer
        Dim Count As Integer
        Try
            Do
                ' If the connection drops, the loop ends without cancelling, and the buffer is
                ' returned at full size with unread bytes still zero unless RxTimeout was also
                ' set.
                If ConnectionStatus = True Then
                    If args.port.BytesToRead > 0 Then 'check rx buffer
                        ' Read may return fewer bytes than asked for, so offset and length move
                        ' forward to append the next read. Example: count 8, first read gives 3,
                        ' then offset becomes 3 and length 5 for the next call.
                        actual = args.port.Read(tempBuffer, offset, length)
                        Count += actual
                        offset += actual
                        length -= actual
                    End If
                Else
                    Exit Do
                End If
                ' Checked on every pass, including passes where no data was waiting, so a cancel
                ' request is seen even while the port is silent.
                If BgwSerialComm.CancellationPending Then
                    e.Cancel = True
                    Exit Do
                End If

            Loop While (Count < args.count) AndAlso (RxTimeout = False)
        Catch
            ' After an exception, the buffer is cut down to the bytes actually received, and it
            ' becomes an empty array when none arrived.
            ReDim Preserve tempBuffer(0 To Count - 1)
        End Try

        ' Receiving has finished here, so the timeout timer is stopped, on the UI thread that owns it.
        Invoke(New MethodInvoker(Sub() TimerRxTimeout.Enabled = False))
        ' After a timeout, only the received bytes are kept. Example: 8 expected and 5 received
        ' leaves indices 0 to 4, which the completion handler then sees as a short frame.
        If RxTimeout Then
            ReDim Preserve tempBuffer(0 To Count - 1)
        End If
        ' When all bytes arrived and no timeout occurred, the full buffer is the result.
        e.Result = tempBuffer
    End Sub
    Private Sub ChkSIU1_53_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSIU1_53.CheckedChanged
        ChkSIU1_CheckedChanged(53)
    End Sub
    ''' <summary>
    ''' Stopping and starting again restarts the interval on each tick. If that throws, the connect
    ''' form's buttons and port list are put back in their disconnected state and the error is
    ''' shown.
    ''' </summary>
    Private Sub TimerCheckSerial_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles TimerCheckSerial.Tick
        Try
            TimerCheckSerial.Stop()
            TimerCheckSerial.Start()
        Catch ex As Exception
            TimerCheckSerial.Stop()
            ConnectionStatus = False
            FrmConnect.btnScanPorts.Enabled = True
            FrmConnect.btnConnect.Enabled = True
            FrmConnect.btnDisconnect.Enabled = False
            FrmConnect.ComboBoxPort.Enabled = True
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error (TimerCheckSerial)")
        End Try

    End Sub
    ''' <summary>
    ''' Setting RxTimeout makes the DoWork loop stop at its next condition check. Disabling and
    ''' re-enabling the timer restarts its interval, and both status indicators switch to not
    ''' communicating.
    ''' </summary>
    Private Sub TimerRxTimeout_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles TimerRxTimeout.Tick
        RxTimeout = True
        TimerRxTimeout.Enabled = False
        TimerRxTimeout.Enabled = True
        lblSiuComm.Text = "SIU Not Communicating"
        picSiuComm.Visible = True
        lblCuComm.Text = "CU Not Communicating"
        picCuComm.Visible = True
    End Sub

    ''' <summary>
    ''' Polling is paused for the duration of the tick so no second tick runs while this one is
    ''' still working.
    ''' </summary>
    Private Sub TimerPoll_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles TimerPollSiu.Tick
        TimerPollSiuEnable(False)
        ' No request is issued while a previous exchange is still running, but PollCount still
        ' advances, so that slot is skipped rather than retried.
        If Not BgwSerialComm.IsBusy Then
            ' The low bits of PollCount pick the request. Values 7, 15, 23 and so on ask for
            ' status; 3, 11, 19 and so on set outputs when SetOutputsEnabled is true and otherwise
            ' read inputs; every other value reads inputs.
            If (PollCount And 7) = 7 Then
                GetSIUStatus()

            ElseIf ((PollCount And 3) = 3) And (SetOutputsEnabled = True) Then
                SetSIUOutputs()
            Else
                GetSIUInputs()
            End If
        End If
        PollCount += 1
        ' The timer is re-enabled only after the work above, so the next interval counts from the
        ' end of this tick.
        TimerPollSiuEnable(True)
    End Sub

    ''' <summary>
    ''' Each input menu handler (SIU1 to SIU5) flips its item's check mark, shows or hides the
    ''' matching label and panel, and saves the new state. When showing, it brings the label and
    ''' panel to the front so they are not covered by other panels.
    ''' </summary>
    Private Sub InputSIU1ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles InputSIU1ToolStripMenuItem1.Click
        If InputSIU1ToolStripMenuItem1.Checked Then
            InputSIU1ToolStripMenuItem1.Checked = False
            lblInputSiu1.Visible = False
            pnlInputSiu1.Visible = False
            My.Settings.LastSIU1Enable = False
        Else
            InputSIU1ToolStripMenuItem1.Checked = True
            lblInputSiu1.Visible = True
            pnlInputSiu1.Visible = True
            My.Settings.LastSIU1Enable = True
            lblInputSiu1.BringToFront()
            pnlInputSiu1.BringToFront()
        End If
    End Sub
    Private Sub InputSIU2ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles InputSIU2ToolStripMenuItem1.Click
        If InputSIU2ToolStripMenuItem1.Checked Then
            InputSIU2ToolStripMenuItem1.Checked = False
            lblInputSiu2.Visible = False
            pnlInputSiu2.Visible = False
            My.Settings.LastSIU2Enable = False
        Else
            InputSIU2ToolStripMenuItem1.Checked = True
            lblInputSiu2.Visible = True
            pnlInputSiu2.Visible = True
            My.Settings.LastSIU2Enable = True
            lblInputSiu2.BringToFront()
            pnlInputSiu2.BringToFront()
        End If
    End Sub
    Private Sub InputSIU3ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles InputSIU3ToolStripMenuItem1.Click
        If InputSIU3ToolStripMenuItem1.Checked Then
            InputSIU3ToolStripMenuItem1.Checked = False
            lblInputSiu3.Visible = False
            pnlInputSiu3.Visible = False
            My.Settings.LastSIU3Enable = False
        Else
            InputSIU3ToolStripMenuItem1.Checked = True
            lblInputSiu3.Visible = True
            pnlInputSiu3.Visible = True
            My.Settings.LastSIU3Enable = True
            lblInputSiu3.BringToFront()
            pnlInputSiu3.BringToFront()
        End If
    End Sub
    Private Sub InputSIU4ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles InputSIU4ToolStripMenuItem1.Click
        If InputSIU4ToolStripMenuItem1.Checked Then
            InputSIU4ToolStripMenuItem1.Checked = False
            lblInputSiu4.Visible = False
            pnlInputSiu4.Visible = False
            My.Settings.LastSIU4Enable = False
        Else
            InputSIU4ToolStripMenuItem1.Checked = True
            lblInputSiu4.Visible = True
            pnlInputSiu4.Visible = True
            My.Settings.LastSIU4Enable = True
            lblInputSiu4.BringToFront()
            pnlInputSiu4.BringToFront()
        End If
    End Sub
    Private Sub InputSIU5ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles InputSIU5ToolStripMenuItem1.Click
        If InputSIU5ToolStripMenuItem1.Checked Then
            InputSIU5ToolStripMenuItem1.Checked = False
            lblInputSiu5.Visible = False
            pnlInputSiu5.Visible = False
            My.Settings.LastSIU5Enable = False
        Else
            InputSIU5ToolStripMenuItem1.Checked = True
            lblInputSiu5.Visible = True
            pnlInputSiu5.Visible = True
            My.Settings.LastSIU5Enable = True
            lblInputSiu5.BringToFront()
            pnlInputSiu5.BringToFront()
        End If
    End Sub
    ''' <summary>
    ''' The output menu handlers work the same way for the SIU1 and SIU2 output label and panel,
    ''' each saving to its own setting.
    ''' </summary>
    Private Sub OutputSIU1ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles OutputSIU1ToolStripMenuItem1.Click
        If OutputSIU1ToolStripMenuItem1.Checked Then
            OutputSIU1ToolStripMenuItem1.Checked = False
            pnlOutputSIU1.Visible = False
            lblOutputSiu1.Visible = False
            My.Settings.LastSIU1OutEnable = False
        Else
            OutputSIU1ToolStripMenuItem1.Checked = True
            pnlOutputSIU1.Visible = True
            lblOutputSiu1.Visible = True
            My.Settings.LastSIU1OutEnable = True
            lblOutputSiu1.BringToFront()
            pnlOutputSIU1.BringToFront()
        End If
    End Sub
    Private Sub OutputSIU2ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles OutputSIU2ToolStripMenuItem1.Click
        If OutputSIU2ToolStripMenuItem1.Checked Then
            OutputSIU2ToolStripMenuItem1.Checked = False
            pnlOutputSIU2.Visible = False
            lblOutputSiu2.Visible = False
            My.Settings.LastSIU2OutEnable = False
        Else
            OutputSIU2ToolStripMenuItem1.Checked = True
            pnlOutputSIU2.Visible = True
            lblOutputSiu2.Visible = True
            My.Settings.LastSIU2OutEnable = True
            lblOutputSiu2.BringToFront()
            pnlOutputSIU2.BringToFront()
        End If
    End Sub

    ''' <summary>
    ''' Cancelled runs change nothing, and ResponseFrameDone is not set for them. Otherwise the
    ''' frame is checked and stored, and ResponseFrameDone is set whether the frame turned out valid
    ''' or not.
    ''' </summary>
    Private Sub BgwSerialComm_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BgwSerialComm.RunWorkerCompleted
        If e.Cancelled = True Then
            'Canceled!
        Else
            'Completed!
            If UBound(e.Result) > 0 Then
                ' Reached only for results of two or more bytes. Outside SIU direct mode, such a
                ' frame is neither stored nor marked valid, but completion is still flagged below.
                If CommMode = CommModeType.SiuDirect Then
                    ' The frame is accepted only when the value SIUchecksum returns for it equals
                    ' the frame's last byte.
                    If SIUchecksum(e.Result) = e.Result(UBound(e.Result)) Then
                        ResponseFrame = e.Result
                        ResponseFrameValid = True
                        SerialLogAdd("RSP", ResponseFrame)
                        lblSiuComm.Text = "SIU Communicating"
                        picSiuComm.Visible = False
                        ' The first byte gives the reply type. Version replies update the status
                        ' bar, both input reply types go to SiuInputsToForm, and the remaining
                        ' listed types are accepted without further action.
                        Select Case ResponseFrame(0)
                            Case &HF1
                                Dim SiuVersionString As String = "SIU Firmware = v"
                                ' Bytes 4 and 5 are shown in hex, each padded with a leading zero
                                ' when below 10. Example: bytes 0x01 and 0x23 give "SIU Firmware =
                                ' v0123".
                                If ResponseFrame(4) < 10 Then
                                    SiuVersionString = SiuVersionString & "0"

                                End If
                                SiuVersionString = SiuVersionString & Hex(ResponseFrame(4))
                                If ResponseFrame(5) < 10 Then
                                    SiuVersionString = SiuVersionString & "0"

                                End If
                                SiuVersionString = SiuVersionString & Hex(ResponseFrame(5))
                                ToolStripStatusSiuVersion.Text = SiuVersionString
                            Case &HB4
                                'SIU1 Input 
                                SiuInputsToForm(ResponseFrame)
                            Case &HB5
                                'SIU2 Input
                                SiuInputsToForm(ResponseFrame)
                            Case &HB7
                            Case &HB6
                        End Select
                    Else
                        ' On a checksum mismatch, ResponseFrame keeps its earlier contents and
                        ' only the valid flag drops. The bad bytes are shown through DebugDisplay,
                        ' and the SIU indicator switches to not communicating.
                        ResponseFrameValid = False
                        DebugDisplay(e.Result, "Checksum Error")
                        lblSiuComm.Text = "SIU Not Communicating"
                        picSiuComm.Visible = True
                    End If
                End If
            Else
                ' Results with fewer than two bytes, including timeouts and empty reads, leave
                ' ResponseFrame as a fresh one-element array holding zero and marked invalid.
                ResponseFrame = e.Result
                ResponseFrameValid = False
                ReDim ResponseFrame(0)
            End If
            ' Completion of the exchange is flagged here, after ResponseFrame and
            ' ResponseFrameValid have been updated.
            ResponseFrameDone = True
        End If
    End Sub
    ''' <summary>
    ''' Switches to SIU direct mode. It closes a port left open in CU mode and stops the CMU timer,
    ''' then updates the menus and status bar and saves the mode. It also places the SIU control
    ''' group under lblControls and resets which SIU panels are visible, then auto-connects if that
    ''' option is saved.
    ''' </summary>
    Private Sub EDISIU2218ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EDISIU2218ToolStripMenuItem.Click
        If ConnectionStatus = True And CommMode = CommModeType.CuDirect Then
            FrmConnect.Close_SIUport()
        End If
        ToolStripStatusCuTime.Visible = False
        FrmCMU.TimerCMU.Enabled = False
        CUDirectToolStripMenuItem.Checked = False
        SIUDirectToolStripMenuItem.Checked = True
        ComPortToolStripMenuItem.Enabled = True
        UsbConnected = False
        ComPortToolStripMenuItem.Text = "Connect Comm"
        ComPortToolStripMenuItem.Checked = False
        ComPortToolStripMenuItem.Enabled = True
        ToolStripStatusCommMode.Text = "Comm Mode = SIU Direct"
        ToolStripStatusCommPort.Text = "Comm Port = ?"
        lblControls.Text = "SIU Direct Mode"
        ToolStripStatusSiuAddress.Visible = True
        ToolStripStatusSiuVersion.Visible = True
        CommMode = CommModeType.SiuDirect
        My.Settings.LastCommMode = CommMode
        grpSiuDirectControls.Top = lblControls.Top + lblControls.Height
        grpSiuDirectControls.Left = lblControls.Left
        grpCuDirectControls.Visible = False
        grpSiuDirectControls.Visible = True
        SIUEnablesToolStripMenuItem.Enabled = False

        ' SIU1 input is forced on and saved. SIU1 output is shown but its saved setting is not
        ' written, while SIU2 output is hidden and saved as off.
        InputSIU1ToolStripMenuItem1.Checked = True
        lblInputSiu1.Visible = True
        pnlInputSiu1.Visible = True
        My.Settings.LastSIU1Enable = True

        OutputSIU1ToolStripMenuItem1.Checked = True
        lblOutputSiu1.Visible = True
        pnlOutputSIU1.Visible = True


        lblOutputSiu2.Visible = False
        pnlOutputSIU2.Visible = False
        My.Settings.LastSIU2OutEnable = False
        'SIU1
        SetOuputDeviceView(SiuDevice.SiuOutput1, My.Settings.LastSiu1MiscView)

        ' Inputs 2 to 5 are hidden here without changing their saved settings or menu check marks.
        lblInputSiu2.Visible = False
        pnlInputSiu2.Visible = False
        lblInputSiu3.Visible = False
        pnlInputSiu3.Visible = False
        lblInputSiu4.Visible = False
        pnlInputSiu4.Visible = False
        lblInputSiu5.Visible = False
        pnlInputSiu5.Visible = False

        ' Only the LA332_Aux model reaches the loop, which swaps chkSIU1 entries 56 to 59 and opto
        ' items 0 to 3 from checkboxes to labels. The next block does the same for TEES332_Aux.
        If Not CabinetModel = CabinetType.LA332 Then
            If CabinetModel = CabinetType.LA332_Aux Then
                For Index = 0 To 3
                    chkSIU1(Index + 56).Visible = False
                    lblSIU1opto(Index).Visible = True
                    chkSIU1OutOpto(Index).Visible = False
                    lblSIU1OutOpto(Index).Visible = True
                Next
            End If
        End If
        If Not CabinetModel = CabinetType.TEES332 Then
            If CabinetModel = CabinetType.TEES332_Aux Then
                For Index = 0 To 3
                    chkSIU1(Index + 56).Visible = False
                    lblSIU1opto(Index).Visible = True
                    chkSIU1OutOpto(Index).Visible = False
                    lblSIU1OutOpto(Index).Visible = True
                Next
            End If
        End If
        ' Auto-connect runs only when not already connected and the saved option is on, using the
        ' last SIU direct port name.
        If Not ConnectionStatus Then
            If My.Settings.LastAutoConnect Then
                FrmConnect.ConnectPort(My.Settings.LastSIUDirectPortName, Me, e)
            End If
        End If
        grpSiuDirectControls.Focus()
    End Sub
    ''' <summary>
    ''' Switches to CU direct mode. It closes a port left open in SIU mode, relabels the connect
    ''' menu for USB, swaps the visible control group and enables SIU enables. It also restarts the
    ''' CMU timer and saves the mode.
    ''' </summary>
    Private Sub CuDirectToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CUDirectToolStripMenuItem.Click
        If ConnectionStatus = True And CommMode = CommModeType.SiuDirect Then
            FrmConnect.Close_SIUport()
        End If
        ToolStripStatusCuTime.Visible = True
        SIUDirectToolStripMenuItem.Checked = False
        CUDirectToolStripMenuItem.Checked = True
        ComPortToolStripMenuItem.Text = "Connect USB"
        ToolStripStatusCommMode.Text = "Comm Mode = CU Direct"
        lblControls.Text = "CU Direct Mode"
        ToolStripStatusSiuAddress.Visible = False
        ToolStripStatusSiuVersion.Visible = False
        CommMode = CommModeType.CuDirect
        My.Settings.LastCommMode = CommMode
        grpSiuDirectControls.Visible = False
        grpCuDirectControls.Top = lblControls.Top + lblControls.Height
        grpCuDirectControls.Left = lblControls.Left
        grpCuDirectControls.Visible = True
        SIUEnablesToolStripMenuItem.Enabled = True
        FrmCMU.TimerCMU.Enabled = True
        grpCuDirectControls.Focus()
    End Sub
    ''' <summary>
    ''' Sets the ITS cabinet and refreshes the menu checks and status text before
    ''' ChangeFormtoCabinet lays out the form. The model is saved last, as a byte.
    ''' </summary>
    Private Sub ITSCabinetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ITSCabinetToolStripMenuItem.Click
        ITSCabinetToolStripMenuItem.Checked = True
        CabinetModel = CabinetType.ITS
        CabinetToolStripChecks(CabinetModel)
        ToolStripStatusCabinetType.Text = "Cabinet Type = ITS"

        ChangeFormtoCabinet()
        My.Settings.LastCabinetModel = CByte(CabinetModel)
    End Sub

    ''' <summary>
    ''' In SIU direct mode this opens the connect form. Otherwise it tries a USB connection only
    ''' when not already connected, and InitSynccom runs only if ConnectHIM left UsbConnected true.
    ''' </summary>
    Private Sub ComPortToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ComPortToolStripMenuItem.Click
        If CommMode = CommModeType.SiuDirect Then
            FrmConnect.Show()
        Else
            If UsbConnected = False Then
                port.ConnectHIM(UsbPortNumber)
                If UsbConnected Then
                    InitSynccom()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Toggles polling through TimerPollSiuEnable instead of setting Enabled directly.
    ''' </summary>
    Private Sub BtnPollSiuControl_Click(sender As Object, e As EventArgs) Handles btnPollSiuControl.Click
        If TimerPollSiu.Enabled Then
            TimerPollSiuEnable(False)
        Else
            TimerPollSiuEnable(True)
        End If
    End Sub
    ''' <summary>
    ''' Records the cursor's offset from the label's location; the matching MouseMove handler
    ''' subtracts it so the label keeps its grip point while dragged.
    ''' </summary>
    Private Sub LblOutput1_MouseDown(sender As Object, e As MouseEventArgs) Handles lblOutputSiu1.MouseDown
        x = MousePosition.X - Me.lblOutputSiu1.Location.X
        y = MousePosition.Y - Me.lblOutputSiu1.Location.Y
    End Sub


    ''' <summary>
    ''' Selects the LADOT 332 cabinet, saves it at once and sets the KCL2018 monitor type. It then
    ''' disables the SIUs and BIUs before re-showing SIU1.
    ''' </summary>
    Private Sub LADOT332ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LADOT332ToolStripMenuItem.Click
        CabinetModel = CabinetType.LA332
        My.Settings.LastCabinetModel = CByte(CabinetModel)
        CabinetToolStripChecks(CabinetModel)
        ToolStripStatusCabinetType.Text = "Cabinet Type = LADOT 332"
        FrmCMU.SetMonitorType(MonitorType.KCL2018)
        DisableSius()
        DisableBius()

        ' These calls toggle rather than set, so SIU1 input and output end up shown only if their
        ' menu items were unchecked before the call.
        InputSIU1ToolStripMenuItem1_Click(Me, Nothing)
        OutputSIU1ToolStripMenuItem1_Click(Me, Nothing)

        ChangeFormtoCabinet()
        ' In SIU direct mode, SIU2 output is hidden and unchecked. Otherwise lblControls stays
        ' visible and only the CU group is shown.
        If CommMode = CommModeType.SiuDirect Then
            grpSiuDirectControls.Visible = True
            grpCuDirectControls.Visible = False
            OutputSIU2ToolStripMenuItem1.Checked = False
            pnlOutputSIU2.Visible = False
            lblOutputSiu2.Visible = False
        Else
            lblControls.Visible = True
            grpSiuDirectControls.Visible = False
            grpCuDirectControls.Visible = True
            grpSiuDirectControls.Visible = False
        End If

        grpSiuDirectControls.Focus()
    End Sub
    ''' <summary>
    ''' The cabinet model, status text and monitor type are all passed to SelectCabinet, which
    ''' applies them.
    ''' </summary>
    Private Sub ATCNYCDOTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AtccNYCDOTToolStripMenuItem.Click
        SelectCabinet(CabinetType.NYC, "ATCC NYCDOT", MonitorType.ATCCMU)
    End Sub
    ''' <summary>
    ''' Only a left-button drag moves the label. The label is kept below the menu strip, and its
    ''' panel follows directly underneath. Example: offset y 10, cursor Y 15 and menu height 24 give
    ''' label Y 24 and panel Y 24 plus the label height.
    ''' </summary>
    Private Sub LblOutputSiu1_MouseMove(sender As Object, e As MouseEventArgs) Handles lblOutputSiu1.MouseMove
        If e.Button = MouseButtons.Left Then
            Newpoint = MousePosition
            Newpoint.X -= x
            Newpoint.Y -= y
            If Newpoint.Y < MenuStrip1.Height Then
                Newpoint.Y = MenuStrip1.Height
            End If
            lblOutputSiu1.Location = Newpoint

            Newpoint.Y += lblOutputSiu1.Height
            pnlOutputSIU1.Location = Newpoint
            ' DoEvents lets the form repaint between mouse moves so the label and panel visibly
            ' follow the cursor.
            Application.DoEvents()
        End If
    End Sub

    ''' <summary>
    ''' Same offset capture as for SIU1, used by the SIU2 output drag below.
    ''' </summary>
    Private Sub LblOutput2_MouseDown(sender As Object, e As MouseEventArgs) Handles lblOutputSiu2.MouseDown
        x = MousePosition.X - Me.lblOutputSiu2.Location.X
        y = MousePosition.Y - Me.lblOutputSiu2.Location.Y
    End Sub

    ''' <summary>
    ''' Red channel n passes 48 + 3 × (n − 17), giving one slot in every three. Example: Red17 is
    ''' 48, Red20 is 57 and Red32 is 93.
    ''' </summary>
    Private Sub ChkRed17_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkRed17.CheckedChanged
        ChkCh_CheckedChanged(48)
    End Sub

    Private Sub ChkRed18_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkRed18.CheckedChanged
        ChkCh_CheckedChanged(51)
    End Sub
    ''' <summary>
    ''' Same dragging rule as SIU1 output: clamped below the menu strip, with the panel directly
    ''' under the label.
    ''' </summary>
    Private Sub LblOutputSiu2_MouseMove(sender As Object, e As MouseEventArgs) Handles lblOutputSiu2.MouseMove
        If e.Button = MouseButtons.Left Then
            Newpoint = MousePosition
            Newpoint.X -= x
            Newpoint.Y -= y
            If Newpoint.Y < MenuStrip1.Height Then
                Newpoint.Y = MenuStrip1.Height
            End If
            lblOutputSiu2.Location = Newpoint

            Newpoint.Y += lblOutputSiu2.Height
            pnlOutputSIU2.Location = Newpoint
            Application.DoEvents()
        End If
    End Sub

    Private Sub ChkRed19_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkRed19.CheckedChanged
        ChkCh_CheckedChanged(54)
    End Sub

    Private Sub ChkRed20_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkRed20.CheckedChanged
        ChkCh_CheckedChanged(57)
    End Sub

    Private Sub ChkRed21_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkRed21.CheckedChanged
        ChkCh_CheckedChanged(60)
    End Sub

    Private Sub ChkRed22_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkRed22.CheckedChanged
        ChkCh_CheckedChanged(63)
    End Sub

    Private Sub ChkRed23_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkRed23.CheckedChanged
        ChkCh_CheckedChanged(66)
    End Sub

    Private Sub ChkRed24_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkRed24.CheckedChanged
        ChkCh_CheckedChanged(69)
    End Sub
    Private Sub ChkRed25_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkRed25.CheckedChanged
        ChkCh_CheckedChanged(72)
    End Sub
    Private Sub ChkRed26_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkRed26.CheckedChanged
        ChkCh_CheckedChanged(75)
    End Sub
    Private Sub ChkRed27_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkRed27.CheckedChanged
        ChkCh_CheckedChanged(78)
    End Sub
    Private Sub ChkRed28_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkRed28.CheckedChanged
        ChkCh_CheckedChanged(81)
    End Sub
    Private Sub ChkRed29_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkRed29.CheckedChanged
        ChkCh_CheckedChanged(84)
    End Sub
    Private Sub ChkRed30_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkRed30.CheckedChanged
        ChkCh_CheckedChanged(87)
    End Sub
    Private Sub ChkRed31_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkRed31.CheckedChanged
        ChkCh_CheckedChanged(90)
    End Sub
    Private Sub ChkRed32_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkRed32.CheckedChanged
        ChkCh_CheckedChanged(93)
    End Sub

    ''' <summary>
    ''' Yellow channel n passes one more than the red index of the same channel, 49 + 3 × (n − 17).
    ''' Example: Yel17 is 49 and Yel28 is 82.
    ''' </summary>
    Private Sub ChkYel17_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkYel17.CheckedChanged
        ChkCh_CheckedChanged(49)
    End Sub

    Private Sub ChkYel18_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkYel18.CheckedChanged
        ChkCh_CheckedChanged(52)
    End Sub

    Private Sub ChkYel19_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkYel19.CheckedChanged
        ChkCh_CheckedChanged(55)
    End Sub

    Private Sub ChkYel20_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkYel20.CheckedChanged
        ChkCh_CheckedChanged(58)
    End Sub

    Private Sub ChkYel21_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkYel21.CheckedChanged
        ChkCh_CheckedChanged(61)
    End Sub

    Private Sub ChkYel22_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkYel22.CheckedChanged
        ChkCh_CheckedChanged(64)
    End Sub

    Private Sub ChkYel23_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkYel23.CheckedChanged
        ChkCh_CheckedChanged(67)
    End Sub

    Private Sub ChkYel24_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkYel24.CheckedChanged
        ChkCh_CheckedChanged(70)
    End Sub

    Private Sub ChkYel25_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkYel25.CheckedChanged
        ChkCh_CheckedChanged(73)
    End Sub
    Private Sub ChkYel26_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkYel26.CheckedChanged
        ChkCh_CheckedChanged(76)
    End Sub
    Private Sub ChkYel27_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkYel27.CheckedChanged
        ChkCh_CheckedChanged(79)
    End Sub
    Private Sub ChkYel28_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkYel28.CheckedChanged
        ChkCh_CheckedChanged(82)
    End Sub
End Class
