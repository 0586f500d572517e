<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Viramente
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Viramente))
        Me.ViramenteDataGridView = New System.Windows.Forms.DataGridView()
        Me.ContIbanColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CNPColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumePrenumeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SumaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TitluLabel = New System.Windows.Forms.Label()
        CType(Me.ViramenteDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ViramenteDataGridView
        '
        Me.ViramenteDataGridView.AllowUserToAddRows = False
        Me.ViramenteDataGridView.AllowUserToDeleteRows = False
        Me.ViramenteDataGridView.AllowUserToResizeRows = False
        Me.ViramenteDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ViramenteDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.ViramenteDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ViramenteDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        Me.ViramenteDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.ViramenteDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ContIbanColumn, Me.CNPColumn, Me.NumePrenumeColumn, Me.SumaColumn})
        Me.ViramenteDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViramenteDataGridView.Location = New System.Drawing.Point(15, 36)
        Me.ViramenteDataGridView.MultiSelect = False
        Me.ViramenteDataGridView.Name = "ViramenteDataGridView"
        Me.ViramenteDataGridView.ReadOnly = True
        Me.ViramenteDataGridView.RowHeadersVisible = False
        Me.ViramenteDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ViramenteDataGridView.Size = New System.Drawing.Size(597, 288)
        Me.ViramenteDataGridView.TabIndex = 2
        '
        'ContIbanColumn
        '
        Me.ContIbanColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        Me.ContIbanColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.ContIbanColumn.FillWeight = 150.0!
        Me.ContIbanColumn.HeaderText = "Cont Iban"
        Me.ContIbanColumn.MinimumWidth = 20
        Me.ContIbanColumn.Name = "ContIbanColumn"
        Me.ContIbanColumn.ReadOnly = True
        '
        'CNPColumn
        '
        Me.CNPColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CNPColumn.HeaderText = "CNP"
        Me.CNPColumn.Name = "CNPColumn"
        Me.CNPColumn.ReadOnly = True
        '
        'NumePrenumeColumn
        '
        Me.NumePrenumeColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NumePrenumeColumn.FillWeight = 150.0!
        Me.NumePrenumeColumn.HeaderText = "Nume si prenume"
        Me.NumePrenumeColumn.MinimumWidth = 20
        Me.NumePrenumeColumn.Name = "NumePrenumeColumn"
        Me.NumePrenumeColumn.ReadOnly = True
        '
        'SumaColumn
        '
        Me.SumaColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = "0"
        Me.SumaColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.SumaColumn.HeaderText = "Suma"
        Me.SumaColumn.MaxInputLength = 20
        Me.SumaColumn.MinimumWidth = 20
        Me.SumaColumn.Name = "SumaColumn"
        Me.SumaColumn.ReadOnly = True
        '
        'TitluLabel
        '
        Me.TitluLabel.AutoSize = True
        Me.TitluLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitluLabel.Location = New System.Drawing.Point(12, 14)
        Me.TitluLabel.Name = "TitluLabel"
        Me.TitluLabel.Size = New System.Drawing.Size(386, 13)
        Me.TitluLabel.TabIndex = 3
        Me.TitluLabel.Text = "Lista inregistrarilor care au suma mai mare ca 0 (viramente valide)"
        '
        'Viramente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 337)
        Me.Controls.Add(Me.TitluLabel)
        Me.Controls.Add(Me.ViramenteDataGridView)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(414, 203)
        Me.Name = "Viramente"
        Me.ShowInTaskbar = False
        Me.Text = "Viramente"
        CType(Me.ViramenteDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ViramenteDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TitluLabel As System.Windows.Forms.Label
    Friend WithEvents ContIbanColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CNPColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumePrenumeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SumaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
