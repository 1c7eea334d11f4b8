Option Strict Off
Option Explicit On

Imports System.IO.Ports

Partial Friend Class FrmCMU
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set when a fault is brought off line; the next CMU tick with no minimum flash counting sends
    ''' the start-up call and clears it.
    ''' </summary>
    Public EnableStartUpCall As Boolean

    ''' <summary>
    ''' Serial port of the USB MonitorKey (datakey) programmer.
    ''' </summary>
    Private MonitorKeySP As SerialPort

    ''' <summary>
    ''' Builds the form, fills the shared control arrays and sizes the monitor's working arrays. This
    ''' runs when the default instance is first used, so FrmMain and the project loader find them
    ''' ready before the form is first shown.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        Module_ControlArray1.InitFrmCmuArrays(Me)
        ReDim ConflictMap(31) ' one row per channel, 32 channels
        ReDim ConflictStuckTimer(7), ConflictGaTimer(7) ' one per field phase, up to 8 (FyaMaxChannel)
        ReDim LosDarkMap(3) ' dark maps #1 to #4
        ReDim LosTimer(31), MultipleTimer(31), YellowTimer(31), ClearanceTime(31), ClearanceGGTime(31)
        ReDim FyaOLPMask(7), FyaGaMask(7), FyaOPPMask(7), FyaOlpParam(7), FyaGaParam(7), FyaOppParam(7)
        ReDim AmuConfig(899)
        ReDim SB1Date(2) ' the last three SB1 fault times
        ReDim DatakeyBuffer(511), ReadDatakeyBuffer(511) ' 16 pages of 32 bytes
    End Sub

    ''' <summary>
    ''' The five recent datakey (or CFG) file items, Recent1 to Recent5.
    ''' </summary>
    Public ReadOnly Property RecentDKToolStripMenuItem As ToolStripMenuItem()
        Get
            Return {Recent1DKToolStripMenuItem, Recent2DKToolStripMenuItem, Recent3DKToolStripMenuItem, Recent4DKToolStripMenuItem, Recent5DKToolStripMenuItem}
        End Get
    End Property

#Region "CMU responses"
    ' The layouts of these replies are not given anywhere in the program. They follow
    ' GenerateResponse129: header bytes 0 to 2 are left as set, channel bitmaps go low byte first,
    ' green, then yellow, then red, here widened to the 32 channels of the CMU.

    Public Sub GenerateResponse61()
        PackCmuStatus(Response61) ' ITS CMU status: the common layout of PackCmuStatus
    End Sub

    Public Sub GenerateResponse67()
        PackCmuStatus(Response67) ' the common layout of PackCmuStatus
    End Sub

    Public Sub GenerateResponse81()
        PackCmuStatus(Response81) ' the common layout of PackCmuStatus
    End Sub

    Public Sub GenerateResponse83()
        PackCmuStatus(Response83) ' the common layout of PackCmuStatus
    End Sub

    ''' <summary>
    ''' Fills bytes 3 to 17 of a CMU reply from the monitor state. The array is not resized, since
    ''' the listener thread sends the same array.
    ''' </summary>
    Private Sub PackCmuStatus(ByVal OutBuffer() As Byte)
        For i As Integer = 0 To 3
            OutBuffer(3 + i) = CByte((GrnChStatus >> (8 * i)) And &HFFUL) ' bytes 3-6: green, channels 1-32
            OutBuffer(7 + i) = CByte((YelChStatus >> (8 * i)) And &HFFUL) ' bytes 7-10: yellow
            OutBuffer(11 + i) = CByte((RedChStatus >> (8 * i)) And &HFFUL) ' bytes 11-14: red
        Next
        OutBuffer(15) = CByte(ControlStatus_1) ' byte 15: Control#1 (start-up call, relays, coils)
        OutBuffer(16) = CByte(ControlStatus_2) ' byte 16: Control#2, bit 0 = data available
        OutBuffer(17) = CByte(Fault) ' byte 17: fault type code (FaultType value), 0 = no fault
    End Sub
#End Region

#Region "MonitorKey programmer port"
    ''' <summary>
    ''' Opens the programmer's port, e.g. "COM5". Failures throw to the caller.
    ''' </summary>
    Public Sub MonitorKeySP_Open(ByVal PortName As String)
        ' The link settings are not given anywhere: the SerialPort defaults are used (9600 baud, 8
        ' data bits, no parity, one stop bit).
        MonitorKeySP = New SerialPort(PortName)
        MonitorKeySP.Open()
    End Sub

    ''' <summary>
    ''' Sends Frame (CRC already added) and starts BgwMonitorKey collecting ResponseLength bytes;
    ''' TimerMonitorKeyRxTimeout ends the wait if the reply does not come.
    ''' </summary>
    Public Sub MonitorKeySP_GetResponse(ByVal Frame() As Byte, ByVal ResponseLength As Integer)
        MonitorkeyRxTimeout = False
        MonitorKeyFrameValid = False
        MonitorKeyFrameDone = False

        SerialLogAdd("CMD", Frame)
        MonitorKeySP.Write(Frame, 0, Frame.Length)

        TimerMonitorKeyRxTimeout.Enabled = False
        TimerMonitorKeyRxTimeout.Enabled = True
        BgwMonitorKey.RunWorkerAsync(New ArgumentType With {.port = MonitorKeySP, .count = ResponseLength})
    End Sub

    ''' <summary>
    ''' Closes the programmer's port; a second call does nothing.
    ''' </summary>
    Public Sub MonitorKeySP_Close()
        If MonitorKeySP IsNot Nothing AndAlso MonitorKeySP.IsOpen Then MonitorKeySP.Close()
    End Sub
