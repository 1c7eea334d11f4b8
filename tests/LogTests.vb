Imports System.IO
Imports System.Threading
Imports System.Windows.Forms
Imports Microsoft.VisualBasic.PowerPacks
Imports CyberCabinet

''' <summary>The serial trace log (FrmLog) and the replay log (FrmReplay), fed by the CU listener.</summary>
Public Class LogTests
    Implements IClassFixture(Of CuBusDisconnect)

    ''' <summary>
    ''' Answers the next file dialog as a user would: types the path into the file name box and
    ''' presses Save or Open. A timer on the UI thread does it from inside the dialog's modal loop.
    ''' </summary>
    Private Shared Sub AnswerFileDialog(fileName As String)
        OnUi(Sub()
                 Dim t As New System.Windows.Forms.Timer With {.Interval = 100}
                 AddHandler t.Tick, Sub()
                                        Dim dlg = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(fo) fo.Modal)
                                        If dlg Is Nothing Then Return
                                        t.Stop()
                                        dlg.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                                        dlg.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
                                    End Sub
                 t.Start()
             End Sub)
    End Sub

    Private Shared Function ShownLines() As String()
        Return OnUi(Function() CyberCabinet.My.Forms.FrmLog.lstLog.Items.Cast(Of String)().ToArray())
    End Function

    <Fact>
    Public Sub TraceLogIsSavedAndReopened()
        Dim p = StartCuComm("ATCCStandardToolStripMenuItem_Click")
        EnableUnit("InputSIU1ToolStripMenuItem1")
        OnUi(Sub() CyberCabinet.My.Forms.FrmLog.lstLog.Items.Clear())
        Poll(p, Frame(9, &H34, 3))
        OnUi(Sub() CyberCabinet.My.Forms.FrmMain.btnDisplayCuSerialLog.PerformClick()) ' shows the trace so far
        Dim shown = ShownLines()
        Assert.Contains(shown, Function(l) l.EndsWith(vbTab & "CMD" & vbTab & "09 83 34"))
        Assert.Contains(shown, Function(l) l.Contains(vbTab & "RSP" & vbTab & "09 83 B4"))

        Dim file = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".log")
        AnswerFileDialog(file)
        OnUi(Sub() CyberCabinet.My.Forms.FrmLog.btnSaveLog.PerformClick())
        OnUi(Sub() CyberCabinet.My.Forms.FrmLog.lstLog.Items.Clear())
        AnswerFileDialog(file)
        Handler("OpenSavedTraceLogToolStripMenuItem_Click")
        Assert.Equal(shown, ShownLines())
        IO.File.Delete(file)
    End Sub

    ''' <summary>
    ''' Records captured live (an output frame and a detector poll with its CHK record of the
    ''' override boxes) are stepped through in Replay Mode and repaint what changed since.
    ''' </summary>
    <Fact>
    Public Sub ReplayRepaintsLampsAndBoxes()
        Dim p = StartCuComm("ATCCStandardToolStripMenuItem_Click")
        EnableUnit("OutputSIU1ToolStripMenuItem1")
        EnableUnit("InputSIU1ToolStripMenuItem1")
        Handler("BtnClearCuCheckboxes_Click")
        Handler("BtnClearReplayLog_Click")
        Poll(p, Frame(1, &H37, 19, 0, 0, 0, 0, 0, 0, 0, 2))
        OnUi(Sub() chkSIU1(5).Checked = True)
        Thread.Sleep(200)   ' TimerCuReceiver takes the box into the override mask
        Poll(p, Frame(9, &H34, 3))
        ' Afterwards the output frame turns the lamp off and the box is cleared.
        Poll(p, Frame(1, &H37, 19))
        Assert.True(WaitFor(Function() SIU1OutOptoled(1).FillStyle = FillStyle.Transparent))
        Handler("BtnClearCuCheckboxes_Click")

        Handler("BtnReplayMode_Click")
        Dim replay = OnUi(Function() CyberCabinet.My.Forms.FrmReplay)
        Dim chk = OnUi(Function() replay.lstLog.Items.Cast(Of String)().ToList().FindIndex(Function(l) l.Contains(vbTab & "CHK" & vbTab)))
        For i = 0 To chk
            OnUi(Sub() replay.btnStep.PerformClick())
        Next
        Assert.True(WaitFor(Function() SIU1OutOptoled(1).FillStyle = FillStyle.Solid AndAlso chkSIU1(5).Checked))
        Assert.True(OnUi(Function() CyberCabinet.My.Forms.FrmMain.ToolStripStatusPlayMode.Visible))

        OnUi(Sub() replay.btnExitReplay.PerformClick())
        Assert.False(PlayLogMode)
        Assert.False(OnUi(Function() CyberCabinet.My.Forms.FrmMain.ToolStripStatusPlayMode.Visible))
        Assert.True(ReplayCmuArmed)
        ReplayCmuArmed = False   ' later tests' output frames need not re-apply the CMU state
    End Sub
End Class
