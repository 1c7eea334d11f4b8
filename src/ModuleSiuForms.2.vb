' Moves SIU channel states between the form's checkboxes and byte frames and updates the main form
' from frames that arrive. Siu1OutputsToFrame, Siu1OutputsToFrame_NYC and Siu1InputsToFrame pack
' checkbox states into Outbuffer bytes 1 to 7, with weight 1 for the lowest channel in each byte.
' SiuInputsToForm reads a received frame and takes the SIU address from the high nibble of byte 8.
' It then rearranges FrmMain's labels, panels and menu checks for that address before it paints
' the indicators. The NYC layout spreads 24 channels over bytes 1, 2, 3, 6 and 7, and
' PaintSIU1OutputBalls_NYC reads back exactly those bit positions, so the two must change
' together.
Imports Microsoft.VisualBasic.PowerPacks
Imports System.IO.Ports
Imports VB = Microsoft.VisualBasic
Imports System.Net.Sockets

Imports System.Management

Partial Module ModuleSiuForms

    ''' <summary>
    ''' Packs the 24 NYC output channel checkboxes into the frame only when the cabinet is the NYC
    ''' model; for any other model the buffer is returned untouched. Bytes 2 and 3 are rebuilt from
    ''' scratch. Bytes 1, 6 and 7 keep their non-channel bits, so whatever the caller left in those
    ''' bytes beforehand survives.
    ''' </summary>
    Sub Siu1OutputsToFrame_NYC(ByRef Outbuffer() As Byte) 'MASTER ONLY
        'Wagon-Stop Sentinel (Group 3 fixed address)
        If CabinetModel = CabinetType.NYC Then

            Dim val As Integer
            'Output byte 1 contains bits 6-7 only
            val = (Outbuffer(1) And 63)
            If chkSiuCh(0).Checked = True Then val = val + 64
            If chkSiuCh(1).Checked = True Then val = val + 128
            Outbuffer(1) = CByte(val)

            'Output byte 2 (channels 2-9)
            val = 0
            If chkSiuCh(2).Checked = True Then val = val + 1
            If chkSiuCh(3).Checked = True Then val = val + 2
            If chkSiuCh(4).Checked = True Then val = val + 4
            If chkSiuCh(5).Checked = True Then val = val + 8
            If chkSiuCh(6).Checked = True Then val = val + 16
            If chkSiuCh(7).Checked = True Then val = val + 32
            If chkSiuCh(8).Checked = True Then val = val + 64
            If chkSiuCh(9).Checked = True Then val = val + 128
            Outbuffer(2) = CByte(val)

            'Output byte 3 (channels 10-17)
            val = 0
            If chkSiuCh(10).Checked = True Then val = val + 1
            If chkSiuCh(11).Checked = True Then val = val + 2
            If chkSiuCh(12).Checked = True Then val = val + 4
            If chkSiuCh(13).Checked = True Then val = val + 8
            If chkSiuCh(14).Checked = True Then val = val + 16
            If chkSiuCh(15).Checked = True Then val = val + 32
            If chkSiuCh(16).Checked = True Then val = val + 64
            If chkSiuCh(17).Checked = True Then val = val + 128
            Outbuffer(3) = CByte(val And 255)

            'Output byte 6 contains bit 7 only
            val = (Outbuffer(6) And 127)
            If chkSiuCh(18).Checked = True Then val = val + 128
            Outbuffer(6) = CByte(val And 255)

            'Output byte 7 contains bits 0-4 only
            val = (Outbuffer(7) And 224)
            If chkSiuCh(19).Checked = True Then val = val + 1
            If chkSiuCh(20).Checked = True Then val = val + 2
            If chkSiuCh(21).Checked = True Then val = val + 4
            If chkSiuCh(22).Checked = True Then val = val + 8
            If chkSiuCh(23).Checked = True Then val = val + 16
            Outbuffer(7) = CByte(val And 255)

        End If
    End Sub

    ''' <summary>
    ''' Packs the 48 general output channel checkboxes into bytes 1-7, each byte rebuilt from zero
    ''' so nothing from the buffer's previous bytes 1-7 survives. For channels 0-39, channel n lands
    ''' in byte n \ 8 + 1 at bit n Mod 8; e.g. channel 19 goes to byte 3 with value 8. Bytes 6 and 7
    ''' break that pattern, so channels from 40 upward are placed individually.
    ''' </summary>
    Sub Siu1OutputsToFrame(ByRef Outbuffer() As Byte)  'MASTER ONLY
        Dim val As Integer
        'Output byte 1  (channels 0-7)
        val = 0
            If chkSiuCh(0).Checked = True Then val = val + 1
            If chkSiuCh(1).Checked = True Then val = val + 2
            If chkSiuCh(2).Checked = True Then val = val + 4
            If chkSiuCh(3).Checked = True Then val = val + 8
            If chkSiuCh(4).Checked = True Then val = val + 16
            If chkSiuCh(5).Checked = True Then val = val + 32
            If chkSiuCh(6).Checked = True Then val = val + 64
            If chkSiuCh(7).Checked = True Then val = val + 128
            Outbuffer(1) = CByte(val And 255)

            'Output byte 2 (channels 8-15)
            val = 0
            If chkSiuCh(8).Checked = True Then val = val + 1
            If chkSiuCh(9).Checked = True Then val = val + 2
            If chkSiuCh(10).Checked = True Then val = val + 4
            If chkSiuCh(11).Checked = True Then val = val + 8
            If chkSiuCh(12).Checked = True Then val = val + 16
            If chkSiuCh(13).Checked = True Then val = val + 32
            If chkSiuCh(14).Checked = True Then val = val + 64
            If chkSiuCh(15).Checked = True Then val = val + 128
            Outbuffer(2) = CByte(val And 255)

            'Output byte 3 (channels 16-23)
            val = 0
            If chkSiuCh(16).Checked = True Then val = val + 1
            If chkSiuCh(17).Checked = True Then val = val + 2
            If chkSiuCh(18).Checked = True Then val = val + 4
            If chkSiuCh(19).Checked = True Then val = val + 8
            If chkSiuCh(20).Checked = True Then val = val + 16
            If chkSiuCh(21).Checked = True Then val = val + 32
            If chkSiuCh(22).Checked = True Then val = val + 64
            If chkSiuCh(23).Checked = True Then val = val + 128
            Outbuffer(3) = CByte(val And 255)

            'Output byte 4 (channels 24-31)
            val = 0
            If chkSiuCh(24).Checked = True Then val = val + 1
            If chkSiuCh(25).Checked = True Then val = val + 2
            If chkSiuCh(26).Checked = True Then val = val + 4
            If chkSiuCh(27).Checked = True Then val = val + 8
            If chkSiuCh(28).Checked = True Then val = val + 16
            If chkSiuCh(29).Checked = True Then val = val + 32
            If chkSiuCh(30).Checked = True Then val = val + 64
            If chkSiuCh(31).Checked = True Then val = val + 128
            Outbuffer(4) = CByte(val And 255)

            'Output byte 5 (channels 32-39)
            val = 0
            If chkSiuCh(32).Checked = True Then val = val + 1
            If chkSiuCh(33).Checked = True Then val = val + 2
            If chkSiuCh(34).Checked = True Then val = val + 4
            If chkSiuCh(35).Checked = True Then val = val + 8
            If chkSiuCh(36).Checked = True Then val = val + 16
            If chkSiuCh(37).Checked = True Then val = val + 32
            If chkSiuCh(38).Checked = True Then val = val + 64
            If chkSiuCh(39).Checked = True Then val = val + 128
            Outbuffer(5) = CByte(val And 255)

            'Output byte 6 (bit7 is reserved for optional 24h clock Strobe)
            val = 0
            If chkSiuCh(40).Checked = True Then val = val + 1
            If chkSiuCh(41).Checked = True Then val = val + 2
            If chkSiuCh(42).Checked = True Then val = val + 4
            If chkSiuCh(43).Checked = True Then val = val + 8
            If chkSiuCh(44).Checked = True Then val = val + 16
            If chkSiuCh(45).Checked = True Then val = val + 128
            Outbuffer(6) = CByte(val And 255)

            'Output byte 7 (channels 46-47)
            val = 0
            If chkSiuCh(46).Checked = True Then val = val + 1
            If chkSiuCh(47).Checked = True Then val = val + 2
            Outbuffer(7) = CByte(val And 255)

    End Sub

    ''' <summary>
    ''' Builds an input frame from checkboxes chkSIU1(0) to chkSIU1(54). Checkbox k goes into byte k
    ''' \ 8 + 1 at bit k Mod 8; e.g. checkbox 19 (i = 2, bitno = 3) adds 8 to byte 3.
    ''' </summary>
    Sub Siu1InputsToFrame(ByRef Outbuffer() As Byte)
        Dim i As Integer, bitno As Integer, Sum As Integer, val As Integer

        ' Bytes 1-6 take checkboxes 0-47 in full groups of eight; val doubles each step, giving
        ' the weights 1, 2, 4 up to 128.
        For i = 0 To 5
            Sum = 0
            val = 1
            For bitno = 0 To 7
                If chkSIU1(i * 8 + bitno).Checked = True Then Sum = Sum + val
                val = val * 2
            Next bitno
            Outbuffer(i + 1) = CByte(Sum And 255) 'SIU1 bytes 1-6
        Next i
        ' When the For loop finishes, i holds 6 because Visual Basic leaves the counter one step
        ' past its upper bound. This block therefore reads checkboxes 48-54 into byte 7, and
        ' changing the loop bounds above also moves it. Only seven bits are gathered, so bit 7 of
        ' byte 7 is always 0.
        Sum = 0 'Do remaining CA bit (Slash) seperately
        val = 1
        For bitno = 0 To 6
            If chkSIU1(i * 8 + bitno).Checked = True Then Sum = Sum + val
            val = val * 2
        Next bitno
        Outbuffer(i + 1) = CByte(Sum And 255) 'SIU1 bytes 7

        ' Bytes 8-16 are cleared, so the buffer must have at least 17 elements or this raises an
        ' index error.
        For i = 8 To 16
            Outbuffer(i) = 0
        Next i

    End Sub

    ''' <summary>
    ''' Applies a received frame to FrmMain: it derives the address, relabels and shows or hides the
    ''' shared input and output panels, then paints indicators from the same buffer.
    ''' </summary>
    Sub SiuInputsToForm(ByVal Inbuffer() As Byte)  'MASTER ONLY

        'Turn off previously verified SIU LED's on menu bar
        FrmMain.InputSIU1ToolStripMenuItem1.Checked = False
        FrmMain.InputSIU2ToolStripMenuItem1.Checked = False
        FrmMain.InputSIU3ToolStripMenuItem1.Checked = False
        FrmMain.InputSIU4ToolStripMenuItem1.Checked = False
        FrmMain.InputSIU5ToolStripMenuItem1.Checked = False
        FrmMain.OutputSIU1ToolStripMenuItem1.Checked = False
        FrmMain.OutputSIU2ToolStripMenuItem1.Checked = False

        ' The address is the high nibble of byte 8: for 154, 154 \ 16 = 9 and 9 And 15 = 9, which
        ' selects the Input SIU #1 case. The low nibble is ignored. The shared SiuAddress and the
        ' status text are updated before the address is validated, so an unrecognised value is
        ' still stored and shown.
        SiuAddress = (Inbuffer(8) \ 16) And 15
        FrmMain.ToolStripStatusSiuAddress.Text = "SIU Address = " & SiuAddress

        Select Case SiuAddress
            Case 1
                ' On an NYC cabinet both the input and output labels and both menu checks are set
                ' for address 1, while panel visibility is left as it was.
                If CabinetModel = CabinetType.NYC Then
                    'Cannot read SIU1 as master must write to it
                    FrmMain.lblInputSiu1.Text = "Combo SIU #1   (Address=" & SiuAddress & ")"
                    FrmMain.lblOutputSiu1.Text = "Combo SIU #1   (Address=" & SiuAddress & ")"
                    'Turn previously verified SIU LED's on menu bar ON
                    FrmMain.InputSIU1ToolStripMenuItem1.Checked = True
                    FrmMain.OutputSIU1ToolStripMenuItem1.Checked = True

                Else
                    'Cannot read SIU1 as master must write to it
                    FrmMain.lblOutputSiu1.Text = "Output SIU #1   (Address=" & SiuAddress & ")"

                    ' On other cabinets address 1 hides the input panel and label and shows the
                    ' output ones.
                    FrmMain.InputSIU1ToolStripMenuItem1.Checked = False
                    FrmMain.pnlInputSiu1.Visible = False
                    FrmMain.lblInputSiu1.Visible = False

                    'Turn previously verified SIU LED's on menu bar ON
                    FrmMain.OutputSIU1ToolStripMenuItem1.Checked = True
                    FrmMain.pnlOutputSIU1.Visible = True
                    FrmMain.lblOutputSiu1.Visible = True
                End If

            ' Address 3 reuses the same output label and panel as address 1; only the label text
            ' and which menu item is checked tell them apart.
            Case 3
                'Cannot read SIU2 as master must write to it
                FrmMain.lblOutputSiu1.Text = "Output SIU #2   (Address=" & SiuAddress & ")"
                FrmMain.InputSIU1ToolStripMenuItem1.Checked = False
                FrmMain.pnlInputSiu1.Visible = False
                FrmMain.lblInputSiu1.Visible = False
                'Turn previously verified SIU LED's on menu bar ON
                FrmMain.OutputSIU2ToolStripMenuItem1.Checked = True
                FrmMain.pnlOutputSIU1.Visible = True
                FrmMain.lblOutputSiu1.Visible = True
            ' Addresses 9 to 13 all share the one input panel and label, and each hides the output
            ' panel; they differ only in text and checked menu item.
            Case 9
                FrmMain.lblInputSiu1.Text = "Input SIU #1   (Address=" & SiuAddress & ")"
                FrmMain.OutputSIU1ToolStripMenuItem1.Checked = False
                FrmMain.pnlOutputSIU1.Visible = False
                FrmMain.lblOutputSiu1.Visible = False
                FrmMain.InputSIU1ToolStripMenuItem1.Checked = True
                FrmMain.pnlInputSiu1.Visible = True
                FrmMain.lblInputSiu1.Visible = True

            Case 10
                FrmMain.lblInputSiu1.Text = "Input SIU #2   (Address=" & SiuAddress & ")"
                FrmMain.OutputSIU1ToolStripMenuItem1.Checked = False
                FrmMain.pnlOutputSIU1.Visible = False
                FrmMain.lblOutputSiu1.Visible = False
                FrmMain.InputSIU2ToolStripMenuItem1.Checked = True
                FrmMain.pnlInputSiu1.Visible = True
                FrmMain.lblInputSiu1.Visible = True

            Case 11
                FrmMain.lblInputSiu1.Text = "Input SIU #3   (Address=" & SiuAddress & ")"
                FrmMain.OutputSIU1ToolStripMenuItem1.Checked = False
                FrmMain.pnlOutputSIU1.Visible = False
                FrmMain.lblOutputSiu1.Visible = False
                FrmMain.InputSIU3ToolStripMenuItem1.Checked = True
                FrmMain.pnlInputSiu1.Visible = True
                FrmMain.lblInputSiu1.Visible = True

            Case 12
                FrmMain.lblInputSiu1.Text = "Input SIU #4   (Address=" & SiuAddress & ")"
                FrmMain.OutputSIU1ToolStripMenuItem1.Checked = False
                FrmMain.pnlOutputSIU1.Visible = False
                FrmMain.lblOutputSiu1.Visible = False
                FrmMain.InputSIU4ToolStripMenuItem1.Checked = True
                FrmMain.pnlInputSiu1.Visible = True
                FrmMain.lblInputSiu1.Visible = True

            Case 13
                FrmMain.lblInputSiu1.Text = "Input SIU #5   (Address=" & SiuAddress & ")"
                FrmMain.OutputSIU1ToolStripMenuItem1.Checked = False
                FrmMain.pnlOutputSIU1.Visible = False
                FrmMain.lblOutputSiu1.Visible = False
                FrmMain.InputSIU5ToolStripMenuItem1.Checked = True
                FrmMain.pnlInputSiu1.Visible = True
                FrmMain.lblInputSiu1.Visible = True
            Case Else
                ' Leaves before any painting, so panels and labels keep whatever the previous
                ' frame set while all menu checks remain cleared.
                MsgBox("SIU Address Not Implemented (" & SiuAddress & ")", MsgBoxStyle.Critical, "Address Error (SiuInputsToForm)")
                Exit Sub
        End Select

        ' Chooses the painting for an address accepted above. For addresses 1 and 3 the cabinet
        ' test is repeated, so on an NYC cabinet address 3 also gets both input painting and NYC
        ' output painting. Offset 0 makes the NYC painter read bytes 1-7 of the received frame
        ' directly.
        Select Case SiuAddress
            Case 1, 3   'Output only SIU
                If CabinetModel = CabinetType.NYC Then
                    PaintSIU1InputBalls(Inbuffer)
                    PaintSIU1OutputBalls_NYC(Inbuffer, 0)
                Else
                    PaintSIU1OutputBalls(Inbuffer)
                End If

            Case 9, 10, 11, 12, 13
                PaintSIU1InputBalls(Inbuffer)
            Case Else
                Exit Sub
        End Select

    End Sub


    ''' <summary>
    ''' Shows the 24 NYC output channel states through SignalOff indicators: a clear bit makes the
    ''' channel's SignalOff visible and a set bit hides it. Bit positions match those
    ''' Siu1OutputsToFrame_NYC writes. Offset is added to every byte index, so elements 1 + offset
    ''' through 7 + offset must exist.
    ''' </summary>
    Sub PaintSIU1OutputBalls_NYC(ByVal Inbuffer() As Byte, ByVal offset As Short) 'MASTER ONLY

        'Output byte 1 contains bits 6-7 only
        If (Inbuffer(1 + offset) And 64) = 0 Then 'set on
            SignalOff(0).Visible = True
        Else 'set off
            SignalOff(0).Visible = False

        End If
        If (Inbuffer(1 + offset) And 128) = 0 Then 'set on
            SignalOff(1).Visible = True
        Else 'set off
            SignalOff(1).Visible = False

        End If
        'Output byte 2
        If (Inbuffer(2 + offset) And 1) = 0 Then 'set on
            SignalOff(2).Visible = True
        Else 'set off
            SignalOff(2).Visible = False

        End If
        If (Inbuffer(2 + offset) And 2) = 0 Then 'set on
            SignalOff(3).Visible = True
        Else 'set off
            SignalOff(3).Visible = False

        End If
        If (Inbuffer(2 + offset) And 4) = 0 Then 'set on
            SignalOff(4).Visible = True
        Else 'set off
            SignalOff(4).Visible = False

        End If
        If (Inbuffer(2 + offset) And 8) = 0 Then 'set on
            SignalOff(5).Visible = True
        Else 'set off
            SignalOff(5).Visible = False

        End If
        If (Inbuffer(2 + offset) And 16) = 0 Then 'set on
            SignalOff(6).Visible = True
        Else 'set off
            SignalOff(6).Visible = False

        End If
        If (Inbuffer(2 + offset) And 32) = 0 Then 'set on
            SignalOff(7).Visible = True
        Else 'set off
            SignalOff(7).Visible = False

        End If
        If (Inbuffer(2 + offset) And 64) = 0 Then 'set on
            SignalOff(8).Visible = True
        Else 'set off
            SignalOff(8).Visible = False

        End If
        If (Inbuffer(2 + offset) And 128) = 0 Then 'set on
            SignalOff(9).Visible = True
        Else 'set off
            SignalOff(9).Visible = False

        End If
        'Output byte 3
        If (Inbuffer(3 + offset) And 1) = 0 Then 'set on
            SignalOff(10).Visible = True
        Else 'set off
            SignalOff(10).Visible = False

        End If
        If (Inbuffer(3 + offset) And 2) = 0 Then 'set on
            SignalOff(11).Visible = True
        Else 'set off
            SignalOff(11).Visible = False

        End If
        If (Inbuffer(3 + offset) And 4) = 0 Then 'set on
            SignalOff(12).Visible = True
        Else 'set off
            SignalOff(12).Visible = False

        End If
        If (Inbuffer(3 + offset) And 8) = 0 Then 'set on
            SignalOff(13).Visible = True
        Else 'set off
            SignalOff(13).Visible = False

        End If
        If (Inbuffer(3 + offset) And 16) = 0 Then 'set on
            SignalOff(14).Visible = True
        Else 'set off
            SignalOff(14).Visible = False

        End If
        If (Inbuffer(3 + offset) And 32) = 0 Then 'set on
            SignalOff(15).Visible = True
        Else 'set off
            SignalOff(15).Visible = False

        End If
        If (Inbuffer(3 + offset) And 64) = 0 Then 'set on
            SignalOff(16).Visible = True
        Else 'set off
            SignalOff(16).Visible = False

        End If
        If (Inbuffer(3 + offset) And 128) = 0 Then 'set on
            SignalOff(17).Visible = True
        Else 'set off
            SignalOff(17).Visible = False

        End If
        'Wagon-Stop Sentinel (Group 3 fixed address)
        'Output byte 6 contains bit 7 only
        If (Inbuffer(6 + offset) And 128) = 0 Then 'set on
            SignalOff(18).Visible = True
        Else 'set off
            SignalOff(18).Visible = False

        End If
        'Output byte 7 contains bits 0-4 only
        If (Inbuffer(7 + offset) And 1) = 0 Then 'set on
            SignalOff(19).Visible = True
        Else 'set off
            SignalOff(19).Visible = False

        End If
        If (Inbuffer(7 + offset) And 2) = 0 Then 'set on
            SignalOff(20).Visible = True
        Else 'set off
            SignalOff(20).Visible = False

        End If
        If (Inbuffer(7 + offset) And 4) = 0 Then 'set on
            SignalOff(21).Visible = True
        Else 'set off
            SignalOff(21).Visible = False

        End If
        If (Inbuffer(7 + offset) And 8) = 0 Then 'set on
            SignalOff(22).Visible = True
        Else 'set off
            SignalOff(22).Visible = False

        End If
        If (Inbuffer(7 + offset) And 16) = 0 Then 'set on
            SignalOff(23).Visible = True
        Else 'set off
            SignalOff(23).Visible = False
        End If
    End Sub
End Module
