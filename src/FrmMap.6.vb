' Toolbar and context-menu handlers on the map form delete selected map panels and reassign the
' face images of a selected signal section panel. A panel counts as selected when its BackColor
' equals cSelectColor. Its kind is read from the part of its name before the first underscore.
' Related controls are tracked in parallel lists (picCtlList, lblCtlList, chkCtlList, tmrCtlList,
' pnlBCtlList) and found by the panel's Tag through the Get*Index lookups. Deletion clears those
' list entries first, then DeleteControl removes and disposes the form control named prefix_tag.
' Option Compare Text makes the name comparisons below case-insensitive.
Option Compare Text

Partial Public Class FrmMap
    Inherits Form

#Region "Declarations"

    ''' <summary>
    ''' Public flag that the New Detector button sets to True just before opening the FrmMapDetector
    ''' dialog; nothing in this file sets it back to False.
    ''' </summary>
    Public FrmMapDetectorsNew As Boolean
#End Region

#Region "Context Menu"
    Private Sub ToolStripButtonDelete_Click(sender As Object, e As EventArgs) Handles ToolStripButtonDelete.Click
        ' Tags are gathered in a first pass so the second pass can remove panels from pnlCtlList
        ' without disturbing the enumeration that finds the selection.
        Dim selectedPnlTag As New List(Of Integer)

        'get list of selected panels
        For Each pnl In pnlCtlList
            ' Selection is recognised only by this back color; there is no separate selected flag.
            If pnl.BackColor = cSelectColor Then
                selectedPnlTag.Add(pnl.Tag)
            End If
        Next

        'delete each selected object
        For Each iValue As Integer In selectedPnlTag
            For Each pnl In pnlCtlList
                ' Tag is compared late-bound with the integer, and the first panel with a matching
                ' tag is the one deleted.
                If pnl.Tag = iValue Then
                    'get real name without index
                    Dim pnlName As String = Mid(pnl.Name, 1, pnl.Name.IndexOf("_"))
                    ' A prefix not listed here leaves the panel and its list entries untouched,
                    ' but the Exit For below still ends the search for this tag.
                    Select Case pnlName
                        Case "pnlLane"
                            'remove all related controls
                            picCtlList.RemoveAt(GetPicIndex(pnl.Tag))
                            pnlCtlList.Remove(pnl)
                            pnlBCtlList.RemoveAt(GetPnlBIndex(pnl.Tag))
                            'delete from cabinet layout panel
                            DeleteControl("pnlLane_" & pnl.Tag)
                        Case "pnlPaver"
                            'remove all related controls
                            picCtlList.RemoveAt(GetPicIndex(pnl.Tag))
                            pnlCtlList.Remove(pnl)
                            pnlBCtlList.RemoveAt(GetPnlBIndex(pnl.Tag))
                            'delete form cabinet layout panel
                            DeleteControl("pnlPaver_" & pnl.Tag)
                        Case "pnlPhoto"
                            'remove all related controls
                            picCtlList.RemoveAt(GetPicIndex(pnl.Tag))
                            pnlCtlList.Remove(pnl)
                            pnlBCtlList.RemoveAt(GetPnlBIndex(pnl.Tag))
                            'delete from cabinet layout panel
                            DeleteControl("pnlPhoto_" & pnl.Tag)
                        Case "pnlLabel"
                            'remove all related controls
                            lblCtlList.RemoveAt(GetLblIndex(pnl.Tag))
                            pnlCtlList.Remove(pnl)
                            pnlBCtlList.RemoveAt(GetPnlBIndex(pnl.Tag))
                            'delete from cabinet layout panel
                            DeleteControl("pnlLabel_" & pnl.Tag)
                        Case "pnlDivider"
                            'remove all related controls
                            picCtlList.RemoveAt(GetPicIndex(pnl.Tag))
                            pnlCtlList.Remove(pnl)
                            pnlBCtlList.RemoveAt(GetPnlBIndex(pnl.Tag))
                            'delete from cabinet layout panel
                            DeleteControl("pnlDivider_" & pnl.Tag)
                        Case "pnlDetector"
                            'remove all related controls
                            chkCtlList.RemoveAt(GetChkIndex(pnl.Tag))
                            ' This test reads pnlCtlList before the panel is removed below. A
                            ' tmrCtlList entry is removed only when Volume is above zero; the
                            ' chkCtlList entry is always removed.
                            If pnlCtlList(GetPnlBIndex(pnl.Tag)).Volume > 0 Then
                                tmrCtlList.RemoveAt(GetTmrIndex(pnl.Tag))
                            End If
                            pnlCtlList.Remove(pnl)
                            pnlBCtlList.RemoveAt(GetPnlBIndex(pnl.Tag))
                            'delete from cabinet layout panel
                            DeleteControl("pnlDetector_" & pnl.Tag)
                        Case "pnlSection1"
                            'remove all related controls
                            picCtlList.RemoveAt(GetPicIndex(pnl.Tag))
                            picCtlList.RemoveAt(GetPicIndex(pnl.Tag))
                            pnlCtlList.Remove(pnl)
                            pnlBCtlList.RemoveAt(GetPnlBIndex(pnl.Tag))
                            'delete from cabinet layout panel
                            DeleteControl("pnlSection1_" & pnl.Tag)
                        Case "pnlSection2"
                            'remove all related controls
                            picCtlList.RemoveAt(GetPicIndex(pnl.Tag))
                            picCtlList.RemoveAt(GetPicIndex(pnl.Tag))
                            picCtlList.RemoveAt(GetPicIndex(pnl.Tag))
                            picCtlList.RemoveAt(GetPicIndex(pnl.Tag))
                            pnlCtlList.Remove(pnl)
                            pnlBCtlList.RemoveAt(GetPnlBIndex(pnl.Tag))
                            'delete from cabinet layout panel
                            DeleteControl("pnlSection2_" & pnl.Tag)
                        Case "pnlSection3"
                            'remove all related controls
                            picCtlList.RemoveAt(GetPicIndex(pnl.Tag))
                            picCtlList.RemoveAt(GetPicIndex(pnl.Tag))
                            picCtlList.RemoveAt(GetPicIndex(pnl.Tag))
                            picCtlList.RemoveAt(GetPicIndex(pnl.Tag))
                            picCtlList.RemoveAt(GetPicIndex(pnl.Tag))
                            picCtlList.RemoveAt(GetPicIndex(pnl.Tag))
                            pnlCtlList.Remove(pnl)
                            pnlBCtlList.RemoveAt(GetPnlBIndex(pnl.Tag))
                            'delete from cabinet layout panel
                            DeleteControl("pnlSection3_" & pnl.Tag)
                        Case "pnlSection4"
                            'remove all related controls
                            picCtlList.RemoveAt(GetPicIndex(pnl.Tag))
                            picCtlList.RemoveAt(GetPicIndex(pnl.Tag))
                            picCtlList.RemoveAt(GetPicIndex(pnl.Tag))
                            picCtlList.RemoveAt(GetPicIndex(pnl.Tag))
                            picCtlList.RemoveAt(GetPicIndex(pnl.Tag))
                            picCtlList.RemoveAt(GetPicIndex(pnl.Tag))
                            picCtlList.RemoveAt(GetPicIndex(pnl.Tag))
                            picCtlList.RemoveAt(GetPicIndex(pnl.Tag))
                            pnlCtlList.Remove(pnl)
                            pnlBCtlList.RemoveAt(GetPnlBIndex(pnl.Tag))
                            'delete from cabinet layout panel
                            DeleteControl("pnlSection4_" & pnl.Tag)
                    End Select
                    ' Leaving the inner loop right after a removal is required, because continuing
                    ' a For Each over pnlCtlList after Remove would throw on the changed list.
                    Exit For
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Removes and disposes the first control in the form's Controls collection whose name equals
    ''' ctlName; if nothing matches, it does nothing.
    ''' </summary>
    Private Sub DeleteControl(ctlName As String)
        'remove pnlBase from cabinet layout panel
        For Each ctl In Controls
            If ctl.name = ctlName Then
                ' Remove only detaches the control from the form; Dispose then releases its window
                ' handle and resources.
                Controls.Remove(ctl)
                ctl.Dispose()
                ' Exiting here is necessary because the Controls collection was just modified
                ' during its own enumeration.
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Gives a selected pnlSection4 panel the cFyaLOlp face type and a matching set of left-arrow
    ''' images.
    ''' </summary>
    Private Sub FyaLOlpToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' get selected panel and change background image
        For Each pnl In Controls
            ' Only the first control with the select color is examined. If it is not a pnlSection4
            ' panel, the Exit For below ends the handler with no change, even when a later
            ' selected control would qualify.
            If pnl.BackColor = cSelectColor Then
                If Mid(pnl.Name, 1, pnl.Name.IndexOf("_")) = "pnlSection4" Then
                    'set block type
                    pnl.facetype = ModuleGlobals.SignalType.cFyaLOlp
                    'get first pic index for the pnlSection4 group
                    Dim index As Integer = GetPicIndex(pnl.Tag)
                    'reset pic images
                    picCtlList(index + 0).Image = My.Resources.RedLArrow
                    ' Slots 0 to 3 show red, yellow, YellowLFyaArrow and green left arrows, and
                    ' slots 4 to 7 get ArrowLOffgray, so all eight slots of the group are
                    ' rewritten.
                    picCtlList(index + 1).Image = My.Resources.YellowLArrow
                    picCtlList(index + 2).Image = My.Resources.YellowLFyaArrow
                    picCtlList(index + 3).Image = My.Resources.GreenLArrow
                    picCtlList(index + 4).Image = My.Resources.ArrowLOffgray
                    picCtlList(index + 5).Image = My.Resources.ArrowLOffgray
                    picCtlList(index + 6).Image = My.Resources.ArrowLOffgray
                    picCtlList(index + 7).Image = My.Resources.ArrowLOffgray
                End If
                Exit For
            End If
        Next
    End Sub

    Private Sub ToolStripButtonNewDetector_Click(sender As Object, e As EventArgs) Handles ToolStripButtonNewDetector.Click
        FrmMapDetectorsNew = True
        FrmMapDetector.ShowDialog()
    End Sub

