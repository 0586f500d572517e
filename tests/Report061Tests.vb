''' <summary>
''' 061 Etichete (price labels) through RunReport's entry, on tests/data/061: Cafea has ALES = 0 and
''' Ceai INCLUS = 0, so the filter drops both.
''' </summary>
Public Class Report061Tests
    Private Shared Function Labels(ParamArray vars As String()) As String()
        Return ReportRunner.Lines("061", "Etichete", "tbl.xml", vars).Where(Function(l) l.StartsWith("DataBand1")).ToArray()
    End Function

    <Fact>
    Public Sub OneLabelPerSelectedIncludedRowWithThePriceSplitIntoLeiAndBaniAndItsBarCode()
        Assert.Equal({
            "DataBand1 | Ciocolata | Id:P1 | UM: | PRET: | TVA: | Lot 4 | buc | 9 | 12. | % | 5941234567890 | 05",
            "DataBand1 | Apa | Id:P3 | UM: | PRET: | TVA: | Promo | l | 19 | 3. | % | 5940000000024 | 50",
            "DataBand1 | Paine | Id:P5 | UM: | PRET: | TVA: | buc | 9 | 7. | % | 5940000000048 | 00"}, Labels("wcuCB=1"))
    End Sub

    <Fact>
    Public Sub WcuCBZeroLeavesTheBarCodeOff()
        Assert.Equal("DataBand1 | Ciocolata | Id:P1 | UM: | PRET: | TVA: | Lot 4 | buc | 9 | 12. | % | 05", Labels()(0))
    End Sub
End Class
