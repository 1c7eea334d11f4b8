Option Strict Off
Option Explicit On

''' <summary>
''' Asks for the type, input SIU/BIU and input, label and (Volume/Occupancy type only) volume,
''' occupancy and randomizing of a detector and adds it to the map with FrmMap.NewDetector. When
''' FrmMap.FrmMapDetectorsNew is False it shows FrmMap.FrmMapDetectorsPanel's values and places the
''' new detector where that one stands; the caller then deletes the old one.
''' </summary>
Partial Public Class FrmMapDetector
    Inherits System.Windows.Forms.Form

    'SIU/BIU of each cmbSiu item
    Dim SiuList As New List(Of BasePanel.SiuTypes)

    Private Sub FrmMapDetector_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        'Input SIU/BIU choices of the cabinet, as the detector menu names them
        SiuList.Clear()
        cmbSiu.Items.Clear()
        Select Case CabinetModel
            Case CabinetType.TS2
                For i As Integer = 1 To 4
                    cmbSiu.Items.Add("TFBIU #" & i)
                    SiuList.Add(i)
                Next
                For i As Integer = 1 To 4
                    cmbSiu.Items.Add("DETBIU #" & i)
                    SiuList.Add(i + 8)
                Next
            Case CabinetType.TS1, CabinetType.D4, CabinetType.EG, CabinetType.M50, CabinetType.G50
                cmbSiu.Items.Add("FIO")
                SiuList.Add(BasePanel.SiuTypes.SiuInput1)
            Case Else
                For i As Integer = 1 To 5
                    cmbSiu.Items.Add("Input SIU #" & i)
                    SiuList.Add(i)
                Next
        End Select

        If FrmMap.FrmMapDetectorsNew Then
            cmbSiu.SelectedIndex = 0
        Else
            With FrmMap.FrmMapDetectorsPanel
                cmbType.SelectedIndex = .ImageType
                cmbSiu.SelectedIndex = SiuList.IndexOf(.SiuAssignment)
                cmbInput.SelectedIndex = .SiuInput
                txtLabel.Text = .Text
                If .Volume > 0 Then
                    numVolume.Value = .Volume
                    numOccupancy.Value = .Occupancy
                End If
                chkRandomize.Checked = .Randomize
            End With
        End If
    End Sub

    ''' <summary>Lists the inputs of the chosen SIU/BIU; the list index is the detector's SiuInput.</summary>
    Private Sub cmbSiu_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbSiu.SelectedIndexChanged
        cmbInput.Items.Clear()
        If cmbSiu.SelectedIndex < 0 Then Exit Sub
        If CabinetModel = CabinetType.TS2 Then
            Select Case SiuList(cmbSiu.SelectedIndex)
                Case BasePanel.SiuTypes.SiuInput1, BasePanel.SiuTypes.SiuInput2
                    AddInputs("IO-", 10, 24)
                    AddInputs("I-", 1, 8)
                    AddInputs("Opto-", 1, 4)
                Case BasePanel.SiuTypes.SiuInput3, BasePanel.SiuTypes.SiuInput4
                    AddInputs("IO-", 1, 24)
                    AddInputs("I-", 1, 8)
                    AddInputs("Opto-", 1, 4)
                Case Else
                    AddInputs("IO-", 1, 16)
                    AddInputs("Opto-", 1, 20)
            End Select
        Else
            AddInputs("IO-", 0, 59)
        End If
        cmbInput.SelectedIndex = 0
    End Sub

    Private Sub AddInputs(ByVal sPrefix As String, ByVal iFirst As Integer, ByVal iLast As Integer)
        For i As Integer = iFirst To iLast
            cmbInput.Items.Add(sPrefix & i)
        Next
    End Sub

    Private Sub cmbType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbType.SelectedIndexChanged
        'Volume and occupancy apply to the Volume/Occupancy type only
        numVolume.Enabled = (cmbType.SelectedIndex = 5)
        numOccupancy.Enabled = (cmbType.SelectedIndex = 5)
        chkRandomize.Enabled = (cmbType.SelectedIndex = 5)
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Dim Volume As Integer = 0
        Dim Occupancy As Integer = 0
        Dim Random As Boolean = False
        'The map file separates the fields of a line with commas
        If txtLabel.Text.Contains(",") Then
            MsgBox("The detector label cannot contain a comma.", MsgBoxStyle.Exclamation, "Map Detector")
            Exit Sub
        End If
        If cmbType.SelectedIndex = 5 Then
            Volume = numVolume.Value
            Occupancy = numOccupancy.Value
            Random = chkRandomize.Checked
        End If
        If FrmMap.FrmMapDetectorsNew Then
            FrmMap.NewDetector(cmbType.SelectedIndex, 0, 0, SiuList(cmbSiu.SelectedIndex), cmbInput.SelectedIndex, txtLabel.Text, Volume, Occupancy, BasePanel.DirectionTypes.North, Random)
        Else
            With FrmMap.FrmMapDetectorsPanel
                FrmMap.NewDetector(cmbType.SelectedIndex, .Top, .Left, SiuList(cmbSiu.SelectedIndex), cmbInput.SelectedIndex, txtLabel.Text, Volume, Occupancy, .Direction, Random)
            End With
        End If
        DialogResult = DialogResult.OK
    End Sub

End Class
