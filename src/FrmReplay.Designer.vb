<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmReplay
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
        Me.components = New System.ComponentModel.Container()
        Me.btnOpenLog = New System.Windows.Forms.Button()
        Me.btnSaveLog = New System.Windows.Forms.Button()
        Me.btnPlay = New System.Windows.Forms.Button()
        Me.btnStep = New System.Windows.Forms.Button()
        Me.btnExitReplay = New System.Windows.Forms.Button()
        Me.lstLog = New System.Windows.Forms.ListBox()
        Me.tmrPlay = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'btnOpenLog
        '
        Me.btnOpenLog.Location = New System.Drawing.Point(12, 12)
        Me.btnOpenLog.Name = "btnOpenLog"
        Me.btnOpenLog.Size = New System.Drawing.Size(90, 23)
        Me.btnOpenLog.TabIndex = 0
        Me.btnOpenLog.Text = "Open Log"
        Me.btnOpenLog.UseVisualStyleBackColor = True
        '
        'btnSaveLog
        '
        Me.btnSaveLog.Location = New System.Drawing.Point(108, 12)
        Me.btnSaveLog.Name = "btnSaveLog"
        Me.btnSaveLog.Size = New System.Drawing.Size(90, 23)
        Me.btnSaveLog.TabIndex = 1
        Me.btnSaveLog.Text = "Save Log"
        Me.btnSaveLog.UseVisualStyleBackColor = True
        '
        'btnPlay
        '
        Me.btnPlay.Location = New System.Drawing.Point(216, 12)
        Me.btnPlay.Name = "btnPlay"
        Me.btnPlay.Size = New System.Drawing.Size(75, 23)
        Me.btnPlay.TabIndex = 2
        Me.btnPlay.Text = "Play"
        Me.btnPlay.UseVisualStyleBackColor = True
        '
        'btnStep
        '
        Me.btnStep.Location = New System.Drawing.Point(297, 12)
        Me.btnStep.Name = "btnStep"
        Me.btnStep.Size = New System.Drawing.Size(75, 23)
        Me.btnStep.TabIndex = 3
        Me.btnStep.Text = "Step"
        Me.btnStep.UseVisualStyleBackColor = True
        '
        'btnExitReplay
        '
        Me.btnExitReplay.Location = New System.Drawing.Point(390, 12)
        Me.btnExitReplay.Name = "btnExitReplay"
        Me.btnExitReplay.Size = New System.Drawing.Size(90, 23)
        Me.btnExitReplay.TabIndex = 4
        Me.btnExitReplay.Text = "Exit Replay"
        Me.btnExitReplay.UseVisualStyleBackColor = True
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
        Me.lstLog.TabIndex = 5
        '
        'tmrPlay
        '
        Me.tmrPlay.Interval = 1
        '
        'FrmReplay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.lstLog)
        Me.Controls.Add(Me.btnExitReplay)
        Me.Controls.Add(Me.btnStep)
        Me.Controls.Add(Me.btnPlay)
        Me.Controls.Add(Me.btnSaveLog)
        Me.Controls.Add(Me.btnOpenLog)
        Me.Name = "FrmReplay"
        Me.Text = "Replay Log"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnOpenLog As System.Windows.Forms.Button
    Friend WithEvents btnSaveLog As System.Windows.Forms.Button
    Friend WithEvents btnPlay As System.Windows.Forms.Button
    Friend WithEvents btnStep As System.Windows.Forms.Button
    Friend WithEvents btnExitReplay As System.Windows.Forms.Button
    Friend WithEvents lstLog As System.Windows.Forms.ListBox
    Friend WithEvents tmrPlay As System.Windows.Forms.Timer
End Class
