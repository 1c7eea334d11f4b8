''' <summary>
''' Groups an identifier byte with two further bytes, MC_NLSB and MC_LSB. The constructor sets all
''' three together, and each can then be read and written on its own.
''' </summary>
Public Class TransitionRecord
    Private _identifier As Byte
    Private _MC_NLSB As Byte
    Private _MC_LSB As Byte

    ''' <summary>
    ''' Stores the three bytes as given, in the same order as the fields, with no checks.
    ''' </summary>
    Public Sub New(ByVal Identifier As Byte, ByVal MC_NLSB As Byte, ByVal MC_LSB As Byte)
        _identifier = Identifier
        _MC_NLSB = MC_NLSB
        _MC_LSB = MC_LSB
    End Sub

    ''' <summary>
    ''' Each property passes straight through to its field, so setting one after construction
    ''' replaces the value the constructor stored.
    ''' </summary>
    Public Property Identifier() As Byte
        Get
            Return _identifier
        End Get
        Set(ByVal value As Byte)
            _identifier = value
        End Set
    End Property

    Public Property MC_NLSB() As Byte
        Get
            Return _MC_NLSB
        End Get
        Set(ByVal value As Byte)
            _MC_NLSB = value
        End Set
    End Property

    Public Property MC_LSB() As Byte
        Get
            Return _MC_LSB
        End Get
        Set(ByVal value As Byte)
            _MC_LSB = value
        End Set
    End Property
End Class
