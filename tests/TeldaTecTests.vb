''' <summary>
''' TeldaTec's wizard as a user runs it, through MainForm's own buttons, links, grid and handlers
''' (TeldaTecAjutor starts the window and answers its modal windows).
''' </summary>
Public Class TeldaTecTests
    <Fact>
    Public Sub PornesteLaPasul0CuDirectoareleSiListele()
        Ruleaza(Sub(f, d)
                    ' The output folder exists as soon as the window has started.
                    Assert.True(System.IO.Directory.Exists(Iesire))
                    Assert.Equal(0, f.PasCurent)
                    Assert.Equal(0, f.WizardTabControl.SelectedIndex)
                    Assert.Equal("Aplicatia Salarii PRISAVIK este pregatita pentru procesarea unui fisier F2.", f.PasCurentLabel.Text)
                    ' The checkbox mirrors the saved TineMinte setting.
                    Assert.Equal(TeldaTec.My.MySettings.Default.TineMinte, f.TineMinteSetariCheckBox.Checked)
                    Assert.Equal({"RON", "EUR", "USD"}, f.ValutaConventieComboBox.Items.Cast(Of String))
                    Assert.Equal(12, f.LunaComboBox.Items.Count)
                    ' The month list is zero-based, so today's month is at index Month − 1, while
                    ' day and year are matched as text.
                    Assert.Equal(Now.Month - 1, f.LunaComboBox.SelectedIndex)
                    Assert.Equal(CStr(Now.Day), f.ZiuaComboBox.Text)
                    Assert.Equal(CStr(Now.Year), f.AnulComboBox.Text)
                    ' The commission choices are compared as numbers, so the items' type does not
                    ' matter.
                    Assert.Equal({0.0, 0.1, 0.2}, f.ComisionRetragereComboBox.Items.Cast(Of Object).Select(Function(o) CDbl(o)))
                    ' Starting the program opens no modal window.
                    Assert.Empty(d.Vazute)
                End Sub)
    End Sub

    <Fact>
    Public Sub Pasul1CompleteazaIdulConventieiSiPreiaValuta()
        Ruleaza(Sub(f, d)
                    f.InainteButton.PerformClick()
                    ' The id is typed short, and Next pads it to six digits: 42 becomes 000042,
                    ' both in the box and in the convention.
                    f.idConventieComboBox.Text = "42"
                    f.ValutaConventieComboBox.SelectedItem = "EUR"
                    f.InainteButton.PerformClick()
                    Assert.Equal("000042", f.idConventieComboBox.Text)
                    Assert.Equal("000042", f.Conventie.IdConventie)
                    Assert.Equal("EUR", f.Conventie.Valuta)
                    Assert.Equal(2, f.PasCurent)
                End Sub)
    End Sub

    <Fact>
    Public Sub Pasul1RefuzaUnIdInvalid()
        Ruleaza(Sub(f, d)
                    f.InainteButton.PerformClick()
                    ' An id of 0 is refused with one error window, and the wizard stays on step 1.
                    f.idConventieComboBox.Text = "0"
                    f.InainteButton.PerformClick()
                    Assert.Equal(1, f.PasCurent)
                    Assert.StartsWith("Eroare: ID-ul conventiei nu este valid !", Assert.Single(d.Vazute))
                End Sub)
    End Sub

    <Fact>
    Public Sub Pasul2DecodeazaSiCitesteFisierulF2()
        Ruleaza(Sub(f, d)
                    PanaLaPasul2(f)
                    ' Next from step 2 with the default first mode reads the sample F2 file into
                    ' the grid.
                    f.InainteButton.PerformClick()
                    Assert.Equal(3, f.PasCurent)
                    Assert.Equal(Mostra, f.FisierF2Curent.FisierIntrare)
                    ' Columns 0 to 2 hold IBAN, CNP and name for each row.
                    Dim randuri = f.ViramenteDataGridView.Rows.Cast(Of System.Windows.Forms.DataGridViewRow).Select(Function(r) r.Cells(0).Value & "|" & r.Cells(1).Value & "|" & r.Cells(2).Value)
                    Assert.Equal({"RO27BRDE441SV11111111100|1800101000011|POPESCU ION", "RO21BRDE441SV22222222200|2850202000022|IONESCU ANA", "RO15BRDE441SV33333333300|1900303000033|GEORGESCU DAN"}, randuri)
                    Assert.Equal("3", f.NumarSalariatiTextBox.Text)
                    Assert.Empty(d.Vazute)
                End Sub)
    End Sub

    <Fact>
    Public Sub Pasul2CuMaiMulteFisiereF2UtilizatorulAlegeUnul()
        ' Ruleaza gets two F2 files, Mostra and Ales, so step 2 cannot pick one alone and opens
        ' the chooser.
        Const Ales As String = "F2_20240316_000042_2.dat"
        Ruleaza(Sub(f, d)
                    PanaLaPasul2(f)
                    d.Raspuns = Function(w)
                                    Dim arbore = CType(w.Controls.Find("FisiereF2TreeView", True)(0), System.Windows.Forms.TreeView)
                                    ' The chooser's tree lists the files under its first root
                                    ' node, keyed by file name.
                                    arbore.SelectedNode = arbore.Nodes(0).Nodes(Ales)
                                    CType(w.Controls.Find("SelectareButton", True)(0), System.Windows.Forms.Button).PerformClick()
                                    Return System.Windows.Forms.DialogResult.None
                                End Function
                    f.InainteButton.PerformClick()
                    ' The chooser is the only window shown before the read.
                    Assert.Equal("Selectie fisier F2: ", Assert.Single(d.Vazute))
                    Assert.Equal(Ales, f.FisierF2Curent.FisierIntrare)
                    Assert.Equal(3, f.PasCurent)
                    Assert.Equal(3, f.ViramenteDataGridView.Rows.Count)
                End Sub, Mostra, Ales)
    End Sub

    <Fact>
    Public Sub Pasul3SumeleTotalulSiComisionul()
        Ruleaza(Sub(f, d)
                    PanaLaPasul3(f)
                    Suma(f, 0, "1500.50")
                    ' 999.999 is rounded to two decimals, 1,000.00, so the total is 1,500.50 +
                    ' 1,000.00 = 2,500.50 over two transfers.
                    Suma(f, 1, "999.999")
                    Assert.Equal("2,500.50 RON", f.TotalFisierTextBox.Text)
                    Assert.Equal("2", f.NumarViramenteTextBox.Text)
                    f.ComisionRetragereCheckBox.Checked = True
                    ' The 0.1 commission is a percent of the total: 2,500.50 × 0.1 / 100 = 2.50,
                    ' added for a grand total of 2,503.00.
                    f.ComisionRetragereComboBox.Text = "0.1"
                    Assert.Equal("2.50 RON", f.TotalComisioaneRetragereTextBox.Text)
                    Assert.Equal("2,503.00 RON", f.TotalFisierTextBox.Text)
                    f.InainteButton.PerformClick()
                    Assert.Equal(4, f.PasCurent)
                    Assert.Empty(d.Vazute)
                End Sub)
    End Sub

    ' The total must be above 0 and at most 500,000,000.
    <Fact>
    Public Sub Pasul3RefuzaTotalulZeroSiPesteLimita()
        Ruleaza(Sub(f, d)
                    PanaLaPasul3(f)
                    ' The first Next, with every amount at 0, is refused.
                    f.InainteButton.PerformClick()
                    Suma(f, 0, "500000000")
                    ' 500,000,000 + 0.01 passes the limit by one cent; once the second row is 0
                    ' again, the total equals the limit and is accepted.
                    Suma(f, 1, "0.01")
                    f.InainteButton.PerformClick()
                    Assert.Equal(3, f.PasCurent)
                    Assert.Equal(2, d.Vazute.Count)
                    Assert.StartsWith("Eroare sume: Totalul sumelor introduse pana in prezent este 0.", d.Vazute(0))
                    Assert.StartsWith("Eroare sume: Totalul sumelor introduse pana in prezent depaseste limita", d.Vazute(1))
                    Suma(f, 1, "0")
                    f.InainteButton.PerformClick()
                    Assert.Equal(4, f.PasCurent)
                End Sub)
    End Sub

    <Fact>
    Public Sub Pasul4DataPlatii()
        Ruleaza(Sub(f, d)
                    PanaLaPasul3(f)
                    Suma(f, 0, "100")
                    f.InainteButton.PerformClick()
                    ' The expected date is computed with the library helper before the link is
                    ' clicked.
                    Dim urmatoarea As Date = RaldeNor.Sistem.Data.PrimaZiSaptamanaViitoare()
                    Clic(f.PrimaZiSaptViitoareLinkLabel)
                    Assert.Equal({urmatoarea.Day, urmatoarea.Month, urmatoarea.Year}, {f.ZiuaComboBox.SelectedIndex + 1, f.LunaComboBox.SelectedIndex + 1, CInt(f.AnulComboBox.Text)})
                    Clic(f.DataDeAziLinkLabel)
                    Assert.Equal({Now.Day, Now.Month}, {f.ZiuaComboBox.SelectedIndex + 1, f.LunaComboBox.SelectedIndex + 1})

                    ' Index 11 is December and day index 20 is the 21st, so the confirmation reads
                    ' 21 Decembrie of the current year.
                    f.LunaComboBox.SelectedIndex = 11
                    f.ZiuaComboBox.SelectedIndex = 20
                    ' No to the date confirmation keeps the wizard on step 4.
                    d.Raspuns = Function(w) System.Windows.Forms.DialogResult.No
                    f.InainteButton.PerformClick()
                    Assert.Equal(4, f.PasCurent)
                    Assert.StartsWith("Confirmare data: Data selectata pentru realizarea viramentelor este : " & vbCrLf & f.NumeZiLabel.Text & ", 21 Decembrie " & Now.Year & ".", d.Vazute(0))
                    d.Raspuns = Function(w) System.Windows.Forms.DialogResult.Yes
                    f.InainteButton.PerformClick()
                    ' The chosen date is stored as day, month and year digits: 21, 12 and the
                    ' year.
                    Assert.Equal("2112" & An, f.FisierF2Curent.DataZiLunaAn)
                    Assert.Equal(5, f.PasCurent)
                End Sub)
    End Sub

    ' 999.999 is rounded to 1000.00 (it was coded as 9991.00); the third account, at 0, has no
    ' line.
    <Fact>
    Public Sub Pasul5ScrieFisierulDatCodatSiCopiaInClar()
        Ruleaza(Sub(f, d)
                    ' With the debug box ticked, step 5 also writes the plain lines to
                    ' salbrd_debug.txt, which must equal the decoded DAT file.
                    f.GenereazaFisierDebugCheckBox.Checked = True
                    PanaLaPasul5(f, d)
                    Assert.Equal(5, f.PasCurent)
                    ' A header line, then one line per account above 0 with the 24-character IBAN
                    ' and a 13-digit amount in cents, then a trailer holding the total
                    ' 0000000250050, that is 2,500.50.
                    Dim asteptat = "000000000000042RON1" & An & "12210000042" & vbLf &
                                   "RO27BRDE441SV111111111000000000150050" & vbLf &
                                   "RO21BRDE441SV222222222000000000100000" & vbLf &
                                   "000000000000042" & "0000000250050" & "1" & An & "1221"
                    Assert.Equal(asteptat, Decodat(System.IO.Path.Combine(Iesire, "00000042.dat")))
                    Assert.Equal(asteptat, System.IO.File.ReadAllText(System.IO.Path.Combine(Iesire, "salbrd_debug.txt")))
                    Assert.Equal({"Confirmare data"}, d.Vazute.Select(Function(v) v.Split(":"c)(0)))
                End Sub)
    End Sub

    <Fact>
    Public Sub Pasul6VerificaFisierulSiScrieRaportul()
        Ruleaza(Sub(f, d)
                    PanaLaPasul5(f, d)
                    f.InainteButton.PerformClick()
                    Assert.Equal(6, f.PasCurent)
                    ' The total read back from the DAT file for step 6 is 1,500.50 + 1,000.00.
                    Assert.Equal(2500.5, f.SumaFisier)

                    ' The entered total is one cent short, so the label reports a mismatch and the
                    ' finish button stays hidden.
                    f.VerificareTotalSumeTextBox.Text = "2500.49"
                    f.VerificareZiuaTextBox.Text = "21"
                    f.VerificareLunaTextBox.Text = "12"
                    f.VerificareAnTextBox.Text = An
                    f.VerificareValutaComboBox.SelectedItem = "RON"
                    Asteapta(Function() f.VerificareTotalSumeLabel.Text = "SUMA TOTALA nu corespunde cu cea din fisier !")
                    Assert.False(f.FinalizareProceduraButton.Visible)
                    f.VerificareTotalSumeTextBox.Text = "2500.50"
                    ' The label and the button are polled with Asteapta rather than asserted at
                    ' once.
                    Asteapta(Function() f.FinalizareProceduraButton.Visible)
                    ' A name longer than the 40-character column is written whole, without padding.
                    f.FisierF2Curent.Element("RO21BRDE441SV22222222200").Nume = "IONESCU ANA MARIA CONSTANTINESCU POPOVICIU"

                    d.Raspuns = Function(w)
                                    ' Throwing Oprit from the answer to the closing "Terminat"
                                    ' message stops the click there; the reads below show the
                                    ' report is already written.
                                    If w.Text = "Terminat" Then Throw New Oprit()
                                    Return System.Windows.Forms.DialogResult.OK
                                End Function
                    Assert.Throws(Of Oprit)(Sub() f.FinalizareProceduraButton.PerformClick())
                    ' The report's name joins the convention id and the payment date.
                    Dim raport = System.IO.File.ReadAllLines(System.IO.Path.Combine(Iesire, "viramente 000042 din 2112" & An & ".txt"))
                    Assert.Contains("                     Societatea : Firma Test", raport)
                    ' A name shorter than the column is padded to 40 characters (11 letters plus
                    ' 29 spaces) and followed by the amount in a 15-character field.
                    Assert.Contains("RO27BRDE441SV11111111100" & vbTab & "1800101000011" & vbTab & "POPESCU ION" & Space(29) & "       1,500.50", raport)
                    Assert.Contains("RO21BRDE441SV22222222200" & vbTab & "2850202000022" & vbTab & "IONESCU ANA MARIA CONSTANTINESCU POPOVICIU" & "       1,000.00", raport)
                    ' The account at 0 does not appear in the report.
                    Assert.DoesNotContain(raport, Function(l) l.Contains("GEORGESCU"))
                    Assert.Contains("Total sume virate in carduri = 2,500.50 RON", raport)
                    Assert.StartsWith("Terminat: Procedura a fost finalizata cu succes.", d.Vazute.Last())
                End Sub)
    End Sub

    ' The plain lines of step 5 and the DAT file decoded back for the check go to temporary files,
    ' which are deleted once used.
    <Fact>
    Public Sub Pasul5Si6FisiereleTemporareNuRaman()
        Ruleaza(Sub(f, d)
                    PanaLaPasul5(f, d)
                    ' xAgent.Fisier names step 5's temporary plain file, which must not exist
                    ' after step 5.
                    Assert.False(System.IO.File.Exists(f.xAgent.Fisier))
                    f.InainteButton.PerformClick()
                    Assert.Equal(6, f.PasCurent)
                    ' The decoded working copy used by step 6's check is deleted as well.
                    Assert.False(System.IO.File.Exists(f.FisierF2Curent.FisierLucru))
                End Sub)
    End Sub

    <Fact>
    Public Sub InapoiIntrerupereSiInchidereCuConfirmare()
        Ruleaza(Sub(f, d)
                    PanaLaPasul3(f)
                    Suma(f, 0, "100")
                    d.Raspuns = Function(w) System.Windows.Forms.DialogResult.No
                    ' Back from step 3 with an amount set asks first: No stays on step 3, and Yes
                    ' goes to step 2.
                    f.InapoiButton.PerformClick()
                    Assert.Equal(3, f.PasCurent)
                    d.Raspuns = Function(w) System.Windows.Forms.DialogResult.Yes
                    f.InapoiButton.PerformClick()
                    Assert.Equal(2, f.PasCurent)
                    Assert.Equal({"Reveniti?", "Reveniti?"}, d.Vazute.Select(Function(v) v.Split(":"c)(0)))

                    ' The user interrupts the reading of the F2 file: the wizard stays on step 2.
                    f.BeginInvoke(New Action(Sub() Clic(f.IntrerupeLinkLabel)))
                    ' BeginInvoke queued the link click, so it runs only once Next is under way;
                    ' Anulare records that the read was interrupted.
                    f.InainteButton.PerformClick()
                    Assert.True(f.Anulare)
                    Assert.Equal(2, f.PasCurent)

                    d.Raspuns = Function(w) System.Windows.Forms.DialogResult.No
                    ' No to the exit confirmation keeps the window open.
                    f.IesireButton.PerformClick()
                    Assert.Equal("Inchid program: Doriti intradevar sa inchideti programul ?", d.Vazute.Last())
                    Assert.True(f.Visible)
                End Sub)
    End Sub
End Class
