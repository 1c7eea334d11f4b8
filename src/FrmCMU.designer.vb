Partial Class FrmCMU
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCMU))
        Me.txtFault = New System.Windows.Forms.TextBox()
        Me.lblFault = New System.Windows.Forms.Label()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.TimerCMU = New System.Windows.Forms.Timer(Me.components)
        Me.StatusStripCMU = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusCMUEnable = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripCMUDarkMap = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBarMonitorKey = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripCMUControl1Status = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripCMUControl2Status = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripCMULsFlash = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripMMULsFlash = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStripCMU = New System.Windows.Forms.MenuStrip()
        Me.CMUToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnableCMUToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ConfigureLogicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DatakeyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpenDatakeyFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Recent1DKToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Recent2DKToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Recent3DKToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Recent4DKToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Recent5DKToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ReadDatakeyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfigureMMU2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnitDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PermissivesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedFailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DualIndicationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChannelDisableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMUFaultLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMUConfigurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMUSignalSequenceLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BgwMonitorKey = New System.ComponentModel.BackgroundWorker()
        Me.TimerMonitorKeyRxTimeout = New System.Windows.Forms.Timer(Me.components)
        Me.TimerMinFlash = New System.Windows.Forms.Timer(Me.components)
        Me.TimerStartupCall = New System.Windows.Forms.Timer(Me.components)
        Me.chkLocalFlashInput = New System.Windows.Forms.CheckBox()
        Me.chkDisableSB1 = New System.Windows.Forms.CheckBox()
        Me.grpChannel = New System.Windows.Forms.GroupBox()
        Me.picSignalOffR32 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffY32 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffG32 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffR31 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffY31 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffG31 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffR30 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffY30 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffG30 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffR29 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffY29 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffG29 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffR28 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffY28 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffG28 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffR27 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffY27 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffG27 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffR26 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffY26 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffG26 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffR25 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffY25 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffG25 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffR24 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffY24 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffG24 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffR23 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffY23 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffG23 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffR22 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffY22 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffG22 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffR21 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffY21 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffG21 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffR20 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffY20 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffG20 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffR19 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffY19 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffG19 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffR18 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffY18 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffG18 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffR17 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffY17 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffG17 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffR16 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffY16 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffG16 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffR15 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffY15 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffG15 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffR14 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffY14 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffG14 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffR13 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffY13 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffG13 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffR12 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffY12 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffG12 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffR11 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffY11 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffG11 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffR10 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffY10 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffG10 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffR9 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffY9 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffG9 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffR8 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffY8 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffG8 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffR7 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffY7 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffG7 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffR6 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffY6 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffG6 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffR5 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffY5 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffG5 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffR4 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffY4 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffG4 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffR3 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffY3 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffG3 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffR2 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffY2 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffG2 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffR1 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffY1 = New System.Windows.Forms.PictureBox()
        Me.picSignalOffG1 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnR32 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnY32 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnG32 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnR31 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnY31 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnG31 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnR30 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnY30 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnG30 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnR29 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnY29 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnG29 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnR28 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnY28 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnG28 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnR27 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnY27 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnG27 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnR26 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnY26 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnG26 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnR25 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnY25 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnG25 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnR24 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnY24 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnG24 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnR23 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnY23 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnG23 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnR22 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnY22 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnG22 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnR21 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnY21 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnG21 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnR20 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnY20 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnG20 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnR19 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnY19 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnG19 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnR18 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnY18 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnG18 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnR17 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnY17 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnG17 = New System.Windows.Forms.PictureBox()
        Me.lblCh30 = New System.Windows.Forms.Label()
        Me.lblCh29 = New System.Windows.Forms.Label()
        Me.lblCh28 = New System.Windows.Forms.Label()
        Me.lblCh27 = New System.Windows.Forms.Label()
        Me.lblCh22 = New System.Windows.Forms.Label()
        Me.lblCh21 = New System.Windows.Forms.Label()
        Me.lblCh20 = New System.Windows.Forms.Label()
        Me.lblCh19 = New System.Windows.Forms.Label()
        Me.lblCh32 = New System.Windows.Forms.Label()
        Me.lblCh26 = New System.Windows.Forms.Label()
        Me.lblCh31 = New System.Windows.Forms.Label()
        Me.lblCh25 = New System.Windows.Forms.Label()
        Me.lblCh24 = New System.Windows.Forms.Label()
        Me.lblCh23 = New System.Windows.Forms.Label()
        Me.lblCh18 = New System.Windows.Forms.Label()
        Me.lblCh17 = New System.Windows.Forms.Label()
        Me.picSignalOnR16 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnY16 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnG16 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnR15 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnY15 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnG15 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnR14 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnY14 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnG14 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnR13 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnY13 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnG13 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnR12 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnY12 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnG12 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnR11 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnY11 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnG11 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnR10 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnY10 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnG10 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnR9 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnY9 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnG9 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnR8 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnY8 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnG8 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnR7 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnY7 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnG7 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnR6 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnY6 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnG6 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnR5 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnY5 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnG5 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnR4 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnY4 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnG4 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnR3 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnY3 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnG3 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnR2 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnY2 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnG2 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnR1 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnY1 = New System.Windows.Forms.PictureBox()
        Me.picSignalOnG1 = New System.Windows.Forms.PictureBox()
        Me.lblCh14 = New System.Windows.Forms.Label()
        Me.lblCh13 = New System.Windows.Forms.Label()
        Me.lblCh12 = New System.Windows.Forms.Label()
        Me.lblCh11 = New System.Windows.Forms.Label()
        Me.lblCh6 = New System.Windows.Forms.Label()
        Me.lblCh5 = New System.Windows.Forms.Label()
        Me.lblCh4 = New System.Windows.Forms.Label()
        Me.lblCh3 = New System.Windows.Forms.Label()
        Me.lblCh16 = New System.Windows.Forms.Label()
        Me.lblCh10 = New System.Windows.Forms.Label()
        Me.lblCh15 = New System.Windows.Forms.Label()
        Me.lblCh9 = New System.Windows.Forms.Label()
        Me.lblCh8 = New System.Windows.Forms.Label()
        Me.lblCh7 = New System.Windows.Forms.Label()
        Me.lblCh2 = New System.Windows.Forms.Label()
        Me.lblCh1 = New System.Windows.Forms.Label()
        Me.chkLogTrigger = New System.Windows.Forms.CheckBox()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.chkReplayTrigger = New System.Windows.Forms.CheckBox()
        Me.TimerTrigger = New System.Windows.Forms.Timer(Me.components)
        Me.StatusStripCMU.SuspendLayout()
        Me.MenuStripCMU.SuspendLayout()
        Me.grpChannel.SuspendLayout()
        CType(Me.picSignalOffR32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffR31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffR30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffR29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffR28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffR27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffR26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffR25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffR24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffR23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffR22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffR21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffR20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffR19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffR18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffR17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffR16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffR15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffR14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffR13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffR12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffR11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffR10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffR9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffR8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffR7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffR6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffR5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffR4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffR3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffR2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffR1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtFault
        '
        Me.txtFault.BackColor = System.Drawing.SystemColors.Control
        Me.txtFault.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFault.Location = New System.Drawing.Point(95, 39)
        Me.txtFault.MaxLength = 20
        Me.txtFault.Name = "txtFault"
        Me.txtFault.ReadOnly = True
        Me.txtFault.Size = New System.Drawing.Size(236, 20)
        Me.txtFault.TabIndex = 40
        Me.txtFault.Text = "- No Fault -"
        Me.txtFault.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFault
        '
        Me.lblFault.AutoSize = True
        Me.lblFault.Location = New System.Drawing.Point(41, 42)
        Me.lblFault.Name = "lblFault"
        Me.lblFault.Size = New System.Drawing.Size(33, 13)
        Me.lblFault.TabIndex = 41
        Me.lblFault.Text = "Fault:"
        '
        'btnReset
        '
        Me.btnReset.Location = New System.Drawing.Point(370, 31)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(150, 34)
        Me.btnReset.TabIndex = 43
        Me.btnReset.Text = "Reset CMU"
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'TimerCMU
        '
        Me.TimerCMU.Interval = 50
        '
        'StatusStripCMU
        '
        Me.StatusStripCMU.BackColor = System.Drawing.SystemColors.ControlDark
        Me.StatusStripCMU.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusCMUEnable, Me.ToolStripCMUDarkMap, Me.ToolStripProgressBarMonitorKey, Me.ToolStripCMUControl1Status, Me.ToolStripCMUControl2Status, Me.ToolStripCMULsFlash, Me.ToolStripMMULsFlash})
        Me.StatusStripCMU.Location = New System.Drawing.Point(0, 220)
        Me.StatusStripCMU.Margin = New System.Windows.Forms.Padding(10, 0, 0, 10)
        Me.StatusStripCMU.Name = "StatusStripCMU"
        Me.StatusStripCMU.Size = New System.Drawing.Size(652, 24)
        Me.StatusStripCMU.TabIndex = 49
        '
        'ToolStripStatusCMUEnable
        '
        Me.ToolStripStatusCMUEnable.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToolStripStatusCMUEnable.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.ToolStripStatusCMUEnable.Name = "ToolStripStatusCMUEnable"
        Me.ToolStripStatusCMUEnable.Size = New System.Drawing.Size(97, 19)
        Me.ToolStripStatusCMUEnable.Text = "CMU = Disabled"
        '
        'ToolStripCMUDarkMap
        '
        Me.ToolStripCMUDarkMap.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.ToolStripCMUDarkMap.Name = "ToolStripCMUDarkMap"
        Me.ToolStripCMUDarkMap.Size = New System.Drawing.Size(76, 19)
        Me.ToolStripCMUDarkMap.Text = "Dark Map = "
        Me.ToolStripCMUDarkMap.Visible = False
        '
        'ToolStripProgressBarMonitorKey
        '
        Me.ToolStripProgressBarMonitorKey.Name = "ToolStripProgressBarMonitorKey"
        Me.ToolStripProgressBarMonitorKey.Size = New System.Drawing.Size(100, 18)
        Me.ToolStripProgressBarMonitorKey.Visible = False
        '
        'ToolStripCMUControl1Status
        '
        Me.ToolStripCMUControl1Status.Name = "ToolStripCMUControl1Status"
        Me.ToolStripCMUControl1Status.Size = New System.Drawing.Size(84, 19)
        Me.ToolStripCMUControl1Status.Text = "Control-1 = 0x"
        '
        'ToolStripCMUControl2Status
        '
        Me.ToolStripCMUControl2Status.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.ToolStripCMUControl2Status.Name = "ToolStripCMUControl2Status"
        Me.ToolStripCMUControl2Status.Size = New System.Drawing.Size(88, 19)
        Me.ToolStripCMUControl2Status.Text = "Control-2 = 0x"
        '
        'ToolStripCMULsFlash
        '
        Me.ToolStripCMULsFlash.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToolStripCMULsFlash.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStripCMULsFlash.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.ToolStripCMULsFlash.Name = "ToolStripCMULsFlash"
        Me.ToolStripCMULsFlash.Size = New System.Drawing.Size(61, 19)
        Me.ToolStripCMULsFlash.Text = "LS FLASH"
        Me.ToolStripCMULsFlash.Visible = False
        '
        'ToolStripMMULsFlash
        '
        Me.ToolStripMMULsFlash.Name = "ToolStripMMULsFlash"
        Me.ToolStripMMULsFlash.Size = New System.Drawing.Size(160, 19)
        Me.ToolStripMMULsFlash.Text = "CU Load Switch Flash = False"
        '
        'MenuStripCMU
        '
        Me.MenuStripCMU.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMUToolStripMenuItem, Me.DatakeyToolStripMenuItem, Me.ConfigureMMU2ToolStripMenuItem, Me.ViewToolStripMenuItem})
        Me.MenuStripCMU.Location = New System.Drawing.Point(0, 0)
        Me.MenuStripCMU.Name = "MenuStripCMU"
        Me.MenuStripCMU.Size = New System.Drawing.Size(652, 24)
        Me.MenuStripCMU.TabIndex = 50
        Me.MenuStripCMU.Text = "MenuStrip1"
        '
        'CMUToolStripMenuItem
        '
        Me.CMUToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnableCMUToolStripMenuItem, Me.ToolStripSeparator1, Me.ConfigureLogicToolStripMenuItem})
        Me.CMUToolStripMenuItem.Name = "CMUToolStripMenuItem"
        Me.CMUToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.CMUToolStripMenuItem.Text = "&CMU"
        '
        'EnableCMUToolStripMenuItem
        '
        Me.EnableCMUToolStripMenuItem.Name = "EnableCMUToolStripMenuItem"
        Me.EnableCMUToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.EnableCMUToolStripMenuItem.Text = "&Enable CMU"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(186, 6)
        '
        'ConfigureLogicToolStripMenuItem
        '
        Me.ConfigureLogicToolStripMenuItem.Name = "ConfigureLogicToolStripMenuItem"
        Me.ConfigureLogicToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ConfigureLogicToolStripMenuItem.Text = "&Configure CMU Logic"
        '
        'DatakeyToolStripMenuItem
        '
        Me.DatakeyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.OpenDatakeyFileToolStripMenuItem, Me.ToolStripMenuItem3, Me.Recent1DKToolStripMenuItem, Me.Recent2DKToolStripMenuItem, Me.Recent3DKToolStripMenuItem, Me.Recent4DKToolStripMenuItem, Me.Recent5DKToolStripMenuItem, Me.ToolStripMenuItem2, Me.ReadDatakeyToolStripMenuItem})
        Me.DatakeyToolStripMenuItem.Name = "DatakeyToolStripMenuItem"
        Me.DatakeyToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.DatakeyToolStripMenuItem.Text = "&Datakey"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(175, 6)
        '
        'OpenDatakeyFileToolStripMenuItem
        '
        Me.OpenDatakeyFileToolStripMenuItem.Name = "OpenDatakeyFileToolStripMenuItem"
        Me.OpenDatakeyFileToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.OpenDatakeyFileToolStripMenuItem.Text = "&Open Datakey File..."
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(175, 6)
        '
        'Recent1DKToolStripMenuItem
        '
        Me.Recent1DKToolStripMenuItem.Name = "Recent1DKToolStripMenuItem"
        Me.Recent1DKToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.Recent1DKToolStripMenuItem.Text = "Recent-1"
        Me.Recent1DKToolStripMenuItem.Visible = False
        '
        'Recent2DKToolStripMenuItem
        '
        Me.Recent2DKToolStripMenuItem.Name = "Recent2DKToolStripMenuItem"
        Me.Recent2DKToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.Recent2DKToolStripMenuItem.Text = "Recent-2"
        Me.Recent2DKToolStripMenuItem.Visible = False
        '
        'Recent3DKToolStripMenuItem
        '
        Me.Recent3DKToolStripMenuItem.Name = "Recent3DKToolStripMenuItem"
        Me.Recent3DKToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.Recent3DKToolStripMenuItem.Text = "Recent-3"
        Me.Recent3DKToolStripMenuItem.Visible = False
        '
        'Recent4DKToolStripMenuItem
        '
        Me.Recent4DKToolStripMenuItem.Name = "Recent4DKToolStripMenuItem"
        Me.Recent4DKToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.Recent4DKToolStripMenuItem.Text = "Recent-4"
        Me.Recent4DKToolStripMenuItem.Visible = False
        '
        'Recent5DKToolStripMenuItem
        '
        Me.Recent5DKToolStripMenuItem.Name = "Recent5DKToolStripMenuItem"
        Me.Recent5DKToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.Recent5DKToolStripMenuItem.Text = "Recent-5"
        Me.Recent5DKToolStripMenuItem.Visible = False
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(175, 6)
        '
        'ReadDatakeyToolStripMenuItem
        '
        Me.ReadDatakeyToolStripMenuItem.Name = "ReadDatakeyToolStripMenuItem"
        Me.ReadDatakeyToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.ReadDatakeyToolStripMenuItem.Text = "&Read Datakey"
        '
        'ConfigureMMU2ToolStripMenuItem
        '
        Me.ConfigureMMU2ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UnitDataToolStripMenuItem, Me.PermissivesToolStripMenuItem, Me.RedFailToolStripMenuItem, Me.DualIndicationToolStripMenuItem, Me.ClearanceToolStripMenuItem, Me.ChannelDisableToolStripMenuItem})
        Me.ConfigureMMU2ToolStripMenuItem.Name = "ConfigureMMU2ToolStripMenuItem"
        Me.ConfigureMMU2ToolStripMenuItem.Size = New System.Drawing.Size(111, 20)
        Me.ConfigureMMU2ToolStripMenuItem.Text = "Configure MMU2"
        Me.ConfigureMMU2ToolStripMenuItem.Visible = False
        '
        'UnitDataToolStripMenuItem
        '
        Me.UnitDataToolStripMenuItem.Name = "UnitDataToolStripMenuItem"
        Me.UnitDataToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.UnitDataToolStripMenuItem.Text = "Unit Data"
        '
        'PermissivesToolStripMenuItem
        '
        Me.PermissivesToolStripMenuItem.Name = "PermissivesToolStripMenuItem"
        Me.PermissivesToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.PermissivesToolStripMenuItem.Text = "Permissives"
        '
        'RedFailToolStripMenuItem
        '
        Me.RedFailToolStripMenuItem.Name = "RedFailToolStripMenuItem"
        Me.RedFailToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.RedFailToolStripMenuItem.Text = "Red Fail"
        '
        'DualIndicationToolStripMenuItem
        '
        Me.DualIndicationToolStripMenuItem.Name = "DualIndicationToolStripMenuItem"
        Me.DualIndicationToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.DualIndicationToolStripMenuItem.Text = "Dual Indication"
        '
        'ClearanceToolStripMenuItem
        '
        Me.ClearanceToolStripMenuItem.Name = "ClearanceToolStripMenuItem"
        Me.ClearanceToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.ClearanceToolStripMenuItem.Text = "Clearance"
        '
        'ChannelDisableToolStripMenuItem
        '
        Me.ChannelDisableToolStripMenuItem.Name = "ChannelDisableToolStripMenuItem"
        Me.ChannelDisableToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.ChannelDisableToolStripMenuItem.Text = "Channel Disable"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMUFaultLogToolStripMenuItem, Me.CMUConfigurationToolStripMenuItem, Me.CMUSignalSequenceLogToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ViewToolStripMenuItem.Text = "&View"
        '
        'CMUFaultLogToolStripMenuItem
        '
        Me.CMUFaultLogToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewLogToolStripMenuItem, Me.RefreshLogToolStripMenuItem, Me.SaveLogToolStripMenuItem, Me.ClearLogToolStripMenuItem})
        Me.CMUFaultLogToolStripMenuItem.Name = "CMUFaultLogToolStripMenuItem"
        Me.CMUFaultLogToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.CMUFaultLogToolStripMenuItem.Text = "CMU Fault Log"
        '
        'ViewLogToolStripMenuItem
        '
        Me.ViewLogToolStripMenuItem.Name = "ViewLogToolStripMenuItem"
        Me.ViewLogToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.ViewLogToolStripMenuItem.Text = "View Log"
        '
        'RefreshLogToolStripMenuItem
        '
        Me.RefreshLogToolStripMenuItem.Name = "RefreshLogToolStripMenuItem"
        Me.RefreshLogToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.RefreshLogToolStripMenuItem.Text = "Refresh Log"
        '
        'SaveLogToolStripMenuItem
        '
        Me.SaveLogToolStripMenuItem.Name = "SaveLogToolStripMenuItem"
        Me.SaveLogToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.SaveLogToolStripMenuItem.Text = "Save Log"
        '
        'ClearLogToolStripMenuItem
        '
        Me.ClearLogToolStripMenuItem.Name = "ClearLogToolStripMenuItem"
        Me.ClearLogToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.ClearLogToolStripMenuItem.Text = "Clear Log"
        '
        'CMUConfigurationToolStripMenuItem
        '
        Me.CMUConfigurationToolStripMenuItem.Enabled = False
        Me.CMUConfigurationToolStripMenuItem.Name = "CMUConfigurationToolStripMenuItem"
        Me.CMUConfigurationToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.CMUConfigurationToolStripMenuItem.Text = "CMU &Configuration"
        '
        'CMUSignalSequenceLogToolStripMenuItem
        '
        Me.CMUSignalSequenceLogToolStripMenuItem.Enabled = False
        Me.CMUSignalSequenceLogToolStripMenuItem.Name = "CMUSignalSequenceLogToolStripMenuItem"
        Me.CMUSignalSequenceLogToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.CMUSignalSequenceLogToolStripMenuItem.Text = "CMU &Signal Sequence Log"
        Me.CMUSignalSequenceLogToolStripMenuItem.Visible = False
        '
        'BgwMonitorKey
        '
        Me.BgwMonitorKey.WorkerSupportsCancellation = True
        '
        'TimerMonitorKeyRxTimeout
        '
        Me.TimerMonitorKeyRxTimeout.Interval = 300
        '
        'TimerMinFlash
        '
        '
        'TimerStartupCall
        '
        Me.TimerStartupCall.Interval = 500
        '
        'chkLocalFlashInput
        '
        Me.chkLocalFlashInput.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkLocalFlashInput.AutoSize = True
        Me.chkLocalFlashInput.Enabled = False
        Me.chkLocalFlashInput.Location = New System.Drawing.Point(11, 188)
        Me.chkLocalFlashInput.Name = "chkLocalFlashInput"
        Me.chkLocalFlashInput.Size = New System.Drawing.Size(71, 23)
        Me.chkLocalFlashInput.TabIndex = 51
        Me.chkLocalFlashInput.Text = "Local Flash"
        Me.chkLocalFlashInput.UseVisualStyleBackColor = True
        '
        'chkDisableSB1
        '
        Me.chkDisableSB1.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkDisableSB1.AutoSize = True
        Me.chkDisableSB1.Enabled = False
        Me.chkDisableSB1.Location = New System.Drawing.Point(532, 188)
        Me.chkDisableSB1.Name = "chkDisableSB1"
        Me.chkDisableSB1.Size = New System.Drawing.Size(108, 23)
        Me.chkDisableSB1.TabIndex = 52
        Me.chkDisableSB1.Text = "Disable SB#1 Fault"
        Me.chkDisableSB1.UseVisualStyleBackColor = True
        '
        'grpChannel
        '
        Me.grpChannel.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpChannel.Controls.Add(Me.picSignalOffR32)
        Me.grpChannel.Controls.Add(Me.picSignalOffY32)
        Me.grpChannel.Controls.Add(Me.picSignalOffG32)
        Me.grpChannel.Controls.Add(Me.picSignalOffR31)
        Me.grpChannel.Controls.Add(Me.picSignalOffY31)
        Me.grpChannel.Controls.Add(Me.picSignalOffG31)
        Me.grpChannel.Controls.Add(Me.picSignalOffR30)
        Me.grpChannel.Controls.Add(Me.picSignalOffY30)
        Me.grpChannel.Controls.Add(Me.picSignalOffG30)
        Me.grpChannel.Controls.Add(Me.picSignalOffR29)
        Me.grpChannel.Controls.Add(Me.picSignalOffY29)
        Me.grpChannel.Controls.Add(Me.picSignalOffG29)
        Me.grpChannel.Controls.Add(Me.picSignalOffR28)
        Me.grpChannel.Controls.Add(Me.picSignalOffY28)
        Me.grpChannel.Controls.Add(Me.picSignalOffG28)
        Me.grpChannel.Controls.Add(Me.picSignalOffR27)
        Me.grpChannel.Controls.Add(Me.picSignalOffY27)
        Me.grpChannel.Controls.Add(Me.picSignalOffG27)
        Me.grpChannel.Controls.Add(Me.picSignalOffR26)
        Me.grpChannel.Controls.Add(Me.picSignalOffY26)
        Me.grpChannel.Controls.Add(Me.picSignalOffG26)
        Me.grpChannel.Controls.Add(Me.picSignalOffR25)
        Me.grpChannel.Controls.Add(Me.picSignalOffY25)
        Me.grpChannel.Controls.Add(Me.picSignalOffG25)
        Me.grpChannel.Controls.Add(Me.picSignalOffR24)
        Me.grpChannel.Controls.Add(Me.picSignalOffY24)
        Me.grpChannel.Controls.Add(Me.picSignalOffG24)
        Me.grpChannel.Controls.Add(Me.picSignalOffR23)
        Me.grpChannel.Controls.Add(Me.picSignalOffY23)
        Me.grpChannel.Controls.Add(Me.picSignalOffG23)
        Me.grpChannel.Controls.Add(Me.picSignalOffR22)
        Me.grpChannel.Controls.Add(Me.picSignalOffY22)
        Me.grpChannel.Controls.Add(Me.picSignalOffG22)
        Me.grpChannel.Controls.Add(Me.picSignalOffR21)
        Me.grpChannel.Controls.Add(Me.picSignalOffY21)
        Me.grpChannel.Controls.Add(Me.picSignalOffG21)
        Me.grpChannel.Controls.Add(Me.picSignalOffR20)
        Me.grpChannel.Controls.Add(Me.picSignalOffY20)
        Me.grpChannel.Controls.Add(Me.picSignalOffG20)
        Me.grpChannel.Controls.Add(Me.picSignalOffR19)
        Me.grpChannel.Controls.Add(Me.picSignalOffY19)
        Me.grpChannel.Controls.Add(Me.picSignalOffG19)
        Me.grpChannel.Controls.Add(Me.picSignalOffR18)
        Me.grpChannel.Controls.Add(Me.picSignalOffY18)
        Me.grpChannel.Controls.Add(Me.picSignalOffG18)
        Me.grpChannel.Controls.Add(Me.picSignalOffR17)
        Me.grpChannel.Controls.Add(Me.picSignalOffY17)
        Me.grpChannel.Controls.Add(Me.picSignalOffG17)
        Me.grpChannel.Controls.Add(Me.picSignalOffR16)
        Me.grpChannel.Controls.Add(Me.picSignalOffY16)
        Me.grpChannel.Controls.Add(Me.picSignalOffG16)
        Me.grpChannel.Controls.Add(Me.picSignalOffR15)
        Me.grpChannel.Controls.Add(Me.picSignalOffY15)
        Me.grpChannel.Controls.Add(Me.picSignalOffG15)
        Me.grpChannel.Controls.Add(Me.picSignalOffR14)
        Me.grpChannel.Controls.Add(Me.picSignalOffY14)
        Me.grpChannel.Controls.Add(Me.picSignalOffG14)
        Me.grpChannel.Controls.Add(Me.picSignalOffR13)
        Me.grpChannel.Controls.Add(Me.picSignalOffY13)
        Me.grpChannel.Controls.Add(Me.picSignalOffG13)
        Me.grpChannel.Controls.Add(Me.picSignalOffR12)
        Me.grpChannel.Controls.Add(Me.picSignalOffY12)
        Me.grpChannel.Controls.Add(Me.picSignalOffG12)
        Me.grpChannel.Controls.Add(Me.picSignalOffR11)
        Me.grpChannel.Controls.Add(Me.picSignalOffY11)
        Me.grpChannel.Controls.Add(Me.picSignalOffG11)
        Me.grpChannel.Controls.Add(Me.picSignalOffR10)
        Me.grpChannel.Controls.Add(Me.picSignalOffY10)
        Me.grpChannel.Controls.Add(Me.picSignalOffG10)
        Me.grpChannel.Controls.Add(Me.picSignalOffR9)
        Me.grpChannel.Controls.Add(Me.picSignalOffY9)
        Me.grpChannel.Controls.Add(Me.picSignalOffG9)
        Me.grpChannel.Controls.Add(Me.picSignalOffR8)
        Me.grpChannel.Controls.Add(Me.picSignalOffY8)
        Me.grpChannel.Controls.Add(Me.picSignalOffG8)
        Me.grpChannel.Controls.Add(Me.picSignalOffR7)
        Me.grpChannel.Controls.Add(Me.picSignalOffY7)
        Me.grpChannel.Controls.Add(Me.picSignalOffG7)
        Me.grpChannel.Controls.Add(Me.picSignalOffR6)
        Me.grpChannel.Controls.Add(Me.picSignalOffY6)
        Me.grpChannel.Controls.Add(Me.picSignalOffG6)
        Me.grpChannel.Controls.Add(Me.picSignalOffR5)
        Me.grpChannel.Controls.Add(Me.picSignalOffY5)
        Me.grpChannel.Controls.Add(Me.picSignalOffG5)
        Me.grpChannel.Controls.Add(Me.picSignalOffR4)
        Me.grpChannel.Controls.Add(Me.picSignalOffY4)
        Me.grpChannel.Controls.Add(Me.picSignalOffG4)
        Me.grpChannel.Controls.Add(Me.picSignalOffR3)
        Me.grpChannel.Controls.Add(Me.picSignalOffY3)
        Me.grpChannel.Controls.Add(Me.picSignalOffG3)
        Me.grpChannel.Controls.Add(Me.picSignalOffR2)
        Me.grpChannel.Controls.Add(Me.picSignalOffY2)
        Me.grpChannel.Controls.Add(Me.picSignalOffG2)
        Me.grpChannel.Controls.Add(Me.picSignalOffR1)
        Me.grpChannel.Controls.Add(Me.picSignalOffY1)
        Me.grpChannel.Controls.Add(Me.picSignalOffG1)
        Me.grpChannel.Controls.Add(Me.picSignalOnR32)
        Me.grpChannel.Controls.Add(Me.picSignalOnY32)
        Me.grpChannel.Controls.Add(Me.picSignalOnG32)
        Me.grpChannel.Controls.Add(Me.picSignalOnR31)
        Me.grpChannel.Controls.Add(Me.picSignalOnY31)
        Me.grpChannel.Controls.Add(Me.picSignalOnG31)
        Me.grpChannel.Controls.Add(Me.picSignalOnR30)
        Me.grpChannel.Controls.Add(Me.picSignalOnY30)
        Me.grpChannel.Controls.Add(Me.picSignalOnG30)
        Me.grpChannel.Controls.Add(Me.picSignalOnR29)
        Me.grpChannel.Controls.Add(Me.picSignalOnY29)
        Me.grpChannel.Controls.Add(Me.picSignalOnG29)
        Me.grpChannel.Controls.Add(Me.picSignalOnR28)
        Me.grpChannel.Controls.Add(Me.picSignalOnY28)
        Me.grpChannel.Controls.Add(Me.picSignalOnG28)
        Me.grpChannel.Controls.Add(Me.picSignalOnR27)
        Me.grpChannel.Controls.Add(Me.picSignalOnY27)
        Me.grpChannel.Controls.Add(Me.picSignalOnG27)
        Me.grpChannel.Controls.Add(Me.picSignalOnR26)
        Me.grpChannel.Controls.Add(Me.picSignalOnY26)
        Me.grpChannel.Controls.Add(Me.picSignalOnG26)
        Me.grpChannel.Controls.Add(Me.picSignalOnR25)
        Me.grpChannel.Controls.Add(Me.picSignalOnY25)
        Me.grpChannel.Controls.Add(Me.picSignalOnG25)
        Me.grpChannel.Controls.Add(Me.picSignalOnR24)
        Me.grpChannel.Controls.Add(Me.picSignalOnY24)
        Me.grpChannel.Controls.Add(Me.picSignalOnG24)
        Me.grpChannel.Controls.Add(Me.picSignalOnR23)
        Me.grpChannel.Controls.Add(Me.picSignalOnY23)
        Me.grpChannel.Controls.Add(Me.picSignalOnG23)
        Me.grpChannel.Controls.Add(Me.picSignalOnR22)
        Me.grpChannel.Controls.Add(Me.picSignalOnY22)
        Me.grpChannel.Controls.Add(Me.picSignalOnG22)
        Me.grpChannel.Controls.Add(Me.picSignalOnR21)
        Me.grpChannel.Controls.Add(Me.picSignalOnY21)
        Me.grpChannel.Controls.Add(Me.picSignalOnG21)
        Me.grpChannel.Controls.Add(Me.picSignalOnR20)
        Me.grpChannel.Controls.Add(Me.picSignalOnY20)
        Me.grpChannel.Controls.Add(Me.picSignalOnG20)
        Me.grpChannel.Controls.Add(Me.picSignalOnR19)
        Me.grpChannel.Controls.Add(Me.picSignalOnY19)
        Me.grpChannel.Controls.Add(Me.picSignalOnG19)
        Me.grpChannel.Controls.Add(Me.picSignalOnR18)
        Me.grpChannel.Controls.Add(Me.picSignalOnY18)
        Me.grpChannel.Controls.Add(Me.picSignalOnG18)
        Me.grpChannel.Controls.Add(Me.picSignalOnR17)
        Me.grpChannel.Controls.Add(Me.picSignalOnY17)
        Me.grpChannel.Controls.Add(Me.picSignalOnG17)
        Me.grpChannel.Controls.Add(Me.lblCh30)
        Me.grpChannel.Controls.Add(Me.lblCh29)
        Me.grpChannel.Controls.Add(Me.lblCh28)
        Me.grpChannel.Controls.Add(Me.lblCh27)
        Me.grpChannel.Controls.Add(Me.lblCh22)
        Me.grpChannel.Controls.Add(Me.lblCh21)
        Me.grpChannel.Controls.Add(Me.lblCh20)
        Me.grpChannel.Controls.Add(Me.lblCh19)
        Me.grpChannel.Controls.Add(Me.lblCh32)
        Me.grpChannel.Controls.Add(Me.lblCh26)
        Me.grpChannel.Controls.Add(Me.lblCh31)
        Me.grpChannel.Controls.Add(Me.lblCh25)
        Me.grpChannel.Controls.Add(Me.lblCh24)
        Me.grpChannel.Controls.Add(Me.lblCh23)
        Me.grpChannel.Controls.Add(Me.lblCh18)
        Me.grpChannel.Controls.Add(Me.lblCh17)
        Me.grpChannel.Controls.Add(Me.picSignalOnR16)
        Me.grpChannel.Controls.Add(Me.picSignalOnY16)
        Me.grpChannel.Controls.Add(Me.picSignalOnG16)
        Me.grpChannel.Controls.Add(Me.picSignalOnR15)
        Me.grpChannel.Controls.Add(Me.picSignalOnY15)
        Me.grpChannel.Controls.Add(Me.picSignalOnG15)
        Me.grpChannel.Controls.Add(Me.picSignalOnR14)
        Me.grpChannel.Controls.Add(Me.picSignalOnY14)
        Me.grpChannel.Controls.Add(Me.picSignalOnG14)
        Me.grpChannel.Controls.Add(Me.picSignalOnR13)
        Me.grpChannel.Controls.Add(Me.picSignalOnY13)
        Me.grpChannel.Controls.Add(Me.picSignalOnG13)
        Me.grpChannel.Controls.Add(Me.picSignalOnR12)
        Me.grpChannel.Controls.Add(Me.picSignalOnY12)
        Me.grpChannel.Controls.Add(Me.picSignalOnG12)
        Me.grpChannel.Controls.Add(Me.picSignalOnR11)
        Me.grpChannel.Controls.Add(Me.picSignalOnY11)
        Me.grpChannel.Controls.Add(Me.picSignalOnG11)
        Me.grpChannel.Controls.Add(Me.picSignalOnR10)
        Me.grpChannel.Controls.Add(Me.picSignalOnY10)
        Me.grpChannel.Controls.Add(Me.picSignalOnG10)
        Me.grpChannel.Controls.Add(Me.picSignalOnR9)
        Me.grpChannel.Controls.Add(Me.picSignalOnY9)
        Me.grpChannel.Controls.Add(Me.picSignalOnG9)
        Me.grpChannel.Controls.Add(Me.picSignalOnR8)
        Me.grpChannel.Controls.Add(Me.picSignalOnY8)
        Me.grpChannel.Controls.Add(Me.picSignalOnG8)
        Me.grpChannel.Controls.Add(Me.picSignalOnR7)
        Me.grpChannel.Controls.Add(Me.picSignalOnY7)
        Me.grpChannel.Controls.Add(Me.picSignalOnG7)
        Me.grpChannel.Controls.Add(Me.picSignalOnR6)
        Me.grpChannel.Controls.Add(Me.picSignalOnY6)
        Me.grpChannel.Controls.Add(Me.picSignalOnG6)
        Me.grpChannel.Controls.Add(Me.picSignalOnR5)
        Me.grpChannel.Controls.Add(Me.picSignalOnY5)
        Me.grpChannel.Controls.Add(Me.picSignalOnG5)
        Me.grpChannel.Controls.Add(Me.picSignalOnR4)
        Me.grpChannel.Controls.Add(Me.picSignalOnY4)
        Me.grpChannel.Controls.Add(Me.picSignalOnG4)
        Me.grpChannel.Controls.Add(Me.picSignalOnR3)
        Me.grpChannel.Controls.Add(Me.picSignalOnY3)
        Me.grpChannel.Controls.Add(Me.picSignalOnG3)
        Me.grpChannel.Controls.Add(Me.picSignalOnR2)
        Me.grpChannel.Controls.Add(Me.picSignalOnY2)
        Me.grpChannel.Controls.Add(Me.picSignalOnG2)
        Me.grpChannel.Controls.Add(Me.picSignalOnR1)
        Me.grpChannel.Controls.Add(Me.picSignalOnY1)
        Me.grpChannel.Controls.Add(Me.picSignalOnG1)
        Me.grpChannel.Controls.Add(Me.lblCh14)
        Me.grpChannel.Controls.Add(Me.lblCh13)
        Me.grpChannel.Controls.Add(Me.lblCh12)
        Me.grpChannel.Controls.Add(Me.lblCh11)
        Me.grpChannel.Controls.Add(Me.lblCh6)
        Me.grpChannel.Controls.Add(Me.lblCh5)
        Me.grpChannel.Controls.Add(Me.lblCh4)
        Me.grpChannel.Controls.Add(Me.lblCh3)
        Me.grpChannel.Controls.Add(Me.lblCh16)
        Me.grpChannel.Controls.Add(Me.lblCh10)
        Me.grpChannel.Controls.Add(Me.lblCh15)
        Me.grpChannel.Controls.Add(Me.lblCh9)
        Me.grpChannel.Controls.Add(Me.lblCh8)
        Me.grpChannel.Controls.Add(Me.lblCh7)
        Me.grpChannel.Controls.Add(Me.lblCh2)
        Me.grpChannel.Controls.Add(Me.lblCh1)
        Me.grpChannel.Location = New System.Drawing.Point(12, 71)
        Me.grpChannel.Name = "grpChannel"
        Me.grpChannel.Size = New System.Drawing.Size(630, 100)
        Me.grpChannel.TabIndex = 54
        Me.grpChannel.TabStop = False
        Me.grpChannel.Text = "Channel Status"
        '
        'picSignalOffR32
        '
        Me.picSignalOffR32.Image = CType(resources.GetObject("picSignalOffR32.Image"), System.Drawing.Image)
        Me.picSignalOffR32.Location = New System.Drawing.Point(605, 30)
        Me.picSignalOffR32.Name = "picSignalOffR32"
        Me.picSignalOffR32.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffR32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffR32.TabIndex = 261
        Me.picSignalOffR32.TabStop = False
        '
        'picSignalOffY32
        '
        Me.picSignalOffY32.Image = CType(resources.GetObject("picSignalOffY32.Image"), System.Drawing.Image)
        Me.picSignalOffY32.Location = New System.Drawing.Point(605, 50)
        Me.picSignalOffY32.Name = "picSignalOffY32"
        Me.picSignalOffY32.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffY32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffY32.TabIndex = 260
        Me.picSignalOffY32.TabStop = False
        '
        'picSignalOffG32
        '
        Me.picSignalOffG32.Image = CType(resources.GetObject("picSignalOffG32.Image"), System.Drawing.Image)
        Me.picSignalOffG32.Location = New System.Drawing.Point(606, 70)
        Me.picSignalOffG32.Name = "picSignalOffG32"
        Me.picSignalOffG32.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffG32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffG32.TabIndex = 259
        Me.picSignalOffG32.TabStop = False
        '
        'picSignalOffR31
        '
        Me.picSignalOffR31.Image = CType(resources.GetObject("picSignalOffR31.Image"), System.Drawing.Image)
        Me.picSignalOffR31.Location = New System.Drawing.Point(586, 30)
        Me.picSignalOffR31.Name = "picSignalOffR31"
        Me.picSignalOffR31.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffR31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffR31.TabIndex = 258
        Me.picSignalOffR31.TabStop = False
        '
        'picSignalOffY31
        '
        Me.picSignalOffY31.Image = CType(resources.GetObject("picSignalOffY31.Image"), System.Drawing.Image)
        Me.picSignalOffY31.Location = New System.Drawing.Point(586, 50)
        Me.picSignalOffY31.Name = "picSignalOffY31"
        Me.picSignalOffY31.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffY31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffY31.TabIndex = 257
        Me.picSignalOffY31.TabStop = False
        '
        'picSignalOffG31
        '
        Me.picSignalOffG31.Image = CType(resources.GetObject("picSignalOffG31.Image"), System.Drawing.Image)
        Me.picSignalOffG31.Location = New System.Drawing.Point(586, 70)
        Me.picSignalOffG31.Name = "picSignalOffG31"
        Me.picSignalOffG31.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffG31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffG31.TabIndex = 256
        Me.picSignalOffG31.TabStop = False
        '
        'picSignalOffR30
        '
        Me.picSignalOffR30.Image = CType(resources.GetObject("picSignalOffR30.Image"), System.Drawing.Image)
        Me.picSignalOffR30.Location = New System.Drawing.Point(567, 30)
        Me.picSignalOffR30.Name = "picSignalOffR30"
        Me.picSignalOffR30.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffR30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffR30.TabIndex = 255
        Me.picSignalOffR30.TabStop = False
        '
        'picSignalOffY30
        '
        Me.picSignalOffY30.Image = CType(resources.GetObject("picSignalOffY30.Image"), System.Drawing.Image)
        Me.picSignalOffY30.Location = New System.Drawing.Point(567, 50)
        Me.picSignalOffY30.Name = "picSignalOffY30"
        Me.picSignalOffY30.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffY30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffY30.TabIndex = 254
        Me.picSignalOffY30.TabStop = False
        '
        'picSignalOffG30
        '
        Me.picSignalOffG30.Image = CType(resources.GetObject("picSignalOffG30.Image"), System.Drawing.Image)
        Me.picSignalOffG30.Location = New System.Drawing.Point(567, 70)
        Me.picSignalOffG30.Name = "picSignalOffG30"
        Me.picSignalOffG30.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffG30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffG30.TabIndex = 253
        Me.picSignalOffG30.TabStop = False
        '
        'picSignalOffR29
        '
        Me.picSignalOffR29.Image = CType(resources.GetObject("picSignalOffR29.Image"), System.Drawing.Image)
        Me.picSignalOffR29.Location = New System.Drawing.Point(548, 30)
        Me.picSignalOffR29.Name = "picSignalOffR29"
        Me.picSignalOffR29.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffR29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffR29.TabIndex = 252
        Me.picSignalOffR29.TabStop = False
        '
        'picSignalOffY29
        '
        Me.picSignalOffY29.Image = CType(resources.GetObject("picSignalOffY29.Image"), System.Drawing.Image)
        Me.picSignalOffY29.Location = New System.Drawing.Point(548, 50)
        Me.picSignalOffY29.Name = "picSignalOffY29"
        Me.picSignalOffY29.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffY29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffY29.TabIndex = 251
        Me.picSignalOffY29.TabStop = False
        '
        'picSignalOffG29
        '
        Me.picSignalOffG29.Image = CType(resources.GetObject("picSignalOffG29.Image"), System.Drawing.Image)
        Me.picSignalOffG29.Location = New System.Drawing.Point(548, 70)
        Me.picSignalOffG29.Name = "picSignalOffG29"
        Me.picSignalOffG29.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffG29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffG29.TabIndex = 250
        Me.picSignalOffG29.TabStop = False
        '
        'picSignalOffR28
        '
        Me.picSignalOffR28.Image = CType(resources.GetObject("picSignalOffR28.Image"), System.Drawing.Image)
        Me.picSignalOffR28.Location = New System.Drawing.Point(529, 30)
        Me.picSignalOffR28.Name = "picSignalOffR28"
        Me.picSignalOffR28.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffR28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffR28.TabIndex = 249
        Me.picSignalOffR28.TabStop = False
        '
        'picSignalOffY28
        '
        Me.picSignalOffY28.Image = CType(resources.GetObject("picSignalOffY28.Image"), System.Drawing.Image)
        Me.picSignalOffY28.Location = New System.Drawing.Point(529, 50)
        Me.picSignalOffY28.Name = "picSignalOffY28"
        Me.picSignalOffY28.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffY28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffY28.TabIndex = 248
        Me.picSignalOffY28.TabStop = False
        '
        'picSignalOffG28
        '
        Me.picSignalOffG28.Image = CType(resources.GetObject("picSignalOffG28.Image"), System.Drawing.Image)
        Me.picSignalOffG28.Location = New System.Drawing.Point(529, 70)
        Me.picSignalOffG28.Name = "picSignalOffG28"
        Me.picSignalOffG28.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffG28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffG28.TabIndex = 247
        Me.picSignalOffG28.TabStop = False
        '
        'picSignalOffR27
        '
        Me.picSignalOffR27.Image = CType(resources.GetObject("picSignalOffR27.Image"), System.Drawing.Image)
        Me.picSignalOffR27.Location = New System.Drawing.Point(510, 30)
        Me.picSignalOffR27.Name = "picSignalOffR27"
        Me.picSignalOffR27.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffR27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffR27.TabIndex = 246
        Me.picSignalOffR27.TabStop = False
        '
        'picSignalOffY27
        '
        Me.picSignalOffY27.Image = CType(resources.GetObject("picSignalOffY27.Image"), System.Drawing.Image)
        Me.picSignalOffY27.Location = New System.Drawing.Point(510, 50)
        Me.picSignalOffY27.Name = "picSignalOffY27"
        Me.picSignalOffY27.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffY27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffY27.TabIndex = 245
        Me.picSignalOffY27.TabStop = False
        '
        'picSignalOffG27
        '
        Me.picSignalOffG27.Image = CType(resources.GetObject("picSignalOffG27.Image"), System.Drawing.Image)
        Me.picSignalOffG27.Location = New System.Drawing.Point(510, 70)
        Me.picSignalOffG27.Name = "picSignalOffG27"
        Me.picSignalOffG27.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffG27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffG27.TabIndex = 244
        Me.picSignalOffG27.TabStop = False
        '
        'picSignalOffR26
        '
        Me.picSignalOffR26.Image = CType(resources.GetObject("picSignalOffR26.Image"), System.Drawing.Image)
        Me.picSignalOffR26.Location = New System.Drawing.Point(491, 30)
        Me.picSignalOffR26.Name = "picSignalOffR26"
        Me.picSignalOffR26.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffR26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffR26.TabIndex = 243
        Me.picSignalOffR26.TabStop = False
        '
        'picSignalOffY26
        '
        Me.picSignalOffY26.Image = CType(resources.GetObject("picSignalOffY26.Image"), System.Drawing.Image)
        Me.picSignalOffY26.Location = New System.Drawing.Point(491, 50)
        Me.picSignalOffY26.Name = "picSignalOffY26"
        Me.picSignalOffY26.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffY26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffY26.TabIndex = 242
        Me.picSignalOffY26.TabStop = False
        '
        'picSignalOffG26
        '
        Me.picSignalOffG26.Image = CType(resources.GetObject("picSignalOffG26.Image"), System.Drawing.Image)
        Me.picSignalOffG26.Location = New System.Drawing.Point(491, 70)
        Me.picSignalOffG26.Name = "picSignalOffG26"
        Me.picSignalOffG26.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffG26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffG26.TabIndex = 241
        Me.picSignalOffG26.TabStop = False
        '
        'picSignalOffR25
        '
        Me.picSignalOffR25.Image = CType(resources.GetObject("picSignalOffR25.Image"), System.Drawing.Image)
        Me.picSignalOffR25.Location = New System.Drawing.Point(472, 30)
        Me.picSignalOffR25.Name = "picSignalOffR25"
        Me.picSignalOffR25.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffR25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffR25.TabIndex = 240
        Me.picSignalOffR25.TabStop = False
        '
        'picSignalOffY25
        '
        Me.picSignalOffY25.Image = CType(resources.GetObject("picSignalOffY25.Image"), System.Drawing.Image)
        Me.picSignalOffY25.Location = New System.Drawing.Point(472, 50)
        Me.picSignalOffY25.Name = "picSignalOffY25"
        Me.picSignalOffY25.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffY25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffY25.TabIndex = 239
        Me.picSignalOffY25.TabStop = False
        '
        'picSignalOffG25
        '
        Me.picSignalOffG25.Image = CType(resources.GetObject("picSignalOffG25.Image"), System.Drawing.Image)
        Me.picSignalOffG25.Location = New System.Drawing.Point(472, 70)
        Me.picSignalOffG25.Name = "picSignalOffG25"
        Me.picSignalOffG25.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffG25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffG25.TabIndex = 238
        Me.picSignalOffG25.TabStop = False
        '
        'picSignalOffR24
        '
        Me.picSignalOffR24.Image = CType(resources.GetObject("picSignalOffR24.Image"), System.Drawing.Image)
        Me.picSignalOffR24.Location = New System.Drawing.Point(449, 30)
        Me.picSignalOffR24.Name = "picSignalOffR24"
        Me.picSignalOffR24.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffR24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffR24.TabIndex = 237
        Me.picSignalOffR24.TabStop = False
        '
        'picSignalOffY24
        '
        Me.picSignalOffY24.Image = CType(resources.GetObject("picSignalOffY24.Image"), System.Drawing.Image)
        Me.picSignalOffY24.Location = New System.Drawing.Point(449, 50)
        Me.picSignalOffY24.Name = "picSignalOffY24"
        Me.picSignalOffY24.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffY24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffY24.TabIndex = 236
        Me.picSignalOffY24.TabStop = False
        '
        'picSignalOffG24
        '
        Me.picSignalOffG24.Image = CType(resources.GetObject("picSignalOffG24.Image"), System.Drawing.Image)
        Me.picSignalOffG24.Location = New System.Drawing.Point(449, 70)
        Me.picSignalOffG24.Name = "picSignalOffG24"
        Me.picSignalOffG24.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffG24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffG24.TabIndex = 235
        Me.picSignalOffG24.TabStop = False
        '
        'picSignalOffR23
        '
        Me.picSignalOffR23.Image = CType(resources.GetObject("picSignalOffR23.Image"), System.Drawing.Image)
        Me.picSignalOffR23.Location = New System.Drawing.Point(430, 30)
        Me.picSignalOffR23.Name = "picSignalOffR23"
        Me.picSignalOffR23.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffR23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffR23.TabIndex = 234
        Me.picSignalOffR23.TabStop = False
        '
        'picSignalOffY23
        '
        Me.picSignalOffY23.Image = CType(resources.GetObject("picSignalOffY23.Image"), System.Drawing.Image)
        Me.picSignalOffY23.Location = New System.Drawing.Point(430, 50)
        Me.picSignalOffY23.Name = "picSignalOffY23"
        Me.picSignalOffY23.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffY23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffY23.TabIndex = 233
        Me.picSignalOffY23.TabStop = False
        '
        'picSignalOffG23
        '
        Me.picSignalOffG23.Image = CType(resources.GetObject("picSignalOffG23.Image"), System.Drawing.Image)
        Me.picSignalOffG23.Location = New System.Drawing.Point(430, 70)
        Me.picSignalOffG23.Name = "picSignalOffG23"
        Me.picSignalOffG23.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffG23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffG23.TabIndex = 232
        Me.picSignalOffG23.TabStop = False
        '
        'picSignalOffR22
        '
        Me.picSignalOffR22.Image = CType(resources.GetObject("picSignalOffR22.Image"), System.Drawing.Image)
        Me.picSignalOffR22.Location = New System.Drawing.Point(411, 30)
        Me.picSignalOffR22.Name = "picSignalOffR22"
        Me.picSignalOffR22.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffR22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffR22.TabIndex = 231
        Me.picSignalOffR22.TabStop = False
        '
        'picSignalOffY22
        '
        Me.picSignalOffY22.Image = CType(resources.GetObject("picSignalOffY22.Image"), System.Drawing.Image)
        Me.picSignalOffY22.Location = New System.Drawing.Point(411, 50)
        Me.picSignalOffY22.Name = "picSignalOffY22"
        Me.picSignalOffY22.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffY22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffY22.TabIndex = 230
        Me.picSignalOffY22.TabStop = False
        '
        'picSignalOffG22
        '
        Me.picSignalOffG22.Image = CType(resources.GetObject("picSignalOffG22.Image"), System.Drawing.Image)
        Me.picSignalOffG22.Location = New System.Drawing.Point(411, 70)
        Me.picSignalOffG22.Name = "picSignalOffG22"
        Me.picSignalOffG22.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffG22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffG22.TabIndex = 229
        Me.picSignalOffG22.TabStop = False
        '
        'picSignalOffR21
        '
        Me.picSignalOffR21.Image = CType(resources.GetObject("picSignalOffR21.Image"), System.Drawing.Image)
        Me.picSignalOffR21.Location = New System.Drawing.Point(392, 30)
        Me.picSignalOffR21.Name = "picSignalOffR21"
        Me.picSignalOffR21.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffR21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffR21.TabIndex = 228
        Me.picSignalOffR21.TabStop = False
        '
        'picSignalOffY21
        '
        Me.picSignalOffY21.Image = CType(resources.GetObject("picSignalOffY21.Image"), System.Drawing.Image)
        Me.picSignalOffY21.Location = New System.Drawing.Point(392, 50)
        Me.picSignalOffY21.Name = "picSignalOffY21"
        Me.picSignalOffY21.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffY21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffY21.TabIndex = 227
        Me.picSignalOffY21.TabStop = False
        '
        'picSignalOffG21
        '
        Me.picSignalOffG21.Image = CType(resources.GetObject("picSignalOffG21.Image"), System.Drawing.Image)
        Me.picSignalOffG21.Location = New System.Drawing.Point(392, 70)
        Me.picSignalOffG21.Name = "picSignalOffG21"
        Me.picSignalOffG21.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffG21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffG21.TabIndex = 226
        Me.picSignalOffG21.TabStop = False
        '
        'picSignalOffR20
        '
        Me.picSignalOffR20.Image = CType(resources.GetObject("picSignalOffR20.Image"), System.Drawing.Image)
        Me.picSignalOffR20.Location = New System.Drawing.Point(373, 30)
        Me.picSignalOffR20.Name = "picSignalOffR20"
        Me.picSignalOffR20.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffR20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffR20.TabIndex = 225
        Me.picSignalOffR20.TabStop = False
        '
        'picSignalOffY20
        '
        Me.picSignalOffY20.Image = CType(resources.GetObject("picSignalOffY20.Image"), System.Drawing.Image)
        Me.picSignalOffY20.Location = New System.Drawing.Point(373, 50)
        Me.picSignalOffY20.Name = "picSignalOffY20"
        Me.picSignalOffY20.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffY20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffY20.TabIndex = 224
        Me.picSignalOffY20.TabStop = False
        '
        'picSignalOffG20
        '
        Me.picSignalOffG20.Image = CType(resources.GetObject("picSignalOffG20.Image"), System.Drawing.Image)
        Me.picSignalOffG20.Location = New System.Drawing.Point(373, 70)
        Me.picSignalOffG20.Name = "picSignalOffG20"
        Me.picSignalOffG20.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffG20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffG20.TabIndex = 223
        Me.picSignalOffG20.TabStop = False
        '
        'picSignalOffR19
        '
        Me.picSignalOffR19.Image = CType(resources.GetObject("picSignalOffR19.Image"), System.Drawing.Image)
        Me.picSignalOffR19.Location = New System.Drawing.Point(354, 30)
        Me.picSignalOffR19.Name = "picSignalOffR19"
        Me.picSignalOffR19.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffR19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffR19.TabIndex = 222
        Me.picSignalOffR19.TabStop = False
        '
        'picSignalOffY19
        '
        Me.picSignalOffY19.Image = CType(resources.GetObject("picSignalOffY19.Image"), System.Drawing.Image)
        Me.picSignalOffY19.Location = New System.Drawing.Point(354, 50)
        Me.picSignalOffY19.Name = "picSignalOffY19"
        Me.picSignalOffY19.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffY19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffY19.TabIndex = 221
        Me.picSignalOffY19.TabStop = False
        '
        'picSignalOffG19
        '
        Me.picSignalOffG19.Image = CType(resources.GetObject("picSignalOffG19.Image"), System.Drawing.Image)
        Me.picSignalOffG19.Location = New System.Drawing.Point(354, 70)
        Me.picSignalOffG19.Name = "picSignalOffG19"
        Me.picSignalOffG19.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffG19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffG19.TabIndex = 220
        Me.picSignalOffG19.TabStop = False
        '
        'picSignalOffR18
        '
        Me.picSignalOffR18.Image = CType(resources.GetObject("picSignalOffR18.Image"), System.Drawing.Image)
        Me.picSignalOffR18.Location = New System.Drawing.Point(335, 30)
        Me.picSignalOffR18.Name = "picSignalOffR18"
        Me.picSignalOffR18.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffR18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffR18.TabIndex = 219
        Me.picSignalOffR18.TabStop = False
        '
        'picSignalOffY18
        '
        Me.picSignalOffY18.Image = CType(resources.GetObject("picSignalOffY18.Image"), System.Drawing.Image)
        Me.picSignalOffY18.Location = New System.Drawing.Point(335, 50)
        Me.picSignalOffY18.Name = "picSignalOffY18"
        Me.picSignalOffY18.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffY18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffY18.TabIndex = 218
        Me.picSignalOffY18.TabStop = False
        '
        'picSignalOffG18
        '
        Me.picSignalOffG18.Image = CType(resources.GetObject("picSignalOffG18.Image"), System.Drawing.Image)
        Me.picSignalOffG18.Location = New System.Drawing.Point(335, 70)
        Me.picSignalOffG18.Name = "picSignalOffG18"
        Me.picSignalOffG18.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffG18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffG18.TabIndex = 217
        Me.picSignalOffG18.TabStop = False
        '
        'picSignalOffR17
        '
        Me.picSignalOffR17.Image = CType(resources.GetObject("picSignalOffR17.Image"), System.Drawing.Image)
        Me.picSignalOffR17.Location = New System.Drawing.Point(316, 30)
        Me.picSignalOffR17.Name = "picSignalOffR17"
        Me.picSignalOffR17.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffR17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffR17.TabIndex = 216
        Me.picSignalOffR17.TabStop = False
        '
        'picSignalOffY17
        '
        Me.picSignalOffY17.Image = CType(resources.GetObject("picSignalOffY17.Image"), System.Drawing.Image)
        Me.picSignalOffY17.Location = New System.Drawing.Point(316, 50)
        Me.picSignalOffY17.Name = "picSignalOffY17"
        Me.picSignalOffY17.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffY17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffY17.TabIndex = 215
        Me.picSignalOffY17.TabStop = False
        '
        'picSignalOffG17
        '
        Me.picSignalOffG17.Image = CType(resources.GetObject("picSignalOffG17.Image"), System.Drawing.Image)
        Me.picSignalOffG17.Location = New System.Drawing.Point(316, 70)
        Me.picSignalOffG17.Name = "picSignalOffG17"
        Me.picSignalOffG17.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffG17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffG17.TabIndex = 214
        Me.picSignalOffG17.TabStop = False
        '
        'picSignalOffR16
        '
        Me.picSignalOffR16.Image = CType(resources.GetObject("picSignalOffR16.Image"), System.Drawing.Image)
        Me.picSignalOffR16.Location = New System.Drawing.Point(293, 30)
        Me.picSignalOffR16.Name = "picSignalOffR16"
        Me.picSignalOffR16.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffR16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffR16.TabIndex = 213
        Me.picSignalOffR16.TabStop = False
        '
        'picSignalOffY16
        '
        Me.picSignalOffY16.Image = CType(resources.GetObject("picSignalOffY16.Image"), System.Drawing.Image)
        Me.picSignalOffY16.Location = New System.Drawing.Point(293, 50)
        Me.picSignalOffY16.Name = "picSignalOffY16"
        Me.picSignalOffY16.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffY16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffY16.TabIndex = 212
        Me.picSignalOffY16.TabStop = False
        '
        'picSignalOffG16
        '
        Me.picSignalOffG16.Image = CType(resources.GetObject("picSignalOffG16.Image"), System.Drawing.Image)
        Me.picSignalOffG16.Location = New System.Drawing.Point(293, 70)
        Me.picSignalOffG16.Name = "picSignalOffG16"
        Me.picSignalOffG16.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffG16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffG16.TabIndex = 211
        Me.picSignalOffG16.TabStop = False
        '
        'picSignalOffR15
        '
        Me.picSignalOffR15.Image = CType(resources.GetObject("picSignalOffR15.Image"), System.Drawing.Image)
        Me.picSignalOffR15.Location = New System.Drawing.Point(274, 30)
        Me.picSignalOffR15.Name = "picSignalOffR15"
        Me.picSignalOffR15.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffR15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffR15.TabIndex = 210
        Me.picSignalOffR15.TabStop = False
        '
        'picSignalOffY15
        '
        Me.picSignalOffY15.Image = CType(resources.GetObject("picSignalOffY15.Image"), System.Drawing.Image)
        Me.picSignalOffY15.Location = New System.Drawing.Point(274, 50)
        Me.picSignalOffY15.Name = "picSignalOffY15"
        Me.picSignalOffY15.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffY15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffY15.TabIndex = 209
        Me.picSignalOffY15.TabStop = False
        '
        'picSignalOffG15
        '
        Me.picSignalOffG15.Image = CType(resources.GetObject("picSignalOffG15.Image"), System.Drawing.Image)
        Me.picSignalOffG15.Location = New System.Drawing.Point(274, 70)
        Me.picSignalOffG15.Name = "picSignalOffG15"
        Me.picSignalOffG15.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffG15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffG15.TabIndex = 208
        Me.picSignalOffG15.TabStop = False
        '
        'picSignalOffR14
        '
        Me.picSignalOffR14.Image = CType(resources.GetObject("picSignalOffR14.Image"), System.Drawing.Image)
        Me.picSignalOffR14.Location = New System.Drawing.Point(255, 30)
        Me.picSignalOffR14.Name = "picSignalOffR14"
        Me.picSignalOffR14.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffR14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffR14.TabIndex = 207
        Me.picSignalOffR14.TabStop = False
        '
        'picSignalOffY14
        '
        Me.picSignalOffY14.Image = CType(resources.GetObject("picSignalOffY14.Image"), System.Drawing.Image)
        Me.picSignalOffY14.Location = New System.Drawing.Point(255, 50)
        Me.picSignalOffY14.Name = "picSignalOffY14"
        Me.picSignalOffY14.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffY14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffY14.TabIndex = 206
        Me.picSignalOffY14.TabStop = False
        '
        'picSignalOffG14
        '
        Me.picSignalOffG14.Image = CType(resources.GetObject("picSignalOffG14.Image"), System.Drawing.Image)
        Me.picSignalOffG14.Location = New System.Drawing.Point(255, 70)
        Me.picSignalOffG14.Name = "picSignalOffG14"
        Me.picSignalOffG14.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffG14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffG14.TabIndex = 205
        Me.picSignalOffG14.TabStop = False
        '
        'picSignalOffR13
        '
        Me.picSignalOffR13.Image = CType(resources.GetObject("picSignalOffR13.Image"), System.Drawing.Image)
        Me.picSignalOffR13.Location = New System.Drawing.Point(236, 30)
        Me.picSignalOffR13.Name = "picSignalOffR13"
        Me.picSignalOffR13.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffR13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffR13.TabIndex = 204
        Me.picSignalOffR13.TabStop = False
        '
        'picSignalOffY13
        '
        Me.picSignalOffY13.Image = CType(resources.GetObject("picSignalOffY13.Image"), System.Drawing.Image)
        Me.picSignalOffY13.Location = New System.Drawing.Point(236, 50)
        Me.picSignalOffY13.Name = "picSignalOffY13"
        Me.picSignalOffY13.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffY13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffY13.TabIndex = 203
        Me.picSignalOffY13.TabStop = False
        '
        'picSignalOffG13
        '
        Me.picSignalOffG13.Image = CType(resources.GetObject("picSignalOffG13.Image"), System.Drawing.Image)
        Me.picSignalOffG13.Location = New System.Drawing.Point(236, 70)
        Me.picSignalOffG13.Name = "picSignalOffG13"
        Me.picSignalOffG13.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffG13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffG13.TabIndex = 202
        Me.picSignalOffG13.TabStop = False
        '
        'picSignalOffR12
        '
        Me.picSignalOffR12.Image = CType(resources.GetObject("picSignalOffR12.Image"), System.Drawing.Image)
        Me.picSignalOffR12.Location = New System.Drawing.Point(217, 30)
        Me.picSignalOffR12.Name = "picSignalOffR12"
        Me.picSignalOffR12.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffR12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffR12.TabIndex = 201
        Me.picSignalOffR12.TabStop = False
        '
        'picSignalOffY12
        '
        Me.picSignalOffY12.Image = CType(resources.GetObject("picSignalOffY12.Image"), System.Drawing.Image)
        Me.picSignalOffY12.Location = New System.Drawing.Point(217, 50)
        Me.picSignalOffY12.Name = "picSignalOffY12"
        Me.picSignalOffY12.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffY12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffY12.TabIndex = 200
        Me.picSignalOffY12.TabStop = False
        '
        'picSignalOffG12
        '
        Me.picSignalOffG12.Image = CType(resources.GetObject("picSignalOffG12.Image"), System.Drawing.Image)
        Me.picSignalOffG12.Location = New System.Drawing.Point(217, 70)
        Me.picSignalOffG12.Name = "picSignalOffG12"
        Me.picSignalOffG12.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffG12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffG12.TabIndex = 199
        Me.picSignalOffG12.TabStop = False
        '
        'picSignalOffR11
        '
        Me.picSignalOffR11.Image = CType(resources.GetObject("picSignalOffR11.Image"), System.Drawing.Image)
        Me.picSignalOffR11.Location = New System.Drawing.Point(198, 30)
        Me.picSignalOffR11.Name = "picSignalOffR11"
        Me.picSignalOffR11.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffR11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffR11.TabIndex = 198
        Me.picSignalOffR11.TabStop = False
        '
        'picSignalOffY11
        '
        Me.picSignalOffY11.Image = CType(resources.GetObject("picSignalOffY11.Image"), System.Drawing.Image)
        Me.picSignalOffY11.Location = New System.Drawing.Point(198, 50)
        Me.picSignalOffY11.Name = "picSignalOffY11"
        Me.picSignalOffY11.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffY11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffY11.TabIndex = 197
        Me.picSignalOffY11.TabStop = False
        '
        'picSignalOffG11
        '
        Me.picSignalOffG11.Image = CType(resources.GetObject("picSignalOffG11.Image"), System.Drawing.Image)
        Me.picSignalOffG11.Location = New System.Drawing.Point(198, 70)
        Me.picSignalOffG11.Name = "picSignalOffG11"
        Me.picSignalOffG11.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffG11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffG11.TabIndex = 196
        Me.picSignalOffG11.TabStop = False
        '
        'picSignalOffR10
        '
        Me.picSignalOffR10.Image = CType(resources.GetObject("picSignalOffR10.Image"), System.Drawing.Image)
        Me.picSignalOffR10.Location = New System.Drawing.Point(179, 30)
        Me.picSignalOffR10.Name = "picSignalOffR10"
        Me.picSignalOffR10.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffR10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffR10.TabIndex = 195
        Me.picSignalOffR10.TabStop = False
        '
        'picSignalOffY10
        '
        Me.picSignalOffY10.Image = CType(resources.GetObject("picSignalOffY10.Image"), System.Drawing.Image)
        Me.picSignalOffY10.Location = New System.Drawing.Point(179, 50)
        Me.picSignalOffY10.Name = "picSignalOffY10"
        Me.picSignalOffY10.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffY10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffY10.TabIndex = 194
        Me.picSignalOffY10.TabStop = False
        '
        'picSignalOffG10
        '
        Me.picSignalOffG10.Image = CType(resources.GetObject("picSignalOffG10.Image"), System.Drawing.Image)
        Me.picSignalOffG10.Location = New System.Drawing.Point(179, 70)
        Me.picSignalOffG10.Name = "picSignalOffG10"
        Me.picSignalOffG10.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffG10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffG10.TabIndex = 193
        Me.picSignalOffG10.TabStop = False
        '
        'picSignalOffR9
        '
        Me.picSignalOffR9.Image = CType(resources.GetObject("picSignalOffR9.Image"), System.Drawing.Image)
        Me.picSignalOffR9.Location = New System.Drawing.Point(160, 30)
        Me.picSignalOffR9.Name = "picSignalOffR9"
        Me.picSignalOffR9.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffR9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffR9.TabIndex = 192
        Me.picSignalOffR9.TabStop = False
        '
        'picSignalOffY9
        '
        Me.picSignalOffY9.Image = CType(resources.GetObject("picSignalOffY9.Image"), System.Drawing.Image)
        Me.picSignalOffY9.Location = New System.Drawing.Point(160, 50)
        Me.picSignalOffY9.Name = "picSignalOffY9"
        Me.picSignalOffY9.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffY9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffY9.TabIndex = 191
        Me.picSignalOffY9.TabStop = False
        '
        'picSignalOffG9
        '
        Me.picSignalOffG9.Image = CType(resources.GetObject("picSignalOffG9.Image"), System.Drawing.Image)
        Me.picSignalOffG9.Location = New System.Drawing.Point(160, 70)
        Me.picSignalOffG9.Name = "picSignalOffG9"
        Me.picSignalOffG9.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffG9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffG9.TabIndex = 190
        Me.picSignalOffG9.TabStop = False
        '
        'picSignalOffR8
        '
        Me.picSignalOffR8.Image = CType(resources.GetObject("picSignalOffR8.Image"), System.Drawing.Image)
        Me.picSignalOffR8.Location = New System.Drawing.Point(137, 30)
        Me.picSignalOffR8.Name = "picSignalOffR8"
        Me.picSignalOffR8.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffR8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffR8.TabIndex = 189
        Me.picSignalOffR8.TabStop = False
        '
        'picSignalOffY8
        '
        Me.picSignalOffY8.Image = CType(resources.GetObject("picSignalOffY8.Image"), System.Drawing.Image)
        Me.picSignalOffY8.Location = New System.Drawing.Point(137, 50)
        Me.picSignalOffY8.Name = "picSignalOffY8"
        Me.picSignalOffY8.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffY8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffY8.TabIndex = 188
        Me.picSignalOffY8.TabStop = False
        '
        'picSignalOffG8
        '
        Me.picSignalOffG8.Image = CType(resources.GetObject("picSignalOffG8.Image"), System.Drawing.Image)
        Me.picSignalOffG8.Location = New System.Drawing.Point(137, 70)
        Me.picSignalOffG8.Name = "picSignalOffG8"
        Me.picSignalOffG8.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffG8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffG8.TabIndex = 187
        Me.picSignalOffG8.TabStop = False
        '
        'picSignalOffR7
        '
        Me.picSignalOffR7.Image = CType(resources.GetObject("picSignalOffR7.Image"), System.Drawing.Image)
        Me.picSignalOffR7.Location = New System.Drawing.Point(118, 30)
        Me.picSignalOffR7.Name = "picSignalOffR7"
        Me.picSignalOffR7.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffR7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffR7.TabIndex = 186
        Me.picSignalOffR7.TabStop = False
        '
        'picSignalOffY7
        '
        Me.picSignalOffY7.Image = CType(resources.GetObject("picSignalOffY7.Image"), System.Drawing.Image)
        Me.picSignalOffY7.Location = New System.Drawing.Point(118, 50)
        Me.picSignalOffY7.Name = "picSignalOffY7"
        Me.picSignalOffY7.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffY7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffY7.TabIndex = 185
        Me.picSignalOffY7.TabStop = False
        '
        'picSignalOffG7
        '
        Me.picSignalOffG7.Image = CType(resources.GetObject("picSignalOffG7.Image"), System.Drawing.Image)
        Me.picSignalOffG7.Location = New System.Drawing.Point(118, 70)
        Me.picSignalOffG7.Name = "picSignalOffG7"
        Me.picSignalOffG7.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffG7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffG7.TabIndex = 184
        Me.picSignalOffG7.TabStop = False
        '
        'picSignalOffR6
        '
        Me.picSignalOffR6.Image = CType(resources.GetObject("picSignalOffR6.Image"), System.Drawing.Image)
        Me.picSignalOffR6.Location = New System.Drawing.Point(99, 30)
        Me.picSignalOffR6.Name = "picSignalOffR6"
        Me.picSignalOffR6.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffR6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffR6.TabIndex = 183
        Me.picSignalOffR6.TabStop = False
        '
        'picSignalOffY6
        '
        Me.picSignalOffY6.Image = CType(resources.GetObject("picSignalOffY6.Image"), System.Drawing.Image)
        Me.picSignalOffY6.Location = New System.Drawing.Point(99, 50)
        Me.picSignalOffY6.Name = "picSignalOffY6"
        Me.picSignalOffY6.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffY6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffY6.TabIndex = 182
        Me.picSignalOffY6.TabStop = False
        '
        'picSignalOffG6
        '
        Me.picSignalOffG6.Image = CType(resources.GetObject("picSignalOffG6.Image"), System.Drawing.Image)
        Me.picSignalOffG6.Location = New System.Drawing.Point(99, 70)
        Me.picSignalOffG6.Name = "picSignalOffG6"
        Me.picSignalOffG6.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffG6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffG6.TabIndex = 181
        Me.picSignalOffG6.TabStop = False
        '
        'picSignalOffR5
        '
        Me.picSignalOffR5.Image = CType(resources.GetObject("picSignalOffR5.Image"), System.Drawing.Image)
        Me.picSignalOffR5.Location = New System.Drawing.Point(80, 30)
        Me.picSignalOffR5.Name = "picSignalOffR5"
        Me.picSignalOffR5.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffR5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffR5.TabIndex = 180
        Me.picSignalOffR5.TabStop = False
        '
        'picSignalOffY5
        '
        Me.picSignalOffY5.Image = CType(resources.GetObject("picSignalOffY5.Image"), System.Drawing.Image)
        Me.picSignalOffY5.Location = New System.Drawing.Point(80, 50)
        Me.picSignalOffY5.Name = "picSignalOffY5"
        Me.picSignalOffY5.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffY5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffY5.TabIndex = 179
        Me.picSignalOffY5.TabStop = False
        '
        'picSignalOffG5
        '
        Me.picSignalOffG5.Image = CType(resources.GetObject("picSignalOffG5.Image"), System.Drawing.Image)
        Me.picSignalOffG5.Location = New System.Drawing.Point(80, 70)
        Me.picSignalOffG5.Name = "picSignalOffG5"
        Me.picSignalOffG5.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffG5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffG5.TabIndex = 178
        Me.picSignalOffG5.TabStop = False
        '
        'picSignalOffR4
        '
        Me.picSignalOffR4.Image = CType(resources.GetObject("picSignalOffR4.Image"), System.Drawing.Image)
        Me.picSignalOffR4.Location = New System.Drawing.Point(61, 30)
        Me.picSignalOffR4.Name = "picSignalOffR4"
        Me.picSignalOffR4.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffR4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffR4.TabIndex = 177
        Me.picSignalOffR4.TabStop = False
        '
        'picSignalOffY4
        '
        Me.picSignalOffY4.Image = CType(resources.GetObject("picSignalOffY4.Image"), System.Drawing.Image)
        Me.picSignalOffY4.Location = New System.Drawing.Point(61, 50)
        Me.picSignalOffY4.Name = "picSignalOffY4"
        Me.picSignalOffY4.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffY4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffY4.TabIndex = 176
        Me.picSignalOffY4.TabStop = False
        '
        'picSignalOffG4
        '
        Me.picSignalOffG4.Image = CType(resources.GetObject("picSignalOffG4.Image"), System.Drawing.Image)
        Me.picSignalOffG4.Location = New System.Drawing.Point(61, 70)
        Me.picSignalOffG4.Name = "picSignalOffG4"
        Me.picSignalOffG4.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffG4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffG4.TabIndex = 175
        Me.picSignalOffG4.TabStop = False
        '
        'picSignalOffR3
        '
        Me.picSignalOffR3.Image = CType(resources.GetObject("picSignalOffR3.Image"), System.Drawing.Image)
        Me.picSignalOffR3.Location = New System.Drawing.Point(42, 30)
        Me.picSignalOffR3.Name = "picSignalOffR3"
        Me.picSignalOffR3.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffR3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffR3.TabIndex = 174
        Me.picSignalOffR3.TabStop = False
        '
        'picSignalOffY3
        '
        Me.picSignalOffY3.Image = CType(resources.GetObject("picSignalOffY3.Image"), System.Drawing.Image)
        Me.picSignalOffY3.Location = New System.Drawing.Point(42, 50)
        Me.picSignalOffY3.Name = "picSignalOffY3"
        Me.picSignalOffY3.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffY3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffY3.TabIndex = 173
        Me.picSignalOffY3.TabStop = False
        '
        'picSignalOffG3
        '
        Me.picSignalOffG3.Image = CType(resources.GetObject("picSignalOffG3.Image"), System.Drawing.Image)
        Me.picSignalOffG3.Location = New System.Drawing.Point(42, 70)
        Me.picSignalOffG3.Name = "picSignalOffG3"
        Me.picSignalOffG3.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffG3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffG3.TabIndex = 172
        Me.picSignalOffG3.TabStop = False
        '
        'picSignalOffR2
        '
        Me.picSignalOffR2.Image = CType(resources.GetObject("picSignalOffR2.Image"), System.Drawing.Image)
        Me.picSignalOffR2.Location = New System.Drawing.Point(23, 30)
        Me.picSignalOffR2.Name = "picSignalOffR2"
        Me.picSignalOffR2.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffR2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffR2.TabIndex = 171
        Me.picSignalOffR2.TabStop = False
        '
        'picSignalOffY2
        '
        Me.picSignalOffY2.Image = CType(resources.GetObject("picSignalOffY2.Image"), System.Drawing.Image)
        Me.picSignalOffY2.Location = New System.Drawing.Point(23, 50)
        Me.picSignalOffY2.Name = "picSignalOffY2"
        Me.picSignalOffY2.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffY2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffY2.TabIndex = 170
        Me.picSignalOffY2.TabStop = False
        '
        'picSignalOffG2
        '
        Me.picSignalOffG2.Image = CType(resources.GetObject("picSignalOffG2.Image"), System.Drawing.Image)
        Me.picSignalOffG2.Location = New System.Drawing.Point(23, 70)
        Me.picSignalOffG2.Name = "picSignalOffG2"
        Me.picSignalOffG2.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffG2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffG2.TabIndex = 169
        Me.picSignalOffG2.TabStop = False
        '
        'picSignalOffR1
        '
        Me.picSignalOffR1.Image = CType(resources.GetObject("picSignalOffR1.Image"), System.Drawing.Image)
        Me.picSignalOffR1.Location = New System.Drawing.Point(4, 30)
        Me.picSignalOffR1.Name = "picSignalOffR1"
        Me.picSignalOffR1.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffR1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffR1.TabIndex = 168
        Me.picSignalOffR1.TabStop = False
        '
        'picSignalOffY1
        '
        Me.picSignalOffY1.Image = CType(resources.GetObject("picSignalOffY1.Image"), System.Drawing.Image)
        Me.picSignalOffY1.Location = New System.Drawing.Point(4, 50)
        Me.picSignalOffY1.Name = "picSignalOffY1"
        Me.picSignalOffY1.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffY1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffY1.TabIndex = 167
        Me.picSignalOffY1.TabStop = False
        '
        'picSignalOffG1
        '
        Me.picSignalOffG1.Image = CType(resources.GetObject("picSignalOffG1.Image"), System.Drawing.Image)
        Me.picSignalOffG1.Location = New System.Drawing.Point(4, 70)
        Me.picSignalOffG1.Name = "picSignalOffG1"
        Me.picSignalOffG1.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOffG1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOffG1.TabIndex = 166
        Me.picSignalOffG1.TabStop = False
        '
        'picSignalOnR32
        '
        Me.picSignalOnR32.Image = My.Resources.Resources.RedBallsm
        Me.picSignalOnR32.Location = New System.Drawing.Point(606, 30)
        Me.picSignalOnR32.Name = "picSignalOnR32"
        Me.picSignalOnR32.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnR32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnR32.TabIndex = 165
        Me.picSignalOnR32.TabStop = False
        '
        'picSignalOnY32
        '
        Me.picSignalOnY32.Image = My.Resources.Resources.YellowBallsm
        Me.picSignalOnY32.Location = New System.Drawing.Point(606, 50)
        Me.picSignalOnY32.Name = "picSignalOnY32"
        Me.picSignalOnY32.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnY32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnY32.TabIndex = 164
        Me.picSignalOnY32.TabStop = False
        '
        'picSignalOnG32
        '
        Me.picSignalOnG32.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG32.Location = New System.Drawing.Point(606, 70)
        Me.picSignalOnG32.Name = "picSignalOnG32"
        Me.picSignalOnG32.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnG32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnG32.TabIndex = 163
        Me.picSignalOnG32.TabStop = False
        '
        'picSignalOnR31
        '
        Me.picSignalOnR31.Image = CType(resources.GetObject("picSignalOnR31.Image"), System.Drawing.Image)
        Me.picSignalOnR31.Location = New System.Drawing.Point(587, 30)
        Me.picSignalOnR31.Name = "picSignalOnR31"
        Me.picSignalOnR31.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnR31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnR31.TabIndex = 162
        Me.picSignalOnR31.TabStop = False
        '
        'picSignalOnY31
        '
        Me.picSignalOnY31.Image = CType(resources.GetObject("picSignalOnY31.Image"), System.Drawing.Image)
        Me.picSignalOnY31.Location = New System.Drawing.Point(587, 50)
        Me.picSignalOnY31.Name = "picSignalOnY31"
        Me.picSignalOnY31.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnY31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnY31.TabIndex = 161
        Me.picSignalOnY31.TabStop = False
        '
        'picSignalOnG31
        '
        Me.picSignalOnG31.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG31.Location = New System.Drawing.Point(587, 70)
        Me.picSignalOnG31.Name = "picSignalOnG31"
        Me.picSignalOnG31.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnG31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnG31.TabIndex = 160
        Me.picSignalOnG31.TabStop = False
        '
        'picSignalOnR30
        '
        Me.picSignalOnR30.Image = CType(resources.GetObject("picSignalOnR30.Image"), System.Drawing.Image)
        Me.picSignalOnR30.Location = New System.Drawing.Point(568, 30)
        Me.picSignalOnR30.Name = "picSignalOnR30"
        Me.picSignalOnR30.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnR30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnR30.TabIndex = 159
        Me.picSignalOnR30.TabStop = False
        '
        'picSignalOnY30
        '
        Me.picSignalOnY30.Image = CType(resources.GetObject("picSignalOnY30.Image"), System.Drawing.Image)
        Me.picSignalOnY30.Location = New System.Drawing.Point(568, 50)
        Me.picSignalOnY30.Name = "picSignalOnY30"
        Me.picSignalOnY30.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnY30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnY30.TabIndex = 158
        Me.picSignalOnY30.TabStop = False
        '
        'picSignalOnG30
        '
        Me.picSignalOnG30.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG30.Location = New System.Drawing.Point(568, 70)
        Me.picSignalOnG30.Name = "picSignalOnG30"
        Me.picSignalOnG30.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnG30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnG30.TabIndex = 157
        Me.picSignalOnG30.TabStop = False
        '
        'picSignalOnR29
        '
        Me.picSignalOnR29.Image = CType(resources.GetObject("picSignalOnR29.Image"), System.Drawing.Image)
        Me.picSignalOnR29.Location = New System.Drawing.Point(549, 30)
        Me.picSignalOnR29.Name = "picSignalOnR29"
        Me.picSignalOnR29.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnR29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnR29.TabIndex = 156
        Me.picSignalOnR29.TabStop = False
        '
        'picSignalOnY29
        '
        Me.picSignalOnY29.Image = CType(resources.GetObject("picSignalOnY29.Image"), System.Drawing.Image)
        Me.picSignalOnY29.Location = New System.Drawing.Point(549, 50)
        Me.picSignalOnY29.Name = "picSignalOnY29"
        Me.picSignalOnY29.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnY29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnY29.TabIndex = 155
        Me.picSignalOnY29.TabStop = False
        '
        'picSignalOnG29
        '
        Me.picSignalOnG29.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG29.Location = New System.Drawing.Point(549, 70)
        Me.picSignalOnG29.Name = "picSignalOnG29"
        Me.picSignalOnG29.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnG29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnG29.TabIndex = 154
        Me.picSignalOnG29.TabStop = False
        '
        'picSignalOnR28
        '
        Me.picSignalOnR28.Image = My.Resources.Resources.RedBallsm
        Me.picSignalOnR28.Location = New System.Drawing.Point(530, 30)
        Me.picSignalOnR28.Name = "picSignalOnR28"
        Me.picSignalOnR28.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnR28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnR28.TabIndex = 153
        Me.picSignalOnR28.TabStop = False
        '
        'picSignalOnY28
        '
        Me.picSignalOnY28.Image = My.Resources.Resources.YellowBallsm
        Me.picSignalOnY28.Location = New System.Drawing.Point(530, 50)
        Me.picSignalOnY28.Name = "picSignalOnY28"
        Me.picSignalOnY28.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnY28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnY28.TabIndex = 152
        Me.picSignalOnY28.TabStop = False
        '
        'picSignalOnG28
        '
        Me.picSignalOnG28.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG28.Location = New System.Drawing.Point(530, 70)
        Me.picSignalOnG28.Name = "picSignalOnG28"
        Me.picSignalOnG28.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnG28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnG28.TabIndex = 151
        Me.picSignalOnG28.TabStop = False
        '
        'picSignalOnR27
        '
        Me.picSignalOnR27.Image = CType(resources.GetObject("picSignalOnR27.Image"), System.Drawing.Image)
        Me.picSignalOnR27.Location = New System.Drawing.Point(511, 30)
        Me.picSignalOnR27.Name = "picSignalOnR27"
        Me.picSignalOnR27.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnR27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnR27.TabIndex = 150
        Me.picSignalOnR27.TabStop = False
        '
        'picSignalOnY27
        '
        Me.picSignalOnY27.Image = CType(resources.GetObject("picSignalOnY27.Image"), System.Drawing.Image)
        Me.picSignalOnY27.Location = New System.Drawing.Point(511, 50)
        Me.picSignalOnY27.Name = "picSignalOnY27"
        Me.picSignalOnY27.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnY27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnY27.TabIndex = 149
        Me.picSignalOnY27.TabStop = False
        '
        'picSignalOnG27
        '
        Me.picSignalOnG27.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG27.Location = New System.Drawing.Point(511, 70)
        Me.picSignalOnG27.Name = "picSignalOnG27"
        Me.picSignalOnG27.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnG27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnG27.TabIndex = 148
        Me.picSignalOnG27.TabStop = False
        '
        'picSignalOnR26
        '
        Me.picSignalOnR26.Image = CType(resources.GetObject("picSignalOnR26.Image"), System.Drawing.Image)
        Me.picSignalOnR26.Location = New System.Drawing.Point(492, 30)
        Me.picSignalOnR26.Name = "picSignalOnR26"
        Me.picSignalOnR26.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnR26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnR26.TabIndex = 147
        Me.picSignalOnR26.TabStop = False
        '
        'picSignalOnY26
        '
        Me.picSignalOnY26.Image = CType(resources.GetObject("picSignalOnY26.Image"), System.Drawing.Image)
        Me.picSignalOnY26.Location = New System.Drawing.Point(492, 50)
        Me.picSignalOnY26.Name = "picSignalOnY26"
        Me.picSignalOnY26.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnY26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnY26.TabIndex = 146
        Me.picSignalOnY26.TabStop = False
        '
        'picSignalOnG26
        '
        Me.picSignalOnG26.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG26.Location = New System.Drawing.Point(492, 70)
        Me.picSignalOnG26.Name = "picSignalOnG26"
        Me.picSignalOnG26.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnG26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnG26.TabIndex = 145
        Me.picSignalOnG26.TabStop = False
        '
        'picSignalOnR25
        '
        Me.picSignalOnR25.Image = CType(resources.GetObject("picSignalOnR25.Image"), System.Drawing.Image)
        Me.picSignalOnR25.Location = New System.Drawing.Point(473, 30)
        Me.picSignalOnR25.Name = "picSignalOnR25"
        Me.picSignalOnR25.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnR25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnR25.TabIndex = 144
        Me.picSignalOnR25.TabStop = False
        '
        'picSignalOnY25
        '
        Me.picSignalOnY25.Image = CType(resources.GetObject("picSignalOnY25.Image"), System.Drawing.Image)
        Me.picSignalOnY25.Location = New System.Drawing.Point(473, 50)
        Me.picSignalOnY25.Name = "picSignalOnY25"
        Me.picSignalOnY25.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnY25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnY25.TabIndex = 143
        Me.picSignalOnY25.TabStop = False
        '
        'picSignalOnG25
        '
        Me.picSignalOnG25.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG25.Location = New System.Drawing.Point(473, 70)
        Me.picSignalOnG25.Name = "picSignalOnG25"
        Me.picSignalOnG25.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnG25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnG25.TabIndex = 142
        Me.picSignalOnG25.TabStop = False
        '
        'picSignalOnR24
        '
        Me.picSignalOnR24.Image = My.Resources.Resources.RedBallsm
        Me.picSignalOnR24.Location = New System.Drawing.Point(450, 30)
        Me.picSignalOnR24.Name = "picSignalOnR24"
        Me.picSignalOnR24.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnR24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnR24.TabIndex = 141
        Me.picSignalOnR24.TabStop = False
        '
        'picSignalOnY24
        '
        Me.picSignalOnY24.Image = My.Resources.Resources.YellowBallsm
        Me.picSignalOnY24.Location = New System.Drawing.Point(450, 50)
        Me.picSignalOnY24.Name = "picSignalOnY24"
        Me.picSignalOnY24.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnY24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnY24.TabIndex = 140
        Me.picSignalOnY24.TabStop = False
        '
        'picSignalOnG24
        '
        Me.picSignalOnG24.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG24.Location = New System.Drawing.Point(450, 70)
        Me.picSignalOnG24.Name = "picSignalOnG24"
        Me.picSignalOnG24.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnG24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnG24.TabIndex = 139
        Me.picSignalOnG24.TabStop = False
        '
        'picSignalOnR23
        '
        Me.picSignalOnR23.Image = CType(resources.GetObject("picSignalOnR23.Image"), System.Drawing.Image)
        Me.picSignalOnR23.Location = New System.Drawing.Point(431, 30)
        Me.picSignalOnR23.Name = "picSignalOnR23"
        Me.picSignalOnR23.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnR23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnR23.TabIndex = 138
        Me.picSignalOnR23.TabStop = False
        '
        'picSignalOnY23
        '
        Me.picSignalOnY23.Image = CType(resources.GetObject("picSignalOnY23.Image"), System.Drawing.Image)
        Me.picSignalOnY23.Location = New System.Drawing.Point(431, 50)
        Me.picSignalOnY23.Name = "picSignalOnY23"
        Me.picSignalOnY23.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnY23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnY23.TabIndex = 137
        Me.picSignalOnY23.TabStop = False
        '
        'picSignalOnG23
        '
        Me.picSignalOnG23.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG23.Location = New System.Drawing.Point(431, 70)
        Me.picSignalOnG23.Name = "picSignalOnG23"
        Me.picSignalOnG23.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnG23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnG23.TabIndex = 136
        Me.picSignalOnG23.TabStop = False
        '
        'picSignalOnR22
        '
        Me.picSignalOnR22.Image = CType(resources.GetObject("picSignalOnR22.Image"), System.Drawing.Image)
        Me.picSignalOnR22.Location = New System.Drawing.Point(412, 30)
        Me.picSignalOnR22.Name = "picSignalOnR22"
        Me.picSignalOnR22.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnR22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnR22.TabIndex = 135
        Me.picSignalOnR22.TabStop = False
        '
        'picSignalOnY22
        '
        Me.picSignalOnY22.Image = CType(resources.GetObject("picSignalOnY22.Image"), System.Drawing.Image)
        Me.picSignalOnY22.Location = New System.Drawing.Point(412, 50)
        Me.picSignalOnY22.Name = "picSignalOnY22"
        Me.picSignalOnY22.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnY22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnY22.TabIndex = 134
        Me.picSignalOnY22.TabStop = False
        '
        'picSignalOnG22
        '
        Me.picSignalOnG22.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG22.Location = New System.Drawing.Point(412, 70)
        Me.picSignalOnG22.Name = "picSignalOnG22"
        Me.picSignalOnG22.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnG22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnG22.TabIndex = 133
        Me.picSignalOnG22.TabStop = False
        '
        'picSignalOnR21
        '
        Me.picSignalOnR21.Image = CType(resources.GetObject("picSignalOnR21.Image"), System.Drawing.Image)
        Me.picSignalOnR21.Location = New System.Drawing.Point(393, 30)
        Me.picSignalOnR21.Name = "picSignalOnR21"
        Me.picSignalOnR21.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnR21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnR21.TabIndex = 132
        Me.picSignalOnR21.TabStop = False
        '
        'picSignalOnY21
        '
        Me.picSignalOnY21.Image = CType(resources.GetObject("picSignalOnY21.Image"), System.Drawing.Image)
        Me.picSignalOnY21.Location = New System.Drawing.Point(393, 50)
        Me.picSignalOnY21.Name = "picSignalOnY21"
        Me.picSignalOnY21.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnY21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnY21.TabIndex = 131
        Me.picSignalOnY21.TabStop = False
        '
        'picSignalOnG21
        '
        Me.picSignalOnG21.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG21.Location = New System.Drawing.Point(393, 70)
        Me.picSignalOnG21.Name = "picSignalOnG21"
        Me.picSignalOnG21.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnG21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnG21.TabIndex = 130
        Me.picSignalOnG21.TabStop = False
        '
        'picSignalOnR20
        '
        Me.picSignalOnR20.Image = My.Resources.Resources.RedBallsm
        Me.picSignalOnR20.Location = New System.Drawing.Point(374, 30)
        Me.picSignalOnR20.Name = "picSignalOnR20"
        Me.picSignalOnR20.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnR20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnR20.TabIndex = 129
        Me.picSignalOnR20.TabStop = False
        '
        'picSignalOnY20
        '
        Me.picSignalOnY20.Image = My.Resources.Resources.YellowBallsm
        Me.picSignalOnY20.Location = New System.Drawing.Point(374, 50)
        Me.picSignalOnY20.Name = "picSignalOnY20"
        Me.picSignalOnY20.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnY20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnY20.TabIndex = 128
        Me.picSignalOnY20.TabStop = False
        '
        'picSignalOnG20
        '
        Me.picSignalOnG20.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG20.Location = New System.Drawing.Point(374, 70)
        Me.picSignalOnG20.Name = "picSignalOnG20"
        Me.picSignalOnG20.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnG20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnG20.TabIndex = 127
        Me.picSignalOnG20.TabStop = False
        '
        'picSignalOnR19
        '
        Me.picSignalOnR19.Image = CType(resources.GetObject("picSignalOnR19.Image"), System.Drawing.Image)
        Me.picSignalOnR19.Location = New System.Drawing.Point(355, 30)
        Me.picSignalOnR19.Name = "picSignalOnR19"
        Me.picSignalOnR19.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnR19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnR19.TabIndex = 126
        Me.picSignalOnR19.TabStop = False
        '
        'picSignalOnY19
        '
        Me.picSignalOnY19.Image = CType(resources.GetObject("picSignalOnY19.Image"), System.Drawing.Image)
        Me.picSignalOnY19.Location = New System.Drawing.Point(355, 50)
        Me.picSignalOnY19.Name = "picSignalOnY19"
        Me.picSignalOnY19.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnY19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnY19.TabIndex = 125
        Me.picSignalOnY19.TabStop = False
        '
        'picSignalOnG19
        '
        Me.picSignalOnG19.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG19.Location = New System.Drawing.Point(355, 70)
        Me.picSignalOnG19.Name = "picSignalOnG19"
        Me.picSignalOnG19.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnG19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnG19.TabIndex = 124
        Me.picSignalOnG19.TabStop = False
        '
        'picSignalOnR18
        '
        Me.picSignalOnR18.Image = CType(resources.GetObject("picSignalOnR18.Image"), System.Drawing.Image)
        Me.picSignalOnR18.Location = New System.Drawing.Point(336, 30)
        Me.picSignalOnR18.Name = "picSignalOnR18"
        Me.picSignalOnR18.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnR18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnR18.TabIndex = 123
        Me.picSignalOnR18.TabStop = False
        '
        'picSignalOnY18
        '
        Me.picSignalOnY18.Image = CType(resources.GetObject("picSignalOnY18.Image"), System.Drawing.Image)
        Me.picSignalOnY18.Location = New System.Drawing.Point(336, 50)
        Me.picSignalOnY18.Name = "picSignalOnY18"
        Me.picSignalOnY18.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnY18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnY18.TabIndex = 122
        Me.picSignalOnY18.TabStop = False
        '
        'picSignalOnG18
        '
        Me.picSignalOnG18.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG18.Location = New System.Drawing.Point(336, 70)
        Me.picSignalOnG18.Name = "picSignalOnG18"
        Me.picSignalOnG18.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnG18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnG18.TabIndex = 121
        Me.picSignalOnG18.TabStop = False
        '
        'picSignalOnR17
        '
        Me.picSignalOnR17.Image = CType(resources.GetObject("picSignalOnR17.Image"), System.Drawing.Image)
        Me.picSignalOnR17.Location = New System.Drawing.Point(317, 30)
        Me.picSignalOnR17.Name = "picSignalOnR17"
        Me.picSignalOnR17.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnR17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnR17.TabIndex = 120
        Me.picSignalOnR17.TabStop = False
        '
        'picSignalOnY17
        '
        Me.picSignalOnY17.Image = CType(resources.GetObject("picSignalOnY17.Image"), System.Drawing.Image)
        Me.picSignalOnY17.Location = New System.Drawing.Point(317, 50)
        Me.picSignalOnY17.Name = "picSignalOnY17"
        Me.picSignalOnY17.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnY17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnY17.TabIndex = 119
        Me.picSignalOnY17.TabStop = False
        '
        'picSignalOnG17
        '
        Me.picSignalOnG17.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG17.Location = New System.Drawing.Point(317, 70)
        Me.picSignalOnG17.Name = "picSignalOnG17"
        Me.picSignalOnG17.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnG17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnG17.TabIndex = 117
        Me.picSignalOnG17.TabStop = False
        '
        'lblCh30
        '
        Me.lblCh30.AutoSize = True
        Me.lblCh30.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblCh30.Location = New System.Drawing.Point(566, 14)
        Me.lblCh30.Name = "lblCh30"
        Me.lblCh30.Size = New System.Drawing.Size(19, 13)
        Me.lblCh30.TabIndex = 118
        Me.lblCh30.Text = "30"
        Me.lblCh30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCh29
        '
        Me.lblCh29.AutoSize = True
        Me.lblCh29.Location = New System.Drawing.Point(547, 14)
        Me.lblCh29.Name = "lblCh29"
        Me.lblCh29.Size = New System.Drawing.Size(19, 13)
        Me.lblCh29.TabIndex = 116
        Me.lblCh29.Text = "29"
        Me.lblCh29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCh28
        '
        Me.lblCh28.AutoSize = True
        Me.lblCh28.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblCh28.Location = New System.Drawing.Point(528, 14)
        Me.lblCh28.Name = "lblCh28"
        Me.lblCh28.Size = New System.Drawing.Size(19, 13)
        Me.lblCh28.TabIndex = 115
        Me.lblCh28.Text = "28"
        Me.lblCh28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCh27
        '
        Me.lblCh27.AutoSize = True
        Me.lblCh27.Location = New System.Drawing.Point(509, 14)
        Me.lblCh27.Name = "lblCh27"
        Me.lblCh27.Size = New System.Drawing.Size(19, 13)
        Me.lblCh27.TabIndex = 114
        Me.lblCh27.Text = "27"
        Me.lblCh27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCh22
        '
        Me.lblCh22.AutoSize = True
        Me.lblCh22.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblCh22.Location = New System.Drawing.Point(410, 14)
        Me.lblCh22.Name = "lblCh22"
        Me.lblCh22.Size = New System.Drawing.Size(19, 13)
        Me.lblCh22.TabIndex = 111
        Me.lblCh22.Text = "22"
        Me.lblCh22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCh21
        '
        Me.lblCh21.AutoSize = True
        Me.lblCh21.Location = New System.Drawing.Point(391, 14)
        Me.lblCh21.Name = "lblCh21"
        Me.lblCh21.Size = New System.Drawing.Size(19, 13)
        Me.lblCh21.TabIndex = 108
        Me.lblCh21.Text = "21"
        Me.lblCh21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCh20
        '
        Me.lblCh20.AutoSize = True
        Me.lblCh20.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblCh20.Location = New System.Drawing.Point(372, 14)
        Me.lblCh20.Name = "lblCh20"
        Me.lblCh20.Size = New System.Drawing.Size(19, 13)
        Me.lblCh20.TabIndex = 110
        Me.lblCh20.Text = "20"
        Me.lblCh20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCh19
        '
        Me.lblCh19.AutoSize = True
        Me.lblCh19.Location = New System.Drawing.Point(353, 14)
        Me.lblCh19.Name = "lblCh19"
        Me.lblCh19.Size = New System.Drawing.Size(19, 13)
        Me.lblCh19.TabIndex = 107
        Me.lblCh19.Text = "19"
        Me.lblCh19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCh32
        '
        Me.lblCh32.AutoSize = True
        Me.lblCh32.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblCh32.Location = New System.Drawing.Point(604, 14)
        Me.lblCh32.Name = "lblCh32"
        Me.lblCh32.Size = New System.Drawing.Size(19, 13)
        Me.lblCh32.TabIndex = 113
        Me.lblCh32.Text = "32"
        Me.lblCh32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCh26
        '
        Me.lblCh26.AutoSize = True
        Me.lblCh26.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblCh26.Location = New System.Drawing.Point(490, 14)
        Me.lblCh26.Name = "lblCh26"
        Me.lblCh26.Size = New System.Drawing.Size(19, 13)
        Me.lblCh26.TabIndex = 109
        Me.lblCh26.Text = "26"
        Me.lblCh26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCh31
        '
        Me.lblCh31.AutoSize = True
        Me.lblCh31.Location = New System.Drawing.Point(585, 14)
        Me.lblCh31.Name = "lblCh31"
        Me.lblCh31.Size = New System.Drawing.Size(19, 13)
        Me.lblCh31.TabIndex = 112
        Me.lblCh31.Text = "31"
        Me.lblCh31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCh25
        '
        Me.lblCh25.AutoSize = True
        Me.lblCh25.Location = New System.Drawing.Point(471, 14)
        Me.lblCh25.Name = "lblCh25"
        Me.lblCh25.Size = New System.Drawing.Size(19, 13)
        Me.lblCh25.TabIndex = 106
        Me.lblCh25.Text = "25"
        Me.lblCh25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCh24
        '
        Me.lblCh24.AutoSize = True
        Me.lblCh24.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblCh24.Location = New System.Drawing.Point(448, 14)
        Me.lblCh24.Name = "lblCh24"
        Me.lblCh24.Size = New System.Drawing.Size(19, 13)
        Me.lblCh24.TabIndex = 105
        Me.lblCh24.Text = "24"
        Me.lblCh24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCh23
        '
        Me.lblCh23.AutoSize = True
        Me.lblCh23.Location = New System.Drawing.Point(429, 14)
        Me.lblCh23.Name = "lblCh23"
        Me.lblCh23.Size = New System.Drawing.Size(19, 13)
        Me.lblCh23.TabIndex = 104
        Me.lblCh23.Text = "23"
        Me.lblCh23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCh18
        '
        Me.lblCh18.AutoSize = True
        Me.lblCh18.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblCh18.Location = New System.Drawing.Point(334, 14)
        Me.lblCh18.Name = "lblCh18"
        Me.lblCh18.Size = New System.Drawing.Size(19, 13)
        Me.lblCh18.TabIndex = 103
        Me.lblCh18.Text = "18"
        Me.lblCh18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCh17
        '
        Me.lblCh17.AutoSize = True
        Me.lblCh17.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblCh17.Location = New System.Drawing.Point(315, 14)
        Me.lblCh17.Name = "lblCh17"
        Me.lblCh17.Size = New System.Drawing.Size(19, 13)
        Me.lblCh17.TabIndex = 102
        Me.lblCh17.Text = "17"
        Me.lblCh17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picSignalOnR16
        '
        Me.picSignalOnR16.Image = My.Resources.Resources.RedBallsm
        Me.picSignalOnR16.Location = New System.Drawing.Point(294, 30)
        Me.picSignalOnR16.Name = "picSignalOnR16"
        Me.picSignalOnR16.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnR16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnR16.TabIndex = 101
        Me.picSignalOnR16.TabStop = False
        '
        'picSignalOnY16
        '
        Me.picSignalOnY16.Image = My.Resources.Resources.YellowBallsm
        Me.picSignalOnY16.Location = New System.Drawing.Point(294, 50)
        Me.picSignalOnY16.Name = "picSignalOnY16"
        Me.picSignalOnY16.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnY16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnY16.TabIndex = 100
        Me.picSignalOnY16.TabStop = False
        '
        'picSignalOnG16
        '
        Me.picSignalOnG16.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG16.Location = New System.Drawing.Point(294, 70)
        Me.picSignalOnG16.Name = "picSignalOnG16"
        Me.picSignalOnG16.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnG16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnG16.TabIndex = 99
        Me.picSignalOnG16.TabStop = False
        '
        'picSignalOnR15
        '
        Me.picSignalOnR15.Image = CType(resources.GetObject("picSignalOnR15.Image"), System.Drawing.Image)
        Me.picSignalOnR15.Location = New System.Drawing.Point(275, 30)
        Me.picSignalOnR15.Name = "picSignalOnR15"
        Me.picSignalOnR15.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnR15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnR15.TabIndex = 98
        Me.picSignalOnR15.TabStop = False
        '
        'picSignalOnY15
        '
        Me.picSignalOnY15.Image = CType(resources.GetObject("picSignalOnY15.Image"), System.Drawing.Image)
        Me.picSignalOnY15.Location = New System.Drawing.Point(275, 50)
        Me.picSignalOnY15.Name = "picSignalOnY15"
        Me.picSignalOnY15.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnY15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnY15.TabIndex = 97
        Me.picSignalOnY15.TabStop = False
        '
        'picSignalOnG15
        '
        Me.picSignalOnG15.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG15.Location = New System.Drawing.Point(275, 70)
        Me.picSignalOnG15.Name = "picSignalOnG15"
        Me.picSignalOnG15.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnG15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnG15.TabIndex = 96
        Me.picSignalOnG15.TabStop = False
        '
        'picSignalOnR14
        '
        Me.picSignalOnR14.Image = CType(resources.GetObject("picSignalOnR14.Image"), System.Drawing.Image)
        Me.picSignalOnR14.Location = New System.Drawing.Point(256, 30)
        Me.picSignalOnR14.Name = "picSignalOnR14"
        Me.picSignalOnR14.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnR14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnR14.TabIndex = 95
        Me.picSignalOnR14.TabStop = False
        '
        'picSignalOnY14
        '
        Me.picSignalOnY14.Image = CType(resources.GetObject("picSignalOnY14.Image"), System.Drawing.Image)
        Me.picSignalOnY14.Location = New System.Drawing.Point(256, 50)
        Me.picSignalOnY14.Name = "picSignalOnY14"
        Me.picSignalOnY14.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnY14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnY14.TabIndex = 94
        Me.picSignalOnY14.TabStop = False
        '
        'picSignalOnG14
        '
        Me.picSignalOnG14.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG14.Location = New System.Drawing.Point(256, 70)
        Me.picSignalOnG14.Name = "picSignalOnG14"
        Me.picSignalOnG14.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnG14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnG14.TabIndex = 93
        Me.picSignalOnG14.TabStop = False
        '
        'picSignalOnR13
        '
        Me.picSignalOnR13.Image = CType(resources.GetObject("picSignalOnR13.Image"), System.Drawing.Image)
        Me.picSignalOnR13.Location = New System.Drawing.Point(237, 30)
        Me.picSignalOnR13.Name = "picSignalOnR13"
        Me.picSignalOnR13.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnR13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnR13.TabIndex = 92
        Me.picSignalOnR13.TabStop = False
        '
        'picSignalOnY13
        '
        Me.picSignalOnY13.Image = CType(resources.GetObject("picSignalOnY13.Image"), System.Drawing.Image)
        Me.picSignalOnY13.Location = New System.Drawing.Point(237, 50)
        Me.picSignalOnY13.Name = "picSignalOnY13"
        Me.picSignalOnY13.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnY13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnY13.TabIndex = 91
        Me.picSignalOnY13.TabStop = False
        '
        'picSignalOnG13
        '
        Me.picSignalOnG13.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG13.Location = New System.Drawing.Point(237, 70)
        Me.picSignalOnG13.Name = "picSignalOnG13"
        Me.picSignalOnG13.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnG13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnG13.TabIndex = 90
        Me.picSignalOnG13.TabStop = False
        '
        'picSignalOnR12
        '
        Me.picSignalOnR12.Image = My.Resources.Resources.RedBallsm
        Me.picSignalOnR12.Location = New System.Drawing.Point(218, 30)
        Me.picSignalOnR12.Name = "picSignalOnR12"
        Me.picSignalOnR12.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnR12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnR12.TabIndex = 89
        Me.picSignalOnR12.TabStop = False
        '
        'picSignalOnY12
        '
        Me.picSignalOnY12.Image = My.Resources.Resources.YellowBallsm
        Me.picSignalOnY12.Location = New System.Drawing.Point(218, 50)
        Me.picSignalOnY12.Name = "picSignalOnY12"
        Me.picSignalOnY12.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnY12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnY12.TabIndex = 88
        Me.picSignalOnY12.TabStop = False
        '
        'picSignalOnG12
        '
        Me.picSignalOnG12.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG12.Location = New System.Drawing.Point(218, 70)
        Me.picSignalOnG12.Name = "picSignalOnG12"
        Me.picSignalOnG12.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnG12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnG12.TabIndex = 87
        Me.picSignalOnG12.TabStop = False
        '
        'picSignalOnR11
        '
        Me.picSignalOnR11.Image = CType(resources.GetObject("picSignalOnR11.Image"), System.Drawing.Image)
        Me.picSignalOnR11.Location = New System.Drawing.Point(199, 30)
        Me.picSignalOnR11.Name = "picSignalOnR11"
        Me.picSignalOnR11.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnR11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnR11.TabIndex = 86
        Me.picSignalOnR11.TabStop = False
        '
        'picSignalOnY11
        '
        Me.picSignalOnY11.Image = CType(resources.GetObject("picSignalOnY11.Image"), System.Drawing.Image)
        Me.picSignalOnY11.Location = New System.Drawing.Point(199, 50)
        Me.picSignalOnY11.Name = "picSignalOnY11"
        Me.picSignalOnY11.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnY11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnY11.TabIndex = 85
        Me.picSignalOnY11.TabStop = False
        '
        'picSignalOnG11
        '
        Me.picSignalOnG11.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG11.Location = New System.Drawing.Point(199, 70)
        Me.picSignalOnG11.Name = "picSignalOnG11"
        Me.picSignalOnG11.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnG11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnG11.TabIndex = 84
        Me.picSignalOnG11.TabStop = False
        '
        'picSignalOnR10
        '
        Me.picSignalOnR10.Image = CType(resources.GetObject("picSignalOnR10.Image"), System.Drawing.Image)
        Me.picSignalOnR10.Location = New System.Drawing.Point(180, 30)
        Me.picSignalOnR10.Name = "picSignalOnR10"
        Me.picSignalOnR10.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnR10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnR10.TabIndex = 83
        Me.picSignalOnR10.TabStop = False
        '
        'picSignalOnY10
        '
        Me.picSignalOnY10.Image = CType(resources.GetObject("picSignalOnY10.Image"), System.Drawing.Image)
        Me.picSignalOnY10.Location = New System.Drawing.Point(180, 50)
        Me.picSignalOnY10.Name = "picSignalOnY10"
        Me.picSignalOnY10.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnY10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnY10.TabIndex = 82
        Me.picSignalOnY10.TabStop = False
        '
        'picSignalOnG10
        '
        Me.picSignalOnG10.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG10.Location = New System.Drawing.Point(180, 70)
        Me.picSignalOnG10.Name = "picSignalOnG10"
        Me.picSignalOnG10.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnG10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnG10.TabIndex = 81
        Me.picSignalOnG10.TabStop = False
        '
        'picSignalOnR9
        '
        Me.picSignalOnR9.Image = CType(resources.GetObject("picSignalOnR9.Image"), System.Drawing.Image)
        Me.picSignalOnR9.Location = New System.Drawing.Point(161, 30)
        Me.picSignalOnR9.Name = "picSignalOnR9"
        Me.picSignalOnR9.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnR9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnR9.TabIndex = 80
        Me.picSignalOnR9.TabStop = False
        '
        'picSignalOnY9
        '
        Me.picSignalOnY9.Image = CType(resources.GetObject("picSignalOnY9.Image"), System.Drawing.Image)
        Me.picSignalOnY9.Location = New System.Drawing.Point(161, 50)
        Me.picSignalOnY9.Name = "picSignalOnY9"
        Me.picSignalOnY9.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnY9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnY9.TabIndex = 79
        Me.picSignalOnY9.TabStop = False
        '
        'picSignalOnG9
        '
        Me.picSignalOnG9.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG9.Location = New System.Drawing.Point(161, 70)
        Me.picSignalOnG9.Name = "picSignalOnG9"
        Me.picSignalOnG9.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnG9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnG9.TabIndex = 78
        Me.picSignalOnG9.TabStop = False
        '
        'picSignalOnR8
        '
        Me.picSignalOnR8.Image = My.Resources.Resources.RedBallsm
        Me.picSignalOnR8.Location = New System.Drawing.Point(138, 30)
        Me.picSignalOnR8.Name = "picSignalOnR8"
        Me.picSignalOnR8.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnR8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnR8.TabIndex = 77
        Me.picSignalOnR8.TabStop = False
        '
        'picSignalOnY8
        '
        Me.picSignalOnY8.Image = My.Resources.Resources.YellowBallsm
        Me.picSignalOnY8.Location = New System.Drawing.Point(138, 50)
        Me.picSignalOnY8.Name = "picSignalOnY8"
        Me.picSignalOnY8.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnY8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnY8.TabIndex = 76
        Me.picSignalOnY8.TabStop = False
        '
        'picSignalOnG8
        '
        Me.picSignalOnG8.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG8.Location = New System.Drawing.Point(138, 70)
        Me.picSignalOnG8.Name = "picSignalOnG8"
        Me.picSignalOnG8.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnG8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnG8.TabIndex = 75
        Me.picSignalOnG8.TabStop = False
        '
        'picSignalOnR7
        '
        Me.picSignalOnR7.Image = CType(resources.GetObject("picSignalOnR7.Image"), System.Drawing.Image)
        Me.picSignalOnR7.Location = New System.Drawing.Point(119, 30)
        Me.picSignalOnR7.Name = "picSignalOnR7"
        Me.picSignalOnR7.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnR7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnR7.TabIndex = 74
        Me.picSignalOnR7.TabStop = False
        '
        'picSignalOnY7
        '
        Me.picSignalOnY7.Image = CType(resources.GetObject("picSignalOnY7.Image"), System.Drawing.Image)
        Me.picSignalOnY7.Location = New System.Drawing.Point(119, 50)
        Me.picSignalOnY7.Name = "picSignalOnY7"
        Me.picSignalOnY7.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnY7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnY7.TabIndex = 73
        Me.picSignalOnY7.TabStop = False
        '
        'picSignalOnG7
        '
        Me.picSignalOnG7.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG7.Location = New System.Drawing.Point(119, 70)
        Me.picSignalOnG7.Name = "picSignalOnG7"
        Me.picSignalOnG7.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnG7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnG7.TabIndex = 72
        Me.picSignalOnG7.TabStop = False
        '
        'picSignalOnR6
        '
        Me.picSignalOnR6.Image = CType(resources.GetObject("picSignalOnR6.Image"), System.Drawing.Image)
        Me.picSignalOnR6.Location = New System.Drawing.Point(100, 30)
        Me.picSignalOnR6.Name = "picSignalOnR6"
        Me.picSignalOnR6.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnR6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnR6.TabIndex = 71
        Me.picSignalOnR6.TabStop = False
        '
        'picSignalOnY6
        '
        Me.picSignalOnY6.Image = CType(resources.GetObject("picSignalOnY6.Image"), System.Drawing.Image)
        Me.picSignalOnY6.Location = New System.Drawing.Point(100, 50)
        Me.picSignalOnY6.Name = "picSignalOnY6"
        Me.picSignalOnY6.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnY6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnY6.TabIndex = 70
        Me.picSignalOnY6.TabStop = False
        '
        'picSignalOnG6
        '
        Me.picSignalOnG6.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG6.Location = New System.Drawing.Point(100, 70)
        Me.picSignalOnG6.Name = "picSignalOnG6"
        Me.picSignalOnG6.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnG6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnG6.TabIndex = 69
        Me.picSignalOnG6.TabStop = False
        '
        'picSignalOnR5
        '
        Me.picSignalOnR5.Image = CType(resources.GetObject("picSignalOnR5.Image"), System.Drawing.Image)
        Me.picSignalOnR5.Location = New System.Drawing.Point(81, 30)
        Me.picSignalOnR5.Name = "picSignalOnR5"
        Me.picSignalOnR5.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnR5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnR5.TabIndex = 68
        Me.picSignalOnR5.TabStop = False
        '
        'picSignalOnY5
        '
        Me.picSignalOnY5.Image = CType(resources.GetObject("picSignalOnY5.Image"), System.Drawing.Image)
        Me.picSignalOnY5.Location = New System.Drawing.Point(81, 50)
        Me.picSignalOnY5.Name = "picSignalOnY5"
        Me.picSignalOnY5.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnY5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnY5.TabIndex = 67
        Me.picSignalOnY5.TabStop = False
        '
        'picSignalOnG5
        '
        Me.picSignalOnG5.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG5.Location = New System.Drawing.Point(81, 70)
        Me.picSignalOnG5.Name = "picSignalOnG5"
        Me.picSignalOnG5.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnG5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnG5.TabIndex = 66
        Me.picSignalOnG5.TabStop = False
        '
        'picSignalOnR4
        '
        Me.picSignalOnR4.Image = My.Resources.Resources.RedBallsm
        Me.picSignalOnR4.Location = New System.Drawing.Point(62, 30)
        Me.picSignalOnR4.Name = "picSignalOnR4"
        Me.picSignalOnR4.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnR4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnR4.TabIndex = 65
        Me.picSignalOnR4.TabStop = False
        '
        'picSignalOnY4
        '
        Me.picSignalOnY4.Image = My.Resources.Resources.YellowBallsm
        Me.picSignalOnY4.Location = New System.Drawing.Point(62, 50)
        Me.picSignalOnY4.Name = "picSignalOnY4"
        Me.picSignalOnY4.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnY4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnY4.TabIndex = 64
        Me.picSignalOnY4.TabStop = False
        '
        'picSignalOnG4
        '
        Me.picSignalOnG4.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG4.Location = New System.Drawing.Point(62, 70)
        Me.picSignalOnG4.Name = "picSignalOnG4"
        Me.picSignalOnG4.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnG4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnG4.TabIndex = 63
        Me.picSignalOnG4.TabStop = False
        '
        'picSignalOnR3
        '
        Me.picSignalOnR3.Image = CType(resources.GetObject("picSignalOnR3.Image"), System.Drawing.Image)
        Me.picSignalOnR3.Location = New System.Drawing.Point(43, 30)
        Me.picSignalOnR3.Name = "picSignalOnR3"
        Me.picSignalOnR3.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnR3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnR3.TabIndex = 62
        Me.picSignalOnR3.TabStop = False
        '
        'picSignalOnY3
        '
        Me.picSignalOnY3.Image = CType(resources.GetObject("picSignalOnY3.Image"), System.Drawing.Image)
        Me.picSignalOnY3.Location = New System.Drawing.Point(43, 50)
        Me.picSignalOnY3.Name = "picSignalOnY3"
        Me.picSignalOnY3.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnY3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnY3.TabIndex = 61
        Me.picSignalOnY3.TabStop = False
        '
        'picSignalOnG3
        '
        Me.picSignalOnG3.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG3.Location = New System.Drawing.Point(43, 70)
        Me.picSignalOnG3.Name = "picSignalOnG3"
        Me.picSignalOnG3.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnG3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnG3.TabIndex = 60
        Me.picSignalOnG3.TabStop = False
        '
        'picSignalOnR2
        '
        Me.picSignalOnR2.Image = CType(resources.GetObject("picSignalOnR2.Image"), System.Drawing.Image)
        Me.picSignalOnR2.Location = New System.Drawing.Point(24, 30)
        Me.picSignalOnR2.Name = "picSignalOnR2"
        Me.picSignalOnR2.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnR2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnR2.TabIndex = 59
        Me.picSignalOnR2.TabStop = False
        '
        'picSignalOnY2
        '
        Me.picSignalOnY2.Image = CType(resources.GetObject("picSignalOnY2.Image"), System.Drawing.Image)
        Me.picSignalOnY2.Location = New System.Drawing.Point(24, 50)
        Me.picSignalOnY2.Name = "picSignalOnY2"
        Me.picSignalOnY2.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnY2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnY2.TabIndex = 58
        Me.picSignalOnY2.TabStop = False
        '
        'picSignalOnG2
        '
        Me.picSignalOnG2.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG2.Location = New System.Drawing.Point(24, 70)
        Me.picSignalOnG2.Name = "picSignalOnG2"
        Me.picSignalOnG2.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnG2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnG2.TabIndex = 57
        Me.picSignalOnG2.TabStop = False
        '
        'picSignalOnR1
        '
        Me.picSignalOnR1.Image = CType(resources.GetObject("picSignalOnR1.Image"), System.Drawing.Image)
        Me.picSignalOnR1.Location = New System.Drawing.Point(5, 30)
        Me.picSignalOnR1.Name = "picSignalOnR1"
        Me.picSignalOnR1.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnR1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnR1.TabIndex = 56
        Me.picSignalOnR1.TabStop = False
        '
        'picSignalOnY1
        '
        Me.picSignalOnY1.Image = CType(resources.GetObject("picSignalOnY1.Image"), System.Drawing.Image)
        Me.picSignalOnY1.Location = New System.Drawing.Point(5, 50)
        Me.picSignalOnY1.Name = "picSignalOnY1"
        Me.picSignalOnY1.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnY1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnY1.TabIndex = 55
        Me.picSignalOnY1.TabStop = False
        '
        'picSignalOnG1
        '
        Me.picSignalOnG1.Image = My.Resources.Resources.GreenBallsm
        Me.picSignalOnG1.Location = New System.Drawing.Point(5, 70)
        Me.picSignalOnG1.Name = "picSignalOnG1"
        Me.picSignalOnG1.Size = New System.Drawing.Size(15, 15)
        Me.picSignalOnG1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignalOnG1.TabIndex = 53
        Me.picSignalOnG1.TabStop = False
        '
        'lblCh14
        '
        Me.lblCh14.AutoSize = True
        Me.lblCh14.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblCh14.Location = New System.Drawing.Point(254, 14)
        Me.lblCh14.Name = "lblCh14"
        Me.lblCh14.Size = New System.Drawing.Size(19, 13)
        Me.lblCh14.TabIndex = 53
        Me.lblCh14.Text = "14"
        Me.lblCh14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCh13
        '
        Me.lblCh13.AutoSize = True
        Me.lblCh13.Location = New System.Drawing.Point(235, 14)
        Me.lblCh13.Name = "lblCh13"
        Me.lblCh13.Size = New System.Drawing.Size(19, 13)
        Me.lblCh13.TabIndex = 52
        Me.lblCh13.Text = "13"
        Me.lblCh13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCh12
        '
        Me.lblCh12.AutoSize = True
        Me.lblCh12.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblCh12.Location = New System.Drawing.Point(216, 14)
        Me.lblCh12.Name = "lblCh12"
        Me.lblCh12.Size = New System.Drawing.Size(19, 13)
        Me.lblCh12.TabIndex = 51
        Me.lblCh12.Text = "12"
        Me.lblCh12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCh11
        '
        Me.lblCh11.AutoSize = True
        Me.lblCh11.Location = New System.Drawing.Point(197, 14)
        Me.lblCh11.Name = "lblCh11"
        Me.lblCh11.Size = New System.Drawing.Size(19, 13)
        Me.lblCh11.TabIndex = 50
        Me.lblCh11.Text = "11"
        Me.lblCh11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCh6
        '
        Me.lblCh6.AutoSize = True
        Me.lblCh6.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblCh6.Location = New System.Drawing.Point(101, 14)
        Me.lblCh6.Name = "lblCh6"
        Me.lblCh6.Size = New System.Drawing.Size(13, 13)
        Me.lblCh6.TabIndex = 47
        Me.lblCh6.Text = "6"
        Me.lblCh6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCh5
        '
        Me.lblCh5.AutoSize = True
        Me.lblCh5.Location = New System.Drawing.Point(82, 14)
        Me.lblCh5.Name = "lblCh5"
        Me.lblCh5.Size = New System.Drawing.Size(13, 13)
        Me.lblCh5.TabIndex = 46
        Me.lblCh5.Text = "5"
        Me.lblCh5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCh4
        '
        Me.lblCh4.AutoSize = True
        Me.lblCh4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblCh4.Location = New System.Drawing.Point(63, 14)
        Me.lblCh4.Name = "lblCh4"
        Me.lblCh4.Size = New System.Drawing.Size(13, 13)
        Me.lblCh4.TabIndex = 47
        Me.lblCh4.Text = "4"
        Me.lblCh4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCh3
        '
        Me.lblCh3.AutoSize = True
        Me.lblCh3.Location = New System.Drawing.Point(44, 14)
        Me.lblCh3.Name = "lblCh3"
        Me.lblCh3.Size = New System.Drawing.Size(13, 13)
        Me.lblCh3.TabIndex = 46
        Me.lblCh3.Text = "3"
        Me.lblCh3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCh16
        '
        Me.lblCh16.AutoSize = True
        Me.lblCh16.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblCh16.Location = New System.Drawing.Point(292, 14)
        Me.lblCh16.Name = "lblCh16"
        Me.lblCh16.Size = New System.Drawing.Size(19, 13)
        Me.lblCh16.TabIndex = 49
        Me.lblCh16.Text = "16"
        Me.lblCh16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCh10
        '
        Me.lblCh10.AutoSize = True
        Me.lblCh10.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblCh10.Location = New System.Drawing.Point(178, 14)
        Me.lblCh10.Name = "lblCh10"
        Me.lblCh10.Size = New System.Drawing.Size(19, 13)
        Me.lblCh10.TabIndex = 47
        Me.lblCh10.Text = "10"
        Me.lblCh10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCh15
        '
        Me.lblCh15.AutoSize = True
        Me.lblCh15.Location = New System.Drawing.Point(273, 14)
        Me.lblCh15.Name = "lblCh15"
        Me.lblCh15.Size = New System.Drawing.Size(19, 13)
        Me.lblCh15.TabIndex = 48
        Me.lblCh15.Text = "15"
        Me.lblCh15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCh9
        '
        Me.lblCh9.AutoSize = True
        Me.lblCh9.Location = New System.Drawing.Point(162, 14)
        Me.lblCh9.Name = "lblCh9"
        Me.lblCh9.Size = New System.Drawing.Size(13, 13)
        Me.lblCh9.TabIndex = 46
        Me.lblCh9.Text = "9"
        Me.lblCh9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCh8
        '
        Me.lblCh8.AutoSize = True
        Me.lblCh8.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblCh8.Location = New System.Drawing.Point(139, 14)
        Me.lblCh8.Name = "lblCh8"
        Me.lblCh8.Size = New System.Drawing.Size(13, 13)
        Me.lblCh8.TabIndex = 45
        Me.lblCh8.Text = "8"
        Me.lblCh8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCh7
        '
        Me.lblCh7.AutoSize = True
        Me.lblCh7.Location = New System.Drawing.Point(120, 14)
        Me.lblCh7.Name = "lblCh7"
        Me.lblCh7.Size = New System.Drawing.Size(13, 13)
        Me.lblCh7.TabIndex = 44
        Me.lblCh7.Text = "7"
        Me.lblCh7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCh2
        '
        Me.lblCh2.AutoSize = True
        Me.lblCh2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblCh2.Location = New System.Drawing.Point(25, 14)
        Me.lblCh2.Name = "lblCh2"
        Me.lblCh2.Size = New System.Drawing.Size(13, 13)
        Me.lblCh2.TabIndex = 42
        Me.lblCh2.Text = "2"
        Me.lblCh2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCh1
        '
        Me.lblCh1.AutoSize = True
        Me.lblCh1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblCh1.Location = New System.Drawing.Point(6, 14)
        Me.lblCh1.Name = "lblCh1"
        Me.lblCh1.Size = New System.Drawing.Size(13, 13)
        Me.lblCh1.TabIndex = 40
        Me.lblCh1.Text = "1"
        Me.lblCh1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkLogTrigger
        '
        Me.chkLogTrigger.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkLogTrigger.AutoSize = True
        Me.chkLogTrigger.Enabled = False
        Me.chkLogTrigger.Location = New System.Drawing.Point(314, 188)
        Me.chkLogTrigger.Name = "chkLogTrigger"
        Me.chkLogTrigger.Size = New System.Drawing.Size(143, 23)
        Me.chkLogTrigger.TabIndex = 55
        Me.chkLogTrigger.Text = "Trigger Trace Log on Fault"
        Me.chkLogTrigger.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(567, 35)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 30)
        Me.btnClose.TabIndex = 56
        Me.btnClose.Text = "&Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'chkReplayTrigger
        '
        Me.chkReplayTrigger.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkReplayTrigger.AutoSize = True
        Me.chkReplayTrigger.Enabled = False
        Me.chkReplayTrigger.Location = New System.Drawing.Point(158, 188)
        Me.chkReplayTrigger.Name = "chkReplayTrigger"
        Me.chkReplayTrigger.Size = New System.Drawing.Size(148, 23)
        Me.chkReplayTrigger.TabIndex = 57
        Me.chkReplayTrigger.Text = "Trigger Replay Log on Fault"
        Me.chkReplayTrigger.UseVisualStyleBackColor = True
        '
        'TimerTrigger
        '
        Me.TimerTrigger.Interval = 200
        '
        'FrmCMU
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 244)
        Me.ControlBox = False
        Me.Controls.Add(Me.chkReplayTrigger)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.chkLogTrigger)
        Me.Controls.Add(Me.grpChannel)
        Me.Controls.Add(Me.chkDisableSB1)
        Me.Controls.Add(Me.chkLocalFlashInput)
        Me.Controls.Add(Me.StatusStripCMU)
        Me.Controls.Add(Me.MenuStripCMU)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.lblFault)
        Me.Controls.Add(Me.txtFault)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStripCMU
        Me.MaximizeBox = False
        Me.Name = "FrmCMU"
        Me.Text = "CMU"
        Me.StatusStripCMU.ResumeLayout(False)
        Me.StatusStripCMU.PerformLayout()
        Me.MenuStripCMU.ResumeLayout(False)
        Me.MenuStripCMU.PerformLayout()
        Me.grpChannel.ResumeLayout(False)
        Me.grpChannel.PerformLayout()
        CType(Me.picSignalOffR32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffR31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffR30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffR29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffR28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffR27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffR26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffR25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffR24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffR23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffR22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffR21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffR20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffR19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffR18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffR17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffR16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffR15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffR14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffR13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffR12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffR11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffR10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffR9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffR8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffR7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffR6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffR5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffR4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffR3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffR2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffR1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffY1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOffG1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnR1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnY1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignalOnG1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
