''' <summary>
''' 040 Report (cash flow) through RunReport's entry, on tests/data/040: rows grouped by TIP,
''' ordered by ORDINE; rows print SUMA1..12, the group totals add SUMASEMN1..12 (one Servicii
''' SUMASEMN12 cell empty).
''' </summary>
Public Class Report040Tests
    <Fact>
    Public Sub GroupsByTipAndTotalsTheSumasemnColumnsPerGroup()
        Dim body As String() = ReportRunner.Lines("040", "Report", "cashflow.xml").Where(Function(l) l.StartsWith("Group") OrElse l.StartsWith("Data1")).ToArray()
        Assert.Equal({
            "GroupHeaderBand1 | Incasari",
            "Data1 | Vanzari | 200.00 | 201.00 | 202.00 | 203.00 | 204.00 | 205.00 | 206.00 | 207.00 | 208.00 | 209.00 | 210.00 | 211.00",
            "Data1 | Servicii | 50.00 | 51.00 | 52.00 | 53.00 | 54.00 | 55.00 | 56.00 | 57.00 | 58.00 | 59.00 | 60.00 | 61.00",
            "GroupFooter1 | TOTAL | Incasari | 190.00 | 190.00 | 190.00 | 190.00 | 190.00 | 190.00 | 190.00 | 190.00 | 190.00 | 190.00 | 190.00 | 150.00",
            "GroupHeaderBand1 | Plati",
            "Data1 | Furnizori | -100.00 | -99.00 | -98.00 | -97.00 | -96.00 | -95.00 | -94.00 | -93.00 | -92.00 | -91.00 | -90.00 | -89.00",
            "Data1 | Salarii | -300.00 | -299.00 | -298.00 | -297.00 | -296.00 | -295.00 | -294.00 | -293.00 | -292.00 | -291.00 | -290.00 | -289.00",
            "GroupFooter1 | TOTAL | Plati | -400.00 | -400.00 | -400.00 | -400.00 | -400.00 | -400.00 | -400.00 | -400.00 | -400.00 | -400.00 | -400.00 | -400.00"}, body)
    End Sub
End Class
