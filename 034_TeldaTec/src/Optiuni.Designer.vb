<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Optiuni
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Optiuni))
        Me.tabOptiuniTabControl = New System.Windows.Forms.TabControl
        Me.generalTabPage = New System.Windows.Forms.TabPage
        Me.interfataGroupBox = New System.Windows.Forms.GroupBox
        Me.AscundeIntrerupeCheckBox = New System.Windows.Forms.CheckBox
        Me.saltAutomatPas2CheckBox = New System.Windows.Forms.CheckBox
        Me.confirmariGroupBox = New System.Windows.Forms.GroupBox
        Me.inchideFaraConfirmareCheckBox = New System.Windows.Forms.CheckBox
        Me.stergeIstoricFaraConfirmareCheckBox = New System.Windows.Forms.CheckBox
        Me.exportTabPage = New System.Windows.Forms.TabPage
        Me.numaiSumeMaiMariCaZeroCheckBox = New System.Windows.Forms.CheckBox
        Me.interfataTabPage = New System.Windows.Forms.TabPage
        Me.culoareSelectieMeniuPictureBox = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.salvezButton = New System.Windows.Forms.Button
        Me.aplicaButton = New System.Windows.Forms.Button
        Me.renuntButton = New System.Windows.Forms.Button
        Me.tabOptiuniTabControl.SuspendLayout()
        Me.generalTabPage.SuspendLayout()
        Me.interfataGroupBox.SuspendLayout()
        Me.confirmariGroupBox.SuspendLayout()
        Me.exportTabPage.SuspendLayout()
        Me.interfataTabPage.SuspendLayout()
        CType(Me.culoareSelectieMeniuPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabOptiuniTabControl
        '
        Me.tabOptiuniTabControl.Controls.Add(Me.generalTabPage)
        Me.tabOptiuniTabControl.Controls.Add(Me.exportTabPage)
        Me.tabOptiuniTabControl.Controls.Add(Me.interfataTabPage)
        Me.tabOptiuniTabControl.Location = New System.Drawing.Point(3, 4)
        Me.tabOptiuniTabControl.Name = "tabOptiuniTabControl"
        Me.tabOptiuniTabControl.SelectedIndex = 0
        Me.tabOptiuniTabControl.Size = New System.Drawing.Size(344, 343)
        Me.tabOptiuniTabControl.TabIndex = 0
        '
        'generalTabPage
        '
        Me.generalTabPage.Controls.Add(Me.interfataGroupBox)
        Me.generalTabPage.Controls.Add(Me.confirmariGroupBox)
        Me.generalTabPage.Location = New System.Drawing.Point(4, 22)
        Me.generalTabPage.Name = "generalTabPage"
        Me.generalTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.generalTabPage.Size = New System.Drawing.Size(336, 317)
        Me.generalTabPage.TabIndex = 0
        Me.generalTabPage.Text = "General"
        Me.generalTabPage.UseVisualStyleBackColor = True
        '
        'interfataGroupBox
        '
        Me.interfataGroupBox.Controls.Add(Me.AscundeIntrerupeCheckBox)
        Me.interfataGroupBox.Controls.Add(Me.saltAutomatPas2CheckBox)
        Me.interfataGroupBox.Location = New System.Drawing.Point(6, 84)
        Me.interfataGroupBox.Name = "interfataGroupBox"
        Me.interfataGroupBox.Size = New System.Drawing.Size(323, 71)
        Me.interfataGroupBox.TabIndex = 18
        Me.interfataGroupBox.TabStop = False
        Me.interfataGroupBox.Text = "Interfata"
        '
        'AscundeIntrerupeCheckBox
        '
        Me.AscundeIntrerupeCheckBox.AutoSize = True
        Me.AscundeIntrerupeCheckBox.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.AscundeIntrerupeCheckBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AscundeIntrerupeCheckBox.Location = New System.Drawing.Point(11, 19)
        Me.AscundeIntrerupeCheckBox.Name = "AscundeIntrerupeCheckBox"
        Me.AscundeIntrerupeCheckBox.Size = New System.Drawing.Size(282, 17)
        Me.AscundeIntrerupeCheckBox.TabIndex = 14
        Me.AscundeIntrerupeCheckBox.Text = "Ascunde butonul ce permite intreruperea procedurilor"
        Me.AscundeIntrerupeCheckBox.UseVisualStyleBackColor = True
        '
        'saltAutomatPas2CheckBox
        '
        Me.saltAutomatPas2CheckBox.AutoSize = True
        Me.saltAutomatPas2CheckBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.saltAutomatPas2CheckBox.Location = New System.Drawing.Point(11, 42)
        Me.saltAutomatPas2CheckBox.Name = "saltAutomatPas2CheckBox"
        Me.saltAutomatPas2CheckBox.Size = New System.Drawing.Size(205, 17)
        Me.saltAutomatPas2CheckBox.TabIndex = 15
        Me.saltAutomatPas2CheckBox.Text = "Ascunde pasul cu informatiile de start"
        Me.saltAutomatPas2CheckBox.UseVisualStyleBackColor = True
        '
        'confirmariGroupBox
        '
        Me.confirmariGroupBox.Controls.Add(Me.inchideFaraConfirmareCheckBox)
        Me.confirmariGroupBox.Controls.Add(Me.stergeIstoricFaraConfirmareCheckBox)
        Me.confirmariGroupBox.Location = New System.Drawing.Point(6, 6)
        Me.confirmariGroupBox.Name = "confirmariGroupBox"
        Me.confirmariGroupBox.Size = New System.Drawing.Size(323, 72)
        Me.confirmariGroupBox.TabIndex = 17
        Me.confirmariGroupBox.TabStop = False
        Me.confirmariGroupBox.Text = "Confirmari"
        '
        'inchideFaraConfirmareCheckBox
        '
        Me.inchideFaraConfirmareCheckBox.AutoSize = True
        Me.inchideFaraConfirmareCheckBox.Location = New System.Drawing.Point(11, 19)
        Me.inchideFaraConfirmareCheckBox.Name = "inchideFaraConfirmareCheckBox"
        Me.inchideFaraConfirmareCheckBox.Size = New System.Drawing.Size(183, 17)
        Me.inchideFaraConfirmareCheckBox.TabIndex = 0
        Me.inchideFaraConfirmareCheckBox.Text = "Inchide programul fara confirmare"
        Me.inchideFaraConfirmareCheckBox.UseVisualStyleBackColor = True
        '
        'stergeIstoricFaraConfirmareCheckBox
        '
        Me.stergeIstoricFaraConfirmareCheckBox.AutoSize = True
        Me.stergeIstoricFaraConfirmareCheckBox.Location = New System.Drawing.Point(11, 42)
        Me.stergeIstoricFaraConfirmareCheckBox.Name = "stergeIstoricFaraConfirmareCheckBox"
        Me.stergeIstoricFaraConfirmareCheckBox.Size = New System.Drawing.Size(194, 17)
        Me.stergeIstoricFaraConfirmareCheckBox.TabIndex = 16
        Me.stergeIstoricFaraConfirmareCheckBox.Text = "Stergere istoric id-uri fara confirmare"
        Me.stergeIstoricFaraConfirmareCheckBox.UseVisualStyleBackColor = True
        '
        'exportTabPage
        '
        Me.exportTabPage.Controls.Add(Me.numaiSumeMaiMariCaZeroCheckBox)
        Me.exportTabPage.Location = New System.Drawing.Point(4, 22)
        Me.exportTabPage.Name = "exportTabPage"
        Me.exportTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.exportTabPage.Size = New System.Drawing.Size(336, 317)
        Me.exportTabPage.TabIndex = 1
        Me.exportTabPage.Text = "Export"
        Me.exportTabPage.UseVisualStyleBackColor = True
        '
        'numaiSumeMaiMariCaZeroCheckBox
        '
        Me.numaiSumeMaiMariCaZeroCheckBox.AutoSize = True
        Me.numaiSumeMaiMariCaZeroCheckBox.Location = New System.Drawing.Point(16, 20)
        Me.numaiSumeMaiMariCaZeroCheckBox.Name = "numaiSumeMaiMariCaZeroCheckBox"
        Me.numaiSumeMaiMariCaZeroCheckBox.Size = New System.Drawing.Size(208, 17)
        Me.numaiSumeMaiMariCaZeroCheckBox.TabIndex = 0
        Me.numaiSumeMaiMariCaZeroCheckBox.Text = "Exporta numai sumele mai mari ca zero"
        Me.numaiSumeMaiMariCaZeroCheckBox.UseVisualStyleBackColor = True
        '
        'interfataTabPage
        '
        Me.interfataTabPage.Controls.Add(Me.culoareSelectieMeniuPictureBox)
        Me.interfataTabPage.Controls.Add(Me.Label1)
        Me.interfataTabPage.Location = New System.Drawing.Point(4, 22)
        Me.interfataTabPage.Name = "interfataTabPage"
        Me.interfataTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.interfataTabPage.Size = New System.Drawing.Size(336, 317)
        Me.interfataTabPage.TabIndex = 2
        Me.interfataTabPage.Text = "Interfata"
        Me.interfataTabPage.UseVisualStyleBackColor = True
        '
        'culoareSelectieMeniuPictureBox
        '
        Me.culoareSelectieMeniuPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.culoareSelectieMeniuPictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.culoareSelectieMeniuPictureBox.Location = New System.Drawing.Point(140, 20)
        Me.culoareSelectieMeniuPictureBox.Name = "culoareSelectieMeniuPictureBox"
        Me.culoareSelectieMeniuPictureBox.Size = New System.Drawing.Size(42, 21)
        Me.culoareSelectieMeniuPictureBox.TabIndex = 1
        Me.culoareSelectieMeniuPictureBox.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(21, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Culoare selectie meniu"
        '
        'salvezButton
        '
        Me.salvezButton.Location = New System.Drawing.Point(130, 349)
        Me.salvezButton.Name = "salvezButton"
        Me.salvezButton.Size = New System.Drawing.Size(71, 27)
        Me.salvezButton.TabIndex = 1
        Me.salvezButton.Text = "&Ok"
        Me.salvezButton.UseVisualStyleBackColor = True
        '
        'aplicaButton
        '
        Me.aplicaButton.Location = New System.Drawing.Point(202, 349)
        Me.aplicaButton.Name = "aplicaButton"
        Me.aplicaButton.Size = New System.Drawing.Size(71, 27)
        Me.aplicaButton.TabIndex = 2
        Me.aplicaButton.Text = "&Aplica"
        Me.aplicaButton.UseVisualStyleBackColor = True
        '
        'renuntButton
        '
        Me.renuntButton.Location = New System.Drawing.Point(274, 349)
        Me.renuntButton.Name = "renuntButton"
        Me.renuntButton.Size = New System.Drawing.Size(71, 27)
        Me.renuntButton.TabIndex = 3
        Me.renuntButton.Text = "&Renunt"
        Me.renuntButton.UseVisualStyleBackColor = True
        '
        'Optiuni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(348, 380)
        Me.Controls.Add(Me.renuntButton)
        Me.Controls.Add(Me.aplicaButton)
        Me.Controls.Add(Me.salvezButton)
        Me.Controls.Add(Me.tabOptiuniTabControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Optiuni"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Optiuni"
        Me.tabOptiuniTabControl.ResumeLayout(False)
        Me.generalTabPage.ResumeLayout(False)
        Me.interfataGroupBox.ResumeLayout(False)
        Me.interfataGroupBox.PerformLayout()
        Me.confirmariGroupBox.ResumeLayout(False)
        Me.confirmariGroupBox.PerformLayout()
        Me.exportTabPage.ResumeLayout(False)
        Me.exportTabPage.PerformLayout()
        Me.interfataTabPage.ResumeLayout(False)
        Me.interfataTabPage.PerformLayout()
        CType(Me.culoareSelectieMeniuPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabOptiuniTabControl As System.Windows.Forms.TabControl
    Friend WithEvents generalTabPage As System.Windows.Forms.TabPage
    Friend WithEvents salvezButton As System.Windows.Forms.Button
    Friend WithEvents aplicaButton As System.Windows.Forms.Button
    Friend WithEvents renuntButton As System.Windows.Forms.Button
    Friend WithEvents inchideFaraConfirmareCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AscundeIntrerupeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents saltAutomatPas2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents exportTabPage As System.Windows.Forms.TabPage
    Friend WithEvents numaiSumeMaiMariCaZeroCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents stergeIstoricFaraConfirmareCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents confirmariGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents interfataGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents interfataTabPage As System.Windows.Forms.TabPage
    Friend WithEvents culoareSelectieMeniuPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
