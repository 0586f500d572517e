<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InregistrariIgnorate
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.IgnorateDataGridView = New System.Windows.Forms.DataGridView()
        Me.ContIbanColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CNPColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumePrenumeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SumaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MotivColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.IgnorateDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IgnorateDataGridView
        '
        Me.IgnorateDataGridView.AllowUserToAddRows = False
        Me.IgnorateDataGridView.AllowUserToDeleteRows = False
        Me.IgnorateDataGridView.AllowUserToResizeRows = False
        Me.IgnorateDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.IgnorateDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        Me.IgnorateDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.IgnorateDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ContIbanColumn, Me.CNPColumn, Me.NumePrenumeColumn, Me.SumaColumn, Me.MotivColumn})
        Me.IgnorateDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IgnorateDataGridView.MultiSelect = False
        Me.IgnorateDataGridView.Name = "IgnorateDataGridView"
        Me.IgnorateDataGridView.ReadOnly = True
        Me.IgnorateDataGridView.RowHeadersVisible = False
        Me.IgnorateDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.IgnorateDataGridView.TabIndex = 0
        '
        'ContIbanColumn
        '
        Me.ContIbanColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ContIbanColumn.FillWeight = 150.0!
        Me.ContIbanColumn.HeaderText = "Cont Iban"
        Me.ContIbanColumn.Name = "ContIbanColumn"
        '
        'CNPColumn
        '
        Me.CNPColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CNPColumn.FillWeight = 90.0!
        Me.CNPColumn.HeaderText = "CNP"
        Me.CNPColumn.Name = "CNPColumn"
        '
        'NumePrenumeColumn
        '
        Me.NumePrenumeColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NumePrenumeColumn.FillWeight = 130.0!
        Me.NumePrenumeColumn.HeaderText = "Nume si prenume"
        Me.NumePrenumeColumn.Name = "NumePrenumeColumn"
        '
        'SumaColumn
        '
        Me.SumaColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        Me.SumaColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.SumaColumn.FillWeight = 70.0!
        Me.SumaColumn.HeaderText = "Suma"
        Me.SumaColumn.Name = "SumaColumn"
        '
        'MotivColumn
        '
        Me.MotivColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.MotivColumn.FillWeight = 180.0!
        Me.MotivColumn.HeaderText = "Motiv"
        Me.MotivColumn.Name = "MotivColumn"
        '
        'InregistrariIgnorate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 309)
        Me.Controls.Add(Me.IgnorateDataGridView)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "InregistrariIgnorate"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inregistrari ignorate"
        CType(Me.IgnorateDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents IgnorateDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ContIbanColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CNPColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumePrenumeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SumaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MotivColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
