''' <summary>
''' 036 Report (materials consumption voucher) through RunReport's entry, on tests/data/036:
''' document 12 with two materials (one line value 1.25 x 0.5), document 13 with one.
''' </summary>
Public Class Report036Tests
    <Fact>
    Public Sub PrintsOneVoucherPerDocumentWithRoundedLineValuesAndTheirTotal()
        ' Dropping page lines and page markers leaves a header, the rows and a footer for each
        ' voucher: seven lines for the two documents.
        Dim lines As String() = ReportRunner.Lines("036", "Report", "bon.xml", "var_densoc=Contoso", "val_lblDenLuc=Loc").Where(Function(l) Not l.StartsWith("Page") AndAlso Not l.StartsWith("--")).ToArray()
        Assert.Equal(7, lines.Length)
        Assert.Contains("| NUMAR DOCUMENT | 12 |", lines(0))
        Assert.Contains("| 03/04/2024 |", lines(0))
        Assert.Contains("| Loc: | COD PRIMITOR | CANTITATE ELIBERATA | 7 | Atelier |", lines(0))
        Assert.StartsWith("Data1 | 1. | P1 | Ciment saci 40 kg | 3.000 | buc | 20.50 | 61.50 |", lines(1))
        ' 0.5 x 1.25 = 0.625 prints as 0.62.
        Assert.StartsWith("Data1 | 2. | P2 | Surub | 0.500 | kg | 1.25 | 0.62 |", lines(2))
        ' The voucher total is 61.50 + 0.62 = 62.12.
        Assert.Equal("GroupFooter1 | DATA SI SEMNATURA | SEF COMPARTIMENT | GESTIONAR | TOTAL VALOARE | 62.12 | PRIMITOR", lines(3))
        Assert.Contains("| NUMAR DOCUMENT | 13 |", lines(4))
        ' Document 13's header carries its own recipient, 9 Santier.
        Assert.Contains("| 9 | Santier |", lines(4))
        Assert.StartsWith("Data1 | 1. | P3 | Vopsea alba | 2.000 | l | 15.00 | 30.00 |", lines(5))
        Assert.Equal("GroupFooter1 | DATA SI SEMNATURA | SEF COMPARTIMENT | GESTIONAR | TOTAL VALOARE | 30.00 | PRIMITOR", lines(6))
    End Sub
End Class
