''' <summary>
''' 013 Chitanta (cash receipts) through RunReport's entry, on tests/data/013: copy (EXEMPLAR) 1
''' holds receipts 101 and 102 (POZ 1 and 2, listed in reverse), 102 cancelled; copy 2 holds 101.
''' </summary>
Public Class Report013Tests
    <Fact>
    Public Sub PrintsOneReceiptARowByCopyAndPositionMarkingTheCancelledOne()
        ' One file serves as both the logo and the stamp image, so the path must lead to an
        ' existing file.
        Dim logo As String = ReportRunner.DataPath("013", "logo.png")
        Dim all As String() = ReportRunner.Lines("013", "Chitanta", "chitante.xml",
            "var_cf=RO123", "wDela1=Ion Pop", "wCapSoc=1234.5", "wLogoImg=" & logo, "wImgStampila=" & logo)
        ' The band name is the text before the first space; Skip(1) drops the first line.
        Assert.Equal({"GroupHeaderBand1", "Data1", "Data1", "GroupHeaderBand1", "Data1"}, all.Skip(1).Select(Function(l) l.Split(" "c)(0)).ToArray())
        Dim receipts As String() = all.Where(Function(l) l.StartsWith("Data1")).ToArray()
        ' receipts(0) is receipt 101, because POZ 1 sorts first even though it is listed second;
        ' the capital 1234.5 prints as 1234.50.
        Assert.Contains("| RO123 | CH | 1234.50 | nr. | 101 |", receipts(0))
        Assert.Contains("| 1 500.00 | Ion Pop |", receipts(0))
        Assert.Contains("| 10/03/2014 |", receipts(0))
        Assert.DoesNotContain("ANULATA", receipts(0))
        Assert.Contains("| 102 |", receipts(1))
        Assert.Contains("| 20.50 |", receipts(1))
        Assert.Contains("| ANULATA |", receipts(1))
        ' Copy 2 repeats receipt 101, uncancelled.
        Assert.Contains("| 101 |", receipts(2))
        Assert.DoesNotContain("ANULATA", receipts(2))
    End Sub
End Class
