''' <summary>
''' Modal dialog for picking a delimiter. The caller shows it and reads DelimitatorSelectat only
''' when DialogResult is OK. Setting DialogResult closes the dialog, whether from the buttons or
''' from Escape.
''' </summary>
Public Class SelectareDelimitator
    ''' <summary>
    ''' Stays empty until the user confirms a choice or the property is set. Cancel leaves it
    ''' unchanged.
    ''' </summary>
    Private m_Delimitator As String = ""
    Public Sub New()

        MyBase.New()
        InitializeComponent()

    End Sub

    Public Property DelimitatorSelectat() As String
        Get
            Return m_Delimitator
        End Get
        Set(ByVal Value As String)
            m_Delimitator = Value
        End Set
    End Property

    Private Sub SelectareButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectareButton.Click
        ' Only the first character of the combo text is kept. For example, text starting with ";"
        ' yields ";". Empty text yields an empty string.
        m_Delimitator = Microsoft.VisualBasic.Left(Me.DelimitatorComboBox.Text, 1)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub SelectareDelimitator_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Escape Then
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' Preselecting the first entry means pressing OK straight away returns that entry's first
    ''' character.
    ''' </summary>
    Private Sub SelectareDelimitator_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Bifam unul, obisruitul
        Me.DelimitatorComboBox.SelectedIndex = 0
    End Sub

    Private Sub AnulareButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnulareButton.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub
End Class
