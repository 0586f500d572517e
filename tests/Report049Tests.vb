''' <summary>
''' 049 Lista_stoc (stock balance) through RunReport's entry, on tests/data/049: warehouse 1 holds
''' account 302 (no subgroup) and 371 (subgroup Feronerie at 9% and 19%), warehouse 2 account 371
''' with Vopsea and Nisip; Nisip has ALES = 0.
''' </summary>
Public Class Report049Tests
    <Fact>
    Public Sub ListsSelectedItemsByWarehouseAccountSubgroupAndRateWithTotalsAtEachLevel()
        ' Nisip has ALES = 0 and is absent, so warehouse 2 lists only Vopsea.
        Dim lines As String() = ReportRunner.Lines("049", "Lista_stoc", "stoc.xml", "var_per=03.2024")
        ' Totals roll up one level at a time. Rate 19 in Feronerie: 0.00 + 40.00 = 40.00 and 40.00
        ' + 25.00 = 65.00. Account 371 adds rate 9: 15.00 + 40.00 = 55.00 and 12.00 + 100.00 =
        ' 112.00. Warehouse 1 adds account 302: 600.00 + 65.00 = 665.00 and 120.00 + 112.00 =
        ' 232.00. The general footer adds warehouse 2: 665.00 + 50.00 = 715.00 and 232.00 + 60.00
        ' = 292.00. Account 302 has no subgroup and so no GroupHeaderBand2, yet an empty
        ' GroupFooterBand1 still follows each account. Rates run 9 before 19, and rows within a
        ' rate go by name, Cui before Surub.
        Assert.Equal({
            "GroupHeader2 | Gestiune : | 1 | Depozit",
            "GroupHeader1 | Cont : | 302",
            "GroupHeaderBand1 | Cota TVA: | 19",
            "Data1 | 1. | P5 | Motorina | l | 6.0000 | 6.0000 | 0.000 | 0.00 | 100.000 | 600.00 | 80.00 | 480.00 | 20.000 | 120.00",
            "GroupFooterBand3 | Total cota TVA: | 19 | 0.00 | 600.00 | 480.00 | 120.00",
            "GroupFooterBand1",
            "GroupFooter1 | TOTAL cont : | 302 | 0.00 | 600.00 | 480.00 | 120.00",
            "GroupHeader1 | Cont : | 371",
            "GroupHeaderBand2 | Feronerie",
            "GroupHeaderBand1 | Cota TVA: | 9",
            "Data1 | 1. | P3 | Balama | buc | 2.5000 | 3.0000 | 6.000 | 15.00 | 0.000 | 0.00 | 2.00 | 6.00 | 4.000 | 12.00",
            "GroupFooterBand3 | Total cota TVA: | 9 | 15.00 | 0.00 | 6.00 | 12.00",
            "GroupHeaderBand1 | Cota TVA: | 19",
            "Data1 | 1. | P2 | Cui | kg | 4.0000 | 4.0000 | 0.000 | 0.00 | 10.000 | 40.00 | 0.00 | 0.00 | 10.000 | 40.00",
            "Data1 | 2. | P1 | Surub | buc | 0.5000 | 0.6000 | 80.000 | 40.00 | 50.000 | 25.00 | 30.00 | 18.00 | 100.000 | 60.00",
            "GroupFooterBand3 | Total cota TVA: | 19 | 40.00 | 65.00 | 18.00 | 100.00",
            "GroupFooterBand1",
            "GroupFooter1 | TOTAL cont : | 371 | 55.00 | 65.00 | 24.00 | 112.00",
            "GroupFooter2 | TOTAL gestiune : | 1 | Depozit | 55.00 | 665.00 | 504.00 | 232.00",
            "GroupHeader2 | Gestiune : | 2 | Magazin",
            "GroupHeader1 | Cont : | 371",
            "GroupHeaderBand1 | Cota TVA: | 19",
            "Data1 | 1. | P4 | Vopsea | kg | 10.0000 | 12.0000 | 0.000 | 0.00 | 5.000 | 50.00 | 0.00 | 0.00 | 5.000 | 60.00",
            "GroupFooterBand3 | Total cota TVA: | 19 | 0.00 | 50.00 | 0.00 | 60.00",
            "GroupFooterBand1",
            "GroupFooter1 | TOTAL cont : | 371 | 0.00 | 50.00 | 0.00 | 60.00",
            "GroupFooter2 | TOTAL gestiune : | 2 | Magazin | 0.00 | 50.00 | 0.00 | 60.00",
            "FooterBand1 | TOTAL GENERAL | Gestionar : | Director economic : | 55.00 | 715.00 | Intocmit : | 504.00 | 292.00"},
            lines.Where(Function(l) l.StartsWith("Group") OrElse l.StartsWith("Data1") OrElse l.StartsWith("FooterBand1")).ToArray())
    End Sub
End Class
