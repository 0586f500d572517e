' Reacts to events from four worker objects (the current F2 file, the text importer, the DBF
' importer and the generating agent). Each handler writes a colored entry to Log and, where an
' operation starts or ends, toggles the wait cursor and shows or hides the single
' DecodareProgressBar. Every source writes to that same bar, so the handlers only work as intended
' when one operation runs at a time. During an export, StartExport disables the step-four tab
' controls, and FinalExport, EroareExport and ExportIntrerupt each re-enable them. The text
' importer and agent status handlers branch on the processing state: Initializat enters busy mode,
' Intrerupt and Finalizat leave it, and any other state changes nothing.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Export date in DBF"

    ''' <summary>
    ''' The step-four controls are disabled first so the user cannot start another step while the
    ''' export runs. This entry is logged with False, and the finish, error and interrupt messages
    ''' that follow begin with a space, so keep their wording in step if either side changes.
    ''' </summary>
    Private Sub FisierF2Curent_StartExport(ByVal sender As Object, ByVal e As RaldeNor.Export.ExportArgs) Handles FisierF2Curent.StartExport
        setStepControlsStatus(Pasul4TabPage, False)
        Log.AddLog("Export date in fisierul " & System.IO.Path.GetFileName(e.Filename) & " in desfasurare ...", False, Color.Green)
        Me.UseWaitCursor = True
        DecodareProgressBar.Visible = True
    End Sub

    ''' <summary>
    ''' One of three terminal export handlers. Each one has to restore the cursor, the bar and the
    ''' step-four controls, or the tab stays disabled after the export stops.
    ''' </summary>
    Private Sub FisierF2Curent_FinalExport(ByVal sender As Object, ByVal e As RaldeNor.Export.ExportArgs) Handles FisierF2Curent.FinalExport
        Log.AddLog(" finalizat", True, Color.Green)
        Log.AddLog("Fisierul exportat : " & e.Filename, True, Color.Green)
        Me.UseWaitCursor = False
        DecodareProgressBar.Visible = False
        setStepControlsStatus(Pasul4TabPage, True)
    End Sub

    ''' <summary>
    ''' Logs the message of the exception carried by the args. e.Eroare is read without a null
    ''' check, so the raiser must always supply an exception.
    ''' </summary>
    Private Sub FisierF2Curent_EroareExport(ByVal sender As Object, ByVal e As RaldeNor.Export.EroareExportArgs) Handles FisierF2Curent.EroareExport
        Log.AddLog(" eroare", True, Color.Red)
        Log.AddLog("Eroare export : " & e.Eroare.Message, True, Color.Red)
        Me.UseWaitCursor = False
        DecodareProgressBar.Visible = False
        setStepControlsStatus(Pasul4TabPage, True)
    End Sub

    Private Sub FisierF2Curent_ExportProgresModificat(ByVal sender As Object, ByVal e As RaldeNor.Export.ExportProgresArgs) Handles FisierF2Curent.ExportProgresModificat
        ' ProgressBar.Value throws ArgumentOutOfRangeException outside Minimum..Maximum, so
        ' e.Progres has to stay within the bar's range. The same bar is also driven by the import
        ' and agent handlers.
        DecodareProgressBar.Value = e.Progres
    End Sub

    ''' <summary>
    ''' Bound to ExportIntrerupt despite the method name. It restores the UI the same way the other
    ''' terminal handlers do, but logs no file name.
    ''' </summary>
    Private Sub FisierF2Curent_ExportDbfIntrerupt(ByVal sender As Object, ByVal e As System.EventArgs) Handles FisierF2Curent.ExportIntrerupt
        Log.AddLog(" intrerupt", True, Color.Red)
        Me.UseWaitCursor = False
        DecodareProgressBar.Visible = False
        setStepControlsStatus(Pasul4TabPage, True)
    End Sub

#End Region

#Region "Evenimentele fisierului F2"

    ''' <summary>
    ''' Reports the bad format twice with the same text: once in the log and once through a
    ''' confirmation form. The form is disposed as soon as its constructor returns, and nothing else
    ''' is called on it.
    ''' </summary>
    Private Sub FisierF2Curent_EroareFormatFisierF2(ByVal sender As Object, ByVal e As System.EventArgs) Handles FisierF2Curent.EroareFormatFisierF2
        Log.AddLog("Eroare : Formatul fisierului F2 nu este cel asteptat de aplicatie. Solicitati un nou fisier de la PRISAVIK sau copiati din nou fisierul corect in directorul intrare.", True, Color.Red)
        Dim frmConfirmare As New RaldeNor.Confirmare("Fisier F2 invalid", "Formatul fisierului F2 nu este cel asteptat de aplicatie. Solicitati un nou fisier de la PRISAVIK sau copiati din nou fisierul corect in directorul intrare.", 2)
        frmConfirmare.Dispose()
    End Sub


    Private Sub FisierF2Curent_IdConventieEronat(ByVal sender As Object, ByVal e As RaldeNor.Import.ImportArgs) Handles FisierF2Curent.IdConventieEronat
        Dim cHeader As String = "Eroare"
        Dim cMsg As String
        ' Example: e.NumarLinie = 12 yields "...numarul 12" followed by two line breaks, then the
        ' id found in the file and the expected id taken from Conventie.IdConventie.
        cMsg = "In fisierul F2 utilizat in acest moment s-a detectat un id eronat de conventie la inregistrarea cu numarul " & CStr(e.NumarLinie) & vbNewLine & vbNewLine & ". Id gasit = " & e.IdConventieEronat & ", Id corect = " & Conventie.IdConventie & "." & vbNewLine & vbNewLine & "Pentru a rezolva problema va rog sa luati legatura cu banca pentru a solicita un fisier F2 corect si actualizat."
        Dim frmConfirmare As New RaldeNor.Confirmare(cHeader, cMsg, 2)
        frmConfirmare.Dispose()
    End Sub

    Private Sub FisierF2Curent_ImportDateFinalizat(ByVal sender As Object, ByVal e As RaldeNor.Import.ImportArgs) Handles FisierF2Curent.ImportDateFinalizat
        ' Stores the outcome in the form-level ImportSucces field, and the log line is built from
        ' that field so both agree. IIf returns Object, which is why both CType casts are needed;
        ' IIf evaluates both branches, which is harmless here because they are constants.
        ImportSucces = e.Succes
        Log.AddLog("Decriptare fisier F2 incheiata " & CType(IIf(ImportSucces, "fara erori", "cu erori"), String), True, CType(IIf(ImportSucces, Color.Green, Color.Red), Color))
    End Sub

    Private Sub FisierF2Curent_InitializareFisierF2(ByVal sender As Object, ByVal e As System.EventArgs) Handles FisierF2Curent.InitializareFisierF2
        Log.AddLog("Fisier F2 initializat", True, Color.Green)
    End Sub

    Private Sub FisierF2Curent_StartImportDate(ByVal sender As Object, ByVal e As System.EventArgs) Handles FisierF2Curent.StartImportDate
        Log.AddLog("Import fisier decriptat in aplicatie", True, Color.Green)
    End Sub

    Private Sub FisierF2Curent_StartValidareConturiIban(ByVal sender As Object, ByVal e As System.EventArgs) Handles FisierF2Curent.StartValidareConturiIban
        Log.AddLog("Validare conturi iban angajati", True, Color.Green)
    End Sub

    Private Sub FisierF2Curent_ValidareConturiIbanTerminata(ByVal sender As Object, ByVal e As RaldeNor.Import.ValidareIbanArgs) Handles FisierF2Curent.ValidareConturiIbanTerminata
        ' Zero invalid accounts logs a green success line. Exactly one selects the singular
        ' message, and two or more select the plural one (for example, Count = 3 falls to Case
        ' Else). Only the invalid path shows a confirmation form.
        If e.ConturiInvalide.Count > 0 Then
            Dim cMsg As String = ""
            Select Case e.ConturiInvalide.Count
                Case 1
                    cMsg = "Programul a detectat un cont iban invalid in fisierul F2.Anuntati banca."
                Case Else
                    cMsg = "Programul a detectat mai multe conturi iban invalide in fisierul F2.Anuntati banca."
            End Select
            Log.AddLog(cMsg, True, Color.Red)
            Dim frmConfirmare As New RaldeNor.Confirmare("Eroare", cMsg, 2)
            frmConfirmare.Dispose()
        Else
            Log.AddLog("Toate conturile iban au fost validate cu succes", True, Color.Green)
        End If
    End Sub

