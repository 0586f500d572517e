<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Valoare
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Valoare))
        Me.AnulareButton = New System.Windows.Forms.Button
        Me.SelectareButton = New System.Windows.Forms.Button
        Me.ValoareLabel = New System.Windows.Forms.Label
        Me.ValoareTextBox = New System.Windows.Forms.TextBox
        Me.MoneyPictureBox = New System.Windows.Forms.PictureBox
        CType(Me.MoneyPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AnulareButton
        '
        Me.AnulareButton.Location = New System.Drawing.Point(201, 64)
        Me.AnulareButton.Name = "AnulareButton"
        Me.AnulareButton.Size = New System.Drawing.Size(57, 28)
        Me.AnulareButton.TabIndex = 3
        Me.AnulareButton.Text = "&Anulare"
        Me.AnulareButton.UseVisualStyleBackColor = True
        '
        'SelectareButton
        '
        Me.SelectareButton.Location = New System.Drawing.Point(138, 64)
        Me.SelectareButton.Name = "SelectareButton"
        Me.SelectareButton.Size = New System.Drawing.Size(57, 28)
        Me.SelectareButton.TabIndex = 2
        Me.SelectareButton.Text = "&Ok"
        Me.SelectareButton.UseVisualStyleBackColor = True
        '
        'ValoareLabel
        '
        Me.ValoareLabel.AutoSize = True
        Me.ValoareLabel.Location = New System.Drawing.Point(78, 27)
        Me.ValoareLabel.Name = "ValoareLabel"
        Me.ValoareLabel.Size = New System.Drawing.Size(43, 13)
        Me.ValoareLabel.TabIndex = 4
        Me.ValoareLabel.Text = "Valoare"
        '
        'ValoareTextBox
        '
        Me.ValoareTextBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValoareTextBox.Location = New System.Drawing.Point(127, 24)
        Me.ValoareTextBox.MaxLength = 15
        Me.ValoareTextBox.Name = "ValoareTextBox"
        Me.ValoareTextBox.Size = New System.Drawing.Size(131, 21)
        Me.ValoareTextBox.TabIndex = 5
        Me.ValoareTextBox.Text = "0"
        Me.ValoareTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MoneyPictureBox
        '
        Me.MoneyPictureBox.Image = CType(resources.GetObject("MoneyPictureBox.Image"), System.Drawing.Image)
        Me.MoneyPictureBox.Location = New System.Drawing.Point(12, 24)
        Me.MoneyPictureBox.Name = "MoneyPictureBox"
        Me.MoneyPictureBox.Size = New System.Drawing.Size(46, 47)
        Me.MoneyPictureBox.TabIndex = 6
        Me.MoneyPictureBox.TabStop = False
        '
        'Valoare
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(277, 104)
        Me.Controls.Add(Me.MoneyPictureBox)
        Me.Controls.Add(Me.ValoareTextBox)
        Me.Controls.Add(Me.ValoareLabel)
        Me.Controls.Add(Me.AnulareButton)
        Me.Controls.Add(Me.SelectareButton)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Valoare"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Valoare"
        CType(Me.MoneyPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AnulareButton As System.Windows.Forms.Button
    Friend WithEvents SelectareButton As System.Windows.Forms.Button
    Friend WithEvents ValoareLabel As System.Windows.Forms.Label
    Friend WithEvents ValoareTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MoneyPictureBox As System.Windows.Forms.PictureBox

End Class
