Partial Class frmMmuUnitData
    Inherits System.Windows.Forms.Form

    Private chkFyaEnable() As CheckBox
    Private chkFyaRyEnable() As CheckBox

    ''' <summary>
    ''' Shows FrmCMU's MMU2 unit data: FYA mode (A to H = MmuFyaType 1 to 8), the FYA enable and red
    ''' fault enable bits of field phases 1 to 4, the detect flags, minimum flash and CVM latch.
    ''' </summary>
    Private Sub FrmMmuUnitData_Load(sender As Object, e As EventArgs) Handles Me.Load
        frmMmuPerms.CentreOnCmu(Me)
        chkFyaEnable = frmMmuPerms.ChannelBoxes(grpFyaEnable, 4)
        chkFyaRyEnable = frmMmuPerms.ChannelBoxes(grpFyaRyEnable, 4)

        ' An unset mode (0) leaves no item selected.
        cboFyaMode.SelectedIndex = If(FrmCMU.MmuFyaMode >= 1 AndAlso FrmCMU.MmuFyaMode <= 8, FrmCMU.MmuFyaMode - 1, -1)
        frmMmuPerms.BitsToBoxes(CULng(FrmCMU.MmuFyaEnable), chkFyaEnable)
        frmMmuPerms.BitsToBoxes(CULng(FrmCMU.MmuFyaRyEnable), chkFyaRyEnable)
        chkFyaRateDetect.Checked = FrmCMU.MmuFyaRateDetect
        chkFyaTrapDetect.Checked = FrmCMU.MmuFyaTrapDetect
        nudMinFlash.Value = Math.Max(1, Math.Min(16, FrmCMU.MMUMinFlash))
        chkCvmLatch.Checked = FrmCMU.MmuCvmLatch
    End Sub

    Private Sub btnSet_Click(sender As Object, e As EventArgs) Handles btnSet.Click
        If cboFyaMode.SelectedIndex >= 0 Then FrmCMU.MmuFyaMode = cboFyaMode.SelectedIndex + 1
        FrmCMU.MmuFyaEnable = CInt(frmMmuPerms.BoxesToBits(chkFyaEnable, CULng(FrmCMU.MmuFyaEnable)))
        FrmCMU.MmuFyaRyEnable = CInt(frmMmuPerms.BoxesToBits(chkFyaRyEnable, CULng(FrmCMU.MmuFyaRyEnable)))
        FrmCMU.MmuFyaRateDetect = chkFyaRateDetect.Checked
        FrmCMU.MmuFyaTrapDetect = chkFyaTrapDetect.Checked
        FrmCMU.MMUMinFlash = CInt(nudMinFlash.Value)
        FrmCMU.MmuCvmLatch = chkCvmLatch.Checked
        ' The FYA masks are rebuilt from the new values, as the project loader does.
        FrmCMU.GenFyaMasks()
        If CabinetModel = CabinetType.TS2 Then FrmCMU.GenerateResponse131()
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
