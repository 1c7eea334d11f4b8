Option Strict Off
Option Explicit On

''' <summary>
''' Asks for the type of a new divider and adds it to the map. The list order is the divider's
''' ImageType (see FrmMap.NewDivider).
''' </summary>
Partial Public Class FrmMapDivider
    Inherits System.Windows.Forms.Form

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        FrmMap.NewDivider(cmbDividerType.SelectedIndex, 0, 0, 0, BasePanel.DirectionTypes.West)
        DialogResult = DialogResult.OK
    End Sub

End Class
