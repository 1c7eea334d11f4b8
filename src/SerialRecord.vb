''' <summary>
''' Holds one timestamped, typed frame of bytes. The constructor stores its own copy of the bytes
''' passed in, while the properties read and replace the fields directly.
''' </summary>
Public Class SerialRecord
    Private _timestamp As DateTime
    Private _frametype As String
    Private _frameData() As Byte

    Public Sub New(ByVal timestamp As DateTime, ByVal frametype As String, ByVal frameData() As Byte)
        Dim i As Integer

        ' Copies only when UBound exceeds 0, so a one-byte or empty array leaves _frameData
        ' Nothing. For example, a 3-byte input (UBound 2) copies indices 0 to 2.
        If UBound(frameData) > 0 Then
            ReDim _frameData(UBound(frameData))
            For i = 0 To UBound(frameData)
                _frameData(i) = frameData(i)
            Next i
        End If
        _timestamp = timestamp
        _frametype = frametype
    End Sub

    Public Property Timestamp() As DateTime
        Get
            Return _timestamp
        End Get
        Set(ByVal value As DateTime)
            _timestamp = value
        End Set
    End Property

    Public Property Frametype() As String
        Get
            Return _frametype
        End Get
        Set(ByVal value As String)
            _frametype = value
        End Set
    End Property

    Public Property Framedata() As Byte()
        Get
            ' Returns the stored array itself, so changes made by the caller alter this record.
            ' The setter likewise keeps the caller's array without copying it.
            Return _frameData
        End Get
        Set(ByVal value() As Byte)
            _frameData = value
        End Set
    End Property
End Class
