Option Strict Off
Option Explicit On

''' <summary>
''' Asks for the text and font size of a new map label and adds it to the map.
''' </summary>
Partial Public Class FrmMapLabel
    Inherits System.Windows.Forms.Form

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        'The map file separates the fields of a line with commas
        If txtLabel.Text.Contains(",") Then
            MsgBox("The label text cannot contain a comma.", MsgBoxStyle.Exclamation, "Map Label")
            Exit Sub
        End If
        FrmMap.NewLabel(txtLabel.Text, CInt(cmbFontSize.Text), 0, 0)
        DialogResult = DialogResult.OK
    End Sub

End Class
