''' <summary>
''' 012 Report (contract list) through RunReport's entry, on tests/data/012: three contracts, one
''' with no invoiced amount and one with a negative sum; contract number 12345 prints ungrouped,
''' the amounts grouped.
''' </summary>
Public Class Report012Tests
    <Fact>
    Public Sub ListsContractsWithTheirTotals()
        Dim all As String() = ReportRunner.Lines("012", "Report", "contracte.xml", "var_cf=RO123", "varData=31.03.2014")
        Assert.Equal({
            "Data1 | 1. | Alfa SRL | RO111 | 12345 | 10/01/2014 | 10/01/2015 | 1,234,567.50 | 1,000.00",
            "Data1 | 2. | Beta SA | RO222 | 7 | 01/06/2013 | 01/06/2014 | 500.25 | 0.00",
            "Data1 | 3. | Gama SRL | RO333 | 31 | 20/02/2014 | 31/12/2014 | -100.00 | 250.50",
            "ReportSummary1 | TOTAL : | 1,234,967.75 | 1,250.50"},
            all.Where(Function(l) l.StartsWith("Data1") OrElse l.StartsWith("ReportSummary1")).ToArray())
        Assert.Contains(all, Function(l) l.EndsWith("| Cod fiscal : RO123 | Data: | 31.03.2014"))
        Assert.Contains("PageFooter1 | pagina 1/1 | (c) Northwind Labs S.R.L.   www.northwind.example", all)
    End Sub
End Class
