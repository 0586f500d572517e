' Loads a convention's F2 file into the transfers grid, merges amounts from a second import source
' into it, exports the records to CSV, and handles in-grid editing of amounts. Each long step
' (decoding, record generation, import, export) is started on a helper object and then waited on
' by a loop that pumps DoEvents until its state leaves InProcesare. This keeps the form
' responsive, and the grid loops stop early when Anulare is set. ImportDate calls ImportFisierF2
' first, because the merge looks up each imported IBAN among the F2 records and in the grid.
' Column 0 holds the IBAN used as the record key and column 3 the amount; the cell events keep
' that amount, its commission and the totals in step with FisierF2Curent.
Imports salbrd = RaldeNor
Imports sal = RaldeNor.Sistem
Imports RaldeNor.Conventie
Imports RaldeNor.Import
Imports RaldeNor.Grid
Imports RaldeNor.Export
Imports RaldeNor.Export.Model
Imports RaldeNor.Trezorerie


Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets FisierF2Curent.FisierIntrare from the count CautaFisierF2 reports for the convention.
    ''' Several candidates open a picker, none shows an error and fails, and exactly one is taken
    ''' directly. Returns False when no file was chosen, which stops ImportFisierF2 before any temp
    ''' file is created.
    ''' </summary>
    Private Function DeschideFisierF2() As Boolean
        Log.AddLog("Verificare existenta fisier conventie ...", True)
        Select Case CautaFisierF2(Conventie.IdConventie)
            Case Is > 1
                Log.AddLog("Programul a gasit mai multe fisiere F2 pentru conventia dvs. in directorul intrare.", True)
                ' The picker is disposed on both branches because it is not in a Using block.
                Dim fs As New SelectareFisier
                If fs.ShowDialog = Windows.Forms.DialogResult.OK Then
                    FisierF2Curent.FisierIntrare = fs.Fisier
                    fs.Dispose()
                Else
                    Log.AddLog("Nu ati selectat nici un fisier F2. Nu se poate trece la pasul urmator.", True, Color.Red)
                    fs.Dispose()
                    Return False
                End If
            Case 0
                If CautaFisierF2(Conventie.IdConventie) = 0 Then
                    Log.AddLog("Eroare : Fisierul F2 nu a fost gasit in directorul intrare.", True, Color.Red)
                    Log.AddLog("Copiati fisierul F2 primit de la PRISAVIK in directorul intrare al aplicatiei si incercati din nou.", True)
                    With New salbrd.Confirmare("Eroare", "Fisierul F2 al conventiei dumneavoastra nu a fost gasit in directorul intrare al aplicatiei!" & vbNewLine & vbNewLine & _
                                              "Fara acest fisier nu se poate continua !", 2)
                        .Dispose()
                    End With

                    Return False
                End If
            Case 1
                ' Only the bare file name is stored. ImportFisierF2 rebuilds the path as
                ' DirectorIntrare & "\" & FisierIntrare, so the match must sit at the top level of
                ' DirectorIntrare, as SearchTopLevelOnly ensures.
                FisierF2Curent.FisierIntrare = FileIO.FileSystem.GetName(FileIO.FileSystem.GetFiles(FisierF2Curent.DirectorIntrare, FileIO.SearchOption.SearchTopLevelOnly, Conventie.MascaFisierF2)(0))
        End Select
        Log.AddLog("Fisierul F2 selectat : " & FisierF2Curent.FisierIntrare, True)

        Return True
    End Function

    ''' <summary>
    ''' Returns the chosen path, or Nothing on cancel; ImportDate treats Nothing as an abort and
    ''' returns False.
    ''' </summary>
    Private Function SelectareFisierAutosalvare() As String
        If DeschideFisierOpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Log.AddLog("Fisier selectat: " & DeschideFisierOpenFileDialog.FileName, True)
            Return DeschideFisierOpenFileDialog.FileName
        Else
            Log.AddLog("Selectie fisier anulata de utilizator.", True, Color.Red)
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Same contract as SelectareFisierAutosalvare, using the CSV dialog.
    ''' </summary>
    Private Function SelectareFisierEdusal() As String
        If DeschideCSVOpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Log.AddLog("Fisier Edusal selectat: " & DeschideCSVOpenFileDialog.FileName, True)
            Return DeschideCSVOpenFileDialog.FileName
        Else
            Log.AddLog("Selectie fisier anulata de utilizator.", True, Color.Red)
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Writes the loaded records to CSV. With fisier empty, the user picks a target, and cancelling
    ''' leaves f empty and only logs. The flags and delimiter pass straight into ExportParam. The
    ''' loop polls StareExport, so the Sub returns only once the export has left InProcesare.
    ''' </summary>
    Private Sub ExportFisier(Optional ByVal NumaiSumeMaiMariCaZero As Boolean = False, Optional ByVal GhilimeleCampuri As Boolean = False, Optional ByVal fisier As String = "", Optional ByVal Delimitator As String = ",")
        Dim f As String = fisier
        If f.Length = 0 Then
            If SalveazaSesiuneaSaveFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                f = SalveazaSesiuneaSaveFileDialog.FileName
            End If
        End If
        If f.Length > 0 Then
            FisierF2Curent.ExportCsv(New ExportParam(f, NumaiSumeMaiMariCaZero, GhilimeleCampuri, Delimitator))
            Do While FisierF2Curent.StareExport = salbrd.Import.Procesare.Stare.InProcesare
                My.Application.DoEvents()
            Loop
        Else
            Log.AddLog("Export date anulat.", True)
        End If
    End Sub

    Function ImportFisierF2() As Boolean

        'Intializare
        FisierF2Curent = New FisierF2(Me)
        ' Must be set before DeschideFisierF2, whose file search is keyed on
        ' Conventie.IdConventie.
        Conventie.IdConventie = idConventieComboBox.Text
        ' Cleared first so rows from an earlier or failed import do not remain.
        ViramenteDataGridView.Rows.Clear()

        If Not DeschideFisierF2() Then
            Return False
        End If

        'Creare copie fisier F2
        Log.AddLog("Initializare fisiere temporare utilizate ...", False)
        Dim FisTemp1 As String = My.Computer.FileSystem.GetTempFileName
        Dim FisTemp2 As String = My.Computer.FileSystem.GetTempFileName
        ' Overwrite is True because GetTempFileName has already created FisTemp1 as an empty file,
        ' and Copy would fail on an existing target otherwise.
        IO.File.Copy(FisierF2Curent.DirectorIntrare & "\" & FisierF2Curent.FisierIntrare, FisTemp1, True)
        Log.AddLog("ok.", True)
        'Incarcare fisier F2
        Decodor = New FisierF2.Criptor(FisTemp1, FisTemp2, 10000, Me)
        Decodor.Start(FisierF2.Criptor.Tip.Decodor)
        ' Decoding is polled rather than awaited; DoEvents keeps the window painting while it
        ' runs.
        Do While Decodor.StareDecodor = Procesare.Stare.InProcesare
            My.Application.DoEvents()
        Loop

        ' If decoding was interrupted, both temps are removed and the import stops before any
        ' records are generated.
        If Decodor.Intrerupt Then
            RaldeNor.Sistem.Fisiere.StergeFisiere(FisTemp2, FisTemp1)
            Return False
        End If

        'Prelucrare fisier F2
        With FisierF2Curent
            .InitializeazaComplet()
            .FisierLucru = FisTemp2
            .Delimitator = "|"
        End With
        FisierF2Curent.Genereaza(New ImportParam(FisTemp2, Conventie.IdConventie))
        Do While FisierF2Curent.StareGenerareFisier = Procesare.Stare.InProcesare
            My.Application.DoEvents()
        Loop

        'incarcare date
        If ImportSucces Then
            Dim pc As Integer
            DecodareProgressBar.Visible = True
            ' Layout is suspended while rows are added one by one. ResumeLayout still runs when
            ' Anulare breaks the loop early.
            ViramenteDataGridView.SuspendLayout()
            For Each i As FisierF2.Inregistrare In FisierF2Curent.Elemente
                If Anulare Then Exit For
                pc += 1
                ' Percentage of records added. With 3 records, the first row gives 1/3*100 =
                ' 33.33, stored as 33 in the Integer Value; the last gives 100. An empty Elemente
                ' skips the loop, so a zero count never reaches the division.
                DecodareProgressBar.Value = pc / FisierF2Curent.Elemente.Count * 100
                ' This column order fixes the grid layout used elsewhere: 0 IBAN (record key), 1
                ' CNP, 2 Nume, 3 Suma (the editable amount).
                ViramenteDataGridView.Rows.Add(i.IBan, i.CNP, i.Nume, i.Suma)
                My.Application.DoEvents()
            Next
            ViramenteDataGridView.ResumeLayout()
            DecodareProgressBar.Visible = False
        Else
            RaldeNor.Sistem.Fisiere.StergeFisiere(FisTemp2, FisTemp1)
            Return False
        End If

        'stergere fisiere temporare
        RaldeNor.Sistem.Fisiere.StergeFisiere(FisTemp2, FisTemp1)
        ' A break caused by Anulare leaves a partly filled grid and returns False.
        Return Not Anulare
    End Function

    ''' <summary>
    ''' Loads the F2 file, then reads a second source chosen by tip and adds its amounts to the
    ''' matching F2 records. Salrom and Bancar read fixed files from DirectorIntrare, Autosalvare
    ''' and Edusal ask the user, and Mecanizat first decodes the convention's .dat file from
    ''' DirectorIesire. Returns True only when the merge loop ran without Anulare; every other path,
    ''' the error list included, ends at Exit Function and returns False.
    ''' </summary>
    Function ImportDate(ByVal tip As salbrd.Import.Model.TipImport, ByVal Delimitator As String) As Boolean
        Dim ContorCurent As Integer
        ' Typed as Object so it can hold either a FisierText or a FisierDbf; Status,
        ' StructuraDate, getLastError and Dublate are then resolved late-bound at run time.
        Dim ImportData As Object = New Object

        Dim ExportReusit As Boolean = True
        Dim FisTempDecodat As String = Nothing

        'Incarcare fisier F2
        If Not ImportFisierF2() Then
            Return False
        End If

        'prelucrare date
        Dim dateImportate As New salbrd.Import.Data(tip)
        Dim fis As String
        Select Case tip
            Case salbrd.Import.Model.TipImport.Salrom
                fis = FisierF2Curent.DirectorIntrare & "\salarii.txt"
                If fis Is Nothing Then Return False
                FisTxt = New salbrd.Import.FisierText(fis, Me, tip, Delimitator, My.Settings.IgnoraRegionalSettings)
                ImportData = FisTxt
            Case salbrd.Import.Model.TipImport.Autosalvare
                fis = SelectareFisierAutosalvare()
                If fis Is Nothing Then Return False
                FisTxt = New salbrd.Import.FisierText(fis, Me, tip, Delimitator, My.Settings.IgnoraRegionalSettings)
                ImportData = FisTxt
            Case salbrd.Import.Model.TipImport.Edusal
                fis = SelectareFisierEdusal()
                If fis Is Nothing Then Return False
                FisTxt = New salbrd.Import.FisierText(fis, Me, tip, Delimitator, My.Settings.IgnoraRegionalSettings)
                ImportData = FisTxt
            Case salbrd.Import.Model.TipImport.Mecanizat
                ' The file name is the convention id padded to eight digits: id 1234 gives
                ' 00001234.dat. Any trailing backslash is trimmed from DirectorIesire so the
                ' separator is not doubled.
                Dim FisierF2DAT As String = FisierF2Curent.DirectorIesire.TrimEnd("\") & "\" & Format(CInt(Conventie.IdConventie), "0000000#") & ".dat"
                Dim FisTemp2 As String = IO.Path.GetTempFileName
                ' Kept so the decoded temp file can be deleted once the reader has finished with
                ' it.
                FisTempDecodat = FisTemp2
                Decodor = New FisierF2.Criptor(FisierF2DAT, FisTemp2, Me)
                Decodor.Start(FisierF2.Criptor.Tip.Decodor)
                Do While Decodor.StareDecodor = Procesare.Stare.InProcesare
                    My.Application.DoEvents()
                Loop
                FisTxt = New salbrd.Import.FisierText(FisTemp2, Me, tip, Delimitator, My.Settings.IgnoraRegionalSettings)
                ImportData = FisTxt
            Case salbrd.Import.Model.TipImport.Bancar
                FisDbf = New salbrd.Import.FisierDbf(FisierF2Curent.DirectorIntrare & "\salarii.dbf", Me, tip, Delimitator, My.Settings.IgnoraRegionalSettings)
                ImportData = FisDbf
        End Select

        ' All sources share one wait, which pumps messages until the chosen reader's Status leaves
        ' InProcesare.
        Do While ImportData.Status = Procesare.Stare.InProcesare
            My.Application.DoEvents()
        Loop
        ' Deleted only after the wait, once the reader built on FisTemp2 is done.
        If FisTempDecodat IsNot Nothing Then RaldeNor.Sistem.Fisiere.StergeFisiere(FisTempDecodat)

        dateImportate = ImportData.StructuraDate
        ' Success needs imported data present, no stored error, and a status other than Intrerupt.
        ExportReusit = Not dateImportate Is Nothing And ImportData.getLastError Is Nothing And ImportData.Status <> Procesare.Stare.Intrerupt

        If ExportReusit Then
            ' An empty import counts as failure, so nothing is merged and no error list is
            ' offered.
            ExportReusit = dateImportate.Continut.Count > 0
            If ExportReusit Then
                Log.AddLog("Prelucrare informatii din fisierul importat ...", True)
                ' Without PermiteDubluri, any IBAN repeated in the import stops the procedure
                ' after each repeated account is logged. With it, repeats go through and their
                ' amounts accumulate, because the merge adds each row to the existing amount
                ' instead of replacing it.
                If Not My.Settings.PermiteDubluri Then
                    Log.AddLog("Detectare conturi iban duble ...", True)
                    If ImportData.Dublate.Count > 0 Then
                        For Each cont As Camp In ImportData.Dublate
                            Log.AddLog("Contul " & cont.ContIban & " apare de mai multe ori in fisier.", True, Color.Red)
                            My.Application.DoEvents()
                        Next

                        Log.AddLog("S-au detectat conturi iban dublate fisierul importat. Procedura intrerupta." & vbNewLine & _
                                   "Daca doriti ca sumele sa fie cumulate pentru conturile iban ce apar de mai multe ori in fisierul de import atunci bifati optiunea ce permite acest lucru. Optiunea se afla in sectiunea Setari Program a pasului anterior.", True, Color.Red)
                        ExportReusit = False
                    End If
                Else
                    If ImportData.Dublate.Count > 0 Then Log.AddLog("In fisierul importat au fost identificate linii ce contin acelasi cont iban (conturi dublate). Setarile programului permit cumularea sumelor deci se va continua normal.", True)
                End If
            End If
        End If

        If ExportReusit Then
            ' Goes ahead when the import errors do not outnumber the duplicates found. For
            ' example, 2 errors with 2 duplicates continue, while 3 errors with 2 duplicates lead
            ' to the problem dialog instead.
            If dateImportate.EroriImport.Count - ImportData.Dublate.Count <= 0 Then

                'Incepe prelucrarea datelor -----------------------------------------------------------------------------------------
                DecodareProgressBar.Visible = True
                ' Each imported row either updates an existing F2 record or is recorded as
                ' ignored. No row is added to the grid, so it keeps exactly the F2 records.
                For Each campImport As Camp In dateImportate.Continut
                    If Anulare Then Exit For
                    ContorCurent += 1
                    DecodareProgressBar.Value = (ContorCurent / dateImportate.Continut.Count) * 100
                    ' The grid row and the record are updated together so the shown amount and
                    ' FisierF2Curent stay equal.
                    If FisierF2Curent.ExistaElement(campImport.ContIban) Then
                        Dim l As System.Windows.Forms.DataGridViewRow = CautaInregistrare(campImport.ContIban)
                        Dim r As FisierF2.Inregistrare = FisierF2Curent.Element(campImport.ContIban)
                        Dim Valoare As Double = l.Cells(3).Value
                        ' Format rounds the imported amount to two decimals before it is added: a
                        ' cell holding 100 and an imported 12.347 give 112.35. The sum builds on
                        ' the cell, so the F2 amount and each earlier matching row are kept.
                        Valoare += Format(CDbl(campImport.Suma), "#,##0.00")
                        l.Cells(3).Value = Format(Valoare, "#,##0.00")
                        r.Suma = Valoare
                    Else
                        ' Accounts missing from the convention go to ElementeIgnorate with reason
                        ' ContInexistent and no CNP or name, and are reported once after the loop.
                        FisierF2Curent.AdaugaIgnorat(campImport.ContIban, "", "", campImport.Suma, FisierF2.MotivIgnorare.ContInexistent)
                    End If
                    My.Application.DoEvents()
                Next
                If FisierF2Curent.ElementeIgnorate.Count > 0 Then Log.AddLog("In fisierul importat exista conturi iban ce nu apartin conventiei " & Conventie.IdConventie & ".", True, Color.Red)
                DecodareProgressBar.Visible = False
                'Incheiere prelucrarea datelor ---------------------------------------------------------------------------------------

                Log.AddLog(IIf(Anulare, "Procedura intrerupta de utilizator.", "Prelucrare informatii importate incheiata."), True, IIf(Anulare, Color.Red, Color.Green))
                Return Not Anulare

            Else
                Log.AddLog("Au fost detectate probleme la prelucrarea datelor din fisierul importat.", True, Color.Red)
                'creem dialog de confirmare afisare lista erori
                With New salbrd.Confirmare("Probleme detectate", "Au fost detectate probleme la prelucrarea datelor." & vbNewLine & vbNewLine & _
                                          "Doriti sa vizualizati o lista cu aceste probleme ?", 3)

                    ' The list is built only when the user answers Yes. Each row shows the line
                    ' number, the message and the offending text.
                    If .DialogResult() = Windows.Forms.DialogResult.Yes Then
                        Dim lista As New ListaEroriImport
                        For Each eroare In dateImportate.EroriImport
                            lista.ViramenteDataGridView.Rows.Add(New String() {eroare.NumarLinieEroare, eroare.MesajEroare, eroare.TextData})
                        Next
                        lista.ShowDialog()
                        lista.Dispose()
                    End If
                    .Dispose()
                End With
            End If
        End If

        ' Reached by every failure path, so a reader exception is logged even after the error
        ' dialog.
        If ImportData.getLastError IsNot Nothing Then
            Log.AddLog("Au fost detectate probleme la prelucrarea datelor din fisierul importat.", True, Color.Red)
            Dim err As Exception
            err = ImportData.getLastError
            Log.AddLog("Eroare returnata de procedura de import : " & err.Message, True, Color.Red)
        End If

        Exit Function
    End Function

    Private Sub ValutaConventieComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ValutaConventieComboBox.SelectedIndexChanged
        Conventie.Valuta = ValutaConventieComboBox.Text
    End Sub

    Private Sub DuteLaDirectorulIntrareLinkLabel_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles DuteLaDirectorulIntrareLinkLabel.LinkClicked
        deschideDirectorIntrare()
    End Sub

    ''' <summary>
    ''' Only digits (codes 48 to 57) and backspace (8) reach the combo. Any other key is swallowed
    ''' by setting Handled.
    ''' </summary>
    Private Sub IdConventie_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles idConventieComboBox.KeyPress
        If salbrd.Sistem.SiruriCaractere.Asc(e.KeyChar) < 48 Or salbrd.Sistem.SiruriCaractere.Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        If salbrd.Sistem.SiruriCaractere.Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If

    End Sub

    ''' <summary>
    ''' Clears the saved list of convention ids and resets the id to 000000, asking first unless
    ''' stergeIstoricFaraConfirmare is set. Settings are saved at once so the reset persists, and
    ''' the combo is emptied to match.
    ''' </summary>
    Private Sub stergeIstoricLinkLabel_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles stergeIstoricLinkLabel.LinkClicked
        Dim stergeIstoric As Boolean = True
        If Not My.Settings.stergeIstoricFaraConfirmare Then
            With New salbrd.Confirmare("Sterge istoric id-uri conventie", "Toate id-urile utilizate si salvate in istoric vor fi sterse. Doriti sa continuati ?", 3)
                stergeIstoric = .DialogResult = Windows.Forms.DialogResult.Yes
                .Dispose()
            End With
        End If

        If stergeIstoric Then
            Dim s As New System.Collections.Specialized.StringCollection
            With My.Settings
                .istoricIdConventii = s
                .IdConventie = "000000"
                .Save()
            End With

            With idConventieComboBox
                .Items.Clear()
                .Text = "000000"
            End With
        End If
    End Sub

    Private Sub deschideDirIntrareLinkLabel_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles deschideDirIntrareLinkLabel.LinkClicked
        deschideDirectorIntrare()
    End Sub

    ''' <summary>
    ''' Every control in SelectieModPanel must be a SelectionButton, since For Each casts each one
    ''' to that type.
    ''' </summary>
    Private Sub DeselecteazaToate()
        For Each ctl As salbrd.SelectionButton In SelectieModPanel.Controls
            ctl.Valoare = False
        Next
    End Sub

    ''' <summary>
    ''' The option handlers give exclusive selection: all buttons are cleared first, then only the
    ''' one raising Selectat is set.
    ''' </summary>
    Private Sub Optiune1SelectionButton_Selectat() Handles Optiune1SelectionButton.Selectat
        DeselecteazaToate()
        Optiune1SelectionButton.Valoare = True
    End Sub

    Private Sub Optiune2SelectionButton_Selectat() Handles Optiune2SelectionButton.Selectat
        DeselecteazaToate()
        Optiune2SelectionButton.Valoare = True
    End Sub

    Private Sub Optiune3SelectionButton_Selectat() Handles Optiune3SelectionButton.Selectat
        DeselecteazaToate()
        Optiune3SelectionButton.Valoare = True
    End Sub

    Private Sub Optiune4SelectionButton_Selectat() Handles Optiune4SelectionButton.Selectat
        DeselecteazaToate()
        Optiune4SelectionButton.Valoare = True
    End Sub
    Private Sub Optiune5SelectionButton_Selectat() Handles Optiune5SelectionButton.Selectat
        DeselecteazaToate()
        Optiune5SelectionButton.Valoare = True
    End Sub

    Private Sub Optiune6SelectionButton_Selectat() Handles Optiune6SelectionButton.Selectat
        DeselecteazaToate()
        Optiune6SelectionButton.Valoare = True
    End Sub

    Private Sub Optiune7SelectionButton_Selectat() Handles Optiune7SelectionButton.Selectat
        DeselecteazaToate()
        Optiune7SelectionButton.Valoare = True
    End Sub

    Private Sub DeschideDirectorIntrareLinkLabel_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles DeschideDirectorIntrareLinkLabel.LinkClicked
        deschideDirectorIntrare()
    End Sub

    Private Sub IntrerupeLinkLabel_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles IntrerupeLinkLabel.LinkClicked
        Oprire()
    End Sub

    ''' <summary>
    ''' The stop link follows the progress bar, which is shown during the grid-filling and merge
    ''' loops that check Anulare. AscundeIntrerupe keeps the link hidden regardless.
    ''' </summary>
    Private Sub DecodareProgressBar_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DecodareProgressBar.VisibleChanged
        IntrerupeLinkLabel.Visible = DecodareProgressBar.Visible And Not My.Settings.AscundeIntrerupe
    End Sub

    ''' <summary>
    ''' Typing a digit with a row selected jumps to that row's amount cell and starts editing with
    ''' the digit already entered and the caret after it. The editing control must be a TextBox for
    ''' the casts to succeed.
    ''' </summary>
    Private Sub ViramenteDataGridView_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ViramenteDataGridView.KeyPress
        If IsNumeric(e.KeyChar) AndAlso ViramenteDataGridView.SelectedRows.Count > 0 Then
            ViramenteDataGridView.SelectedRows.Item(0).Cells(3).Selected = True
            ViramenteDataGridView.BeginEdit(False)
            CType(ViramenteDataGridView.EditingControl, TextBox).Text = e.KeyChar.ToString
            CType(ViramenteDataGridView.EditingControl, TextBox).SelectionStart = ViramenteDataGridView.EditingControl.Text.Length
        End If
    End Sub

    ''' <summary>
    ''' Stores the row's amount before any edit so CellEndEdit can restore it. A click on the amount
    ''' column also starts editing with its text selected, and header clicks (RowIndex -1) are
    ''' ignored.
    ''' </summary>
    Private Sub ViramenteDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ViramenteDataGridView.CellClick
        If e.RowIndex >= 0 Then
            ValoareInitialaCampSuma = CDbl(ViramenteDataGridView.Item(3, e.RowIndex).Value)
            If e.ColumnIndex = 3 Then
                ViramenteDataGridView.BeginEdit(True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Every column, amounts included, is ordered by CompareEx on the cells' text instead of the
    ''' grid's default comparison. Handled makes the grid use SortResult.
    ''' </summary>
    Private Sub ViramenteDataGridView_SortCompare(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles ViramenteDataGridView.SortCompare
        e.SortResult = salbrd.Sistem.Sortare.CompareEx(e.CellValue1.ToString, e.CellValue2.ToString)
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Refreshes ValoareInitialaCampSuma whenever focus enters a cell, including keyboard moves. It
    ''' also gives the amount cell a white, left-aligned edit look that CellLeave undoes.
    ''' </summary>
    Private Sub ViramenteDataGridView_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ViramenteDataGridView.CellEnter
        ValoareInitialaCampSuma = CDbl(ViramenteDataGridView.Item(3, e.RowIndex).Value)
        If e.ColumnIndex = 3 Then
            If ViramenteDataGridView.SelectedRows.Count > 0 Then
                ViramenteDataGridView.SelectedRows.Item(0).Cells(e.ColumnIndex).Style.BackColor = Color.White
                ViramenteDataGridView.SelectedRows.Item(0).Cells(e.ColumnIndex).Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            End If
        End If
    End Sub

    ''' <summary>
    ''' Commits any pending edit before leaving the amount cell, which raises CellEndEdit for
    ''' validation, then restores the blue, right-aligned look.
    ''' </summary>
    Private Sub ViramenteDataGridView_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ViramenteDataGridView.CellLeave
        If e.ColumnIndex = 3 Then
            If ViramenteDataGridView.SelectedRows.Count > 0 Then
                With ViramenteDataGridView.Item(e.ColumnIndex, e.RowIndex)
                    If .IsInEditMode Then
                        ViramenteDataGridView.EndEdit(DataGridViewDataErrorContexts.LeaveControl)
                    End If
                    .Style.BackColor = Color.LightSteelBlue
                    .Style.Alignment = DataGridViewContentAlignment.MiddleRight
                End With
            End If
        End If
    End Sub

    ''' <summary>
    ''' Validates an edited amount. Non-numeric text (CDbl throws), a negative value, or a
    ''' commission rate reported as -1 each show a message and put back ValoareInitialaCampSuma. A
    ''' valid value updates the record keyed by the row's IBAN in column 0, its commission and the
    ''' displayed totals.
    ''' </summary>
    Private Sub ViramenteDataGridView_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ViramenteDataGridView.CellEndEdit
        Dim val As Double
        Dim valoare As String = ViramenteDataGridView.Item(e.ColumnIndex, e.RowIndex).Value
        Try
            val = CDbl(valoare)
            If val < 0 Then
                With New salbrd.Confirmare("Eroare", "Valoarea introdusa nu poate fi negativa !", 2)
                    .Dispose()
                End With
                ViramenteDataGridView.Item(e.ColumnIndex, e.RowIndex).Value = ValoareInitialaCampSuma
            Else
                If ComisionRetragere() = -1 Then
                    With New salbrd.Confirmare("Eroare", "Comisionul de retragere introdus este invalid! Acest comision trebuie sa fie un numar cuprins in intervalul 0..1.", 2)
                        .Dispose()
                    End With
                    ViramenteDataGridView.Item(e.ColumnIndex, e.RowIndex).Value = ValoareInitialaCampSuma
                Else
                    ViramenteDataGridView.Item(e.ColumnIndex, e.RowIndex).Value = val
                    FisierF2Curent.Element(ViramenteDataGridView.Item(0, e.RowIndex).Value).Suma = val
                    ' Commission is a percentage of the amount: 1000 at a rate of 0.5 gives 1000 *
                    ' 0.5 / 100 = 5.
                    FisierF2Curent.Element(ViramenteDataGridView.Item(0, e.RowIndex).Value).ValoareComisionRetragere = val * ComisionRetragere() / 100
                    ' The total and the commission total are each rounded to two decimals,
                    ' midpoint away from zero, before being added: 1250.375 and 6.25 give 1250.38
                    ' + 6.25 = 1256.63.
                    TotalFisierTextBox.Text = (CDbl(Math.Round(FisierF2Curent.Total(), 2, MidpointRounding.AwayFromZero)) + Math.Round(FisierF2Curent.TotalComisionRetragere(), 2, MidpointRounding.AwayFromZero)).ToString("#,##0.00") & " " & Conventie.Valuta
                    TotalComisioaneRetragereTextBox.Text = FisierF2Curent.TotalComisionRetragere().ToString("#,##0.00") & " " & Conventie.Valuta
                    NumarViramenteTextBox.Text = FisierF2Curent.NumarViramente
                    NumarSalariatiTextBox.Text = FisierF2Curent.Elemente.Count
                End If
            End If
        Catch err As Exception
            With New salbrd.Confirmare("Eroare", "Valoarea introdusa trebuie sa fie un numar !", 2)
                .Dispose()
            End With
            ViramenteDataGridView.Item(e.ColumnIndex, e.RowIndex).Value = ValoareInitialaCampSuma
        End Try
    End Sub
End Class 'MainForm