#End Region

#Region " Evenimentele obiectului fisTxt"

    Private Sub FisTxt_FisierInexistent(ByVal sender As Object, ByVal e As RaldeNor.Import.FisierArgs) Handles FisTxt.FisierInexistent
        Log.AddLog("Fisierul " & e.Fisier & " nu exista sau nu a putut fi accesat.", True, Color.Red)
    End Sub


    Private Sub FisTxt_ProgresModificat(ByVal sender As Object, ByVal e As RaldeNor.Import.ProgresArgs) Handles FisTxt.ProgresModificat
        ' Same shared bar and the same range rule as the export progress handler.
        DecodareProgressBar.Value = e.Progres
    End Sub

    Private Sub FisTxt_StareModificata(ByVal sender As Object, ByVal e As RaldeNor.Import.StareArgs) Handles FisTxt.StareModificata
        ' Initializat shows the bar and the wait cursor. Intrerupt and Finalizat hide both again,
        ' so a text import that never reports one of these two leaves the form in busy mode.
        Select Case e.Stare
            Case RaldeNor.Import.Procesare.Stare.Initializat
                Log.AddLog("Import date din fisier text in desfasurare.", True, Color.Green)
                Me.UseWaitCursor = True
                DecodareProgressBar.Visible = True
            Case RaldeNor.Import.Procesare.Stare.Intrerupt
                Log.AddLog("Procedura intrerupta de utilizator.", True, Color.Red)
                DecodareProgressBar.Visible = False
                Me.UseWaitCursor = False
            Case RaldeNor.Import.Procesare.Stare.Finalizat
                Log.AddLog("Procedura finalizata.", True, Color.Green)
                Me.UseWaitCursor = False
                DecodareProgressBar.Visible = False
            Case Else
        End Select
    End Sub

