''' <summary>
''' 042 Modificare_preturi (price changes) through RunReport's entry, on tests/data/042: document
''' 101 with two articles (given out of POZ order), document 102 with a price cut.
''' </summary>
Public Class Report042Tests
    <Fact>
    Public Sub ListsEachDocumentsRowsByPozWithValueAndVatDifferencesAndTheirTotals()
        Dim lines As String() = ReportRunner.Lines("042", "Modificare_preturi", "pv.xml")
        ' One GroupHeader1 line per document, in document order: 101, then 102.
        Dim headers As String() = lines.Where(Function(l) l.StartsWith("GroupHeader1")).ToArray()
        Assert.Equal(2, headers.Length)
        Assert.Contains("| G1 / Magazin |", headers(0))
        Assert.Contains("| 101 |", headers(0))
        Assert.Contains("| 03/08/2020 |", headers(0))
        Assert.Contains("| 102 |", headers(1))
        ' Each difference is new minus old: Ulei 12.00 - 10.00 = 2.00 and VAT 2.28 - 1.90 = 0.38.
        ' Rows come out in POZ order, numbered from 1. in each document. The footer adds a
        ' document's differences: 2.00 + 7.49 = 9.49 and 0.38 + 1.43 = 1.81; document 102's price
        ' cut gives 8.00 - 10.00 = -2.00.
        Assert.Equal({
            "Data1 | 1. | Ulei | 501 | l | 19% | 2.00 | 5.00 | 10.00 | 1.90 | 6.00 | 12.00 | 2.28 | 2.00 | 0.38",
            "Data1 | 2. | Faina | 502 | kg | 19% | 3.00 | 10.00 | 30.01 | 5.69 | 12.50 | 37.50 | 7.12 | 7.49 | 1.43",
            "GroupFooter1 | Nume si prenume : | Semnatura : | Contabilitate : | Gestionar : | TOTAL DIFERENTE : | Pop Ana | 9.49 | 1.81",
            "Data1 | 1. | Zahar | 503 | kg | 19% | 10.00 | 1.00 | 10.00 | 1.90 | 0.80 | 8.00 | 1.52 | -2.00 | -0.38",
            "GroupFooter1 | Nume si prenume : | Semnatura : | Contabilitate : | Gestionar : | TOTAL DIFERENTE : | Pop Ana | -2.00 | -0.38"},
            lines.Where(Function(l) l.StartsWith("Data1") OrElse l.StartsWith("GroupFooter1")).ToArray())
    End Sub
End Class
