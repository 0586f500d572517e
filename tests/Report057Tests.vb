''' <summary>
''' 057 Lista_stoc (stock list per warehouse and account) through RunReport's entry, on
''' tests/data/057: warehouse 1 holds accounts 301 and 371, warehouse 2 account 371; the opening
''' quantity is worked back as CANT - INTRARE + IESIRE.
''' </summary>
Public Class Report057Tests
    ''' <summary>
    ''' var_per is always passed first; tests add wVzTCant after it.
    ''' </summary>
    Private Shared Function Lines(ParamArray vars As String()) As String()
        Return ReportRunner.Lines("057", "Lista_stoc", "stoc.xml", {"var_per=31.03.2024"}.Concat(vars).ToArray())
    End Function

    <Fact>
    Public Sub ListsRowsByWarehouseAndAccountWithThreeLevelsOfTotals()
        ' Opening quantity is CANT - INTRARE + IESIRE: Ciment -3 - 5 + 8 = 0 and Vopsea 7 - 10 + 4
        ' = 1. Its value is that quantity times the first price: 1 × 2.3460 = 2.35 and Nisip 3 ×
        ' 50 = 150.00. Account 371 totals 2.35 opening, 5 + 10 = 15 in, 8 + 4 = 12 out and -3 + 7
        ' = 4 left. Warehouse 1 adds account 301: 3 + 1 = 4 and 150.00 + 2.35 = 152.35. The
        ' general line adds warehouse 2: 4 + 10 = 14 and 152.35 + 15.00 = 167.35.
        Assert.Equal({
            "GroupHeader2 | Gestiune : | 1 | Depozit",
            "GroupHeader1 | Cont : | 301",
            "Data1 | 1. | P3 | Nisip | t | 3.000 | 150.00 | 2.000 | 1.000 | 4.000 | 50.0000 | 100.00 | 60.0000 | 60.00",
            "GroupFooter1 | TOTAL cont : | 301 | 3.00 | 150.00 | 2.00 | 1.00 | 4.00 | 100.00 | 60.00",
            "GroupHeader1 | Cont : | 371",
            "Data1 | 1. | P1 | Ciment | kg | 0.000 | 0.00 | 5.000 | 8.000 | -3.000 | 20.0000 | 100.00 | 25.0000 | 200.00",
            "Data1 | 2. | P2 | Vopsea | l | 1.000 | 2.35 | 10.000 | 4.000 | 7.000 | 2.3460 | 23.46 | 3.0000 | 12.00",
            "GroupFooter1 | TOTAL cont : | 371 | 1.00 | 2.35 | 15.00 | 12.00 | 4.00 | 123.46 | 212.00",
            "GroupFooter2 | TOTAL gestiune : | 1 | Depozit | 4.00 | 152.35 | 17.00 | 13.00 | 8.00 | 223.46 | 272.00",
            "GroupHeader2 | Gestiune : | 2 | Magazin",
            "GroupHeader1 | Cont : | 371",
            "Data1 | 1. | P4 | Surub | buc | 10.000 | 15.00 | 0.000 | 0.000 | 10.000 | 1.5000 | 0.00 | 2.0000 | 0.00",
            "GroupFooter1 | TOTAL cont : | 371 | 10.00 | 15.00 | 0.00 | 0.00 | 10.00 | 0.00 | 0.00",
            "GroupFooter2 | TOTAL gestiune : | 2 | Magazin | 10.00 | 15.00 | 0.00 | 0.00 | 10.00 | 0.00 | 0.00",
            "ReportSummary1 | TOTAL GENERAL | Gestionar : | 14.00 | Director economic : | 167.35 | 17.00 | 13.00 | 18.00 | 223.46 | Intocmit : | 272.00"},
            Lines("wVzTCant=1").SkipWhile(Function(l) Not l.StartsWith("GroupHeader2")).TakeWhile(Function(l) Not l.StartsWith("PageFooter1")).ToArray())
    End Sub

    <Fact>
    Public Sub WVzTCantZeroLeavesOnlyTheValueTotals()
        Dim all As String() = Lines()
        ' Without wVzTCant the quantity totals (4.00, 17.00, 13.00 and 8.00 for warehouse 1) drop
        ' out, while the value totals stay as in the previous test.
        Assert.Contains("GroupFooter2 | TOTAL gestiune : | 1 | Depozit | 152.35 | 223.46 | 272.00", all)
        Assert.Contains("ReportSummary1 | TOTAL GENERAL | Gestionar : | Director economic : | 167.35 | 223.46 | Intocmit : | 272.00", all)
    End Sub
End Class
