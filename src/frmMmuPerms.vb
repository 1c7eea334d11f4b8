Partial Public Class frmMmuPerms
    Inherits System.Windows.Forms.Form

End Class
