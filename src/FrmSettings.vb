Option Strict Off
Option Explicit On

Imports System.IO

''' <summary>
''' Edits the program settings that the project file's *SETTINGS section saves. OK applies them
''' to My.Settings and the live globals the way ProcessProjectFile does.
''' </summary>
Partial Public Class FrmSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' GenerateProjectFile reads chkSettingsAutoConnect even when the dialog was never shown, so
    ''' it holds the setting from construction.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        chkSettingsAutoConnect.Checked = My.Settings.LastAutoConnect
    End Sub

    ''' <summary>
    ''' Fills the controls each time the dialog opens. On closing, the auto-connect box goes back
    ''' to the saved setting, so a cancelled change is not written to the project file.
    ''' </summary>
    Private Sub FrmSettings_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Visible Then
            chkSettingsTurbo.Checked = TX_Turbo
            chkSettingsAutoConnect.Checked = My.Settings.LastAutoConnect
            chkSettingsTime12.Checked = My.Settings.LastTimeFormat
            chkSettingsBackground.Checked = My.Settings.LastBackgroundMode
            chkSettingsTx485.Checked = My.Settings.LastTx485Mode
            chkSettingsCmuEnable.Checked = My.Settings.LastCmuEnable
            nudSerialLogLength.Value = SerialLogLength
            nudCuTimeOffset.Value = My.Settings.LastCuTimeOffset
            txtDefaultDirectory.Text = fDefaultDirectory
        Else
            chkSettingsAutoConnect.Checked = My.Settings.LastAutoConnect
        End If
    End Sub

    Private Sub BtnBrowse_Click(sender As Object, e As EventArgs) Handles btnBrowse.Click
        Using dlg As New FolderBrowserDialog()
            dlg.SelectedPath = txtDefaultDirectory.Text
            If dlg.ShowDialog() = DialogResult.OK Then txtDefaultDirectory.Text = dlg.SelectedPath
        End Using
    End Sub

    ''' <summary>
    ''' A change of turbo or driver mode reprograms the HDLC card through InitSynccom, after the
    ''' CU listener is stopped, as the project file's TxDriverMode line does.
    ''' </summary>
    Private Sub BtnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Dim ReinitCard As Boolean = (chkSettingsTurbo.Checked <> TX_Turbo) Or (chkSettingsTx485.Checked <> My.Settings.LastTx485Mode)

        My.Settings.LastTurboMode = chkSettingsTurbo.Checked
        TX_Turbo = My.Settings.LastTurboMode

        My.Settings.LastAutoConnect = chkSettingsAutoConnect.Checked
        FrmConnect.chkAutoConnect.Checked = My.Settings.LastAutoConnect

        My.Settings.LastSerialLogLength = nudSerialLogLength.Value
        SerialLogLength = CUShort(My.Settings.LastSerialLogLength)

        fDefaultDirectory = txtDefaultDirectory.Text
        If Not Directory.Exists(fDefaultDirectory) Then fDefaultDirectory = ""
        My.Settings.DefaultDirectory = fDefaultDirectory

        My.Settings.LastCuTimeOffset = nudCuTimeOffset.Value
        My.Settings.LastTimeFormat = chkSettingsTime12.Checked

        My.Settings.LastBackgroundMode = chkSettingsBackground.Checked
        FrmMain.BackgroundMode(My.Settings.LastBackgroundMode)
        FrmMap.BackgroundMode(My.Settings.LastBackgroundMode)

        My.Settings.LastTx485Mode = chkSettingsTx485.Checked
        If ReinitCard Then
            If FrmMain.BgwSB1Listener.IsBusy Then
                TimerPollCuEnable(False)
            End If
            FrmMain.InitSynccom()
        End If

        My.Settings.LastCmuEnable = chkSettingsCmuEnable.Checked
    End Sub
End Class
