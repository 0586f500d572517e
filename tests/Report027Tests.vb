''' <summary>
''' 027 Report (receivables and overdue amounts) through RunReport's entry, on tests/data/027: two
''' partners, listed by name; a period cell holding 0 stays blank.
''' </summary>
Public Class Report027Tests
    <Fact>
    Public Sub ListsPartnersByNameWithRowAndColumnTotalsAndBlanksZeroPeriods()
        Dim lines As String() = ReportRunner.Lines("027", "Report", "rest.xml",
                                                   "var_perioada=31.03.2014", "wd1=30", "wd2=60", "wd12=360")
        Assert.Equal({
            "PageHeader1 | CNP | Nr.crt. | NUMELE SI PRENUMELE | SOLD | RESTANTE | 30 | 60 | 360 | TOTAL",
            "Data1 | 1. | 1750505 | Albu Ion | 80.50 | 80.50 | 30.00 | 50.50 | 80.50",
            "Data1 | 2. | 2800101 | Popa Maria | 350.00 | 100.00 | 100.00 | 250.00 | 350.00",
            "ReportSummary1 | TOTAL : | 430.50 | SOLD | RESTANTE | 180.50 | 100.00 | 30.00 | 0.00 | 0.00 | 250.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 0.00 | 50.50",
            "PageFooter1 | pagina 1 din 1 | (c) Contoso S.R.L.   www.contoso.example"},
            lines.SkipWhile(Function(l) Not l.StartsWith("PageHeader1")).ToArray())
    End Sub
End Class
