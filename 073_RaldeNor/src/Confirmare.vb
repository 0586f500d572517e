''' <summary>
''' The program's modal message window. The constructor shows it, so once New returns the answer
''' is in DialogResult; the caller then disposes it. The third argument is one of the kinds below
''' (or its number): 0 information with OK, 2 error with OK, 3 question with Da/Nu, 4 error with
''' Inchide, 5 error with Anulare.
''' </summary>
Public Class Confirmare

    Public Enum Tip
        OK = 0
        Eroare = 2
        DaNu = 3
    End Enum

    Public Enum ButoaneAfisate
        doarOk = 0
        laNu_Da = 3
        doarInchide = 4
        doarAnulare = 5
    End Enum

    Public Enum EroareConfirmare
        Info = 0
        Eroare = 2
    End Enum

    Public Sub New(ByVal Titlu As String, ByVal Mesaj As String, ByVal TipMesaj As Integer)
        InitializeComponent()
        Me.Text = Titlu
        MesajLabel.Text = Mesaj
        Select Case TipMesaj
            Case 2, 4, 5
                IconPictureBox.Image = SystemIcons.Error.ToBitmap()
            Case 3
                IconPictureBox.Image = SystemIcons.Question.ToBitmap()
            Case Else
                IconPictureBox.Image = SystemIcons.Information.ToBitmap()
        End Select
        ' The buttons sit right to left: the first one added is the rightmost.
        Select Case TipMesaj
            Case 3
                CancelButton = AdaugaButon("Nu", DialogResult.No)
                AcceptButton = AdaugaButon("Da", DialogResult.Yes)
            Case 4
                AcceptButton = AdaugaButon("Inchide", DialogResult.OK)
            Case 5
                AcceptButton = AdaugaButon("Anulare", DialogResult.Cancel)
            Case Else
                AcceptButton = AdaugaButon("OK", DialogResult.OK)
        End Select
        ' The message keeps its line breaks and wraps at the label's width; the window grows to fit it.
        MesajLabel.Height = TextRenderer.MeasureText(Mesaj, MesajLabel.Font, New Size(MesajLabel.Width, Integer.MaxValue), TextFormatFlags.WordBreak).Height
        ClientSize = New Size(ClientSize.Width, Math.Max(MesajLabel.Bottom, IconPictureBox.Bottom) + ButoanePanel.Height + 12)
        ActiveControl = CType(AcceptButton, Control)
        ShowDialog()
    End Sub

    Private Function AdaugaButon(ByVal Text As String, ByVal Rezultat As DialogResult) As Button
        Dim b As New Button()
        b.Text = Text
        b.DialogResult = Rezultat
        b.Size = New Size(80, 25)
        ButoanePanel.Controls.Add(b)
        Return b
    End Function

End Class

Public Enum Butoane
    OK = 0
End Enum
