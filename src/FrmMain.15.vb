Option Compare Text

Imports System.Windows.Forms
Imports System.Threading
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Drawing

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ' define public communication port object

#Region "SB1 Thread ..."

    ' background worker calls this to send CU response to CU
    Public Sub SendCUResponse(ByVal OutBuffer() As Byte)

        Dim intBytes As Integer


        ' send data to card ...
        intBytes = port.Write(OutBuffer)


        ' skip this stuff if in playlogmode
        If PlayLogMode = False Then


            ' record time
            Dim dtNow As DateTime = DateTime.Now

            ' add record to serial logs
            If SerialLog1Active = True Then
                ' Only the log selected by SerialLog1Active receives the response; the other log
                ' is left unchanged.
                SerialLog1.Add(New SerialRecord(dtNow, "RSP", OutBuffer))
                ' Only the oldest entry is dropped per added record, so the log stays at
                ' SerialLogLength entries at most as long as it never started above that.
                If SerialLog1.Count > SerialLogLength Then SerialLog1.Remove(SerialLog1(0))
            Else
                SerialLog2.Add(New SerialRecord(dtNow, "RSP", OutBuffer))
                If SerialLog2.Count > SerialLogLength Then SerialLog2.Remove(SerialLog2(0))
            End If

            ' add record to replay log
            ReplayLog.Add(New SerialRecord(dtNow, "RSP", OutBuffer))
            ' The replay log is capped the same way, but by cReplayLogLength, independently of the
            ' serial log limit.
            If ReplayLog.Count > cReplayLogLength Then ReplayLog.Remove(ReplayLog(0))

        End If

    End Sub


    ' update GUI on BgwSB1Listener
    Public Sub SetCuCommIcon()

        ' This sets control properties directly, so it must run on the UI thread.
        lblCuComm.Text = "CU is Communicating"
        picCuComm.Visible = False

    End Sub


#End Region

#Region "Direct Control Panel declarations ..."

    Private Sub ChkSIU1_56_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU1_56.CheckedChanged
        ChkSIU1_CheckedChanged(56)
    End Sub

    Private Sub ChkSIU1_57_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU1_57.CheckedChanged
        ChkSIU1_CheckedChanged(57)
    End Sub

    Private Sub ChkSIU1_58_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU1_58.CheckedChanged
        ChkSIU1_CheckedChanged(58)
    End Sub

    Private Sub ChkSIU1_59_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU1_59.CheckedChanged
        ChkSIU1_CheckedChanged(59)
    End Sub

#End Region

    Private Sub LblControls_Click(sender As Object, e As EventArgs) Handles lblControls.Click

        ' show Direct controls
        lblControls.BringToFront()
        ' The last control brought forward ends up on top, so the SIU group covers the CU group
        ' and the label.
        grpCuDirectControls.BringToFront()
        grpSiuDirectControls.BringToFront()

    End Sub


    Private Sub BtnPollCuControl_Click(sender As Object, e As EventArgs) Handles btnPollCuControl.Click

        ' start or shutdown the poll CU timer ...
        If BgwSB1Listener.IsBusy = True Then
            ' IsBusy is true while the listener worker runs, so the same button stops polling then
            ' and starts it otherwise.
            TimerPollCuEnable(False)
        Else
            TimerPollCuEnable(True)
        End If

    End Sub

End Class
