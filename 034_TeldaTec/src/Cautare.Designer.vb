<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Cautare
    Inherits RaldeNor.Transparent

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Cautare))
        Me.TextCautatTextBox = New System.Windows.Forms.TextBox
        Me.cautareLabel = New System.Windows.Forms.Label
        Me.cautarePictureBox = New System.Windows.Forms.PictureBox
        CType(Me.cautarePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextCautatTextBox
        '
        Me.TextCautatTextBox.Location = New System.Drawing.Point(69, 28)
        Me.TextCautatTextBox.Name = "TextCautatTextBox"
        Me.TextCautatTextBox.Size = New System.Drawing.Size(247, 21)
        Me.TextCautatTextBox.TabIndex = 0
        '
        'cautareLabel
        '
        Me.cautareLabel.AutoSize = True
        Me.cautareLabel.Location = New System.Drawing.Point(66, 12)
        Me.cautareLabel.Name = "cautareLabel"
        Me.cautareLabel.Size = New System.Drawing.Size(63, 13)
        Me.cautareLabel.TabIndex = 1
        Me.cautareLabel.Text = "Text cautat"
        '
        'cautarePictureBox
        '
        Me.cautarePictureBox.Image = CType(resources.GetObject("cautarePictureBox.Image"), System.Drawing.Image)
        Me.cautarePictureBox.Location = New System.Drawing.Point(12, 12)
        Me.cautarePictureBox.Name = "cautarePictureBox"
        Me.cautarePictureBox.Size = New System.Drawing.Size(48, 48)
        Me.cautarePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.cautarePictureBox.TabIndex = 2
        Me.cautarePictureBox.TabStop = False
        '
        'Cautare
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(336, 72)
        Me.Controls.Add(Me.cautarePictureBox)
        Me.Controls.Add(Me.cautareLabel)
        Me.Controls.Add(Me.TextCautatTextBox)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Cautare"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Cautare ..."
        Me.TopMost = True
        CType(Me.cautarePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextCautatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents cautareLabel As System.Windows.Forms.Label
    Friend WithEvents cautarePictureBox As System.Windows.Forms.PictureBox
End Class
