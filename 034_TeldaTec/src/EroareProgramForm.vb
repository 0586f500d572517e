''' <summary>
''' Shows a program error with a message and details, then shuts down the whole application once the
''' dialog closes. The constructor shows the dialog modally itself, so New only returns after the
''' user closes it. The close button and Escape both close the form, which leads to Dispose and End
''' in FormClosed. The link opens DespreProgram modally over the error dialog.
''' </summary>
Public Class EroareProgramForm

    Public Sub New(ByVal Mesaj As String, ByVal Detalii As String)

        MyBase.New()
        InitializeComponent()
        MesajEroareLabel.Text = Mesaj
        ContinutEroareTextBox.Text = Detalii
        ' By the time ShowDialog returns, FormClosed has already run and ended the program.
        Call Me.ShowDialog()

    End Sub

    Private Sub EroareProgramForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Eliberam toate resursele mosterite de dialog
        Call Me.Dispose()
        ' Adio lume crud
        End
    End Sub

    Private Sub DespreProgramLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles DespreProgramLinkLabel.LinkClicked

        DespreProgram.ShowDialog()

    End Sub

    Private Sub InchideButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InchideButton.Click

        Call Me.Close()

    End Sub

    Private Sub EroareProgramForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Escape Then Call Me.Close()
    End Sub
End Class
