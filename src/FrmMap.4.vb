' Runs the intersection map window. On load it centres the form, restores the recent-file menu and
' chooses the colour theme. It switches the window between edit mode (items can be placed, resized
' and dragged) and run mode (editing locked, scan timer running), and it handles selecting,
' resizing, snapping and dragging map items. Each map item is an outer panel in pnlCtlList, with a
' base panel in pnlBCtlList inside it and optional picture and checkbox controls; the Get*Index
' helpers find them all through the control's shared Tag. Mouse-down handlers save the grab offset
' in the shared x and y, and Pic_MouseMove uses that offset to drag. Option Compare Text makes the
' =, <> and Select Case name tests case-insensitive, and Option Strict Off allows the late-bound
' sender.Tag and pnlCtl.Name calls.
Option Compare Text
Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Runtime.InteropServices

Partial Public Class FrmMap
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Centres the window on the screen that holds the main form's direct-control group, restores
    ''' up to five recent map entries, then applies the mode and theme.
    ''' </summary>
    Private Sub FrmMap_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim activeScreen As Screen
        activeScreen = Screen.FromControl(FrmMain.grpSiuDirectControls)
        ' Worked example: a screen spanning 0 to 1920 with an 800-pixel-wide form gives 0 + 960 -
        ' 400 = 560. The Double values are implicitly converted to Integer when the Point is
        ' built.
        Dim iLeft As Double = activeScreen.Bounds.Left +
          ((activeScreen.Bounds.Right - activeScreen.Bounds.Left) / 2) - (Me.Width / 2)
        Dim iTop As Double = activeScreen.Bounds.Top +
          ((activeScreen.Bounds.Bottom - activeScreen.Bounds.Top) / 2) - (Me.Height / 2)
        Me.StartPosition = FormStartPosition.Manual
        Me.Location = New Point(iLeft, iTop)

        sInitialMapData = cInitialMapData
        MapCabinetModel = CabinetModel 'a map not read from a file is of the project's type

        Me.BringToFront()

        'insert five recent map files
        RecentMapFiles.Clear()
        ' A setting equal to its placeholder text ("Recent-1" and so on) marks an empty slot, so
        ' that menu item stays hidden and nothing is added to RecentMapFiles. The comparison
        ' ignores case under Option Compare Text.
        Recent1MapToolStripMenuItem.Text = My.Settings.LastRecent1MapToolStripMenuItem
        If Recent1MapToolStripMenuItem.Text <> "Recent-1" Then
            Recent1MapToolStripMenuItem.Visible = True
            RecentFilename(Recent1MapToolStripMenuItem.Text, "Add")
        End If

        Recent2MapToolStripMenuItem.Text = My.Settings.LastRecent2MapToolStripMenuItem
        If Recent2MapToolStripMenuItem.Text <> "Recent-2" Then
            Recent2MapToolStripMenuItem.Visible = True
            RecentFilename(Recent2MapToolStripMenuItem.Text, "Add")
        End If

        Recent3MapToolStripMenuItem.Text = My.Settings.LastRecent3MapToolStripMenuItem
        If Recent3MapToolStripMenuItem.Text <> "Recent-3" Then
            Recent3MapToolStripMenuItem.Visible = True
            RecentFilename(Recent3MapToolStripMenuItem.Text, "Add")

        End If

        Recent4MapToolStripMenuItem.Text = My.Settings.LastRecent4MapToolStripMenuItem
        If Recent4MapToolStripMenuItem.Text <> "Recent-4" Then
            Recent4MapToolStripMenuItem.Visible = True
            RecentFilename(Recent4MapToolStripMenuItem.Text, "Add")
        End If

        Recent5MapToolStripMenuItem.Text = My.Settings.LastRecent5MapToolStripMenuItem
        If Recent5MapToolStripMenuItem.Text <> "Recent-5" Then
            Recent5MapToolStripMenuItem.Visible = True
            RecentFilename(Recent5MapToolStripMenuItem.Text, "Add")
        End If
        ' Flips EditMode once so that the complete enable/disable set, the title and the timer
        ' state for the resulting mode are all applied.
        ToolStripButtonEdit_Click(Me, Nothing)
        BackgroundMode(My.Settings.LastBackgroundMode)

    End Sub
    ''' <summary>
    ''' Picks the theme from the saved LastBackgroundMode setting. True gives a ControlDark form
    ''' behind Control-coloured strips; otherwise each colour is one shade darker.
    ''' </summary>
    Sub BackgroundMode(ByVal LightMode As Boolean)
        If My.Settings.LastBackgroundMode = True Then
            BackColor = SystemColors.ControlDark
            ToolStripMap.BackColor = SystemColors.Control
            MenuStripMap.BackColor = SystemColors.Control
        Else
            BackColor = SystemColors.ControlDarkDark
            ToolStripMap.BackColor = SystemColors.ControlDark
            MenuStripMap.BackColor = SystemColors.ControlDark
        End If

    End Sub
    ''' <summary>
    ''' Toggles between edit and run mode. Each branch sets every toolbar button, the file menu, the
    ''' recent entries, the detector tooltip and the scan timer, so the two branches must be kept in
    ''' step when controls are added.
    ''' </summary>
    Private Sub ToolStripButtonEdit_Click(sender As Object, e As EventArgs) Handles ToolStripButtonEdit.Click
        Dim i As Integer
        If EditMode = True Then
            'need to deselect all items
            DeselectAll()
            EditMode = False
            Me.Text = "Intersection Map     Run Mode Active | Project: " & Path.GetFileNameWithoutExtension(ProjectFileName) & " | Map: " & Path.GetFileNameWithoutExtension(MapFileName) & " | "
            ToolStripButtonEdit.Image = My.Resources.Resources.editOff40x40
            ToolStripButtonEdit.Text = "Run Mode"

            ToolStripButtonNewMap.Enabled = False
            ToolStripButtonOpen.Enabled = False
            ToolStripButtonSave.Enabled = False
            ToolStripButtonRotate.Enabled = False
            ToolStripButtonDelete.Enabled = False
            ToolStripButtonDuplicate.Enabled = False
            ToolStripButtonSend2Back.Enabled = False
            ToolStripButtonBring2Front.Enabled = False

            ToolStripButtonNewLane.Enabled = False
            ToolStripButtonNewDivider.Enabled = False
            ToolStripButtonNewPaver.Enabled = False
            ToolStripButtonNewLabel.Enabled = False
            ToolStripButtonNewDetector.Enabled = False
            ToolStripButtonNewSignal.Enabled = False
            ToolStripButtonNewPhoto.Enabled = False

            FileToolStripMenuItemOpenMap.Enabled = False
            FileToolStripMenuItemSaveMap.Enabled = False
            FileToolStripMenuItemNewMap.Enabled = False
            Recent1MapToolStripMenuItem.Enabled = False
            Recent2MapToolStripMenuItem.Enabled = False
            Recent3MapToolStripMenuItem.Enabled = False
            Recent4MapToolStripMenuItem.Enabled = False
            Recent5MapToolStripMenuItem.Enabled = False
            toolTipDetector.Active = False
            ' The scan timer runs only in run mode. Edit mode stops it below.
            TimerScanMap.Enabled = True
            ' A cabinet-type mismatch only raises a warning; the switch to run mode still
            ' completes.
            If (MapCabinetModel <> CabinetModel) Then MsgBox("Map File Cabinet Type (" & MapCabinetModel & ") is different than current project Cabinet Type (" & CabinetModel & ")." & vbCrLf & "Load a Map file that is consistent with the Project Cabinet Type." & vbCrLf & "Errors may occur If Run Is selected before fixing this.", MsgBoxStyle.Critical, "Map Configuration Error")
        Else
            EditMode = True
            Me.Text = "Intersection Map   " & MapFileName
            ToolStripButtonEdit.Image = My.Resources.Resources.edit40x40
            ToolStripButtonEdit.Text = "Edit Mode"

            ToolStripButtonNewMap.Enabled = True
            ToolStripButtonOpen.Enabled = True
            ToolStripButtonSave.Enabled = True
            ToolStripButtonRotate.Enabled = True
            ToolStripButtonDelete.Enabled = True
            ToolStripButtonDuplicate.Enabled = True
            ToolStripButtonSend2Back.Enabled = True
            ToolStripButtonBring2Front.Enabled = True

            ToolStripButtonNewLane.Enabled = True
            ToolStripButtonNewDivider.Enabled = True
            ToolStripButtonNewPaver.Enabled = True
            ToolStripButtonNewLabel.Enabled = True
            ToolStripButtonNewDetector.Enabled = True
            ToolStripButtonNewSignal.Enabled = True
            ToolStripButtonNewPhoto.Enabled = True

            FileToolStripMenuItemOpenMap.Enabled = True
            FileToolStripMenuItemSaveMap.Enabled = True
            FileToolStripMenuItemNewMap.Enabled = True
            Recent1MapToolStripMenuItem.Enabled = True
            Recent2MapToolStripMenuItem.Enabled = True
            Recent3MapToolStripMenuItem.Enabled = True
            Recent4MapToolStripMenuItem.Enabled = True
            Recent5MapToolStripMenuItem.Enabled = True
            toolTipDetector.Active = True
            TimerScanMap.Enabled = False
            ' The timer is disabled first, so this direct tick runs once with scanning already
            ' off.
            TimerScanMap_Tick(Me, Nothing) 'clears the detector calls

            'Stop the lamp timers

            If tmrCtlList.Count > 0 Then
                For i = 0 To tmrCtlList.Count - 1
                    tmrCtlList(i).Enabled = False
                Next
                'Reset the detector check boxes
                Dim pnlCtl As Object

                For Each pnlCtl In Me.Controls
                    ' IndexOf > 0 requires an underscore after the first character, and Mid then
                    ' takes the text before it. For example, "pnlDetector_3" gives IndexOf 11 and
                    ' the prefix "pnlDetector".
                    If pnlCtl.Name.IndexOf("_") > 0 Then
                        If Mid(pnlCtl.Name, 1, pnlCtl.Name.IndexOf("_")) = "pnlDetector" Then
                            ' Only detectors with a non-zero Volume get their checkbox colours and
                            ' check state reset.
                            If pnlCtlList(GetPnlIndex(pnlCtl.tag)).Volume <> 0 Then
                                chkCtlList(GetChkIndex(pnlCtl.tag)).BackColor = cDetectorChkColor
                                chkCtlList(GetChkIndex(pnlCtl.tag)).ForeColor = cDetectorChkText
                                chkCtlList(GetChkIndex(pnlCtl.tag)).Checked = False
                            End If
                        End If
                    End If
                Next
            End If
        End If
    End Sub
    ''' <summary>
    ''' Marks one item as selected and draws its frame. The optional flags enable Rotate and
    ''' Duplicate only when the caller allows them; this method never disables them.
    ''' </summary>
    Public Sub SelectItem(ByVal pnlIndex As Integer, Optional ByVal itemRotate As Boolean = False, Optional ByVal itemDuplicate As Boolean = False)
        Dim pnlBIndex As Integer
        If pnlCtlList(pnlIndex).Selected Then Exit Sub
        pnlCtlList(pnlIndex).BackColor = cSelectColor
        pnlCtlList(pnlIndex).Selected = True
        pnlBIndex = GetPnlBIndex(pnlCtlList(pnlIndex).Tag)

        ' The base panel shrinks inside its outer panel so a strip of the selection color shows
        ' around it. Most items get 4 pixels on each side, dividers get 4 at the ends and 1 along
        ' the sides, and detectors get no frame. Deselecting must undo these exact amounts, so an
        ' item already selected is left as it is.
        Select Case Mid(pnlCtlList(pnlIndex).Name, 1, pnlCtlList(pnlIndex).Name.IndexOf("_"))
            Case "pnlDetector"
            Case "pnlDivider"
                If pnlCtlList(pnlIndex).Direction = BasePanel.DirectionTypes.East Or pnlCtlList(pnlIndex).Direction = BasePanel.DirectionTypes.West Then
                    pnlBCtlList(pnlBIndex).Height -= 2
                    pnlBCtlList(pnlBIndex).Width -= 8
                    pnlBCtlList(pnlBIndex).Top += 1
                    pnlBCtlList(pnlBIndex).Left += 4
                Else
                    pnlBCtlList(pnlBIndex).Width -= 2
                    pnlBCtlList(pnlBIndex).Height -= 8
                    pnlBCtlList(pnlBIndex).Left += 1
                    pnlBCtlList(pnlBIndex).Top += 4
                End If

            Case Else
                pnlBCtlList(pnlBIndex).Width -= 8
                pnlBCtlList(pnlBIndex).Height -= 8
                pnlBCtlList(pnlBIndex).Top += 4
                pnlBCtlList(pnlBIndex).Left += 4
        End Select

        ' A zero X and Y means no anchor is recorded yet, so the bounds of the first item selected
        ' become the anchor for the rest of the selection.
        If SelectFirstIconX = 0 And SelectFirstIconY = 0 Then
            SelectFirstIconX = pnlCtlList(pnlIndex).Left
            SelectFirstIconY = pnlCtlList(pnlIndex).Top
            SelectFirstIconW = pnlCtlList(pnlIndex).Width
            SelectFirstIconH = pnlCtlList(pnlIndex).Height
        End If

        If itemRotate Then ToolStripButtonRotate.Enabled = True
        If itemDuplicate Then ToolStripButtonDuplicate.Enabled = True
        ' Bring-to-front, send-to-back and delete are enabled for every selected item, whatever
        ' its kind.
        ToolStripButtonBring2Front.Enabled = True
        ToolStripButtonSend2Back.Enabled = True
        ToolStripButtonDelete.Enabled = True

    End Sub
    ''' <summary>
    ''' Saves the cursor's offset from the item's outer panel in the shared x and y. Pic_MouseMove
    ''' subtracts the same offset, so the point that was grabbed stays under the cursor.
    ''' </summary>
    Private Sub Chk_MouseDown(sender As Object, e As MouseEventArgs)

        Dim pnlIndex As Integer
        pnlIndex = GetPnlIndex(CType(sender, CheckBox).Tag)
        x = MousePosition.X - pnlCtlList(pnlIndex).Location.X
        y = MousePosition.Y - pnlCtlList(pnlIndex).Location.Y
    End Sub

    ''' <summary>
    ''' Does the same offset capture as Chk_MouseDown, for a label inside an item.
    ''' </summary>
    Private Sub Label_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        Dim pnlIndex As Integer
        pnlIndex = GetPnlIndex(CType(sender, Label).Tag)
        x = MousePosition.X - pnlCtlList(pnlIndex).Location.X
        y = MousePosition.Y - pnlCtlList(pnlIndex).Location.Y

    End Sub
    ''' <summary>
    ''' Returns the amount to add, not the snapped value. The cut-off is a fixed remainder of 4.
    ''' With a grid step of 10, 23 gives -3 (down to 20) and 27 gives +3 (up to 30). A negative
    ''' value gives a remainder of 0 or less, so it always moves toward the grid line nearer zero:
    ''' -7 gives +7.
    ''' </summary>
    Private Function RoundGrid(ByVal value As Integer)
        'Offset that moves the value onto the nearest grid line
        If (value Mod cGrid > 4) Then
            Return cGrid - (value Mod cGrid)

        Else
            Return -(value Mod cGrid)
        End If

    End Function


    ''' <summary>
    ''' After the resize, keeps the photo's aspect ratio. The outer panel stays 8 pixels larger than
    ''' the picture, which leaves a 4-pixel frame on each side.
    ''' </summary>
    Private Sub Photo_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If EditMode = True Then
            'First resize the control
            Dim pnlIndex As Integer
            Dim picIndex As Integer
            Dim baseIndex As Integer
            pnlIndex = GetPnlIndex(sender.Tag)
            picIndex = GetPicIndex(sender.Tag)
            baseIndex = GetPnlBIndex(sender.Tag)

            ResizeControl(pnlCtlList(pnlIndex), ResizeDir(pnlCtlList(pnlIndex)))

            Select Case ResizeDir(pnlCtlList(pnlIndex))
                Case ResizeDirection.TopLeft, ResizeDirection.BottomRight
                    'Do nothing
                Case ResizeDirection.Left, ResizeDirection.Right
                    Dim Ratio As Single

                    ' Width drives height. For a 400x200 image the ratio is 2, so a panel width of
                    ' 208 gives a 200x100 picture and an outer panel height of 108.
                    Ratio = CSng(picCtlList(picIndex).Image.Width) / CSng(picCtlList(picIndex).Image.Height)
                    picCtlList(picIndex).Width = pnlCtlList(pnlIndex).Width - 8
                    picCtlList(picIndex).Height = CSng(picCtlList(picIndex).Width / Ratio)
                    pnlBCtlList(baseIndex).Width = picCtlList(picIndex).Width
                    pnlBCtlList(baseIndex).Height = picCtlList(picIndex).Height


                    pnlCtlList(pnlIndex).Height = pnlBCtlList(baseIndex).Height + 8

                Case Else
                    Dim Ratio As Single

                    ' Height drives width. With the same ratio of 2, a panel height of 108 gives a
                    ' 100-pixel-tall picture, a 200-pixel width and an outer panel width of 208.
                    Ratio = CSng(picCtlList(picIndex).Image.Width) / CSng(picCtlList(picIndex).Image.Height)
                    picCtlList(picIndex).Height = pnlCtlList(pnlIndex).Height - 8
                    picCtlList(picIndex).Width = CInt(picCtlList(picIndex).Height * Ratio)
                    pnlBCtlList(baseIndex).Width = picCtlList(picIndex).Width
                    pnlBCtlList(baseIndex).Height = picCtlList(picIndex).Height


                    pnlCtlList(pnlIndex).Width = pnlBCtlList(baseIndex).Width + 8
            End Select
        End If

    End Sub
    ''' <summary>
    ''' Resizes the item, snaps all four edges of the outer panel to the grid, then fits the base
    ''' panel inside it.
    ''' </summary>
    Private Sub Paver_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        'This will refine the placement of the control so that the grid lines fall in the middle of the pic
        If EditMode = True Then

            Dim pnlIndex As Integer

            pnlIndex = GetPnlIndex(sender.Tag)
            'First resize the control
            ResizeControl(pnlCtlList(pnlIndex), ResizeDir(pnlCtlList(pnlIndex)))

            'Snap the panel to the grid and size the base to the panel
            pnlCtlList(pnlIndex).Width += RoundGrid(pnlCtlList(pnlIndex).Width)
            pnlCtlList(pnlIndex).Height += RoundGrid(pnlCtlList(pnlIndex).Height)
            pnlCtlList(pnlIndex).Top += RoundGrid(pnlCtlList(pnlIndex).Top)
            pnlCtlList(pnlIndex).Left += RoundGrid(pnlCtlList(pnlIndex).Left)

            Dim baseIndex As Integer
            baseIndex = GetPnlBIndex(sender.Tag)
            ' The base panel is 8 pixels smaller in each direction, matching the 4-pixel selection
            ' frame that SelectItem draws for these items.
            pnlBCtlList(baseIndex).Width = pnlCtlList(pnlIndex).Width - 8
            pnlBCtlList(baseIndex).Height = pnlCtlList(pnlIndex).Height - 8

            ' A photo handled here is stretched to the base size, so its aspect ratio is not kept.
            If Mid(pnlCtlList(pnlIndex).Name, 1, pnlCtlList(pnlIndex).Name.IndexOf("_")) = "pnlPhoto" Then
                Dim picIndex As Integer
                picIndex = GetPicIndex(sender.Tag)
                picCtlList(picIndex).Width = pnlBCtlList(baseIndex).Width
                picCtlList(picIndex).Height = pnlBCtlList(baseIndex).Height
            End If
        End If
    End Sub
    ''' <summary>
    ''' Resizes and grid-snaps a lane or divider, refits its base panel, and realigns its picture to
    ''' match the item's direction.
    ''' </summary>
    Private Sub Panel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If EditMode = True Then
            Dim pnlCtlIndex As Integer
            Dim pnlBIndex As Integer
            Dim picIndex As Integer
            pnlCtlIndex = GetPnlIndex(sender.Tag)
            picIndex = GetPicIndex(sender.Tag)
            pnlBIndex = GetPnlBIndex(sender.Tag)

            'First resize the control
            ResizeControl(pnlCtlList(pnlCtlIndex), ResizeDir(pnlCtlList(pnlCtlIndex)))

            'Snap the panel to the grid and size the base to the panel
            pnlCtlList(pnlCtlIndex).Width += RoundGrid(pnlCtlList(pnlCtlIndex).Width)
            pnlCtlList(pnlCtlIndex).Height += RoundGrid(pnlCtlList(pnlCtlIndex).Height)
            pnlCtlList(pnlCtlIndex).Top += RoundGrid(pnlCtlList(pnlCtlIndex).Top)
            pnlCtlList(pnlCtlIndex).Left += RoundGrid(pnlCtlList(pnlCtlIndex).Left)

            ' A divider's frame is 1 pixel across it (SelectItem), a lane's 4 pixels all round.
            Dim Across As Integer = If(pnlCtlList(pnlCtlIndex).Name.StartsWith("pnlDivider_"), 2, 8)
            Dim EastWest As Boolean = pnlCtlList(pnlCtlIndex).Direction = BasePanel.DirectionTypes.East Or pnlCtlList(pnlCtlIndex).Direction = BasePanel.DirectionTypes.West
            ' Example: an East divider with a 100x20 outer panel gets a 92x18 base panel; a North
            ' lane with a 40x100 outer panel gets a 32x92 base panel.
            pnlBCtlList(pnlBIndex).Width = pnlCtlList(pnlCtlIndex).Width - If(EastWest, 8, Across)
            pnlBCtlList(pnlBIndex).Height = pnlCtlList(pnlCtlIndex).Height - If(EastWest, Across, 8)

            ' East and South items keep their picture flush with the right or bottom edge of the
            ' base panel. North and West items leave the picture where it is.
            Select Case pnlCtlList(pnlCtlIndex).Direction
                Case BasePanel.DirectionTypes.North
                Case BasePanel.DirectionTypes.East

                    picCtlList(picIndex).Left = pnlBCtlList(pnlBIndex).Width - picCtlList(picIndex).Width
                Case BasePanel.DirectionTypes.South
                    picCtlList(picIndex).Top = pnlBCtlList(pnlBIndex).Height - picCtlList(picIndex).Height
                Case BasePanel.DirectionTypes.West
            End Select
        End If

    End Sub
    ''' <summary>
    ''' The sender is either a base panel (its name starts "pnlB") or a picture box. Both carry the
    ''' outer item's Tag, so the offset is measured against the outer panel.
    ''' </summary>
    Private Sub Pic_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim pnlIndex As Integer
        If Mid(sender.Name, 1, 4) = "pnlB" Then
            pnlIndex = GetPnlIndex(CType(sender, Panel).Tag)
        Else
            pnlIndex = GetPnlIndex(CType(sender, PictureBox).Tag)
        End If
        x = MousePosition.X - pnlCtlList(pnlIndex).Location.X
        y = MousePosition.Y - pnlCtlList(pnlIndex).Location.Y
    End Sub
    ''' <summary>
    ''' Drags the grabbed item, and every other selected item with it, in grid steps. The sender's
    ''' type is worked out from its name prefix before its Tag is read.
    ''' </summary>
    Private Sub Pic_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim pnlIndex As Integer
        If Mid(sender.Name, 1, 4) = "pnlB" Then
            pnlIndex = GetPnlIndex(CType(sender, Panel).Tag)
        ElseIf Mid(sender.Name, 1, 3) = "lbl" Then
            pnlIndex = GetPnlIndex(CType(sender, Label).Tag)
        ElseIf Mid(sender.Name, 1, 3) = "chk" Then
            pnlIndex = GetPnlIndex(CType(sender, CheckBox).Tag)
        Else
            pnlIndex = GetPnlIndex(CType(sender, PictureBox).Tag)
            picCtlList(GetPicIndex(CType(sender, PictureBox).Tag)).Cursor = Windows.Forms.Cursors.Default
        End If

        If EditMode = True Then
            ' An item counts as selected here when its BackColor equals cSelectColor, the colour
            ' SelectItem sets.
            If e.Button = System.Windows.Forms.MouseButtons.Left AndAlso pnlCtlList(pnlIndex).BackColor = cSelectColor Then
                Dim tleft As Integer
                Dim ttop As Integer
                tleft = pnlCtlList(pnlIndex).Left
                ttop = pnlCtlList(pnlIndex).Top

                ' Subtracting the offset saved on mouse-down keeps the panel at the same spot
                ' relative to the cursor. The result is clamped below the toolbar and then snapped
                ' to the grid.
                Newpoint = MousePosition
                Newpoint.X -= x
                Newpoint.Y -= y
                If Newpoint.Y < (ToolStripMap.Top + ToolStripMap.Height) Then Newpoint.Y = ToolStripMap.Top + ToolStripMap.Height
                Newpoint.X += RoundGrid(Newpoint.X)
                Newpoint.Y += RoundGrid(Newpoint.Y)
                ' These item kinds get a fixed nudge after snapping: 5 pixels for the section
                ' panels and 3 for "chkDetector".
                Select Case Mid(pnlCtlList(pnlIndex).Name, 1, pnlCtlList(pnlIndex).Name.IndexOf("_"))
                    Case "pnlSection2"
                        Newpoint.X += 5
                        Newpoint.Y += 5
                    Case "pnlSection3"
                        Newpoint.X += 5
                        Newpoint.Y += 5
                    Case "pnlSection4"
                        Newpoint.X += 5
                        Newpoint.Y += 5
                    Case "chkDetector"
                        Newpoint.X += 3
                        Newpoint.Y += 3
                End Select
                pnlCtlList(pnlIndex).Location = Newpoint
                ' Each other selected panel moves by the same amount the dragged panel actually
                ' moved, measured from tleft and ttop. Because that includes the snapping, the
                ' group keeps its relative layout.
                For Each pnlctl As BasePanel In pnlCtlList
                    If pnlctl.BackColor = cSelectColor Then
                        If pnlctl.Tag <> pnlCtlList(pnlIndex).Tag Then
                            pnlctl.Left += (pnlCtlList(pnlIndex).Left - tleft)
                            pnlctl.Top += (pnlCtlList(pnlIndex).Top - ttop)
                        End If
                    End If
                Next
                ' Lets the moved panels repaint while the drag is still in progress.
                Application.DoEvents()
            End If
        End If
    End Sub
End Class
