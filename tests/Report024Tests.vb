''' <summary>
''' 024 Deviz (car-service estimate) through RunReport's entry, on tests/data/024: two materials,
''' one client material, two labour rows; the caller gives the totals and the VAT rate.
''' </summary>
Public Class Report024Tests
    ''' <summary>
    ''' Each test gets the same totals and VAT rate; only wVizMatC, the client-material switch,
    ''' changes.
    ''' </summary>
    Private Shared Function Lines(ByVal vizMatC As String) As String()
        Return ReportRunner.Lines("024", "Deviz", "deviz.xml",
                                  "varBeldeDorSubsol=Deviz emis de Service", "wTOTb=23.77", "wTOTm=90", "wCotaTVA=24", "wTOTb_CUTVA=29.47", "wVizMatC=" & vizMatC)
    End Function

    <Fact>
    Public Sub PrintsMaterialsLabourTotalsVatAndTheCallersFooter()
        Dim all As String() = Lines("True")
        ' The material rows print in the order 8, then 7. Quantities and prices are summed (5.00,
        ' 11.26), but the material value total shows 23.77 from wTOTb, although the rows add up to
        ' 3.76 + 20.00 = 23.76.
        Assert.Equal({
            "Data1 | 8 | Filtru | 3.00 | 1.26 | 3.76",
            "Data1 | 7 | Ulei | 2.00 | 10.00 | 20.00",
            "GroupFooter1 | TOTAL  MATERIALE: | 5.00 | 11.26 | 23.77",
            "DataBand2 | Anvelopa | 4.00 | /////////////////// | ///////////////////",
            "DataBand1 | 1 | Schimb ulei | 1.50 | 40.00 | 60.00",
            "DataBand1 | 2 | Diagnoza | 0.50 | 60.00 | 30.00",
            "GroupFooterBand1 | TOTAL  MANOPERA: | 2.00 | 100.00 | 90.00"},
            all.Where(Function(l) l.StartsWith("Data") OrElse l.StartsWith("GroupFooter1") OrElse l.StartsWith("GroupFooterBand1")).ToArray())
        ' 113.77 is 23.77 + 90; VAT at 24% is 27.3048, shown as 27.30; and 141.07 = 113.77 +
        ' 27.30.
        Assert.Contains(all, Function(l) l.StartsWith("ReportSummary1") AndAlso l.Contains("| 113.77 | 27.30 | 141.07 |"))
        Assert.Contains("PageFooter1 | pagina 1/1 | Deviz emis de Service", all)
    End Sub

    <Fact>
    Public Sub ClientMaterialsHideWhenTheCallerSaysSo()
        Dim all As String() = Lines("False")
        ' With the switch off, the client-material header, rows and footer all disappear, while
        ' the labour rows still print.
        Assert.DoesNotContain(all, Function(l) l.StartsWith("GroupHeaderBand3") OrElse l.StartsWith("DataBand2") OrElse l.StartsWith("GroupFooterBand2"))
        Assert.Contains(all, Function(l) l.StartsWith("DataBand1 | 1 | Schimb ulei"))
    End Sub
End Class
