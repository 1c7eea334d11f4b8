' Wires main-form menu, panel and checkbox events to shared routines of the form. Menu handlers
' reopen the fifth recent project, save the project with a backup of the previous file, toggle the
' map window, and set signal faces for the current group through SetChSignalFaces. Each chkSIU2_n
' and chkSIU3_n handler only forwards its box number n to ChkSIU2_CheckedChanged or
' ChkSIU3_CheckedChanged, so all per-box logic lives in those two routines. Shared form state read
' or written here includes RecentProjectFiles, ProjectFileName, sInitialProjectData, GroupIndex
' and the status-bar project label. Option Compare Text makes string comparisons in this file
' case-insensitive.
Option Compare Text

Imports System.Windows.Forms
Imports System.IO
Imports System.IO.Ports
Imports System.Math
Imports System.Timers

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reopens the entry at index 4 of RecentProjectFiles, which is the fifth slot in zero-based
    ''' order. When the file still exists it is loaded first and only then recorded as
    ''' ProjectFileName, so an exception thrown while loading leaves the previous project name and
    ''' status label in place. The status label shows the name without folder or extension, e.g.
    ''' C:\Jobs\Main.pjt gives "Project: Main".
    ''' </summary>
    Public Sub Recent5ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Recent5ToolStripMenuItem.Click
        ' File.Exists returns False for Nothing, an empty string or an unreachable path, so such
        ' entries also take the removal branch below.
        If File.Exists(RecentProjectFiles(4)) Then
            ProcessProjectFile(RecentProjectFiles(4))
            ProjectFileName = RecentProjectFiles(4)
            ToolStripStatusProject.Text = "Project: " & Path.GetFileNameWithoutExtension(ProjectFileName)
        Else
            Dim Result = MessageBox.Show("The file '" & RecentProjectFiles(4) &
                                         "' was not found. It has been removed from this list.", "Open Project File", MessageBoxButtons.OK,
                                         MessageBoxIcon.Exclamation)
            ' The missing path is handed to RecentFilename with the "Remove" action, the same
            ' routine the save handler calls with "Add".
            RecentFilename(RecentProjectFiles(4), "Remove")
        End If

    End Sub

    ''' <summary>
    ''' Box 0 is wired only to CheckedChanged, while boxes 1 to 59 of this group are wired to both
    ''' Click and CheckedChanged further down. Setting Checked from code raises CheckedChanged but
    ''' not Click, so this handler also runs when the box is changed programmatically, for example
    ''' while a project is loaded.
    ''' </summary>
    Private Sub ChkSIU2_0_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU2_0.CheckedChanged
        ChkSIU2_CheckedChanged(0)
    End Sub

    ''' <summary>
    ''' Click handlers for boxes 1 to 59 run only on user interaction, and each of those boxes also
    ''' has a CheckedChanged handler below, so one user toggle reaches ChkSIU2_CheckedChanged
    ''' through both events with the same index. The handlers are arranged in text-sort order (1,
    ''' 10, 11 to 19, 2, 20 and so on), so look a box up by its name, not by its position in the
    ''' list.
    ''' </summary>
    Private Sub ChkSIU2_1_Click(sender As Object, e As EventArgs) Handles chkSIU2_1.Click
        ChkSIU2_CheckedChanged(1)
    End Sub

    ''' <summary>
    ''' The integer passed is the numeric suffix of the control name; keep the two in step when
    ''' adding or renaming boxes, because ChkSIU2_CheckedChanged receives only the number, never the
    ''' sender.
    ''' </summary>
    Private Sub ChkSIU2_10_Click(sender As Object, e As EventArgs) Handles chkSIU2_10.Click
        ChkSIU2_CheckedChanged(10)
    End Sub

    Private Sub ChkSIU2_11_Click(sender As Object, e As EventArgs) Handles chkSIU2_11.Click
        ChkSIU2_CheckedChanged(11)
    End Sub

    Private Sub ChkSIU2_12_Click(sender As Object, e As EventArgs) Handles chkSIU2_12.Click
        ChkSIU2_CheckedChanged(12)
    End Sub

    Private Sub ChkSIU2_13_Click(sender As Object, e As EventArgs) Handles chkSIU2_13.Click
        ChkSIU2_CheckedChanged(13)
    End Sub

    Private Sub ChkSIU2_14_Click(sender As Object, e As EventArgs) Handles chkSIU2_14.Click
        ChkSIU2_CheckedChanged(14)
    End Sub

    Private Sub ChkSIU2_15_Click(sender As Object, e As EventArgs) Handles chkSIU2_15.Click
        ChkSIU2_CheckedChanged(15)
    End Sub

    Private Sub ChkSIU2_16_Click(sender As Object, e As EventArgs) Handles chkSIU2_16.Click
        ChkSIU2_CheckedChanged(16)
    End Sub

    Private Sub ChkSIU2_17_Click(sender As Object, e As EventArgs) Handles chkSIU2_17.Click
        ChkSIU2_CheckedChanged(17)
    End Sub

    Private Sub ChkSIU2_18_Click(sender As Object, e As EventArgs) Handles chkSIU2_18.Click
        ChkSIU2_CheckedChanged(18)
    End Sub

    Private Sub ChkSIU2_19_Click(sender As Object, e As EventArgs) Handles chkSIU2_19.Click
        ChkSIU2_CheckedChanged(19)
    End Sub

    ''' <summary>
    ''' Box 2 sits after box 19 because of the text ordering of the Click list.
    ''' </summary>
    Private Sub ChkSIU2_2_Click(sender As Object, e As EventArgs) Handles chkSIU2_2.Click
        ChkSIU2_CheckedChanged(2)
    End Sub

    Private Sub ChkSIU2_20_Click(sender As Object, e As EventArgs) Handles chkSIU2_20.Click
        ChkSIU2_CheckedChanged(20)
    End Sub

    Private Sub ChkSIU2_21_Click(sender As Object, e As EventArgs) Handles chkSIU2_21.Click
        ChkSIU2_CheckedChanged(21)
    End Sub

    Private Sub ChkSIU2_22_Click(sender As Object, e As EventArgs) Handles chkSIU2_22.Click
        ChkSIU2_CheckedChanged(22)
    End Sub

    Private Sub ChkSIU2_23_Click(sender As Object, e As EventArgs) Handles chkSIU2_23.Click
        ChkSIU2_CheckedChanged(23)
    End Sub

    Private Sub ChkSIU2_24_Click(sender As Object, e As EventArgs) Handles chkSIU2_24.Click
        ChkSIU2_CheckedChanged(24)
    End Sub

    Private Sub ChkSIU2_25_Click(sender As Object, e As EventArgs) Handles chkSIU2_25.Click
        ChkSIU2_CheckedChanged(25)
    End Sub

    Private Sub ChkSIU2_26_Click(sender As Object, e As EventArgs) Handles chkSIU2_26.Click
        ChkSIU2_CheckedChanged(26)
    End Sub

    Private Sub ChkSIU2_27_Click(sender As Object, e As EventArgs) Handles chkSIU2_27.Click
        ChkSIU2_CheckedChanged(27)
    End Sub

    Private Sub ChkSIU2_28_Click(sender As Object, e As EventArgs) Handles chkSIU2_28.Click
        ChkSIU2_CheckedChanged(28)
    End Sub

    Private Sub ChkSIU2_29_Click(sender As Object, e As EventArgs) Handles chkSIU2_29.Click
        ChkSIU2_CheckedChanged(29)
    End Sub

    Private Sub ChkSIU2_3_Click(sender As Object, e As EventArgs) Handles chkSIU2_3.Click
        ChkSIU2_CheckedChanged(3)
    End Sub

    Private Sub ChkSIU2_30_Click(sender As Object, e As EventArgs) Handles chkSIU2_30.Click
        ChkSIU2_CheckedChanged(30)
    End Sub

    Private Sub ChkSIU2_31_Click(sender As Object, e As EventArgs) Handles chkSIU2_31.Click
        ChkSIU2_CheckedChanged(31)
    End Sub

    Private Sub ChkSIU2_32_Click(sender As Object, e As EventArgs) Handles chkSIU2_32.Click
        ChkSIU2_CheckedChanged(32)
    End Sub

    Private Sub ChkSIU2_33_Click(sender As Object, e As EventArgs) Handles chkSIU2_33.Click
        ChkSIU2_CheckedChanged(33)
    End Sub

    Private Sub ChkSIU2_34_Click(sender As Object, e As EventArgs) Handles chkSIU2_34.Click
        ChkSIU2_CheckedChanged(34)
    End Sub

    Private Sub ChkSIU2_35_Click(sender As Object, e As EventArgs) Handles chkSIU2_35.Click
        ChkSIU2_CheckedChanged(35)
    End Sub

    Private Sub ChkSIU2_36_Click(sender As Object, e As EventArgs) Handles chkSIU2_36.Click
        ChkSIU2_CheckedChanged(36)
    End Sub

    Private Sub ChkSIU2_37_Click(sender As Object, e As EventArgs) Handles chkSIU2_37.Click
        ChkSIU2_CheckedChanged(37)
    End Sub

    Private Sub ChkSIU2_38_Click(sender As Object, e As EventArgs) Handles chkSIU2_38.Click
        ChkSIU2_CheckedChanged(38)
    End Sub

    Private Sub ChkSIU2_39_Click(sender As Object, e As EventArgs) Handles chkSIU2_39.Click
        ChkSIU2_CheckedChanged(39)
    End Sub

    Private Sub ChkSIU2_4_Click(sender As Object, e As EventArgs) Handles chkSIU2_4.Click
        ChkSIU2_CheckedChanged(4)
    End Sub

    Private Sub ChkSIU2_40_Click(sender As Object, e As EventArgs) Handles chkSIU2_40.Click
        ChkSIU2_CheckedChanged(40)
    End Sub

    Private Sub ChkSIU2_41_Click(sender As Object, e As EventArgs) Handles chkSIU2_41.Click
        ChkSIU2_CheckedChanged(41)
    End Sub

    Private Sub ChkSIU2_42_Click(sender As Object, e As EventArgs) Handles chkSIU2_42.Click
        ChkSIU2_CheckedChanged(42)
    End Sub

    Private Sub ChkSIU2_43_Click(sender As Object, e As EventArgs) Handles chkSIU2_43.Click
        ChkSIU2_CheckedChanged(43)
    End Sub

    Private Sub ChkSIU2_44_Click(sender As Object, e As EventArgs) Handles chkSIU2_44.Click
        ChkSIU2_CheckedChanged(44)
    End Sub

    Private Sub ChkSIU2_45_Click(sender As Object, e As EventArgs) Handles chkSIU2_45.Click
        ChkSIU2_CheckedChanged(45)
    End Sub

    Private Sub ChkSIU2_46_Click(sender As Object, e As EventArgs) Handles chkSIU2_46.Click
        ChkSIU2_CheckedChanged(46)
    End Sub

    Private Sub ChkSIU2_47_Click(sender As Object, e As EventArgs) Handles chkSIU2_47.Click
        ChkSIU2_CheckedChanged(47)
    End Sub

    Private Sub ChkSIU2_48_Click(sender As Object, e As EventArgs) Handles chkSIU2_48.Click
        ChkSIU2_CheckedChanged(48)
    End Sub

    Private Sub ChkSIU2_49_Click(sender As Object, e As EventArgs) Handles chkSIU2_49.Click
        ChkSIU2_CheckedChanged(49)
    End Sub

    Private Sub ChkSIU2_5_Click(sender As Object, e As EventArgs) Handles chkSIU2_5.Click
        ChkSIU2_CheckedChanged(5)
    End Sub

    Private Sub ChkSIU2_50_Click(sender As Object, e As EventArgs) Handles chkSIU2_50.Click
        ChkSIU2_CheckedChanged(50)
    End Sub

    Private Sub ChkSIU2_51_Click(sender As Object, e As EventArgs) Handles chkSIU2_51.Click
        ChkSIU2_CheckedChanged(51)
    End Sub

    Private Sub ChkSIU2_52_Click(sender As Object, e As EventArgs) Handles chkSIU2_52.Click
        ChkSIU2_CheckedChanged(52)
    End Sub

    Private Sub ChkSIU2_53_Click(sender As Object, e As EventArgs) Handles chkSIU2_53.Click
        ChkSIU2_CheckedChanged(53)
    End Sub

    Private Sub ChkSIU2_54_Click(sender As Object, e As EventArgs) Handles chkSIU2_54.Click
        ChkSIU2_CheckedChanged(54)
    End Sub

    Private Sub ChkSIU2_55_Click(sender As Object, e As EventArgs) Handles chkSIU2_55.Click
        ChkSIU2_CheckedChanged(55)
    End Sub

    Private Sub ChkSIU2_56_Click(sender As Object, e As EventArgs) Handles chkSIU2_56.Click
        ChkSIU2_CheckedChanged(56)
    End Sub

    Private Sub ChkSIU2_57_Click(sender As Object, e As EventArgs) Handles chkSIU2_57.Click
        ChkSIU2_CheckedChanged(57)
    End Sub

    Private Sub ChkSIU2_58_Click(sender As Object, e As EventArgs) Handles chkSIU2_58.Click
        ChkSIU2_CheckedChanged(58)
    End Sub

    Private Sub ChkSIU2_59_Click(sender As Object, e As EventArgs) Handles chkSIU2_59.Click
        ChkSIU2_CheckedChanged(59)
    End Sub

    Private Sub ChkSIU2_6_Click(sender As Object, e As EventArgs) Handles chkSIU2_6.Click
        ChkSIU2_CheckedChanged(6)
    End Sub

    Private Sub ChkSIU2_7_Click(sender As Object, e As EventArgs) Handles chkSIU2_7.Click
        ChkSIU2_CheckedChanged(7)
    End Sub

    Private Sub ChkSIU2_8_Click(sender As Object, e As EventArgs) Handles chkSIU2_8.Click
        ChkSIU2_CheckedChanged(8)
    End Sub

    ''' <summary>
    ''' Box 9 closes the Click list; its CheckedChanged handler is the last one of this group,
    ''' placed after box 59.
    ''' </summary>
    Private Sub ChkSIU2_9_Click(sender As Object, e As EventArgs) Handles chkSIU2_9.Click
        ChkSIU2_CheckedChanged(9)
    End Sub

    ''' <summary>
    ''' A click on the empty area of the input panel behaves like a click on its label. The call
    ''' passes the form as sender and Nothing as the event args, so LblInputSiu2_Click receives
    ''' neither the clicked control nor real mouse data.
    ''' </summary>
    Private Sub PnlInputSiu2_Click(sender As Object, e As EventArgs) Handles pnlInputSiu2.Click
        LblInputSiu2_Click(Me, Nothing)
    End Sub

    ''' <summary>
    ''' CheckedChanged handlers for this group run in numeric order from here, except box 9, which
    ''' comes last.
    ''' </summary>
    Private Sub ChkSIU2_1_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_1.CheckedChanged
        ChkSIU2_CheckedChanged(1)
    End Sub

    Private Sub ChkSIU2_2_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_2.CheckedChanged
        ChkSIU2_CheckedChanged(2)
    End Sub

    ''' <summary>
    ''' The group box forwards to the same label handler as the panel, so a click on the group
    ''' frame, the panel or the label all take one path.
    ''' </summary>
    Private Sub GrpInputSIU2_Click(sender As Object, e As EventArgs) Handles grpInputSIU2.Click
        LblInputSiu2_Click(Me, Nothing)
    End Sub

    Private Sub ChkSIU2_3_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_3.CheckedChanged
        ChkSIU2_CheckedChanged(3)
    End Sub

    Private Sub ChkSIU2_4_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_4.CheckedChanged
        ChkSIU2_CheckedChanged(4)
    End Sub

    Private Sub ChkSIU2_5_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_5.CheckedChanged
        ChkSIU2_CheckedChanged(5)
    End Sub

    Private Sub ChkSIU2_6_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_6.CheckedChanged
        ChkSIU2_CheckedChanged(6)
    End Sub

    Private Sub ChkSIU2_7_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_7.CheckedChanged
        ChkSIU2_CheckedChanged(7)
    End Sub

    Private Sub ChkSIU2_8_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_8.CheckedChanged
        ChkSIU2_CheckedChanged(8)
    End Sub

    ''' <summary>
    ''' Box 10 follows box 8 directly; box 9 is handled at the end of this block.
    ''' </summary>
    Private Sub ChkSIU2_10_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_10.CheckedChanged
        ChkSIU2_CheckedChanged(10)
    End Sub

    Private Sub ChkSIU2_11_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_11.CheckedChanged
        ChkSIU2_CheckedChanged(11)
    End Sub

    Private Sub ChkSIU2_12_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_12.CheckedChanged
        ChkSIU2_CheckedChanged(12)
    End Sub

    Private Sub ChkSIU2_13_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_13.CheckedChanged
        ChkSIU2_CheckedChanged(13)
    End Sub

    Private Sub ChkSIU2_14_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_14.CheckedChanged
        ChkSIU2_CheckedChanged(14)
    End Sub

    Private Sub ChkSIU2_15_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_15.CheckedChanged
        ChkSIU2_CheckedChanged(15)
    End Sub

    Private Sub ChkSIU2_16_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_16.CheckedChanged
        ChkSIU2_CheckedChanged(16)
    End Sub

    Private Sub ChkSIU2_17_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_17.CheckedChanged
        ChkSIU2_CheckedChanged(17)
    End Sub

    Private Sub ChkSIU2_18_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_18.CheckedChanged
        ChkSIU2_CheckedChanged(18)
    End Sub

    Private Sub ChkSIU2_19_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_19.CheckedChanged
        ChkSIU2_CheckedChanged(19)
    End Sub

    Private Sub ChkSIU2_20_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_20.CheckedChanged
        ChkSIU2_CheckedChanged(20)
    End Sub

    Private Sub ChkSIU2_21_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_21.CheckedChanged
        ChkSIU2_CheckedChanged(21)
    End Sub

    Private Sub ChkSIU2_22_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_22.CheckedChanged
        ChkSIU2_CheckedChanged(22)
    End Sub

    Private Sub ChkSIU2_23_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_23.CheckedChanged
        ChkSIU2_CheckedChanged(23)
    End Sub

    Private Sub ChkSIU2_24_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_24.CheckedChanged
        ChkSIU2_CheckedChanged(24)
    End Sub

    Private Sub ChkSIU2_25_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_25.CheckedChanged
        ChkSIU2_CheckedChanged(25)
    End Sub

    Private Sub ChkSIU2_26_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_26.CheckedChanged
        ChkSIU2_CheckedChanged(26)
    End Sub

    Private Sub ChkSIU2_27_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_27.CheckedChanged
        ChkSIU2_CheckedChanged(27)
    End Sub

    Private Sub ChkSIU2_28_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_28.CheckedChanged
        ChkSIU2_CheckedChanged(28)
    End Sub

    Private Sub ChkSIU2_29_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_29.CheckedChanged
        ChkSIU2_CheckedChanged(29)
    End Sub

    Private Sub ChkSIU2_30_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_30.CheckedChanged
        ChkSIU2_CheckedChanged(30)
    End Sub

    Private Sub ChkSIU2_31_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_31.CheckedChanged
        ChkSIU2_CheckedChanged(31)
    End Sub

    Private Sub ChkSIU2_32_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_32.CheckedChanged
        ChkSIU2_CheckedChanged(32)
    End Sub

    Private Sub ChkSIU2_33_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_33.CheckedChanged
        ChkSIU2_CheckedChanged(33)
    End Sub

    Private Sub ChkSIU2_34_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_34.CheckedChanged
        ChkSIU2_CheckedChanged(34)
    End Sub

    Private Sub ChkSIU2_35_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_35.CheckedChanged
        ChkSIU2_CheckedChanged(35)
    End Sub

    Private Sub ChkSIU2_36_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_36.CheckedChanged
        ChkSIU2_CheckedChanged(36)
    End Sub

    Private Sub ChkSIU2_37_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_37.CheckedChanged
        ChkSIU2_CheckedChanged(37)
    End Sub

    Private Sub ChkSIU2_38_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_38.CheckedChanged
        ChkSIU2_CheckedChanged(38)
    End Sub

    Private Sub ChkSIU2_39_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_39.CheckedChanged
        ChkSIU2_CheckedChanged(39)
    End Sub

    Private Sub ChkSIU2_40_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_40.CheckedChanged
        ChkSIU2_CheckedChanged(40)
    End Sub

    Private Sub ChkSIU2_41_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_41.CheckedChanged
        ChkSIU2_CheckedChanged(41)
    End Sub

    Private Sub ChkSIU2_42_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_42.CheckedChanged
        ChkSIU2_CheckedChanged(42)
    End Sub

    Private Sub ChkSIU2_43_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_43.CheckedChanged
        ChkSIU2_CheckedChanged(43)
    End Sub

    Private Sub ChkSIU2_44_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_44.CheckedChanged
        ChkSIU2_CheckedChanged(44)
    End Sub

    Private Sub ChkSIU2_45_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_45.CheckedChanged
        ChkSIU2_CheckedChanged(45)
    End Sub

    Private Sub ChkSIU2_46_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_46.CheckedChanged
        ChkSIU2_CheckedChanged(46)
    End Sub

    Private Sub ChkSIU2_47_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_47.CheckedChanged
        ChkSIU2_CheckedChanged(47)
    End Sub

    Private Sub ChkSIU2_48_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_48.CheckedChanged
        ChkSIU2_CheckedChanged(48)
    End Sub

    Private Sub ChkSIU2_49_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_49.CheckedChanged
        ChkSIU2_CheckedChanged(49)
    End Sub

    Private Sub ChkSIU2_50_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_50.CheckedChanged
        ChkSIU2_CheckedChanged(50)
    End Sub

    Private Sub ChkSIU2_51_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_51.CheckedChanged
        ChkSIU2_CheckedChanged(51)
    End Sub

    Private Sub ChkSIU2_52_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_52.CheckedChanged
        ChkSIU2_CheckedChanged(52)
    End Sub

    Private Sub ChkSIU2_53_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_53.CheckedChanged
        ChkSIU2_CheckedChanged(53)
    End Sub

    Private Sub ChkSIU2_54_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_54.CheckedChanged
        ChkSIU2_CheckedChanged(54)
    End Sub

    Private Sub ChkSIU2_55_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_55.CheckedChanged
        ChkSIU2_CheckedChanged(55)
    End Sub

    Private Sub ChkSIU2_56_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_56.CheckedChanged
        ChkSIU2_CheckedChanged(56)
    End Sub

    Private Sub ChkSIU2_57_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_57.CheckedChanged
        ChkSIU2_CheckedChanged(57)
    End Sub

    Private Sub ChkSIU2_58_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_58.CheckedChanged
        ChkSIU2_CheckedChanged(58)
    End Sub

    Private Sub ChkSIU2_59_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_59.CheckedChanged
        ChkSIU2_CheckedChanged(59)
    End Sub

    ''' <summary>
    ''' Box 9's CheckedChanged handler, out of sequence but mapping to index 9 like the others.
    ''' </summary>
    Private Sub ChkSIU2_9_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU2_9.CheckedChanged
        ChkSIU2_CheckedChanged(9)
    End Sub

    ''' <summary>
    ''' Applies the cFyaLOlp face type to the current group. SetChSignalFaces receives GroupIndex
    ''' minus one, so GroupIndex 3 passes 2.
    ''' </summary>
    Private Sub FyaLOlpToolStripMenuItem_Click(sender As Object, e As EventArgs) _
        Handles FyaLOlpToolStripMenuItem.Click
        SetChSignalFaces(GroupIndex - 1, SignalType.cFyaLOlp)
    End Sub

    ''' <summary>
    ''' Toggles the map window, using the menu item's Checked flag as the record of whether the map
    ''' is shown. Hide, unlike Close, does not dispose FrmMap, so the same form is reused on the
    ''' next Show.
    ''' </summary>
    Private Sub IntersectionMapViewToolStripMenuItem_Click(sender As Object, e As EventArgs) _
        Handles MapViewToolStripMenuItem.Click
        If MapViewToolStripMenuItem.Checked = True Then
            MapViewToolStripMenuItem.Checked = False
            FrmMap.Hide()
        Else
            MapViewToolStripMenuItem.Checked = True
            ' The map editor is closed before the map is shown, so turning the map view on never
            ' leaves the editor open beside it.
            frmMapEditor.Close()
            FrmMap.Show()
        End If
    End Sub

    ''' <summary>
    ''' Saves the project under a name the user picks. On OK the text is built by
    ''' GenerateProjectFile and copied into sInitialProjectData, any existing file at the chosen
    ''' path is renamed to a "Backup of" copy, and the new text is written in its place. Cancelling
    ''' changes nothing: no data is generated, no file is touched and ProjectFileName keeps its
    ''' value.
    ''' </summary>
    Private Sub ProjectFileToolStripMenuItemSave_Click(sender As Object, e As EventArgs) _
        Handles ProjectFileToolStripMenuItemSave.Click
        Dim sProjectData As String = ""
        ' The dialog lists only .pjt files, starts in fDefaultDirectory and is pre-filled with the
        ' current project name, so accepting it unchanged rewrites the current project and keeps
        ' the old copy as a backup.
        SaveFileDialog1.Filter = "PJT Files (*.pjt*)|*.pjt"
        SaveFileDialog1.InitialDirectory = fDefaultDirectory
        SaveFileDialog1.Title = "Save Project File (.pjt)"
        SaveFileDialog1.FileName = ProjectFileName
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            Dim sPathFileName As String
            ' GenerateProjectFile fills sProjectData, which starts empty; sInitialProjectData then
            ' holds exactly the text that is written below.
            GenerateProjectFile(sProjectData)
            sInitialProjectData = sProjectData
            ' The backup name is built from the chosen path: the last backslash-separated piece is
            ' the file name, the text before its position is the folder, and "Backup of " goes
            ' between them. For C:\Jobs\Main.pjt the last piece Main.pjt starts at index 8, Mid
            ' takes the 8 characters C:\Jobs\ and the result is C:\Jobs\Backup of Main.pjt.
            Dim asName() = Split(SaveFileDialog1.FileName, "\")
            sPathFileName = Mid(SaveFileDialog1.FileName, 1, SaveFileDialog1.FileName.IndexOf(asName(UBound(asName)))) & "Backup of " &
                            asName(UBound(asName))
            ' The extension is forced to .pjt: Mid with length LastIndexOf(".") keeps only the
            ' characters before the last dot, because LastIndexOf is zero-based and Mid is
            ' one-based. C:\Jobs\Backup of Main.pjt stays the same, while a chosen name ending in
            ' .bak still yields a backup ending in .pjt.
            sPathFileName = Mid(sPathFileName, 1, sPathFileName.LastIndexOf(".")) & ".pjt"
            ' The older backup is deleted first because RenameFile fails when the target name
            ' already exists, so only one backup per project name is kept.
            If File.Exists(sPathFileName) Then File.Delete(sPathFileName)
            ' RenameFile takes a bare new name rather than a path, so Path.GetFileName strips the
            ' folder and the backup stays in the same folder as the original. When no file exists
            ' yet, as on a first save, no backup is made.
            If File.Exists(SaveFileDialog1.FileName) Then My.Computer.FileSystem.RenameFile(SaveFileDialog1.FileName, Path.GetFileName(sPathFileName))
            ' After the rename the target name is free, and False makes WriteAllText create or
            ' overwrite the file instead of appending to it.
            My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, sProjectData, False)
            ' The saved path goes into the recent list and becomes ProjectFileName; the title bar
            ' shows the full path while the status label shows only the bare name.
            RecentFilename(SaveFileDialog1.FileName, "Add")
            Me.Text = ("ATC CyberCabinet     " & SaveFileDialog1.FileName)
            ProjectFileName = SaveFileDialog1.FileName
            ToolStripStatusProject.Text = "Project: " & Path.GetFileNameWithoutExtension(ProjectFileName)
        End If
    End Sub

    ''' <summary>
    ''' Same as the cFyaLOlp handler but with cFyaROlp, again for the group at GroupIndex minus one.
    ''' </summary>
    Private Sub FyaROlpToolStripMenuItem_Click(sender As Object, e As EventArgs) _
        Handles FyaROlpToolStripMenuItem.Click
        SetChSignalFaces(GroupIndex - 1, SignalType.cFyaROlp)
    End Sub

    Private Sub TextBox59_TextChanged(sender As Object, e As EventArgs) Handles txtSIU3_6.TextChanged

    End Sub

    Private Sub TextBox40_TextChanged(sender As Object, e As EventArgs) Handles txtSIU3_25.TextChanged

    End Sub

    Private Sub TextBox19_TextChanged(sender As Object, e As EventArgs) Handles txtSIU3_49.TextChanged

    End Sub

    ''' <summary>
    ''' Boxes 15 and 47 of the SIU3 group use the handler names CheckBox49 and CheckBox17, but they
    ''' forward their own box numbers like the rest; the index comes from the argument, not from the
    ''' handler name.
    ''' </summary>
    Private Sub CheckBox49_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU3_15.CheckedChanged
        ChkSIU3_CheckedChanged(15)
    End Sub

    ''' <summary>
    ''' Box 47, despite the handler name, forwards index 47.
    ''' </summary>
    Private Sub CheckBox17_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU3_47.CheckedChanged
        ChkSIU3_CheckedChanged(47)
    End Sub

    ''' <summary>
    ''' The SIU3 group has CheckedChanged handlers only, so each toggle, whether by the user or by
    ''' code, reaches ChkSIU3_CheckedChanged once with the box number.
    ''' </summary>
    Private Sub ChkSIU3_0_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_0.CheckedChanged
        ChkSIU3_CheckedChanged(0)
    End Sub

    ''' <summary>
    ''' As with the SIU2 panel, a click on the blank panel area goes to LblInputSiu3_Click with the
    ''' form as sender and Nothing as event args.
    ''' </summary>
    Private Sub PnlInputSiu3_Click(sender As Object, e As EventArgs) Handles pnlInputSiu3.Click
        LblInputSiu3_Click(Me, Nothing)
    End Sub

    ''' <summary>
    ''' The remaining handlers follow text-sort order of the box number (1, 10 to 14, 16 and so on),
    ''' with 15 and 47 covered by the two handlers above.
    ''' </summary>
    Private Sub ChkSIU3_1_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_1.CheckedChanged
        ChkSIU3_CheckedChanged(1)
    End Sub

    Private Sub ChkSIU3_10_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_10.CheckedChanged
        ChkSIU3_CheckedChanged(10)
    End Sub

    Private Sub ChkSIU3_11_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_11.CheckedChanged
        ChkSIU3_CheckedChanged(11)
    End Sub

    Private Sub ChkSIU3_12_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_12.CheckedChanged
        ChkSIU3_CheckedChanged(12)
    End Sub

    Private Sub ChkSIU3_13_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_13.CheckedChanged
        ChkSIU3_CheckedChanged(13)
    End Sub

    Private Sub ChkSIU3_14_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_14.CheckedChanged
        ChkSIU3_CheckedChanged(14)
    End Sub

    Private Sub ChkSIU3_16_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_16.CheckedChanged
        ChkSIU3_CheckedChanged(16)
    End Sub

    Private Sub ChkSIU3_17_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_17.CheckedChanged
        ChkSIU3_CheckedChanged(17)
    End Sub

    Private Sub ChkSIU3_18_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_18.CheckedChanged
        ChkSIU3_CheckedChanged(18)
    End Sub

    Private Sub ChkSIU3_19_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_19.CheckedChanged
        ChkSIU3_CheckedChanged(19)
    End Sub

    Private Sub ChkSIU3_2_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_2.CheckedChanged
        ChkSIU3_CheckedChanged(2)
    End Sub

    Private Sub ChkSIU3_20_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_20.CheckedChanged
        ChkSIU3_CheckedChanged(20)
    End Sub

    Private Sub ChkSIU3_21_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_21.CheckedChanged
        ChkSIU3_CheckedChanged(21)
    End Sub

    Private Sub ChkSIU3_22_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_22.CheckedChanged
        ChkSIU3_CheckedChanged(22)
    End Sub

    Private Sub ChkSIU3_23_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_23.CheckedChanged
        ChkSIU3_CheckedChanged(23)
    End Sub

    Private Sub ChkSIU3_24_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_24.CheckedChanged
        ChkSIU3_CheckedChanged(24)
    End Sub

    Private Sub ChkSIU3_25_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_25.CheckedChanged
        ChkSIU3_CheckedChanged(25)
    End Sub

    Private Sub ChkSIU3_26_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_26.CheckedChanged
        ChkSIU3_CheckedChanged(26)
    End Sub

    Private Sub ChkSIU3_27_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_27.CheckedChanged
        ChkSIU3_CheckedChanged(27)
    End Sub

    Private Sub ChkSIU3_28_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_28.CheckedChanged
        ChkSIU3_CheckedChanged(28)
    End Sub

    Private Sub ChkSIU3_29_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_29.CheckedChanged
        ChkSIU3_CheckedChanged(29)
    End Sub

    Private Sub ChkSIU3_3_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_3.CheckedChanged
        ChkSIU3_CheckedChanged(3)
    End Sub

    Private Sub ChkSIU3_30_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_30.CheckedChanged
        ChkSIU3_CheckedChanged(30)
    End Sub

    Private Sub ChkSIU3_31_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_31.CheckedChanged
        ChkSIU3_CheckedChanged(31)
    End Sub

    Private Sub ChkSIU3_32_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_32.CheckedChanged
        ChkSIU3_CheckedChanged(32)
    End Sub

    Private Sub ChkSIU3_33_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_33.CheckedChanged
        ChkSIU3_CheckedChanged(33)
    End Sub

    Private Sub ChkSIU3_34_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_34.CheckedChanged
        ChkSIU3_CheckedChanged(34)
    End Sub

    Private Sub ChkSIU3_35_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_35.CheckedChanged
        ChkSIU3_CheckedChanged(35)
    End Sub

    Private Sub ChkSIU3_36_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_36.CheckedChanged
        ChkSIU3_CheckedChanged(36)
    End Sub

    Private Sub ChkSIU3_37_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_37.CheckedChanged
        ChkSIU3_CheckedChanged(37)
    End Sub

    Private Sub ChkSIU3_38_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_38.CheckedChanged
        ChkSIU3_CheckedChanged(38)
    End Sub

    Private Sub ChkSIU3_39_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_39.CheckedChanged
        ChkSIU3_CheckedChanged(39)
    End Sub

    Private Sub ChkSIU3_4_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_4.CheckedChanged
        ChkSIU3_CheckedChanged(4)
    End Sub

    Private Sub ChkSIU3_40_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_40.CheckedChanged
        ChkSIU3_CheckedChanged(40)
    End Sub

    Private Sub ChkSIU3_41_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_41.CheckedChanged
        ChkSIU3_CheckedChanged(41)
    End Sub

    Private Sub ChkSIU3_42_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_42.CheckedChanged
        ChkSIU3_CheckedChanged(42)
    End Sub

    Private Sub ChkSIU3_43_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_43.CheckedChanged
        ChkSIU3_CheckedChanged(43)
    End Sub

    Private Sub ChkSIU3_44_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_44.CheckedChanged
        ChkSIU3_CheckedChanged(44)
    End Sub

    Private Sub ChkSIU3_45_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_45.CheckedChanged
        ChkSIU3_CheckedChanged(45)
    End Sub

    Private Sub ChkSIU3_46_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_46.CheckedChanged
        ChkSIU3_CheckedChanged(46)
    End Sub

    ''' <summary>
    ''' Box 48 follows 46 directly because box 47 is wired through CheckBox17_CheckedChanged.
    ''' </summary>
    Private Sub ChkSIU3_48_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_48.CheckedChanged
        ChkSIU3_CheckedChanged(48)
    End Sub

    Private Sub ChkSIU3_49_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_49.CheckedChanged
        ChkSIU3_CheckedChanged(49)
    End Sub

    Private Sub ChkSIU3_5_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_5.CheckedChanged
        ChkSIU3_CheckedChanged(5)
    End Sub

    Private Sub ChkSIU3_50_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_50.CheckedChanged
        ChkSIU3_CheckedChanged(50)
    End Sub

    Private Sub ChkSIU3_51_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_51.CheckedChanged
        ChkSIU3_CheckedChanged(51)
    End Sub

    Private Sub ChkSIU3_52_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_52.CheckedChanged
        ChkSIU3_CheckedChanged(52)
    End Sub

    Private Sub ChkSIU3_53_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_53.CheckedChanged
        ChkSIU3_CheckedChanged(53)
    End Sub

    ''' <summary>
    ''' Last SIU3 handler; any new box needs its own handler passing the matching number, since
    ''' ChkSIU3_CheckedChanged is given only that number and no sender.
    ''' </summary>
    Private Sub ChkSIU3_54_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkSIU3_54.CheckedChanged
        ChkSIU3_CheckedChanged(54)
    End Sub

End Class
