Option Compare Text
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>Container of the designer's timers and context menu (Me.components).</summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>Window title; the project file name is appended after it.</summary>
    Const FrmMainTitle As String = "ATC CyberCabinet"

    ''' <summary>
    ''' Project text as last loaded, saved or generated. FrmMain_FormClosing compares it with the
    ''' current text to detect changes, so it must always contain "*PROGRAM".
    ''' </summary>
    Dim sInitialProjectData As String

    ''' <summary>1-based channel of the group the signal context menu was opened on.</summary>
    Dim GroupIndex As Integer

    ' SIU direct frames: byte 0 = command, data from byte 1, last byte = SIUchecksum. The code gives
    ' no request codes; each is the reply type RunWorkerCompleted decodes less &H80, the CU frame rule.
    Private Const cSiuStatusRequest As Byte = &H71   ' reply &HF1
    Private Const cSiuInputsRequest As Byte = &H34   ' reply &HB4
    Private Const cSiuOutputsRequest As Byte = &H37  ' reply &HB7
    ' Reply lengths (no evidence): the shortest frames the decoders read. Status: version in bytes 4-5.
    ' Inputs: data in bytes 1-8, address in the high nibble of byte 8. Outputs: type and checksum only.
    Private Const cSiuStatusReplyLength As Integer = 7
    Private Const cSiuInputsReplyLength As Integer = 10
    Private Const cSiuOutputsReplyLength As Integer = 2

    ''' <summary>The five recent-project items, index 0 = Recent1.</summary>
    Private ReadOnly Property RecentToolStripMenuItem As ToolStripMenuItem()
        Get
            Return {Recent1ToolStripMenuItem, Recent2ToolStripMenuItem, Recent3ToolStripMenuItem,
                    Recent4ToolStripMenuItem, Recent5ToolStripMenuItem}
        End Get
    End Property

