''' <summary>
''' Lists the accounts the program left aside (FisierF2Curent.ElementeIgnorate) with their amount
''' and reason; it is filled each time it is shown.
''' </summary>
Public Class InregistrariIgnorate

    Private Sub InregistrariIgnorate_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        IgnorateDataGridView.Rows.Clear()
        For Each ign As RaldeNor.Conventie.FisierF2.Ignorat In MainForm.FisierF2Curent.ElementeIgnorate
            IgnorateDataGridView.Rows.Add(ign.IBan, ign.CNP, ign.Nume, ign.Suma, ign.MotivToString)
        Next
    End Sub

    Private Sub InregistrariIgnorate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub
End Class
