Partial Public Class Lista_iesire_folosinta
    Inherits Stimulsoft.Report.StiReport

    Private Sub InitializeComponent()
        '
        'Data source object which will be used by the "Data1", "" data band
        '
        Me.wtbl = New wtblDataSource()

        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_densoc", "var_densoc", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_perioada", "var_perioada", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_titlu", "var_titlu", "", GetType(String), "", False, False, False))

        Me.NeedsCompiling = False

        '
        'MFIESIT
        '
        Me.Text112_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()

        Me.var_densoc = ""

        Me.var_perioada = ""

        Me.var_titlu = ""

        Me.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2

        Me.PreviewSettings = 30281823

        Me.ReferencedAssemblies = New String() {"System.Dll", "System.Drawing.Dll", "System.Windows.Forms.Dll", "System.Data.Dll", "System.Xml.Dll", "Stimulsoft.Controls.Dll", "Stimulsoft.Base.Dll", "Stimulsoft.Report.Dll"}

        Me.ReportAlias = "Lista iesire folosinta"

        Me.ReportChanged = New System.DateTime(2021, 4, 22, 14, 53, 40, 690)

        Me.ReportCreated = New System.DateTime(2009, 1, 31, 9, 28, 50, 0)

        Me.ReportFile = "D:\b_teh\mjf_app\reports\MFIESIT.mrt"

        Me.ReportGuid = "4310749e8d6e47c29282ebc313c54f20"

        Me.ReportName = "Lista iesire folosinta"

        Me.ReportUnit = Stimulsoft.Report.StiReportUnitType.Inches

        Me.ReportVersion = "2011.1.904"

        Me.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.VB

        '
        'Page1
        '
        Me.Page1 = New Stimulsoft.Report.Components.StiPage()

        Me.Page1.Guid = "f88faf43fbe04996a8f84dafa3105971"

        Me.Page1.Name = "Page1"

        Me.Page1.PageHeight = 11.69

        Me.Page1.PageWidth = 8.27

        Me.Page1.TitleBeforeHeader = True

        Me.Page1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 2, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))

        Me.Page1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)

        '
        'ReportTitle1
        '
        Me.ReportTitle1 = New Stimulsoft.Report.Components.StiReportTitleBand()

        Me.ReportTitle1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0.15, 7.79, 0.76)

        Me.ReportTitle1.Name = "ReportTitle1"

        Me.ReportTitle1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))

        Me.ReportTitle1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)

        '
        'Text46
        '
        Me.Text46 = New Stimulsoft.Report.Components.StiText()

        Me.Text46.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05, 0.08, 3.07, 0.21)

        Me.Text46.Guid = "777d5afbdfff4a18a783ee803cc8e950"

        Me.Text46.Name = "Text46"

        AddHandler Me.Text46.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text46__GetValue)

        Me.Text46.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression

        Me.Text46.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))

        Me.Text46.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)

        Me.Text46.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)

        Me.Text46.Interaction = Nothing

        Me.Text46.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)

        Me.Text46.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)

        Me.Text46.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)

        '
        'Text7
        '
        Me.Text7 = New Stimulsoft.Report.Components.StiText()

        Me.Text7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.19, 0.3, 5.2, 0.2)

        Me.Text7.Name = "Text7"

        AddHandler Me.Text7.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text7__GetValue)

        Me.Text7.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression

        Me.Text7.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))

        Me.Text7.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)

        Me.Text7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

        Me.Text7.Guid = Nothing

        Me.Text7.Interaction = Nothing

        Me.Text7.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)

        Me.Text7.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)

        Me.Text7.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)

        '
        'Text1
        '
        Me.Text1 = New Stimulsoft.Report.Components.StiText()

        Me.Text1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.41, 0.52, 4.34, 0.21)

        Me.Text1.Guid = "2d4cd983a6fb405b9ece6e6549e7c7ec"

        Me.Text1.Name = "Text1"

        AddHandler Me.Text1.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text1__GetValue)

        Me.Text1.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression

        Me.Text1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))

        Me.Text1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)

        Me.Text1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

        Me.Text1.Interaction = Nothing

        Me.Text1.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)

        Me.Text1.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)

        Me.Text1.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)

        Me.ReportTitle1.Guid = Nothing

        Me.ReportTitle1.Interaction = Nothing

        '
        'PageFooter1
        '
        Me.PageFooter1 = New Stimulsoft.Report.Components.StiPageFooterBand()

        Me.PageFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 10.8, 7.79, 0.3)

        Me.PageFooter1.Name = "PageFooter1"

        Me.PageFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))

        Me.PageFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)

        '
        'Text50
        '
        Me.Text50 = New Stimulsoft.Report.Components.StiText()

        Me.Text50.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.38, 0.06, 1.95, 0.19)

        Me.Text50.Guid = "a1525e3b8b5447fd925b3b1d44b0d49a"

        Me.Text50.Name = "Text50"

        AddHandler Me.Text50.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text50__GetValue)

        Me.Text50.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression

        Me.Text50.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))

        Me.Text50.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)

        Me.Text50.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)

        Me.Text50.Interaction = Nothing

        Me.Text50.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)

        Me.Text50.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)

        Me.Text50.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)

        '
        'Text51
        '
        Me.Text51 = New Stimulsoft.Report.Components.StiText()

        Me.Text51.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.76, 0.02, 1.97, 0.2)

        Me.Text51.Guid = "88616eeaec5749d7b90562606a1920eb"

        Me.Text51.Name = "Text51"

        AddHandler Me.Text51.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text51__GetValue)

        Me.Text51.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression

        Me.Text51.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))

        Me.Text51.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)

        Me.Text51.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)

        Me.Text51.Interaction = Nothing

        Me.Text51.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)

        Me.Text51.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)

        Me.Text51.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)

        Me.PageFooter1.Guid = Nothing

        Me.PageFooter1.Interaction = Nothing

        '
        'PageHeader1
        '
        Me.PageHeader1 = New Stimulsoft.Report.Components.StiPageHeaderBand()

        Me.PageHeader1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 1.21, 7.79, 0.58)

        Me.PageHeader1.Name = "PageHeader1"

        Me.PageHeader1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))

        Me.PageHeader1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)

        '
        'Text11
        '
        Me.Text11 = New Stimulsoft.Report.Components.StiText()

        Me.Text11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.16, 0.03, 0.9, 0.3)

        Me.Text11.Guid = "32e19c93d20d42e7990281e4b9b5f196"

        Me.Text11.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center

        Me.Text11.Name = "Text11"

        AddHandler Me.Text11.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text11__GetValue)

        Me.Text11.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression

        Me.Text11.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))

        Me.Text11.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)

        Me.Text11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)

        Me.Text11.Interaction = Nothing

        Me.Text11.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)

        Me.Text11.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)

        Me.Text11.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)

        '
        'Text15
        '
        Me.Text15 = New Stimulsoft.Report.Components.StiText()

        Me.Text15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.07, 0.01, 2.8, 0.23)

        Me.Text15.Guid = "325c738e069b4be5bb12be925ea629c2"

        Me.Text15.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center

        Me.Text15.Name = "Text15"

        AddHandler Me.Text15.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text15__GetValue)

        Me.Text15.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression

        Me.Text15.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center

        Me.Text15.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))

        Me.Text15.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)

        Me.Text15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)

        Me.Text15.Interaction = Nothing

        Me.Text15.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)

        Me.Text15.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)

        Me.Text15.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)

        '
        'Text2
        '
        Me.Text2 = New Stimulsoft.Report.Components.StiText()

        Me.Text2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.2, 0.05, 0.92, 0.2)

        Me.Text2.Guid = "d8e09c14233444379c1d1d9ee0756676"

        Me.Text2.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center

        Me.Text2.Name = "Text2"

        AddHandler Me.Text2.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text2__GetValue)

        Me.Text2.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression

        Me.Text2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))

        Me.Text2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)

        Me.Text2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)

        Me.Text2.Interaction = Nothing

        Me.Text2.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)

        Me.Text2.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)

        Me.Text2.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)

        '
        'Text5
        '
        Me.Text5 = New Stimulsoft.Report.Components.StiText()

        Me.Text5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.52, 0.05, 0.7, 0.24)

        Me.Text5.Guid = "11519222dd404d84b1b766365efe59ac"

        Me.Text5.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center

        Me.Text5.Name = "Text5"

        AddHandler Me.Text5.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text5__GetValue)

        Me.Text5.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression

        Me.Text5.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))

        Me.Text5.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)

        Me.Text5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)

        Me.Text5.Interaction = Nothing

        Me.Text5.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)

        Me.Text5.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)

        Me.Text5.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)

        '
        'Text8
        '
        Me.Text8 = New Stimulsoft.Report.Components.StiText()

        Me.Text8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, 0.35, 0.82, 0.2)

        Me.Text8.Guid = "7206cceecd0a48678cb9f063cf84e1cd"

        Me.Text8.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center

        Me.Text8.Name = "Text8"

        AddHandler Me.Text8.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text8__GetValue)

        Me.Text8.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression

        Me.Text8.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center

        Me.Text8.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))

        Me.Text8.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)

        Me.Text8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)

        Me.Text8.Interaction = Nothing

        Me.Text8.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)

        Me.Text8.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)

        Me.Text8.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)

        '
        'Text34
        '
        Me.Text34 = New Stimulsoft.Report.Components.StiText()

        Me.Text34.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.07, 0.33, 2.8, 0.2)

        Me.Text34.Guid = "80dadc06c4764ed1a0b94947e3ccf6b8"

        Me.Text34.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center

        Me.Text34.Name = "Text34"

        AddHandler Me.Text34.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text34__GetValue)

        Me.Text34.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression

        Me.Text34.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center

        Me.Text34.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))

        Me.Text34.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)

        Me.Text34.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)

        Me.Text34.Interaction = Nothing

        Me.Text34.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)

        Me.Text34.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)

        Me.Text34.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)

        '
        'Text35
        '
        Me.Text35 = New Stimulsoft.Report.Components.StiText()

        Me.Text35.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.37, 0.35, 0.63, 0.2)

        Me.Text35.Guid = "c97a944c50324e9589cc9fd80caa0014"

        Me.Text35.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center

        Me.Text35.Name = "Text35"

        AddHandler Me.Text35.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text35__GetValue)

        Me.Text35.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression

        Me.Text35.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center

        Me.Text35.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))

        Me.Text35.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)

        Me.Text35.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)

        Me.Text35.Interaction = Nothing

        Me.Text35.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)

        Me.Text35.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)

        Me.Text35.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)

        '
        'Text10
        '
        Me.Text10 = New Stimulsoft.Report.Components.StiText()

        Me.Text10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.59, 0.35, 0.53, 0.2)

        Me.Text10.Guid = "02d1b42e2fe24e33be9f7f9f270e3663"

        Me.Text10.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center

        Me.Text10.Name = "Text10"

        AddHandler Me.Text10.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text10__GetValue)

        Me.Text10.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression

        Me.Text10.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center

        Me.Text10.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))

        Me.Text10.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)

        Me.Text10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)

        Me.Text10.Interaction = Nothing

        Me.Text10.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)

        Me.Text10.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)

        Me.Text10.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)

        '
        'Text4
        '
        Me.Text4 = New Stimulsoft.Report.Components.StiText()

        Me.Text4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.82, 0.04, 0.77, 0.24)

        Me.Text4.Guid = "3ef2aeec0cd74da9ad11988eb812684c"

        Me.Text4.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center

        Me.Text4.Name = "Text4"

        AddHandler Me.Text4.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text4__GetValue)

        Me.Text4.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression

        Me.Text4.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))

        Me.Text4.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)

        Me.Text4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)

        Me.Text4.Interaction = Nothing

        Me.Text4.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)

        Me.Text4.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)

        Me.Text4.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)

        '
        'Text6
        '
        Me.Text6 = New Stimulsoft.Report.Components.StiText()

        Me.Text6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.78, 0.37, 0.84, 0.2)

        Me.Text6.Guid = "52b80d82699d4a859babe283f2cf66b2"

        Me.Text6.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center

        Me.Text6.Name = "Text6"

        AddHandler Me.Text6.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text6__GetValue)

        Me.Text6.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression

        Me.Text6.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center

        Me.Text6.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))

        Me.Text6.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)

        Me.Text6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)

        Me.Text6.Interaction = Nothing

        Me.Text6.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)

        Me.Text6.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)

        Me.Text6.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)

        '
        'Text13
        '
        Me.Text13 = New Stimulsoft.Report.Components.StiText()

        Me.Text13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.25, 0.05, 0.5, 0.24)

        Me.Text13.Guid = "ee08a54575b24fdfb9ec75756f7f10c1"

        Me.Text13.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center

        Me.Text13.Name = "Text13"

        AddHandler Me.Text13.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text13__GetValue)

        Me.Text13.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression

        Me.Text13.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))

        Me.Text13.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)

        Me.Text13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)

        Me.Text13.Interaction = Nothing

        Me.Text13.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)

        Me.Text13.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)

        Me.Text13.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)

        '
        'Text14
        '
        Me.Text14 = New Stimulsoft.Report.Components.StiText()

        Me.Text14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.29, 0.36, 0.42, 0.2)

        Me.Text14.Guid = "0d3f2b740a7b477bad73f5d308f000fd"

        Me.Text14.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center

        Me.Text14.Name = "Text14"

        AddHandler Me.Text14.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text14__GetValue)

        Me.Text14.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression

        Me.Text14.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center

        Me.Text14.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))

        Me.Text14.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)

        Me.Text14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)

        Me.Text14.Interaction = Nothing

        Me.Text14.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)

        Me.Text14.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)

        Me.Text14.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)

        '
        'StartPointPrimitive27
        '
        Me.StartPointPrimitive27 = New Stimulsoft.Report.Components.StiStartPointPrimitive()

        Me.StartPointPrimitive27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.06, 0.03, 0, 0)

        Me.StartPointPrimitive27.Name = "StartPointPrimitive27"

        Me.StartPointPrimitive27.ReferenceToGuid = "10e95095a09c4ed7a7c9783fd0c75dac"

        Me.StartPointPrimitive27.Guid = Nothing

        Me.StartPointPrimitive27.Interaction = Nothing

        '
        'EndPointPrimitive17
        '
        Me.EndPointPrimitive17 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.06, 0.56, 0, 0)

        Me.EndPointPrimitive17.Name = "EndPointPrimitive17"

        Me.EndPointPrimitive17.ReferenceToGuid = "10e95095a09c4ed7a7c9783fd0c75dac"

        Me.EndPointPrimitive17.Guid = Nothing

        Me.EndPointPrimitive17.Interaction = Nothing

        '
        'StartPointPrimitive47
        '
        Me.StartPointPrimitive47 = New Stimulsoft.Report.Components.StiStartPointPrimitive()

        Me.StartPointPrimitive47.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.9, 0.03, 0, 0)

        Me.StartPointPrimitive47.Name = "StartPointPrimitive47"

        Me.StartPointPrimitive47.ReferenceToGuid = "32cd19e6a9784504bc34e03a820de194"

        Me.StartPointPrimitive47.Guid = Nothing

        Me.StartPointPrimitive47.Interaction = Nothing

        '
        'EndPointPrimitive23
        '
        Me.EndPointPrimitive23 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.9, 0.56, 0, 0)

        Me.EndPointPrimitive23.Name = "EndPointPrimitive23"

        Me.EndPointPrimitive23.ReferenceToGuid = "32cd19e6a9784504bc34e03a820de194"

        Me.EndPointPrimitive23.Guid = Nothing

        Me.EndPointPrimitive23.Interaction = Nothing

        '
        'HorizontalLine15
        '
        Me.HorizontalLine15 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()

        Me.HorizontalLine15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.16, 0.56, 7.49, 0.01)

        Me.HorizontalLine15.Color = System.Drawing.Color.Black

        Me.HorizontalLine15.Guid = "f76607841a6247a8987cda60aa85f464"

        Me.HorizontalLine15.Name = "HorizontalLine15"

        Me.HorizontalLine15.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)

        Me.HorizontalLine15.Interaction = Nothing

        Me.HorizontalLine15.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)

        '
        'StartPointPrimitive2
        '
        Me.StartPointPrimitive2 = New Stimulsoft.Report.Components.StiStartPointPrimitive()

        Me.StartPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.49, 0.04, 0, 0)

        Me.StartPointPrimitive2.Name = "StartPointPrimitive2"

        Me.StartPointPrimitive2.ReferenceToGuid = "2e5d6b4408ee4fca82ad599c4733ba21"

        Me.StartPointPrimitive2.Guid = Nothing

        Me.StartPointPrimitive2.Interaction = Nothing

        '
        'EndPointPrimitive2
        '
        Me.EndPointPrimitive2 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.49, 0.57, 0, 0)

        Me.EndPointPrimitive2.Name = "EndPointPrimitive2"

        Me.EndPointPrimitive2.ReferenceToGuid = "2e5d6b4408ee4fca82ad599c4733ba21"

        Me.EndPointPrimitive2.Guid = Nothing

        Me.EndPointPrimitive2.Interaction = Nothing

        '
        'StartPointPrimitive18
        '
        Me.StartPointPrimitive18 = New Stimulsoft.Report.Components.StiStartPointPrimitive()

        Me.StartPointPrimitive18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.16, 0.03, 0, 0)

        Me.StartPointPrimitive18.Name = "StartPointPrimitive18"

        Me.StartPointPrimitive18.ReferenceToGuid = "cad2b701163b4ed9ae4ef5cc842260a0"

        Me.StartPointPrimitive18.Guid = Nothing

        Me.StartPointPrimitive18.Interaction = Nothing

        '
        'EndPointPrimitive16
        '
        Me.EndPointPrimitive16 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.16, 0.56, 0, 0)

        Me.EndPointPrimitive16.Name = "EndPointPrimitive16"

        Me.EndPointPrimitive16.ReferenceToGuid = "cad2b701163b4ed9ae4ef5cc842260a0"

        Me.EndPointPrimitive16.Guid = Nothing

        Me.EndPointPrimitive16.Interaction = Nothing

        '
        'HorizontalLine8
        '
        Me.HorizontalLine8 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()

        Me.HorizontalLine8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.16, 0.03, 7.49, 0.01)

        Me.HorizontalLine8.Color = System.Drawing.Color.Black

        Me.HorizontalLine8.Guid = "f132f4702b5a45549e386c108beb892d"

        Me.HorizontalLine8.Name = "HorizontalLine8"

        Me.HorizontalLine8.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)

        Me.HorizontalLine8.Interaction = Nothing

        Me.HorizontalLine8.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)

        '
        'HorizontalLinePrimitive2
        '
        Me.HorizontalLinePrimitive2 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()

        Me.HorizontalLinePrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.16, 0.35, 7.49, 0.01)

        Me.HorizontalLinePrimitive2.Color = System.Drawing.Color.Black

        Me.HorizontalLinePrimitive2.Name = "HorizontalLinePrimitive2"

        Me.HorizontalLinePrimitive2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)

        Me.HorizontalLinePrimitive2.Guid = Nothing

        Me.HorizontalLinePrimitive2.Interaction = Nothing

        Me.HorizontalLinePrimitive2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)

        '
        'StartPointPrimitive6
        '
        Me.StartPointPrimitive6 = New Stimulsoft.Report.Components.StiStartPointPrimitive()

        Me.StartPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.65, 0.03, 0, 0)

        Me.StartPointPrimitive6.Name = "StartPointPrimitive6"

        Me.StartPointPrimitive6.ReferenceToGuid = "6e406df0eec0442fab452a4227ab90f0"

        Me.StartPointPrimitive6.Guid = Nothing

        Me.StartPointPrimitive6.Interaction = Nothing

        '
        'EndPointPrimitive6
        '
        Me.EndPointPrimitive6 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.65, 0.56, 0, 0)

        Me.EndPointPrimitive6.Name = "EndPointPrimitive6"

        Me.EndPointPrimitive6.ReferenceToGuid = "6e406df0eec0442fab452a4227ab90f0"

        Me.EndPointPrimitive6.Guid = Nothing

        Me.EndPointPrimitive6.Interaction = Nothing

        '
        'StartPointPrimitive3
        '
        Me.StartPointPrimitive3 = New Stimulsoft.Report.Components.StiStartPointPrimitive()

        Me.StartPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.24, 0.03, 0, 0)

        Me.StartPointPrimitive3.Name = "StartPointPrimitive3"

        Me.StartPointPrimitive3.ReferenceToGuid = "da101d6ff4e04a6dac3d815119701afe"

        Me.StartPointPrimitive3.Guid = Nothing

        Me.StartPointPrimitive3.Interaction = Nothing

        '
        'EndPointPrimitive3
        '
        Me.EndPointPrimitive3 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.24, 0.57, 0, 0)

        Me.EndPointPrimitive3.Name = "EndPointPrimitive3"

        Me.EndPointPrimitive3.ReferenceToGuid = "da101d6ff4e04a6dac3d815119701afe"

        Me.EndPointPrimitive3.Guid = Nothing

        Me.EndPointPrimitive3.Interaction = Nothing

        '
        'StartPointPrimitive7
        '
        Me.StartPointPrimitive7 = New Stimulsoft.Report.Components.StiStartPointPrimitive()

        Me.StartPointPrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.77, 0.03, 0, 0)

        Me.StartPointPrimitive7.Name = "StartPointPrimitive7"

        Me.StartPointPrimitive7.ReferenceToGuid = "5937ebb491e24a21b0c3eae31a84e889"

        Me.StartPointPrimitive7.Guid = Nothing

        Me.StartPointPrimitive7.Interaction = Nothing

        '
        'EndPointPrimitive7
        '
        Me.EndPointPrimitive7 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.77, 0.57, 0, 0)

        Me.EndPointPrimitive7.Name = "EndPointPrimitive7"

        Me.EndPointPrimitive7.ReferenceToGuid = "5937ebb491e24a21b0c3eae31a84e889"

        Me.EndPointPrimitive7.Guid = Nothing

        Me.EndPointPrimitive7.Interaction = Nothing

        Me.PageHeader1.Guid = Nothing

        Me.PageHeader1.Interaction = Nothing

        '
        'Data1
        '
        Me.Data1 = New Stimulsoft.Report.Components.StiDataBand()

        Me.Data1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 2.09, 7.79, 0.26)

        Me.Data1.DataSourceName = "wtbl"

        Me.Data1.Name = "Data1"

        Me.Data1.Sort = New String() {"ASC", "DENUMIRE", "ASC", "GEST"}

        Me.Data1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))

        Me.Data1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)

        Me.Data1.BusinessObjectGuid = Nothing

        '
        'Text44
        '
        Me.Text44 = New Stimulsoft.Report.Components.StiText()

        Me.Text44.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.56, 0.02, 0.64, 0.2)

        Me.Text44.Name = "Text44"

        AddHandler Me.Text44.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text44__GetValue)

        Me.Text44.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn

        Me.Text44.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))

        Me.Text44.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)

        Me.Text44.Font = New System.Drawing.Font("Arial", 8.0!)

        Me.Text44.Guid = Nothing

        Me.Text44.Interaction = Nothing

        Me.Text44.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)

        Me.Text44.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)

        Me.Text44.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("d", " ")

        Me.Text44.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)

        '
        'Text21
        '
        Me.Text21 = New Stimulsoft.Report.Components.StiText()

        Me.Text21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, 0.03, 0.84, 0.2)

        Me.Text21.Guid = "f7412e9d38ce4ec68885b44fe5a16b54"

        Me.Text21.Name = "Text21"

        AddHandler Me.Text21.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text21__GetValue)

        Me.Text21.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression

        Me.Text21.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))

        Me.Text21.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)

        Me.Text21.Font = New System.Drawing.Font("Arial", 8.0!)

        Me.Text21.Interaction = Nothing

        Me.Text21.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)

        Me.Text21.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)

        Me.Text21.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, False, False, " ")

        Me.Text21.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)

        '
        'Text12
        '
        Me.Text12 = New Stimulsoft.Report.Components.StiText()

        Me.Text12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.08, 0.01, 2.8, 0.2)

        Me.Text12.Guid = "df9668f129334063aa0c4e93573f8057"

        Me.Text12.Name = "Text12"

        AddHandler Me.Text12.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text12__GetValue)

        Me.Text12.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn

        Me.Text12.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))

        Me.Text12.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)

        Me.Text12.Font = New System.Drawing.Font("Arial", 8.0!)

        Me.Text12.Interaction = Nothing

        Me.Text12.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)

        Me.Text12.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)

        Me.Text12.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)

        '
        'Text3
        '
        Me.Text3 = New Stimulsoft.Report.Components.StiText()

        Me.Text3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.92, 0.02, 1.57, 0.24)

        Me.Text3.Guid = "67c6f0a0a8744ed9bfaabf52c7fdfde7"

        Me.Text3.Name = "Text3"

        AddHandler Me.Text3.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text3__GetValue)

        Me.Text3.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn

        Me.Text3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))

        Me.Text3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)

        Me.Text3.Font = New System.Drawing.Font("Arial", 8.0!)

        Me.Text3.Interaction = Nothing

        Me.Text3.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)

        Me.Text3.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)

        Me.Text3.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)

        '
        'Text9
        '
        Me.Text9 = New Stimulsoft.Report.Components.StiText()

        Me.Text9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.81, 0.02, 0.82, 0.2)

        Me.Text9.Guid = "c6922309ad1a479c8f583a30d1ede79f"

        Me.Text9.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right

        Me.Text9.Name = "Text9"

        AddHandler Me.Text9.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text9__GetValue)

        Me.Text9.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression

        Me.Text9.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))

        Me.Text9.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)

        Me.Text9.Font = New System.Drawing.Font("Arial", 8.0!)

        Me.Text9.Interaction = Nothing

        Me.Text9.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)

        Me.Text9.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)

        Me.Text9.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")

        Me.Text9.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)

        '
        'Text16
        '
        Me.Text16 = New Stimulsoft.Report.Components.StiText()

        Me.Text16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.28, 0.02, 0.44, 0.19)

        Me.Text16.Guid = "969453ac5ed8466e961e0bb20ec088d1"

        Me.Text16.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center

        Me.Text16.Name = "Text16"

        AddHandler Me.Text16.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text16__GetValue)

        Me.Text16.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn

        Me.Text16.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))

        Me.Text16.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)

        Me.Text16.Font = New System.Drawing.Font("Arial", 8.0!)

        Me.Text16.Interaction = Nothing

        Me.Text16.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)

        Me.Text16.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)

        Me.Text16.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ",", 0, ".", 3, True, False, " ")

        Me.Text16.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)

        '
        'Text17
        '
        Me.Text17 = New Stimulsoft.Report.Components.StiText()

        Me.Text17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.02, 0.04, 0.14, 0.2)

        Me.Text17.Guid = "06bc07aa35c2445eae8dfe25fc9d059c"

        Me.Text17.Name = "Text17"

        AddHandler Me.Text17.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text17__GetValue)

        Me.Text17.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression

        Me.Text17.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))

        Me.Text17.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)

        Me.Text17.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

        Me.Text17.Interaction = Nothing

        Me.Text17.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)

        Me.Text17.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)

        Me.Text17.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)

        '
        'EndPointPrimitive27
        '
        Me.EndPointPrimitive27 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, 0.1, 0, 0)

        Me.EndPointPrimitive27.Name = "EndPointPrimitive27"

        Me.EndPointPrimitive27.ReferenceToGuid = "daa0eaab67d4462e93ad7635644a3af2"

        Me.EndPointPrimitive27.Guid = Nothing

        Me.EndPointPrimitive27.Interaction = Nothing

        '
        'EndPointPrimitive36
        '
        Me.EndPointPrimitive36 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive36.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, 0.1, 0, 0)

        Me.EndPointPrimitive36.Name = "EndPointPrimitive36"

        Me.EndPointPrimitive36.ReferenceToGuid = "1a5662c3f835424a8daed99bd6fc8b8a"

        Me.EndPointPrimitive36.Guid = Nothing

        Me.EndPointPrimitive36.Interaction = Nothing

        '
        'EndPointPrimitive37
        '
        Me.EndPointPrimitive37 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive37.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.9, 0.1, 0, 0)

        Me.EndPointPrimitive37.Name = "EndPointPrimitive37"

        Me.EndPointPrimitive37.ReferenceToGuid = "3b4b112cc8dc4e11aefd3129f6500ead"

        Me.EndPointPrimitive37.Guid = Nothing

        Me.EndPointPrimitive37.Interaction = Nothing

        '
        'EndPointPrimitive45
        '
        Me.EndPointPrimitive45 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive45.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 0.1, 0, 0)

        Me.EndPointPrimitive45.Name = "EndPointPrimitive45"

        Me.EndPointPrimitive45.ReferenceToGuid = "03fe4267a048414ebbedf5b619a318cb"

        Me.EndPointPrimitive45.Guid = Nothing

        Me.EndPointPrimitive45.Interaction = Nothing

        '
        'EndPointPrimitive46
        '
        Me.EndPointPrimitive46 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive46.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.3, 0.1, 0, 0)

        Me.EndPointPrimitive46.Name = "EndPointPrimitive46"

        Me.EndPointPrimitive46.ReferenceToGuid = "bc5e3490e82a44298f55cdeb0fc1cbdc"

        Me.EndPointPrimitive46.Guid = Nothing

        Me.EndPointPrimitive46.Interaction = Nothing

        '
        'EndPointPrimitive47
        '
        Me.EndPointPrimitive47 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive47.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.7, 0.1, 0, 0)

        Me.EndPointPrimitive47.Name = "EndPointPrimitive47"

        Me.EndPointPrimitive47.ReferenceToGuid = "6c9d140590a14b05b7996e3326b24797"

        Me.EndPointPrimitive47.Guid = Nothing

        Me.EndPointPrimitive47.Interaction = Nothing

        '
        'EndPointPrimitive48
        '
        Me.EndPointPrimitive48 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive48.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6, 0.1, 0, 0)

        Me.EndPointPrimitive48.Name = "EndPointPrimitive48"

        Me.EndPointPrimitive48.ReferenceToGuid = "3cf2c1ddc5324c2087cbf96a98246562"

        Me.EndPointPrimitive48.Guid = Nothing

        Me.EndPointPrimitive48.Interaction = Nothing

        '
        'EndPointPrimitive49
        '
        Me.EndPointPrimitive49 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive49.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.7, 0.1, 0, 0)

        Me.EndPointPrimitive49.Name = "EndPointPrimitive49"

        Me.EndPointPrimitive49.ReferenceToGuid = "3b823008d36a4e048491e73a76024a8c"

        Me.EndPointPrimitive49.Guid = Nothing

        Me.EndPointPrimitive49.Interaction = Nothing

        '
        'EndPointPrimitive50
        '
        Me.EndPointPrimitive50 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive50.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.5, 0.1, 0, 0)

        Me.EndPointPrimitive50.Name = "EndPointPrimitive50"

        Me.EndPointPrimitive50.ReferenceToGuid = "bfbc6755fbcf49e385317a4dec6ba0ff"

        Me.EndPointPrimitive50.Guid = Nothing

        Me.EndPointPrimitive50.Interaction = Nothing

        '
        'StartPointPrimitive5
        '
        Me.StartPointPrimitive5 = New Stimulsoft.Report.Components.StiStartPointPrimitive()

        Me.StartPointPrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.06, -0.02, 0, 0)

        Me.StartPointPrimitive5.Name = "StartPointPrimitive5"

        Me.StartPointPrimitive5.ReferenceToGuid = "550fe8ca75d648f09467de4fe84ec532"

        Me.StartPointPrimitive5.Guid = Nothing

        Me.StartPointPrimitive5.Interaction = Nothing

        '
        'EndPointPrimitive5
        '
        Me.EndPointPrimitive5 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.06, 0.26, 0, 0)

        Me.EndPointPrimitive5.Name = "EndPointPrimitive5"

        Me.EndPointPrimitive5.ReferenceToGuid = "550fe8ca75d648f09467de4fe84ec532"

        Me.EndPointPrimitive5.Guid = Nothing

        Me.EndPointPrimitive5.Interaction = Nothing

        '
        'StartPointPrimitive9
        '
        Me.StartPointPrimitive9 = New Stimulsoft.Report.Components.StiStartPointPrimitive()

        Me.StartPointPrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.9, -0.02, 0, 0)

        Me.StartPointPrimitive9.Name = "StartPointPrimitive9"

        Me.StartPointPrimitive9.ReferenceToGuid = "5ad6dac20cc846b39a2fa3f52b1f8961"

        Me.StartPointPrimitive9.Guid = Nothing

        Me.StartPointPrimitive9.Interaction = Nothing

        '
        'EndPointPrimitive9
        '
        Me.EndPointPrimitive9 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.9, 0.24, 0, 0)

        Me.EndPointPrimitive9.Name = "EndPointPrimitive9"

        Me.EndPointPrimitive9.ReferenceToGuid = "5ad6dac20cc846b39a2fa3f52b1f8961"

        Me.EndPointPrimitive9.Guid = Nothing

        Me.EndPointPrimitive9.Interaction = Nothing

        '
        'StartPointPrimitive28
        '
        Me.StartPointPrimitive28 = New Stimulsoft.Report.Components.StiStartPointPrimitive()

        Me.StartPointPrimitive28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.49, 0, 0, 0)

        Me.StartPointPrimitive28.Name = "StartPointPrimitive28"

        Me.StartPointPrimitive28.ReferenceToGuid = "be9f3af80a40422897e55aa1a36553b7"

        Me.StartPointPrimitive28.Guid = Nothing

        Me.StartPointPrimitive28.Interaction = Nothing

        '
        'EndPointPrimitive19
        '
        Me.EndPointPrimitive19 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.5, 0.27, 0, 0)

        Me.EndPointPrimitive19.Name = "EndPointPrimitive19"

        Me.EndPointPrimitive19.ReferenceToGuid = "be9f3af80a40422897e55aa1a36553b7"

        Me.EndPointPrimitive19.Guid = Nothing

        Me.EndPointPrimitive19.Interaction = Nothing

        '
        'HorizontalLinePrimitive1
        '
        Me.HorizontalLinePrimitive1 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()

        Me.HorizontalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.17, 0.26, 7.48, 0.01)

        Me.HorizontalLinePrimitive1.Color = System.Drawing.Color.Black

        Me.HorizontalLinePrimitive1.Guid = "01019a69a90d494282ed2a1e7961b366"

        Me.HorizontalLinePrimitive1.Name = "HorizontalLinePrimitive1"

        Me.HorizontalLinePrimitive1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)

        Me.HorizontalLinePrimitive1.Interaction = Nothing

        Me.HorizontalLinePrimitive1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)

        '
        'StartPointPrimitive32
        '
        Me.StartPointPrimitive32 = New Stimulsoft.Report.Components.StiStartPointPrimitive()

        Me.StartPointPrimitive32.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.65, -0.01, 0, 0)

        Me.StartPointPrimitive32.Name = "StartPointPrimitive32"

        Me.StartPointPrimitive32.ReferenceToGuid = "18ad40612755463990ed4a17a9afa96c"

        Me.StartPointPrimitive32.Guid = Nothing

        Me.StartPointPrimitive32.Interaction = Nothing

        '
        'EndPointPrimitive26
        '
        Me.EndPointPrimitive26 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.65, 0.26, 0, 0)

        Me.EndPointPrimitive26.Name = "EndPointPrimitive26"

        Me.EndPointPrimitive26.ReferenceToGuid = "18ad40612755463990ed4a17a9afa96c"

        Me.EndPointPrimitive26.Guid = Nothing

        Me.EndPointPrimitive26.Interaction = Nothing

        '
        'StartPointPrimitive1
        '
        Me.StartPointPrimitive1 = New Stimulsoft.Report.Components.StiStartPointPrimitive()

        Me.StartPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.16, -0.02, 0, 0)

        Me.StartPointPrimitive1.Name = "StartPointPrimitive1"

        Me.StartPointPrimitive1.ReferenceToGuid = "f860cc39ec944caa903b6f93e2e95075"

        Me.StartPointPrimitive1.Guid = Nothing

        Me.StartPointPrimitive1.Interaction = Nothing

        '
        'EndPointPrimitive1
        '
        Me.EndPointPrimitive1 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.16, 0.26, 0, 0)

        Me.EndPointPrimitive1.Name = "EndPointPrimitive1"

        Me.EndPointPrimitive1.ReferenceToGuid = "f860cc39ec944caa903b6f93e2e95075"

        Me.EndPointPrimitive1.Guid = Nothing

        Me.EndPointPrimitive1.Interaction = Nothing

        '
        'StartPointPrimitive4
        '
        Me.StartPointPrimitive4 = New Stimulsoft.Report.Components.StiStartPointPrimitive()

        Me.StartPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.24, 0, 0, 0)

        Me.StartPointPrimitive4.Name = "StartPointPrimitive4"

        Me.StartPointPrimitive4.ReferenceToGuid = "85c7e02e39e54de58568387aaea2a354"

        Me.StartPointPrimitive4.Guid = Nothing

        Me.StartPointPrimitive4.Interaction = Nothing

        '
        'EndPointPrimitive4
        '
        Me.EndPointPrimitive4 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.24, 0.26, 0, 0)

        Me.EndPointPrimitive4.Name = "EndPointPrimitive4"

        Me.EndPointPrimitive4.ReferenceToGuid = "85c7e02e39e54de58568387aaea2a354"

        Me.EndPointPrimitive4.Guid = Nothing

        Me.EndPointPrimitive4.Interaction = Nothing

        '
        'StartPointPrimitive8
        '
        Me.StartPointPrimitive8 = New Stimulsoft.Report.Components.StiStartPointPrimitive()

        Me.StartPointPrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.77, -0.01, 0, 0)

        Me.StartPointPrimitive8.Name = "StartPointPrimitive8"

        Me.StartPointPrimitive8.ReferenceToGuid = "80a5a2d99e4d46ebb11167705695a3ea"

        Me.StartPointPrimitive8.Guid = Nothing

        Me.StartPointPrimitive8.Interaction = Nothing

        '
        'EndPointPrimitive8
        '
        Me.EndPointPrimitive8 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.79, 0.26, 0, 0)

        Me.EndPointPrimitive8.Name = "EndPointPrimitive8"

        Me.EndPointPrimitive8.ReferenceToGuid = "80a5a2d99e4d46ebb11167705695a3ea"

        Me.EndPointPrimitive8.Guid = Nothing

        Me.EndPointPrimitive8.Interaction = Nothing

        Me.Data1.DataRelationName = Nothing

        Me.Data1.Guid = Nothing

        Me.Data1.Interaction = Nothing

        Me.Data1.MasterComponent = Nothing

        '
        'ReportSummaryBand1
        '
        Me.ReportSummaryBand1 = New Stimulsoft.Report.Components.StiReportSummaryBand()

        Me.ReportSummaryBand1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 2.65, 7.79, 0.19)

        Me.ReportSummaryBand1.Name = "ReportSummaryBand1"

        Me.ReportSummaryBand1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))

        Me.ReportSummaryBand1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)

        '
        'Text112
        '
        Me.Text112 = New Stimulsoft.Report.Components.StiText()

        Me.Text112.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.7, 0.02, 0.96, 0.15)

        Me.Text112.Guid = "ba616e5b8a114a7da31c2f60c523d94f"

        Me.Text112.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right

        Me.Text112.Name = "Text112"

        AddHandler Me.Text112.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text112__GetValue)

        Me.Text112.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression

        Me.Text112.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))

        Me.Text112.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)

        Me.Text112.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))

        Me.Text112.Interaction = Nothing

        Me.Text112.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)

        Me.Text112.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)

        Me.Text112.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")

        Me.Text112.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)

        '
        'Text18
        '
        Me.Text18 = New Stimulsoft.Report.Components.StiText()

        Me.Text18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.35, 0, 0.63, 0.16)

        Me.Text18.Guid = "a56ecc1e179b4f9dabb2d0e8ce013194"

        Me.Text18.Name = "Text18"

        AddHandler Me.Text18.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text18__GetValue)

        Me.Text18.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression

        Me.Text18.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))

        Me.Text18.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)

        Me.Text18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

        Me.Text18.Interaction = Nothing

        Me.Text18.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)

        Me.Text18.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)

        Me.Text18.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)

        Me.ReportSummaryBand1.Guid = Nothing

        Me.ReportSummaryBand1.Interaction = Nothing

        '
        'StartPointPrimitive36
        '
        Me.StartPointPrimitive36 = New Stimulsoft.Report.Components.StiStartPointPrimitive()

        Me.StartPointPrimitive36.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, -0.88, 0, 0)

        Me.StartPointPrimitive36.Name = "StartPointPrimitive36"

        Me.StartPointPrimitive36.ReferenceToGuid = "1a5662c3f835424a8daed99bd6fc8b8a"

        Me.StartPointPrimitive36.Guid = Nothing

        Me.StartPointPrimitive36.Interaction = Nothing

        '
        'StartPointPrimitive16
        '
        Me.StartPointPrimitive16 = New Stimulsoft.Report.Components.StiStartPointPrimitive()

        Me.StartPointPrimitive16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, -0.58, 0, 0)

        Me.StartPointPrimitive16.Guid = "fdc0e9164b224ccbb427340b93f5af02"

        Me.StartPointPrimitive16.Name = "StartPointPrimitive16"

        Me.StartPointPrimitive16.ReferenceToGuid = "daa0eaab67d4462e93ad7635644a3af2"

        Me.StartPointPrimitive16.Interaction = Nothing

        '
        'StartPointPrimitive17
        '
        Me.StartPointPrimitive17 = New Stimulsoft.Report.Components.StiStartPointPrimitive()

        Me.StartPointPrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.2, -0.58, 0, 0)

        Me.StartPointPrimitive17.Guid = "c7809ad3345a4cb0ab6a0c4e9f3b462e"

        Me.StartPointPrimitive17.Name = "StartPointPrimitive17"

        Me.StartPointPrimitive17.ReferenceToGuid = "e748864d946e45b68215849431712550"

        Me.StartPointPrimitive17.Interaction = Nothing

        '
        'StartPointPrimitive20
        '
        Me.StartPointPrimitive20 = New Stimulsoft.Report.Components.StiStartPointPrimitive()

        Me.StartPointPrimitive20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.8, -0.58, 0, 0)

        Me.StartPointPrimitive20.Guid = "e020d30c34e844fea7a9d2650cdec312"

        Me.StartPointPrimitive20.Name = "StartPointPrimitive20"

        Me.StartPointPrimitive20.ReferenceToGuid = "3b4b112cc8dc4e11aefd3129f6500ead"

        Me.StartPointPrimitive20.Interaction = Nothing

        '
        'StartPointPrimitive21
        '
        Me.StartPointPrimitive21 = New Stimulsoft.Report.Components.StiStartPointPrimitive()

        Me.StartPointPrimitive21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.5, -0.58, 0, 0)

        Me.StartPointPrimitive21.Guid = "412a0dba19144f09a9bac00dcf206099"

        Me.StartPointPrimitive21.Name = "StartPointPrimitive21"

        Me.StartPointPrimitive21.ReferenceToGuid = "03fe4267a048414ebbedf5b619a318cb"

        Me.StartPointPrimitive21.Interaction = Nothing

        '
        'StartPointPrimitive22
        '
        Me.StartPointPrimitive22 = New Stimulsoft.Report.Components.StiStartPointPrimitive()

        Me.StartPointPrimitive22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.2, -0.58, 0, 0)

        Me.StartPointPrimitive22.Guid = "5e5a310b29194a97a1a2a7563442a5d9"

        Me.StartPointPrimitive22.Name = "StartPointPrimitive22"

        Me.StartPointPrimitive22.ReferenceToGuid = "bc5e3490e82a44298f55cdeb0fc1cbdc"

        Me.StartPointPrimitive22.Interaction = Nothing

        '
        'StartPointPrimitive23
        '
        Me.StartPointPrimitive23 = New Stimulsoft.Report.Components.StiStartPointPrimitive()

        Me.StartPointPrimitive23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.6, -0.58, 0, 0)

        Me.StartPointPrimitive23.Guid = "fb1dafc2843e4d4fa7e86e69167d14f1"

        Me.StartPointPrimitive23.Name = "StartPointPrimitive23"

        Me.StartPointPrimitive23.ReferenceToGuid = "6c9d140590a14b05b7996e3326b24797"

        Me.StartPointPrimitive23.Interaction = Nothing

        '
        'StartPointPrimitive24
        '
        Me.StartPointPrimitive24 = New Stimulsoft.Report.Components.StiStartPointPrimitive()

        Me.StartPointPrimitive24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.9, -0.58, 0, 0)

        Me.StartPointPrimitive24.Guid = "36f0e2d4137d42c5bca5e958af569baf"

        Me.StartPointPrimitive24.Name = "StartPointPrimitive24"

        Me.StartPointPrimitive24.ReferenceToGuid = "3cf2c1ddc5324c2087cbf96a98246562"

        Me.StartPointPrimitive24.Interaction = Nothing

        '
        'StartPointPrimitive25
        '
        Me.StartPointPrimitive25 = New Stimulsoft.Report.Components.StiStartPointPrimitive()

        Me.StartPointPrimitive25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.6, -0.58, 0, 0)

        Me.StartPointPrimitive25.Guid = "5bfdf2a42a264e50b22342cade8ea69c"

        Me.StartPointPrimitive25.Name = "StartPointPrimitive25"

        Me.StartPointPrimitive25.ReferenceToGuid = "3b823008d36a4e048491e73a76024a8c"

        Me.StartPointPrimitive25.Interaction = Nothing

        Me.InitializeComponent2()
    End Sub
End Class
