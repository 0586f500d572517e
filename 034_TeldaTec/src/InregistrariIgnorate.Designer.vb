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
        Me.IgnorateDataGridView = New System.Windows.Forms.DataGridView()
        CType(Me.IgnorateDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IgnorateDataGridView
        '
        Me.IgnorateDataGridView.AllowUserToAddRows = False
        Me.IgnorateDataGridView.AllowUserToDeleteRows = False
        Me.IgnorateDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.IgnorateDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.IgnorateDataGridView.ColumnCount = 5
        Me.IgnorateDataGridView.Columns(0).HeaderText = "Cont IBAN"
        Me.IgnorateDataGridView.Columns(1).HeaderText = "CNP"
        Me.IgnorateDataGridView.Columns(2).HeaderText = "Nume Prenume"
        Me.IgnorateDataGridView.Columns(3).HeaderText = "Suma"
        Me.IgnorateDataGridView.Columns(4).HeaderText = "Motiv"
        Me.IgnorateDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IgnorateDataGridView.Name = "IgnorateDataGridView"
        Me.IgnorateDataGridView.ReadOnly = True
        Me.IgnorateDataGridView.RowHeadersVisible = False
        Me.IgnorateDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.IgnorateDataGridView.TabIndex = 0
        '
        'InregistrariIgnorate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 309)
        Me.Controls.Add(Me.IgnorateDataGridView)
        Me.KeyPreview = True
        Me.Name = "InregistrariIgnorate"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Inregistrari ignorate"
        CType(Me.IgnorateDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents IgnorateDataGridView As System.Windows.Forms.DataGridView
End Class
