Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents picTfSignalOnR5 As PictureBox
    Friend WithEvents txtTfCh5 As TextBox
    Friend WithEvents FyaPermLeftModeGHToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents chkSIUOut1_39 As CheckBox
    Friend WithEvents txtSIUOut1_39 As TextBox
    Friend WithEvents chkSIUOut1_38 As CheckBox
    Friend WithEvents txtSIUOut1_38 As TextBox
    Friend WithEvents shpSIUOut1_39 As PowerPacks.OvalShape
    Friend WithEvents shpSIUOut1_38 As PowerPacks.OvalShape
    Friend WithEvents ITSCabinetToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Pack14ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Pack14_6ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Pack14_14ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Pack6ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Pack6_6ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents pnlOutputSiu3 As Panel
    Friend WithEvents grpOutputSIU3 As GroupBox
    Friend WithEvents btnHideSiuOutput3 As Button
    Friend WithEvents chkSIUoptoOut3_4 As CheckBox
    Friend WithEvents chkSIUoptoOut3_3 As CheckBox
    Friend WithEvents chkSIUoptoOut3_2 As CheckBox
    Friend WithEvents chkSIUoptoOut3_1 As CheckBox
    Friend WithEvents txtSIUOut3_54 As TextBox
    Friend WithEvents chkSIUOut3_54 As CheckBox
    Friend WithEvents txtSIUoptoOut3_4 As TextBox
    Friend WithEvents txtSIUoptoOut3_3 As TextBox
    Friend WithEvents txtSIUoptoOut3_2 As TextBox
    Friend WithEvents txtSIUoptoOut3_1 As TextBox
    Friend WithEvents ShapeContainer153 As PowerPacks.ShapeContainer
    Friend WithEvents shpSIUOut3_54 As PowerPacks.OvalShape
    Friend WithEvents shpOutputLED3_59 As PowerPacks.OvalShape
    Friend WithEvents shpOutputLED3_58 As PowerPacks.OvalShape
    Friend WithEvents shpOutputLED3_57 As PowerPacks.OvalShape
    Friend WithEvents shpOutputLED3_56 As PowerPacks.OvalShape
    Friend WithEvents lblOutputSiu3 As Label
    Friend WithEvents OutputSIU3ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents Pack6_6_6ToolStripMenuItem As ToolStripMenuItem
End Class