#End Region

#Region "Configuration view"
    ''' <summary>
    ''' Writes the decoded monitor configuration, one item per line, into FrmCmuConfig's text box.
    ''' </summary>
    Private Sub FormatCmuConfig()
        Dim Cfg As New System.Text.StringBuilder
        Dim x As Integer

        Cfg.AppendLine(Me.Text)
        Cfg.AppendLine("Channels: " & CmuMaxChannel)
        If DatakeyValid Then Cfg.AppendLine("Datakey format: 0x" & Hex(DatakeyBuffer(0)))
        Cfg.AppendLine()

        ' A set conflict map bit is a conflict, as frmMmuPerms shows it.
        Cfg.AppendLine("Permissive channels:")
        For x = 0 To CmuMaxChannel - 2
            Cfg.AppendLine("  Ch " & (x + 1) & " with: " & ChannelList(Not ConflictMap(x), x + 1))
        Next
        Cfg.AppendLine()

        If MonitorModel = MonitorType.ATCCMU Then
            Cfg.AppendLine("Lack of signal enable: " & ChannelList(LosEnable))
        Else
            Cfg.AppendLine("Red fail enable: " & ChannelList(LosEnable))
        End If
        Cfg.AppendLine("Dual indication G+Y enable: " & ChannelList(GYEnable))
        Cfg.AppendLine("Dual indication Y+R enable: " & ChannelList(YREnable))
        Cfg.AppendLine("Dual indication G+R enable: " & ChannelList(GREnable))
        Cfg.AppendLine("Clearance enable: " & ChannelList(ClearanceEnable))
        Cfg.AppendLine("Clearance GG enable: " & ChannelList(ClearanceGGEnable))

        ' The minimum flash source is the one StartMinFlash uses.
        Select Case MonitorModel
            Case MonitorType.ATCCMU
                Cfg.AppendLine("Minimum flash: " & DatakeyBuffer(227) & " seconds")
            Case MonitorType.KCL2018
                Cfg.AppendLine("Minimum flash: " & DatakeyBuffer(73) & " seconds")
            Case MonitorType.MMU2
                Cfg.AppendLine("Minimum flash: " & MMUMinFlash & " seconds")
                Cfg.AppendLine("CVM latch: " & MmuCvmLatch)
                Cfg.AppendLine("Channel disable: " & ChannelList(Mmu2ChDisable))
                If MmuFyaMode >= MmuFyaType.cModeA AndAlso MmuFyaMode <= MmuFyaType.cModeH Then
                    Cfg.AppendLine("FYA mode: " & Chr(64 + MmuFyaMode))
                End If
                Cfg.AppendLine("FYA enable (field phases): " & ChannelList(MmuFyaEnable And &HF))
                Cfg.AppendLine("FYA red fault enable (field phases): " & ChannelList(MmuFyaRyEnable And &HF))
                Cfg.AppendLine("FYA flash rate detect: " & MmuFyaRateDetect)
                Cfg.AppendLine("FYA yellow trap detect: " & MmuFyaTrapDetect)
        End Select

        ' Field phases as GenFyaMasks built them (bit &H20 of the OLP parameter marks one in use).
        For x = 0 To FyaMaxChannel - 1
            If (FyaOlpParam(x) And &H20) <> 0 Then
                Cfg.AppendLine("FYA " & (x + 1) & ": onlap " & ChannelList(FyaOLPMask(x)) & ", green arrow " & ChannelList(FyaGaMask(x)) & ", opposing " & ChannelList(FyaOPPMask(x)))
            End If
        Next

        My.Forms.FrmCmuConfig.Text = MonitorName & " Configuration"
        My.Forms.FrmCmuConfig.txtConfig.Text = Cfg.ToString()
    End Sub

    ''' <summary>
    ''' Lists the channel numbers whose bit is set (bit i = channel i+1), from channel First+1 up to
    ''' CmuMaxChannel; "none" when there is none.
    ''' </summary>
    Private Function ChannelList(ByVal Bits As ULong, Optional ByVal First As Integer = 0) As String
        Dim List As New List(Of String)
        For x As Integer = First To CmuMaxChannel - 1
            If ((Bits >> x) And 1UL) <> 0 Then List.Add(CStr(x + 1))
        Next
        If List.Count = 0 Then Return "none"
        Return String.Join(",", List)
    End Function
#End Region

End Class
