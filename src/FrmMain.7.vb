' Holds control fields of the main form and the handler that runs when the form closes. The
' handler rebuilds the project text and compares it with sInitialProjectData, and may offer to
' save or cancel the close. It then stops the timers and background workers that talk to the SIU
' and CU, and closes the SIU port. Last, it stores the window geometry and the positions of the
' SIU, BIU and controls labels in My.Settings. Option Compare Text makes the string comparison
' with <> in this file ignore case.
Option Compare Text

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets handlers attach to these controls through Handles clauses. Channels 1, 2 and
    ''' 8 each declare the same set: a group box, three labels, three on and three off picture
    ''' boxes, three check boxes and a text box.
    ''' </summary>
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TimerCheckSerial As Timer
    Friend WithEvents grpOutputSIU1 As GroupBox
    Friend WithEvents grpChannel2 As GroupBox
    Friend WithEvents lblG2 As Label
    Friend WithEvents lblY2 As Label
    Friend WithEvents lblR2 As Label
    Friend WithEvents picSignalOffR2 As PictureBox
    Friend WithEvents picSignalOffY2 As PictureBox
    Friend WithEvents chkGrn2 As CheckBox
    Friend WithEvents picSignalOffG2 As PictureBox
    Friend WithEvents chkYel2 As CheckBox
    Friend WithEvents picSignalOnG2 As PictureBox
    Friend WithEvents chkRed2 As CheckBox
    Friend WithEvents picSignalOnY2 As PictureBox
    Friend WithEvents picSignalOnR2 As PictureBox
    Friend WithEvents txtCh2 As TextBox
    Friend WithEvents grpChannel1 As GroupBox
    Friend WithEvents lblG1 As Label
    Friend WithEvents lblY1 As Label
    Friend WithEvents lblR1 As Label
    Friend WithEvents picSignalOffR1 As PictureBox
    Friend WithEvents picSignalOffY1 As PictureBox
    Friend WithEvents chkGrn1 As CheckBox
    Friend WithEvents picSignalOffG1 As PictureBox
    Friend WithEvents chkYel1 As CheckBox
    Friend WithEvents picSignalOnG1 As PictureBox
    Friend WithEvents chkRed1 As CheckBox
    Friend WithEvents picSignalOnY1 As PictureBox
    Friend WithEvents picSignalOnR1 As PictureBox
    Friend WithEvents txtCh1 As TextBox
    Friend WithEvents grpChannel8 As GroupBox
    Friend WithEvents lblG8 As Label
    Friend WithEvents lblY8 As Label
    Friend WithEvents lblR8 As Label
    Friend WithEvents picSignalOffR8 As PictureBox
    Friend WithEvents picSignalOffY8 As PictureBox
    Friend WithEvents chkGrn8 As CheckBox
    Friend WithEvents picSignalOffG8 As PictureBox
    Friend WithEvents chkYel8 As CheckBox
    Friend WithEvents picSignalOnG8 As PictureBox
    Friend WithEvents chkRed8 As CheckBox
    Friend WithEvents picSignalOnY8 As PictureBox
    Friend WithEvents picSignalOnR8 As PictureBox
    Friend WithEvents txtCh8 As TextBox
    Friend WithEvents grpChannel7 As GroupBox
    Friend WithEvents lblG7 As Label
    Friend WithEvents lblY7 As Label
    Friend WithEvents lblR7 As Label

    Private Sub FrmMain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' dialog if not saved and filesave

        Dim sCurrentData As String = "*PROGRAM" ' starting point to strip out before - may not be start of project data
        ' GenerateProjectFile fills sCurrentData with the project as it stands now, so it can be
        ' compared with the text saved in sInitialProjectData.
        GenerateProjectFile(sCurrentData)
        ' IndexOf is zero-based and Mid is one-based, so adding 1 makes the slice start at the
        ' marker itself. For "AB*PROGRAM x", IndexOf gives 2 and Mid starts at 3, giving "*PROGRAM
        ' x". Any text before the marker is left out of the comparison.
        sCurrentData = Mid(sCurrentData, sCurrentData.IndexOf("*PROGRAM") + 1, Len(sCurrentData))

        ' Both sides are cut at "*PROGRAM" in the same way. Under Option Compare Text, a change
        ' only in letter case does not count as a modification.
        If sCurrentData <> Mid(sInitialProjectData, sInitialProjectData.IndexOf("*PROGRAM") + 1, Len(sInitialProjectData)) Then
            ' Project data changed.  Ask user if they want to save
            Select Case MessageBox.Show("This Project has been modified. Do you want to save it (Yes) or discard changes (No)?", "Closing Project", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning)
                Case DialogResult.Yes
                    ' The save runs through the same handler as the menu item, and closing then
                    ' goes on.
                    ProjectFileToolStripMenuItemSave_Click(Me, Nothing)
                Case DialogResult.No
                    ' do nothing
                Case DialogResult.Cancel
                    ' Setting e.Cancel keeps the form open. Exit Sub skips all of the shutdown
                    ' below, so the workers, the port and the settings are left untouched.
                    e.Cancel = True
                    Exit Sub
            End Select
        End If

        ' Close frmCMU window
        FrmCMU.Close()

        ' Terminate interrogations of SIU
        TimerPollSiu.Enabled = False

        ' Terminate interrogations of CU
        If BgwSerialComm.IsBusy Then
            ' CancelAsync throws InvalidOperationException on a worker that does not support
            ' cancellation, hence this check. It only sets CancellationPending, and the worker
            ' itself has to notice that flag and stop.
            If BgwSerialComm.WorkerSupportsCancellation Then
                BgwSerialComm.CancelAsync()
            End If
        End If
        ' This timer is stopped after the serial worker is asked to cancel and before the listener
        ' worker is asked to cancel.
        TimerCuReceiver.Enabled = False          ' disable the timer that checks DgwHbListen (CU heartbeat)
        If BgwSB1Listener.IsBusy Then
            If BgwSB1Listener.WorkerSupportsCancellation Then
                BgwSB1Listener.CancelAsync()
            End If
        End If

        ' Processes the messages waiting in the queue once before the port is closed. It does not
        ' wait for the background workers to finish.
        Application.DoEvents()

        ' Attempt to close the Siu Com port

        Call FrmConnect.Close_SIUport()

        ' save the settings
        My.Settings.LastTurboMode = TX_Turbo
        ' Left, Top, Width and Height are saved as they are, so a minimized or maximized window
        ' stores whatever values the form reports at that moment.
        My.Settings.LastFrmMainPositionLeft = Left
        My.Settings.LastFrmMainPositionTop = Top
        My.Settings.LastFrmMainSizeWidth = Width
        My.Settings.LastFrmMainSizeHeight = Height
        ' Each label's Top and Left are saved in pairs, so these positions can be restored later.
        My.Settings.LastSIU1Top = lblInputSiu1.Top
        My.Settings.LastSIU1Left = lblInputSiu1.Left
        My.Settings.LastSIU2Top = lblInputSiu2.Top
        My.Settings.LastSIU2Left = lblInputSiu2.Left
        My.Settings.LastSIU3Top = lblInputSiu3.Top
        My.Settings.LastSIU3Left = lblInputSiu3.Left
        My.Settings.LastSIU4Top = lblInputSiu4.Top
        My.Settings.LastSIU4Left = lblInputSiu4.Left
        My.Settings.LastSIU5Top = lblInputSiu5.Top
        My.Settings.LastSIU5Left = lblInputSiu5.Left
        My.Settings.LastSIU1OutTop = lblOutputSiu1.Top
        My.Settings.LastSIU1OutLeft = lblOutputSiu1.Left
        My.Settings.LastSIU2OutTop = lblOutputSiu2.Top
        My.Settings.LastSIU2OutLeft = lblOutputSiu2.Left
        My.Settings.LastSIU3OutTop = lblOutputSiu3.Top
        My.Settings.LastSIU3OutLeft = lblOutputSiu3.Left
        My.Settings.LastTfBiu1Top = lblTfBIU1.Top
        My.Settings.LastTfBiu1left = lblTfBIU1.Left
        My.Settings.LastTfBiu2Top = lblTfBiu2.Top
        My.Settings.LastTfBiu2left = lblTfBiu2.Left
        My.Settings.LastTfBiu3Top = lblTfBiu3.Top
        My.Settings.LastTfBiu3left = lblTfBiu3.Left
        My.Settings.LastTfBiu4Top = lblTfBiu4.Top
        My.Settings.LastTfBiu4left = lblTfBiu4.Left
        My.Settings.LastDetBiu9Top = lblDetBiu9.Top
        My.Settings.LastDetBiu9Left = lblDetBiu9.Left
        My.Settings.LastDetBiu10Top = lblDetBiu10.Top
        My.Settings.LastDetBiu10Left = lblDetBiu10.Left
        My.Settings.LastDetBiu11Top = lblDetBiu11.Top
        My.Settings.LastDetBiu11Left = lblDetBiu11.Left
        My.Settings.LastDetBiu12Top = lblDetBiu12.Top
        My.Settings.LastDetBiu12Left = lblDetBiu12.Left
        My.Settings.LastControlsTop = lblControls.Top
        My.Settings.LastControlsLeft = lblControls.Left

        Try
            ' Save writes the user-scoped settings. If it fails, a message is shown and closing
            ' still goes ahead.
            My.Settings.Save()
        Catch ex As Exception
            MsgBox("There was a problem saving your Settings.", MsgBoxStyle.Critical, "Error: FrmMain.Closing")
        End Try
    End Sub

End Class
