' Loads a saved project file and applies each of its lines to the main form, to FrmCMU and FrmMap,
' and to the application settings. ProcessProjectFile first reads every line into a list. While
' reading, it also builds a CRLF-joined copy of the whole text in sInitialProjectData. It then
' clears the checkboxes of the current communication mode and walks the list in file order. Each
' line has the form "Keyword: value", and the keyword selects a case that does one of several
' things: stores a setting, moves a label and the panel under it, fills text boxes from
' comma-separated tokens, or calls the same menu handlers a user would click. Because lines are
' applied in order, a later line overrides an earlier one that touches the same state, and the TS2
' response is built only after the last line.
Option Compare Text
Option Strict Off
Option Explicit On

Imports System.Management
Imports System.IO
Imports System.Threading
Imports System.IO.Ports
Imports System.Net.NetworkInformation
Imports Microsoft.Win32
Imports System.Runtime.InteropServices

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads fFilename, which must name a readable text file, and applies it line by line. Nothing
    ''' here catches exceptions, so a missing file, or a value that Convert, CInt or CBool cannot
    ''' parse, ends the method with every earlier line already applied. Unknown keywords and lines
    ''' without a colon only raise a message box, and processing goes on with the next line.
    ''' </summary>
    Public Sub ProcessProjectFile(fFilename As String)
        Dim Line As String
        Dim temp As List(Of String)
        Dim sKeyword As String
        ' Captured once, before any line is applied. screens(0) is the first entry of
        ' Screen.AllScreens and is where a window goes when its saved position is not visible.
        Dim screens() As Screen = Screen.AllScreens

        temp = New List(Of String)

        ' The caption shows the project path from the start, even if reading or applying the file
        ' fails later.
        Text = FrmMainTitle & "   " & fFilename
        ' The whole file is read into memory before anything is applied, so the reader is already
        ' closed when the handlers below run.
        Using sr As New StreamReader(fFilename)
            Line = sr.ReadLine                                  'Read the first line of the file
            sInitialProjectData = Line & vbCrLf
            Do While Not Line Is Nothing
                temp.Add(Line)                                 'add it to the list
                Line = sr.ReadLine                             'Read the next line
                ' When ReadLine returns Nothing at the end of the file, Nothing & vbCrLf appends
                ' just a CRLF, so the built text ends with one line break more than the file has
                ' lines.
                sInitialProjectData = sInitialProjectData & Line & vbCrLf
            Loop
            ' Removes the last two characters, which is that extra CRLF. Trace for a file with
            ' lines "A" and "B": the text grows to "A CRLF", then "A CRLF B CRLF", then "A CRLF B
            ' CRLF CRLF", and the trim leaves "A CRLF B CRLF". An empty file gives a single CRLF,
            ' which trims to an empty string.
            sInitialProjectData = Mid(sInitialProjectData, 1, Len(sInitialProjectData) - 2)
        End Using

        ' The mode checked here is CommMode as it was before this file is applied. A CommMode line
        ' later in the file switches modes but does not repeat this clearing.
        If CommMode = CommModeType.CuDirect Then
            BtnClearCuCheckboxes_Click(Me, Nothing)                 'Uncheck everything
        End If
        If CommMode = CommModeType.SiuDirect Then
            BtnClearSiuCheckboxes_Click(Me, Nothing)                 'Uncheck everything
        End If

        ' Lines are applied strictly in file order. Keywords may repeat, and the last occurrence
        ' wins for whatever it overwrites.
        For Each Line In temp
            ' A leading asterisk marks a comment line. GoTo Done jumps to the label just before
            ' Next, so only this line is skipped.
            If Mid(Line, 1, 1) = "*" Then GoTo Done

            ' Without a colon there is no keyword to isolate. A blank line also fails this test
            ' and raises the message, after which the loop moves on to the next line.
            If Line.Contains(":") = False Then
                MsgBox("Project File line is missing a valid keyword.", MsgBoxStyle.Critical, "Project File Error")
                GoTo Done
            End If

            ' IndexOf is zero-based while Mid is one-based, so a length equal to the colon's index
            ' returns exactly the text before the colon. Example: in "Main: 0,0,800,600,0" the
            ' colon is at index 4, and Mid(Line, 1, 4) gives "Main". Any spaces before the colon
            ' stay part of the keyword and would not match a case.
            sKeyword = Mid(Line, 1, Line.IndexOf(":"))    'Isolate the line's keyword
            ' Option Compare Text makes these string cases match regardless of letter case, so
            ' "main" selects the same case as "Main". The same applies to the "True" comparisons
            ' further down.
            Select Case sKeyword
                Case "Tx_Turbo_mode"
                    ' Every value starts at one-based position IndexOf + 3, two characters past
                    ' the colon, which skips the colon and the single space written after it. For
                    ' "Tx_Turbo_mode: 1" the colon is at index 13, reading starts at position 16,
                    ' and the value is "1". The setting is saved first and then copied into
                    ' TX_Turbo.
                    My.Settings.LastTurboMode = Mid(Line, Line.IndexOf(":") + 3)
                    TX_Turbo = My.Settings.LastTurboMode

                Case "CabinetModel"
                    ' The length argument equals the number of characters after the colon and
                    ' space, so the whole remainder is parsed as a 16-bit integer. Values 1 to 16
                    ' call the same handler as the matching cabinet menu item. Any other number is
                    ' ignored, and non-numeric text throws.
                    Select Case Convert.ToInt16(Mid(Line, Line.IndexOf(":") + 3, Line.Length - (Line.IndexOf(":") + 3) + 1))
                        Case 1
                            ATCCStandardToolStripMenuItem_Click(Me, Nothing)
                        Case 2
                            ATCCIOComboToolStripMenuItem_Click(Me, Nothing)
                        Case 3
                            ITSCabinetToolStripMenuItem_Click(Me, Nothing)
                        Case 4
                            ATCNYCDOTToolStripMenuItem_Click(Me, Nothing)
                        Case 5
                            LADOT332ToolStripMenuItem_Click(Me, Nothing)
                        Case 6
                            LADOT332_AuxToolStripMenuItem_Click(Me, Nothing)
                        Case 7
                            LADOT337ToolStripMenuItem_Click(Me, Nothing)
                        Case 8
                            TEES332ToolStripMenuItem_Click(Me, Nothing)
                        Case 9
                            TEES332_AUXToolStripMenuItem_Click(Me, Nothing)
                        Case 10
                            NEMATS2ToolStripMenuItem_Click(Me, Nothing)
                        Case 11
                            Pack14ToolStripMenuItem_Click(Me, Nothing)
                        Case 12
                            Pack14_6ToolStripMenuItem_Click(Me, Nothing)
                        Case 13
                            Pack14_14ToolStripMenuItem_Click(Me, Nothing)
                        Case 14
                            Pack6ToolStripMenuItem_Click(Me, Nothing)
                        Case 15
                            Pack6_6ToolStripMenuItem_Click(Me, Nothing)
                        Case 16
                            Pack6_6_6ToolStripMenuItem_Click(Me, Nothing)
                    End Select

                Case "CuTimeOffset"
                    ' Only stored in settings; nothing in this method applies the offset further.
                    My.Settings.LastCuTimeOffset = Convert.ToInt32(Mid(Line, Line.IndexOf(":") + 3))

                Case "BackgroundMode"
                    My.Settings.LastBackgroundMode = Mid(Line, Line.IndexOf(":") + 3)
                    ' The same mode is applied to this form and to FrmMap, so both change
                    ' together.
                    BackgroundMode(My.Settings.LastBackgroundMode)
                    FrmMap.BackgroundMode(My.Settings.LastBackgroundMode)

                Case "Time12Format"
                    ' Stored as text, without validation.
                    My.Settings.LastTimeFormat = Mid(Line, Line.IndexOf(":") + 3)

                Case "CommMode"
                    ' Only the first character of the value is read. "1" calls the CU direct
                    ' handler and "2" the EDISIU2218 handler; any other digit changes nothing, and
                    ' a non-digit throws from Convert.ToInt16.
                    If Convert.ToInt16(Mid(Line, Line.IndexOf(":") + 3, 1)) = 1 Then CuDirectToolStripMenuItem_Click(Me, Nothing)
                    If Convert.ToInt16(Mid(Line, Line.IndexOf(":") + 3, 1)) = 2 Then EDISIU2218ToolStripMenuItem_Click(Me, Nothing)

                ' Listed with no body, so lines that carry these keywords do not fall through to
                ' Case Else and its error message.
                Case "CommPort", "AutoConnect", "SerialLogMax"      'obsolete keywords.  No action required
                Case "DefaultDirectory"
                    ' Mid stops at the end of the string, so this length, which is larger than
                    ' what remains, simply takes the rest of the line after the colon and space.
                    fDefaultDirectory = Mid(Line, Line.IndexOf(":") + 3, Len(Line) - Line.IndexOf(":") + 3)
                    ' A directory that no longer exists becomes an empty string, and that empty
                    ' value is what gets saved to settings.
                    If Not Directory.Exists(fDefaultDirectory) Then fDefaultDirectory = ""
                    My.Settings.DefaultDirectory = fDefaultDirectory
                Case "MapFileName"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    ' Only the first comma-separated field is kept as the map file name; anything
                    ' after a comma is dropped.
                    If sTokens.Length > 0 Then MapFileName = sTokens(0)
                Case "MmuCfgFileName"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    ' As with the map file, only the text before the first comma becomes the MMU
                    ' configuration file name.
                    If sTokens.Length > 0 Then fMmuCfgFileName = sTokens(0)
                Case "CMU_Position"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    ' UBound > 0 requires at least two tokens: the first is applied as Top and the
                    ' second as Left. With Option Strict Off, CInt turns the text into integers,
                    ' and non-numeric text throws.
                    If UBound(sTokens) > 0 Then
                        FrmCMU.Top = CInt(sTokens(0))
                        FrmCMU.Left = CInt(sTokens(1))
                        ' When the restored position is not visible, the form is centred
                        ' horizontally using the first screen's working-area width and placed at
                        ' that area's top. For a working area 1920 wide and a form 600 wide, Left
                        ' becomes (1920 - 600) / 2 = 660. An odd difference gives a .5 result,
                        ' which the implicit conversion rounds to the nearest even integer.
                        If Not IsOnScreen(FrmCMU) Then
                            FrmCMU.Left = (screens(0).WorkingArea.Width - FrmCMU.Width) / 2
                            FrmCMU.Top = screens(0).WorkingArea.Top
                        End If
                    End If
                Case "SiuEnables"
                    ' Every SIU is disabled first, so after this line exactly the devices it lists
                    ' are enabled, whatever was on before.
                    DisableSius()
                    FIOAddress20ToolStripMenuItem.Checked = False   'Remember, the timer turns this on
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    Dim i As Integer
                    If sTokens.Length > 0 Then
                        ' Each token selects one device handler, and tokens not in this list are
                        ' ignored. "20" enables both input SIU 1 and output SIU 1 and checks the
                        ' FIO address 20 item. Example: "1,9" enables the same two devices as "20"
                        ' but leaves the FIO item unchecked.
                        For i = 0 To UBound(sTokens)
                            Select Case sTokens(i)
                                Case "1" : OutputSIU1ToolStripMenuItem1_Click(Me, Nothing)
                                Case "3" : OutputSIU2ToolStripMenuItem1_Click(Me, Nothing)
                                Case "7" : OutputSIU3ToolStripMenuItem1_Click(Me, Nothing)
                                Case "9" : InputSIU1ToolStripMenuItem1_Click(Me, Nothing)
                                Case "10" : InputSIU2ToolStripMenuItem1_Click(Me, Nothing)
                                Case "11" : InputSIU3ToolStripMenuItem1_Click(Me, Nothing)
                                Case "12" : InputSIU4ToolStripMenuItem1_Click(Me, Nothing)
                                Case "13" : InputSIU5ToolStripMenuItem1_Click(Me, Nothing)
                                Case "20" : InputSIU1ToolStripMenuItem1_Click(Me, Nothing)
                                    OutputSIU1ToolStripMenuItem1_Click(Me, Nothing)
                                    FIOAddress20ToolStripMenuItem.Checked = True

                            End Select
                        Next
                    End If

                Case "SiuDeviceView"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    ' Exactly five tokens are required; any other count leaves all five view
                    ' settings unchanged. A flag becomes True only for the text "True" (in any
                    ' letter case), so "1" or "yes" stores False.
                    If UBound(sTokens) = 4 Then
                        If sTokens(0) = "True" Then
                            My.Settings.LastSiu1View = True
                        Else : My.Settings.LastSiu1View = False
                        End If
                        If sTokens(1) = "True" Then
                            My.Settings.LastSiu2View = True
                        Else : My.Settings.LastSiu2View = False
                        End If
                        If sTokens(2) = "True" Then
                            My.Settings.LastSiu3View = True
                        Else : My.Settings.LastSiu3View = False
                        End If
                        If sTokens(3) = "True" Then
                            My.Settings.LastSiu4View = True
                        Else : My.Settings.LastSiu4View = False
                        End If
                        If sTokens(4) = "True" Then
                            My.Settings.LastSiu5View = True
                        Else : My.Settings.LastSiu5View = False
                        End If
                    End If

                Case "SiuDeviceMiscIoView"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    ' Same rule as the device view, with exactly two tokens for the two misc I/O
                    ' view flags.
                    If UBound(sTokens) = 1 Then
                        If sTokens(0) = "True" Then
                            My.Settings.LastSiu1MiscView = True
                        Else : My.Settings.LastSiu1MiscView = False
                        End If
                        If sTokens(1) = "True" Then
                            My.Settings.LastSiu2MiscView = True
                        Else : My.Settings.LastSiu2MiscView = False
                        End If
                    End If
                Case "OutputSiu1"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    ' At least two tokens, giving the label's Top and then its Left. In sTokens(0)
                    ' + Height, + adds numerically because one operand is a number, which places
                    ' the panel directly under its label. Example: "100,40" with a 20-pixel label
                    ' puts the label at Top 100, Left 40 and the panel at Top 120, Left 40. Extra
                    ' tokens are ignored.
                    If UBound(sTokens) > 0 Then
                        lblOutputSiu1.Top = sTokens(0)
                        lblOutputSiu1.Left = sTokens(1)
                        pnlOutputSIU1.Top = sTokens(0) + lblOutputSiu1.Height
                        pnlOutputSIU1.Left = sTokens(1)
                    End If

                Case "OutputSiu2"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    ' Same label-then-panel placement, applied to output SIU 2.
                    If UBound(sTokens) > 0 Then
                        lblOutputSiu2.Top = sTokens(0)
                        lblOutputSiu2.Left = sTokens(1)
                        pnlOutputSIU2.Top = sTokens(0) + lblOutputSiu2.Height
                        pnlOutputSIU2.Left = sTokens(1)
                    End If

                Case "OutputSiu3"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    ' Same label-then-panel placement, applied to output SIU 3.
                    If UBound(sTokens) > 0 Then
                        lblOutputSiu3.Top = sTokens(0)
                        lblOutputSiu3.Left = sTokens(1)
                        pnlOutputSiu3.Top = sTokens(0) + lblOutputSiu3.Height
                        pnlOutputSiu3.Left = sTokens(1)
                    End If

                Case "OutputSiuSignals"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    ' Token layout, read up to index 167: 0–31 are the signal styles, 32–63 the
                    ' channel texts, 64–159 the red, yellow and green lamp texts (three per
                    ' channel), 160–163 the SIU 1 output opto texts, and 164–167 the SIU 2 ones.
                    If UBound(sTokens) > 0 Then
                        For i As Integer = 0 To 31
                            ' The style text is converted to SignalType and stored before
                            ' SetChSignalFaces redraws that channel. TFBiuSignals writes the same
                            ' ChSignalStyle slots 0–15, so whichever of the two lines comes later
                            ' decides those styles.
                            ChSignalStyle(i) = CType(sTokens(i), SignalType)
                            SetChSignalFaces(i, ChSignalStyle(i))
                            txtCh(i).Text = sTokens(i + 32)
                        Next
                        For i As Integer = 0 To 31
                            ' Channel i's red text is at 64 + 3i, yellow at the next index and
                            ' green after that. Channel 5, for example, uses tokens 79, 80 and 81.
                            lblR(i).Text = sTokens(i * 3 + 0 + 64)
                            lblY(i).Text = sTokens(i * 3 + 1 + 64)
                            lblG(i).Text = sTokens(i * 3 + 2 + 64)
                        Next
                        For i As Integer = 0 To 3
                            ' The opto block starts at 160 because the channel data before it
                            ' takes 32 styles + 32 texts + 96 lamp texts = 160 tokens.
                            txtSIU1OutOpto(i).Text = sTokens(i + 160)
                        Next
                        For i As Integer = 0 To 3
                            txtSIU2OutOpto(i).Text = sTokens(i + 164)
                        Next
                    End If

                Case "OutputSiuMisc1"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    If UBound(sTokens) > 0 Then
                        ' Fills the seven misc output boxes of SIU 1 from tokens 0–6.
                        For i As Integer = 0 To 6
                            txtSIU1OutMisc(i).Text = sTokens(i)
                        Next
                    End If

                Case "OutputSiuMisc2"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    If UBound(sTokens) > 0 Then
                        ' Fills the seven misc output boxes of SIU 2 from tokens 0–6.
                        For i As Integer = 0 To 6
                            txtSIU2OutMisc(i).Text = sTokens(i)
                        Next
                    End If

                Case "InputSiu1"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    ' Tokens 0 and 1 place the label and the panel under it, like the output SIUs.
                    ' Tokens 2–61 fill the sixty text boxes, so box i takes token i + 2: box 0
                    ' reads token 2 and box 59 reads token 61.
                    If UBound(sTokens) > 0 Then
                        lblInputSiu1.Top = sTokens(0)
                        lblInputSiu1.Left = sTokens(1)
                        pnlInputSiu1.Top = sTokens(0) + lblInputSiu1.Height
                        pnlInputSiu1.Left = sTokens(1)
                        For i As Integer = 0 To 59
                            txtSIU1(i).Text = sTokens(i + 2)
                        Next
                    End If

                Case "InputSiu2"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    ' Same position-then-sixty-texts layout, for input SIU 2.
                    If UBound(sTokens) > 0 Then
                        lblInputSiu2.Top = sTokens(0)
                        lblInputSiu2.Left = sTokens(1)
                        pnlInputSiu2.Top = sTokens(0) + lblInputSiu2.Height
                        pnlInputSiu2.Left = sTokens(1)
                        For i As Integer = 0 To 59
                            txtSIU2(i).Text = sTokens(i + 2)
                        Next
                    End If

                Case "InputSiu3"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    ' Same layout, for input SIU 3.
                    If UBound(sTokens) > 0 Then
                        lblInputSiu3.Top = sTokens(0)
                        lblInputSiu3.Left = sTokens(1)
                        pnlInputSiu3.Top = sTokens(0) + lblInputSiu3.Height
                        pnlInputSiu3.Left = sTokens(1)
                        For i As Integer = 0 To 59
                            txtSIU3(i).Text = sTokens(i + 2)
                        Next
                    End If

                Case "InputSiu4"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    ' Same layout, for input SIU 4.
                    If UBound(sTokens) > 0 Then
                        lblInputSiu4.Top = sTokens(0)
                        lblInputSiu4.Left = sTokens(1)
                        pnlInputSiu4.Top = sTokens(0) + lblInputSiu4.Height
                        pnlInputSiu4.Left = sTokens(1)
                        For i As Integer = 0 To 59
                            txtSIU4(i).Text = sTokens(i + 2)
                        Next
                    End If

                Case "InputSiu5"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    ' Same layout, for input SIU 5.
                    If UBound(sTokens) > 0 Then
                        lblInputSiu5.Top = sTokens(0)
                        lblInputSiu5.Left = sTokens(1)
                        pnlInputSiu5.Top = sTokens(0) + lblInputSiu5.Height
                        pnlInputSiu5.Left = sTokens(1)
                        For i As Integer = 0 To 59
                            txtSIU5(i).Text = sTokens(i + 2)
                        Next
                    End If

                Case "Main"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    ' Tokens in order are Top, Left, Width, Height and WindowState. The state text
                    ' converts implicitly to a FormWindowState value and is applied after the
                    ' bounds have been set.
                    If UBound(sTokens) > 0 Then
                        Top = sTokens(0)
                        Left = sTokens(1)
                        Width = sTokens(2)
                        Height = sTokens(3)
                        Me.WindowState = sTokens(4)
                        ' Same off-screen fallback as the CMU window, centred using this form's
                        ' own width.
                        If Not IsOnScreen(Me) Then
                            Me.Left = (screens(0).WorkingArea.Width - Width) / 2
                            Me.Top = screens(0).WorkingArea.Top
                        End If
                    End If

                Case "Control"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    ' Four tokens: the label's Top, Left and Width, and then the group box's
                    ' Height. The group box shares the label's Left and Width and sits just below
                    ' the label.
                    If UBound(sTokens) > 0 Then
                        lblControls.Top = sTokens(0)
                        lblControls.Left = sTokens(1)
                        lblControls.Width = sTokens(2)
                        grpCuDirectControls.Top = sTokens(0) + lblControls.Height
                        grpCuDirectControls.Left = sTokens(1)
                        grpCuDirectControls.Width = sTokens(2)
                        grpCuDirectControls.Height = sTokens(3)
                    End If

                Case "DatakeyFileName"
                    ' Uses the same oversized Mid length as DefaultDirectory, so the whole
                    ' remainder of the line becomes the file name.
                    fDatakeyFileName = Mid(Line, Line.IndexOf(":") + 3, Len(Line) - Line.IndexOf(":") + 3)
                    ' An empty name skips the datakey step. An existing file is parsed by FrmCMU.
                    ' For a missing file, OK opens FrmCMU's file picker, and Cancel moves on to
                    ' the next line with no datakey loaded.
                    If Len(fDatakeyFileName) > 0 Then
                        If File.Exists(fDatakeyFileName) Then
                            FrmCMU.ProcessDatakeyFile(fDatakeyFileName)
                        Else
                            Dim response As DialogResult
                            Dim s1 As String
                            s1 = "The file '" & fDatakeyFileName & "' was not found." & vbNewLine & vbNewLine & "Click OK to select a new file."
                            response = MessageBox.Show(s1, "Open Datakey File", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning)
                            If response = DialogResult.OK Then
                                FrmCMU.OpenDatakeyFileToolStripMenuItem_Click(Me, Nothing)
                            End If
                        End If
                    End If
                Case "CmuResetLogic"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    ' Exactly three tokens: the enable flag through CBool, then the SIU and IO
                    ' numbers through CInt. Any other count keeps the saved values.
                    If UBound(sTokens) = 2 Then
                        My.Settings.LastCmuResetEnable = CBool(sTokens(0))
                        My.Settings.LastCmuResetSiu = CInt(sTokens(1))
                        My.Settings.LastCmuResetIo = CInt(sTokens(2))
                    End If
                Case "CmuLFLogic"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    ' At least three tokens: enable flag, first SIU, first IO. A fourth token sets
                    ' the polarity. Only a six-token line supplies the second SIU and IO; every
                    ' other count sets them to 1 and 27. Example: "True,2,14,False" stores
                    ' polarity False with a second SIU of 1 and IO of 27. A five-token line also
                    ' gets 1 and 27, and its fifth token is unused.
                    If UBound(sTokens) >= 2 Then
                        My.Settings.LastCmuLFEnable = CBool(sTokens(0))
                        My.Settings.LastCmuLFSiu1 = CInt(sTokens(1))
                        My.Settings.LastCmuLFIo1 = CInt(sTokens(2))
                        If UBound(sTokens) >= 3 Then My.Settings.LastCmuLFPolarity = CBool(sTokens(3))
                        If UBound(sTokens) = 5 Then
                            My.Settings.LastCmuLFSiu2 = CInt(sTokens(4))
                            My.Settings.LastCmuLFIo2 = CInt(sTokens(5))
                        Else
                            My.Settings.LastCmuLFSiu2 = 1
                            My.Settings.LastCmuLFIo2 = 27
                        End If
                    End If
                Case "CmuSTLogic"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    ' Same token rules and defaults as CmuLFLogic, written to the ST settings.
                    If UBound(sTokens) >= 2 Then
                        My.Settings.LastCmuStEnable = CBool(sTokens(0))
                        My.Settings.LastCmuStSiu1 = CInt(sTokens(1))
                        My.Settings.LastCmuStIo1 = CInt(sTokens(2))
                        If UBound(sTokens) >= 3 Then My.Settings.LastCmuStPolarity = CBool(sTokens(3))
                        If UBound(sTokens) = 5 Then
                            My.Settings.LastCmuStSiu2 = CInt(sTokens(4))
                            My.Settings.LastCmuStIo2 = CInt(sTokens(5))
                        Else
                            My.Settings.LastCmuStSiu2 = 1
                            My.Settings.LastCmuStIo2 = 27
                        End If
                    End If
                Case "TFBiu1"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    ' Same label-then-panel placement from the first two tokens, for TF BIU 1.
                    If UBound(sTokens) > 0 Then
                        lblTfBIU1.Top = sTokens(0)
                        lblTfBIU1.Left = sTokens(1)
                        pnlTfBiu1.Top = sTokens(0) + lblTfBIU1.Height
                        pnlTfBiu1.Left = sTokens(1)
                    End If

                Case "TFBiu2"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    ' Same placement, for TF BIU 2.
                    If UBound(sTokens) > 0 Then
                        lblTfBiu2.Top = sTokens(0)
                        lblTfBiu2.Left = sTokens(1)
                        pnlTfBiu2.Top = sTokens(0) + lblTfBiu2.Height
                        pnlTfBiu2.Left = sTokens(1)
                    End If
                Case "TFBiu3"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    ' Same placement, for TF BIU 3.
                    If UBound(sTokens) > 0 Then
                        lblTfBiu3.Top = sTokens(0)
                        lblTfBiu3.Left = sTokens(1)
                        pnlTfBiu3.Top = sTokens(0) + lblTfBiu3.Height
                        pnlTfBiu3.Left = sTokens(1)
                    End If
                Case "TFBiu4"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    ' Same placement, for TF BIU 4.
                    If UBound(sTokens) > 0 Then
                        lblTfBiu4.Top = sTokens(0)
                        lblTfBiu4.Left = sTokens(1)
                        pnlTfBiu4.Top = sTokens(0) + lblTfBiu4.Height
                        pnlTfBiu4.Left = sTokens(1)
                    End If

                Case "TFBiuSignals"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    ' Layout for sixteen channels: 0–15 are the styles, 16–31 the channel texts,
                    ' and 32–79 the red, yellow and green texts. Channel i's red text is at 32 +
                    ' 3i, so channel 2 reads tokens 38, 39 and 40.
                    If UBound(sTokens) > 0 Then
                        For i As Integer = 0 To 15
                            ChSignalStyle(i) = CType(sTokens(i), SignalType)
                            SetChSignalFaces(i, ChSignalStyle(i))
                            txtTfBiuCh(i).Text = sTokens(i + 16)
                        Next
                        For i As Integer = 0 To 15
                            lblTfBiuR(i).Text = sTokens(i * 3 + 0 + 32)
                            lblTfBiuY(i).Text = sTokens(i * 3 + 1 + 32)
                            lblTfBiuG(i).Text = sTokens(i * 3 + 2 + 32)
                        Next
                    End If

                Case "BiuEnables"
                    ' All BIUs are disabled first, so the line lists the complete set that ends up
                    ' enabled.
                    DisableBius()
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    Dim i As Integer
                    If sTokens.Length > 0 Then
                        ' Tokens 0–3 enable TF BIU 1–4 and tokens 8–11 enable DET BIU 1–4. Any
                        ' other token is ignored.
                        For i = 0 To UBound(sTokens)
                            Select Case sTokens(i)
                                Case "0" : TFBIU1ToolStripMenuItem_Click(Me, Nothing)
                                Case "1" : TFBIU2ToolStripMenuItem_Click(Me, Nothing)
                                Case "2" : TFBIU3ToolStripMenuItem_Click(Me, Nothing)
                                Case "3" : TFBIU4ToolStripMenuItem_Click(Me, Nothing)
                                Case "8" : DETBIU1ToolStripMenuItem_Click(Me, Nothing)
                                Case "9" : DETBIU2ToolStripMenuItem_Click(Me, Nothing)
                                Case "10" : DETBIU3ToolStripMenuItem_Click(Me, Nothing)
                                Case "11" : DETBIU4ToolStripMenuItem_Click(Me, Nothing)
                            End Select
                        Next
                    End If

                Case "TFBiuMisc1"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    If UBound(sTokens) > 0 Then
                        ' TF BIU 1 has 23 misc boxes, filled from tokens 0–22.
                        For i As Integer = 0 To 22
                            txtBIU1Misc(i).Text = sTokens(i)
                        Next
                    End If
                Case "TFBiuMisc2"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    If UBound(sTokens) > 0 Then
                        ' TF BIU 2 also has 23 misc boxes, filled from tokens 0–22.
                        For i As Integer = 0 To 22
                            txtBIU2Misc(i).Text = sTokens(i)
                        Next
                    End If
                Case "TFBiuMisc3"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    If UBound(sTokens) > 0 Then
                        ' TF BIU 3 has 47 misc boxes, filled from tokens 0–46.
                        For i As Integer = 0 To 46
                            txtBIU3Misc(i).Text = sTokens(i)
                        Next
                    End If
                Case "TFBiuMisc4"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    If UBound(sTokens) > 0 Then
                        ' TF BIU 4 also has 47 misc boxes, filled from tokens 0–46.
                        For i As Integer = 0 To 46
                            txtBIU4Misc(i).Text = sTokens(i)
                        Next
                    End If
                Case "TFBiuOpto1"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    If UBound(sTokens) > 0 Then
                        ' Each BIU has four opto text boxes, filled from tokens 0–3.
                        For i As Integer = 0 To 3
                            txtBIU1Opto(i).Text = sTokens(i)
                        Next
                    End If
                Case "TFBiuOpto2"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    If UBound(sTokens) > 0 Then
                        For i As Integer = 0 To 3
                            txtBIU2Opto(i).Text = sTokens(i)
                        Next
                    End If
                Case "TFBiuOpto3"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    If UBound(sTokens) > 0 Then
                        For i As Integer = 0 To 3
                            txtBIU3Opto(i).Text = sTokens(i)
                        Next
                    End If
                Case "TFBiuOpto4"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    If UBound(sTokens) > 0 Then
                        For i As Integer = 0 To 3
                            txtBIU4Opto(i).Text = sTokens(i)
                        Next
                    End If
                Case "DETBiu9"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    ' DET BIU panels use the same label-then-panel placement as the TF BIUs.
                    If UBound(sTokens) > 0 Then
                        lblDetBiu9.Top = sTokens(0)
                        lblDetBiu9.Left = sTokens(1)
                        pnlDetBiu9.Top = sTokens(0) + lblDetBiu9.Height
                        pnlDetBiu9.Left = sTokens(1)
                    End If
                Case "DETBiu10"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    If UBound(sTokens) > 0 Then
                        lblDetBiu10.Top = sTokens(0)
                        lblDetBiu10.Left = sTokens(1)
                        pnlDetBiu10.Top = sTokens(0) + lblDetBiu10.Height
                        pnlDetBiu10.Left = sTokens(1)
                    End If
                Case "DETBiu11"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    If UBound(sTokens) > 0 Then
                        lblDetBiu11.Top = sTokens(0)
                        lblDetBiu11.Left = sTokens(1)
                        pnlDetBiu11.Top = sTokens(0) + lblDetBiu11.Height
                        pnlDetBiu11.Left = sTokens(1)
                    End If
                Case "DETBiu12"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    If UBound(sTokens) > 0 Then
                        lblDetBiu12.Top = sTokens(0)
                        lblDetBiu12.Left = sTokens(1)
                        pnlDetBiu12.Top = sTokens(0) + lblDetBiu12.Height
                        pnlDetBiu12.Left = sTokens(1)
                    End If
                Case "DetBiuMisc9"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    If UBound(sTokens) > 0 Then
                        ' Each DET BIU has 47 misc boxes, filled from tokens 0–46.
                        For i As Integer = 0 To 46
                            txtBIU9Misc(i).Text = sTokens(i)
                        Next
                    End If
                Case "DetBiuMisc10"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    If UBound(sTokens) > 0 Then
                        For i As Integer = 0 To 46
                            txtBIU10Misc(i).Text = sTokens(i)
                        Next
                    End If
                Case "DetBiuMisc11"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    If UBound(sTokens) > 0 Then
                        For i As Integer = 0 To 46
                            txtBIU11Misc(i).Text = sTokens(i)
                        Next
                    End If
                Case "DetBiuMisc12"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    If UBound(sTokens) > 0 Then
                        For i As Integer = 0 To 46
                            txtBIU12Misc(i).Text = sTokens(i)
                        Next
                    End If
                Case "DetBiuOpto9"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    If UBound(sTokens) > 0 Then
                        ' Four opto texts per DET BIU, filled from tokens 0–3.
                        For i As Integer = 0 To 3
                            txtBIU9Opto(i).Text = sTokens(i)
                        Next
                    End If
                Case "DetBiuOpto10"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    If UBound(sTokens) > 0 Then
                        For i As Integer = 0 To 3
                            txtBIU10Opto(i).Text = sTokens(i)
                        Next
                    End If
                Case "DetBiuOpto11"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    If UBound(sTokens) > 0 Then
                        For i As Integer = 0 To 3
                            txtBIU11Opto(i).Text = sTokens(i)
                        Next
                    End If
                Case "DetBiuOpto12"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    If UBound(sTokens) > 0 Then
                        For i As Integer = 0 To 3
                            txtBIU12Opto(i).Text = sTokens(i)
                        Next
                    End If
                Case "MmuPermissives"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    ' The first fifteen tokens go into ConflictMap(0) to ConflictMap(14), each
                    ' converted implicitly from its text.
                    If UBound(sTokens) > 0 Then
                        For i As Integer = 0 To 14
                            FrmCMU.ConflictMap(i) = sTokens(i)
                        Next
                    End If
                Case "MmuRedFailEnable"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    ' The whole value is parsed as an unsigned 64-bit decimal number; text that is
                    ' negative or not numeric throws.
                    FrmCMU.LosEnable = Convert.ToUInt64(Line)
                Case "MmuChDisable"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    FrmCMU.Mmu2ChDisable = Convert.ToUInt64(Line)
                Case "MmuClearanceEnable"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    ' Exactly two tokens are required; with any other count both clearance enables
                    ' keep their previous values.
                    If UBound(sTokens) = 1 Then
                        FrmCMU.ClearanceEnable = Convert.ToUInt64(sTokens(0))
                        FrmCMU.ClearanceGGEnable = Convert.ToUInt64(sTokens(1))
                    End If
                Case "MmuDualEnable"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    ' Exactly three tokens, assigned in order to the GY, YR and GR enables. Any
                    ' other count changes none of them.
                    If UBound(sTokens) = 2 Then
                        FrmCMU.GYEnable = Convert.ToUInt64(sTokens(0))
                        FrmCMU.YREnable = Convert.ToUInt64(sTokens(1))
                        FrmCMU.GREnable = Convert.ToUInt64(sTokens(2))
                    End If
                Case "MmuFyaMode"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    ' Exactly four tokens are required. GenFyaMasks runs only in that case and
                    ' only after all four FYA fields are assigned, so a line with another count
                    ' changes neither the fields nor the masks.
                    If UBound(sTokens) = 3 Then
                        FrmCMU.MmuFyaMode = Convert.ToUInt16(sTokens(0))
                        FrmCMU.MmuFyaEnable = Convert.ToUInt16(sTokens(1))
                        FrmCMU.MmuFyaRyEnable = Convert.ToUInt16(sTokens(2))
                        FrmCMU.MmuFyaRateDetect = CBool(sTokens(3))
                        FrmCMU.GenFyaMasks()
                    End If
                Case "MmuMinFlashCVM"
                    Line = Mid(Line, Line.IndexOf(":") + 3)
                    Dim sTokens() As String
                    sTokens = Split(Line, ",")        'seperate all the parameters by commas
                    ' Exactly two tokens: the minimum flash parsed as a 16-bit unsigned number,
                    ' and the CVM latch converted implicitly from its text.
                    If UBound(sTokens) = 1 Then
                        FrmCMU.MMUMinFlash = Convert.ToUInt16(sTokens(0))
                        FrmCMU.MmuCvmLatch = sTokens(1)
                    End If
                Case "TxDriverMode"
                    My.Settings.LastTx485Mode = Mid(Line, Line.IndexOf(":") + 3)
                    ' Polling is switched off only while the BgwSB1Listener worker is busy.
                    ' InitSynccom runs either way, after the new driver mode has been saved to
                    ' settings.
                    If BgwSB1Listener.IsBusy Then
                        TimerPollCuEnable(False)
                    End If
                    InitSynccom()
                Case "CmuEnable"
                    ' Stored in settings as text, without validation.
                    My.Settings.LastCmuEnable = Mid(Line, Line.IndexOf(":") + 3)
                Case Else
                    ' Names the unrecognised keyword and then carries on with the next line.
                    MsgBox("Project File contains an unknown keyword (" & sKeyword & ")", MsgBoxStyle.Critical, "Project File Error")
            End Select
Done:
        Next
        ' Runs once, after the loop, so the response is built from the state left by every line of
        ' the file. It runs only when the cabinet is TS2.
        If CabinetModel = CabinetType.TS2 Then FrmCMU.GenerateResponse131()
    End Sub

End Class