#Region "Form Load"

    ''' <summary>
    ''' Shows the splash, builds the control arrays and restores the last session from My.Settings:
    ''' window and panel positions, recent projects, turbo mode, cabinet, comm mode, SIU panels and
    ''' background. Last, the generated project text becomes the unchanged state.
    ''' </summary>
    Private Sub FrmMain_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim screens() As Screen = Screen.AllScreens

        FrmSplash.Show()
        Module_ControlArray1.InitFrmMainArrays(Me)
        ValidateMySettings()
        InitSettings()

        Me.StartPosition = FormStartPosition.Manual
        Left = My.Settings.LastFrmMainPositionLeft
        Top = My.Settings.LastFrmMainPositionTop
        Width = My.Settings.LastFrmMainSizeWidth
        Height = My.Settings.LastFrmMainSizeHeight
        If Not IsOnScreen(Me) Then
            Me.Left = (screens(0).WorkingArea.Width - Width) / 2
            Me.Top = screens(0).WorkingArea.Top
        End If

        LayoutBius()
        PlaceUnit(lblInputSiu1, pnlInputSiu1, My.Settings.LastSIU1Top, My.Settings.LastSIU1Left)
        PlaceUnit(lblInputSiu2, pnlInputSiu2, My.Settings.LastSIU2Top, My.Settings.LastSIU2Left)
        PlaceUnit(lblInputSiu3, pnlInputSiu3, My.Settings.LastSIU3Top, My.Settings.LastSIU3Left)
        PlaceUnit(lblInputSiu4, pnlInputSiu4, My.Settings.LastSIU4Top, My.Settings.LastSIU4Left)
        PlaceUnit(lblInputSiu5, pnlInputSiu5, My.Settings.LastSIU5Top, My.Settings.LastSIU5Left)
        PlaceUnit(lblOutputSiu1, pnlOutputSIU1, My.Settings.LastSIU1OutTop, My.Settings.LastSIU1OutLeft)
        PlaceUnit(lblOutputSiu2, pnlOutputSIU2, My.Settings.LastSIU2OutTop, My.Settings.LastSIU2OutLeft)
        PlaceUnit(lblOutputSiu3, pnlOutputSiu3, My.Settings.LastSIU3OutTop, My.Settings.LastSIU3OutLeft)
        PlaceUnit(lblTfBIU1, pnlTfBiu1, My.Settings.LastTfBiu1Top, My.Settings.LastTfBiu1left)
        PlaceUnit(lblTfBiu2, pnlTfBiu2, My.Settings.LastTfBiu2Top, My.Settings.LastTfBiu2left)
        PlaceUnit(lblTfBiu3, pnlTfBiu3, My.Settings.LastTfBiu3Top, My.Settings.LastTfBiu3left)
        PlaceUnit(lblTfBiu4, pnlTfBiu4, My.Settings.LastTfBiu4Top, My.Settings.LastTfBiu4left)
        PlaceUnit(lblDetBiu9, pnlDetBiu9, My.Settings.LastDetBiu9Top, My.Settings.LastDetBiu9Left)
        PlaceUnit(lblDetBiu10, pnlDetBiu10, My.Settings.LastDetBiu10Top, My.Settings.LastDetBiu10Left)
        PlaceUnit(lblDetBiu11, pnlDetBiu11, My.Settings.LastDetBiu11Top, My.Settings.LastDetBiu11Left)
        PlaceUnit(lblDetBiu12, pnlDetBiu12, My.Settings.LastDetBiu12Top, My.Settings.LastDetBiu12Left)
        PlaceUnit(lblControls, grpCuDirectControls, My.Settings.LastControlsTop, My.Settings.LastControlsLeft)
        PlaceUnit(lblControls, grpSiuDirectControls, My.Settings.LastControlsTop, My.Settings.LastControlsLeft)

        ' A slot still holding its placeholder "Recent-N" is empty and stays hidden.
        RecentProjectFiles.Clear()
        Dim sRecent() As String = {My.Settings.LastRecent1ToolStripMenuItem, My.Settings.LastRecent2ToolStripMenuItem,
                                   My.Settings.LastRecent3ToolStripMenuItem, My.Settings.LastRecent4ToolStripMenuItem,
                                   My.Settings.LastRecent5ToolStripMenuItem}
        For i As Integer = 0 To 4
            RecentToolStripMenuItem(i).Text = sRecent(i)
            If sRecent(i) <> "Recent-" & CStr(i + 1) Then
                RecentToolStripMenuItem(i).Visible = True
                RecentFilename(sRecent(i), "Add")
            End If
        Next

        TX_Turbo = My.Settings.LastTurboMode

        ' The cabinet and comm-mode handlers rewrite the SIU enable settings, so the saved ones are
        ' read first and applied after them.
        Dim bSiuEnable() As Boolean = {My.Settings.LastSIU1Enable, My.Settings.LastSIU2Enable, My.Settings.LastSIU3Enable,
                                       My.Settings.LastSIU4Enable, My.Settings.LastSIU5Enable,
                                       My.Settings.LastSIU1OutEnable, My.Settings.LastSIU2OutEnable}

        Select Case My.Settings.LastCabinetModel
            Case 1 : ATCCStandardToolStripMenuItem_Click(Me, Nothing)
            Case 2 : ATCCIOComboToolStripMenuItem_Click(Me, Nothing)
            Case 3 : ITSCabinetToolStripMenuItem_Click(Me, Nothing)
            Case 4 : ATCNYCDOTToolStripMenuItem_Click(Me, Nothing)
            Case 5 : LADOT332ToolStripMenuItem_Click(Me, Nothing)
            Case 6 : LADOT332_AuxToolStripMenuItem_Click(Me, Nothing)
            Case 7 : LADOT337ToolStripMenuItem_Click(Me, Nothing)
            Case 8 : TEES332ToolStripMenuItem_Click(Me, Nothing)
            Case 9 : TEES332_AUXToolStripMenuItem_Click(Me, Nothing)
            Case 10 : NEMATS2ToolStripMenuItem_Click(Me, Nothing)
            Case 11 : Pack14ToolStripMenuItem_Click(Me, Nothing)
            Case 12 : Pack14_6ToolStripMenuItem_Click(Me, Nothing)
            Case 13 : Pack14_14ToolStripMenuItem_Click(Me, Nothing)
            Case 14 : Pack6ToolStripMenuItem_Click(Me, Nothing)
            Case 15 : Pack6_6ToolStripMenuItem_Click(Me, Nothing)
            Case 16 : Pack6_6_6ToolStripMenuItem_Click(Me, Nothing)
        End Select

        Select Case My.Settings.LastCommMode
            Case 1 : CuDirectToolStripMenuItem_Click(Me, Nothing)
            Case 2 : EDISIU2218ToolStripMenuItem_Click(Me, Nothing)
        End Select

        ' Each toggle runs only where the panel differs from the saved choice.
        If InputSIU1ToolStripMenuItem1.Checked <> bSiuEnable(0) Then InputSIU1ToolStripMenuItem1_Click(Me, Nothing)
        If InputSIU2ToolStripMenuItem1.Checked <> bSiuEnable(1) Then InputSIU2ToolStripMenuItem1_Click(Me, Nothing)
        If InputSIU3ToolStripMenuItem1.Checked <> bSiuEnable(2) Then InputSIU3ToolStripMenuItem1_Click(Me, Nothing)
        If InputSIU4ToolStripMenuItem1.Checked <> bSiuEnable(3) Then InputSIU4ToolStripMenuItem1_Click(Me, Nothing)
        If InputSIU5ToolStripMenuItem1.Checked <> bSiuEnable(4) Then InputSIU5ToolStripMenuItem1_Click(Me, Nothing)
        If OutputSIU1ToolStripMenuItem1.Checked <> bSiuEnable(5) Then OutputSIU1ToolStripMenuItem1_Click(Me, Nothing)
        If OutputSIU2ToolStripMenuItem1.Checked <> bSiuEnable(6) Then OutputSIU2ToolStripMenuItem1_Click(Me, Nothing)

        BackgroundMode(My.Settings.LastBackgroundMode)

        GenerateProjectFile(sInitialProjectData)
    End Sub

    ''' <summary>Puts a unit's caption label at Top/Left and its panel directly below it.</summary>
    Private Sub PlaceUnit(ByVal lbl As Control, ByVal pnl As Control, ByVal iTop As Integer, ByVal iLeft As Integer)
        lbl.Top = iTop
        lbl.Left = iLeft
        pnl.Top = iTop + lbl.Height
        pnl.Left = iLeft
    End Sub

