' Modal prompt that reads one number, with its title taken from the constructor. The text box gets
' focus once the form is shown. The Select button or Enter in the text box parses the text into
' ValoareSelectata and closes the form with OK. Non-numeric text keeps the form open and leaves
' the previous value, while Cancel and Escape close it with Cancel.
Imports System.Windows.Forms

Public Class Valoare

    Public Sub New(ByVal Titlu As String)

        ' This call is required by the designer.
        InitializeComponent()
        Me.Text = Titlu

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Stays 0 unless the caller sets it or a parse succeeds, so read it only after an OK result.
    ''' </summary>
    Private m_Valoare As Double
    Property ValoareSelectata() As Double
        Get
            Return m_Valoare
        End Get
        Set(ByVal Value As Double)
            m_Valoare = Value
        End Set
    End Property

    Private Sub SelectareButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SelectareButton.Click
        ' IsNumeric guards CDbl, which would throw on text such as "abc"; for example, "12" gives
        ' 12.0. Enter in the text box repeats this same check.
        If IsNumeric(ValoareTextBox.Text) Then
            m_Valoare = CDbl(ValoareTextBox.Text)
            Me.DialogResult = DialogResult.OK
        Else
            With New RaldeNor.Confirmare("Eroare", "Valoarea introdusa nu este valida(Nu este un numar).", RaldeNor.Butoane.OK)
                .Dispose()
            End With
        End If
    End Sub

    Private Sub AnulareButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AnulareButton.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub ValoareTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ValoareTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            If IsNumeric(ValoareTextBox.Text) Then
                m_Valoare = CDbl(ValoareTextBox.Text)
                Me.DialogResult = DialogResult.OK
            Else
                With New RaldeNor.Confirmare("Eroare", "Valoarea introdusa nu este valida(Nu este un numar).", RaldeNor.Butoane.OK)
                    .Dispose()
                End With
            End If
        End If
    End Sub

    Private Sub Valoare_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.DialogResult = DialogResult.Cancel
        End If
    End Sub

    Private Sub Valoare_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        ValoareTextBox.Focus()
    End Sub
End Class
