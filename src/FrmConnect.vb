Option Strict Off
Option Explicit On

Imports System.IO.Ports

''' <summary>
''' Opens and closes the SIU direct serial port. FrmMain's SIU requests write to SerialPort1 and
''' BgwSerialComm reads from it. The form hides instead of closing, so the default instance and
''' its open port are kept.
''' </summary>
Partial Public Class FrmConnect
    Inherits System.Windows.Forms.Form

    ' The SIU link parameters are not given anywhere; the SerialPort defaults (9600 baud, 8N1) are used.
    Public SerialPort1 As New System.IO.Ports.SerialPort()

    ''' <summary>
    ''' Opens the named port and puts the program into the connected state. The name may be typed,
    ''' scanned or taken from the settings. e is not read, so callers may pass Nothing.
    ''' </summary>
    Public Sub ConnectPort(PortName As String, sender As Object, e As EventArgs)
        Try
            If SerialPort1.IsOpen Then SerialPort1.Close()
            SerialPort1.PortName = PortName
            SerialPort1.Open()
        Catch ex As Exception
            MsgBox("SIU port " & PortName & " will not connect." + vbNewLine + ex.Message, vbCritical, "SIU Connect Error")
            Exit Sub
        End Try

        ConnectionStatus = True
        My.Settings.LastSIUDirectPortName = PortName
        ComboBoxPort.Text = PortName
        btnScanPorts.Enabled = False
        btnConnect.Enabled = False
        ComboBoxPort.Enabled = False
        btnDisconnect.Enabled = True
        FrmMain.ComPortToolStripMenuItem.Checked = True
        FrmMain.ToolStripStatusCommPort.Text = "Comm Port = " & PortName
        FrmMain.btnPollSiuControl.Enabled = True
        FrmMain.TimerCheckSerial.Start()
    End Sub

    ''' <summary>
    ''' Stops SIU polling and closes the port. Safe to call when nothing is open.
    ''' </summary>
    Public Sub Close_SIUport()
        TimerPollSiuEnable(False)
        ConnectionStatus = False
        If FrmMain.BgwSerialComm.IsBusy Then
            FrmMain.BgwSerialComm.CancelAsync()
        End If
        FrmMain.TimerCheckSerial.Stop()
        If SerialPort1.IsOpen Then
            SerialPort1.Close()
            FrmMain.ComPortToolStripMenuItem.Checked = False
            FrmMain.ToolStripStatusCommPort.Text = "Comm Port = ?"
        End If
        btnScanPorts.Enabled = True
        btnConnect.Enabled = True
        ComboBoxPort.Enabled = True
        btnDisconnect.Enabled = False
        FrmMain.btnPollSiuControl.Enabled = False
    End Sub

    Private Sub FrmConnect_Load(sender As Object, e As EventArgs) Handles Me.Load
        ComboBoxPort.Text = My.Settings.LastSIUDirectPortName
    End Sub

    ''' <summary>
    ''' Lists the serial ports the system reports. A port that is not listed (for example a
    ''' pseudo-terminal under Mono) can still be typed into the box.
    ''' </summary>
    Private Sub BtnScanPorts_Click(sender As Object, e As EventArgs) Handles btnScanPorts.Click
        ComboBoxPort.Items.Clear()
        ComboBoxPort.Items.AddRange(SerialPort.GetPortNames())
        If ComboBoxPort.Text = "" AndAlso ComboBoxPort.Items.Count > 0 Then ComboBoxPort.SelectedIndex = 0
    End Sub

    Private Sub BtnConnect_Click(sender As Object, e As EventArgs) Handles btnConnect.Click
        ConnectPort(ComboBoxPort.Text, sender, e)
    End Sub

    Private Sub BtnDisconnect_Click(sender As Object, e As EventArgs) Handles btnDisconnect.Click
        Close_SIUport()
    End Sub

    ''' <summary>
    ''' Nothing else writes LastAutoConnect; the settings dialog's box is kept in step because the
    ''' project file is written from it.
    ''' </summary>
    Private Sub ChkAutoConnect_CheckedChanged(sender As Object, e As EventArgs) Handles chkAutoConnect.CheckedChanged
        My.Settings.LastAutoConnect = chkAutoConnect.Checked
        FrmSettings.chkSettingsAutoConnect.Checked = chkAutoConnect.Checked
    End Sub

    Private Sub FrmConnect_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub
End Class
