<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelectareFisier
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SelectareFisier))
        Me.SelectareButton = New System.Windows.Forms.Button
        Me.RenuntButton = New System.Windows.Forms.Button
        Me.FisiereF2TreeView = New System.Windows.Forms.TreeView
        Me.FisiereF2ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.TitluLabel = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'SelectareButton
        '
        Me.SelectareButton.Location = New System.Drawing.Point(173, 317)
        Me.SelectareButton.Name = "SelectareButton"
        Me.SelectareButton.Size = New System.Drawing.Size(70, 29)
        Me.SelectareButton.TabIndex = 1
        Me.SelectareButton.Text = "&Ok"
        Me.SelectareButton.UseVisualStyleBackColor = True
        '
        'RenuntButton
        '
        Me.RenuntButton.Location = New System.Drawing.Point(249, 317)
        Me.RenuntButton.Name = "RenuntButton"
        Me.RenuntButton.Size = New System.Drawing.Size(70, 29)
        Me.RenuntButton.TabIndex = 2
        Me.RenuntButton.Text = "&Renunt"
        Me.RenuntButton.UseVisualStyleBackColor = True
        '
        'FisiereF2TreeView
        '
        Me.FisiereF2TreeView.ImageIndex = 0
        Me.FisiereF2TreeView.ImageList = Me.FisiereF2ImageList
        Me.FisiereF2TreeView.Location = New System.Drawing.Point(12, 54)
        Me.FisiereF2TreeView.Name = "FisiereF2TreeView"
        Me.FisiereF2TreeView.SelectedImageIndex = 0
        Me.FisiereF2TreeView.Size = New System.Drawing.Size(307, 257)
        Me.FisiereF2TreeView.TabIndex = 3
        '
        'FisiereF2ImageList
        '
        Me.FisiereF2ImageList.ImageStream = CType(resources.GetObject("FisiereF2ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.FisiereF2ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.FisiereF2ImageList.Images.SetKeyName(0, "Folder closed.ico")
        Me.FisiereF2ImageList.Images.SetKeyName(1, "file.ico")
        '
        'TitluLabel
        '
        Me.TitluLabel.AutoSize = True
        Me.TitluLabel.Location = New System.Drawing.Point(9, 22)
        Me.TitluLabel.Name = "TitluLabel"
        Me.TitluLabel.Size = New System.Drawing.Size(216, 13)
        Me.TitluLabel.TabIndex = 4
        Me.TitluLabel.Text = "Selectati fisierul F2 cu care doriti sa lucrati ..."
        '
        'SelectareFisier
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(331, 352)
        Me.Controls.Add(Me.TitluLabel)
        Me.Controls.Add(Me.FisiereF2TreeView)
        Me.Controls.Add(Me.RenuntButton)
        Me.Controls.Add(Me.SelectareButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SelectareFisier"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Selectie fisier F2"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SelectareButton As System.Windows.Forms.Button
    Friend WithEvents RenuntButton As System.Windows.Forms.Button
    Friend WithEvents FisiereF2TreeView As System.Windows.Forms.TreeView
    Friend WithEvents TitluLabel As System.Windows.Forms.Label
    Friend WithEvents FisiereF2ImageList As System.Windows.Forms.ImageList
End Class
