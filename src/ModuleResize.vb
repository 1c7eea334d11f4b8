' Resizes panels and picture boxes by their edges and corners. SetDirection hit-tests the cursor
' against the target's bounds. It stores the result in the module-wide _resizeDir through
' ResizeDir, which also shows the matching sizing cursor. ResizeControl and ResizePhotoControl
' turn a direction into a non-client hit-test code, release mouse capture and send
' WM_NCLBUTTONDOWN so the system's own sizing loop resizes the control. If the native user32 entry
' points cannot be loaded, ResizeControl falls back to FollowCursor, which moves the edges itself.
Imports System.Runtime.InteropServices

Module ModuleResize
    ''' <summary>
    ''' Depth in pixels of the band inside each edge that counts as a grab. FollowCursor also uses
    ''' it as the smallest width and height it will apply.
    ''' </summary>
    Public Const cGrabWidth As Integer = 10
    ''' <summary>
    ''' Corner bands run twice as far along an edge as an ordinary band is deep: 20 pixels long by
    ''' 10 deep.
    ''' </summary>
    Public Const cCornerGrab As Integer = cGrabWidth * 2

    <DllImport("user32.dll", ExactSpelling:=True, SetLastError:=True)>
    Public Function ReleaseCapture() As Boolean
    End Function
    <DllImport("user32.dll", ExactSpelling:=True, SetLastError:=True)>
    Public Function SetCapture() As Boolean
    End Function
    ''' <summary>
    ''' Sending WM_NCLBUTTONDOWN with a hit-test code makes the window act as if that part of its
    ''' border were pressed, which starts the system sizing drag.
    ''' </summary>
    <DllImport("user32.dll", CharSet:=CharSet.Auto, SetLastError:=True)>
    Public Function SendMessage(hWnd As IntPtr, Msg As Integer, wParam As Integer, lParam As Integer) As Integer
    End Function

    Public Const WM_NCLBUTTONDOWN As Integer = &HA1
    Public Const HTBORDER As Integer = 18
    Public Const HTBOTTOM As Integer = 15
    Public Const HTBOTTOMLEFT As Integer = 16
    Public Const HTBOTTOMRIGHT As Integer = 17
    Public Const HTCAPTION As Integer = 2
    Public Const HTLEFT As Integer = 10
    Public Const HTRIGHT As Integer = 11
    Public Const HTTOP As Integer = 12
    Public Const HTTOPLEFT As Integer = 13
    Public Const HTTOPRIGHT As Integer = 14

    Public Enum ResizeDirection
        None
        Left
        TopLeft
        Top
        TopRight
        Right
        BottomRight
        Bottom
        BottomLeft
    End Enum

    ''' <summary>
    ''' A single value shared by every target, whichever panel is passed to ResizeDir or
    ''' SetDirection.
    ''' </summary>
    Public _resizeDir As ResizeDirection = ResizeDirection.None
    ''' <summary>
    ''' The target parameter is only used by the setter to change that control's cursor; the getter
    ''' ignores it and returns the shared field.
    ''' </summary>
    Public Property ResizeDir(target As Panel) As ResizeDirection
        Get
            Return _resizeDir
        End Get
        Set(ByVal value As ResizeDirection)
            _resizeDir = value
            ' Opposite corners share a diagonal cursor: TopRight and BottomLeft use NESW, TopLeft
            ' and BottomRight use NWSE. None falls to Case Else and restores the default cursor.
            Select Case value
                Case ResizeDirection.Left
                    target.Cursor = Cursors.SizeWE
                Case ResizeDirection.Right
                    target.Cursor = Cursors.SizeWE
                Case ResizeDirection.Top
                    target.Cursor = Cursors.SizeNS
                Case ResizeDirection.Bottom
                    target.Cursor = Cursors.SizeNS
                Case ResizeDirection.BottomLeft
                    target.Cursor = Cursors.SizeNESW
                Case ResizeDirection.TopRight
                    target.Cursor = Cursors.SizeNESW
                Case ResizeDirection.BottomRight
                    target.Cursor = Cursors.SizeNWSE
                Case ResizeDirection.TopLeft
                    target.Cursor = Cursors.SizeNWSE
                Case Else
                    target.Cursor = Cursors.Default
            End Select
        End Set
    End Property

    Public Sub ResizeControl(target As Panel, direction As ResizeDirection)
        ' -1 marks "no mapping". None, or any value outside the eight directions, leaves it
        ' unchanged, so nothing is sent.
        Dim code = -1
        Select Case direction
            Case ResizeDirection.Left
                code = HTLEFT
            Case ResizeDirection.TopLeft
                code = HTTOPLEFT
            Case ResizeDirection.Top
                code = HTTOP
            Case ResizeDirection.TopRight
                code = HTTOPRIGHT
            Case ResizeDirection.Right
                code = HTRIGHT
            Case ResizeDirection.BottomRight
                code = HTBOTTOMRIGHT
            Case ResizeDirection.Bottom
                code = HTBOTTOM
            Case ResizeDirection.BottomLeft
                code = HTBOTTOMLEFT
        End Select

        If (code <> -1) Then
            Try
                ' Capture is released first so the following mouse messages go to the system
                ' sizing loop, not to the control that took capture on the press.
                Call ReleaseCapture()
                Dim x = SendMessage(target.Handle, WM_NCLBUTTONDOWN, code, 0)
            Catch ex As Exception When TypeOf ex Is EntryPointNotFoundException OrElse TypeOf ex Is DllNotFoundException
                ' Only a missing native library or entry point leads here; any other exception
                ' propagates to the caller.
                FollowCursor(target, direction)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Where user32 is missing (Mono), the same sizing loop runs here: the chosen edges follow the
    ''' cursor until the left button is released.
    ''' </summary>
    Private Sub FollowCursor(target As Control, direction As ResizeDirection)
        ' The start point and original bounds are read once. Each pass rebuilds the rectangle from
        ' them, so offsets do not accumulate. For example, with start X 100, cursor X 130 and
        ' direction Right, a width of 200 becomes 230.
        Dim start As Point = Cursor.Position
        Dim b As Rectangle = target.Bounds
        ' This polls the button state and pumps messages with DoEvents so the form repaints and
        ' the release is noticed. The call does not return until the left button is up.
        Do While Control.MouseButtons = MouseButtons.Left
            Application.DoEvents()
            Dim dx As Integer = Cursor.Position.X - start.X
            Dim dy As Integer = Cursor.Position.Y - start.Y
            Dim r As Rectangle = b
            Select Case direction
                Case ResizeDirection.Left, ResizeDirection.TopLeft, ResizeDirection.BottomLeft
                    ' The left edge moves while the right edge stays put. With dx = -20, X 50 and
                    ' Width 200, the result is X 30 and Width 220.
                    r.X += dx : r.Width -= dx
                Case ResizeDirection.Right, ResizeDirection.TopRight, ResizeDirection.BottomRight
                    r.Width += dx
            End Select
            ' The vertical Select is separate from the horizontal one, so a corner direction
            ' changes both axes.
            Select Case direction
                Case ResizeDirection.Top, ResizeDirection.TopLeft, ResizeDirection.TopRight
                    r.Y += dy : r.Height -= dy
                Case ResizeDirection.Bottom, ResizeDirection.BottomLeft, ResizeDirection.BottomRight
                    r.Height += dy
            End Select
            ' A frame that would make either side smaller than cGrabWidth is skipped, and the last
            ' accepted bounds stay in place.
            If r.Width >= cGrabWidth AndAlso r.Height >= cGrabWidth Then target.Bounds = r
        Loop
    End Sub

    ''' <summary>
    ''' Same mapping and message as ResizeControl, but without the fallback: a missing native
    ''' library raises to the caller.
    ''' </summary>
    Public Sub ResizePhotoControl(target As PictureBox, direction As ResizeDirection)
        Dim code = -1
        Select Case direction
            Case ResizeDirection.Left
                code = HTLEFT
            Case ResizeDirection.TopLeft
                code = HTTOPLEFT
            Case ResizeDirection.Top
                code = HTTOP
            Case ResizeDirection.TopRight
                code = HTTOPRIGHT
            Case ResizeDirection.Right
                code = HTRIGHT
            Case ResizeDirection.BottomRight
                code = HTBOTTOMRIGHT
            Case ResizeDirection.Bottom
                code = HTBOTTOM
            Case ResizeDirection.BottomLeft
                code = HTBOTTOMLEFT
        End Select

        If (code <> -1) Then
            Call ReleaseCapture()
            Dim x = SendMessage(target.Handle, WM_NCLBUTTONDOWN, code, 0)
        End If
    End Sub

    Public Sub SetDirection(Target As Panel, EnableEast As Boolean, EnableWest As Boolean, EnableNorth As Boolean,
                            EnableSouth As Boolean, EnableCorners As Boolean)
        ' The cursor is converted to FrmMap client coordinates and compared directly with the
        ' target's Left, Top, Width and Height.
        Dim mpos As Point = FrmMap.PointToClient(Cursor.Position)
        Dim IsCorner As Boolean = False
        ' Corners are tested before edges, and only EnableCorners gates them. Each corner is an L
        ' of two bands: one along the horizontal edge and one along the vertical edge. For a
        ' target at 0,0 sized 200x100, BottomRight is hit at X 181–199 with Y 91–99, or at X
        ' 191–199 with Y 81–99. The strict comparisons leave out the outermost pixel rows.
        If EnableCorners Then
            If (mpos.X > Target.Left + Target.Width - cCornerGrab And mpos.X < Target.Left + Target.Width) _
                And (mpos.Y > Target.Top + Target.Height - cGrabWidth And mpos.Y < Target.Top + Target.Height) Then
                ResizeDir(Target) = ResizeDirection.BottomRight
                IsCorner = True
            ElseIf (mpos.X > Target.Left + Target.Width - cGrabWidth And mpos.X < Target.Left + Target.Width) _
                And (mpos.Y > Target.Top + Target.Height - cCornerGrab And mpos.Y < Target.Top + Target.Height) Then
                ResizeDir(Target) = ResizeDirection.BottomRight
                IsCorner = True

            ElseIf (mpos.X > Target.Left + Target.Width - cCornerGrab And mpos.X < Target.Left + Target.Width) _
                And (mpos.Y > Target.Top And mpos.Y < Target.Top + cGrabWidth) Then
                ResizeDir(Target) = ResizeDirection.TopRight
                IsCorner = True
            ElseIf (mpos.X > Target.Left + Target.Width - cGrabWidth And mpos.X < Target.Left + Target.Width) _
                And (mpos.Y > Target.Top And mpos.Y < Target.Top + cCornerGrab) Then
                ResizeDir(Target) = ResizeDirection.TopRight
                IsCorner = True

            ElseIf (mpos.X > Target.Left And mpos.X < Target.Left + cCornerGrab) _
                And (mpos.Y > Target.Top + Target.Height - cGrabWidth) And (mpos.Y < Target.Top + Target.Height) Then
                ResizeDir(Target) = ResizeDirection.BottomLeft
                IsCorner = True
            ElseIf (mpos.X > Target.Left And mpos.X < Target.Left + cGrabWidth) _
                And (mpos.Y > Target.Top + Target.Height - cCornerGrab) And (mpos.Y < Target.Top + Target.Height) Then
                ResizeDir(Target) = ResizeDirection.BottomLeft
                IsCorner = True

            ElseIf (mpos.X > Target.Left And mpos.X < Target.Left + cCornerGrab) _
                And (mpos.Y > Target.Top) And (mpos.Y < Target.Top + cGrabWidth) Then
                ResizeDir(Target) = ResizeDirection.TopLeft
                IsCorner = True
            ElseIf (mpos.X > Target.Left And mpos.X < Target.Left + cGrabWidth) _
                And (mpos.Y > Target.Top) And (mpos.Y < Target.Top + cCornerGrab) Then
                ResizeDir(Target) = ResizeDirection.TopLeft
                IsCorner = True
            End If
        End If
        ' Edges are tested in the order west, east, north, south, and the first band that matches
        ' decides. A point inside the west band never reaches the east, north or south tests, even
        ' when west is disabled.
        If IsCorner = False Then

            If (mpos.X > Target.Left) And (mpos.X < Target.Left + cGrabWidth) Then
                ' A hit on a disabled edge sets ResizeDir to None.
                ResizeDir(Target) = If(EnableWest, ResizeDirection.Left, ResizeDirection.None)
            ElseIf (mpos.X > Target.Left + Target.Width - cGrabWidth) And (mpos.X < Target.Left + Target.Width) Then
                ResizeDir(Target) = If(EnableEast, ResizeDirection.Right, ResizeDirection.None)
            ElseIf (mpos.Y > Target.Top) And (mpos.Y < Target.Top + cGrabWidth) Then
                ResizeDir(Target) = If(EnableNorth, ResizeDirection.Top, ResizeDirection.None)
            ElseIf (mpos.Y > Target.Top + Target.Height - cGrabWidth) And (mpos.Y < Target.Top + Target.Height) Then
                ResizeDir(Target) = If(EnableSouth, ResizeDirection.Bottom, ResizeDirection.None)
            Else
                ' A point outside every band clears the direction, which also restores the default
                ' cursor.
                ResizeDir(Target) = ResizeDirection.None
            End If

        End If
    End Sub
End Module
