''' <summary>
''' 001 Report (canteen meals of guests by diet) through RunReport's entry, on tests/data/001: on
''' 01.03 reservation 7 (one guest) and reservation 12 (two guests), on 02.03 reservation 7 again;
''' the rows come unsorted. A zero count prints blank, the reservation number only on its first row.
''' </summary>
Public Class Report001Tests
    <Fact>
    Public Sub GroupsByDayAndReservationWithDayAndGeneralTotals()
        Dim lines As String() = ReportRunner.Lines("001", "Report", "cantina.xml")
        Assert.Equal({
            "GroupHeader1 | 01/03/2024",
            "Data1 | Pop Maria | 7 | 1 | 1 | 2 | fara sare | 1",
            "Data1 | Ionescu Ana | 12 | 1 | 5 | 1 | 1",
            "Data1 | Ionescu Dan | 1 | 1 | 1 | 1",
            "GroupFooter1 | TOTAL  : | 01/03/2024 | 2 | 6 | 0 | 1 | 0 | 0 | 1 | 1 | 1 | 0 | 2 | 1 | 1 | 0 | 1 | 0",
            "GroupHeader1 | 02/03/2024",
            "Data1 | Pop Maria | 7 | 1 | 1 | 1 | 1",
            "GroupFooter1 | TOTAL  : | 02/03/2024 | 1 | 0 | 1 | 0 | 0 | 0 | 1 | 0 | 0 | 0 | 0 | 0 | 0 | 0 | 0 | 1",
            "ReportSummary1 | TOTAL GENERAL  : | 3 | 6 | 1 | 1 | 0 | 0 | 2 | 1 | 1 | 0 | 2 | 1 | 1 | 0 | 1 | 1"},
            lines.Where(Function(l) l.StartsWith("GroupHeader1") OrElse l.StartsWith("Data1") OrElse l.StartsWith("GroupFooter1") OrElse l.StartsWith("ReportSummary1")).ToArray())
    End Sub
End Class
