' Runs the main form's step-by-step flow that imports salary data, checks the totals, generates
' the payment file, encodes it, and reads it back for checking. It also loads and saves user
' options and does the startup checks. InainteButton_Click branches on PasCurent and calls Inainte
' only when a step succeeds, so each step's result decides whether the wizard moves on. The steps
' share state through FisierF2Curent, Conventie, xAgent, Decodor and My.Settings. Long background
' work is awaited by polling a status while pumping the message loop. The helpers further down
' check the regional number format, prepare the Intrare and Iesire folders, build the step
' descriptions, read command-line arguments and persist each checkbox option as soon as it
' changes.
Imports RaldeNor.Conventie
Imports RaldeNor
Imports RaldeNor.Conventie.FisierF2
Imports RaldeNor.Import.Model
Imports RaldeNor.Sistem.Validare
Imports RaldeNor.Agent
Imports System.Threading

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Also handles double-clicks on the seven mode buttons, so double-clicking a mode runs the
    ''' same step logic as pressing the forward button.
    ''' </summary>
    Private Sub InainteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InainteButton.Click, Optiune1SelectionButton.DubluClic, Optiune2SelectionButton.DubluClic, Optiune7SelectionButton.DubluClic, Optiune6SelectionButton.DubluClic, Optiune5SelectionButton.DubluClic, Optiune4SelectionButton.DubluClic, Optiune3SelectionButton.DubluClic
        ' Cleared at the start of every forward action, before any step logic runs.
        Anulare = False

        ' Only steps 0 to 5 have a branch here; for any other PasCurent value the click changes
        ' nothing beyond Anulare.
        Select Case PasCurent
            Case 0
                Inainte()
                salveazaOptiuni()
                selectIdConventie()
            Case 1
                ' validareIdConventie returns a non-empty string for a valid id. The typed text is
                ' then normalised with the 00000# pattern, so "42" becomes "000042" before it is
                ' stored on Conventie.
                If Conventie.Validari.validareIdConventie(idConventieComboBox.Text).Length > 0 Then
                    idConventieComboBox.Text = Microsoft.VisualBasic.Format(CInt(idConventieComboBox.Text), "00000#")
                    Conventie.IdConventie = idConventieComboBox.Text
                    Inainte()
                    SelectieModPanel.Focus()
                Else
                    Log.AddLog("Eroare : ID-ul conventiei nu este valid ! Trebuie sa introduceti obligatoriu id-ul pentru conventia dumneavoasta. ID-ul trebuie sa fie un numar pozitiv format din maxim 6 cifre. Acest ID il puteti primi de la banca in caz ca nu-l cunoasteti.", True, Drawing.Color.Red)
                    ' The dialog is used only through its constructor and is disposed straight
                    ' away; afterwards selectIdConventie is called again so the user can retry on
                    ' the same step.
                    With New Confirmare("Eroare", "ID-ul conventiei nu este valid ! Trebuie sa introduceti obligatoriu id-ul pentru conventia dumneavoasta. ID-ul trebuie sa fie un numar pozitiv format din maxim 6 cifre. Acest ID il puteti primi de la banca in caz ca nu-l cunoasteti.", Confirmare.Tip.OK)
                        .Dispose()
                    End With
                    selectIdConventie()
                End If

            Case 2 'selectare mod de lucru
                ' The step 3 page is disabled during the import and re-enabled at the end of this
                ' branch, whether or not the import succeeded.
                setStepControlsStatus(Pasul3TabPage, False)
                ' Each mode button is tested on its own rather than with ElseIf. Every selected
                ' option runs its import, and each one calls Inainte only if the import returned
                ' True and the import object's status is not Esuat.
                If Optiune1SelectionButton.Valoare Then
                    If ImportFisierF2() Then Inainte()
                End If
                If Optiune2SelectionButton.Valoare Then
                    If ImportDate(Import.Model.TipImport.Plata, "|") Then
                        If FisTxt.Status <> Import.Procesare.Stare.Esuat Then Inainte()
                    End If
                End If
                If Optiune3SelectionButton.Valoare Then
                    If ImportDate(Import.Model.TipImport.TXT, "|") Then
                        If FisTxt.Status <> Import.Procesare.Stare.Esuat Then Inainte()
                    End If
                End If
                If Optiune4SelectionButton.Valoare Then
                    ' The DBF mode is the only one that checks FisDbf; the text, payment,
                    ' multiline and XML modes all check FisTxt.
                    If ImportDate(Import.Model.TipImport.DBF, "|") Then
                        If FisDbf.Status <> Import.Procesare.Stare.Esuat Then Inainte()
                    End If
                End If
                If Optiune5SelectionButton.Valoare Then
                    ' For this mode the user picks the delimiter; cancelling the dialog only logs
                    ' a message and leaves the wizard on this step.
                    Dim dlgDelimitatorImport As New SelectareDelimitator()
                    If dlgDelimitatorImport.ShowDialog() = DialogResult.OK Then
                        If ImportDate(Import.Model.TipImport.TXT, dlgDelimitatorImport.DelimitatorSelectat) Then
                            If FisTxt.Status <> Import.Procesare.Stare.Esuat Then : Inainte() : End If
                        End If
                    Else
                        Log.AddLog("Importul a fost anulat de utilizator.", True, Drawing.Color.Red)
                    End If
                End If
                If Optiune6SelectionButton.Valoare Then
                    If ImportDate(Import.Model.TipImport.MULTILINE, "") Then
                        If FisTxt.Status <> Import.Procesare.Stare.Esuat Then Inainte()
                    End If
                End If
                If Optiune7SelectionButton.Valoare Then
                    If ImportDate(Import.Model.TipImport.XML, ";") Then
                        If FisTxt.Status <> Import.Procesare.Stare.Esuat Then Inainte()
                    End If
                End If
                'actualizari interfata de numar angajati si total salarii
                NumarSalariatiTextBox.Text = FisierF2Curent.Elemente.Count
                TotalFisierTextBox.Text = FisierF2Curent.Total().ToString("#,##0.00") & " " & Conventie.Valuta
                NumarViramenteTextBox.Text = FisierF2Curent.NumarViramente()
                ActualizeazaComisioane()
                setStepControlsStatus(Pasul3TabPage, True)
                salveazaOptiuni()
            Case 3 'validare sume
                setStepControlsStatus(Pasul4TabPage, False)
                ' A zero total blocks the step. The upper limit also counts withdrawal
                ' commissions: for example, 499,999,000 plus 2,000 gives 500,001,000, which is
                ' above 500000000.0 and is rejected.
                If FisierF2Curent.Total = 0 Then
                    With New Confirmare("Eroare sume", "Totalul sumelor introduse pana in prezent este 0. Nu se poate continua in aceste conditii.", Confirmare.Tip.OK)
                        .Dispose()
                    End With
                ElseIf (FisierF2Curent.Total + FisierF2Curent.TotalComisionRetragere > 500000000.0) Then
                    With New Confirmare("Eroare sume", "Totalul sumelor introduse pana in prezent depaseste limita admisa de program. Nu se poate continua in aceste conditii.", Confirmare.Tip.OK)
                        .Dispose()
                    End With
                Else
                    Inainte()
                End If
                setStepControlsStatus(Pasul4TabPage, True)
            Case 4 'setarea datei
                ' Leaves before any control is disabled, so an invalid date simply keeps the user
                ' on this step.
                If verificaSelectieData() = False Then Exit Select
                setStepControlsStatus(Pasul5TabPage, False)
                InLucruTextBox.Text = "Procedura de generare in desfasurare ..."
                constructieFisierPictureBox.Image = constructieFisierInCursPictureBox.Image
                ' If the output folder cannot be created, the page is re-enabled and the wizard
                ' steps back before xAgent is created.
                If verificareDirectorIesire() = False Then : setStepControlsStatus(Pasul5TabPage, True) : Inapoi() : Exit Select : End If
                xAgent = New RaldeNor.Agent.Agent(Conventie.IdConventie, FisierF2Curent.DirectorIesire, Me)
                Inainte()
                'constructie header
                With xAgent
                    ' The record count passed to the header is two more than
                    ' FisierF2Curent.NumarViramente.
                    .BuildHeader(Conventie.IdConventie, _
                                 Conventie.Valuta, _
                                 FisierF2Curent.DataAnLunaZi, _
                                 FisierF2Curent.NumarViramente + 2)
                    Log.AddLog("Header fisier = " & .getHeader.ToString, True, Drawing.Color.Green)
                    ' The header text is stored under the "Header" key with a line feed appended;
                    ' the footer added later gets none.
                    .Final.Add("Header", xAgent.getHeader.ToString & vbLf)

                    'constructie body
                    .GenereazaBody(FisierF2Curent)
                    ' Polls the status while pumping window messages, so the UI stays responsive.
                    ' The footer is built only after the body has finished, because it must follow
                    ' it.
                    While xAgent.StatusGenerareBody = Procesare.Stare.Procesare
                        My.Application.DoEvents()
                    End While

                    'constructie footer
                    .BuildFooter(Conventie.IdConventie, FisierF2Curent)
                    .Final.Add("Footer", .getFooter.ToString)

                    'creare fisier
                    .GenereazaFisierInClar()
                End With
                ' Waits for the plain file to be written before checking xAgent.Eroare, which is
                ' only meaningful after generation ends.
                While xAgent.StatusGenerareFisier = Procesare.Stare.Procesare
                    My.Application.DoEvents()
                End While

                If Not xAgent.Eroare Is Nothing Then
                    With New Confirmare("Eroare", "O eroare a fost intalnita la generarea fisierului final(DAT)." & vbNewLine & vbNewLine & "Mesaj eroare: " & vbNewLine & xAgent.Eroare.Message, Confirmare.Tip.Eroare)
                        .Dispose()
                    End With
                    Log.AddLog("O eroare a fost intalnita la generarea fisierului final(DAT)." & vbNewLine & "Eroare: " & xAgent.Eroare.Message, True, Drawing.Color.Green)
                    Inapoi()
                Else
                    Try
                        ' Any previous final file is deleted first, so the encoder writes a fresh
                        ' file rather than leaving old output behind.
                        If My.Computer.FileSystem.FileExists(xAgent.FisierFinal) Then My.Computer.FileSystem.DeleteFile(xAgent.FisierFinal)
                        If My.Settings.GenereazaFisierDebug Then
                            Try
                                Log.AddLog("Generare fisier debug ...", False, Drawing.Color.Green)
                                ' TrimEnd removes the trailing backslash of DirectorIesire before
                                ' joining, so the debug copy lands directly in the output folder;
                                ' an existing copy is overwritten.
                                System.IO.File.Copy(xAgent.Fisier, FisierF2Curent.DirectorIesire.TrimEnd("\") & "\" & "salbrd_debug.txt", True)
                                Log.AddLog("ok", True, Drawing.Color.Green)
                            Catch ex As Exception
                                ' A failed debug copy is only logged and does not stop encoding.
                                Log.AddLog("esuat", True, Drawing.Color.Green)
                            End Try
                        End If
                        ' Encodes the plain file produced by xAgent into xAgent.FisierFinal, then
                        ' waits in the same polling pattern; an interrupted encoding sends the
                        ' wizard back one step.
                        Decodor = New Criptor(xAgent.Fisier, xAgent.FisierFinal, 10000, Me)
                        Decodor.Start(Criptor.Tip.Encode)
                        While Decodor.StareDecodor = Procesare.Stare.Procesare
                            My.Application.DoEvents()
                        End While
                        If Decodor.Intrerupt Then Inapoi()
                    Catch ex As Exception
                        Log.AddLog("Fisierul " & My.Computer.FileSystem.GetName(xAgent.FisierFinal) & " nu a putut fi generat datorita unei erori." & vbNewLine & "Eroare: " & ex.Message, True, Drawing.Color.Red)
                        With New Confirmare("Eroare", "Fisierul " & My.Computer.FileSystem.GetName(xAgent.FisierFinal) & " nu a putut fi generat datorita unei erori." & vbCrLf & vbCrLf & "Eroare: " & vbNewLine & ex.Message, Confirmare.Tip.Eroare)
                            .Dispose()
                        End With
                        Inapoi()
                    End Try
                End If
                ' xAgent is disposed on every path that reaches this point, whether generation
                ' succeeded or failed.
                xAgent.Dispose()
                InLucruTextBox.Text = TerminatTextBox.Text
                setStepControlsStatus(Pasul5TabPage, True)
            ' Decodes the final file produced in step 4 (its path is read from the xAgent field)
            ' into a temporary working file, then sums the amounts it contains for the user to
            ' check.
            Case 5
                Inainte()
                ' The whole tab control stays disabled until the temporary file has been deleted
                ' at the end of this branch.
                setStepControlsStatus(WizardTabControl, False)
                Log.AddLog("Verificare si incarcare fisier generat...", True, Drawing.Color.Green)
                ' SumaFisier is reset so that re-entering this step does not add to an earlier
                ' sum.
                SumaFisier = 0
                FisierF2Curent.FisierLucru = FileIO.FileSystem.GetTempFileName
                Decodor = New Criptor(xAgent.FisierFinal, FisierF2Curent.FisierLucru, 10000, Me)
                Decodor.Start(Criptor.Tip.Decode)
                While Decodor.StareDecodor = Procesare.Stare.Procesare
                    My.Application.DoEvents()
                End While
                If Not Decodor.Intrerupt Then
                    With New System.IO.StreamReader(FisierF2Curent.FisierLucru)
                        Dim linie As String
                        Do While Not .EndOfStream
                            linie = .ReadLine()
                            ' Only non-blank lines of exactly 37 characters that start with "RO"
                            ' count. Mid from column 25 takes the last 13 characters, and that
                            ' text is converted to the type of SumaCurenta.
                            If (Microsoft.VisualBasic.Trim(linie) <> "" And linie.Length = 37 And Microsoft.VisualBasic.Left(linie, 2) = "RO") Then
                                SumaCurenta = Microsoft.VisualBasic.Mid(linie, 25)
                                SumaFisier += SumaCurenta
                            End If
                            My.Application.DoEvents()
                        Loop
                        .Dispose()
                        ' The amounts are summed as whole hundredths and scaled once at the end,
                        ' so a single line ending in 0000000012345 contributes 123.45.
                        SumaFisier /= 100
                        If My.Settings.AutoSalvare Then
                            Log.AddLog("Auto salvare sesiune ...", False, Drawing.Color.Green)
                            ' The session is exported with "|" as the separator to autosalvare.txt
                            ' in the Intrare folder under the application directory, overwriting
                            ' the previous autosave.
                            ExportFisier(True, False, My.Application.Info.DirectoryPath & "\Intrare\autosalvare.txt", "|")
                        End If
                        Log.AddLog("Postprocesare fisier incheiata.", True, Drawing.Color.Green)
                        VerificareTotalSumeTextBox.Focus()
                    End With
                End If
                ' The temporary working file is deleted even when decoding was interrupted.
                Sistem.Fisiere.StergeFisiere(FisierF2Curent.FisierLucru)
                setStepControlsStatus(WizardTabControl, True)
        End Select
    End Sub

    Private Sub InapoiButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InapoiButton.Click
        Inapoi()
    End Sub

    Private Sub IesireButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IesireButton.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shows the log window each time the main form is activated, so it reappears after being
    ''' hidden behind other windows.
    ''' </summary>
    Private Sub MainForm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        Log.Show()
    End Sub

    ''' <summary>
    ''' Keeps the log window docked directly below the main form, with the left edges aligned,
    ''' whenever the form moves.
    ''' </summary>
    Private Sub MainForm_Move(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Move
        Log.Top = Me.Top + Me.Height
        Log.Left = Me.Left
        Log.BringToFront()
    End Sub

    Private Sub MainForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitializareAplicatie()
    End Sub

    ''' <summary>
    ''' Saves the options and disposes the log window; End then terminates the whole process, so no
    ''' code after this handler runs.
    ''' </summary>
    Private Sub MainForm_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        salveazaOptiuni()
        Log.Dispose()
        Me.Dispose()
        End
    End Sub

    Private Sub MainForm_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' When closing without confirmation is enabled, Oprire runs straight away. Otherwise it
        ' runs only if the user answers Yes, and any other answer cancels the close.
        If My.Settings.inchideFaraConfirmare Then
            e.Cancel = False
            Oprire()
        Else
            With New Confirmare("Inchid program", "Doriti intradevar sa inchideti programul ?", Confirmare.Tip.DaNu)
                If .DialogResult = Windows.Forms.DialogResult.Yes Then
                    e.Cancel = False
                    Oprire()
                Else
                    e.Cancel = True
                End If
                .Dispose()
            End With
        End If

    End Sub

    ''' <summary>
    ''' Settings.Upgrade runs only while CallSettingsUpgrade is True; the flag is cleared and saved
    ''' at once, so later starts skip it.
    ''' </summary>
    Private Sub checkUpgradeSettings()
        If My.Settings.CallSettingsUpgrade = True Then
            My.Settings.Upgrade()
            My.Settings.CallSettingsUpgrade = False
            My.Settings.Save()
        End If
    End Sub

    ''' <summary>
    ''' TineMinte is always stored and Save always runs. All other options are written only when
    ''' remembering is enabled, so turning it off keeps the last remembered values untouched.
    ''' </summary>
    Private Sub salveazaOptiuni()
        My.Settings.TineMinte = TineMinteSetariCheckBox.Checked
        If TineMinteSetariCheckBox.Checked Then
            With My.Settings
                .Societate = NumeSocietateTextBox.Text
                ' The id and its history are saved only once PasCurent is past 2; an invalid id is
                ' saved as "000000".
                If PasCurent > 2 Then
                    .IdConventie = IIf(Conventie.Validari.validareIdConventie(idConventieComboBox.Text).Length > 0, idConventieComboBox.Text, "000000")
                End If
                .Valuta = ValutaConventieComboBox.Text
                .DeschideFolder = AutoDeschideFolderCheckBox.Checked
                .IgnoraRegionalSettings = IgnoreRegionalSettingsCheckBox.Checked
                .AutoSalvare = AutoSalvareSesiuneCheckBox.Checked
                .LocatieSuplimentara = LocatieSuplimentaraCheckBox.Checked
                .PermiteDubluri = PermiteDubluriCheckBox.Checked
                .incarcaIdFisiereF2 = incarcaIduriFisiereF2IntrareCheckBox.Checked
                .AscundePrimulPas = saltAutomatPas2CheckBox.Checked
                .GenereazaFisierDebug = GenereazaFisierDebugCheckBox.Checked
                'lucruri fine  -> se salveaza aceleasi informatii in settings.IstoricIdConventie
                If PasCurent > 2 Then salveazaIstoricIdConventie()
            End With
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Reload discards any unsaved in-memory setting changes before the form is filled. The
    ''' currency list is rebuilt from Conventie.Valute each time, so repeated calls do not duplicate
    ''' entries.
    ''' </summary>
    Private Sub incarcaOptiuni()
        With My.Settings
            .Reload()
            'incarcareLista Valute 
            ValutaConventieComboBox.Items.Clear()
            For Each valuta As String In Conventie.Valute
                ValutaConventieComboBox.Items.Add(valuta)
            Next

            If .TineMinte Then
                ' Ids and company names given valid on the command line take precedence over
                ' remembered or default values.
                If Not idLinieComandaValid Then Conventie.IdConventie = IIf(Conventie.Validari.validareIdConventie(.IdConventie).Length > 0, .IdConventie, "000000")
                If Not idLinieComandaValid Then NumeSocietateTextBox.Text = .Societate

                ' An unknown stored currency falls back to "RON".
                Conventie.Valuta = IIf(Conventie.valutaEsteValida(.Valuta), .Valuta, "RON")
                ' Setting a checkbox fires its CheckedChanged handler (where one exists) only if
                ' the value actually changes, and those handlers save settings immediately.
                TineMinteSetariCheckBox.Checked = .TineMinte
                IgnoreRegionalSettingsCheckBox.Checked = .IgnoraRegionalSettings
                AutoDeschideFolderCheckBox.Checked = .DeschideFolder
                AutoSalvareSesiuneCheckBox.Checked = .AutoSalvare
                LocatieSuplimentaraCheckBox.Checked = .LocatieSuplimentara
                PermiteDubluriCheckBox.Checked = .PermiteDubluri
                incarcaIduriFisiereF2IntrareCheckBox.Checked = .incarcaIdFisiereF2
                idConventieComboBox.Text = Conventie.IdConventie
                saltAutomatPas2CheckBox.Checked = .AscundePrimulPas
                GenereazaFisierDebugCheckBox.Checked = .GenereazaFisierDebug
            Else
                If Not idLinieComandaValid Then idConventieComboBox.Text = "000000"
                If Not idLinieComandaValid Then NumeSocietateTextBox.Text = "Nume Societate"
                Conventie.Valuta = "RON"
                IgnoreRegionalSettingsCheckBox.Checked = False
                AutoDeschideFolderCheckBox.Checked = False
                AutoSalvareSesiuneCheckBox.Checked = True
                LocatieSuplimentaraCheckBox.Checked = False
                PermiteDubluriCheckBox.Checked = False
                incarcaIduriFisiereF2IntrareCheckBox.Checked = True
                saltAutomatPas2CheckBox.Checked = False
                GenereazaFisierDebugCheckBox.Checked = False
            End If
        End With
        setMenuButtons()
        ' Set after the item list has been refilled, so the text matches the currency chosen
        ' above.
        ValutaConventieComboBox.Text = Conventie.Valuta
    End Sub

    ''' <summary>
    ''' Every control in SelectieModPanel must be a SelectionButton, because the loop casts each one
    ''' and would throw on any other control type.
    ''' </summary>
    Private Sub setMenuButtons()
        For Each btn As SelectionButton In SelectieModPanel.Controls
            btn.CuloareSelectat = My.Settings.culoareSelectieMeniu
        Next
    End Sub

    Private Sub getRegionalSettings()
        LimbaCurenta = Thread.CurrentThread.CurrentCulture
        ' If the decimal and group separators are the same character for either currency or
        ' numbers, amounts cannot be told apart. The user is warned and the process ends at once.
        If LimbaCurenta.NumberFormat.CurrencyDecimalSeparator = LimbaCurenta.NumberFormat.CurrencyGroupSeparator Or _
           LimbaCurenta.NumberFormat.NumberGroupSeparator = LimbaCurenta.NumberFormat.NumberDecimalSeparator Then
            With New Confirmare("Atentie!!!", "Programul a detectat o configurare improprie a formatului numeric la nivel de sistem de operare." & vbNewLine & vbNewLine & "Caracterul pentru zecimale este acelasi cu cel pentru separarea grupurilor de cifre dintr-un numar ceea ce nu este in regula." & vbNewLine & vbNewLine & "Corectati acest lucru prin accesarea sectiunii pentru setari regionale din Control Panel. Pentru instructiuni in acest sens accesati manualul de utilizare al programului Salarii PRISAVIK .NET" & vbNewLine & vbNewLine & "Programul nu va functiona normal in conditiile actuale si se va inchide dupa apasarea butonului Ok.", Confirmare.Tip.Eroare)
                .Dispose()
            End With
            Me.Dispose()
            End
        End If

    End Sub

    ''' <summary>
    ''' The input folder path has no trailing backslash, while the output folder path ends with one.
    ''' A failure to create the input folder ends the program, but a failure to create the output
    ''' folder is only logged.
    ''' </summary>
    Private Sub setFileSystem()
        FisierF2Curent.DirectorIntrare = Sistem.SiruriCaractere.EliminaBackslash(My.Application.Info.DirectoryPath) & "\Intrare"
        FisierF2Curent.DirectorIesire = My.Application.Info.DirectoryPath & "\Iesire" & "\"
        If verificareDirectorIntrare() = False Then End
        verificareDirectorIesire()
    End Sub

    ''' <summary>
    ''' Returns False only when the folder was missing and could not be created, after showing a
    ''' fatal-error dialog; an existing folder returns True.
    ''' </summary>
    Private Function verificareDirectorIntrare() As Boolean
        If FileIO.FileSystem.DirectoryExists(FisierF2Curent.DirectorIntrare) = False Then
            Log.AddLog("Directorul intrare nu a fost localizat in directorul aplicatiei !", True, Drawing.Color.Red)
            Log.AddLog("Se creeaza directorul INTRARE ...", False, Drawing.Color.Green)
            Try
                MkDir(FisierF2Curent.DirectorIntrare)
                Log.AddLog("director creat", True, Drawing.Color.Green)
            Catch ex As Exception
                Log.AddLog("eroare", True, Drawing.Color.Red)
                With New Confirmare("Eroare fatala", "O eroare a aparut la crearea directorului" & " Intrare " & "!" & vbNewLine & vbNewLine & "Asigurati-va ca aveti drepturi de scriere in folderul unde a fost instalata aplicatia " & NumeProgram & "!" & vbNewLine & vbNewLine & "Este recomandat sa anuntati administratorul pentru a face aceste verificari! Programul se va inchide acum.", Confirmare.Tip.Eroare)
                    .Dispose()
                End With
                Return False
            End Try
        End If
        Return True
    End Function

    ''' <summary>
    ''' Unlike the input check, a failure here only logs the exception message and returns False,
    ''' leaving it to the caller to decide what to do.
    ''' </summary>
    Private Function verificareDirectorIesire() As Boolean
        If My.Computer.FileSystem.DirectoryExists(FisierF2Curent.DirectorIesire) = False Then
            Log.AddLog("Directorul IESIRE nu a fost localizat in directorul aplicatiei !", True, Drawing.Color.Red)
            Log.AddLog("Se creeaza directorul IESIRE ...", False, Drawing.Color.Green)
            Try
                MkDir(FisierF2Curent.DirectorIesire)
                Log.AddLog("director creat", True, Drawing.Color.Green)
            Catch ex As Exception
                Log.AddLog("eroare", True, Drawing.Color.Red)
                Log.AddLog("Descriere eroare: " & ex.Message, True, Drawing.Color.Red)
                Return False
            End Try
        End If
        Return True
    End Function

    Private Sub setProgramTexts()
        NumeProgram = My.Resources.NumeProgram
        VersiuneProgram = My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build & "." & My.Application.Info.Version.MinorRevision
        MainTitleLabel.Text = NumeProgram & " - Automatizare Generare Fisier Salarii"
        ' The descriptions name the program, so they are built once NumeProgram is set; PasCurent
        ' must be one of their keys.
        setProgramDescriptions()
        PasCurentLabel.Text = Descrieri.Item(PasCurent)
        Me.Text = NumeProgram & " v" & VersiuneProgram
    End Sub

    ''' <summary>
    ''' The dictionary is recreated on each call, so calling this twice does not fail on duplicate
    ''' keys. It holds one description for each step key from 0 to 6.
    ''' </summary>
    Public Sub setProgramDescriptions()
        Descrieri = New Dictionary(Of Integer, String)
        With Descrieri
            .Add(0, "Aplicatia " & NumeProgram & " este pregatita pentru procesarea unui fisier F2.")
            .Add(1, "Introduceti informatiile necesare programului pentru a putea continua. ID-ul conventiei este obligatoriu altfel nu se poate continua.")
            .Add(2, "Selectati modul de lucru dorit si apasati butonul inainte pentru a continua.")
            .Add(3, "Verificati sau introduceti sumele pentru angajatii dvs. in lista de mai jos. Inainte de a continua verificati intotdeauna daca totalul afisat corespunde cu totalul dumneavoastra.")
            .Add(4, "Programul are nevoie in continuare de data la care doriti sa faceti viramentele in conturile angajatilor.")
            .Add(5, "Procesare informatii. Generare si validare fisier DAT in vederea transmiterii la PRISAVIK.")
            .Add(6, "Verificare informatii introduse anterior pentru eliminarea posibilelor erori. In cazul in care se introduc informatiile ce corespund cu cele din fisierul DAT generat atunci se va putea genera borderoul cu sumele virate.")
        End With
    End Sub

    Private Sub getSystemParameters()
        Log.AddLog("Director lucru : " & My.Application.Info.DirectoryPath, True, Drawing.Color.Green)
        Log.AddLog("Director intrare : " & FisierF2Curent.DirectorIntrare, True, Drawing.Color.Green)
        Log.AddLog("Setari regionale : " & LimbaCurenta.DisplayName, True, Drawing.Color.Green)
        Log.AddLog("Windows codpage (ANSI) : " & System.Text.Encoding.Default.WindowsCodePage, True, Drawing.Color.Green)
        Log.AddLog("Separator zecimale : " & LimbaCurenta.NumberFormat.CurrencyDecimalSeparator, True, Drawing.Color.Green)
        Log.AddLog("Separator mii : " & LimbaCurenta.NumberFormat.CurrencyGroupSeparator, True, Drawing.Color.Green)
        Log.AddLog(Sistem.Informatii.getSistemOperare, True, Drawing.Color.Green)
    End Sub

    ''' <summary>
    ''' Element 0 of GetCommandLineArgs is the program path, so a length of 3 means exactly two user
    ''' arguments: the id and the company name. Any other count, or an invalid id, reaches the end
    ''' of the function and returns the default False.
    ''' </summary>
    Private Function getCommandLine() As Boolean
        Dim args() As String = Environment.GetCommandLineArgs
        If args.Length = 3 Then
            Dim argIdConventie As String = args(1)
            Dim argNumeSocietate As String = args(2)
            Dim result As String = Conventie.Validari.validareIdConventie(argIdConventie)
            If result.Length > 0 Then
                ' The value returned by validation, not the raw argument, is stored in both
                ' Conventie and the combo box.
                Conventie.IdConventie = result
                idConventieComboBox.Text = result
                NumeSocietateTextBox.Text = argNumeSocietate.Trim
                Return True
            End If
        End If
    End Function

    ''' <summary>
    ''' After the options dialog closes, the skip-first-step flag and menu colours are re-read,
    ''' because the dialog may have changed them in My.Settings.
    ''' </summary>
    Private Sub setariLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles setariLinkLabel.LinkClicked
        With New Optiuni
            .ShowDialog()
            .Dispose()
        End With

        With My.Settings
            saltAutomatPas2CheckBox.Checked = .AscundePrimulPas
        End With

        setMenuButtons()

    End Sub

    ''' <summary>
    ''' This handler and the ones below write their option and save it immediately, independent of
    ''' the remember-settings choice applied by salveazaOptiuni.
    ''' </summary>
    Private Sub saltAutomatPas2CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saltAutomatPas2CheckBox.CheckedChanged
        My.Settings.AscundePrimulPas = saltAutomatPas2CheckBox.Checked
        My.Settings.Save()
    End Sub

    Private Sub TineMinteSetariCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TineMinteSetariCheckBox.CheckedChanged
        My.Settings.TineMinte = TineMinteSetariCheckBox.Checked
        My.Settings.Save()
    End Sub

    Private Sub IgnoreRegionalSettingsCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IgnoreRegionalSettingsCheckBox.CheckedChanged
        My.Settings.IgnoraRegionalSettings = IgnoreRegionalSettingsCheckBox.Checked
        My.Settings.Save()
    End Sub

    Private Sub AutoDeschideFolderCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoDeschideFolderCheckBox.CheckedChanged
        My.Settings.DeschideFolder = AutoDeschideFolderCheckBox.Checked
        My.Settings.Save()
    End Sub

    Private Sub AutoSalvareSesiuneCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoSalvareSesiuneCheckBox.CheckedChanged
        My.Settings.AutoSalvare = AutoSalvareSesiuneCheckBox.Checked
        My.Settings.Save()
    End Sub

    Private Sub LocatieSuplimentaraCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LocatieSuplimentaraCheckBox.CheckedChanged
        My.Settings.LocatieSuplimentara = LocatieSuplimentaraCheckBox.Checked
        My.Settings.Save()
    End Sub


End Class
