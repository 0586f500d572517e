' Handles the main form's menu commands, link labels and grid events for the list of transfers
' held in FisierF2Curent. Bulk edits (reset, add or subtract a value) change each record's Suma
' and also the matching column 3 cell of ViramenteDataGridView, in two separate loops. They then
' refresh the total and the transfer count, and ActualizeazaComisioane recomputes the withdrawal
' commission row by row. The calendar combo boxes, the chain of verification text boxes and the
' Decodor encryption events each run their own small flow of focus, selection and status display.
' CSV and DBF exports keep pumping window messages until FisierF2Curent.StareExport leaves
' EnProcesare.
Imports RaldeNor

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ' Evenimente Procesare - start
    Private Sub ViramenteDataGridView_CellMouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles ViramenteDataGridView.CellMouseMove
        ' Only column 3, the sum column, shows the hand cursor. Moving over any other cell resets
        ' it, including row-header cells, where ColumnIndex is -1.
        If e.ColumnIndex = 3 Then
            ViramenteDataGridView.Cursor = Cursors.Hand
        Else
            ViramenteDataGridView.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub IbanuriIgnorate2LinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles IbanuriIgnorate2LinkLabel.LinkClicked
        ' The ignored-records dialog opens only when at least one element was ignored. Otherwise
        ' an information message is shown and the Confirmare instance is disposed at once.
        If FisierF2Curent.ElementeIgnorate.Count > 0 Then
            InregistrariIgnorate.ShowDialog()
        Else
            Dim d As New Confirmare("Info", "In acest moment nu exista conturi iban ignorate de aplicatie.", 0)
            d.Dispose()
        End If
    End Sub

    Private Sub StandardToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StandardToolStripMenuItem.Click
        ' Each border-style item clears all three check marks through DebifeazaToate before
        ' checking itself, so exactly one of the three stays checked.
        ViramenteDataGridView.CellBorderStyle = DataGridViewCellBorderStyle.Raised
        DebifeazaToate()
        StandardToolStripMenuItem.Checked = True
    End Sub

    Private Sub DToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DToolStripMenuItem.Click
        ViramenteDataGridView.CellBorderStyle = DataGridViewCellBorderStyle.Sunken
        DebifeazaToate()
        DToolStripMenuItem.Checked = True
    End Sub

    Private Sub OfficeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OfficeToolStripMenuItem.Click
        ViramenteDataGridView.CellBorderStyle = DataGridViewCellBorderStyle.Single
        DebifeazaToate()
        OfficeToolStripMenuItem.Checked = True
    End Sub

    Private Sub DebifeazaToate()
        StandardToolStripMenuItem.Checked = False
        DToolStripMenuItem.Checked = False
        OfficeToolStripMenuItem.Checked = False
    End Sub

    Private Sub InitializeazaViramenteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InitializeazaViramenteToolStripMenuItem.Click
        ' Resetting is offered only when the current total is above zero. A zero total gets a
        ' warning instead and nothing changes.
        If FisierF2Curent.Total > 0 Then
            Dim c As New Confirmare("Initializare viramente", "Doriti intradevar sa initializati lista curenta ? Toate sumele introduse se vor pierde !", 3)
            ' The answer is read from c.DialogResult straight after construction, with no
            ' ShowDialog call here, and the dialog is disposed after either answer.
            If c.DialogResult = DialogResult.Yes Then
                For Each a As RaldeNor.Conventie.FisierF2.Inregistrare In FisierF2Curent.Elemente
                    a.Suma = 0
                Next
                ' The grid keeps its own copy of each sum in column 3, so it is zeroed separately
                ' from the records. Otherwise the table would keep showing the old amounts.
                For Each row As DataGridViewRow In ViramenteDataGridView.Rows
                    row.Cells(3).Value = 0
                Next
                ' ActualizeazaComisioane runs last and rewrites TotalFisierTextBox with the
                ' commissions added. The text set here is therefore only the base total until that
                ' call returns.
                TotalFisierTextBox.Text = FisierF2Curent.Total.ToString("#,##0.00") & " " & Conventie.Valuta
                NumarViramenteTextBox.Text = FisierF2Curent.NumarViramente()
                ActualizeazaComisioane()
            End If
            c.Dispose()
        Else
            Dim c As New Confirmare("Atentie", "Totalul sumelor din tabel este deja zero, procedura abandonata !", 2)
            c.Dispose()
        End If
    End Sub

    Private Sub SalveazaSesiuneaToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SalveazaSesiuneaToolStripMenuItem.Click
        ' The wizard step controls stay disabled while ExportFisier writes the session and are
        ' re-enabled once it returns.
        setStepControlsStatus(WizardTabControl, False)
        ExportFisier(True, False, "", "|")
        setStepControlsStatus(WizardTabControl, True)
    End Sub

    Private Sub AfiseazaViramenteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AfiseazaViramenteToolStripMenuItem.Click
        ' The selected row's first cell is selected and its sum cell is restyled before the
        ' summary window opens.
        If ViramenteDataGridView.SelectedRows.Count > 0 Then
            ViramenteDataGridView.SelectedRows(0).Cells(0).Selected = True
            ViramenteDataGridView.SelectedRows(0).Cells(3).Style.BackColor = Color.LightSteelBlue
            ViramenteDataGridView.SelectedRows(0).Cells(3).Style.Alignment = DataGridViewContentAlignment.MiddleRight
        End If
        Dim w As New Viramente()
        With w
            For Each rr As RaldeNor.Conventie.FisierF2.Inregistrare In FisierF2Curent.Elemente
                ' Only records with a positive Suma are copied into the summary grid, in the order
                ' IBan, CNP, Nume, Suma. Zero amounts never appear there.
                If rr.Suma > 0 Then .ViramenteDataGridView.Rows.Add(rr.IBan, rr.CNP, rr.Nume, rr.Suma)
            Next rr
            ' A form shown with ShowDialog is not disposed when it closes, so Dispose follows
            ' explicitly.
            w.ShowDialog()
            w.Dispose()
        End With
    End Sub

    Private Sub AdaugaLaToateOValoareToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AdaugaLaToateOValoareToolStripMenuItem.Click
        Dim a As New Valoare("Aduna valoare")
        If a.ShowDialog = DialogResult.OK Then
            ' The smallest sum predicts whether any result goes negative. For example, with
            ' SumaMinima 50 and a value of -80, 50 + -80 = -30, so the user must confirm before
            ' continuing.
            If FisierF2Curent.SumaMinima + a.ValoareSelectata < 0 Then
                Dim c As New Confirmare("Atentie", "In urma operatiunii rezulta sume negative !" & vbNewLine & vbNewLine & _
                        "Apasati DA pentru a continua insa toate sumele mai mici ca 0 vor avea valoarea 0 sau NU pentru a anula operatiunea !", 3)
                If c.DialogResult = DialogResult.No Then
                    c.Dispose()
                    Exit Sub
                Else
                    c.Dispose()
                End If
            End If
            ' Any result below zero is clamped to 0. With the value -80, a sum of 50 becomes 0 and
            ' a sum of 200 becomes 120.
            For Each v As RaldeNor.Conventie.FisierF2.Inregistrare In FisierF2Curent.Elemente
                If v.Suma + a.ValoareSelectata < 0 Then
                    v.Suma = 0
                Else
                    v.Suma += a.ValoareSelectata
                End If
            Next
            ' The same clamping is repeated on the grid's column 3 cells so the display matches
            ' the records.
            For Each row As DataGridViewRow In ViramenteDataGridView.Rows
                If (row.Cells(3).Value + a.ValoareSelectata) < 0 Then
                    row.Cells(3).Value = 0
                Else
                    row.Cells(3).Value += a.ValoareSelectata
                End If
            Next
            TotalFisierTextBox.Text = FisierF2Curent.Total.ToString("#,##0.00") & " " & Conventie.Valuta
            NumarViramenteTextBox.Text = FisierF2Curent.NumarViramente()
            ActualizeazaComisioane()
        End If
        ' Selection is restored only when a row is selected. This runs even after the value dialog
        ' is cancelled.
        If ViramenteDataGridView.SelectedRows.Count = 0 Then Exit Sub
        ViramenteDataGridView.SelectedRows(0).Cells(0).Selected = True
        ViramenteDataGridView.SelectedRows(0).Cells(3).Selected = True
    End Sub

    Private Sub ScadeDinToateOValoareToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ScadeDinToateOValoareToolStripMenuItem.Click
        Dim a As New Valoare("Scade valoare")
        If a.ShowDialog = DialogResult.OK Then
            ' This mirrors the add handler with the sign reversed. With SumaMinima 20 and a value
            ' of 30, 20 - 30 = -10 triggers the prompt; afterwards a sum of 100 becomes 70 and a
            ' sum of 20 becomes 0.
            If FisierF2Curent.SumaMinima - a.ValoareSelectata < 0 Then
                Dim c As New Confirmare("Atentie", "In urma operatiunii rezulta sume negative !" & vbNewLine & vbNewLine & _
                        "Apasati DA pentru a continua insa toate sumele mai mici ca 0 vor avea valoarea 0 sau NU pentru a anula operatiunea !", 3)
                If c.DialogResult = DialogResult.No Then
                    c.Dispose()
                    Exit Sub
                Else
                    c.Dispose()
                End If
            End If
            For Each v As RaldeNor.Conventie.FisierF2.Inregistrare In FisierF2Curent.Elemente
                If v.Suma - a.ValoareSelectata < 0 Then
                    v.Suma = 0
                Else
                    v.Suma -= a.ValoareSelectata
                End If
            Next
            For Each row As DataGridViewRow In ViramenteDataGridView.Rows
                If (row.Cells(3).Value - a.ValoareSelectata) < 0 Then
                    row.Cells(3).Value = 0
                Else
                    row.Cells(3).Value -= a.ValoareSelectata
                End If
            Next
            TotalFisierTextBox.Text = FisierF2Curent.Total.ToString("#,##0.00") & " " & Conventie.Valuta
            NumarViramenteTextBox.Text = FisierF2Curent.NumarViramente()
            ActualizeazaComisioane()
        End If
        If ViramenteDataGridView.SelectedRows.Count = 0 Then Exit Sub
        ViramenteDataGridView.SelectedRows(0).Cells(0).Selected = True
        ViramenteDataGridView.SelectedRows(0).Cells(3).Selected = True
    End Sub

    Private Sub CautaInListaToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CautaInListaToolStripMenuItem.Click
        ' The search window opens modelessly with Show, so the main form stays usable while it is
        ' open.
        Cautare.Show()
    End Sub

    Private Sub AfiseazaListaIbanuriIgnorateToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AfiseazaListaIbanuriIgnorateToolStripMenuItem.Click
        If FisierF2Curent.ElementeIgnorate().Count > 0 Then
            InregistrariIgnorate.ShowDialog()
        Else
            Dim d As New Confirmare("Info", "In acest moment nu exista conturi iban ignorate de aplicatie.", 0)
            d.Dispose()
        End If
    End Sub

    Private Sub AfisazaInregistrariIgnorateLaImportToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AfisazaInregistrariIgnorateLaImportToolStripMenuItem.Click
        If FisierF2Curent.ElementeIgnorate().Count > 0 Then
            InregistrariIgnorate.ShowDialog()
        Else
            Dim d As New Confirmare("Info", "In timpul importului nu a fost ignorata nici o inregistrare datorita contului iban invalid.", 0)
            d.Dispose()
        End If
    End Sub

    Private Sub ExportaInFisierToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExportaInFisierToolStripMenuItem.Click
        If ExportSaveFileDialog.ShowDialog() = DialogResult.OK Then
            ' The export parameters carry the chosen file name and the
            ' exportNumaiSumeMaiMariCaZero setting.
            FisierF2Curent.ExportCsv(New RaldeNor.Export.ExportParam(ExportSaveFileDialog.FileName, My.Settings.exportNumaiSumeMaiMariCaZero, True, ","))
            ' The loop calls DoEvents to keep the form responsive until the export state leaves
            ' EnProcesare.
            While FisierF2Curent.StareExport = RaldeNor.Import.Procesare.Stare.EnProcesare
                My.Application.DoEvents()
            End While
        End If
    End Sub

    Private Sub ExportDBFToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExportDBFToolStripMenuItem.Click
        ' Trailing backslashes are trimmed before the file name is appended, so "C:\out\" and
        ' "C:\out" both give "C:\out\expsal.dbf".
        Dim fdrop As String = FisierF2Curent.DirectorIesire.TrimEnd(New Char() {"\"c}) & "\expsal.dbf"
        Try
            ' Any existing expsal.dbf is deleted first. A failure to delete or to export lands in
            ' the Catch below.
            If IO.File.Exists(fdrop) Then IO.File.Delete(fdrop)
            FisierF2Curent.ExportaDbf(New RaldeNor.Export.ExportParam(fdrop, My.Settings.exportNumaiSumeMaiMariCaZero))
            While FisierF2Curent.StareExport = RaldeNor.Import.Procesare.Stare.EnProcesare
                My.Application.DoEvents()
            End While
        Catch ex As Exception
            ' The exception text is shown in an application-modal message box, and the handler
            ' then returns.
            MsgBox("Exportul fisierului DBF a esuat : " & ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation Or MsgBoxStyle.ApplicationModal, "Eroare")
        End Try
    End Sub

    Private Sub ActualizeazaComisioane()
        ' Every recalculation goes through this method, so it returns early when no file is
        ' loaded.
        If FisierF2Curent Is Nothing Then Exit Sub
        ' When the checkbox is cleared, the percentage is zero, so every row's commission becomes
        ' 0.
        FisierF2Curent.ProcentComisionRetragere = IIf(ComisionRetragereCheckBox.Checked, ComisionRetragere(), 0)
        ' The grid is disabled during the loop and re-enabled at the end.
        ViramenteDataGridView.Enabled = False
        For Each rw As DataGridViewRow In ViramenteDataGridView.Rows
            ' Each row's record is looked up by the value in column 0, and its commission is the
            ' column 3 sum times the percentage, rounded to 2 decimals. For example, 1234.56 at
            ' 1.5 gives 18.5184, which rounds to 18.52.
            FisierF2Curent.Element(ViramenteDataGridView.Item(0, rw.Index).Value).ValoareComisionRetragere = Math.Round(ViramenteDataGridView.Item(3, rw.Index).Value * FisierF2Curent.ProcentComisionRetragere / 100, 2)
        Next
        ' The displayed file total is the base total plus the summed commissions, formatted
        ' "#,##0.00" and followed by the currency code.
        TotalFisierTextBox.Text = (Convert.ToDouble(FisierF2Curent.Total) + FisierF2Curent.TotalComisionRetragere).ToString("#,##0.00") & " " & Conventie.Valuta
        TotalComisioaneRetragereTextBox.Text = FisierF2Curent.TotalComisionRetragere.ToString("#,##0.00") & " " & Conventie.Valuta
        ViramenteDataGridView.Enabled = True
    End Sub

    Private Sub ComisionRetragereCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComisionRetragereCheckBox.CheckedChanged
        ' The percentage combo box is enabled only while the commission checkbox is checked.
        ComisionRetragereComboBox.Enabled = ComisionRetragereCheckBox.Checked
        FisierF2Curent.ProcentComisionRetragere = IIf(ComisionRetragereCheckBox.Checked, ComisionRetragere(), 0)
        ActualizeazaComisioane()
    End Sub

    Private Sub ComisionRetragereComboBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComisionRetragereComboBox.TextChanged
        If FisierF2Curent Is Nothing Then Exit Sub
        ' An empty or blank entry sets the percentage to zero; any other text is handed to
        ' PreiaComision.
        If ComisionRetragereComboBox.Text.Trim = "" Then
            FisierF2Curent.ProcentComisionRetragere = 0
        Else
            PreiaComision()
        End If
        ActualizeazaComisioane()
    End Sub

    Private Sub ComisionRetragereComboBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComisionRetragereComboBox.Validated
        If FisierF2Curent Is Nothing Then Exit Sub
        If ComisionRetragereComboBox.Text.Trim = "" Then
            ' Writing "0" back into the box fires TextChanged, which recalculates once more before
            ' the call at the end of this handler.
            ComisionRetragereComboBox.Text = "0"
            FisierF2Curent.ProcentComisionRetragere = 0
        Else
            PreiaComision()
        End If
        ActualizeazaComisioane()
    End Sub

    Private Sub DataDeAziLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles DataDeAziLinkLabel.LinkClicked
        ' The month, day and year combo boxes are filled for the current date by
        ' Sistem.Data.InitializareCalendar.
        Sistem.Data.InitializareCalendar(LunaComboBox, ZiuaComboBox, AnulComboBox)
    End Sub

    Private Sub LunaComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LunaComboBox.SelectedIndexChanged
        ' Changing the month or the year rebuilds the day list for that month and the year text.
        ' Both handlers make the same call.
        Sistem.Data.ActualizareSelectieLuna(LunaComboBox, ZiuaComboBox, AnulComboBox.Text)
    End Sub

    Private Sub AnulComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AnulComboBox.SelectedIndexChanged
        Sistem.Data.ActualizareSelectieLuna(LunaComboBox, ZiuaComboBox, AnulComboBox.Text)
    End Sub

    Private Sub DateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AnulComboBox.SelectedValueChanged, LunaComboBox.SelectedValueChanged, ZiuaComboBox.SelectedValueChanged
        Try
            ' The day name is shown only when all three combo boxes have a selection. The month is
            ' SelectedIndex + 1 because index 0 is the first month.
            If LunaComboBox.SelectedIndex > -1 And AnulComboBox.SelectedIndex > -1 And ZiuaComboBox.SelectedIndex > -1 Then _
             NumeZiLabel.Text = Sistem.Data.Ziua(New Date(AnulComboBox.Text, LunaComboBox.SelectedIndex + 1, ZiuaComboBox.Text))
        Catch ex As Exception
            ' A day that does not exist in the chosen month, such as day 31 in a 30-day month,
            ' makes the Date constructor throw. The label is then left empty.
            NumeZiLabel.Text = ""
        End Try
    End Sub

    Private Sub PrimaZiSaptViitoareLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles PrimaZiSaptViitoareLinkLabel.LinkClicked
        ' Changing the year or the month runs ActualizareSelectieLuna on the day list, so the day is
        ' set last. The day index is Day minus 1 because the list starts at day 1.
        AnulComboBox.Text = Format(Sistem.Data.PrimaZiSaptamanaViitoare().Year, "####")
        LunaComboBox.SelectedIndex = Sistem.Data.PrimaZiSaptamanaViitoare().Month - 1
        ZiuaComboBox.SelectedIndex = Sistem.Data.PrimaZiSaptamanaViitoare().Day - 1
    End Sub

    Private Sub InLucruTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles InLucruTextBox.GotFocus
        ' Select(0, 0) puts the caret at the start with nothing selected, so the text is not
        ' highlighted on focus.
        InLucruTextBox.Select(0, 0)
    End Sub

    Private Sub VerificareTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerificareTimer.Tick
        ' Each timer tick reruns VerificareInformatii.
        VerificareInformatii()
    End Sub

    Private Sub VerificareTotalSumeTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles VerificareTotalSumeTextBox.KeyDown
        Dim ktc As Keys = e.KeyCode
        ' Return and Down both move to the next verification box and select its text. The order is
        ' total, day, month, year, then currency, and Up moves back one step.
        If ktc = Keys.Return Then
            VerificareZiuaTextBox.Focus()
            VerificareZiuaTextBox.SelectAll()
        ElseIf ktc = Keys.Down Then
            VerificareZiuaTextBox.Focus()
            VerificareZiuaTextBox.SelectAll()
        End If
    End Sub

    Private Sub VerificareZiuaTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles VerificareZiuaTextBox.KeyDown
        Dim ktc As Keys = e.KeyCode
        If ktc = Keys.Return Then
            VerificareLunaTextBox.Focus()
            VerificareLunaTextBox.SelectAll()
        ElseIf ktc = Keys.Down Then
            VerificareLunaTextBox.Focus()
            VerificareLunaTextBox.SelectAll()
        ElseIf ktc = Keys.Up Then
            VerificareTotalSumeTextBox.Focus()
            VerificareTotalSumeTextBox.SelectAll()
        End If
    End Sub

    Private Sub VerificareLunaTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles VerificareLunaTextBox.KeyDown
        Dim ktc As Keys = e.KeyCode
        If ktc = Keys.Return Then
            VerificareAnTextBox.Focus()
            VerificareAnTextBox.SelectAll()
        ElseIf ktc = Keys.Down Then
            VerificareAnTextBox.Focus()
            VerificareAnTextBox.SelectAll()
        ElseIf ktc = Keys.Up Then
            VerificareZiuaTextBox.Focus()
            VerificareZiuaTextBox.SelectAll()
        End If
    End Sub

    Private Sub VerificareAnTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles VerificareAnTextBox.KeyDown
        Dim ktc As Keys = e.KeyCode
        If ktc = Keys.Return Then
            ' The currency combo box receives focus without SelectAll, unlike the text boxes
            ' earlier in the chain.
            VerificareValutaComboBox.Focus()
        ElseIf ktc = Keys.Down Then
            VerificareValutaComboBox.Focus()
        ElseIf ktc = Keys.Up Then
            VerificareLunaTextBox.Focus()
            VerificareLunaTextBox.SelectAll()
        End If
    End Sub

    Private Sub VerificareValutaComboBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles VerificareValutaComboBox.KeyDown
        ' Up leaves the combo box only when the first item is selected. On any later item, Up
        ' keeps its normal role of moving the selection within the list.
        If VerificareValutaComboBox.SelectedIndex = 0 AndAlso e.KeyCode = Keys.Up Then
            VerificareAnTextBox.Focus()
            VerificareAnTextBox.SelectAll()
        End If
    End Sub

    Private Sub FinalizareProceduraButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FinalizareProceduraButton.Click
        FinalizareProceduraGenerare()
    End Sub

    Private Sub DespreProgramLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles DespreProgramLinkLabel.LinkClicked
        DespreProgram.ShowDialog()
    End Sub

    Private Sub AjutorLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles AjutorLinkLabel.LinkClicked
        ' The help file is looked for in the application directory, and a missing file ends the
        ' handler after an error message.
        If Not FileIO.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\" & "salbrd.chm") Then
            MsgBox("Manualul programului nu a fost gasit in directorul aplicatiei ! Reinstalati aplicatia pentru a rezolva problema !", MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation Or MsgBoxStyle.ApplicationModal, "Eroare")
            Exit Sub
        End If
        Help.ShowHelp(Parent, My.Application.Info.DirectoryPath & "\salbrd.chm")
    End Sub

    Private Sub Ajutor2LinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Ajutor2LinkLabel.LinkClicked
        If Not FileIO.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\" & "salbrd.chm") Then
            MsgBox("Manualul programului nu a fost gasit in directorul aplicatiei ! Reinstalati aplicatia pentru a rezolva problema !", MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation Or MsgBoxStyle.ApplicationModal, "Eroare")
            Exit Sub
        End If
        Help.ShowHelp(Parent, My.Application.Info.DirectoryPath & "\salbrd.chm")
    End Sub

    Private Sub ajutorSumeLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ajutorSumeLinkLabel.LinkClicked
        ' The explanation text for wrong sums comes from the application resources.
        MsgBox(My.Resources.ExpicatiiSumeEronate, MsgBoxStyle.OkOnly Or MsgBoxStyle.Information Or MsgBoxStyle.ApplicationModal, "Info")
    End Sub

    Private Sub ListareToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListareToolStripMenuItem.Click
        ' An empty company name is replaced by a single space before it reaches Preview. The title
        ' combines the program name, the agreement id and the currency.
        Sistem.Listare.Preview(ViramenteDataGridView, IIf(NumeSocietateTextBox.Text = "", " ", NumeSocietateTextBox.Text), NumeProgram & " - Lista salariati conventie " & Conventie.IdConventie & " Valuta : " & Conventie.Valuta, "L")
    End Sub

    Private Sub SchimbaImagineHeader()
        ' BufferPanel acts as a temporary slot, so the images on MainPanel and NextPicPanel trade
        ' places. Each double-click alternates between the two images.
        BufferPanel.BackgroundImage = MainPanel.BackgroundImage
        MainPanel.BackgroundImage = NextPicPanel.BackgroundImage
        NextPicPanel.BackgroundImage = BufferPanel.BackgroundImage
    End Sub

    Private Sub MainPanel_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MainPanel.DoubleClick
        SchimbaImagineHeader()
    End Sub

    Private Sub PasCurentLabel_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PasCurentLabel.DoubleClick
        SchimbaImagineHeader()
    End Sub

    Private Sub MainTitleLabel_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MainTitleLabel.DoubleClick
        SchimbaImagineHeader()
    End Sub

    Private Sub MainPicturePictureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainPicturePictureBox.Click
        ' Process.Start opens the address with the system's default handler.
        System.Diagnostics.Process.Start("http://www.banca.example")
    End Sub

#Region " Decodor - Start "

    Private Sub Decodor_DecodareFinalizata(ByVal sender As Object, ByVal e As RaldeNor.Conventie.FisierF2.Criptor.RezultateCriptareArgs) Handles Decodor.DecodareFinalizata
        ' The finished image is set for every result, and -1, -100 and -16 swap it for the failed image.
        constructieFisierPictureBox.Image = constructieFisierFinalizataPictureBox.Image
        Select Case e.Rezultat
            Case -1
                constructieFisierPictureBox.Image = constructieFisierEsuataPictureBox.Image
                Select Case e.TipOperatie
                    Case RaldeNor.Conventie.FisierF2.Criptor.Tip.Criptare
                        Log.AddLog(vbNewLine & "Eroare : criptare esuata.", True, Color.Red)
                    Case RaldeNor.Conventie.FisierF2.Criptor.Tip.Decriptare
                        Log.AddLog(vbNewLine & "Eroare : dimensiune bloc date invalid.", True, Color.Red)
                End Select
                ' Only the -1 result calls Inapoi. The -100 and -16 results just log and reset the
                ' progress display.
                Inapoi()
            Case -100
                constructieFisierPictureBox.Image = constructieFisierEsuataPictureBox.Image
                Log.AddLog("Fisierul sursa (" & e.FisierIntrare & ") nu exista !", True, Color.Red)
            Case -16
                constructieFisierPictureBox.Image = constructieFisierEsuataPictureBox.Image
                Log.AddLog(" procedura intrerupta de utilizator.", True, Color.Red)
            Case Else
                Select Case e.TipOperatie
                    Case RaldeNor.Conventie.FisierF2.Criptor.Tip.Criptare
                        Log.AddLog("Fisierul " & My.Computer.FileSystem.GetName(e.FisierFinal) & " a fost criptat cu succes in directorul iesire din " & My.Application.Info.DirectoryPath & ".", True, Color.Green)
                    Case RaldeNor.Conventie.FisierF2.Criptor.Tip.Decriptare
                        Log.AddLog(" finalizat.", True, Color.Green)
                End Select
        End Select
        ' The progress bar is hidden and the wait cursor cleared for every result, including the
        ' failure cases.
        DecodareProgressBar.Visible = False
        UseWaitCursor = False
    End Sub

    Private Sub Decodor_DecodarePornita(ByVal sender As Object, ByVal e As RaldeNor.Conventie.FisierF2.Criptor.CriptareArgs) Handles Decodor.DecodarePornita
        ' The wait cursor and the progress bar are turned on here and turned off again in
        ' DecodareFinalizata.
        UseWaitCursor = True
        DecodareProgressBar.Visible = True
        Select Case e.TipOperatie
            Case RaldeNor.Conventie.FisierF2.Criptor.Tip.Criptare
                Log.AddLog("Criptare fisier ...", False, Color.Green)
            Case RaldeNor.Conventie.FisierF2.Criptor.Tip.Decriptare
                Log.AddLog("Decriptare fisier ...", False, Color.Green)
        End Select
    End Sub

    Private Sub Decodor_ProgresModificat(ByVal sender As Object, ByVal e As RaldeNor.Conventie.FisierF2.Criptor.CriptareArgs) Handles Decodor.ProgresModificat
        ' ProgressBar.Value throws if e.Progres falls outside the bar's Minimum to Maximum range.
        DecodareProgressBar.Value = e.Progres
    End Sub

#End Region

    Private Sub FisierF2Curent_ContIbanInvalid(ByVal sender As Object, ByVal e As RaldeNor.Import.ValidareIbanArgs) Handles FisierF2Curent.ContIbanInvalid
    End Sub

End Class
