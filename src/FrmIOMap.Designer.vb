<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmIOMap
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
        Me.pnlIOMaps = New System.Windows.Forms.FlowLayoutPanel()
        Me.picIOMapIn = New System.Windows.Forms.PictureBox()
        Me.picIOMapOut = New System.Windows.Forms.PictureBox()
        Me.pnlIOMaps.SuspendLayout()
        CType(Me.picIOMapIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picIOMapOut, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlIOMaps
        '
        Me.pnlIOMaps.AutoScroll = True
        Me.pnlIOMaps.Controls.Add(Me.picIOMapIn)
        Me.pnlIOMaps.Controls.Add(Me.picIOMapOut)
        Me.pnlIOMaps.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlIOMaps.Name = "pnlIOMaps"
        Me.pnlIOMaps.TabIndex = 0
        '
        'picIOMapIn
        '
        Me.picIOMapIn.Name = "picIOMapIn"
        Me.picIOMapIn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picIOMapIn.TabStop = False
        '
        'picIOMapOut
        '
        Me.picIOMapOut.Name = "picIOMapOut"
        Me.picIOMapOut.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picIOMapOut.TabStop = False
        '
        'FrmIOMap
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.pnlIOMaps)
        Me.Name = "FrmIOMap"
        Me.ShowInTaskbar = False
        Me.Text = "I/O Map"
        Me.pnlIOMaps.ResumeLayout(False)
        CType(Me.picIOMapIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picIOMapOut, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlIOMaps As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents picIOMapIn As System.Windows.Forms.PictureBox
    Friend WithEvents picIOMapOut As System.Windows.Forms.PictureBox
End Class
