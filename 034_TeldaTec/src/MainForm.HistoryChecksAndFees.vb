Imports RaldeNor
Imports RaldeNor.Import
Imports RaldeNor.Sistem
Imports RaldeNor.Conventie

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form


    Private Sub PermiteDubluriCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PermiteDubluriCheckBox.CheckedChanged
        ' Each option is saved as soon as it changes, so it survives an abrupt exit.
        My.Settings.PermiteDubluri = PermiteDubluriCheckBox.Checked
        My.Settings.Save()
    End Sub

    Private Sub incarcaIduriFisiereF2IntrareCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles incarcaIduriFisiereF2IntrareCheckBox.CheckedChanged
        My.Settings.incarcaIdFisiereF2 = incarcaIduriFisiereF2IntrareCheckBox.Checked
        My.Settings.Save()
    End Sub

    Private Sub GenereazaFisierDebugCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenereazaFisierDebugCheckBox.CheckedChanged
        My.Settings.GenereazaFisierDebug = GenereazaFisierDebugCheckBox.Checked
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Incarca istoricul IdConventii intr-un ComboBox din 
    ''' fisierul de setari al utilizatorului. 
    ''' 
    ''' Daca optiunea incarcaIdFisiereF2 este bifata atunci sunt 
    ''' inserate in combobox si Id-urile detectate in fisierele F2
    ''' existente in Folderul Intrare.
    ''' </summary>
    Private Sub incarcaIstoricIdConventie()
        Dim ListaConventii As New System.Collections.Specialized.StringCollection()
        idConventieComboBox.Items.Clear()

        ListaConventii = My.Settings.istoricIdConventii
        ' The setting is Nothing until a history has been saved once.
        If Not ListaConventii Is Nothing Then
            Dim Linie As String
            For Each Linie In ListaConventii
                idConventieComboBox.Items.Add(Linie)
            Next
        End If
        If My.Settings.incarcaIdFisiereF2 Then
            adaugaFisiereF2Existente()
        End If
    End Sub

    ''' <summary>
    ''' Salvarea istoricului IdConventiilor in fisierul de setari ale aplicatiei.
    ''' </summary>
    Private Sub salveazaIstoricIdConventie()
        Dim ListaConventii As New System.Collections.Specialized.StringCollection()

        ' Only a text not already in the list is validated and saved. An empty result from the
        ' validation means the ID is rejected.
        If Not IdConventieComboBox.Items.Contains(IdConventieComboBox.Text.Trim) Then
            Dim linieEditata As String
            'Verificam daca ID-ul Conventiei este corect.
            linieEditata = Validari.validareIdConventie(IdConventieComboBox.Text)
            If linieEditata.Length > 0 Then
                ' Adaugam prima data linia editata.
                ListaConventii.Add(linieEditata)

                Dim Linie As String
                For Each Linie In IdConventieComboBox.Items
                    ListaConventii.Add(Linie)
                Next
                ' Salvam istoricul in setarile aplicatiei.
                My.Settings.istoricIdConventii = ListaConventii
            End If
        End If
        ' Save and Reload run even when nothing new was added.
        My.Settings.Save()
        My.Settings.Reload()
    End Sub


    ''' <summary>
    ''' Metoda scaneaza toate fisierele din Directorul Intrare Conventie (DirectorIntrare)
    ''' si colecteaza toate IDConventiile salvandu-le in ComboBox.
    ''' O cerinta este ca Fisierele sa respecte conventia de denumire.
    ''' </summary>
    Private Sub adaugaFisiereF2Existente()
        For Each file As String In FileIO.FileSystem.GetFiles(FisierF2Curent.DirectorIntrare, FileIO.SearchOption.SearchTopLevelOnly, Conventie.MascaOriceFisierF2)
            Dim NumeFisier() As String
            Dim idConventia As String
            ' GetFiles returns full paths; the ID is the third underscore-separated piece of the
            ' file name (F2_*_??????_*.dat).
            NumeFisier = Split(FileIO.FileSystem.GetName(file), "_")
            idConventia = NumeFisier(2)
            If Not IdConventieComboBox.Items.Contains(idConventia) Then
                IdConventieComboBox.Items.Add(idConventia)
                ' The first new ID found replaces the text only while it is still "000000". Later
                ' IDs are only added to the list.
                If IdConventieComboBox.Text = "000000" Then
                    IdConventieComboBox.Text = idConventia
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Efectuarea setarilor pentru pornire: Optiuni, controale, texte, setari locale, ecran, initializarea 
    ''' celor mai importanti obiecte.
    ''' </summary>
    ''' <remarks>Window GUI settings: Icon, Main Window Title, Version Number in TitleBar Form.
    ''' Also it manages the loading of the selected options there.
    ''' </remarks>
    Private Sub InitializareAplicatie()
        ' Options are loaded first because later steps read My.Settings.
        incarcaOptiuni()

        ' Crearea obiectului FisierF2 curent.
        FisierF2Curent = New FisierF2(Me)

        setProgramTexts()
        Log.AddLog(NumeProgram + " Versiune " + VersiuneProgram, True, Color.Green)
        Log.AddLog("Initializare in curs ...", True, Color.Green)
        checkUpgradeSettings()

        ' Afiseza setarile regionale curente.
        getRegionalSettings()
        'Daca in command-Line au fost specificate anumite setari acestea sunt preluate automat.
        idLinieComandaValid = getCommandLine()
        ' setFileSystem runs before the history load, which may scan
        ' FisierF2Curent.DirectorIntrare.
        setFileSystem()

        'Preluam dintr-un fisier de configurare IdConventiile utilizate anterior.
        incarcaIstoricIdConventie()

        PasCurent = 0
        ' The wizard starts at the first tab, so there is no previous step and Back stays
        ' disabled.
        WizardTabControl.SelectTab(PasCurent)

        ViramenteDataGridView.EditMode = DataGridViewEditMode.EditOnEnter

        InapoiButton.Enabled = False

        RaldeNor.Sistem.Data.InitializareCalendar(LunaComboBox, ZiuaComboBox, AnulComboBox)

        'Initialize SaveFile Dialog.
        SalveazaSesiuneaSaveFileDialog.OverwritePrompt = True
        ' FisierF2Curent must already exist when its input folder is read here.
        SalveazaSesiuneaSaveFileDialog.InitialDirectory = FisierF2Curent.DirectorIntrare

        ' Displaying the main window GUI with all components initialized.
        Me.Show()
        Me.Refresh()
        Me.Update()

        getSystemParameters()
        'Valorile comisionului sunt predefinite aici.
        With ComisionRetragereComboBox.Items
            .Clear()
            .Add(0)
            .Add(0.1)
            .Add(0.2)
        End With

        ' Trecem la urmatoarea etapa daca este bifata optiunea.
        If My.Settings.AscundePrimulPas Then
            Inainte()
        End If
        Log.AddLog("Programul a fost pornit.", True, Color.Green)
    End Sub


    ''' <summary>
    ''' Verificarea ca data selectata pentru efectuarea platii este corecta Si 
    ''' Populam datele lunii respective cu valoarea selectata de user.
    ''' </summary>
    ''' <returns>True daca data selectata a fost confirmata.</returns>
    Private Function verificaSelectieData() As Boolean
        ' Day and month are checked before the confirmation because both indexes are used to build
        ' the date.
        If ZiuaComboBox.SelectedIndex < 0 Then
            Dim Confirm As New Confirmare("Eroare", "Va rog sa selectati ziua in care doriti sa se efectueze viramentele !", Confirmare.ButoaneAfisate.doarInchide)
            Confirm.Dispose()
            Return False
        End If

        If LunaComboBox.SelectedIndex < 0 Then
            Dim Confirm As New Confirmare("Eroare", "Va rog sa selectati luna in care doriti sa se efectueze viramentele !", Confirmare.ButoaneAfisate.doarInchide)
            Confirm.Dispose()
            Return False
        End If

        'Daca am trecut de if-urile de mai sus inseamna ca au fost selectate valori.

        Dim DataConfirmata As New Confirmare("Confirmare data", "Data selectata pentru realizarea viramentelor este : " & vbCrLf & NumeZiLabel.Text & ", " & Format(ZiuaComboBox.SelectedIndex + 1, "0#") & " " & LunaComboBox.Text & " " & AnulComboBox.Text & "." & vbCrLf & vbCrLf & "Confirmati aceasta data ?", Confirmare.ButoaneAfisate.laNu_Da)
        ' Any answer other than Yes leaves the date unconfirmed and FisierF2Curent unchanged.
        If DataConfirmata.DialogResult <> Windows.Forms.DialogResult.Yes Then
            DataConfirmata.Dispose()
            Return False
        End If

        With FisierF2Curent
            ' SelectedIndex is zero-based. Index 5 gives day "06", and only the last two digits of
            ' the year are kept, so "2010" becomes "10".
            .Zi = Format(ZiuaComboBox.SelectedIndex + 1, "0#")
            .Luna = Format(LunaComboBox.SelectedIndex + 1, "0#")
            .An = Microsoft.VisualBasic.Right(AnulComboBox.Text, 2)
        End With

        Return True
    End Function


    ''' <summary>
    ''' Oprirea fortata a tuturor proceselor pornite anterior.
    ''' </summary>
    Private Sub Oprire()
        ' Each worker is stopped only while it is in the Proces state. Objects not created yet are
        ' skipped.
        If Not Decodor Is Nothing Then
            If Decodor.StareDecodor = Procesare.Stare.Proces Then
                Decodor.Oprire()
            End If
        End If

        If Not xAgent Is Nothing Then
            If xAgent.StatusGenerareBody = Procesare.Stare.Proces Then
                xAgent.OprireGenerareBody()
            End If
        End If

        If Not xAgent Is Nothing Then
            If xAgent.StatusGenerareFisier = Procesare.Stare.Proces Then
                xAgent.OprireGenerareFisier()
            End If
        End If

        If Not FisTxt Is Nothing Then
            If FisTxt.Status = Procesare.Stare.Proces Then
                FisTxt.Oprire()
            End If
        End If

        If Not FisDbf Is Nothing Then
            If FisDbf.Status = Procesare.Stare.Proces Then
                FisDbf.Oprire()
            End If
        End If

        If Not FisierF2Curent Is Nothing Then
            If FisierF2Curent.StareExport = Procesare.Stare.Proces Then
                FisierF2Curent.OpresteExport()
            End If
        End If
        ' Anulare is set even when nothing was running.
        Anulare = True
    End Sub

    ''' <summary>
    ''' Cautarea API a fisierului avand forma unui fisier valid F2. Returneaza numarul de fisiere gasite.
    ''' </summary>
    ''' <param name="IdConventie">Nu se foloseste.</param>
    ''' <returns>Un numar strict pozitiv daca au fost gasite fisiere F2 in folder.</returns>
    Public Function CautaFisierF2(ByVal IdConventie As Integer) As Integer
        ' setFileSystem runs before DirectorIntrare is read. A result of 0 means no F2 file
        ' matched the mask.
        setFileSystem()
        ' Modificare pentru preluarea automata a fisierului F2.
        Return FileIO.FileSystem.GetFiles(FisierF2Curent.DirectorIntrare, FileIO.SearchOption.SearchTopLevelOnly, Conventie.MascaFisierF2).Count
    End Function

    ''' <summary>
    ''' Gasirea unei inregistrari in grid pe baza valorii Iban din prima coloana.
    ''' </summary>
    ''' <param name="Iban">Numarul de cont Iban pe care vrem sa-l cautam in grid.</param>
    ''' <returns>Randul gasit sau Nothing in cazul in care nu exista Iban-ul cautat.</returns>
    Public Function CautaInregistrare(ByVal Iban As String) As DataGridViewRow
        Dim rowCurent As DataGridViewRow
        ' The first row whose column 0 equals the IBAN is returned. Later duplicates are never
        ' reached.
        For Each rowCurent In ViramenteDataGridView.Rows
            If rowCurent.Cells(0).Value = Iban Then
                Return rowCurent
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Validarea si compararea campurilor introduse si a celor din fisierul F2.
    ''' Exista verificari stricte intre:
    ''' Ziua - Luna - Anul - Valuta.
    ''' </summary>
    Sub VerificareInformatii()
        If VerificareZiuaTextBox.Text.Length = 2 And IsNumeric(VerificareZiuaTextBox.Text) Then
            If CInt(VerificareZiuaTextBox.Text) <> CInt(ZiuaComboBox.Text) Then
                VerificareZiuaLabel.Text = "ZIUA nu corespunde cu cea din fisier !"
                VerificareZiuaLabel.ForeColor = Color.DarkRed
                VerificareZiuaPictureBox.Image = MainImageList.Images(1)
            Else
                VerificareZiuaLabel.Text = ""
                VerificareZiuaPictureBox.Image = MainImageList.Images(0)
            End If
        Else
            VerificareZiuaLabel.Text = "Format invalid. Se asteapta ZIUA in format ZZ. Exemplu:06"
            VerificareZiuaLabel.ForeColor = Color.DarkRed
            VerificareZiuaPictureBox.Image = MainImageList.Images(1)
        End If

        If VerificareLunaTextBox.Text.Length = 2 And IsNumeric(VerificareLunaTextBox.Text) Then
            ' A string is compared with an integer here, so the check is numeric: "09" matches
            ' September (SelectedIndex 8 + 1 = 9).
            If VerificareLunaTextBox.Text <> LunaComboBox.SelectedIndex + 1 Then
                VerificareLunaLabel.Text = "LUNA nu corespunde cu cea din fisier !"
                VerificareLunaLabel.ForeColor = Color.DarkRed
                VerificareLunaPictureBox.Image = MainImageList.Images(1)
            Else
                VerificareLunaLabel.Text = ""
                VerificareLunaPictureBox.Image = MainImageList.Images(0)
            End If
        Else
            VerificareLunaLabel.Text = "Format invalid. Se asteapta luna in format LL. Exemplu:09"
            VerificareLunaLabel.ForeColor = Color.DarkRed
            VerificareLunaPictureBox.Image = MainImageList.Images(1)
        End If

        If VerificareAnTextBox.Text.Length = 2 And IsNumeric(VerificareAnTextBox.Text) Then
            ' This is a plain string comparison with the last two characters of the year, for
            ' example "10" against "2010".
            If VerificareAnTextBox.Text <> Microsoft.VisualBasic.Right(AnulComboBox.Text, 2) Then
                VerificareAnLabel.Text = "ANUL nu corespunde cu cel din fisier !"
                VerificareAnLabel.ForeColor = Color.DarkRed
                VerificareAnPictureBox.Image = MainImageList.Images(1)
            Else
                VerificareAnLabel.Text = ""
                VerificareAnPictureBox.Image = MainImageList.Images(0)
            End If
        Else
            VerificareAnLabel.Text = "Format invalid. Se asteapta ANUL in format AA. Exemplu:10"
            VerificareAnLabel.ForeColor = Color.DarkRed
            VerificareAnPictureBox.Image = MainImageList.Images(1)
        End If

        If VerificareValutaComboBox.Text <> ValutaConventieComboBox.Text Then
            VerificareValutaLabel.Text = "VALUTA nu corespunde cu cea din fisier !"
            VerificareValutaLabel.ForeColor = Color.DarkRed
            VerificareValutaPictureBox.Image = MainImageList.Images(1)
        Else
            VerificareValutaLabel.Text = ""
            VerificareValutaPictureBox.Image = MainImageList.Images(0)
        End If

        If Not IsNumeric(VerificareTotalSumeTextBox.Text) Then
            VerificareTotalSumeLabel.Text = "Introduceti o valoare numerica !"
            VerificareTotalSumeLabel.ForeColor = Color.DarkRed
            VerificareTotalPictureBox.Image = MainImageList.Images(1)
        ElseIf CDbl(FisierF2Curent.Total) + FisierF2Curent.TotalComisionRetragere <> 0 Then
            ' The commission is rounded to 2 decimals, away from zero, before it is added. For
            ' example, Total 1000 with commission 2.345 gives 1002.35. The typed value and
            ' SumaFisier must both equal this exactly.
            Dim TotalSumeCApeLei As Decimal = CDbl(FisierF2Curent.Total) + Math.Round(FisierF2Curent.TotalComisionRetragere(), 2, MidpointRounding.AwayFromZero)
            If CDec(VerificareTotalSumeTextBox.Text) = TotalSumeCApeLei And SumaFisier = TotalSumeCApeLei Then
                VerificareTotalSumeLabel.Text = ""
                VerificareTotalPictureBox.Image = MainImageList.Images(0)
            Else
                VerificareTotalSumeLabel.Text = "SUMA TOTALA nu corespunde cu cea din fisier !"
                VerificareTotalSumeLabel.ForeColor = Color.DarkRed
                VerificareTotalPictureBox.Image = MainImageList.Images(1)
            End If
        Else
            VerificareTotalSumeLabel.Text = "Totalul sumelor de virat este 0!"
            VerificareTotalSumeLabel.ForeColor = Color.DarkRed
            VerificareTotalPictureBox.Image = MainImageList.Images(1)
        End If

        ' Each check clears its label on success, so an empty label text is the pass flag. A
        ' non-empty success message would block validation.
        If VerificareTotalSumeLabel.Text = "" And VerificareZiuaLabel.Text = "" And VerificareLunaLabel.Text = "" And VerificareAnLabel.Text = "" And VerificareValutaLabel.Text = "" Then
            ValidareCompletaLabel.Visible = True
            ValidareCompletaLabel.Text = "Fisierul a fost validat cu succes. Apasati pe butonul Finalizare procedura."
            FinalizareProceduraButton.Visible = True
        Else
            ValidareCompletaLabel.Visible = False
            FinalizareProceduraButton.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Gestioneaza golirea campurilor editabile din etapa de revizuire a datelor importate.
    ''' </summary>
    ''' <remarks>Reseteaza toate campurile de verificare de la debut.
    ''' Controalele se gasesc in Pasul7TabPage.
    ''' </remarks>
    Sub ReseteazaCampuriVerificare()
        Dim cntTmp As Control
        ' Only direct children of the tab page are reset. Controls inside nested containers keep
        ' their values.
        For Each cntTmp In Pasul7TabPage.Controls
            If TypeOf cntTmp Is TextBox Then
                cntTmp.Text = ""
            ElseIf TypeOf cntTmp Is ComboBox Then
                CType(cntTmp, ComboBox).SelectedIndex = -1
            End If
        Next
        ' Re-running the checks after clearing hides the Finalizare button until the fields are
        ' filled again.
        VerificareInformatii()
    End Sub


    ''' <summary>
    ''' Sub-rutina independenta de Threaduri BackgroundWorker care se ocupa cu
    ''' generarea fisierelor, si afisarea rezultatelor in LOG.
    ''' </summary>
    Sub FinalizareProceduraGenerare()
        'Aici trebuie facute calculele pentru:
        '   Generare fisier corespunzator conventiei.
        '   Generare text corespunzator pentru fiecare Ziua/Luna/Anul trecute in cadrul fisierului 
        '   sub forma de Cod Iban/Cnp/Nume/Prenume/Suma. Acesta va fi afisat de-asemeni la sfarsit 
        '   in cadrul Interfetei pentru o verificare suplimentara din partea utilizatorului.
        Dim cnt As Integer = 0
        Dim Linie As String
        Dim Spatiu As String
        Dim ListaText As New List(Of String)

        Log.AddLog("Finalizare procedura ...", False, Color.Green)
        setStepControlsStatus(WizardTabControl, False)
        ListaText.Add("                     Lista viramentelor in card pentru data de " & ZiuaComboBox.Text & "." & LunaComboBox.Text & "." & AnulComboBox.Text)
        ListaText.Add("                     Societatea : " & NumeSocietateTextBox.Text)
        ListaText.Add("                     Valuta     : " & Conventie.Valuta)
        If FisierF2Curent.ProcentComisionRetragere <> 0 Then
            ListaText.Add("                     Comisionul de retragere adaugat : " & FisierF2Curent.ProcentComisionRetragere & "%")
            ListaText.Add("                     In paranteza este afisata valoarea initiala + valoarea calculata a comisionului.")
        End If
        ListaText.Add("--------------------------------------------------------------------------------------------------------------------------")
        ListaText.Add("IBan                        " & vbTab & "CNP          " & vbTab & "Nume Prenume                                     Suma")
        ListaText.Add("--------------------------------------------------------------------------------------------------------------------------")
        ListaText.Add(vbCrLf)

        DecodareProgressBar.Visible = True
        IntrerupeLinkLabel.Enabled = False
        For Each inregistrare As FisierF2.Inregistrare In FisierF2Curent.Elemente()
            cnt = cnt + 1
            ' Division here is floating point and CInt rounds. For example, record 1 of 3 gives
            ' 33. Count is at least 1 inside the loop, so it never divides by zero.
            DecodareProgressBar.Value = CInt(cnt / FisierF2Curent.Elemente.Count * 100)
            ' Records whose amount plus commission is not positive are left out of the report but
            ' still advance the progress bar.
            If inregistrare.Suma + inregistrare.ValoareComisionRetragere > 0 Then
                ' This pads the name to a 40-character column. A longer name gets no padding.
                Spatiu = Space(Math.Max(0, 40 - inregistrare.Nume.Length))
                If inregistrare.ValoareComisionRetragere > 0 Then
                    ListaText.Add(inregistrare.IBan & vbTab & inregistrare.CNP & vbTab & inregistrare.Nume & Spatiu & FormatTextAliniatDreapta(15, Format(inregistrare.Suma + inregistrare.ValoareComisionRetragere, "#,##0.00")) & " = (" & Format(inregistrare.Suma, "#,##0.00") & "+" & Format(inregistrare.ValoareComisionRetragere, "#,##0.00") & ")")
                Else
                    ListaText.Add(inregistrare.IBan & vbTab & inregistrare.CNP & vbTab & inregistrare.Nume & Spatiu & FormatTextAliniatDreapta(15, Format(inregistrare.Suma, "#,##0.00")))
                End If
                ' The loop runs on the UI thread. DoEvents keeps the window painting, but only for
                ' printed rows.
                My.Application.DoEvents()
            End If
        Next
        DecodareProgressBar.Visible = False

        ListaText.Add(vbCrLf)
        ListaText.Add("--------------------------------------------------------------------------------------------------------------------------")
        ListaText.Add("Total sume virate in carduri = " & Format(CDbl(FisierF2Curent.Total) + FisierF2Curent.TotalComisionRetragere, "#,##0.00") & " " & Conventie.Valuta)
        ListaText.Add("--------------------------------------------------------------------------------------------------------------------------")
        ListaText.Add(vbCrLf)
        ListaText.Add("Raport realizat de Aplicatia " & NumeProgram & " versiunea " & VersiuneProgram)
        ListaText.Add("Setari regionale : " & LimbaCurenta.DisplayName)

        Dim reportTxt As String = ""
        For Each Linie In ListaText
            reportTxt &= Linie & vbCrLf
        Next

        ' Scriere in fisier
        My.Computer.FileSystem.WriteAllText(FisierF2Curent.DirectorIesire.TrimEnd("\"c) & "\viramente " & Conventie.IdConventie & " din " & FisierF2Curent.DataZiLunaAn & ".txt", reportTxt, False)

        Log.AddLog("gata", True, Color.Green)
        Log.Refresh()

        If LocatieSuplimentaraCheckBox.Checked Then
            Try
                Dim LocatieSecundara As New FolderBrowserDialog
                With LocatieSecundara
                    .Description = "Selectati locatia destinatie pentru fisierul dat :"
                    .ShowNewFolderButton = True
                    If .ShowDialog = Windows.Forms.DialogResult.OK Then
                        ' The .dat file is only copied from the output folder, not written here,
                        ' so it must already exist there. An existing file at the destination is
                        ' overwritten, and any failure ends in the error message.
                        My.Computer.FileSystem.CopyFile(FisierF2Curent.DirectorIesire.TrimEnd("\"c) & "\00" & Conventie.IdConventie & ".dat", .SelectedPath & "\00" & Conventie.IdConventie & ".dat", True)
                        Dim folderText As New Confirmare("Fisier copiat", "Fisierul 00" & Conventie.IdConventie & ".dat a fost copiat in directorul " & .SelectedPath & ".", Confirmare.ButoaneAfisate.doarOk)
                        folderText.Dispose()
                    End If
                End With
            Catch ex As Exception
                Dim Mesaj As New Confirmare("Eroare copiere", "Fisierul nu a putut fi copiat in calea selectata. Verificati daca locatia destinatie selectata este accesibila si aveti toate drepturile necesare pentru a creea fisiere acolo!", Confirmare.ButoaneAfisate.doarAnulare)
                Mesaj.Dispose()
            End Try
        End If

        ' Afisarea rezultatului 
        Dim ConfirmareInchidere As New Confirmare("Terminat", "Procedura a fost finalizata cu succes. Lista cu viramentele in carduri a fost generata in " & FisierF2Curent.DirectorIesire & " cu numele 'viramente " & Conventie.IdConventie & " din " & FisierF2Curent.DataZiLunaAn & ".txt'." & vbCrLf & vbCrLf & "Puteti trimite fisierul generat in directorul aplicatiei (00" & Conventie.IdConventie & ".dat) la PRISAVIK pentru efectuarea viramentelor." & vbCrLf & vbCrLf & "Apasati Ok pentru a inchide programul si a vizualiza lista de viramente din fisierul generat.", Confirmare.ButoaneAfisate.doarOk)
        ConfirmareInchidere.Dispose()

        ' Afisarea fisierelor
        Try
            ' The report opens in the program associated with .txt. A failure to open it, or the
            ' folder, is ignored.
            Process.Start(FisierF2Curent.DirectorIesire.TrimEnd("\"c) & "\viramente " & Conventie.IdConventie & " din " & FisierF2Curent.DataZiLunaAn & ".txt")
            If AutoDeschideFolderCheckBox.Checked Then
                Process.Start(FisierF2Curent.DirectorIesire)
            End If
        Catch ex As Exception

        End Try

        ' Controls are re-enabled just before End, which stops the process at once without raising
        ' the form's closing events, so any code placed after the call never runs.
        setStepControlsStatus(WizardTabControl, True)

        End
    End Sub

    ''' <summary>
    ''' Formatarea unui text aliniat la dreapta in DimensiuneLinie caractere.
    ''' Ex: "     0,00" in 12 caractere.
    ''' </summary>
    ''' <param name="DimensiuneLinie">Dimensiunea campului in care vrem aliniat textul.</param>
    ''' <param name="InputText">Textul ce trebuie aliniat.</param>
    ''' <returns>Textul aliniat la dreapta avand lungimea de cel putin DimensiuneLinie.</returns>
    ''' <remarks>Daca DimensiuneLinie este mai mica sau egala decat lungimea textului, atunci
    ''' se intoarce InputText.</remarks>
    Private Function FormatTextAliniatDreapta(ByVal DimensiuneLinie As Long, ByVal InputText As String) As String
        ' Text as long as the field or longer is returned unpadded, so the column can widen.
        If DimensiuneLinie <= InputText.Length Then
            Return InputText
        Else
            Return Space(CInt(DimensiuneLinie - InputText.Length)) & InputText
        End If
    End Function


    ''' <summary>
    ''' Preluarea si verificarea comisionului de retragere.
    ''' </summary>
    ''' <remarks>Daca valoarea introdusa este corecta se va modifica
    ''' proprietatea FisierF2Curent.ProcentComisionRetragere.</remarks>
    Private Sub PreiaComision()
        Dim valoareComision As Double = ComisionRetragere()

        ' An invalid value resets both the combo box and the stored percentage to 0, so a bad
        ' entry never carries over.
        If valoareComision = -1 Then
            ' Eroare in citirea comisionului.
            Dim mesaj As New Confirmare("Eroare", "Comisionul de retragere introdus este invalid! Acest comision trebuie sa fie un numar cuprins in intervalul 0..1.", Confirmare.ButoaneAfisate.doarInchide)
            mesaj.Dispose()
            ComisionRetragereComboBox.Text = "0"
            FisierF2Curent.ProcentComisionRetragere = 0
        Else
            FisierF2Curent.ProcentComisionRetragere = valoareComision
        End If
    End Sub

    ''' <summary>
    ''' Functie determinare/verificare valoare comision retragere 
    ''' </summary>
    ''' <returns>Valoarea incarcata ca comision retragere.</returns>
    ''' <remarks>Valoarea comisionului de retragere se va regasi in FisierF2Curent.ProcentComisionRetragere</remarks>
    Public Function ComisionRetragere() As Double
        If ComisionRetragereCheckBox.Checked Then
            Try
                'citim valoarea din combobox si o convertesc in Double.
                If Double.Parse(ComisionRetragereComboBox.Text) >= 0 And Double.Parse(ComisionRetragereComboBox.Text) <= 1 Then
                    Return Double.Parse(ComisionRetragereComboBox.Text)
                Else
                    'Valoare in afara intervalului 0..1.
                    Return -1
                End If
            Catch ex As Exception
                'Valoarea nu a putut fi convertita.
                Return -1
            End Try
        Else
            'Checkbox nu este selectat!
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Deschiderea folderului Intrare 
    ''' </summary>
    Private Sub deschideDirectorIntrare()
        Try
            Process.Start(FisierF2Curent.DirectorIntrare)
        Catch ex As Exception
            Try
                'Incercam crearea lui.
                MkDir(FisierF2Curent.DirectorIntrare)
                'Relansam Sub-Rutina de deschidere.
                deschideDirectorIntrare()
            Catch ex2 As Exception
                Dim MesajEroare As New Confirmare("Eroare grava", "Directorul Intrare nu a putut fi gasit iar cand s-a incercat crearea acestuia programul a generat o eroare." & vbCrLf & vbCrLf & "Verificati daca aveti drepturi de scriere in folderul unde este instalata aplicatia " & NumeProgram & " si incercati din nou !" & vbCrLf & vbCrLf & "Daca acest director nu este accesibil atunci aplicatia nu poate functiona normal !", Confirmare.ButoaneAfisate.doarInchide)
                MesajEroare.Dispose()
            End Try
        End Try
    End Sub


End Class
