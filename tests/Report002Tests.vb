''' <summary>
''' 002 Lista_stoc (unused materials) through RunReport's entry, on tests/data/002: warehouse 1
''' holds accounts 301 and 302, warehouse 2 account 371; the row Nisip has ALES = 0.
''' </summary>
Public Class Report002Tests
    Private Shared Function Lines(ByVal dataFile As String) As String()
        Return ReportRunner.Lines("002", "Lista_stoc", dataFile, "var_per=31.03.2014")
    End Function

    <Fact>
    Public Sub ListsSelectedRowsWithAccountSubtotalsAndGrandTotal()
        Dim body As String() = Lines("stoc.xml").Where(Function(l) Not l.StartsWith("Page") AndAlso Not l.StartsWith("--")).ToArray()
        Assert.Equal({
            "GroupHeader2 | Gestiune : | 1 | Depozit",
            "GroupHeader1 | Cont : | 301",
            "Data1 | 1. | P1 | Ciment | 20.000 | 3.000 | 60.00 | 2014-01-15",
            "GroupFooterBand1 | TOTAL : | 60",
            "GroupHeader1 | Cont : | 302",
            "Data1 | 2. | P3 | Diluant | 4.000 | -2.000 | -8.00 | 2014-02-11",
            "Data1 | 3. | P2 | Vopsea | 2.500 | 4.000 | 10.00 | 2014-02-10",
            "GroupFooterBand1 | TOTAL : | 2.0",
            "GroupHeader2 | Gestiune : | 2 | Magazin",
            "GroupHeader1 | Cont : | 371",
            "Data1 | 4. | P4 | Surub | 1.500 | 10.000 | 15.00 | 2014-03-01",
            "GroupFooterBand1 | TOTAL : | 15.0",
            "ReportSummaryBand1 | TOTAL GENERAL: | 77.0"}, body.Skip(1).ToArray())
        Assert.Equal("ReportTitle1 | Cod fiscal : | Lista materiale nefolosite la data  31.03.2014", body(0))
    End Sub

    <Fact>
    Public Sub EmptyDataPrintsNoRowsAndAZeroTotal()
        Dim all As String() = Lines("empty.xml")
        Assert.DoesNotContain(all, Function(l) l.StartsWith("Data1") OrElse l.StartsWith("Group"))
        Assert.Contains("ReportSummaryBand1 | TOTAL GENERAL: | 0", all)
        Assert.Contains("PageFooter1 | pagina 1 din 1 | (c) Contoso S.R.L.   www.contoso.example", all)
    End Sub
End Class
