Imports System.Drawing
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports CyberCabinet
Imports Microsoft.VisualBasic.PowerPacks

''' <summary>
''' FrmMain's own jobs through its handlers: start-up restore, cabinet type and unit panels, project
''' files, forcing boxes and the millisecond counter.
''' </summary>
Public Class FrmMainTests
    Private ReadOnly Property Main As FrmMain
        Get
            Return CyberCabinet.My.Forms.FrmMain
        End Get
    End Property

    <Fact>
    Public Sub StartupRestoresTheLastSession()
        StartProgram()
        Dim sRecent As String = Path.Combine(Path.GetTempPath(), "restore-test.pjt")
        OnUi(Sub()
                 With CyberCabinet.My.Settings
                     .LastCabinetModel = CabinetType.TS2
                     .LastCommMode = CommModeType.CuDirect
                     .LastSIU2Top = 300
                     .LastSIU2Left = 40
                     .LastRecent1ToolStripMenuItem = sRecent
                 End With
                 ' Load runs as at a start of the program, with the window not scrolled (the shown
                 ' window would scroll while Load moves and hides its units).
                 Main.AutoScrollPosition = Point.Empty
                 Main.AutoScroll = False
                 Try
                     GetType(Form).GetMethod("OnLoad", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Main, {EventArgs.Empty})
                     CyberCabinet.My.Forms.FrmSplash.Hide()

                     Assert.Equal(CabinetType.TS2, CabinetModel)
                     Assert.Equal("Cabinet Type = NEMA TS-2", Main.ToolStripStatusCabinetType.Text)
                     Assert.True(Main.TFBIU1ToolStripMenuItem.Checked)
                     Assert.True(Main.CUDirectToolStripMenuItem.Checked)
                     Assert.Equal(New Point(40, 300), Main.lblInputSiu2.Location)
                     Assert.Equal(300 + Main.lblInputSiu2.Height, Main.pnlInputSiu2.Top)
                     Assert.True(Main.Recent1ToolStripMenuItem.Available)
                     Assert.Equal(sRecent, Main.Recent1ToolStripMenuItem.Text)
                 Finally
                     Main.AutoScroll = True
                 End Try
             End Sub)
    End Sub

    ''' <summary>Settings never set are saved (as at exit) and read back at the next start as their defaults.</summary>
    <Fact>
    Public Sub SettingLeftAtItsDefaultKeepsItThroughSaveAndReload()
        Dim Saved As New CyberCabinet.My.MySettings()
        Assert.Equal("Recent-5", Saved.LastRecent5ToolStripMenuItem) ' read at the start, as Load does
        Saved.Save()
        Dim Reloaded As New CyberCabinet.My.MySettings()
        Assert.Equal("Recent-5", Reloaded.LastRecent5ToolStripMenuItem)
        Assert.True(Reloaded.LastBackgroundMode)
    End Sub

    ''' <summary>Help > Check for Updates where no browser takes the page: a box names it and the program goes on.</summary>
    <Fact>
    Public Sub UpdatePageNoBrowserOpensIsNamedInABox()
        StartProgram()
        Dim Boxes = Answering(Sub() Main.CheckForUpdatesToolStripMenuItem.PerformClick())
        Assert.Contains("http://www.vendor.example/downloads/", Boxes.Single())
        Assert.True(OnUi(Function() Main.Visible))
    End Sub

    <Fact>
    Public Sub CabinetTypeSetsModelMonitorAndUnitsAndPanelsHide()
        StartProgram()
        OnUi(Sub()
                 Main.NEMATS2ToolStripMenuItem.PerformClick()
                 Assert.Equal(CabinetType.TS2, CabinetModel)
                 Assert.Equal(MonitorType.MMU2, MonitorModel)
                 Assert.True(Main.BiuAddressEnabled(0))
                 Assert.False(Main.SiuAddressEnabled(9))
                 ' A hidden BIU panel keeps its unit on the bus and comes back from View BIUs.
                 Main.btnHideBiu1.PerformClick()
                 Assert.False(Main.lblTfBIU1.Visible Or Main.pnlTfBiu1.Visible)
                 Assert.True(Main.BiuAddressEnabled(0))
                 Main.ddbtnShow1.PerformClick()
                 Assert.True(Main.lblTfBIU1.Visible And Main.pnlTfBiu1.Visible)

                 Main.AtccStandardToolStripMenuItem.PerformClick()
                 Assert.Equal("Cabinet Type = ATCC Standard", Main.ToolStripStatusCabinetType.Text)
                 Assert.Equal(MonitorType.ATCCMU, MonitorModel)
                 Assert.True(Main.SiuAddressEnabled(10))
                 Assert.False(Main.BiuAddressEnabled(0))
                 ' An SIU panel is hidden through its SIU Enables item.
                 Main.btnHideOutputSiu1.PerformClick()
                 Assert.False(Main.OutputSIU1ToolStripMenuItem1.Checked Or Main.pnlOutputSIU1.Visible)
                 Assert.False(Main.SiuAddressEnabled(1))
             End Sub)
    End Sub

    <Fact>
    Public Sub OpenedProjectRestoresItsStateAndReopensFromRecent()
        StartProgram()
        Dim sFile As String = Path.Combine(Path.GetTempPath(), "open-test.pjt")
        OnUi(Sub()
                 Main.CUDirectToolStripMenuItem.PerformClick()
                 Main.AtccStandardToolStripMenuItem.PerformClick()
                 Main.InputSIU3ToolStripMenuItem1.PerformClick()
                 txtCh(0).Text = "Main St"
                 ' No datakey: opening one reports it in a message box.
                 fDatakeyFileName = ""
                 Dim sProject As String = ""
                 Main.GenerateProjectFile(sProject)
                 File.WriteAllText(sFile, sProject)

                 Main.NEMATS2ToolStripMenuItem.PerformClick()
                 txtCh(0).Text = "changed"
                 RecentProjectFiles.Clear()
                 Main.OpenProjectFile(sFile)
                 Assert.Equal(CabinetType.ATCC, CabinetModel)
                 Assert.False(Main.InputSIU3ToolStripMenuItem1.Checked)
                 Assert.True(Main.InputSIU2ToolStripMenuItem1.Checked)
                 Assert.Equal("Main St", txtCh(0).Text)
                 Assert.Equal("Project: open-test", Main.ToolStripStatusProject.Text)
                 Assert.Equal(sFile, Main.Recent1ToolStripMenuItem.Text)

                 Main.NEMATS2ToolStripMenuItem.PerformClick()
                 txtCh(0).Text = "changed"
                 Main.Recent1ToolStripMenuItem.PerformClick()
                 Assert.Equal(CabinetType.ATCC, CabinetModel)
                 Assert.Equal("Main St", txtCh(0).Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub ForcingBoxLightsItsLampAndFeedsTheFrame()
        StartProgram()
        OnUi(Sub()
                 Main.CUDirectToolStripMenuItem.PerformClick()
                 Main.AtccStandardToolStripMenuItem.PerformClick()
                 Dim Frame(10) As Byte
                 ' Input 54 is bit 6 of byte 3 + 54 \ 8.
                 Main.chkSIU1_54.Checked = True
                 Assert.Equal(FillStyle.Solid, SIU1led(54).FillStyle)
                 Main.CuInput1ToFrame(Frame)
                 Assert.Equal(&H40, Frame(9) And &H40)
                 Assert.Equal(&H40, CheckSiu1(9) And &H40)
                 Main.chkSIU1_54.Checked = False
                 Main.CuInput1ToFrame(Frame)
                 Assert.Equal(0, Frame(9) And &H40)

                 ' A click raises CheckStateChanged too, Clear Checkboxes (code) only CheckedChanged
                 ' under Mono: lamp 3 of input SIU 4 must go out with its box.
                 Main.chkSIU4_3.CheckState = CheckState.Checked
                 Assert.Equal(FillStyle.Solid, SIU4led(3).FillStyle)
                 Main.btnClearCuCheckboxes.PerformClick()
                 Assert.Equal(FillStyle.Transparent, SIU4led(3).FillStyle)
             End Sub)
    End Sub

    <Fact>
    Public Sub MillisecondCountersAdvanceWithTime()
        StartProgram()
        ' The first tick after the reset also counts the time since the tick before it.
        Dim sw = Diagnostics.Stopwatch.StartNew()
        OnUi(Sub() MillisecondCounter_9 = 0)
        Pump(500)
        Dim Counter As Long = OnUi(Function() MillisecondCounter_9)
        Assert.InRange(Counter, 400, sw.ElapsedMilliseconds + 100)
    End Sub
End Class
