Option Strict Off
Option Explicit On

''' <summary>
''' Startup splash. FrmMain shows it on load and TmrSplash hides it after three seconds.
''' </summary>
Partial Public Class FrmSplash
    Inherits System.Windows.Forms.Form

End Class
