Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class FrmCMU
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents picSignalOffG14 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffR13 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffY13 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffG13 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffR12 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffY12 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffG12 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffR11 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffY11 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffG11 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffR10 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffY10 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffG10 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffR9 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffY9 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffG9 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffR8 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffY8 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffG8 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffR7 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffY7 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffG7 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffR6 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffY6 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffG6 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffR5 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffY5 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffG5 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffR4 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffY4 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffG4 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffR3 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffY3 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffG3 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffR2 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffY2 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffG2 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffR1 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffY1 As System.Windows.Forms.PictureBox
    Friend WithEvents picSignalOffG1 As System.Windows.Forms.PictureBox
    Friend WithEvents CMUFaultLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents chkLogTrigger As System.Windows.Forms.CheckBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents ConfigureLogicToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents chkReplayTrigger As System.Windows.Forms.CheckBox
    Friend WithEvents TimerTrigger As System.Windows.Forms.Timer
    Friend WithEvents ConfigureMMU2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnitDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PermissivesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedFailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DualIndicationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripCMUDarkMap As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripCMUControl1Status As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripCMUControl2Status As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripCMULsFlash As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ChannelDisableToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMMULsFlash As System.Windows.Forms.ToolStripStatusLabel

