''' <summary>
''' An about dialog that fills its labels from the main form's program name and version when it
''' loads. It closes on its button or on Escape, and refreshes the main form once closed. Its link
''' labels hand addresses to the shell's default handlers.
''' </summary>
Public Class DespreProgram
    Private Sub InchideButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InchideButton.Click
        Me.Close()
    End Sub

    Private Sub DespreProgram_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Repaints the main form after this dialog is gone, so the area it covered is redrawn.
        MainForm.Refresh()
    End Sub

    Private Sub DespreProgram_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' The form sees Escape here only when it has key preview or focus itself.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub DespreProgram_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NumeProgramLabel.Text = MainForm.NumeProgram
        VersiuneLabel.Text = "Versiune " & MainForm.VersiuneProgram
    End Sub

    Private Sub SitePRISAVIKLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles SitePRISAVIKLinkLabel.LinkClicked
        System.Diagnostics.Process.Start(SitePRISAVIKLinkLabel.Text)
    End Sub

    Private Sub EmailLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles EmailLinkLabel.LinkClicked
        ' Builds a mailto address from the label text plus a fixed subject line, which the default
        ' mail client opens.
        System.Diagnostics.Process.Start("mailto:" & EmailLinkLabel.Text & "?subject=Salarii PRISAVIK .NET")
    End Sub

    Private Sub SiteProgramLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles SiteProgramLinkLabel.LinkClicked
        ' Unlike the other links, this one opens a fixed address rather than the label's text.
        System.Diagnostics.Process.Start("http://www.programsalarii.example")
    End Sub
End Class
