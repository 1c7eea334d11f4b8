Option Compare Text
Option Strict Off
Option Explicit On

Imports System.IO
Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

#Region "Project files"

    ''' <summary>
    ''' Lets the user pick a project file and opens it (siblings: the Save item and Recent5).
    ''' </summary>
    Private Sub ProjectFileToolStripMenuItemOpen_Click(sender As Object, e As EventArgs) Handles ProjectFileToolStripMenuItemOpen.Click
        OpenFileDialog1.Filter = "PJT Files (*.pjt*)|*.pjt"
        OpenFileDialog1.InitialDirectory = fDefaultDirectory
        OpenFileDialog1.Title = "Open Project File (.pjt)"
        OpenFileDialog1.FileName = ""
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then OpenProjectFile(OpenFileDialog1.FileName)
    End Sub

    ''' <summary>
    ''' Applies a project file, adds it to the recent list and makes it the current project.
    ''' </summary>
    Friend Sub OpenProjectFile(ByVal fFilename As String)
        ProcessProjectFile(fFilename)
        RecentFilename(fFilename, "Add")
        ProjectFileName = fFilename
        ToolStripStatusProject.Text = "Project: " & Path.GetFileNameWithoutExtension(ProjectFileName)
    End Sub

    Private Sub Recent1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Recent1ToolStripMenuItem.Click
        OpenRecentProject(0)
    End Sub

    Private Sub Recent2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Recent2ToolStripMenuItem.Click
        OpenRecentProject(1)
    End Sub

    Private Sub Recent3ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Recent3ToolStripMenuItem.Click
        OpenRecentProject(2)
    End Sub

    Private Sub Recent4ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Recent4ToolStripMenuItem.Click
        OpenRecentProject(3)
    End Sub

    ''' <summary>
    ''' Recent5ToolStripMenuItem_Click for entry Index (0 = Recent1): opens the project, or reports a
    ''' missing file and drops it from the list.
    ''' </summary>
    Private Sub OpenRecentProject(ByVal Index As Integer)
        If File.Exists(RecentProjectFiles(Index)) Then
            OpenProjectFile(RecentProjectFiles(Index))
        Else
            MessageBox.Show("The file '" & RecentProjectFiles(Index) & "' was not found. It has been removed from this list.",
                            "Open Project File", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            RecentFilename(RecentProjectFiles(Index), "Remove")
        End If
    End Sub

#End Region

#Region "Windows, help, logs"

    ''' <summary>
    ''' FrmMain on the left half of the first screen, FrmCMU at the top of the right half and FrmMap
    ''' below it (sibling: CenterAllWindowsToolStripMenuItem_Click).
    ''' </summary>
    Private Sub TileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TileToolStripMenuItem.Click
        Dim Area As Rectangle = Screen.AllScreens(0).WorkingArea
        Dim Half As Integer = Area.Width \ 2

        WindowState = FormWindowState.Normal
        Bounds = New Rectangle(Area.Left, Area.Top, Half, Area.Height)
        FrmCMU.Location = New Point(Area.Left + Half, Area.Top)
        FrmMap.Bounds = New Rectangle(Area.Left + Half, Area.Top + FrmCMU.Height, Half, Area.Height - FrmCMU.Height)
        FrmMap.BringToFront()
        FrmCMU.BringToFront()
    End Sub

    ''' <summary>
    ''' FrmMain, FrmMap and FrmCMU one title bar apart from the top left of the first screen, the
    ''' last one in front.
    ''' </summary>
    Private Sub CascadeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CascadeToolStripMenuItem.Click
        Dim Area As Rectangle = Screen.AllScreens(0).WorkingArea
        Dim Stp As Integer = SystemInformation.CaptionHeight + 8

        WindowState = FormWindowState.Normal
        Location = Area.Location
        FrmMap.Location = New Point(Area.Left + Stp, Area.Top + Stp)
        FrmCMU.Location = New Point(Area.Left + 2 * Stp, Area.Top + 2 * Stp)
        BringToFront()
        FrmMap.BringToFront()
        FrmCMU.BringToFront()
    End Sub

    Private Sub IOMapsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IOMapsToolStripMenuItem.Click
        FrmIOMap.ShowCabinet(CabinetModel)
    End Sub

    ''' <summary>
    ''' Opens the operation manual with its associated viewer, as the web-site items open their URL.
    ''' </summary>
    Private Sub ViewOperationManualToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ViewOperationManualToolStripMenuItem.Click
        ' The code names no manual file: a PDF of this name is expected beside the program.
        Dim sManual As String = Path.Combine(Application.StartupPath, "Operation Manual.pdf")
        If File.Exists(sManual) Then
            StartWithSystem(sManual, "View Operation Manual")
        Else
            MessageBox.Show("The file '" & sManual & "' was not found.", "View Operation Manual", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Hands a page or a file to the system's browser or viewer; where none opens it, says so and
    ''' goes on.
    ''' </summary>
    Private Sub StartWithSystem(ByVal sTarget As String, ByVal sTitle As String)
        Try
            Process.Start(sTarget)
        Catch ex As System.ComponentModel.Win32Exception
            MessageBox.Show("'" & sTarget & "' could not be opened: " & ex.Message, sTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub BtnClearSiuSerialLog_Click(sender As Object, e As EventArgs) Handles btnClearSiuSerialLog.Click
        BtnClearCuSerialLog_Click(Me, Nothing)
    End Sub

    Private Sub GrpSerialLogControlCu_Click(sender As Object, e As EventArgs) Handles grpSerialLogControlCu.Click
        FrmLog.BringToFront()
    End Sub

#End Region

#Region "Millisecond counters"

    ''' <summary>Clock of TimerMC: the counters advance by real elapsed time, not by tick count.</summary>
    Private ReadOnly MCClock As Stopwatch = Stopwatch.StartNew()
    Private MCLastTick As Long

    ''' <summary>
    ''' Advances each unit's millisecond counter (stamped on transitions and by AddMC) by the time
    ''' since the last tick. Command50 from the CU sets a counter to the CU's value.
    ''' </summary>
    Private Sub TimerMC_Tick(sender As Object, e As EventArgs) Handles TimerMC.Tick
        Dim Elapsed As Long = MCClock.ElapsedMilliseconds - MCLastTick

        MCLastTick += Elapsed
        MillisecondCounter_1 += Elapsed
        MillisecondCounter_3 += Elapsed
        MillisecondCounter_5 += Elapsed
        MillisecondCounter_6 += Elapsed
        MillisecondCounter_7 += Elapsed
        MillisecondCounter_9 += Elapsed
        MillisecondCounter_10 += Elapsed
        MillisecondCounter_11 += Elapsed
        MillisecondCounter_12 += Elapsed
        MillisecondCounter_13 += Elapsed
        MillisecondCounter_20 += Elapsed
    End Sub

#End Region

#Region "Signal faces"

    Private Sub BeaconRedDriverToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BeaconRedDriverToolStripMenuItem.Click
        SetChSignalFaces(GroupIndex - 1, SignalType.cBeaconRdriver)
    End Sub

    Private Sub BeaconYellowDriverToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BeaconYellowDriverToolStripMenuItem.Click
        SetChSignalFaces(GroupIndex - 1, SignalType.cBeaconYdriver)
    End Sub

    Private Sub BeaconGreenDriverToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BeaconGreenDriverToolStripMenuItem.Click
        SetChSignalFaces(GroupIndex - 1, SignalType.cBeaconGdriver)
    End Sub

    Private Sub BeaconRedYellowDriverToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BeaconRedYellowDriverToolStripMenuItem.Click
        SetChSignalFaces(GroupIndex - 1, SignalType.cBeaconRYdriver)
    End Sub

    Private Sub BeaconRedGreenDriverToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BeaconRedGreenDriverToolStripMenuItem.Click
        SetChSignalFaces(GroupIndex - 1, SignalType.cBeaconRGdriver)
    End Sub

    Private Sub BeaconYellowGreenDriverToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BeaconYellowGreenDriverToolStripMenuItem.Click
        SetChSignalFaces(GroupIndex - 1, SignalType.cBeaconYGdriver)
    End Sub

    Private Sub BeaconRedYellowGreenDriverToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BeaconRedYellowGreenDriverToolStripMenuItem.Click
        SetChSignalFaces(GroupIndex - 1, SignalType.cBeaconRYGdriver)
    End Sub

#End Region

#Region "Hide and show units"

    ' An SIU panel is shown again only by its SIU Enables item, so Hide goes through that item's
    ' handler, which keeps the item, the panel and the saved enable in step.
    Private Sub BtnHideSiu1_Click(sender As Object, e As EventArgs) Handles btnHideSiu1.Click
        If InputSIU1ToolStripMenuItem1.Checked Then InputSIU1ToolStripMenuItem1_Click(Me, Nothing)
    End Sub

    Private Sub BtnHideSiu2_Click(sender As Object, e As EventArgs) Handles btnHideSiu2.Click
        If InputSIU2ToolStripMenuItem1.Checked Then InputSIU2ToolStripMenuItem1_Click(Me, Nothing)
    End Sub

    Private Sub BtnHideSiu3_Click(sender As Object, e As EventArgs) Handles btnHideSiu3.Click
        If InputSIU3ToolStripMenuItem1.Checked Then InputSIU3ToolStripMenuItem1_Click(Me, Nothing)
    End Sub

    Private Sub BtnHideSiu4_Click(sender As Object, e As EventArgs) Handles btnHideSiu4.Click
        If InputSIU4ToolStripMenuItem1.Checked Then InputSIU4ToolStripMenuItem1_Click(Me, Nothing)
    End Sub

    Private Sub BtnHideSiu5_Click(sender As Object, e As EventArgs) Handles btnHideSiu5.Click
        If InputSIU5ToolStripMenuItem1.Checked Then InputSIU5ToolStripMenuItem1_Click(Me, Nothing)
    End Sub

    Private Sub BtnHideOutputSiu1_Click(sender As Object, e As EventArgs) Handles btnHideOutputSiu1.Click
        If OutputSIU1ToolStripMenuItem1.Checked Then OutputSIU1ToolStripMenuItem1_Click(Me, Nothing)
    End Sub

    Private Sub BtnHideSiuOutput2_Click(sender As Object, e As EventArgs) Handles btnHideSiuOutput2.Click
        If OutputSIU2ToolStripMenuItem1.Checked Then OutputSIU2ToolStripMenuItem1_Click(Me, Nothing)
    End Sub

    Private Sub BtnHideSiuOutput3_Click(sender As Object, e As EventArgs) Handles btnHideSiuOutput3.Click
        If OutputSIU3ToolStripMenuItem1.Checked Then OutputSIU3ToolStripMenuItem1_Click(Me, Nothing)
    End Sub

    ' A BIU panel only leaves the view: its unit stays enabled and View BIUs (ddbtnShow) shows it again.
    Private Sub BtnHideBiu1_Click(sender As Object, e As EventArgs) Handles btnHideBiu1.Click
        ShowUnitPanel(lblTfBIU1, pnlTfBiu1, False)
    End Sub

    Private Sub BtnHideBiu2_Click(sender As Object, e As EventArgs) Handles btnHideBiu2.Click
        ShowUnitPanel(lblTfBiu2, pnlTfBiu2, False)
    End Sub

    Private Sub BtnHideBiu3_Click(sender As Object, e As EventArgs) Handles btnHideBiu3.Click
        ShowUnitPanel(lblTfBiu3, pnlTfBiu3, False)
    End Sub

    Private Sub BtnHideBiu4_Click(sender As Object, e As EventArgs) Handles btnHideBiu4.Click
        ShowUnitPanel(lblTfBiu4, pnlTfBiu4, False)
    End Sub

    Private Sub BtnHideBiu9_Click(sender As Object, e As EventArgs) Handles btnHideBiu9.Click
        ShowUnitPanel(lblDetBiu9, pnlDetBiu9, False)
    End Sub

    Private Sub BtnHideBiu10_Click(sender As Object, e As EventArgs) Handles btnHideBiu10.Click
        ShowUnitPanel(lblDetBiu10, pnlDetBiu10, False)
    End Sub

    Private Sub BtnHideBiu11_Click(sender As Object, e As EventArgs) Handles btnHideBiu11.Click
        ShowUnitPanel(lblDetBiu11, pnlDetBiu11, False)
    End Sub

    Private Sub BtnHideBiu12_Click(sender As Object, e As EventArgs) Handles btnHideBiu12.Click
        ShowUnitPanel(lblDetBiu12, pnlDetBiu12, False)
    End Sub

    ' View BIUs: Show TFBIU #1-4 and DETBIU #1-4 (panels DetBiu9-12), then brought to the front.
    Private Sub DdbtnShow1_Click(sender As Object, e As EventArgs) Handles ddbtnShow1.Click
        ShowUnitPanel(lblTfBIU1, pnlTfBiu1, True)
        LblTfBIU1_Click(Me, Nothing)
    End Sub

    Private Sub DdbtnShow2_Click(sender As Object, e As EventArgs) Handles ddbtnShow2.Click
        ShowUnitPanel(lblTfBiu2, pnlTfBiu2, True)
        lblTfBiu2_Click(Me, Nothing)
    End Sub

    Private Sub DdbtnShow3_Click(sender As Object, e As EventArgs) Handles ddbtnShow3.Click
        ShowUnitPanel(lblTfBiu3, pnlTfBiu3, True)
        lblTfBiu3_Click(Me, Nothing)
    End Sub

    Private Sub DdbtnShow4_Click(sender As Object, e As EventArgs) Handles ddbtnShow4.Click
        ShowUnitPanel(lblTfBiu4, pnlTfBiu4, True)
        lblTfBiu4_Click(Me, Nothing)
    End Sub

    Private Sub DdbtnShow5_Click(sender As Object, e As EventArgs) Handles ddbtnShow5.Click
        ShowUnitPanel(lblDetBiu9, pnlDetBiu9, True)
        lblDetBiu9_Click(Me, Nothing)
    End Sub

    Private Sub DdbtnShow6_Click(sender As Object, e As EventArgs) Handles ddbtnShow6.Click
        ShowUnitPanel(lblDetBiu10, pnlDetBiu10, True)
        lblDetBiu10_Click(Me, Nothing)
    End Sub

    Private Sub DdbtnShow7_Click(sender As Object, e As EventArgs) Handles ddbtnShow7.Click
        ShowUnitPanel(lblDetBiu11, pnlDetBiu11, True)
        lblDetBiu11_Click(Me, Nothing)
    End Sub

    Private Sub DdbtnShow8_Click(sender As Object, e As EventArgs) Handles ddbtnShow8.Click
        ShowUnitPanel(lblDetBiu12, pnlDetBiu12, True)
        lblDetBiu12_Click(Me, Nothing)
    End Sub

    ''' <summary>Shows or hides a unit's caption label and its panel together.</summary>
    Private Sub ShowUnitPanel(ByVal lbl As Control, ByVal pnl As Control, ByVal bShow As Boolean)
        lbl.Visible = bShow
        pnl.Visible = bShow
    End Sub

#End Region

#Region "Unit panels: front and drag"

    ' A click on a unit's label, panel or group box brings the unit to the front.
    Private Sub LblInputSiu1_Click(sender As Object, e As EventArgs) Handles lblInputSiu1.Click
        lblInputSiu1.BringToFront()
        pnlInputSiu1.BringToFront()
    End Sub

    Private Sub LblInputSiu4_Click(sender As Object, e As EventArgs) Handles lblInputSiu4.Click
        lblInputSiu4.BringToFront()
        pnlInputSiu4.BringToFront()
    End Sub

    Private Sub LblInputSiu5_Click(sender As Object, e As EventArgs) Handles lblInputSiu5.Click
        lblInputSiu5.BringToFront()
        pnlInputSiu5.BringToFront()
    End Sub

    Private Sub LblOutputSiu1_Click(sender As Object, e As EventArgs) Handles lblOutputSiu1.Click
        lblOutputSiu1.BringToFront()
        pnlOutputSIU1.BringToFront()
    End Sub

    Private Sub LblOutputSiu2_Click(sender As Object, e As EventArgs) Handles lblOutputSiu2.Click
        lblOutputSiu2.BringToFront()
        pnlOutputSIU2.BringToFront()
    End Sub

    Private Sub LblOutputSiu3_Click(sender As Object, e As EventArgs) Handles lblOutputSiu3.Click
        lblOutputSiu3.BringToFront()
        pnlOutputSiu3.BringToFront()
    End Sub

    Private Sub LblTfBIU1_Click(sender As Object, e As EventArgs) Handles lblTfBIU1.Click
        lblTfBIU1.BringToFront()
        pnlTfBiu1.BringToFront()
        grpTfBiu1.BringToFront()
    End Sub

    Private Sub PnlInputSiu1_Click(sender As Object, e As EventArgs) Handles pnlInputSiu1.Click, grpInputSIU1.Click
        LblInputSiu1_Click(Me, Nothing)
    End Sub

    Private Sub GrpInputSIU3_Click(sender As Object, e As EventArgs) Handles grpInputSIU3.Click
        LblInputSiu3_Click(Me, Nothing)
    End Sub

    Private Sub PnlInputSiu4_Click(sender As Object, e As EventArgs) Handles pnlInputSiu4.Click, grpInputSIU4.Click
        LblInputSiu4_Click(Me, Nothing)
    End Sub

    Private Sub PnlInputSiu5_Click(sender As Object, e As EventArgs) Handles pnlInputSiu5.Click, grpInputSIU5.Click
        LblInputSiu5_Click(Me, Nothing)
    End Sub

    Private Sub PnlOutputSIU1_Click(sender As Object, e As EventArgs) Handles pnlOutputSIU1.Click, grpOutputSIU1.Click
        LblOutputSiu1_Click(Me, Nothing)
    End Sub

    Private Sub PnlOutputSIU2_Click(sender As Object, e As EventArgs) Handles pnlOutputSIU2.Click, grpOutputSIU2.Click
        LblOutputSiu2_Click(Me, Nothing)
    End Sub

    Private Sub PnlTfBiu1_Click(sender As Object, e As EventArgs) Handles pnlTfBiu1.Click, grpTfBiu1.Click
        LblTfBIU1_Click(Me, Nothing)
    End Sub

    Private Sub GrpDirectControls_Click(sender As Object, e As EventArgs) Handles grpCuDirectControls.Click, grpSiuDirectControls.Click
        LblControls_Click(Me, Nothing)
    End Sub

    ' Dragging a unit's label moves its panel with it (as LblPanel1_MouseDown / LblInputSiu1_MouseMove).
    Private Sub LblInputSiu2_MouseDown(sender As Object, e As MouseEventArgs) Handles lblInputSiu2.MouseDown
        GrabUnit(lblInputSiu2)
    End Sub

    Private Sub LblInputSiu2_MouseMove(sender As Object, e As MouseEventArgs) Handles lblInputSiu2.MouseMove
        DragUnit(lblInputSiu2, pnlInputSiu2, 18, e)
    End Sub

    Private Sub LblInputSiu3_MouseDown(sender As Object, e As MouseEventArgs) Handles lblInputSiu3.MouseDown
        GrabUnit(lblInputSiu3)
    End Sub

    Private Sub LblInputSiu3_MouseMove(sender As Object, e As MouseEventArgs) Handles lblInputSiu3.MouseMove
        DragUnit(lblInputSiu3, pnlInputSiu3, 18, e)
    End Sub

    Private Sub LblInputSiu4_MouseDown(sender As Object, e As MouseEventArgs) Handles lblInputSiu4.MouseDown
        GrabUnit(lblInputSiu4)
    End Sub

    Private Sub LblInputSiu4_MouseMove(sender As Object, e As MouseEventArgs) Handles lblInputSiu4.MouseMove
        DragUnit(lblInputSiu4, pnlInputSiu4, 18, e)
    End Sub

    Private Sub LblInputSiu5_MouseDown(sender As Object, e As MouseEventArgs) Handles lblInputSiu5.MouseDown
        GrabUnit(lblInputSiu5)
    End Sub

    Private Sub LblInputSiu5_MouseMove(sender As Object, e As MouseEventArgs) Handles lblInputSiu5.MouseMove
        DragUnit(lblInputSiu5, pnlInputSiu5, 18, e)
    End Sub

    Private Sub LblOutputSiu3_MouseDown(sender As Object, e As MouseEventArgs) Handles lblOutputSiu3.MouseDown
        GrabUnit(lblOutputSiu3)
    End Sub

    Private Sub LblOutputSiu3_MouseMove(sender As Object, e As MouseEventArgs) Handles lblOutputSiu3.MouseMove
        DragUnit(lblOutputSiu3, pnlOutputSiu3, lblOutputSiu3.Height, e)
    End Sub

    Private Sub LblTfBIU1_MouseDown(sender As Object, e As MouseEventArgs) Handles lblTfBIU1.MouseDown
        GrabUnit(lblTfBIU1)
    End Sub

    Private Sub LblTfBIU1_MouseMove(sender As Object, e As MouseEventArgs) Handles lblTfBIU1.MouseMove
        DragUnit(lblTfBIU1, pnlTfBiu1, 18, e)
    End Sub

    ''' <summary>Stores the cursor's offset from the label for DragUnit.</summary>
    Private Sub GrabUnit(ByVal lbl As Control)
        x = MousePosition.X - lbl.Location.X
        y = MousePosition.Y - lbl.Location.Y
    End Sub

    ''' <summary>
    ''' While the left button is held, puts the label under the cursor (not above the menu strip)
    ''' and the panel PanelOffset below it.
    ''' </summary>
    Private Sub DragUnit(ByVal lbl As Control, ByVal pnl As Control, ByVal PanelOffset As Integer, ByVal e As MouseEventArgs)
        If e.Button = MouseButtons.Left Then
            Newpoint = MousePosition
            Newpoint.X -= x
            Newpoint.Y -= y
            If Newpoint.Y < MenuStrip1.Height Then Newpoint.Y = MenuStrip1.Height
            lbl.Location = Newpoint
            Newpoint.Y += PanelOffset
            pnl.Location = Newpoint
            Application.DoEvents()
        End If
    End Sub

#End Region

#Region "Forcing points and lamps"

    Private Sub ChkSIU1_54_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU1_54.CheckedChanged
        ChkSIU1_CheckedChanged(54)
    End Sub

    Private Sub ChkSIU1_55_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIU1_55.CheckedChanged
        ChkSIU1_CheckedChanged(55)
    End Sub

    ' IO 54 is misc slot 6 of every output SIU (IO 45, 46 and 50-53 are slots 0-5).
    Private Sub ChkSIUOut1_54_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIUOut1_54.CheckedChanged
        ChkSIU1Out_CheckedChanged(6)
    End Sub

    Private Sub ChkSIUOut2_54_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIUOut2_54.CheckedChanged
        ChkSIU2Out_CheckedChanged(6)
    End Sub

    Private Sub ChkSIUOut3_54_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIUOut3_54.CheckedChanged
        ChkSIU3Out_CheckedChanged(6)
    End Sub

    ' Opto output box k passes k - 1.
    Private Sub ChkSIUoptoOut1_1_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIUoptoOut1_1.CheckedChanged
        ChkSIU1OutOpto_CheckedChanged(0)
    End Sub

    Private Sub ChkSIUoptoOut1_2_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIUoptoOut1_2.CheckedChanged
        ChkSIU1OutOpto_CheckedChanged(1)
    End Sub

    Private Sub ChkSIUoptoOut1_3_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIUoptoOut1_3.CheckedChanged
        ChkSIU1OutOpto_CheckedChanged(2)
    End Sub

    Private Sub ChkSIUoptoOut1_4_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIUoptoOut1_4.CheckedChanged
        ChkSIU1OutOpto_CheckedChanged(3)
    End Sub

    Private Sub ChkSIUoptoOut2_1_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIUoptoOut2_1.CheckedChanged
        ChkSIU2OutOpto_CheckedChanged(0)
    End Sub

    Private Sub ChkSIUoptoOut2_2_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIUoptoOut2_2.CheckedChanged
        ChkSIU2OutOpto_CheckedChanged(1)
    End Sub

    Private Sub ChkSIUoptoOut2_3_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIUoptoOut2_3.CheckedChanged
        ChkSIU2OutOpto_CheckedChanged(2)
    End Sub

    Private Sub ChkSIUoptoOut2_4_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIUoptoOut2_4.CheckedChanged
        ChkSIU2OutOpto_CheckedChanged(3)
    End Sub

    Private Sub ChkSIUoptoOut3_1_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIUoptoOut3_1.CheckedChanged
        ChkSIU3OutOpto_CheckedChanged(0)
    End Sub

    Private Sub ChkSIUoptoOut3_2_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIUoptoOut3_2.CheckedChanged
        ChkSIU3OutOpto_CheckedChanged(1)
    End Sub

    Private Sub ChkSIUoptoOut3_3_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIUoptoOut3_3.CheckedChanged
        ChkSIU3OutOpto_CheckedChanged(2)
    End Sub

    Private Sub ChkSIUoptoOut3_4_CheckedChanged(sender As Object, e As EventArgs) Handles chkSIUoptoOut3_4.CheckedChanged
        ChkSIU3OutOpto_CheckedChanged(3)
    End Sub
    ' T&F BIU heads: red N is 3(N-1), yellow N is 3(N-1)+1, green N is 3(N-1)+2 (see FrmMain.19.vb).
    Private Sub ChkTfRed1_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfRed1.CheckedChanged
        ChkBiuCh_CheckedChanged(0)
    End Sub

    Private Sub ChkTfYel1_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfYel1.CheckedChanged
        ChkBiuCh_CheckedChanged(1)
    End Sub

    Private Sub ChkTfGrn1_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfGrn1.CheckedChanged
        ChkBiuCh_CheckedChanged(2)
    End Sub

    Private Sub ChkTfRed2_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfRed2.CheckedChanged
        ChkBiuCh_CheckedChanged(3)
    End Sub

    Private Sub ChkTfYel2_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfYel2.CheckedChanged
        ChkBiuCh_CheckedChanged(4)
    End Sub

    Private Sub ChkTfGrn2_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfGrn2.CheckedChanged
        ChkBiuCh_CheckedChanged(5)
    End Sub

    Private Sub ChkTfRed3_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfRed3.CheckedChanged
        ChkBiuCh_CheckedChanged(6)
    End Sub

    Private Sub ChkTfYel3_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfYel3.CheckedChanged
        ChkBiuCh_CheckedChanged(7)
    End Sub

    Private Sub ChkTfGrn3_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfGrn3.CheckedChanged
        ChkBiuCh_CheckedChanged(8)
    End Sub

    Private Sub ChkTfRed4_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfRed4.CheckedChanged
        ChkBiuCh_CheckedChanged(9)
    End Sub

    Private Sub ChkTfYel4_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfYel4.CheckedChanged
        ChkBiuCh_CheckedChanged(10)
    End Sub

    Private Sub ChkTfGrn4_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfGrn4.CheckedChanged
        ChkBiuCh_CheckedChanged(11)
    End Sub

    Private Sub ChkTfRed5_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfRed5.CheckedChanged
        ChkBiuCh_CheckedChanged(12)
    End Sub

    Private Sub ChkTfYel5_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfYel5.CheckedChanged
        ChkBiuCh_CheckedChanged(13)
    End Sub

    Private Sub ChkTfGrn5_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfGrn5.CheckedChanged
        ChkBiuCh_CheckedChanged(14)
    End Sub

    Private Sub ChkTfRed6_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfRed6.CheckedChanged
        ChkBiuCh_CheckedChanged(15)
    End Sub

    Private Sub ChkTfYel6_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfYel6.CheckedChanged
        ChkBiuCh_CheckedChanged(16)
    End Sub

    Private Sub ChkTfGrn6_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfGrn6.CheckedChanged
        ChkBiuCh_CheckedChanged(17)
    End Sub

    Private Sub ChkTfRed7_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfRed7.CheckedChanged
        ChkBiuCh_CheckedChanged(18)
    End Sub

    Private Sub ChkTfYel7_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfYel7.CheckedChanged
        ChkBiuCh_CheckedChanged(19)
    End Sub

    Private Sub ChkTfGrn7_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfGrn7.CheckedChanged
        ChkBiuCh_CheckedChanged(20)
    End Sub

    Private Sub ChkTfRed9_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfRed9.CheckedChanged
        ChkBiuCh_CheckedChanged(24)
    End Sub

    Private Sub ChkTfYel9_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfYel9.CheckedChanged
        ChkBiuCh_CheckedChanged(25)
    End Sub

    Private Sub ChkTfGrn9_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfGrn9.CheckedChanged
        ChkBiuCh_CheckedChanged(26)
    End Sub

    Private Sub ChkTfRed10_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfRed10.CheckedChanged
        ChkBiuCh_CheckedChanged(27)
    End Sub

    Private Sub ChkTfYel10_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfYel10.CheckedChanged
        ChkBiuCh_CheckedChanged(28)
    End Sub

    Private Sub ChkTfGrn10_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfGrn10.CheckedChanged
        ChkBiuCh_CheckedChanged(29)
    End Sub

    Private Sub ChkTfRed11_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfRed11.CheckedChanged
        ChkBiuCh_CheckedChanged(30)
    End Sub

    Private Sub ChkTfYel11_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfYel11.CheckedChanged
        ChkBiuCh_CheckedChanged(31)
    End Sub

    Private Sub ChkTfGrn11_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfGrn11.CheckedChanged
        ChkBiuCh_CheckedChanged(32)
    End Sub

    Private Sub ChkTfRed12_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfRed12.CheckedChanged
        ChkBiuCh_CheckedChanged(33)
    End Sub

    Private Sub ChkTfYel12_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfYel12.CheckedChanged
        ChkBiuCh_CheckedChanged(34)
    End Sub

    Private Sub ChkTfGrn12_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfGrn12.CheckedChanged
        ChkBiuCh_CheckedChanged(35)
    End Sub

    Private Sub ChkTfRed13_CheckedChanged(sender As Object, e As EventArgs) Handles chkTfRed13.CheckedChanged
        ChkBiuCh_CheckedChanged(36)
    End Sub
    ''' <summary>
    ''' The Handles clause picks the box: chkBiuO11_11 passes 10 by the n - 1 rule (the method named
    ''' chkBiuO11_11_CheckedChanged handles chkBiuO11_10).
    ''' </summary>
    Private Sub chkBiuO11_11_CheckedChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBiuO11_11.CheckedChanged
        ChkBIU11_CheckedChanged(10)
    End Sub

    ' Board 12 uses the board 10/11 layout: output box n passes n - 1, IO box n passes n + 14 and
    ' opto box n passes n - 1.
    Private Sub chkBiuO12_1_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuO12_1.CheckedChanged
        ChkBIU12_CheckedChanged(0)
    End Sub

    Private Sub chkBiuO12_2_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuO12_2.CheckedChanged
        ChkBIU12_CheckedChanged(1)
    End Sub

    Private Sub chkBiuO12_3_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuO12_3.CheckedChanged
        ChkBIU12_CheckedChanged(2)
    End Sub

    Private Sub chkBiuO12_4_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuO12_4.CheckedChanged
        ChkBIU12_CheckedChanged(3)
    End Sub

    Private Sub chkBiuO12_5_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuO12_5.CheckedChanged
        ChkBIU12_CheckedChanged(4)
    End Sub

    Private Sub chkBiuO12_6_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuO12_6.CheckedChanged
        ChkBIU12_CheckedChanged(5)
    End Sub

    Private Sub chkBiuO12_7_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuO12_7.CheckedChanged
        ChkBIU12_CheckedChanged(6)
    End Sub

    Private Sub chkBiuO12_8_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuO12_8.CheckedChanged
        ChkBIU12_CheckedChanged(7)
    End Sub

    Private Sub chkBiuO12_9_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuO12_9.CheckedChanged
        ChkBIU12_CheckedChanged(8)
    End Sub

    Private Sub chkBiuO12_10_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuO12_10.CheckedChanged
        ChkBIU12_CheckedChanged(9)
    End Sub

    Private Sub chkBiuO12_11_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuO12_11.CheckedChanged
        ChkBIU12_CheckedChanged(10)
    End Sub

    Private Sub chkBiuO12_12_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuO12_12.CheckedChanged
        ChkBIU12_CheckedChanged(11)
    End Sub

    Private Sub chkBiuO12_13_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuO12_13.CheckedChanged
        ChkBIU12_CheckedChanged(12)
    End Sub

    Private Sub chkBiuO12_14_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuO12_14.CheckedChanged
        ChkBIU12_CheckedChanged(13)
    End Sub

    Private Sub chkBiuO12_15_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuO12_15.CheckedChanged
        ChkBIU12_CheckedChanged(14)
    End Sub

    Private Sub chkBiuIO12_1_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO12_1.CheckedChanged
        ChkBIU12_CheckedChanged(15)
    End Sub

    Private Sub chkBiuIO12_2_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO12_2.CheckedChanged
        ChkBIU12_CheckedChanged(16)
    End Sub

    Private Sub chkBiuIO12_3_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO12_3.CheckedChanged
        ChkBIU12_CheckedChanged(17)
    End Sub

    Private Sub chkBiuIO12_4_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO12_4.CheckedChanged
        ChkBIU12_CheckedChanged(18)
    End Sub

    Private Sub chkBiuIO12_5_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO12_5.CheckedChanged
        ChkBIU12_CheckedChanged(19)
    End Sub

    Private Sub chkBiuIO12_6_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO12_6.CheckedChanged
        ChkBIU12_CheckedChanged(20)
    End Sub

    Private Sub chkBiuIO12_7_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO12_7.CheckedChanged
        ChkBIU12_CheckedChanged(21)
    End Sub

    Private Sub chkBiuIO12_8_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO12_8.CheckedChanged
        ChkBIU12_CheckedChanged(22)
    End Sub

    Private Sub chkBiuIO12_9_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO12_9.CheckedChanged
        ChkBIU12_CheckedChanged(23)
    End Sub

    Private Sub chkBiuIO12_10_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO12_10.CheckedChanged
        ChkBIU12_CheckedChanged(24)
    End Sub

    Private Sub chkBiuIO12_11_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO12_11.CheckedChanged
        ChkBIU12_CheckedChanged(25)
    End Sub

    Private Sub chkBiuIO12_12_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO12_12.CheckedChanged
        ChkBIU12_CheckedChanged(26)
    End Sub

    Private Sub chkBiuIO12_13_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO12_13.CheckedChanged
        ChkBIU12_CheckedChanged(27)
    End Sub

    Private Sub chkBiuIO12_14_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO12_14.CheckedChanged
        ChkBIU12_CheckedChanged(28)
    End Sub

    Private Sub chkBiuIO12_15_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO12_15.CheckedChanged
        ChkBIU12_CheckedChanged(29)
    End Sub

    Private Sub chkBiuIO12_16_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuIO12_16.CheckedChanged
        ChkBIU12_CheckedChanged(30)
    End Sub

    Private Sub chkBiuOpto12_1_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuOpto12_1.CheckedChanged
        ChkBiu12OutOpto_CheckedChanged(0)
    End Sub

    Private Sub chkBiuOpto12_2_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuOpto12_2.CheckedChanged
        ChkBiu12OutOpto_CheckedChanged(1)
    End Sub

    Private Sub chkBiuOpto12_3_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuOpto12_3.CheckedChanged
        ChkBiu12OutOpto_CheckedChanged(2)
    End Sub

    Private Sub chkBiuOpto12_4_CheckedChanged(sender As Object, e As EventArgs) Handles chkBiuOpto12_4.CheckedChanged
        ChkBiu12OutOpto_CheckedChanged(3)
    End Sub
    ' Fault lists of boards 11 and 12 follow the board 10/11 rule: index 0 is solid. List n from 1 to 8
    ' drives shpBiuIO1x_(n + 16), from 9 on shpBiuI1x_(n - 8). Board 9 has the opposite polarity.
    Private Sub cmbFlt11_16_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFlt11_16.SelectedIndexChanged
        If (cmbFlt11_16.SelectedIndex = 0) Then shpBiuI11_8.FillStyle = FillStyle.Solid Else shpBiuI11_8.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt12_1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbFlt12_1.SelectedIndexChanged
        If (cmbFlt12_1.SelectedIndex = 0) Then shpBiuIO12_17.FillStyle = FillStyle.Solid Else shpBiuIO12_17.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt12_2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbFlt12_2.SelectedIndexChanged
        If (cmbFlt12_2.SelectedIndex = 0) Then shpBiuIO12_18.FillStyle = FillStyle.Solid Else shpBiuIO12_18.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt12_3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbFlt12_3.SelectedIndexChanged
        If (cmbFlt12_3.SelectedIndex = 0) Then shpBiuIO12_19.FillStyle = FillStyle.Solid Else shpBiuIO12_19.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt12_4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbFlt12_4.SelectedIndexChanged
        If (cmbFlt12_4.SelectedIndex = 0) Then shpBiuIO12_20.FillStyle = FillStyle.Solid Else shpBiuIO12_20.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt12_5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbFlt12_5.SelectedIndexChanged
        If (cmbFlt12_5.SelectedIndex = 0) Then shpBiuIO12_21.FillStyle = FillStyle.Solid Else shpBiuIO12_21.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt12_6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbFlt12_6.SelectedIndexChanged
        If (cmbFlt12_6.SelectedIndex = 0) Then shpBiuIO12_22.FillStyle = FillStyle.Solid Else shpBiuIO12_22.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt12_7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbFlt12_7.SelectedIndexChanged
        If (cmbFlt12_7.SelectedIndex = 0) Then shpBiuIO12_23.FillStyle = FillStyle.Solid Else shpBiuIO12_23.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt12_8_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbFlt12_8.SelectedIndexChanged
        If (cmbFlt12_8.SelectedIndex = 0) Then shpBiuIO12_24.FillStyle = FillStyle.Solid Else shpBiuIO12_24.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt12_9_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbFlt12_9.SelectedIndexChanged
        If (cmbFlt12_9.SelectedIndex = 0) Then shpBiuI12_1.FillStyle = FillStyle.Solid Else shpBiuI12_1.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt12_10_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbFlt12_10.SelectedIndexChanged
        If (cmbFlt12_10.SelectedIndex = 0) Then shpBiuI12_2.FillStyle = FillStyle.Solid Else shpBiuI12_2.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt12_11_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbFlt12_11.SelectedIndexChanged
        If (cmbFlt12_11.SelectedIndex = 0) Then shpBiuI12_3.FillStyle = FillStyle.Solid Else shpBiuI12_3.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt12_12_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbFlt12_12.SelectedIndexChanged
        If (cmbFlt12_12.SelectedIndex = 0) Then shpBiuI12_4.FillStyle = FillStyle.Solid Else shpBiuI12_4.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt12_13_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbFlt12_13.SelectedIndexChanged
        If (cmbFlt12_13.SelectedIndex = 0) Then shpBiuI12_5.FillStyle = FillStyle.Solid Else shpBiuI12_5.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt12_14_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbFlt12_14.SelectedIndexChanged
        If (cmbFlt12_14.SelectedIndex = 0) Then shpBiuI12_6.FillStyle = FillStyle.Solid Else shpBiuI12_6.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt12_15_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbFlt12_15.SelectedIndexChanged
        If (cmbFlt12_15.SelectedIndex = 0) Then shpBiuI12_7.FillStyle = FillStyle.Solid Else shpBiuI12_7.FillStyle = FillStyle.Transparent
    End Sub

    Private Sub cmbFlt12_16_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbFlt12_16.SelectedIndexChanged
        If (cmbFlt12_16.SelectedIndex = 0) Then shpBiuI12_8.FillStyle = FillStyle.Solid Else shpBiuI12_8.FillStyle = FillStyle.Transparent
    End Sub
#End Region

End Class
