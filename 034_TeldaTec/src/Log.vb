' Holds a colored rich-text log: other code appends through AddLog, and any text change brings the
' form into view. Menu handlers select and copy the text, save it as Unicode plain text under the
' application's Iesire directory, and clear it while keeping the previous RTF in lastRTF so it can
' be restored. A handler also writes the text to a temporary .txt file opened with the default
' program; xFisier and xProc carry that file and process to the Exited handler, which deletes the
' file.
Imports RaldeNor

Public Class Log
    Dim lastRTF As String
    Dim WithEvents xProc As System.Diagnostics.Process
    Dim xFisier As String

    Public Sub AddLog(ByVal Log As String, ByVal AddCrLf As Boolean)
        AddLog(Log, AddCrLf, LogRichTextBox.ForeColor)
    End Sub

    Public Sub AddLog(ByVal Log As String, ByVal AddCrLf As Boolean, ByVal CuloareText As Color)
        With LogRichTextBox
            .AppendText(Log & IIf(AddCrLf = True, vbCrLf, ""))
            ' RichTextBox stores each line break as a single character, so one is subtracted when
            ' a newline was added. For example, with "ab" present, AddLog("xyz", True) gives Text
            ' "abxyz" plus one break, length 6: start 6-3-1 = 2, length 3, which selects exactly
            ' "xyz".
            .Select((LogRichTextBox.Text.Length - Log.Length) - IIf(AddCrLf = True, 1, 0), Log.Length)
            .SelectionColor = CuloareText
            ' Collapsing the caret to the end keeps the next append from landing inside the
            ' colored selection, and lets ScrollToCaret show the newest line.
            .Select(Len(LogRichTextBox.Text), 0)
            .ScrollToCaret()
        End With
    End Sub

    Private Sub Log_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Places the log directly below MainForm, with the same width and left edge.
        Width = MainForm.Width
        Top = MainForm.Top + MainForm.Height
        Left = MainForm.Left
    End Sub

    Private Sub LogRichTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogRichTextBox.TextChanged
        Show()
    End Sub

    Private Sub SelecteazaTotToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelecteazaTotToolStripMenuItem.Click
        ' Select from the start to the end: Mono's RichTextBox.SelectAll selects nothing.
        LogRichTextBox.Select(0, LogRichTextBox.TextLength)
    End Sub

    Private Sub CopiazaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopiazaToolStripMenuItem.Click
        LogRichTextBox.Copy()
    End Sub

    Private Sub SalveazaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalveazaToolStripMenuItem.Click
        Try
            LogRichTextBox.SaveFile(My.Application.Info.DirectoryPath + "\Iesire\log.txt", RichTextBoxStreamType.UnicodePlainText)
            With New Confirmare("Log salvat", "Continutul casetei log a fost salvat in fisierul log.txt din directorul IESIRE al aplicatiei.", Confirmare.EroareConfirmare.Info)
                .Dispose()
            End With
        Catch ex As Exception
            With New Confirmare("Eroare", "Continutul casetei log nu a fost salvat datorita aparitiei unei erori." + vbCrLf + vbCrLf + "Descriere eroare:" + vbCrLf + ex.Message, Confirmare.EroareConfirmare.Eroare)
                .Dispose()
            End With
        End Try
    End Sub

    Private Sub StergeLogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StergeLogToolStripMenuItem.Click
        ' Only one level is kept; each clear overwrites the previous saved content.
        lastRTF = LogRichTextBox.Rtf
        LogRichTextBox.Clear()
        AddLog(MainForm.NumeProgram + " Versiune " + MainForm.VersiuneProgram, True, Color.Green)
        AddLog("Caseta log curatata.", True, Color.Green)
    End Sub

    Private Sub RefacereToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefacereToolStripMenuItem.Click
        ' lastRTF is Nothing until the first clear, and VB compares Nothing as equal to "", so
        ' nothing is restored before then.
        If lastRTF <> "" Then
            LogRichTextBox.Rtf = lastRTF
            LogRichTextBox.Select(Len(LogRichTextBox.Text), 0)
            LogRichTextBox.ScrollToCaret()
        End If
    End Sub

    Private Sub DeschideInNotepadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeschideInNotepadToolStripMenuItem.Click
        Try
            xFisier = System.IO.Path.GetTempFileName
            ' GetTempFileName creates an empty file; it is deleted so its unique name can be
            ' reused with a .txt extension.
            System.IO.File.Delete(xFisier)
            xFisier = System.IO.Path.GetDirectoryName(xFisier) & "\" & System.IO.Path.GetFileNameWithoutExtension(xFisier) & ".txt"
            System.IO.File.WriteAllLines(xFisier, LogRichTextBox.Lines)
            xProc = System.Diagnostics.Process.Start(xFisier)
            ' Without this, Exited never fires and the temporary file is never deleted.
            xProc.EnableRaisingEvents = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub xProc_Exited(sender As Object, e As EventArgs) Handles xProc.Exited
        ' Deletes only the most recent file, because each open replaces xFisier.
        System.IO.File.Delete(xFisier)
    End Sub

End Class