#End Region

#Region "Recent projects, background"

    ''' <summary>
    ''' Adds a project file to the recent list (unless it is already listed) or removes it,
    ''' then shows one menu item per entry and stores the entries in settings. An empty name
    ''' changes nothing and returns False.
    ''' </summary>
    Public Function RecentFilename(ByVal FileName As String, ByVal Action As String) As Boolean
        Dim i As Integer
        Dim bNew As Boolean = True

        If Len(FileName) = 0 Then Return False
        Select Case Action
            Case "Add"
                For Each sName As String In RecentProjectFiles
                    If StrComp(sName, FileName, CompareMethod.Text) = 0 Then
                        bNew = False
                        Exit For
                    End If
                Next
                If bNew Then
                    RecentProjectFiles.Add(FileName)
                    ' The oldest entry, index 0, is dropped when a sixth is added.
                    If RecentProjectFiles.Count > cRecentProjectFilesMax Then RecentProjectFiles.RemoveAt(0)
                End If
            Case "Remove"
                ' The last slot goes back to its placeholder, as FrmCMU does for datakeys; the
                ' slots before it are rewritten below.
                Select Case If(RecentProjectFiles.Contains(FileName), RecentProjectFiles.Count - 1, -1)
                    Case 0 : My.Settings.LastRecent1ToolStripMenuItem = "Recent-1"
                    Case 1 : My.Settings.LastRecent2ToolStripMenuItem = "Recent-2"
                    Case 2 : My.Settings.LastRecent3ToolStripMenuItem = "Recent-3"
                    Case 3 : My.Settings.LastRecent4ToolStripMenuItem = "Recent-4"
                    Case 4 : My.Settings.LastRecent5ToolStripMenuItem = "Recent-5"
                End Select
                RecentProjectFiles.Remove(FileName)
        End Select

        For i = 0 To 4
            RecentToolStripMenuItem(i).Visible = False
        Next
        For i = 0 To RecentProjectFiles.Count - 1
            RecentToolStripMenuItem(i).Text = RecentProjectFiles(i)
            RecentToolStripMenuItem(i).Visible = True
            Select Case i
                Case 0 : My.Settings.LastRecent1ToolStripMenuItem = RecentProjectFiles(i)
                Case 1 : My.Settings.LastRecent2ToolStripMenuItem = RecentProjectFiles(i)
                Case 2 : My.Settings.LastRecent3ToolStripMenuItem = RecentProjectFiles(i)
                Case 3 : My.Settings.LastRecent4ToolStripMenuItem = RecentProjectFiles(i)
                Case 4 : My.Settings.LastRecent5ToolStripMenuItem = RecentProjectFiles(i)
            End Select
        Next
        Return True
    End Function

    ''' <summary>
    ''' Light mode keeps the designer colours; dark mode uses one shade darker, as FrmMap does.
    ''' </summary>
    Public Sub BackgroundMode(ByVal LightMode As Boolean)
        If LightMode Then
            BackColor = SystemColors.ControlLight
            MenuStrip1.BackColor = SystemColors.ControlLightLight
            StatusStripMain.BackColor = SystemColors.ControlDark
        Else
            BackColor = SystemColors.ControlDarkDark
            MenuStrip1.BackColor = SystemColors.ControlDark
            StatusStripMain.BackColor = SystemColors.ControlDark
        End If
    End Sub

#End Region