#End Region

    ''' <summary>
    ''' Same as the left handler, but for cFyaROlp with right-arrow images.
    ''' </summary>
    Private Sub FyaROlpToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' get selected panel and change background image
        For Each pnl In Controls
            If pnl.BackColor = cSelectColor Then
                If Mid(pnl.Name, 1, pnl.Name.IndexOf("_")) = "pnlSection4" Then
                    'set block type
                    pnl.facetype = ModuleGlobals.SignalType.cFyaROlp
                    'get first pic index for the pnlSection4 group
                    Dim index As Integer = GetPicIndex(pnl.Tag)
                    'reset pic images
                    picCtlList(index + 0).Image = My.Resources.RedRArrow
                    ' Slots 0 to 3 get the lit right-arrow images and slots 4 to 7 get
                    ' RightArrowOff.
                    picCtlList(index + 1).Image = My.Resources.YellowRArrow
                    picCtlList(index + 2).Image = My.Resources.YellowRFyaArrow
                    picCtlList(index + 3).Image = My.Resources.GreenRArrow
                    picCtlList(index + 4).Image = My.Resources.RightArrowOff
                    picCtlList(index + 5).Image = My.Resources.RightArrowOff
                    picCtlList(index + 6).Image = My.Resources.RightArrowOff
                    picCtlList(index + 7).Image = My.Resources.RightArrowOff
                End If
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Gives a selected pnlSection3 panel the cBall face type. Unlike the other face handlers, it
    ''' scans pnlCtlList instead of the form's Controls.
    ''' </summary>
    Private Sub BallsToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' get selected panel and change background image
        For Each pnl In pnlCtlList
            If pnl.BackColor = cSelectColor Then
                If Mid(pnl.Name, 1, pnl.Name.IndexOf("_")) = "pnlSection3" Then
                    'set block type
                    pnl.facetype = ModuleGlobals.SignalType.cBall
                    'get first pic index for the pnlSection3 group
                    Dim index As Integer = GetPicIndex(pnl.Tag)
                    'reset pic images
                    picCtlList(index + 0).Image = My.Resources.RedBallsm
                    ' Slots 0 to 2 show red, yellow and green balls and slots 3 to 5 show
                    ' BallOffsmgray, six slots in all.
                    picCtlList(index + 1).Image = My.Resources.YellowBallsm
                    picCtlList(index + 2).Image = My.Resources.GreenBallsm
                    picCtlList(index + 3).Image = My.Resources.BallOffsmgray
                    picCtlList(index + 4).Image = My.Resources.BallOffsmgray
                    picCtlList(index + 5).Image = My.Resources.BallOffsmgray
                End If
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Gives a selected pnlSection3 panel the cLeftArrow face type. As in every face handler, only
    ''' the first selected control is considered.
    ''' </summary>
    Private Sub LeftToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' get selected panel and change background image
        For Each pnl In Controls
            If pnl.BackColor = cSelectColor Then
                If Mid(pnl.Name, 1, pnl.Name.IndexOf("_")) = "pnlSection3" Then
                    'set block type
                    pnl.facetype = ModuleGlobals.SignalType.cLeftArrow
                    'get first pic index for the pnlSection3 group
                    Dim index As Integer = GetPicIndex(pnl.Tag)
                    'reset pic images
                    picCtlList(index + 0).Image = My.Resources.RedLArrow
                    ' Red, yellow and green left arrows go in slots 0 to 2, and ArrowLOffgray
                    ' fills slots 3 to 5.
                    picCtlList(index + 1).Image = My.Resources.YellowLArrow
                    picCtlList(index + 2).Image = My.Resources.GreenLArrow
                    picCtlList(index + 3).Image = My.Resources.ArrowLOffgray
                    picCtlList(index + 4).Image = My.Resources.ArrowLOffgray
                    picCtlList(index + 5).Image = My.Resources.ArrowLOffgray
                End If
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Gives a selected pnlSection3 panel the cRightArrow face type.
    ''' </summary>
    Private Sub RightTurnToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' get selected panel and change background image
        For Each pnl In Controls
            If pnl.BackColor = cSelectColor Then
                If Mid(pnl.Name, 1, pnl.Name.IndexOf("_")) = "pnlSection3" Then
                    'set block type
                    pnl.facetype = ModuleGlobals.SignalType.cRightArrow
                    'get first pic index for the pnlSection3 group
                    Dim index As Integer = GetPicIndex(pnl.Tag)
                    'reset pic images
                    picCtlList(index + 0).Image = My.Resources.RedRArrow
                    ' Red, yellow and green right arrows go in slots 0 to 2, and ArrowROffgray
                    ' fills slots 3 to 5.
                    picCtlList(index + 1).Image = My.Resources.YellowRArrow
                    picCtlList(index + 2).Image = My.Resources.GreenRArrow
                    picCtlList(index + 3).Image = My.Resources.ArrowROffgray
                    picCtlList(index + 4).Image = My.Resources.ArrowROffgray
                    picCtlList(index + 5).Image = My.Resources.ArrowROffgray
                End If
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Gives a selected pnlSection3 panel the cFyaLPerm face type.
    ''' </summary>
    Private Sub FyaLPermToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' get selected panel and change background image
        For Each pnl In Controls
            If pnl.BackColor = cSelectColor Then
                If Mid(pnl.Name, 1, pnl.Name.IndexOf("_")) = "pnlSection3" Then
                    'set block type
                    pnl.facetype = ModuleGlobals.SignalType.cFyaLPerm
                    'get first pic index for the pnlSection3 group
                    Dim index As Integer = GetPicIndex(pnl.Tag)
                    'reset pic images
                    picCtlList(index + 0).Image = My.Resources.RedLArrow
                    ' Only three slots get lit images: red, yellow and YellowLFyaArrow, with no
                    ' green arrow. Slots 3 to 5 get ArrowLOffgray.
                    picCtlList(index + 1).Image = My.Resources.YellowLArrow
                    picCtlList(index + 2).Image = My.Resources.YellowLFyaArrow
                    picCtlList(index + 3).Image = My.Resources.ArrowLOffgray
                    picCtlList(index + 4).Image = My.Resources.ArrowLOffgray
                    picCtlList(index + 5).Image = My.Resources.ArrowLOffgray
                End If
                Exit For
            End If
        Next
    End Sub

End Class
