Imports Microsoft.VisualBasic.PowerPacks

Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents shpInputLED1_21 As OvalShape
    Friend WithEvents shpInputLED1_20 As OvalShape
    Friend WithEvents shpInputLED1_19 As OvalShape
    Friend WithEvents shpInputLED1_18 As OvalShape
    Friend WithEvents shpInputLED1_17 As OvalShape
    Friend WithEvents shpInputLED1_16 As OvalShape
    Friend WithEvents shpInputLED1_15 As OvalShape
    Friend WithEvents shpInputLED1_14 As OvalShape
    Friend WithEvents shpInputLED1_13 As OvalShape
    Friend WithEvents shpInputLED1_12 As OvalShape
    Friend WithEvents shpInputLED1_33 As OvalShape
    Friend WithEvents shpInputLED1_32 As OvalShape
    Friend WithEvents shpInputLED1_31 As OvalShape
    Friend WithEvents shpInputLED1_30 As OvalShape
    Friend WithEvents shpInputLED1_29 As OvalShape
    Friend WithEvents shpInputLED1_28 As OvalShape
    Friend WithEvents shpInputLED1_27 As OvalShape
    Friend WithEvents shpInputLED1_26 As OvalShape
    Friend WithEvents shpInputLED1_25 As OvalShape
    Friend WithEvents shpInputLED1_24 As OvalShape
    Friend WithEvents shpInputLED1_34 As OvalShape
    Friend WithEvents shpInputLED1_35 As OvalShape
    Friend WithEvents shpInputLED1_36 As OvalShape
    Friend WithEvents shpInputLED1_37 As OvalShape
    Friend WithEvents shpInputLED1_38 As OvalShape
    Friend WithEvents shpInputLED1_39 As OvalShape
    Friend WithEvents shpInputLED1_40 As OvalShape
    Friend WithEvents shpInputLED1_41 As OvalShape
    Friend WithEvents shpInputLED1_42 As OvalShape
    Friend WithEvents shpInputLED1_43 As OvalShape
    Friend WithEvents shpInputLED1_49 As OvalShape
    Friend WithEvents shpInputLED1_50 As OvalShape
    Friend WithEvents shpInputLED1_51 As OvalShape
    Friend WithEvents shpInputLED1_52 As OvalShape
    Friend WithEvents shpInputLED1_53 As OvalShape
    Friend WithEvents shpInputLED1_48 As OvalShape
    Friend WithEvents shpInputLED1_47 As OvalShape
    Friend WithEvents shpInputLED1_46 As OvalShape
    Friend WithEvents shpInputLED1_45 As OvalShape
    Friend WithEvents shpInputLED1_44 As OvalShape
    Friend WithEvents txtSIU1_30 As TextBox
    Friend WithEvents txtSIU1_28 As TextBox
    Friend WithEvents BgwSerialComm As System.ComponentModel.BackgroundWorker
    Friend WithEvents TimerRxTimeout As System.Windows.Forms.Timer
    Friend WithEvents TimerPollSiu As System.Windows.Forms.Timer
    Friend WithEvents grpSiuDirectControls As System.Windows.Forms.GroupBox
    Friend WithEvents ModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CUDirectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SIUDirectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SIUEnablesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InputSIU1ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents InputSIU2ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents InputSIU3ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents InputSIU4ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents InputSIU5ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripSeparator
    Friend WithEvents OutputSIU1ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents OutputSIU2ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents picSiuComm As PictureBox
End Class
