<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DespreProgram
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DespreProgram))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.NumeProgramLabel = New System.Windows.Forms.Label
        Me.VersiuneLabel = New System.Windows.Forms.Label
        Me.AutorLabel = New System.Windows.Forms.Label
        Me.EmailLabel = New System.Windows.Forms.Label
        Me.EmailLinkLabel = New System.Windows.Forms.LinkLabel
        Me.TelefonLabel = New System.Windows.Forms.Label
        Me.Telefon2Label = New System.Windows.Forms.Label
        Me.descriereTextBox = New System.Windows.Forms.TextBox
        Me.InchideButton = New System.Windows.Forms.Button
        Me.MainPicturePictureBox = New System.Windows.Forms.PictureBox
        Me.SocieteGeneraleLabel = New System.Windows.Forms.Label
        Me.SitePRISAVIKLinkLabel = New System.Windows.Forms.LinkLabel
        Me.SiteProgramLinkLabel = New System.Windows.Forms.LinkLabel
        Me.AccesLabel = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPicturePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(62, 273)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'NumeProgramLabel
        '
        Me.NumeProgramLabel.AutoSize = True
        Me.NumeProgramLabel.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumeProgramLabel.Location = New System.Drawing.Point(89, 12)
        Me.NumeProgramLabel.Name = "NumeProgramLabel"
        Me.NumeProgramLabel.Size = New System.Drawing.Size(153, 23)
        Me.NumeProgramLabel.TabIndex = 1
        Me.NumeProgramLabel.Text = "Nume program"
        '
        'VersiuneLabel
        '
        Me.VersiuneLabel.AutoSize = True
        Me.VersiuneLabel.Location = New System.Drawing.Point(90, 39)
        Me.VersiuneLabel.Name = "VersiuneLabel"
        Me.VersiuneLabel.Size = New System.Drawing.Size(48, 13)
        Me.VersiuneLabel.TabIndex = 2
        Me.VersiuneLabel.Text = "Versiune"
        '
        'AutorLabel
        '
        Me.AutorLabel.AutoSize = True
        Me.AutorLabel.Location = New System.Drawing.Point(90, 63)
        Me.AutorLabel.Name = "AutorLabel"
        Me.AutorLabel.Size = New System.Drawing.Size(113, 13)
        Me.AutorLabel.TabIndex = 3
        Me.AutorLabel.Text = "Autor : Andrei Ionescu"
        '
        'EmailLabel
        '
        Me.EmailLabel.AutoSize = True
        Me.EmailLabel.Location = New System.Drawing.Point(90, 81)
        Me.EmailLabel.Name = "EmailLabel"
        Me.EmailLabel.Size = New System.Drawing.Size(41, 13)
        Me.EmailLabel.TabIndex = 4
        Me.EmailLabel.Text = "Email : "
        '
        'EmailLinkLabel
        '
        Me.EmailLinkLabel.AutoSize = True
        Me.EmailLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.EmailLinkLabel.LinkColor = System.Drawing.Color.SteelBlue
        Me.EmailLinkLabel.Location = New System.Drawing.Point(127, 81)
        Me.EmailLinkLabel.Name = "EmailLinkLabel"
        Me.EmailLinkLabel.Size = New System.Drawing.Size(113, 13)
        Me.EmailLinkLabel.TabIndex = 5
        Me.EmailLinkLabel.TabStop = True
        Me.EmailLinkLabel.Text = "andrei.ionescu@banca.example"
        Me.EmailLinkLabel.VisitedLinkColor = System.Drawing.Color.SteelBlue
        '
        'TelefonLabel
        '
        Me.TelefonLabel.AutoSize = True
        Me.TelefonLabel.Location = New System.Drawing.Point(90, 99)
        Me.TelefonLabel.Name = "TelefonLabel"
        Me.TelefonLabel.Size = New System.Drawing.Size(121, 13)
        Me.TelefonLabel.TabIndex = 6
        Me.TelefonLabel.Text = "Telefon : 0700.000.001"
        '
        'Telefon2Label
        '
        Me.Telefon2Label.AutoSize = True
        Me.Telefon2Label.Location = New System.Drawing.Point(136, 113)
        Me.Telefon2Label.Name = "Telefon2Label"
        Me.Telefon2Label.Size = New System.Drawing.Size(75, 13)
        Me.Telefon2Label.TabIndex = 7
        Me.Telefon2Label.Text = "0200.000.002"
        '
        'descriereTextBox
        '
        Me.descriereTextBox.BackColor = System.Drawing.Color.White
        Me.descriereTextBox.Location = New System.Drawing.Point(93, 134)
        Me.descriereTextBox.Multiline = True
        Me.descriereTextBox.Name = "descriereTextBox"
        Me.descriereTextBox.ReadOnly = True
        Me.descriereTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.descriereTextBox.Size = New System.Drawing.Size(303, 105)
        Me.descriereTextBox.TabIndex = 8
        Me.descriereTextBox.Text = resources.GetString("descriereTextBox.Text")
        '
        'InchideButton
        '
        Me.InchideButton.Location = New System.Drawing.Point(333, 254)
        Me.InchideButton.Name = "InchideButton"
        Me.InchideButton.Size = New System.Drawing.Size(63, 31)
        Me.InchideButton.TabIndex = 9
        Me.InchideButton.Text = "&Ok"
        Me.InchideButton.UseVisualStyleBackColor = True
        '
        'MainPicturePictureBox
        '
        Me.MainPicturePictureBox.Image = CType(resources.GetObject("MainPicturePictureBox.Image"), System.Drawing.Image)
        Me.MainPicturePictureBox.Location = New System.Drawing.Point(93, 253)
        Me.MainPicturePictureBox.Name = "MainPicturePictureBox"
        Me.MainPicturePictureBox.Size = New System.Drawing.Size(31, 31)
        Me.MainPicturePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MainPicturePictureBox.TabIndex = 10
        Me.MainPicturePictureBox.TabStop = False
        '
        'SocieteGeneraleLabel
        '
        Me.SocieteGeneraleLabel.AutoSize = True
        Me.SocieteGeneraleLabel.Location = New System.Drawing.Point(130, 254)
        Me.SocieteGeneraleLabel.Name = "SocieteGeneraleLabel"
        Me.SocieteGeneraleLabel.Size = New System.Drawing.Size(156, 13)
        Me.SocieteGeneraleLabel.TabIndex = 11
        Me.SocieteGeneraleLabel.Text = "Banca Exemplu - Grup Financiar"
        '
        'SitePRISAVIKLinkLabel
        '
        Me.SitePRISAVIKLinkLabel.AutoSize = True
        Me.SitePRISAVIKLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.SitePRISAVIKLinkLabel.LinkColor = System.Drawing.Color.SteelBlue
        Me.SitePRISAVIKLinkLabel.Location = New System.Drawing.Point(130, 271)
        Me.SitePRISAVIKLinkLabel.Name = "SitePRISAVIKLinkLabel"
        Me.SitePRISAVIKLinkLabel.Size = New System.Drawing.Size(97, 13)
        Me.SitePRISAVIKLinkLabel.TabIndex = 12
        Me.SitePRISAVIKLinkLabel.TabStop = True
        Me.SitePRISAVIKLinkLabel.Text = "http://www.banca.example"
        Me.SitePRISAVIKLinkLabel.VisitedLinkColor = System.Drawing.Color.SteelBlue
        '
        'SiteProgramLinkLabel
        '
        Me.SiteProgramLinkLabel.AutoSize = True
        Me.SiteProgramLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.SiteProgramLinkLabel.LinkColor = System.Drawing.Color.SteelBlue
        Me.SiteProgramLinkLabel.Location = New System.Drawing.Point(90, -1)
        Me.SiteProgramLinkLabel.Name = "SiteProgramLinkLabel"
        Me.SiteProgramLinkLabel.Size = New System.Drawing.Size(46, 13)
        Me.SiteProgramLinkLabel.TabIndex = 14
        Me.SiteProgramLinkLabel.TabStop = True
        Me.SiteProgramLinkLabel.Text = "Click aici"
        Me.SiteProgramLinkLabel.Visible = False
        Me.SiteProgramLinkLabel.VisitedLinkColor = System.Drawing.Color.SteelBlue
        '
        'AccesLabel
        '
        Me.AccesLabel.AutoSize = True
        Me.AccesLabel.Location = New System.Drawing.Point(136, -1)
        Me.AccesLabel.Name = "AccesLabel"
        Me.AccesLabel.Size = New System.Drawing.Size(199, 13)
        Me.AccesLabel.TabIndex = 15
        Me.AccesLabel.Text = "pentru a accesa pagina web a aplicatiei."
        Me.AccesLabel.Visible = False
        '
        'DespreProgram
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(413, 297)
        Me.Controls.Add(Me.AccesLabel)
        Me.Controls.Add(Me.SiteProgramLinkLabel)
        Me.Controls.Add(Me.SitePRISAVIKLinkLabel)
        Me.Controls.Add(Me.SocieteGeneraleLabel)
        Me.Controls.Add(Me.MainPicturePictureBox)
        Me.Controls.Add(Me.InchideButton)
        Me.Controls.Add(Me.Telefon2Label)
        Me.Controls.Add(Me.TelefonLabel)
        Me.Controls.Add(Me.EmailLinkLabel)
        Me.Controls.Add(Me.EmailLabel)
        Me.Controls.Add(Me.AutorLabel)
        Me.Controls.Add(Me.VersiuneLabel)
        Me.Controls.Add(Me.NumeProgramLabel)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.descriereTextBox)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DespreProgram"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Despre"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPicturePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents NumeProgramLabel As System.Windows.Forms.Label
    Friend WithEvents VersiuneLabel As System.Windows.Forms.Label
    Friend WithEvents AutorLabel As System.Windows.Forms.Label
    Friend WithEvents EmailLabel As System.Windows.Forms.Label
    Friend WithEvents EmailLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents TelefonLabel As System.Windows.Forms.Label
    Friend WithEvents Telefon2Label As System.Windows.Forms.Label
    Friend WithEvents descriereTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InchideButton As System.Windows.Forms.Button
    Friend WithEvents MainPicturePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents SocieteGeneraleLabel As System.Windows.Forms.Label
    Friend WithEvents SitePRISAVIKLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents SiteProgramLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents AccesLabel As System.Windows.Forms.Label
End Class
