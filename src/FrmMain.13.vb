Imports System.ComponentModel
Imports System.Management
Imports System.Threading
Imports System

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    Private x As Integer
    Private y As Integer
    ''' <summary>
    ''' Each channel takes three consecutive indices, with yellow at 3n-2 and green at 3n-1, so
    ''' yellow 29 maps to 85 and green 17 to 50; keep this spacing when adding channels.
    ''' </summary>
    Private Sub ChkYel29_CheckedChanged(sender As Object, e As EventArgs) Handles chkYel29.CheckedChanged
        Call ChkCh_CheckedChanged(85)
    End Sub
    Private Sub ChkYel30_CheckedChanged(sender As Object, e As EventArgs) Handles chkYel30.CheckedChanged
        Call ChkCh_CheckedChanged(88)
    End Sub
    Private Sub ChkYel31_CheckedChanged(sender As Object, e As EventArgs) Handles chkYel31.CheckedChanged
        Call ChkCh_CheckedChanged(91)
    End Sub
    Private Sub ChkYel32_CheckedChanged(sender As Object, e As EventArgs) Handles chkYel32.CheckedChanged
        Call ChkCh_CheckedChanged(94)
    End Sub
    ''' <summary>
    ''' Green index is 3n-1, so green 20 maps to 59 and green 32 to 95.
    ''' </summary>
    Private Sub ChkGrn17_CheckedChanged(sender As Object, e As EventArgs) Handles chkGrn17.CheckedChanged
        Call ChkCh_CheckedChanged(50)
    End Sub
    Private Sub ChkGrn18_CheckedChanged(sender As Object, e As EventArgs) Handles chkGrn18.CheckedChanged
        Call ChkCh_CheckedChanged(53)
    End Sub
    Private Sub ChkGrn19_CheckedChanged(sender As Object, e As EventArgs) Handles chkGrn19.CheckedChanged
        Call ChkCh_CheckedChanged(56)
    End Sub
    Private Sub ChkGrn20_CheckedChanged(sender As Object, e As EventArgs) Handles chkGrn20.CheckedChanged
        Call ChkCh_CheckedChanged(59)
    End Sub
    Private Sub ChkGrn21_CheckedChanged(sender As Object, e As EventArgs) Handles chkGrn21.CheckedChanged
        Call ChkCh_CheckedChanged(62)
    End Sub
    Private Sub ChkGrn22_CheckedChanged(sender As Object, e As EventArgs) Handles chkGrn22.CheckedChanged
        Call ChkCh_CheckedChanged(65)
    End Sub
    Private Sub ChkGrn23_CheckedChanged(sender As Object, e As EventArgs) Handles chkGrn23.CheckedChanged
        Call ChkCh_CheckedChanged(68)
    End Sub
    Private Sub ChkGrn24_CheckedChanged(sender As Object, e As EventArgs) Handles chkGrn24.CheckedChanged
        Call ChkCh_CheckedChanged(71)
    End Sub
    Private Sub ChkGrn25_CheckedChanged(sender As Object, e As EventArgs) Handles chkGrn25.CheckedChanged
        Call ChkCh_CheckedChanged(74)
    End Sub
    Private Sub ChkGrn26_CheckedChanged(sender As Object, e As EventArgs) Handles chkGrn26.CheckedChanged
        Call ChkCh_CheckedChanged(77)
    End Sub
    Private Sub ChkGrn27_CheckedChanged(sender As Object, e As EventArgs) Handles chkGrn27.CheckedChanged
        Call ChkCh_CheckedChanged(80)
    End Sub
    Private Sub ChkGrn28_CheckedChanged(sender As Object, e As EventArgs) Handles chkGrn28.CheckedChanged
        Call ChkCh_CheckedChanged(83)
    End Sub
    Private Sub ChkGrn29_CheckedChanged(sender As Object, e As EventArgs) Handles chkGrn29.CheckedChanged
        Call ChkCh_CheckedChanged(86)
    End Sub
    Private Sub ChkGrn30_CheckedChanged(sender As Object, e As EventArgs) Handles chkGrn30.CheckedChanged
        Call ChkCh_CheckedChanged(89)
    End Sub
    Private Sub ChkGrn31_CheckedChanged(sender As Object, e As EventArgs) Handles chkGrn31.CheckedChanged
        Call ChkCh_CheckedChanged(92)
    End Sub
    Private Sub ChkGrn32_CheckedChanged(sender As Object, e As EventArgs) Handles chkGrn32.CheckedChanged
        Call ChkCh_CheckedChanged(95)
    End Sub
    Private Sub RbtSIUDirect_CheckedChanged(sender As Object, e As EventArgs) Handles rbtSIUDirect.CheckedChanged
        ' Outputs can only be set while SIU direct mode is selected.
        SetOutputsEnabled = True
    End Sub
    Private Sub RbtSerialBus_CheckedChanged(sender As Object, e As EventArgs) Handles rbtSerialBus.CheckedChanged
        SetOutputsEnabled = False
    End Sub
    Private Sub LblSIUDirectControls_MouseDown(sender As Object, e As MouseEventArgs) Handles lblControls.MouseDown
        ' Store the cursor offset within the label so the drag keeps the grab point; a cursor at
        ' 300 over a label at 250 gives x = 50.
        x = MousePosition.X - lblControls.Location.X
        y = MousePosition.Y - lblControls.Location.Y
    End Sub
    Private Sub ExitToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem1.Click
        Me.Close()
    End Sub
    Private Sub LblSIUDirectControls_MouseMove(sender As Object, e As MouseEventArgs) Handles lblControls.MouseMove
        If Not e.Button = Windows.Forms.MouseButtons.Left Then Return
        NewPoint = MousePosition
        NewPoint.X -= x
        NewPoint.Y -= y
        ' Clamp so the label cannot be dragged up behind the menu strip.
        If NewPoint.Y < MenuStrip1.Height Then NewPoint.Y = MenuStrip1.Height
        lblControls.Location = NewPoint
        ' Both groups sit 18 pixels below the label and share one location.
        NewPoint.Y += 18
        grpSiuDirectControls.Location = NewPoint
        grpCuDirectControls.Location = NewPoint
        ' Repaint during the drag so the panel follows the cursor.
        Application.DoEvents()
    End Sub
    Private Sub BtnClearSiuCheckboxes_Click(sender As Object, e As EventArgs) Handles btnClearSiuCheckboxes.Click
        ' chkSIU1 and chkSIU2 hold 60 boxes each and chkSiuCh holds 48, so these bounds must match
        ' the arrays; each box that was checked raises its CheckedChanged.
        For i As Integer = 0 To 59
            chkSIU1(i).Checked = False
            chkSIU2(i).Checked = False
        Next
        For i As Integer = 0 To 47
            chkSiuCh(i).Checked = False
        Next
    End Sub
    Private Sub SettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SettingsToolStripMenuItem.Click
        FrmSettings.ShowDialog()
    End Sub
    ''' <summary>
    ''' Low sets bit 0 of CCR1 and High clears it, so the bit is the inverse of the requested level;
    ''' Toggle flips it whatever its current state.
    ''' </summary>
    Sub DebugRTS(Value As DebugTypes)
        Dim port_ccr1 As Integer
        Select Case Value
            Case DebugTypes.Low
                port_ccr1 = port.Registers.CCR1
                port.Registers.CCR1 = port_ccr1 Or 1
            Case DebugTypes.High
                port_ccr1 = port.Registers.CCR1
                port.Registers.CCR1 = port_ccr1 And Not 1
            Case DebugTypes.Toggle
                port_ccr1 = port.Registers.CCR1
                port.Registers.CCR1 = port_ccr1 Xor 1
        End Select
    End Sub
    ''' <summary>
    ''' Same as DebugRTS but on bit 1 (value 2) of CCR1, so the RTS bit is left unchanged.
    ''' </summary>
    Sub DebugDTR(Value As DebugTypes)
        Dim port_ccr1 As Integer
        Select Case Value
            Case DebugTypes.Low
                port_ccr1 = port.Registers.CCR1
                port.Registers.CCR1 = port_ccr1 Or 2
            Case DebugTypes.High
                port_ccr1 = port.Registers.CCR1
                port.Registers.CCR1 = port_ccr1 And Not 2
            Case DebugTypes.Toggle
                port_ccr1 = port.Registers.CCR1
                port.Registers.CCR1 = port_ccr1 Xor 2
        End Select
    End Sub
    ''' <summary>
    ''' Does nothing when no USB card is connected, so the connect menu item stays enabled and
    ''' polling stays disabled.
    ''' </summary>
    Sub InitSynccom()
        If UsbConnected = False Then Exit Sub
        port.AppendStatus = 0
        port.AppendTimestamp = 0
        port.RxMultiple = 0
        port.TxModifiers = 0
        'add check for TS2 cabinet.
        If CabinetModel = CabinetType.TS2 Then
            If TX_Turbo Then
                port.ClockFrequency(Port1_br_turbo)
            Else
                port.ClockFrequency(Port1_br_std)
            End If
        Else
            If TX_Turbo Then
                port.ClockFrequency(SB1_br_turbo)
            Else
                port.ClockFrequency(SB1_br_std)
            End If
        End If

        port.Registers.CCR0 = &H112004UI
        port.Registers.CCR1 = &H500001CUI
        port.Registers.CCR2 = 0UI
        ' The FCR value depends on the last saved 485 mode, so changing that setting only takes
        ' effect on the next call.
        If My.Settings.LastTx485Mode = True Then
            port.Registers.FCR = &H660000UI
        Else
            port.Registers.FCR = &H80000UI
        End If

        ' check that the card is responding with the proper Application ID
        SynccomRev = port.Registers.VSTR
        ' Only the upper 16 bits of VSTR are checked, and they must equal 1; for example,
        ' &H00010005 >> 16 gives 1 and passes.
        If SynccomRev >> 16 <> 1 Then
            MessageBox.Show("The HDLC Interface Module does not report the proper license code (0x" & Convert.ToString(Hex(SynccomRev)) & ")." & vbCrLf & vbCrLf & "Please contact Northwind Controls Inc.", "License Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Application.Exit()
            Exit Sub
        End If

        ' The purge comes after the registers are written, so buffered data from before the
        ' reconfiguration is discarded.
        port.Purge()
        Thread.Sleep(100)

        ComPortToolStripMenuItem.Checked = True
        ComPortToolStripMenuItem.Text = "Connect USB (" & port.PortNumber & ")"
        ' Disabled after a successful setup so the card is not configured a second time.
        ComPortToolStripMenuItem.Enabled = False

        btnPollCuControl.Enabled = True
        ToolStripStatusCommPort.Text = "Comm Port = USB (" + Convert.ToString(port.PortNumber) + ")"
    End Sub
    ''' <summary>
    ''' Prints register values in hex to the console for debugging.
    ''' </summary>
    Private Sub DebugDump()
        Console.WriteLine()
        Console.WriteLine("STAR=" + Hex(port.Registers.STAR).ToString + " CCR0=" + Hex(port.Registers.CCR0).ToString + " CCR1=" + Hex(port.Registers.CCR1).ToString + " CCR2=" + Hex(port.Registers.CCR2).ToString)
        Console.WriteLine("BGR=" + Hex(port.Registers.BGR).ToString + " SSR=" + Hex(port.Registers.SSR).ToString + " SMR=" + Hex(port.Registers.SMR).ToString + " TSR=" + Hex(port.Registers.TSR).ToString)
        Console.WriteLine("TMR=" + Hex(port.Registers.TMR).ToString + " RAR=" + Hex(port.Registers.RAR).ToString + " RAMR=" + Hex(port.Registers.RAMR).ToString)
        Console.WriteLine("PPR=" + Hex(port.Registers.PPR).ToString + " TCR=" + Hex(port.Registers.TCR).ToString)
    End Sub
End Class
