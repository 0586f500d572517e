''' <summary>
''' 022 Report (employer's certificate for unemployment benefit) through RunReport's entry, on
''' tests/data/022: three months of one employee, given out of order.
''' </summary>
Public Class Report022Tests
    <Fact>
    Public Sub PrintsTheEmployeeFromTheFirstRowAndTheMonthsNewestFirstOverTwoPages()
        Dim lines As String() = ReportRunner.Lines("022", "Report", "adev.xml", "var_densoc=Contoso", "var_cf=RO123", "wCAEN=4711")
        ' Splitting on the cell separator lets the loop check each value as a whole cell, in any
        ' order.
        Dim title As String() = lines(1).Split({" | "}, StringSplitOptions.None)
        Assert.Equal("ReportTitle1", title(0))
        For Each value As String In {"Contoso", "RO123", "4711", "Popescu Ion", "1800101080011", "BV", "123456"}
            Assert.Contains(value, title)
        Next
        ' Months come newest first (2/2020, 1/2020, 12/2019), whatever their order in the data.
        ' Amounts use a space as thousands separator, and the third month closes page 1.
        Assert.Equal({
            "Data1 | 1. | 2 | 2020 | 3 250 | 3 100",
            "Data1 | 2. | 1 | 2020 | 3 200 | 3 050",
            "Data1 | 3. | 12 | 2019 | 3 000 | 3 000",
            "PageFooter1 | pagina 1 din 2 | (c) Northwind Apps          www.northwindapps.example",
            "-- page 2 --"}, lines.Skip(3).Take(5).ToArray())
        ' Page 2 ends with a different footer band that carries the same text.
        Assert.Equal("PageFooterBand1 | pagina 2 din 2 | (c) Northwind Apps          www.northwindapps.example", lines.Last())
    End Sub
End Class
