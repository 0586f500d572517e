''' <summary>
''' 071 Lista_facturi (e-Transport printout with a QR code) through RunReport's entry, on
''' tests/data/071: two goods lines.
''' </summary>
Public Class Report071Tests
    <Fact>
    Public Sub PrintsTheTransportDataTheQrCodeAndTheNumberedGoodsLines()
        Dim lines As String() = ReportRunner.Lines("071", "Lista_facturi", "tr.xml", "pUIT=8K2M7RT4QW", "pQr=UIT:8K2M7RT4QW", "pMas=B123ABC", "pIdx=4242", "pLocI=Bucuresti", "pLocD=Cluj", "wSftExp=Gestiune v1")
        Dim title As String() = lines(1).Split({" | "}, StringSplitOptions.None)
        Assert.Equal("ReportTitleBand1", title(0))
        Assert.Contains("Nr.masina: B123ABC", title)
        Assert.Contains("Index transmitere: 4242", title)
        Assert.Equal({"UIT:", "8K2M7RT4QW", "UIT:8K2M7RT4QW"}, title.SkipWhile(Function(t) t <> "UIT:").Take(3).ToArray())
        Assert.Equal({"Bucuresti", "Cluj"}, title.SkipWhile(Function(t) t <> "Bucuresti").Take(2).ToArray())
        ' Row: no., goods, purpose, code, quantity, gross, net, value excluding VAT.
        Assert.Equal({
            "DataBand1 | 1. | Ciment | Vanzare | 25232900 | 1234.500 | 1300.000 | 1234.500 | 4567.80",
            "DataBand1 | 2. | Var | Vanzare | 25221000 | 20.000 | 410.250 | 400.000 | 300.00",
            "PageFooterBand1 | pagina 1 din 1 | Gestiune v1"}, lines.Skip(2).ToArray())
    End Sub
End Class