#Region "Cabinet type"

    Private Sub ATCCStandardToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AtccStandardToolStripMenuItem.Click
        SelectCabinet(CabinetType.ATCC, "ATCC Standard", MonitorType.ATCCMU)
    End Sub
    Private Sub ATCCIOComboToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AtccIOComboToolStripMenuItem.Click
        SelectCabinet(CabinetType.IO_combo, "ATCC IO-Combo", MonitorType.ATCCMU)
    End Sub
    Private Sub LADOT332_AuxToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LADOT332_AUXToolStripMenuItem.Click
        SelectCabinet(CabinetType.LA332_Aux, "LADOT 332 AUX", MonitorType.KCL2018)
    End Sub
    Private Sub LADOT337ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LADOT337ToolStripMenuItem1.Click
        SelectCabinet(CabinetType.LA337, "LADOT 337", MonitorType.KCL2018)
    End Sub
    Private Sub TEES332ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TEES332ToolStripMenuItem.Click
        SelectCabinet(CabinetType.TEES332, "TEES 332", MonitorType.KCL2018)
    End Sub
    Private Sub TEES332_AUXToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TEES332_AUXToolStripMenuItem.Click
        SelectCabinet(CabinetType.TEES332_Aux, "TEES 332 AUX", MonitorType.KCL2018)
    End Sub
    Private Sub NEMATS2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NEMATS2ToolStripMenuItem.Click
        SelectCabinet(CabinetType.TS2, "NEMA TS-2", MonitorType.MMU2)
    End Sub
    Private Sub Pack14ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Pack14ToolStripMenuItem.Click
        SelectCabinet(CabinetType.ITS_14, "ITS 14 Pack", MonitorType.ITSCMU)
    End Sub
    Private Sub Pack14_6ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Pack14_6ToolStripMenuItem.Click
        SelectCabinet(CabinetType.ITS_14_6, "ITS 14+6 Packs", MonitorType.ITSCMU)
    End Sub
    Private Sub Pack14_14ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Pack14_14ToolStripMenuItem.Click
        SelectCabinet(CabinetType.ITS_14_14, "ITS 14+14 Packs", MonitorType.ITSCMU)
    End Sub
    Private Sub Pack6ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Pack6ToolStripMenuItem.Click
        SelectCabinet(CabinetType.ITS_6, "ITS 6 Pack", MonitorType.ITSCMU)
    End Sub
    Private Sub Pack6_6ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Pack6_6ToolStripMenuItem.Click
        SelectCabinet(CabinetType.ITS_6_6, "ITS 6+6 Packs", MonitorType.ITSCMU)
    End Sub
    Private Sub Pack6_6_6ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Pack6_6_6ToolStripMenuItem.Click
        SelectCabinet(CabinetType.ITS_6_6_6, "ITS 6+6+6 Packs", MonitorType.ITSCMU)
    End Sub

    ''' <summary>
    ''' Body of LADOT332ToolStripMenuItem_Click for any cabinet: stores and checks the model, sets the
    ''' status text and monitor, enables only that cabinet's units and rebuilds the form for it.
    ''' </summary>
    Private Sub SelectCabinet(ByVal Model As CabinetType, ByVal sName As String, ByVal Monitor As MonitorType)
        CabinetModel = Model
        My.Settings.LastCabinetModel = CByte(CabinetModel)
        CabinetToolStripChecks(CabinetModel)
        ToolStripStatusCabinetType.Text = "Cabinet Type = " & sName
        FrmCMU.SetMonitorType(Monitor)
        DisableSius()
        DisableBius()

        ' The toggles find their items unchecked, so each shows its unit. Unit sets (no evidence
        ' beyond these): ATC = the designer's checked SIUs; ITS = output SIUs per pack, after the
        ' address remaps of SiuAddressEnabled and the pack painters; TS2 = the BIUs of 16 channels.
        Select Case Model
            Case CabinetType.ATCC, CabinetType.IO_combo, CabinetType.NYC
                InputSIU1ToolStripMenuItem1_Click(Me, Nothing)
                InputSIU2ToolStripMenuItem1_Click(Me, Nothing)
                InputSIU3ToolStripMenuItem1_Click(Me, Nothing)
                InputSIU4ToolStripMenuItem1_Click(Me, Nothing)
                InputSIU5ToolStripMenuItem1_Click(Me, Nothing)
                OutputSIU1ToolStripMenuItem1_Click(Me, Nothing)
                OutputSIU2ToolStripMenuItem1_Click(Me, Nothing)
            Case CabinetType.TS2
                TFBIU1ToolStripMenuItem_Click(Me, Nothing)
                TFBIU2ToolStripMenuItem_Click(Me, Nothing)
                DETBIU1ToolStripMenuItem_Click(Me, Nothing)
            Case CabinetType.ITS_14, CabinetType.ITS_6
                InputSIU1ToolStripMenuItem1_Click(Me, Nothing)
                OutputSIU1ToolStripMenuItem1_Click(Me, Nothing)
            Case CabinetType.ITS_14_6, CabinetType.ITS_14_14, CabinetType.ITS_6_6
                InputSIU1ToolStripMenuItem1_Click(Me, Nothing)
                OutputSIU1ToolStripMenuItem1_Click(Me, Nothing)
                OutputSIU2ToolStripMenuItem1_Click(Me, Nothing)
            Case CabinetType.ITS_6_6_6
                InputSIU1ToolStripMenuItem1_Click(Me, Nothing)
                OutputSIU1ToolStripMenuItem1_Click(Me, Nothing)
                OutputSIU2ToolStripMenuItem1_Click(Me, Nothing)
                OutputSIU3ToolStripMenuItem1_Click(Me, Nothing)
            Case Else
                InputSIU1ToolStripMenuItem1_Click(Me, Nothing)
                OutputSIU1ToolStripMenuItem1_Click(Me, Nothing)
        End Select

        ChangeFormtoCabinet()
        If CommMode = CommModeType.SiuDirect Then
            grpSiuDirectControls.Visible = True
            grpCuDirectControls.Visible = False
            OutputSIU2ToolStripMenuItem1.Checked = False
            pnlOutputSIU2.Visible = False
            lblOutputSiu2.Visible = False
        Else
            lblControls.Visible = True
            grpSiuDirectControls.Visible = False
            grpCuDirectControls.Visible = True
        End If

        grpSiuDirectControls.Focus()
    End Sub

    ''' <summary>
    ''' Checks the cabinet menu item of Model and its group item, and clears all others.
    ''' </summary>
    Private Sub CabinetToolStripChecks(ByVal Model As CabinetType)
        ' Index = CabinetType number 1 to 16. The ITS item is both a group and the item of model 3.
        Dim miCabinet() As ToolStripMenuItem = {Nothing, AtccStandardToolStripMenuItem, AtccIOComboToolStripMenuItem,
            ITSCabinetToolStripMenuItem, AtccNYCDOTToolStripMenuItem, LADOT332ToolStripMenuItem, LADOT332_AUXToolStripMenuItem,
            LADOT337ToolStripMenuItem1, TEES332ToolStripMenuItem, TEES332_AUXToolStripMenuItem, NEMATS2ToolStripMenuItem,
            Pack14ToolStripMenuItem, Pack14_6ToolStripMenuItem, Pack14_14ToolStripMenuItem, Pack6ToolStripMenuItem,
            Pack6_6ToolStripMenuItem, Pack6_6_6ToolStripMenuItem}

        AtcCabinetToolStripMenuItem.Checked = False
        LADOTToolStripMenuItem.Checked = False
        TEESToolStripMenuItem.Checked = False
        For i As Integer = 1 To UBound(miCabinet)
            miCabinet(i).Checked = False
        Next
        If Model >= 1 AndAlso Model <= UBound(miCabinet) Then miCabinet(Model).Checked = True
        Select Case Model
            Case CabinetType.ATCC, CabinetType.IO_combo, CabinetType.NYC
                AtcCabinetToolStripMenuItem.Checked = True
            Case CabinetType.LA332, CabinetType.LA332_Aux, CabinetType.LA337
                LADOTToolStripMenuItem.Checked = True
            Case CabinetType.TEES332, CabinetType.TEES332_Aux
                TEESToolStripMenuItem.Checked = True
            Case CabinetType.ITS_14 To CabinetType.ITS_6_6_6
                ITSCabinetToolStripMenuItem.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' Lays out the input and output SIU views for the current CabinetModel. Panel visibility is
    ''' left to the cabinet handlers.
    ''' </summary>
    Private Sub ChangeFormtoCabinet()
        SetInputDeviceView(SiuDevice.SiuInput1)
        SetInputDeviceView(SiuDevice.SiuInput2)
        SetInputDeviceView(SiuDevice.SiuInput3)
        SetInputDeviceView(SiuDevice.SiuInput4)
        SetInputDeviceView(SiuDevice.SiuInput5)
        SetOuputDeviceView(SiuDevice.SiuOutput1, My.Settings.LastSiu1MiscView)
        SetOuputDeviceView(SiuDevice.SiuOutput2, My.Settings.LastSiu2MiscView)
    End Sub

    ''' <summary>
    ''' Unchecks every SIU enable item and hides its unit, so the toggle handlers called afterwards
    ''' show only the units they are called for. FIOAddress20 is left to the caller.
    ''' </summary>
    Public Sub DisableSius()
        For Each mi As ToolStripMenuItem In {InputSIU1ToolStripMenuItem1, InputSIU2ToolStripMenuItem1, InputSIU3ToolStripMenuItem1,
                                             InputSIU4ToolStripMenuItem1, InputSIU5ToolStripMenuItem1, OutputSIU1ToolStripMenuItem1,
                                             OutputSIU2ToolStripMenuItem1, OutputSIU3ToolStripMenuItem1}
            mi.Checked = False
        Next
        For Each c As Control In New Control() {lblInputSiu1, pnlInputSiu1, lblInputSiu2, pnlInputSiu2, lblInputSiu3, pnlInputSiu3,
                                  lblInputSiu4, pnlInputSiu4, lblInputSiu5, pnlInputSiu5, lblOutputSiu1, pnlOutputSIU1,
                                  lblOutputSiu2, pnlOutputSIU2, lblOutputSiu3, pnlOutputSiu3}
            c.Visible = False
        Next
        My.Settings.LastSIU1Enable = False
        My.Settings.LastSIU2Enable = False
        My.Settings.LastSIU3Enable = False
        My.Settings.LastSIU4Enable = False
        My.Settings.LastSIU5Enable = False
        My.Settings.LastSIU1OutEnable = False
        My.Settings.LastSIU2OutEnable = False
    End Sub

    ''' <summary>
    ''' Unchecks every BIU enable item (read by BiuAddressEnabled) and hides its unit.
    ''' </summary>
    Public Sub DisableBius()
        For Each mi As ToolStripMenuItem In {TFBIU1ToolStripMenuItem, TFBIU2ToolStripMenuItem, TFBIU3ToolStripMenuItem,
                                             TFBIU4ToolStripMenuItem, DETBIU1ToolStripMenuItem, DETBIU2ToolStripMenuItem,
                                             DETBIU3ToolStripMenuItem, DETBIU4ToolStripMenuItem}
            mi.Checked = False
        Next
        For Each c As Control In New Control() {lblTfBIU1, pnlTfBiu1, lblTfBiu2, pnlTfBiu2, lblTfBiu3, pnlTfBiu3, lblTfBiu4, pnlTfBiu4,
                                  lblDetBiu9, pnlDetBiu9, lblDetBiu10, pnlDetBiu10, lblDetBiu11, pnlDetBiu11,
                                  lblDetBiu12, pnlDetBiu12}
            c.Visible = False
        Next
    End Sub

