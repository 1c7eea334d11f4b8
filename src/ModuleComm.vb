Option Strict Off
Option Explicit On

Imports System.Runtime.CompilerServices

''' <summary>
''' Datakey programmer CRC and request, and the connection of the HDLC Interface Module.
''' </summary>
Public Module ModuleComm

    Public Enum CrcActionTypes
        Generate
        Check
    End Enum

    ''' <summary>
    ''' 16-bit CRC (polynomial &amp;HA001 reflected, start &amp;HFFFF), low byte first.
    ''' Generate: CRC of Buffer(0 .. Length - 1) is stored in Buffer(Length) and Buffer(Length + 1).
    ''' Check: Length includes the two CRC bytes; True when they match the CRC of the bytes before them.
    ''' </summary>
    Public Function CalculateCRC(ByVal Buffer() As Byte, ByVal Length As Integer, ByVal Action As CrcActionTypes) As Boolean
        Dim DataLength As Integer = If(Action = CrcActionTypes.Check, Length - 2, Length)
        Dim Crc As Integer = &HFFFF

        For i As Integer = 0 To DataLength - 1
            Crc = Crc Xor Buffer(i)
            For b As Integer = 1 To 8
                If (Crc And 1) <> 0 Then
                    Crc = (Crc >> 1) Xor &HA001
                Else
                    Crc >>= 1
                End If
            Next
        Next

        If Action = CrcActionTypes.Generate Then
            Buffer(Length) = CByte(Crc And &HFF)
            Buffer(Length + 1) = CByte(Crc >> 8)
            Return True
        End If
        Return Buffer(DataLength) = (Crc And &HFF) AndAlso Buffer(DataLength + 1) = (Crc >> 8)
    End Function

    ''' <summary>
    ''' Sends a datakey programmer request (CRC already added) on the programmer port of FrmCMU and
    ''' collects Count reply bytes there.
    ''' </summary>
    Public Sub SP_GetResponse(ByVal Frame() As Byte, ByVal Count As Integer)
        FrmCMU.MonitorKeySP_GetResponse(Frame, Count)
    End Sub

    ''' <summary>
    ''' Connects the HDLC Interface Module on USB port n; the port object stands for the card, so
    ''' once it exists the connection is made.
    ''' </summary>
    <Extension()>
    Public Sub ConnectHIM(ByVal Port As Synccom.Port, ByVal PortNumber As Integer)
        UsbPortNumber = PortNumber
        UsbConnected = True
    End Sub

End Module
