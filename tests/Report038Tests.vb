''' <summary>
''' 038 Report (Anexa 10) through RunReport's entry, on tests/data/038: no data band, the title
''' reads wtbl's first row (April 2022); the second row (December 2021) is never read.
''' </summary>
Public Class Report038Tests
    Private Shared Function Title(ParamArray pairs As String()) As String()
        Dim line As String = ReportRunner.Lines("038", "Report", "anexa.xml", pairs).Single(Function(l) l.StartsWith("Anexa 10 |"))
        Return line.Split({" | "}, StringSplitOptions.None)
    End Function

    <Fact>
    Public Sub TitlePrintsTheFirstRowsTotalPeriodCountAndAmounts()
        Dim texts As String() = Title("wVis=True")
        Assert.Contains("4 / 2022", texts)
        Assert.Contains("4", texts)
        Assert.Equal({"1,200.50", "200.00", "0.00", "0.00", "0.00", "0.00", "850.00", "99.50", "0.00", "0.00", "2,150.00"},
                     texts.Where(Function(t) System.Text.RegularExpressions.Regex.IsMatch(t, "^[0-9,]+\.[0-9]{2}$")).ToArray())
        Assert.DoesNotContain("12 / 2021", texts)
    End Sub

    <Fact>
    Public Sub WithoutWVisTheFiguresAreLeftOff()
        Dim texts As String() = Title()
        Assert.Contains("- J4", texts)
        Assert.DoesNotContain(texts, Function(t) t.Contains(".00") OrElse t.Contains(" / ") OrElse t = "4")
    End Sub
End Class