#End Region

#Region "Unit enables and panels"

    ''' <summary>Same as OutputSIU2ToolStripMenuItem1_Click; there is no setting for SIU3.</summary>
    Private Sub OutputSIU3ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles OutputSIU3ToolStripMenuItem1.Click
        ToggleUnit(OutputSIU3ToolStripMenuItem1, lblOutputSiu3, pnlOutputSiu3)
    End Sub

    ' T&F BIU 1-4 are addresses 0-3 and DET BIU 1-4 are addresses 8-11 (panels DetBiu9-12).
    Private Sub TFBIU1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TFBIU1ToolStripMenuItem.Click
        ToggleUnit(TFBIU1ToolStripMenuItem, lblTfBIU1, pnlTfBiu1)
    End Sub
    Private Sub TFBIU2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TFBIU2ToolStripMenuItem.Click
        ToggleUnit(TFBIU2ToolStripMenuItem, lblTfBiu2, pnlTfBiu2)
    End Sub
    Private Sub TFBIU3ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TFBIU3ToolStripMenuItem.Click
        ToggleUnit(TFBIU3ToolStripMenuItem, lblTfBiu3, pnlTfBiu3)
    End Sub
    Private Sub TFBIU4ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TFBIU4ToolStripMenuItem.Click
        ToggleUnit(TFBIU4ToolStripMenuItem, lblTfBiu4, pnlTfBiu4)
    End Sub
    Private Sub DETBIU1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DETBIU1ToolStripMenuItem.Click
        ToggleUnit(DETBIU1ToolStripMenuItem, lblDetBiu9, pnlDetBiu9)
    End Sub
    Private Sub DETBIU2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DETBIU2ToolStripMenuItem.Click
        ToggleUnit(DETBIU2ToolStripMenuItem, lblDetBiu10, pnlDetBiu10)
    End Sub
    Private Sub DETBIU3ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DETBIU3ToolStripMenuItem.Click
        ToggleUnit(DETBIU3ToolStripMenuItem, lblDetBiu11, pnlDetBiu11)
    End Sub
    Private Sub DETBIU4ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DETBIU4ToolStripMenuItem.Click
        ToggleUnit(DETBIU4ToolStripMenuItem, lblDetBiu12, pnlDetBiu12)
    End Sub

    ''' <summary>
    ''' Toggles an enable item with its label and panel, as InputSIU1ToolStripMenuItem1_Click does;
    ''' a newly shown unit is brought to the front.
    ''' </summary>
    Private Sub ToggleUnit(ByVal mi As ToolStripMenuItem, ByVal lbl As Control, ByVal pnl As Control)
        mi.Checked = Not mi.Checked
        lbl.Visible = mi.Checked
        pnl.Visible = mi.Checked
        If mi.Checked Then
            lbl.BringToFront()
            pnl.BringToFront()
        End If
    End Sub

    Private Sub LblInputSiu2_Click(sender As Object, e As EventArgs) Handles lblInputSiu2.Click
        lblInputSiu2.BringToFront()
        pnlInputSiu2.BringToFront()
    End Sub

    Private Sub LblInputSiu3_Click(sender As Object, e As EventArgs) Handles lblInputSiu3.Click
        lblInputSiu3.BringToFront()
        pnlInputSiu3.BringToFront()
    End Sub

    ''' <summary>Shows or hides the monitor window; FrmCMU_FormClosing clears the check.</summary>
    Private Sub CMUStatusToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CMUStatusToolStripMenuItem.Click
        If CMUStatusToolStripMenuItem.Checked = True Then
            CMUStatusToolStripMenuItem.Checked = False
            FrmCMU.Hide()
        Else
            CMUStatusToolStripMenuItem.Checked = True
            FrmCMU.Show()
            FrmCMU.BringToFront()
        End If
    End Sub

    ''' <summary>
    ''' Unchecks every override box of the CU direct units (input and output SIUs, T&amp;F and
    ''' detector BIUs). Each box that was checked raises its CheckedChanged.
    ''' </summary>
    Private Sub BtnClearCuCheckboxes_Click(sender As Object, e As EventArgs) Handles btnClearCuCheckboxes.Click
        For Each boxes As CheckBox() In {chkSIU1, chkSIU2, chkSIU3, chkSIU4, chkSIU5, chkSiuCh,
                                         chkSIU1OutMisc, chkSIU2OutMisc, chkSIU3OutMisc, chkSIU1OutOpto, chkSIU2OutOpto, chkSIU3OutOpto,
                                         chkTfBiuCh, chkBIU1Misc, chkBIU2Misc, chkBIU3Misc, chkBIU4Misc,
                                         chkBIU9Misc, chkBIU10Misc, chkBIU11Misc, chkBIU12Misc,
                                         chkBIU1Opto, chkBIU2Opto, chkBIU3Opto, chkBIU4Opto,
                                         chkBIU9Opto, chkBIU10Opto, chkBIU11Opto, chkBIU12Opto}
            ' Slots without a box on the form (e.g. SIU3 misc other than IO 54) hold Nothing.
            For Each chk As CheckBox In boxes
                If chk IsNot Nothing Then chk.Checked = False
            Next
        Next
    End Sub

#End Region

#Region "SIU direct requests"

    ''' <summary>Requests the SIU's status; the &amp;HF1 reply carries its firmware version.</summary>
    Private Sub GetSIUStatus()
        Dim Frame(1) As Byte
        Frame(0) = cSiuStatusRequest
        SendSiuRequest(Frame, cSiuStatusReplyLength)
    End Sub

    ''' <summary>Requests the SIU's inputs; the &amp;HB4 reply goes to SiuInputsToForm.</summary>
    Private Sub GetSIUInputs()
        Dim Frame(1) As Byte
        Frame(0) = cSiuInputsRequest
        SendSiuRequest(Frame, cSiuInputsReplyLength)
    End Sub

    ''' <summary>
    ''' Writes the channel check boxes to the SIU outputs, bytes 1-7 (the NYC layout on NYC cabinets).
    ''' </summary>
    Private Sub SetSIUOutputs()
        Dim Frame(8) As Byte
        Frame(0) = cSiuOutputsRequest
        If CabinetModel = CabinetType.NYC Then
            Siu1OutputsToFrame_NYC(Frame)
        Else
            Siu1OutputsToFrame(Frame)
        End If
        SendSiuRequest(Frame, cSiuOutputsReplyLength)
    End Sub

    ''' <summary>
    ''' Puts the checksum in the last byte, logs and writes the frame, restarts the receive timeout
    ''' and lets BgwSerialComm collect exactly ReplyLength bytes.
    ''' </summary>
    Private Sub SendSiuRequest(ByVal Frame() As Byte, ByVal ReplyLength As Integer)
        Dim args As New ArgumentType

        Frame(UBound(Frame)) = SIUchecksum(Frame)
        SerialLogAdd("CMD", Frame)
        RxTimeout = False
        FrmConnect.SerialPort1.Write(Frame, 0, Frame.Length)
        TimerRxTimeout.Enabled = False
        TimerRxTimeout.Enabled = True
        args.port = FrmConnect.SerialPort1
        args.count = ReplyLength
        BgwSerialComm.RunWorkerAsync(args)
    End Sub

    ''' <summary>
    ''' Checksum of an SIU direct frame: the 8-bit sum of every byte except the last, which is
    ''' where the checksum itself goes (algorithm not given by the code: the plainest is used).
    ''' </summary>
    Public Function SIUchecksum(ByVal Frame() As Byte) As Byte
        Dim Sum As Integer = 0
        For i As Integer = 0 To UBound(Frame) - 1
            Sum = (Sum + Frame(i)) And &HFF
        Next
        Return CByte(Sum)
    End Function

#End Region

#Region "CU direct frames"

    ' Bit layout of the CU input frames: input n is bit (n Mod 8) of byte 3 + n \ 8, as the input
    ' painters and SiuSetChkBoxes read it (inputs 0-59 in bytes 3-10). The override masks CheckSiuN
    ' use the same layout (their byte 0, the SIU address SiuSetChkBoxes selects on, is preset). Bytes
    ' 0-2 of Outbuffer are the header and are left alone.

    Public Sub CuInput1ToFrame(ByVal Outbuffer() As Byte)
        SiuInputsToCuFrame(SIU1led, chkSIU1, Outbuffer, CheckSiu1)
    End Sub
    Public Sub CuInput2ToFrame(ByVal Outbuffer() As Byte)
        SiuInputsToCuFrame(SIU2led, chkSIU2, Outbuffer, CheckSiu2)
    End Sub
    Public Sub CuInput3ToFrame(ByVal Outbuffer() As Byte)
        SiuInputsToCuFrame(SIU3led, chkSIU3, Outbuffer, CheckSiu3)
    End Sub
    Public Sub CuInput4ToFrame(ByVal Outbuffer() As Byte)
        SiuInputsToCuFrame(SIU4led, chkSIU4, Outbuffer, CheckSiu4)
    End Sub
    Public Sub CuInput5ToFrame(ByVal Outbuffer() As Byte)
        SiuInputsToCuFrame(SIU5led, chkSIU5, Outbuffer, CheckSiu5)
    End Sub

    ''' <summary>
    ''' FIO address 20 shares input SIU1's lamps; inputs 0-55 in bytes 3-9, as SiuSetChkBoxes reads
    ''' address 20. No override mask is logged for it.
    ''' </summary>
    Public Sub CuFioToFrame(ByVal Outbuffer() As Byte)
        For j As Integer = 0 To 6
            Outbuffer(j + 3) = LampBits(SIU1led, j * 8, 8)
        Next
    End Sub

    ''' <summary>Packs the 60 lamps of an input SIU into bytes 3-10 and its 60 boxes into CheckBuffer.</summary>
    Private Sub SiuInputsToCuFrame(ByVal Leds As IList(Of OvalShape), ByVal Boxes As IList(Of CheckBox), ByVal Outbuffer() As Byte, ByVal CheckBuffer() As Byte)
        Dim Count As Integer
        For j As Integer = 0 To 7
            ' Byte 10 holds inputs 56-59 only.
            Count = If(j = 7, 4, 8)
            Outbuffer(j + 3) = LampBits(Leds, j * 8, Count)
            CheckBuffer(j + 3) = BoxBits(Boxes, j * 8, Count)
        Next
    End Sub

    ' The inputs of an output SIU: misc 0-1 = IO 45-46 (byte 8 bits 5-6), misc 2-6 = IO 50-54
    ' (byte 9 bits 2-6), opto 0-3 = IO 56-59 (byte 10 bits 0-3), as PaintSIU1OutputBalls reads them.

    Public Sub CuOutput1ToFrame(ByVal Outbuffer() As Byte)
        OutputSiuToCuFrame(Siu1OutMiscLed, SIU1OutOptoled, Outbuffer)
        OutputSiuChecks(0, chkSIU1OutMisc, chkSIU1OutOpto, CheckSiuOut1)
    End Sub

    ''' <summary>Output SIU2; also used for addresses 5, 6 and 7.</summary>
    Public Sub CuOutput2ToFrame(ByVal Outbuffer() As Byte)
        OutputSiuToCuFrame(Siu2OutMiscLed, SIU2OutOptoled, Outbuffer)
        OutputSiuChecks(48, chkSIU2OutMisc, chkSIU2OutOpto, CheckSiuOut2)
    End Sub

    Private Sub OutputSiuToCuFrame(ByVal MiscLeds As IList(Of OvalShape), ByVal OptoLeds As IList(Of OvalShape), ByVal Outbuffer() As Byte)
        Outbuffer(8) = LampBits(MiscLeds, 0, 2) << 5
        Outbuffer(9) = LampBits(MiscLeds, 2, 5) << 2
        Outbuffer(10) = LampBits(OptoLeds, 0, 4)
    End Sub

    ''' <summary>
    ''' Override mask of an output SIU in the layout SiuSetChkBoxes reads: channel boxes from First
    ''' (0-39 in bytes 3-7, 40-44 and 45 in byte 8, 46-47 in byte 9), misc and opto boxes as above.
    ''' </summary>
    Private Sub OutputSiuChecks(ByVal First As Integer, ByVal MiscBoxes As IList(Of CheckBox), ByVal OptoBoxes As IList(Of CheckBox), ByVal CheckBuffer() As Byte)
        For j As Integer = 0 To 4
            CheckBuffer(j + 3) = BoxBits(chkSiuCh, First + j * 8, 8)
        Next
        CheckBuffer(8) = BoxBits(chkSiuCh, First + 40, 5) Or (BoxBits(MiscBoxes, 0, 2) << 5) Or (BoxBits(chkSiuCh, First + 45, 1) << 7)
        CheckBuffer(9) = BoxBits(chkSiuCh, First + 46, 2) Or (BoxBits(MiscBoxes, 2, 5) << 2)
        CheckBuffer(10) = BoxBits(OptoBoxes, 0, 4)
    End Sub

    ''' <summary>Bit i set when lamp First + i is lit (FillStyle Solid), as BIU1InputsToFrame reads lamps.</summary>
    Private Function LampBits(ByVal Leds As IList(Of OvalShape), ByVal First As Integer, ByVal Count As Integer) As Byte
        Dim bits As Integer = 0
        For i As Integer = 0 To Count - 1
            If Leds(First + i).FillStyle = FillStyle.Solid Then bits = bits Or (1 << i)
        Next
        Return CByte(bits)
    End Function

    ''' <summary>Bit i set when box First + i is checked.</summary>
    Private Function BoxBits(ByVal Boxes As IList(Of CheckBox), ByVal First As Integer, ByVal Count As Integer) As Byte
        Dim bits As Integer = 0
        For i As Integer = 0 To Count - 1
            If Boxes(First + i).Checked Then bits = bits Or (1 << i)
        Next
        Return CByte(bits)
    End Function

#End Region

End Class
