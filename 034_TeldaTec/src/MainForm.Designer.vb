<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents WizardTabControl As System.Windows.Forms.TabControl
    Friend WithEvents Pasul1TabPage As System.Windows.Forms.TabPage
    Friend WithEvents Intro4Label As System.Windows.Forms.Label
    Friend WithEvents Intro3Label As System.Windows.Forms.Label
    Friend WithEvents Intro2Label As System.Windows.Forms.Label
    Friend WithEvents Intro1Label As System.Windows.Forms.Label
    Friend WithEvents BineAtiVenitLabel As System.Windows.Forms.Label
    Friend WithEvents Pasul2TabPage As System.Windows.Forms.TabPage
    Friend WithEvents Pasul3TabPage As System.Windows.Forms.TabPage
    Friend WithEvents Pasul5TabPage As System.Windows.Forms.TabPage
    Friend WithEvents Pasul6TabPage As System.Windows.Forms.TabPage
    Friend WithEvents Pasul7TabPage As System.Windows.Forms.TabPage
    Friend WithEvents InapoiButton As System.Windows.Forms.Button
    Friend WithEvents InainteButton As System.Windows.Forms.Button
    Friend WithEvents IesireButton As System.Windows.Forms.Button
    Friend WithEvents SelectieValutaGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ValutaConventieComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PickFromListPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents IdConventieGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents MaxCharsIdConventieLabel As System.Windows.Forms.Label
    Friend WithEvents IdConvPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents NumeSocietateGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents NumeSocietateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NumeSocietatePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents TineMinteSetariCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AutoDeschideFolderCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents MainPicturePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents MainTitleLabel As System.Windows.Forms.Label
    Friend WithEvents PasCurentLabel As System.Windows.Forms.Label
    Friend WithEvents DespreProgramLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents AjutorLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents TerminatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProcesareLabel As System.Windows.Forms.Label
    Friend WithEvents ProcesarePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents AjutorProgramToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents SelectieDataGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents AnulComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SelectieAnLabel As System.Windows.Forms.Label
    Friend WithEvents LunaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SelectieLunaLabel As System.Windows.Forms.Label
    Friend WithEvents ZiuaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SelectieZiuaLabel As System.Windows.Forms.Label
    Friend WithEvents SelectieDataPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents VerificareValutaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TitluValutaLabel As System.Windows.Forms.Label
    Friend WithEvents VerificareAnTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TitluAnLabel As System.Windows.Forms.Label
    Friend WithEvents VerificareLunaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TitluLunaLabel As System.Windows.Forms.Label
    Friend WithEvents VerificareZiuaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TitluZiLabel As System.Windows.Forms.Label
    Friend WithEvents VerificareTotalSumeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TitluSumeLabel As System.Windows.Forms.Label
    Friend WithEvents VerificareLabel As System.Windows.Forms.Label
    Friend WithEvents Pas7InfoGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Pas7InfoLabel As System.Windows.Forms.Label
    Friend WithEvents Pas7InfoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents FinalizareProceduraButton As System.Windows.Forms.Button
    Friend WithEvents EditorContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents VizualizareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StandardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OfficeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportaInFisierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalveazaSesiuneaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AfiseazaViramenteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents InitializeazaViramenteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents modLucruGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents DataDeAziLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents SalveazaSesiuneaSaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents DeschideFisierOpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SelectieModPanel As System.Windows.Forms.Panel
    Friend WithEvents InLucruTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VerificareTotalPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents MainImageList As System.Windows.Forms.ImageList
    Friend WithEvents VerificareZiuaPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents VerificareValutaPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents VerificareAnPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents VerificareLunaPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents VerificareValutaLabel As System.Windows.Forms.Label
    Friend WithEvents VerificareAnLabel As System.Windows.Forms.Label
    Friend WithEvents VerificareLunaLabel As System.Windows.Forms.Label
    Friend WithEvents VerificareZiuaLabel As System.Windows.Forms.Label
    Friend WithEvents VerificareTotalSumeLabel As System.Windows.Forms.Label
    Friend WithEvents ValidareCompletaLabel As System.Windows.Forms.Label
    Friend WithEvents DecodareProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents ViramenteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdaugaLaToateOValoareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ScadeDinToateOValoareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ExportSaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Ajutor2LinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents IgnoreRegionalSettingsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents setariLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents SetariGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ListareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CautaInListaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NextPicPanel As System.Windows.Forms.Panel
    Friend WithEvents BufferPanel As System.Windows.Forms.Panel
    Friend WithEvents AfiseazaListaIbanuriIgnorateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AfisazaInregistrariIgnorateLaImportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DeschideDirectorIntrareLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents IntrerupeLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents AutoSalvareSesiuneCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DuteLaDirectorulIntrareLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents NumeZiLabel As System.Windows.Forms.Label
    Friend WithEvents PrimaZiSaptViitoareLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents LocatieSuplimentaraCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents setariPanel As System.Windows.Forms.Panel
    Friend WithEvents PermiteDubluriCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ExportDBFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DeschideCSVOpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Pasul4TabPage As System.Windows.Forms.TabPage
    Friend WithEvents ajutorSumeLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents TotalComisioaneRetragereLabel As System.Windows.Forms.Label
    Friend WithEvents TotalComisioaneRetragereTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ComisionRetragereComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ComisionRetragereCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents IbanuriIgnorate2LinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents NumarViramenteTitluLabel As System.Windows.Forms.Label
    Friend WithEvents NumarViramenteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LabelNumarAngajati As System.Windows.Forms.Label
    Friend WithEvents NumarSalariatiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TotalSumeTitluLabel As System.Windows.Forms.Label
    Friend WithEvents TotalFisierTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ViramenteDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ContIbanColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CNPColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumePrenumeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SumaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProcentLabel As System.Windows.Forms.Label
    Friend WithEvents idConventieComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents stergeIstoricLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents deschideDirIntrareLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents incarcaIduriFisiereF2IntrareCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents explicatiiToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Optiune1SelectionButton As RaldeNor.SelectionButton
    Friend WithEvents Optiune2SelectionButton As RaldeNor.SelectionButton
    Friend WithEvents Optiune7SelectionButton As RaldeNor.SelectionButton
    Friend WithEvents Optiune6SelectionButton As RaldeNor.SelectionButton
    Friend WithEvents Optiune5SelectionButton As RaldeNor.SelectionButton
    Friend WithEvents Optiune4SelectionButton As RaldeNor.SelectionButton
    Friend WithEvents Optiune3SelectionButton As RaldeNor.SelectionButton
    Friend WithEvents constructieFisierPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents constructieFisierFinalizataPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents constructieFisierInCursPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents constructieFisierEsuataPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents controlPanel As System.Windows.Forms.Panel
    Friend WithEvents VerificareTimer As System.Windows.Forms.Timer
    Friend WithEvents saltAutomatPas2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GenereazaFisierDebugCheckBox As System.Windows.Forms.CheckBox
End Class
