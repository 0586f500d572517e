''' <summary>
''' 056 Report (register of fixed-asset inventory numbers) through RunReport's entry, on
''' tests/data/056: three assets, the inventory numbers printed through their number format.
''' </summary>
Public Class Report056Tests
    <Fact>
    Public Sub ListsOneRowPerAssetUnderTheTitleAndCountsThePages()
        Dim lines As String() = ReportRunner.Lines("056", "Report", "nrinv.xml", "var_densoc=SC Test SRL", "var_CF=RO123", "var_perioada=2024")
        Assert.Equal({
            "ReportTitle1 | RO123 | SC Test SRL | REGISTRUL NUMERELOR DE INVENTAR | 2024",
            "Data1 | 1001 | 2.1.7.1 | Strung | Atelier",
            "Data1 | 1002 | 2.2.9 | Autoturism | Sediu | casat",
            "Data1 | 20 | 3.1.1 | Birou | Sediu",
            "PageFooter1 | pagina 1 din 1 | (c) Northwind Labs  www.northwind.example"},
            lines.Where(Function(l) Not l.StartsWith("--") AndAlso Not l.StartsWith("PageHeader1")).ToArray())
    End Sub
End Class
