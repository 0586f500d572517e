''' <summary>
''' 031 Registru_casa_extrase (cash register with a running balance) through RunReport's entry, on
''' tests/data/031: two receipts on act 10 and a payment on act 12 on 2 May, a payment on act "0"
''' on 3 May; opening balance 500.
''' </summary>
Public Class Report031Tests
    Private Shared Function Lines(ParamArray fields As String()) As String()
        ' Every call starts from an opening balance of 500 and var_zi 99, with the test's own
        ' fields appended after them.
        Return ReportRunner.Lines("031", "Registru_casa_extrase", "casa.xml", {"wSoldTot=500", "var_zi=99"}.Concat(fields).ToArray())
    End Function

    <Fact>
    Public Sub NumbersRowsPerDayTotalsActsAndDaysAndCarriesTheBalance()
        Dim all As String() = Lines("var_densoc=Contoso")
        Dim body As String() = all.SkipWhile(Function(l) Not l.StartsWith("PageHeader2")).TakeWhile(Function(l) Not l.StartsWith("PageFooter")).ToArray()
        ' Numbering restarts each day (3. on 2 May, then 1. on 3 May). The balance carries across
        ' days: 500 + 125 - 40 = 585, then 585 + 0 - 200 = 385. The month line holds payments of
        ' 40 + 200 = 240, the closing balance of 385 and receipts of 125. Only act 10 gets a Total
        ' act footer, and act 0's row has no document or partner cells.
        Assert.Equal({
            "PageHeader2 | Sold precedent | 500.00",
            "GroupHeader2",
            "Data1 | 1. | 10 | 02/05/2024 | incasare | F1 | 5 | Alfa SRL | 100.00 | 0.00 | 4111",
            "Data1 | 2. | 10 | 02/05/2024 | incasare | F2 | 5 | Alfa SRL | 25.00 | 0.00 | 4111",
            "GroupFooter2 | Total act | 10 | 125.00 | 0.00",
            "GroupHeader2",
            "Data1 | 3. | 12 | 02/05/2024 | plata factura | F88 | 7 | Beta SRL | 0.00 | 40.00 | 401",
            "GroupFooter1 | 125.00 | Sold : | 02/05/2024 | 40.00 | 585.00",
            "GroupHeader2",
            "Data1 | 1. | 0 | 03/05/2024 | depunere banca | 0.00 | 200.00 | 5121",
            "GroupFooter1 | 0.00 | Sold : | 03/05/2024 | 200.00 | 385.00",
            "ReportSummary1 | Sold luna | 240.00 | 385.00 | 125.00"}, body)
    End Sub

    <Fact>
    Public Sub NewPagePerDayMovesTheTitleAndOpeningBalanceIntoEachDay()
        ' With one page per day, the title, the page headers and the report summary all drop out.
        Dim all As String() = Lines("var_NewPageGrp=1", "var_densoc=Contoso")
        Assert.DoesNotContain(all, Function(l) l.StartsWith("ReportTitle1") OrElse l.StartsWith("PageHeader") OrElse l.StartsWith("ReportSummary"))
        Dim days As String() = all.Where(Function(l) l.StartsWith("GroupHeader1") OrElse l.StartsWith("--")).ToArray()
        Assert.Equal("-- page 1 --", days(0))
        Assert.Contains("| Contoso |", days(1))
        ' Day 1's header carries the company and the opening 500.00.
        Assert.Contains("| 500.00 |", days(1))
        Assert.Equal("-- page 2 --", days(2))
        Assert.Contains("| 585.00 |", days(3))
        ' Day 2's header carries the balance brought forward, 585.00, and its own date.
        Assert.Contains("| 03/05/2024 |", days(3))
        Assert.Equal("PageFooter1 | pagina 2/2", all.Last())
    End Sub
End Class
