Partial Class Transparent

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'Transparent
        '
        Me.ClientSize = New System.Drawing.Size(217, 41)
        Me.Name = "Transparent"
        Me.ResumeLayout(False)

    End Sub

End Class
