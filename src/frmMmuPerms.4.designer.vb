Partial Class frmMmuPerms
    Inherits System.Windows.Forms.Form

End Class
