Imports System.Diagnostics
Imports System.IO
Imports System.IO.Ports
Imports Microsoft.VisualBasic.PowerPacks
Imports CyberCabinet

''' <summary>
''' SIU direct: the program polls an SIU through FrmConnect's SerialPort. The test plays the SIU on
''' the far end of a socat pseudo-terminal pair. Mono opens a pty only with stubs/ptyshim.so
''' preloaded (LD_PRELOAD), as .ci/run runs the tests.
''' </summary>
Public Class SiuDirectTests

    ''' <summary>The SIU's end of a socat pty pair; Link is the port name the program opens.</summary>
    Private Class SiuEnd
        Implements IDisposable
        Public ReadOnly Link As String = Path.Combine(Path.GetTempPath(), "cc-siu-" & Guid.NewGuid().ToString("N"))
        Private ReadOnly Socat As Process
        Private ReadOnly Peer As SerialPort

        Sub New()
            Assert.True((Environment.GetEnvironmentVariable("LD_PRELOAD") & "").Contains("ptyshim"), "run the tests with LD_PRELOAD=stubs/ptyshim.so")
            Socat = Process.Start(New ProcessStartInfo("socat", "pty,raw,echo=0,link=" & Link & " pty,raw,echo=0,link=" & Link & "-siu") With {.UseShellExecute = False})
            Dim sw = Stopwatch.StartNew()
            While Not (File.Exists(Link) AndAlso File.Exists(Link & "-siu")) AndAlso sw.ElapsedMilliseconds < 5000
                Threading.Thread.Sleep(20)
            End While
            Peer = New SerialPort(Link & "-siu") With {.ReadTimeout = 2000}
            Try
                Peer.Open()
            Catch
                Socat.Kill()
                Throw
            End Try
        End Sub

        ''' <summary>The next request; its first byte gives its length (outputs &amp;H37: 9, others 2).</summary>
        Function NextRequest() As Byte()
            Dim b(8) As Byte
            b(0) = CByte(Peer.ReadByte())
            Dim n = If(b(0) = &H37, 9, 2)
            For i = 1 To n - 1
                b(i) = CByte(Peer.ReadByte())
            Next
            ReDim Preserve b(n - 1)
            Return b
        End Function

        ''' <summary>Sends a reply, its last byte set to the checksum plus Spoil.</summary>
        Sub Reply(frame As Byte(), Optional spoil As Byte = 0)
            frame(frame.Length - 1) = CByte((Checksum(frame) + spoil) And &HFF)
            Peer.Write(frame, 0, frame.Length)
        End Sub

        ''' <summary>Answers a request as an SIU at address 9, firmware 01.42, inputs 0 and 5 on.</summary>
        Sub Answer(request As Byte())
            Select Case request(0)
                Case &H71 : Reply({&HF1, 0, 0, 0, 1, &H42, 0})
                Case &H34 : Reply({&HB4, &H21, 0, 0, 0, 0, 0, 0, &H90, 0})
                Case &H37 : Reply({&HB7, 0})
            End Select
        End Sub

        Sub Dispose() Implements IDisposable.Dispose
            OnUi(Sub() CyberCabinet.My.Forms.FrmConnect.Close_SIUport())
            Peer.Close()
            Socat.Kill()
            Socat.WaitForExit()
            File.Delete(Link)
            File.Delete(Link & "-siu")
        End Sub
    End Class

    Private Shared Function Checksum(frame As Byte()) As Byte
        Return OnUi(Function() CyberCabinet.My.Forms.FrmMain.SIUchecksum(frame))
    End Function

    ''' <summary>SIU Direct from the menu, the port connected in FrmConnect, Start Poll.</summary>
    Private Shared Sub StartPoll(siu As SiuEnd, setOutputs As Boolean)
        StartProgram()
        ' As in a session started in SIU direct mode: the CU receiver timer, which CU comm leaves
        ' running, would repaint the SIU lamps from the CU buffers.
        OnUi(Sub() CyberCabinet.My.Forms.FrmMain.TimerCuReceiver.Enabled = False)
        Handler("EDISIU2218ToolStripMenuItem_Click")
        Handler("BtnClearSiuCheckboxes_Click")
        OnUi(Sub()
                 Dim f = CyberCabinet.My.Forms.FrmMain
                 If setOutputs Then f.rbtSIUDirect.Checked = True Else f.rbtSerialBus.Checked = True
                 chkSiuCh(3).Checked = True
                 For i = 0 To 59
                     SIU1led(i).FillStyle = FillStyle.Transparent
                 Next
                 f.ToolStripStatusSiuVersion.Text = ""
                 f.lblSiuComm.Text = ""
                 CyberCabinet.My.Forms.FrmConnect.ConnectPort(siu.Link, Nothing, Nothing)
             End Sub)
        Handler("BtnPollSiuControl_Click")
    End Sub

    <Fact>
    Public Sub PollShowsVersionAndInputsAndWritesOutputs()
        Using siu As New SiuEnd()
            StartPoll(siu, True)
            Dim outputs As Byte() = Nothing
            Dim status = False
            Do
                Dim request = siu.NextRequest()
                Assert.Equal(Checksum(request), request(request.Length - 1))
                If request(0) = &H37 Then outputs = request
                If request(0) = &H71 Then status = True
                siu.Answer(request)
            Loop Until outputs IsNot Nothing AndAlso status
            Assert.Equal(&H8, outputs(1))   ' channel 3
            Assert.True(WaitFor(Function() CyberCabinet.My.Forms.FrmMain.ToolStripStatusSiuVersion.Text = "SIU Firmware = v0142"))
            Assert.True(WaitFor(Function() SIU1led(0).FillStyle = FillStyle.Solid AndAlso SIU1led(5).FillStyle = FillStyle.Solid))
            Assert.Equal("SIU Communicating", OnUi(Function() CyberCabinet.My.Forms.FrmMain.lblSiuComm.Text))
        End Using
    End Sub

    ''' <summary>A reply with a wrong checksum is not taken; an unanswered request times out and polling goes on.</summary>
    <Fact>
    Public Sub BadChecksumIsRejectedAndMissingReplyTimesOut()
        Using siu As New SiuEnd()
            StartPoll(siu, False)
            Dim request = siu.NextRequest()
            While request(0) <> &H34
                siu.Answer(request)
                request = siu.NextRequest()
            End While
            OnUi(Sub() CyberCabinet.My.Forms.FrmMain.lblSiuComm.Text = "")
            siu.Reply({&HB4, &H21, 0, 0, 0, 0, 0, 0, &H90, 0}, 1)
            Assert.True(WaitFor(Function() CyberCabinet.My.Forms.FrmMain.lblSiuComm.Text = "SIU Not Communicating"))
            Assert.False(OnUi(Function() SIU1led(0).FillStyle = FillStyle.Solid))

            siu.NextRequest()   ' left unanswered
            Dim sw = Stopwatch.StartNew()
            siu.NextRequest()
            Assert.InRange(sw.ElapsedMilliseconds, 300, 1500)
            Assert.False(ResponseFrameValid)
        End Using
    End Sub

    ''' <summary>The checksum is the 8-bit sum of every byte but the last.</summary>
    <Fact>
    Public Sub SiuChecksumIsTheByteSumBeforeTheLastByte()
        StartProgram()
        Assert.Equal(CByte(&H3B), Checksum({&H37, &HFF, &H5, &HAA}))
    End Sub
End Class
