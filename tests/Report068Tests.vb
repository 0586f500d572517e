''' <summary>
''' 068 Report (fixed-asset depreciation statement) through RunReport's entry, on tests/data/068:
''' accounts 2131 (Strung, and Freza which was revalued) and 2133 (Autoturism).
''' </summary>
Public Class Report068Tests
    <Fact>
    Public Sub ListsAssetsByAccountWithRemainingValuesAccountTotalsAndTheRevaluationOnlyWhereThereIsOne()
        Dim lines As String() = ReportRunner.Lines("068", "Report", "mfixe.xml", "wdata1=31.12.2013", "wdata2=31.01.2014")
        Assert.Contains("SITUATIA AMORTIZARII MIJLOACELOR FIXE LA DATA DE 31.01.2014", lines(1))
        ' Row: no., [revaluation captions,] class, account, [revalued value,] life, [difference,]
        ' name, inventory no., date, value, qty, depreciated, months, remaining, monthly rate,
        ' depreciated with this month's rate.
        Assert.Equal({
            "GroupHeader2",
            "Data1 | 1. | Valoare reevaluata: | 2.1.6 | 2131 | 10,000.00 | 40 | Diferenta din reevaluare: | Freza | -5,200.00 | 102 | 01/02/2011 | 8,000.00 | 1 | 3,000.00 | 15 | 5,000.00 | 200.00 | 3,200.00",
            "Data1 | 2. | 2.1.5 | 2131 | 48 | Strung | 101 | 10/05/2010 | 12,000.00 | 1 | 4,500.00 | 18 | 7,500.00 | 250.00 | 4,750.00",
            "GroupFooter2 | TOTAL Cont      Echipamente | 20,000.00 | 7,500.00 | 12,500.00 | 450.00 | 7,950.00",
            "GroupHeader2",
            "Data1 | 3. | 2.3.2 | 2133 | 60 | Autoturism | 201 | 15/07/2012 | 30,000.00 | 1 | 6,000.00 | 12 | 24,000.00 | 500.00 | 6,500.00",
            "GroupFooter2 | TOTAL Cont      Mijloace de transport | 30,000.00 | 6,000.00 | 24,000.00 | 500.00 | 6,500.00",
            "ReportSummary1 | TOTAL GENERAL | 50,000.00 | 13,500.00 | 36,500.00 | 950.00 | 14,450.00"},
            lines.SkipWhile(Function(l) Not l.StartsWith("GroupHeader2")).TakeWhile(Function(l) Not l.StartsWith("PageFooter1")).ToArray())
    End Sub
End Class
