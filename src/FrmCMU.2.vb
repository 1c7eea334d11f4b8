Partial Class FrmCMU
    Inherits System.Windows.Forms.Form

End Class
