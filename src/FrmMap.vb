' Keeps the recently opened map list and handles clicks and mouse moves on map items. It also
' converts between signal types, colors and display names. Each map item is a panel in pnlCtlList,
' tied to its entries in the parallel inner-panel, checkbox and timer lists by a shared Tag that
' the Get...Index helpers resolve. EditMode splits the click path. While editing, clicks change
' the selection, and a panel whose BackColor equals cSelectColor counts as selected. Outside edit
' mode, a detector's checkbox state switches its timer. Option Compare Text makes the = and Select
' Case string tests in this file ignore case.
Option Compare Text

Partial Public Class FrmMap
    Inherits System.Windows.Forms.Form

    Friend WithEvents ModifySignalParametersToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ModifyDetectorParametersToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ContextMenuStripPinned As ContextMenuStrip
    Friend WithEvents PinnedToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StatusStripMAP As StatusStrip
    Friend WithEvents ToolStripStatusCMUEnable As ToolStripStatusLabel
    Friend WithEvents ToolStripCMUFlash As ToolStripStatusLabel

    ''' <summary>
    ''' Chooses the click path in Icon_Click and decides whether the MouseMove handlers call
    ''' SetDirection at all.
    ''' </summary>
    Dim EditMode As Boolean
    ''' <summary>
    ''' Icon_Click treats a panel whose BackColor equals this color as already selected.
    ''' </summary>
    Dim cSelectColor As Color
    ''' <summary>
    ''' Map item panels, reached through GetPnlIndex on a Tag; the lists below are reached by the
    ''' same Tag through their own index helpers, so one value ties an item's panel, checkbox and
    ''' timer together.
    ''' </summary>
    Dim pnlCtlList As List(Of BasePanel)
    Dim pnlBCtlList As List(Of Panel)
    Dim chkCtlList As List(Of CheckBox)
    Dim tmrCtlList As List(Of VOtimer)
    ''' <summary>
    ''' Colors a detector checkbox takes outside edit mode, the Active pair when it is checked and
    ''' the other pair when it is not.
    ''' </summary>
    Dim cDetectorChkColorActive As Color
    Dim cDetectorChkColor As Color
    Dim cDetectorChkText As Color
    Dim cDetectorChkTextActive As Color
    ''' <summary>
    ''' Icon_Click deactivates it when an already selected detector is clicked in edit mode.
    ''' </summary>
    Dim toolTipDetector As ToolTip

    ''' <summary>
    ''' Keeps RecentMapFiles at five names or fewer, newest last, then rebuilds the five recent-file
    ''' menu items and their settings from it. Action is matched without case. An empty name, or an
    ''' Action that is neither value, leaves the list unchanged but still refreshes the menu, and
    ''' the result is True in every case.
    ''' </summary>
    Public Function RecentFilename(ByVal fFileName As String, ByVal Action As String) As Boolean
        Dim sLocal As String
        Dim bAdd As Boolean

        bAdd = True
        Select Case Action
            Case "Add"      ' Add the filename to the recent files list if it is not there already
                If Len(fFileName) > 0 Then
                    For Each sLocal In RecentMapFiles
                        ' This is a case-insensitive equality test. Only an existing entry equal
                        ' to fFileName blocks the add.
                        If String.Equals(sLocal, fFileName, StringComparison.OrdinalIgnoreCase) Then
                            bAdd = False
                            Exit For
                        End If
                    Next
                    If bAdd Then
                        RecentMapFiles.Add(fFileName)
                        ' Appending a sixth name drops the oldest at index 0; with A to E stored,
                        ' adding F gives six entries, and removing index 0 leaves B, C, D, E, F.
                        If RecentMapFiles.Count > 5 Then
                            RecentMapFiles.RemoveAt(0)
                        End If
                    End If
                Else
                    Exit Select
                End If
            Case "Remove"   ' Remove the filename from the recent list if it is in the list
                If Len(fFileName) > 0 Then
                    For Each sLocal In RecentMapFiles
                        If InStr(sLocal, fFileName, CompareMethod.Text) Then
                            bAdd = True
                            Exit For
                        End If
                    Next
                    ' The list's own Remove decides whether anything was removed, and the setting
                    ' reset below runs only when it returns True.
                    If bAdd AndAlso RecentMapFiles.Remove(fFileName) Then
                        ' The slot just past the shorter list held its last name.
                        Select Case RecentMapFiles.Count
                            Case 0
                                My.Settings.LastRecent1MapToolStripMenuItem = "Recent-1"
                            Case 1
                                My.Settings.LastRecent2MapToolStripMenuItem = "Recent-2"
                            Case 2
                                My.Settings.LastRecent3MapToolStripMenuItem = "Recent-3"
                            Case 3
                                My.Settings.LastRecent4MapToolStripMenuItem = "Recent-4"
                            Case 4
                                My.Settings.LastRecent5MapToolStripMenuItem = "Recent-5"
                        End Select
                    End If
                Else
                    Exit Select
                End If
        End Select
        ' All five items are hidden first so that a shorter list leaves no stale entry showing.
        For iLoop As Integer = 0 To 4
            RecentMapToolStripMenuItem(iLoop).Visible = False
        Next
        ' A setting is written only for indices present in the list. The slot a removal frees was
        ' put back to its placeholder above.
        For iLoop As Integer = 0 To RecentMapFiles.Count - 1
            ' Menu item i always mirrors list entry i, and the matching numbered setting is saved
            ' from the item's text.
            RecentMapToolStripMenuItem(iLoop).Text = RecentMapFiles(iLoop)
            RecentMapToolStripMenuItem(iLoop).Visible = True
            Select Case iLoop
                Case 0
                    My.Settings.LastRecent1MapToolStripMenuItem = RecentMapToolStripMenuItem(iLoop).Text
                Case 1
                    My.Settings.LastRecent2MapToolStripMenuItem = RecentMapToolStripMenuItem(iLoop).Text
                Case 2
                    My.Settings.LastRecent3MapToolStripMenuItem = RecentMapToolStripMenuItem(iLoop).Text
                Case 3
                    My.Settings.LastRecent4MapToolStripMenuItem = RecentMapToolStripMenuItem(iLoop).Text
                Case 4
                    My.Settings.LastRecent5MapToolStripMenuItem = RecentMapToolStripMenuItem(iLoop).Text
            End Select
        Next
        Return True
    End Function

    ''' <summary>
    ''' Shared mouse handler for a map item and the controls on it. It resolves the clicked control
    ''' to its owning panel through the Tag, then either changes the selection in edit mode or
    ''' drives a detector's timer from its checkbox. The branch comes from the panel name's text
    ''' before its first underscore, so "pnlDetector_3" gives "pnlDetector".
    ''' </summary>
    Public Sub Icon_Click(sender As Object, e As MouseEventArgs)
        Dim iIndex, iChkIndex As Integer

        ' Senders that are not a pnlB panel, a checkbox or a label are cast to PictureBox.
        If Mid$(sender.Name, 1, 4) = "pnlB" Then
            iIndex = GetPnlIndex(CType(sender, Panel).Tag)
        ElseIf Mid$(sender.Name, 1, 3) = "chk" Then
            iIndex = GetPnlIndex(CType(sender, CheckBox).Tag)
        ElseIf Mid$(sender.Name, 1, 3) = "lbl" Then
            iIndex = GetPnlIndex(CType(sender, Label).Tag)
        Else
            iIndex = GetPnlIndex(CType(sender, PictureBox).Tag)
        End If
        ' A detector's checkbox shares its panel's Tag, whichever of its parts was clicked.
        iChkIndex = GetChkIndex(pnlCtlList(iIndex).Tag)
        If EditMode Then
            ' Not yet selected: a plain left click replaces the selection, a Ctrl+left click adds
            ' to it, and other buttons leave the current selection as it is.
            If pnlCtlList(iIndex).BackColor <> cSelectColor Then
                If Not My.Computer.Keyboard.CtrlKeyDown AndAlso e.Button = MouseButtons.Left Then
                    DeselectAll()
                End If
                Select Case Mid$(pnlCtlList(iIndex).Name, 1, pnlCtlList(iIndex).Name.IndexOf("_"))
                    Case "pnlDetector"
                        If e.Button = MouseButtons.Left Then
                            SelectItem(iIndex)
                        End If
                        ' The detector's checkbox is cleared and raised above the panel whichever
                        ' button was pressed.
                        chkCtlList(iChkIndex).Checked = False
                        chkCtlList(iChkIndex).BringToFront()
                    Case "pnlSection2", "pnlSection3", "pnlSection4"
                        If e.Button = MouseButtons.Left Then
                            SelectItem(iIndex, True)
                        End If
                    Case "pnlLabel"
                        If e.Button = MouseButtons.Left Then
                            SelectItem(iIndex, False, True)
                        End If
                    Case "pnlPaver"
                        ' A pinned paver or photo cannot be selected by clicking it.
                        If Not pnlCtlList(iIndex).Pinned Then
                            If e.Button = MouseButtons.Left Then
                                SelectItem(iIndex, False, True)
                            End If
                        End If
                    Case "pnlPhoto"
                        If Not pnlCtlList(iIndex).Pinned Then
                            If e.Button = MouseButtons.Left Then
                                SelectItem(iIndex, False, True)
                            End If
                        End If
                    Case Else
                        If e.Button = MouseButtons.Left Then
                            SelectItem(iIndex, True, True)
                        End If
                End Select
            Else
                ' Already selected: Ctrl+left removes only this item from the selection, and any
                ' other click clears the whole selection.
                If My.Computer.Keyboard.CtrlKeyDown AndAlso e.Button = MouseButtons.Left Then
                    DeselectItem(CType(pnlCtlList(iIndex).Tag, Integer))
                Else
                    DeselectAll()
                End If
                Select Case Mid$(pnlCtlList(iIndex).Name, 1, pnlCtlList(iIndex).Name.IndexOf("_"))
                    Case "pnlDetector"
                        toolTipDetector.Active = False
                        chkCtlList(iChkIndex).Checked = False
                        chkCtlList(iChkIndex).BringToFront()
                    Case "pnlSection2", "pnlSection3", "pnlSection4"
                End Select

            End If
        Else
            ' Outside edit mode only detectors react, and the checkbox's current Checked state
            ' decides whether the timer starts or stops.
            Select Case Mid$(pnlCtlList(iIndex).Name, 1, pnlCtlList(iIndex).Name.IndexOf("_"))
                Case "pnlDetector"
                    If chkCtlList(iChkIndex).Checked Then
                        chkCtlList(iChkIndex).BackColor = cDetectorChkColorActive
                        chkCtlList(iChkIndex).ForeColor = cDetectorChkTextActive
                        ' The Volume test keeps the division below from running on a zero volume;
                        ' a detector with no volume only changes color.
                        If pnlCtlList(iIndex).Volume > 0 Then
                            Dim x As Integer = GetTmrIndex(CType(pnlCtlList(iIndex).Tag, Integer))
                            ' Worked example: Volume 600 and Occupancy 10 give 36000 / 600 * 10 =
                            ' 600, so the interval becomes 600. Convert.ToInt32 rounds any
                            ' fraction to the nearest integer.
                            Dim flt As Single = 36000 / pnlCtlList(iIndex).Volume * pnlCtlList(iIndex).Occupancy ' Occupancy is a percentage, 100% = 100, so to change a % to a ratio you need to divide by 100
                            tmrCtlList(x).Interval = Convert.ToInt32(flt)
                            tmrCtlList(x).Enabled = True
                            tmrCtlList(x).Output = True
                        End If
                    Else
                        chkCtlList(iChkIndex).BackColor = cDetectorChkColor
                        chkCtlList(iChkIndex).ForeColor = cDetectorChkText
                        If pnlCtlList(iIndex).Volume > 0 Then
                            Dim x As Integer = GetTmrIndex(CType(pnlCtlList(iIndex).Tag, Integer))
                            tmrCtlList(x).Enabled = False
                            tmrCtlList(x).Output = False
                        End If
                    End If
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Unlike Paver_MouseMove, a photo passes False as the last SetDirection flag and leaves the
    ''' cursor of its inner panel untouched.
    ''' </summary>
    Private Sub Photo_MouseMove(sender As Object, e As MouseEventArgs)
        If EditMode Then
            Dim iIndex As Integer = GetPnlIndex(CType(sender, BasePanel).Tag)
            SetDirection(pnlCtlList(iIndex), True, True, True, True, False)
        End If
    End Sub

    ''' <summary>
    ''' After SetDirection, the paver's inner panel, found in pnlBCtlList by the same Tag, has its
    ''' cursor reset to the default arrow.
    ''' </summary>
    Private Sub Paver_MouseMove(sender As Object, e As MouseEventArgs)
        If EditMode Then
            Dim iIndex As Integer = GetPnlIndex(CType(sender, Panel).Tag)
            SetDirection(pnlCtlList(iIndex), True, True, True, True, True)
            pnlBCtlList(GetPnlBIndex(CType(sender, Panel).Tag)).Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' The panel's Direction picks the flags. East or West sets the first pair, and any other
    ''' direction sets the second pair. The panel is looked up again from the sender's Tag for each
    ''' use.
    ''' </summary>
    Private Sub Panel_MouseMove(sender As Object, e As MouseEventArgs)
        If EditMode Then
            If pnlCtlList(GetPnlIndex(CType(sender, BasePanel).Tag)).Direction = BasePanel.DirectionTypes.East Or pnlCtlList(GetPnlIndex(CType(sender, BasePanel).Tag)).Direction = BasePanel.DirectionTypes.West Then
                SetDirection(pnlCtlList(GetPnlIndex(CType(sender, BasePanel).Tag)), True, True, False, False, False)
            Else
                SetDirection(pnlCtlList(GetPnlIndex(CType(sender, BasePanel).Tag)), False, False, True, True, False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Maps a display name back to its SignalType, matching without case. A name with no case here,
    ''' including the two TS2 Mode G/H names that GetSignalName returns, reaches the end of the
    ''' function and yields SignalType's zero value.
    ''' </summary>
    Public Function GetSignalType(ByVal sSignalName As String) As SignalType
        Select Case sSignalName
            Case "Thru Ball"
                Return SignalType.cBall
            Case "Protected Left Turn"
                Return SignalType.cLeftArrow
            Case "Pedestrian"
                Return SignalType.cPed
            Case "FYA Left Turn"
                Return SignalType.cFyaLOlp
            Case "FYA Right Turn"
                Return SignalType.cFyaROlp
            Case "Permissive FYA Left Turn"
                Return SignalType.cFyaLPerm
            Case "Permissive FYA Right Turn"
                Return SignalType.cFyaRPerm
            Case "Protected Right Turn"
                Return SignalType.cRightArrow
            Case "Prot-Perm Left Turn"
                Return SignalType.cPPLT
            Case "Prot-Perm Right Turn"
                Return SignalType.cPPRT
            Case "Protected FYA Left Turn"
                Return SignalType.cFyaLGa
            Case "Protected FYA Right Turn"
                Return SignalType.cFyaRGa
            Case "Transit-2"
                Return SignalType.cTransit2
            Case "Transit-3"
                Return SignalType.cTransit3
            Case "Bike-3"
                Return SignalType.cBike3
            Case "Not Used"
                Return SignalType.cNotUsed
            Case "Beacon-Red Driver"
                Return SignalType.cBeaconRdriver
            Case "Beacon-Yellow Driver"
                Return SignalType.cBeaconYdriver
            Case "Beacon-Green Driver"
                Return SignalType.cBeaconGdriver
            Case "Beacon-Red & Yellow Drivers"
                Return SignalType.cBeaconRYdriver
            Case "Beacon-Red & Green Drivers"
                Return SignalType.cBeaconRGdriver
            Case "Beacon-Yellow & Green Drivers"
                Return SignalType.cBeaconYGdriver
            Case "Beacon-Red & Yellow & Green Drivers"
                Return SignalType.cBeaconRYGdriver
            Case Else
        End Select
    End Function


    ''' <summary>
    ''' Returns the display word for a signal color, or an empty string for any value outside the
    ''' five listed.
    ''' </summary>
    Public Function GetColorName(ByVal cSignalColor As SignalColors) As String
        Select Case cSignalColor
            Case SignalColors.cRed
                Return "Red"
            Case SignalColors.cYellow
                Return "Yellow"
            Case SignalColors.cGreen
                Return "Green"
            Case SignalColors.cBlue
                Return "Blue"
            Case SignalColors.cWhite
                Return "White"
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Gives the reverse of GetSignalType's mapping, plus the two TS2 Mode G/H types. An unlisted
    ''' value is written to the console as its underlying number and returns an empty string.
    ''' </summary>
    Public Function GetSignalName(ByVal cSignalType As SignalType) As String
        Select Case cSignalType
            Case SignalType.cBall
                Return "Thru Ball"
            Case SignalType.cLeftArrow
                Return "Protected Left Turn"
            Case SignalType.cPed
                Return "Pedestrian"
            Case SignalType.cFyaLOlp
                Return "FYA Left Turn"
            Case SignalType.cFyaROlp
                Return "FYA Right Turn"
            Case SignalType.cFyaLPerm
                Return "Permissive FYA Left Turn"
            Case SignalType.cFyaRPerm
                Return "Permissive FYA Right Turn"
            Case SignalType.cRightArrow
                Return "Protected Right Turn"
            Case SignalType.cPPLT
                Return "Prot-Perm Left Turn"
            Case SignalType.cPPRT
                Return "Prot-Perm Right Turn"
            Case SignalType.cFyaLGa
                Return "Protected FYA Left Turn"
            Case SignalType.cFyaRGa
                Return "Protected FYA Right Turn"
            Case SignalType.cTransit2
                Return "Transit-2"
            Case SignalType.cTransit3
                Return "Transit-3"
            Case SignalType.cBike3
                Return "Bike-3"
            Case SignalType.cNotUsed
                Return "Not Used"
            Case SignalType.cBeaconRdriver
                Return "Beacon-Red Driver"
            Case SignalType.cBeaconYdriver
                Return "Beacon-Yellow Driver"
            Case SignalType.cBeaconGdriver
                Return "Beacon-Green Driver"
            Case SignalType.cBeaconRGdriver
                Return "Beacon-Red & Green Drivers"
            Case SignalType.cBeaconRYdriver
                Return "Beacon-Red & Yellow Drivers"
            Case SignalType.cBeaconYGdriver
                Return "Beacon-Yellow & Green Drivers"
            Case SignalType.cBeaconRYGdriver
                Return "Beacon-Red & Yellow & Green Drivers"
            Case SignalType.cFyaPermLeftModeGH
                Return "Permissive FYA Left Turn (TS2 Mode G/H)"
            Case SignalType.cFyaProtLeftModeGH
                Return "Protected FYA Left Turn (TS2 Mode G/H)"
            Case Else
                Console.WriteLine("cSignalType Is Not a valid Enum (" & CStr(cSignalType) & ")")
                Return ""
        End Select
    End Function

End Class