#End Region

#Region " Evenimentele obiectului fisDbf"

    Private Sub FisDbf_FisierInexistent(ByVal sender As Object, ByVal e As RaldeNor.Import.FisierArgs) Handles FisDbf.FisierInexistent
        Log.AddLog("Fisierul " & e.Fisier & " nu exista sau nu a putut fi accesat.", True, Color.Red)
    End Sub


    Private Sub FisDbf_ProgresModificat(ByVal sender As Object, ByVal e As RaldeNor.Import.ProgresArgs) Handles FisDbf.ProgresModificat
        DecodareProgressBar.Value = e.Progres
    End Sub

    Private Sub FisDbf_StareModificata(ByVal sender As Object, ByVal e As RaldeNor.Import.StareArgs) Handles FisDbf.StareModificata
        ' Unlike the text importer, this handler only logs. It never touches the cursor or the
        ' bar, and the Intrerupt case writes nothing.
        Select Case e.Stare
            Case RaldeNor.Import.Procesare.Stare.Initializat
                Log.AddLog("Import date din fisier dbf in desfasurare.", True, Color.Green)

            Case RaldeNor.Import.Procesare.Stare.Intrerupt

            Case RaldeNor.Import.Procesare.Stare.Finalizat
                Log.AddLog("Procedura import dbf finalizata.", True, Color.Green)

            Case Else
        End Select
    End Sub

#End Region


#Region "Evenimentele obiectului xAgent"

    ''' <summary>
    ''' Body generation and file generation both report progress into DecodareProgressBar, so the
    ''' bar shows whichever phase reported last.
    ''' </summary>
    Private Sub xAgent_ProgresGenerareBodyModificat(ByVal sender As Object, ByVal e As RaldeNor.Import.ProgresArgs) Handles xAgent.ProgresGenerareBodyModificat
        DecodareProgressBar.Value = e.Progres
    End Sub

    Private Sub xAgent_ProgresGenerareFisierModificat(ByVal sender As Object, ByVal e As RaldeNor.Import.ProgresArgs) Handles xAgent.ProgresGenerareFisierModificat
        DecodareProgressBar.Value = e.Progres
    End Sub

    ''' <summary>
    ''' The start entry is logged with False, and the interrupt or finish text begins with a space
    ''' to complete that same "Generare corp fisier ..." entry.
    ''' </summary>
    Private Sub xAgent_StatusGenerareBodyModificat(ByVal sender As Object, ByVal e As RaldeNor.Import.StareArgs) Handles xAgent.StatusGenerareBodyModificat
        Select Case e.Stare
            Case RaldeNor.Import.Procesare.Stare.Initializat
                Me.UseWaitCursor = True
                DecodareProgressBar.Visible = True
                Log.AddLog("Generare corp fisier ...", False, Color.Green)
            Case RaldeNor.Import.Procesare.Stare.Intrerupt
                Me.UseWaitCursor = False
                DecodareProgressBar.Visible = False
                Log.AddLog(" procedura intrerupta de utilizator.", True, Color.Red)
            Case RaldeNor.Import.Procesare.Stare.Finalizat
                Me.UseWaitCursor = False
                DecodareProgressBar.Visible = False
                Log.AddLog(" finalizat.", True, Color.Green)
            Case Else

        End Select
    End Sub

    ''' <summary>
    ''' Follows the same state pattern as the body handler, for the phase that writes the file
    ''' structure to a temporary file. Both handlers set UseWaitCursor directly, so the last state
    ''' received decides the cursor.
    ''' </summary>
    Private Sub xAgent_StatusGenerareFisierModificat(ByVal sender As Object, ByVal e As RaldeNor.Import.StareArgs) Handles xAgent.StatusGenerareFisierModificat
        Select Case e.Stare
            Case RaldeNor.Import.Procesare.Stare.Initializat
                Me.UseWaitCursor = True
                DecodareProgressBar.Visible = True
                Log.AddLog("Generare structura fisier in fisierul temporar ...", False, Color.Green)
            Case RaldeNor.Import.Procesare.Stare.Intrerupt
                Me.UseWaitCursor = False
                DecodareProgressBar.Visible = False
                Log.AddLog(" procedura intrerupta de utilizator.", True, Color.Red)
            Case RaldeNor.Import.Procesare.Stare.Finalizat
                Me.UseWaitCursor = False
                DecodareProgressBar.Visible = False
                Log.AddLog(" finalizat.", True, Color.Green)
            Case Else

        End Select
    End Sub

#End Region


End Class
