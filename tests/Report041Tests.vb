''' <summary>
''' 041 StatCO (holiday-pay statement) through RunReport's entry, on tests/data/041: two
''' employees; the Somaj column (header Text32, cells Text36) is left off for years after 2017.
''' </summary>
Public Class Report041Tests
    ''' <summary>
    ''' Keeps only the page-header line and the data rows. Index 0 is the column header and the
    ''' employees follow. The Somaj rate and the CASS/CAS captions are passed in so the header text
    ''' can be checked.
    ''' </summary>
    Private Shared Function Lines(ByVal an As String) As String()
        Return ReportRunner.Lines("041", "StatCO", "co.xml", "var_an=" & an, "var_pr_som=0.5", "txtSan=CASS", "txtPens=CAS").Where(Function(l) l.StartsWith("Data1") OrElse l.StartsWith("PageHeaderBand1")).ToArray()
    End Function

    <Fact>
    Public Sub PrintsOneNumberedRowPerEmployeeWithFormattedDatesAndAmounts()
        Dim rows As String() = Lines("2017")
        ' The header shows the var_pr_som value as "Som. 0.5%", and the txtSan and txtPens values
        ' as column captions.
        Assert.Contains("| Som. 0.5% | CASS | CAS |", rows(0))
        ' Popescu's last amount prints with a space grouping the thousands (1 199), while the
        ' other amounts print ungrouped.
        Assert.Equal({
            "Data1 | 1. | 12 | Popescu Ion | 01/07/2024 | 10/07/2024 | 8 | 250 | 0 | 5000 | 5100 | 5000 | 5250.5 | 22 | 21 | 20 | 245.5000 | 2064 | 100 | 516 | 206 | 10 | 1332 | 0 | 1332 | 133 | 0 | 1 199 | 1.",
            "Data1 | 2. | 7 | Ionescu Ana | 15/07/2024 | 19/07/2024 | 5 | 0 | 200 | 4000 | 4000 | 4200 | 3990 | 21 | 20 | 22 | 190.0000 | 950 | 0 | 237.5 | 95 | 5 | 617.5 | 300 | 317.5 | 32 | 50 | 536 | 2."}, rows.Skip(1).ToArray())
    End Sub

    <Fact>
    Public Sub AfterTwentySeventeenTheSomajHeaderAndCellsAreLeftOff()
        Dim rows As String() = Lines("2018")
        Assert.DoesNotContain("Som.", rows(0))
        ' In 2017 the row reads 206 | 10 | 1332, so dropping the Somaj cell of 10 leaves 206 and
        ' 1332 side by side; likewise Ionescu's 95 | 5 | 617.5 becomes 95 | 617.5.
        Assert.Contains("| 206 | 1332 |", rows(1))
        Assert.Contains("| 95 | 617.5 |", rows(2))
    End Sub
End Class
