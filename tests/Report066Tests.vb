''' <summary>
''' 066 Lista_vanzari (production costing per date and product) through RunReport's entry, on
''' tests/data/066: on 1 March products Paine (two components) and Corn, on 2 March Paine again.
''' </summary>
Public Class Report066Tests
    <Fact>
    Public Sub CostsEachProductFromItsComponentsAndTotalsEachDateOnItsOwnPage()
        Dim lines As String() = ReportRunner.Lines("066", "Lista_vanzari", "prod.xml", "var_d1=01.03.2014", "var_d2=31.03.2014", "var_gest=Depozit")
        Assert.Equal({
            "-- page 1 --",
            "GroupHeader2 | 01/03/2014 | UM | Cantitate | Pret fara TVA | Valoare",
            "GroupHeader3 | Produs  : | 10 | Paine | buc | 12.000 | 4.5670 | 54.80",
            "Data1 | 1. | 101 | Faina | kg | 2.500 | 1.3330 | 3.33",
            "Data1 | 2. | 102 | Drojdie | kg | 0.500 | 4.2000 | 2.10",
            "GroupHeader3 | Produs  : | 20 | Corn | buc | 30.000 | 2.0000 | 60.00",
            "Data1 | 1. | 103 | Unt | kg | 1.000 | 12.5000 | 12.50",
            "GroupFooter3 | Total: | 01/03/2014 | Total materii+materiale: | 4.000 | 17.93",
            "-- page 2 --",
            "GroupHeader2 | 02/03/2014 | UM | Cantitate | Pret fara TVA | Valoare",
            "GroupHeader3 | Produs  : | 10 | Paine | buc | 10.000 | 5.0000 | 50.00",
            "Data1 | 1. | 101 | Faina | kg | 4.000 | 1.5000 | 6.00",
            "GroupFooter3 | Total: | 02/03/2014 | Total materii+materiale: | 4.000 | 6.00"},
            lines.Where(Function(l) l.StartsWith("--") OrElse l.StartsWith("Group") AndAlso Not l.StartsWith("GroupFooter2") OrElse l.StartsWith("Data1")).ToArray())
        ' Per product: materials, SAN, SOM, PEN, ACC, salaries, direct cost, BEN, CHGEN, then
        ' direct cost again, company cost, price before VAT, price with VAT, VAT.
        Assert.Equal({
            "5.43 | 25.00 | 10.00 | 50.00 | 15.00 | 100.00 | 105.43 | 30.00 | 20.00 | 105.43 | 125.43 | 155.43 | 184.96 | 29.53",
            "12.50 | 3.00 | 5.00 | 10.00 | 2.00 | 20.00 | 32.50 | 6.00 | 4.00 | 32.50 | 36.50 | 42.50 | 46.32 | 3.82",
            "6.00 | 3.00 | 1.00 | 2.00 | 4.00 | 10.00 | 16.00 | 6.00 | 5.00 | 16.00 | 21.00 | 27.00 | 32.13 | 5.13"},
            lines.Where(Function(l) l.StartsWith("GroupFooter2")).Select(Function(l) l.Substring(l.LastIndexOf("% | ") + 4)).ToArray())
        Assert.Contains("PageFooter1 | pagina 2 din 2 | (c) Firma Demo S.R.L.   www.firmademo.example", lines)
    End Sub
End Class
