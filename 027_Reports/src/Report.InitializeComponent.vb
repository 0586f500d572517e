Partial Class Report
Inherits Stimulsoft.Report.StiReport

    Private Sub InitializeComponent()
        Me.wtbl = New wtblDataSource()
        ' Create variables
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_lunaRO", "var_lunaRO", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_an", "var_an", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_densoc", "var_densoc", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_perioada", "var_perioada", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_titlu", "var_titlu", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_DenCS", "var_DenCS", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_IdCS", "var_IdCS", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wd1", "wd1", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wd2", "wd2", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wd3", "wd3", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wd4", "wd4", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wd5", "wd5", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wd6", "wd6", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wd7", "wd7", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wd8", "wd8", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wd9", "wd9", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wd10", "wd10", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wd11", "wd11", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wd12", "wd12", "", GetType(String), "", False, False, False))
        Me.NeedsCompiling = False
        
        Me.Text9_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text134_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text133_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text132_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text131_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text130_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text129_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text128_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text127_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text126_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text125_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text124_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text123_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text22_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.var_lunaRO = ""
        Me.var_an = ""
        Me.var_densoc = ""
        Me.var_perioada = ""
        Me.var_titlu = ""
        Me.var_DenCS = ""
        Me.var_IdCS = ""
        Me.wd1 = ""
        Me.wd2 = ""
        Me.wd3 = ""
        Me.wd4 = ""
        Me.wd5 = ""
        Me.wd6 = ""
        Me.wd7 = ""
        Me.wd8 = ""
        Me.wd9 = ""
        Me.wd10 = ""
        Me.wd11 = ""
        Me.wd12 = ""
        '
        'Report
        '
        Me.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2
        Me.PreviewSettings = 30281823
        Me.ReferencedAssemblies = New String() {"System.Dll", "System.Drawing.Dll", "System.Windows.Forms.Dll", "System.Data.Dll", "System.Xml.Dll", "Stimulsoft.Controls.Dll", "Stimulsoft.Base.Dll", "Stimulsoft.Report.Dll"}
        Me.ReportAlias = "Report"
        Me.ReportChanged = New Date(2014, 9, 26, 11, 48, 1, 545)
        Me.ReportCreated = New Date(2009, 1, 31, 9, 28, 50, 0)
        Me.ReportFile = "D:\b_teh\contab_app\reports\SCAD_PAC2.mrt"
        Me.ReportGuid = "f998a02a05f1409592da73de143b0098"
        Me.ReportName = "Report"
        Me.ReportUnit = Stimulsoft.Report.StiReportUnitType.Inches
        Me.ReportVersion = "2011.1.904"
        Me.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.VB


        '
        'Page1
        '
        Me.Page1 = New Stimulsoft.Report.Components.StiPage()
        Me.Page1.Guid = "f88faf43fbe04996a8f84dafa3105971"
        Me.Page1.Name = "Page1"
        Me.Page1.Orientation = Stimulsoft.Report.Components.StiPageOrientation.Landscape
        Me.Page1.PageHeight = 8.27R
        Me.Page1.PageWidth = 11.69R
        Me.Page1.TitleBeforeHeader = True
        Me.Page1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 2.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Page1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'ReportTitle1
        '
        Me.ReportTitle1 = New Stimulsoft.Report.Components.StiReportTitleBand()
        Me.ReportTitle1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 0.15R, 11.1R, 0.68R)
        Me.ReportTitle1.Name = "ReportTitle1"
        Me.ReportTitle1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.ReportTitle1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text7
        '
        Me.Text7 = New Stimulsoft.Report.Components.StiText()
        Me.Text7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.04R, 0.27R, 1.48R, 0.2R)
        Me.Text7.Name = "Text7"
        AddHandler CType(Me.Text7, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text7__GetValue)
        Me.Text7.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text7.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text7.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text7.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7.Guid = Nothing
        Me.Text7.Interaction = Nothing
        Me.Text7.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text7.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text7.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)

        'Text46
        '
        Me.Text46 = New Stimulsoft.Report.Components.StiText()
        Me.Text46.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.07R, 0.1R, 2.25R, 0.21R)
        Me.Text46.Guid = "777d5afbdfff4a18a783ee803cc8e950"
        Me.Text46.Name = "Text46"
        AddHandler CType(Me.Text46, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text46__GetValue)
        Me.Text46.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text46.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text46.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text46.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text46.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Text46.Interaction = Nothing
        Me.Text46.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text46.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text46.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        'Text 23
        Me.Text23 = New Stimulsoft.Report.Components.StiText()
        Me.Text23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.97R, 0.46R, 1.43R, 0.2R)
        Me.Text23.Name = "Text23"
        AddHandler CType(Me.Text23, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text23__GetValue)
        Me.Text23.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text23.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text23.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text23.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text23.Guid = Nothing
        Me.Text23.Interaction = Nothing
        Me.Text23.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text23.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text23.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        'Text92
        Me.Text92 = New Stimulsoft.Report.Components.StiText()
        Me.Text92.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.98R, 0.47R, 1.59R, 0.14R)
        Me.Text92.Name = "Text92"
        AddHandler CType(Me.Text92, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text92__GetValue)
        Me.Text92.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text92.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text92.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text92.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text92.Guid = Nothing
        Me.Text92.Interaction = Nothing
        Me.Text92.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text92.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text92.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.ReportTitle1.Guid = Nothing
        Me.ReportTitle1.Interaction = Nothing

        '
        'PageFooter1
        '
        Me.PageFooter1 = New Stimulsoft.Report.Components.StiPageFooterBand()
        Me.PageFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 7.49R, 11.1R, 0.3R)
        Me.PageFooter1.Name = "PageFooter1"
        Me.PageFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.PageFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text50
        Me.Text50 = New Stimulsoft.Report.Components.StiText()
        Me.Text50.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.03R, 0.02R, 2.05R, 0.19R)
        Me.Text50.Guid = "a1525e3b8b5447fd925b3b1d44b0d49a"
        Me.Text50.Name = "Text50"
        AddHandler CType(Me.Text50, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text50__GetValue)
        Me.Text50.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text50.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text50.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text50.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Text50.Interaction = Nothing
        Me.Text50.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text50.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text50.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text51
        Me.Text51 = New Stimulsoft.Report.Components.StiText()
        Me.Text51.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.08R, 0.0R, 2.03R, 0.2R)
        Me.Text51.Guid = "88616eeaec5749d7b90562606a1920eb"
        Me.Text51.Name = "Text51"
        AddHandler CType(Me.Text51, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text51__GetValue)
        Me.Text51.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text51.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text51.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text51.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Text51.Interaction = Nothing
        Me.Text51.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text51.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text51.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.PageFooter1.Guid = Nothing
        Me.PageFooter1.Interaction = Nothing
        '
        'PageHeader1
        '
        Me.PageHeader1 = New Stimulsoft.Report.Components.StiPageHeaderBand()
        Me.PageHeader1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 1.13R, 11.1R, 0.53R)
        Me.PageHeader1.Name = "PageHeader1"
        Me.PageHeader1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.PageHeader1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text11
        '
        Me.Text11 = New Stimulsoft.Report.Components.StiText()
        Me.Text11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.08R, 0.03R, 0.41R, 0.2R)
        Me.Text11.Guid = "32e19c93d20d42e7990281e4b9b5f196"
        Me.Text11.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text11.Name = "Text11"
        AddHandler CType(Me.Text11, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text11__GetValue)
        Me.Text11.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text11.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text11.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text11.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text11.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text11.Interaction = Nothing
        Me.Text11.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text11.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text11.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text20
        '
        Me.Text20 = New Stimulsoft.Report.Components.StiText()
        Me.Text20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.46R, 0.04R, 2.1R, 0.2R)
        Me.Text20.Guid = "d6b83ccdb4654155b1066fcc9c859092"
        Me.Text20.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text20.Name = "Text20"
        AddHandler CType(Me.Text20, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text20__GetValue)
        Me.Text20.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text20.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text20.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text20.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text20.Interaction = Nothing
        Me.Text20.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text20.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text20.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text40
        '
        Me.Text40 = New Stimulsoft.Report.Components.StiText()
        Me.Text40.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.28R, 0.26R, 0.6R, 0.2R)
        Me.Text40.Guid = "d083d7502e444b489ba1888ea36b2dd8"
        Me.Text40.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text40.Name = "Text40"
        AddHandler CType(Me.Text40, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text40__GetValue)
        Me.Text40.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text40.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text40.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text40.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text40.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text40.Interaction = Nothing
        Me.Text40.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text40.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text40.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text41
        '
        Me.Text41 = New Stimulsoft.Report.Components.StiText()
        Me.Text41.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.92R, 0.27R, 0.62R, 0.2R)
        Me.Text41.Guid = "17d38e3e8c6945c190d8567d69e5f7e4"
        Me.Text41.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text41.Name = "Text41"
        AddHandler CType(Me.Text41, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text41__GetValue)
        Me.Text41.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text41.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text41.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text41.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text41.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text41.Interaction = Nothing
        Me.Text41.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text41.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text41.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text48
        '
        Me.Text48 = New Stimulsoft.Report.Components.StiText()
        Me.Text48.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05R, 0.27R, 1.2R, 0.2R)
        Me.Text48.Guid = "5a32283e6d024742b19b4c6a09d92912"
        Me.Text48.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text48.Name = "Text48"
        AddHandler CType(Me.Text48, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text48__GetValue)
        Me.Text48.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text48.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text48.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text48.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text48.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text48.Interaction = Nothing
        Me.Text48.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text48.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text48.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text38
        '
        Me.Text38 = New Stimulsoft.Report.Components.StiText()
        Me.Text38.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.6R, 0.05R, 0.54R, 0.2R)
        Me.Text38.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text38.Name = "Text38"
        AddHandler CType(Me.Text38, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text38__GetValue)
        Me.Text38.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text38.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text38.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text38.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text38.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text38.Guid = Nothing
        Me.Text38.Interaction = Nothing
        Me.Text38.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text38.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text38.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text38.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text24
        '
        Me.Text24 = New Stimulsoft.Report.Components.StiText()
        Me.Text24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.15R, 0.05R, 0.6R, 0.2R)
        Me.Text24.Guid = "0bb0ca693ac747939c9d5ec8d3e2abcf"
        Me.Text24.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text24.Name = "Text24"
        AddHandler CType(Me.Text24, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text24__GetValue)
        Me.Text24.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text24.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text24.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text24.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text24.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text24.Interaction = Nothing
        Me.Text24.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text24.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text24.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text24.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text27
        '
        Me.Text27 = New Stimulsoft.Report.Components.StiText()
        Me.Text27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.77R, 0.05R, 0.6R, 0.2R)
        Me.Text27.Guid = "59d9666388d24e46b60492989cca0335"
        Me.Text27.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text27.Name = "Text27"
        AddHandler CType(Me.Text27, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text27__GetValue)
        Me.Text27.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text27.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text27.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text27.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text27.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text27.Interaction = Nothing
        Me.Text27.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text27.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text27.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text27.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text29
        '
        Me.Text29 = New Stimulsoft.Report.Components.StiText()
        Me.Text29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.4R, 0.05R, 0.6R, 0.2R)
        Me.Text29.Guid = "364a79522b3a40699046fb4ce1790720"
        Me.Text29.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text29.Name = "Text29"
        AddHandler CType(Me.Text29, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text29__GetValue)
        Me.Text29.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text29.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text29.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text29.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text29.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text29.Interaction = Nothing
        Me.Text29.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text29.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text29.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text29.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text33
        '
        Me.Text33 = New Stimulsoft.Report.Components.StiText()
        Me.Text33.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.0R, 0.05R, 0.6R, 0.2R)
        Me.Text33.Guid = "d1bcbd58d8084724bc561e4ef942555c"
        Me.Text33.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text33.Name = "Text33"
        AddHandler CType(Me.Text33, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text33__GetValue)
        Me.Text33.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text33.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text33.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text33.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text33.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text33.Interaction = Nothing
        Me.Text33.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text33.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text33.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text33.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text36
        '
        Me.Text36 = New Stimulsoft.Report.Components.StiText()
        Me.Text36.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.6R, 0.05R, 0.6R, 0.2R)
        Me.Text36.Guid = "36fd55dc1c634900af2497e25b82517a"
        Me.Text36.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text36.Name = "Text36"
        AddHandler CType(Me.Text36, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text36__GetValue)
        Me.Text36.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text36.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text36.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text36.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text36.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text36.Interaction = Nothing
        Me.Text36.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text36.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text36.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text36.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text37
        '
        Me.Text37 = New Stimulsoft.Report.Components.StiText()
        Me.Text37.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.2R, 0.05R, 0.6R, 0.2R)
        Me.Text37.Guid = "2f0c114244614d1a8f3167992a2ffd65"
        Me.Text37.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text37.Name = "Text37"
        AddHandler CType(Me.Text37, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text37__GetValue)
        Me.Text37.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text37.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text37.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text37.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text37.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text37.Interaction = Nothing
        Me.Text37.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text37.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text37.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text37.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text108
        '
        Me.Text108 = New Stimulsoft.Report.Components.StiText()
        Me.Text108.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.82R, 0.05R, 0.6R, 0.2R)
        Me.Text108.Guid = "55c3f4f191f34c629ffeaf4d43a3d2b2"
        Me.Text108.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text108.Name = "Text108"
        AddHandler CType(Me.Text108, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text108__GetValue)
        Me.Text108.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text108.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text108.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text108.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text108.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text108.Interaction = Nothing
        Me.Text108.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text108.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text108.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text108.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text109
        '
        Me.Text109 = New Stimulsoft.Report.Components.StiText()
        Me.Text109.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.43R, 0.05R, 0.6R, 0.2R)
        Me.Text109.Guid = "832ae466ff344141aa1bbac403c9b87c"
        Me.Text109.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text109.Name = "Text109"
        AddHandler CType(Me.Text109, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text109__GetValue)
        Me.Text109.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text109.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text109.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text109.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text109.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text109.Interaction = Nothing
        Me.Text109.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text109.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text109.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text109.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text110
        '
        Me.Text110 = New Stimulsoft.Report.Components.StiText()
        Me.Text110.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.05R, 0.05R, 0.67R, 0.2R)
        Me.Text110.Guid = "7fa4c90daf5240c381f1653d3505ed0b"
        Me.Text110.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text110.Name = "Text110"
        AddHandler CType(Me.Text110, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text110__GetValue)
        Me.Text110.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text110.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text110.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text110.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text110.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text110.Interaction = Nothing
        Me.Text110.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text110.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text110.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text110.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text111
        '
        Me.Text111 = New Stimulsoft.Report.Components.StiText()
        Me.Text111.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.74R, 0.05R, 0.65R, 0.2R)
        Me.Text111.Guid = "e5630d546b8341de83a577d5479330c7"
        Me.Text111.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text111.Name = "Text111"
        AddHandler CType(Me.Text111, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text111__GetValue)
        Me.Text111.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text111.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text111.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text111.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text111.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text111.Interaction = Nothing
        Me.Text111.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text111.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text111.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text111.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text112
        '
        Me.Text112 = New Stimulsoft.Report.Components.StiText()
        Me.Text112.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.42R, 0.05R, 0.67R, 0.2R)
        Me.Text112.Guid = "ccc3ead38c77404db68827ae63367f8e"
        Me.Text112.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text112.Name = "Text112"
        AddHandler CType(Me.Text112, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text112__GetValue)
        Me.Text112.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text112.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text112.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text112.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text112.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text112.Interaction = Nothing
        Me.Text112.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text112.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text112.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text112.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text1
        '
        Me.Text1 = New Stimulsoft.Report.Components.StiText()
        Me.Text1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.11R, 0.05R, 0.65R, 0.2R)
        Me.Text1.Guid = "94a1905e07194b39a77a2a9a0c817369"
        Me.Text1.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text1.Name = "Text1"
        AddHandler CType(Me.Text1, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text1__GetValue)
        Me.Text1.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text1.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.Interaction = Nothing
        Me.Text1.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text1.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text1.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text1.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'StartPointPrimitive27
        '
        Me.StartPointPrimitive27 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.48R, 0.04R, 0.0R, 0.0R)
        Me.StartPointPrimitive27.Name = "StartPointPrimitive27"
        Me.StartPointPrimitive27.ReferenceToGuid = "10e95095a09c4ed7a7c9783fd0c75dac"
        Me.StartPointPrimitive27.Guid = Nothing
        Me.StartPointPrimitive27.Interaction = Nothing
        '
        'EndPointPrimitive17
        '
        Me.EndPointPrimitive17 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.48R, 0.26R, 0.0R, 0.0R)
        Me.EndPointPrimitive17.Name = "EndPointPrimitive17"
        Me.EndPointPrimitive17.ReferenceToGuid = "10e95095a09c4ed7a7c9783fd0c75dac"
        Me.EndPointPrimitive17.Guid = Nothing
        Me.EndPointPrimitive17.Interaction = Nothing
        '
        'StartPointPrimitive45
        '
        Me.StartPointPrimitive45 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive45.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.56R, 0.04R, 0.0R, 0.0R)
        Me.StartPointPrimitive45.Name = "StartPointPrimitive45"
        Me.StartPointPrimitive45.ReferenceToGuid = "0a9b14fa8cc34a99b732027a53553710"
        Me.StartPointPrimitive45.Guid = Nothing
        Me.StartPointPrimitive45.Interaction = Nothing
        '
        'StartPointPrimitive47
        '
        Me.StartPointPrimitive47 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive47.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.16R, 0.03R, 0.0R, 0.0R)
        Me.StartPointPrimitive47.Name = "StartPointPrimitive47"
        Me.StartPointPrimitive47.ReferenceToGuid = "32cd19e6a9784504bc34e03a820de194"
        Me.StartPointPrimitive47.Guid = Nothing
        Me.StartPointPrimitive47.Interaction = Nothing
        '
        'EndPointPrimitive23
        '
        Me.EndPointPrimitive23 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.16R, 0.26R, 0.0R, 0.0R)
        Me.EndPointPrimitive23.Name = "EndPointPrimitive23"
        Me.EndPointPrimitive23.ReferenceToGuid = "32cd19e6a9784504bc34e03a820de194"
        Me.EndPointPrimitive23.Guid = Nothing
        Me.EndPointPrimitive23.Interaction = Nothing
        '
        'StartPointPrimitive49
        '
        Me.StartPointPrimitive49 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive49.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.39R, 0.03R, 0.0R, 0.0R)
        Me.StartPointPrimitive49.Name = "StartPointPrimitive49"
        Me.StartPointPrimitive49.ReferenceToGuid = "abb7c1eef40a4c628180749c524010fb"
        Me.StartPointPrimitive49.Guid = Nothing
        Me.StartPointPrimitive49.Interaction = Nothing
        '
        'EndPointPrimitive25
        '
        Me.EndPointPrimitive25 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.39R, 0.26R, 0.0R, 0.0R)
        Me.EndPointPrimitive25.Name = "EndPointPrimitive25"
        Me.EndPointPrimitive25.ReferenceToGuid = "abb7c1eef40a4c628180749c524010fb"
        Me.EndPointPrimitive25.Guid = Nothing
        Me.EndPointPrimitive25.Interaction = Nothing
        '
        'HorizontalLine15
        '
        Me.HorizontalLine15 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.56R, 0.26R, 8.2R, 0.01R)
        Me.HorizontalLine15.Color = System.Drawing.Color.Black
        Me.HorizontalLine15.Guid = "f76607841a6247a8987cda60aa85f464"
        Me.HorizontalLine15.Name = "HorizontalLine15"
        Me.HorizontalLine15.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine15.Interaction = Nothing
        Me.HorizontalLine15.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'EndPointPrimitive21
        '
        Me.EndPointPrimitive21 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.56R, 0.49R, 0.0R, 0.0R)
        Me.EndPointPrimitive21.Name = "EndPointPrimitive21"
        Me.EndPointPrimitive21.ReferenceToGuid = "0a9b14fa8cc34a99b732027a53553710"
        Me.EndPointPrimitive21.Guid = Nothing
        Me.EndPointPrimitive21.Interaction = Nothing
        '
        'StartPointPrimitive1
        '
        Me.StartPointPrimitive1 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.76R, 0.03R, 0.0R, 0.0R)
        Me.StartPointPrimitive1.Name = "StartPointPrimitive1"
        Me.StartPointPrimitive1.ReferenceToGuid = "084203bb40354c2eaa847ee3f297da27"
        Me.StartPointPrimitive1.Guid = Nothing
        Me.StartPointPrimitive1.Interaction = Nothing
        '
        'EndPointPrimitive1
        '
        Me.EndPointPrimitive1 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.76R, 0.26R, 0.0R, 0.0R)
        Me.EndPointPrimitive1.Name = "EndPointPrimitive1"
        Me.EndPointPrimitive1.ReferenceToGuid = "084203bb40354c2eaa847ee3f297da27"
        Me.EndPointPrimitive1.Guid = Nothing
        Me.EndPointPrimitive1.Interaction = Nothing
        '
        'StartPointPrimitive2
        '
        Me.StartPointPrimitive2 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.99R, 0.03R, 0.0R, 0.0R)
        Me.StartPointPrimitive2.Name = "StartPointPrimitive2"
        Me.StartPointPrimitive2.ReferenceToGuid = "2e5d6b4408ee4fca82ad599c4733ba21"
        Me.StartPointPrimitive2.Guid = Nothing
        Me.StartPointPrimitive2.Interaction = Nothing
        '
        'EndPointPrimitive2
        '
        Me.EndPointPrimitive2 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.99R, 0.26R, 0.0R, 0.0R)
        Me.EndPointPrimitive2.Name = "EndPointPrimitive2"
        Me.EndPointPrimitive2.ReferenceToGuid = "2e5d6b4408ee4fca82ad599c4733ba21"
        Me.EndPointPrimitive2.Guid = Nothing
        Me.EndPointPrimitive2.Interaction = Nothing
        '
        'StartPointPrimitive18
        '
        Me.StartPointPrimitive18 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06R, 0.03R, 0.0R, 0.0R)
        Me.StartPointPrimitive18.Name = "StartPointPrimitive18"
        Me.StartPointPrimitive18.ReferenceToGuid = "cad2b701163b4ed9ae4ef5cc842260a0"
        Me.StartPointPrimitive18.Guid = Nothing
        Me.StartPointPrimitive18.Interaction = Nothing
        '
        'EndPointPrimitive16
        '
        Me.EndPointPrimitive16 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06R, 0.49R, 0.0R, 0.0R)
        Me.EndPointPrimitive16.Name = "EndPointPrimitive16"
        Me.EndPointPrimitive16.ReferenceToGuid = "cad2b701163b4ed9ae4ef5cc842260a0"
        Me.EndPointPrimitive16.Guid = Nothing
        Me.EndPointPrimitive16.Interaction = Nothing
        '
        'HorizontalLine8
        '
        Me.HorizontalLine8 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06R, 0.03R, 10.7R, 0.01R)
        Me.HorizontalLine8.Color = System.Drawing.Color.Black
        Me.HorizontalLine8.Guid = "f132f4702b5a45549e386c108beb892d"
        Me.HorizontalLine8.Name = "HorizontalLine8"
        Me.HorizontalLine8.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine8.Interaction = Nothing
        Me.HorizontalLine8.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive4
        '
        Me.StartPointPrimitive4 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.6R, 0.04R, 0.0R, 0.0R)
        Me.StartPointPrimitive4.Name = "StartPointPrimitive4"
        Me.StartPointPrimitive4.ReferenceToGuid = "ef14d85ad610402cac875710c8ab79a6"
        Me.StartPointPrimitive4.Guid = Nothing
        Me.StartPointPrimitive4.Interaction = Nothing
        '
        'EndPointPrimitive4
        '
        Me.EndPointPrimitive4 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.6R, 0.26R, 0.0R, 0.0R)
        Me.EndPointPrimitive4.Name = "EndPointPrimitive4"
        Me.EndPointPrimitive4.ReferenceToGuid = "ef14d85ad610402cac875710c8ab79a6"
        Me.EndPointPrimitive4.Guid = Nothing
        Me.EndPointPrimitive4.Interaction = Nothing
        '
        'StartPointPrimitive6
        '
        Me.StartPointPrimitive6 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.2R, 0.04R, 0.0R, 0.0R)
        Me.StartPointPrimitive6.Name = "StartPointPrimitive6"
        Me.StartPointPrimitive6.ReferenceToGuid = "c9fa76fea2e44b60a9beeb16b5548977"
        Me.StartPointPrimitive6.Guid = Nothing
        Me.StartPointPrimitive6.Interaction = Nothing
        '
        'EndPointPrimitive6
        '
        Me.EndPointPrimitive6 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.2R, 0.26R, 0.0R, 0.0R)
        Me.EndPointPrimitive6.Name = "EndPointPrimitive6"
        Me.EndPointPrimitive6.ReferenceToGuid = "c9fa76fea2e44b60a9beeb16b5548977"
        Me.EndPointPrimitive6.Guid = Nothing
        Me.EndPointPrimitive6.Interaction = Nothing
        '
        'StartPointPrimitive11
        '
        Me.StartPointPrimitive11 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.81R, 0.03R, 0.0R, 0.0R)
        Me.StartPointPrimitive11.Name = "StartPointPrimitive11"
        Me.StartPointPrimitive11.ReferenceToGuid = "ea079fd2d320436bac86e90cd92c6f43"
        Me.StartPointPrimitive11.Guid = Nothing
        Me.StartPointPrimitive11.Interaction = Nothing
        '
        'EndPointPrimitive11
        '
        Me.EndPointPrimitive11 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.81R, 0.26R, 0.0R, 0.0R)
        Me.EndPointPrimitive11.Name = "EndPointPrimitive11"
        Me.EndPointPrimitive11.ReferenceToGuid = "ea079fd2d320436bac86e90cd92c6f43"
        Me.EndPointPrimitive11.Guid = Nothing
        Me.EndPointPrimitive11.Interaction = Nothing
        '
        'HorizontalLinePrimitive2
        Me.HorizontalLinePrimitive2 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLinePrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06R, 0.26R, 2.6R, 0.01R)
        Me.HorizontalLinePrimitive2.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive2.Name = "HorizontalLinePrimitive2"
        Me.HorizontalLinePrimitive2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive2.Guid = Nothing
        Me.HorizontalLinePrimitive2.Interaction = Nothing
        Me.HorizontalLinePrimitive2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive42
        '
        Me.StartPointPrimitive42 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive42.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.25R, 0.26R, 0.0R, 0.0R)
        Me.StartPointPrimitive42.Name = "StartPointPrimitive42"
        Me.StartPointPrimitive42.ReferenceToGuid = "c26f784821f342c2bfeb603ae9f8a3a3"
        Me.StartPointPrimitive42.Guid = Nothing
        Me.StartPointPrimitive42.Interaction = Nothing
        '
        'EndPointPrimitive39
        '
        Me.EndPointPrimitive39 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive39.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.25R, 0.49R, 0.0R, 0.0R)
        Me.EndPointPrimitive39.Name = "EndPointPrimitive39"
        Me.EndPointPrimitive39.ReferenceToGuid = "c26f784821f342c2bfeb603ae9f8a3a3"
        Me.EndPointPrimitive39.Guid = Nothing
        Me.EndPointPrimitive39.Interaction = Nothing
        '
        'StartPointPrimitive43
        '
        Me.StartPointPrimitive43 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive43.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.9R, 0.26R, 0.0R, 0.0R)
        Me.StartPointPrimitive43.Name = "StartPointPrimitive43"
        Me.StartPointPrimitive43.ReferenceToGuid = "3e270291fde848258f36e37c5655e1eb"
        Me.StartPointPrimitive43.Guid = Nothing
        Me.StartPointPrimitive43.Interaction = Nothing
        '
        'EndPointPrimitive40
        '
        Me.EndPointPrimitive40 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive40.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.9R, 0.49R, 0.0R, 0.0R)
        Me.EndPointPrimitive40.Name = "EndPointPrimitive40"
        Me.EndPointPrimitive40.ReferenceToGuid = "3e270291fde848258f36e37c5655e1eb"
        Me.EndPointPrimitive40.Guid = Nothing
        Me.EndPointPrimitive40.Interaction = Nothing
        '
        'HorizontalLinePrimitive3
        '
        Me.HorizontalLinePrimitive3 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLinePrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06R, 0.49R, 10.7R, 0.01R)
        Me.HorizontalLinePrimitive3.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive3.Guid = "8fd79f539a664523bb359a5d48894603"
        Me.HorizontalLinePrimitive3.Name = "HorizontalLinePrimitive3"
        Me.HorizontalLinePrimitive3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive3.Interaction = Nothing
        Me.HorizontalLinePrimitive3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive8
        '
        Me.StartPointPrimitive8 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.42R, 0.03R, 0.0R, 0.0R)
        Me.StartPointPrimitive8.Name = "StartPointPrimitive8"
        Me.StartPointPrimitive8.ReferenceToGuid = "7a297a3ac779452ba899f727e59a529c"
        Me.StartPointPrimitive8.Guid = Nothing
        Me.StartPointPrimitive8.Interaction = Nothing
        '
        'EndPointPrimitive8
        '
        Me.EndPointPrimitive8 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.42R, 0.26R, 0.0R, 0.0R)
        Me.EndPointPrimitive8.Name = "EndPointPrimitive8"
        Me.EndPointPrimitive8.ReferenceToGuid = "7a297a3ac779452ba899f727e59a529c"
        Me.EndPointPrimitive8.Guid = Nothing
        Me.EndPointPrimitive8.Interaction = Nothing
        '
        'StartPointPrimitive12
        '
        Me.StartPointPrimitive12 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.04R, 0.03R, 0.0R, 0.0R)
        Me.StartPointPrimitive12.Name = "StartPointPrimitive12"
        Me.StartPointPrimitive12.ReferenceToGuid = "a895103f472e4a24a36eedb49aa1ac02"
        Me.StartPointPrimitive12.Guid = Nothing
        Me.StartPointPrimitive12.Interaction = Nothing
        '
        'EndPointPrimitive12
        '
        Me.EndPointPrimitive12 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.04R, 0.26R, 0.0R, 0.0R)
        Me.EndPointPrimitive12.Name = "EndPointPrimitive12"
        Me.EndPointPrimitive12.ReferenceToGuid = "a895103f472e4a24a36eedb49aa1ac02"
        Me.EndPointPrimitive12.Guid = Nothing
        Me.EndPointPrimitive12.Interaction = Nothing
        '
        'StartPointPrimitive13
        '
        Me.StartPointPrimitive13 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.73R, 0.03R, 0.0R, 0.0R)
        Me.StartPointPrimitive13.Name = "StartPointPrimitive13"
        Me.StartPointPrimitive13.ReferenceToGuid = "49fc63f2015342e39c38fecd48198ec8"
        Me.StartPointPrimitive13.Guid = Nothing
        Me.StartPointPrimitive13.Interaction = Nothing
        '
        'EndPointPrimitive13
        '
        Me.EndPointPrimitive13 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.73R, 0.26R, 0.0R, 0.0R)
        Me.EndPointPrimitive13.Name = "EndPointPrimitive13"
        Me.EndPointPrimitive13.ReferenceToGuid = "49fc63f2015342e39c38fecd48198ec8"
        Me.EndPointPrimitive13.Guid = Nothing
        Me.EndPointPrimitive13.Interaction = Nothing
        '
        'StartPointPrimitive14
        '
        Me.StartPointPrimitive14 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.41R, 0.03R, 0.0R, 0.0R)
        Me.StartPointPrimitive14.Name = "StartPointPrimitive14"
        Me.StartPointPrimitive14.ReferenceToGuid = "060cb336b8c44972ba465e033968788e"
        Me.StartPointPrimitive14.Guid = Nothing
        Me.StartPointPrimitive14.Interaction = Nothing
        '
        'EndPointPrimitive14
        '
        Me.EndPointPrimitive14 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.41R, 0.25R, 0.0R, 0.0R)
        Me.EndPointPrimitive14.Name = "EndPointPrimitive14"
        Me.EndPointPrimitive14.ReferenceToGuid = "060cb336b8c44972ba465e033968788e"
        Me.EndPointPrimitive14.Guid = Nothing
        Me.EndPointPrimitive14.Interaction = Nothing
        '
        'StartPointPrimitive15
        '
        Me.StartPointPrimitive15 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.1R, 0.03R, 0.0R, 0.0R)
        Me.StartPointPrimitive15.Name = "StartPointPrimitive15"
        Me.StartPointPrimitive15.ReferenceToGuid = "ac9d3db2c2934da79c835ee40984b8c6"
        Me.StartPointPrimitive15.Guid = Nothing
        Me.StartPointPrimitive15.Interaction = Nothing
        '
        'EndPointPrimitive15
        '
        Me.EndPointPrimitive15 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.1R, 0.26R, 0.0R, 0.0R)
        Me.EndPointPrimitive15.Name = "EndPointPrimitive15"
        Me.EndPointPrimitive15.ReferenceToGuid = "ac9d3db2c2934da79c835ee40984b8c6"
        Me.EndPointPrimitive15.Guid = Nothing
        Me.EndPointPrimitive15.Interaction = Nothing
        '
        'StartPointPrimitive35
        '
        Me.StartPointPrimitive35 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive35.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.76R, 0.03R, 0.0R, 0.0R)
        Me.StartPointPrimitive35.Name = "StartPointPrimitive35"
        Me.StartPointPrimitive35.ReferenceToGuid = "37f0b6d4bad94f1ab76db22a399e6a5d"
        Me.StartPointPrimitive35.Guid = Nothing
        Me.StartPointPrimitive35.Interaction = Nothing
        '
        'EndPointPrimitive31
        '
        Me.EndPointPrimitive31 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.76R, 0.49R, 0.0R, 0.0R)
        Me.EndPointPrimitive31.Name = "EndPointPrimitive31"
        Me.EndPointPrimitive31.ReferenceToGuid = "37f0b6d4bad94f1ab76db22a399e6a5d"
        Me.EndPointPrimitive31.Guid = Nothing
        Me.EndPointPrimitive31.Interaction = Nothing
        Me.PageHeader1.Guid = Nothing
        Me.PageHeader1.Interaction = Nothing
        '
        'Data1
        '
        Me.Data1 = New Stimulsoft.Report.Components.StiDataBand()
        Me.Data1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 1.96R, 11.1R, 0.45R)
        Me.Data1.DataSourceName = "wtbl"
        Me.Data1.Name = "Data1"
        Me.Data1.Sort = New String() {"ASC", "DENUMIRE"}
        Me.Data1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Data1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Data1.BusinessObjectGuid = Nothing
        '
        'Text18
        '
        Me.Text18 = New Stimulsoft.Report.Components.StiText()
        Me.Text18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.54R, 0.0R, 0.6R, 0.2R)
        AddHandler Me.Text18.BeforePrint, New System.EventHandler(AddressOf Me.Text18_Conditions)
        Me.Text18.Guid = "f0a1c73534d44af08020d8d39d2c0c38"
        Me.Text18.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text18.Name = "Text18"
        AddHandler CType(Me.Text18, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text18__GetValue)
        Me.Text18.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text18.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text18.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text18.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text18.Interaction = Nothing
        Me.Text18.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text18.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text18.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, False, False, " ")
        Me.Text18.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text12
        '
        Me.Text12 = New Stimulsoft.Report.Components.StiText()
        Me.Text12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.51R, 0.0R, 2.03R, 0.2R)
        Me.Text12.Guid = "df9668f129334063aa0c4e93573f8057"
        Me.Text12.Name = "Text12"
        AddHandler CType(Me.Text12, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text12__GetValue)
        Me.Text12.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text12.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text12.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text12.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text12.Interaction = Nothing
        Me.Text12.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text12.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text12.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text61
        '
        Me.Text61 = New Stimulsoft.Report.Components.StiText()
        Me.Text61.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.08R, 0.0R, 0.27R, 0.2R)
        Me.Text61.Name = "Text61"
        AddHandler CType(Me.Text61, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text61__GetValue)
        Me.Text61.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text61.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text61.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text61.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text61.Guid = Nothing
        Me.Text61.Interaction = Nothing
        Me.Text61.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text61.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text61.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text4
        '
        Me.Text4 = New Stimulsoft.Report.Components.StiText()
        Me.Text4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.15R, 0.0R, 0.6R, 0.2R)
        AddHandler Me.Text4.BeforePrint, New System.EventHandler(AddressOf Me.Text4_Conditions)
        Me.Text4.Guid = "c47094f09d834c1c883a35eeff8c88ae"
        Me.Text4.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text4.Name = "Text4"
        AddHandler CType(Me.Text4, Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text4__GetValue)
        Me.Text4.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text4.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text4.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text4.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.Interaction = Nothing
        InitializeComponent2
    End Sub

End Class
