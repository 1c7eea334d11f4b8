' Handles the map window's toolbar buttons, File menu, keyboard shortcuts and icon context menus.
' Before replacing the map (new map or a recent file), each handler asks GenerateMapFile to write
' the current map into a string and looks for icon text between "*ICONS" and "*END". Only if the
' user agrees, or nothing is found, does it call ClearMap and then ProcessMapFile. Context menus
' find their icon through GetPnlIndex on the source control's Tag and read its settings from
' pnlCtlList. Most editing actions run only when EditMode is set, and File menu items work by
' calling the matching toolbar handler with Me and Nothing.
Option Compare Text

Imports System.ComponentModel
Imports System.IO
Imports System.Math

Partial Public Class FrmMap
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Window caption used when no map file is named; ToolStripButtonNewMap_Click puts it back
    ''' after clearing the map.
    ''' </summary>
    Const cFrmMapTitle As String = "Intersection Map"

    ''' <summary>
    ''' The open dialog belongs to FrmMain and is shared, so title, start folder, file name and
    ''' filter are all set again on every use.
    ''' </summary>
    Private Sub ToolStripButtonNewPhoto_Click(sender As Object, e As EventArgs) Handles ToolStripButtonNewPhoto.Click
        FrmMain.OpenFileDialog1.Title = "Select a Map Background Photo (.jpg, .png)"
        FrmMain.OpenFileDialog1.InitialDirectory = fDefaultDirectory
        FrmMain.OpenFileDialog1.FileName = ""
        ' The JPG entry is listed first, so it is the filter applied when the dialog opens; PNG
        ' files appear only after the user picks the second entry.
        FrmMain.OpenFileDialog1.Filter = "Photo Files (*.jpg)|*.jpg|Photo Files (*.png)|*.png|All Files (*.*)|*.*"
        If FrmMain.OpenFileDialog1.ShowDialog = DialogResult.OK Then
            ' Only the selected path is passed on; the other arguments are passed as zeros and
            ' False.
            NewPhoto(0, 0, 0, 0, False, FrmMain.OpenFileDialog1.FileName)
        End If
    End Sub
    Private Sub ToolStripButtonNewMap_Click(sender As Object, e As EventArgs) Handles ToolStripButtonNewMap.Click
        Dim ReturnVal As DialogResult
        Dim Buf As String = Nothing

        ' Buf starts as Nothing and needs GenerateMapFile to fill it through its parameter, or the
        ' IndexOf calls below would fail. The test measures the distance from the start of
        ' "*ICONS" to the start of "*END". For example, *ICONS at 120 and *END at 128 gives 8, so
        ' the map counts as empty and no question is asked. A larger gap means icon lines are
        ' present.
        GenerateMapFile(Buf)
        'Determine if there is anything on Map
        If Buf.IndexOf("*END") - Buf.IndexOf("*ICONS") > 8 Then
            ' Answering No leaves the map, its file name and its title unchanged.
            ReturnVal = MessageBox.Show("This will delete all icons on the current Map. Do you want to continue?", "New Map", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
        Else
            ReturnVal = DialogResult.Yes
        End If

        If ReturnVal = DialogResult.Yes Then
            ClearMap()
            ' Resets the stored starting map data to the built-in default, the same start point as
            ' a map that was never loaded.
            sInitialMapData = cInitialMapData
            MapCabinetModel = CabinetModel 'a map not read from a file is of the project's type
            ' Clearing the file name and caption means the window no longer refers to the map that
            ' was just removed.
            MapFileName = ""
            Text = cFrmMapTitle
        End If
    End Sub
    ''' <summary>
    ''' Delete, Ctrl+D and Ctrl+A do something only in edit mode. ModifierKeys must equal Control
    ''' exactly, so Ctrl+Shift+A or Ctrl+Alt+D does not match.
    ''' </summary>
    Private Sub FrmMap_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Dim pnl As BasePanel

        If e.KeyCode = Keys.Delete Then
            If EditMode Then Call ToolStripButtonDelete_Click(Me, Nothing)
        End If
        If e.KeyCode = Keys.D AndAlso ModifierKeys = Keys.Control Then
            If EditMode Then
                Call ToolStripButtonDuplicate_Click(Me, Nothing)
            End If
        End If
        If e.KeyCode = Keys.A AndAlso ModifierKeys = Keys.Control Then
            If EditMode Then
                ' Before selecting everything, the selection anchor is set to the middle of the
                ' area below the toolstrip, with zero size. Example: Width 800, Height 600,
                ' toolstrip 25 gives X = 400 and Y = CInt(25 + 287.5) = 312, since CInt rounds
                ' halves to the even number.
                SelectFirstIconX = CInt(Width / 2)
                SelectFirstIconY = CInt(ToolStripMap.Height + ((Height - ToolStripMap.Height) / 2))
                SelectFirstIconW = 0
                SelectFirstIconH = 0
                ' Every icon in pnlCtlList is selected; its list position is found again from its
                ' Tag.
                For Each pnl In pnlCtlList
                    SelectItem(GetPnlIndex(pnl.Tag), True, True)
                Next
            End If
        End If
    End Sub
    ''' <summary>
    ''' The icon's type is the part of its name before the first underscore; for example
    ''' "pnlPhoto_3" gives Mid(name, 1, 8) = "pnlPhoto". Each panel name must contain an underscore
    ''' for this slice to work. Only photo and paver icons refresh the check mark; for other types
    ''' the item keeps whatever state it last had.
    ''' </summary>
    Private Sub ContextMenuStripPinned_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStripPinned.Opening
        Dim Index As Integer = GetPnlIndex(ContextMenuStripPinned.SourceControl.Tag)
        If EditMode Then
            Select Case Mid(pnlCtlList(Index).Name, 1, pnlCtlList(Index).Name.IndexOf("_"))
                Case "pnlPhoto", "pnlPaver"
                    If pnlCtlList(Index).Pinned Then
                        PinnedToolStripMenuItem.Checked = True
                        PinnedToolStripMenuItem.Text = "Pinned"
                    Else
                        PinnedToolStripMenuItem.Checked = False
                        PinnedToolStripMenuItem.Text = "Not Pinned"
                    End If
            End Select
        Else
            ' Outside edit mode the menu is cancelled before it appears, so pinning cannot be
            ' changed there.
            e.Cancel = True
        End If
    End Sub
    ''' <summary>
    ''' This is wired to a click anywhere on the strip, not to the one item. Each click flips
    ''' Pinned, and since the strip opens only in edit mode, flipping happens only then.
    ''' </summary>
    Private Sub ContextMenuStripPinned_Click(sender As Object, e As EventArgs) Handles ContextMenuStripPinned.Click
        Dim Index As Integer = GetPnlIndex(ContextMenuStripPinned.SourceControl.Tag)
        pnlCtlList(Index).Pinned = Not pnlCtlList(Index).Pinned
    End Sub

    ''' <summary>
    ''' Builds a read-only submenu describing the clicked detector each time the menu opens;
    ''' ContextMenuStripDetector_Closed empties it again. The information shows in any mode, but the
    ''' Modify item is enabled only in edit mode.
    ''' </summary>
    Private Sub ContextMenuStripDetector_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStripDetector.Opening
        Dim Ltm As New ToolStripMenuItem
        Dim LtmSIU As New ToolStripMenuItem
        Dim LtmSiuInputLbl As New ToolStripMenuItem
        Dim LtmVehLbl As New ToolStripMenuItem
        Dim LtmVehType As New ToolStripMenuItem
        Dim LtmVehOccupancy As New ToolStripMenuItem
        Dim Index As Integer = GetPnlIndex(ContextMenuStripDetector.SourceControl.Tag)

        ModifyDetectorParametersToolStripMenuItem.Enabled = EditMode

        Select Case Mid(pnlCtlList(Index).Name, 1, pnlCtlList(Index).Name.IndexOf("_"))
            Case "pnlDetector"
                ' ImageType values outside 0–5 leave the Type line blank, but the line is still
                ' added.
                Select Case pnlCtlList(Index).ImageType
                    Case 0 : Ltm.Text = "Type = Vehicle"
                    Case 1 : Ltm.Text = "Type = Pedestrian"
                    Case 3 : Ltm.Text = "Type = Preempt"
                    Case 4 : Ltm.Text = "Type = Train"
                    Case 2 : Ltm.Text = "Type = Bike"
                    Case 5 : Ltm.Text = "Type = Volume/Occupancy"
                End Select
                ToolStripMenuItemDetectorParams.DropDownItems.Add(Ltm)
                ' In this group of cabinet models, only TS2 uses the BIU input layout. The other
                ' models show the input number unchanged and take its text from txtSIU1.
                Select Case CabinetModel
                    Case CabinetType.TS1, CabinetType.D4, CabinetType.EG, CabinetType.TS2, CabinetType.M50, CabinetType.G50
                        If CabinetModel = CabinetType.TS2 Then
                            ' Each BIU number has its own text-box arrays, and the input number is
                            ' split into ranges that are each renumbered from 1. A value above the
                            ' last range leaves the input line blank.
                            Select Case pnlCtlList(Index).SiuAssignment
                                Case BasePanel.SiuTypes.SiuInput1
                                    LtmSIU.Text = "BIU = TFBIU #1"
                                    ' TFBIU #1: inputs 0–14 are IO lines, 15–22 become I-1…I-8,
                                    ' and 23–26 become Opto-1…4 using txtBIU1Opto(0…3). Example:
                                    ' input 17 shows "I-3" with the text of txtBIU1Misc(17).
                                    If pnlCtlList(Index).SiuInput < 15 Then
                                        LtmSiuInputLbl.Text = "BIU Input = IO-" & Convert.ToString(pnlCtlList(Index).SiuInput + cGrid) & ": " & txtBIU1Misc(pnlCtlList(Index).SiuInput).Text
                                    ElseIf pnlCtlList(Index).SiuInput < 23 Then
                                        LtmSiuInputLbl.Text = "BIU Input = I-" & Convert.ToString(pnlCtlList(Index).SiuInput - 14) & ": " & txtBIU1Misc(pnlCtlList(Index).SiuInput).Text
                                    ElseIf pnlCtlList(Index).SiuInput < 27 Then
                                        LtmSiuInputLbl.Text = "BIU Input = Opto-" & Convert.ToString(pnlCtlList(Index).SiuInput - 22) & ": " & txtBIU1Opto(pnlCtlList(Index).SiuInput - 23).Text
                                    End If
                                Case BasePanel.SiuTypes.SiuInput2
                                    LtmSIU.Text = "BIU = TFBIU #2"
                                    ' Same ranges and arithmetic as TFBIU #1, but reading the
                                    ' txtBIU2 arrays.
                                    If pnlCtlList(Index).SiuInput < 15 Then
                                        LtmSiuInputLbl.Text = "BIU Input = IO-" & Convert.ToString(pnlCtlList(Index).SiuInput + cGrid) & ": " & txtBIU2Misc(pnlCtlList(Index).SiuInput).Text
                                    ElseIf pnlCtlList(Index).SiuInput < 23 Then
                                        LtmSiuInputLbl.Text = "BIU Input = I-" & Convert.ToString(pnlCtlList(Index).SiuInput - 14) & ": " & txtBIU2Misc(pnlCtlList(Index).SiuInput).Text
                                    ElseIf pnlCtlList(Index).SiuInput < 27 Then
                                        LtmSiuInputLbl.Text = "BIU Input = Opto-" & Convert.ToString(pnlCtlList(Index).SiuInput - 22) & ": " & txtBIU2Opto(pnlCtlList(Index).SiuInput - 23).Text
                                    End If
                                Case BasePanel.SiuTypes.SiuInput3
                                    LtmSIU.Text = "BIU = TFBIU #3"
                                    ' TFBIU #3: inputs 0–23 show as IO-1…24, 24–31 as I-1…8, and
                                    ' 32–35 as Opto-1…4. Misc text comes from index input + 15.
                                    ' Example: input 24 shows "I-1" with txtBIU3Misc(39).
                                    If pnlCtlList(Index).SiuInput < 24 Then
                                        LtmSiuInputLbl.Text = "BIU Input = IO-" & Convert.ToString(pnlCtlList(Index).SiuInput + 1) & ": " & txtBIU3Misc(pnlCtlList(Index).SiuInput + 15).Text
                                    ElseIf pnlCtlList(Index).SiuInput < 32 Then
                                        LtmSiuInputLbl.Text = "BIU Input = I-" & Convert.ToString(pnlCtlList(Index).SiuInput - 23) & ": " & txtBIU3Misc(pnlCtlList(Index).SiuInput + 15).Text
                                    ElseIf pnlCtlList(Index).SiuInput < 36 Then
                                        LtmSiuInputLbl.Text = "BIU Input = Opto-" & Convert.ToString(pnlCtlList(Index).SiuInput - 31) & ": " & txtBIU3Opto(pnlCtlList(Index).SiuInput - 32).Text
                                    End If
                                Case BasePanel.SiuTypes.SiuInput4
                                    LtmSIU.Text = "BIU = TFBIU #4"
                                    ' Same ranges and offsets as TFBIU #3, reading the txtBIU4
                                    ' arrays.
                                    If pnlCtlList(Index).SiuInput < 24 Then
                                        LtmSiuInputLbl.Text = "BIU Input = IO-" & Convert.ToString(pnlCtlList(Index).SiuInput + 1) & ": " & txtBIU4Misc(pnlCtlList(Index).SiuInput + 15).Text
                                    ElseIf pnlCtlList(Index).SiuInput < 32 Then
                                        LtmSiuInputLbl.Text = "BIU Input = I-" & Convert.ToString(pnlCtlList(Index).SiuInput - 23) & ": " & txtBIU4Misc(pnlCtlList(Index).SiuInput + 15).Text
                                    ElseIf pnlCtlList(Index).SiuInput < 36 Then
                                        LtmSiuInputLbl.Text = "BIU Input = Opto-" & Convert.ToString(pnlCtlList(Index).SiuInput - 31) & ": " & txtBIU4Opto(pnlCtlList(Index).SiuInput - 32).Text
                                    End If
                                Case BasePanel.SiuTypes.SiuInput9
                                    LtmSIU.Text = "BIU = DETBIU #1"
                                    ' DETBIU #1: inputs 0–15 show as IO-1…16 using
                                    ' txtBIU9Misc(15…30), and 16–35 show as Opto-1…20 using
                                    ' txtBIU9Opto(0…19). Example: input 20 shows "Opto-5" with
                                    ' txtBIU9Opto(4).
                                    If pnlCtlList(Index).SiuInput < 16 Then
                                        LtmSiuInputLbl.Text = "BIU Input = IO-" & Convert.ToString(pnlCtlList(Index).SiuInput + 1) & ": " & txtBIU9Misc(pnlCtlList(Index).SiuInput + 15).Text
                                    ElseIf pnlCtlList(Index).SiuInput < 36 Then
                                        LtmSiuInputLbl.Text = "BIU Input = Opto-" & Convert.ToString(pnlCtlList(Index).SiuInput - 15) & ": " & txtBIU9Opto(pnlCtlList(Index).SiuInput - 16).Text
                                    End If
                                Case BasePanel.SiuTypes.SiuInput10
                                    LtmSIU.Text = "BIU = DETBIU #2"
                                    ' Same layout as DETBIU #1, reading the txtBIU10 arrays.
                                    If pnlCtlList(Index).SiuInput < 16 Then
                                        LtmSiuInputLbl.Text = "BIU Input = IO-" & Convert.ToString(pnlCtlList(Index).SiuInput + 1) & ": " & txtBIU10Misc(pnlCtlList(Index).SiuInput + 15).Text
                                    ElseIf pnlCtlList(Index).SiuInput < 36 Then
                                        LtmSiuInputLbl.Text = "BIU Input = Opto-" & Convert.ToString(pnlCtlList(Index).SiuInput - 15) & ": " & txtBIU10Opto(pnlCtlList(Index).SiuInput - 16).Text
                                    End If
                                Case BasePanel.SiuTypes.SiuInput11
                                    LtmSIU.Text = "BIU = DETBIU #3"
                                    ' Same layout as DETBIU #1, reading the txtBIU11 arrays.
                                    If pnlCtlList(Index).SiuInput < 16 Then
                                        LtmSiuInputLbl.Text = "BIU Input = IO-" & Convert.ToString(pnlCtlList(Index).SiuInput + 1) & ": " & txtBIU11Misc(pnlCtlList(Index).SiuInput + 15).Text
                                    ElseIf pnlCtlList(Index).SiuInput < 36 Then
                                        LtmSiuInputLbl.Text = "BIU Input = Opto-" & Convert.ToString(pnlCtlList(Index).SiuInput - 15) & ": " & txtBIU11Opto(pnlCtlList(Index).SiuInput - 16).Text
                                    End If
                                Case BasePanel.SiuTypes.SiuInput12
                                    LtmSIU.Text = "BIU = DETBIU #4"
                                    ' Same layout as DETBIU #1, reading the txtBIU12 arrays.
                                    If pnlCtlList(Index).SiuInput < 16 Then
                                        LtmSiuInputLbl.Text = "BIU Input = IO-" & Convert.ToString(pnlCtlList(Index).SiuInput + 1) & ": " & txtBIU12Misc(pnlCtlList(Index).SiuInput + 15).Text
                                    ElseIf pnlCtlList(Index).SiuInput < 36 Then
                                        LtmSiuInputLbl.Text = "BIU Input = Opto-" & Convert.ToString(pnlCtlList(Index).SiuInput - 15) & ": " & txtBIU12Opto(pnlCtlList(Index).SiuInput - 16).Text
                                    End If
                            End Select

                        Else
                            LtmSIU.Text = "Input FIO"
                            ' The FIO input number is shown as stored, with no offset, and used
                            ' directly as the index into txtSIU1.
                            LtmSiuInputLbl.Text = "FIO Input = IO-" & Convert.ToString(pnlCtlList(Index).SiuInput) & ": " & txtSIU1(pnlCtlList(Index).SiuInput).Text
                        End If

                    Case Else
                        ' Joining the enum value to text with & shows its number, not its member
                        ' name. Only SIU assignments 1 to 5 fill the input line below.
                        LtmSIU.Text = "SIU = Input SIU #" & pnlCtlList(Index).SiuAssignment
                        Select Case pnlCtlList(Index).SiuAssignment
                            Case BasePanel.SiuTypes.SiuInput1
                                LtmSiuInputLbl.Text = "SIU Input = IO-" & Convert.ToString(pnlCtlList(Index).SiuInput) & ": " & txtSIU1(pnlCtlList(Index).SiuInput).Text
                            Case BasePanel.SiuTypes.SiuInput2
                                LtmSiuInputLbl.Text = "SIU Input = IO-" & Convert.ToString(pnlCtlList(Index).SiuInput) & ": " & txtSIU2(pnlCtlList(Index).SiuInput).Text
                            Case BasePanel.SiuTypes.SiuInput3
                                LtmSiuInputLbl.Text = "SIU Input = IO-" & Convert.ToString(pnlCtlList(Index).SiuInput) & ": " & txtSIU3(pnlCtlList(Index).SiuInput).Text
                            Case BasePanel.SiuTypes.SiuInput4
                                LtmSiuInputLbl.Text = "SIU Input = IO-" & Convert.ToString(pnlCtlList(Index).SiuInput) & ": " & txtSIU4(pnlCtlList(Index).SiuInput).Text
                            Case BasePanel.SiuTypes.SiuInput5
                                LtmSiuInputLbl.Text = "SIU Input = IO-" & Convert.ToString(pnlCtlList(Index).SiuInput) & ": " & txtSIU5(pnlCtlList(Index).SiuInput).Text
                        End Select
                End Select
                ' The SIU, input and label lines are added for every detector, even when a line's
                ' text was left blank above.
                ToolStripMenuItemDetectorParams.DropDownItems.Add(LtmSIU)
                ToolStripMenuItemDetectorParams.DropDownItems.Add(LtmSiuInputLbl)
                LtmVehLbl.Text = "Label = " & pnlCtlList(Index).Text
                ToolStripMenuItemDetectorParams.DropDownItems.Add(LtmVehLbl)

                ' Volume and occupancy lines appear only for Volume/Occupancy detectors (ImageType
                ' 5).
                If pnlCtlList(Index).ImageType = 5 Then
                    LtmVehType.Text = "Volume = " & pnlCtlList(Index).Volume.ToString & " Vehicles/Hour"
                    If pnlCtlList(Index).Randomize Then LtmVehType.Text &= " (Randomized)"
                    ToolStripMenuItemDetectorParams.DropDownItems.Add(LtmVehType)
                    LtmVehOccupancy.Text = "Occupancy = " & pnlCtlList(Index).Occupancy.ToString & "%"
                    ToolStripMenuItemDetectorParams.DropDownItems.Add(LtmVehOccupancy)
                End If
        End Select
    End Sub
    ''' <summary>
    ''' The detector items are created anew on each Opening, so clearing them here stops them piling
    ''' up across repeated right-clicks.
    ''' </summary>
    Private Sub ContextMenuStripDetector_Closed(sender As Object, e As ToolStripDropDownClosedEventArgs) Handles ContextMenuStripDetector.Closed
        ToolStripMenuItemDetectorParams.DropDownItems.Clear()
    End Sub

    ''' <summary>
    ''' Closes this form; whatever FormClosing handling the form has still runs.
    ''' </summary>
    Private Sub CloseMapToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FileToolStripMenuItemCloseMap.Click
        Close()
    End Sub
    Private Sub FileToolStripMenuItemOpenMap_Click(sender As Object, e As EventArgs) Handles FileToolStripMenuItemOpenMap.Click
        ' Opening from the menu uses exactly the same path as the toolbar Open button.
        Call ToolStripButtonOpen_Click(Me, Nothing)
    End Sub
    Private Sub FileToolStripMenuItemSaveMap_Click(sender As Object, e As EventArgs) Handles FileToolStripMenuItemSaveMap.Click
        ' Saving from the menu uses exactly the same path as the toolbar Save button.
        Call ToolStripButtonSave_Click(Me, Nothing)
    End Sub
    Private Sub ContextMenuStripSignal_Closed(sender As Object, e As ToolStripDropDownClosedEventArgs) Handles ContextMenuStripSignal.Closed
        ' Emptied on close, following the same pattern as the detector submenu, so signal details
        ' do not build up between openings.
        ToolStripMenuItemSignalParams.DropDownItems.Clear()
    End Sub
    ''' <summary>
    ''' Recent items 1 to 5 read RecentMapFiles(0) to (4); the five handlers are otherwise the same.
    ''' The file is checked for existence first, so a missing file never clears the current map. It
    ''' is only reported and dropped from the list.
    ''' </summary>
    Private Sub Recent1MapToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Recent1MapToolStripMenuItem.Click
        Dim ReturnVal As DialogResult
        Dim Buf As String = Nothing

        If File.Exists(RecentMapFiles(0)) Then
            GenerateMapFile(Buf)
            'Determine if there is anything on Map
            If Buf.IndexOf("*END") - Buf.IndexOf("*ICONS") > 8 Then
                ReturnVal = MessageBox.Show("This will delete all icons on the current Map. Do you want to continue?", "New Map", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            Else
                ReturnVal = DialogResult.Yes
            End If

            If ReturnVal = DialogResult.Yes Then
                ClearMap()
                ' MapFileName is set before ProcessMapFile loads the file, so it already names the
                ' file while loading runs.
                MapFileName = RecentMapFiles(0)
                ProcessMapFile(RecentMapFiles(0))
            End If
        Else
            ReturnVal = MessageBox.Show("The file '" & RecentMapFiles(0) & "' was not found. It has been removed from this list.", "Open Map File", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' Removing the entry changes RecentMapFiles, so the recent items may point at
            ' different files afterwards.
            RecentFilename(RecentMapFiles(0), "Remove")
        End If
    End Sub
    ''' <summary>
    ''' Same as Recent1, using RecentMapFiles(1).
    ''' </summary>
    Private Sub Recent2MapToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Recent2MapToolStripMenuItem.Click
        Dim ReturnVal As DialogResult
        Dim Buf As String = Nothing

        If File.Exists(RecentMapFiles(1)) Then
            GenerateMapFile(Buf)
            'Determine if there is anything on Map
            If Buf.IndexOf("*END") - Buf.IndexOf("*ICONS") > 8 Then
                ReturnVal = MessageBox.Show("This will delete all icons on the current Map. Do you want to continue?", "New Map", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            Else
                ReturnVal = DialogResult.Yes
            End If

            If ReturnVal = DialogResult.Yes Then
                ClearMap()
                MapFileName = RecentMapFiles(1)
                ProcessMapFile(RecentMapFiles(1))
            End If
        Else
            ReturnVal = MessageBox.Show("The file '" & RecentMapFiles(1) & "' was not found. It has been removed from this list.", "Open Map File", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            RecentFilename(RecentMapFiles(1), "Remove")
        End If
    End Sub
    ''' <summary>
    ''' Same as Recent1, using RecentMapFiles(2).
    ''' </summary>
    Private Sub Recent3MapToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Recent3MapToolStripMenuItem.Click
        Dim ReturnVal As DialogResult
        Dim Buf As String = Nothing

        If File.Exists(RecentMapFiles(2)) Then
            GenerateMapFile(Buf)
            'Determine if there is anything on Map
            If Buf.IndexOf("*END") - Buf.IndexOf("*ICONS") > 8 Then
                ReturnVal = MessageBox.Show("This will delete all icons on the current Map. Do you want to continue?", "New Map", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            Else
                ReturnVal = DialogResult.Yes
            End If

            If ReturnVal = DialogResult.Yes Then
                ClearMap()
                MapFileName = RecentMapFiles(2)
                ProcessMapFile(RecentMapFiles(2))
            End If
        Else
            ReturnVal = MessageBox.Show("The file '" & RecentMapFiles(2) & "' was not found. It has been removed from this list.", "Open Map File", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            RecentFilename(RecentMapFiles(2), "Remove")
        End If
    End Sub
    ''' <summary>
    ''' Same as Recent1, using RecentMapFiles(3).
    ''' </summary>
    Private Sub Recent4MapToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Recent4MapToolStripMenuItem.Click
        Dim ReturnVal As DialogResult
        Dim Buf As String = Nothing

        If File.Exists(RecentMapFiles(3)) Then
            GenerateMapFile(Buf)
            'Determine if there is anything on Map
            If Buf.IndexOf("*END") - Buf.IndexOf("*ICONS") > 8 Then
                ReturnVal = MessageBox.Show("This will delete all icons on the current Map. Do you want to continue?", "New Map", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            Else
                ReturnVal = DialogResult.Yes
            End If

            If ReturnVal = DialogResult.Yes Then
                ClearMap()
                MapFileName = RecentMapFiles(3)
                ProcessMapFile(RecentMapFiles(3))
            End If
        Else
            ReturnVal = MessageBox.Show("The file '" & RecentMapFiles(3) & "' was not found. It has been removed from this list.", "Open Map File", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            RecentFilename(RecentMapFiles(3), "Remove")
        End If
    End Sub
    Private Sub ToolStripMenuItemEditMode_Click(sender As Object, e As EventArgs) Handles FileToolStripMenuItemEditMode.Click
        ' The menu toggle and the toolbar Edit button share a single handler, so both always give
        ' the same result.
        Call ToolStripButtonEdit_Click(Me, Nothing)
    End Sub
    Private Sub FileToolStripMenuItemNewMap_Click(sender As Object, e As EventArgs) Handles FileToolStripMenuItemNewMap.Click
        Call ToolStripButtonNewMap_Click(Me, Nothing)
    End Sub
    ''' <summary>
    ''' A control counts as selected only if its BackColor equals cSelectColor, so any control drawn
    ''' in that colour is moved too. The loop variable is an Object, so BringToFront is resolved at
    ''' run time.
    ''' </summary>
    Private Sub ToolStripButtonBring2Front_Click(sender As Object, e As EventArgs) Handles ToolStripButtonBring2Front.Click
        For Each c In Controls
            If CType(c.BackColor, Color) = cSelectColor Then c.BringToFront()
        Next
    End Sub
    ''' <summary>
    ''' Same as Recent1, using RecentMapFiles(4).
    ''' </summary>
    Private Sub Recent5MapToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Recent5MapToolStripMenuItem.Click
        Dim ReturnVal As DialogResult
        Dim Buf As String = Nothing

        If File.Exists(RecentMapFiles(4)) Then
            GenerateMapFile(Buf)
            'Determine if there is anything on Map
            If Buf.IndexOf("*END") - Buf.IndexOf("*ICONS") > 8 Then
                ReturnVal = MessageBox.Show("This will delete all icons on the current Map. Do you want to continue?", "New Map", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            Else
                ReturnVal = DialogResult.Yes
            End If

            If ReturnVal = DialogResult.Yes Then
                ClearMap()
                MapFileName = RecentMapFiles(4)
                ProcessMapFile(RecentMapFiles(4))
            End If
        Else
            ReturnVal = MessageBox.Show("The file '" & RecentMapFiles(4) & "' was not found. It has been removed from this list.", "Open Map File", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            RecentFilename(RecentMapFiles(4), "Remove")
        End If
    End Sub
    ''' <summary>
    ''' Uses the same colour test as Bring to Front. The lowercase sendtoback call still resolves at
    ''' run time because late-bound names ignore case.
    ''' </summary>
    Private Sub ToolStripButtonSend2Back_Click(sender As Object, e As EventArgs) Handles ToolStripButtonSend2Back.Click
        For Each c In Controls
            If CType(c.BackColor, Color) = cSelectColor Then c.sendtoback()
        Next
    End Sub
    Private Sub ToolStripButtonNewSignal_Click(sender As Object, e As EventArgs) Handles ToolStripButtonNewSignal.Click
        ' The flag is set before the modal dialog opens, so it is already set while the dialog
        ' runs.
        FrmMapSignalsNew = True
        FrmMapSignals.ShowDialog()
    End Sub
    ''' <summary>
    ''' Unlike opening a map, the current icons are not cleared; the file's icons are loaded on top
    ''' of them. MapFileName and the recent list now refer to the overlay file.
    ''' </summary>
    Private Sub OpenMapAsOverlayToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenMapAsOverlayToolStripMenuItem.Click
        FrmMain.OpenFileDialog1.Title = "Select a CyberCabinet Map file (.map) as Overlay"
        FrmMain.OpenFileDialog1.InitialDirectory = fDefaultDirectory
        FrmMain.OpenFileDialog1.Filter = "Map Files (*.map)|*.map|All Files (*.*)|*.*"
        FrmMain.OpenFileDialog1.FileName = ""
        If FrmMain.OpenFileDialog1.ShowDialog = DialogResult.OK Then
            MapFileName = FrmMain.OpenFileDialog1.FileName
            Call RecentFilename(MapFileName, "Add")
            ' The panel count before loading marks where the new icons begin. Example: with 12
            ' icons already present and 5 in the file, indexes 12 to 16 are selected, so the
            ' overlay can be moved as one group.
            Dim SelStart As Integer = pnlCtlList.Count
            Call ProcessMapFile(MapFileName)
            For x As Integer = SelStart To pnlCtlList.Count - 1
                SelectItem(x, True, True)
            Next
        End If
    End Sub
End Class
