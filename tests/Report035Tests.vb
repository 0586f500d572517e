''' <summary>
''' 035 Report (sick-leave list for the health-insurance house) through RunReport's entry, on
''' tests/data/035: two employees with their medical certificates.
''' </summary>
Public Class Report035Tests
    <Fact>
    Public Sub ListsNumberedCertificatesForTheMonthAndTheCounty()
        Dim lines As String() = ReportRunner.Lines("035", "Report", "concedii.xml", "var_luna=3", "var_an=2024", "var_casaasig=Cluj", "wSemnat1=Director")
        Assert.EndsWith("| Cluj | Conform Ordin nr. 430/2010 ,Art. 81, Alin. 6 | luna : 3 - 2024", lines(1))
        Assert.Equal({
            "Data1 | 1. | Pop Ion | 1800101080011 | Dr. Ionescu | CCMAG | 1234567 | Spitalul Judetean",
            "Data1 | 2. | Vasile Ana | 2850505080022 | Dr. Marin | CCMAH | 7654321 | CMI Dr. Marin",
            "ReportSummary1 | Director",
            "PageFooter1 | pagina 1 din 1 | (c) Contoso S.R.L.          www.contoso.example"}, lines.Skip(3).ToArray())
    End Sub
End Class
