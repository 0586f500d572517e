''' <summary>
''' The rest of TeldaTec as a user runs it: step 2's import modes, the amounts grid's context menu,
''' the options, the log and the other windows (TeldaTecAjutor starts the window and answers its
''' modal windows; a file dialog is answered with the name set on the program's dialog).
''' </summary>
Public Class TeldaTecModesMenuAndWindowsTests
    ' A valid PRISAVIK account that is not in the sample convention; its last character is not 0.
    Private Const Strain As String = "RO68BRDE441SV44444444405"

    Private Shared Function Grila(ByVal f As TeldaTec.MainForm) As String()
        ' Reads column 3 of every grid row as it is displayed, so amounts come back with a
        ' thousands separator and two decimals, e.g. 1500.5 shows as "1,500.50"; rows keep grid
        ' order.
        Return f.ViramenteDataGridView.Rows.Cast(Of System.Windows.Forms.DataGridViewRow).Select(Function(r) CStr(r.Cells(3).FormattedValue)).ToArray()
    End Function

    Private Shared Function Ignorate(ByVal f As TeldaTec.MainForm) As String()
        ' Turns each record set aside from the F2 file into IBAN|amount|reason, so a whole list
        ' can be checked with one Assert.Equal; the amount is joined as stored, e.g. 200 rather
        ' than 200.00.
        Return f.FisierF2Curent.ElementeIgnorate.Select(Function(i) i.IBan & "|" & i.Suma & "|" & i.MotivToString).ToArray()
    End Function

    Private Shared Function TextLog() As String
        ' The log window is the My.Forms default instance, so its text holds every message logged
        ' during the run.
        Return TeldaTec.My.MyProject.Forms.Log.LogRichTextBox.Text
    End Function

    Private Shared Sub ScrieIntrare(ByVal nume As String, ByVal ParamArray linii As String())
        ' Lines are joined with CRLF and a CRLF also follows the last one, so ScrieIntrare(nume,
        ' "") leaves a file holding only a line break.
        System.IO.File.WriteAllText(System.IO.Path.Combine(Intrare, nume), String.Join(vbCrLf, linii) & vbCrLf)
    End Sub

    ''' <summary>Answers a file dialog (the name is already set on it) with its Open or Save button.</summary>
    Private Shared Function ApasaOpenSave(ByVal w As System.Windows.Forms.Form) As System.Windows.Forms.DialogResult
        ' First throws when the window has neither an Open nor a Save button, so a window of
        ' another kind fails the test; None is returned after the click, as in the other answers
        ' that press a button themselves.
        w.Controls.OfType(Of System.Windows.Forms.Button).First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
        Return System.Windows.Forms.DialogResult.None
    End Function

    ''' <summary>Step 2 with the given mode chosen instead of the first, then Next.</summary>
    Private Shared Sub Importa(ByVal f As TeldaTec.MainForm, ByVal optiune As RaldeNor.SelectionButton)
        PanaLaPasul2(f)
        ' Option 1 is unset before the requested option is set, so only the chosen mode is on when
        ' Next is pressed.
        f.Optiune1SelectionButton.Valoare = False
        optiune.Valoare = True
        f.InainteButton.PerformClick()
    End Sub

    ' Option 3: Intrare\salarii.txt, IBAN|Suma. The account not in the convention is listed in the
    ' ignored records' window.
    <Fact>
    Public Sub Pasul2ImportaSalariiTxtSiListeazaContulIgnorat()
        Ruleaza(Sub(f, d)
                    ' The first and third accounts are in the sample convention, but Strain is
                    ' not, so its 200 must be set aside rather than put in the grid.
                    ScrieIntrare("salarii.txt", "RO27BRDE441SV11111111100|1500.50", Strain & "|200", "RO21BRDE441SV22222222200|999.99")
                    Importa(f, f.Optiune3SelectionButton)
                    Assert.Equal(3, f.PasCurent)
                    ' The grid keeps the convention's three rows: the first gets 1,500.50, the
                    ' second 999.99 and the third, absent from the file, stays 0.00; the total is
                    ' 1,500.50 + 999.99 = 2,500.49.
                    Assert.Equal({"1,500.50", "999.99", "0.00"}, Grila(f))
                    Assert.Equal("2,500.49 RON", f.TotalFisierTextBox.Text)
                    Dim randuri As String() = Nothing
                    ' The answer reads the ignored-records grid while that window is open; randuri
                    ' stays Nothing if the window is never shown, which fails the comparison
                    ' below.
                    d.Raspuns = Function(w)
                                    Dim g = CType(w, TeldaTec.InregistrariIgnorate).IgnorateDataGridView
                                    ' All cells of a row are joined with |, so empty cells show as
                                    ' back-to-back separators, like the two between the IBAN and
                                    ' 200.00 below.
                                    randuri = g.Rows.Cast(Of System.Windows.Forms.DataGridViewRow).Select(Function(r) String.Join("|", r.Cells.Cast(Of System.Windows.Forms.DataGridViewCell).Select(Function(c) c.FormattedValue))).ToArray()
                                    Return System.Windows.Forms.DialogResult.OK
                                End Function
                    Clic(f.IbanuriIgnorate2LinkLabel)
                    Assert.Equal({Strain & "|||200.00|Iban inexistent in conventie"}, randuri)
                End Sub)
    End Sub

    ' Option 5: the delimiter picked in SelectareDelimitator. An account twice in the file stops the
    ' import unless the settings allow doubles; then its amounts add up.
    <Fact>
    Public Sub Pasul2DelimitatorAlesSiConturiDublate()
        Ruleaza(Sub(f, d)
                    ScrieIntrare("salarii.txt", "RO27BRDE441SV11111111100;1500.50", "RO21BRDE441SV22222222200;10", "RO21BRDE441SV22222222200;5.5")
                    ' The delimiter window is answered by choosing entry 2 of its list, which has
                    ' to split the file's ';'-separated fields, and pressing its own Select
                    ' button.
                    d.Raspuns = Function(w)
                                    CType(w.Controls.Find("DelimitatorComboBox", True)(0), System.Windows.Forms.ComboBox).SelectedIndex = 2
                                    CType(w.Controls.Find("SelectareButton", True)(0), System.Windows.Forms.Button).PerformClick()
                                    Return System.Windows.Forms.DialogResult.None
                                End Function
                    Importa(f, f.Optiune5SelectionButton)
                    ' With doubles not allowed, the repeated second account stops the import at
                    ' step 2, and only the log says why.
                    Assert.Equal(2, f.PasCurent)
                    Assert.Contains("Contul RO21BRDE441SV22222222200 apare de mai multe ori in fisier.", TextLog())
                    ' The box is unticked again in Finally, so the permission does not carry over
                    ' when an assertion below fails.
                    Try
                        f.PermiteDubluriCheckBox.Checked = True
                        ' Next is pressed again with the same mode still chosen; now the repeated
                        ' account's amounts add up: 10 + 5.5 = 15.50.
                        f.InainteButton.PerformClick()
                        Assert.Equal(3, f.PasCurent)
                        Assert.Equal({"1,500.50", "15.50", "0.00"}, Grila(f))
                    Finally
                        f.PermiteDubluriCheckBox.Checked = False
                    End Try
                End Sub)
    End Sub

    ' Option 6: the amounts of the DAT file last sent for the convention, Iesire\00000042.dat. An
    ' amount starts after the 24-character IBAN (the account ending in 5 was read as 500000000200).
    ' The file is decoded into a temporary file, which is deleted once its amounts are read.
    <Fact>
    Public Sub Pasul2SumeleDinUltimulFisierDat()
        Ruleaza(Sub(f, d)
                    ' An amount line is the 24-character IBAN followed by 13 digits with two
                    ' implied decimals, so 0000000150050 is 1,500.50 and 0000000020000 is 200; the
                    ' first and last lines carry no amount.
                    Dim clar = "antet" & vbLf & "RO27BRDE441SV111111111000000000150050" & vbLf & Strain & "0000000020000" & vbLf & "subsol"
                    ' The file is stored through Inversat, so option 6 has to decode it into the
                    ' temporary file checked below before it finds the amounts.
                    System.IO.File.WriteAllBytes(System.IO.Path.Combine(Iesire, "00000042.dat"), Inversat(System.Text.Encoding.ASCII.GetBytes(clar)))
                    Importa(f, f.Optiune6SelectionButton)
                    Assert.Equal(3, f.PasCurent)
                    ' Only the first account is in the convention, so the grid gets 1,500.50 and
                    ' Strain's 200 goes to the ignored records with its reason.
                    Assert.Equal({"1,500.50", "0.00", "0.00"}, Grila(f))
                    Assert.Equal({Strain & "|200|Iban inexistent in conventie"}, Ignorate(f))
                    ' FisTxt.Fisier names the temporary decoded copy, which must be gone once the
                    ' amounts are in the grid.
                    Assert.False(System.IO.File.Exists(f.FisTxt.Fisier))
                End Sub)
    End Sub

    ' Option 7 (hidden in the form's designer): an EDUSAL CSV picked by the user, IBAN and amount in
    ' fields 4 and 5.
    <Fact>
    Public Sub Pasul2FisierEdusal()
        Ruleaza(Sub(f, d)
                    ' Fields are ';'-separated and quoted, with the IBAN in field 4 and the amount
                    ' in field 5; the quotes must be dropped for the account to match the first
                    ' convention row.
                    ScrieIntrare("edusal.csv", "1;""POPESCU"";""ION"";""RO27BRDE441SV11111111100"";""1500.50""")
                    ' The name is set on the program's own dialog before it opens, so the answer
                    ' only has to press Open.
                    f.DeschideCSVOpenFileDialog.FileName = System.IO.Path.Combine(Intrare, "edusal.csv")
                    d.Raspuns = AddressOf ApasaOpenSave
                    Importa(f, f.Optiune7SelectionButton)
                    Assert.Equal(3, f.PasCurent)
                    Assert.Equal({"1,500.50", "0.00", "0.00"}, Grila(f))
                End Sub)
    End Sub

    ' Option 4: Intrare\salarii.dbf is read through the Visual FoxPro ODBC driver, which this machine
    ' cannot have: the import stops at the driver with its error in the log.
    <Fact>
    Public Sub Pasul2FisierDbfSeOpresteLaDriverulOdbc()
        Ruleaza(Sub(f, d)
                    ' An empty file is enough, because the import stops at the driver before any
                    ' content is read.
                    ScrieIntrare("salarii.dbf", "")
                    Importa(f, f.Optiune4SelectionButton)
                    ' A failure at the driver leaves the wizard on step 2.
                    Assert.Equal(2, f.PasCurent)
                    Assert.Contains("Import date din fisier dbf in desfasurare.", TextLog())
                    Assert.Contains("Eroare returnata de procedura de import : ", TextLog())
                    ' This message being absent shows the file itself was found and the error came
                    ' from the driver.
                    Assert.DoesNotContain("nu a putut fi accesat", TextLog())
                End Sub)
    End Sub

    ' The menu's "save session" writes IBAN|CNP|name|amount for the amounts above 0; option 2 takes
    ' the amounts back from the file the user picks.
    <Fact>
    Public Sub SesiuneaSalvataSeRedeschideLaPasul2()
        Ruleaza(Sub(f, d)
                    Dim fisier = System.IO.Path.Combine(Intrare, "sesiune.txt")
                    PanaLaPasul3(f)
                    ' Only the second row gets an amount, so the saved session holds exactly one
                    ' line.
                    Suma(f, 1, "75")
                    f.SalveazaSesiuneaSaveFileDialog.FileName = fisier
                    d.Raspuns = AddressOf ApasaOpenSave
                    f.SalveazaSesiuneaToolStripMenuItem.PerformClick()
                    ' The export is awaited by polling the log for the file's name rather than
                    ' asserted at once.
                    Asteapta(Function() TextLog().Contains("Fisierul exportat : " & fisier))
                    ' Rows at 0 are left out, and the amount is written as entered: 75, not 75.00.
                    Assert.Equal("RO21BRDE441SV22222222200|2850202000022|IONESCU ANA|75" & vbCrLf, System.IO.File.ReadAllText(fisier))

                    ' Back from step 3 asks for confirmation; Yes returns the wizard to step 2,
                    ' where option 2 can be chosen.
                    d.Raspuns = Function(w) System.Windows.Forms.DialogResult.Yes
                    f.InapoiButton.PerformClick()
                    f.DeschideFisierOpenFileDialog.FileName = fisier
                    d.Raspuns = AddressOf ApasaOpenSave
                    f.Optiune1SelectionButton.Valoare = False
                    f.Optiune2SelectionButton.Valoare = True
                    ' Option 2 opens the picked session file and puts 75 back on the second
                    ' account, while the other rows stay at 0.00.
                    f.InainteButton.PerformClick()
                    Assert.Equal(3, f.PasCurent)
                    Assert.Equal({"0.00", "75.00", "0.00"}, Grila(f))
                End Sub)
    End Sub

    ''' <summary>
    ''' The CSV export writes every row, those at 0 included, with IBAN, CNP, name and amount each
    ''' in double quotes and the amount as entered.
    ''' </summary>
    <Fact>
    Public Sub ExportCsvCuToateSumeleIntreGhilimele()
        Ruleaza(Sub(f, d)
                    Dim fisier = System.IO.Path.Combine(Iesire, "lista.csv")
                    PanaLaPasul3(f)
                    Suma(f, 0, "10")
                    f.ExportSaveFileDialog.FileName = fisier
                    d.Raspuns = AddressOf ApasaOpenSave
                    f.ExportaInFisierToolStripMenuItem.PerformClick()
                    Asteapta(Function() TextLog().Contains("Fisierul exportat : " & fisier))
                    Assert.Equal({"""RO27BRDE441SV11111111100"",""1800101000011"",""POPESCU ION"",""10""",
                                  """RO21BRDE441SV22222222200"",""2850202000022"",""IONESCU ANA"",""0""",
                                  """RO15BRDE441SV33333333300"",""1900303000033"",""GEORGESCU DAN"",""0"""}, System.IO.File.ReadAllLines(fisier))
                End Sub)
    End Sub

    ' Subtracting more than an amount asks first, then leaves 0; adding adds to every amount.
    <Fact>
    Public Sub ScadeSiAdunaOValoareLaToateSumele()
        Ruleaza(Sub(f, d)
                    PanaLaPasul3(f)
                    ' The amounts 100 and 30 make subtracting 50 leave one row above the value and
                    ' one below it.
                    Suma(f, 0, "100")
                    Suma(f, 1, "30")
                    ' The value window gets 50 and its own Select button; any other window, here
                    ' the warning about an amount smaller than the value, is answered Yes.
                    d.Raspuns = Function(w)
                                    If TypeOf w Is TeldaTec.Valoare Then
                                        CType(w, TeldaTec.Valoare).ValoareTextBox.Text = "50"
                                        CType(w, TeldaTec.Valoare).SelectareButton.PerformClick()
                                        Return System.Windows.Forms.DialogResult.None
                                    End If
                                    Return System.Windows.Forms.DialogResult.Yes
                                End Function
                    f.ScadeDinToateOValoareToolStripMenuItem.PerformClick()
                    ' 100 − 50 = 50; 30 cannot give up 50, so after the warning it becomes 0; the
                    ' third row was already 0 and stays 0.00.
                    Assert.Equal({"50.00", "0.00", "0.00"}, Grila(f))
                    ' Each Vazute entry starts with the window's title, so the part before the
                    ' first colon shows the value window came first and the warning second.
                    Assert.Equal({"Scade valoare", "Atentie"}, d.Vazute.Select(Function(v) v.Split(":"c)(0)))
                    ' Adding reuses the same answer, so 50 is added to each row: 50 → 100, 0 → 50,
                    ' 0 → 50, for a total of 200.00 over three transfers.
                    f.AdaugaLaToateOValoareToolStripMenuItem.PerformClick()
                    Assert.Equal({"100.00", "50.00", "50.00"}, Grila(f))
                    Assert.Equal("200.00 RON", f.TotalFisierTextBox.Text)
                    Assert.Equal("3", f.NumarViramenteTextBox.Text)
                End Sub)
    End Sub

    ''' <summary>
    ''' Only rows whose amount is above 0 are listed in the valid-transfers window, in grid order,
    ''' and the window's title carries their count.
    ''' </summary>
    <Fact>
    Public Sub ViramenteleValideSuntCeleCuSumaPesteZero()
        Ruleaza(Sub(f, d)
                    PanaLaPasul3(f)
                    Suma(f, 0, "100")
                    Suma(f, 2, "7")
                    Dim randuri As String() = Nothing
                    d.Raspuns = Function(w)
                                    ' Reads the IBAN from column 0 and the formatted amount from
                                    ' column 3 of each row the window lists.
                                    randuri = CType(w, TeldaTec.Viramente).ViramenteDataGridView.Rows.Cast(Of System.Windows.Forms.DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value & "|" & r.Cells(3).FormattedValue)).ToArray()
                                    Return System.Windows.Forms.DialogResult.OK
                                End Function
                    f.AfiseazaViramenteToolStripMenuItem.PerformClick()
                    Assert.Equal({"RO27BRDE441SV11111111100|100.00", "RO15BRDE441SV33333333300|7.00"}, randuri)
                    Assert.Equal("2 viramente valide: ", d.Vazute.Single())
                End Sub)
    End Sub

    ' With no row selected, a digit typed in the list and the list's menu change nothing.
    <Fact>
    Public Sub CifraSiMeniulListeiFaraRandSelectat()
        Ruleaza(Sub(f, d)
                    PanaLaPasul3(f)
                    f.ViramenteDataGridView.ClearSelection()
                    ' OnKeyPress is protected, so reflection feeds the grid a typed '5' as if it
                    ' came from the keyboard.
                    GetType(System.Windows.Forms.Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.ViramenteDataGridView, {New System.Windows.Forms.KeyPressEventArgs("5"c)})
                    f.AfiseazaViramenteToolStripMenuItem.PerformClick()
                    ' With no row selected, the digit set no amount, and the valid-transfers
                    ' window reports a count of 0.
                    Assert.Equal({"0.00", "0.00", "0.00"}, Grila(f))
                    Assert.Equal("0 viramente valide: ", d.Vazute.Single())
                End Sub)
    End Sub

    ' Zeroing asks first; with a total of 0 it only says so.
    <Fact>
    Public Sub InitializeazaViramentele()
        Ruleaza(Sub(f, d)
                    PanaLaPasul3(f)
                    Suma(f, 0, "100")
                    d.Raspuns = Function(w) System.Windows.Forms.DialogResult.Yes
                    ' With a total above 0, the reset asks first; Yes returns every row to 0.00.
                    f.InitializeazaViramenteToolStripMenuItem.PerformClick()
                    Assert.Equal({"0.00", "0.00", "0.00"}, Grila(f))
                    Assert.Equal("0.00 RON", f.TotalFisierTextBox.Text)
                    ' The second reset finds a total of 0 and only warns, so Vazute holds the
                    ' confirmation followed by the warning.
                    f.InitializeazaViramenteToolStripMenuItem.PerformClick()
                    Assert.Equal({"Initializare viramente", "Atentie"}, d.Vazute.Select(Function(v) v.Split(":"c)(0)))
                End Sub)
    End Sub

    ''' <summary>
    ''' The three style items act as a group: clicking one sets the grid's border style and leaves
    ''' only that item ticked.
    ''' </summary>
    <Fact>
    Public Sub StilulListeiBifeazaUnSingurStil()
        Ruleaza(Sub(f, d)
                    f.DToolStripMenuItem.PerformClick()
                    Assert.Equal(System.Windows.Forms.DataGridViewCellBorderStyle.Sunken, f.ViramenteDataGridView.CellBorderStyle)
                    f.OfficeToolStripMenuItem.PerformClick()
                    Assert.Equal(System.Windows.Forms.DataGridViewCellBorderStyle.Single, f.ViramenteDataGridView.CellBorderStyle)
                    Assert.Equal({False, False, True}, {f.StandardToolStripMenuItem.Checked, f.DToolStripMenuItem.Checked, f.OfficeToolStripMenuItem.Checked})
                End Sub)
    End Sub

    ' The search window goes to the first cell holding the text, and closes when the step changes.
    <Fact>
    Public Sub CautareaGasesteRandulSiSeInchideLaSchimbareaPasului()
        Ruleaza(Sub(f, d)
                    PanaLaPasul3(f)
                    f.CautaInListaToolStripMenuItem.PerformClick()
                    Dim cautare = TeldaTec.My.MyProject.Forms.Cautare
                    Assert.True(cautare.Visible)
                    ' Typing alone starts the search; lowercase text still selects the name cell
                    ' at column 2, row 1, so matching ignores case.
                    cautare.TextCautatTextBox.Text = "ionescu"
                    Assert.True(f.ViramenteDataGridView(2, 1).Selected)
                    ' Going back from step 3 changes the step, which disposes the search window.
                    f.InapoiButton.PerformClick()
                    Assert.True(cautare.IsDisposed)
                End Sub)
    End Sub

    ' The print preview's document prints the grid's rows; three rows fit on one page.
    <Fact>
    Public Sub ListareaPrevizualizeazaRandurileGrilei()
        Ruleaza(Sub(f, d)
                    PanaLaPasul3(f)
                    Dim pagini = 0
                    d.Raspuns = Function(w)
                                    If TypeOf w Is System.Windows.Forms.PrintPreviewDialog Then
                                        Dim doc = CType(w, System.Windows.Forms.PrintPreviewDialog).Document
                                        Dim tip = GetType(System.Drawing.Printing.PrintDocument)
                                        ' OnBeginPrint and OnPrintPage are protected; calling them
                                        ' by reflection runs the document's print handlers on a
                                        ' bitmap instead of a printer.
                                        tip.GetMethod("OnBeginPrint", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(doc, {New System.Drawing.Printing.PrintEventArgs()})
                                        Dim pagina As System.Drawing.Printing.PrintPageEventArgs
                                        Do
                                            Using imagine As New System.Drawing.Bitmap(1100, 850), g = System.Drawing.Graphics.FromImage(imagine)
                                                ' Each page gets a fresh 1100×850 bitmap, with a
                                                ' 50-pixel margin on every side as the margin
                                                ' bounds.
                                                pagina = New System.Drawing.Printing.PrintPageEventArgs(g, New System.Drawing.Rectangle(50, 50, 1000, 750), New System.Drawing.Rectangle(0, 0, 1100, 850), Nothing)
                                                tip.GetMethod("OnPrintPage", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(doc, {pagina})
                                            End Using
                                            ' Pages are counted until the document reports no
                                            ' more, with a cap of 10 so a document that always
                                            ' asks for another page cannot loop forever.
                                            pagini += 1
                                        Loop While pagina.HasMorePages AndAlso pagini < 10
                                    End If
                                    Return System.Windows.Forms.DialogResult.OK
                                End Function
                    f.ListareToolStripMenuItem.PerformClick()
                    ' The preview's caption, recorded first, names the list together with the
                    ' convention's id and currency.
                    Assert.StartsWith("Salarii PRISAVIK - Lista salariati conventie 000042 Valuta : RON", d.Vazute(0))
                    ' All three rows fit, so the first page already reports that no pages follow.
                    Assert.Equal(1, pagini)
                End Sub)
    End Sub

    ' Leaving the options with a change not saved asks first; No keeps the window open, OK saves.
    <Fact>
    Public Sub OptiunileAvertizeazaLaModificariNesalvate()
        ' AscundeIntrerupe is a saved setting, so its value is kept here and written back in
        ' Finally whatever happens.
        Dim inainte = TeldaTec.My.MySettings.Default.AscundeIntrerupe
        Try
            Ruleaza(Sub(f, d)
                        Dim deschisaDupaRenunt As Boolean
                        ' Every window other than the options, here the unsaved-changes warning,
                        ' is answered No.
                        d.Raspuns = Function(w)
                                        If TypeOf w Is TeldaTec.Optiuni Then
                                            Dim o = CType(w, TeldaTec.Optiuni)
                                            ' After the tick: the warning is a window of its own.
                                            o.BeginInvoke(New Action(Sub()
                                                                         ' Flipping the box makes an unsaved change; Cancel
                                                                         ' then raises the warning, whose No keeps the
                                                                         ' options open, and Save stores the flipped value.
                                                                         o.AscundeIntrerupeCheckBox.Checked = Not inainte
                                                                         o.renuntButton.PerformClick()
                                                                         deschisaDupaRenunt = o.Visible
                                                                         o.salvezButton.PerformClick()
                                                                     End Sub))
                                            Return System.Windows.Forms.DialogResult.None
                                        End If
                                        Return System.Windows.Forms.DialogResult.No
                                    End Function
                        Clic(f.setariLinkLabel)
                        ' Vazute shows the options window, then the warning raised by Cancel.
                        Assert.Equal({"Optiuni", "Renunt"}, d.Vazute.Select(Function(v) v.Split(":"c)(0)))
                        Assert.True(deschisaDupaRenunt)
                        ' The setting now holds the flipped value, which shows that Save wrote it.
                        Assert.Equal(Not inainte, TeldaTec.My.MySettings.Default.AscundeIntrerupe)
                    End Sub)
        Finally
            ' The first value is put back and saved, so later runs find the setting unchanged.
            TeldaTec.My.MySettings.Default.AscundeIntrerupe = inainte
            TeldaTec.My.MySettings.Default.Save()
        End Try
    End Sub

    ' The log's menu: select all and copy, save to Iesire\log.txt, clear and undo the clear.
    <Fact>
    Public Sub LogulCopiazaSalveazaStergeSiReface()
        Ruleaza(Sub(f, d)
                    Dim log = TeldaTec.My.MyProject.Forms.Log
                    ' Select all comes before copy, because copy takes only the current selection.
                    log.SelecteazaTotToolStripMenuItem.PerformClick()
                    log.CopiazaToolStripMenuItem.PerformClick()
                    Assert.Contains("Programul a fost pornit.", System.Windows.Forms.Clipboard.GetText())
                    log.SalveazaToolStripMenuItem.PerformClick()
                    ' The saved log is read as UTF-16 (Encoding.Unicode) from Iesire\log.txt.
                    Assert.Contains("Programul a fost pornit.", System.IO.File.ReadAllText(System.IO.Path.Combine(Iesire, "log.txt"), System.Text.Encoding.Unicode))
                    Assert.Equal("Log salvat", d.Vazute.Single().Split(":"c)(0))
                    log.StergeLogToolStripMenuItem.PerformClick()
                    ' After clearing, the box holds the program-name line and the cleared message;
                    ' the empty third element comes from the text ending in a line break.
                    Assert.Equal({"Salarii PRISAVIK Versiune " & f.VersiuneProgram, "Caseta log curatata.", ""}, log.LogRichTextBox.Lines)
                    ' Undo brings back the text from before the clear, without the cleared
                    ' message.
                    log.RefacereToolStripMenuItem.PerformClick()
                    Assert.Contains("Programul a fost pornit.", log.LogRichTextBox.Text)
                    Assert.DoesNotContain("Caseta log curatata.", log.LogRichTextBox.Text)
                End Sub)
    End Sub

    ' About, the "why are the amounts wrong" text and the manual, which is not shipped (.chm).
    <Fact>
    Public Sub DespreProgramExplicatiaSumelorSiManualul()
        Ruleaza(Sub(f, d)
                    Dim despre As String = Nothing
                    d.Raspuns = Function(w)
                                    ' Only the About window's labels are read; every window is
                                    ' acknowledged with OK.
                                    If TypeOf w Is TeldaTec.DespreProgram Then despre = CType(w, TeldaTec.DespreProgram).NumeProgramLabel.Text & " " & CType(w, TeldaTec.DespreProgram).VersiuneLabel.Text
                                    Return System.Windows.Forms.DialogResult.OK
                                End Function
                    Clic(f.DespreProgramLinkLabel)
                    Assert.Equal("Salarii PRISAVIK Versiune " & f.VersiuneProgram, despre)
                    Clic(f.ajutorSumeLinkLabel)
                    Clic(f.AjutorLinkLabel)
                    ' Three windows in order: About, an Info window for the amounts help, and an
                    ' error window from the manual link.
                    Assert.Equal({"Despre", "Info", "Eroare"}, d.Vazute.Select(Function(v) v.Split(":"c)(0)))
                End Sub)
    End Sub

    ' About closed with its Ok button and with Escape, and the valid transfers closed with Escape,
    ' give the main window back.
    <Fact>
    Public Sub DespreSiViramenteleInchiseLasaFereastraActiva()
        Ruleaza(Sub(f, d)
                    Dim cuEscape As Boolean
                    d.Raspuns = Function(w)
                                    If cuEscape Then
                                        ' OnKeyDown is protected; calling it with Escape on the
                                        ' window simulates the key without focus or a real
                                        ' keyboard.
                                        GetType(System.Windows.Forms.Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(w, {New System.Windows.Forms.KeyEventArgs(System.Windows.Forms.Keys.Escape)})
                                    Else
                                        ' Without Escape only the About window is expected, and
                                        ' the cast to DespreProgram fails for any other window.
                                        CType(w, TeldaTec.DespreProgram).InchideButton.PerformClick()
                                    End If
                                    Return System.Windows.Forms.DialogResult.None
                                End Function
                    Clic(f.DespreProgramLinkLabel)
                    ' The main form must be enabled again after each way of closing a child
                    ' window.
                    Assert.True(f.Enabled)
                    cuEscape = True
                    Clic(f.DespreProgramLinkLabel)
                    Assert.True(f.Enabled)
                    PanaLaPasul3(f)
                    ' cuEscape is still True, so the valid-transfers window is closed with Escape
                    ' as well.
                    f.AfiseazaViramenteToolStripMenuItem.PerformClick()
                    Assert.True(f.Enabled)
                End Sub)
    End Sub

    ' With the settings remembered, an id not yet in the list joins the history once its F2 file is
    ' read; the history is loaded at the start and deleted from step 1.
    <Fact>
    Public Sub IstoriculIdurilorSeSalveazaSiSeSterge()
        ' The settings are written and saved before Ruleaza, so the program loads them, the
        ' history included, when it starts.
        With TeldaTec.My.MySettings.Default
            .TineMinte = True
            .incarcaIdFisiereF2 = False
            .istoricIdConventii = New System.Collections.Specialized.StringCollection From {"000007"}
            .Save()
        End With
        Try
            Ruleaza(Sub(f, d)
                        ' The combo box is filled from the saved history at start.
                        Assert.Equal({"000007"}, f.idConventieComboBox.Items.Cast(Of String))
                        PanaLaPasul3(f)
                        ' Reading the F2 file for 000042, an id not yet in the history, puts it in
                        ' front of 000007.
                        Assert.Equal({"000042", "000007"}, TeldaTec.My.MySettings.Default.istoricIdConventii.Cast(Of String))

                        d.Raspuns = Function(w) System.Windows.Forms.DialogResult.Yes
                        ' Two Back presses lead from step 3 to step 1, and any confirmation is
                        ' answered Yes.
                        f.InapoiButton.PerformClick()
                        f.InapoiButton.PerformClick()
                        ' Deleting the history empties both the combo box and the saved list, and
                        ' the id box falls back to 000000.
                        Clic(f.stergeIstoricLinkLabel)
                        Assert.Empty(f.idConventieComboBox.Items)
                        Assert.Equal("000000", f.idConventieComboBox.Text)
                        Assert.Empty(TeldaTec.My.MySettings.Default.istoricIdConventii)
                    End Sub)
        Finally
            ' Fixed values are written and saved here because the settings outlive this run.
            With TeldaTec.My.MySettings.Default
                .TineMinte = False
                .incarcaIdFisiereF2 = True
                .Societate = "Nume Societate"
                .Save()
            End With
        End Try
    End Sub
End Class
