''' <summary>
''' Searches the main form's grid as the user types, stopping at the first match. Rows are scanned
''' top to bottom and cells left to right. The first cell whose value contains the typed text,
''' ignoring case, is scrolled into view and selected. Keyboard focus then goes back to the search
''' box. When the form gains focus, any pending grid edit is committed first. Escape disposes the
''' form, and on load it is placed relative to the main form.
''' </summary>
Public Class Cautare

    Private Sub TextCautatTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextCautatTextBox.TextChanged
        Dim row As DataGridViewRow
        Dim cell As DataGridViewCell

        For Each row In MainForm.ViramenteDataGridView.Rows

            For Each cell In row.Cells
                ' InStr returns 0 when the text is absent, so any positive position counts as a
                ' match.
                If InStr(cell.Value, TextCautatTextBox.Text, CompareMethod.Text) > 0 Then
                    MainForm.ViramenteDataGridView.FirstDisplayedScrollingRowIndex = row.Index
                    MainForm.ViramenteDataGridView.FirstDisplayedCell = cell
                    row.Selected = True
                    cell.Selected = True
                    Me.Focus()
                    ' Focus is handed back to the search box so the user can go on typing.
                    TextCautatTextBox.Focus()
                    ' Leaving here means only the first match is ever selected.
                    Exit Sub
                End If
            Next
        Next

    End Sub

    Private Sub Cautare_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        If MainForm.ViramenteDataGridView.IsCurrentCellInEditMode Then
            MainForm.ViramenteDataGridView.EndEdit()
        End If
    End Sub

    Private Sub Cautare_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Escape Then Me.Dispose()
    End Sub

    Private Sub Cautare_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Top = MainForm.Top + 200
        Me.Left = MainForm.Left - 70

    End Sub
End Class
