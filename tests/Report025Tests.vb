''' <summary>
''' 025 Lista_stoc (stock list) through RunReport's entry, on tests/data/025: warehouse 1 holds
''' accounts 301 and 302, warehouse 2 account 371; the initial quantity is worked back from the
''' final one, in and out.
''' </summary>
Public Class Report025Tests
    <Fact>
    Public Sub ListsStockByWarehouseAndAccountWithInitialAndIncomingValueTotals()
        ' Each initial quantity is worked out as final - in + out and valued at the row's price:
        ' Ciment 3 - 1 + 2 = 4, x 20 = 80.00; Diluant -1 - 2 + 0 = -3, x 4 = -12.00.
        Dim lines As String() = ReportRunner.Lines("025", "Lista_stoc", "stoc.xml", "var_per=03.2014")
        ' Vopsea's 5 - 3.333 = 1.667 x 2.5 gives 4.17, and its incoming 3.333 x 2.5 gives 8.33. So
        ' account 302 totals -12.00 + 4.17 = -7.83 and 8.00 + 8.33 = 16.33, and the grand total is
        ' 72.17 + 53.30 = 125.47.
        Assert.Equal({
            "GroupHeader2 | Gestiune : | 1 | Depozit",
            "GroupHeader1 | Cont : | 301",
            "Data1 | 1. | P1 | Ciment | sac | 4.000 | 80.00 | 1.000 | 2.000 | 3.000 | 20.0000 | 20.00",
            "GroupFooter1 | TOTAL cont : | 301 | 80.00 | 20.00",
            "GroupHeader1 | Cont : | 302",
            "Data1 | 1. | P3 | Diluant | l | -3.000 | -12.00 | 2.000 | 0.000 | -1.000 | 4.0000 | 8.00",
            "Data1 | 2. | P2 | Vopsea | kg | 1.667 | 4.17 | 3.333 | 0.000 | 5.000 | 2.5000 | 8.33",
            "GroupFooter1 | TOTAL cont : | 302 | -7.83 | 16.33",
            "GroupFooter2 | TOTAL gestiune : | 1 | Depozit | 72.17 | 36.33",
            "GroupHeader2 | Gestiune : | 2 | Magazin",
            "GroupHeader1 | Cont : | 371",
            "Data1 | 1. | P4 | Surub | buc | 13.000 | 53.30 | 4.000 | 7.000 | 10.000 | 4.1000 | 16.40",
            "GroupFooter1 | TOTAL cont : | 371 | 53.30 | 16.40",
            "GroupFooter2 | TOTAL gestiune : | 2 | Magazin | 53.30 | 16.40",
            "ReportSummary1 | TOTAL GENERAL | Gestionar : | Director economic : | 125.47 | Intocmit : | 52.73"},
            lines.SkipWhile(Function(l) Not l.StartsWith("GroupHeader2")).TakeWhile(Function(l) Not l.StartsWith("PageFooter1")).ToArray())
    End Sub
End Class
