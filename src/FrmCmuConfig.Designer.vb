<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCmuConfig
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtConfig As System.Windows.Forms.TextBox

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtConfig = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'txtConfig
        '
        Me.txtConfig.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtConfig.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtConfig.Multiline = True
        Me.txtConfig.Name = "txtConfig"
        Me.txtConfig.ReadOnly = True
        Me.txtConfig.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtConfig.TabIndex = 0
        Me.txtConfig.WordWrap = False
        '
        'FrmCmuConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 560)
        Me.Controls.Add(Me.txtConfig)
        Me.Name = "FrmCmuConfig"
        Me.Text = "Configuration"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
