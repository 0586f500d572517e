''' <summary>
''' 014 Lista_repartizare_centre_cost (cost-centre allocation) through RunReport's entry, on
''' tests/data/014: centre 10 has two invoices, centre 20 (listed first) one.
''' </summary>
Public Class Report014Tests
    <Fact>
    Public Sub ListsEachCentreWithItsSubtotalsAndTheGrandTotal()
        ' var_cf and var_perioada only reach the title band, which the last assertion checks.
        Dim all As String() = ReportRunner.Lines("014", "Lista_repartizare_centre_cost", "ccost.xml", "var_cf=RO123", "var_perioada=03.2014")
        ' Centre 10 prints before 20 even though 20 is listed first. Subtotal
        ' 1,000.00+234.50=1,234.50; grand totals 1,234.50+0.00 and 40.00+250.25=290.25. SkipWhile
        ' drops the lines before the first group; Take(8) stops before the page footer.
        Assert.Equal({
            "GroupHeader1 | Centru: | 10 | Magazin",
            "Data1 | 1. | 5 | Alfa SRL | 101 | 01/03/2014 | 1,000.00 | 0.00",
            "Data1 | 2. | 7 | Beta SA | 102 | 04/03/2014 | 234.50 | 40.00",
            "GroupFooter1 | TOTAL: | 10 | Magazin | 1,234.50 | 40.00",
            "GroupHeader1 | Centru: | 20 | Atelier",
            "Data1 | 1. | 7 | Beta SA | 311 | 02/03/2014 | 0.00 | 250.25",
            "GroupFooter1 | TOTAL: | 20 | Atelier | 0.00 | 250.25",
            "ReportSummary1 | TOTAL GENERAL: | 1,234.50 | 290.25"},
            all.SkipWhile(Function(l) Not l.StartsWith("GroupHeader1")).Take(8).ToArray())
        ' The page band shows the page count as "pagina 1 din 1".
        Assert.Contains("Page1 | pagina 1 din 1 | (c) Contoso S.R.L.   www.contoso.example", all)
        Assert.Contains(all, Function(l) l.StartsWith("ReportTitle1 |") AndAlso l.Contains("| Cod fiscal : RO123 |") AndAlso l.Contains("| perioada | 03.2014"))
    End Sub
End Class
