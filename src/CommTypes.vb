Option Strict Off
Option Explicit On

''' <summary>
''' Argument of the serial-port BackgroundWorkers: the port to read and the number of reply bytes
''' to collect.
''' </summary>
Public Class ArgumentType
    Public port As System.IO.Ports.SerialPort
    Public count As Integer
End Class

''' <summary>Progress report of the bus 1 listener.</summary>
Public Class WorkingStatus
    Public BgwListenerErrorCode As ErrorInfo
End Class

Public Enum ErrorInfo
    Success = 0
End Enum
