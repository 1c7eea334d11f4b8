' Stand-in for an SIU (Serial Interface Unit) on its direct serial port, a device that can't be had
' here. It plays the SIU on the far end of a socat pseudo-terminal pair and answers the program's
' SIU direct requests (FrmMain GetSIUStatus, GetSIUInputs, SetSIUOutputs):
'   status  &H71             -> &HF1, 7 bytes, firmware version in bytes 4-5
'   inputs  &H34             -> &HB4, 10 bytes, inputs 0-59 in bytes 1-8 (bit n Mod 8 of byte
'                               1 + n \ 8), the SIU address in the high nibble of byte 8
'   outputs &H37 + 7 bytes   -> &HB7, 2 bytes; the channel bits (Siu1OutputsToFrame) are printed
' Every frame ends in the 8-bit sum of the bytes before it (FrmMain.SIUchecksum); a request with a
' wrong sum gets no answer.
'
'   mono SiuStandIn.exe PORT [-a ADDRESS] [-v VERSION] [INPUT ...]
'
' PORT is the pty (or the link socat made to it), ADDRESS the SIU address (default 9, Input SIU #1),
' VERSION four hex digits (default 0123), INPUT the input numbers 0-59 held on.
Imports System.Globalization
Imports System.IO

Module Program

    ' Separate read and write streams: Mono's FileStream writes its unread read buffer back out
    ' when one stream does both on a pty.
    Private PortIn, PortOut As FileStream

    Function Main(ByVal args() As String) As Integer
        If args.Length < 1 Then
            Console.Error.WriteLine("usage: mono SiuStandIn.exe PORT [-a ADDRESS] [-v VERSION] [INPUT ...]")
            Return 2
        End If
        Dim Address As Integer = 9
        Dim Version As Integer = &H123
        Dim Inputs(7) As Byte
        Dim i As Integer = 1
        While i < args.Length
            Select Case args(i)
                Case "-a" : i += 1 : Address = CInt(args(i))
                Case "-v" : i += 1 : Version = Integer.Parse(args(i), NumberStyles.HexNumber)
                Case Else
                    Dim n As Integer = CInt(args(i))
                    Inputs(n \ 8) = Inputs(n \ 8) Or CByte(1 << (n Mod 8))
            End Select
            i += 1
        End While
        Inputs(7) = (Inputs(7) And &HF) Or CByte(Address << 4)

        PortIn = New FileStream(args(0), FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1)
        PortOut = New FileStream(args(0), FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
        Console.WriteLine("SIU stand-in on " & args(0) & ": address " & Address & ", version " & Version.ToString("X4") &
                          ", inputs " & Hex(Inputs))
        Dim LastOutputs As String = Nothing
        Do
            Dim Request() As Byte
            Select Case ReadBytes(1)(0)
                Case &H71 : Request = {&H71, ReadBytes(1)(0)}
                Case &H34 : Request = {&H34, ReadBytes(1)(0)}
                Case &H37 : Request = New Byte() {&H37}.Concat(ReadBytes(8)).ToArray()
                Case Else : Continue Do   ' not the start of a request: resynchronise on the next byte
            End Select
            If Request(Request.Length - 1) <> Checksum(Request) Then
                Console.WriteLine("bad checksum, no answer: " & Hex(Request))
                Continue Do
            End If
            Select Case Request(0)
                Case &H71 : Send({&HF1, 0, 0, 0, CByte(Version >> 8), CByte(Version And &HFF), 0})
                Case &H34 : Send(New Byte() {&HB4}.Concat(Inputs).Concat({CByte(0)}).ToArray())
                Case &H37
                    Send({&HB7, 0})
                    Dim Shown As String = "outputs " & Hex(Request.Skip(1).Take(7).ToArray()) & " = channels " & Channels(Request)
                    If Shown <> LastOutputs Then Console.WriteLine(Shown)
                    LastOutputs = Shown
            End Select
        Loop
    End Function

    ''' <summary>The 8-bit sum of every byte but the last.</summary>
    Private Function Checksum(ByVal Frame() As Byte) As Byte
        Dim Sum As Integer = 0
        For i As Integer = 0 To Frame.Length - 2
            Sum = (Sum + Frame(i)) And &HFF
        Next
        Return CByte(Sum)
    End Function

    Private Sub Send(ByVal Frame() As Byte)
        Frame(Frame.Length - 1) = Checksum(Frame)
        PortOut.Write(Frame, 0, Frame.Length)
        PortOut.Flush()
    End Sub

    Private Function ReadBytes(ByVal Count As Integer) As Byte()
        Dim Buffer(Count - 1) As Byte
        Dim Offset As Integer = 0
        While Offset < Count
            Dim n As Integer = PortIn.Read(Buffer, Offset, Count - Offset)
            If n <= 0 Then Environment.Exit(0)   ' the other end went away
            Offset += n
        End While
        Return Buffer
    End Function

    ''' <summary>
    ''' Set channels as Siu1OutputsToFrame packs them: 0-39 in bytes 1-5, 40-44 in byte 6 bits 0-4,
    ''' 45 in byte 6 bit 7, 46-47 in byte 7 bits 0-1.
    ''' </summary>
    Private Function Channels(ByVal Frame() As Byte) As String
        Dim List As New List(Of String)
        For ch As Integer = 0 To 47
            Dim ByteNo As Integer = 1 + ch \ 8, Bit As Integer = ch Mod 8
            If ch = 45 Then ByteNo = 6 : Bit = 7
            If ch >= 46 Then ByteNo = 7 : Bit = ch - 46
            If (Frame(ByteNo) And (1 << Bit)) <> 0 Then List.Add(CStr(ch))
        Next
        Return If(List.Count = 0, "none", String.Join(" ", List))
    End Function

    Private Function Hex(ByVal Bytes() As Byte) As String
        Return BitConverter.ToString(Bytes).Replace("-", " ")
    End Function

End Module
