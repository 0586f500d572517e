''' <summary>
''' 074 Lista_facturi (invoice status list) through RunReport's entry, on tests/data/074: three
''' invoices of 5 March (Delta has ORD 0 and no status) and one of 1 March; Beta's status starts
''' with "B2", Gama's is a bare "B2".
''' </summary>
Public Class Report074Tests
    <Fact>
    Public Sub ListsInvoicesNewestFirstWithTheirStatusAndTheGrandTotal()
        Dim lines As String() = ReportRunner.Lines("074", "Lista_facturi", "stare.xml", "pTipPart=Client", "wSftExp=Gestiune v1")
        Assert.Equal({
            "PageHeader1 | Nr.crt. | Client | Factura | Data | Suma | Index | Stare",
            "Data1 | 1. | Delta SRL | 100 | 03/05/2024 | 50.00 | 5004",
            "Data1 | 2. | Gama SRL | 099 | 03/05/2024 | 300.25 | 5003 | B2",
            "Data1 | 3. | Beta SRL | 102 | 03/05/2024 | 200.00 | 5002 | B2 respinsa",
            "Data1 | 4. | Alfa SA | 101 | 03/01/2024 | 1,234,567.50 | 5001 | ok",
            "ReportSummaryBand1 | TOTAL GENERAL | 1 235 117.75",
            "PageFooter1 | pagina 1 din 1 | Gestiune v1"}, lines.Skip(2).ToArray())
    End Sub

    ''' <summary>The status colour is not in the text export, so this reads the printed status texts.</summary>
    <Fact>
    Public Sub OnlyAStatusLongerThanB2ThatStartsWithB2PrintsRed()
        Dim report As Stimulsoft.Report.StiReport = CType(Activator.CreateInstance(System.Reflection.Assembly.Load("Reports074").GetType("Reports.Lista_facturi")), Stimulsoft.Report.StiReport)
        Dim data As New System.Data.DataSet()
        data.ReadXml(ReportRunner.DataPath("074", "stare.xml"))
        report.RegData(data)
        report.Render()
        Dim red As String() = report.RenderedPages(0).GetComponents().OfType(Of Stimulsoft.Report.Components.StiText)().
            Where(Function(t) t.Name = "Text60" AndAlso CType(t.TextBrush, Stimulsoft.Base.Drawing.StiSolidBrush).Color = System.Drawing.Color.Red).
            Select(Function(t) t.TextValue).ToArray()
        Assert.Equal({" B2 respinsa "}, red)
    End Sub
End Class
