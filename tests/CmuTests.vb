Imports System.IO
Imports System.IO.Ports
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports CyberCabinet

''' <summary>
''' The CMU / MMU monitor window (FrmCMU): datakey, fault latching, reset, fault log, the MMU2
''' pages and the datakey programmer, run through the program's own handlers and routines.
''' </summary>
Public Class CmuTests

    Friend Shared Function Cmu() As FrmCMU
        Return CyberCabinet.My.Forms.FrmCMU
    End Function

    Friend Shared Function Main() As FrmMain
        Return CyberCabinet.My.Forms.FrmMain
    End Function

    ''' <summary>
    ''' A 512-byte ATC datakey (format &amp;H20): every pair permissive except channels 1 and 2
    ''' (bit 0 of byte 1 clear), all 32 channels monitored (bytes 241-244), MinFlash seconds of
    ''' minimum flash, CRC in bytes 510-511.
    ''' </summary>
    Private Shared Function AtcKey(Optional MinFlash As Byte = 2) As Byte()
        Dim Key(511) As Byte
        Key(0) = &H20
        For i As Integer = 1 To 62 : Key(i) = &HFF : Next
        Key(1) = &HFE
        For i As Integer = 241 To 244 : Key(i) = &HFF : Next
        Key(227) = MinFlash
        ModuleComm.CalculateCRC(Key, 510, ModuleComm.CrcActionTypes.Generate)
        Return Key
    End Function

    ''' <summary>The files of these tests (datakeys, fault log, pty links), rewritten on each run.</summary>
    Private Shared ReadOnly Dir As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "CmuTests")).FullName

    Private Shared Function KeyFile(ByVal Key() As Byte, ByVal Name As String) As String
        File.WriteAllBytes(Path.Combine(Dir, Name), Key)
        Return Path.Combine(Dir, Name)
    End Function

    ''' <summary>
    ''' ATC cabinet in CU direct mode, the monitor window shown (View > CMU Status) and the monitor
    ''' disabled.
    ''' </summary>
    Private Shared Sub StartAtc()
        StartProgram()
        OnUi(Sub()
                 Main().AtccStandardToolStripMenuItem.PerformClick()
                 Main().CUDirectToolStripMenuItem.PerformClick()
                 If Not Main().CMUStatusToolStripMenuItem.Checked Then Main().CMUStatusToolStripMenuItem.PerformClick()
                 Cmu().EnableCMU(False, True)
             End Sub)
    End Sub

    ''' <summary>
    ''' StartAtc, then the datakey loaded, CMU > Enable CMU, Disable SB#1 Fault (no controller
    ''' here) and Reset CMU.
    ''' </summary>
    Private Shared Sub StartAtcMonitor()
        StartAtc()
        Answering(Sub() Cmu().ProcessDatakeyFile(KeyFile(AtcKey(), "good.key")))
        OnUi(Sub()
                 Cmu().EnableCMUToolStripMenuItem.PerformClick()
                 Cmu().chkDisableSB1.Checked = True
                 Cmu().btnReset.PerformClick()
             End Sub)
    End Sub

    ''' <summary>Lets the monitor run a second with what is forced now, and returns its fault.</summary>
    Private Shared Function FaultAfterASecond() As FrmCMU.FaultType
        Pump(1000)
        Return OnUi(Function() Cmu().Fault)
    End Function

    <Fact>
    Public Sub DatakeyFileIsTakenOnlyWithAValidCrc()
        StartAtc()
        Dim Bad() As Byte = AtcKey()
        Bad(511) = Bad(511) Xor CByte(1)

        Dim Texts = Answering(Sub()
                                  Cmu().ProcessDatakeyFile(KeyFile(Bad, "bad.key"))
                                  Cmu().EnableCMUToolStripMenuItem.PerformClick()
                              End Sub)
        Assert.Contains("Read Completed, but the Datakey Checksum Is Not valid. The file may be corrupted", Texts)
        Assert.Contains(Texts, Function(t) t.StartsWith("A Datakey has not been loaded yet."))
        Assert.False(OnUi(Function() Cmu().DatakeyValid OrElse CmuEnable))

        ' A key that asks for no minimum flash time is taken too.
        Answering(Sub() Cmu().ProcessDatakeyFile(KeyFile(AtcKey(0), "noflash.key")))
        Assert.True(OnUi(Function() Cmu().DatakeyValid))

        Answering(Sub()
                      Cmu().ProcessDatakeyFile(KeyFile(AtcKey(), "good.key"))
                      Cmu().EnableCMUToolStripMenuItem.PerformClick()
                  End Sub)
        Assert.True(OnUi(Function() Cmu().DatakeyValid AndAlso CmuEnable))
        Assert.StartsWith("CMU2212 - Datakey Source = ", OnUi(Function() Cmu().Text))
        ' Channel 1 conflicts with channel 2 only.
        Assert.Equal(&H2UL, OnUi(Function() Cmu().ConflictMap(0)))
        OnUi(Sub() Cmu().EnableCMU(False, True))
    End Sub

    <Fact>
    Public Sub ConflictOfTheDatakeyLatchesLogsAndResetClearsIt()
        StartAtcMonitor()
        OnUi(Sub()
                 CmuFaultLog.Clear()
                 Main().chkGrn1.Checked = True
                 Main().chkGrn3.Checked = True
             End Sub)
        Assert.Equal(FrmCMU.FaultType.cNone, FaultAfterASecond()) ' 1 and 3 are permissive

        OnUi(Sub() Main().chkGrn2.Checked = True)
        Assert.True(WaitFor(Function() Cmu().Fault = FrmCMU.FaultType.cConflict))
        Assert.Equal("CONFLICT", OnUi(Function() Cmu().txtFault.Text))
        Assert.Equal(cFaultcolor, OnUi(Function() Cmu().lblCh2.BackColor))
        Assert.Equal(&H3UL, OnUi(Function() CmuFaultLog.Single().FaultStatus))
        ' SetFault plays clunk.wav from the program's folder; a sound that can't be loaded ends the program.
        Call New System.Media.SoundPlayer(Path.Combine(Path.GetDirectoryName(New Uri(GetType(FrmCMU).Assembly.CodeBase).LocalPath), "clunk.wav")).Load()

        OnUi(Sub()
                 Main().chkGrn2.Checked = False
                 Cmu().btnReset.PerformClick()
             End Sub)
        Assert.Equal("- No Fault -", OnUi(Function() Cmu().txtFault.Text))
        Assert.Equal(FrmCMU.FaultType.cNone, FaultAfterASecond())
        OnUi(Sub()
                 Main().chkGrn1.Checked = False
                 Main().chkGrn3.Checked = False
                 Cmu().EnableCMU(False, True)
             End Sub)
    End Sub

    <Fact>
    Public Sub FaultLogSaveWritesTheRecords()
        StartAtcMonitor()
        Dim LogFile As String = Path.Combine(Dir, "faults.txt")
        File.Delete(LogFile)
        OnUi(Sub()
                 Cmu().ClearLogToolStripMenuItem.PerformClick()
                 Cmu().chkLocalFlashInput.Checked = True
             End Sub)
        Assert.True(WaitFor(Function() Cmu().Fault = FrmCMU.FaultType.cLocalFlash))
        OnUi(Sub() Cmu().chkLocalFlashInput.Checked = False)

        Answering(Sub() Cmu().SaveLogToolStripMenuItem.PerformClick(), LogFile)
        Assert.Contains("LOCAL FLASH", Assert.Single(File.ReadAllLines(LogFile)))
        OnUi(Sub() Cmu().EnableCMU(False, True))
    End Sub

    <Fact>
    Public Sub MmuPermissiveEditReachesType131AndTheConflictCheck()
        StartProgram()
        OnUi(Sub()
                 Main().NEMATS2ToolStripMenuItem.PerformClick()
                 Main().CUDirectToolStripMenuItem.PerformClick()
                 If Not Main().CMUStatusToolStripMenuItem.Checked Then Main().CMUStatusToolStripMenuItem.PerformClick()
                 Cmu().EnableCMU(False, True)
                 Cmu().EnableCMUToolStripMenuItem.PerformClick() ' TS2 needs no datakey
                 Cmu().chkDisableSB1.Checked = True
                 ' Permissives: Clear All, Set - no pair is permissive.
                 Cmu().PermissivesToolStripMenuItem.PerformClick()
                 CyberCabinet.My.Forms.frmMmuPerms.btnClearAll.PerformClick()
                 CyberCabinet.My.Forms.frmMmuPerms.btnSet.PerformClick()
                 Cmu().btnReset.PerformClick()
             End Sub)
        Assert.Equal(0, CInt(OnUi(Function() Response3(3))))

        OnUi(Sub()
                 Main().chkTfGrn1.Checked = True
                 Main().chkTfGrn2.Checked = True
             End Sub)
        Assert.True(WaitFor(Function() Cmu().Fault = FrmCMU.FaultType.cConflict))
        Assert.True(WaitFor(Function() Response1(10) = 1)) ' Type 129 reports the conflict

        OnUi(Sub()
                 Cmu().PermissivesToolStripMenuItem.PerformClick()
                 CyberCabinet.My.Forms.frmMmuPerms.chkPerm1_2.Checked = True
                 CyberCabinet.My.Forms.frmMmuPerms.btnSet.PerformClick()
                 Cmu().btnReset.PerformClick()
             End Sub)
        Assert.Equal(1, CInt(OnUi(Function() Response3(3)))) ' pair 1-2 goes out permissive in Type 131
        Assert.Equal(FrmCMU.FaultType.cNone, FaultAfterASecond())
        OnUi(Sub()
                 Main().chkTfGrn1.Checked = False
                 Main().chkTfGrn2.Checked = False
                 Cmu().EnableCMU(False, True)
             End Sub)
    End Sub

    ''' <summary>
    ''' The datakey programmer: answers the requests for pages 0 to 15 (command 2, page, CRC) with
    ''' status 1 (ok), the page and its 32 bytes of Key, and a CRC; stops at a wrong request.
    ''' </summary>
    Private Shared Sub PlayProgrammer(ByVal Port As SerialPort, ByVal Key() As Byte)
        Try
            For Page As Integer = 0 To 15
                Dim Request(4) As Byte
                For i As Integer = 0 To 4 : Request(i) = CByte(Port.ReadByte()) : Next
                If Request(0) <> 2 OrElse Request(1) <> Page OrElse Not ModuleComm.CalculateCRC(Request, 5, ModuleComm.CrcActionTypes.Check) Then Return
                Dim Reply(37) As Byte
                Reply(0) = 2 : Reply(1) = 1 : Reply(2) = CByte(Page)
                Array.Copy(Key, Page * 32, Reply, 4, 32)
                ModuleComm.CalculateCRC(Reply, 36, ModuleComm.CrcActionTypes.Generate)
                Port.Write(Reply, 0, 38)
            Next
        Catch ex As Exception ' timed out or closed: the page loop stopped asking
        End Try
    End Sub

    ''' <summary>
    ''' Datakey > Read Datakey finds no programmer here (WMI); behind it the page loop reads the
    ''' 16 pages from a programmer played by this test on a pseudo-terminal pair (socat; Mono needs
    ''' stubs/ptyshim.so preloaded), and a programmer that stays silent ends in the timeout message.
    ''' </summary>
    <Fact>
    Public Sub DatakeyProgrammerPagesAreReadOverTheSerialPort()
        StartAtc()
        Assert.Contains(Answering(Sub() Cmu().ReadDatakeyToolStripMenuItem.PerformClick()), Function(t) t.StartsWith("Datakey Programmer cannot be found."))

        Dim Key() As Byte = AtcKey()
        Key(1) = &HFF : Key(2) = &HFE ' channel 1 conflicts with channel 10 instead of 2
        ModuleComm.CalculateCRC(Key, 510, ModuleComm.CrcActionTypes.Generate)
        File.Delete(Dir & "/cmu") : File.Delete(Dir & "/programmer")
        Dim Socat As Diagnostics.Process = Diagnostics.Process.Start("socat", "pty,raw,echo=0,link=" & Dir & "/cmu pty,raw,echo=0,link=" & Dir & "/programmer")
        Dim Programmer As New SerialPort(Dir & "/programmer")
        ' As the menu handler does once it has found the programmer's port.
        Dim ReadPages As Action = Sub()
                                      Cmu().MonitorKeySP_Open(Dir & "/cmu")
                                      Cmu().MonitorKeyConnectionStatus = True
                                      Cmu().ReadDatakeyPages()
                                  End Sub
        Try
            Assert.True(WaitFor(Function() File.Exists(Dir & "/cmu") AndAlso File.Exists(Dir & "/programmer")))
            Programmer.ReadTimeout = 5000
            Programmer.Open()
            Dim Peer As New Thread(Sub() PlayProgrammer(Programmer, Key)) With {.IsBackground = True}
            Peer.Start()
            Assert.Empty(Answering(ReadPages))
            Assert.Equal("CMU2212 - Datakey Source = MonitorKey Read", OnUi(Function() Cmu().Text))
            Assert.Equal(&H200UL, OnUi(Function() Cmu().ConflictMap(0)))

            ' Now the programmer does not answer.
            Assert.Contains(Answering(ReadPages), Function(t) t.StartsWith("Read Error, Timeout"))
            Assert.Equal(&H200UL, OnUi(Function() Cmu().ConflictMap(0)))
        Finally
            Programmer.Close()
            Socat.Kill()
        End Try
    End Sub

End Class
