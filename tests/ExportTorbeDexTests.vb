''' <summary>
''' Checks that the typed ExportTorbeDex set keeps its three tables' rows through XML. Filled builds
''' one row in each of INTRARI, CONSUMURI and SAFT, and AssertSame compares a chosen subset of their
''' columns with those values, so the two round-trip tests share one fixture and one check. The
''' tests cover DataSet XML, XmlSerializer with the tables' schema providers, and null columns read
''' back as DBNull.
''' </summary>
Public Class ExportTorbeDexTests
    ''' <summary>
    ''' A fixed date keeps the date comparisons exact; the INTRARI row also stores it plus one day
    ''' as DATA_NIR.
    ''' </summary>
    Private Shared ReadOnly Zi As New Date(2024, 3, 15)

    Private Shared Function Filled() As ExportTorbeDex
        Dim ds As New ExportTorbeDex()
        ds.INTRARI.AddINTRARIRow(2024, 3, "F-17", Zi, 1, 119D, "401", 100D, "371", 19D, "4426", "RO123", 30, 19D, 2, True, "marfa", "G1", 9000000001L, Zi.AddDays(1), 119.5D, 100.5D, 19.1D, "1800101123456")
        ds.CONSUMURI.AddCONSUMURIRow(2024, 3, "607", "371", 55.25D, Zi, "consum", 4)
        ' The Nothing passed here leaves this SAFT row's CNP_AVANS null, which the null test
        ' relies on.
        ds.SAFT.AddSAFTRow(2024, 3, "F-18", Zi, 2, 238D, "401", 200D, "371", 38D, "4426", "RO456", 15, 19D, 2, False, "import", "G2", 7L, Zi, 238D, 200D, 38D, Nothing, "EUR", 4.9745D, 2.5D, 80D, "surub M6", "buc", "73181595", "301101")
        Return ds
    End Function

    Private Shared Sub AssertSame(ds As ExportTorbeDex)
        Assert.Equal(1, ds.INTRARI.Count)
        Dim i As ExportTorbeDex.INTRARIRow = ds.INTRARI(0)
        Assert.Equal("F-17", i.NR_FACTURA)
        Assert.Equal(Zi, i.DATA_FACTURA)
        Assert.True(i.TAXARE_INVERSA)
        Assert.Equal(9000000001L, i.NR_NIR)
        Assert.Equal(Zi.AddDays(1), i.DATA_NIR)
        Assert.Equal(119.5D, i.SUMA_NIR)
        Assert.Equal(100.5D, i.BAZA_NIR)
        Assert.Equal(19.1D, i.TVA_NIR)
        Assert.Equal("1800101123456", i.CNP_AVANS)
        Dim c As ExportTorbeDex.CONSUMURIRow = ds.CONSUMURI(0)
        Assert.Equal(Tuple.Create("607", "371", 55.25D, Zi, "consum", 4), Tuple.Create(c.CONTB, c.CONTC, c.SUMA, c.DATA, c.EXPLICATII, c.TIP_OPERATIE))
        Dim s As ExportTorbeDex.SAFTRow = ds.SAFT(0)
        Assert.Equal(Tuple.Create("F-18", 238D, "EUR", 4.9745D, 2.5D, 80D, "surub M6"), Tuple.Create(s.NR_FACTURA, s.SUMA_FACTURA, s.MONEDA, s.CURS, s.PRET_UNITAR, s.CANTITATE, s.DENUMIRE_ARTICOL))
        Assert.Equal(Tuple.Create("buc", "73181595", "301101", 7L), Tuple.Create(s.UM, s.COD_NC8, s.TAX_CODE, s.NR_NIR))
    End Sub

    <Fact>
    Public Sub RowsComeBackFromXml()
        Dim buf As New IO.MemoryStream()
        Filled().WriteXml(buf)
        ' Writing leaves the stream at its end; without the rewind ReadXml would find nothing to
        ' load.
        buf.Position = 0
        Dim back As New ExportTorbeDex()
        back.ReadXml(buf)
        AssertSame(back)
    End Sub

    <Fact>
    Public Sub ServiceSerialisesTheSetAndItsTables()
        Dim ser As New Xml.Serialization.XmlSerializer(GetType(ExportTorbeDex))
        Dim buf As New IO.MemoryStream()
        ser.Serialize(buf, Filled())
        buf.Position = 0
        AssertSame(CType(ser.Deserialize(buf), ExportTorbeDex))
        ' A service describes each table type it hands on through the table's schema provider;
        ' all three add the one schema of the set.
        Dim schemas As New Xml.Schema.XmlSchemaSet()
        ExportTorbeDex.INTRARIDataTable.GetTypedTableSchema(schemas)
        ExportTorbeDex.CONSUMURIDataTable.GetTypedTableSchema(schemas)
        ExportTorbeDex.SAFTDataTable.GetTypedTableSchema(schemas)
        Assert.Equal(1, schemas.Count)
        Dim ds As New DataSet()
        For Each x As Xml.Schema.XmlSchema In schemas.Schemas()
            Dim sw As New IO.StringWriter()
            x.Write(sw)
            ds.ReadXmlSchema(New IO.StringReader(sw.ToString()))
        Next
        ' Reading the schema into a plain DataSet shows it keeps column types and order:
        ' CONSUMURI's eight columns match the eight values Filled passes, and index 31 is the last
        ' of the 32 SAFT values, TAX_CODE.
        Assert.Equal(GetType(Long), ds.Tables("INTRARI").Columns("NR_NIR").DataType)
        Assert.Equal(8, ds.Tables("CONSUMURI").Columns.Count)
        Assert.Equal("TAX_CODE", ds.Tables("SAFT").Columns(31).ColumnName)
    End Sub

    <Fact>
    Public Sub NullColumnRaisesTypedErrorAfterXml()
        Dim src As ExportTorbeDex = Filled()
        ' DataSet XML writes a null column by leaving its element out, so ReadXml brings SUMA back
        ' as DBNull.
        src.CONSUMURI(0).SetSUMANull()
        Dim buf As New IO.MemoryStream()
        src.WriteXml(buf)
        buf.Position = 0
        Dim back As New ExportTorbeDex()
        back.ReadXml(buf)
        Dim s As ExportTorbeDex.SAFTRow = back.SAFT(0)
        Assert.True(s.IsCNP_AVANSNull())
        Assert.False(s.IsMONEDANull())
        ' The typed getter throws StrongTypingException on a null column, so callers test with the
        ' matching Is...Null method first.
        Assert.Throws(Of StrongTypingException)(Function() s.CNP_AVANS)
        Dim c As ExportTorbeDex.CONSUMURIRow = back.CONSUMURI(0)
        Assert.True(c.IsSUMANull())
        Assert.Throws(Of StrongTypingException)(Function() c.SUMA)
    End Sub
End Class
