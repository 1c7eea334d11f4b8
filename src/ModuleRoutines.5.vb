' Records a channel's signal face type and loads the matching pictures into every lamp slot that
' displays that channel. A single Select Case on the face type chooses one fixed set of images.
' Each set is written into three pairs of module-level arrays: SignalOn/SignalOff,
' CmuSignalOn/CmuSignalOff, and TfSignalOn/TfSignalOff, which is filled only for channels below
' 16. Each channel owns three consecutive slots in every array, so the arrays must hold at least
' three entries per channel that can be passed in. The Boolean result tells the caller whether the
' face type was recognised.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Module ModuleRoutines


    ''' <summary>
    ''' Returns True (boxed in the Object result) when cFaceType is one of the handled face types,
    ''' and False otherwise. Slot addressing is the same in every array: channel n uses indices 3n,
    ''' 3n+1 and 3n+2 for the top (red), middle (yellow) and bottom (green) lamp positions. For
    ''' example, channel 5 uses slots 15, 16 and 17. There is no bounds check on cChIndex. An index
    ''' past an array's end raises an exception partway through a case, and any arrays written
    ''' before that point keep their new images.
    ''' </summary>
    Public Function SetChSignalFaces(ByVal cChIndex As Integer, ByVal cFaceType As SignalType) As Object
        'This routine sets the image for each SignalOn, SignalOff, CmuSignalOn, and CmuSignalOff
        'array based on the face type. The face type is stored in ChSignalStyle array.
        SetChSignalFaces = True
        ' The style is stored before the Select runs, so ChSignalStyle keeps the requested type
        ' even when Case Else rejects it. In that case the images from the previous face type
        ' remain in place. Code that reads ChSignalStyle later therefore sees the new type
        ' whatever the result.
        ChSignalStyle(cChIndex) = cFaceType
        ' Each case follows the same pattern. It fills the three "on" images and three "off"
        ' images in the main arrays, repeats them for the Cmu arrays, then repeats them for the Tf
        ' arrays when the channel is below 16. When adding a face type, write all six arrays in
        ' the same way, or one display will keep the previous face's pictures.
        Select Case cFaceType
            ' Ball faces use a round lamp in every position. All three off images are the same
            ' dark ball, so only the on images show which colour is lit.
            Case SignalType.cBall
                ' Slot 3n+0 is the top position and takes the red picture. For channel 0 that is
                ' index 0, and for channel 15 it is index 45.
                SignalOn(cChIndex * 3 + 0).Image = My.Resources.RedBallsm
                SignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowBallsm
                SignalOn(cChIndex * 3 + 2).Image = My.Resources.GreenBallsm
                ' Off images are what a slot shows while its lamp is dark. The on and off arrays
                ' for a slot are filled together, so switching between them needs no further
                ' lookup by face type.
                SignalOff(cChIndex * 3 + 0).Image = My.Resources.BallOffsm
                SignalOff(cChIndex * 3 + 1).Image = My.Resources.BallOffsm
                SignalOff(cChIndex * 3 + 2).Image = My.Resources.BallOffsm

                ' The Cmu arrays get exactly the same images as the main arrays in this case. Both
                ' views therefore draw the channel identically.
                CmuSignalOn(cChIndex * 3 + 0).Image = My.Resources.RedBallsm
                CmuSignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowBallsm
                CmuSignalOn(cChIndex * 3 + 2).Image = My.Resources.GreenBallsm
                CmuSignalOff(cChIndex * 3 + 0).Image = My.Resources.BallOffsm
                CmuSignalOff(cChIndex * 3 + 1).Image = My.Resources.BallOffsm
                CmuSignalOff(cChIndex * 3 + 2).Image = My.Resources.BallOffsm

                ' The Tf arrays are written only for channels 0 through 15, which covers slots 0
                ' through 47. Higher channels leave those arrays untouched, so they must not be
                ' read for channel 16 and above.
                If cChIndex < 16 Then
                    TfSignalOn(cChIndex * 3 + 0).Image = My.Resources.RedBallsm
                    TfSignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowBallsm
                    TfSignalOn(cChIndex * 3 + 2).Image = My.Resources.GreenBallsm
                    TfSignalOff(cChIndex * 3 + 0).Image = My.Resources.BallOffsm
                    TfSignalOff(cChIndex * 3 + 1).Image = My.Resources.BallOffsm
                    TfSignalOff(cChIndex * 3 + 2).Image = My.Resources.BallOffsm
                End If
            ' Two face types share one face here. Left-arrow and cFyaProtLeftModeGH channels both
            ' get a full red, yellow and green left-arrow set with dark arrow off images.
            Case SignalType.cLeftArrow, SignalType.cFyaProtLeftModeGH
                ' Every lit position uses a left arrow in its own colour. All three off images are
                ' the same dark left arrow.
                SignalOn(cChIndex * 3 + 0).Image = My.Resources.RedLArrow
                SignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowLArrow
                SignalOn(cChIndex * 3 + 2).Image = My.Resources.GreenLArrow
                SignalOff(cChIndex * 3 + 0).Image = My.Resources.ArrowLOff
                SignalOff(cChIndex * 3 + 1).Image = My.Resources.ArrowLOff
                SignalOff(cChIndex * 3 + 2).Image = My.Resources.ArrowLOff

                CmuSignalOn(cChIndex * 3 + 0).Image = My.Resources.RedLArrow
                CmuSignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowLArrow
                CmuSignalOn(cChIndex * 3 + 2).Image = My.Resources.GreenLArrow
                CmuSignalOff(cChIndex * 3 + 0).Image = My.Resources.ArrowLOff
                CmuSignalOff(cChIndex * 3 + 1).Image = My.Resources.ArrowLOff
                CmuSignalOff(cChIndex * 3 + 2).Image = My.Resources.ArrowLOff

                If cChIndex < 16 Then
                    TfSignalOn(cChIndex * 3 + 0).Image = My.Resources.RedLArrow
                    TfSignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowLArrow
                    TfSignalOn(cChIndex * 3 + 2).Image = My.Resources.GreenLArrow
                    TfSignalOff(cChIndex * 3 + 0).Image = My.Resources.ArrowLOff
                    TfSignalOff(cChIndex * 3 + 1).Image = My.Resources.ArrowLOff
                    TfSignalOff(cChIndex * 3 + 2).Image = My.Resources.ArrowLOff
                End If

            ' Pedestrian faces use only the top and bottom positions. The top slot shows the red
            ' hand-style image (DWonR) and the bottom shows the walk image (WalkOnG). The middle
            ' slot gets YellowNone and NoneOff, so it shows an empty position whether on or off.
            Case SignalType.cPed
                ' The top slot holds the red pedestrian image and the bottom slot the green one,
                ' matching the red-top, green-bottom order used by vehicle faces.
                SignalOn(cChIndex * 3 + 0).Image = My.Resources.DWonR
                SignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowNone
                SignalOn(cChIndex * 3 + 2).Image = My.Resources.WalkOnG
                SignalOff(cChIndex * 3 + 0).Image = My.Resources.DWoff
                SignalOff(cChIndex * 3 + 1).Image = My.Resources.NoneOff
                SignalOff(cChIndex * 3 + 2).Image = My.Resources.WalkOff

                CmuSignalOn(cChIndex * 3 + 0).Image = My.Resources.DWonR
                CmuSignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowNone
                CmuSignalOn(cChIndex * 3 + 2).Image = My.Resources.WalkOnG
                CmuSignalOff(cChIndex * 3 + 0).Image = My.Resources.DWoff
                CmuSignalOff(cChIndex * 3 + 1).Image = My.Resources.NoneOff
                CmuSignalOff(cChIndex * 3 + 2).Image = My.Resources.WalkOff

                If cChIndex < 16 Then
                    TfSignalOn(cChIndex * 3 + 0).Image = My.Resources.DWonR
                    TfSignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowNone
                    TfSignalOn(cChIndex * 3 + 2).Image = My.Resources.WalkOnG
                    TfSignalOff(cChIndex * 3 + 0).Image = My.Resources.DWoff
                    TfSignalOff(cChIndex * 3 + 1).Image = My.Resources.NoneOff
                    TfSignalOff(cChIndex * 3 + 2).Image = My.Resources.WalkOff
                End If

            ' cPPLT keeps the red position empty (RedNone and NoneOff). Only the yellow and green
            ' positions carry left arrows, with dark left arrows when off.
            Case SignalType.cPPLT
                ' RedNone is used even in the "on" array, so switching slot 3n+0 on still shows no
                ' red arrow for this face.
                SignalOn(cChIndex * 3 + 0).Image = My.Resources.RedNone
                SignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowLArrow
                SignalOn(cChIndex * 3 + 2).Image = My.Resources.GreenLArrow
                SignalOff(cChIndex * 3 + 0).Image = My.Resources.NoneOff
                SignalOff(cChIndex * 3 + 1).Image = My.Resources.ArrowLOff
                SignalOff(cChIndex * 3 + 2).Image = My.Resources.ArrowLOff

                CmuSignalOn(cChIndex * 3 + 0).Image = My.Resources.RedNone
                CmuSignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowLArrow
                CmuSignalOn(cChIndex * 3 + 2).Image = My.Resources.GreenLArrow
                CmuSignalOff(cChIndex * 3 + 0).Image = My.Resources.NoneOff
                CmuSignalOff(cChIndex * 3 + 1).Image = My.Resources.ArrowLOff
                CmuSignalOff(cChIndex * 3 + 2).Image = My.Resources.ArrowLOff

                If cChIndex < 16 Then
                    TfSignalOn(cChIndex * 3 + 0).Image = My.Resources.RedNone
                    TfSignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowLArrow
                    TfSignalOn(cChIndex * 3 + 2).Image = My.Resources.GreenLArrow
                    TfSignalOff(cChIndex * 3 + 0).Image = My.Resources.NoneOff
                    TfSignalOff(cChIndex * 3 + 1).Image = My.Resources.ArrowLOff
                    TfSignalOff(cChIndex * 3 + 2).Image = My.Resources.ArrowLOff
                End If

            ' Right-arrow faces mirror the left-arrow case position for position, using the
            ' right-arrow image family and a single dark right arrow for all three off states.
            Case SignalType.cRightArrow
                SignalOn(cChIndex * 3 + 0).Image = My.Resources.RedRArrow
                SignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowRArrow
                SignalOn(cChIndex * 3 + 2).Image = My.Resources.GreenRArrow
                SignalOff(cChIndex * 3 + 0).Image = My.Resources.RightArrowOff
                SignalOff(cChIndex * 3 + 1).Image = My.Resources.RightArrowOff
                SignalOff(cChIndex * 3 + 2).Image = My.Resources.RightArrowOff

                CmuSignalOn(cChIndex * 3 + 0).Image = My.Resources.RedRArrow
                CmuSignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowRArrow
                CmuSignalOn(cChIndex * 3 + 2).Image = My.Resources.GreenRArrow
                CmuSignalOff(cChIndex * 3 + 0).Image = My.Resources.RightArrowOff
                CmuSignalOff(cChIndex * 3 + 1).Image = My.Resources.RightArrowOff
                CmuSignalOff(cChIndex * 3 + 2).Image = My.Resources.RightArrowOff

                If cChIndex < 16 Then
                    TfSignalOn(cChIndex * 3 + 0).Image = My.Resources.RedRArrow
                    TfSignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowRArrow
                    TfSignalOn(cChIndex * 3 + 2).Image = My.Resources.GreenRArrow
                    TfSignalOff(cChIndex * 3 + 0).Image = My.Resources.RightArrowOff
                    TfSignalOff(cChIndex * 3 + 1).Image = My.Resources.RightArrowOff
                    TfSignalOff(cChIndex * 3 + 2).Image = My.Resources.RightArrowOff
                End If
            ' cPPRT mirrors cPPLT with right arrows. The red position stays empty, and the yellow
            ' and green positions carry right arrows.
            Case SignalType.cPPRT
                SignalOn(cChIndex * 3 + 0).Image = My.Resources.RedNone
                SignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowRArrow
                SignalOn(cChIndex * 3 + 2).Image = My.Resources.GreenRArrow
                SignalOff(cChIndex * 3 + 0).Image = My.Resources.NoneOff
                SignalOff(cChIndex * 3 + 1).Image = My.Resources.RightArrowOff
                SignalOff(cChIndex * 3 + 2).Image = My.Resources.RightArrowOff

                CmuSignalOn(cChIndex * 3 + 0).Image = My.Resources.RedNone
                CmuSignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowRArrow
                CmuSignalOn(cChIndex * 3 + 2).Image = My.Resources.GreenRArrow
                CmuSignalOff(cChIndex * 3 + 0).Image = My.Resources.NoneOff
                CmuSignalOff(cChIndex * 3 + 1).Image = My.Resources.RightArrowOff
                CmuSignalOff(cChIndex * 3 + 2).Image = My.Resources.RightArrowOff

                If cChIndex < 16 Then
                    TfSignalOn(cChIndex * 3 + 0).Image = My.Resources.RedNone
                    TfSignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowRArrow
                    TfSignalOn(cChIndex * 3 + 2).Image = My.Resources.GreenRArrow
                    TfSignalOff(cChIndex * 3 + 0).Image = My.Resources.NoneOff
                    TfSignalOff(cChIndex * 3 + 1).Image = My.Resources.RightArrowOff
                    TfSignalOff(cChIndex * 3 + 2).Image = My.Resources.RightArrowOff
                End If


            ' These two left-turn types share one face. The bottom position, normally green, shows
            ' the flashing-yellow left arrow (YellowLFyaArrow) instead of a green arrow. The red
            ' and middle positions keep the normal red and yellow left arrows.
            Case SignalType.cFyaLOlp, SignalType.cFyaLPerm
                SignalOn(cChIndex * 3 + 0).Image = My.Resources.RedLArrow
                SignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowLArrow
                ' The bottom slot 3n+2 gets the flashing-yellow arrow picture, so whatever
                ' switches this channel's bottom lamp on shows flashing yellow rather than green
                ' for these face types.
                SignalOn(cChIndex * 3 + 2).Image = My.Resources.YellowLFyaArrow
                SignalOff(cChIndex * 3 + 0).Image = My.Resources.ArrowLOff
                SignalOff(cChIndex * 3 + 1).Image = My.Resources.ArrowLOff
                SignalOff(cChIndex * 3 + 2).Image = My.Resources.ArrowLOff

                CmuSignalOn(cChIndex * 3 + 0).Image = My.Resources.RedLArrow
                CmuSignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowLArrow
                CmuSignalOn(cChIndex * 3 + 2).Image = My.Resources.YellowLFyaArrow
                CmuSignalOff(cChIndex * 3 + 0).Image = My.Resources.ArrowLOff
                CmuSignalOff(cChIndex * 3 + 1).Image = My.Resources.ArrowLOff
                CmuSignalOff(cChIndex * 3 + 2).Image = My.Resources.ArrowLOff

                If cChIndex < 16 Then
                    TfSignalOn(cChIndex * 3 + 0).Image = My.Resources.RedLArrow
                    TfSignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowLArrow
                    TfSignalOn(cChIndex * 3 + 2).Image = My.Resources.YellowLFyaArrow
                    TfSignalOff(cChIndex * 3 + 0).Image = My.Resources.ArrowLOff
                    TfSignalOff(cChIndex * 3 + 1).Image = My.Resources.ArrowLOff
                    TfSignalOff(cChIndex * 3 + 2).Image = My.Resources.ArrowLOff
                End If

            ' Right-hand counterpart of the left flashing-yellow case. Red and yellow right arrows
            ' are in the top and middle positions, and the flashing-yellow right arrow is in the
            ' bottom position.
            Case SignalType.cFyaROlp, SignalType.cFyaRperm
                SignalOn(cChIndex * 3 + 0).Image = My.Resources.RedRArrow
                SignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowRArrow
                SignalOn(cChIndex * 3 + 2).Image = My.Resources.YellowRFyaArrow
                SignalOff(cChIndex * 3 + 0).Image = My.Resources.RightArrowOff
                SignalOff(cChIndex * 3 + 1).Image = My.Resources.RightArrowOff
                SignalOff(cChIndex * 3 + 2).Image = My.Resources.RightArrowOff

                CmuSignalOn(cChIndex * 3 + 0).Image = My.Resources.RedRArrow
                CmuSignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowRArrow
                CmuSignalOn(cChIndex * 3 + 2).Image = My.Resources.YellowRFyaArrow
                CmuSignalOff(cChIndex * 3 + 0).Image = My.Resources.RightArrowOff
                CmuSignalOff(cChIndex * 3 + 1).Image = My.Resources.RightArrowOff
                CmuSignalOff(cChIndex * 3 + 2).Image = My.Resources.RightArrowOff

                If cChIndex < 16 Then
                    TfSignalOn(cChIndex * 3 + 0).Image = My.Resources.RedRArrow
                    TfSignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowRArrow
                    TfSignalOn(cChIndex * 3 + 2).Image = My.Resources.YellowRFyaArrow
                    TfSignalOff(cChIndex * 3 + 0).Image = My.Resources.RightArrowOff
                    TfSignalOff(cChIndex * 3 + 1).Image = My.Resources.RightArrowOff
                    TfSignalOff(cChIndex * 3 + 2).Image = My.Resources.RightArrowOff
                End If
            ' Only the bottom position is live, showing a green right arrow. The top and middle
            ' positions get the "None" images both on and off, so lighting them has no visible
            ' effect.
            Case SignalType.cFyaRGa
                SignalOn(cChIndex * 3 + 0).Image = My.Resources.RedNone
                SignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowNone
                SignalOn(cChIndex * 3 + 2).Image = My.Resources.GreenRArrow
                SignalOff(cChIndex * 3 + 0).Image = My.Resources.NoneOff
                SignalOff(cChIndex * 3 + 1).Image = My.Resources.NoneOff
                SignalOff(cChIndex * 3 + 2).Image = My.Resources.RightArrowOff

                CmuSignalOn(cChIndex * 3 + 0).Image = My.Resources.RedNone
                CmuSignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowNone
                CmuSignalOn(cChIndex * 3 + 2).Image = My.Resources.GreenRArrow
                CmuSignalOff(cChIndex * 3 + 0).Image = My.Resources.NoneOff
                CmuSignalOff(cChIndex * 3 + 1).Image = My.Resources.NoneOff
                CmuSignalOff(cChIndex * 3 + 2).Image = My.Resources.RightArrowOff

                If cChIndex < 16 Then
                    TfSignalOn(cChIndex * 3 + 0).Image = My.Resources.RedNone
                    TfSignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowNone
                    TfSignalOn(cChIndex * 3 + 2).Image = My.Resources.GreenRArrow
                    TfSignalOff(cChIndex * 3 + 0).Image = My.Resources.NoneOff
                    TfSignalOff(cChIndex * 3 + 1).Image = My.Resources.NoneOff
                    TfSignalOff(cChIndex * 3 + 2).Image = My.Resources.RightArrowOff
                End If

            ' Left-hand counterpart of cFyaRGa. Only the bottom position shows anything, a green
            ' left arrow with a dark left arrow as its off image.
            Case SignalType.cFyaLGa
                SignalOn(cChIndex * 3 + 0).Image = My.Resources.RedNone
                SignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowNone
                SignalOn(cChIndex * 3 + 2).Image = My.Resources.GreenLArrow
                SignalOff(cChIndex * 3 + 0).Image = My.Resources.NoneOff
                SignalOff(cChIndex * 3 + 1).Image = My.Resources.NoneOff
                SignalOff(cChIndex * 3 + 2).Image = My.Resources.ArrowLOff

                CmuSignalOn(cChIndex * 3 + 0).Image = My.Resources.RedNone
                CmuSignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowNone
                CmuSignalOn(cChIndex * 3 + 2).Image = My.Resources.GreenLArrow
                CmuSignalOff(cChIndex * 3 + 0).Image = My.Resources.NoneOff
                CmuSignalOff(cChIndex * 3 + 1).Image = My.Resources.NoneOff
                CmuSignalOff(cChIndex * 3 + 2).Image = My.Resources.ArrowLOff

                If cChIndex < 16 Then
                    TfSignalOn(cChIndex * 3 + 0).Image = My.Resources.RedNone
                    TfSignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowNone
                    TfSignalOn(cChIndex * 3 + 2).Image = My.Resources.GreenLArrow
                    TfSignalOff(cChIndex * 3 + 0).Image = My.Resources.NoneOff
                    TfSignalOff(cChIndex * 3 + 1).Image = My.Resources.NoneOff
                    TfSignalOff(cChIndex * 3 + 2).Image = My.Resources.ArrowLOff
                End If

            ' Transit faces use white bar shapes instead of coloured lamps. The bottom position
            ' shows a vertical bar. In the main and Tf arrays the top and middle positions both
            ' show a horizontal bar.
            Case SignalType.cTransit2
                ' Slots 3n+0 and 3n+1 both receive HorizontalWhite here, so in these arrays the
                ' top and middle positions look the same when lit.
                SignalOn(cChIndex * 3 + 0).Image = My.Resources.HorizontalWhite
                SignalOn(cChIndex * 3 + 1).Image = My.Resources.HorizontalWhite
                SignalOn(cChIndex * 3 + 2).Image = My.Resources.VerticalWhite
                SignalOff(cChIndex * 3 + 0).Image = My.Resources.NoneOff
                SignalOff(cChIndex * 3 + 1).Image = My.Resources.NoneOff
                SignalOff(cChIndex * 3 + 2).Image = My.Resources.VerticalOff

                ' For the Cmu arrays the middle on image is NoneOff rather than HorizontalWhite.
                ' The Cmu view therefore shows nothing in the middle position for this face even
                ' when it is lit.
                CmuSignalOn(cChIndex * 3 + 0).Image = My.Resources.HorizontalWhite
                CmuSignalOn(cChIndex * 3 + 1).Image = My.Resources.NoneOff
                CmuSignalOn(cChIndex * 3 + 2).Image = My.Resources.VerticalWhite
                CmuSignalOff(cChIndex * 3 + 0).Image = My.Resources.NoneOff
                CmuSignalOff(cChIndex * 3 + 1).Image = My.Resources.NoneOff
                CmuSignalOff(cChIndex * 3 + 2).Image = My.Resources.VerticalOff

                If cChIndex < 16 Then
                    TfSignalOn(cChIndex * 3 + 0).Image = My.Resources.HorizontalWhite
                    TfSignalOn(cChIndex * 3 + 1).Image = My.Resources.HorizontalWhite
                    TfSignalOn(cChIndex * 3 + 2).Image = My.Resources.VerticalWhite
                    TfSignalOff(cChIndex * 3 + 0).Image = My.Resources.NoneOff
                    TfSignalOff(cChIndex * 3 + 1).Image = My.Resources.NoneOff
                    TfSignalOff(cChIndex * 3 + 2).Image = My.Resources.VerticalOff
                End If
            ' The three-aspect transit face gives each position its own shape: horizontal bar on
            ' top, triangle in the middle, and vertical bar at the bottom. Each shape has a
            ' matching off image, except the top position, whose off image is NoneOff.
            Case SignalType.cTransit3
                SignalOn(cChIndex * 3 + 0).Image = My.Resources.HorizontalWhite
                SignalOn(cChIndex * 3 + 1).Image = My.Resources.TriangleWhite
                SignalOn(cChIndex * 3 + 2).Image = My.Resources.VerticalWhite
                SignalOff(cChIndex * 3 + 0).Image = My.Resources.NoneOff
                SignalOff(cChIndex * 3 + 1).Image = My.Resources.TriangleOff
                SignalOff(cChIndex * 3 + 2).Image = My.Resources.VerticalOff

                CmuSignalOn(cChIndex * 3 + 0).Image = My.Resources.HorizontalWhite
                CmuSignalOn(cChIndex * 3 + 1).Image = My.Resources.TriangleWhite
                CmuSignalOn(cChIndex * 3 + 2).Image = My.Resources.VerticalWhite
                CmuSignalOff(cChIndex * 3 + 0).Image = My.Resources.NoneOff
                CmuSignalOff(cChIndex * 3 + 1).Image = My.Resources.TriangleOff
                CmuSignalOff(cChIndex * 3 + 2).Image = My.Resources.VerticalOff

                If cChIndex < 16 Then
                    TfSignalOn(cChIndex * 3 + 0).Image = My.Resources.HorizontalWhite
                    TfSignalOn(cChIndex * 3 + 1).Image = My.Resources.TriangleWhite
                    TfSignalOn(cChIndex * 3 + 2).Image = My.Resources.VerticalWhite
                    TfSignalOff(cChIndex * 3 + 0).Image = My.Resources.NoneOff
                    TfSignalOff(cChIndex * 3 + 1).Image = My.Resources.TriangleOff
                    TfSignalOff(cChIndex * 3 + 2).Image = My.Resources.VerticalOff
                End If
            ' Bicycle faces use a bike symbol in red, yellow and green for the three positions. A
            ' single dark bike image serves as the off state for all three.
            Case SignalType.cBike3
                SignalOn(cChIndex * 3 + 0).Image = My.Resources.BikeOnR
                SignalOn(cChIndex * 3 + 1).Image = My.Resources.BikeOnY
                SignalOn(cChIndex * 3 + 2).Image = My.Resources.BikeOnG
                SignalOff(cChIndex * 3 + 0).Image = My.Resources.BikeOff
                SignalOff(cChIndex * 3 + 1).Image = My.Resources.BikeOff
                SignalOff(cChIndex * 3 + 2).Image = My.Resources.BikeOff

                CmuSignalOn(cChIndex * 3 + 0).Image = My.Resources.BikeOnR
                CmuSignalOn(cChIndex * 3 + 1).Image = My.Resources.BikeOnY
                CmuSignalOn(cChIndex * 3 + 2).Image = My.Resources.BikeOnG
                CmuSignalOff(cChIndex * 3 + 0).Image = My.Resources.BikeOff
                CmuSignalOff(cChIndex * 3 + 1).Image = My.Resources.BikeOff
                CmuSignalOff(cChIndex * 3 + 2).Image = My.Resources.BikeOff

                If cChIndex < 16 Then
                    TfSignalOn(cChIndex * 3 + 0).Image = My.Resources.BikeOnR
                    TfSignalOn(cChIndex * 3 + 1).Image = My.Resources.BikeOnY
                    TfSignalOn(cChIndex * 3 + 2).Image = My.Resources.BikeOnG
                    TfSignalOff(cChIndex * 3 + 0).Image = My.Resources.BikeOff
                    TfSignalOff(cChIndex * 3 + 1).Image = My.Resources.BikeOff
                    TfSignalOff(cChIndex * 3 + 2).Image = My.Resources.BikeOff
                End If
            ' Unused channels get blank images in every position, on and off. A channel set to
            ' cNotUsed therefore draws as empty regardless of its lamp states, yet still returns
            ' True.
            Case SignalType.cNotUsed
                SignalOn(cChIndex * 3 + 0).Image = My.Resources.RedNone
                SignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowNone
                SignalOn(cChIndex * 3 + 2).Image = My.Resources.GreenNone
                SignalOff(cChIndex * 3 + 0).Image = My.Resources.NoneOff
                SignalOff(cChIndex * 3 + 1).Image = My.Resources.NoneOff
                SignalOff(cChIndex * 3 + 2).Image = My.Resources.NoneOff

                CmuSignalOn(cChIndex * 3 + 0).Image = My.Resources.RedNone
                CmuSignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowNone
                CmuSignalOn(cChIndex * 3 + 2).Image = My.Resources.GreenNone
                CmuSignalOff(cChIndex * 3 + 0).Image = My.Resources.NoneOff
                CmuSignalOff(cChIndex * 3 + 1).Image = My.Resources.NoneOff
                CmuSignalOff(cChIndex * 3 + 2).Image = My.Resources.NoneOff

                If cChIndex < 16 Then
                    TfSignalOn(cChIndex * 3 + 0).Image = My.Resources.RedNone
                    TfSignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowNone
                    TfSignalOn(cChIndex * 3 + 2).Image = My.Resources.GreenNone
                    TfSignalOff(cChIndex * 3 + 0).Image = My.Resources.NoneOff
                    TfSignalOff(cChIndex * 3 + 1).Image = My.Resources.NoneOff
                    TfSignalOff(cChIndex * 3 + 2).Image = My.Resources.NoneOff
                End If


            ' The beacon cases draw a beacon lamp only in the positions named by the type and
            ' leave the others as blank "None" images. This one lights only the top position, with
            ' a red beacon.
            Case SignalType.cBeaconRdriver
                SignalOn(cChIndex * 3 + 0).Image = My.Resources.BeaconRed
                SignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowNone
                SignalOn(cChIndex * 3 + 2).Image = My.Resources.GreenNone
                SignalOff(cChIndex * 3 + 0).Image = My.Resources.BeaconOff
                SignalOff(cChIndex * 3 + 1).Image = My.Resources.NoneOff
                SignalOff(cChIndex * 3 + 2).Image = My.Resources.NoneOff

                CmuSignalOn(cChIndex * 3 + 0).Image = My.Resources.BeaconRed
                CmuSignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowNone
                CmuSignalOn(cChIndex * 3 + 2).Image = My.Resources.GreenNone
                CmuSignalOff(cChIndex * 3 + 0).Image = My.Resources.BeaconOff
                CmuSignalOff(cChIndex * 3 + 1).Image = My.Resources.NoneOff
                CmuSignalOff(cChIndex * 3 + 2).Image = My.Resources.NoneOff

                If cChIndex < 16 Then
                    TfSignalOn(cChIndex * 3 + 0).Image = My.Resources.BeaconRed
                    TfSignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowNone
                    TfSignalOn(cChIndex * 3 + 2).Image = My.Resources.GreenNone
                    TfSignalOff(cChIndex * 3 + 0).Image = My.Resources.BeaconOff
                    TfSignalOff(cChIndex * 3 + 1).Image = My.Resources.NoneOff
                    TfSignalOff(cChIndex * 3 + 2).Image = My.Resources.NoneOff
                End If
            ' Only the middle position carries a beacon, in yellow. The top and bottom positions
            ' stay blank both on and off.
            Case SignalType.cBeaconYdriver
                SignalOn(cChIndex * 3 + 0).Image = My.Resources.RedNone
                SignalOn(cChIndex * 3 + 1).Image = My.Resources.BeaconYellow
                SignalOn(cChIndex * 3 + 2).Image = My.Resources.GreenNone
                SignalOff(cChIndex * 3 + 0).Image = My.Resources.NoneOff
                SignalOff(cChIndex * 3 + 1).Image = My.Resources.BeaconOff
                SignalOff(cChIndex * 3 + 2).Image = My.Resources.NoneOff

                CmuSignalOn(cChIndex * 3 + 0).Image = My.Resources.RedNone
                CmuSignalOn(cChIndex * 3 + 1).Image = My.Resources.BeaconYellow
                CmuSignalOn(cChIndex * 3 + 2).Image = My.Resources.GreenNone
                CmuSignalOff(cChIndex * 3 + 0).Image = My.Resources.NoneOff
                CmuSignalOff(cChIndex * 3 + 1).Image = My.Resources.BeaconOff
                CmuSignalOff(cChIndex * 3 + 2).Image = My.Resources.NoneOff

                If cChIndex < 16 Then
                    TfSignalOn(cChIndex * 3 + 0).Image = My.Resources.RedNone
                    TfSignalOn(cChIndex * 3 + 1).Image = My.Resources.BeaconYellow
                    TfSignalOn(cChIndex * 3 + 2).Image = My.Resources.GreenNone
                    TfSignalOff(cChIndex * 3 + 0).Image = My.Resources.NoneOff
                    TfSignalOff(cChIndex * 3 + 1).Image = My.Resources.BeaconOff
                    TfSignalOff(cChIndex * 3 + 2).Image = My.Resources.NoneOff
                End If
            ' Only the bottom position carries a beacon, in green. The top and middle positions
            ' stay blank both on and off.
            Case SignalType.cBeaconGdriver
                SignalOn(cChIndex * 3 + 0).Image = My.Resources.RedNone
                SignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowNone
                SignalOn(cChIndex * 3 + 2).Image = My.Resources.BeaconGreen
                SignalOff(cChIndex * 3 + 0).Image = My.Resources.NoneOff
                SignalOff(cChIndex * 3 + 1).Image = My.Resources.NoneOff
                SignalOff(cChIndex * 3 + 2).Image = My.Resources.BeaconOff

                CmuSignalOn(cChIndex * 3 + 0).Image = My.Resources.RedNone
                CmuSignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowNone
                CmuSignalOn(cChIndex * 3 + 2).Image = My.Resources.BeaconGreen
                CmuSignalOff(cChIndex * 3 + 0).Image = My.Resources.NoneOff
                CmuSignalOff(cChIndex * 3 + 1).Image = My.Resources.NoneOff
                CmuSignalOff(cChIndex * 3 + 2).Image = My.Resources.BeaconOff

                If cChIndex < 16 Then
                    TfSignalOn(cChIndex * 3 + 0).Image = My.Resources.RedNone
                    TfSignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowNone
                    TfSignalOn(cChIndex * 3 + 2).Image = My.Resources.BeaconGreen
                    TfSignalOff(cChIndex * 3 + 0).Image = My.Resources.NoneOff
                    TfSignalOff(cChIndex * 3 + 1).Image = My.Resources.NoneOff
                    TfSignalOff(cChIndex * 3 + 2).Image = My.Resources.BeaconOff
                End If
            ' The top and middle positions carry red and yellow beacons. The bottom position is
            ' blank.
            Case SignalType.cBeaconRYdriver
                SignalOn(cChIndex * 3 + 0).Image = My.Resources.BeaconRed
                SignalOn(cChIndex * 3 + 1).Image = My.Resources.BeaconYellow
                SignalOn(cChIndex * 3 + 2).Image = My.Resources.GreenNone
                SignalOff(cChIndex * 3 + 0).Image = My.Resources.BeaconOff
                SignalOff(cChIndex * 3 + 1).Image = My.Resources.BeaconOff
                SignalOff(cChIndex * 3 + 2).Image = My.Resources.NoneOff

                CmuSignalOn(cChIndex * 3 + 0).Image = My.Resources.BeaconRed
                CmuSignalOn(cChIndex * 3 + 1).Image = My.Resources.BeaconYellow
                CmuSignalOn(cChIndex * 3 + 2).Image = My.Resources.GreenNone
                CmuSignalOff(cChIndex * 3 + 0).Image = My.Resources.BeaconOff
                CmuSignalOff(cChIndex * 3 + 1).Image = My.Resources.BeaconOff
                CmuSignalOff(cChIndex * 3 + 2).Image = My.Resources.NoneOff

                If cChIndex < 16 Then
                    TfSignalOn(cChIndex * 3 + 0).Image = My.Resources.BeaconRed
                    TfSignalOn(cChIndex * 3 + 1).Image = My.Resources.BeaconYellow
                    TfSignalOn(cChIndex * 3 + 2).Image = My.Resources.GreenNone
                    TfSignalOff(cChIndex * 3 + 0).Image = My.Resources.BeaconOff
                    TfSignalOff(cChIndex * 3 + 1).Image = My.Resources.BeaconOff
                    TfSignalOff(cChIndex * 3 + 2).Image = My.Resources.NoneOff
                End If
            ' The top and bottom positions carry red and green beacons. The middle position is
            ' blank, so slot 3n+1 shows nothing when lit.
            Case SignalType.cBeaconRGdriver
                SignalOn(cChIndex * 3 + 0).Image = My.Resources.BeaconRed
                SignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowNone
                SignalOn(cChIndex * 3 + 2).Image = My.Resources.BeaconGreen
                SignalOff(cChIndex * 3 + 0).Image = My.Resources.BeaconOff
                SignalOff(cChIndex * 3 + 1).Image = My.Resources.NoneOff
                SignalOff(cChIndex * 3 + 2).Image = My.Resources.BeaconOff

                CmuSignalOn(cChIndex * 3 + 0).Image = My.Resources.BeaconRed
                CmuSignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowNone
                CmuSignalOn(cChIndex * 3 + 2).Image = My.Resources.BeaconGreen
                CmuSignalOff(cChIndex * 3 + 0).Image = My.Resources.BeaconOff
                CmuSignalOff(cChIndex * 3 + 1).Image = My.Resources.NoneOff
                CmuSignalOff(cChIndex * 3 + 2).Image = My.Resources.BeaconOff

                If cChIndex < 16 Then
                    TfSignalOn(cChIndex * 3 + 0).Image = My.Resources.BeaconRed
                    TfSignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowNone
                    TfSignalOn(cChIndex * 3 + 2).Image = My.Resources.BeaconGreen
                    TfSignalOff(cChIndex * 3 + 0).Image = My.Resources.BeaconOff
                    TfSignalOff(cChIndex * 3 + 1).Image = My.Resources.NoneOff
                    TfSignalOff(cChIndex * 3 + 2).Image = My.Resources.BeaconOff
                End If
            ' The middle and bottom positions carry yellow and green beacons. The top position is
            ' blank.
            Case SignalType.cBeaconYGdriver
                SignalOn(cChIndex * 3 + 0).Image = My.Resources.RedNone
                SignalOn(cChIndex * 3 + 1).Image = My.Resources.BeaconYellow
                SignalOn(cChIndex * 3 + 2).Image = My.Resources.BeaconGreen
                SignalOff(cChIndex * 3 + 0).Image = My.Resources.NoneOff
                SignalOff(cChIndex * 3 + 1).Image = My.Resources.BeaconOff
                SignalOff(cChIndex * 3 + 2).Image = My.Resources.BeaconOff

                CmuSignalOn(cChIndex * 3 + 0).Image = My.Resources.RedNone
                CmuSignalOn(cChIndex * 3 + 1).Image = My.Resources.BeaconYellow
                CmuSignalOn(cChIndex * 3 + 2).Image = My.Resources.BeaconGreen
                CmuSignalOff(cChIndex * 3 + 0).Image = My.Resources.NoneOff
                CmuSignalOff(cChIndex * 3 + 1).Image = My.Resources.BeaconOff
                CmuSignalOff(cChIndex * 3 + 2).Image = My.Resources.BeaconOff

                If cChIndex < 16 Then
                    TfSignalOn(cChIndex * 3 + 0).Image = My.Resources.RedNone
                    TfSignalOn(cChIndex * 3 + 1).Image = My.Resources.BeaconYellow
                    TfSignalOn(cChIndex * 3 + 2).Image = My.Resources.BeaconGreen
                    TfSignalOff(cChIndex * 3 + 0).Image = My.Resources.NoneOff
                    TfSignalOff(cChIndex * 3 + 1).Image = My.Resources.BeaconOff
                    TfSignalOff(cChIndex * 3 + 2).Image = My.Resources.BeaconOff
                End If
            ' All three positions carry beacons in red, yellow and green. All of them share the
            ' single BeaconOff image when dark.
            Case SignalType.cBeaconRYGdriver
                SignalOn(cChIndex * 3 + 0).Image = My.Resources.BeaconRed
                SignalOn(cChIndex * 3 + 1).Image = My.Resources.BeaconYellow
                SignalOn(cChIndex * 3 + 2).Image = My.Resources.BeaconGreen
                SignalOff(cChIndex * 3 + 0).Image = My.Resources.BeaconOff
                SignalOff(cChIndex * 3 + 1).Image = My.Resources.BeaconOff
                SignalOff(cChIndex * 3 + 2).Image = My.Resources.BeaconOff

                CmuSignalOn(cChIndex * 3 + 0).Image = My.Resources.BeaconRed
                CmuSignalOn(cChIndex * 3 + 1).Image = My.Resources.BeaconYellow
                CmuSignalOn(cChIndex * 3 + 2).Image = My.Resources.BeaconGreen
                CmuSignalOff(cChIndex * 3 + 0).Image = My.Resources.BeaconOff
                CmuSignalOff(cChIndex * 3 + 1).Image = My.Resources.BeaconOff
                CmuSignalOff(cChIndex * 3 + 2).Image = My.Resources.BeaconOff

                If cChIndex < 16 Then
                    TfSignalOn(cChIndex * 3 + 0).Image = My.Resources.BeaconRed
                    TfSignalOn(cChIndex * 3 + 1).Image = My.Resources.BeaconYellow
                    TfSignalOn(cChIndex * 3 + 2).Image = My.Resources.BeaconGreen
                    TfSignalOff(cChIndex * 3 + 0).Image = My.Resources.BeaconOff
                    TfSignalOff(cChIndex * 3 + 1).Image = My.Resources.BeaconOff
                    TfSignalOff(cChIndex * 3 + 2).Image = My.Resources.BeaconOff
                End If
            ' This face combines the pedestrian images in the top and bottom positions (DWonR and
            ' WalkOnG, with DWoff and WalkOff when dark) with a flashing-yellow left arrow in the
            ' middle position. The dark middle image is the plain ArrowLOff.
            Case SignalType.cFyaPermLeftModeGH
                SignalOn(cChIndex * 3 + 0).Image = My.Resources.DWonR
                SignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowLFyaArrow
                SignalOn(cChIndex * 3 + 2).Image = My.Resources.WalkOnG
                SignalOff(cChIndex * 3 + 0).Image = My.Resources.DWoff
                SignalOff(cChIndex * 3 + 1).Image = My.Resources.ArrowLOff
                SignalOff(cChIndex * 3 + 2).Image = My.Resources.WalkOff

                CmuSignalOn(cChIndex * 3 + 0).Image = My.Resources.DWonR
                CmuSignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowLFyaArrow
                CmuSignalOn(cChIndex * 3 + 2).Image = My.Resources.WalkOnG
                CmuSignalOff(cChIndex * 3 + 0).Image = My.Resources.DWoff
                CmuSignalOff(cChIndex * 3 + 1).Image = My.Resources.ArrowLOff
                CmuSignalOff(cChIndex * 3 + 2).Image = My.Resources.WalkOff

                If cChIndex < 16 Then
                    TfSignalOn(cChIndex * 3 + 0).Image = My.Resources.DWonR
                    TfSignalOn(cChIndex * 3 + 1).Image = My.Resources.YellowLFyaArrow
                    TfSignalOn(cChIndex * 3 + 2).Image = My.Resources.WalkOnG
                    TfSignalOff(cChIndex * 3 + 0).Image = My.Resources.DWoff
                    TfSignalOff(cChIndex * 3 + 1).Image = My.Resources.ArrowLOff
                    TfSignalOff(cChIndex * 3 + 2).Image = My.Resources.WalkOff
                End If

            ' Any face type not listed above changes no images and makes the function return
            ' False. ChSignalStyle has already been set to that type at this point.
            Case Else
                SetChSignalFaces = False
        End Select
    End Function


End Module
