Option Strict Off
Option Explicit On

''' <summary>
''' The pulse timer of a Volume/Occupancy detector on the map.
''' </summary>
Public Class VOtimer
    Inherits Timer

    ''' <summary>True while a simulated vehicle occupies the detector.</summary>
    Public Property Output As Boolean

    ''' <summary>
    ''' Milliseconds to the next change of Output; values below 1 (occupancy 0 or 100) become 1.
    ''' </summary>
    Public Shadows Property Interval As Integer
        Get
            Return MyBase.Interval
        End Get
        Set(value As Integer)
            MyBase.Interval = Math.Max(1, value)
        End Set
    End Property

End Class
