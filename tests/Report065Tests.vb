''' <summary>
''' 065 Registru_casa_extrase (goods movement register) through RunReport's entry, on
''' tests/data/065: three documents on 1 March (a receipt valued by its NIR amount), a payment on 2
''' March that takes the balance below zero, and an April receipt outside the period; opening
''' balance 100.
''' </summary>
Public Class Report065Tests
    Private Shared Function Lines(ParamArray fields As String()) As String()
        Return ReportRunner.Lines("065", "Registru_casa_extrase", "wtbl.xml", {"varData1=2014-03-01", "varData2=2014-03-31", "wSoldTot=100", "var_densoc=Contoso", "wSemnat1=Casier"}.Concat(fields).ToArray())
    End Function

    <Fact>
    Public Sub ListsThePeriodsDocumentsByDayWithTheRunningBalanceAndTheTotals()
        Dim body As String() = Lines().SkipWhile(Function(l) Not l.StartsWith("PageHeader2")).TakeWhile(Function(l) Not l.StartsWith("PageFooter1")).ToArray()
        Assert.Equal({
            "PageHeader2 | Sold precedent | 100.00",
            "Data1 | NIR | N1 | 01/03/2014 | Furnizor Beta       ,FC : F100  " & New Date(2014, 2, 28).ToShortDateString() & " | marfa | 80.00 | 0.00",
            "Data1 | CHIT | C1 | 01/03/2014 | Client Alfa | incasare | 50.00 | 0.00",
            "Data1 | DISP | D1 | 01/03/2014 | Ionescu Ana | avans | 0.00 | 30.00",
            "GroupFooter1 | Sold : | 01/03/2014 | 200.00 | Total rulaj : | 130.00 | 30.00",
            "Data1 | DISP | D2 | 02/03/2014 | Proprietar | plata chirie | 0.00 | 250.00",
            "GroupFooter1 | Sold : | 02/03/2014 | -50.00 | Total rulaj : | 0.00 | 250.00",
            "ReportSummary1 | TOTAL GENERAL | 130.00 | 280.00",
            "ReportSummary2 | Casier"}, body)
    End Sub

    <Fact>
    Public Sub NewPagePerDayPutsEachDaysHeaderWithItsOpeningBalanceAndTheSignersOnItsOwnPage()
        Dim all As String() = Lines("var_NewPageGrp=1")
        Assert.DoesNotContain(all, Function(l) l.StartsWith("ReportTitle1") OrElse l.StartsWith("PageHeader") OrElse l.StartsWith("ReportSummary"))
        Dim days As String() = all.Where(Function(l) l.StartsWith("--") OrElse l.StartsWith("GroupHeader1") OrElse l.StartsWith("GroupFooter1")).Take(6).ToArray()
        Assert.Equal({"-- page 1 --", "-- page 2 --"}, {days(0), days(3)})
        Assert.Contains("| Contoso |", days(1))
        Assert.Contains("| 100.00 |", days(1))
        Assert.Equal("GroupFooter1 | Casier | Sold : | 01/03/2014 | 200.00 | Total rulaj : | 130.00 | 30.00", days(2))
        Assert.Contains("| 200.00 |", days(4))
        Assert.Contains("| 02/03/2014 |", days(4))
        Assert.StartsWith("PageFooter1 | pagina 2/2 |", all.Last())
    End Sub

    <Fact>
    Public Sub APaymentTakesFromTheBalanceWhatItsColumnShowsWhateverItsNirAmount()
        ' plata_nir.xml: one payment of 40 whose SUMA_NIR is 45.
        Dim all As String() = ReportRunner.Lines("065", "Registru_casa_extrase", "plata_nir.xml", "varData1=2014-03-01", "varData2=2014-03-31", "wSoldTot=100")
        Assert.Contains("GroupFooter1 | Sold : | 03/03/2014 | 60.00 | Total rulaj : | 0.00 | 40.00", all)
    End Sub
End Class
