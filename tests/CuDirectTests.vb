Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports Microsoft.VisualBasic.PowerPacks
Imports CyberCabinet

''' <summary>
''' The traffic controller's end of the SDLC bus, on the HDLC card stand-in. The card's licence
''' check refuses the stand-in, so these tests begin behind it, in the state InitSynccom leaves.
''' </summary>
Public Module CuBus

    ''' <summary>Runs a handler of FrmMain (Private ones too) as its menu item or button would.</summary>
    Public Sub Handler(name As String)
        OnUi(Sub()
                 Dim f = CyberCabinet.My.Forms.FrmMain
                 GetType(FrmMain).GetMethod(name, BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f, EventArgs.Empty})
             End Sub)
    End Sub

    ''' <summary>Checks a unit's enable item through its own handler when it is unchecked.</summary>
    Public Sub EnableUnit(item As String, Optional enabled As Boolean = True)
        Dim mi = OnUi(Function() CType(GetType(FrmMain).GetProperty(item, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(CyberCabinet.My.Forms.FrmMain), ToolStripMenuItem))
        If OnUi(Function() mi.Checked) <> enabled Then Handler(item & "_Click")
    End Sub

    ''' <summary>
    ''' Selects the cabinet and CU Direct from the menu, connects the card stand-in with the registers
    ''' InitSynccom writes, and starts CU comm. Returns the stand-in port.
    ''' </summary>
    Public Function StartCuComm(cabinetHandler As String) As Synccom.Port
        StartProgram()
        Handler(cabinetHandler)
        Handler("CuDirectToolStripMenuItem_Click")
        Dim p = OnUi(Function() CType(GetType(FrmMain).GetField("port", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(CyberCabinet.My.Forms.FrmMain), Synccom.Port))
        p.ConnectHIM(0)
        p.Registers.CCR0 = &H112004UI
        p.Registers.CCR1 = &H500001CUI
        p.Registers.CCR2 = 0UI
        OnUi(Sub() CyberCabinet.My.Forms.FrmMain.btnPollCuControl.Enabled = True)
        ' Start CU Comm, after Stop CU Comm if a test before left it running.
        If OnUi(Function() CyberCabinet.My.Forms.FrmMain.BgwSB1Listener.IsBusy) Then
            Handler("BtnPollCuControl_Click")
            Assert.True(WaitFor(Function() Not CyberCabinet.My.Forms.FrmMain.BgwSB1Listener.IsBusy))
        End If
        Handler("BtnPollCuControl_Click")
        Thread.Sleep(300)   ' the listener purges the port once as it starts
        Return p
    End Function

    ''' <summary>Frame from the controller: address, &amp;H83, type, data; zero-filled to length.</summary>
    Public Function Frame(address As Byte, type As Byte, length As Integer, ParamArray data() As Byte) As Byte()
        Dim b(length - 1) As Byte
        b(0) = address : b(1) = &H83 : b(2) = type
        data.CopyTo(b, 3)
        Return b
    End Function

    ''' <summary>Sends a frame to the program; returns its answer, or Nothing if none comes in time.</summary>
    Public Function Poll(p As Synccom.Port, f As Byte(), Optional timeoutMs As Integer = 1000) As Byte()
        While p.TakeWritten(0) IsNot Nothing
        End While
        p.ReceiveFrame(f)
        Return p.TakeWritten(timeoutMs)
    End Function

    ''' <summary>The first three bytes (the header) in hex, "none" for no answer.</summary>
    Public Function Head(b As Byte()) As String
        Return If(b Is Nothing, "none", BitConverter.ToString(b, 0, Math.Min(3, b.Length)))
    End Function
End Module

''' <summary>
''' After a test class that connected the card stand-in: left unconnected again, as at the program's
''' start, so a later InitSynccom (a project's TxDriverMode line) stops there instead of at the licence box.
''' </summary>
Public Class CuBusDisconnect
    Implements IDisposable
    Public Sub Dispose() Implements IDisposable.Dispose
        UsbConnected = False
    End Sub
End Class

Public Class CuDirectTests
    Implements IClassFixture(Of CuBusDisconnect)

    <Fact>
    Public Sub ListenerAnswersAtcControllerAndPaintsLamps()
        Dim p = StartCuComm("ATCCStandardToolStripMenuItem_Click")
        EnableUnit("OutputSIU1ToolStripMenuItem1")
        EnableUnit("InputSIU1ToolStripMenuItem1")
        Handler("BtnClearCuCheckboxes_Click")
        OnUi(Sub()
                 CyberCabinet.My.Settings.LastCmuEnable = True
                 SIU1OutOptoled(1).FillStyle = FillStyle.Transparent
                 chkSIU1(5).Checked = True
             End Sub)

        ' A UDIO frame cut before its count byte gets no answer, and the listener goes on.
        Assert.Null(Poll(p, Frame(1, &H33, 3), 600))

        ' SIU output frame (DIO) to output SIU1: channel 0 on, opto input 1 on.
        Assert.Equal("01-83-B7", Head(Poll(p, Frame(1, &H37, 19, 1, 0, 0, 0, 0, 0, 0, 2))))
        Assert.True(WaitFor(Function() SIU1OutOptoled(1).FillStyle = FillStyle.Solid AndAlso Not SignalOff(0).Visible))

        ' Detector poll (MISR) to input SIU1: the answer carries the lit input 5.
        Dim answer = Poll(p, Frame(9, &H34, 3))
        Assert.Equal("09-83-B4", Head(answer))
        Assert.Equal(&H20, answer(3) And &H20)

        ' CMU status request: answered with the CMU status frame; byte 15 reaches the CMU.
        Assert.Equal("0F-83-C3", Head(Poll(p, Frame(&HF, &H43, 16, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 7))))
        Assert.True(WaitFor(Function() CyberCabinet.My.Forms.FrmCMU.LosDarkMapPointer = 7))

        ' Transition block polls (ODR) to output SIU1 and SIU2 in turn: each keeps its own block number.
        EnableUnit("OutputSIU2ToolStripMenuItem1")
        Poll(p, Frame(1, &H36, 4, 5)) : Poll(p, Frame(3, &H36, 4, 5)) : Poll(p, Frame(1, &H36, 4, 6))
        answer = Poll(p, Frame(3, &H36, 4, 6))
        Assert.Equal("03-83-B6", Head(answer))
        Assert.Equal(0, CInt(answer(answer(4) * 3 + 5)))   ' status: a new block, not a resend (2)
    End Sub

    ''' <summary>ITS 6+6 with a third output unit: unit 3's lamps follow unit 2's (18 to 35).</summary>
    <Fact>
    Public Sub SixPackUnitsPaintTheirOwnLamps()
        Dim p = StartCuComm("Pack6_6ToolStripMenuItem_Click")
        EnableUnit("OutputSIU2ToolStripMenuItem1")
        EnableUnit("OutputSIU3ToolStripMenuItem1")
        Handler("BtnClearCuCheckboxes_Click")
        Assert.Equal("06-83-B7", Head(Poll(p, Frame(6, &H37, 19, 0, 0, 2))))   ' unit 2: lamp 35
        Assert.Equal("07-83-B7", Head(Poll(p, Frame(7, &H37, 19, 1))))         ' unit 3: lamp 36
        Assert.True(WaitFor(Function() Not SignalOff(36).Visible))
        Assert.False(OnUi(Function() SignalOff(35).Visible))
    End Sub

    <Fact>
    Public Sub ListenerAnswersTs2Type0()
        Dim p = StartCuComm("NEMATS2ToolStripMenuItem_Click")
        OnUi(Sub()
                 CyberCabinet.My.Settings.LastCmuEnable = True
                 CyberCabinet.My.Forms.FrmCMU.ToolStripMMULsFlash.Text = ""
             End Sub)
        Assert.Equal("10-83-80", Head(Poll(p, Frame(&H10, 0, 16))))
        Assert.True(WaitFor(Function() CyberCabinet.My.Forms.FrmCMU.ToolStripMMULsFlash.Text = "CU LS Flash Bit = False"))
    End Sub

    <Fact>
    Public Sub UnitNotEnabledGetsNoAnswer()
        Dim p = StartCuComm("ATCCStandardToolStripMenuItem_Click")
        EnableUnit("InputSIU2ToolStripMenuItem1", False)
        Assert.Null(Poll(p, Frame(10, &H34, 3), 600))
        Assert.Null(Poll(p, Frame(4, &H34, 3), 600))   ' address 4 is never enabled
    End Sub

    ''' <summary>
    ''' Connect USB with the card that fails the licence check, the project modified and the closing
    ''' prompt answered Cancel: the program stays, but the card is not set up.
    ''' </summary>
    <Fact>
    Public Sub RefusedCardStaysUnusedWhenClosingIsCancelled()
        StartProgram()
        Handler("ATCCStandardToolStripMenuItem_Click")
        Handler("CuDirectToolStripMenuItem_Click")
        OnUi(Sub()
                 Dim f = CyberCabinet.My.Forms.FrmMain
                 UsbConnected = False
                 f.btnPollCuControl.Enabled = False
                 f.ToolStripStatusCommPort.Text = ""
                 GetType(FrmMain).GetField("sInitialProjectData", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, "*PROGRAM")
             End Sub)
        Dim Boxes = Answering(Sub() Handler("ComPortToolStripMenuItem_Click"))
        Assert.Equal(2, Boxes.Count)
        Assert.StartsWith("This Project has been modified", Boxes(1))
        Assert.False(OnUi(Function() CyberCabinet.My.Forms.FrmMain.btnPollCuControl.Enabled))
        Assert.DoesNotContain("USB", OnUi(Function() CyberCabinet.My.Forms.FrmMain.ToolStripStatusCommPort.Text))
    End Sub

    ''' <summary>A frame built from the lamps equals the frame that painted them (inputs 0-59 from byte 3).</summary>
    <Fact>
    Public Sub FrameBuildersPackTheLampsThePaintersLit()
        StartProgram()
        Handler("ATCCStandardToolStripMenuItem_Click")
        Handler("CuDirectToolStripMenuItem_Click")
        Handler("BtnClearCuCheckboxes_Click")
        OnUi(Sub()
                 Dim f = CyberCabinet.My.Forms.FrmMain
                 CyberCabinet.My.Settings.LastCmuLFEnable = False
                 Dim painted As Byte() = {9, &H83, &H37, &H21, 0, 0, 0, 0, &H80, &H41, &HA}
                 PaintSIU1InputBalls(painted)
                 Dim built = Frame(9, &HB4, 11)
                 f.CuInput1ToFrame(built)
                 Assert.Equal(painted.Skip(3), built.Skip(3))

                 ' Output SIU1's inputs: misc 1 = IO 46 (byte 8 bit 6), misc 2 = IO 50 (byte 9 bit 2), opto 3 (byte 10 bit 3).
                 painted = {1, &H83, &H37, 0, 0, 0, 0, 0, &H40, &H4, &H8}
                 PaintSIU1OutputBalls(painted)
                 built = Frame(1, &HB4, 11)
                 f.CuOutput1ToFrame(built)
                 Assert.Equal(painted.Skip(3), built.Skip(3))
             End Sub)
    End Sub
End Class
