Option Strict Off
Option Explicit On

''' <summary>
''' Types and state shared by the forms and modules of the program.
''' </summary>
Public Module ModuleGlobals

    Public Enum SiuDevice
        SiuInput1
        SiuInput2
        SiuInput3
        SiuInput4
        SiuInput5
        SiuOutput1
        SiuOutput2
        SiuOutput3
    End Enum

    ''' <summary>
    ''' Channel signal faces. The numbers are saved in project files and are 1-based in the order
    ''' of the signal context menu.
    ''' </summary>
    Public Enum SignalType
        cBall = 1
        cLeftArrow = 2
        cPed = 3
        cFyaLOlp = 4
        cFyaROlp = 5
        cFyaRPerm = 6
        cFyaLPerm = 7
        cRightArrow = 8
        cPPLT = 9
        cPPRT = 10
        cFyaLGa = 11
        cFyaRGa = 12
        cNotUsed = 13
        cTransit2 = 14
        cTransit3 = 15
        cBike3 = 16
        cBeaconRdriver = 17
        cBeaconYdriver = 18
        cBeaconGdriver = 19
        cBeaconRYdriver = 20
        cBeaconRGdriver = 21
        cBeaconYGdriver = 22
        cBeaconRYGdriver = 23
        cFyaProtLeftModeGH = 24
        cFyaPermLeftModeGH = 25
    End Enum

    ''' <summary>Signal colours; the stored values are 1-based.</summary>
    Public Enum SignalColors
        cRed = 1
        cYellow = 2
        cGreen = 3
        cBlue = 4
        cWhite = 5
    End Enum

    Public Enum MonitorType
        ATCCMU
        KCL2018
        MMU2
        ITSCMU
    End Enum

    ''' <summary>
    ''' Cabinet models. 1 to 15 are the numbers the project file, the settings and the cabinet menu
    ''' use; the others are never selected from a menu.
    ''' </summary>
    Public Enum CabinetType
        ATCC = 1
        IO_combo = 2
        ITS = 3
        NYC = 4
        LA332 = 5
        LA332_Aux = 6
        LA337 = 7
        TEES332 = 8
        TEES332_Aux = 9
        TS2 = 10
        ITS_14 = 11
        ITS_14_6 = 12
        ITS_14_14 = 13
        ITS_6 = 14
        ITS_6_6 = 15
        ITS_6_6_6 = 16
        ITS_6_4 = 17
        ITS_14_4 = 18
        TS1 = 19
        C25 = 20
        CX17 = 21
        D4 = 22
        EG = 23
        G50 = 24
        M50 = 25
    End Enum

    ''' <summary>Saved as the first digit of the project's CommMode line.</summary>
    Public Enum CommModeType
        CuDirect = 1
        SiuDirect = 2
    End Enum

    Public Enum DebugTypes
        Low
        High
        Toggle
    End Enum

    ''' <summary>Analog change codes of the BIU9-12 combo boxes; the values are the item positions (SelectedIndex).</summary>
    Public Enum SimAnalogChanges
        Unspecified
        MinMinusTwo
        MinMinusOne
        MinDepend
        MinPlusOne
        MinPlusTwo
        MedMinusTwo
        MedMinusOne
        MedDepend
    End Enum

