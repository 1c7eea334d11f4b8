Option Strict Off
Option Explicit On

''' <summary>
''' Replay log. While PlayLogMode is True the CU listener still answers the controller, but it
''' stops logging and holds back the output frames (BIU RIOR, SP and SIU DIO). This form shows
''' the captured or opened records and plays those frames, together with the CHK records of the
''' override boxes, back into the program's own buffers at their recorded pace. The form hides
''' instead of closing; leaving replay ends play mode.
''' </summary>
Partial Public Class FrmReplay
    Inherits System.Windows.Forms.Form

    Private Records() As SerialRecord = {}

    ''' <summary>
    ''' Replay Mode sets PlayLogMode before showing the form, so ReplayLog is frozen and is taken
    ''' as the log to play.
    ''' </summary>
    Private Sub FrmReplay_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Visible AndAlso PlayLogMode Then
            StartPlayMode()
            ShowRecords(ReplayLog.ToArray())
            Me.Text = "Replay Log - captured " & DateTime.Now.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Opens a saved replay log (FrmLog's file format) and enters play mode, so the live listener
    ''' does not overwrite the played frames. e is not read, so callers may pass Nothing.
    ''' </summary>
    Public Sub BtnOpenLog_Click(sender As Object, e As EventArgs) Handles btnOpenLog.Click
        FrmMain.OpenFileDialog1.Title = "Open a Replay Log file (.log)"
        FrmMain.OpenFileDialog1.InitialDirectory = fDefaultDirectory
        FrmMain.OpenFileDialog1.Filter = "Log Files (*.log)|*.log|All Files (*.*)|*.*"
        FrmMain.OpenFileDialog1.FileName = ""
        If FrmMain.OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                ShowRecords(FrmLog.ReadLogFile(FrmMain.OpenFileDialog1.FileName).ToArray())
                StartPlayMode()
                Me.Text = "Replay Log - " & FrmMain.OpenFileDialog1.FileName
            Catch ex As Exception
                MsgBox("The replay log file cannot be read." + vbNewLine + ex.Message, vbCritical, "Open Log Error")
            End Try
        End If
        ' Shown only to open a log: with nothing opened there is nothing to replay.
        If Not PlayLogMode Then Me.Hide()
    End Sub

    Private Sub BtnSaveLog_Click(sender As Object, e As EventArgs) Handles btnSaveLog.Click
        FrmMain.SaveFileDialog1.Title = "Save Replay Log file (.log)"
        FrmMain.SaveFileDialog1.InitialDirectory = fDefaultDirectory
        FrmMain.SaveFileDialog1.Filter = "Log Files (*.log)|*.log|All Files (*.*)|*.*"
        FrmMain.SaveFileDialog1.FileName = ""
        If FrmMain.SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            FrmLog.WriteLogFile(FrmMain.SaveFileDialog1.FileName, Records)
        End If
    End Sub

    ''' <summary>
    ''' Plays from the record after the selected one; at the end it starts again from the top.
    ''' </summary>
    Private Sub BtnPlay_Click(sender As Object, e As EventArgs) Handles btnPlay.Click
        If tmrPlay.Enabled Then
            tmrPlay.Enabled = False
            btnPlay.Text = "Play"
        Else
            If lstLog.SelectedIndex + 1 >= Records.Length Then lstLog.SelectedIndex = -1
            tmrPlay.Interval = 1
            tmrPlay.Enabled = True
            btnPlay.Text = "Pause"
        End If
    End Sub

    Private Sub BtnStep_Click(sender As Object, e As EventArgs) Handles btnStep.Click
        PlayNext()
    End Sub

    ''' <summary>
    ''' Plays one record, then waits the recorded time to the next one.
    ''' </summary>
    Private Sub TmrPlay_Tick(sender As Object, e As EventArgs) Handles tmrPlay.Tick
        tmrPlay.Enabled = False
        PlayNext()
        Dim i As Integer = lstLog.SelectedIndex
        If i + 1 < Records.Length Then
            tmrPlay.Interval = Math.Max(1, CInt((Records(i + 1).Timestamp - Records(i).Timestamp).TotalMilliseconds))
            tmrPlay.Enabled = True
        Else
            btnPlay.Text = "Play"
        End If
    End Sub

    Private Sub BtnExitReplay_Click(sender As Object, e As EventArgs) Handles btnExitReplay.Click
        LeaveReplay()
    End Sub

    Private Sub FrmReplay_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            LeaveReplay()
        End If
    End Sub

    ''' <summary>
    ''' TimerCuReceiver paints the played frames; it runs only once CU comm was started, so it is
    ''' started here for logs played without a controller.
    ''' </summary>
    Private Sub StartPlayMode()
        PlayLogMode = True
        FrmMain.ToolStripStatusPlayMode.Visible = True
        FrmMain.TimerCuReceiver.Enabled = True
    End Sub

    ''' <summary>
    ''' Ends play mode. ReplayCmuArmed makes TimerCuReceiver re-apply the CMU enable state from
    ''' the menu two live output frames later.
    ''' </summary>
    Private Sub LeaveReplay()
        tmrPlay.Enabled = False
        btnPlay.Text = "Play"
        PlayLogMode = False
        FrmMain.ToolStripStatusPlayMode.Visible = False
        ReplayCmuArmed = True
        Me.Hide()
    End Sub

    Private Sub ShowRecords(ByVal NewRecords() As SerialRecord)
        tmrPlay.Enabled = False
        btnPlay.Text = "Play"
        Records = NewRecords
        lstLog.BeginUpdate()
        lstLog.Items.Clear()
        For Each Record As SerialRecord In Records
            lstLog.Items.Add(FrmLog.RecordToLine(Record))
        Next
        lstLog.EndUpdate()
    End Sub

    ''' <summary>
    ''' Plays the record after the selected one and selects it.
    ''' </summary>
    Private Sub PlayNext()
        Dim i As Integer = lstLog.SelectedIndex + 1
        If i >= Records.Length Then Exit Sub
        lstLog.SelectedIndex = i
        PlayRecord(Records(i))
    End Sub

    ''' <summary>
    ''' A CMD frame that the listener holds back in play mode is stored and flagged as the listener
    ''' does in normal mode, with the same length and address checks, for TimerCuReceiver to paint.
    ''' A CHK record sets the override boxes. RSP records are only shown.
    ''' </summary>
    Private Sub PlayRecord(ByVal Record As SerialRecord)
        Dim R() As Byte = Record.Framedata
        If R Is Nothing Then Exit Sub

        Select Case Record.Frametype
            Case "CMD"
                If CabinetModel = CabinetType.TS2 Then
                    If (R(2) = &H12) AndAlso (UBound(R) = &H2) AndAlso (R(0) = &HFF) Then
                        Command18Ready = True
                    ElseIf (R(0) <> &H10) AndAlso FrmMain.BiuAddressEnabled(R(0)) Then
                        Select Case R(2)
                            Case &HA
                                If (UBound(R) = &HA) AndAlso (R(0) = &H0) Then
                                    R.CopyTo(Command10, 0)
                                    Command10Ready = True
                                End If
                            Case &HB
                                If (UBound(R) = &HA) AndAlso (R(0) = &H1) Then
                                    R.CopyTo(Command11, 0)
                                    Command11Ready = True
                                End If
                            Case &HC
                                If (UBound(R) = &H7) AndAlso (R(0) = &H2) Then
                                    R.CopyTo(Command12, 0)
                                    Command12Ready = True
                                End If
                            Case &HD
                                If (UBound(R) = &H7) AndAlso (R(0) = &H3) Then
                                    R.CopyTo(Command13, 0)
                                    Command13Ready = True
                                End If
                        End Select
                    End If
                ElseIf (R(0) <> &HF) AndAlso (R(2) = &H37) AndAlso (UBound(R) = &H12) AndAlso FrmMain.SiuAddressEnabled(R(0)) Then
                    Select Case R(0)
                        Case &H1
                            R.CopyTo(Command55_1, 0)
                            Command55_1Ready = True
                        Case &H3
                            R.CopyTo(Command55_3, 0)
                            Command55_3Ready = True
                        Case &H5
                            R.CopyTo(Command55_5, 0)
                            Command55_5Ready = True
                        Case &H6
                            R.CopyTo(Command55_6, 0)
                            Command55_6Ready = True
                        Case &H7
                            R.CopyTo(Command55_7, 0)
                            Command55_7Ready = True
                        Case &H4
                            R.CopyTo(Command55_4, 0)
                            Command55_4Ready = True
                        Case &H9
                            R.CopyTo(Command55_9, 0)
                            Command55_9Ready = True
                        Case &HA
                            R.CopyTo(Command55_10, 0)
                            Command55_10Ready = True
                        Case &HB
                            R.CopyTo(Command55_11, 0)
                            Command55_11Ready = True
                        Case &HC
                            R.CopyTo(Command55_12, 0)
                            Command55_12Ready = True
                        Case &HD
                            R.CopyTo(Command55_13, 0)
                            Command55_13Ready = True
                        Case &H14
                            R.CopyTo(Command55_20, 0)
                            Command55_20Ready = True
                    End Select
                End If
            Case "CHK"
                If CabinetModel = CabinetType.TS2 Then
                    BiuSetChkBoxes(R)
                Else
                    SiuSetChkBoxes(R)
                End If
        End Select
    End Sub
End Class
