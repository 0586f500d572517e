''' <summary>
''' 009 Chitanta (cash-desk payment or receipt order) through RunReport's entry, on
''' tests/data/009: copy 1 holds orders 15 (POZ 2) and 14 (POZ 1), copy 2 order 15 again. The
''' caller's table carries POZ, which the report sorts on.
''' </summary>
Public Class Report009Tests
    Private Shared Function Bands(ByVal varTip As String) As String()()
        Return ReportRunner.Lines("009", "Chitanta", "wtbl.xml", "varTip=" & varTip, "wAmPrimitDela=Ionescu Ana").Skip(1).Select(Function(l) l.Split({" | "}, StringSplitOptions.None)).ToArray()
    End Function

    <Fact>
    Public Sub PrintsOnePaymentOrderPerRowAndCopyInPozOrder()
        Dim all As String()() = Bands("0")
        Assert.Equal({"GroupHeaderBand1", "Data1", "Data1", "GroupHeaderBand1", "Data1"}, all.Select(Function(b) b(0)).ToArray())
        Assert.Equal({"14", "15", "15"}, all.Where(Function(b) b(0) = "Data1").Select(Function(b) b(b.Length - 4)).ToArray())
        Dim first As String() = all(1)
        For Each text As String In {"DISPOZITIE DE PLATA CATRE CASIERIE", "Scopul platii :", "Platit suma de :", "Popa Dan", "XT", "654321", "11/03/2014", "50.00", "sofer", "decont"}
            Assert.Contains(text, first)
        Next
        Assert.Contains("1 234 567.50", all(2))
        Assert.Contains("1,234,567.50", all(2))
    End Sub

    <Fact>
    Public Sub ReceiptTakesReceiptWordingAndLeavesOutTheBeneficiaryBlock()
        Dim first As String() = Bands("1")(1)
        For Each text As String In {"DISPOZITIE INCASARE DE LA CASIERIE", "Scopul incasarii :", "Incasat suma de :"}
            Assert.Contains(text, first)
        Next
        Assert.DoesNotContain("Popa Dan", first)
        Assert.DoesNotContain("Am primit suma de :", first)
    End Sub
End Class
