''' <summary>
''' 017 Lista_Cl_Fr (client list with expiry dates) through RunReport's entry, on tests/data/017:
''' only Popescu has a SARB value; Georgescu's row has no SARB element at all.
''' </summary>
Public Class Report017Tests
    <Fact>
    Public Sub ListsNumberedClientsWithExpiryDatesAndTheBirthdayLineOnlyWhereSarbIsSet()
        Dim lines As String() = ReportRunner.Lines("017", "Lista_Cl_Fr", "clienti.xml", "varTit=Expirari ITP", "var_densoc=Contoso", "var_cf=RO123")
        Assert.StartsWith("ReportTitle1 | Contoso | RO123 | Expirari ITP | ", lines(1))
        Assert.Equal({
            "Data1 | 1. | 12 | Popescu Ion | Sarbatorit in Sf. Ion ! | Brasov | 0722111222 | B-12-ABC Logan | 05/04/2013",
            "Data1 | 2. | 1250 | Ionescu Maria | Sacele | 0744333444 | BV-07-XYZ Golf | 20/05/2013",
            "Data1 | 3. | 7 | Georgescu Dan | Codlea | 0755666777 | CV-01-DAN Octavia | 30/06/2013",
            "PageFooter1 | pagina 1 din 1 | (c) Sample Company S.R.L.   www.sample-company.example"}, lines.Skip(3).ToArray())
    End Sub
End Class
