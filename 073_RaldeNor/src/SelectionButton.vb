' A COM-visible user control that shows a title radio button, a picture and a description label.
' It behaves as one selectable tile: hovering over the control or any child enlarges the picture
' and recolours the tile. Clicks and key presses raise Selectat and take focus. Double-clicks on
' the tile, label or picture raise DubluClic, and two quick single clicks on the radio button also
' raise it. The appearance properties store their value and also push it into the matching child
' control.
Imports System.Runtime.InteropServices

<Docking(DockingBehavior.Ask), _
ComVisible(True), _
ClassInterface(ClassInterfaceType.AutoDispatch)> _
Public Class SelectionButton

    ''' <summary>
    ''' Measures the gap between clicks on SelectedRadioButton so that
    ''' SelectedRadioButton_MouseClick can detect a double click itself.
    ''' </summary>
    Private clicktimer As New Stopwatch
    Private clicks As Integer
    Private controlClickTimer As New Stopwatch
    Private controlClicks As Integer

    Public Delegate Sub SelectatEventHandler()
    Public Event Selectat As SelectatEventHandler
    Public Delegate Sub DubluClicEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Event DubluClic As DubluClicEventHandler


#Region "Controale"

    ''' <summary>
    ''' InitializeComponent has to run first, because it creates the child controls that the
    ''' recursive attach walks.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        AttachMouseEnterToChildControls(Me)
        Me.DoubleBuffered = True
    End Sub

    ''' <summary>
    ''' Walks the whole child tree depth first and gives every descendant the tile's hover, click
    ''' and key handlers. Controls added after construction get none of them.
    ''' </summary>
    Private Sub AttachMouseEnterToChildControls(ByVal con As Control)
        For Each ctrl As Control In con.Controls
            AddHandler ctrl.MouseEnter, AddressOf control_MouseEnter
            AddHandler ctrl.MouseLeave, AddressOf control_MouseLeave
            AddHandler ctrl.MouseClick, AddressOf control_MouseClick
            AddHandler ctrl.KeyDown, AddressOf control_Keydown
            AddHandler ctrl.KeyPress, AddressOf control_KeyPress
            Me.AttachMouseEnterToChildControls(ctrl)
        Next
    End Sub

    ''' <summary>
    ''' The picture grows by 4 pixels here and shrinks by 4 on leave. Enter and leave must stay
    ''' paired, or the picture size drifts.
    ''' </summary>
    Private Sub control_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Optiune1PictureBox.Width += 4
        Optiune1PictureBox.Height += 4
        Me.BackColor = m_CuloareSelectat
        ConditiiOptiune1Label.ForeColor = m_CuloareDescriereActiva
    End Sub

    Private Sub control_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        Optiune1PictureBox.Width -= 4
        Optiune1PictureBox.Height -= 4
        Me.BackColor = Color.Transparent
        ConditiiOptiune1Label.ForeColor = m_CuloareDescriere
    End Sub

    Private Sub control_MouseClick(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent Selectat()
        Me.Focus()
    End Sub

    ''' <summary>
    ''' On a child, a character key raises Selectat twice, once from KeyDown and again from
    ''' KeyPress.
    ''' </summary>
    Private Sub control_Keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        RaiseEvent Selectat()
        Me.Focus()
    End Sub
    Private Sub control_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        RaiseEvent Selectat()
        Me.Focus()
    End Sub
#End Region

#Region " Proprietati Custom "

    Dim m_Text As String
    Dim m_Selectat As Boolean
    Dim m_Poza As Image
    Dim m_Descriere As String
    Dim m_CuloareDescriere As Color
    ''' <summary>
    ''' Unlike CuloareDescriereActiva and CuloareSelectat, CuloareDescriere has no initial value.
    ''' Until it is set, leaving the tile writes the default Color to the label.
    ''' </summary>
    Dim m_CuloareDescriereActiva As Color = Color.Black
    Dim m_CuloareTitlu As Color
    Dim m_CuloareSelectat As Color = Color.LightSteelBlue

    Public Property Descriere() As String
        Get
            Return m_Descriere
        End Get
        Set(ByVal value As String)
            m_Descriere = value
            ConditiiOptiune1Label.Text = value
        End Set
    End Property

    Public Property CuloareDescriere() As Color
        Get
            Return m_CuloareDescriere
        End Get
        Set(ByVal value As Color)
            m_CuloareDescriere = value
            ConditiiOptiune1Label.ForeColor = value
        End Set
    End Property

    ''' <summary>
    ''' Only stored here; it is read on the next hover.
    ''' </summary>
    Public Property CuloareDescriereActiva() As Color
        Get
            Return m_CuloareDescriereActiva
        End Get
        Set(ByVal value As Color)
            m_CuloareDescriereActiva = value
        End Set
    End Property

    Public Property Titlu() As String
        Get
            Return m_Text
        End Get
        Set(ByVal value As String)
            m_Text = value
            SelectedRadioButton.Text = value
        End Set
    End Property

    Public Property CuloareTitlu() As Color
        Get
            Return m_CuloareTitlu
        End Get
        Set(ByVal value As Color)
            m_CuloareTitlu = value
            SelectedRadioButton.ForeColor = value
        End Set
    End Property

    ''' <summary>
    ''' Setting Checked can raise CheckedChanged, which writes the same value back into m_Selectat.
    ''' </summary>
    Public Property Valoare() As Boolean
        Get
            Return m_Selectat
        End Get
        Set(ByVal value As Boolean)
            m_Selectat = value
            SelectedRadioButton.Checked = value
        End Set
    End Property

    Public Property Poza() As Image
        Get
            Return m_Poza
        End Get
        Set(ByVal value As Image)
            m_Poza = value
            Optiune1PictureBox.Image = value
        End Set
    End Property

    ''' <summary>
    ''' Only stored here; it takes effect on the next mouse enter.
    ''' </summary>
    Public Property CuloareSelectat() As Color
        Get
            Return m_CuloareSelectat
        End Get
        Set(ByVal value As Color)
            m_CuloareSelectat = value
        End Set
    End Property

