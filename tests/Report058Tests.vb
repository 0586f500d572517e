''' <summary>
''' 058 Servicii_medicale (per-doctor summary of services) through RunReport's entry, on
''' tests/data/058: three doctors given out of name order, Marin with every amount zero; the 13
''' column captions come from tcol's row.
''' </summary>
Public Class Report058Tests
    <Fact>
    Public Sub ListsDoctorsByNameWithoutTheirZeroCellsAndTotalsEveryColumn()
        Dim lines As String() = ReportRunner.Lines("058", "Servicii_medicale", "servicii.xml", "vPer=03.2024")
        Assert.Equal({
            "PageHeaderBand1 | Nume medic | Col1 | Col2 | Col3 | Col4 | Col5 | Col6 | Col7 | Col8 | Col9 | Col10 | Col11 | Col12 | Col13",
            "Data1 | Albu Ana | 200 | 30 | 5 | 2",
            "Data1 | Marin Dan",
            "Data1 | Popescu Ion | 100 | 51 | 10 | 1",
            "ReportSummaryBand1 | TOTAL | 300 | 30 | 51 | 0 | 0 | 0 | 0 | 0 | 10 | 5 | 0 | 0 | 3"},
            lines.Where(Function(l) l.StartsWith("PageHeaderBand1") OrElse l.StartsWith("Data1") OrElse l.StartsWith("ReportSummaryBand1")).ToArray())
        Assert.Contains("ReportTitleBand1 | CENTRALIZATOR PRESTATII MEDICI 03.2024", lines)
    End Sub
End Class
