' Builds the map's draggable items (lanes, photos, pavers and text labels) at run time while the
' form is in edit mode. Each item is a three-level stack: an outer BasePanel holding an inner
' Panel, which holds a PictureBox or a Label. All three controls share one Tag taken from the
' running pnlCtlTag counter, and each control is appended to matching parallel lists. Every
' builder first places the item at a default spot below the tool strip and selects it. It then
' finds the new panel again by name to apply any caller-supplied position and size, and records
' the final bounds in the SelectFirstIcon fields.
Option Compare Text

Partial Public Class FrmMap
    Inherits System.Windows.Forms.Form

#Region "Local Variables"
    'Instanciate controls through programatic creation
    Public Function NewLane(ByVal newImage As Integer, ByVal newTop As Integer, ByVal newLeft As Integer, ByVal newLength As Integer, ByVal newDirection As BasePanel.DirectionTypes) As Integer
        If Me.EditMode Then
            DeselectAll()

            'BasePanel
            Dim panel As New BasePanel
            Dim PanelName As String
            With panel
                ' Every new item starts one grid step (cGrid) in from the left and one grid step
                ' plus RoundGrid's result below the bottom of the tool strip, so it never appears
                ' under the strip.
                .Top = Me.ToolStripMap.Top + Me.ToolStripMap.Height + cGrid + RoundGrid(Me.ToolStripMap.Top + Me.ToolStripMap.Height)
                .Left = cGrid
                ' Code 4 gives a 50x70 panel, codes 5 and 6 give a thin 100x20 strip, and every
                ' other code gives 100x50.
                Select Case newImage
                    Case 4
                        .Width = 50
                        .Height = 70
                    Case 5, 6
                        .Width = 100
                        .Height = 20
                    Case Else
                        .Width = 100
                        .Height = 50
                End Select
                .BackColor = Me.cNotSelectColor
                ' Lanes always start facing West; the requested direction is reached later by
                ' rotating, not by setting this property.
                .Direction = BasePanel.DirectionTypes.West
                .ImageType = newImage
                .Name = "pnlLane_" & Me.pnlCtlTag.ToString
                PanelName = .Name
                ' The tag is shared by the panel, the inner panel and the picture, so a click on
                ' any layer leads back to the same item.
                .Tag = Me.pnlCtlTag
                AddHandler .MouseDown, AddressOf Me.Panel_MouseDown
                AddHandler .MouseMove, AddressOf Me.Panel_MouseMove
            End With

            'Picture Box for shape
            Dim pnlB As New Panel
            With pnlB
                .Top = 0
                .Left = 0
                .Width = panel.Width
                .Height = panel.Height
                .BackgroundImage = My.Resources.Lane_Nobar
                .Name = "pnlBLane_" & panel.Tag.ToString
                Dim pnlBName As String = .Name
                .Tag = panel.Tag
                AddHandler .Click, AddressOf Me.Icon_Click
                AddHandler .MouseDown, AddressOf Me.Pic_MouseDown
                AddHandler .MouseMove, AddressOf Me.Pic_MouseMove
            End With

            Dim pic As New PictureBox
            With pic
                .Top = 0
                .Left = 0
                .Width = pnlB.Width
                .Height = pnlB.Height
                ' A code outside 0 to 6 leaves the picture without an image, but the panel is
                ' still sized by the Case Else branch above.
                Select Case newImage
                    Case 0
                        .Image = My.Resources.Lane_Nobar
                    Case 1
                        .Image = My.Resources.Lane_Left
                    Case 2
                        .Image = My.Resources.Lane_Right
                    Case 3
                        .Image = My.Resources.Lane_Straight
                    Case 4
                        .Image = My.Resources.Lane_LeftJog
                    Case 5
                        .Image = My.Resources.Lane_Bike
                    Case 6
                        .Image = My.Resources.Lane_Bike_nobar
                End Select
                ' AutoSize makes the picture box take the image's own size, which overrides the
                ' width and height just set.
                .SizeMode = PictureBoxSizeMode.AutoSize
                .Name = "picLane_" & panel.Tag.ToString
                .Tag = panel.Tag
                AddHandler .Click, AddressOf Me.Icon_Click
                AddHandler .MouseDown, AddressOf Me.Pic_MouseDown
                AddHandler .MouseMove, AddressOf Me.Pic_MouseMove
            End With
            pnlB.Controls.Add(pic)
            panel.Controls.Add(pnlB)
            Me.Controls.Add(panel)

            ' The three lists grow together, so index Count - 1 in each of them refers to the item
            ' just built.
            Me.pnlCtlList.Add(panel)
            Me.pnlBCtlList.Add(pnlB)
            Me.picCtlList.Add(pic)

            ' Lanes go to the back of the form's z-order, so photos, pavers and labels drawn later
            ' stay on top of them.
            Me.pnlCtlList(Me.pnlCtlList.Count - 1).SendToBack()
            Me.picCtlList(Me.picCtlList.Count - 1).BringToFront()
            ' Selects the new item by its list index; this must come after the Add calls above so
            ' that the index exists.
            SelectItem(Me.pnlCtlList.Count - 1, True, True)   'Mark the icon as being selected

            ' Incremented only after the tag has been used, so the next item gets the next number
            ' and tags stay unique within the form.
            Me.pnlCtlTag += 1

            ' ctl is late bound, so .Direction and the lower-case member names resolve at run
            ' time; this works because only the BasePanel carries PanelName. Option Compare Text
            ' makes this name match case-insensitive.
            For Each ctl In Controls
                If ctl.name = PanelName Then
                    ' For an Integer, Nothing is zero, so passing 0 keeps the default top, left or
                    ' length. A real coordinate of 0 therefore cannot be requested.
                    If Not newTop = Nothing Then
                        ctl.Top = newTop
                    End If
                    If Not newLeft = Nothing Then
                        ctl.Left = newLeft
                    End If
                    If Not newLength = Nothing Then
                        ctl.width = newLength
                        ' The inner panel is kept 8 pixels narrower than the outer one; for
                        ' example, a length of 200 gives an inner width of 192.
                        Me.pnlBCtlList(Me.pnlBCtlList.Count - 1).Width = newLength - 8
                    End If
                    Me.SelectFirstIconY = ctl.top
                    Me.SelectFirstIconX = ctl.left
                    Me.SelectFirstIconW = ctl.width
                    Me.SelectFirstIconH = ctl.height
                    If ctl.Direction <> newDirection Then
                        ' Calls the rotate toolbar handler repeatedly and stops only once this
                        ' panel's Direction equals newDirection. When West is requested, no
                        ' rotation is done at all.
                        Do Until ctl.Direction = newDirection
                            ToolStripButtonRotate_Click(Me, Nothing)
                        Loop
                    End If

                    Exit For
                End If
            Next

            Return panel.Tag
        End If
    End Function
    ''' <summary>
    ''' Creates a photo item from an image file and returns its tag, or Nothing when the form is not
    ''' in edit mode. The 500x500 starting size is replaced by the scaled image size before the
    ''' caller's overrides are applied.
    ''' </summary>
    Public Function NewPhoto(newTop As Integer, newLeft As Integer, newWidth As Integer, newHeight As Integer, newPinned As Boolean, NewImageFile As String)
        If Me.EditMode Then
            Me.DeselectAll()
            'BasePanel
            Dim panel As New BasePanel
            Dim PanelName As String
            With panel
                .Top = Me.ToolStripMap.Top + Me.ToolStripMap.Height + cGrid + RoundGrid(Me.ToolStripMap.Top + Me.ToolStripMap.Height)
                .Left = cGrid
                .Width = 500
                .Height = 500
                .ImageFileName = NewImageFile
                .Pinned = False
                ' Photos and pavers get the pin context menu; lanes and labels do not.
                .ContextMenuStrip = Me.ContextMenuStripPinned
                .BackColor = Me.cSelectColor
                .Direction = BasePanel.DirectionTypes.North
                .Name = "pnlPhoto_" & Me.pnlCtlTag.ToString
                PanelName = .Name
                .Tag = Me.pnlCtlTag
                AddHandler .MouseDown, AddressOf Me.Photo_MouseDown
                AddHandler .MouseMove, AddressOf Me.Photo_MouseMove
            End With

            'Picture Box for shape
            Dim pnlB As New Panel
            With pnlB
                .Top = 0
                .Left = 0
                .Width = panel.Width
                .Height = panel.Height
                .BackgroundImage = My.Resources.Lane_Nobar
                .Name = "pnlBPhoto_" & panel.Tag.ToString
                Dim pnlBName As String = .Name
                .Tag = panel.Tag
                AddHandler .Click, AddressOf Me.Icon_Click
                AddHandler .MouseDown, AddressOf Me.Pic_MouseDown
                AddHandler .MouseMove, AddressOf Me.Pic_MouseMove
            End With

            Dim pic As New PictureBox
            With pic
                .Top = 0
                .Left = 0
                .ImageLocation = NewImageFile
                .SizeMode = PictureBoxSizeMode.Zoom
                ' Loads the file into a new Bitmap; a missing or unreadable file raises an
                ' exception here, after the panel has been built but before anything is added to
                ' the form.
                .Image = New Bitmap(.ImageLocation)
                ' Scales the photo to fit a 500 box, e.g. a 1000x500 image gives
                ' width 500 and, keeping the aspect ratio, height 250.
                .Width = pic.Image.Width * Math.Min(500 / pic.Image.Width, 500 / pic.Image.Height)
                ' The assignment rounds the Double results to Integer. For example, a 400x800
                ' image scales by 0.625 to a width of 250, and the height is then 250 / 0.5 = 500.
                .Height = .Width / (pic.Image.Width / pic.Image.Height)
                .SendToBack()
                .Name = "picPhoto_" & panel.Tag.ToString
                .Tag = panel.Tag
                AddHandler .Click, AddressOf Me.Icon_Click
                AddHandler .MouseDown, AddressOf Me.Pic_MouseDown
                AddHandler .MouseMove, AddressOf Me.Pic_MouseMove
            End With

            ' The inner panel and then the outer panel shrink to the scaled picture, so the three
            ' layers start out the same size.
            pnlB.Width = pic.Width
            pnlB.Height = pic.Height

            panel.Width = pnlB.Width
            panel.Height = pnlB.Height

            pnlB.Controls.Add(pic)
            panel.Controls.Add(pnlB)
            Me.Controls.Add(panel)

            Me.pnlCtlList.Add(panel)
            Me.pnlBCtlList.Add(pnlB)
            Me.picCtlList.Add(pic)

            Me.picCtlList(Me.picCtlList.Count - 1).BringToFront()
            SelectItem(Me.pnlCtlList.Count - 1, True, True)   'Mark the icon as being selected

            Me.pnlCtlTag += 1

            For Each ctl In Me.Controls
                If ctl.name = PanelName Then
                    If Not newTop = Nothing Then
                        ctl.Top = newTop
                    End If
                    If Not newLeft = Nothing Then
                        ctl.Left = newLeft
                    End If
                    If Not newWidth = Nothing Then
                        ctl.width = newWidth
                        Me.pnlBCtlList(Me.pnlBCtlList.Count - 1).Width = newWidth - 8
                    End If
                    If Not newHeight = Nothing Then
                        ctl.height = newHeight
                        Me.pnlBCtlList(Me.pnlBCtlList.Count - 1).Height = newHeight - 8
                    End If
                    ' The panel was created unpinned, so only a True value changes it; passing
                    ' False leaves it unpinned.
                    If newPinned Then
                        ctl.Pinned = newPinned
                    End If
                    Me.SelectFirstIconY = ctl.top
                    Me.SelectFirstIconX = ctl.left
                    Me.SelectFirstIconW = ctl.width
                    Me.SelectFirstIconH = ctl.height
                    Exit For
                End If
            Next

            Return panel.Tag
        End If
    End Function
    ''' <summary>
    ''' Creates a square paver item, by default 100x100 facing East, and returns its tag, or Nothing
    ''' outside edit mode. Caller values of zero keep these defaults, as in the other builders.
    ''' </summary>
    Public Function NewPaver(newTop As Integer, newLeft As Integer, newWidth As Integer, newHeight As Integer, newPinned As Boolean)
        If Me.EditMode Then
            Me.DeselectAll()
            'BasePanel
            Dim panel As New BasePanel
            Dim PanelName As String
            With panel
                .Top = Me.ToolStripMap.Top + Me.ToolStripMap.Height + cGrid + RoundGrid(Me.ToolStripMap.Top + Me.ToolStripMap.Height)
                .Left = cGrid
                .Width = 100
                .Height = 100
                .BackColor = Me.cSelectColor
                .Direction = BasePanel.DirectionTypes.East
                .Pinned = False
                .ContextMenuStrip = Me.ContextMenuStripPinned
                .Name = "pnlPaver_" & Me.pnlCtlTag.ToString
                PanelName = .Name
                .Tag = Me.pnlCtlTag
                AddHandler .MouseDown, AddressOf Me.Paver_MouseDown
                AddHandler .MouseMove, AddressOf Me.Paver_MouseMove
            End With

            'Picture Box for shape
            Dim pnlB As New Panel
            With pnlB
                .Top = 0
                .Left = 0
                .Width = panel.Width
                .Height = panel.Height
                .BackgroundImage = My.Resources.Lane_Nobar
                .Name = "pnlBPaver_" & panel.Tag.ToString
                Dim pnlBName As String = .Name
                .Tag = panel.Tag
                AddHandler .Click, AddressOf Me.Icon_Click
                AddHandler .MouseDown, AddressOf Me.Pic_MouseDown
                AddHandler .MouseMove, AddressOf Me.Pic_MouseMove
            End With

            Dim pic As New PictureBox
            With pic
                ' The picture sits 2 pixels inside the inner panel and starts at zero size;
                ' AutoSize then grows it to the image's own dimensions.
                .Top = 2
                .Left = 2
                .Width = 0
                .Height = 0
                .Image = My.Resources.Lane_Nobar
                .SizeMode = PictureBoxSizeMode.AutoSize
                .Name = "picPaver_" & panel.Tag.ToString
                .Tag = panel.Tag
                AddHandler .Click, AddressOf Me.Icon_Click
                AddHandler .MouseDown, AddressOf Me.Pic_MouseDown
                AddHandler .MouseMove, AddressOf Me.Pic_MouseMove
            End With

            pnlB.Controls.Add(pic)
            panel.Controls.Add(pnlB)
            Me.Controls.Add(panel)

            Me.pnlCtlList.Add(panel)
            Me.pnlBCtlList.Add(pnlB)
            Me.picCtlList.Add(pic)

            Me.picCtlList(Me.picCtlList.Count - 1).BringToFront()
            SelectItem(Me.pnlCtlList.Count - 1, True, True)   'Mark the icon as being selected

            Me.pnlCtlTag += 1

            For Each ctl In Me.Controls
                If ctl.name = PanelName Then
                    ' As with lanes and photos, zero means keep the default; a non-zero width or
                    ' height sets the outer panel and an inner panel 8 pixels smaller.
                    If Not newTop = Nothing Then
                        ctl.Top = newTop
                    End If
                    If Not newLeft = Nothing Then
                        ctl.Left = newLeft
                    End If
                    If Not newWidth = Nothing Then
                        ctl.width = newWidth
                        Me.pnlBCtlList(Me.pnlBCtlList.Count - 1).Width = newWidth - 8
                    End If
                    If Not newHeight = Nothing Then
                        ctl.height = newHeight
                        Me.pnlBCtlList(Me.pnlBCtlList.Count - 1).Height = newHeight - 8
                    End If
                    If newPinned Then
                        ctl.Pinned = newPinned
                    End If
                    Me.SelectFirstIconY = ctl.top
                    Me.SelectFirstIconX = ctl.left
                    Me.SelectFirstIconW = ctl.width
                    Me.SelectFirstIconH = ctl.height
                    Exit For
                End If

            Next

            Return panel.Tag
        End If
    End Function

    ''' <summary>
    ''' Creates a text label item and returns its tag, or Nothing outside edit mode. The font size
    ''' also sets the starting panel height, and the panel width later follows the auto-sized label.
    ''' </summary>
    Public Function NewLabel(newText As String, newFontSize As Integer, newTop As Integer, newLeft As Integer)

        If Me.EditMode Then
            Me.DeselectAll()
            'BasePanel
            Dim panel As New BasePanel
            Dim PanelName As String
            With panel
                .Top = Me.ToolStripMap.Top + Me.ToolStripMap.Height + cGrid + RoundGrid(Me.ToolStripMap.Top + Me.ToolStripMap.Height)
                .Left = cGrid
                ' These 27x30 defaults apply to any font size other than 8, 12 or 20; those three
                ' sizes get heights of 15, 22 and 33.
                .Height = 27
                .Width = 30
                Select Case newFontSize
                    Case 8
                        .Height = 15
                        .Width = 30
                    Case 12
                        .Height = 22
                        .Width = 30
                    Case 20
                        .Height = 33
                        .Width = 30
                End Select
                ' The label shows the placeholder "Text" until a caller-supplied text replaces it
                ' in the loop below.
                .LabelText = "Text"
                .FontSize = newFontSize
                .BackColor = Me.cSelectColor
                .Direction = BasePanel.DirectionTypes.North
                .Name = "pnlLabel_" & Me.pnlCtlTag.ToString
                PanelName = .Name
                .Tag = Me.pnlCtlTag
            End With

            'Picture Box for shape
            Dim pnlB As New Panel
            With pnlB
                .Top = 0
                .Left = 0
                .Width = panel.Width
                .Height = panel.Height
                .BackColor = Me.cLabelPnlColor
                .Name = "pnlBLabel_" & panel.Tag.ToString
                Dim pnlBName As String = .Name
                .Tag = panel.Tag
                AddHandler .Click, AddressOf Me.Icon_Click
                ' Unlike the other items, the label's inner panel and label use Label_MouseDown,
                ' while mouse move is still shared with pictures.
                AddHandler .MouseDown, AddressOf Me.Label_MouseDown
                AddHandler .MouseMove, AddressOf Me.Pic_MouseMove
            End With

            Dim lbl As New Label
            With lbl
                .Top = 0
                .Left = 0
                .Width = panel.Width
                .Height = panel.Height
                .Text = panel.LabelText
                .Font = New Font("Microsoft Sans Serif, 8.25pt", newFontSize, FontStyle.Regular)
                .ForeColor = Me.cLabeltextColor
                ' With AutoSize on, the width and height set just above are replaced by whatever
                ' the text and font need.
                .AutoSize = True
                .BorderStyle = BorderStyle.FixedSingle
                .UseMnemonic = False
                .UseCompatibleTextRendering = True ' Mono draws no text for it otherwise
                .Name = "lblLabel_" & panel.Tag.ToString
                .AutoSize = True
                .Tag = panel.Tag
                AddHandler .Click, AddressOf Me.Icon_Click
                AddHandler .MouseDown, AddressOf Me.Label_MouseDown
                AddHandler .MouseMove, AddressOf Me.Pic_MouseMove
            End With

            pnlB.Controls.Add(lbl)
            panel.Controls.Add(pnlB)
            Me.Controls.Add(panel)

            Me.pnlCtlList.Add(panel)
            Me.pnlBCtlList.Add(pnlB)
            Me.lblCtlList.Add(lbl)

            Me.lblCtlList(Me.lblCtlList.Count - 1).BringToFront()
            ' Label panels go to the front, the opposite of lanes, so text stays readable above
            ' the other map items.
            Me.pnlCtlList(Me.pnlCtlList.Count - 1).BringToFront()
            SelectItem(Me.pnlCtlList.Count - 1, True, True)   'Mark the icon as being selected


            Me.pnlCtlTag += 1

            For Each ctl In Me.Controls
                If ctl.name = PanelName Then
                    If Not newTop = Nothing Then
                        ctl.Top = newTop
                    End If
                    If Not newLeft = Nothing Then
                        ctl.Left = newLeft
                    End If
                    ' When newText is empty, the placeholder text and the starting panel width are
                    ' kept.
                    If Not newText = "" Then
                        Me.lblCtlList(Me.lblCtlList.Count - 1).Text = newText
                        ctl.labeltext = newText
                        ' Copies the label's width as auto-sized for the new text onto the outer
                        ' panel. The inner panel is kept 8 pixels narrower; for example, a label
                        ' 60 wide gives an inner width of 52.
                        ctl.width = Me.lblCtlList(Me.lblCtlList.Count - 1).Width
                        Me.pnlBCtlList(Me.pnlBCtlList.Count - 1).Width = Me.lblCtlList(Me.lblCtlList.Count - 1).Width - 8
                    End If
                    Me.SelectFirstIconY = ctl.top
                    Me.SelectFirstIconX = ctl.left
                    Me.SelectFirstIconW = ctl.width
                    Me.SelectFirstIconH = ctl.height
                    Exit For
                End If
            Next

            Return panel.Tag
        End If
    End Function

#End Region
#Region "Local Variables"
    'Map size constants
    Const cGrid As Integer = 10
    ''' <summary>
    ''' Background color of an unselected lane panel; the other builders start their panels in
    ''' cSelectColor instead.
    ''' </summary>
    Dim cNotSelectColor As System.Drawing.Color
    ''' <summary>
    ''' Next tag to assign; it is used in control names and Tags and is incremented once for each
    ''' item built.
    ''' </summary>
    Dim pnlCtlTag As Integer

    ''' <summary>
    ''' Picture boxes of lanes, photos and pavers, kept index-aligned with the panel lists when
    ''' those items are added.
    ''' </summary>
    Dim picCtlList As List(Of System.Windows.Forms.PictureBox)
    ''' <summary>
    ''' Labels of text items; labels are not added to picCtlList, so only the two panel lists line
    ''' up with both of these lists.
    ''' </summary>
    Dim lblCtlList As List(Of System.Windows.Forms.Label)

    'Remember point when the icon is selected
    Dim SelectFirstIconX As Integer
    ''' <summary>
    ''' Each builder fills these with the new panel's final top, left, width and height after the
    ''' caller's overrides are applied.
    ''' </summary>
    Dim SelectFirstIconY As Integer
    Dim SelectFirstIconW As Integer
    Dim SelectFirstIconH As Integer

    ''' <summary>
    ''' Background of a label's inner panel and color of its text, applied when a label is created.
    ''' </summary>
    Dim cLabelPnlColor As Color
    Dim cLabeltextColor As Color

    Const cDeadtime As Integer = 100

#End Region
End Class
