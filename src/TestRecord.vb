''' <summary>
''' Holds a byte array copied in by the constructor, which Testdata then exposes and replaces by
''' reference.
''' </summary>
Public Class TestRecord
    Private _testData() As Byte

    Public Sub New(NewFrameData() As Byte)
        Dim i As Integer

        ' Copies only when there are at least two bytes; otherwise _testData stays Nothing.
        If UBound(NewFrameData) > 0 Then
            ReDim _testData(UBound(NewFrameData))
            For i = 0 To UBound(NewFrameData)
                _testData(i) = NewFrameData(i)
            Next i
        End If
    End Sub

    Public Property Testdata() As Byte()
        Get
            Return _testData
        End Get
        Set(ByVal value() As Byte)
            _testData = value
        End Set
    End Property
End Class
