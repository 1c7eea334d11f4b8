' Rotates every selected map icon a quarter turn clockwise while keeping the selection box's
' top-left corner fixed, and dumps the form's control lists to the console for diagnosis. The
' rotate handler finds the selected panels in pnlCtlList by their BackColor and remembers their
' Tags. For each Tag it moves the matching panel with a shared formula and swaps its width and
' height. The text before the first underscore in the panel's name decides the extra work: turning
' bitmaps, resizing the matching pnlBCtlList container, placing picCtlList pictures and advancing
' Direction. The shared fields SelectFirstIconX, SelectFirstIconY, SelectFirstIconW and
' SelectFirstIconH hold the box, and the handler swaps W and H at the end so the next click turns
' the box again.
Option Compare Text

Partial Public Class FrmMap
    Inherits System.Windows.Forms.Form

    '-----------------------------------------------------------------------------------------------------
    'Panel control arrays properties
    '   --------------------------------------------------------------

#Region "Menu Bar"
    'Rotate all the icons that are in the Selected State
    Private Sub ToolStripButtonRotate_Click(sender As Object, e As EventArgs) _
        Handles ToolStripButtonRotate.Click

        Dim I As Integer
        Dim Bitmap As Bitmap

        'Make a list of selected panels
        Dim SelectedList As New List(Of Integer)
        ' A panel counts as selected only when its BackColor equals cSelectColor, and all Tags are
        ' collected before any panel is moved. Each Tag must convert to Integer, since it is
        ' stored in a List(Of Integer).
        For Each pnl As BasePanel In pnlCtlList
            If pnl.BackColor = cSelectColor Then
                SelectedList.Add(pnl.Tag)
            End If
        Next

        'Rotate each selectd Panel/Picture object
        For Each tag As Integer In SelectedList
            ' For each selected Tag, pnlCtlList is scanned for the panel carrying it. The Exit For
            ' below stops at the first match, so if two panels shared a Tag only the earlier one
            ' would turn, and a Tag with no panel does nothing.
            For Each pnl As BasePanel In pnlCtlList

                If pnl.Tag = tag Then
                    'Rotate all selected items
                    Dim t, l As Integer
                    ' The move is a clockwise quarter turn inside the box whose top-left is
                    ' (SelectFirstIconX, SelectFirstIconY) and whose height is SelectFirstIconH.
                    ' The old distance right of X becomes the new distance below Y, and the old
                    ' bottom edge's distance above the box bottom becomes the new distance right
                    ' of X. With X=100, Y=50, H=40, a panel at Left 130, Top 70, Height 20 goes to
                    ' Left 100 - 90 + 90 = 100 and Top 50 + 130 - 100 = 80. The old Left and Top
                    ' are saved first because Left is overwritten before Top is computed.
                    t = pnl.Left
                    l = pnl.Top
                    ' This uses the panel's height from before the turn, which is why the width
                    ' and height swap comes only after both coordinates are set.
                    pnl.Left = SelectFirstIconX - (l + pnl.Height) + (SelectFirstIconY + SelectFirstIconH)
                    pnl.Top = SelectFirstIconY + t - SelectFirstIconX

                    ' The icon type is the name text before the first underscore, and Option
                    ' Compare Text makes this test and the Case labels below ignore letter case. A
                    ' name with no underscore gives IndexOf -1, and Mid throws ArgumentException
                    ' on a negative length. Labels keep their width and height and only change
                    ' position.
                    If Mid(pnl.Name, 1, pnl.Name.IndexOf("_")) <> "pnlLabel" Then
                        I = pnl.Width
                        pnl.Width = pnl.Height
                        pnl.Height = I
                    End If

                    ' Each case adjusts the inner pnlBCtlList container and the picCtlList
                    ' pictures reached through the panel's Tag. Types not listed, including
                    ' labels, get only the move and resize done above.
                    Select Case Mid(pnl.Name, 1, pnl.Name.IndexOf("_"))

                        Case "pnlLane"
                            Dim PicIndex, PnlBIndex As Integer
                            ' GetPicIndex and GetPnlBIndex turn the Tag into indexes into
                            ' picCtlList and pnlBCtlList. The code relies on those indexes
                            ' pointing at this panel's own container and picture.
                            PicIndex = GetPicIndex(pnl.Tag)
                            PnlBIndex = GetPnlBIndex(pnl.Tag)


                            'This section of code rotates the image of the icon
                            Bitmap = picCtlList(PicIndex).Image
                            ' RotateFlip turns the bitmap's pixels in place, so the same Bitmap
                            ' object is turned and then assigned back rather than a new image
                            ' being built.
                            Bitmap.RotateFlip(RotateFlipType.Rotate90FlipNone)
                            picCtlList(PicIndex).Image = Bitmap

                            'This section of code rotates the control shape of the icon
                            I = pnlBCtlList(PnlBIndex).Width
                            ' The container is resized before the picture is placed below, because
                            ' that placement reads the new Width and Height.
                            pnlBCtlList(PnlBIndex).Width = pnlBCtlList(PnlBIndex).Height
                            pnlBCtlList(PnlBIndex).Height = I

                            'This section of code resets the "Clockwise" Position of the Image
                            'Important to reset position of the image relative to the picturebox
                            If pnl.Direction = BasePanel.DirectionTypes.East Then
                                ' Direction steps clockwise: East, South, West, North and back to
                                ' East. After a turn to South the picture is pinned to the bottom,
                                ' and after a turn to East to the right edge, each with the extra
                                ' 8 pixels the code adds; after West or North it sits at 0,0. For
                                ' a container now 40 wide and 100 high holding a picture 30 high,
                                ' East to South sets Top = 100 - 30 + 8 = 78. A Direction outside
                                ' the four leaves both the direction and the picture where they
                                ' were.
                                pnl.Direction = BasePanel.DirectionTypes.South
                                picCtlList(PicIndex).Left = 0
                                picCtlList(PicIndex).Top = pnlBCtlList(PnlBIndex).Height - picCtlList(PicIndex).Height + 8

                            ElseIf pnl.Direction = BasePanel.DirectionTypes.South Then
                                pnl.Direction = BasePanel.DirectionTypes.West
                                picCtlList(PicIndex).Left = 0
                                picCtlList(PicIndex).Top = 0

                            ElseIf pnl.Direction = BasePanel.DirectionTypes.West Then
                                pnl.Direction = BasePanel.DirectionTypes.North
                                picCtlList(PicIndex).Left = 0
                                picCtlList(PicIndex).Top = 0

                            ElseIf pnl.Direction = BasePanel.DirectionTypes.North Then
                                pnl.Direction = BasePanel.DirectionTypes.East
                                picCtlList(PicIndex).Left = pnlBCtlList(PnlBIndex).Width - picCtlList(PicIndex).Width + 8
                                picCtlList(PicIndex).Top = 0
                            End If
                            ' Invalidate makes the PictureBox repaint, since its bitmap's pixels
                            ' changed without the control being told.
                            picCtlList(PicIndex).Invalidate()


                        ' Pavers turn only the shape of their container. Their Direction and any
                        ' image are left as they were.
                        Case "pnlPaver"
                            Dim PnlBIndex As Integer
                            PnlBIndex = GetPnlBIndex(pnl.Tag)

                            'This section of code rotates the control shape of the icon
                            I = pnlBCtlList(PnlBIndex).Width
                            pnlBCtlList(PnlBIndex).Width = pnlBCtlList(PnlBIndex).Height
                            pnlBCtlList(PnlBIndex).Height = I

                        Case "pnlDivider"
                            Dim PicIndex, PnlBIndex As Integer
                            ' Dividers show their image as the container's BackgroundImage, so
                            ' that bitmap is the one turned. The picture box only has its size
                            ' swapped.
                            PnlBIndex = GetPnlBIndex(pnl.Tag)
                            PicIndex = GetPicIndex(pnl.Tag)

                            'This section of code rotates the image of the icon
                            Bitmap = pnlBCtlList(PnlBIndex).BackgroundImage
                            Bitmap.RotateFlip(RotateFlipType.Rotate90FlipNone)
                            pnlBCtlList(PnlBIndex).BackgroundImage = Bitmap

                            'This section of code rotates the control shape of the icon
                            'Control shape of the container
                            I = pnlBCtlList(PnlBIndex).Width
                            pnlBCtlList(PnlBIndex).Width = pnlBCtlList(PnlBIndex).Height
                            pnlBCtlList(PnlBIndex).Height = I

                            'Control shape of the picturebox
                            I = picCtlList(PicIndex).Width
                            ' The picture box gets the same width and height swap as its
                            ' container, so the two keep matching shapes.
                            picCtlList(PicIndex).Width = picCtlList(PicIndex).Height
                            picCtlList(PicIndex).Height = I

                            ' Swapping Top and Left mirrors the container's inset inside its panel
                            ' across the diagonal. For example, Left 5 and Top 0 become Left 0 and
                            ' Top 5, so the inset follows the turned shape.
                            I = pnlBCtlList(PnlBIndex).Top
                            pnlBCtlList(PnlBIndex).Top = pnlBCtlList(PnlBIndex).Left
                            pnlBCtlList(PnlBIndex).Left = I

                            'This section of code resets the "Clockwise" direction of the icon
                            If pnl.Direction = BasePanel.DirectionTypes.East Then
                                ' This is the same clockwise step as for lanes, but no picture
                                ' position is reset here.
                                pnl.Direction = BasePanel.DirectionTypes.South

                            ElseIf pnl.Direction = BasePanel.DirectionTypes.South Then
                                pnl.Direction = BasePanel.DirectionTypes.West

                            ElseIf pnl.Direction = BasePanel.DirectionTypes.West Then
                                pnl.Direction = BasePanel.DirectionTypes.North

                            ElseIf pnl.Direction = BasePanel.DirectionTypes.North Then
                                pnl.Direction = BasePanel.DirectionTypes.East

                            End If
                            picCtlList(PicIndex).Invalidate()


                        ' Detectors need nothing beyond the shared move and the width and height
                        ' swap done above.
                        Case "chkDetector"
                            'No changes


                        Case "pnlSection2"
                            Dim PicIndex, PnlBIndex As Integer
                            ' Section icons own consecutive picCtlList entries starting at
                            ' PicIndex: four for pnlSection2, six for pnlSection3 and eight for
                            ' pnlSection4. Every PicIndex + n used below must fall inside the
                            ' list.
                            PnlBIndex = GetPnlBIndex(pnl.Tag)
                            PicIndex = GetPicIndex(pnl.Tag)

                            'This section of code rotates the control shape of the icon
                            I = pnlBCtlList(PnlBIndex).Width
                            pnlBCtlList(PnlBIndex).Width = pnlBCtlList(PnlBIndex).Height
                            pnlBCtlList(PnlBIndex).Height = I

                            ' The new Direction picks the layout. East or West lays the pictures
                            ' in a row at Top 2, and South or North in a column at Left 2, on a
                            ' 21-pixel pitch (2, 23). East and South count down from the far slot
                            ' while West and North count up from slot 2, so picture order reverses
                            ' every half turn. Entries k and k + 2 get the same spot. A Direction
                            ' outside the four changes no position, yet the images below still
                            ' turn.
                            Select Case pnl.Direction
                                Case BasePanel.DirectionTypes.North
                                    pnl.Direction = BasePanel.DirectionTypes.East
                                    picCtlList(PicIndex + 0).Top = 2
                                    picCtlList(PicIndex + 0).Left = 23
                                    picCtlList(PicIndex + 1).Top = 2
                                    picCtlList(PicIndex + 1).Left = 2
                                    picCtlList(PicIndex + 2).Top = 2
                                    picCtlList(PicIndex + 2).Left = 23
                                    picCtlList(PicIndex + 3).Top = 2
                                    picCtlList(PicIndex + 3).Left = 2
                                Case BasePanel.DirectionTypes.East
                                    pnl.Direction = BasePanel.DirectionTypes.South
                                    picCtlList(PicIndex + 0).Top = 23
                                    picCtlList(PicIndex + 0).Left = 2
                                    picCtlList(PicIndex + 1).Top = 2
                                    picCtlList(PicIndex + 1).Left = 2
                                    picCtlList(PicIndex + 2).Top = 23
                                    picCtlList(PicIndex + 2).Left = 2
                                    picCtlList(PicIndex + 3).Top = 2
                                    picCtlList(PicIndex + 3).Left = 2
                                Case BasePanel.DirectionTypes.South
                                    pnl.Direction = BasePanel.DirectionTypes.West
                                    picCtlList(PicIndex + 0).Top = 2
                                    picCtlList(PicIndex + 0).Left = 2
                                    picCtlList(PicIndex + 1).Top = 2
                                    picCtlList(PicIndex + 1).Left = 23
                                    picCtlList(PicIndex + 2).Top = 2
                                    picCtlList(PicIndex + 2).Left = 2
                                    picCtlList(PicIndex + 3).Top = 2
                                    picCtlList(PicIndex + 3).Left = 23
                                Case BasePanel.DirectionTypes.West
                                    pnl.Direction = BasePanel.DirectionTypes.North
                                    picCtlList(PicIndex + 0).Top = 2
                                    picCtlList(PicIndex + 0).Left = 2
                                    picCtlList(PicIndex + 1).Top = 23
                                    picCtlList(PicIndex + 1).Left = 2
                                    picCtlList(PicIndex + 2).Top = 2
                                    picCtlList(PicIndex + 2).Left = 2
                                    picCtlList(PicIndex + 3).Top = 23
                                    picCtlList(PicIndex + 3).Left = 2
                            End Select

                            ' Each picture's bitmap is turned in place after it is placed. The
                            ' loop bound must match the number of pictures this type owns.
                            For ImgIndex As Integer = 0 To 3
                                'This section of code rotates the image of the icon
                                picCtlList(PicIndex + ImgIndex).Image.RotateFlip(RotateFlipType.Rotate90FlipNone)
                                picCtlList(PicIndex + ImgIndex).Invalidate()
                            Next


                        Case "pnlSection3"
                            Dim PicIndex, PnlBIndex As Integer
                            PnlBIndex = GetPnlBIndex(pnl.Tag)
                            PicIndex = GetPicIndex(pnl.Tag)

                            'This section of code rotates the control shape of the icon
                            I = pnlBCtlList(PnlBIndex).Width
                            pnlBCtlList(PnlBIndex).Width = pnlBCtlList(PnlBIndex).Height
                            pnlBCtlList(PnlBIndex).Height = I

                            ' This uses the same scheme with three slots, 2, 23 and 44, and
                            ' entries k and k + 3 share a spot. On a turn from North to East,
                            ' pictures 0 to 2 go to Left 44, 23 and 2.
                            Select Case pnl.Direction
                                Case BasePanel.DirectionTypes.North
                                    pnl.Direction = BasePanel.DirectionTypes.East
                                    picCtlList(PicIndex + 0).Top = 2
                                    picCtlList(PicIndex + 0).Left = 44
                                    picCtlList(PicIndex + 1).Top = 2
                                    picCtlList(PicIndex + 1).Left = 23
                                    picCtlList(PicIndex + 2).Top = 2
                                    picCtlList(PicIndex + 2).Left = 2
                                    picCtlList(PicIndex + 3).Top = 2
                                    picCtlList(PicIndex + 3).Left = 44
                                    picCtlList(PicIndex + 4).Top = 2
                                    picCtlList(PicIndex + 4).Left = 23
                                    picCtlList(PicIndex + 5).Top = 2
                                    picCtlList(PicIndex + 5).Left = 2
                                Case BasePanel.DirectionTypes.East
                                    pnl.Direction = BasePanel.DirectionTypes.South
                                    picCtlList(PicIndex + 0).Top = 44
                                    picCtlList(PicIndex + 0).Left = 2
                                    picCtlList(PicIndex + 1).Top = 23
                                    picCtlList(PicIndex + 1).Left = 2
                                    picCtlList(PicIndex + 2).Top = 2
                                    picCtlList(PicIndex + 2).Left = 2
                                    picCtlList(PicIndex + 3).Top = 44
                                    picCtlList(PicIndex + 3).Left = 2
                                    picCtlList(PicIndex + 4).Top = 23
                                    picCtlList(PicIndex + 4).Left = 2
                                    picCtlList(PicIndex + 5).Top = 2
                                    picCtlList(PicIndex + 5).Left = 2
                                Case BasePanel.DirectionTypes.South
                                    pnl.Direction = BasePanel.DirectionTypes.West
                                    picCtlList(PicIndex + 0).Top = 2
                                    picCtlList(PicIndex + 0).Left = 2
                                    picCtlList(PicIndex + 1).Top = 2
                                    picCtlList(PicIndex + 1).Left = 23
                                    picCtlList(PicIndex + 2).Top = 2
                                    picCtlList(PicIndex + 2).Left = 44
                                    picCtlList(PicIndex + 3).Top = 2
                                    picCtlList(PicIndex + 3).Left = 2
                                    picCtlList(PicIndex + 4).Top = 2
                                    picCtlList(PicIndex + 4).Left = 23
                                    picCtlList(PicIndex + 5).Top = 2
                                    picCtlList(PicIndex + 5).Left = 44
                                Case BasePanel.DirectionTypes.West
                                    pnl.Direction = BasePanel.DirectionTypes.North
                                    picCtlList(PicIndex + 0).Top = 2
                                    picCtlList(PicIndex + 0).Left = 2
                                    picCtlList(PicIndex + 1).Top = 23
                                    picCtlList(PicIndex + 1).Left = 2
                                    picCtlList(PicIndex + 2).Top = 44
                                    picCtlList(PicIndex + 2).Left = 2
                                    picCtlList(PicIndex + 3).Top = 2
                                    picCtlList(PicIndex + 3).Left = 2
                                    picCtlList(PicIndex + 4).Top = 23
                                    picCtlList(PicIndex + 4).Left = 2
                                    picCtlList(PicIndex + 5).Top = 44
                                    picCtlList(PicIndex + 5).Left = 2
                            End Select

                            ' There are six pictures here, so the loop covers PicIndex through
                            ' PicIndex + 5.
                            For ImgIndex As Integer = 0 To 5
                                'This section of code rotates the image of the icon
                                picCtlList(PicIndex + ImgIndex).Image.RotateFlip(RotateFlipType.Rotate90FlipNone)
                                picCtlList(PicIndex + ImgIndex).Invalidate()
                            Next

                        Case "pnlSection4"
                            Dim PicIndex, PnlBIndex As Integer
                            PnlBIndex = GetPnlBIndex(pnl.Tag)
                            PicIndex = GetPicIndex(pnl.Tag)

                            'This section of code rotates the control shape of the icon
                            I = pnlBCtlList(PnlBIndex).Width
                            pnlBCtlList(PnlBIndex).Width = pnlBCtlList(PnlBIndex).Height
                            pnlBCtlList(PnlBIndex).Height = I

                            ' This uses the same scheme with four slots, 2, 23, 44 and 65, and
                            ' entries k and k + 4 share a spot. On a turn from West to North,
                            ' pictures 0 to 3 go to Top 2, 23, 44 and 65.
                            Select Case pnl.Direction
                                Case BasePanel.DirectionTypes.North
                                    pnl.Direction = BasePanel.DirectionTypes.East
                                    picCtlList(PicIndex + 0).Top = 2
                                    picCtlList(PicIndex + 0).Left = 65
                                    picCtlList(PicIndex + 1).Top = 2
                                    picCtlList(PicIndex + 1).Left = 44
                                    picCtlList(PicIndex + 2).Top = 2
                                    picCtlList(PicIndex + 2).Left = 23
                                    picCtlList(PicIndex + 3).Top = 2
                                    picCtlList(PicIndex + 3).Left = 2
                                    picCtlList(PicIndex + 4).Top = 2
                                    picCtlList(PicIndex + 4).Left = 65
                                    picCtlList(PicIndex + 5).Top = 2
                                    picCtlList(PicIndex + 5).Left = 44
                                    picCtlList(PicIndex + 6).Top = 2
                                    picCtlList(PicIndex + 6).Left = 23
                                    picCtlList(PicIndex + 7).Top = 2
                                    picCtlList(PicIndex + 7).Left = 2
                                Case BasePanel.DirectionTypes.East
                                    pnl.Direction = BasePanel.DirectionTypes.South
                                    picCtlList(PicIndex + 0).Top = 65
                                    picCtlList(PicIndex + 0).Left = 2
                                    picCtlList(PicIndex + 1).Top = 44
                                    picCtlList(PicIndex + 1).Left = 2
                                    picCtlList(PicIndex + 2).Top = 23
                                    picCtlList(PicIndex + 2).Left = 2
                                    picCtlList(PicIndex + 3).Top = 2
                                    picCtlList(PicIndex + 3).Left = 2
                                    picCtlList(PicIndex + 4).Top = 65
                                    picCtlList(PicIndex + 4).Left = 2
                                    picCtlList(PicIndex + 5).Top = 44
                                    picCtlList(PicIndex + 5).Left = 2
                                    picCtlList(PicIndex + 6).Top = 23
                                    picCtlList(PicIndex + 6).Left = 2
                                    picCtlList(PicIndex + 7).Top = 2
                                    picCtlList(PicIndex + 7).Left = 2
                                Case BasePanel.DirectionTypes.South
                                    pnl.Direction = BasePanel.DirectionTypes.West
                                    picCtlList(PicIndex + 0).Top = 2
                                    picCtlList(PicIndex + 0).Left = 2
                                    picCtlList(PicIndex + 1).Top = 2
                                    picCtlList(PicIndex + 1).Left = 23
                                    picCtlList(PicIndex + 2).Top = 2
                                    picCtlList(PicIndex + 2).Left = 44
                                    picCtlList(PicIndex + 3).Top = 2
                                    picCtlList(PicIndex + 3).Left = 65
                                    picCtlList(PicIndex + 4).Top = 2
                                    picCtlList(PicIndex + 4).Left = 2
                                    picCtlList(PicIndex + 5).Top = 2
                                    picCtlList(PicIndex + 5).Left = 23
                                    picCtlList(PicIndex + 6).Top = 2
                                    picCtlList(PicIndex + 6).Left = 44
                                    picCtlList(PicIndex + 7).Top = 2
                                    picCtlList(PicIndex + 7).Left = 65
                                Case BasePanel.DirectionTypes.West
                                    pnl.Direction = BasePanel.DirectionTypes.North
                                    picCtlList(PicIndex + 0).Top = 2
                                    picCtlList(PicIndex + 0).Left = 2
                                    picCtlList(PicIndex + 1).Top = 23
                                    picCtlList(PicIndex + 1).Left = 2
                                    picCtlList(PicIndex + 2).Top = 44
                                    picCtlList(PicIndex + 2).Left = 2
                                    picCtlList(PicIndex + 3).Top = 65
                                    picCtlList(PicIndex + 3).Left = 2
                                    picCtlList(PicIndex + 4).Top = 2
                                    picCtlList(PicIndex + 4).Left = 2
                                    picCtlList(PicIndex + 5).Top = 23
                                    picCtlList(PicIndex + 5).Left = 2
                                    picCtlList(PicIndex + 6).Top = 44
                                    picCtlList(PicIndex + 6).Left = 2
                                    picCtlList(PicIndex + 7).Top = 65
                                    picCtlList(PicIndex + 7).Left = 2
                            End Select

                            'This section of code rotates the image of the icon
                            For ImgIndex As Integer = 0 To 7
                                ' All eight pictures are turned and repainted, as in the smaller
                                ' sections.
                                picCtlList(PicIndex + ImgIndex).Image.RotateFlip(RotateFlipType.Rotate90FlipNone)
                                picCtlList(PicIndex + ImgIndex).Invalidate()
                            Next
                    End Select
                    ' Leaving the inner scan here also means no later panel in pnlCtlList is
                    ' checked for this Tag.
                    Exit For
                End If
            Next
        Next

        'Reset the Origins X Y Height Width
        I = SelectFirstIconH
        ' The box's height and width swap to match its turned shape, while its X and Y stay. Since
        ' the formula keeps the top-left corner fixed, a second click turns the icons again about
        ' the same corner.
        SelectFirstIconH = SelectFirstIconW
        SelectFirstIconW = I
    End Sub
