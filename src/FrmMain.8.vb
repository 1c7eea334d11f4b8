' Declares, for the FrmMain window, check box and text box fields that share the SIU2 prefix and
' differ by a numeric suffix. Nothing here creates the controls, so each field stays Nothing until
' a control is assigned to it. Because the fields are WithEvents, any method whose Handles clause
' names one of them is connected when a control is assigned. Reassigning a field disconnects that
' method from the old control and connects it to the new one.
Partial Public Class FrmMain
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Friend makes each field reachable from any code in the same assembly, not only from this
	''' form. Suffixes 1 to 4 each have both a check box and a text box.
	''' </summary>
	Friend WithEvents chkSIU2_4 As System.Windows.Forms.CheckBox
	Friend WithEvents chkSIU2_1 As System.Windows.Forms.CheckBox
	Friend WithEvents chkSIU2_3 As System.Windows.Forms.CheckBox
	Friend WithEvents chkSIU2_2 As System.Windows.Forms.CheckBox
	Friend WithEvents txtSIU2_4 As System.Windows.Forms.TextBox
	Friend WithEvents txtSIU2_1 As System.Windows.Forms.TextBox
	Friend WithEvents txtSIU2_2 As System.Windows.Forms.TextBox
	Friend WithEvents txtSIU2_3 As System.Windows.Forms.TextBox
	''' <summary>
	''' Suffixes 0, 28, 30 and 56 to 59 appear only as text boxes, with no check box of the same
	''' number.
	''' </summary>
	Friend WithEvents txtSIU2_0 As System.Windows.Forms.TextBox
	Friend WithEvents txtSIU2_59 As System.Windows.Forms.TextBox
	Friend WithEvents txtSIU2_58 As System.Windows.Forms.TextBox
	Friend WithEvents txtSIU2_57 As System.Windows.Forms.TextBox
	Friend WithEvents txtSIU2_56 As System.Windows.Forms.TextBox
	Friend WithEvents txtSIU2_28 As System.Windows.Forms.TextBox
	Friend WithEvents txtSIU2_30 As System.Windows.Forms.TextBox
	''' <summary>
	''' Each suffix from 37 to 53 has both a check box and a text box.
	''' </summary>
	Friend WithEvents chkSIU2_53 As System.Windows.Forms.CheckBox
	Friend WithEvents txtSIU2_53 As System.Windows.Forms.TextBox
	Friend WithEvents chkSIU2_52 As System.Windows.Forms.CheckBox
	Friend WithEvents txtSIU2_52 As System.Windows.Forms.TextBox
	Friend WithEvents chkSIU2_51 As System.Windows.Forms.CheckBox
	Friend WithEvents chkSIU2_50 As System.Windows.Forms.CheckBox
	Friend WithEvents txtSIU2_51 As System.Windows.Forms.TextBox
	Friend WithEvents txtSIU2_50 As System.Windows.Forms.TextBox
	Friend WithEvents chkSIU2_49 As System.Windows.Forms.CheckBox
	Friend WithEvents chkSIU2_48 As System.Windows.Forms.CheckBox
	Friend WithEvents chkSIU2_47 As System.Windows.Forms.CheckBox
	Friend WithEvents txtSIU2_49 As System.Windows.Forms.TextBox
	Friend WithEvents txtSIU2_48 As System.Windows.Forms.TextBox
	Friend WithEvents txtSIU2_47 As System.Windows.Forms.TextBox
	Friend WithEvents chkSIU2_46 As System.Windows.Forms.CheckBox
	Friend WithEvents chkSIU2_45 As System.Windows.Forms.CheckBox
	Friend WithEvents txtSIU2_46 As System.Windows.Forms.TextBox
	Friend WithEvents txtSIU2_45 As System.Windows.Forms.TextBox
	Friend WithEvents chkSIU2_44 As System.Windows.Forms.CheckBox
	Friend WithEvents chkSIU2_43 As System.Windows.Forms.CheckBox
	Friend WithEvents chkSIU2_42 As System.Windows.Forms.CheckBox
	Friend WithEvents txtSIU2_44 As System.Windows.Forms.TextBox
	Friend WithEvents txtSIU2_43 As System.Windows.Forms.TextBox
	Friend WithEvents txtSIU2_42 As System.Windows.Forms.TextBox
	Friend WithEvents chkSIU2_41 As System.Windows.Forms.CheckBox
	Friend WithEvents chkSIU2_40 As System.Windows.Forms.CheckBox
	Friend WithEvents txtSIU2_41 As System.Windows.Forms.TextBox
	Friend WithEvents txtSIU2_40 As System.Windows.Forms.TextBox
	Friend WithEvents chkSIU2_39 As System.Windows.Forms.CheckBox
	Friend WithEvents chkSIU2_38 As System.Windows.Forms.CheckBox
	Friend WithEvents chkSIU2_37 As System.Windows.Forms.CheckBox
	Friend WithEvents txtSIU2_39 As System.Windows.Forms.TextBox
	Friend WithEvents txtSIU2_38 As System.Windows.Forms.TextBox
	Friend WithEvents txtSIU2_37 As System.Windows.Forms.TextBox
	''' <summary>
	''' Suffix 36 appears only as a check box, with no text box of the same number.
	''' </summary>
	Friend WithEvents chkSIU2_36 As System.Windows.Forms.CheckBox
End Class
