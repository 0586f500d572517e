''' <summary>
''' 060 Report (certificate of unemployment contributions) through RunReport's entry, on
''' tests/data/060: three months of one employee, given out of order (2013/9, 2014/1, 2013/10).
''' </summary>
Public Class Report060Tests
    <Fact>
    Public Sub ListsTheMonthsNewestFirstUnderTheEmployeesIdentityAndServiceLength()
        Dim lines As String() = ReportRunner.Lines("060", "Report", "wtbl.xml", "var_densoc=Contoso", "wCAEN=6201", "wSemnat1=Director")
        Assert.Equal({
            "Data1 | 1. | 1 | 2014 | 3 000 | 15",
            "Data1 | 2. | 10 | 2013 | 2 900 | 15",
            "Data1 | 3. | 9 | 2013 | 2 800 | 14"}, lines.Where(Function(l) l.StartsWith("Data1")).ToArray())
        Dim title As String = lines.Single(Function(l) l.StartsWith("ReportTitle1"))
        For Each value As String In {"| 6201 |", "| Contoso |", "| Popescu Ion |", "| 1800101123456 |", "| 012345 |", "| 15/03/2010 |"}
            Assert.Contains(value, title)
        Next
        Dim summary As String = lines.Single(Function(l) l.StartsWith("ReportSummary1"))
        Assert.Contains("| 12 | ani si | 5 |", summary)
        Assert.Contains("| Director |", summary)
        Assert.Equal("PageFooter1 | pagina 1 din 1 | (c) Northwind Labs         www.northwind.example", lines.Last())
    End Sub
End Class
