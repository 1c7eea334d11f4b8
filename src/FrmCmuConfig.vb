''' <summary>
''' Shows the text FrmCMU.FormatCmuConfig puts into txtConfig.
''' </summary>
Partial Class FrmCmuConfig
    Inherits System.Windows.Forms.Form

End Class
