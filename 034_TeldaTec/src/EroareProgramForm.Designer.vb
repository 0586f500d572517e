<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EroareProgramForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EroareProgramForm))
        Me.InchideButton = New System.Windows.Forms.Button
        Me.ContinutEroareTextBox = New System.Windows.Forms.TextBox
        Me.EroarePictureBox = New System.Windows.Forms.PictureBox
        Me.TitluDetaliiEroareLabel = New System.Windows.Forms.Label
        Me.DespreProgramLinkLabel = New System.Windows.Forms.LinkLabel
        Me.MesajEroareLabel = New System.Windows.Forms.TextBox
        CType(Me.EroarePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'InchideButton
        '
        Me.InchideButton.Location = New System.Drawing.Point(361, 246)
        Me.InchideButton.Name = "InchideButton"
        Me.InchideButton.Size = New System.Drawing.Size(88, 30)
        Me.InchideButton.TabIndex = 0
        Me.InchideButton.Text = "&Inchide"
        Me.InchideButton.UseVisualStyleBackColor = True
        '
        'ContinutEroareTextBox
        '
        Me.ContinutEroareTextBox.BackColor = System.Drawing.Color.White
        Me.ContinutEroareTextBox.Location = New System.Drawing.Point(12, 105)
        Me.ContinutEroareTextBox.Multiline = True
        Me.ContinutEroareTextBox.Name = "ContinutEroareTextBox"
        Me.ContinutEroareTextBox.ReadOnly = True
        Me.ContinutEroareTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.ContinutEroareTextBox.Size = New System.Drawing.Size(437, 127)
        Me.ContinutEroareTextBox.TabIndex = 1
        '
        'EroarePictureBox
        '
        Me.EroarePictureBox.Image = CType(resources.GetObject("EroarePictureBox.Image"), System.Drawing.Image)
        Me.EroarePictureBox.Location = New System.Drawing.Point(12, 12)
        Me.EroarePictureBox.Name = "EroarePictureBox"
        Me.EroarePictureBox.Size = New System.Drawing.Size(48, 48)
        Me.EroarePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.EroarePictureBox.TabIndex = 2
        Me.EroarePictureBox.TabStop = False
        '
        'TitluDetaliiEroareLabel
        '
        Me.TitluDetaliiEroareLabel.AutoSize = True
        Me.TitluDetaliiEroareLabel.Location = New System.Drawing.Point(9, 82)
        Me.TitluDetaliiEroareLabel.Name = "TitluDetaliiEroareLabel"
        Me.TitluDetaliiEroareLabel.Size = New System.Drawing.Size(98, 13)
        Me.TitluDetaliiEroareLabel.TabIndex = 4
        Me.TitluDetaliiEroareLabel.Text = "Informatii detaliate"
        '
        'DespreProgramLinkLabel
        '
        Me.DespreProgramLinkLabel.AutoSize = True
        Me.DespreProgramLinkLabel.BackColor = System.Drawing.Color.Transparent
        Me.DespreProgramLinkLabel.LinkColor = System.Drawing.Color.RoyalBlue
        Me.DespreProgramLinkLabel.Location = New System.Drawing.Point(12, 261)
        Me.DespreProgramLinkLabel.Name = "DespreProgramLinkLabel"
        Me.DespreProgramLinkLabel.Size = New System.Drawing.Size(133, 13)
        Me.DespreProgramLinkLabel.TabIndex = 8
        Me.DespreProgramLinkLabel.TabStop = True
        Me.DespreProgramLinkLabel.Text = "Contactare autor program"
        '
        'MesajEroareLabel
        '
        Me.MesajEroareLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MesajEroareLabel.Location = New System.Drawing.Point(86, 12)
        Me.MesajEroareLabel.Multiline = True
        Me.MesajEroareLabel.Name = "MesajEroareLabel"
        Me.MesajEroareLabel.ReadOnly = True
        Me.MesajEroareLabel.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.MesajEroareLabel.Size = New System.Drawing.Size(363, 58)
        Me.MesajEroareLabel.TabIndex = 9
        '
        'EroareProgramForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(462, 283)
        Me.Controls.Add(Me.MesajEroareLabel)
        Me.Controls.Add(Me.DespreProgramLinkLabel)
        Me.Controls.Add(Me.TitluDetaliiEroareLabel)
        Me.Controls.Add(Me.EroarePictureBox)
        Me.Controls.Add(Me.ContinutEroareTextBox)
        Me.Controls.Add(Me.InchideButton)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EroareProgramForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Eroare program"
        CType(Me.EroarePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents InchideButton As System.Windows.Forms.Button
    Friend WithEvents ContinutEroareTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EroarePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents TitluDetaliiEroareLabel As System.Windows.Forms.Label
    Friend WithEvents DespreProgramLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents MesajEroareLabel As System.Windows.Forms.TextBox
End Class
