''' <summary>
''' 015 Report (materials consumption) through RunReport's entry, on tests/data/015: two lines on
''' 03/03/2014 (POZ 2 listed before POZ 1) and one on 05/03/2014, listed first.
''' </summary>
Public Class Report015Tests
    <Fact>
    Public Sub ListsConsumptionByDateWithDailySubtotalsAndTheGrandTotal()
        Dim all As String() = ReportRunner.Lines("015", "Report", "consum.xml", "varGestiune=1 Depozit", "var_per=01.03.2014 - 31.03.2014")
        Dim body As String() = all.SkipWhile(Function(l) Not l.StartsWith("GroupHeader1")).ToArray()
        Assert.Equal({"GroupHeader1 | 03/03/2014", "Data1", "Data1", "GroupFooter1 | Total | 03/03/2014 | 4.50",
                      "GroupHeader1 | 05/03/2014", "Data1", "GroupFooter1 | Total | 05/03/2014 | 25.00",
                      "ReportSummary1 | TOTAL GENERAL | 29.50", "PageFooter1 | pagina 1 din 1 | (c) Northwind Systems  www.northwind.example"},
                     body.Select(Function(l) If(l.StartsWith("Data1"), "Data1", l)).ToArray())
        ' Numbers run on across the dates; the account column is left out (a number format on a text column).
        Assert.StartsWith("Data1 | 1. | M1 | Ciment zidarie | 3.000 | kg | 1.33 | 4.00 |", body(1))
        Assert.StartsWith("Data1 | 2. | M2 | Surub montaj | 1.000 | buc | 0.50 | 0.50 |", body(2))
        Assert.StartsWith("Data1 | 3. | M7 | Vopsea fatada | 2.000 | l | 12.50 | 25.00 |", body(5))
        Assert.Contains(all, Function(l) l.StartsWith("PageHeader1 | GESTIUNE : |") AndAlso l.Contains("| 1 Depozit |") AndAlso l.Contains("| 01.03.2014 - 31.03.2014 |"))
    End Sub
End Class
