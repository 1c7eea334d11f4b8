Partial Class FrmMain
    Inherits System.Windows.Forms.Form


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.shpOutputLED3_56 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.MenuStrip1.SuspendLayout()
        Me.grpOutputSIU1.SuspendLayout()
        Me.grpMiscIO1.SuspendLayout()
        Me.grpChannel12.SuspendLayout()
        Me.ContextMenuStripSignals.SuspendLayout()
        CType(Me.picSignalOffR12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpChannel13.SuspendLayout()
        CType(Me.picSignalOffR13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpChannel9.SuspendLayout()
        CType(Me.picSignalOffR9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpChannel11.SuspendLayout()
        CType(Me.picSignalOffR11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpChannel16.SuspendLayout()
        CType(Me.picSignalOffR16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpChannel15.SuspendLayout()
        CType(Me.picSignalOffR15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpChannel14.SuspendLayout()
        CType(Me.picSignalOffR14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpChannel10.SuspendLayout()
        CType(Me.picSignalOffR10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpChannel3.SuspendLayout()
        CType(Me.picSignalOffR3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpChannel8.SuspendLayout()
        CType(Me.picSignalOffR8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpChannel7.SuspendLayout()
        CType(Me.picSignalOffR7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpChannel6.SuspendLayout()
        CType(Me.picSignalOffR6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpChannel5.SuspendLayout()
        CType(Me.picSignalOffR5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpChannel4.SuspendLayout()
        CType(Me.picSignalOffR4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpChannel2.SuspendLayout()
        CType(Me.picSignalOffR2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpChannel1.SuspendLayout()
        CType(Me.picSignalOffR1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInputSiu1.SuspendLayout()
        Me.grpInputSIU1.SuspendLayout()
        Me.grpInputDET1.SuspendLayout()
        Me.grpDetSlot1_7.SuspendLayout()
        Me.grpCh1_28.SuspendLayout()
        Me.grpCh1_27.SuspendLayout()
        Me.grpCh1_26.SuspendLayout()
        Me.grpCh1_25.SuspendLayout()
        Me.grpDetCtl1.SuspendLayout()
        Me.grpDetSlot1_6.SuspendLayout()
        Me.grpCh1_24.SuspendLayout()
        Me.grpCh1_23.SuspendLayout()
        Me.grpCh1_22.SuspendLayout()
        Me.grpCh1_21.SuspendLayout()
        Me.grpDetSlot1_5.SuspendLayout()
        Me.grpCh1_20.SuspendLayout()
        Me.grpCh1_19.SuspendLayout()
        Me.grpCh1_18.SuspendLayout()
        Me.grpCh1_17.SuspendLayout()
        Me.grpDetSlot1_4.SuspendLayout()
        Me.grpCh1_16.SuspendLayout()
        Me.grpCh1_15.SuspendLayout()
        Me.grpCh1_14.SuspendLayout()
        Me.grpCh1_13.SuspendLayout()
        Me.grpDetSlot1_2.SuspendLayout()
        Me.grpCh1_8.SuspendLayout()
        Me.grpCh1_7.SuspendLayout()
        Me.grpCh1_6.SuspendLayout()
        Me.grpCh1_5.SuspendLayout()
        Me.grpDetSlot1_3.SuspendLayout()
        Me.grpCh1_12.SuspendLayout()
        Me.grpCh1_11.SuspendLayout()
        Me.grpCh1_10.SuspendLayout()
        Me.grpCh1_9.SuspendLayout()
        Me.grpDetSlot1_1.SuspendLayout()
        Me.grpCh1_4.SuspendLayout()
        Me.grpCh1_3.SuspendLayout()
        Me.grpCh1_2.SuspendLayout()
        Me.grpCh1_1.SuspendLayout()
        Me.grpSiuDirectControls.SuspendLayout()
        Me.grpSerialLogControlSiu.SuspendLayout()
        Me.grpInputControl.SuspendLayout()
        Me.grpSIUDirectCtl.SuspendLayout()
        CType(Me.picSiuComm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStripMain.SuspendLayout()
        Me.pnlOutputSIU1.SuspendLayout()
        Me.pnlOutputSIU2.SuspendLayout()
        Me.grpOutputSIU2.SuspendLayout()
        Me.grpMiscIO2.SuspendLayout()
        Me.grpChannel30.SuspendLayout()
        CType(Me.picSignalOffR30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpChannel27.SuspendLayout()
        CType(Me.picSignalOffR27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpChannel32.SuspendLayout()
        CType(Me.picSignalOffR32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpChannel31.SuspendLayout()
        CType(Me.picSignalOffR31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpChannel29.SuspendLayout()
        CType(Me.picSignalOffR29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpChannel28.SuspendLayout()
        CType(Me.picSignalOffR28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpChannel26.SuspendLayout()
        CType(Me.picSignalOffR26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpChannel25.SuspendLayout()
        CType(Me.picSignalOffR25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpChannel19.SuspendLayout()
        CType(Me.picSignalOffR19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpChannel24.SuspendLayout()
        CType(Me.picSignalOffR24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpChannel23.SuspendLayout()
        CType(Me.picSignalOffR23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpChannel22.SuspendLayout()
        CType(Me.picSignalOffR22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpChannel21.SuspendLayout()
        CType(Me.picSignalOffR21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpChannel20.SuspendLayout()
        CType(Me.picSignalOffR20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpChannel18.SuspendLayout()
        CType(Me.picSignalOffR18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpChannel17.SuspendLayout()
        CType(Me.picSignalOffR17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffY17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOffG17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnG17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnY17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignalOnR17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCuDirectControls.SuspendLayout()
        Me.grpReplayControlCu.SuspendLayout()
        Me.grpCMU.SuspendLayout()
        Me.grpSerialLogControlCu.SuspendLayout()
        CType(Me.picCuComm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInputSiu2.SuspendLayout()
        Me.grpInputDET2.SuspendLayout()
        Me.grpDetSlot2_4.SuspendLayout()
        Me.grpCh2_16.SuspendLayout()
        Me.grpCh2_15.SuspendLayout()
        Me.grpCh2_14.SuspendLayout()
        Me.grpCh2_13.SuspendLayout()
        Me.grpDetSlot2_7.SuspendLayout()
        Me.grpCh2_28.SuspendLayout()
        Me.grpCh2_27.SuspendLayout()
        Me.grpCh2_26.SuspendLayout()
        Me.grpCh2_25.SuspendLayout()
        Me.grpDetCtl2.SuspendLayout()
        Me.grpDetSlot2_6.SuspendLayout()
        Me.grpCh2_24.SuspendLayout()
        Me.grpCh2_23.SuspendLayout()
        Me.grpCh2_22.SuspendLayout()
        Me.grpCh2_21.SuspendLayout()
        Me.grpDetSlot2_5.SuspendLayout()
        Me.grpCh2_20.SuspendLayout()
        Me.grpCh2_19.SuspendLayout()
        Me.grpCh2_18.SuspendLayout()
        Me.grpCh2_17.SuspendLayout()
        Me.grpDetSlot2_2.SuspendLayout()
        Me.grpCh2_8.SuspendLayout()
        Me.grpCh2_7.SuspendLayout()
        Me.grpCh2_6.SuspendLayout()
        Me.grpCh2_5.SuspendLayout()
        Me.grpDetSlot2_3.SuspendLayout()
        Me.grpCh2_12.SuspendLayout()
        Me.grpCh2_11.SuspendLayout()
        Me.grpCh2_10.SuspendLayout()
        Me.grpCh2_9.SuspendLayout()
        Me.grpDetSlot2_1.SuspendLayout()
        Me.grpCh2_4.SuspendLayout()
        Me.grpCh2_3.SuspendLayout()
        Me.grpCh2_2.SuspendLayout()
        Me.grpCh2_1.SuspendLayout()
        Me.grpInputSIU2.SuspendLayout()
        Me.pnlInputSiu3.SuspendLayout()
        Me.grpInputDET3.SuspendLayout()
        Me.grpDetCtl3.SuspendLayout()
        Me.grpDetSlot3_6.SuspendLayout()
        Me.grpCh3_24.SuspendLayout()
        Me.grpCh3_23.SuspendLayout()
        Me.grpCh3_22.SuspendLayout()
        Me.grpCh3_21.SuspendLayout()
        Me.grpDetSlot3_5.SuspendLayout()
        Me.grpCh3_20.SuspendLayout()
        Me.grpCh3_19.SuspendLayout()
        Me.grpCh3_18.SuspendLayout()
        Me.grpCh3_17.SuspendLayout()
        Me.grpDetSlot3_4.SuspendLayout()
        Me.grpCh3_16.SuspendLayout()
        Me.grpCh3_15.SuspendLayout()
        Me.grpCh3_14.SuspendLayout()
        Me.grpCh3_13.SuspendLayout()
        Me.grpDetSlot3_2.SuspendLayout()
        Me.grpCh3_8.SuspendLayout()
        Me.grpCh3_7.SuspendLayout()
        Me.grpCh3_6.SuspendLayout()
        Me.grpCh3_5.SuspendLayout()
        Me.grpDetSlot3_3.SuspendLayout()
        Me.grpCh3_12.SuspendLayout()
        Me.grpCh3_11.SuspendLayout()
        Me.grpCh3_10.SuspendLayout()
        Me.grpCh3_9.SuspendLayout()
        Me.grpDetSlot3_1.SuspendLayout()
        Me.grpCh3_4.SuspendLayout()
        Me.grpCh3_3.SuspendLayout()
        Me.grpCh3_2.SuspendLayout()
        Me.grpCh3_1.SuspendLayout()
        Me.grpInputSIU3.SuspendLayout()
        Me.pnlInputSiu4.SuspendLayout()
        Me.grpInputDET4.SuspendLayout()
        Me.grpDetCtl4.SuspendLayout()
        Me.grpDetSlot4_6.SuspendLayout()
        Me.grpCh4_24.SuspendLayout()
        Me.grpCh4_23.SuspendLayout()
        Me.grpCh4_22.SuspendLayout()
        Me.grpCh4_21.SuspendLayout()
        Me.grpDetSlot4_5.SuspendLayout()
        Me.grpCh4_20.SuspendLayout()
        Me.grpCh4_19.SuspendLayout()
        Me.grpCh4_18.SuspendLayout()
        Me.grpCh4_17.SuspendLayout()
        Me.grpDetSlot4_4.SuspendLayout()
        Me.grpCh4_16.SuspendLayout()
        Me.grpCh4_15.SuspendLayout()
        Me.grpCh4_14.SuspendLayout()
        Me.grpCh4_13.SuspendLayout()
        Me.grpDetSlot4_2.SuspendLayout()
        Me.grpCh4_8.SuspendLayout()
        Me.grpCh4_7.SuspendLayout()
        Me.grpCh4_6.SuspendLayout()
        Me.grpCh4_5.SuspendLayout()
        Me.grpDetSlot4_3.SuspendLayout()
        Me.grpCh4_12.SuspendLayout()
        Me.grpCh4_11.SuspendLayout()
        Me.grpCh4_10.SuspendLayout()
        Me.grpCh4_9.SuspendLayout()
        Me.grpDetSlot4_1.SuspendLayout()
        Me.grpCh4_4.SuspendLayout()
        Me.grpCh4_3.SuspendLayout()
        Me.grpCh4_2.SuspendLayout()
        Me.grpCh4_1.SuspendLayout()
        Me.grpInputSIU4.SuspendLayout()
        Me.pnlInputSiu5.SuspendLayout()
        Me.grpInputDET5.SuspendLayout()
        Me.grpDetCtl5.SuspendLayout()
        Me.grpDetSlot5_6.SuspendLayout()
        Me.grpCh5_24.SuspendLayout()
        Me.grpCh5_23.SuspendLayout()
        Me.grpCh5_22.SuspendLayout()
        Me.grpCh5_21.SuspendLayout()
        Me.grpDetSlot5_5.SuspendLayout()
        Me.grpCh5_20.SuspendLayout()
        Me.grpCh5_19.SuspendLayout()
        Me.grpCh5_18.SuspendLayout()
        Me.grpCh5_17.SuspendLayout()
        Me.grpDetSlot5_4.SuspendLayout()
        Me.grpCh5_16.SuspendLayout()
        Me.grpCh5_15.SuspendLayout()
        Me.grpCh5_14.SuspendLayout()
        Me.grpCh5_13.SuspendLayout()
        Me.grpDetSlot5_2.SuspendLayout()
        Me.grpCh5_8.SuspendLayout()
        Me.grpCh5_7.SuspendLayout()
        Me.grpCh5_6.SuspendLayout()
        Me.grpCh5_5.SuspendLayout()
        Me.grpDetSlot5_3.SuspendLayout()
        Me.grpCh5_12.SuspendLayout()
        Me.grpCh5_11.SuspendLayout()
        Me.grpCh5_10.SuspendLayout()
        Me.grpCh5_9.SuspendLayout()
        Me.grpDetSlot5_1.SuspendLayout()
        Me.grpCh5_4.SuspendLayout()
        Me.grpCh5_3.SuspendLayout()
        Me.grpCh5_2.SuspendLayout()
        Me.grpCh5_1.SuspendLayout()
        Me.grpInputSIU5.SuspendLayout()
        Me.pnlTfBiu1.SuspendLayout()
        Me.grpTfBiu1.SuspendLayout()
        Me.grpTfChann5.SuspendLayout()
        CType(Me.picTfSignalOffR5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOffY5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOffG5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOnG5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOnY5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOnR5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpTfMiscIO1.SuspendLayout()
        Me.grpTfChann7.SuspendLayout()
        CType(Me.picTfSignalOffR7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOffY7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOffG7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOnG7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOnY7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOnR7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpTfChann6.SuspendLayout()
        CType(Me.picTfSignalOffR6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOffY6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOffG6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOnG6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOnY6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOnR6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpTfChann8.SuspendLayout()
        CType(Me.picTfSignalOffR8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOffY8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOffG8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOnG8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOnY8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOnR8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpTfChann2.SuspendLayout()
        CType(Me.picTfSignalOffR2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOffY2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOffG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOnG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOnY2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOnR2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpTfChann4.SuspendLayout()
        CType(Me.picTfSignalOffR4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOffY4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOffG4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOnG4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOnY4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOnR4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpTfChann3.SuspendLayout()
        CType(Me.picTfSignalOffR3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOffY3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOffG3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOnG3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOnY3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOnR3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpTfChann1.SuspendLayout()
        CType(Me.picTfSignalOffR1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOffY1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOffG1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOnG1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOnY1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTfSignalOnR1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOutputSiu3.SuspendLayout()
        Me.grpOutputSIU3.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ModeToolStripMenuItem, Me.ViewToolStripMenuItem, Me.WindowToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(2664, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStripMain"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProjectFileToolStripMenuItemOpen, Me.ProjectFileToolStripMenuItemSave, Me.ToolStripMenuItem5, Me.Recent1ToolStripMenuItem, Me.Recent2ToolStripMenuItem, Me.Recent3ToolStripMenuItem, Me.Recent4ToolStripMenuItem, Me.Recent5ToolStripMenuItem, Me.ToolStripMenuItem3, Me.ExitToolStripMenuItem1})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ProjectFileToolStripMenuItemOpen
        '
        Me.ProjectFileToolStripMenuItemOpen.Name = "ProjectFileToolStripMenuItemOpen"
        Me.ProjectFileToolStripMenuItemOpen.Size = New System.Drawing.Size(173, 22)
        Me.ProjectFileToolStripMenuItemOpen.Text = "&Open Project File..."
        '
        'ProjectFileToolStripMenuItemSave
        '
        Me.ProjectFileToolStripMenuItemSave.Name = "ProjectFileToolStripMenuItemSave"
        Me.ProjectFileToolStripMenuItemSave.Size = New System.Drawing.Size(173, 22)
        Me.ProjectFileToolStripMenuItemSave.Text = "&Save Project File..."
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(170, 6)
        '
        'Recent1ToolStripMenuItem
        '
        Me.Recent1ToolStripMenuItem.Name = "Recent1ToolStripMenuItem"
        Me.Recent1ToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.Recent1ToolStripMenuItem.Text = "Recent-1"
        Me.Recent1ToolStripMenuItem.Visible = False
        '
        'Recent2ToolStripMenuItem
        '
        Me.Recent2ToolStripMenuItem.Name = "Recent2ToolStripMenuItem"
        Me.Recent2ToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.Recent2ToolStripMenuItem.Text = "Recent-2"
        Me.Recent2ToolStripMenuItem.Visible = False
        '
        'Recent3ToolStripMenuItem
        '
        Me.Recent3ToolStripMenuItem.Name = "Recent3ToolStripMenuItem"
        Me.Recent3ToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.Recent3ToolStripMenuItem.Text = "Recent-3"
        Me.Recent3ToolStripMenuItem.Visible = False
        '
        'Recent4ToolStripMenuItem
        '
        Me.Recent4ToolStripMenuItem.Name = "Recent4ToolStripMenuItem"
        Me.Recent4ToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.Recent4ToolStripMenuItem.Text = "Recent-4"
        Me.Recent4ToolStripMenuItem.Visible = False
        '
        'Recent5ToolStripMenuItem
        '
        Me.Recent5ToolStripMenuItem.Name = "Recent5ToolStripMenuItem"
        Me.Recent5ToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.Recent5ToolStripMenuItem.Text = "Recent-5"
        Me.Recent5ToolStripMenuItem.Visible = False
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(170, 6)
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(173, 22)
        Me.ExitToolStripMenuItem1.Text = "&Exit"
        '
        'ModeToolStripMenuItem
        '
        Me.ModeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CabinetTypeToolStripMenuItem, Me.ModeToolStripMenuItem1, Me.ComPortToolStripMenuItem, Me.ToolStripMenuItem2, Me.SIUEnablesToolStripMenuItem, Me.ToolStripMenuItem4, Me.SettingsToolStripMenuItem})
        Me.ModeToolStripMenuItem.Name = "ModeToolStripMenuItem"
        Me.ModeToolStripMenuItem.Size = New System.Drawing.Size(93, 20)
        Me.ModeToolStripMenuItem.Text = "Configuration"
        '
        'CabinetTypeToolStripMenuItem
        '
        Me.CabinetTypeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AtcCabinetToolStripMenuItem, Me.LADOTToolStripMenuItem, Me.TEESToolStripMenuItem, Me.NEMATS2ToolStripMenuItem, Me.ITSCabinetToolStripMenuItem})
        Me.CabinetTypeToolStripMenuItem.Name = "CabinetTypeToolStripMenuItem"
        Me.CabinetTypeToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.CabinetTypeToolStripMenuItem.Text = "&Cabinet Type"
        '
        'AtcCabinetToolStripMenuItem
        '
        Me.AtcCabinetToolStripMenuItem.Checked = True
        Me.AtcCabinetToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AtcCabinetToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AtccStandardToolStripMenuItem, Me.AtccIOComboToolStripMenuItem, Me.AtccNYCDOTToolStripMenuItem})
        Me.AtcCabinetToolStripMenuItem.Name = "AtcCabinetToolStripMenuItem"
        Me.AtcCabinetToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.AtcCabinetToolStripMenuItem.Text = "ATC Cabinets"
        '
        'AtccStandardToolStripMenuItem
        '
        Me.AtccStandardToolStripMenuItem.Name = "AtccStandardToolStripMenuItem"
        Me.AtccStandardToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.AtccStandardToolStripMenuItem.Text = "ATCC Standard"
        '
        'AtccIOComboToolStripMenuItem
        '
        Me.AtccIOComboToolStripMenuItem.Enabled = False
        Me.AtccIOComboToolStripMenuItem.Name = "AtccIOComboToolStripMenuItem"
        Me.AtccIOComboToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.AtccIOComboToolStripMenuItem.Text = "ATCC IO-Combo"
        '
        'AtccNYCDOTToolStripMenuItem
        '
        Me.AtccNYCDOTToolStripMenuItem.Name = "AtccNYCDOTToolStripMenuItem"
        Me.AtccNYCDOTToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.AtccNYCDOTToolStripMenuItem.Text = "ATCC NYCDOT"
        '
        'LADOTToolStripMenuItem
        '
        Me.LADOTToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LADOT332ToolStripMenuItem, Me.LADOT332_AUXToolStripMenuItem, Me.LADOT337ToolStripMenuItem1})
        Me.LADOTToolStripMenuItem.Name = "LADOTToolStripMenuItem"
        Me.LADOTToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LADOTToolStripMenuItem.Text = "LADOT 33X Cabinets"
        '
        'LADOT332ToolStripMenuItem
        '
        Me.LADOT332ToolStripMenuItem.Name = "LADOT332ToolStripMenuItem"
        Me.LADOT332ToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.LADOT332ToolStripMenuItem.Text = "LADOT 332 Cabinet"
        '
        'LADOT332_AUXToolStripMenuItem
        '
        Me.LADOT332_AUXToolStripMenuItem.Name = "LADOT332_AUXToolStripMenuItem"
        Me.LADOT332_AUXToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.LADOT332_AUXToolStripMenuItem.Text = "LADOT 332 Cabinet with AUX"
        '
        'LADOT337ToolStripMenuItem1
        '
        Me.LADOT337ToolStripMenuItem1.Name = "LADOT337ToolStripMenuItem1"
        Me.LADOT337ToolStripMenuItem1.Size = New System.Drawing.Size(227, 22)
        Me.LADOT337ToolStripMenuItem1.Text = "LADOT 337 Cabinet"
        '
        'TEESToolStripMenuItem
        '
        Me.TEESToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TEES332ToolStripMenuItem, Me.TEES332_AUXToolStripMenuItem})
        Me.TEESToolStripMenuItem.Name = "TEESToolStripMenuItem"
        Me.TEESToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.TEESToolStripMenuItem.Text = "TEES 33X Cabinets"
        '
        'TEES332ToolStripMenuItem
        '
        Me.TEES332ToolStripMenuItem.Name = "TEES332ToolStripMenuItem"
        Me.TEES332ToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.TEES332ToolStripMenuItem.Text = "TEES 332 Cabinet"
        '
        'TEES332_AUXToolStripMenuItem
        '
        Me.TEES332_AUXToolStripMenuItem.Name = "TEES332_AUXToolStripMenuItem"
        Me.TEES332_AUXToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.TEES332_AUXToolStripMenuItem.Text = "TEES 332 with Aux"
        '
        'NEMATS2ToolStripMenuItem
        '
        Me.NEMATS2ToolStripMenuItem.Name = "NEMATS2ToolStripMenuItem"
        Me.NEMATS2ToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.NEMATS2ToolStripMenuItem.Text = "NEMA TS-2 Type 1"
        '
        'ITSCabinetToolStripMenuItem
        '
        Me.ITSCabinetToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Pack14ToolStripMenuItem, Me.Pack14_6ToolStripMenuItem, Me.Pack14_14ToolStripMenuItem, Me.Pack6ToolStripMenuItem, Me.Pack6_6ToolStripMenuItem, Me.Pack6_6_6ToolStripMenuItem})
        Me.ITSCabinetToolStripMenuItem.Enabled = False
        Me.ITSCabinetToolStripMenuItem.Name = "ITSCabinetToolStripMenuItem"
        Me.ITSCabinetToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.ITSCabinetToolStripMenuItem.Text = "ITS Cabinet"
        '
        'Pack14ToolStripMenuItem
        '
        Me.Pack14ToolStripMenuItem.Name = "Pack14ToolStripMenuItem"
        Me.Pack14ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.Pack14ToolStripMenuItem.Text = "14 Pack"
        '
        'Pack14_6ToolStripMenuItem
        '
        Me.Pack14_6ToolStripMenuItem.Name = "Pack14_6ToolStripMenuItem"
        Me.Pack14_6ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.Pack14_6ToolStripMenuItem.Text = "14+6 Packs"
        '
        'Pack14_14ToolStripMenuItem
        '
        Me.Pack14_14ToolStripMenuItem.Name = "Pack14_14ToolStripMenuItem"
        Me.Pack14_14ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.Pack14_14ToolStripMenuItem.Text = "14+14 Packs"
        '
        'Pack6ToolStripMenuItem
        '
        Me.Pack6ToolStripMenuItem.Name = "Pack6ToolStripMenuItem"
        Me.Pack6ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.Pack6ToolStripMenuItem.Text = "6 Pack"
        '
        'Pack6_6ToolStripMenuItem
        '
        Me.Pack6_6ToolStripMenuItem.Name = "Pack6_6ToolStripMenuItem"
        Me.Pack6_6ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.Pack6_6ToolStripMenuItem.Text = "6 + 6 Packs"
        '
        'Pack6_6_6ToolStripMenuItem
        '
        Me.Pack6_6_6ToolStripMenuItem.Name = "Pack6_6_6ToolStripMenuItem"
        Me.Pack6_6_6ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.Pack6_6_6ToolStripMenuItem.Text = "6 + 6 + 6 Packs"
        '
        'ModeToolStripMenuItem1
        '
        Me.ModeToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CUDirectToolStripMenuItem, Me.SIUDirectToolStripMenuItem})
        Me.ModeToolStripMenuItem1.Name = "ModeToolStripMenuItem1"
        Me.ModeToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.ModeToolStripMenuItem1.Text = "Operating &Mode"
        '
        'CUDirectToolStripMenuItem
        '
        Me.CUDirectToolStripMenuItem.Name = "CUDirectToolStripMenuItem"
        Me.CUDirectToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.CUDirectToolStripMenuItem.Text = "CU Direct (SB#1)"
        '
        'SIUDirectToolStripMenuItem
        '
        Me.SIUDirectToolStripMenuItem.Checked = True
        Me.SIUDirectToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SIUDirectToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EDISIU2218ToolStripMenuItem})
        Me.SIUDirectToolStripMenuItem.Name = "SIUDirectToolStripMenuItem"
        Me.SIUDirectToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.SIUDirectToolStripMenuItem.Text = "SIU Direct"
        '
        'EDISIU2218ToolStripMenuItem
        '
        Me.EDISIU2218ToolStripMenuItem.Name = "EDISIU2218ToolStripMenuItem"
        Me.EDISIU2218ToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.EDISIU2218ToolStripMenuItem.Text = "EDI SIU-2218"
        '
        'ComPortToolStripMenuItem
        '
        Me.ComPortToolStripMenuItem.Name = "ComPortToolStripMenuItem"
        Me.ComPortToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ComPortToolStripMenuItem.Text = "Open &COM Port"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(177, 6)
        '
        'SIUEnablesToolStripMenuItem
        '
        Me.SIUEnablesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InputSIU1ToolStripMenuItem1, Me.InputSIU2ToolStripMenuItem1, Me.InputSIU3ToolStripMenuItem1, Me.InputSIU4ToolStripMenuItem1, Me.InputSIU5ToolStripMenuItem1, Me.ToolStripMenuItem1, Me.OutputSIU1ToolStripMenuItem1, Me.OutputSIU2ToolStripMenuItem1, Me.OutputSIU3ToolStripMenuItem1, Me.FIOAddress20ToolStripMenuItem, Me.TFBIU1ToolStripMenuItem, Me.TFBIU2ToolStripMenuItem, Me.TFBIU3ToolStripMenuItem, Me.TFBIU4ToolStripMenuItem, Me.ToolStripMenuItem9, Me.DETBIU1ToolStripMenuItem, Me.DETBIU2ToolStripMenuItem, Me.DETBIU3ToolStripMenuItem, Me.DETBIU4ToolStripMenuItem})
        Me.SIUEnablesToolStripMenuItem.Name = "SIUEnablesToolStripMenuItem"
        Me.SIUEnablesToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SIUEnablesToolStripMenuItem.Text = "SIU &Enables"
        '
        'InputSIU1ToolStripMenuItem1
        '
        Me.InputSIU1ToolStripMenuItem1.Checked = True
        Me.InputSIU1ToolStripMenuItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.InputSIU1ToolStripMenuItem1.Name = "InputSIU1ToolStripMenuItem1"
        Me.InputSIU1ToolStripMenuItem1.Size = New System.Drawing.Size(215, 22)
        Me.InputSIU1ToolStripMenuItem1.Text = "Input SIU #1 (Address=9)"
        '
        'InputSIU2ToolStripMenuItem1
        '
        Me.InputSIU2ToolStripMenuItem1.Checked = True
        Me.InputSIU2ToolStripMenuItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.InputSIU2ToolStripMenuItem1.Name = "InputSIU2ToolStripMenuItem1"
        Me.InputSIU2ToolStripMenuItem1.Size = New System.Drawing.Size(215, 22)
        Me.InputSIU2ToolStripMenuItem1.Text = "Input SIU #2 (Address=10)"
        '
        'InputSIU3ToolStripMenuItem1
        '
        Me.InputSIU3ToolStripMenuItem1.Checked = True
        Me.InputSIU3ToolStripMenuItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.InputSIU3ToolStripMenuItem1.Name = "InputSIU3ToolStripMenuItem1"
        Me.InputSIU3ToolStripMenuItem1.Size = New System.Drawing.Size(215, 22)
        Me.InputSIU3ToolStripMenuItem1.Text = "Input SIU #3 (Address=11)"
        '
        'InputSIU4ToolStripMenuItem1
        '
        Me.InputSIU4ToolStripMenuItem1.Checked = True
        Me.InputSIU4ToolStripMenuItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.InputSIU4ToolStripMenuItem1.Name = "InputSIU4ToolStripMenuItem1"
        Me.InputSIU4ToolStripMenuItem1.Size = New System.Drawing.Size(215, 22)
        Me.InputSIU4ToolStripMenuItem1.Text = "Input SIU #4 (Address=12)"
        '
        'InputSIU5ToolStripMenuItem1
        '
        Me.InputSIU5ToolStripMenuItem1.Checked = True
        Me.InputSIU5ToolStripMenuItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.InputSIU5ToolStripMenuItem1.Name = "InputSIU5ToolStripMenuItem1"
        Me.InputSIU5ToolStripMenuItem1.Size = New System.Drawing.Size(215, 22)
        Me.InputSIU5ToolStripMenuItem1.Text = "Input SIU #5 (Address=13)"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(212, 6)
        '
        'OutputSIU1ToolStripMenuItem1
        '
        Me.OutputSIU1ToolStripMenuItem1.Checked = True
        Me.OutputSIU1ToolStripMenuItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OutputSIU1ToolStripMenuItem1.Name = "OutputSIU1ToolStripMenuItem1"
        Me.OutputSIU1ToolStripMenuItem1.Size = New System.Drawing.Size(215, 22)
        Me.OutputSIU1ToolStripMenuItem1.Text = "Output SIU #1 (Address=1)"
        '
        'OutputSIU2ToolStripMenuItem1
        '
        Me.OutputSIU2ToolStripMenuItem1.Checked = True
        Me.OutputSIU2ToolStripMenuItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OutputSIU2ToolStripMenuItem1.Name = "OutputSIU2ToolStripMenuItem1"
        Me.OutputSIU2ToolStripMenuItem1.Size = New System.Drawing.Size(215, 22)
        Me.OutputSIU2ToolStripMenuItem1.Text = "Output SIU #2 (Address=3)"
        '
        'OutputSIU3ToolStripMenuItem1
        '
        Me.OutputSIU3ToolStripMenuItem1.Name = "OutputSIU3ToolStripMenuItem1"
        Me.OutputSIU3ToolStripMenuItem1.Size = New System.Drawing.Size(215, 22)
        Me.OutputSIU3ToolStripMenuItem1.Text = "Output SIU #3 (Address=7)"
        '
        'FIOAddress20ToolStripMenuItem
        '
        Me.FIOAddress20ToolStripMenuItem.Name = "FIOAddress20ToolStripMenuItem"
        Me.FIOAddress20ToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.FIOAddress20ToolStripMenuItem.Text = "FIO (Address = 20)"
        '
        'TFBIU1ToolStripMenuItem
        '
        Me.TFBIU1ToolStripMenuItem.Name = "TFBIU1ToolStripMenuItem"
        Me.TFBIU1ToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.TFBIU1ToolStripMenuItem.Text = "T&&F BIU #1 (Address=0)"
        '
        'TFBIU2ToolStripMenuItem
        '
        Me.TFBIU2ToolStripMenuItem.Name = "TFBIU2ToolStripMenuItem"
        Me.TFBIU2ToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.TFBIU2ToolStripMenuItem.Text = "T&&F BIU #2  (Address=1)"
        '
        'TFBIU3ToolStripMenuItem
        '
        Me.TFBIU3ToolStripMenuItem.Name = "TFBIU3ToolStripMenuItem"
        Me.TFBIU3ToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.TFBIU3ToolStripMenuItem.Text = "T&&F BIU #3  (Address=2)"
        '
        'TFBIU4ToolStripMenuItem
        '
        Me.TFBIU4ToolStripMenuItem.Name = "TFBIU4ToolStripMenuItem"
        Me.TFBIU4ToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.TFBIU4ToolStripMenuItem.Text = "T&&F BIU #4  (Address=3)"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(212, 6)
        '
        'DETBIU1ToolStripMenuItem
        '
        Me.DETBIU1ToolStripMenuItem.Name = "DETBIU1ToolStripMenuItem"
        Me.DETBIU1ToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.DETBIU1ToolStripMenuItem.Text = "DET BIU #1  (Address=8)"
        '
        'DETBIU2ToolStripMenuItem
        '
        Me.DETBIU2ToolStripMenuItem.Name = "DETBIU2ToolStripMenuItem"
        Me.DETBIU2ToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.DETBIU2ToolStripMenuItem.Text = "DET BIU #2  (Address=9)"
        '
        'DETBIU3ToolStripMenuItem
        '
        Me.DETBIU3ToolStripMenuItem.Name = "DETBIU3ToolStripMenuItem"
        Me.DETBIU3ToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.DETBIU3ToolStripMenuItem.Text = "DET BIU #3  (Address=10)"
        '
        'DETBIU4ToolStripMenuItem
        '
        Me.DETBIU4ToolStripMenuItem.Name = "DETBIU4ToolStripMenuItem"
        Me.DETBIU4ToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.DETBIU4ToolStripMenuItem.Text = "DET BIU #4  (Address=11)"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(177, 6)
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SettingsToolStripMenuItem.Text = "&Settings"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CMUStatusToolStripMenuItem, Me.ToolStripMenuItem7, Me.MapViewToolStripMenuItem, Me.ToolStripMenuItem6, Me.ViewReplayLogToolStripMenuItem, Me.SerialLogToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'CMUStatusToolStripMenuItem
        '
        Me.CMUStatusToolStripMenuItem.Name = "CMUStatusToolStripMenuItem"
        Me.CMUStatusToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.CMUStatusToolStripMenuItem.Text = "C&MU"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(220, 6)
        '
        'MapViewToolStripMenuItem
        '
        Me.MapViewToolStripMenuItem.Name = "MapViewToolStripMenuItem"
        Me.MapViewToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.MapViewToolStripMenuItem.Text = "&Map View"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(220, 6)
        '
        'ViewReplayLogToolStripMenuItem
        '
        Me.ViewReplayLogToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CaptureNewReplayLogToolStripMenuItem, Me.OpenReplayLogToolStripMenuItem})
        Me.ViewReplayLogToolStripMenuItem.Name = "ViewReplayLogToolStripMenuItem"
        Me.ViewReplayLogToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.ViewReplayLogToolStripMenuItem.Text = "View Replay Log"
        '
        'CaptureNewReplayLogToolStripMenuItem
        '
        Me.CaptureNewReplayLogToolStripMenuItem.Name = "CaptureNewReplayLogToolStripMenuItem"
        Me.CaptureNewReplayLogToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.CaptureNewReplayLogToolStripMenuItem.Text = "Capture &New Replay Log"
        '
        'OpenReplayLogToolStripMenuItem
        '
        Me.OpenReplayLogToolStripMenuItem.Name = "OpenReplayLogToolStripMenuItem"
        Me.OpenReplayLogToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.OpenReplayLogToolStripMenuItem.Text = "&Open Saved Replay Log"
        '
        'SerialLogToolStripMenuItem
        '
        Me.SerialLogToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CaptureNewTraceToolStripMenuItem, Me.OpenSavedTraceLogToolStripMenuItem})
        Me.SerialLogToolStripMenuItem.Name = "SerialLogToolStripMenuItem"
        Me.SerialLogToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.SerialLogToolStripMenuItem.Text = "View Serial Comm Trace &Log"
        '
        'CaptureNewTraceToolStripMenuItem
        '
        Me.CaptureNewTraceToolStripMenuItem.Name = "CaptureNewTraceToolStripMenuItem"
        Me.CaptureNewTraceToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.CaptureNewTraceToolStripMenuItem.Text = "Capture &New Trace Log"
        '
        'OpenSavedTraceLogToolStripMenuItem
        '
        Me.OpenSavedTraceLogToolStripMenuItem.Name = "OpenSavedTraceLogToolStripMenuItem"
        Me.OpenSavedTraceLogToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.OpenSavedTraceLogToolStripMenuItem.Text = "&Open Saved Trace Log"
        '
        'WindowToolStripMenuItem
        '
        Me.WindowToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TileToolStripMenuItem, Me.CascadeToolStripMenuItem, Me.ToolStripSeparator2, Me.CenterAllWindowsToolStripMenuItem})
        Me.WindowToolStripMenuItem.Name = "WindowToolStripMenuItem"
        Me.WindowToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.WindowToolStripMenuItem.Text = "Window"
        '
        'TileToolStripMenuItem
        '
        Me.TileToolStripMenuItem.Name = "TileToolStripMenuItem"
        Me.TileToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.TileToolStripMenuItem.Text = "&Tile"
        '
        'CascadeToolStripMenuItem
        '
        Me.CascadeToolStripMenuItem.Name = "CascadeToolStripMenuItem"
        Me.CascadeToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.CascadeToolStripMenuItem.Text = "&Cascade"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(175, 6)
        '
        'CenterAllWindowsToolStripMenuItem
        '
        Me.CenterAllWindowsToolStripMenuItem.Name = "CenterAllWindowsToolStripMenuItem"
        Me.CenterAllWindowsToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.CenterAllWindowsToolStripMenuItem.Text = "Center &All Windows"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IOMapsToolStripMenuItem, Me.ToolStripMenuItem8, Me.ViewOperationManualToolStripMenuItem, Me.SYLELIAServicesWebSiteToolStripMenuItem, Me.CheckForUpdatesToolStripMenuItem, Me.ToolStripSeparator1, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'IOMapsToolStripMenuItem
        '
        Me.IOMapsToolStripMenuItem.Name = "IOMapsToolStripMenuItem"
        Me.IOMapsToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.IOMapsToolStripMenuItem.Text = "IO &Maps"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(195, 6)
        '
        'ViewOperationManualToolStripMenuItem
        '
        Me.ViewOperationManualToolStripMenuItem.Name = "ViewOperationManualToolStripMenuItem"
        Me.ViewOperationManualToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.ViewOperationManualToolStripMenuItem.Text = "View Operation Manual"
        '
        'SYLELIAServicesWebSiteToolStripMenuItem
        '
        Me.SYLELIAServicesWebSiteToolStripMenuItem.Name = "SYLELIAServicesWebSiteToolStripMenuItem"
        Me.SYLELIAServicesWebSiteToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.SYLELIAServicesWebSiteToolStripMenuItem.Text = "SYLELIA Services &Web Site"
        Me.SYLELIAServicesWebSiteToolStripMenuItem.Visible = False
        '
        'CheckForUpdatesToolStripMenuItem
        '
        Me.CheckForUpdatesToolStripMenuItem.Name = "CheckForUpdatesToolStripMenuItem"
        Me.CheckForUpdatesToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.CheckForUpdatesToolStripMenuItem.Text = "Check for Updates"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(195, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.AboutToolStripMenuItem.Text = "&About"
        '
        'grpOutputSIU1
        '
        Me.grpOutputSIU1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.grpOutputSIU1.Controls.Add(Me.btnHideOutputSiu1)
        Me.grpOutputSIU1.Controls.Add(Me.grpMiscIO1)
        Me.grpOutputSIU1.Controls.Add(Me.grpChannel12)
        Me.grpOutputSIU1.Controls.Add(Me.grpChannel13)
        Me.grpOutputSIU1.Controls.Add(Me.grpChannel9)
        Me.grpOutputSIU1.Controls.Add(Me.lblSIUoptoOut1_4)
        Me.grpOutputSIU1.Controls.Add(Me.lblSIUoptoOut1_3)
        Me.grpOutputSIU1.Controls.Add(Me.lblSIUoptoOut1_2)
        Me.grpOutputSIU1.Controls.Add(Me.lblSIUoptoOut1_1)
        Me.grpOutputSIU1.Controls.Add(Me.chkSIUoptoOut1_4)
        Me.grpOutputSIU1.Controls.Add(Me.chkSIUoptoOut1_3)
        Me.grpOutputSIU1.Controls.Add(Me.chkSIUoptoOut1_2)
        Me.grpOutputSIU1.Controls.Add(Me.chkSIUoptoOut1_1)
        Me.grpOutputSIU1.Controls.Add(Me.txtSIUOut1_54)
        Me.grpOutputSIU1.Controls.Add(Me.chkSIUOut1_54)
        Me.grpOutputSIU1.Controls.Add(Me.txtSIUoptoOut1_4)
        Me.grpOutputSIU1.Controls.Add(Me.txtSIUoptoOut1_3)
        Me.grpOutputSIU1.Controls.Add(Me.grpChannel11)
        Me.grpOutputSIU1.Controls.Add(Me.txtSIUoptoOut1_2)
        Me.grpOutputSIU1.Controls.Add(Me.txtSIUoptoOut1_1)
        Me.grpOutputSIU1.Controls.Add(Me.grpChannel16)
        Me.grpOutputSIU1.Controls.Add(Me.grpChannel15)
        Me.grpOutputSIU1.Controls.Add(Me.grpChannel14)
        Me.grpOutputSIU1.Controls.Add(Me.grpChannel10)
        Me.grpOutputSIU1.Controls.Add(Me.grpChannel3)
        Me.grpOutputSIU1.Controls.Add(Me.grpChannel8)
        Me.grpOutputSIU1.Controls.Add(Me.grpChannel7)
        Me.grpOutputSIU1.Controls.Add(Me.grpChannel6)
        Me.grpOutputSIU1.Controls.Add(Me.grpChannel5)
        Me.grpOutputSIU1.Controls.Add(Me.grpChannel4)
        Me.grpOutputSIU1.Controls.Add(Me.grpChannel2)
        Me.grpOutputSIU1.Controls.Add(Me.grpChannel1)
        Me.grpOutputSIU1.Controls.Add(Me.ShapeContainer7)
        Me.grpOutputSIU1.Location = New System.Drawing.Point(5, 5)
        Me.grpOutputSIU1.Name = "grpOutputSIU1"
        Me.grpOutputSIU1.Size = New System.Drawing.Size(963, 285)
        Me.grpOutputSIU1.TabIndex = 39
        Me.grpOutputSIU1.TabStop = False
        '
        'btnHideOutputSiu1
        '
        Me.btnHideOutputSiu1.Location = New System.Drawing.Point(695, 260)
        Me.btnHideOutputSiu1.Name = "btnHideOutputSiu1"
        Me.btnHideOutputSiu1.Size = New System.Drawing.Size(55, 20)
        Me.btnHideOutputSiu1.TabIndex = 175
        Me.btnHideOutputSiu1.Text = "Hide"
        Me.btnHideOutputSiu1.UseVisualStyleBackColor = True
        '
        'grpMiscIO1
        '
        Me.grpMiscIO1.Controls.Add(Me.chkSIUOut1_39)
        Me.grpMiscIO1.Controls.Add(Me.txtSIUOut1_39)
        Me.grpMiscIO1.Controls.Add(Me.chkSIUOut1_38)
    End Sub


End Class
