Imports CyberCabinet
Imports Microsoft.VisualBasic.PowerPacks

''' <summary>The TS2 units laid out at Load (FrmMain.24.vb) are on the form and drive lamps and frames.</summary>
Public Class BiuLayoutTests

    ''' <summary>
    ''' On a NEMA TS2 cabinet, T&amp;F BIU 2's channel 14 red box (its output IO 1) is on the shown
    ''' form; ticking it lights its ball and sets bit 0 of byte 3 of BIU 2's response frame.
    ''' </summary>
    <Fact>
    Public Sub Biu2OutputBoxDrivesLampAndFrame()
        StartProgram()
        OnUi(Sub()
                 Dim f = CyberCabinet.My.Forms.FrmMain
                 f.NEMATS2ToolStripMenuItem.PerformClick()
                 Assert.Same(f, f.chkTfRed14.FindForm())
                 Assert.True(f.chkTfRed14.Visible)

                 f.chkTfRed14.Checked = True
                 Assert.False(f.picTfSignalOffR14.Visible)
                 BIU2InputsToFrame(Response11)
                 Assert.Equal(1, Response11(3) And 1)

                 f.chkTfRed14.Checked = False
                 BIU2InputsToFrame(Response11)
                 Assert.Equal(0, Response11(3) And 1)
             End Sub)
    End Sub

    ''' <summary>
    ''' A DET BIU #1 fault selector holds the SimAnalogChanges entries: choosing one lights the
    ''' lamp of its point (combo 1 = IO 17) and puts its code in Response24; entry 0 clears both.
    ''' </summary>
    <Fact>
    Public Sub DetBiuFaultSelectorDrivesLampAndFrame()
        StartProgram()
        OnUi(Sub()
                 Dim f = CyberCabinet.My.Forms.FrmMain
                 f.NEMATS2ToolStripMenuItem.PerformClick()
                 Assert.True(f.cmbFlt9_1.Visible)

                 f.cmbFlt9_1.SelectedIndex = SimAnalogChanges.MinDepend
                 Assert.Equal(FillStyle.Solid, f.shpBiuIO9_17.FillStyle)
                 BIU9InputsToFrame()
                 Assert.Equal(4, CInt(Response24(3)))

                 f.cmbFlt9_1.SelectedIndex = SimAnalogChanges.Unspecified
                 Assert.Equal(FillStyle.Transparent, f.shpBiuIO9_17.FillStyle)
                 BIU9InputsToFrame()
                 Assert.Equal(0, CInt(Response24(3)))
             End Sub)
    End Sub

End Class
