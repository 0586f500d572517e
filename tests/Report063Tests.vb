''' <summary>
''' 063 Lista_vanzari (top sales chart) through RunReport's entry, on tests/data/063: three products,
''' already in the caller's order.
''' </summary>
Public Class Report063Tests
    <Fact>
    Public Sub ChartsEachProductAgainstItsSortValueInTheCallersOrderUnderTheTitle()
        Dim lines As String() = ReportRunner.Lines("063", "Lista_vanzari", "vnz.xml", "wTipLista=valoric", "var_d1=01.03.2014", "var_d2=31.03.2014", "var_densoc=Contoso", "var_cf=RO123")
        Assert.Equal({
            "-- page 1 --",
            "ReportTitle1 | Contoso | Cod fiscal : RO123 | Top vanzari valoric perioada  01.03.2014 - 31.03.2014",
            "Page1 | Cafea: 1200; Ciocolata: 750.5; Apa: 315",
            "PageFooter1 | pagina 1 din 1 | (c) Contoso S.R.L.   www.contoso.example"}, lines)
    End Sub
End Class
