''' <summary>
''' 023 Report (meal-voucher distribution list) through RunReport's entry, on tests/data/023:
''' three employees, listed by name, with the report-level working days on every row.
''' </summary>
Public Class Report023Tests
    <Fact>
    Public Sub ListsEmployeesByNameWithVoucherAndDayTotals()
        Dim lines As String() = ReportRunner.Lines("023", "Report", "tichete.xml",
                                                   "var_lunaRO=martie", "var_an=2014", "wSemnat1=Ion Sef", "wSemnat2=Ana Contabil", "wVarZluna=21")
        Assert.Equal({
            "Data1 | 1. | Ionescu Ana | 2850202123456 | 21 | 18 | 18",
            "Data1 | 2. | Popescu Ion | 1800101123456 | 21 | 20 | 20",
            "Data1 | 3. | Vasile Dan | 1900303123456 | 21 | 21 | 22",
            "ReportSummary1 | TOTAL: | Conducatorul Unitatii, | Ion Sef | 59 | Ana Contabil | Conducatorul compartimentului financiar-contabilitate, | 60"},
            lines.Where(Function(l) l.StartsWith("Data1") OrElse l.StartsWith("ReportSummary1")).ToArray())
        Assert.Contains("PageFooter1 | pagina 1 din 1 | (c) Northwind Labs     www.northwind.example", lines)
    End Sub
End Class
