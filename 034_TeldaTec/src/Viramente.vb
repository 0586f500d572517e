''' <summary>
''' Lists transfers and keeps MainForm's grid in step with this one. A click or a selection change
''' here finds the MainForm row whose first cell equals the chosen row's first cell. That row is
''' scrolled to the top, its fourth column is brought into view and it is selected. Escape closes
''' the window, and on first show the row count goes into the title and the label.
''' </summary>
Public Class Viramente

    Private Sub ViramenteDataGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ViramenteDataGridView.CellClick
        ' RowIndex is -1 for a header click, which has no row to match.
        If e.RowIndex > -1 Then
            For Each li As DataGridViewRow In MainForm.ViramenteDataGridView.Rows
                If li.Cells(0).Value = Me.ViramenteDataGridView.Item(0, e.RowIndex).Value Then
                    MainForm.ViramenteDataGridView.FirstDisplayedScrollingRowIndex = li.Index
                    MainForm.ViramenteDataGridView.FirstDisplayedCell = li.Cells(3)
                    li.Selected = True
                    ' Only the first matching row is selected; if none matches, MainForm's grid
                    ' stays as it was.
                    Return
                End If
            Next
        End If
    End Sub

    Private Sub ViramenteDataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ViramenteDataGridView.SelectionChanged
        ' Mono raises this with no row selected while the window is being made.
        If ViramenteDataGridView.SelectedRows.Count = 0 Then Exit Sub
        For Each li As DataGridViewRow In MainForm.ViramenteDataGridView.Rows
            If li.Cells(0).Value = ViramenteDataGridView.SelectedRows(0).Cells(0).Value Then
                MainForm.ViramenteDataGridView.FirstDisplayedScrollingRowIndex = li.Index
                MainForm.ViramenteDataGridView.FirstDisplayedCell = li.Cells(3)
                li.Selected = True
                Return
            End If
        Next
    End Sub

    Private Sub Viramente_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub Viramente_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Me.Text = CStr(ViramenteDataGridView.Rows.Count) + " viramente valide"
        TitluLabel.Text = "Lista inregistrarilor care au suma mai mare ca 0 (" + CStr(ViramenteDataGridView.Rows.Count) + " viramente valide):"
    End Sub

End Class
