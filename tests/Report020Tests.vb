''' <summary>
''' 020 Lista_incasari (daily takings by payment type) through RunReport's entry, on
''' tests/data/020: the card amounts 250.004 and 100.004 carry a third decimal.
''' </summary>
Public Class Report020Tests
    <Fact>
    Public Sub ListsDaysAndTotalsEachColumnOverRoundedAmounts()
        ' The expected rows give each day's amounts in seven columns followed by their sum; for
        ' example, day 1 is 1,500.00 + 250.00 + 40.00 + 12.50 + 300.00 = 2,102.50.
        Dim lines As String() = ReportRunner.Lines("020", "Lista_incasari", "incasari.xml", "pTitlu=martie 2014", "var_densoc=Contoso", "var_cf=RO123", "pPL=Centru")
        Assert.StartsWith("ReportTitle1 | Cod fiscal : RO123 | Contoso | Incasari vanzari  martie 2014 | Centru | ", lines(1))
        ' The card column totals 1,550.00, which is the sum of the printed 250.00, 100.00 and
        ' 1,200.00; adding 250.004 and 100.004 unrounded would give 1,550.01.
        Assert.Equal({
            "Data1 | 1. | 01/03/2014 | 1,500.00 | 250.00 | 40.00 | 0.00 | 12.50 | 300.00 | 0.00 | 2,102.50",
            "Data1 | 2. | 02/03/2014 | 980.25 | 100.00 | 0.00 | 7.50 | 0.00 | 0.00 | 15.00 | 1,102.75",
            "Data1 | 3. | 03/03/2014 | 0.00 | 1,200.00 | 20.00 | 0.00 | 0.00 | 150.00 | 5.00 | 1,375.00",
            "ReportSummary1 | Total general | 2,480.25 | 1,550.00 | 60.00 | 7.50 | 12.50 | 450.00 | 20.00 | 4,580.25",
            "PageFooter1 | pagina 1/1 | (c) Sample Vendor  www.vendor.example"}, lines.Skip(4).ToArray())
    End Sub
End Class
