''' <summary>
''' 043 Lista_iesire_folosinta (fixed assets taken out of use) through RunReport's entry, on
''' tests/data/043: three assets given out of order; two values round (9.999 and 0.004).
''' </summary>
Public Class Report043Tests
    <Fact>
    Public Sub ListsAssetsByNameAndStoreWithRoundedValuesAndTheirTotal()
        Dim lines As String() = ReportRunner.Lines("043", "Lista_iesire_folosinta", "iesiri.xml")
        Assert.Equal({
            "Data1 | 1. | 1001 | Birou | Sediu | 10/02/2023 | 1 | 1,250.50",
            "Data1 | 2. | 1202 | Scaun | Depozit | 11/30/2023 | 2 | 0.00",
            "Data1 | 3. | 1203 | Scaun | Sediu | 11/30/2023 | 3 | 10.00",
            "ReportSummaryBand1 | (3) | 1,260.50"},
            lines.Where(Function(l) l.StartsWith("Data1") OrElse l.StartsWith("ReportSummaryBand1")).ToArray())
    End Sub
End Class
