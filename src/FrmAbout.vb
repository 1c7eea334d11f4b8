Option Strict Off
Option Explicit On

''' <summary>
''' Help / About: product name and version from the assembly, closed with OK.
''' </summary>
Partial Public Class FrmAbout
    Inherits System.Windows.Forms.Form

    Private Sub FrmAbout_Load(sender As Object, e As EventArgs) Handles Me.Load
        lblProduct.Text = My.Application.Info.Title
        lblVersion.Text = "Version " & My.Application.Info.Version.ToString()
    End Sub
End Class
