<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelectareDelimitator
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SelectareDelimitator))
        Me.SelectareButton = New System.Windows.Forms.Button
        Me.AnulareButton = New System.Windows.Forms.Button
        Me.DelimitatorComboBox = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SelectareButton
        '
        Me.SelectareButton.Location = New System.Drawing.Point(143, 69)
        Me.SelectareButton.Name = "SelectareButton"
        Me.SelectareButton.Size = New System.Drawing.Size(57, 28)
        Me.SelectareButton.TabIndex = 0
        Me.SelectareButton.Text = "&Ok"
        Me.SelectareButton.UseVisualStyleBackColor = True
        '
        'AnulareButton
        '
        Me.AnulareButton.Location = New System.Drawing.Point(206, 69)
        Me.AnulareButton.Name = "AnulareButton"
        Me.AnulareButton.Size = New System.Drawing.Size(57, 28)
        Me.AnulareButton.TabIndex = 1
        Me.AnulareButton.Text = "&Anulare"
        Me.AnulareButton.UseVisualStyleBackColor = True
        '
        'DelimitatorComboBox
        '
        Me.DelimitatorComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DelimitatorComboBox.FormattingEnabled = True
        Me.DelimitatorComboBox.Items.AddRange(New Object() {"| (pipe)", ": (doua puncte)", "; (punct si virgula)", ", (virgula)", "# (diez)"})
        Me.DelimitatorComboBox.Location = New System.Drawing.Point(138, 24)
        Me.DelimitatorComboBox.Name = "DelimitatorComboBox"
        Me.DelimitatorComboBox.Size = New System.Drawing.Size(125, 21)
        Me.DelimitatorComboBox.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(74, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Delimitator"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(52, 49)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'SelectareDelimitator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(288, 114)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DelimitatorComboBox)
        Me.Controls.Add(Me.AnulareButton)
        Me.Controls.Add(Me.SelectareButton)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SelectareDelimitator"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Selectati delimitatorul"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SelectareButton As System.Windows.Forms.Button
    Friend WithEvents AnulareButton As System.Windows.Forms.Button
    Friend WithEvents DelimitatorComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
