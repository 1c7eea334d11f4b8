Partial Class frmMmuDualInd
    Inherits System.Windows.Forms.Form

    Private chkGY() As CheckBox
    Private chkYR() As CheckBox
    Private chkGR() As CheckBox

    ''' <summary>
    ''' Ticks channel box i of each row when bit i of FrmCMU.GYEnable, YREnable or GREnable is set.
    ''' </summary>
    Private Sub FrmMmuDualInd_Load(sender As Object, e As EventArgs) Handles Me.Load
        frmMmuPerms.CentreOnCmu(Me)
        chkGY = frmMmuPerms.ChannelBoxes(grpGY, 16)
        chkYR = frmMmuPerms.ChannelBoxes(grpYR, 16)
        chkGR = frmMmuPerms.ChannelBoxes(grpGR, 16)
        frmMmuPerms.BitsToBoxes(FrmCMU.GYEnable, chkGY)
        frmMmuPerms.BitsToBoxes(FrmCMU.YREnable, chkYR)
        frmMmuPerms.BitsToBoxes(FrmCMU.GREnable, chkGR)
    End Sub

    Private Sub btnSet_Click(sender As Object, e As EventArgs) Handles btnSet.Click
        FrmCMU.GYEnable = frmMmuPerms.BoxesToBits(chkGY, FrmCMU.GYEnable)
        FrmCMU.YREnable = frmMmuPerms.BoxesToBits(chkYR, FrmCMU.YREnable)
        FrmCMU.GREnable = frmMmuPerms.BoxesToBits(chkGR, FrmCMU.GREnable)
        If CabinetModel = CabinetType.TS2 Then FrmCMU.GenerateResponse131()
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
