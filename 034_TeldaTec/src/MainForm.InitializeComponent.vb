Partial Class MainForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.MainPanel = New System.Windows.Forms.Panel
        Me.PasCurentLabel = New System.Windows.Forms.Label
        Me.MainTitleLabel = New System.Windows.Forms.Label
        Me.MainPicturePictureBox = New System.Windows.Forms.PictureBox
        Me.NextPicPanel = New System.Windows.Forms.Panel
        Me.WizardTabControl = New System.Windows.Forms.TabControl
        Me.Pasul1TabPage = New System.Windows.Forms.TabPage
        Me.saltAutomatPas2CheckBox = New System.Windows.Forms.CheckBox
        Me.BufferPanel = New System.Windows.Forms.Panel
        Me.Ajutor2LinkLabel = New System.Windows.Forms.LinkLabel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Intro4Label = New System.Windows.Forms.Label
        Me.Intro3Label = New System.Windows.Forms.Label
        Me.Intro2Label = New System.Windows.Forms.Label
        Me.Intro1Label = New System.Windows.Forms.Label
        Me.BineAtiVenitLabel = New System.Windows.Forms.Label
        Me.Pasul2TabPage = New System.Windows.Forms.TabPage
        Me.PickFromListPictureBox = New System.Windows.Forms.PictureBox
        Me.IdConvPictureBox = New System.Windows.Forms.PictureBox
        Me.SetariGroupBox = New System.Windows.Forms.GroupBox
        Me.setariPanel = New System.Windows.Forms.Panel
        Me.deschideDirIntrareLinkLabel = New System.Windows.Forms.LinkLabel
        Me.incarcaIduriFisiereF2IntrareCheckBox = New System.Windows.Forms.CheckBox
        Me.PermiteDubluriCheckBox = New System.Windows.Forms.CheckBox
        Me.LocatieSuplimentaraCheckBox = New System.Windows.Forms.CheckBox
        Me.IgnoreRegionalSettingsCheckBox = New System.Windows.Forms.CheckBox
        Me.TineMinteSetariCheckBox = New System.Windows.Forms.CheckBox
        Me.DuteLaDirectorulIntrareLinkLabel = New System.Windows.Forms.LinkLabel
        Me.AutoSalvareSesiuneCheckBox = New System.Windows.Forms.CheckBox
        Me.AutoDeschideFolderCheckBox = New System.Windows.Forms.CheckBox
        Me.NumeSocietateGroupBox = New System.Windows.Forms.GroupBox
        Me.NumeSocietateTextBox = New System.Windows.Forms.TextBox
        Me.NumeSocietatePictureBox = New System.Windows.Forms.PictureBox
        Me.SelectieValutaGroupBox = New System.Windows.Forms.GroupBox
        Me.ValutaConventieComboBox = New System.Windows.Forms.ComboBox
        Me.IdConventieGroupBox = New System.Windows.Forms.GroupBox
        Me.stergeIstoricLinkLabel = New System.Windows.Forms.LinkLabel
        Me.idConventieComboBox = New System.Windows.Forms.ComboBox
        Me.MaxCharsIdConventieLabel = New System.Windows.Forms.Label
        Me.Pasul3TabPage = New System.Windows.Forms.TabPage
        Me.modLucruGroupBox = New System.Windows.Forms.GroupBox
        Me.SelectieModPanel = New System.Windows.Forms.Panel
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.DeschideDirectorIntrareLinkLabel = New System.Windows.Forms.LinkLabel
        Me.Label11 = New System.Windows.Forms.Label
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Pasul4TabPage = New System.Windows.Forms.TabPage
        Me.ajutorSumeLinkLabel = New System.Windows.Forms.LinkLabel
        Me.TotalComisioaneRetragereLabel = New System.Windows.Forms.Label
        Me.TotalComisioaneRetragereTextBox = New System.Windows.Forms.TextBox
        Me.ComisionRetragereComboBox = New System.Windows.Forms.ComboBox
        Me.ComisionRetragereCheckBox = New System.Windows.Forms.CheckBox
        Me.IbanuriIgnorate2LinkLabel = New System.Windows.Forms.LinkLabel
        Me.NumarViramenteTitluLabel = New System.Windows.Forms.Label
        Me.NumarViramenteTextBox = New System.Windows.Forms.TextBox
        Me.LabelNumarAngajati = New System.Windows.Forms.Label
        Me.NumarSalariatiTextBox = New System.Windows.Forms.TextBox
        Me.TotalSumeTitluLabel = New System.Windows.Forms.Label
        Me.TotalFisierTextBox = New System.Windows.Forms.TextBox
        Me.ViramenteDataGridView = New System.Windows.Forms.DataGridView
        Me.ContIbanColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CNPColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NumePrenumeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SumaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EditorContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ExportaInFisierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExportDBFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator
        Me.SalveazaSesiuneaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.AfiseazaListaIbanuriIgnorateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AfisazaInregistrariIgnorateLaImportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator
        Me.AfiseazaViramenteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator
        Me.ViramenteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AdaugaLaToateOValoareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ScadeDinToateOValoareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InitializeazaViramenteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.VizualizareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StandardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OfficeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator
        Me.CautaInListaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ListareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProcentLabel = New System.Windows.Forms.Label
        Me.Pasul5TabPage = New System.Windows.Forms.TabPage
        Me.SelectieDataPictureBox = New System.Windows.Forms.PictureBox
        Me.SelectieDataGroupBox = New System.Windows.Forms.GroupBox
        Me.PrimaZiSaptViitoareLinkLabel = New System.Windows.Forms.LinkLabel
        Me.NumeZiLabel = New System.Windows.Forms.Label
        Me.DataDeAziLinkLabel = New System.Windows.Forms.LinkLabel
        Me.AnulComboBox = New System.Windows.Forms.ComboBox
        Me.SelectieAnLabel = New System.Windows.Forms.Label
        Me.LunaComboBox = New System.Windows.Forms.ComboBox
        Me.SelectieLunaLabel = New System.Windows.Forms.Label
        Me.ZiuaComboBox = New System.Windows.Forms.ComboBox
        Me.SelectieZiuaLabel = New System.Windows.Forms.Label
        Me.Pasul6TabPage = New System.Windows.Forms.TabPage
        Me.constructieFisierEsuataPictureBox = New System.Windows.Forms.PictureBox
        Me.constructieFisierInCursPictureBox = New System.Windows.Forms.PictureBox
        Me.constructieFisierFinalizataPictureBox = New System.Windows.Forms.PictureBox
        Me.constructieFisierPictureBox = New System.Windows.Forms.PictureBox
        Me.ProcesareLabel = New System.Windows.Forms.Label
        Me.ProcesarePictureBox = New System.Windows.Forms.PictureBox
        Me.TerminatTextBox = New System.Windows.Forms.TextBox
        Me.InLucruTextBox = New System.Windows.Forms.TextBox
        Me.Pasul7TabPage = New System.Windows.Forms.TabPage
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.ValidareCompletaLabel = New System.Windows.Forms.Label
        Me.VerificareValutaLabel = New System.Windows.Forms.Label
        Me.VerificareAnLabel = New System.Windows.Forms.Label
        Me.VerificareLunaLabel = New System.Windows.Forms.Label
        Me.VerificareZiuaLabel = New System.Windows.Forms.Label
        Me.VerificareTotalSumeLabel = New System.Windows.Forms.Label
        Me.VerificareValutaPictureBox = New System.Windows.Forms.PictureBox
        Me.VerificareAnPictureBox = New System.Windows.Forms.PictureBox
        Me.VerificareLunaPictureBox = New System.Windows.Forms.PictureBox
        Me.VerificareZiuaPictureBox = New System.Windows.Forms.PictureBox
        Me.VerificareTotalPictureBox = New System.Windows.Forms.PictureBox
        Me.Pas7InfoGroupBox = New System.Windows.Forms.GroupBox
        Me.Pas7InfoLabel = New System.Windows.Forms.Label
        Me.Pas7InfoPictureBox = New System.Windows.Forms.PictureBox
        Me.FinalizareProceduraButton = New System.Windows.Forms.Button
        Me.VerificareValutaComboBox = New System.Windows.Forms.ComboBox
        Me.TitluValutaLabel = New System.Windows.Forms.Label
        Me.VerificareAnTextBox = New System.Windows.Forms.TextBox
        Me.TitluAnLabel = New System.Windows.Forms.Label
        Me.VerificareLunaTextBox = New System.Windows.Forms.TextBox
        Me.TitluLunaLabel = New System.Windows.Forms.Label
        Me.VerificareZiuaTextBox = New System.Windows.Forms.TextBox
        Me.TitluZiLabel = New System.Windows.Forms.Label
        Me.VerificareTotalSumeTextBox = New System.Windows.Forms.TextBox
        Me.TitluSumeLabel = New System.Windows.Forms.Label
        Me.VerificareLabel = New System.Windows.Forms.Label
        Me.InapoiButton = New System.Windows.Forms.Button
        Me.InainteButton = New System.Windows.Forms.Button
        Me.IesireButton = New System.Windows.Forms.Button
        Me.DespreProgramLinkLabel = New System.Windows.Forms.LinkLabel
        Me.AjutorLinkLabel = New System.Windows.Forms.LinkLabel
        Me.AjutorProgramToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.setariLinkLabel = New System.Windows.Forms.LinkLabel
        Me.DecodareProgressBar = New System.Windows.Forms.ProgressBar
        Me.IntrerupeLinkLabel = New System.Windows.Forms.LinkLabel
        Me.SalveazaSesiuneaSaveFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.DeschideFisierOpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.MainImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.ExportSaveFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.DeschideCSVOpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.explicatiiToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.controlPanel = New System.Windows.Forms.Panel
        Me.VerificareTimer = New System.Windows.Forms.Timer(Me.components)
        Me.GenereazaFisierDebugCheckBox = New System.Windows.Forms.CheckBox
        Me.Optiune7SelectionButton = New RaldeNor.SelectionButton
        Me.Optiune6SelectionButton = New RaldeNor.SelectionButton
        Me.Optiune5SelectionButton = New RaldeNor.SelectionButton
        Me.Optiune4SelectionButton = New RaldeNor.SelectionButton
        Me.Optiune3SelectionButton = New RaldeNor.SelectionButton
        Me.Optiune2SelectionButton = New RaldeNor.SelectionButton
        Me.Optiune1SelectionButton = New RaldeNor.SelectionButton
        Me.MainPanel.SuspendLayout()
        CType(Me.MainPicturePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardTabControl.SuspendLayout()
        Me.Pasul1TabPage.SuspendLayout()
        Me.Pasul2TabPage.SuspendLayout()
        CType(Me.PickFromListPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IdConvPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SetariGroupBox.SuspendLayout()
        Me.setariPanel.SuspendLayout()
        Me.NumeSocietateGroupBox.SuspendLayout()
        CType(Me.NumeSocietatePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SelectieValutaGroupBox.SuspendLayout()
        Me.IdConventieGroupBox.SuspendLayout()
        Me.Pasul3TabPage.SuspendLayout()
        Me.modLucruGroupBox.SuspendLayout()
        Me.SelectieModPanel.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pasul4TabPage.SuspendLayout()
        CType(Me.ViramenteDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EditorContextMenuStrip.SuspendLayout()
        Me.Pasul5TabPage.SuspendLayout()
        CType(Me.SelectieDataPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SelectieDataGroupBox.SuspendLayout()
        Me.Pasul6TabPage.SuspendLayout()
        CType(Me.constructieFisierEsuataPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.constructieFisierInCursPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.constructieFisierFinalizataPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.constructieFisierPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProcesarePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pasul7TabPage.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VerificareValutaPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VerificareAnPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VerificareLunaPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VerificareZiuaPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VerificareTotalPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pas7InfoGroupBox.SuspendLayout()
        CType(Me.Pas7InfoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.controlPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainPanel
        '
        Me.MainPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.MainPanel.BackgroundImage = CType(resources.GetObject("MainPanel.BackgroundImage"), System.Drawing.Image)
        Me.MainPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MainPanel.Controls.Add(Me.PasCurentLabel)
        Me.MainPanel.Controls.Add(Me.MainTitleLabel)
        Me.MainPanel.Controls.Add(Me.MainPicturePictureBox)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.MainPanel.Location = New System.Drawing.Point(0, 0)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(683, 72)
        Me.MainPanel.TabIndex = 2
        '
        'PasCurentLabel
        '
        Me.PasCurentLabel.BackColor = System.Drawing.Color.Transparent
        Me.PasCurentLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasCurentLabel.ForeColor = System.Drawing.Color.GhostWhite
        Me.PasCurentLabel.Location = New System.Drawing.Point(46, 29)
        Me.PasCurentLabel.Name = "PasCurentLabel"
        Me.PasCurentLabel.Size = New System.Drawing.Size(580, 34)
        Me.PasCurentLabel.TabIndex = 4
        Me.PasCurentLabel.Text = "Descriere pas curent"
        '
        'MainTitleLabel
        '
        Me.MainTitleLabel.AutoSize = True
        Me.MainTitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.MainTitleLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainTitleLabel.ForeColor = System.Drawing.Color.GhostWhite
        Me.MainTitleLabel.Location = New System.Drawing.Point(46, 12)
        Me.MainTitleLabel.Name = "MainTitleLabel"
        Me.MainTitleLabel.Size = New System.Drawing.Size(331, 14)
        Me.MainTitleLabel.TabIndex = 3
        Me.MainTitleLabel.Text = "Salarii PRISAVIK .NET - Automatizare Generare Fisier Salarii"
        '
        'MainPicturePictureBox
        '
        Me.MainPicturePictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPicturePictureBox.Image = CType(resources.GetObject("MainPicturePictureBox.Image"), System.Drawing.Image)
        Me.MainPicturePictureBox.Location = New System.Drawing.Point(12, 12)
        Me.MainPicturePictureBox.Name = "MainPicturePictureBox"
        Me.MainPicturePictureBox.Size = New System.Drawing.Size(30, 30)
        Me.MainPicturePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MainPicturePictureBox.TabIndex = 2
        Me.MainPicturePictureBox.TabStop = False
        Me.AjutorProgramToolTip.SetToolTip(Me.MainPicturePictureBox, "http://www.salary-bank.example")
        '
        'NextPicPanel
        '
        Me.NextPicPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.NextPicPanel.BackgroundImage = CType(resources.GetObject("NextPicPanel.BackgroundImage"), System.Drawing.Image)
        Me.NextPicPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NextPicPanel.Location = New System.Drawing.Point(619, 333)
        Me.NextPicPanel.Name = "NextPicPanel"
        Me.NextPicPanel.Size = New System.Drawing.Size(56, 25)
        Me.NextPicPanel.TabIndex = 5
        Me.NextPicPanel.Visible = False
        '
        'WizardTabControl
        '
        Me.WizardTabControl.Controls.Add(Me.Pasul1TabPage)
        Me.WizardTabControl.Controls.Add(Me.Pasul2TabPage)
        Me.WizardTabControl.Controls.Add(Me.Pasul3TabPage)
        Me.WizardTabControl.Controls.Add(Me.Pasul4TabPage)
        Me.WizardTabControl.Controls.Add(Me.Pasul5TabPage)
        Me.WizardTabControl.Controls.Add(Me.Pasul6TabPage)
        Me.WizardTabControl.Controls.Add(Me.Pasul7TabPage)
        Me.WizardTabControl.Location = New System.Drawing.Point(-8, 34)
        Me.WizardTabControl.Name = "WizardTabControl"
        Me.WizardTabControl.SelectedIndex = 0
        Me.WizardTabControl.Size = New System.Drawing.Size(700, 431)
        Me.WizardTabControl.TabIndex = 4
        Me.WizardTabControl.TabStop = False
        '
        'Pasul1TabPage
        '
        Me.Pasul1TabPage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Pasul1TabPage.Controls.Add(Me.saltAutomatPas2CheckBox)
        Me.Pasul1TabPage.Controls.Add(Me.BufferPanel)
        Me.Pasul1TabPage.Controls.Add(Me.NextPicPanel)
        Me.Pasul1TabPage.Controls.Add(Me.Ajutor2LinkLabel)
        Me.Pasul1TabPage.Controls.Add(Me.Label2)
        Me.Pasul1TabPage.Controls.Add(Me.Intro4Label)
        Me.Pasul1TabPage.Controls.Add(Me.Intro3Label)
        Me.Pasul1TabPage.Controls.Add(Me.Intro2Label)
        Me.Pasul1TabPage.Controls.Add(Me.Intro1Label)
        Me.Pasul1TabPage.Controls.Add(Me.BineAtiVenitLabel)
        Me.Pasul1TabPage.Location = New System.Drawing.Point(4, 22)
        Me.Pasul1TabPage.Name = "Pasul1TabPage"
        Me.Pasul1TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.Pasul1TabPage.Size = New System.Drawing.Size(692, 405)
        Me.Pasul1TabPage.TabIndex = 0
        Me.Pasul1TabPage.Text = "1"
        Me.Pasul1TabPage.UseVisualStyleBackColor = True
        '
        'saltAutomatPas2CheckBox
        '
        Me.saltAutomatPas2CheckBox.AutoSize = True
        Me.saltAutomatPas2CheckBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.saltAutomatPas2CheckBox.Location = New System.Drawing.Point(43, 355)
        Me.saltAutomatPas2CheckBox.Name = "saltAutomatPas2CheckBox"
        Me.saltAutomatPas2CheckBox.Size = New System.Drawing.Size(370, 17)
        Me.saltAutomatPas2CheckBox.TabIndex = 11
        Me.saltAutomatPas2CheckBox.Text = "Data viitoare ascunde aceste informatii si treci la pasul urmator automat"
        Me.saltAutomatPas2CheckBox.UseVisualStyleBackColor = True
        '
        'BufferPanel
        '
        Me.BufferPanel.BackColor = System.Drawing.Color.White
        Me.BufferPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BufferPanel.Location = New System.Drawing.Point(619, 364)
        Me.BufferPanel.Name = "BufferPanel"
        Me.BufferPanel.Size = New System.Drawing.Size(56, 24)
        Me.BufferPanel.TabIndex = 10
        Me.BufferPanel.Visible = False
        '
        'Ajutor2LinkLabel
        '
        Me.Ajutor2LinkLabel.AutoSize = True
        Me.Ajutor2LinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Ajutor2LinkLabel.LinkColor = System.Drawing.Color.RoyalBlue
        Me.Ajutor2LinkLabel.Location = New System.Drawing.Point(347, 139)
        Me.Ajutor2LinkLabel.Name = "Ajutor2LinkLabel"
        Me.Ajutor2LinkLabel.Size = New System.Drawing.Size(104, 13)
        Me.Ajutor2LinkLabel.TabIndex = 9
        Me.Ajutor2LinkLabel.TabStop = True
        Me.Ajutor2LinkLabel.Text = "manualul de utilizare"
        Me.AjutorProgramToolTip.SetToolTip(Me.Ajutor2LinkLabel, "Apasati aici pentru manualul de utilizare")
        Me.Ajutor2LinkLabel.VisitedLinkColor = System.Drawing.Color.RoyalBlue
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(40, 139)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(613, 29)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Este recomandat ca inainte de prima utilizare a aplicatiei sa cititi manualul de " & _
            "utilizare  al acesteia pentru a va familiariza cu cerintele si modurile de lucru " & _
            "puse la dispozitie de acesta."
        '
        'Intro4Label
        '
        Me.Intro4Label.AutoSize = True
        Me.Intro4Label.Location = New System.Drawing.Point(40, 288)
        Me.Intro4Label.Name = "Intro4Label"
        Me.Intro4Label.Size = New System.Drawing.Size(335, 13)
        Me.Intro4Label.TabIndex = 4
        Me.Intro4Label.Text = "Daca doriti sa inchideti programul puteti folosi oricand butonul Iesire."
        '
        'Intro3Label
        '
        Me.Intro3Label.AutoSize = True
        Me.Intro3Label.Location = New System.Drawing.Point(40, 246)
        Me.Intro3Label.Name = "Intro3Label"
        Me.Intro3Label.Size = New System.Drawing.Size(544, 13)
        Me.Intro3Label.TabIndex = 3
        Me.Intro3Label.Text = "Pe parcurs puteti oricand apasa butonul Inapoi pentru a reveni la pasul anterior s" & _
            "i a modifica setarile respective."
        '
        'Intro2Label
        '
        Me.Intro2Label.AutoSize = True
        Me.Intro2Label.Location = New System.Drawing.Point(40, 203)
        Me.Intro2Label.Name = "Intro2Label"
        Me.Intro2Label.Size = New System.Drawing.Size(278, 13)
        Me.Intro2Label.TabIndex = 2
        Me.Intro2Label.Text = "Apasati butonul Inainte pentru a trece la urmatorul pas. "
        '
        'Intro1Label
        '
        Me.Intro1Label.Location = New System.Drawing.Point(40, 88)
        Me.Intro1Label.Name = "Intro1Label"
        Me.Intro1Label.Size = New System.Drawing.Size(613, 32)
        Me.Intro1Label.TabIndex = 1
        Me.Intro1Label.Text = "Acest program va va ghida prin toti pasii pe care trebuie sa-i urmati pentru a reu" & _
            "si generarea corecta a unui fisier de salarii si efectuarea verificarilor necesar" & _
            "e inainte de a fi transmis la banca."
        '
        'BineAtiVenitLabel
        '
        Me.BineAtiVenitLabel.AutoSize = True
        Me.BineAtiVenitLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BineAtiVenitLabel.Location = New System.Drawing.Point(40, 43)
        Me.BineAtiVenitLabel.Name = "BineAtiVenitLabel"
        Me.BineAtiVenitLabel.Size = New System.Drawing.Size(81, 13)
        Me.BineAtiVenitLabel.TabIndex = 0
        Me.BineAtiVenitLabel.Text = "Bine ati venit"
        '
        'Pasul2TabPage
        '
        Me.Pasul2TabPage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Pasul2TabPage.Controls.Add(Me.PickFromListPictureBox)
        Me.Pasul2TabPage.Controls.Add(Me.IdConvPictureBox)
        Me.Pasul2TabPage.Controls.Add(Me.SetariGroupBox)
        Me.Pasul2TabPage.Controls.Add(Me.NumeSocietateGroupBox)
        Me.Pasul2TabPage.Controls.Add(Me.SelectieValutaGroupBox)
        Me.Pasul2TabPage.Controls.Add(Me.IdConventieGroupBox)
        Me.Pasul2TabPage.Location = New System.Drawing.Point(4, 22)
        Me.Pasul2TabPage.Name = "Pasul2TabPage"
        Me.Pasul2TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.Pasul2TabPage.Size = New System.Drawing.Size(692, 405)
        Me.Pasul2TabPage.TabIndex = 1
        Me.Pasul2TabPage.Text = "2"
        Me.Pasul2TabPage.UseVisualStyleBackColor = True
        '
        'PickFromListPictureBox
        '
        Me.PickFromListPictureBox.Image = CType(resources.GetObject("PickFromListPictureBox.Image"), System.Drawing.Image)
        Me.PickFromListPictureBox.Location = New System.Drawing.Point(630, 34)
        Me.PickFromListPictureBox.Name = "PickFromListPictureBox"
        Me.PickFromListPictureBox.Size = New System.Drawing.Size(18, 18)
        Me.PickFromListPictureBox.TabIndex = 1
        Me.PickFromListPictureBox.TabStop = False
        '
        'IdConvPictureBox
        '
        Me.IdConvPictureBox.Image = CType(resources.GetObject("IdConvPictureBox.Image"), System.Drawing.Image)
        Me.IdConvPictureBox.Location = New System.Drawing.Point(306, 36)
        Me.IdConvPictureBox.Name = "IdConvPictureBox"
        Me.IdConvPictureBox.Size = New System.Drawing.Size(18, 18)
        Me.IdConvPictureBox.TabIndex = 1
        Me.IdConvPictureBox.TabStop = False
        '
        'SetariGroupBox
        '
        Me.SetariGroupBox.Controls.Add(Me.setariPanel)
        Me.SetariGroupBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetariGroupBox.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SetariGroupBox.Location = New System.Drawing.Point(35, 247)
        Me.SetariGroupBox.Name = "SetariGroupBox"
        Me.SetariGroupBox.Size = New System.Drawing.Size(622, 137)
        Me.SetariGroupBox.TabIndex = 6
        Me.SetariGroupBox.TabStop = False
        Me.SetariGroupBox.Text = "Setari program (optionale)"
        Me.AjutorProgramToolTip.SetToolTip(Me.SetariGroupBox, "Modificati aceste setari numai daca le-ati inteles scopul.")
        '
        'setariPanel
        '
        Me.setariPanel.AutoScroll = True
        Me.setariPanel.BackColor = System.Drawing.Color.Transparent
        Me.setariPanel.Controls.Add(Me.GenereazaFisierDebugCheckBox)
        Me.setariPanel.Controls.Add(Me.deschideDirIntrareLinkLabel)
        Me.setariPanel.Controls.Add(Me.incarcaIduriFisiereF2IntrareCheckBox)
        Me.setariPanel.Controls.Add(Me.PermiteDubluriCheckBox)
        Me.setariPanel.Controls.Add(Me.LocatieSuplimentaraCheckBox)
        Me.setariPanel.Controls.Add(Me.IgnoreRegionalSettingsCheckBox)
        Me.setariPanel.Controls.Add(Me.TineMinteSetariCheckBox)
        Me.setariPanel.Controls.Add(Me.DuteLaDirectorulIntrareLinkLabel)
        Me.setariPanel.Controls.Add(Me.AutoSalvareSesiuneCheckBox)
        Me.setariPanel.Controls.Add(Me.AutoDeschideFolderCheckBox)
        Me.setariPanel.ForeColor = System.Drawing.Color.Black
        Me.setariPanel.Location = New System.Drawing.Point(6, 13)
        Me.setariPanel.Name = "setariPanel"
        Me.setariPanel.Size = New System.Drawing.Size(610, 120)
        Me.setariPanel.TabIndex = 7
        '
        'deschideDirIntrareLinkLabel
        '
        Me.deschideDirIntrareLinkLabel.AutoSize = True
        Me.deschideDirIntrareLinkLabel.BackColor = System.Drawing.Color.Transparent
        Me.deschideDirIntrareLinkLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deschideDirIntrareLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.deschideDirIntrareLinkLabel.LinkColor = System.Drawing.Color.RoyalBlue
        Me.deschideDirIntrareLinkLabel.Location = New System.Drawing.Point(348, 149)
        Me.deschideDirIntrareLinkLabel.Name = "deschideDirIntrareLinkLabel"
        Me.deschideDirIntrareLinkLabel.Size = New System.Drawing.Size(51, 13)
        Me.deschideDirIntrareLinkLabel.TabIndex = 16
        Me.deschideDirIntrareLinkLabel.TabStop = True
        Me.deschideDirIntrareLinkLabel.Text = "INTRARE"
        Me.AjutorProgramToolTip.SetToolTip(Me.deschideDirIntrareLinkLabel, "Apasati aici pentru a deschide directorul intrare acum.")
        '
        'incarcaIduriFisiereF2IntrareCheckBox
        '
        Me.incarcaIduriFisiereF2IntrareCheckBox.AutoSize = True
        Me.incarcaIduriFisiereF2IntrareCheckBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.incarcaIduriFisiereF2IntrareCheckBox.Location = New System.Drawing.Point(12, 148)
        Me.incarcaIduriFisiereF2IntrareCheckBox.Name = "incarcaIduriFisiereF2IntrareCheckBox"
        Me.incarcaIduriFisiereF2IntrareCheckBox.Size = New System.Drawing.Size(388, 17)
        Me.incarcaIduriFisiereF2IntrareCheckBox.TabIndex = 15
        Me.incarcaIduriFisiereF2IntrareCheckBox.Text = "Incarca automat id-urile tuturor fisierelor F2 prezente in directorul INTRARE"
        Me.AjutorProgramToolTip.SetToolTip(Me.incarcaIduriFisiereF2IntrareCheckBox, "Daca activati aceasta optiune atunci aplicatia va adauga automat " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in lista de id-uri de conventie t" & _
                "oate id-urile fisierelor F2 existente in" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "directorul INTRARE.")
        Me.incarcaIduriFisiereF2IntrareCheckBox.UseVisualStyleBackColor = True
        '
        'PermiteDubluriCheckBox
        '
        Me.PermiteDubluriCheckBox.AutoSize = True
        Me.PermiteDubluriCheckBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PermiteDubluriCheckBox.Location = New System.Drawing.Point(12, 125)
        Me.PermiteDubluriCheckBox.Name = "PermiteDubluriCheckBox"
        Me.PermiteDubluriCheckBox.Size = New System.Drawing.Size(387, 17)
        Me.PermiteDubluriCheckBox.TabIndex = 12
        Me.PermiteDubluriCheckBox.Text = "Permite cumularea sumelor pentru conturile iban dublate in fisierul importat."
        Me.AjutorProgramToolTip.SetToolTip(Me.PermiteDubluriCheckBox, "Daca in fisierul importat este detectat acelasi cont iban" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "pe mai multe linii, sumele " & _
                "se cumuleaza sub aceeasi inregistrare." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Este recomandat sa importati fisiere in care co" & _
                "ntul iban sa fie " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "unic.")
        Me.PermiteDubluriCheckBox.UseVisualStyleBackColor = True
        '
        'LocatieSuplimentaraCheckBox
        '
        Me.LocatieSuplimentaraCheckBox.AutoSize = True
        Me.LocatieSuplimentaraCheckBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocatieSuplimentaraCheckBox.Location = New System.Drawing.Point(12, 102)
        Me.LocatieSuplimentaraCheckBox.Name = "LocatieSuplimentaraCheckBox"
        Me.LocatieSuplimentaraCheckBox.Size = New System.Drawing.Size(551, 17)
        Me.LocatieSuplimentaraCheckBox.TabIndex = 11
        Me.LocatieSuplimentaraCheckBox.Text = "Dupa incheierea procedurii de generare a fisierului de viramente doresc sa-l copi" & _
            "ez intr-o locatie suplimentara."
        Me.AjutorProgramToolTip.SetToolTip(Me.LocatieSuplimentaraCheckBox, resources.GetString("LocatieSuplimentaraCheckBox.ToolTip"))
        Me.LocatieSuplimentaraCheckBox.UseVisualStyleBackColor = True
        '
        'IgnoreRegionalSettingsCheckBox
        '
        Me.IgnoreRegionalSettingsCheckBox.AutoSize = True
        Me.IgnoreRegionalSettingsCheckBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IgnoreRegionalSettingsCheckBox.ForeColor = System.Drawing.Color.Black
        Me.IgnoreRegionalSettingsCheckBox.Location = New System.Drawing.Point(12, 33)
        Me.IgnoreRegionalSettingsCheckBox.Name = "IgnoreRegionalSettingsCheckBox"
        Me.IgnoreRegionalSettingsCheckBox.Size = New System.Drawing.Size(505, 17)
        Me.IgnoreRegionalSettingsCheckBox.TabIndex = 5
        Me.IgnoreRegionalSettingsCheckBox.Text = "Citeste sumele din fisierele importate fara a tine cont de setarile regionale ale " & _
            "sistemului de operare."
        Me.AjutorProgramToolTip.SetToolTip(Me.IgnoreRegionalSettingsCheckBox, "Cu aceasta optiune activata formatul sumelor citite din " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "fisierele de import va fi detecta" & _
                "t automat de program.")
        Me.IgnoreRegionalSettingsCheckBox.UseVisualStyleBackColor = True
        '
        'TineMinteSetariCheckBox
        '
        Me.TineMinteSetariCheckBox.AutoSize = True
        Me.TineMinteSetariCheckBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TineMinteSetariCheckBox.Location = New System.Drawing.Point(12, 10)
        Me.TineMinteSetariCheckBox.Name = "TineMinteSetariCheckBox"
        Me.TineMinteSetariCheckBox.Size = New System.Drawing.Size(374, 17)
        Me.TineMinteSetariCheckBox.TabIndex = 3
        Me.TineMinteSetariCheckBox.Text = "Doresc sa folosesc setarile actuale si la urmatoarea rulare a programului."
        Me.AjutorProgramToolTip.SetToolTip(Me.TineMinteSetariCheckBox, "In cazul in care lasati debifata aceasta optiune atunci" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la urmatoarea rulare a programului tot" & _
                "ate optiunile de " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "pe acest form vor fi resetate la valorile implicite.")
        Me.TineMinteSetariCheckBox.UseVisualStyleBackColor = True
        '
        'DuteLaDirectorulIntrareLinkLabel
        '
        Me.DuteLaDirectorulIntrareLinkLabel.AutoSize = True
        Me.DuteLaDirectorulIntrareLinkLabel.BackColor = System.Drawing.Color.Transparent
        Me.DuteLaDirectorulIntrareLinkLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DuteLaDirectorulIntrareLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.DuteLaDirectorulIntrareLinkLabel.LinkColor = System.Drawing.Color.RoyalBlue
        Me.DuteLaDirectorulIntrareLinkLabel.Location = New System.Drawing.Point(369, 80)
        Me.DuteLaDirectorulIntrareLinkLabel.Name = "DuteLaDirectorulIntrareLinkLabel"
        Me.DuteLaDirectorulIntrareLinkLabel.Size = New System.Drawing.Size(51, 13)
        Me.DuteLaDirectorulIntrareLinkLabel.TabIndex = 10
        Me.DuteLaDirectorulIntrareLinkLabel.TabStop = True
        Me.DuteLaDirectorulIntrareLinkLabel.Text = "INTRARE"
        Me.AjutorProgramToolTip.SetToolTip(Me.DuteLaDirectorulIntrareLinkLabel, "Apasati aici pentru a deschide directorul intrare acum.")
        '
        'AutoSalvareSesiuneCheckBox
        '
        Me.AutoSalvareSesiuneCheckBox.AutoSize = True
        Me.AutoSalvareSesiuneCheckBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoSalvareSesiuneCheckBox.Location = New System.Drawing.Point(12, 79)
        Me.AutoSalvareSesiuneCheckBox.Name = "AutoSalvareSesiuneCheckBox"
        Me.AutoSalvareSesiuneCheckBox.Size = New System.Drawing.Size(422, 17)
        Me.AutoSalvareSesiuneCheckBox.TabIndex = 6
        Me.AutoSalvareSesiuneCheckBox.Text = "Salveaza automat ultima sesiune de lucru (autosalvare.txt in directorul INTRARE )" & _
            "."
        Me.AjutorProgramToolTip.SetToolTip(Me.AutoSalvareSesiuneCheckBox, "Daca activati aceasta optiune (recomandat) atunci" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "programul va salva automat ultima sesiu" & _
                "ne de lucru" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "imediat dupa ce s-a finalizat generarea fisierului DAT.")
        Me.AutoSalvareSesiuneCheckBox.UseVisualStyleBackColor = True
        '
        'AutoDeschideFolderCheckBox
        '
        Me.AutoDeschideFolderCheckBox.AutoSize = True
        Me.AutoDeschideFolderCheckBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoDeschideFolderCheckBox.Location = New System.Drawing.Point(12, 56)
        Me.AutoDeschideFolderCheckBox.Name = "AutoDeschideFolderCheckBox"
        Me.AutoDeschideFolderCheckBox.Size = New System.Drawing.Size(570, 17)
        Me.AutoDeschideFolderCheckBox.TabIndex = 4
        Me.AutoDeschideFolderCheckBox.Text = "Dupa incheierea procedurii de generare a fisierului de viramente deschide directo" & _
            "rul unde s-a generat acest fisier."
        Me.AjutorProgramToolTip.SetToolTip(Me.AutoDeschideFolderCheckBox, "Directorul unde se genereaza fisierul dat este intotdeauna" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "denumit IESIRE si este un subd" & _
                "irector al aplicatiei Salarii PRISAVIK.")
        Me.AutoDeschideFolderCheckBox.UseVisualStyleBackColor = True
        '
        'NumeSocietateGroupBox
        '
        Me.NumeSocietateGroupBox.Controls.Add(Me.NumeSocietateTextBox)
        Me.NumeSocietateGroupBox.Controls.Add(Me.NumeSocietatePictureBox)
        Me.NumeSocietateGroupBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumeSocietateGroupBox.ForeColor = System.Drawing.Color.RoyalBlue
        Me.NumeSocietateGroupBox.Location = New System.Drawing.Point(35, 144)
        Me.NumeSocietateGroupBox.Name = "NumeSocietateGroupBox"
        Me.NumeSocietateGroupBox.Size = New System.Drawing.Size(622, 80)
        Me.NumeSocietateGroupBox.TabIndex = 2
        Me.NumeSocietateGroupBox.TabStop = False
        Me.NumeSocietateGroupBox.Text = "Introduceti numele societatii dumneavoastra (optional)"
        '
        'NumeSocietateTextBox
        '
        Me.NumeSocietateTextBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumeSocietateTextBox.Location = New System.Drawing.Point(30, 32)
        Me.NumeSocietateTextBox.MaxLength = 200
        Me.NumeSocietateTextBox.Name = "NumeSocietateTextBox"
        Me.NumeSocietateTextBox.Size = New System.Drawing.Size(558, 21)
        Me.NumeSocietateTextBox.TabIndex = 2
        Me.NumeSocietateTextBox.Text = "Numele societatii"
        Me.NumeSocietateTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AjutorProgramToolTip.SetToolTip(Me.NumeSocietateTextBox, "Introduceti aici daca doriti numele societatii dumneavoastra." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Acest nume va fi afisat pe borderoul f" & _
                "inal generat de program.")
        '
        'NumeSocietatePictureBox
        '
        Me.NumeSocietatePictureBox.Image = CType(resources.GetObject("NumeSocietatePictureBox.Image"), System.Drawing.Image)
        Me.NumeSocietatePictureBox.Location = New System.Drawing.Point(597, 0)
        Me.NumeSocietatePictureBox.Name = "NumeSocietatePictureBox"
        Me.NumeSocietatePictureBox.Size = New System.Drawing.Size(19, 18)
        Me.NumeSocietatePictureBox.TabIndex = 1
        Me.NumeSocietatePictureBox.TabStop = False
        '
        'SelectieValutaGroupBox
        '
        Me.SelectieValutaGroupBox.Controls.Add(Me.ValutaConventieComboBox)
        Me.SelectieValutaGroupBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectieValutaGroupBox.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SelectieValutaGroupBox.Location = New System.Drawing.Point(363, 38)
        Me.SelectieValutaGroupBox.Name = "SelectieValutaGroupBox"
        Me.SelectieValutaGroupBox.Size = New System.Drawing.Size(294, 80)
        Me.SelectieValutaGroupBox.TabIndex = 1
        Me.SelectieValutaGroupBox.TabStop = False
        Me.SelectieValutaGroupBox.Text = "Selectati valuta conventiei"
        '
        'ValutaConventieComboBox
        '
        Me.ValutaConventieComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ValutaConventieComboBox.FormattingEnabled = True
        Me.ValutaConventieComboBox.Location = New System.Drawing.Point(41, 30)
        Me.ValutaConventieComboBox.Name = "ValutaConventieComboBox"
        Me.ValutaConventieComboBox.Size = New System.Drawing.Size(210, 21)
        Me.ValutaConventieComboBox.TabIndex = 2
        Me.AjutorProgramToolTip.SetToolTip(Me.ValutaConventieComboBox, "Selectati din aceasta lista valuta conventiei dumneavoastra")
        '
        'IdConventieGroupBox
        '
        Me.IdConventieGroupBox.Controls.Add(Me.stergeIstoricLinkLabel)
        Me.IdConventieGroupBox.Controls.Add(Me.idConventieComboBox)
        Me.IdConventieGroupBox.Controls.Add(Me.MaxCharsIdConventieLabel)
        Me.IdConventieGroupBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdConventieGroupBox.ForeColor = System.Drawing.Color.RoyalBlue
        Me.IdConventieGroupBox.Location = New System.Drawing.Point(35, 38)
        Me.IdConventieGroupBox.Name = "IdConventieGroupBox"
        Me.IdConventieGroupBox.Size = New System.Drawing.Size(295, 80)
        Me.IdConventieGroupBox.TabIndex = 0
        Me.IdConventieGroupBox.TabStop = False
        Me.IdConventieGroupBox.Text = "Introduceti  sau selectati ID-ul conventiei"
        '
        'stergeIstoricLinkLabel
        '
        Me.stergeIstoricLinkLabel.Image = CType(resources.GetObject("stergeIstoricLinkLabel.Image"), System.Drawing.Image)
        Me.stergeIstoricLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.stergeIstoricLinkLabel.Location = New System.Drawing.Point(251, 30)
        Me.stergeIstoricLinkLabel.Name = "stergeIstoricLinkLabel"
        Me.stergeIstoricLinkLabel.Size = New System.Drawing.Size(19, 20)
        Me.stergeIstoricLinkLabel.TabIndex = 5
        Me.stergeIstoricLinkLabel.TabStop = True
        Me.stergeIstoricLinkLabel.Text = "                "
        Me.AjutorProgramToolTip.SetToolTip(Me.stergeIstoricLinkLabel, "Sterge istoric id-uri conventii utilizate")
        '
        'idConventieComboBox
        '
        Me.idConventieComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.idConventieComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.idConventieComboBox.FormattingEnabled = True
        Me.idConventieComboBox.Location = New System.Drawing.Point(30, 30)
        Me.idConventieComboBox.MaxLength = 6
        Me.idConventieComboBox.Name = "idConventieComboBox"
        Me.idConventieComboBox.Size = New System.Drawing.Size(215, 21)
        Me.idConventieComboBox.Sorted = True
        Me.idConventieComboBox.TabIndex = 4
        '
        'MaxCharsIdConventieLabel
        '
        Me.MaxCharsIdConventieLabel.AutoSize = True
        Me.MaxCharsIdConventieLabel.ForeColor = System.Drawing.Color.Black
        Me.MaxCharsIdConventieLabel.Location = New System.Drawing.Point(78, 54)
        Me.MaxCharsIdConventieLabel.Name = "MaxCharsIdConventieLabel"
        Me.MaxCharsIdConventieLabel.Size = New System.Drawing.Size(124, 13)
        Me.MaxCharsIdConventieLabel.TabIndex = 3
        Me.MaxCharsIdConventieLabel.Text = "(maxim 6 caractere)"
        '
        'Pasul3TabPage
        '
        Me.Pasul3TabPage.Controls.Add(Me.modLucruGroupBox)
        Me.Pasul3TabPage.Controls.Add(Me.GroupBox4)
        Me.Pasul3TabPage.Location = New System.Drawing.Point(4, 22)
        Me.Pasul3TabPage.Name = "Pasul3TabPage"
        Me.Pasul3TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.Pasul3TabPage.Size = New System.Drawing.Size(692, 405)
        Me.Pasul3TabPage.TabIndex = 2
        Me.Pasul3TabPage.Text = "3"
        Me.Pasul3TabPage.UseVisualStyleBackColor = True
        '
        'modLucruGroupBox
        '
        Me.modLucruGroupBox.Controls.Add(Me.SelectieModPanel)
        Me.modLucruGroupBox.Location = New System.Drawing.Point(36, 22)
        Me.modLucruGroupBox.Name = "modLucruGroupBox"
        Me.modLucruGroupBox.Size = New System.Drawing.Size(620, 303)
        Me.modLucruGroupBox.TabIndex = 23
        Me.modLucruGroupBox.TabStop = False
        '
        'SelectieModPanel
        '
        Me.SelectieModPanel.AutoScroll = True
        Me.SelectieModPanel.Controls.Add(Me.Optiune7SelectionButton)
        Me.SelectieModPanel.Controls.Add(Me.Optiune6SelectionButton)
        Me.SelectieModPanel.Controls.Add(Me.Optiune5SelectionButton)
        Me.SelectieModPanel.Controls.Add(Me.Optiune4SelectionButton)
        Me.SelectieModPanel.Controls.Add(Me.Optiune3SelectionButton)
        Me.SelectieModPanel.Controls.Add(Me.Optiune2SelectionButton)
        Me.SelectieModPanel.Controls.Add(Me.Optiune1SelectionButton)
        Me.SelectieModPanel.Location = New System.Drawing.Point(3, 10)
        Me.SelectieModPanel.Name = "SelectieModPanel"
        Me.SelectieModPanel.Size = New System.Drawing.Size(610, 291)
        Me.SelectieModPanel.TabIndex = 22
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.DeschideDirectorIntrareLinkLabel)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.PictureBox4)
        Me.GroupBox4.Location = New System.Drawing.Point(36, 329)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(620, 65)
        Me.GroupBox4.TabIndex = 22
        Me.GroupBox4.TabStop = False
        '
        'DeschideDirectorIntrareLinkLabel
        '
        Me.DeschideDirectorIntrareLinkLabel.AutoSize = True
        Me.DeschideDirectorIntrareLinkLabel.BackColor = System.Drawing.Color.Transparent
        Me.DeschideDirectorIntrareLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.DeschideDirectorIntrareLinkLabel.LinkColor = System.Drawing.Color.RoyalBlue
        Me.DeschideDirectorIntrareLinkLabel.Location = New System.Drawing.Point(413, 28)
        Me.DeschideDirectorIntrareLinkLabel.Name = "DeschideDirectorIntrareLinkLabel"
        Me.DeschideDirectorIntrareLinkLabel.Size = New System.Drawing.Size(51, 13)
        Me.DeschideDirectorIntrareLinkLabel.TabIndex = 9
        Me.DeschideDirectorIntrareLinkLabel.TabStop = True
        Me.DeschideDirectorIntrareLinkLabel.Text = "INTRARE"
        Me.AjutorProgramToolTip.SetToolTip(Me.DeschideDirectorIntrareLinkLabel, "Apasati aici pentru a deschide directorul intrare acum.")
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(60, 15)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(549, 43)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = resources.GetString("Label11.Text")
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(4, 12)
        Me.PictureBox4.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 0
        Me.PictureBox4.TabStop = False
        '
        'Pasul4TabPage
        '
        Me.Pasul4TabPage.Controls.Add(Me.ajutorSumeLinkLabel)
        Me.Pasul4TabPage.Controls.Add(Me.TotalComisioaneRetragereLabel)
        Me.Pasul4TabPage.Controls.Add(Me.TotalComisioaneRetragereTextBox)
        Me.Pasul4TabPage.Controls.Add(Me.ComisionRetragereComboBox)
        Me.Pasul4TabPage.Controls.Add(Me.ComisionRetragereCheckBox)
        Me.Pasul4TabPage.Controls.Add(Me.IbanuriIgnorate2LinkLabel)
        Me.Pasul4TabPage.Controls.Add(Me.NumarViramenteTitluLabel)
        Me.Pasul4TabPage.Controls.Add(Me.NumarViramenteTextBox)
        Me.Pasul4TabPage.Controls.Add(Me.LabelNumarAngajati)
        Me.Pasul4TabPage.Controls.Add(Me.NumarSalariatiTextBox)
        Me.Pasul4TabPage.Controls.Add(Me.TotalSumeTitluLabel)
        Me.Pasul4TabPage.Controls.Add(Me.TotalFisierTextBox)
        Me.Pasul4TabPage.Controls.Add(Me.ViramenteDataGridView)
        Me.Pasul4TabPage.Controls.Add(Me.ProcentLabel)
        Me.Pasul4TabPage.Location = New System.Drawing.Point(4, 22)
        Me.Pasul4TabPage.Name = "Pasul4TabPage"
        Me.Pasul4TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.Pasul4TabPage.Size = New System.Drawing.Size(692, 405)
        Me.Pasul4TabPage.TabIndex = 3
        Me.Pasul4TabPage.Text = "4"
        Me.Pasul4TabPage.UseVisualStyleBackColor = True
        '
        'ajutorSumeLinkLabel
        '
        Me.ajutorSumeLinkLabel.ActiveLinkColor = System.Drawing.Color.SteelBlue
        Me.ajutorSumeLinkLabel.AutoSize = True
        Me.ajutorSumeLinkLabel.LinkColor = System.Drawing.Color.DodgerBlue
        Me.ajutorSumeLinkLabel.Location = New System.Drawing.Point(497, 326)
        Me.ajutorSumeLinkLabel.Name = "ajutorSumeLinkLabel"
        Me.ajutorSumeLinkLabel.Size = New System.Drawing.Size(178, 13)
        Me.ajutorSumeLinkLabel.TabIndex = 22
        Me.ajutorSumeLinkLabel.TabStop = True
        Me.ajutorSumeLinkLabel.Tag = ""
        Me.ajutorSumeLinkLabel.Text = "Sumele sunt afisate eronat. De ce ?"
        '
        'TotalComisioaneRetragereLabel
        '
        Me.TotalComisioaneRetragereLabel.AutoSize = True
        Me.TotalComisioaneRetragereLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalComisioaneRetragereLabel.Location = New System.Drawing.Point(182, 354)
        Me.TotalComisioaneRetragereLabel.Name = "TotalComisioaneRetragereLabel"
        Me.TotalComisioaneRetragereLabel.Size = New System.Drawing.Size(117, 13)
        Me.TotalComisioaneRetragereLabel.TabIndex = 21
        Me.TotalComisioaneRetragereLabel.Text = "Valoare comisioane"
        '
        'TotalComisioaneRetragereTextBox
        '
        Me.TotalComisioaneRetragereTextBox.BackColor = System.Drawing.Color.White
        Me.TotalComisioaneRetragereTextBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalComisioaneRetragereTextBox.ForeColor = System.Drawing.Color.SteelBlue
        Me.TotalComisioaneRetragereTextBox.Location = New System.Drawing.Point(185, 370)
        Me.TotalComisioaneRetragereTextBox.Name = "TotalComisioaneRetragereTextBox"
        Me.TotalComisioaneRetragereTextBox.ReadOnly = True
        Me.TotalComisioaneRetragereTextBox.Size = New System.Drawing.Size(152, 21)
        Me.TotalComisioaneRetragereTextBox.TabIndex = 20
        Me.TotalComisioaneRetragereTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.AjutorProgramToolTip.SetToolTip(Me.TotalComisioaneRetragereTextBox, "Totalul valoare comisioane de retragere " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de virat odata cu sumele din tabel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "La incheierea pr" & _
                "ocedurii veti putea vizualiza" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "pentru fiecare persoana in parte si valoarea" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "acestui comision.")
        '
        'ComisionRetragereComboBox
        '
        Me.ComisionRetragereComboBox.Enabled = False
        Me.ComisionRetragereComboBox.FormattingEnabled = True
        Me.ComisionRetragereComboBox.Location = New System.Drawing.Point(345, 26)
        Me.ComisionRetragereComboBox.MaxLength = 4
        Me.ComisionRetragereComboBox.Name = "ComisionRetragereComboBox"
        Me.ComisionRetragereComboBox.Size = New System.Drawing.Size(47, 21)
        Me.ComisionRetragereComboBox.TabIndex = 18
        Me.ComisionRetragereComboBox.Text = "0"
        Me.AjutorProgramToolTip.SetToolTip(Me.ComisionRetragereComboBox, "Selectati sau introduceti valoarea comisionului" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "care corespunde conventiei dvs." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Comisionul tre" & _
                "buie sa fie cuprins intre 0 si 1.")
        '
        'ComisionRetragereCheckBox
        '
        Me.ComisionRetragereCheckBox.AutoSize = True
        Me.ComisionRetragereCheckBox.Location = New System.Drawing.Point(16, 29)
        Me.ComisionRetragereCheckBox.Name = "ComisionRetragereCheckBox"
        Me.ComisionRetragereCheckBox.Size = New System.Drawing.Size(331, 17)
        Me.ComisionRetragereCheckBox.TabIndex = 17
        Me.ComisionRetragereCheckBox.Text = "Adauga automat la sumele introduse comisionul de retragere de"
        Me.AjutorProgramToolTip.SetToolTip(Me.ComisionRetragereCheckBox, resources.GetString("ComisionRetragereCheckBox.ToolTip"))
        Me.ComisionRetragereCheckBox.UseVisualStyleBackColor = True
        '
        'IbanuriIgnorate2LinkLabel
        '
        Me.IbanuriIgnorate2LinkLabel.ActiveLinkColor = System.Drawing.Color.SteelBlue
        Me.IbanuriIgnorate2LinkLabel.AutoSize = True
        Me.IbanuriIgnorate2LinkLabel.LinkColor = System.Drawing.Color.Red
        Me.IbanuriIgnorate2LinkLabel.Location = New System.Drawing.Point(13, 325)
        Me.IbanuriIgnorate2LinkLabel.Name = "IbanuriIgnorate2LinkLabel"
        Me.IbanuriIgnorate2LinkLabel.Size = New System.Drawing.Size(259, 13)
        Me.IbanuriIgnorate2LinkLabel.TabIndex = 16
        Me.IbanuriIgnorate2LinkLabel.TabStop = True
        Me.IbanuriIgnorate2LinkLabel.Text = "Afiseaza lista de inregistrari ignorate la import (erori)"
        Me.AjutorProgramToolTip.SetToolTip(Me.IbanuriIgnorate2LinkLabel, resources.GetString("IbanuriIgnorate2LinkLabel.ToolTip"))
        '
        'NumarViramenteTitluLabel
        '
        Me.NumarViramenteTitluLabel.AutoSize = True
        Me.NumarViramenteTitluLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumarViramenteTitluLabel.Location = New System.Drawing.Point(520, 354)
        Me.NumarViramenteTitluLabel.Name = "NumarViramenteTitluLabel"
        Me.NumarViramenteTitluLabel.Size = New System.Drawing.Size(106, 13)
        Me.NumarViramenteTitluLabel.TabIndex = 11
        Me.NumarViramenteTitluLabel.Text = "Numar viramente"
        '
        'NumarViramenteTextBox
        '
        Me.NumarViramenteTextBox.BackColor = System.Drawing.Color.White
        Me.NumarViramenteTextBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumarViramenteTextBox.ForeColor = System.Drawing.Color.SteelBlue
        Me.NumarViramenteTextBox.Location = New System.Drawing.Point(523, 370)
        Me.NumarViramenteTextBox.Name = "NumarViramenteTextBox"
        Me.NumarViramenteTextBox.ReadOnly = True
        Me.NumarViramenteTextBox.Size = New System.Drawing.Size(152, 21)
        Me.NumarViramenteTextBox.TabIndex = 10
        Me.NumarViramenteTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.AjutorProgramToolTip.SetToolTip(Me.NumarViramenteTextBox, "Numarul persoanelor din conventie pentru care " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "suma de virat este mai mare ca zero.")
        '
        'LabelNumarAngajati
        '
        Me.LabelNumarAngajati.AutoSize = True
        Me.LabelNumarAngajati.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNumarAngajati.Location = New System.Drawing.Point(12, 354)
        Me.LabelNumarAngajati.Name = "LabelNumarAngajati"
        Me.LabelNumarAngajati.Size = New System.Drawing.Size(93, 13)
        Me.LabelNumarAngajati.TabIndex = 9
        Me.LabelNumarAngajati.Text = "Numar salariati"
        '
        'NumarSalariatiTextBox
        '
        Me.NumarSalariatiTextBox.BackColor = System.Drawing.Color.White
        Me.NumarSalariatiTextBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumarSalariatiTextBox.ForeColor = System.Drawing.Color.SteelBlue
        Me.NumarSalariatiTextBox.Location = New System.Drawing.Point(15, 370)
        Me.NumarSalariatiTextBox.Name = "NumarSalariatiTextBox"
        Me.NumarSalariatiTextBox.ReadOnly = True
        Me.NumarSalariatiTextBox.Size = New System.Drawing.Size(152, 21)
        Me.NumarSalariatiTextBox.TabIndex = 8
        Me.NumarSalariatiTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.AjutorProgramToolTip.SetToolTip(Me.NumarSalariatiTextBox, "Numarul curent de persoane existente" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in conventia cu PRISAVIK.")
        '
        'TotalSumeTitluLabel
        '
        Me.TotalSumeTitluLabel.AutoSize = True
        Me.TotalSumeTitluLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalSumeTitluLabel.Location = New System.Drawing.Point(352, 354)
        Me.TotalSumeTitluLabel.Name = "TotalSumeTitluLabel"
        Me.TotalSumeTitluLabel.Size = New System.Drawing.Size(117, 13)
        Me.TotalSumeTitluLabel.TabIndex = 7
        Me.TotalSumeTitluLabel.Text = "Total sume de virat"
        '
        'TotalFisierTextBox
        '
        Me.TotalFisierTextBox.BackColor = System.Drawing.Color.White
        Me.TotalFisierTextBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalFisierTextBox.ForeColor = System.Drawing.Color.SteelBlue
        Me.TotalFisierTextBox.Location = New System.Drawing.Point(355, 370)
        Me.TotalFisierTextBox.Name = "TotalFisierTextBox"
        Me.TotalFisierTextBox.ReadOnly = True
        Me.TotalFisierTextBox.Size = New System.Drawing.Size(152, 21)
        Me.TotalFisierTextBox.TabIndex = 6
        Me.TotalFisierTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.AjutorProgramToolTip.SetToolTip(Me.TotalFisierTextBox, "Totalul sumelor de virat in cardurile " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "persoanelor din conventie.")
        '
        'ViramenteDataGridView
        '
        Me.ViramenteDataGridView.AllowUserToAddRows = False
        Me.ViramenteDataGridView.AllowUserToDeleteRows = False
        Me.ViramenteDataGridView.AllowUserToResizeRows = False
        Me.ViramenteDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.ViramenteDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ViramenteDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        Me.ViramenteDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.ViramenteDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.ViramenteDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ContIbanColumn, Me.CNPColumn, Me.NumePrenumeColumn, Me.SumaColumn})
        Me.ViramenteDataGridView.ContextMenuStrip = Me.EditorContextMenuStrip
        Me.ViramenteDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.ViramenteDataGridView.Location = New System.Drawing.Point(16, 53)
        Me.ViramenteDataGridView.MultiSelect = False
        Me.ViramenteDataGridView.Name = "ViramenteDataGridView"
        Me.ViramenteDataGridView.RowHeadersVisible = False
        Me.ViramenteDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.ViramenteDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ViramenteDataGridView.ShowCellToolTips = False
        Me.ViramenteDataGridView.Size = New System.Drawing.Size(659, 270)
        Me.ViramenteDataGridView.TabIndex = 1
        Me.AjutorProgramToolTip.SetToolTip(Me.ViramenteDataGridView, "Apasati acum pe butonul drept al mouse-ului pentru a deschide" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "meniul cu functii disponibile pe" & _
                "ntru aceasta lista.")
        '
        'ContIbanColumn
        '
        Me.ContIbanColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        Me.ContIbanColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.ContIbanColumn.FillWeight = 150.0!
        Me.ContIbanColumn.HeaderText = "Cont Iban"
        Me.ContIbanColumn.MinimumWidth = 20
        Me.ContIbanColumn.Name = "ContIbanColumn"
        Me.ContIbanColumn.ReadOnly = True
        '
        'CNPColumn
        '
        Me.CNPColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CNPColumn.HeaderText = "CNP"
        Me.CNPColumn.Name = "CNPColumn"
        Me.CNPColumn.ReadOnly = True
        '
        'NumePrenumeColumn
        '
        Me.NumePrenumeColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NumePrenumeColumn.FillWeight = 150.0!
        Me.NumePrenumeColumn.HeaderText = "Nume si prenume"
        Me.NumePrenumeColumn.MinimumWidth = 20
        Me.NumePrenumeColumn.Name = "NumePrenumeColumn"
        Me.NumePrenumeColumn.ReadOnly = True
        '
        'SumaColumn
        '
        Me.SumaColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = "0"
        Me.SumaColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.SumaColumn.HeaderText = "Suma"
        Me.SumaColumn.MaxInputLength = 15
        Me.SumaColumn.MinimumWidth = 20
        Me.SumaColumn.Name = "SumaColumn"
        '
        'EditorContextMenuStrip
        '
        Me.EditorContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportaInFisierToolStripMenuItem, Me.ExportDBFToolStripMenuItem, Me.ToolStripMenuItem6, Me.SalveazaSesiuneaToolStripMenuItem, Me.ToolStripMenuItem2, Me.AfiseazaListaIbanuriIgnorateToolStripMenuItem, Me.AfisazaInregistrariIgnorateLaImportToolStripMenuItem, Me.ToolStripMenuItem5, Me.AfiseazaViramenteToolStripMenuItem, Me.ToolStripMenuItem3, Me.ViramenteToolStripMenuItem, Me.InitializeazaViramenteToolStripMenuItem, Me.ToolStripMenuItem1, Me.VizualizareToolStripMenuItem, Me.ToolStripMenuItem4, Me.CautaInListaToolStripMenuItem, Me.ListareToolStripMenuItem})
        Me.EditorContextMenuStrip.Name = "EditorContextMenuStrip"
        Me.EditorContextMenuStrip.Size = New System.Drawing.Size(269, 282)
        '
        'ExportaInFisierToolStripMenuItem
        '
        Me.ExportaInFisierToolStripMenuItem.Image = CType(resources.GetObject("ExportaInFisierToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ExportaInFisierToolStripMenuItem.Name = "ExportaInFisierToolStripMenuItem"
        Me.ExportaInFisierToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.ExportaInFisierToolStripMenuItem.Text = "Exporta in fisier csv"
        '
        'ExportDBFToolStripMenuItem
        '
        Me.ExportDBFToolStripMenuItem.Image = CType(resources.GetObject("ExportDBFToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ExportDBFToolStripMenuItem.Name = "ExportDBFToolStripMenuItem"
        Me.ExportDBFToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.ExportDBFToolStripMenuItem.Text = "Exporta in fisier DBF"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(265, 6)
        '
        'SalveazaSesiuneaToolStripMenuItem
        '
        Me.SalveazaSesiuneaToolStripMenuItem.Image = CType(resources.GetObject("SalveazaSesiuneaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SalveazaSesiuneaToolStripMenuItem.Name = "SalveazaSesiuneaToolStripMenuItem"
        Me.SalveazaSesiuneaToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.SalveazaSesiuneaToolStripMenuItem.Text = "Salveaza sesiunea"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(265, 6)
        '
        'AfiseazaListaIbanuriIgnorateToolStripMenuItem
        '
        Me.AfiseazaListaIbanuriIgnorateToolStripMenuItem.Name = "AfiseazaListaIbanuriIgnorateToolStripMenuItem"
        Me.AfiseazaListaIbanuriIgnorateToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.AfiseazaListaIbanuriIgnorateToolStripMenuItem.Text = "Afiseaza lista ibanuri ignorate"
        '
        'AfisazaInregistrariIgnorateLaImportToolStripMenuItem
        '
        Me.AfisazaInregistrariIgnorateLaImportToolStripMenuItem.Name = "AfisazaInregistrariIgnorateLaImportToolStripMenuItem"
        Me.AfisazaInregistrariIgnorateLaImportToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.AfisazaInregistrariIgnorateLaImportToolStripMenuItem.Text = "Afisaza inregistrari ignorate la import"
        Me.AfisazaInregistrariIgnorateLaImportToolStripMenuItem.Visible = False
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(265, 6)
        '
        'AfiseazaViramenteToolStripMenuItem
        '
        Me.AfiseazaViramenteToolStripMenuItem.Image = CType(resources.GetObject("AfiseazaViramenteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AfiseazaViramenteToolStripMenuItem.Name = "AfiseazaViramenteToolStripMenuItem"
        Me.AfiseazaViramenteToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.AfiseazaViramenteToolStripMenuItem.Text = "Afiseaza viramente valide"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(265, 6)
        '
        'ViramenteToolStripMenuItem
        '
        Me.ViramenteToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdaugaLaToateOValoareToolStripMenuItem, Me.ScadeDinToateOValoareToolStripMenuItem})
        Me.ViramenteToolStripMenuItem.Name = "ViramenteToolStripMenuItem"
        Me.ViramenteToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.ViramenteToolStripMenuItem.Text = "Viramente"
        '
        'AdaugaLaToateOValoareToolStripMenuItem
        '
        Me.AdaugaLaToateOValoareToolStripMenuItem.Image = CType(resources.GetObject("AdaugaLaToateOValoareToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AdaugaLaToateOValoareToolStripMenuItem.Name = "AdaugaLaToateOValoareToolStripMenuItem"
        Me.AdaugaLaToateOValoareToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.AdaugaLaToateOValoareToolStripMenuItem.Text = "Aduna o valoare la fiecare"
        '
        'ScadeDinToateOValoareToolStripMenuItem
        '
        Me.ScadeDinToateOValoareToolStripMenuItem.Image = CType(resources.GetObject("ScadeDinToateOValoareToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ScadeDinToateOValoareToolStripMenuItem.Name = "ScadeDinToateOValoareToolStripMenuItem"
        Me.ScadeDinToateOValoareToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.ScadeDinToateOValoareToolStripMenuItem.Text = "Scade o valoare din fiecare"
        '
        'InitializeazaViramenteToolStripMenuItem
        '
        Me.InitializeazaViramenteToolStripMenuItem.Image = CType(resources.GetObject("InitializeazaViramenteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.InitializeazaViramenteToolStripMenuItem.Name = "InitializeazaViramenteToolStripMenuItem"
        Me.InitializeazaViramenteToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.InitializeazaViramenteToolStripMenuItem.Text = "Initializeaza viramente"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(265, 6)
        '
        'VizualizareToolStripMenuItem
        '
        Me.VizualizareToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DToolStripMenuItem, Me.StandardToolStripMenuItem, Me.OfficeToolStripMenuItem})
        Me.VizualizareToolStripMenuItem.Name = "VizualizareToolStripMenuItem"
        Me.VizualizareToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.VizualizareToolStripMenuItem.Text = "Stil lista viramente"
        '
        'DToolStripMenuItem
        '
        Me.DToolStripMenuItem.CheckOnClick = True
        Me.DToolStripMenuItem.Name = "DToolStripMenuItem"
        Me.DToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.DToolStripMenuItem.Text = "3D"
        '
        'StandardToolStripMenuItem
        '
        Me.StandardToolStripMenuItem.Checked = True
        Me.StandardToolStripMenuItem.CheckOnClick = True
        Me.StandardToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.StandardToolStripMenuItem.Name = "StandardToolStripMenuItem"
        Me.StandardToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.StandardToolStripMenuItem.Text = "Standard"
        '
        'OfficeToolStripMenuItem
        '
        Me.OfficeToolStripMenuItem.CheckOnClick = True
        Me.OfficeToolStripMenuItem.Name = "OfficeToolStripMenuItem"
        Me.OfficeToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.OfficeToolStripMenuItem.Text = "Office"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(265, 6)
        '
        'CautaInListaToolStripMenuItem
        '
        Me.CautaInListaToolStripMenuItem.Image = CType(resources.GetObject("CautaInListaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CautaInListaToolStripMenuItem.Name = "CautaInListaToolStripMenuItem"
        Me.CautaInListaToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.CautaInListaToolStripMenuItem.Text = "Cauta ..."
        '
        'ListareToolStripMenuItem
        '
        Me.ListareToolStripMenuItem.Image = CType(resources.GetObject("ListareToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ListareToolStripMenuItem.Name = "ListareToolStripMenuItem"
        Me.ListareToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.ListareToolStripMenuItem.Text = "Listare"
        '
        'ProcentLabel
        '
        Me.ProcentLabel.AutoSize = True
        Me.ProcentLabel.Location = New System.Drawing.Point(391, 29)
        Me.ProcentLabel.Name = "ProcentLabel"
        Me.ProcentLabel.Size = New System.Drawing.Size(18, 13)
        Me.ProcentLabel.TabIndex = 19
        Me.ProcentLabel.Text = "%"
        '
        'Pasul5TabPage
        '
        Me.Pasul5TabPage.Controls.Add(Me.SelectieDataPictureBox)
        Me.Pasul5TabPage.Controls.Add(Me.SelectieDataGroupBox)
        Me.Pasul5TabPage.Location = New System.Drawing.Point(4, 22)
        Me.Pasul5TabPage.Name = "Pasul5TabPage"
        Me.Pasul5TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.Pasul5TabPage.Size = New System.Drawing.Size(692, 405)
        Me.Pasul5TabPage.TabIndex = 4
        Me.Pasul5TabPage.Text = "5"
        Me.Pasul5TabPage.UseVisualStyleBackColor = True
        '
        'SelectieDataPictureBox
        '
        Me.SelectieDataPictureBox.Image = CType(resources.GetObject("SelectieDataPictureBox.Image"), System.Drawing.Image)
        Me.SelectieDataPictureBox.Location = New System.Drawing.Point(590, 139)
        Me.SelectieDataPictureBox.Name = "SelectieDataPictureBox"
        Me.SelectieDataPictureBox.Size = New System.Drawing.Size(18, 18)
        Me.SelectieDataPictureBox.TabIndex = 6
        Me.SelectieDataPictureBox.TabStop = False
        '
        'SelectieDataGroupBox
        '
        Me.SelectieDataGroupBox.Controls.Add(Me.PrimaZiSaptViitoareLinkLabel)
        Me.SelectieDataGroupBox.Controls.Add(Me.NumeZiLabel)
        Me.SelectieDataGroupBox.Controls.Add(Me.DataDeAziLinkLabel)
        Me.SelectieDataGroupBox.Controls.Add(Me.AnulComboBox)
        Me.SelectieDataGroupBox.Controls.Add(Me.SelectieAnLabel)
        Me.SelectieDataGroupBox.Controls.Add(Me.LunaComboBox)
        Me.SelectieDataGroupBox.Controls.Add(Me.SelectieLunaLabel)
        Me.SelectieDataGroupBox.Controls.Add(Me.ZiuaComboBox)
        Me.SelectieDataGroupBox.Controls.Add(Me.SelectieZiuaLabel)
        Me.SelectieDataGroupBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectieDataGroupBox.Location = New System.Drawing.Point(78, 139)
        Me.SelectieDataGroupBox.Name = "SelectieDataGroupBox"
        Me.SelectieDataGroupBox.Size = New System.Drawing.Size(540, 137)
        Me.SelectieDataGroupBox.TabIndex = 0
        Me.SelectieDataGroupBox.TabStop = False
        Me.SelectieDataGroupBox.Text = "Selectati data la care doriti sa faceti plata in conturile salariatilor"
        '
        'PrimaZiSaptViitoareLinkLabel
        '
        Me.PrimaZiSaptViitoareLinkLabel.AutoSize = True
        Me.PrimaZiSaptViitoareLinkLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrimaZiSaptViitoareLinkLabel.LinkColor = System.Drawing.Color.RoyalBlue
        Me.PrimaZiSaptViitoareLinkLabel.Location = New System.Drawing.Point(38, 109)
        Me.PrimaZiSaptViitoareLinkLabel.Name = "PrimaZiSaptViitoareLinkLabel"
        Me.PrimaZiSaptViitoareLinkLabel.Size = New System.Drawing.Size(200, 13)
        Me.PrimaZiSaptViitoareLinkLabel.TabIndex = 10
        Me.PrimaZiSaptViitoareLinkLabel.TabStop = True
        Me.PrimaZiSaptViitoareLinkLabel.Text = "Selecteaza prima zi a saptamanii viitoare"
        '
        'NumeZiLabel
        '
        Me.NumeZiLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NumeZiLabel.Location = New System.Drawing.Point(75, 31)
        Me.NumeZiLabel.Name = "NumeZiLabel"
        Me.NumeZiLabel.Size = New System.Drawing.Size(108, 15)
        Me.NumeZiLabel.TabIndex = 9
        Me.NumeZiLabel.Text = "()"
        Me.NumeZiLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DataDeAziLinkLabel
        '
        Me.DataDeAziLinkLabel.AutoSize = True
        Me.DataDeAziLinkLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataDeAziLinkLabel.LinkColor = System.Drawing.Color.RoyalBlue
        Me.DataDeAziLinkLabel.Location = New System.Drawing.Point(38, 87)
        Me.DataDeAziLinkLabel.Name = "DataDeAziLinkLabel"
        Me.DataDeAziLinkLabel.Size = New System.Drawing.Size(119, 13)
        Me.DataDeAziLinkLabel.TabIndex = 8
        Me.DataDeAziLinkLabel.TabStop = True
        Me.DataDeAziLinkLabel.Text = "Afiseaza data de astazi"
        '
        'AnulComboBox
        '
        Me.AnulComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AnulComboBox.FormattingEnabled = True
        Me.AnulComboBox.Location = New System.Drawing.Point(358, 48)
        Me.AnulComboBox.Name = "AnulComboBox"
        Me.AnulComboBox.Size = New System.Drawing.Size(142, 21)
        Me.AnulComboBox.TabIndex = 5
        '
        'SelectieAnLabel
        '
        Me.SelectieAnLabel.AutoSize = True
        Me.SelectieAnLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectieAnLabel.Location = New System.Drawing.Point(355, 32)
        Me.SelectieAnLabel.Name = "SelectieAnLabel"
        Me.SelectieAnLabel.Size = New System.Drawing.Size(32, 13)
        Me.SelectieAnLabel.TabIndex = 4
        Me.SelectieAnLabel.Text = "Anul"
        '
        'LunaComboBox
        '
        Me.LunaComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LunaComboBox.FormattingEnabled = True
        Me.LunaComboBox.Items.AddRange(New Object() {"Ianuarie", "Februarie", "Martie", "Aprilie", "Mai", "Iunie", "Iulie", "August", "Septembrie", "Octombrie", "Noiembrie", "Decembrie"})
        Me.LunaComboBox.Location = New System.Drawing.Point(200, 48)
        Me.LunaComboBox.Name = "LunaComboBox"
        Me.LunaComboBox.Size = New System.Drawing.Size(142, 21)
        Me.LunaComboBox.TabIndex = 3
        Me.AjutorProgramToolTip.SetToolTip(Me.LunaComboBox, "Selectati luna cand doriti sa faceti viramentul.")
        '
        'SelectieLunaLabel
        '
        Me.SelectieLunaLabel.AutoSize = True
        Me.SelectieLunaLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectieLunaLabel.Location = New System.Drawing.Point(197, 32)
        Me.SelectieLunaLabel.Name = "SelectieLunaLabel"
        Me.SelectieLunaLabel.Size = New System.Drawing.Size(34, 13)
        Me.SelectieLunaLabel.TabIndex = 2
        Me.SelectieLunaLabel.Text = "Luna"
        '
        'ZiuaComboBox
        '
        Me.ZiuaComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ZiuaComboBox.FormattingEnabled = True
        Me.ZiuaComboBox.Location = New System.Drawing.Point(41, 48)
        Me.ZiuaComboBox.Name = "ZiuaComboBox"
        Me.ZiuaComboBox.Size = New System.Drawing.Size(142, 21)
        Me.ZiuaComboBox.TabIndex = 1
        Me.AjutorProgramToolTip.SetToolTip(Me.ZiuaComboBox, "Selectati ziua cand doriti sa faceti viramentul.")
        '
        'SelectieZiuaLabel
        '
        Me.SelectieZiuaLabel.AutoSize = True
        Me.SelectieZiuaLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectieZiuaLabel.Location = New System.Drawing.Point(38, 32)
        Me.SelectieZiuaLabel.Name = "SelectieZiuaLabel"
        Me.SelectieZiuaLabel.Size = New System.Drawing.Size(31, 13)
        Me.SelectieZiuaLabel.TabIndex = 0
        Me.SelectieZiuaLabel.Text = "Ziua"
        '
        'Pasul6TabPage
        '
        Me.Pasul6TabPage.Controls.Add(Me.constructieFisierEsuataPictureBox)
        Me.Pasul6TabPage.Controls.Add(Me.constructieFisierInCursPictureBox)
        Me.Pasul6TabPage.Controls.Add(Me.constructieFisierFinalizataPictureBox)
        Me.Pasul6TabPage.Controls.Add(Me.constructieFisierPictureBox)
        Me.Pasul6TabPage.Controls.Add(Me.ProcesareLabel)
        Me.Pasul6TabPage.Controls.Add(Me.ProcesarePictureBox)
        Me.Pasul6TabPage.Controls.Add(Me.TerminatTextBox)
        Me.Pasul6TabPage.Controls.Add(Me.InLucruTextBox)
        Me.Pasul6TabPage.Location = New System.Drawing.Point(4, 22)
        Me.Pasul6TabPage.Name = "Pasul6TabPage"
        Me.Pasul6TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.Pasul6TabPage.Size = New System.Drawing.Size(692, 405)
        Me.Pasul6TabPage.TabIndex = 5
        Me.Pasul6TabPage.Text = "6"
        Me.Pasul6TabPage.UseVisualStyleBackColor = True
        '
        'constructieFisierEsuataPictureBox
        '
        Me.constructieFisierEsuataPictureBox.Image = CType(resources.GetObject("constructieFisierEsuataPictureBox.Image"), System.Drawing.Image)
        Me.constructieFisierEsuataPictureBox.Location = New System.Drawing.Point(588, 59)
        Me.constructieFisierEsuataPictureBox.Name = "constructieFisierEsuataPictureBox"
        Me.constructieFisierEsuataPictureBox.Size = New System.Drawing.Size(27, 26)
        Me.constructieFisierEsuataPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.constructieFisierEsuataPictureBox.TabIndex = 8
        Me.constructieFisierEsuataPictureBox.TabStop = False
        Me.constructieFisierEsuataPictureBox.Visible = False
        '
        'constructieFisierInCursPictureBox
        '
        Me.constructieFisierInCursPictureBox.Image = CType(resources.GetObject("constructieFisierInCursPictureBox.Image"), System.Drawing.Image)
        Me.constructieFisierInCursPictureBox.Location = New System.Drawing.Point(621, 31)
        Me.constructieFisierInCursPictureBox.Name = "constructieFisierInCursPictureBox"
        Me.constructieFisierInCursPictureBox.Size = New System.Drawing.Size(27, 26)
        Me.constructieFisierInCursPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.constructieFisierInCursPictureBox.TabIndex = 7
        Me.constructieFisierInCursPictureBox.TabStop = False
        Me.constructieFisierInCursPictureBox.Visible = False
        '
        'constructieFisierFinalizataPictureBox
        '
        Me.constructieFisierFinalizataPictureBox.Image = CType(resources.GetObject("constructieFisierFinalizataPictureBox.Image"), System.Drawing.Image)
        Me.constructieFisierFinalizataPictureBox.Location = New System.Drawing.Point(621, 59)
        Me.constructieFisierFinalizataPictureBox.Name = "constructieFisierFinalizataPictureBox"
        Me.constructieFisierFinalizataPictureBox.Size = New System.Drawing.Size(27, 26)
        Me.constructieFisierFinalizataPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.constructieFisierFinalizataPictureBox.TabIndex = 6
        Me.constructieFisierFinalizataPictureBox.TabStop = False
        Me.constructieFisierFinalizataPictureBox.Visible = False
        '
        'constructieFisierPictureBox
        '
        Me.constructieFisierPictureBox.Location = New System.Drawing.Point(42, 59)
        Me.constructieFisierPictureBox.Name = "constructieFisierPictureBox"
        Me.constructieFisierPictureBox.Size = New System.Drawing.Size(27, 26)
        Me.constructieFisierPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.constructieFisierPictureBox.TabIndex = 5
        Me.constructieFisierPictureBox.TabStop = False
        '
        'ProcesareLabel
        '
        Me.ProcesareLabel.AutoSize = True
        Me.ProcesareLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProcesareLabel.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ProcesareLabel.Location = New System.Drawing.Point(73, 65)
        Me.ProcesareLabel.Name = "ProcesareLabel"
        Me.ProcesareLabel.Size = New System.Drawing.Size(231, 14)
        Me.ProcesareLabel.TabIndex = 3
        Me.ProcesareLabel.Text = "Procesare informatii / Generare fisier"
        '
        'ProcesarePictureBox
        '
        Me.ProcesarePictureBox.Image = CType(resources.GetObject("ProcesarePictureBox.Image"), System.Drawing.Image)
        Me.ProcesarePictureBox.Location = New System.Drawing.Point(42, 59)
        Me.ProcesarePictureBox.Name = "ProcesarePictureBox"
        Me.ProcesarePictureBox.Size = New System.Drawing.Size(27, 27)
        Me.ProcesarePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ProcesarePictureBox.TabIndex = 1
        Me.ProcesarePictureBox.TabStop = False
        '
        'TerminatTextBox
        '
        Me.TerminatTextBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminatTextBox.Location = New System.Drawing.Point(511, 118)
        Me.TerminatTextBox.Multiline = True
        Me.TerminatTextBox.Name = "TerminatTextBox"
        Me.TerminatTextBox.ReadOnly = True
        Me.TerminatTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TerminatTextBox.Size = New System.Drawing.Size(104, 197)
        Me.TerminatTextBox.TabIndex = 0
        Me.TerminatTextBox.Text = resources.GetString("TerminatTextBox.Text")
        Me.TerminatTextBox.Visible = False
        '
        'InLucruTextBox
        '
        Me.InLucruTextBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InLucruTextBox.Location = New System.Drawing.Point(43, 101)
        Me.InLucruTextBox.Multiline = True
        Me.InLucruTextBox.Name = "InLucruTextBox"
        Me.InLucruTextBox.ReadOnly = True
        Me.InLucruTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.InLucruTextBox.Size = New System.Drawing.Size(605, 229)
        Me.InLucruTextBox.TabIndex = 4
        Me.InLucruTextBox.Text = "Procedura de generare in desfasurare ..."
        Me.InLucruTextBox.UseWaitCursor = True
        '
        'Pasul7TabPage
        '
        Me.Pasul7TabPage.Controls.Add(Me.PictureBox2)
        Me.Pasul7TabPage.Controls.Add(Me.ValidareCompletaLabel)
        Me.Pasul7TabPage.Controls.Add(Me.VerificareValutaLabel)
        Me.Pasul7TabPage.Controls.Add(Me.VerificareAnLabel)
        Me.Pasul7TabPage.Controls.Add(Me.VerificareLunaLabel)
        Me.Pasul7TabPage.Controls.Add(Me.VerificareZiuaLabel)
        Me.Pasul7TabPage.Controls.Add(Me.VerificareTotalSumeLabel)
        Me.Pasul7TabPage.Controls.Add(Me.VerificareValutaPictureBox)
        Me.Pasul7TabPage.Controls.Add(Me.VerificareAnPictureBox)
        Me.Pasul7TabPage.Controls.Add(Me.VerificareLunaPictureBox)
        Me.Pasul7TabPage.Controls.Add(Me.VerificareZiuaPictureBox)
        Me.Pasul7TabPage.Controls.Add(Me.VerificareTotalPictureBox)
        Me.Pasul7TabPage.Controls.Add(Me.Pas7InfoGroupBox)
        Me.Pasul7TabPage.Controls.Add(Me.FinalizareProceduraButton)
        Me.Pasul7TabPage.Controls.Add(Me.VerificareValutaComboBox)
        Me.Pasul7TabPage.Controls.Add(Me.TitluValutaLabel)
        Me.Pasul7TabPage.Controls.Add(Me.VerificareAnTextBox)
        Me.Pasul7TabPage.Controls.Add(Me.TitluAnLabel)
        Me.Pasul7TabPage.Controls.Add(Me.VerificareLunaTextBox)
        Me.Pasul7TabPage.Controls.Add(Me.TitluLunaLabel)
        Me.Pasul7TabPage.Controls.Add(Me.VerificareZiuaTextBox)
        Me.Pasul7TabPage.Controls.Add(Me.TitluZiLabel)
        Me.Pasul7TabPage.Controls.Add(Me.VerificareTotalSumeTextBox)
        Me.Pasul7TabPage.Controls.Add(Me.TitluSumeLabel)
        Me.Pasul7TabPage.Controls.Add(Me.VerificareLabel)
        Me.Pasul7TabPage.Location = New System.Drawing.Point(4, 22)
        Me.Pasul7TabPage.Name = "Pasul7TabPage"
        Me.Pasul7TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.Pasul7TabPage.Size = New System.Drawing.Size(692, 405)
        Me.Pasul7TabPage.TabIndex = 6
        Me.Pasul7TabPage.Text = "7"
        Me.Pasul7TabPage.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(43, 37)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(31, 28)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 24
        Me.PictureBox2.TabStop = False
        '
        'ValidareCompletaLabel
        '
        Me.ValidareCompletaLabel.AutoSize = True
        Me.ValidareCompletaLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValidareCompletaLabel.ForeColor = System.Drawing.Color.Green
        Me.ValidareCompletaLabel.Location = New System.Drawing.Point(77, 239)
        Me.ValidareCompletaLabel.Name = "ValidareCompletaLabel"
        Me.ValidareCompletaLabel.Size = New System.Drawing.Size(0, 13)
        Me.ValidareCompletaLabel.TabIndex = 23
        Me.ValidareCompletaLabel.Visible = False
        '
        'VerificareValutaLabel
        '
        Me.VerificareValutaLabel.AutoSize = True
        Me.VerificareValutaLabel.Location = New System.Drawing.Point(371, 207)
        Me.VerificareValutaLabel.Name = "VerificareValutaLabel"
        Me.VerificareValutaLabel.Size = New System.Drawing.Size(19, 13)
        Me.VerificareValutaLabel.TabIndex = 22
        Me.VerificareValutaLabel.Text = "..."
        '
        'VerificareAnLabel
        '
        Me.VerificareAnLabel.AutoSize = True
        Me.VerificareAnLabel.Location = New System.Drawing.Point(371, 180)
        Me.VerificareAnLabel.Name = "VerificareAnLabel"
        Me.VerificareAnLabel.Size = New System.Drawing.Size(19, 13)
        Me.VerificareAnLabel.TabIndex = 21
        Me.VerificareAnLabel.Text = "..."
        '
        'VerificareLunaLabel
        '
        Me.VerificareLunaLabel.AutoSize = True
        Me.VerificareLunaLabel.Location = New System.Drawing.Point(371, 153)
        Me.VerificareLunaLabel.Name = "VerificareLunaLabel"
        Me.VerificareLunaLabel.Size = New System.Drawing.Size(19, 13)
        Me.VerificareLunaLabel.TabIndex = 20
        Me.VerificareLunaLabel.Text = "..."
        '
        'VerificareZiuaLabel
        '
        Me.VerificareZiuaLabel.AutoSize = True
        Me.VerificareZiuaLabel.Location = New System.Drawing.Point(371, 126)
        Me.VerificareZiuaLabel.Name = "VerificareZiuaLabel"
        Me.VerificareZiuaLabel.Size = New System.Drawing.Size(19, 13)
        Me.VerificareZiuaLabel.TabIndex = 19
        Me.VerificareZiuaLabel.Text = "..."
        '
        'VerificareTotalSumeLabel
        '
        Me.VerificareTotalSumeLabel.AutoSize = True
        Me.VerificareTotalSumeLabel.Location = New System.Drawing.Point(371, 99)
        Me.VerificareTotalSumeLabel.Name = "VerificareTotalSumeLabel"
        Me.VerificareTotalSumeLabel.Size = New System.Drawing.Size(19, 13)
        Me.VerificareTotalSumeLabel.TabIndex = 18
        Me.VerificareTotalSumeLabel.Text = "..."
        '
        'VerificareValutaPictureBox
        '
        Me.VerificareValutaPictureBox.Location = New System.Drawing.Point(349, 207)
        Me.VerificareValutaPictureBox.Name = "VerificareValutaPictureBox"
        Me.VerificareValutaPictureBox.Size = New System.Drawing.Size(16, 16)
        Me.VerificareValutaPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.VerificareValutaPictureBox.TabIndex = 17
        Me.VerificareValutaPictureBox.TabStop = False
        '
        'VerificareAnPictureBox
        '
        Me.VerificareAnPictureBox.Location = New System.Drawing.Point(349, 180)
        Me.VerificareAnPictureBox.Name = "VerificareAnPictureBox"
        Me.VerificareAnPictureBox.Size = New System.Drawing.Size(16, 16)
        Me.VerificareAnPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.VerificareAnPictureBox.TabIndex = 16
        Me.VerificareAnPictureBox.TabStop = False
        '
        'VerificareLunaPictureBox
        '
        Me.VerificareLunaPictureBox.Location = New System.Drawing.Point(349, 152)
        Me.VerificareLunaPictureBox.Name = "VerificareLunaPictureBox"
        Me.VerificareLunaPictureBox.Size = New System.Drawing.Size(16, 16)
        Me.VerificareLunaPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.VerificareLunaPictureBox.TabIndex = 15
        Me.VerificareLunaPictureBox.TabStop = False
        '
        'VerificareZiuaPictureBox
        '
        Me.VerificareZiuaPictureBox.Location = New System.Drawing.Point(349, 126)
        Me.VerificareZiuaPictureBox.Name = "VerificareZiuaPictureBox"
        Me.VerificareZiuaPictureBox.Size = New System.Drawing.Size(16, 16)
        Me.VerificareZiuaPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.VerificareZiuaPictureBox.TabIndex = 14
        Me.VerificareZiuaPictureBox.TabStop = False
        '
        'VerificareTotalPictureBox
        '
        Me.VerificareTotalPictureBox.Location = New System.Drawing.Point(349, 99)
        Me.VerificareTotalPictureBox.Name = "VerificareTotalPictureBox"
        Me.VerificareTotalPictureBox.Size = New System.Drawing.Size(16, 16)
        Me.VerificareTotalPictureBox.TabIndex = 13
        Me.VerificareTotalPictureBox.TabStop = False
        '
        'Pas7InfoGroupBox
        '
        Me.Pas7InfoGroupBox.Controls.Add(Me.Pas7InfoLabel)
        Me.Pas7InfoGroupBox.Controls.Add(Me.Pas7InfoPictureBox)
        Me.Pas7InfoGroupBox.Location = New System.Drawing.Point(33, 327)
        Me.Pas7InfoGroupBox.Name = "Pas7InfoGroupBox"
        Me.Pas7InfoGroupBox.Size = New System.Drawing.Size(621, 59)
        Me.Pas7InfoGroupBox.TabIndex = 12
        Me.Pas7InfoGroupBox.TabStop = False
        '
        'Pas7InfoLabel
        '
        Me.Pas7InfoLabel.AutoSize = True
        Me.Pas7InfoLabel.Location = New System.Drawing.Point(60, 25)
        Me.Pas7InfoLabel.Name = "Pas7InfoLabel"
        Me.Pas7InfoLabel.Size = New System.Drawing.Size(449, 13)
        Me.Pas7InfoLabel.TabIndex = 1
        Me.Pas7InfoLabel.Text = "Daca doriti sa reveniti la pasul de introducere a sumelor puteti oricand apasa but" & _
            "onul Inapoi."
        '
        'Pas7InfoPictureBox
        '
        Me.Pas7InfoPictureBox.Image = CType(resources.GetObject("Pas7InfoPictureBox.Image"), System.Drawing.Image)
        Me.Pas7InfoPictureBox.Location = New System.Drawing.Point(6, 10)
        Me.Pas7InfoPictureBox.Name = "Pas7InfoPictureBox"
        Me.Pas7InfoPictureBox.Size = New System.Drawing.Size(46, 46)
        Me.Pas7InfoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pas7InfoPictureBox.TabIndex = 0
        Me.Pas7InfoPictureBox.TabStop = False
        '
        'FinalizareProceduraButton
        '
        Me.FinalizareProceduraButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalizareProceduraButton.Image = CType(resources.GetObject("FinalizareProceduraButton.Image"), System.Drawing.Image)
        Me.FinalizareProceduraButton.Location = New System.Drawing.Point(184, 278)
        Me.FinalizareProceduraButton.Name = "FinalizareProceduraButton"
        Me.FinalizareProceduraButton.Size = New System.Drawing.Size(331, 43)
        Me.FinalizareProceduraButton.TabIndex = 5
        Me.FinalizareProceduraButton.Text = "Finalizare procedura (Generare lista viramente)"
        Me.FinalizareProceduraButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.AjutorProgramToolTip.SetToolTip(Me.FinalizareProceduraButton, "Apasati aici pentru a genera lista de viramente si a inchide programul.")
        Me.FinalizareProceduraButton.UseVisualStyleBackColor = True
        Me.FinalizareProceduraButton.Visible = False
        '
        'VerificareValutaComboBox
        '
        Me.VerificareValutaComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.VerificareValutaComboBox.FormattingEnabled = True
        Me.VerificareValutaComboBox.Items.AddRange(New Object() {"RON", "EUR", "USD"})
        Me.VerificareValutaComboBox.Location = New System.Drawing.Point(205, 204)
        Me.VerificareValutaComboBox.Name = "VerificareValutaComboBox"
        Me.VerificareValutaComboBox.Size = New System.Drawing.Size(137, 21)
        Me.VerificareValutaComboBox.TabIndex = 4
        Me.AjutorProgramToolTip.SetToolTip(Me.VerificareValutaComboBox, "Selectati valuta din fisier pentru verificare.")
        '
        'TitluValutaLabel
        '
        Me.TitluValutaLabel.AutoSize = True
        Me.TitluValutaLabel.Location = New System.Drawing.Point(77, 207)
        Me.TitluValutaLabel.Name = "TitluValutaLabel"
        Me.TitluValutaLabel.Size = New System.Drawing.Size(37, 13)
        Me.TitluValutaLabel.TabIndex = 9
        Me.TitluValutaLabel.Text = "Valuta"
        '
        'VerificareAnTextBox
        '
        Me.VerificareAnTextBox.Location = New System.Drawing.Point(205, 177)
        Me.VerificareAnTextBox.MaxLength = 2
        Me.VerificareAnTextBox.Name = "VerificareAnTextBox"
        Me.VerificareAnTextBox.Size = New System.Drawing.Size(137, 21)
        Me.VerificareAnTextBox.TabIndex = 3
        Me.AjutorProgramToolTip.SetToolTip(Me.VerificareAnTextBox, "Introduceti anul din fisier pentru verificare.")
        '
        'TitluAnLabel
        '
        Me.TitluAnLabel.AutoSize = True
        Me.TitluAnLabel.Location = New System.Drawing.Point(77, 180)
        Me.TitluAnLabel.Name = "TitluAnLabel"
        Me.TitluAnLabel.Size = New System.Drawing.Size(20, 13)
        Me.TitluAnLabel.TabIndex = 7
        Me.TitluAnLabel.Text = "An"
        '
        'VerificareLunaTextBox
        '
        Me.VerificareLunaTextBox.Location = New System.Drawing.Point(205, 150)
        Me.VerificareLunaTextBox.MaxLength = 2
        Me.VerificareLunaTextBox.Name = "VerificareLunaTextBox"
        Me.VerificareLunaTextBox.Size = New System.Drawing.Size(137, 21)
        Me.VerificareLunaTextBox.TabIndex = 2
        Me.AjutorProgramToolTip.SetToolTip(Me.VerificareLunaTextBox, "Introduceti luna din fisier pentru verificare.")
        '
        'TitluLunaLabel
        '
        Me.TitluLunaLabel.AutoSize = True
        Me.TitluLunaLabel.Location = New System.Drawing.Point(77, 153)
        Me.TitluLunaLabel.Name = "TitluLunaLabel"
        Me.TitluLunaLabel.Size = New System.Drawing.Size(30, 13)
        Me.TitluLunaLabel.TabIndex = 5
        Me.TitluLunaLabel.Text = "Luna"
        '
        'VerificareZiuaTextBox
        '
        Me.VerificareZiuaTextBox.Location = New System.Drawing.Point(205, 123)
        Me.VerificareZiuaTextBox.MaxLength = 2
        Me.VerificareZiuaTextBox.Name = "VerificareZiuaTextBox"
        Me.VerificareZiuaTextBox.Size = New System.Drawing.Size(137, 21)
        Me.VerificareZiuaTextBox.TabIndex = 1
        Me.AjutorProgramToolTip.SetToolTip(Me.VerificareZiuaTextBox, "Introduceti ziua din fisier pentru verificare.")
        '
        'TitluZiLabel
        '
        Me.TitluZiLabel.AutoSize = True
        Me.TitluZiLabel.Location = New System.Drawing.Point(77, 126)
        Me.TitluZiLabel.Name = "TitluZiLabel"
        Me.TitluZiLabel.Size = New System.Drawing.Size(27, 13)
        Me.TitluZiLabel.TabIndex = 3
        Me.TitluZiLabel.Text = "Ziua"
        '
        'VerificareTotalSumeTextBox
        '
        Me.VerificareTotalSumeTextBox.Location = New System.Drawing.Point(205, 96)
        Me.VerificareTotalSumeTextBox.MaxLength = 15
        Me.VerificareTotalSumeTextBox.Name = "VerificareTotalSumeTextBox"
        Me.VerificareTotalSumeTextBox.Size = New System.Drawing.Size(137, 21)
        Me.VerificareTotalSumeTextBox.TabIndex = 0
        Me.AjutorProgramToolTip.SetToolTip(Me.VerificareTotalSumeTextBox, "Introduceti suma totala din fisier pentru verificare." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Atentie la punctul zecimal utilizat d" & _
                "e computerul dumneavoastra.")
        '
        'TitluSumeLabel
        '
        Me.TitluSumeLabel.AutoSize = True
        Me.TitluSumeLabel.Location = New System.Drawing.Point(77, 99)
        Me.TitluSumeLabel.Name = "TitluSumeLabel"
        Me.TitluSumeLabel.Size = New System.Drawing.Size(122, 13)
        Me.TitluSumeLabel.TabIndex = 1
        Me.TitluSumeLabel.Text = "Totalul sumelor din fisier"
        '
        'VerificareLabel
        '
        Me.VerificareLabel.AutoSize = True
        Me.VerificareLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VerificareLabel.Location = New System.Drawing.Point(80, 43)
        Me.VerificareLabel.Name = "VerificareLabel"
        Me.VerificareLabel.Size = New System.Drawing.Size(453, 13)
        Me.VerificareLabel.TabIndex = 0
        Me.VerificareLabel.Text = "Pentru verificarea fisierului va rog sa introduceti informatiile solicitate mai j" & _
            "os :"
        '
        'InapoiButton
        '
        Me.InapoiButton.Image = CType(resources.GetObject("InapoiButton.Image"), System.Drawing.Image)
        Me.InapoiButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.InapoiButton.Location = New System.Drawing.Point(14, 2)
        Me.InapoiButton.Name = "InapoiButton"
        Me.InapoiButton.Padding = New System.Windows.Forms.Padding(10, 1, 0, 0)
        Me.InapoiButton.Size = New System.Drawing.Size(94, 37)
        Me.InapoiButton.TabIndex = 6
        Me.InapoiButton.Text = "I&napoi"
        Me.AjutorProgramToolTip.SetToolTip(Me.InapoiButton, "Apasati aici pentru a reveni la pasul anterior")
        Me.InapoiButton.UseVisualStyleBackColor = True
        '
        'InainteButton
        '
        Me.InainteButton.Image = CType(resources.GetObject("InainteButton.Image"), System.Drawing.Image)
        Me.InainteButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.InainteButton.Location = New System.Drawing.Point(110, 2)
        Me.InainteButton.Name = "InainteButton"
        Me.InainteButton.Padding = New System.Windows.Forms.Padding(0, 1, 10, 0)
        Me.InainteButton.Size = New System.Drawing.Size(94, 37)
        Me.InainteButton.TabIndex = 5
        Me.InainteButton.Text = "Inain&te"
        Me.AjutorProgramToolTip.SetToolTip(Me.InainteButton, "Apasati aici pentru a trece la pasul urmator")
        Me.InainteButton.UseVisualStyleBackColor = True
        '
        'IesireButton
        '
        Me.IesireButton.Image = CType(resources.GetObject("IesireButton.Image"), System.Drawing.Image)
        Me.IesireButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.IesireButton.Location = New System.Drawing.Point(586, 470)
        Me.IesireButton.Name = "IesireButton"
        Me.IesireButton.Padding = New System.Windows.Forms.Padding(0, 1, 10, 0)
        Me.IesireButton.Size = New System.Drawing.Size(94, 37)
        Me.IesireButton.TabIndex = 3
        Me.IesireButton.Text = "&Iesire"
        Me.AjutorProgramToolTip.SetToolTip(Me.IesireButton, "Apasati aici pentru a inchide programul")
        Me.IesireButton.UseVisualStyleBackColor = True
        '
        'DespreProgramLinkLabel
        '
        Me.DespreProgramLinkLabel.AutoSize = True
        Me.DespreProgramLinkLabel.BackColor = System.Drawing.Color.Transparent
        Me.DespreProgramLinkLabel.LinkColor = System.Drawing.Color.RoyalBlue
        Me.DespreProgramLinkLabel.Location = New System.Drawing.Point(9, 490)
        Me.DespreProgramLinkLabel.Name = "DespreProgramLinkLabel"
        Me.DespreProgramLinkLabel.Size = New System.Drawing.Size(84, 13)
        Me.DespreProgramLinkLabel.TabIndex = 7
        Me.DespreProgramLinkLabel.TabStop = True
        Me.DespreProgramLinkLabel.Text = "Despre program"
        Me.AjutorProgramToolTip.SetToolTip(Me.DespreProgramLinkLabel, "Apasati aici pentru a vizualiza informatii despre " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "program si autorul acestuia.")
        Me.DespreProgramLinkLabel.VisitedLinkColor = System.Drawing.Color.RoyalBlue
        '
        'AjutorLinkLabel
        '
        Me.AjutorLinkLabel.AutoSize = True
        Me.AjutorLinkLabel.BackColor = System.Drawing.Color.Transparent
        Me.AjutorLinkLabel.LinkColor = System.Drawing.Color.RoyalBlue
        Me.AjutorLinkLabel.Location = New System.Drawing.Point(99, 490)
        Me.AjutorLinkLabel.Name = "AjutorLinkLabel"
        Me.AjutorLinkLabel.Size = New System.Drawing.Size(81, 13)
        Me.AjutorLinkLabel.TabIndex = 8
        Me.AjutorLinkLabel.TabStop = True
        Me.AjutorLinkLabel.Text = "Manual utilizare"
        Me.AjutorProgramToolTip.SetToolTip(Me.AjutorLinkLabel, "Apasati aici pentru a deschide manualul de utilizare.")
        Me.AjutorLinkLabel.VisitedLinkColor = System.Drawing.Color.RoyalBlue
        '
        'AjutorProgramToolTip
        '
        Me.AjutorProgramToolTip.AutomaticDelay = 5000
        Me.AjutorProgramToolTip.AutoPopDelay = 25000
        Me.AjutorProgramToolTip.InitialDelay = 500
        Me.AjutorProgramToolTip.IsBalloon = True
        Me.AjutorProgramToolTip.ReshowDelay = 100
        Me.AjutorProgramToolTip.ShowAlways = True
        '
        'setariLinkLabel
        '
        Me.setariLinkLabel.AutoSize = True
        Me.setariLinkLabel.BackColor = System.Drawing.Color.Transparent
        Me.setariLinkLabel.LinkColor = System.Drawing.Color.RoyalBlue
        Me.setariLinkLabel.Location = New System.Drawing.Point(186, 490)
        Me.setariLinkLabel.Name = "setariLinkLabel"
        Me.setariLinkLabel.Size = New System.Drawing.Size(84, 13)
        Me.setariLinkLabel.TabIndex = 12
        Me.setariLinkLabel.TabStop = True
        Me.setariLinkLabel.Text = "Optiuni program"
        Me.AjutorProgramToolTip.SetToolTip(Me.setariLinkLabel, "Apasati aici pentru a deschide fereastra cu optiunile programului.")
        Me.setariLinkLabel.VisitedLinkColor = System.Drawing.Color.RoyalBlue
        '
        'DecodareProgressBar
        '
        Me.DecodareProgressBar.Location = New System.Drawing.Point(12, 470)
        Me.DecodareProgressBar.Name = "DecodareProgressBar"
        Me.DecodareProgressBar.Size = New System.Drawing.Size(268, 14)
        Me.DecodareProgressBar.TabIndex = 11
        Me.AjutorProgramToolTip.SetToolTip(Me.DecodareProgressBar, "Afiseaza stadiul procesarii curente.")
        Me.DecodareProgressBar.Visible = False
        '
        'IntrerupeLinkLabel
        '
        Me.IntrerupeLinkLabel.ActiveLinkColor = System.Drawing.Color.SteelBlue
        Me.IntrerupeLinkLabel.AutoSize = True
        Me.IntrerupeLinkLabel.BackColor = System.Drawing.Color.Transparent
        Me.IntrerupeLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.IntrerupeLinkLabel.LinkColor = System.Drawing.Color.Red
        Me.IntrerupeLinkLabel.Location = New System.Drawing.Point(285, 470)
        Me.IntrerupeLinkLabel.Name = "IntrerupeLinkLabel"
        Me.IntrerupeLinkLabel.Size = New System.Drawing.Size(53, 13)
        Me.IntrerupeLinkLabel.TabIndex = 13
        Me.IntrerupeLinkLabel.TabStop = True
        Me.IntrerupeLinkLabel.Text = "Intrerupe"
        Me.AjutorProgramToolTip.SetToolTip(Me.IntrerupeLinkLabel, "Apasati aici daca doriti sa intrerupeti procedura " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in derulare.")
        Me.IntrerupeLinkLabel.Visible = False
        Me.IntrerupeLinkLabel.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        '
        'SalveazaSesiuneaSaveFileDialog
        '
        Me.SalveazaSesiuneaSaveFileDialog.FileName = "salvare.txt"
        Me.SalveazaSesiuneaSaveFileDialog.Filter = "Text files|*.txt|All files|*.*"
        Me.SalveazaSesiuneaSaveFileDialog.Title = "Salvare sesiune"
        '
        'DeschideFisierOpenFileDialog
        '
        Me.DeschideFisierOpenFileDialog.Filter = "Fisiere text|*.txt|Toate fisierele|*.*"
        Me.DeschideFisierOpenFileDialog.Title = "Deschide fisier"
        '
        'MainImageList
        '
        Me.MainImageList.ImageStream = CType(resources.GetObject("MainImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.MainImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.MainImageList.Images.SetKeyName(0, "ok.ico")
        Me.MainImageList.Images.SetKeyName(1, "Warning.ico")
        Me.MainImageList.Images.SetKeyName(2, "Close.ico")
        '
        'ExportSaveFileDialog
        '
        Me.ExportSaveFileDialog.Filter = "Fisiere CSV (*.csv)|*.csv|Toate fisierele (*.*)|*.*"
        Me.ExportSaveFileDialog.Title = "Export in fisier csv"
        '
        'DeschideCSVOpenFileDialog
        '
        Me.DeschideCSVOpenFileDialog.Filter = "Fisiere CSV|*.csv|Toate fisierele|*.*"
        Me.DeschideCSVOpenFileDialog.Title = "Deschide fisier"
        '
        'explicatiiToolTip
        '
        Me.explicatiiToolTip.AutomaticDelay = 5000
        Me.explicatiiToolTip.AutoPopDelay = 25000
        Me.explicatiiToolTip.InitialDelay = 500
        Me.explicatiiToolTip.ReshowDelay = 100
        Me.explicatiiToolTip.ShowAlways = True
        Me.explicatiiToolTip.ToolTipTitle = "Info :"
        '
        'controlPanel
        '
        Me.controlPanel.Controls.Add(Me.InainteButton)
        Me.controlPanel.Controls.Add(Me.InapoiButton)
        Me.controlPanel.Location = New System.Drawing.Point(367, 468)
        Me.controlPanel.Name = "controlPanel"
        Me.controlPanel.Size = New System.Drawing.Size(213, 43)
        Me.controlPanel.TabIndex = 14
        '
        'GenereazaFisierDebugCheckBox
        '
        Me.GenereazaFisierDebugCheckBox.AutoSize = True
        Me.GenereazaFisierDebugCheckBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenereazaFisierDebugCheckBox.Location = New System.Drawing.Point(12, 171)
        Me.GenereazaFisierDebugCheckBox.Name = "GenereazaFisierDebugCheckBox"
        Me.GenereazaFisierDebugCheckBox.Size = New System.Drawing.Size(307, 17)
        Me.GenereazaFisierDebugCheckBox.TabIndex = 17
        Me.GenereazaFisierDebugCheckBox.Text = "Genereaza fisier pentru debug (IESIRE/salbrd_debug.txt)."
        Me.AjutorProgramToolTip.SetToolTip(Me.GenereazaFisierDebugCheckBox, "Daca se activeaza aceasta optiune aplicatia va genera in " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "directorul iesire un fisier ce va " & _
                "contine informatiile din fisierul " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "final DAT inainte sa fie criptate.")
        Me.GenereazaFisierDebugCheckBox.UseVisualStyleBackColor = True
        '
        'Optiune7SelectionButton
        '
        Me.Optiune7SelectionButton.BackColor = System.Drawing.Color.Transparent
        Me.Optiune7SelectionButton.CuloareDescriere = System.Drawing.Color.Gray
        Me.Optiune7SelectionButton.CuloareDescriereActiva = System.Drawing.Color.GhostWhite
        Me.Optiune7SelectionButton.CuloareSelectat = System.Drawing.Color.SteelBlue
        Me.Optiune7SelectionButton.CuloareTitlu = System.Drawing.Color.Empty
        Me.Optiune7SelectionButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Optiune7SelectionButton.Descriere = "Conditii : Fisierul importat trebuie sa contina campurile in format generat de apl" & _
            "icatia EDUSAL. Numarul minim de campuri este 5. "
        Me.Optiune7SelectionButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.Optiune7SelectionButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Optiune7SelectionButton.Location = New System.Drawing.Point(0, 408)
        Me.Optiune7SelectionButton.MaximumSize = New System.Drawing.Size(597, 68)
        Me.Optiune7SelectionButton.MinimumSize = New System.Drawing.Size(597, 68)
        Me.Optiune7SelectionButton.Name = "Optiune7SelectionButton"
        Me.Optiune7SelectionButton.Poza = CType(resources.GetObject("Optiune7SelectionButton.Poza"), System.Drawing.Image)
        Me.Optiune7SelectionButton.Size = New System.Drawing.Size(597, 68)
        Me.Optiune7SelectionButton.TabIndex = 6
        Me.Optiune7SelectionButton.Tag = "6"
        Me.Optiune7SelectionButton.Titlu = "Doresc sa import un fisier generat automat de aplicatia EDUSAL."
        Me.Optiune7SelectionButton.Valoare = False
        Me.Optiune7SelectionButton.Visible = False
        '
        'Optiune6SelectionButton
        '
        Me.Optiune6SelectionButton.BackColor = System.Drawing.Color.Transparent
        Me.Optiune6SelectionButton.CuloareDescriere = System.Drawing.Color.Gray
        Me.Optiune6SelectionButton.CuloareDescriereActiva = System.Drawing.Color.GhostWhite
        Me.Optiune6SelectionButton.CuloareSelectat = System.Drawing.Color.SteelBlue
        Me.Optiune6SelectionButton.CuloareTitlu = System.Drawing.Color.Empty
        Me.Optiune6SelectionButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Optiune6SelectionButton.Descriere = "Conditii : Fisierul DAT trimis la banca la viramentul anterior sa existe in direc" & _
            "torul unde a fost generat (IESIRE) si formatul acestuia sa fi cel corect."
        Me.Optiune6SelectionButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.Optiune6SelectionButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Optiune6SelectionButton.Location = New System.Drawing.Point(0, 340)
        Me.Optiune6SelectionButton.MaximumSize = New System.Drawing.Size(597, 68)
        Me.Optiune6SelectionButton.MinimumSize = New System.Drawing.Size(597, 68)
        Me.Optiune6SelectionButton.Name = "Optiune6SelectionButton"
        Me.Optiune6SelectionButton.Poza = CType(resources.GetObject("Optiune6SelectionButton.Poza"), System.Drawing.Image)
        Me.Optiune6SelectionButton.Size = New System.Drawing.Size(597, 68)
        Me.Optiune6SelectionButton.TabIndex = 5
        Me.Optiune6SelectionButton.Tag = "5"
        Me.Optiune6SelectionButton.Titlu = "Doresc sa import sumele dintr-un fisier DAT (criptat) validat si trimis la banca."
        Me.Optiune6SelectionButton.Valoare = False
        '
        'Optiune5SelectionButton
        '
        Me.Optiune5SelectionButton.BackColor = System.Drawing.Color.Transparent
        Me.Optiune5SelectionButton.CuloareDescriere = System.Drawing.Color.Gray
        Me.Optiune5SelectionButton.CuloareDescriereActiva = System.Drawing.Color.GhostWhite
        Me.Optiune5SelectionButton.CuloareSelectat = System.Drawing.Color.SteelBlue
        Me.Optiune5SelectionButton.CuloareTitlu = System.Drawing.Color.Empty
        Me.Optiune5SelectionButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Optiune5SelectionButton.Descriere = resources.GetString("Optiune5SelectionButton.Descriere")
        Me.Optiune5SelectionButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.Optiune5SelectionButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Optiune5SelectionButton.Location = New System.Drawing.Point(0, 272)
        Me.Optiune5SelectionButton.MaximumSize = New System.Drawing.Size(597, 68)
        Me.Optiune5SelectionButton.MinimumSize = New System.Drawing.Size(597, 68)
        Me.Optiune5SelectionButton.Name = "Optiune5SelectionButton"
        Me.Optiune5SelectionButton.Poza = CType(resources.GetObject("Optiune5SelectionButton.Poza"), System.Drawing.Image)
        Me.Optiune5SelectionButton.Size = New System.Drawing.Size(597, 68)
        Me.Optiune5SelectionButton.TabIndex = 4
        Me.Optiune5SelectionButton.Tag = "4"
        Me.Optiune5SelectionButton.Titlu = "Import fisier text ce contine campurile Iban si Suma folosind un delimitator speci" & _
            "ficat."
        Me.Optiune5SelectionButton.Valoare = False
        '
        'Optiune4SelectionButton
        '
        Me.Optiune4SelectionButton.BackColor = System.Drawing.Color.Transparent
        Me.Optiune4SelectionButton.CuloareDescriere = System.Drawing.Color.Gray
        Me.Optiune4SelectionButton.CuloareDescriereActiva = System.Drawing.Color.GhostWhite
        Me.Optiune4SelectionButton.CuloareSelectat = System.Drawing.Color.SteelBlue
        Me.Optiune4SelectionButton.CuloareTitlu = System.Drawing.Color.Empty
        Me.Optiune4SelectionButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Optiune4SelectionButton.Descriere = "Conditii: Fisierul DBF trebuie sa se numeasca salarii.dbf, sa fie localizat in dir" & _
            "ectorul intrare si sa contina campurile CIbank si Suma. Versiunea fisierului DBF " & _
            "nu conteaza."
        Me.Optiune4SelectionButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.Optiune4SelectionButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Optiune4SelectionButton.Location = New System.Drawing.Point(0, 204)
        Me.Optiune4SelectionButton.MaximumSize = New System.Drawing.Size(597, 68)
        Me.Optiune4SelectionButton.MinimumSize = New System.Drawing.Size(597, 68)
        Me.Optiune4SelectionButton.Name = "Optiune4SelectionButton"
        Me.Optiune4SelectionButton.Poza = CType(resources.GetObject("Optiune4SelectionButton.Poza"), System.Drawing.Image)
        Me.Optiune4SelectionButton.Size = New System.Drawing.Size(597, 68)
        Me.Optiune4SelectionButton.TabIndex = 3
        Me.Optiune4SelectionButton.Tag = "3"
        Me.Optiune4SelectionButton.Titlu = "Am un fisier DBF care contine campurile CIbank si Suma pe care doresc sa-l import" & _
            "."
        Me.Optiune4SelectionButton.Valoare = False
        '
        'Optiune3SelectionButton
        '
        Me.Optiune3SelectionButton.BackColor = System.Drawing.Color.Transparent
        Me.Optiune3SelectionButton.CuloareDescriere = System.Drawing.Color.Gray
        Me.Optiune3SelectionButton.CuloareDescriereActiva = System.Drawing.Color.GhostWhite
        Me.Optiune3SelectionButton.CuloareSelectat = System.Drawing.Color.SteelBlue
        Me.Optiune3SelectionButton.CuloareTitlu = System.Drawing.Color.Empty
        Me.Optiune3SelectionButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Optiune3SelectionButton.Descriere = "Conditii: Fisierul Text trebuie sa se numeasca salarii.txt, sa fie localizat in di" & _
            "rectorul Intrare al aplicatiei sa contina pe fiecare rand contul iban si suma se" & _
            "parate prin caracterul | (pipe)."
        Me.Optiune3SelectionButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.Optiune3SelectionButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Optiune3SelectionButton.Location = New System.Drawing.Point(0, 136)
        Me.Optiune3SelectionButton.MaximumSize = New System.Drawing.Size(597, 68)
        Me.Optiune3SelectionButton.MinimumSize = New System.Drawing.Size(597, 68)
        Me.Optiune3SelectionButton.Name = "Optiune3SelectionButton"
        Me.Optiune3SelectionButton.Poza = CType(resources.GetObject("Optiune3SelectionButton.Poza"), System.Drawing.Image)
        Me.Optiune3SelectionButton.Size = New System.Drawing.Size(597, 68)
        Me.Optiune3SelectionButton.TabIndex = 2
        Me.Optiune3SelectionButton.Tag = "2"
        Me.Optiune3SelectionButton.Titlu = "Import fisier text ce contine campurile Iban si Suma delimitate prin | (pipe)."
        Me.Optiune3SelectionButton.Valoare = False
        '
        'Optiune2SelectionButton
        '
        Me.Optiune2SelectionButton.BackColor = System.Drawing.Color.Transparent
        Me.Optiune2SelectionButton.CuloareDescriere = System.Drawing.Color.Gray
        Me.Optiune2SelectionButton.CuloareDescriereActiva = System.Drawing.Color.GhostWhite
        Me.Optiune2SelectionButton.CuloareSelectat = System.Drawing.Color.SteelBlue
        Me.Optiune2SelectionButton.CuloareTitlu = System.Drawing.Color.Empty
        Me.Optiune2SelectionButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Optiune2SelectionButton.Descriere = "Conditii: Fisierul text trebuie sa fie in format corect continand toate campurile " & _
            "salvate anterior in ordinea asteptata. Sa aiba campurile delimitate cu caracterul" & _
            " | (pipe)."
        Me.Optiune2SelectionButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.Optiune2SelectionButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Optiune2SelectionButton.Location = New System.Drawing.Point(0, 68)
        Me.Optiune2SelectionButton.MaximumSize = New System.Drawing.Size(597, 68)
        Me.Optiune2SelectionButton.MinimumSize = New System.Drawing.Size(597, 68)
        Me.Optiune2SelectionButton.Name = "Optiune2SelectionButton"
        Me.Optiune2SelectionButton.Poza = CType(resources.GetObject("Optiune2SelectionButton.Poza"), System.Drawing.Image)
        Me.Optiune2SelectionButton.Size = New System.Drawing.Size(597, 68)
        Me.Optiune2SelectionButton.TabIndex = 1
        Me.Optiune2SelectionButton.Tag = "1"
        Me.Optiune2SelectionButton.Titlu = "Doresc sa deschid un fisier completat manual si salvat intr-o sesiune anterioara."
        Me.Optiune2SelectionButton.Valoare = False
        '
        'Optiune1SelectionButton
        '
        Me.Optiune1SelectionButton.BackColor = System.Drawing.Color.Transparent
        Me.Optiune1SelectionButton.CuloareDescriere = System.Drawing.Color.Gray
        Me.Optiune1SelectionButton.CuloareDescriereActiva = System.Drawing.Color.GhostWhite
        Me.Optiune1SelectionButton.CuloareSelectat = System.Drawing.Color.SteelBlue
        Me.Optiune1SelectionButton.CuloareTitlu = System.Drawing.Color.Empty
        Me.Optiune1SelectionButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Optiune1SelectionButton.Descriere = "Conditii : Fara conditii"
        Me.Optiune1SelectionButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.Optiune1SelectionButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Optiune1SelectionButton.Location = New System.Drawing.Point(0, 0)
        Me.Optiune1SelectionButton.MaximumSize = New System.Drawing.Size(597, 68)
        Me.Optiune1SelectionButton.MinimumSize = New System.Drawing.Size(597, 68)
        Me.Optiune1SelectionButton.Name = "Optiune1SelectionButton"
        Me.Optiune1SelectionButton.Poza = CType(resources.GetObject("Optiune1SelectionButton.Poza"), System.Drawing.Image)
        Me.Optiune1SelectionButton.Size = New System.Drawing.Size(597, 68)
        Me.Optiune1SelectionButton.TabIndex = 0
        Me.Optiune1SelectionButton.Tag = "0"
        Me.Optiune1SelectionButton.Titlu = "Doresc sa introduc manual sumele care se vor vira pe cardurile angajatilor."
        Me.Optiune1SelectionButton.Valoare = True
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(683, 509)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.WizardTabControl)
        Me.Controls.Add(Me.AjutorLinkLabel)
        Me.Controls.Add(Me.IntrerupeLinkLabel)
        Me.Controls.Add(Me.DespreProgramLinkLabel)
        Me.Controls.Add(Me.setariLinkLabel)
        Me.Controls.Add(Me.DecodareProgressBar)
        Me.Controls.Add(Me.controlPanel)
        Me.Controls.Add(Me.IesireButton)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Salarii PRISAVIK .NET"
        Me.MainPanel.ResumeLayout(False)
        Me.MainPanel.PerformLayout()
        CType(Me.MainPicturePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardTabControl.ResumeLayout(False)
        Me.Pasul1TabPage.ResumeLayout(False)
        Me.Pasul1TabPage.PerformLayout()
        Me.Pasul2TabPage.ResumeLayout(False)
        CType(Me.PickFromListPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdConvPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SetariGroupBox.ResumeLayout(False)
        Me.setariPanel.ResumeLayout(False)
        Me.setariPanel.PerformLayout()
        Me.NumeSocietateGroupBox.ResumeLayout(False)
        Me.NumeSocietateGroupBox.PerformLayout()
        CType(Me.NumeSocietatePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SelectieValutaGroupBox.ResumeLayout(False)
        Me.IdConventieGroupBox.ResumeLayout(False)
        Me.IdConventieGroupBox.PerformLayout()
        Me.Pasul3TabPage.ResumeLayout(False)
        Me.modLucruGroupBox.ResumeLayout(False)
        Me.SelectieModPanel.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pasul4TabPage.ResumeLayout(False)
        Me.Pasul4TabPage.PerformLayout()
        CType(Me.ViramenteDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EditorContextMenuStrip.ResumeLayout(False)
        Me.Pasul5TabPage.ResumeLayout(False)
        CType(Me.SelectieDataPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SelectieDataGroupBox.ResumeLayout(False)
        Me.SelectieDataGroupBox.PerformLayout()
        Me.Pasul6TabPage.ResumeLayout(False)
        Me.Pasul6TabPage.PerformLayout()
        CType(Me.constructieFisierEsuataPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.constructieFisierInCursPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.constructieFisierFinalizataPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.constructieFisierPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProcesarePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pasul7TabPage.ResumeLayout(False)
        Me.Pasul7TabPage.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VerificareValutaPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VerificareAnPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VerificareLunaPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VerificareZiuaPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VerificareTotalPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pas7InfoGroupBox.ResumeLayout(False)
        Me.Pas7InfoGroupBox.PerformLayout()
        CType(Me.Pas7InfoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.controlPanel.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
