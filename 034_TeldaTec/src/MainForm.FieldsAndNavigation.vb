' Runs a step-by-step wizard form. Inainte and Inapoi change the shared PasCurent counter and
' select the matching tab, and the tab-change handler then updates the step caption, buttons,
' verification timer and search window from that counter. setStepControlsStatus greys out a step
' while work runs.
Imports RaldeNor.Export
Imports RaldeNor.Baza2.Util
Imports RaldeNor.Import
Imports RaldeNor.Util
Imports RaldeNor.Agent
Imports RaldeNor.Util.Log
Imports Environment = System.Environment

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Public WithEvents FisTxt As FisierText
    Public WithEvents FisDbf As FisierDbf
    Public WithEvents FisierF2Curent As RaldeNor.Conventie.FisierF2
    Public WithEvents Decodor As RaldeNor.Conventie.FisierF2.Criptor
    Public WithEvents xAgent As RaldeNor.Agent.Agent
    Public Conventie As New RaldeNor.Conventie.Parametrii()

    Public ImportSucces As Boolean = True
    Public Anulare As Boolean = False

    Public SumaFisier As Double = 0.0
    Public SumaCurenta As Double = 0.0

    Public Sub New()
        InitializeComponent()
    End Sub

#Region " Codul generat de Windows Form Designer "

#End Region

#Region "Success/failure enable"
    Private Sub selectIdConventie()
        With idConventieComboBox
            .Focus()
            .SelectAll()
        End With
    End Sub
#End Region

#Region "Status control"
    ''' <summary>
    ''' False disables each child of the page plus the shared panel and links and shows the wait
    ''' cursor; True restores them.
    ''' </summary>
    Private Sub setStepControlsStatus(ByVal page As TabPage, ByVal status As Boolean)
        Me.UseWaitCursor = Not status
        For Each ctl As Control In page.Controls
            ctl.Enabled = status
        Next
        controlPanel.Enabled = status
        DespreProgramLinkLabel.Enabled = status
        AjutorLinkLabel.Enabled = status
        setariLinkLabel.Enabled = status
    End Sub
    ''' <summary>
    ''' A TabControl's Controls are its tab pages, so each whole page is switched as one unit.
    ''' </summary>
    Private Sub setStepControlsStatus(ByVal page As TabControl, ByVal status As Boolean)
        Me.UseWaitCursor = Not status
        For Each ctl As Control In page.Controls
            ctl.Enabled = status
        Next
        controlPanel.Enabled = status
        DespreProgramLinkLabel.Enabled = status
        AjutorLinkLabel.Enabled = status
        setariLinkLabel.Enabled = status
    End Sub

#End Region

#Region "Inapoi/inainte"


    ''' <summary>
    ''' There is no upper bound here; InainteButton is disabled from step 6 on, so 6 is the highest
    ''' step reached.
    ''' </summary>
    Private Sub Inainte()
        PasCurent += 1
        WizardTabControl.SelectTab(PasCurent)
    End Sub

    Private Sub Inapoi()
        Dim d As RaldeNor.Confirmare
        Select Case PasCurent
            ' Leaving the verification step clears its fields and jumps straight back to step 3,
            ' skipping steps 4 and 5.
            Case 6
                ReseteazaCampuriVerificare()
                PasCurent = 3
            Case Is > 0, Is < 6
                ' Going back from step 3 with a nonzero F2 total asks first, because the file
                ' would be reread; a No answer keeps the current step.
                If PasCurent = 3 And FisierF2Curent.Total > 0 Then
                    d = New RaldeNor.Confirmare("Reveniti?", "Doriti intradevar sa reveniti la pasul anterior? Aveti sume introduse in acest moment si daca sesiunea de lucru nu este salvata aceste informatii se vor pierde in urma recitirii fisierului F2.", 3)
                    d.Dispose()
                    If d.DialogResult = Windows.Forms.DialogResult.No Then Exit Sub
                End If
                PasCurent -= 1
        End Select
        WizardTabControl.SelectTab(PasCurent)

    End Sub


#End Region


    Private Sub WizardTabControl_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles WizardTabControl.GotFocus
        IesireButton.Focus()

    End Sub


    Private Sub WizardTabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WizardTabControl.SelectedIndexChanged
        PasCurentLabel.Text = Descrieri(PasCurent)
        ' The verification timer runs only while tab 6 is shown.
        VerificareTimer.Enabled = IIf(WizardTabControl.SelectedIndex = 6, True, False)
        If Not PasCurent = 3 Then
            ' Checking m_Cautare keeps My.Forms from creating a Cautare instance only to dispose
            ' it.
            If Not My.Forms.m_Cautare Is Nothing Then My.Forms.Cautare.Dispose()
        End If
        InapoiButton.Enabled = PasCurent > 0
        InainteButton.Enabled = PasCurent <= 5
    End Sub

End Class
