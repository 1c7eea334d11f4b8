Option Strict Off
Option Explicit On

''' <summary>
''' Help / IO Maps: the input and output I/O map pictures of a cabinet type (My.Resources IO Map*).
''' </summary>
Partial Public Class FrmIOMap
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the maps of cabinet Model, or says that there is none. The pictures are picked by
    ''' their resource names: the ATCC family has the "IO Maps" set, the 332 family the "IO Map" set.
    ''' </summary>
    Public Sub ShowCabinet(ByVal Model As CabinetType)
        Select Case Model
            Case CabinetType.ATCC
                ShowMaps("ATCC Standard", My.Resources.IO_Maps_ATCin, My.Resources.IO_Maps_ATCout)
            Case CabinetType.IO_combo
                ShowMaps("ATCC IO-Combo", My.Resources.IO_Maps_Combo, Nothing)
            Case CabinetType.NYC
                ShowMaps("ATCC NYCDOT", My.Resources.IO_Maps_NYC, Nothing)
            Case CabinetType.LA332, CabinetType.LA332_Aux, CabinetType.LA337
                ShowMaps("LADOT 332", My.Resources.IO_Map___332_In1, My.Resources.IO_Map___332_Out)
            Case CabinetType.TEES332, CabinetType.TEES332_Aux
                ShowMaps("TEES 332", My.Resources.IO_Map___332_In1, My.Resources.IO_Map___TEES_Out1)
            Case CabinetType.ITS, CabinetType.ITS_14 To CabinetType.ITS_14_4
                ShowMaps("ITS", My.Resources.IO_Map___ATC_In, My.Resources.IO_Map___ATC_Out)
            Case Else
                MessageBox.Show("There is no I/O map for this cabinet type.", "IO Maps", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Select
    End Sub

    ''' <summary>Shows the input map and, when there is one, the output map beside it.</summary>
    Private Sub ShowMaps(ByVal sCabinet As String, ByVal InputMap As Image, ByVal OutputMap As Image)
        Text = "I/O Map - " & sCabinet
        picIOMapIn.Image = InputMap
        picIOMapOut.Image = OutputMap
        picIOMapOut.Visible = OutputMap IsNot Nothing
        Show()
        BringToFront()
    End Sub
End Class
