<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLog
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnRecaptureLog = New System.Windows.Forms.Button()
        Me.btnOpenLog = New System.Windows.Forms.Button()
        Me.btnSaveLog = New System.Windows.Forms.Button()
        Me.lstLog = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'btnRecaptureLog
        '
        Me.btnRecaptureLog.Location = New System.Drawing.Point(12, 12)
        Me.btnRecaptureLog.Name = "btnRecaptureLog"
        Me.btnRecaptureLog.Size = New System.Drawing.Size(120, 23)
        Me.btnRecaptureLog.TabIndex = 0
        Me.btnRecaptureLog.Text = "Capture New Trace"
        Me.btnRecaptureLog.UseVisualStyleBackColor = True
        '
        'btnOpenLog
        '
        Me.btnOpenLog.Location = New System.Drawing.Point(138, 12)
        Me.btnOpenLog.Name = "btnOpenLog"
        Me.btnOpenLog.Size = New System.Drawing.Size(90, 23)
        Me.btnOpenLog.TabIndex = 1
        Me.btnOpenLog.Text = "Open Log"
        Me.btnOpenLog.UseVisualStyleBackColor = True
        '
        'btnSaveLog
        '
        Me.btnSaveLog.Location = New System.Drawing.Point(234, 12)
        Me.btnSaveLog.Name = "btnSaveLog"
        Me.btnSaveLog.Size = New System.Drawing.Size(90, 23)
        Me.btnSaveLog.TabIndex = 2
        Me.btnSaveLog.Text = "Save Log"
        Me.btnSaveLog.UseVisualStyleBackColor = True
        '
        'lstLog
        '
        Me.lstLog.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstLog.Font = New System.Drawing.Font("Courier New", 8.25!)
        Me.lstLog.HorizontalScrollbar = True
        Me.lstLog.IntegralHeight = False
        Me.lstLog.Location = New System.Drawing.Point(12, 41)
        Me.lstLog.Name = "lstLog"
        Me.lstLog.Size = New System.Drawing.Size(760, 508)
        Me.lstLog.TabIndex = 3
        '
        'FrmLog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.lstLog)
        Me.Controls.Add(Me.btnSaveLog)
        Me.Controls.Add(Me.btnOpenLog)
        Me.Controls.Add(Me.btnRecaptureLog)
        Me.Name = "FrmLog"
        Me.Text = "Serial Comm Trace Log"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnRecaptureLog As System.Windows.Forms.Button
    Friend WithEvents btnOpenLog As System.Windows.Forms.Button
    Friend WithEvents btnSaveLog As System.Windows.Forms.Button
    Friend WithEvents lstLog As System.Windows.Forms.ListBox
End Class
