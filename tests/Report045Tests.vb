''' <summary>
''' 045 Report (overdue-payment notice) through RunReport's entry, on tests/data/045: two clients;
''' A3 is paid in full, B2 has ALES = 0 and B3 is overpaid, so the filter drops all three.
''' </summary>
Public Class Report045Tests
    <Fact>
    Public Sub OneNoticePerClientWithItsUnpaidDocumentsAndTheirRoundedTotal()
        Dim lines As String() = ReportRunner.Lines("045", "Report", "restante.xml")
        Dim body As String() = lines.Where(Function(l) l.StartsWith("--") OrElse l.StartsWith("DataBand1")).ToList() _
            .Concat(lines.Where(Function(l) l.StartsWith("GroupFooterBand1")).Select(Function(l) l.Split({" | "}, StringSplitOptions.None)(5))).ToArray()
        Assert.Equal({
            "-- page 1 --",
            "DataBand1 | 1. | BON | A1 | 15/01/2024 | 50.33",
            "DataBand1 | 2. | FACT | A2 | 01/02/2024 | 100.46",
            "-- page 2 --",
            "DataBand1 | 1. | FACT | B1 | 01/04/2024 | 250.00",
            "150.79", "250.00"}, body)
        Assert.Contains("| Alfa SRL |", lines.First(Function(l) l.StartsWith("GroupHeader1")))
        Assert.Contains("pagina 2 din 2", lines.Last())
    End Sub
End Class
