<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCmuLog
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lstLog As System.Windows.Forms.ListBox
    Friend WithEvents btnRefreshLog As System.Windows.Forms.Button
    Friend WithEvents btnClearLog As System.Windows.Forms.Button
    Friend WithEvents btnSaveLog As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lstLog = New System.Windows.Forms.ListBox()
        Me.btnRefreshLog = New System.Windows.Forms.Button()
        Me.btnClearLog = New System.Windows.Forms.Button()
        Me.btnSaveLog = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lstLog
        '
        Me.lstLog.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstLog.Font = New System.Drawing.Font("Courier New", 8.25!)
        Me.lstLog.HorizontalScrollbar = True
        Me.lstLog.IntegralHeight = False
        Me.lstLog.Location = New System.Drawing.Point(12, 12)
        Me.lstLog.Name = "lstLog"
        Me.lstLog.Size = New System.Drawing.Size(760, 340)
        Me.lstLog.TabIndex = 0
        '
        'btnRefreshLog
        '
        Me.btnRefreshLog.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnRefreshLog.Location = New System.Drawing.Point(12, 362)
        Me.btnRefreshLog.Name = "btnRefreshLog"
        Me.btnRefreshLog.Size = New System.Drawing.Size(100, 30)
        Me.btnRefreshLog.TabIndex = 1
        Me.btnRefreshLog.Text = "&Refresh Log"
        Me.btnRefreshLog.UseVisualStyleBackColor = True
        '
        'btnClearLog
        '
        Me.btnClearLog.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClearLog.Location = New System.Drawing.Point(122, 362)
        Me.btnClearLog.Name = "btnClearLog"
        Me.btnClearLog.Size = New System.Drawing.Size(100, 30)
        Me.btnClearLog.TabIndex = 2
        Me.btnClearLog.Text = "&Clear Log"
        Me.btnClearLog.UseVisualStyleBackColor = True
        '
        'btnSaveLog
        '
        Me.btnSaveLog.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSaveLog.Location = New System.Drawing.Point(672, 362)
        Me.btnSaveLog.Name = "btnSaveLog"
        Me.btnSaveLog.Size = New System.Drawing.Size(100, 30)
        Me.btnSaveLog.TabIndex = 3
        Me.btnSaveLog.Text = "&Save Log"
        Me.btnSaveLog.UseVisualStyleBackColor = True
        '
        'FrmCmuLog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 404)
        Me.Controls.Add(Me.lstLog)
        Me.Controls.Add(Me.btnRefreshLog)
        Me.Controls.Add(Me.btnClearLog)
        Me.Controls.Add(Me.btnSaveLog)
        Me.Name = "FrmCmuLog"
        Me.Text = "Fault Log"
        Me.ResumeLayout(False)

    End Sub
End Class
