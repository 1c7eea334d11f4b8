Partial Class frmMmuClearance
    Inherits System.Windows.Forms.Form

    Private chkClearance() As CheckBox
    Private chkClearanceGG() As CheckBox

    ''' <summary>
    ''' Ticks channel box i when bit i of FrmCMU.ClearanceEnable or ClearanceGGEnable is set.
    ''' </summary>
    Private Sub FrmMmuClearance_Load(sender As Object, e As EventArgs) Handles Me.Load
        frmMmuPerms.CentreOnCmu(Me)
        chkClearance = frmMmuPerms.ChannelBoxes(grpClearance, 16)
        chkClearanceGG = frmMmuPerms.ChannelBoxes(grpClearanceGG, 16)
        frmMmuPerms.BitsToBoxes(FrmCMU.ClearanceEnable, chkClearance)
        frmMmuPerms.BitsToBoxes(FrmCMU.ClearanceGGEnable, chkClearanceGG)
    End Sub

    Private Sub btnSet_Click(sender As Object, e As EventArgs) Handles btnSet.Click
        FrmCMU.ClearanceEnable = frmMmuPerms.BoxesToBits(chkClearance, FrmCMU.ClearanceEnable)
        FrmCMU.ClearanceGGEnable = frmMmuPerms.BoxesToBits(chkClearanceGG, FrmCMU.ClearanceGGEnable)
        If CabinetModel = CabinetType.TS2 Then FrmCMU.GenerateResponse131()
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
