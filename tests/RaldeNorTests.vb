''' <summary>
''' The rules of 073_RaldeNor that TeldaTec rests on: convention id and IBAN checks, the F2/DAT
''' file coder, the import of a salary text file and the DAT file the agent builds.
''' </summary>
Public Class RaldeNorTests
    Private Shared ReadOnly Date073 As String = System.IO.Path.Combine(AppContext.BaseDirectory, "..", "..", "..", "data", "073")
    Private Const Inactiv As RaldeNor.Import.Procesare.Stare = RaldeNor.Import.Procesare.Stare.Inactiv

    Private Shared Sub Asteapta(ByVal conditie As Func(Of Boolean))
        Assert.True(System.Threading.SpinWait.SpinUntil(conditie, 20000), "the worker thread did not finish")
    End Sub

    <Fact>
    Public Sub IdConventieSeCompleteazaLaSaseCifre()
        Assert.Equal("000123", RaldeNor.Conventie.Validari.validareIdConventie("123"))
        Assert.Equal("", RaldeNor.Conventie.Validari.validareIdConventie("12a"))
        Assert.Equal("", RaldeNor.Conventie.Validari.validareIdConventie("000000"))
    End Sub

    <Fact>
    Public Sub IbanValidCereCifreDeControlLungimeSiBanca()
        Dim lungime = RaldeNor.Conventie.Validari.Iban.LungimiIban.Romania
        Assert.True(RaldeNor.Conventie.Validari.validareContIBan("RO75BRDE441SV12345678900", lungime, True))
        Assert.False(RaldeNor.Conventie.Validari.validareContIBan("RO76BRDE441SV12345678900", lungime, True))
        Assert.False(RaldeNor.Conventie.Validari.validareContIBan("RO75BRDE441SV1234567890", lungime, True))
        Assert.False(RaldeNor.Conventie.Validari.validareContIBan("RO34RNCB0082044123450001", lungime, True))
        Assert.True(RaldeNor.Conventie.Validari.validareContIBan("RO34RNCB0082044123450001", lungime, False))
    End Sub

    ' A DAT line (the digits 8 and 9 code to 0x83 and 0x93) is coded, then decoded back with a
    ' 0x10 byte among the coded ones; both files are exactly two chunks long.
    <Fact>
    Public Sub CriptorCodeazaSiDecodeazaFisierul()
        Dim linie As String = "RO75BRDE441SV123456789000000000123450" & vbLf
        Dim clar As Byte() = System.Text.Encoding.ASCII.GetBytes(linie)
        Dim codat As Byte() = Inversat(clar)
        Dim fisClar As String = System.IO.Path.GetTempFileName()
        Dim fisCodat As String = System.IO.Path.GetTempFileName()
        Dim fisDecodat As String = System.IO.Path.GetTempFileName()
        System.IO.File.WriteAllBytes(fisClar, clar)

        Using f As New System.Windows.Forms.Form
            Dim criptor As New RaldeNor.Conventie.FisierF2.Criptor(fisClar, fisCodat, 19, f)
            criptor.Start(RaldeNor.Conventie.FisierF2.Criptor.Tip.Criptare)
            Asteapta(Function() criptor.StareDecodor = Inactiv)
            Assert.Equal(codat, System.IO.File.ReadAllBytes(fisCodat))

            System.IO.File.WriteAllBytes(fisCodat, codat.Take(20).Concat({CByte(&H10)}).Concat(codat.Skip(20)).ToArray())
            criptor = New RaldeNor.Conventie.FisierF2.Criptor(fisCodat, fisDecodat, 13, f)
            criptor.Start(RaldeNor.Conventie.FisierF2.Criptor.Tip.Decriptare)
            Asteapta(Function() criptor.StareDecodor = Inactiv)
            Assert.Equal(clar, System.IO.File.ReadAllBytes(fisDecodat))
        End Using
        System.IO.File.Delete(fisClar) : System.IO.File.Delete(fisCodat) : System.IO.File.Delete(fisDecodat)
    End Sub

    ' An empty file codes to an empty file.
    <Fact>
    Public Sub CriptorCodeazaUnFisierGol()
        Dim fisClar As String = System.IO.Path.GetTempFileName()
        Dim fisCodat As String = System.IO.Path.GetTempFileName()
        Using f As New System.Windows.Forms.Form
            Dim criptor As New RaldeNor.Conventie.FisierF2.Criptor(fisClar, fisCodat, 19, f)
            criptor.Start(RaldeNor.Conventie.FisierF2.Criptor.Tip.Criptare)
            Asteapta(Function() criptor.StareDecodor = Inactiv)
            Assert.Empty(System.IO.File.ReadAllBytes(fisCodat))
        End Using
        System.IO.File.Delete(fisClar) : System.IO.File.Delete(fisCodat)
    End Sub

    <Fact>
    Public Sub FisierTextCitesteSalariileSiIgnoraContulInvalid()
        Using f As New System.Windows.Forms.Form
            Dim fisier As New RaldeNor.Import.FisierText(System.IO.Path.Combine(Date073, "salarii.txt"), f, RaldeNor.Import.Model.TipImport.FisierText, "|", True)
            Asteapta(Function() fisier.Status = Inactiv)
            Assert.Null(fisier.getLastError())

            Dim continut As RaldeNor.Import.Data = fisier.StructuraDate
            Assert.Equal({"RO75BRDE441SV12345678900", "RO28BRDE441SV98765432100"}, continut.Continut.Select(Function(c) c.ContIban))
            Assert.Equal({1234.5, 100.0}, continut.Continut.Select(Function(c) CDbl(c.Suma)))
            Dim eroare As RaldeNor.Import.EroareImportDate = Assert.Single(continut.EroriImport)
            Assert.Equal(RaldeNor.Import.EroareImportDate.TipMesajEroare.ContInvalid, eroare.TipEroare)
            Assert.Equal(2, eroare.NumarLinieEroare)
            ' The file is closed once read.
            System.IO.File.Open(fisier.Fisier, System.IO.FileMode.Open, System.IO.FileAccess.Read, System.IO.FileShare.None).Dispose()
        End Using
    End Sub

    ' A missing file is recorded as such among the import errors, not as a failure of the reader.
    <Fact>
    Public Sub FisierTextLipsaEsteEroareaFisierInexistent()
        Using f As New System.Windows.Forms.Form
            Dim fisier As New RaldeNor.Import.FisierText(System.IO.Path.Combine(Date073, "lipsa.txt"), f, RaldeNor.Import.Model.TipImport.FisierText, "|", True)
            Asteapta(Function() fisier.Status = Inactiv)
            Assert.Null(fisier.getLastError())
            Assert.Equal(RaldeNor.Import.EroareImportDate.TipMesajEroare.FisierInexistent, Assert.Single(fisier.StructuraDate.EroriImport).TipEroare)
        End Using
    End Sub

    ' The F2 set is read from its file, the amounts are set as the user enters them, then the
    ' header, body and footer go into the plain DAT file the way TeldaTec joins them.
    <Fact>
    Public Sub AgentScrieAntetulLiniileSiSubsolulFisieruluiDat()
        Using f As New System.Windows.Forms.Form
            Dim f2 As New RaldeNor.Conventie.FisierF2(f)
            f2.Zi = "15" : f2.Luna = "03" : f2.An = "24"
            f2.Genereaza(New RaldeNor.Import.ImportParam(System.IO.Path.Combine(Date073, "f2.txt"), "000123"))
            Asteapta(Function() f2.StareGenerareFisier = Inactiv)
            Assert.Equal(2, f2.Elemente().Count)
            f2.Element("RO75BRDE441SV12345678900").Suma = 1234.5
            f2.Element("RO28BRDE441SV98765432100").Suma = 100

            Using agent As New RaldeNor.Agent.Agent("000123", System.IO.Path.GetTempPath(), f)
                agent.BuildHeader("000123", "RON", f2.DataAnLunaZi, f2.NumarViramente + 2)
                agent.Final.Add("Header", agent.getHeader().ToString() & vbLf)
                agent.GenereazaBody(f2)
                Asteapta(Function() agent.StatusGenerareBody = Inactiv)
                agent.BuildFooter("000123", f2)
                agent.Final.Add("Footer", agent.getFooter().ToString())
                agent.GenereazaFisierInClar()
                Asteapta(Function() agent.StatusGenerareFisier = Inactiv)

                Assert.Null(agent.Eroare)
                Assert.Equal("000000000000123RON12403150000042" & vbLf &
                             "RO75BRDE441SV123456789000000000123450" & vbLf &
                             "RO28BRDE441SV987654321000000000010000" & vbLf &
                             "00000000000012300000001334501240315",
                             System.IO.File.ReadAllText(agent.Fisier))

                ' A second run of the body on the same agent writes over the lines of the first.
                agent.GenereazaBody(f2)
                Asteapta(Function() agent.StatusGenerareBody = Inactiv)
                Assert.Equal(4, agent.Final.Count)
            End Using
        End Using
    End Sub

    ' With regional settings ignored, an amount below one written with a comma keeps its fraction.
    <Fact>
    Public Sub SumaSubUnuCuVirgulaIsiPastreazaZecimalele()
        Assert.Equal(0.5, RaldeNor.Import.Verificari.ValideazaSuma("0,50", True))
    End Sub

    ' A shorter text written over an existing file leaves nothing of the old one behind.
    <Fact>
    Public Sub ScrieFisierInlocuiesteUnFisierMaiLung()
        Dim fisier As String = System.IO.Path.GetTempFileName()
        System.IO.File.WriteAllText(fisier, "RO75BRDE441SV123456789000000000123450")
        Assert.Null(RaldeNor.Sistem.Fisiere.ScrieFisier(fisier, "RO28"))
        Assert.Equal("RO28", System.IO.File.ReadAllText(fisier))
        System.IO.File.Delete(fisier)
    End Sub

    ' A valid IBAN whose country length is not 24 passes the mod-97 test.
    <Fact>
    Public Sub IbanValidDeAltaLungimeEsteAcceptat()
        Assert.True(RaldeNor.Conventie.Validari.validareContIBan("DE89370400440532013000", RaldeNor.Conventie.Validari.Iban.LungimiIban.Germania, False))
    End Sub

    ' An amount that IsNumeric accepts but Double.TryParse rejects is invalid (NaN), not 0.
    <Fact>
    Public Sub SumaCuMonedaEsteInvalidaNuZero()
        Dim cultura = System.Threading.Thread.CurrentThread.CurrentCulture
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("ro-RO")
        Try
            Assert.True(Double.IsNaN(RaldeNor.Import.Verificari.ValideazaSuma("100 RON", False)))
        Finally
            System.Threading.Thread.CurrentThread.CurrentCulture = cultura
        End Try
    End Sub
End Class
