Option Strict Off
Option Explicit On

''' <summary>
''' One item of the intersection map: a panel that carries the item's kind-specific data.
''' </summary>
Public Class BasePanel
    Inherits Panel

    Public Enum DirectionTypes
        North
        East
        South
        West
    End Enum

    Public Enum SiuTypes
        SiuInput1 = 1
        SiuInput2
        SiuInput3
        SiuInput4
        SiuInput5
        SiuInput9 = 9
        SiuInput10
        SiuInput11
        SiuInput12
    End Enum

    ''' <summary>Orientation; rotate cycles lanes, dividers and sections E, S, W, N.</summary>
    Public Property Direction As DirectionTypes
    ''' <summary>Lane image 0-6, divider type, or detector type 0-5.</summary>
    Public Property ImageType As Integer
    ''' <summary>A pinned paver or photo cannot be click-selected.</summary>
    Public Property Pinned As Boolean
    Public Property Selected As Boolean
    ''' <summary>Photo file.</summary>
    Public Property ImageFileName As String
    ''' <summary>Text and font size of a label item.</summary>
    Public Property LabelText As String
    Public Property FontSize As Integer

    ''' <summary>Signal head: face type, channels, beacon colour and driver (1-based), pedestrian flag.</summary>
    Public Property FaceType As SignalType
    Public Property Channel As Integer
    Public Property ChannelGA As Integer
    Public Property ChannelOLP As Integer
    Public Property SignalColor As SignalColors
    Public Property SignalDriver As SignalColors
    Public Property Ped As Boolean

    ''' <summary>Detector: input SIU/BIU and input index, vehicles per hour, occupancy in percent.</summary>
    Public Property SiuAssignment As SiuTypes
    Public Property SiuInput As Integer
    Public Property Volume As Integer
    Public Property Occupancy As Integer
    Public Property Randomize As Boolean

End Class
