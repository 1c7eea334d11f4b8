Option Strict Off
Option Explicit On

Imports System.Globalization
Imports System.IO

''' <summary>
''' Serial comm trace log. A capture freezes the log that was collecting (SerialLog1 or
''' SerialLog2) and lets the other one collect. The shown trace can be saved to and opened from a
''' plain text file, one record per line; FrmReplay uses the same file format.
''' </summary>
Partial Public Class FrmLog
    Inherits System.Windows.Forms.Form

    ' Time, frame type and frame bytes, separated by tabs. The time keeps every tick, so a line
    ' reads back to the same record.
    Private Const cTimeFormat As String = "yyyy-MM-dd HH:mm:ss.fffffff"

    Private ShownLog As New List(Of SerialRecord)

    ''' <summary>
    ''' Freezes the trace collected so far and shows it. The other log is cleared and collects from
    ''' now on. e is not read, so callers may pass Nothing.
    ''' </summary>
    Public Sub BtnRecaptureLog_Click(sender As Object, e As EventArgs) Handles btnRecaptureLog.Click
        If SerialLog1Active Then
            SerialLog2.Clear()
            SerialLog1Active = False
            ShownLog = New List(Of SerialRecord)(SerialLog1.ToArray())
        Else
            SerialLog1.Clear()
            SerialLog1Active = True
            ShownLog = New List(Of SerialRecord)(SerialLog2.ToArray())
        End If
        Me.Text = "Serial Comm Trace Log - captured " & DateTime.Now.ToString()
        ShowLog()
    End Sub

    ''' <summary>
    ''' Opens a saved trace and shows it. e is not read, so callers may pass Nothing.
    ''' </summary>
    Public Sub BtnOpenLog_Click(sender As Object, e As EventArgs) Handles btnOpenLog.Click
        FrmMain.OpenFileDialog1.Title = "Open a Serial Trace Log file (.log)"
        FrmMain.OpenFileDialog1.InitialDirectory = fDefaultDirectory
        FrmMain.OpenFileDialog1.Filter = "Log Files (*.log)|*.log|All Files (*.*)|*.*"
        FrmMain.OpenFileDialog1.FileName = ""
        If FrmMain.OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                ShownLog = ReadLogFile(FrmMain.OpenFileDialog1.FileName)
            Catch ex As Exception
                MsgBox("The trace log file cannot be read." + vbNewLine + ex.Message, vbCritical, "Open Log Error")
                Exit Sub
            End Try
            Me.Text = "Serial Comm Trace Log - " & FrmMain.OpenFileDialog1.FileName
            ShowLog()
        End If
    End Sub

    Private Sub BtnSaveLog_Click(sender As Object, e As EventArgs) Handles btnSaveLog.Click
        FrmMain.SaveFileDialog1.Title = "Save Serial Trace Log file (.log)"
        FrmMain.SaveFileDialog1.InitialDirectory = fDefaultDirectory
        FrmMain.SaveFileDialog1.Filter = "Log Files (*.log)|*.log|All Files (*.*)|*.*"
        FrmMain.SaveFileDialog1.FileName = ""
        If FrmMain.SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            WriteLogFile(FrmMain.SaveFileDialog1.FileName, ShownLog)
        End If
    End Sub

    Private Sub ShowLog()
        lstLog.BeginUpdate()
        lstLog.Items.Clear()
        For Each Record As SerialRecord In ShownLog
            lstLog.Items.Add(RecordToLine(Record))
        Next
        lstLog.EndUpdate()
    End Sub

    ''' <summary>
    ''' One record as one line: time, TAB, type (CMD, RSP or CHK), TAB, the frame bytes in hex
    ''' separated by spaces. A record without frame data (a frame under two bytes) has an empty
    ''' third field.
    ''' </summary>
    Public Shared Function RecordToLine(ByVal Record As SerialRecord) As String
        Dim Hexdata As String = ""
        If Record.Framedata IsNot Nothing Then
            Hexdata = BitConverter.ToString(Record.Framedata).Replace("-", " ")
        End If
        Return Record.Timestamp.ToString(cTimeFormat, CultureInfo.InvariantCulture) & vbTab & Record.Frametype & vbTab & Hexdata
    End Function

    ''' <summary>
    ''' Reads a line written by RecordToLine back into a record. An empty data field gives a
    ''' one-byte frame, which SerialRecord stores as no frame data, as it was logged.
    ''' </summary>
    Public Shared Function LineToRecord(ByVal Line As String) As SerialRecord
        Dim Fields() As String = Line.Split(ControlChars.Tab)
        Dim Timestamp As DateTime = DateTime.ParseExact(Fields(0), cTimeFormat, CultureInfo.InvariantCulture)
        Dim Frame(0) As Byte
        If Fields(2).Trim() <> "" Then
            Dim Tokens() As String = Fields(2).Trim().Split(" "c)
            ReDim Frame(UBound(Tokens))
            For i As Integer = 0 To UBound(Tokens)
                Frame(i) = Convert.ToByte(Tokens(i), 16)
            Next
        End If
        Return New SerialRecord(Timestamp, Fields(1), Frame)
    End Function

    Public Shared Sub WriteLogFile(ByVal FileName As String, ByVal Records As IEnumerable(Of SerialRecord))
        Dim Lines As New List(Of String)
        For Each Record As SerialRecord In Records
            Lines.Add(RecordToLine(Record))
        Next
        File.WriteAllLines(FileName, Lines)
    End Sub

    ''' <summary>
    ''' Reads every non-empty line of the file. A malformed line throws.
    ''' </summary>
    Public Shared Function ReadLogFile(ByVal FileName As String) As List(Of SerialRecord)
        Dim Records As New List(Of SerialRecord)
        For Each Line As String In File.ReadAllLines(FileName)
            If Line.Trim() <> "" Then Records.Add(LineToRecord(Line))
        Next
        Return Records
    End Function

    ''' <summary>
    ''' Hides instead of closing, so the shown trace is kept for the next Show.
    ''' </summary>
    Private Sub FrmLog_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub
End Class
