''' <summary>
''' 021 Lista_stoc (stock movements by warehouse and account) through RunReport's entry, on
''' tests/data/021: Diluant has ALES = 0; the warehouse "Fara gestiune" has ID_GEST 0; Ciment ends
''' below zero.
''' </summary>
Public Class Report021Tests
    <Fact>
    Public Sub ListsSelectedRowsByWarehouseAndAccountSortedByNameWithTheirTotals()
        ' Diluant (ALES = 0) must not appear, numbering restarts at 1. inside each account, and
        ' Ciment sorts before Vopsea by name.
        Dim lines As String() = ReportRunner.Lines("021", "Lista_stoc", "stoc.xml", "var_d1=01.03.2014", "var_d2=31.03.2014", "var_densoc=Contoso", "var_cf=RO123")
        Assert.StartsWith("ReportTitle1 | Cod fiscal : RO123 | Contoso | Lista stoc perioada  01.03.2014 - 31.03.2014 | ", lines(1))
        ' Totals roll up level by level: account 371 gives 100.00 + 14.08 = 114.08 and -60.00 +
        ' 16.42 = -43.58, warehouse Depozit gives 100.00 + 114.08 = 214.08, and the grand total
        ' adds Fara gestiune's 15.00 to 156.42 for 171.42. Ciment's final quantity -3.000 is 5 + 0
        ' - 8, valued at -3 x 20 = -60.00. The ID_GEST 0 warehouse header shows only its name.
        Assert.Equal({
            "GroupHeader2 | GESTIUNE: | 1 | Depozit",
            "GroupHeader1 | CONT : | 301",
            "Data1 | 1. | P3 | Nisip | t | 2.000 | 100.00 | 3.000 | 1.000 | 4.000 | 50.0000 | 60.0000 | 200.00 | 240.00",
            "GroupFooter1 | TOTAL cont : | 301 | 100.00 | 200.00 | 240.00",
            "GroupHeader1 | CONT : | 371",
            "Data1 | 1. | P1 | Ciment | kg | 5.000 | 100.00 | 0.000 | 8.000 | -3.000 | 20.0000 | 25.0000 | -60.00 | -75.00",
            "Data1 | 2. | P2 | Vopsea | l | 6.000 | 14.08 | 1.000 | 0.000 | 7.000 | 2.3460 | 3.5000 | 16.42 | 24.50",
            "GroupFooter1 | TOTAL cont : | 371 | 114.08 | -43.58 | -50.50",
            "GroupFooter2 | TOTAL gestiune : | Depozit | 214.08 | 156.42 | 189.50",
            "GroupHeader2 | Fara gestiune",
            "GroupHeader1 | CONT : | 371",
            "Data1 | 1. | P4 | Surub | buc | 0.000 | 0.00 | 10.000 | 0.000 | 10.000 | 1.5000 | 2.0000 | 15.00 | 20.00",
            "GroupFooter1 | TOTAL cont : | 371 | 0.00 | 15.00 | 20.00",
            "GroupFooter2 | TOTAL gestiune : | Fara gestiune | 0.00 | 15.00 | 20.00",
            "ReportSummary1 | TOTAL GENERAL | Gestionar : | Director economic : | 214.08 | Intocmit : | 171.42 | 209.50"},
            lines.SkipWhile(Function(l) Not l.StartsWith("GroupHeader2")).TakeWhile(Function(l) Not l.StartsWith("PageFooter1")).ToArray())
    End Sub
End Class
