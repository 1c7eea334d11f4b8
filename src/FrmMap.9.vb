Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class FrmMap
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'Drag state: cursor-to-panel offset set on MouseDown, target point on MouseMove
    Dim x As Integer, y As Integer
    Dim Newpoint As Point

    ''' <summary>Map text of an empty map from "*ICONS" on, as GenerateMapFile writes it.</summary>
    Const cInitialMapData As String = "*ICONS" & vbCrLf & "*END" & vbCrLf
    'used to track changes on map
    Dim sInitialMapData As String

    ''' <summary>The detector being modified, for FrmMapDetector when FrmMapDetectorsNew is False.</summary>
    Public FrmMapDetectorsPanel As BasePanel

    Public Sub New()
        InitializeComponent()

        pnlCtlList = New List(Of BasePanel)
        pnlBCtlList = New List(Of Panel)
        picCtlList = New List(Of PictureBox)
        chkCtlList = New List(Of CheckBox)
        lblCtlList = New List(Of Label)
        tmrCtlList = New List(Of VOtimer)
        toolTipDetector = New ToolTip

        cSelectColor = Color.Red
        cNotSelectColor = Color.Transparent
        cDetectorChkColor = Color.LightGray
        cDetectorChkText = Color.Black
        cDetectorChkColorActive = Color.Lime
        cDetectorChkTextActive = Color.Black
        cLabelPnlColor = Color.White
        cLabeltextColor = Color.Black
    End Sub

    ''' <summary>The five recent-map menu items, index 0 to 4.</summary>
    ReadOnly Property RecentMapToolStripMenuItem As ToolStripMenuItem()
        Get
            Return {Recent1MapToolStripMenuItem, Recent2MapToolStripMenuItem, Recent3MapToolStripMenuItem, Recent4MapToolStripMenuItem, Recent5MapToolStripMenuItem}
        End Get
    End Property

#Region "Selection and lookups"
    ''' <summary>
    ''' Deselects every selected item, marks the first-icon bounds unset and disables the buttons
    ''' SelectItem enables.
    ''' </summary>
    Public Sub DeselectAll()
        For Each pnl As BasePanel In pnlCtlList
            If pnl.BackColor = cSelectColor Then DeselectItem(CInt(pnl.Tag))
        Next
        SelectFirstIconX = 0
        SelectFirstIconY = 0
        SelectFirstIconW = 0
        SelectFirstIconH = 0
        ToolStripButtonRotate.Enabled = False
        ToolStripButtonDuplicate.Enabled = False
        ToolStripButtonBring2Front.Enabled = False
        ToolStripButtonSend2Back.Enabled = False
        ToolStripButtonDelete.Enabled = False
    End Sub

    ''' <summary>
    ''' Deselects the item with this tag, undoing the frame SelectItem drew.
    ''' </summary>
    Public Sub DeselectItem(ByVal pnlTag As Integer)
        Dim pnlIndex As Integer = GetPnlIndex(pnlTag)
        Dim pnlBIndex As Integer = GetPnlBIndex(pnlTag)
        If pnlCtlList(pnlIndex).BackColor <> cSelectColor Then Exit Sub
        pnlCtlList(pnlIndex).BackColor = cNotSelectColor
        pnlCtlList(pnlIndex).Selected = False

        Select Case Mid(pnlCtlList(pnlIndex).Name, 1, pnlCtlList(pnlIndex).Name.IndexOf("_"))
            Case "pnlDetector"
            Case "pnlDivider"
                If pnlCtlList(pnlIndex).Direction = BasePanel.DirectionTypes.East Or pnlCtlList(pnlIndex).Direction = BasePanel.DirectionTypes.West Then
                    pnlBCtlList(pnlBIndex).Height += 2
                    pnlBCtlList(pnlBIndex).Width += 8
                    pnlBCtlList(pnlBIndex).Top -= 1
                    pnlBCtlList(pnlBIndex).Left -= 4
                Else
                    pnlBCtlList(pnlBIndex).Width += 2
                    pnlBCtlList(pnlBIndex).Height += 8
                    pnlBCtlList(pnlBIndex).Left -= 1
                    pnlBCtlList(pnlBIndex).Top -= 4
                End If
            Case Else
                pnlBCtlList(pnlBIndex).Width += 8
                pnlBCtlList(pnlBIndex).Height += 8
                pnlBCtlList(pnlBIndex).Top -= 4
                pnlBCtlList(pnlBIndex).Left -= 4
        End Select
    End Sub

    ''' <summary>The Get*Index functions return the first index whose Tag is iTag, or -1.</summary>
    Function GetPnlIndex(ByVal iTag As Integer) As Integer
        Return pnlCtlList.FindIndex(Function(c) CInt(c.Tag) = iTag)
    End Function

    Function GetPnlBIndex(ByVal iTag As Integer) As Integer
        Return pnlBCtlList.FindIndex(Function(c) CInt(c.Tag) = iTag)
    End Function

    Function GetPicIndex(ByVal iTag As Integer) As Integer
        Return picCtlList.FindIndex(Function(c) CInt(c.Tag) = iTag)
    End Function

    Function GetChkIndex(ByVal iTag As Integer) As Integer
        Return chkCtlList.FindIndex(Function(c) CInt(c.Tag) = iTag)
    End Function

    Function GetLblIndex(ByVal iTag As Integer) As Integer
        Return lblCtlList.FindIndex(Function(c) CInt(c.Tag) = iTag)
    End Function

    Function GetTmrIndex(ByVal iTag As Integer) As Integer
        Return tmrCtlList.FindIndex(Function(c) CInt(c.Tag) = iTag)
    End Function
#End Region

#Region "Map file"
    ''' <summary>
    ''' Replaces sBuffer with the map in the format ProcessMapFile reads: header, "*ICONS", one line
    ''' per item, "*END". Enums are written as numbers. Loading puts each item at the back, but
    ''' labels, detectors and signals to the front, so those are written back to front and the
    ''' others front to back to keep the stacking.
    ''' </summary>
    Public Sub GenerateMapFile(ByRef sBuffer As String)
        Dim sRaised As String = ""
        Dim sLowered As String = ""

        For Each ctl As Control In Controls
            If TypeOf ctl Is BasePanel Then
                Dim pnl As BasePanel = CType(ctl, BasePanel)
                Dim EastWest As Boolean = pnl.Direction = BasePanel.DirectionTypes.East Or pnl.Direction = BasePanel.DirectionTypes.West
                Select Case Mid(pnl.Name, 1, pnl.Name.IndexOf("_"))
                    Case "pnlLane"
                        sLowered &= "LANE: " & pnl.ImageType & "," & pnl.Top & "," & pnl.Left & "," & If(EastWest, pnl.Width, pnl.Height) & "," & CInt(pnl.Direction) & vbCrLf
                    Case "pnlDivider"
                        sLowered &= "DIVIDER: " & pnl.ImageType & "," & pnl.Top & "," & pnl.Left & "," & If(EastWest, pnl.Width, pnl.Height) & "," & CInt(pnl.Direction) & vbCrLf
                    Case "pnlPaver"
                        sLowered &= "PAVER: " & pnl.Top & "," & pnl.Left & "," & pnl.Width & "," & pnl.Height & "," & pnl.Pinned & vbCrLf
                    Case "pnlPhoto"
                        sLowered &= "PHOTO: " & pnl.Top & "," & pnl.Left & "," & pnl.Width & "," & pnl.Height & "," & pnl.Pinned & "," & pnl.ImageFileName & vbCrLf
                    Case "pnlLabel"
                        sRaised = "LABEL: " & pnl.LabelText & "," & pnl.FontSize & "," & pnl.Top & "," & pnl.Left & vbCrLf & sRaised
                    Case "pnlDetector"
                        sRaised = "DETECTOR: " & pnl.ImageType & "," & pnl.Top & "," & pnl.Left & "," & CInt(pnl.SiuAssignment) & "," & pnl.SiuInput & "," & pnl.Text & "," &
                            pnl.Volume & "," & pnl.Occupancy & "," & CInt(pnl.Direction) & "," & pnl.Randomize & vbCrLf & sRaised
                    Case "pnlSection1"
                        sRaised = "SIGNAL1: " & CInt(pnl.FaceType) & "," & pnl.Channel & "," & pnl.Top & "," & pnl.Left & "," & CInt(pnl.Direction) & "," & CInt(pnl.SignalColor) & "," & CInt(pnl.SignalDriver) & vbCrLf & sRaised
                    Case "pnlSection2"
                        sRaised = "SIGNAL2: " & CInt(pnl.FaceType) & "," & pnl.Channel & "," & pnl.ChannelGA & "," & pnl.Top & "," & pnl.Left & "," & CInt(pnl.Direction) & vbCrLf & sRaised
                    Case "pnlSection3"
                        sRaised = "SIGNAL3: " & CInt(pnl.FaceType) & "," & pnl.Channel & "," & pnl.Top & "," & pnl.Left & "," & CInt(pnl.Direction) & vbCrLf & sRaised
                    Case "pnlSection4"
                        sRaised = "SIGNAL4: " & CInt(pnl.FaceType) & "," & pnl.ChannelOLP & "," & pnl.ChannelGA & "," & pnl.Top & "," & pnl.Left & "," & CInt(pnl.Direction) & vbCrLf & sRaised
                End Select
            End If
        Next

        sBuffer = "*File Created: " & CStr(Date.Now) & vbCrLf
        sBuffer &= "MAP: " & Top & "," & Left & "," & Width & "," & Height & vbCrLf
        sBuffer &= "MapCabinetType: " & CInt(CabinetModel) & vbCrLf
        sBuffer &= "*ICONS" & vbCrLf & sRaised & sLowered & "*END" & vbCrLf
    End Sub
#End Region

#Region "New items"
    ''' <summary>
    ''' Adds a detector: a checkbox showing the type icon and label, and a VOtimer when newVolume
    ''' is above zero. Top and Left of 0 mean the default place. Only in edit mode.
    ''' </summary>
    Public Function NewDetector(ByVal newType As Integer, ByVal newTop As Integer, ByVal newLeft As Integer, ByVal newSiu As BasePanel.SiuTypes, ByVal newInput As Integer, ByVal newLabel As String,
                                ByVal newVolume As Integer, ByVal newOccupancy As Integer, ByVal newDirection As BasePanel.DirectionTypes, ByVal newRandomize As Boolean) As Integer
        If EditMode Then
            DeselectAll()
            Dim panel As New BasePanel
            With panel
                .Top = ToolStripMap.Top + ToolStripMap.Height + cGrid + RoundGrid(ToolStripMap.Top + ToolStripMap.Height)
                .Left = cGrid
                .Width = 50
                .Height = 64
                .BackColor = cNotSelectColor
                .Direction = newDirection
                .ImageType = newType
                .SiuAssignment = newSiu
                .SiuInput = newInput
                .Text = newLabel
                .Volume = newVolume
                .Occupancy = newOccupancy
                .Randomize = newRandomize
                .ContextMenuStrip = ContextMenuStripDetector
                .Name = "pnlDetector_" & pnlCtlTag.ToString
                .Tag = pnlCtlTag
            End With

            'Inset 3 pixels so the selection colour of the panel shows around it
            Dim pnlB As New Panel
            With pnlB
                .Top = 3
                .Left = 3
                .Width = panel.Width - 6
                .Height = panel.Height - 6
                .Name = "pnlBDetector_" & panel.Tag.ToString
                .Tag = panel.Tag
                .ContextMenuStrip = ContextMenuStripDetector
                AddHandler .Click, AddressOf Icon_Click
                AddHandler .MouseDown, AddressOf Pic_MouseDown
                AddHandler .MouseMove, AddressOf Pic_MouseMove
            End With

            Dim chk As New CheckBox
            With chk
                .Appearance = Appearance.Button
                .FlatStyle = FlatStyle.Flat
                .Dock = DockStyle.Fill
                Select Case newType
                    Case 0
                        .Image = My.Resources.LoopCar40x40
                    Case 1
                        .Image = My.Resources.WalkOn40x40
                    Case 2
                        .Image = My.Resources.LoopBike40x40
                    Case 3
                        .Image = My.Resources.Preempt40x40
                    Case 4
                        .Image = My.Resources.Train40x40
                    Case 5
                        .Image = My.Resources.VolOcc40x40
                End Select
                .TextImageRelation = TextImageRelation.ImageAboveText
                .Text = newLabel
                .BackColor = cDetectorChkColor
                .ForeColor = cDetectorChkText
                .ContextMenuStrip = ContextMenuStripDetector
                .Name = "chkDetector_" & panel.Tag.ToString
                .Tag = panel.Tag
                'MouseClick: a checkbox's Click carries no mouse button under Mono
                AddHandler .MouseClick, AddressOf Icon_Click
                AddHandler .MouseDown, AddressOf Chk_MouseDown
                AddHandler .MouseMove, AddressOf Pic_MouseMove
            End With
            toolTipDetector.SetToolTip(chk, newLabel & " (SIU/BIU #" & CInt(newSiu) & ", input " & newInput & ")")

            pnlB.Controls.Add(chk)
            panel.Controls.Add(pnlB)
            Controls.Add(panel)

            pnlCtlList.Add(panel)
            pnlBCtlList.Add(pnlB)
            chkCtlList.Add(chk)

            'A detector with a volume drives a call pulse timer
            If newVolume > 0 Then
                Dim tmr As New VOtimer
                tmr.Tag = panel.Tag
                AddHandler tmr.Tick, AddressOf VOtimer_Tick
                tmrCtlList.Add(tmr)
            End If

            panel.BringToFront()
            SelectItem(pnlCtlList.Count - 1)
            pnlCtlTag += 1

            If newTop <> 0 Then panel.Top = newTop
            If newLeft <> 0 Then panel.Left = newLeft
            SelectFirstIconY = panel.Top
            SelectFirstIconX = panel.Left
            SelectFirstIconW = panel.Width
            SelectFirstIconH = panel.Height

            Return panel.Tag
        End If
    End Function

    ''' <summary>
    ''' Adds a divider strip: the type's image tiled as the inner panel's background. Made facing
    ''' West and rotated to newDirection as NewLane does. Only in edit mode.
    ''' </summary>
    Public Function NewDivider(ByVal newImage As Integer, ByVal newTop As Integer, ByVal newLeft As Integer, ByVal newLength As Integer, ByVal newDirection As BasePanel.DirectionTypes) As Integer
        If EditMode Then
            DeselectAll()
            Dim panel As New BasePanel
            With panel
                .Top = ToolStripMap.Top + ToolStripMap.Height + cGrid + RoundGrid(ToolStripMap.Top + ToolStripMap.Height)
                .Left = cGrid
                .Width = 100
                .Height = 10
                .BackColor = cNotSelectColor
                .Direction = BasePanel.DirectionTypes.West
                .ImageType = newImage
                .Name = "pnlDivider_" & pnlCtlTag.ToString
                .Tag = pnlCtlTag
                AddHandler .MouseDown, AddressOf Panel_MouseDown
                AddHandler .MouseMove, AddressOf Panel_MouseMove
            End With

            Dim pnlB As New Panel
            With pnlB
                .Top = 0
                .Left = 0
                .Width = panel.Width
                .Height = panel.Height
                Select Case newImage
                    Case 0
                        .BackgroundImage = My.Resources.Lane_divider
                    Case 1
                        .BackgroundImage = My.Resources.Lane_curb
                    Case 2
                        .BackgroundImage = My.Resources.Divider_DW
                    Case 3
                        .BackgroundImage = My.Resources.Divider_DY
                    Case 4
                        .BackgroundImage = My.Resources.Divider_SW
                    Case 5
                        .BackgroundImage = My.Resources.Divider_SY
                    Case 6
                        .BackgroundImage = My.Resources.Divider_Ped
                    Case 7
                        .BackgroundImage = My.Resources.Divider_Rail
                    Case 8
                        .BackgroundImage = My.Resources.Divider_Left_Jog
                End Select
                .Name = "pnlBDivider_" & panel.Tag.ToString
                .Tag = panel.Tag
                AddHandler .Click, AddressOf Icon_Click
                AddHandler .MouseDown, AddressOf Pic_MouseDown
                AddHandler .MouseMove, AddressOf Pic_MouseMove
            End With

            'Empty picture: delete and rotate expect one per divider
            Dim pic As New PictureBox
            With pic
                .Top = 0
                .Left = 0
                .Width = 0
                .Height = 0
                .Name = "picDivider_" & panel.Tag.ToString
                .Tag = panel.Tag
                AddHandler .Click, AddressOf Icon_Click
                AddHandler .MouseDown, AddressOf Pic_MouseDown
                AddHandler .MouseMove, AddressOf Pic_MouseMove
            End With
            pnlB.Controls.Add(pic)
            panel.Controls.Add(pnlB)
            Controls.Add(panel)

            pnlCtlList.Add(panel)
            pnlBCtlList.Add(pnlB)
            picCtlList.Add(pic)

            panel.SendToBack()
            SelectItem(pnlCtlList.Count - 1, True, True)
            pnlCtlTag += 1

            If newTop <> 0 Then panel.Top = newTop
            If newLeft <> 0 Then panel.Left = newLeft
            If newLength <> 0 Then
                panel.Width = newLength
                pnlB.Width = newLength - 8
            End If
            SelectFirstIconY = panel.Top
            SelectFirstIconX = panel.Left
            SelectFirstIconW = panel.Width
            SelectFirstIconH = panel.Height
            Do Until panel.Direction = newDirection
                ToolStripButtonRotate_Click(Me, Nothing)
            Loop

            Return panel.Tag
        End If
    End Function

    ''' <summary>Adds a one-section head (beacons); newColor and newDriver are 1-based SignalColors.</summary>
    Public Function NewSignal1(ByVal newFace As SignalType, ByVal newChannel As Integer, ByVal newTop As Integer, ByVal newLeft As Integer, ByVal newDirection As BasePanel.DirectionTypes,
                               ByVal newColor As SignalColors, ByVal newDriver As SignalColors) As Integer
        Return NewSection(1, newFace, newChannel, 0, newTop, newLeft, newDirection, newColor, newDriver)
    End Function

    ''' <summary>Adds a two-section head (PPLT, PPRT, Ped, Transit-2).</summary>
    Public Function NewSignal2(ByVal newFace As SignalType, ByVal newChannel As Integer, ByVal newChannelGA As Integer, ByVal newTop As Integer, ByVal newLeft As Integer, ByVal newDirection As BasePanel.DirectionTypes) As Integer
        Return NewSection(2, newFace, newChannel, newChannelGA, newTop, newLeft, newDirection, 0, 0)
    End Function

    ''' <summary>Adds a three-section head.</summary>
    Public Function NewSignal3(ByVal newFace As SignalType, ByVal newChannel As Integer, ByVal newTop As Integer, ByVal newLeft As Integer, ByVal newDirection As BasePanel.DirectionTypes) As Integer
        Return NewSection(3, newFace, newChannel, 0, newTop, newLeft, newDirection, 0, 0)
    End Function

    ''' <summary>Adds a four-section head (FYA with overlap); newChannelOLP is the OLP channel.</summary>
    Public Function NewSignal4(ByVal newFace As SignalType, ByVal newChannelOLP As Integer, ByVal newChannelGA As Integer, ByVal newTop As Integer, ByVal newLeft As Integer, ByVal newDirection As BasePanel.DirectionTypes) As Integer
        Return NewSection(4, newFace, newChannelOLP, newChannelGA, newTop, newLeft, newDirection, 0, 0)
    End Function

    ''' <summary>
    ''' Adds a signal head of n sections: 2n pictures, the n lit ones first (on top) and then the
    ''' n off ones, picture k and k+n in cell k. Made facing North and rotated to newDirection.
    ''' Only in edit mode.
    ''' </summary>
    Private Function NewSection(ByVal n As Integer, ByVal newFace As SignalType, ByVal newChannel As Integer, ByVal newChannelGA As Integer, ByVal newTop As Integer, ByVal newLeft As Integer,
                                ByVal newDirection As BasePanel.DirectionTypes, ByVal newColor As SignalColors, ByVal newDriver As SignalColors) As Integer
        If EditMode Then
            DeselectAll()
            Dim panel As New BasePanel
            With panel
                .Top = ToolStripMap.Top + ToolStripMap.Height + cGrid + RoundGrid(ToolStripMap.Top + ToolStripMap.Height)
                .Left = cGrid
                .Width = 31
                .Height = 21 * n + 10
                .BackColor = cNotSelectColor
                .Direction = BasePanel.DirectionTypes.North
                .FaceType = newFace
                If n = 4 Then .ChannelOLP = newChannel Else .Channel = newChannel
                .ChannelGA = newChannelGA
                .SignalColor = newColor
                .SignalDriver = newDriver
                .Ped = (newFace = SignalType.cPed)
                .Text = "Ch " & newChannel
                .ContextMenuStrip = ContextMenuStripSignal
                .Name = "pnlSection" & n & "_" & pnlCtlTag.ToString
                .Tag = pnlCtlTag
            End With

            Dim pnlB As New Panel
            With pnlB
                .Top = 0
                .Left = 0
                .Width = panel.Width
                .Height = panel.Height
                .Name = "pnlBSection" & n & "_" & panel.Tag.ToString
                .Tag = panel.Tag
                .ContextMenuStrip = ContextMenuStripSignal
                AddHandler .Click, AddressOf Icon_Click
                AddHandler .MouseDown, AddressOf Pic_MouseDown
                AddHandler .MouseMove, AddressOf Pic_MouseMove
            End With

            Dim Images() As Image = SectionImages(newFace, newColor)
            For k As Integer = 0 To 2 * n - 1
                Dim pic As New PictureBox
                With pic
                    .Left = 2
                    .Top = 2 + 21 * (k Mod n)
                    .Width = 19
                    .Height = 19
                    .SizeMode = PictureBoxSizeMode.StretchImage
                    .Image = Images(k)
                    .Name = "picSection" & n & "_" & panel.Tag.ToString
                    .Tag = panel.Tag
                    .ContextMenuStrip = ContextMenuStripSignal
                    AddHandler .Click, AddressOf Icon_Click
                    AddHandler .MouseDown, AddressOf Pic_MouseDown
                    AddHandler .MouseMove, AddressOf Pic_MouseMove
                End With
                pnlB.Controls.Add(pic)
                picCtlList.Add(pic)
            Next
            panel.Controls.Add(pnlB)
            Controls.Add(panel)

            pnlCtlList.Add(panel)
            pnlBCtlList.Add(pnlB)

            panel.BringToFront()
            SelectItem(pnlCtlList.Count - 1, True)
            pnlCtlTag += 1

            If newTop <> 0 Then panel.Top = newTop
            If newLeft <> 0 Then panel.Left = newLeft
            SelectFirstIconY = panel.Top
            SelectFirstIconX = panel.Left
            SelectFirstIconW = panel.Width
            SelectFirstIconH = panel.Height
            'Rotate turns sections of 2 to 4 only
            If n = 1 Then
                panel.Direction = newDirection
            Else
                Do Until panel.Direction = newDirection
                    ToolStripButtonRotate_Click(Me, Nothing)
                Loop
            End If

            Return panel.Tag
        End If
    End Function

    ''' <summary>
    ''' The pictures of a head, the lit ones first and then the off ones; each is its own Bitmap,
    ''' because rotate turns every picture's image in place.
    ''' </summary>
    Private Function SectionImages(ByVal face As SignalType, ByVal color As SignalColors) As Image()
        Select Case face
            Case SignalType.cBall
                Return {My.Resources.RedBallsm, My.Resources.YellowBallsm, My.Resources.GreenBallsm, My.Resources.BallOffsmgray, My.Resources.BallOffsmgray, My.Resources.BallOffsmgray}
            Case SignalType.cLeftArrow, SignalType.cFyaLGa
                Return {My.Resources.RedLArrow, My.Resources.YellowLArrow, My.Resources.GreenLArrow, My.Resources.ArrowLOffgray, My.Resources.ArrowLOffgray, My.Resources.ArrowLOffgray}
            Case SignalType.cRightArrow, SignalType.cFyaRGa
                Return {My.Resources.RedRArrow, My.Resources.YellowRArrow, My.Resources.GreenRArrow, My.Resources.ArrowROffgray, My.Resources.ArrowROffgray, My.Resources.ArrowROffgray}
            Case SignalType.cFyaLPerm, SignalType.cFyaPermLeftModeGH
                Return {My.Resources.RedLArrow, My.Resources.YellowLArrow, My.Resources.YellowLFyaArrow, My.Resources.ArrowLOffgray, My.Resources.ArrowLOffgray, My.Resources.ArrowLOffgray}
            Case SignalType.cFyaRPerm
                Return {My.Resources.RedRArrow, My.Resources.YellowRArrow, My.Resources.YellowRFyaArrow, My.Resources.ArrowROffgray, My.Resources.ArrowROffgray, My.Resources.ArrowROffgray}
            Case SignalType.cFyaLOlp, SignalType.cFyaProtLeftModeGH
                Return {My.Resources.RedLArrow, My.Resources.YellowLArrow, My.Resources.YellowLFyaArrow, My.Resources.GreenLArrow,
                        My.Resources.ArrowLOffgray, My.Resources.ArrowLOffgray, My.Resources.ArrowLOffgray, My.Resources.ArrowLOffgray}
            Case SignalType.cFyaROlp
                Return {My.Resources.RedRArrow, My.Resources.YellowRArrow, My.Resources.YellowRFyaArrow, My.Resources.GreenRArrow,
                        My.Resources.RightArrowOff, My.Resources.RightArrowOff, My.Resources.RightArrowOff, My.Resources.RightArrowOff}
            Case SignalType.cPPLT
                Return {My.Resources.YellowLArrow, My.Resources.GreenLArrow, My.Resources.ArrowLOffgray, My.Resources.ArrowLOffgray}
            Case SignalType.cPPRT
                Return {My.Resources.YellowRArrow, My.Resources.GreenRArrow, My.Resources.ArrowROffgray, My.Resources.ArrowROffgray}
            Case SignalType.cPed
                Return {My.Resources.DWonR, My.Resources.WalkOnG, My.Resources.DWoff, My.Resources.WalkOff}
            Case SignalType.cTransit2
                Return {My.Resources.HorizontalWhite, My.Resources.VerticalWhite, My.Resources.NoneOffgray, My.Resources.VerticalOffgray}
            Case SignalType.cTransit3
                Return {My.Resources.HorizontalWhite, My.Resources.TriangleWhite, My.Resources.VerticalWhite, My.Resources.NoneOffgray, My.Resources.TriangleOffgray, My.Resources.VerticalOffgray}
            Case SignalType.cBike3
                Return {My.Resources.BikeOnR, My.Resources.BikeOnY, My.Resources.BikeOnG, My.Resources.BikeOff, My.Resources.BikeOff, My.Resources.BikeOff}
            Case SignalType.cBeaconRdriver, SignalType.cBeaconYdriver, SignalType.cBeaconGdriver, SignalType.cBeaconRYdriver,
                 SignalType.cBeaconRGdriver, SignalType.cBeaconYGdriver, SignalType.cBeaconRYGdriver
                Select Case color
                    Case SignalColors.cYellow
                        Return {My.Resources.BeaconYellow, My.Resources.BeaconOff}
                    Case SignalColors.cGreen
                        Return {My.Resources.BeaconGreen, My.Resources.BeaconOff}
                    Case SignalColors.cBlue
                        Return {My.Resources.BeaconBlue, My.Resources.BeaconOff}
                    Case SignalColors.cWhite
                        Return {My.Resources.BeaconWhite, My.Resources.BeaconOff}
                    Case Else
                        Return {My.Resources.BeaconRed, My.Resources.BeaconOff}
                End Select
            Case Else
                'cNotUsed: dark sections
                Return {My.Resources.BallOffsmgray, My.Resources.BallOffsmgray, My.Resources.BallOffsmgray, My.Resources.BallOffsmgray, My.Resources.BallOffsmgray, My.Resources.BallOffsmgray}
        End Select
    End Function
