' Reads a map text file and rebuilds the intersection map on this form from it. All lines are read
' into a list first, then the form is hidden while each non-comment line is split into a keyword
' and comma-separated values and passed to the matching New* routine or applied to the form's
' bounds. Afterwards the form is shown again, and the user is warned if the file's cabinet type
' differs from the project's. Finally the map is regenerated into sInitialMapData, trimmed to
' start at its "*ICONS" section. Option Compare Text makes every string comparison below ignore
' case, including the keyword Select Case and the True/False test for photos.
Option Compare Text

Partial Public Class FrmMap
    Inherits Form

    ''' <summary>
    ''' Cabinet type declared by the map file. It is reset to the project's CabinetModel before
    ''' parsing, so a file with no MapCabinetType line passes the mismatch check at the end.
    ''' </summary>
    Private MapCabinetModel As CabinetType

    Sub ProcessMapFile(fFilename As String)
        Dim ColLines As New List(Of String)
        Dim data As String, Command As String
        Dim Pieces() As String
        Dim AllScreens As Screen() = Screen.AllScreens

        ' The whole file is read and closed before any parsing, so no message box or file dialog
        ' below runs while the reader is still open.
        Using MapReader As New IO.StreamReader(fFilename)
            data = MapReader.ReadLine
            While data IsNot Nothing
                ColLines.Add(data)
                data = MapReader.ReadLine
            End While
        End Using
        ' The form stays hidden while it is moved and populated, and is shown again only after
        ' every line is handled.
        Hide()
        Text = "Intersection Map   " & MapFileName
        MapCabinetModel = CabinetModel

        For Each data In ColLines
            'for each line in file
            'Investigate: does the line begin with an Asterisk (*)?  if so its a comment
            If Mid(data, 1, 1) = "*" Then
                'is a comment line. Skip
            Else
                'it is not a comment - Lets discover what KEYWORD it holds.
                If Len(data) > 0 Then
                    ' The first colon splits the keyword from its values. For "LANE: 1,2,3,4,5",
                    ' IndexOf gives 4, so the 1-based Mid takes "LANE". Mid from position 7 then
                    ' skips the colon and the single character after it, leaving "1,2,3,4,5".
                    If data.Contains(":") Then
                        'point it too keyword
                        Command = Mid$(data, 1, data.IndexOf(":"))
                        'point it at line (beyond keyword) ...  Right of == data.LastIndexof(":") + 2
                        data = Mid$(data, data.IndexOf(":") + 3)
                        'split this line into substrings
                        Pieces = Split(data, ",")
                        'decide what to do with this line, based upon its KEYWORD
                        Select Case Command
                            ' Exactly four values (UBound 3) give top, left, width and height as
                            ' implicitly converted strings. Any other count leaves the form where
                            ' it is.
                            Case "MAP" 'Window location and size
                                If UBound(Pieces) = 3 Then
                                    Top = Pieces(0)
                                    Left = Pieces(1)
                                    Width = Pieces(2)
                                    Height = Pieces(3)
                                    WindowState = FormWindowState.Normal
                                    ' If the restored bounds are off screen, the form is centred
                                    ' horizontally on the first screen's working area and placed
                                    ' at its top. For example, a width of 1920 and a form width of
                                    ' 800 give Left 560.
                                    If Not IsOnScreen(Me) Then
                                        Left = (AllScreens(0).WorkingArea.Width - Width) / 2
                                        Top = AllScreens(0).WorkingArea.Top
                                    End If
                                End If
                            ' This value is converted to CabinetType and compared with the
                            ' project's type after the whole file is loaded.
                            Case "MapCabinetType" 'Cabinet model
                                MapCabinetModel = Pieces(0)

                            ' Nine values create a detector with a final flag of False, and ten
                            ' values pass the tenth value as that flag. Any other count skips the
                            ' line without a message.
                            Case "DETECTOR" 'Detector
                                Pieces = Split(data, ",")
                                If UBound(Pieces) = 8 Then
                                    NewDetector(Pieces(0), Pieces(1), Pieces(2), Pieces(3), Pieces(4), Pieces(5), Pieces(6), Pieces(7), Pieces(8), False)
                                End If
                                If UBound(Pieces) = 9 Then
                                    NewDetector(Pieces(0), Pieces(1), Pieces(2), Pieces(3), Pieces(4), Pieces(5), Pieces(6), Pieces(7), Pieces(8), Pieces(9))
                                End If

                            Case "DIVIDER" 'Divider
                                If UBound(Pieces) = 4 Then
                                    NewDivider(Pieces(0), Pieces(1), Pieces(2), Pieces(3), Pieces(4))
                                End If

                            Case "LANE"
                                If UBound(Pieces) = 4 Then
                                    NewLane(Pieces(0), Pieces(1), Pieces(2), Pieces(3), Pieces(4))
                                End If

                            ' Four values get a False flag appended; any other count passes
                            ' Pieces(4) as the flag.
                            Case "PAVER" 'Paver --- Note that this line MIGHT be old format (4 parms) or new (5 parms).
                                If UBound(Pieces) = 3 Then
                                    NewPaver(Pieces(0), Pieces(1), Pieces(2), Pieces(3), False)
                                Else
                                    NewPaver(Pieces(0), Pieces(1), Pieces(2), Pieces(3), Pieces(4))
                                End If

                            Case "SIGNAL1" 'Signal1
                                If UBound(Pieces) = 6 Then
                                    NewSignal1(Pieces(0), Pieces(1), Pieces(2), Pieces(3), Pieces(4), Pieces(5), Pieces(6))
                                End If

                            Case "SIGNAL2" 'Signal2
                                If UBound(Pieces) = 5 Then
                                    NewSignal2(Pieces(0), Pieces(1), Pieces(2), Pieces(3), Pieces(4), Pieces(5))
                                End If

                            Case "SIGNAL3" 'Signal3
                                If UBound(Pieces) = 4 Then
                                    NewSignal3(Pieces(0), Pieces(1), Pieces(2), Pieces(3), Pieces(4))
                                End If

                            Case "SIGNAL4" 'Signal4
                                If UBound(Pieces) = 5 Then
                                    NewSignal4(Pieces(0), Pieces(1), Pieces(2), Pieces(3), Pieces(4), Pieces(5))
                                End If

                            ' The photo file name is the last field and may itself contain commas,
                            ' so the pieces after the name's start are joined back together. For
                            ' "1,2,3,4,True,C:\a,b.jpg", fLen is 5 and Pieces(5) becomes
                            ' "C:\a,b.jpg". Without the flag, "1,2,3,4,C:\a,b.jpg" gives fLen 4,
                            ' and the rejoined name in Pieces(4) is then moved to Pieces(5).
                            Case "PHOTO" 'Photo
                                Dim fLen As Integer
                                'Handle the case where there is no True/False flag given. In that case, the file name is piece 4
                                If Pieces(4) = "True" Or Pieces(4) = "False" Then
                                    fLen = 5
                                Else
                                    fLen = 4
                                End If

                                If UBound(Pieces) > fLen Then
                                    'change case where file name contains commas
                                    Dim i As Integer
                                    For i = fLen + 1 To UBound(Pieces)
                                        Pieces(fLen) &= "," & Pieces(i)
                                    Next i
                                End If

                                If fLen = 4 Then
                                    'change case where there is no flag - move the file name up and insert a False flag
                                    ReDim Preserve Pieces(5)
                                    Pieces(5) = Pieces(4)
                                    ' Assigning the Boolean False to a string element stores
                                    ' "False", so both layouts end with the flag in Pieces(4) and
                                    ' the name in Pieces(5).
                                    Pieces(4) = False
                                End If

                                ' An empty file name creates no photo. A missing file lets the
                                ' user pick a replacement, which keeps the position and flag
                                ' values from the line. Cancelling either prompt skips the photo.
                                If Len(Pieces(5)) > 0 Then
                                    If Not IO.File.Exists(Pieces(5)) Then
                                        Dim Res As DialogResult = MessageBox.Show("the file '" & Pieces(5) & "' was not found." & vbCrLf & vbCrLf &
                                                                                  "click ok to select a new file.", "open photo file",
                                                                                  MessageBoxButtons.OKCancel, MessageBoxIcon.Warning)
                                        If Res = System.Windows.Forms.DialogResult.OK Then
                                            FrmMain.OpenFileDialog1.Title = "Select a Map background photo (.jpg, .png)"
                                            FrmMain.OpenFileDialog1.InitialDirectory = fDefaultDirectory
                                            FrmMain.OpenFileDialog1.FileName = ""
                                            FrmMain.OpenFileDialog1.Filter = "Photo files (*.jpg)|*.jpg|photo files (*.png)|*.png|all files (*.*)|*.*"

                                            If FrmMain.OpenFileDialog1.ShowDialog() = DialogResult.OK Then
                                                'load new background photo from file
                                                NewPhoto(Pieces(0), Pieces(1), Pieces(2), Pieces(3), Pieces(4), FrmMain.OpenFileDialog1.FileName)
                                            End If
                                        End If
                                    Else
                                        NewPhoto(Pieces(0), Pieces(1), Pieces(2), Pieces(3), Pieces(4), Pieces(5))
                                    End If
                                End If

                            ' A label needs exactly four values; other counts are ignored.
                            Case "LABEL"
                                If UBound(Pieces) = 3 Then
                                    NewLabel(Pieces(0), Pieces(1), Pieces(2), Pieces(3))
                                End If

                            ' An unknown keyword is reported, and parsing continues with the next
                            ' line.
                            Case Else
                                MsgBox("Map File contains an unknown keyword (" & Command & ")", MsgBoxStyle.Critical, "Map File Error")

                        End Select
                    Else
                        ' A non-empty, non-comment line with no colon is reported and skipped.
                        MsgBox("Map File line is missing a valid keyword.", MsgBoxStyle.Critical, "Map File Error")
                    End If
                End If
            End If
        Next

        ' No element is left selected after loading.
        DeselectAll()
        Show()
        ' The check runs after Show, so the warning appears over the visible map.
        If MapCabinetModel <> CabinetModel Then
            MsgBox("Map File Cabinet Type (" & MapCabinetModel & ") is different than current project Cabinet Type (" & CabinetModel & ")." & vbCrLf &
                   "Choose a Map file that is consistent with the Project Cabinet Type." & vbCrLf &
                   "Errors may occur If Run ModeIs selected before fixing this.", MsgBoxStyle.Critical, "Map Configuration Error")
        End If

        'Replace original Form 'Open File False Data Hack
        'Preserves data in sInitialMapData for Custom / Close last '*ICONS' keyword
        GenerateMapFile(sInitialMapData)
        ' This keeps sInitialMapData from the first "*ICONS" onward. IndexOf is 0-based and Mid is
        ' 1-based, so adding 1 starts the result exactly at the marker. The length of the whole
        ' string only ensures that Mid runs to the end.
        sInitialMapData = Mid(sInitialMapData,
                    sInitialMapData.IndexOf("*ICONS") + 1,
                    Len(sInitialMapData))
    End Sub '(ProcessMapFile)

End Class '(FrmMap)
