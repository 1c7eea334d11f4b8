Imports CyberCabinet

Public Class StartupTests
    <Fact>
    Public Sub MainWindowStarts()
        StartProgram()
        Assert.True(OnUi(Function() CyberCabinet.My.Forms.FrmMain.Visible))
    End Sub
End Class