#Region "Application state"

    Public CabinetModel As CabinetType
    Public MonitorModel As MonitorType
    Public CommMode As CommModeType
    ''' <summary>True while a log is replayed; the listener then neither logs nor stores frames.</summary>
    Public PlayLogMode As Boolean
    Public CmuEnable As Boolean
    ''' <summary>Signal face of each of the 32 channels (1-based SignalType numbers); balls at start, as the designer draws them.</summary>
    Public ChSignalStyle() As SignalType = Array.ConvertAll(New Integer(31) {}, Function(i) SignalType.cBall)

    Public ProjectFileName As String = ""
    Public MapFileName As String = ""
    Public fDefaultDirectory As String = ""
    Public fDatakeyFileName As String = ""
    Public fMmuCfgFileName As String = ""
    ''' <summary>Recent files, index 0 = Recent1 item; at most 5 each.</summary>
    Public RecentProjectFiles As New List(Of String)
    Public RecentDatakeyFiles As New List(Of String)
    Public RecentMapFiles As New List(Of String)

    ''' <summary>SerialLog1Active picks which serial log takes the frames; each is capped at SerialLogLength (set by InitSettings).</summary>
    Public SerialLog1 As New List(Of SerialRecord)
    Public SerialLog2 As New List(Of SerialRecord)
    Public SerialLog1Active As Boolean
    Public SerialLogLength As UShort
    ''' <summary>CMD, RSP and CHK records kept for replay, capped at cReplayLogLength.</summary>
    Public ReplayLog As New List(Of SerialRecord)
    Public Const cReplayLogLength As Integer = 10000
    Public ReplayCmuArmed As Boolean
    Public ReplayCmuTrigger As Boolean
    Public CmuFaultLog As New List(Of CmuFaultRecord)
    Public Const CmuLogLength As Integer = 100

    ''' <summary>Fault / disabled colour (the designer's colour for those states) and no-fault colour.</summary>
    Public ReadOnly cFaultcolor As Color = Color.FromArgb(255, 128, 128)
    Public ReadOnly cNoFaultcolor As Color = Color.LightGreen

#End Region

#Region "Communication state"

    ''' <summary>HDLC card clock in Hz: TS2 port 1 or ATC serial bus 1, standard or turbo (TX_Turbo). Not in the code: plain SDLC rates.</summary>
    Public Const Port1_br_std As UInteger = 153600UI
    Public Const Port1_br_turbo As UInteger = 614400UI
    Public Const SB1_br_std As UInteger = 153600UI
    Public Const SB1_br_turbo As UInteger = 614400UI
    Public TX_Turbo As Boolean
    Public UsbConnected As Boolean
    Public UsbPortNumber As Integer = 0
    Public SynccomRev As UInteger
    Public Sb1Active As Boolean
    Public Sb1ListenerActive As Boolean

    ''' <summary>SIU direct: port open, reply timeout, last reply and poll sequence.</summary>
    Public ConnectionStatus As Boolean
    Public RxTimeout As Boolean
    Public ResponseFrame() As Byte
    Public ResponseFrameValid As Boolean
    Public ResponseFrameDone As Boolean
    Public PollCount As Integer
    Public SetOutputsEnabled As Boolean
    Public SiuAddress As Integer

    ''' <summary>CMU control status bytes: Control#1 takes the b* bits below, bit 0 of Control#2 is "data available".</summary>
    Public ControlStatus_1 As Byte
    Public ControlStatus_2 As Byte
    ''' <summary>Distinct single bits (masks are built with +); running state MC + MC secondary + FTR = &amp;H1A.</summary>
    Public Const bStartUpCall As Integer = 1 << 0
    Public Const bMCCoil As Integer = 1 << 1
    Public Const bOutputRelay As Integer = 1 << 2
    Public Const bMCSecondary As Integer = 1 << 3
    Public Const bFTRCoil As Integer = 1 << 4

#End Region

#Region "Protocol buffers"

    ''' <summary>A frame of UBound n with the header the listener does not write: unit address, &amp;H83, command + &amp;H80.</summary>
    Private Function NewFrame(ByVal Address As Byte, ByVal FrameType As Byte, ByVal n As Integer) As Byte()
        Dim b(n) As Byte
        b(0) = Address
        b(1) = &H83
        b(2) = FrameType
        Return b
    End Function

    ''' <summary>Received frames, sized to the length the listener accepts (R.CopyTo or ReDim Preserve R(UBound(CommandX))).</summary>
    Public Command0(15) As Byte
    Public Command9(11) As Byte
    Public Command10(10) As Byte
    Public Command11(10) As Byte
    Public Command12(7) As Byte
    Public Command13(7) As Byte
    ''' <summary>Copies painted by PaintBIU1-4, which read up to byte 10.</summary>
    Public Command10_18(10) As Byte
    Public Command11_18(10) As Byte
    Public Command12_18(10) As Byte
    Public Command13_18(10) As Byte
    Public Command24(3) As Byte
    Public Command25(3) As Byte
    Public Command26(3) As Byte
    Public Command27(3) As Byte
    Public Command50(6) As Byte
    ''' <summary>ReDim'd to each frame by the listener.</summary>
    Public Command51_1(), Command51_3(), Command51_4(), Command51_5(), Command51_6(), Command51_7() As Byte
    Public Command51_9(), Command51_10(), Command51_11(), Command51_12(), Command51_13(), Command51_20() As Byte
    Public Command54(3) As Byte
    ''' <summary>Last block number asked for with &amp;H36, by address.</summary>
    Public Command54_BlockNumber(&H14) As Byte
    Public Command55_1(18), Command55_3(18), Command55_4(18), Command55_5(18), Command55_6(18), Command55_7(18) As Byte
    Public Command55_9(18), Command55_10(18), Command55_11(18), Command55_12(18), Command55_13(18), Command55_20(18) As Byte
    ''' <summary>Longest frame the length check accepts: 3 + 255 items of 2 (&amp;H38) or 7 (&amp;H39) bytes.</summary>
    Public Command56(3 + 255 * 2) As Byte
    Public Command57(3 + 255 * 7) As Byte
    Public Command61(15) As Byte
    Public Command62(3) As Byte
    Public Command66(9) As Byte
    Public Command67(15) As Byte
    Public Command81(15) As Byte
    Public Command83(15) As Byte

    ''' <summary>Set by the listener when a frame is stored, cleared by TimerCuReceiver.</summary>
    Public Command0Ready, Command1Ready, Command3Ready, Command9Ready, Command10Ready, Command11Ready, Command12Ready, Command13Ready As Boolean
    Public Command18Ready, Command20Ready, Command21Ready, Command22Ready, Command23Ready, Command24Ready, Command25Ready, Command26Ready, Command27Ready As Boolean
    Public Command30Ready, Command40Ready, Command50Ready, Command56Ready, Command57Ready, Command61Ready, Command62Ready As Boolean
    Public Command66Ready, Command67Ready, Command81Ready, Command83Ready As Boolean
    Public Command51_1Ready, Command51_3Ready, Command51_4Ready, Command51_5Ready, Command51_6Ready, Command51_7Ready As Boolean
    Public Command51_9Ready, Command51_10Ready, Command51_11Ready, Command51_12Ready, Command51_13Ready, Command51_20Ready As Boolean
    Public Command55_1Ready, Command55_3Ready, Command55_4Ready, Command55_5Ready, Command55_6Ready, Command55_7Ready As Boolean
    Public Command55_9Ready, Command55_10Ready, Command55_11Ready, Command55_12Ready, Command55_13Ready, Command55_20Ready As Boolean

    ''' <summary>TS2 replies (address &amp;H10 = MMU, BIU 0-3 and 8-11), sized to the highest byte their builders write.</summary>
    Public Response0 As Byte() = NewFrame(&H10, &H80, 2)
    Public Response1 As Byte() = NewFrame(&H10, &H81, 12)
    Public Response3 As Byte() = NewFrame(&H10, &H83, 20)
    Public Response10 As Byte() = NewFrame(&H0, &H8A, 7)
    Public Response10_PM As Byte() = NewFrame(&H0, &H8A, 7)
    Public Response11 As Byte() = NewFrame(&H1, &H8B, 7)
    Public Response11_PM As Byte() = NewFrame(&H1, &H8B, 7)
    Public Response12 As Byte() = NewFrame(&H2, &H8C, 7)
    Public Response12_PM As Byte() = NewFrame(&H2, &H8C, 7)
    Public Response13 As Byte() = NewFrame(&H3, &H8D, 7)
    Public Response13_PM As Byte() = NewFrame(&H3, &H8D, 7)
    Public Response20 As Byte() = NewFrame(&H8, &H94, 38)
    Public Response21 As Byte() = NewFrame(&H9, &H95, 38)
    Public Response22 As Byte() = NewFrame(&HA, &H96, 38)
    Public Response23 As Byte() = NewFrame(&HB, &H97, 38)
    Public Response24 As Byte() = NewFrame(&H8, &H98, 18)
    Public Response25 As Byte() = NewFrame(&H9, &H99, 18)
    Public Response26 As Byte() = NewFrame(&HA, &H9A, 18)
    Public Response27 As Byte() = NewFrame(&HB, &H9B, 18)
    Public Response40 As Byte() = NewFrame(&H10, &HA8, 2)

    ''' <summary>SIU replies per address; byte 0 must be the address (AddMC picks its counter by it). 49: AddMC at 6-9; 52/53: data 3-10; 54: status 5 and AddMC 6-9 before the first ReDim.</summary>
    Public Response49_1 As Byte() = NewFrame(1, &HB1, 9)
    Public Response49_3 As Byte() = NewFrame(3, &HB1, 9)
    Public Response49_4 As Byte() = NewFrame(4, &HB1, 9)
    Public Response49_5 As Byte() = NewFrame(5, &HB1, 9)
    Public Response49_6 As Byte() = NewFrame(6, &HB1, 9)
    Public Response49_7 As Byte() = NewFrame(7, &HB1, 9)
    Public Response49_9 As Byte() = NewFrame(9, &HB1, 9)
    Public Response49_10 As Byte() = NewFrame(10, &HB1, 9)
    Public Response49_11 As Byte() = NewFrame(11, &HB1, 9)
    Public Response49_12 As Byte() = NewFrame(12, &HB1, 9)
    Public Response49_13 As Byte() = NewFrame(13, &HB1, 9)
    Public Response49_20 As Byte() = NewFrame(20, &HB1, 9)
    Public Response50 As Byte() = NewFrame(0, &HB2, 2)
    Public Response51 As Byte() = NewFrame(0, &HB3, 2)
    Public Response52_1 As Byte() = NewFrame(1, &HB4, 10)
    Public Response52_3 As Byte() = NewFrame(3, &HB4, 10)
    Public Response52_4 As Byte() = NewFrame(4, &HB4, 10)
    Public Response52_5 As Byte() = NewFrame(5, &HB4, 10)
    Public Response52_6 As Byte() = NewFrame(6, &HB4, 10)
    Public Response52_7 As Byte() = NewFrame(7, &HB4, 10)
    Public Response52_9 As Byte() = NewFrame(9, &HB4, 10)
    Public Response52_10 As Byte() = NewFrame(10, &HB4, 10)
    Public Response52_11 As Byte() = NewFrame(11, &HB4, 10)
    Public Response52_12 As Byte() = NewFrame(12, &HB4, 10)
    Public Response52_13 As Byte() = NewFrame(13, &HB4, 10)
    Public Response52_20 As Byte() = NewFrame(20, &HB4, 10)
    Public Response52_PM As Byte() = NewFrame(0, &HB4, 10)
    Public Response52_1_Previous(10), Response52_3_Previous(10), Response52_5_Previous(10), Response52_6_Previous(10) As Byte
    Public Response52_7_Previous(10), Response52_9_Previous(10), Response52_10_Previous(10), Response52_11_Previous(10) As Byte
    Public Response52_12_Previous(10), Response52_13_Previous(10), Response52_20_Previous(10) As Byte
    Public Response53_1 As Byte() = NewFrame(1, &HB5, 10)
    Public Response53_3 As Byte() = NewFrame(3, &HB5, 10)
    Public Response53_4 As Byte() = NewFrame(4, &HB5, 10)
    Public Response53_5 As Byte() = NewFrame(5, &HB5, 10)
    Public Response53_6 As Byte() = NewFrame(6, &HB5, 10)
    Public Response53_7 As Byte() = NewFrame(7, &HB5, 10)
    Public Response53_9 As Byte() = NewFrame(9, &HB5, 10)
    Public Response53_10 As Byte() = NewFrame(10, &HB5, 10)
    Public Response53_11 As Byte() = NewFrame(11, &HB5, 10)
    Public Response53_12 As Byte() = NewFrame(12, &HB5, 10)
    Public Response53_13 As Byte() = NewFrame(13, &HB5, 10)
    Public Response53_20 As Byte() = NewFrame(20, &HB5, 10)
    Public Response53_PM As Byte() = NewFrame(0, &HB5, 10)
    Public Response54_1 As Byte() = NewFrame(1, &HB6, 9)
    Public Response54_3 As Byte() = NewFrame(3, &HB6, 9)
    Public Response54_4 As Byte() = NewFrame(4, &HB6, 9)
    Public Response54_5 As Byte() = NewFrame(5, &HB6, 9)
    Public Response54_6 As Byte() = NewFrame(6, &HB6, 9)
    Public Response54_7 As Byte() = NewFrame(7, &HB6, 9)
    Public Response54_9 As Byte() = NewFrame(9, &HB6, 9)
    Public Response54_10 As Byte() = NewFrame(10, &HB6, 9)
    Public Response54_11 As Byte() = NewFrame(11, &HB6, 9)
    Public Response54_12 As Byte() = NewFrame(12, &HB6, 9)
    Public Response54_13 As Byte() = NewFrame(13, &HB6, 9)
    Public Response54_20 As Byte() = NewFrame(20, &HB6, 9)
    Public Response55_1 As Byte() = NewFrame(1, &HB7, 2)
    Public Response55_3 As Byte() = NewFrame(3, &HB7, 2)
    Public Response55_4 As Byte() = NewFrame(4, &HB7, 2)
    Public Response55_5 As Byte() = NewFrame(5, &HB7, 2)
    Public Response55_6 As Byte() = NewFrame(6, &HB7, 2)
    Public Response55_7 As Byte() = NewFrame(7, &HB7, 2)
    Public Response55_9 As Byte() = NewFrame(9, &HB7, 2)
    Public Response55_10 As Byte() = NewFrame(10, &HB7, 2)
    Public Response55_11 As Byte() = NewFrame(11, &HB7, 2)
    Public Response55_12 As Byte() = NewFrame(12, &HB7, 2)
    Public Response55_13 As Byte() = NewFrame(13, &HB7, 2)
    Public Response55_20 As Byte() = NewFrame(20, &HB7, 2)
    Public Response55_PM As Byte() = NewFrame(0, &HB7, 2)
    Public Response56 As Byte() = NewFrame(0, &HB8, 7)
    Public Response57 As Byte() = NewFrame(0, &HB9, 2)
    Public Response58 As Byte() = NewFrame(0, &HBA, 3)
    Public Response59 As Byte() = NewFrame(0, &HBB, 2)
    Public Response60 As Byte() = NewFrame(0, &HBC, 3)
    Public Response80siu As Byte() = NewFrame(0, &HD0, 2)

    ''' <summary>CMU replies (address &amp;HF). 65/82 carry the 512 datakey bytes from byte 3; 61/67/81/83 are filled from byte 3 by the GenerateResponse routines (length not in the code).</summary>
    Public Response61 As Byte() = NewFrame(&HF, &HBD, 20)
    Public Response62 As Byte() = NewFrame(&HF, &HBE, 2)
    Public Response65 As Byte() = NewFrame(&HF, &HC1, 514)
    Public Response67 As Byte() = NewFrame(&HF, &HC3, 20)
    Public Response80CmuIts As Byte() = NewFrame(&HF, &HD0, 2)
    Public Response80CmuAtc As Byte() = NewFrame(&HF, &HD0, 2)
    Public Response81 As Byte() = NewFrame(&HF, &HD1, 20)
    Public Response82 As Byte() = NewFrame(&HF, &HD2, 514)
    Public Response83 As Byte() = NewFrame(&HF, &HD3, 20)

    ''' <summary>Input transitions per SIU address, taken by the &amp;H36 reply.</summary>
    Public TransitionBuffer1 As New List(Of TransitionRecord)
    Public TransitionBuffer3 As New List(Of TransitionRecord)
    Public TransitionBuffer4 As New List(Of TransitionRecord)
    Public TransitionBuffer5 As New List(Of TransitionRecord)
    Public TransitionBuffer6 As New List(Of TransitionRecord)
    Public TransitionBuffer7 As New List(Of TransitionRecord)
    Public TransitionBuffer9 As New List(Of TransitionRecord)
    Public TransitionBuffer10 As New List(Of TransitionRecord)
    Public TransitionBuffer11 As New List(Of TransitionRecord)
    Public TransitionBuffer12 As New List(Of TransitionRecord)
    Public TransitionBuffer13 As New List(Of TransitionRecord)
    Public TransitionBuffer20 As New List(Of TransitionRecord)
    ''' <summary>Transition enable bits set by &amp;H33: bit n (up to 127) at byte 3 + n \ 8.</summary>
    Public TransitionEnable1(18), TransitionEnable3(18), TransitionEnable5(18), TransitionEnable6(18), TransitionEnable7(18), TransitionEnable9(18) As Byte
    Public TransitionEnable10(18), TransitionEnable11(18), TransitionEnable12(18), TransitionEnable13(18), TransitionEnable20(18) As Byte
    ''' <summary>Millisecond counters per SIU address (BIU 9-12 use 9-12), loaded by &amp;H32.</summary>
    Public MillisecondCounter_1, MillisecondCounter_3, MillisecondCounter_5, MillisecondCounter_6, MillisecondCounter_7, MillisecondCounter_9 As Long
    Public MillisecondCounter_10, MillisecondCounter_11, MillisecondCounter_12, MillisecondCounter_13, MillisecondCounter_20 As Long

    ''' <summary>Override masks logged as CHK records and mirrored back by BiuSetChkBoxes / SiuSetChkBoxes, which select the unit by byte 0.</summary>
    Public CheckBiu1 As Byte() = NewFrame(&H0, &H8A, 9)
    Public CheckBiu2 As Byte() = NewFrame(&H1, &H8B, 9)
    Public CheckBiu3 As Byte() = NewFrame(&H2, &H8C, 9)
    Public CheckBiu4 As Byte() = NewFrame(&H3, &H8D, 9)
    Public CheckBiu9 As Byte() = NewFrame(&H8, &H94, 6)
    Public CheckBiu10 As Byte() = NewFrame(&H9, &H95, 6)
    Public CheckBiu11 As Byte() = NewFrame(&HA, &H96, 6)
    Public CheckBiu12 As Byte() = NewFrame(&HB, &H97, 6)
    Public CheckSiu1 As Byte() = NewFrame(9, &HB4, 10)
    Public CheckSiu2 As Byte() = NewFrame(10, &HB4, 10)
    Public CheckSiu3 As Byte() = NewFrame(11, &HB4, 10)
    Public CheckSiu4 As Byte() = NewFrame(12, &HB4, 10)
    Public CheckSiu5 As Byte() = NewFrame(13, &HB4, 10)
    Public CheckSiuOut1 As Byte() = NewFrame(1, &HB4, 10)
    Public CheckSiuOut2 As Byte() = NewFrame(3, &HB4, 10)
    Public CheckSiuOut4 As Byte() = NewFrame(4, &HB4, 10)
    Public CheckSiuOut5 As Byte() = NewFrame(5, &HB4, 10)
    Public CheckSiuOut6 As Byte() = NewFrame(6, &HB4, 10)
    Public CheckSiuOut7 As Byte() = NewFrame(7, &HB4, 10)

#End Region

End Module
