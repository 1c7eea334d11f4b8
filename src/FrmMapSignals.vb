Option Strict Off
Option Explicit On

''' <summary>
''' Asks for the face, channels and beacon colours of a signal head and adds it to the map with
''' FrmMap.NewSignal1..4. When FrmMap.FrmMapSignalsNew is False it shows the values of the head
''' being modified and places the new head where that one stands; FrmMap then deletes the old one.
''' </summary>
Partial Public Class FrmMapSignals
    Inherits System.Windows.Forms.Form

    Private Sub FrmMapSignals_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        'Item i is SignalType i + 1
        If cmbFace.Items.Count = 0 Then
            For iType As Integer = SignalType.cBall To SignalType.cFyaPermLeftModeGH
                cmbFace.Items.Add(FrmMap.GetSignalName(iType))
            Next
            cmbFace.SelectedIndex = 0
        End If
        If Not FrmMap.FrmMapSignalsNew Then
            cmbFace.SelectedIndex = FrmMap.FrmMapSignalsFace - 1
            numChannel.Value = FrmMap.FrmMapSignalsChannel
            numChannelGa.Value = FrmMap.FrmMapSignalsChannelGa
            cmbColor.SelectedIndex = FrmMap.FrmMapSignalsColor
            cmbDriver.SelectedIndex = FrmMap.FrmMapSignalsDriver
        End If
    End Sub

    Private Sub cmbFace_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbFace.SelectedIndexChanged
        Dim Sections As Integer = FaceSections(cmbFace.SelectedIndex + 1)
        'The GA (TS2 Mode G/H: fYa) channel belongs to the four-section FYA heads
        numChannelGa.Enabled = (Sections = 4)
        cmbColor.Enabled = (Sections = 1)
        cmbDriver.Enabled = (Sections = 1)
    End Sub

    ''' <summary>Number of sections of a face: 4 FYA with overlap, 2 PPLT/PPRT/Ped/Transit-2, 1 beacons, else 3.</summary>
    Private Function FaceSections(ByVal Face As SignalType) As Integer
        Select Case Face
            Case SignalType.cFyaLOlp, SignalType.cFyaROlp, SignalType.cFyaProtLeftModeGH
                Return 4
            Case SignalType.cPPLT, SignalType.cPPRT, SignalType.cPed, SignalType.cTransit2
                Return 2
            Case SignalType.cBeaconRdriver, SignalType.cBeaconYdriver, SignalType.cBeaconGdriver, SignalType.cBeaconRYdriver,
                 SignalType.cBeaconRGdriver, SignalType.cBeaconYGdriver, SignalType.cBeaconRYGdriver
                Return 1
            Case Else
                Return 3
        End Select
    End Function

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Dim Face As SignalType = cmbFace.SelectedIndex + 1
        'Top and Left 0 place a new head at the default place
        Dim iTop As Integer = 0
        Dim iLeft As Integer = 0
        Dim iDir As BasePanel.DirectionTypes = BasePanel.DirectionTypes.North
        If Not FrmMap.FrmMapSignalsNew Then
            iTop = FrmMap.FrmMapSignalsTop
            iLeft = FrmMap.FrmMapSignalsLeft
            iDir = FrmMap.FrmMapSignalsDir
        End If
        Select Case FaceSections(Face)
            Case 1
                'Colour and driver are stored one higher than the list index
                FrmMap.NewSignal1(Face, numChannel.Value, iTop, iLeft, iDir, cmbColor.SelectedIndex + 1, cmbDriver.SelectedIndex + 1)
            Case 2
                FrmMap.NewSignal2(Face, numChannel.Value, numChannelGa.Value, iTop, iLeft, iDir)
            Case 3
                FrmMap.NewSignal3(Face, numChannel.Value, iTop, iLeft, iDir)
            Case 4
                FrmMap.NewSignal4(Face, numChannel.Value, numChannelGa.Value, iTop, iLeft, iDir)
        End Select
        DialogResult = DialogResult.OK
    End Sub

End Class
