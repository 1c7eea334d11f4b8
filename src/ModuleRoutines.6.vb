' Prints a byte array to the console as uppercase hex pairs, ten per row with each row labelled by
' its starting index, or "No Response" when the array is empty.
Partial Module ModuleRoutines

    Public Sub DebugDisplay(ByVal InBuffer As Byte(), ByVal Msg As String)
        Dim c As Integer
        ' An empty array has UBound -1, so it takes the "No Response" branch.
        If UBound(InBuffer) <> -1 Then
            Console.WriteLine(vbCrLf & "DebugDisplay Count=" & CStr(UBound(InBuffer) + 1) & " " & Msg)
            Console.Write("0  : ")
            For c = 0 To UBound(InBuffer)
                If c <> 0 And c Mod 10 = 0 Then
                    Console.Write(vbCrLf & CStr(c))
                    ' Labels below 100 get an extra space so the colons line up.
                    If c < 100 Then Console.Write(" : ") Else Console.Write(": ")
                End If
                ' Adding &H30 maps nibbles 0–9 to '0'–'9', and &H37 maps 10–15 to 'A'–'F'; for
                ' example, &HB + &H37 = &H42, which is 'B'.
                If ((InBuffer(c) And &HF0) \ 16) < 10 Then Console.Write(Chr(((InBuffer(c) And &HF0) \ 16) + &H30)) Else Console.Write(Chr(((InBuffer(c) And &HF0) \ 16) + &H37))
                If (InBuffer(c) And &HF) < 10 Then Console.Write(CStr(Chr((InBuffer(c) And &HF) + &H30)) & " ") Else Console.Write(CStr(Chr((InBuffer(c) And &HF) + &H37)) & " ")
            Next
        Else
            Console.WriteLine(vbCrLf & "No Response")
        End If
        Console.WriteLine()
    End Sub

End Module
