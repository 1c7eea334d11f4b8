Partial Class FrmCmuLog
    Inherits System.Windows.Forms.Form

    Private Sub FrmCmuLog_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Text = FrmCMU.MonitorName & " Fault Log"
        BtnRefreshLog_Click(Me, Nothing)
    End Sub

    ''' <summary>
    ''' One record as one line: time, fault text, then the red, yellow, green and fault channel
    ''' bitmaps in hex (bit i = channel i+1).
    ''' </summary>
    Private Shared Function LogLine(ByVal Record As CmuFaultRecord) As String
        Return Record.Timestamp.ToString("yyyy-MM-dd HH:mm:ss.fff") & "  " & Record.FaultType.PadRight(26) &
            " Red=" & Hex(Record.RedStatus).PadLeft(8, "0"c) & " Yel=" & Hex(Record.YelStatus).PadLeft(8, "0"c) &
            " Grn=" & Hex(Record.GrnStatus).PadLeft(8, "0"c) & " Fault=" & Hex(Record.FaultStatus).PadLeft(8, "0"c)
    End Function

    ''' <summary>
    ''' Rebuilds the list from CmuFaultLog, oldest first. Called from FrmCMU with e = Nothing, also
    ''' before the form is shown.
    ''' </summary>
    Public Sub BtnRefreshLog_Click(sender As Object, e As EventArgs) Handles btnRefreshLog.Click
        lstLog.Items.Clear()
        For Each Record As CmuFaultRecord In CmuFaultLog
            lstLog.Items.Add(LogLine(Record))
        Next
    End Sub

    ''' <summary>
    ''' Empties CmuFaultLog and the list.
    ''' </summary>
    Public Sub BtnClearLog_Click(sender As Object, e As EventArgs) Handles btnClearLog.Click
        CmuFaultLog.Clear()
        lstLog.Items.Clear()
    End Sub

    ''' <summary>
    ''' Asks for a file name and writes CmuFaultLog to it, one line per record.
    ''' </summary>
    Public Sub BtnSaveLog_Click(sender As Object, e As EventArgs) Handles btnSaveLog.Click
        FrmMain.SaveFileDialog1.Title = "Save " & FrmCMU.MonitorName & " Fault Log"
        FrmMain.SaveFileDialog1.Filter = "Text Files (*.txt)|*.txt|All Files (*.*)|*.*"
        FrmMain.SaveFileDialog1.InitialDirectory = fDefaultDirectory
        FrmMain.SaveFileDialog1.FileName = ""
        If FrmMain.SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            Dim Lines As New System.Text.StringBuilder
            For Each Record As CmuFaultRecord In CmuFaultLog
                Lines.AppendLine(LogLine(Record))
            Next
            My.Computer.FileSystem.WriteAllText(FrmMain.SaveFileDialog1.FileName, Lines.ToString(), False)
        End If
    End Sub

End Class
