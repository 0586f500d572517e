''' <summary>
''' 069 Lista_stoc (due-date ledger) through RunReport's entry, on tests/data/069: account 4111
''' holds Alfa SA (two documents, one part paid) and Beta SRL, account 401 holds Gama SRL.
''' </summary>
Public Class Report069Tests
    <Fact>
    Public Sub ListsDocumentsByAccountAndPartnerWithBalancesAgeingBucketsAndTotals()
        Dim lines As String() = ReportRunner.Lines("069", "Lista_stoc", "scad.xml", "varTitlCF=CLIENTI", "vard=15.03.2014", "LBL1=0-30", "LBL4=peste90", "varAchit=Achitat")
        Assert.Equal("PageHeader1 | Numar doc. | Data | Data scad. | Zile scad. | Valoare | Achitat | Z.Intarz | De achitat | 0-30 | peste90", lines(2))
        ' Totals: value, paid, to pay, then the buckets S1..S4.
        Assert.Equal({
            "ReportTitle1 | Cod fiscal : | SCADENTAR CLIENTI la  15.03.2014",
            "GroupHeader2 | CONT : | 401",
            "GroupHeader1 | 33 | Gama SRL",
            "Data1 | 90 | 11/20/2013 | 12/20/2013 | -85 | 400.00 | 0.00 | 85 | 400.00 | 0.00 | 0.00 | 0.00 | 400.00",
            "GroupFooter1 | TOTAL: | Gama SRL | 400.00 | 0.00 | 400.00 | 0.00 | 0.00 | 0.00 | 400.00",
            "GroupFooter2 | TOTAL CONT : | 401 | 400.00 | 0.00 | 400.00 | 0.00 | 0.00 | 0.00 | 400.00",
            "GroupHeader2 | CONT : | 4111",
            "GroupHeader1 | 11 | Alfa SA",
            "Data1 | 3 | 01/15/2014 | 02/14/2014 | -29 | 1,000.50 | 250.00 | 29 | 750.50 | 0.00 | 0.00 | 750.50 | 0.00",
            "Data1 | 7 | 03/01/2014 | 03/31/2014 | 16 | 1,000.00 | 0.00 | 0 | 1000.00 | 1000.00 | 0.00 | 0.00 | 0.00",
            "GroupFooter1 | TOTAL: | Alfa SA | 2000.50 | 250.00 | 1750.50 | 1000.00 | 0.00 | 750.50 | 0.00",
            "GroupHeader1 | 22 | Beta SRL",
            "Data1 | 12 | 02/10/2014 | 03/10/2014 | -5 | 500.00 | 200.00 | 5 | 300.00 | 0.00 | 300.00 | 0.00 | 0.00",
            "GroupFooter1 | TOTAL: | Beta SRL | 500.00 | 200.00 | 300.00 | 0.00 | 300.00 | 0.00 | 0.00",
            "GroupFooter2 | TOTAL CONT : | 4111 | 2500.50 | 450.00 | 2050.50 | 1000.00 | 300.00 | 750.50 | 0.00",
            "ReportSummary1 | TOTAL GENERAL | 2900.50 | 450.00 | 2450.50 | 1000.00 | 300.00 | 750.50 | 400.00"},
            lines.Where(Function(l) Not l.StartsWith("--") AndAlso Not l.StartsWith("Page")).ToArray())
    End Sub
End Class
