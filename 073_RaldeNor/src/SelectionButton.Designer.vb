<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelectionButton
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SelectionButton))
        Me.ConditiiOptiune1Label = New System.Windows.Forms.Label
        Me.Optiune1PictureBox = New System.Windows.Forms.PictureBox
        Me.SelectedRadioButton = New System.Windows.Forms.RadioButton
        Me.NotSelectedRadioButton = New System.Windows.Forms.RadioButton
        CType(Me.Optiune1PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ConditiiOptiune1Label
        '
        Me.ConditiiOptiune1Label.Location = New System.Drawing.Point(77, 28)
        Me.ConditiiOptiune1Label.Name = "ConditiiOptiune1Label"
        Me.ConditiiOptiune1Label.Size = New System.Drawing.Size(495, 33)
        Me.ConditiiOptiune1Label.TabIndex = 16
        Me.ConditiiOptiune1Label.Text = "Descriere"
        '
        'Optiune1PictureBox
        '
        Me.Optiune1PictureBox.BackColor = System.Drawing.Color.Transparent
        Me.Optiune1PictureBox.Image = CType(resources.GetObject("Optiune1PictureBox.Image"), System.Drawing.Image)
        Me.Optiune1PictureBox.Location = New System.Drawing.Point(9, 8)
        Me.Optiune1PictureBox.Name = "Optiune1PictureBox"
        Me.Optiune1PictureBox.Size = New System.Drawing.Size(55, 53)
        Me.Optiune1PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Optiune1PictureBox.TabIndex = 15
        Me.Optiune1PictureBox.TabStop = False
        '
        'SelectedRadioButton
        '
        Me.SelectedRadioButton.AutoSize = True
        Me.SelectedRadioButton.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.SelectedRadioButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectedRadioButton.Location = New System.Drawing.Point(80, 8)
        Me.SelectedRadioButton.Name = "SelectedRadioButton"
        Me.SelectedRadioButton.Size = New System.Drawing.Size(72, 17)
        Me.SelectedRadioButton.TabIndex = 17
        Me.SelectedRadioButton.TabStop = True
        Me.SelectedRadioButton.Text = "Selectat"
        Me.SelectedRadioButton.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.SelectedRadioButton.UseVisualStyleBackColor = True
        '
        'NotSelectedRadioButton
        '
        Me.NotSelectedRadioButton.AutoSize = True
        Me.NotSelectedRadioButton.Location = New System.Drawing.Point(188, 8)
        Me.NotSelectedRadioButton.Name = "NotSelectedRadioButton"
        Me.NotSelectedRadioButton.Size = New System.Drawing.Size(76, 17)
        Me.NotSelectedRadioButton.TabIndex = 18
        Me.NotSelectedRadioButton.Text = "Neselectat"
        Me.NotSelectedRadioButton.UseVisualStyleBackColor = True
        Me.NotSelectedRadioButton.Visible = False
        '
        'SelectionButton
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.NotSelectedRadioButton)
        Me.Controls.Add(Me.Optiune1PictureBox)
        Me.Controls.Add(Me.ConditiiOptiune1Label)
        Me.Controls.Add(Me.SelectedRadioButton)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximumSize = New System.Drawing.Size(597, 68)
        Me.MinimumSize = New System.Drawing.Size(597, 68)
        Me.Name = "SelectionButton"
        Me.Size = New System.Drawing.Size(597, 68)
        CType(Me.Optiune1PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ConditiiOptiune1Label As System.Windows.Forms.Label
    Friend WithEvents Optiune1PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents SelectedRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents NotSelectedRadioButton As System.Windows.Forms.RadioButton

End Class