#End Region

    ''' <summary>
    ''' Volume/occupancy pulse: Output alternates between occupied time (Occupancy percent of the
    ''' headway 3600000 / Volume ms) and gap (the rest; varied 0.5x to 1.5x when Randomize).
    ''' </summary>
    Private Sub VOtimer_Tick(sender As Object, e As EventArgs)
        Dim tmr As VOtimer = CType(sender, VOtimer)
        Dim pnl As BasePanel = pnlCtlList(GetPnlIndex(CInt(tmr.Tag)))
        If tmr.Output Then
            Dim flt As Single = 36000 / pnl.Volume * (100 - pnl.Occupancy)
            If pnl.Randomize Then flt *= (0.5 + Rnd())
            tmr.Interval = Convert.ToInt32(flt)
            tmr.Output = False
        Else
            tmr.Interval = Convert.ToInt32(36000 / pnl.Volume * pnl.Occupancy)
            tmr.Output = True
        End If
    End Sub

    ''' <summary>
    ''' Copies each selected lane, divider, paver, photo and label 2 grid steps down and right and
    ''' leaves the copies selected. Signals and detectors are not duplicable.
    ''' </summary>
    Private Sub ToolStripButtonDuplicate_Click(sender As Object, e As EventArgs) Handles ToolStripButtonDuplicate.Click
        'Collect first: every New* call deselects all
        Dim SelectedList As New List(Of BasePanel)
        For Each pnl As BasePanel In pnlCtlList
            If pnl.BackColor = cSelectColor Then SelectedList.Add(pnl)
        Next

        Dim NewTags As New List(Of Integer)
        For Each pnl As BasePanel In SelectedList
            Dim t As Integer = pnl.Top + 2 * cGrid
            Dim l As Integer = pnl.Left + 2 * cGrid
            Dim Length As Integer = If(pnl.Direction = BasePanel.DirectionTypes.East Or pnl.Direction = BasePanel.DirectionTypes.West, pnl.Width, pnl.Height)
            Select Case Mid(pnl.Name, 1, pnl.Name.IndexOf("_"))
                Case "pnlLane"
                    NewTags.Add(NewLane(pnl.ImageType, t, l, Length, pnl.Direction))
                Case "pnlDivider"
                    NewTags.Add(NewDivider(pnl.ImageType, t, l, Length, pnl.Direction))
                Case "pnlPaver"
                    NewTags.Add(NewPaver(t, l, pnl.Width, pnl.Height, False))
                Case "pnlPhoto"
                    NewTags.Add(NewPhoto(t, l, pnl.Width, pnl.Height, False, pnl.ImageFileName))
                Case "pnlLabel"
                    NewTags.Add(NewLabel(pnl.LabelText, pnl.FontSize, t, l))
            End Select
        Next

        DeselectAll()
        For Each iTag As Integer In NewTags
            SelectItem(GetPnlIndex(iTag), True, True)
        Next
    End Sub

    Private Sub ToolStripButtonNewLane_Click(sender As Object, e As EventArgs) Handles ToolStripButtonNewLane.Click
        NewLane(0, 0, 0, 0, BasePanel.DirectionTypes.West)
    End Sub

    ''' <summary>
    ''' Asks FrmMapDetector for the detector's new values; the dialog adds the new detector at the
    ''' old one's place, and the old one is deleted here.
    ''' </summary>
    Private Sub ModifyDetectorParametersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ModifyDetectorParametersToolStripMenuItem.Click
        Dim Index As Integer = GetPnlIndex(ContextMenuStripDetector.SourceControl.Tag)
        FrmMapDetectorsNew = False
        FrmMapDetectorsPanel = pnlCtlList(Index)
        If FrmMapDetector.ShowDialog = DialogResult.Cancel Then Exit Sub
        DeselectAll()
        SelectItem(Index)
        ToolStripButtonDelete_Click(Me, Nothing)
    End Sub

#Region "Run mode"
    ''' <summary>
    ''' Run mode scan: each signal head shows its channels' outputs, and each detector's call goes
    ''' to its SIU/BIU input (the CallSIU/CallBiu arrays, which the input lamps and the frames to
    ''' the controller carry). A checked detector calls; a Volume/Occupancy one only while its
    ''' VOtimer output is on. In edit mode no detector calls.
    ''' </summary>
    Private Sub TimerScanMap_Tick(sender As Object, e As EventArgs) Handles TimerScanMap.Tick
        'Clear first, so that detectors sharing an input add up
        For Each pnl As BasePanel In pnlCtlList
            If pnl.Name.StartsWith("pnlDetector_") Then SetDetectorCall(pnl, False)
        Next
        For Each pnl As BasePanel In pnlCtlList
            Select Case Mid(pnl.Name, 1, pnl.Name.IndexOf("_"))
                Case "pnlDetector"
                    If Not EditMode AndAlso chkCtlList(GetChkIndex(pnl.Tag)).Checked AndAlso
                        (pnl.Volume = 0 OrElse tmrCtlList(GetTmrIndex(pnl.Tag)).Output) Then SetDetectorCall(pnl, True)
                Case "pnlSection1", "pnlSection2", "pnlSection3", "pnlSection4"
                    'Lit picture k lies over off picture k + n: hiding it shows the section dark
                    Dim PicIndex As Integer = GetPicIndex(pnl.Tag)
                    Dim Lamps() As Boolean = SectionLamps(pnl)
                    For k As Integer = 0 To Lamps.Length - 1
                        picCtlList(PicIndex + k).Visible = Lamps(k)
                    Next
            End Select
        Next
    End Sub

    ''' <summary>Lit state of each section of a head, top first, from its face and channels.</summary>
    Private Function SectionLamps(ByVal pnl As BasePanel) As Boolean()
        Dim Ch As Integer = pnl.Channel
        Select Case pnl.FaceType
            Case SignalType.cFyaLOlp, SignalType.cFyaROlp, SignalType.cFyaProtLeftModeGH
                'Red, yellow and flashing yellow arrow of the OLP channel, green arrow of the GA channel
                Return {ChannelOn(pnl.ChannelOLP, 0), ChannelOn(pnl.ChannelOLP, 1), ChannelOn(pnl.ChannelOLP, 2), ChannelOn(pnl.ChannelGA, 2)}
            Case SignalType.cPPLT, SignalType.cPPRT
                Return {ChannelOn(Ch, 1), ChannelOn(Ch, 2)}
            Case SignalType.cPed, SignalType.cTransit2
                'Don't walk on red and on the clearance (yellow), walk on green
                Return {ChannelOn(Ch, 0) Or ChannelOn(Ch, 1), ChannelOn(Ch, 2)}
            Case SignalType.cBeaconRdriver : Return {ChannelOn(Ch, 0)}
            Case SignalType.cBeaconYdriver : Return {ChannelOn(Ch, 1)}
            Case SignalType.cBeaconGdriver : Return {ChannelOn(Ch, 2)}
            Case SignalType.cBeaconRYdriver : Return {ChannelOn(Ch, 0) Or ChannelOn(Ch, 1)}
            Case SignalType.cBeaconRGdriver : Return {ChannelOn(Ch, 0) Or ChannelOn(Ch, 2)}
            Case SignalType.cBeaconYGdriver : Return {ChannelOn(Ch, 1) Or ChannelOn(Ch, 2)}
            Case SignalType.cBeaconRYGdriver : Return {ChannelOn(Ch, 0) Or ChannelOn(Ch, 1) Or ChannelOn(Ch, 2)}
            Case Else
                Return {ChannelOn(Ch, 0), ChannelOn(Ch, 1), ChannelOn(Ch, 2)}
        End Select
    End Function

    ''' <summary>
    ''' Output Colour (0 red, 1 yellow, 2 green) of channel Ch (from 1) is on, by the monitor's rule
    ''' (FrmCMU.7.vb): its off picture on the main window hidden or its forcing box checked. Off while
    ''' its output SIU (channels 1-16: SIU 1, 17-32: SIU 2) is not enabled, as its pictures then are hidden.
    ''' </summary>
    Private Function ChannelOn(ByVal Ch As Integer, ByVal Colour As Integer) As Boolean
        Dim i As Integer = (Ch - 1) * 3 + Colour
        If CabinetModel = CabinetType.TS2 Then
            Return i >= 0 AndAlso i <= UBound(TfSignalOff) AndAlso (Not TfSignalOff(i).Visible Or chkTfBiuCh(i).Checked)
        End If
        Return i >= 0 AndAlso i <= UBound(SignalOff) AndAlso FrmMain.SiuAddressEnabled(If(i < 48, 1, 3)) AndAlso (Not SignalOff(i).Visible Or chkSiuCh(i).Checked)
    End Function

    ''' <summary>Sets the call on a detector's input: TS2 BIU (TFBIU 1-4, DETBIU 9-12) or input SIU/FIO 1-5.</summary>
    Private Sub SetDetectorCall(ByVal pnl As BasePanel, ByVal bCall As Boolean)
        Dim Calls() As Boolean = Nothing
        If CabinetModel = CabinetType.TS2 Then
            Select Case pnl.SiuAssignment
                Case BasePanel.SiuTypes.SiuInput1 : Calls = CallBiu1
                Case BasePanel.SiuTypes.SiuInput2 : Calls = CallBiu2
                Case BasePanel.SiuTypes.SiuInput3 : Calls = CallBiu3
                Case BasePanel.SiuTypes.SiuInput4 : Calls = CallBiu4
                Case BasePanel.SiuTypes.SiuInput9 : Calls = CallBiu9
                Case BasePanel.SiuTypes.SiuInput10 : Calls = CallBiu10
                Case BasePanel.SiuTypes.SiuInput11 : Calls = CallBiu11
                Case BasePanel.SiuTypes.SiuInput12 : Calls = CallBiu12
            End Select
        Else
            Select Case pnl.SiuAssignment
                Case BasePanel.SiuTypes.SiuInput1 : Calls = CallSIU1
                Case BasePanel.SiuTypes.SiuInput2 : Calls = CallSIU2
                Case BasePanel.SiuTypes.SiuInput3 : Calls = CallSIU3
                Case BasePanel.SiuTypes.SiuInput4 : Calls = CallSIU4
                Case BasePanel.SiuTypes.SiuInput5 : Calls = CallSIU5
            End Select
        End If
        'A DETBIU has 4 opto inputs (16-19); the dialog offers up to Opto-20
        If Calls IsNot Nothing AndAlso pnl.SiuInput <= UBound(Calls) Then Calls(pnl.SiuInput) = bCall
    End Sub

    ''' <summary>Closing the map ends run mode, so no detector call stays on, and clears View > Map View.</summary>
    Private Sub FrmMap_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Not EditMode Then ToolStripButtonEdit_Click(Me, Nothing)
        FrmMain.MapViewToolStripMenuItem.Checked = False
    End Sub
#End Region

End Class
