''' <summary>
''' 016 Lista_vanzari (recipe list) through RunReport's entry, on tests/data/016: product Paine 12
''' has three components, Drojdie not chosen (ALES = 0); product Covrig 15 has one.
''' </summary>
Public Class Report016Tests
    <Fact>
    Public Sub ListsTheChosenComponentsOfEachProduct()
        Dim all As String() = ReportRunner.Lines("016", "Lista_vanzari", "retete.xml", "var_cf=RO123")
        Assert.Equal({
            "GroupHeader3 | Produs  : | 15 | Covrig | UM | Cantitate | Masura: | 10.000 | buc",
            "Data1 | 1. | 101 | Faina | kg | 1.200",
            "GroupHeader3 | Produs  : | 12 | Paine | UM | Cantitate | Masura: | 1.000 | buc",
            "Data1 | 1. | 101 | Faina | kg | 0.500",
            "Data1 | 2. | 103 | Sare | g | 8.250"},
            all.Where(Function(l) l.StartsWith("GroupHeader3") OrElse l.StartsWith("Data1")).ToArray())
        Assert.Contains(all, Function(l) l.StartsWith("ReportTitle1 |") AndAlso l.Contains("| Cod fiscal : RO123 | LISTA RETETE |"))
        Assert.Contains("PageFooter1 | pagina 1/1 | (c) Contoso Systems  www.contoso.example", all)
    End Sub
End Class
