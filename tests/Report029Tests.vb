''' <summary>
''' 029 Report (goods-received note) through RunReport's entry, on tests/data/029: note 15 has two
''' rows from invoice F100, note 16 one row from F200; only the note in var_nrdoc prints.
''' </summary>
Public Class Report029Tests
    <Fact>
    Public Sub PrintsOnlyTheRequestedNoteWithRoundedLineValuesAndTotals()
        Dim lines As String() = ReportRunner.Lines("029", "Report", "nir.xml", "var_nrdoc=15")
        Assert.Equal({
            "Data1 | 1. | Ciment | BUC | 1.000 | 0.33 | 0.33 | 0.06 | 0.00 | 371",
            "Data1 | 2. | Vopsea | BUC | 3.000 | 2.50 | 7.50 | 0.60 | 0.00 | 371",
            "GroupFooter1 | TOTAL DOCUMENT : | INTOCMIT | (Total cu tva | GESTIONAR | 9.70 | ) | COMISIA DE RECEPTIE | 7.83 | 1.86 | 0.00"},
            lines.Where(Function(l) l.StartsWith("Data1") OrElse l.StartsWith("GroupFooter1")).ToArray())
        Assert.Single(lines, Function(l) l.StartsWith("GroupHeader1") AndAlso l.Contains("| SC Furnizor SRL |") AndAlso l.Contains("| 15 |") AndAlso l.Contains("| F100 |"))
    End Sub
End Class