#End Region

    '------------------------------------------------------------------------------------------------
    '------------------------------------------------------------------------------------------------
    Private Sub BtnTest_Click(sender As Object, e As EventArgs) Handles btnTest.Click
        ' Writes a diagnostic dump to the console: one summary line of counts, then one line for
        ' each list. Every name is followed by a comma and space, so an empty list prints only its
        ' heading.
        Dim I As Integer

        Console.WriteLine()
        ' The summary line leaves out lblCtlList, although its names are still listed below.
        Console.WriteLine("ctl=" & Me.Controls.Count & " pnl=" & pnlCtlList.Count & " pnlB=" & pnlBCtlList.Count & " pic=" & picCtlList.Count & " chk=" & chkCtlList.Count & " tmr=" & tmrCtlList.Count)

        Console.Write("Controls:   ")
        ' Me.Controls holds only the form's direct children.
        For I = 0 To Me.Controls.Count - 1
            Console.Write(Me.Controls(I).Name & ", ")
        Next
        Console.WriteLine()


        Console.Write("Panels: ")
        For I = 0 To pnlCtlList.Count - 1
            Console.Write(pnlCtlList(I).Name & ", ")
        Next
        Console.WriteLine()


        Console.Write("BasePanels: ")
        For I = 0 To pnlBCtlList.Count - 1
            Console.Write(pnlBCtlList(I).Name & ", ")
        Next
        Console.WriteLine()

        Console.Write("Pics: ")
        For I = 0 To picCtlList.Count - 1
            Console.Write(picCtlList(I).Name & ", ")
        Next
        Console.WriteLine()

        Console.Write("Checks: ")
        For I = 0 To chkCtlList.Count - 1
            Console.Write(chkCtlList(I).Name & ", ")
        Next
        Console.WriteLine()

        Console.Write("Labels: ")
        For I = 0 To lblCtlList.Count - 1
            Console.Write(lblCtlList(I).Name & ", ")
        Next
        Console.WriteLine()

        Console.Write("Timer Tags: ")
        ' Timer entries are listed by their Tag rather than by Name.
        For I = 0 To tmrCtlList.Count - 1
            Console.Write(tmrCtlList(I).Tag & ", ")
        Next
        Console.WriteLine()

    End Sub
End Class
