<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Confirmare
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
        Me.IconPictureBox = New System.Windows.Forms.PictureBox
        Me.MesajLabel = New System.Windows.Forms.Label
        Me.ButoanePanel = New System.Windows.Forms.FlowLayoutPanel
        CType(Me.IconPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IconPictureBox
        '
        Me.IconPictureBox.Location = New System.Drawing.Point(15, 15)
        Me.IconPictureBox.Name = "IconPictureBox"
        Me.IconPictureBox.Size = New System.Drawing.Size(32, 32)
        Me.IconPictureBox.TabIndex = 0
        Me.IconPictureBox.TabStop = False
        '
        'MesajLabel
        '
        Me.MesajLabel.Location = New System.Drawing.Point(60, 15)
        Me.MesajLabel.Name = "MesajLabel"
        Me.MesajLabel.Size = New System.Drawing.Size(365, 13)
        Me.MesajLabel.TabIndex = 1
        '
        'ButoanePanel
        '
        Me.ButoanePanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButoanePanel.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.ButoanePanel.Name = "ButoanePanel"
        Me.ButoanePanel.Padding = New System.Windows.Forms.Padding(6)
        Me.ButoanePanel.Size = New System.Drawing.Size(440, 42)
        Me.ButoanePanel.TabIndex = 2
        '
        'Confirmare
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(440, 110)
        Me.Controls.Add(Me.IconPictureBox)
        Me.Controls.Add(Me.MesajLabel)
        Me.Controls.Add(Me.ButoanePanel)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Confirmare"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.IconPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents IconPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents MesajLabel As System.Windows.Forms.Label
    Friend WithEvents ButoanePanel As System.Windows.Forms.FlowLayoutPanel

End Class
