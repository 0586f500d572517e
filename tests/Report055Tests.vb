''' <summary>
''' 055 Lista_stat (an employee's pay history) through RunReport's entry, on tests/data/055: two
''' employees, their months given out of order (October before September).
''' </summary>
Public Class Report055Tests
    <Fact>
    Public Sub ListsEachEmployeesMonthsInOrderWithTheirTotals()
        ' wSemnat1 supplies the caption that opens each employee's footer.
        Dim lines As String() = ReportRunner.Lines("055", "Lista_stat", "stat.xml", "wSemnat1=Director")
        ' Months sort by year, then month, so 1/2024 follows 10/2023, and numbering restarts at 1.
        ' for each employee. Footers add the rows: hours 168 + 176 + 184 = 528, days 21 + 22 + 23
        ' = 66, and the last column 540 + 1 080 + 1 620 = 3240, printed without the space grouping
        ' the rows use.
        Assert.Equal({
            "Data1 | 1. | 9 | 2023 | 3000 | 0 | 21 | 168 | 0 | 1 | 1 | 1000 | 0 | 0 | 10 | 0 | 250 | 1100 | 100 | 5 | 0 | 600 | 0 | 60 | 0 | 0 | 500 | 0 | 540",
            "Data1 | 2. | 10 | 2023 | 3000 | 0 | 22 | 176 | 0 | 1 | 2 | 2000 | 0 | 0 | 20 | 0 | 500 | 2100 | 200 | 10 | 0 | 1200 | 0 | 120 | 0 | 0 | 1 000 | 0 | 1 080",
            "Data1 | 3. | 1 | 2024 | 3000 | 0 | 23 | 184 | 0 | 1 | 3 | 3000 | 0 | 0 | 30 | 0 | 750 | 3100 | 300 | 15 | 0 | 1800 | 0 | 180 | 0 | 0 | 1 500 | 0 | 1 620",
            "GroupFooter1 | Director | TOTAL | 528 | 66 | 3 | 0 | 6 | 6000 | 0 | 0 | 60 | 0 | 1500 | 6300 | 30 | 600 | 0 | 3600 | 0 | 360 | 0 | 0 | 3000 | 0 | 3240",
            "Data1 | 1. | 9 | 2023 | 3000 | 0 | 24 | 192 | 0 | 1 | 4 | 4000 | 0 | 0 | 40 | 0 | 1000 | 4100 | 400 | 20 | 0 | 2400 | 0 | 240 | 0 | 0 | 2 000 | 0 | 2 160",
            "Data1 | 2. | 12 | 2023 | 3000 | 0 | 25 | 200 | 0 | 1 | 5 | 5000 | 0 | 0 | 50 | 0 | 1250 | 5100 | 500 | 25 | 0 | 3000 | 0 | 300 | 0 | 0 | 2 500 | 0 | 2 700",
            "GroupFooter1 | Director | TOTAL | 392 | 49 | 2 | 0 | 9 | 9000 | 0 | 0 | 90 | 0 | 2250 | 9200 | 45 | 900 | 0 | 5400 | 0 | 540 | 0 | 0 | 4500 | 0 | 4860"},
            lines.Where(Function(l) l.StartsWith("Data1") OrElse l.StartsWith("GroupFooter1")).ToArray())
        ' Popescu's group comes first and Ionescu's last, which pins the group order for this
        ' data.
        Assert.Contains("| Popescu Ion | 12 |", lines.First(Function(l) l.StartsWith("GroupHeaderBand1")))
        Assert.Contains("| Ionescu Ana | 7 |", lines.Last(Function(l) l.StartsWith("GroupHeaderBand1")))
    End Sub
End Class
