' Handles a map form's toolbar buttons and right-click menus: retyping the selected signal face,
' saving and opening map files, and showing or changing a signal's parameters. Most handlers find
' the selected panel by its highlight colour and use its Tag to locate it and its lamp pictures in
' the shared control lists. ModifySignalParameters fills the public FrmMapSignals fields before
' showing FrmMapSignals, then deletes the old signal. Opening a map calls ClearMap before
' ProcessMapFile so old and loaded controls never mix. Option Compare Text makes every string
' comparison here, including the panel-name prefix checks, ignore case.
Option Compare Text
Imports System.ComponentModel
Imports System.IO
Partial Public Class FrmMap
    Inherits System.Windows.Forms.Form

    'used between forms to pass data
    Public FrmMapSignalsNew As Boolean
    Public FrmMapSignalsFace As SignalType
    Public FrmMapSignalsChannel As Integer
    Public FrmMapSignalsChannelGa As Integer
    Public FrmMapSignalsLeft As Integer
    Public FrmMapSignalsTop As Integer
    Public FrmMapSignalsDir As BasePanel.DirectionTypes
    ''' <summary>
    ''' Holds the beacon colour one lower than the panel's SignalColor, so a stored value of 1
    ''' becomes 0 here; the driver field below is shifted the same way.
    ''' </summary>
    Public FrmMapSignalsColor As Integer
    Public FrmMapSignalsDriver As Integer

    ''' <summary>
    ''' Retypes the first highlighted control as FYA Right Permissive, but only if it is a
    ''' three-section panel; the six images from its picture index become the lamps for that face.
    ''' </summary>
    Private Sub FyaRPermToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        For Each pnl In Controls
            If pnl.BackColor = cSelectColor Then
                ' Mid takes the name up to the underscore: "pnlSection3_12" has the underscore at
                ' index 11, so Mid(name, 1, 11) gives "pnlSection3".
                If Mid(pnl.Name, 1, pnl.Name.IndexOf("_")) = "pnlSection3" Then
                    pnl.facetype = SignalType.cFyaRPerm 'change label for text from FYA to FYA Right
                    Dim index3 As Integer = GetPicIndex(pnl.Tag)
                    ' A three-section panel owns six consecutive entries in picCtlList, starting
                    ' at the index GetPicIndex returns for its Tag.
                    picCtlList(index3 + 0).Image = My.Resources.RedRArrow
                    picCtlList(index3 + 1).Image = My.Resources.YellowRArrow
                    picCtlList(index3 + 2).Image = My.Resources.YellowRFyaArrow
                    picCtlList(index3 + 3).Image = My.Resources.ArrowROffgray
                    picCtlList(index3 + 4).Image = My.Resources.ArrowROffgray
                    picCtlList(index3 + 5).Image = My.Resources.ArrowROffgray
                End If
                ' Leaves after the first highlighted control whether or not it matched, so only
                ' one control is ever changed.
                Exit For
            End If
        Next
    End Sub
    ''' <summary>
    ''' Retypes the first highlighted two-section panel as Prot-Perm Left: the four lamp images
    ''' become left arrows and the Ped flag is cleared.
    ''' </summary>
    Private Sub PPLTToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        For Each pnl In Controls
            If pnl.BackColor = cSelectColor Then
                If Mid(pnl.Name, 1, pnl.Name.IndexOf("_")) = "pnlSection2" Then
                    pnl.facetype = SignalType.cPPLT
                    Dim index3 As Integer = GetPicIndex(pnl.Tag)
                    picCtlList(index3 + 0).Image = My.Resources.YellowLArrow
                    picCtlList(index3 + 1).Image = My.Resources.GreenLArrow
                    picCtlList(index3 + 2).Image = My.Resources.ArrowLOffgray
                    picCtlList(index3 + 3).Image = My.Resources.ArrowLOffgray
                    pnl.Ped = False
                End If
                Exit For
            End If
        Next
    End Sub
    ''' <summary>
    ''' Same as the PPLT handler but with right-arrow images for Prot-Perm Right.
    ''' </summary>
    Private Sub PPRTToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        For Each pnl In Controls
            If pnl.BackColor = cSelectColor Then
                If Mid(pnl.Name, 1, pnl.Name.IndexOf("_")) = "pnlSection2" Then
                    pnl.facetype = SignalType.cPPRT
                    Dim index3 As Integer = GetPicIndex(pnl.Tag)
                    picCtlList(index3 + 0).Image = My.Resources.YellowRArrow
                    picCtlList(index3 + 1).Image = My.Resources.GreenRArrow
                    picCtlList(index3 + 2).Image = My.Resources.ArrowROffgray
                    picCtlList(index3 + 3).Image = My.Resources.ArrowROffgray
                    pnl.Ped = False
                End If
                Exit For
            End If
        Next
    End Sub
    Private Sub ToolStripButtonSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButtonSave.Click
        ' GenerateMapFile fills this string with the serialized map before it is written.
        Dim strData As String = ""

        FrmMain.SaveFileDialog1.Filter = "MAP Files (*.map*)|*.map|All Files (*.*)|*.*"
        FrmMain.SaveFileDialog1.InitialDirectory = fDefaultDirectory
        FrmMain.SaveFileDialog1.Title = "Save Project Map File (.map)"
        FrmMain.SaveFileDialog1.FileName = MapFileName

        If FrmMain.SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim BackupFilename As String
            GenerateMapFile(strData)
            ' Stored only after the user confirms the dialog, so a cancelled save leaves the map
            ' counted as changed.
            sInitialMapData = strData 'used to track changes on map
            'backup file must have current map filename and be .map ext.
            Dim vSlash As String() = Split(FrmMain.SaveFileDialog1.FileName, "\")
            ' The last piece of the split path is the file name, so the folder is kept and the
            ' name prefixed: "C:\maps\site.map" becomes "C:\maps\Backup of site.map".
            BackupFilename = Mid(FrmMain.SaveFileDialog1.FileName, 1, FrmMain.SaveFileDialog1.FileName.IndexOf(vSlash(UBound(vSlash)))) & "Backup of " & vSlash(UBound(vSlash))
            ' Replaces whatever extension the chosen name had: "Backup of site.txt" becomes
            ' "Backup of site.map".
            BackupFilename = Mid(BackupFilename, 1, BackupFilename.LastIndexOf(".")) & ".map"
            'change any existing file and copy to backup file
            If IO.File.Exists(BackupFilename) Then IO.File.Delete(BackupFilename)
            ' The order matters: the old backup is deleted first so the rename cannot collide, and
            ' RenameFile takes only a new name, not a path, hence GetFileName.
            If IO.File.Exists(FrmMain.SaveFileDialog1.FileName) Then My.Computer.FileSystem.RenameFile(FrmMain.SaveFileDialog1.FileName, Path.GetFileName(BackupFilename))
            ' Append is False, so the file is written from scratch.
            My.Computer.FileSystem.WriteAllText(FrmMain.SaveFileDialog1.FileName, strData, False)
            ' The title bar is updated to show the newly saved file name.
            Text = "DRADETO CyberCabinet     " & FrmMain.SaveFileDialog1.FileName 'include new saved name
            MapFileName = FrmMain.SaveFileDialog1.FileName
            RecentFilename(MapFileName, "Add")
        End If
    End Sub
    ''' <summary>
    ''' Retypes the first highlighted two-section panel as a pedestrian head with Don't Walk and
    ''' Walk images and sets Ped so the panel is handled as a pedestrian signal.
    ''' </summary>
    Private Sub PedToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        For Each pnl In Controls
            If pnl.BackColor = cSelectColor Then
                If Mid(pnl.Name, 1, pnl.Name.IndexOf("_")) = "pnlSection2" Then
                    pnl.facetype = SignalType.cPed
                    Dim index3 As Integer = GetPicIndex(pnl.Tag)
                    picCtlList(index3 + 0).Image = My.Resources.DWonR
                    picCtlList(index3 + 1).Image = My.Resources.WalkOnG
                    picCtlList(index3 + 2).Image = My.Resources.DWoff
                    picCtlList(index3 + 3).Image = My.Resources.WalkOff
                    pnl.Ped = True
                End If
                Exit For
            End If
        Next
    End Sub
    ''' <summary>
    ''' Serializes the current map only to check whether it holds anything worth warning about
    ''' before it is replaced.
    ''' </summary>
    Private Sub ToolStripButtonOpen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButtonOpen.Click
        Dim strOldmap As String
        Dim response As DialogResult
        GenerateMapFile(strOldmap)
        'if the map only has icons, there must be 8 characters between *icons & *end
        If strOldmap.IndexOf("*END") - strOldmap.IndexOf("*ICONS") > 8 Then
            response = MessageBox.Show("This will delete all icons on the current Map. Do you want to continue?", "New Map", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
        Else
            response = DialogResult.Yes
        End If
        If response = DialogResult.Yes Then
            FrmMain.OpenFileDialog1.Title = "Select a CyberCabinet Map file (.map)"
            FrmMain.OpenFileDialog1.InitialDirectory = fDefaultDirectory
            FrmMain.OpenFileDialog1.Filter = "Map Files (*.map)|*.map|All Files (*.*)|*.*"
            FrmMain.OpenFileDialog1.FileName = MapFileName
            If FrmMain.OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Clears before loading so ProcessMapFile starts from an empty set of lists and a
                ' fresh tag counter.
                ClearMap() 'remove all other map info
                MapFileName = FrmMain.OpenFileDialog1.FileName
                RecentFilename(MapFileName, "Add")
                ProcessMapFile(MapFileName)
                'check if correct cabinet bus type selected for this map file
                If MapCabinetModel <> CabinetModel Then
                    MsgBox("Map File Cabinet Type (" & MapCabinetModel & ") is different than current project Cabinet Type (" & CabinetModel & ")." & vbCrLf & "Load a Map file that is consistent with the Project Cabinet Type." & vbCrLf & "Errors may occur If Run ModeIs selected before fixing this.", MsgBoxStyle.Critical, "Map Configuration Error")
                End If
            End If
        End If
    End Sub
    Private Sub ToolStripButtonNewPaver_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButtonNewPaver.Click
        ' Passes zero for every numeric argument and False for the flag; what those mean is set by
        ' NewPaver.
        NewPaver(0, 0, 0, 0, False)
    End Sub
    ''' <summary>
    ''' Copies the clicked signal into the FrmMapSignals fields, shows the dialog, and on any result
    ''' but Cancel deletes the original signal.
    ''' </summary>
    Private Sub ModifySignalParametersToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ModifySignalParametersToolStripMenuItem.Click
        Dim Index As Integer = GetPnlIndex(ContextMenuStripSignal.SourceControl.Tag)
        FrmMapSignalsNew = False
        FrmMapSignalsFace = pnlCtlList.Item(Index).FaceType
        Select Case FrmMapSignalsFace
            ' FYA overlap faces have two channels, OLP and GA; every other face has one Channel
            ' and GA is fixed at 1.
            Case SignalType.cFyaProtLeftModeGH, SignalType.cFyaLOlp, SignalType.cFyaROlp
                FrmMapSignalsChannel = pnlCtlList.Item(Index).ChannelOLP
                FrmMapSignalsChannelGa = pnlCtlList.Item(Index).ChannelGA
            Case Else
                FrmMapSignalsChannel = pnlCtlList.Item(Index).Channel
                FrmMapSignalsChannelGa = 1
        End Select
        'load driver & color for beacon
        Select Case FrmMapSignalsFace
            ' Only beacon faces copy colour and driver; for other faces those two fields keep
            ' whatever an earlier call left in them.
            Case SignalType.cBeaconGdriver, SignalType.cBeaconYdriver, SignalType.cBeaconRdriver,
             SignalType.cBeaconYGdriver, SignalType.cBeaconRGdriver, SignalType.cBeaconRYdriver, SignalType.cBeaconRYGdriver
                FrmMapSignalsColor = pnlCtlList.Item(Index).SignalColor - 1
                FrmMapSignalsDriver = pnlCtlList.Item(Index).SignalDriver - 1
            Case Else
        End Select
        FrmMapSignalsFace = pnlCtlList.Item(Index).FaceType
        FrmMapSignalsLeft = pnlCtlList.Item(Index).Left
        FrmMapSignalsTop = pnlCtlList.Item(Index).Top
        FrmMapSignalsDir = pnlCtlList.Item(Index).Direction
        ' Modal dialog; Cancel leaves the original signal untouched.
        If FrmMapSignals.ShowDialog = DialogResult.Cancel Then Exit Sub
        ' Everything else is deselected first so the Delete handler removes only this signal.
        DeselectAll()
        SelectItem(Index, False, False) 'must keep reg vehs
        ToolStripButtonDelete_Click(Me, Nothing) 'delete signal
    End Sub
    ''' <summary>
    ''' Builds read-only menu entries describing the right-clicked signal: beacon colour and driver
    ''' when relevant, the channel type, one or two channels, then its label.
    ''' </summary>
    Private Sub ContextMenuStripSignal_Opening(ByVal sender As Object, ByVal e As CancelEventArgs) Handles ContextMenuStripSignal.Opening
        Dim ChType As New ToolStripMenuItem
        Dim SignalColor As New ToolStripMenuItem
        Dim SignalDriver As New ToolStripMenuItem
        Dim Channel As New ToolStripMenuItem
        Dim ChannelGa As New ToolStripMenuItem  'used for PPLT, PPRT, Beacon G/Y/R 
        Dim SignalLabel As New ToolStripMenuItem
        Dim FyaOlp As Boolean = False 'save fya ga number if needed
        Dim Index As Integer = GetPnlIndex(ContextMenuStripSignal.SourceControl.Tag)
        ' The modify entry can only be used in edit mode; the read-only lines are shown in either
        ' mode.
        ModifySignalParametersToolStripMenuItem.Enabled = EditMode
        ' The extra -1 drops the section digit: "pnlSection2_5" has the underscore at 11, so
        ' Mid(name, 1, 10) gives "pnlSection", covering every section count.
        If Mid(pnlCtlList.Item(Index).Name, 1, pnlCtlList.Item(Index).Name.IndexOf("_") - 1) = "pnlSection" Then
            Select Case pnlCtlList.Item(Index).FaceType
                Case SignalType.cBall : ChType.Text = "Ch Type = Thru Ball"
                Case SignalType.cLeftArrow : ChType.Text = "Ch Type = Protected Left Arrow"
                Case SignalType.cPed : ChType.Text = "Ch Type = Pedestrian"
                ' FyaOlp marks faces shown with both an OLP and a GA channel instead of one
                ' Channel.
                Case SignalType.cFyaLOlp : ChType.Text = "Ch Type = FYA Left" : FyaOlp = True 'save fya ga number
                Case SignalType.cFyaROlp : ChType.Text = "Ch Type = FYA Right" : FyaOlp = True 'save fya ga number 
                Case SignalType.cFyaLPerm : ChType.Text = "Ch Type = FYA Left Permissive"
                Case SignalType.cFyaRPerm : ChType.Text = "Ch Type = FYA Right Permissive"
                Case SignalType.cRightArrow : ChType.Text = "Ch Type = Protected Right Arrow"
                Case SignalType.cPPLT : ChType.Text = "Ch Type = Prot-Perm Left Arrow"
                Case SignalType.cPPRT : ChType.Text = "Ch Type = Prot-Perm Right Arrow"
                Case SignalType.cNotUsed : ChType.Text = "Ch Type = Not Used"
                Case SignalType.cTransit2 : ChType.Text = "Ch Type = Transit-2"
                Case SignalType.cTransit3 : ChType.Text = "Ch Type = Transit-3"
                Case SignalType.cBike3 : ChType.Text = "Ch Type = Bike-3"
                Case SignalType.cBeaconRdriver
                    ChType.Text = "Ch Type = Beacon-Red Driver"  'use beacon driver setting for driver setting of lamps to be used in ext enclosures
                    ' Beacon faces add colour and driver entries ahead of the Ch Type entry, which
                    ' is added after the Select.
                    SignalColor.Text = "Beacon Color = " & GetColorName(pnlCtlList.Item(Index).SignalColor)
                    SignalDriver.Text = "Beacon Driver = " & GetColorName(pnlCtlList.Item(Index).SignalDriver)
                    ToolStripMenuItemSignalParams.DropDownItems.Add(SignalColor)
                    ToolStripMenuItemSignalParams.DropDownItems.Add(SignalDriver)
                Case SignalType.cBeaconYdriver
                    ChType.Text = "Ch Type = Beacon-Yellow Driver"
                    SignalColor.Text = "Beacon Color = " & GetColorName(pnlCtlList.Item(Index).SignalColor)
                    SignalDriver.Text = "Beacon Driver = " & GetColorName(pnlCtlList.Item(Index).SignalDriver)
                    ToolStripMenuItemSignalParams.DropDownItems.Add(SignalColor)
                    ToolStripMenuItemSignalParams.DropDownItems.Add(SignalDriver)
                Case SignalType.cBeaconGdriver
                    ChType.Text = "Ch Type = Beacon-Green Driver"
                    SignalColor.Text = "Beacon Color = " & GetColorName(pnlCtlList.Item(Index).SignalColor)
                    SignalDriver.Text = "Beacon Driver = " & GetColorName(pnlCtlList.Item(Index).SignalDriver)
                    ToolStripMenuItemSignalParams.DropDownItems.Add(SignalColor)
                    ToolStripMenuItemSignalParams.DropDownItems.Add(SignalDriver)
                Case SignalType.cBeaconRGdriver
                    ' In menu text "&&" shows as one ampersand; a single "&" marks a keyboard
                    ' mnemonic.
                    ChType.Text = "Ch Type = Beacon-Red && Green Drivers"
                    SignalColor.Text = "Beacon Color = " & GetColorName(pnlCtlList.Item(Index).SignalColor)
                    SignalDriver.Text = "Beacon Driver = " & GetColorName(pnlCtlList.Item(Index).SignalDriver)
                    ToolStripMenuItemSignalParams.DropDownItems.Add(SignalColor)
                    ToolStripMenuItemSignalParams.DropDownItems.Add(SignalDriver)
                Case SignalType.cBeaconRYdriver
                    ChType.Text = "Ch Type = Beacon-Red && Yellow Drivers"
                    SignalColor.Text = "Beacon Color = " & GetColorName(pnlCtlList.Item(Index).SignalColor)
                    SignalDriver.Text = "Beacon Driver = " & GetColorName(pnlCtlList.Item(Index).SignalDriver)
                    ToolStripMenuItemSignalParams.DropDownItems.Add(SignalColor)
                    ToolStripMenuItemSignalParams.DropDownItems.Add(SignalDriver)
                Case SignalType.cBeaconYGdriver
                    ChType.Text = "Ch Type = Beacon-Yellow && Green Drivers"
                    SignalColor.Text = "Beacon Color = " & GetColorName(pnlCtlList.Item(Index).SignalColor)
                    SignalDriver.Text = "Beacon Driver = " & GetColorName(pnlCtlList.Item(Index).SignalDriver)
                    ToolStripMenuItemSignalParams.DropDownItems.Add(SignalColor)
                    ToolStripMenuItemSignalParams.DropDownItems.Add(SignalDriver)
                Case SignalType.cBeaconRYGdriver
                    ChType.Text = "Ch Type = Beacon-Red && Yellow & Green Drivers"
                    SignalColor.Text = "Beacon Color = " & GetColorName(pnlCtlList.Item(Index).SignalColor)
                    SignalDriver.Text = "Beacon Driver = " & GetColorName(pnlCtlList.Item(Index).SignalDriver)
                    ToolStripMenuItemSignalParams.DropDownItems.Add(SignalColor)
                    ToolStripMenuItemSignalParams.DropDownItems.Add(SignalDriver)
                Case SignalType.cFyaProtLeftModeGH
                    ChType.Text = "Ch Type = FYA Left Protected (TS-2 Mode G/H)"
                    FyaOlp = True
                Case SignalType.cFyaPermLeftModeGH
                    ChType.Text = "Ch Type = FYA Left Permissive (TS-2 Mode G/H)"
            End Select
            'get channel or channels if fya or fyaolp
            ToolStripMenuItemSignalParams.DropDownItems.Add(ChType)
            If FyaOlp Then
                Channel.Text = "OLP Channel = " & pnlCtlList.Item(Index).ChannelOLP
                ' On a TS-2 cabinet with the MMU in FYA mode G or H the second channel is
                ' captioned fYa instead of Ga; the value shown is ChannelGA in both cases.
                If (CabinetModel = CabinetType.TS2) AndAlso ((FrmCMU.MmuFyaMode = FrmCMU.MmuFyaType.cModeG) Or (FrmCMU.MmuFyaMode = FrmCMU.MmuFyaType.cModeH)) Then
                    ChannelGa.Text = "fYa Channel = " & pnlCtlList.Item(Index).ChannelGA
                Else
                    ChannelGa.Text = "Ga Channel = " & pnlCtlList.Item(Index).ChannelGA
                End If
                ToolStripMenuItemSignalParams.DropDownItems.Add(Channel)
                ToolStripMenuItemSignalParams.DropDownItems.Add(ChannelGa)
            Else
                ' Faces that are not FYA overlap show only the single Channel value.
                Channel.Text = "Channel = " & pnlCtlList.Item(Index).Channel
                ToolStripMenuItemSignalParams.DropDownItems.Add(Channel)
            End If
            'get label
            SignalLabel.Text = "Label = " & pnlCtlList.Item(Index).Text
            ToolStripMenuItemSignalParams.DropDownItems.Add(SignalLabel)
        End If
    End Sub
    ''' <summary>
    ''' Both divider and label creation are left to their own modal dialogs.
    ''' </summary>
    Private Sub ToolStripButtonNewDivider_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButtonNewDivider.Click
        FrmMapDivider.ShowDialog()
    End Sub
    Private Sub ToolStripButtonNewLabel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButtonNewLabel.Click
        FrmMapLabel.ShowDialog()
    End Sub
    ''' <summary>
    ''' Empties every control list and removes every map control, keeping only the form's own
    ''' controls, whose names have no underscore.
    ''' </summary>
    Private Sub ClearMap()
        'clear all other map info
        Dim tmrObj As VOtimer
        Dim obj As Object
        Dim PnlCtlCount As Integer = 0 'get count of front panel controls
        pnlCtlList.Clear()
        pnlBCtlList.Clear()
        picCtlList.Clear()
        chkCtlList.Clear()
        lblCtlList.Clear()
        For Each tmrObj In tmrCtlList
            ' Timers are stopped before their list is cleared so none goes on running once the
            ' list no longer refers to it.
            tmrObj.Enabled = False
        Next
        tmrCtlList.Clear()
        'get the controls in the front panel
        For Each obj In Controls
            ' Counts the controls to keep; any name containing an underscore is a map item that
            ' will be removed.
            If obj.Name.IndexOf("_") = -1 Then PnlCtlCount += 1
        Next
        ' Resetting the tag counter lets the next loaded map number its panels from zero again.
        pnlCtlTag = 0 'unique tag for pnlCtl
        ' Removing while enumerating can skip controls, so the pass repeats until only the counted
        ' front-panel controls remain.
        Do While Controls.Count > PnlCtlCount 'remove a control from the collection & the array
            For Each obj In Controls
                If obj.Name.IndexOf("_") <> -1 Then Controls.Remove(obj) : obj.Dispose() 'removes all but front panel controls; disposed, so their queued events are dropped
            Next
        Loop
    End Sub

End Class
