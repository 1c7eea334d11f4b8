Option Strict Off
Option Explicit On
Module Module_ControlArray1

    Public Const bConfigChange = 1

    ''' <summary>
    ''' Each recent-file list below keeps at most five entries.
    ''' </summary>
    Public Const cRecentProjectFilesMax As Integer = 5
    Public Const cRecentDatakeyFilesMax As Integer = 5
    Public Const cRecentMapFilesMax As Integer = 5

End Module