#End Region

#Region " Selectie + Hover "

    ''' <summary>
    ''' These handlers repeat the child-control behaviour for the control's own surface.
    ''' </summary>
    Private Sub SelectionButton_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        RaiseEvent Selectat()
        Me.Focus()
    End Sub
    Private Sub SelectionButton_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        RaiseEvent Selectat()
        Me.Focus()
    End Sub
    Private Sub SelectionButton_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
        Optiune1PictureBox.Width += 4
        Optiune1PictureBox.Height += 4
        Me.BackColor = m_CuloareSelectat
        ConditiiOptiune1Label.ForeColor = m_CuloareDescriereActiva
    End Sub
    Private Sub SelectionButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
        Optiune1PictureBox.Width -= 4
        Optiune1PictureBox.Height -= 4
        Me.BackColor = Color.Transparent
        ConditiiOptiune1Label.ForeColor = m_CuloareDescriere
    End Sub
    Private Sub SelectedRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectedRadioButton.CheckedChanged
        m_Selectat = SelectedRadioButton.Checked
    End Sub
    ''' <summary>
    ''' Runs whenever this control raises Selectat, and re-reads the radio button so that Valoare
    ''' matches what is on screen.
    ''' </summary>
    Public Sub Selectat_Handle() Handles Me.Selectat
        m_Selectat = SelectedRadioButton.Checked
    End Sub
    ''' <summary>
    ''' Fires only when NotSelectedRadioButton goes from checked to unchecked; becoming checked
    ''' raises nothing.
    ''' </summary>
    Private Sub NotSelectedRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotSelectedRadioButton.CheckedChanged
        If NotSelectedRadioButton.Checked = False Then
            RaiseEvent Selectat()
            Me.Focus()
        End If
    End Sub
#End Region

#Region " DubluClick "

    ''' <summary>
    ''' The sender passed on is the child control that was double-clicked, not this control.
    ''' </summary>
    Private Sub ConditiiOptiune1Label_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConditiiOptiune1Label.DoubleClick
        RaiseEvent DubluClic(sender, System.EventArgs.Empty)
    End Sub
    Private Sub Optiune1PictureBox_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Optiune1PictureBox.MouseDoubleClick
        RaiseEvent DubluClic(sender, System.EventArgs.Empty)
    End Sub
    ''' <summary>
    ''' The first click starts the timer. A second click within SystemInformation.DoubleClickTime
    ''' raises DubluClic and resets the timer. For example, with 500 ms, a second click at 300 ms
    ''' fires, but one at 700 ms does nothing and the timer keeps running. A third click then resets
    ''' the counter, so the fourth click starts a fresh pair.
    ''' </summary>
    Private Sub SelectedRadioButton_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SelectedRadioButton.MouseClick
        clicks += 1
        If clicktimer.IsRunning = True Then
            If clicktimer.ElapsedMilliseconds >= 0 And clicktimer.ElapsedMilliseconds <= SystemInformation.DoubleClickTime And clicks = 2 Then
                clicktimer.Reset()
                clicks = 0
                RaiseEvent DubluClic(sender, System.EventArgs.Empty)
            ElseIf clicks > 2 Then
                clicktimer.Reset()
                clicks = 0
            End If
        Else
            clicktimer.Start()
        End If
    End Sub

    Private Sub SelectionButton_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDoubleClick
        RaiseEvent DubluClic(sender, System.EventArgs.Empty)
    End Sub

#End Region

End Class
