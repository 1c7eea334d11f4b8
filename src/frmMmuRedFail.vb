Partial Class frmMmuRedFail
    Inherits System.Windows.Forms.Form

    Private chkRedFail() As CheckBox

    ''' <summary>
    ''' Ticks channel box i when bit i of FrmCMU.LosEnable (Red Fail enable) is set.
    ''' </summary>
    Private Sub FrmMmuRedFail_Load(sender As Object, e As EventArgs) Handles Me.Load
        frmMmuPerms.CentreOnCmu(Me)
        chkRedFail = frmMmuPerms.ChannelBoxes(grpRedFail, 16)
        frmMmuPerms.BitsToBoxes(FrmCMU.LosEnable, chkRedFail)
    End Sub

    Private Sub btnSet_Click(sender As Object, e As EventArgs) Handles btnSet.Click
        FrmCMU.LosEnable = frmMmuPerms.BoxesToBits(chkRedFail, FrmCMU.LosEnable)
        If CabinetModel = CabinetType.TS2 Then FrmCMU.GenerateResponse131()
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
