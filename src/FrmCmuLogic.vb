Partial Class FrmCmuLogic
    Inherits System.Windows.Forms.Form

    ' Controls made by BuildRows. First index: 0 = reset input, 1 = LF, 2 = ST; second index: the first
    ' or the second SIU/IO pair (the reset input has one).
    Private chkEnable(2) As CheckBox
    Private chkPolarity(2) As CheckBox
    Private cboSiu(2, 1) As ComboBox
    Private nudIo(2, 1) As NumericUpDown

    ''' <summary>
    ''' Builds the rows and fills them from the LastCmuReset*, LastCmuLF* and LastCmuSt* settings
    ''' each time the dialog is shown (a closed dialog is only hidden, so Load would not run again).
    ''' </summary>
    Private Sub FrmCmuLogic_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        BuildRows()

        Dim Enable() As Boolean = {My.Settings.LastCmuResetEnable, My.Settings.LastCmuLFEnable, My.Settings.LastCmuStEnable}
        Dim Polarity() As Boolean = {False, My.Settings.LastCmuLFPolarity, My.Settings.LastCmuStPolarity}
        Dim Siu(,) As Integer = {{My.Settings.LastCmuResetSiu, 0}, {My.Settings.LastCmuLFSiu1, My.Settings.LastCmuLFSiu2}, {My.Settings.LastCmuStSiu1, My.Settings.LastCmuStSiu2}}
        Dim Io(,) As Integer = {{My.Settings.LastCmuResetIo, 0}, {My.Settings.LastCmuLFIo1, My.Settings.LastCmuLFIo2}, {My.Settings.LastCmuStIo1, My.Settings.LastCmuStIo2}}

        Me.Text = "Configure " & FrmCMU.MonitorName & " Logic"
        For g As Integer = 0 To 2
            chkEnable(g).Checked = Enable(g)
            If g > 0 Then chkPolarity(g).Checked = Polarity(g)
            For n As Integer = 0 To If(g = 0, 0, 1)
                For Each Item As String In cboSiu(g, n).Items
                    If CInt(Val(Item)) = Siu(g, n) Then cboSiu(g, n).SelectedItem = Item
                Next
                SetIoRange(g, n)
                nudIo(g, n).Value = Math.Max(nudIo(g, n).Minimum, Math.Min(nudIo(g, n).Maximum, Io(g, n)))
            Next
        Next
    End Sub

    ''' <summary>
    ''' Makes the Enable and Polarity boxes and the SIU/IO rows afresh, since the SIU choices
    ''' depend on the monitor model. They are the values FrmCMU's TimerCMU_Tick and the SIU
    ''' painters act on.
    ''' </summary>
    Private Sub BuildRows()
        Dim Groups() As GroupBox = {grpReset, grpLF, grpSt}
        Dim SiuItems() As String

        For g As Integer = 0 To 2
            Groups(g).Controls.Clear()
            chkEnable(g) = New CheckBox With {.Text = "Enable", .Location = New Point(10, 20), .AutoSize = True}
            Groups(g).Controls.Add(chkEnable(g))
            If g > 0 Then
                chkPolarity(g) = New CheckBox With {.Text = "Polarity", .Location = New Point(120, 20), .AutoSize = True}
                Groups(g).Controls.Add(chkPolarity(g))
            End If

            If g = 0 Then
                ' Reset input (TimerCMU_Tick): IOU inputs by IO number, MMU inputs and the EIA-232 loop by LED index.
                SiuItems = {"1 = SIU1-IOU", "3 = SIU2-IOU", "9 = SIU1-MMU", "10 = SIU2-MMU", "11 = SIU3-MMU", "12 = SIU4-MMU", "13 = SIU5-MMU", "20 = Legacy EIA-232 Monitor Loop"}
            ElseIf MonitorModel = MonitorType.MMU2 Then
                ' MMU2 LF and ST outputs (TimerCMU_Tick).
                SiuItems = {"0 = SIU1-IOU", "1 = SIU2-IOU", "2 = SIU3-IOU", "3 = SIU4-IOU"}
            Else
                ' CMU LF and ST inputs, by SIU address (ModuleSiuForms).
                SiuItems = {"1 = SIU1-IOU", "3 = SIU2-IOU", "7 = SIU3-IOU", "9 = SIU1-MMU", "10 = SIU2-MMU", "11 = SIU3-MMU", "12 = SIU4-MMU", "13 = SIU5-MMU", "20 = Legacy EIA-232 Monitor Loop"}
            End If

            For n As Integer = 0 To If(g = 0, 0, 1)
                Dim y As Integer = 45 + n * 27
                Dim Suffix As String = If(g = 0, "", " " & (n + 1))
                Groups(g).Controls.Add(New Label With {.Text = "SIU" & Suffix, .Location = New Point(10, y + 3), .AutoSize = True})
                cboSiu(g, n) = New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Location = New Point(60, y), .Width = 220}
                cboSiu(g, n).Items.AddRange(SiuItems)
                AddHandler cboSiu(g, n).SelectedIndexChanged, AddressOf CboSiu_SelectedIndexChanged
                Groups(g).Controls.Add(cboSiu(g, n))
                Groups(g).Controls.Add(New Label With {.Text = "IO" & Suffix, .Location = New Point(295, y + 3), .AutoSize = True})
                nudIo(g, n) = New NumericUpDown With {.Location = New Point(335, y), .Width = 60}
                Groups(g).Controls.Add(nudIo(g, n))
            Next
        Next
    End Sub

    ''' <summary>
    ''' The SIU value of a row: the number the selected item starts with (-1 when none is selected).
    ''' </summary>
    Private Function SiuValue(ByVal g As Integer, ByVal n As Integer) As Integer
        If cboSiu(g, n).SelectedIndex < 0 Then Return -1
        Return CInt(Val(cboSiu(g, n).SelectedItem))
    End Function

    ''' <summary>
    ''' Limits a row's IO number to what its consumer indexes. MMU2 LF/ST: SIU 0 and 1 write
    ''' MMULogicBiu1/2 at IO - 9 for IO below 32, SIU 2 and 3 write MMULogicBiu3/4 at IO (0 to 35).
    ''' Otherwise IO 45, 46, 50 to 59 on an IOU or an input index 0 to 59.
    ''' </summary>
    Private Sub SetIoRange(ByVal g As Integer, ByVal n As Integer)
        If g > 0 AndAlso MonitorModel = MonitorType.MMU2 Then
            If SiuValue(g, n) <= 1 Then
                nudIo(g, n).Minimum = 9
                nudIo(g, n).Maximum = 31
            Else
                nudIo(g, n).Minimum = 0
                nudIo(g, n).Maximum = 35
            End If
        Else
            nudIo(g, n).Minimum = 0
            nudIo(g, n).Maximum = 59
        End If
    End Sub

    Private Sub CboSiu_SelectedIndexChanged(sender As Object, e As EventArgs)
        For g As Integer = 0 To 2
            For n As Integer = 0 To 1
                If cboSiu(g, n) Is sender Then SetIoRange(g, n)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Writes the rows back into the settings; a row with no SIU selected keeps its SIU setting.
    ''' </summary>
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        My.Settings.LastCmuResetEnable = chkEnable(0).Checked
        If SiuValue(0, 0) >= 0 Then My.Settings.LastCmuResetSiu = SiuValue(0, 0)
        My.Settings.LastCmuResetIo = CInt(nudIo(0, 0).Value)

        My.Settings.LastCmuLFEnable = chkEnable(1).Checked
        My.Settings.LastCmuLFPolarity = chkPolarity(1).Checked
        If SiuValue(1, 0) >= 0 Then My.Settings.LastCmuLFSiu1 = SiuValue(1, 0)
        My.Settings.LastCmuLFIo1 = CInt(nudIo(1, 0).Value)
        If SiuValue(1, 1) >= 0 Then My.Settings.LastCmuLFSiu2 = SiuValue(1, 1)
        My.Settings.LastCmuLFIo2 = CInt(nudIo(1, 1).Value)

        My.Settings.LastCmuStEnable = chkEnable(2).Checked
        My.Settings.LastCmuStPolarity = chkPolarity(2).Checked
        If SiuValue(2, 0) >= 0 Then My.Settings.LastCmuStSiu1 = SiuValue(2, 0)
        My.Settings.LastCmuStIo1 = CInt(nudIo(2, 0).Value)
        If SiuValue(2, 1) >= 0 Then My.Settings.LastCmuStSiu2 = SiuValue(2, 1)
        My.Settings.LastCmuStIo2 = CInt(nudIo(2, 1).Value)
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
