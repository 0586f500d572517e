''' <summary>
''' 053 Lista_persoane (employee list) through RunReport's entry, on tests/data/053, under the
''' Romanian culture the report reads its "31/12/9998" leaving-date literal by: Popescu has no
''' leaving, contract, suspension or insurance end (year 9998) and a base function; Ionescu has
''' all of them and no base function.
''' </summary>
Public Class Report053Tests
    <Fact>
    Public Sub NumbersTheRowsAndBlanksTheYear9998EndDates()
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Dim lines As String()
        Try
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("ro-RO")
            lines = ReportRunner.Lines("053", "Lista_persoane", "persoane.xml", "var_cf=RO123", "wRTitle=Lista salariati")
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        Assert.Equal({
            "Data1 | 1. | 12 | Popescu Ion | Sediu | 1800101123456 | Contabil | 01/01/1980 | 01/03/2015 | Nedeterminat | 4 500,5000 | 9  /  2 | 8 | 2 | DA | CIM 5/2015 | 03/01/2015",
            "Data1 | 2. | 7 | Ionescu Ana | Magazin | 2900512123456 | Vanzator | 12/05/1990 | 14.06.2024 00:00:00 | 15/06/2023 | Determinat | 3 000,0000 | 1  /  0 | 4 | 0 | NU | CIM 8/2023 | 06/14/2024 00:00:00 | 02/01/2024 00:00:00 | 06/15/2023 | 06/14/2024 00:00:00"},
            lines.Where(Function(l) l.StartsWith("Data1")).ToArray())
        Assert.Contains("ReportTitle1 | Cod fiscal : RO123 | Lista salariati", lines)
        Assert.Contains("pagina 1 din 1", lines.Last())
    End Sub
End Class
