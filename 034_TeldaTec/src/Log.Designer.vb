<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Log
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Log))
        Me.LogRichTextBox = New System.Windows.Forms.RichTextBox()
        Me.LogContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SelecteazaTotToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopiazaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.SalveazaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.StergeLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefacereToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.DeschideInNotepadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogContextMenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'LogRichTextBox
        '
        Me.LogRichTextBox.BackColor = System.Drawing.Color.White
        Me.LogRichTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LogRichTextBox.ContextMenuStrip = Me.LogContextMenuStrip
        Me.LogRichTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LogRichTextBox.ForeColor = System.Drawing.Color.Green
        Me.LogRichTextBox.Location = New System.Drawing.Point(0, 0)
        Me.LogRichTextBox.Name = "LogRichTextBox"
        Me.LogRichTextBox.ReadOnly = True
        Me.LogRichTextBox.Size = New System.Drawing.Size(544, 65)
        Me.LogRichTextBox.TabIndex = 0
        Me.LogRichTextBox.Text = ""
        '
        'LogContextMenuStrip
        '
        Me.LogContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelecteazaTotToolStripMenuItem, Me.CopiazaToolStripMenuItem, Me.ToolStripMenuItem1, Me.SalveazaToolStripMenuItem, Me.ToolStripMenuItem2, Me.StergeLogToolStripMenuItem, Me.RefacereToolStripMenuItem, Me.ToolStripMenuItem3, Me.DeschideInNotepadToolStripMenuItem})
        Me.LogContextMenuStrip.Name = "LogContextMenuStrip"
        Me.LogContextMenuStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.LogContextMenuStrip.ShowImageMargin = False
        Me.LogContextMenuStrip.ShowItemToolTips = False
        Me.LogContextMenuStrip.Size = New System.Drawing.Size(160, 154)
        '
        'SelecteazaTotToolStripMenuItem
        '
        Me.SelecteazaTotToolStripMenuItem.Name = "SelecteazaTotToolStripMenuItem"
        Me.SelecteazaTotToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.SelecteazaTotToolStripMenuItem.Text = "Selecteaza tot"
        '
        'CopiazaToolStripMenuItem
        '
        Me.CopiazaToolStripMenuItem.Name = "CopiazaToolStripMenuItem"
        Me.CopiazaToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.CopiazaToolStripMenuItem.Text = "Copiaza"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(156, 6)
        '
        'SalveazaToolStripMenuItem
        '
        Me.SalveazaToolStripMenuItem.Name = "SalveazaToolStripMenuItem"
        Me.SalveazaToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.SalveazaToolStripMenuItem.Text = "Salveaza"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(156, 6)
        '
        'StergeLogToolStripMenuItem
        '
        Me.StergeLogToolStripMenuItem.Name = "StergeLogToolStripMenuItem"
        Me.StergeLogToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.StergeLogToolStripMenuItem.Text = "Sterge"
        '
        'RefacereToolStripMenuItem
        '
        Me.RefacereToolStripMenuItem.Name = "RefacereToolStripMenuItem"
        Me.RefacereToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.RefacereToolStripMenuItem.Text = "Refacere"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(156, 6)
        '
        'DeschideInNotepadToolStripMenuItem
        '
        Me.DeschideInNotepadToolStripMenuItem.Name = "DeschideInNotepadToolStripMenuItem"
        Me.DeschideInNotepadToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.DeschideInNotepadToolStripMenuItem.Text = "Deschide in Notepad"
        '
        'Log
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(544, 65)
        Me.Controls.Add(Me.LogRichTextBox)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Log"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Log activitate program"
        Me.LogContextMenuStrip.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LogRichTextBox As RichTextBox
    Friend WithEvents LogContextMenuStrip As ContextMenuStrip
    Friend WithEvents SelecteazaTotToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CopiazaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripSeparator
    Friend WithEvents SalveazaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As ToolStripSeparator
    Friend WithEvents StergeLogToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RefacereToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As ToolStripSeparator
    Friend WithEvents DeschideInNotepadToolStripMenuItem As ToolStripMenuItem

End Class
