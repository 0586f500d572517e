''' <summary>
''' 062 Report (canteen consumption per day) through RunReport's entry, on tests/data/062: two days,
''' two people each, given out of date and name order.
''' </summary>
Public Class Report062Tests
    <Fact>
    Public Sub GroupsThePeopleByDayWithTheDaysAndTheGrandTotals()
        Dim lines As String() = ReportRunner.Lines("062", "Report", "wtbl.xml", "var_densoc=Contoso")
        Assert.Equal({
            "GroupHeader1 | 01/03/2014",
            "Data1 | 1. | 2 | Ionescu Ana | 11 | 2 | 3 | 0 | 1 | 2 | 0",
            "Data1 | 2. | 1 | Popescu Ion | 10 | 1 | 2 | 2 | 0 | 1 | 1",
            "GroupFooter1 | TOTAL  : | 01/03/2014 | 3 | 5 | 2 | 1 | 3 | 1",
            "GroupHeader1 | 02/03/2014",
            "Data1 | 1. | 2 | Albu Dan | 13 | 0 | 0 | 4 | 2 | 3 | 1",
            "Data1 | 2. | 1 | Ionescu Ana | 12 | 0 | 1 | 1 | 1 | 0 | 0",
            "GroupFooter1 | TOTAL  : | 02/03/2014 | 0 | 1 | 5 | 3 | 3 | 1",
            "ReportSummary1 | TOTAL GENERAL  : | 3 | 6 | 7 | 4 | 6 | 2",
            "PageFooter1 | pagina 1 din 1 | (c) NorsaLix   www.veltavia.ro"}, lines.SkipWhile(Function(l) Not l.StartsWith("GroupHeader1")).ToArray())
        Assert.Contains("| Contoso |", lines(1))
    End Sub
End Class