#Region "Declarations"
    ''' <summary>
    ''' Caption text longer than 50 characters is meant to be cut to this length, so long monitor
    ''' names fit the title bar.
    ''' </summary>
    Private Const cTitleLength As Integer = 50 'Limit length of Form's titlebar
    ''' <summary>
    ''' At 50 ms per tick, one second is 1000 / 50 = 20 cycles. Counters kept in ticks scale by
    ''' this, so changing the cycle changes every tick-based duration. ConflictStuckTimer is noted
    ''' as counting seconds instead.
    ''' </summary>
    Private Const cCmuCycle As Integer = 50 'CMU Timer Cycle, mSec
    ''' <summary>
    ''' Each of these bitmaps keeps one bit per channel. A ULong has 64 bits, so 32 channels use at
    ''' most half of it.
    ''' </summary>
    Public RedChStatus As ULong 'Red Channels Status Bitmap
    Public YelChStatus As ULong 'Yellow Channels Status Bitmap
    Public GrnChStatus As ULong 'Green Channels Status Bitmap
    Public Fault As FaultType 'CMU status fault bits
    Public FaultStatus As ULong 'General Fault Status
    Public CmuMaxChannel As Integer 'Maximum configured channels on the CMU unit
    Public MonitorName As String 'Monitor name for CMU form caption
    Private FyaMaxChannel As Integer 'Maximum configured field phase

    Private HdspChEnable As ULong 'Monitor HDSP1429 enable switch
    Private PreviousCmuReset As Boolean 'Prevoius CMU reset
    Private MinFlashCount As Integer 'Minimum flash counter
    Private ActiveHvVoltage As Integer 'Active high voltage signal
    Private Const cActiveCurrent As Integer = 100 'Low level for LED current in the RYGVDL module
    ''' <summary>
    ''' A Date field is Date.MinValue until a value is assigned, so that value can mean no fault
    ''' time has been recorded yet.
    ''' </summary>
    Private CmuFaultTime As Date 'timestamp for CMU Fault
    ''' <summary>
    ''' Arrays declared without bounds, like this one and the timer, mask and timestamp arrays
    ''' below, stay Nothing until sized with ReDim. Indexing one before that throws a
    ''' NullReferenceException.
    ''' </summary>
    Public ConflictMap() As ULong
    Private ConflictTimer As Integer 'MMU conflict timer
    Private ConflictTrapTimer As Integer 'Conflict trap timer
    Private ConflictStuckTimer() As Integer 'Conflict stuck timer in seconds
    Private ConflictGaTimer() As Integer
    'Loss of signal variables.
    Public LosEnable As ULong 'Internal enable of the LOS register
    Private LosDarkMap() As ULong 'Loss of signal map
    Private LosTimer() As Integer 'Loss of signal timers for each channel
    ''' <summary>
    ''' As a Byte this ranges from 0 to 255, so it can index at most 256 entries of LosDarkMap. Any
    ''' wrap-around has to happen before the value passes 255, or the conversion back to Byte
    ''' overflows.
    ''' </summary>
    Public LosDarkMapPointer As Byte 'Pointer to the oldest byte of the LOS map

    Private MultipleTimer() As Integer 'Multiple indication timer
    Public GYEnable As ULong 'Internal enable for Green+Yellow
    Public YREnable As ULong 'Internal enable for Yellow+Red
    Public GREnable As ULong 'Internal enable for Green+Red
    'Clearance variables
    Public ClearanceEnable As ULong 'Internal enable for the clearance function
    Private ClearanceTime() As Date 'Timestamps for the clearance function
    ''' <summary>
    ''' This is saved between cycles so the current red bitmap can be compared with it. Resetting it
    ''' between cycles loses that comparison.
    ''' </summary>
    Private RedPreviousState As ULong 'Saves the state of the red channel from last
    ''' <summary>
    ''' YellowTimer sits between RedPreviousState and the rest of that field's comment. The comment
    ''' line just below this declaration still belongs to RedPreviousState.
    ''' </summary>
    Private YellowTimer() As Integer 'Holds the timer information for all Yellow Channels
    ' time an All Red State was detected
    Public ClearanceGGEnable As ULong 'Internal enable for the clearance function
    Private ClearanceGGTime() As Date 'Timestamps for the clearance function
    ''' <summary>
    ''' This is kept between cycles for the same comparison on the green bitmap.
    ''' </summary>
    Private GreenPreviousState As ULong 'Saves the state of the green

    Private FyaOLPMask() As ULong 'Field phase extraction of the OL parameter
    Private FyaGaMask() As ULong ' Field phase extraction of GA information
    Private FyaOPPMask() As ULong   ' Field phase extraction of OL information
    'Field phase single byte parameters
    Private FyaOlpParam() As Byte 'Flags for the OL parameter
    ''' <summary>
    ''' FyaOlpParam holds one flag byte per field phase. This mask selects bit 5, value 32, and
    ''' bFyaStuckEnable selects bit 6, value 64. Both are tested on the same byte, so they must stay
    ''' different bits.
    ''' </summary>
    Private Const bFyaChEnable As Integer = 1 << 5 'Bit mask for channel enable
    Private Const bFyaStuckEnable As Integer = 1 << 6 'Bit mask for stuck ped
    Private FyaGaParam() As Byte
    ''' <summary>
    ''' This has the same value, 64, as bFyaStuckEnable. It applies only to FyaGaParam bytes, a
    ''' different array, so the two do not clash. Keep each mask paired with its own array when
    ''' adding flags.
    ''' </summary>
    Private Const bFyaRyEnable As Integer = 1 << 6 'Bit mask for ryg enable
    Private FyaOppParam() As Byte
    ''' <summary>
    ''' This is also 64, and it applies only to FyaOppParam bytes. Moving it to another array would
    ''' overlap the bit-6 masks above.
    ''' </summary>
    Private Const bFyaTrapEnable As Integer = 1 << 6 'Bit mask for trap enable
    ''' <summary>
    ''' A Byte holds eight flag bits, so this field can flag no more than eight field phases. More
    ''' phases would need a wider type.
    ''' </summary>
    Private FyaYflags As Byte 'Bit mapped flags for all phases
    Private YellowDisable As ULong 'Holds the Disabled channels for Ganging

    ''' <summary>
    ''' Per its comment this holds 900 bytes once sized. Code reading a fixed offset relies on the
    ''' array having reached that length.
    ''' </summary>
    Private AmuConfig() As Byte 'AMU configuartion information (900 byte)
    Public SB1Timer As Integer 'SB1 Timer
    ''' <summary>
    ''' This is an array of timestamps kept with SB1FaultCount. Its size must cover the count if
    ''' each event gets an entry.
    ''' </summary>
    Public SB1Date() As Date 'SB1 Timestamp array
    Public SB1FaultCount As Integer 'SB1 Event Counter
    ''' <summary>
    ''' This keeps the WDT state from the previous cycle so the current state can be compared with
    ''' it.
    ''' </summary>
    Private PrevWdtState As Boolean 'Previous state of the WDT
    Private WdtTimer As Integer 'Counter for the WDT
    Public MMUMinFlash As Integer 'Minimum Flash Counter
    Public MmuCvmLatch As Boolean 'MMU CVM Latch 
    Public MmuFyaMode As MmuFyaType 'MMU Field phase conflict mode status
    ''' <summary>
    ''' This is an Integer, unlike the ULong channel bitmaps. With bit 31 set its value is negative,
    ''' and under Option Strict Off an implicit conversion of a negative value to ULong throws an
    ''' OverflowException.
    ''' </summary>
    Public MmuFyaEnable As Integer 'Bit mask for user enabled field phases
    ''' <summary>
    ''' This is also an Integer bit mask, so the same sign rule applies when it is combined with
    ''' ULong values.
    ''' </summary>
    Public MmuFyaRyEnable As Integer '(MMU Red Fault) conflict field phases
    Public MmuFyaRateDetect As Boolean 'MMU Rate Field phase status
    Public MmuFyaTrapDetect As Boolean 'MMU Trap field phase detect
    Public LsFlashStatus As Boolean
    ''' <summary>
    ''' This is the top bit of a byte, value 128.
    ''' </summary>
    Private Const cLsFlash As Integer = 1 << 7 'Bit mask for LS flash status

    'MMU2 Config Data
    Public CFGBuffer() As Byte 'Configuration information for the MMU 2032
    ''' <summary>
    ''' There is one bit per channel, as in the signal bitmaps, so the 32 channels fit in the ULong.
    ''' </summary>
    Public Mmu2ChDisable As ULong   'MMU 2032 Channel disbale

    ''' <summary>
    ''' This is declared As Object, so with Option Strict Off its member calls bind at run time. A
    ''' misspelled member still compiles and fails only when the call runs.
    ''' </summary>
    Public b_MMULsFlash As Object 'CMU Form object pointer
    'Monitor Key Data variables
    Private Const cmdMonitorKeyStatus As Integer = 1 'READ_KEY_STATUS (1)
    Private Const cmdMonitorKeyStatuslength As Integer = 3 'READ_KEY_STATUS (1)
    Private Const rspMonitorKeyStatuslength As Integer = 9 'READ_KEY_STATUS (1)
    Private Const cmdMonitorKeyReadPage As Integer = 2 'Read the Data key (2)
    Private Const cmdMonitorKeyReadPagelength As Integer = 5 'READ_KEY_PAGE (2)
    ''' <summary>
    ''' This is the reply length for a page read. It is much longer than the 9-byte status reply, so
    ''' a receive buffer sized for status alone would be too short.
    ''' </summary>
    Private Const rspMonitorKeyReadPagelength As Integer = 38

    Public DatakeyBuffer() As Byte 'Datakey information
    Public ReadDatakeyBuffer() As Byte 'Datakey reading
    Public DatakeyValid As Boolean 'Datakey valid switch

    Public MonitorKeyPortName As String 'Holds the name of a port for Monitor Key
    Public MonitorkeyRxTimeout As Boolean 'Timeout response from the datakey
    ''' <summary>
    ''' This frame is filled from replies of either command, so its usable length depends on which
    ''' command is in flight.
    ''' </summary>
    Private MonitorKeyResponseFrame() As Byte 'Response frame of the monitor key
    Public MonitorKeyFrameDone As Boolean 'Monitor Key Reply is complete
    Public MonitorKeyFrameValid As Boolean 'Monitor Key Frame is valid
    Public MonitorKeyConnectionStatus As Boolean 'Monitor Key Port Connection Status
    Private MonitorKeyFrame() As Byte 'Transmit frame for the Monitor key

    Private Const cATCversion As Integer = 32 'CMU firmware compatible to the ATC 32 SD band format
    Private Const cITSversion As Integer = 1  'CMU firmware compatible to the ITS standard file format
    Private Const c2018version As Integer = 129 'CMU firmware compatible to the EIA 2018 standard, BIU firmware version 2.1.0.X
#End Region
End Class
