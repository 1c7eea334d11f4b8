Partial Class frmMmuChDisable
    Inherits System.Windows.Forms.Form

    Private chkChDisable() As CheckBox

    ''' <summary>
    ''' Ticks channel box i when bit i of FrmCMU.Mmu2ChDisable is set (channel masked off).
    ''' </summary>
    Private Sub FrmMmuChDisable_Load(sender As Object, e As EventArgs) Handles Me.Load
        frmMmuPerms.CentreOnCmu(Me)
        chkChDisable = frmMmuPerms.ChannelBoxes(grpChDisable, 16)
        frmMmuPerms.BitsToBoxes(FrmCMU.Mmu2ChDisable, chkChDisable)
    End Sub

    Private Sub btnSet_Click(sender As Object, e As EventArgs) Handles btnSet.Click
        FrmCMU.Mmu2ChDisable = frmMmuPerms.BoxesToBits(chkChDisable, FrmCMU.Mmu2ChDisable)
        If CabinetModel = CabinetType.TS2 Then FrmCMU.GenerateResponse131()
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
