' Closes the form on Escape and replaces the grid's default ordering with Sortare.CompareEx,
' applied to the text of both cells.
Imports RaldeNor.Sistem

Public Class ListaEroriImport

    Private Sub ListaEroriImport_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub ViramenteDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ViramenteDataGridView.CellContentClick

    End Sub

    Private Sub ViramenteDataGridView_SortCompare(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles ViramenteDataGridView.SortCompare
        e.SortResult = Sortare.CompareEx(e.CellValue1.ToString, e.CellValue2.ToString)
        ' Setting Handled makes the grid use SortResult instead of its own comparison.
        e.Handled = True
    End Sub
End Class
