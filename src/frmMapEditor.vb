''' <summary>
''' Former map editor window; FrmMain only closes it before it shows FrmMap.
''' </summary>
Partial Public Class frmMapEditor
    Inherits System.Windows.Forms.Form

End Class
