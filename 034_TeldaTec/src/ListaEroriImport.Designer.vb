<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ListaEroriImport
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ListaEroriImport))
        Me.ViramenteDataGridView = New System.Windows.Forms.DataGridView()
        Me.NumarLinie = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EroareColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Data = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.ViramenteDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumarLinie, Me.EroareColumn, Me.Data})
        Me.ViramenteDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViramenteDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.ViramenteDataGridView.Name = "ViramenteDataGridView"
        Me.ViramenteDataGridView.RowHeadersVisible = False
        Me.ViramenteDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ViramenteDataGridView.Size = New System.Drawing.Size(560, 285)
        Me.ViramenteDataGridView.TabIndex = 5
        '
        'NumarLinie
        '
        Me.NumarLinie.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.OrangeRed
        Me.NumarLinie.DefaultCellStyle = DataGridViewCellStyle4
        Me.NumarLinie.HeaderText = "Numar linie"
        Me.NumarLinie.MaxInputLength = 255
        Me.NumarLinie.MinimumWidth = 20
        Me.NumarLinie.Name = "NumarLinie"
        Me.NumarLinie.ReadOnly = True
        Me.NumarLinie.Width = 85
        '
        'EroareColumn
        '
        Me.EroareColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = "0"
        Me.EroareColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.EroareColumn.HeaderText = "Eroare"
        Me.EroareColumn.MaxInputLength = 20
        Me.EroareColumn.MinimumWidth = 20
        Me.EroareColumn.Name = "EroareColumn"
        Me.EroareColumn.ReadOnly = True
        Me.EroareColumn.Width = 64
        '
        'Data
        '
        Me.Data.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Data.HeaderText = "Text"
        Me.Data.MinimumWidth = 20
        Me.Data.Name = "Data"
        Me.Data.ReadOnly = True
        '
        'ListaEroriImport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 309)
        Me.Controls.Add(Me.ViramenteDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "ListaEroriImport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Erori import date"
        CType(Me.ViramenteDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ViramenteDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents NumarLinie As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EroareColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Data As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
