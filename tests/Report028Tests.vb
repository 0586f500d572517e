''' <summary>
''' 028 Report (production receipt note) through RunReport's entry, on tests/data/028: document 5
''' with two products and a VAT-only row (ID_PROD 2), document 6 with a value-only row (ID_PROD 1);
''' the rows come unsorted.
''' </summary>
Public Class Report028Tests
    <Fact>
    Public Sub PrintsEachDocumentWithRoundedRowValuesAndItsNetVatAndGrossTotals()
        Dim lines As String() = ReportRunner.Lines("028", "Report", "nota.xml", "var_densoc=SC Test SRL", "var_cf=RO123")
        ' Document totals add the printed row values: 25.00 + 10.05 + 0.00 = 35.05 net, 2.25 +
        ' 1.91 + 0.50 = 4.66 VAT, and 39.71 gross. The VAT-only and value-only rows print zero
        ' quantity and price.
        Assert.Equal({
            "Data1 | 1. | Cozonac | buc | 2.000 | 12.50 | 25.00 | 2.25 | 345",
            "Data1 | 2. | Paine | buc | 10.000 | 1.01 | 10.05 | 1.91 | 345",
            "Data1 | 3. | TVA ajustare | lei | 0.000 | 0.00 | 0.00 | 0.50 | 4426",
            "GroupFooter1 | TOTAL DOCUMENT : | INTOCMIT | (Total cu tva | GESTIONAR | 39.71 | ) | COMISIA DE RECEPTIE | 35.05 | 4.66",
            "Data1 | 1. | Manopera | ora | 0.000 | 0.00 | 40.00 | 0.00 | 711",
            "GroupFooter1 | TOTAL DOCUMENT : | INTOCMIT | (Total cu tva | GESTIONAR | 40.00 | ) | COMISIA DE RECEPTIE | 40.00 | 0.00"},
            lines.Where(Function(l) l.StartsWith("Data1") OrElse l.StartsWith("GroupFooter1")).ToArray())
        ' The group header carries the caller's company and tax id, together with the first
        ' document's number, date and location.
        Dim header As String = lines.First(Function(l) l.StartsWith("GroupHeader1"))
        Assert.Contains("| SC Test SRL | RO123 |", header)
        Assert.Contains("| 5 |", header)
        Assert.Contains("| 05/03/2024 | 1 / Brutarie |", header)
        ' Without var_NewPageGrp, both documents share one page.
        Assert.Equal(1, lines.Count(Function(l) l.StartsWith("-- page")))
    End Sub

    <Fact>
    Public Sub NewPageGrpOneStartsEachDocumentOnANewPage()
        Dim lines As String() = ReportRunner.Lines("028", "Report", "nota.xml", "var_NewPageGrp=1")
        ' Each data row is reduced to its third cell, the product name, while page markers are
        ' kept, so the list shows which rows fall on which page.
        Assert.Equal({"-- page 1 --", "Cozonac", "Paine", "TVA ajustare", "-- page 2 --", "Manopera"},
            lines.Where(Function(l) l.StartsWith("--") OrElse l.StartsWith("Data1")).Select(Function(l) If(l.StartsWith("--"), l, l.Split({" | "}, StringSplitOptions.None)(2))).ToArray())
    End Sub
End Class
