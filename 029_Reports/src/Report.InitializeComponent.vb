#Region "Imports"
Imports Stimulsoft.Controls
Imports Stimulsoft.Base
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Styles
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Dictionary
Imports Stimulsoft.Report.Export
Imports Stimulsoft.Report.Engine
Imports Stimulsoft.Report.Dialogs
Imports System
Imports System.Windows.Forms
Imports System.Collections.Generic

#End Region

Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport
    Private Sub InitializeComponent()
        Me.wtbl = New wtblDataSource()

        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_lunaRO", "var_lunaRO", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_an", "var_an", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_densoc", "var_densoc", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_cf", "var_cf", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_titlu", "var_titlu", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "w_dataOra", "w_dataOra", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wDen_gest", "wDen_gest", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_nrdoc", "var_nrdoc", "", GetType(String), "", False, False, False))
        Me.NeedsCompiling = False

        Me.Text8_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
        Me.Text53_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
        Me.Text54_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
        var_lunaRO = ""
        var_an = ""
        var_densoc = ""
        var_cf = ""
        var_titlu = ""
        w_dataOra = ""
        wDen_gest = ""
        var_nrdoc = ""
        Me.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2
        PreviewSettings = 30281823
        Me.ReferencedAssemblies = New String() {"System.Dll", "System.Drawing.Dll", "System.Windows.Forms.Dll", "System.Data.Dll", "System.Xml.Dll", "Stimulsoft.Controls.Dll", "Stimulsoft.Base.Dll", "Stimulsoft.Report.Dll"}
        Me.ReportAlias = "Listare NIR"
        Me.ReportChanged = New DateTime(2021, 8, 14, 12, 30, 35, 406)
        Me.ReportCreated = New DateTime(2009, 1, 31, 9, 28, 50, 0)
        Me.ReportFile = "D:\b_teh\quanolor_app\reports\nir.mrt"
        Me.ReportGuid = "94fb707ed3ba466e830554127484ef9f"
        Me.ReportName = "Report"
        Me.ReportUnit = Stimulsoft.Report.StiReportUnitType.Inches
        Me.ReportVersion = "2011.1.904"
        Me.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.VB

        '
        ' Page1
        '
        Me.Page1 = New Stimulsoft.Report.Components.StiPage()
        Me.Page1.Guid = "f88faf43fbe04996a8f84dafa3105971"
        Me.Page1.Name = "Page1"
        Me.Page1.PageHeight = 11.69
        Me.Page1.PageWidth = 8.27
        Me.Page1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 2, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Page1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        ' PageHeader1
        '
        Me.PageHeader1 = New Stimulsoft.Report.Components.StiPageHeaderBand()
        Me.PageHeader1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0.15, 7.79, 0.17)
        Me.PageHeader1.Name = "PageHeader1"
        Me.PageHeader1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.PageHeader1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.PageHeader1.Guid = Nothing
        Me.PageHeader1.Interaction = Nothing
        '
        ' PageFooter1
        '
        Me.PageFooter1 = New Stimulsoft.Report.Components.StiPageFooterBand()
        Me.PageFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 10.99, 7.79, 0.3)
        Me.PageFooter1.Name = "PageFooter1"
        Me.PageFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.PageFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        ' Text50
        '
        Me.Text50 = New Stimulsoft.Report.Components.StiText()
        Me.Text50.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.58, 0.06, 2.05, 0.19)
        Me.Text50.Guid = "a1525e3b8b5447fd925b3b1d44b0d49a"
        Me.Text50.Name = "Text50"
        AddHandler Me.Text50.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text50__GetValue)
        Me.Text50.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text50.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text50.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text50.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Italic)
        Me.Text50.Interaction = Nothing
        Me.Text50.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text50.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text50.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        ' Text28
        '
        Me.Text28 = New Stimulsoft.Report.Components.StiText()
        Me.Text28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.5, 0.07, 2.06, 0.15)
        Me.Text28.Guid = "5d912c214863454781d892dfc2377c5a"
        Me.Text28.Name = "Text28"
        AddHandler Me.Text28.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text28__GetValue)
        Me.Text28.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text28.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text28.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text28.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Italic)
        Me.Text28.Interaction = Nothing
        Me.Text28.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text28.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text28.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.PageFooter1.Guid = Nothing
        Me.PageFooter1.Interaction = Nothing
        '
        ' Text51
        '
        Me.Text51 = New Stimulsoft.Report.Components.StiText()
        Me.Text51.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.36, 11.04, 1.13, 0.2)
        Me.Text51.Guid = "88616eeaec5749d7b90562606a1920eb"
        Me.Text51.Name = "Text51"
        AddHandler Me.Text51.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text51__GetValue)
        Me.Text51.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text51.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text51.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text51.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Italic)
        Me.Text51.Interaction = Nothing
        Me.Text51.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text51.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text51.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        ' GroupHeader1
        '
        Me.GroupHeader1 = New Stimulsoft.Report.Components.StiGroupHeaderBand()
        Me.GroupHeader1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0.62, 7.79, 1.78)
        AddHandler Me.GroupHeader1.GetValue, New Stimulsoft.Report.Events.StiValueEventHandler(AddressOf Me.GroupHeader1__GetValue)
        Me.GroupHeader1.Guid = "c0b4063ff72840368befa4a3ea5b2f7c"
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupHeader1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        ' Text11
        '
        Me.Text11 = New Stimulsoft.Report.Components.StiText()
        Me.Text11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 1.22, 0.3, 0.2)
        Me.Text11.Guid = "32e19c93d20d42e7990281e4b9b5f196"
        Me.Text11.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text11.Name = "Text11"
        AddHandler Me.Text11.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text11__GetValue)
        Me.Text11.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text11.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text11.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text11.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text11.Interaction = Nothing
        Me.Text11.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text11.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text11.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        ' Text17
        '
        Me.Text17 = New Stimulsoft.Report.Components.StiText()
        Me.Text17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 1.52, 0.3, 0.2)
        Me.Text17.Guid = "35c165958eec445f80ef1f9e425c1864"
        Me.Text17.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text17.Name = "Text17"
        AddHandler Me.Text17.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text17__GetValue)
        Me.Text17.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text17.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text17.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text17.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text17.Interaction = Nothing
        Me.Text17.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text17.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text17.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        ' Text20
        '
        Me.Text20 = New Stimulsoft.Report.Components.StiText()
        Me.Text20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.4, 1.37, 2, 0.2)
        Me.Text20.Guid = "d6b83ccdb4654155b1066fcc9c859092"
        Me.Text20.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text20.Name = "Text20"
        AddHandler Me.Text20.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text20__GetValue)
        Me.Text20.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text20.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text20.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text20.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text20.Interaction = Nothing
        Me.Text20.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text20.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text20.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        ' Text24
        '
        Me.Text24 = New Stimulsoft.Report.Components.StiText()
        Me.Text24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.2, 1.37, 0.3, 0.2)
        Me.Text24.Guid = "45bbfc799a184df09488c6cf51edb04b"
        Me.Text24.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text24.Name = "Text24"
        AddHandler Me.Text24.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text24__GetValue)
        Me.Text24.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text24.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text24.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text24.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text24.Interaction = Nothing
        Me.Text24.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text24.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text24.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        ' Text26
        '
        Me.Text26 = New Stimulsoft.Report.Components.StiText()
        Me.Text26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.9, 1.35, 0.4, 0.2)
        Me.Text26.Guid = "32638889fe9c4b7c90e06b0bb086beaa"
        Me.Text26.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text26.Name = "Text26"
        AddHandler Me.Text26.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text26__GetValue)
        Me.Text26.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text26.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text26.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text26.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text26.Interaction = Nothing
        Me.Text26.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text26.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text26.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        ' Text27
        '
        Me.Text27 = New Stimulsoft.Report.Components.StiText()
        Me.Text27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.3, 1.3, 0.6, 0.42)
        Me.Text27.Guid = "1ba57c42cd724610867444d9b16bc918"
        Me.Text27.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text27.Name = "Text27"
        AddHandler Me.Text27.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text27__GetValue)
        Me.Text27.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text27.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text27.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text27.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text27.Interaction = Nothing
        Me.Text27.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text27.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text27.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        ' Text2
        '
        Me.Text2 = New Stimulsoft.Report.Components.StiText()
        Me.Text2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.5, 1.26, 2.8, 0.2)
        Me.Text2.Guid = "ef40a8976eee4b5d9c8b26a29feeb283"
        Me.Text2.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text2.Name = "Text2"
        AddHandler Me.Text2.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text2__GetValue)
        Me.Text2.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text2.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text2.Interaction = Nothing
        Me.Text2.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text2.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text2.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        ' Text15
        '
        Me.Text15 = New Stimulsoft.Report.Components.StiText()
        Me.Text15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.52, 1.5, 0.5, 0.2)
        Me.Text15.Guid = "325c738e069b4be5bb12be925ea629c2"
        Me.Text15.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text15.Name = "Text15"
        AddHandler Me.Text15.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text15__GetValue)
        Me.Text15.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text15.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text15.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text15.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text15.Interaction = Nothing
        Me.Text15.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text15.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text15.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        ' Text25
        '
        Me.Text25 = New Stimulsoft.Report.Components.StiText()
        Me.Text25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.03, 1.46, 0.8, 0.3)
        Me.Text25.Guid = "72e6992caab34c71a1ef0f277d33c1f0"
        Me.Text25.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text25.Name = "Text25"
        AddHandler Me.Text25.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text25__GetValue)
        Me.Text25.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text25.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text25.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text25.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text25.Interaction = Nothing
        Me.Text25.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text25.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text25.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        ' Text38
        '
        Me.Text38 = New Stimulsoft.Report.Components.StiText()
        Me.Text38.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.84, 1.46, 0.8, 0.3)
        Me.Text38.Guid = "9557ce42476b40759633986b13476fae"
        Me.Text38.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text38.Name = "Text38"
        AddHandler Me.Text38.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text38__GetValue)
        Me.Text38.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text38.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text38.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text38.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text38.Interaction = Nothing
        Me.Text38.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text38.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text38.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        ' Text40
        '
        Me.Text40 = New Stimulsoft.Report.Components.StiText()
        Me.Text40.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.68, 1.46, 0.58, 0.3)
        Me.Text40.Guid = "8d2c5113d10a45029e3cf02abc2b0059"
        Me.Text40.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text40.Name = "Text40"
        AddHandler Me.Text40.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text40__GetValue)
        Me.Text40.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text40.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text40.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text40.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text40.Interaction = Nothing
        Me.Text40.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text40.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text40.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        ' Text5
        '
        Me.Text5 = New Stimulsoft.Report.Components.StiText()
        Me.Text5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.42, 0.6, 1.1, 0.2)
        Me.Text5.Guid = "4da8b036fffe40d8ad72ff8555e4a3b4"
        Me.Text5.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text5.Name = "Text5"
        AddHandler Me.Text5.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text5__GetValue)
        Me.Text5.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text5.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text5.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text5.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text5.Interaction = Nothing
        Me.Text5.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text5.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text5.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        ' Text6
        '
        Me.Text6 = New Stimulsoft.Report.Components.StiText()
        Me.Text6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.35, 0.6, 1, 0.2)
        Me.Text6.Guid = "65de10f293c34958a29529fdb5d04dc0"
        Me.Text6.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text6.Name = "Text6"
        AddHandler Me.Text6.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text6__GetValue)
        Me.Text6.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text6.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text6.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text6.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text6.Interaction = Nothing
        Me.Text6.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text6.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text6.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        ' Text36
        '
        Me.Text36 = New Stimulsoft.Report.Components.StiText()
        Me.Text36.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.56, 0.6, 0.69, 0.2)
        Me.Text36.Guid = "c581c005eebb43d8837a247111fbedb6"
        Me.Text36.Name = "Text36"
        AddHandler Me.Text36.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text36__GetValue)
        Me.Text36.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text36.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text36.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text36.Font = New System.Drawing.Font("Arial", 8)
        Me.Text36.Interaction = Nothing
        Me.Text36.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text36.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text36.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        ' Text37
        '
        Me.Text37 = New Stimulsoft.Report.Components.StiText()
        Me.Text37.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.4, 0.6, 0.72, 0.2)
        Me.Text37.Guid = "0b16b01a9a174d7a925411326dcfc0cc"
        Me.Text37.Name = "Text37"
        AddHandler Me.Text37.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text37__GetValue)
        Me.Text37.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text37.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text37.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text37.Font = New System.Drawing.Font("Arial", 8)
        Me.Text37.Interaction = Nothing
        Me.Text37.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text37.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text37.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("dd/MM/yyyy", " ")
        Me.Text37.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        ' Text4
        '
        Me.Text4 = New Stimulsoft.Report.Components.StiText()
        Me.Text4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05, 0.27, 0.7, 0.2)
        Me.Text4.Guid = "c32810467fce41059c255d131e470813"
        Me.Text4.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text4.Name = "Text4"
        AddHandler Me.Text4.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text4__GetValue)
        Me.Text4.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text4.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text4.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text4.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text4.Interaction = Nothing
        Me.Text4.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text4.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text4.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        ' Text7
        '
        Me.Text7 = New Stimulsoft.Report.Components.StiText()
        Me.Text7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.37, 0.37, 3, 0.2)
        Me.Text7.Name = "Text7"
        AddHandler Me.Text7.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text7__GetValue)
        Me.Text7.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text7.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text7.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text7.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text7.Guid = Nothing
        Me.Text7.Interaction = Nothing
        Me.Text7.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text7.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text7.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        ' Text9
        '
        Me.Text9 = New Stimulsoft.Report.Components.StiText()
        Me.Text9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.84, 0.98, 0.68, 0.2)
        Me.Text9.Guid = "532c3c6b24314fc087347dd59e0bd500"
        Me.Text9.Name = "Text9"
        AddHandler Me.Text9.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text9__GetValue)
        Me.Text9.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text9.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text9.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text9.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text9.Interaction = Nothing
        Me.Text9.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text9.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text9.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        ' Text10
        '
        Me.Text10 = New Stimulsoft.Report.Components.StiText()
        Me.Text10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.55, 0.98, 3.13, 0.2)
        Me.Text10.Guid = "285e1a1237b64b729cdb8c2fbdaa9598"
        Me.Text10.Name = "Text10"
        AddHandler Me.Text10.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text10__GetValue)
        Me.Text10.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text10.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text10.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text10.Font = New System.Drawing.Font("Arial", 8)
        Me.Text10.Interaction = Nothing
        Me.Text10.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text10.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text10.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        ' Text43
        '
        Me.Text43 = New Stimulsoft.Report.Components.StiText()
        Me.Text43.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.32, 0.98, 0.8, 0.2)
        Me.Text43.Guid = "e8c63f7e84d6488b8766b0e37bfcba60"
        Me.Text43.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text43.Name = "Text43"
        AddHandler Me.Text43.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text43__GetValue)
        Me.Text43.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text43.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text43.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text43.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text43.Interaction = Nothing
        Me.Text43.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text43.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text43.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        ' Text44
        '
        Me.Text44 = New Stimulsoft.Report.Components.StiText()
        Me.Text44.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.12, 0.98, 2.71, 0.2)
        Me.Text44.Guid = "07303515376948e58c23724b06154a3f"
        Me.Text44.Name = "Text44"
        AddHandler Me.Text44.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text44__GetValue)
        Me.Text44.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text44.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text44.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text44.Font = New System.Drawing.Font("Arial", 8)
        Me.Text44.Interaction = Nothing
        Me.Text44.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text44.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text44.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("dd/MM/yyyy", " ")
        Me.Text44.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        ' Text13
        '
        Me.Text13 = New Stimulsoft.Report.Components.StiText()
        Me.Text13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.76, 0.26, 1.57, 0.2)
        Me.Text13.Name = "Text13"
        AddHandler Me.Text13.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text13__GetValue)
        Me.Text13.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text13.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text13.Font = New System.Drawing.Font("Arial", 9, System.Drawing.FontStyle.Bold)
        Me.Text13.Guid = Nothing
        Me.Text13.Interaction = Nothing
        Me.Text13.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text13.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text13.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        ' Text3
        '
        Me.Text3 = New Stimulsoft.Report.Components.StiText()
        Me.Text3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.02, 0.08, 0.7, 0.2)
        Me.Text3.Name = "Text3"
        AddHandler Me.Text3.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text3__GetValue)
        Me.Text3.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text3.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text3.Guid = Nothing
        Me.Text3.Interaction = Nothing
        Me.Text3.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text3.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text3.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        ' Text46
        '
        Me.Text46 = New Stimulsoft.Report.Components.StiText()
        Me.Text46.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.71, 0.06, 2.65, 0.21)
        Me.Text46.Guid = "777d5afbdfff4a18a783ee803cc8e950"
        Me.Text46.Name = "Text46"
        AddHandler Me.Text46.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text46__GetValue)
        Me.Text46.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text46.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text46.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text46.Font = New System.Drawing.Font("Arial", 9, System.Drawing.FontStyle.Bold)
        Me.Text46.Interaction = Nothing
        Me.Text46.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text46.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text46.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        ' Text14
        '
        Me.Text14 = New Stimulsoft.Report.Components.StiText()
        Me.Text14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.16, 0.59, 0.6, 0.2)
        Me.Text14.Guid = "c932f484bbf047d9a9d606e977afc361"
        Me.Text14.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text14.Name = "Text14"
        AddHandler Me.Text14.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text14__GetValue)
        Me.Text14.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text14.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text14.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text14.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text14.Interaction = Nothing
        Me.Text14.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text14.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text14.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        ' Text16
        '
        Me.Text16 = New Stimulsoft.Report.Components.StiText()
        Me.Text16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.72, 0.59, 0.72, 0.2)
        Me.Text16.Guid = "e5ae7b7aca004b6d910108d8956a28f5"
        Me.Text16.Name = "Text16"
        AddHandler Me.Text16.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text16__GetValue)
        Me.Text16.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text16.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text16.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text16.Font = New System.Drawing.Font("Arial", 8)
        Me.Text16.Interaction = Nothing
        Me.Text16.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text16.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text16.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("dd/MM/yyyy", " ")
        Me.Text16.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        ' HorizontalLine8
        '
        Me.HorizontalLine8 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 1.22, 7.26, 0.01)
        Me.HorizontalLine8.Color = System.Drawing.Color.Black
        Me.HorizontalLine8.Guid = "f132f4702b5a45549e386c108beb892d"
        Me.HorizontalLine8.Name = "HorizontalLine8"
        Me.HorizontalLine8.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine8.Interaction = Nothing
        Me.HorizontalLine8.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        ' StartPointPrimitive18
        '
        Me.StartPointPrimitive18 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 1.22, 0, 0)
        Me.StartPointPrimitive18.Name = "StartPointPrimitive18"
        Me.StartPointPrimitive18.ReferenceToGuid = "cad2b701163b4ed9ae4ef5cc842260a0"
        Me.StartPointPrimitive18.Guid = Nothing
        Me.StartPointPrimitive18.Interaction = Nothing
        '
        ' EndPointPrimitive16
        '
        Me.EndPointPrimitive16 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.11, 1.75, 0, 0)
        Me.EndPointPrimitive16.Name = "EndPointPrimitive16"
        Me.EndPointPrimitive16.ReferenceToGuid = "cad2b701163b4ed9ae4ef5cc842260a0"
        Me.EndPointPrimitive16.Guid = Nothing
        Me.EndPointPrimitive16.Interaction = Nothing
        '
        ' StartPointPrimitive27
        '
        Me.StartPointPrimitive27 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.4, 1.22, 0, 0)
        Me.StartPointPrimitive27.Name = "StartPointPrimitive27"
        Me.StartPointPrimitive27.ReferenceToGuid = "10e95095a09c4ed7a7c9783fd0c75dac"
        Me.StartPointPrimitive27.Guid = Nothing
        Me.StartPointPrimitive27.Interaction = Nothing
        '
        ' EndPointPrimitive17
        '
        Me.EndPointPrimitive17 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.41, 1.75, 0, 0)
        Me.EndPointPrimitive17.Name = "EndPointPrimitive17"
        Me.EndPointPrimitive17.ReferenceToGuid = "10e95095a09c4ed7a7c9783fd0c75dac"
        Me.EndPointPrimitive17.Guid = Nothing
        Me.EndPointPrimitive17.Interaction = Nothing
        '
        ' StartPointPrimitive28
        '
        Me.StartPointPrimitive28 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.16, 1.22, 0, 0)
        Me.StartPointPrimitive28.Name = "StartPointPrimitive28"
        Me.StartPointPrimitive28.ReferenceToGuid = "c34da79f7ee74f40955e3391ecd6190b"
        Me.StartPointPrimitive28.Guid = Nothing
        Me.StartPointPrimitive28.Interaction = Nothing
        '
        ' EndPointPrimitive18
        '
        Me.EndPointPrimitive18 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.17, 1.75, 0, 0)
        Me.EndPointPrimitive18.Name = "EndPointPrimitive18"
        Me.EndPointPrimitive18.ReferenceToGuid = "c34da79f7ee74f40955e3391ecd6190b"
        Me.EndPointPrimitive18.Guid = Nothing
        Me.EndPointPrimitive18.Interaction = Nothing
        '
        ' StartPointPrimitive37
        '
        Me.StartPointPrimitive37 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive37.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.5, 1.22, 0, 0)
        Me.StartPointPrimitive37.Name = "StartPointPrimitive37"
        Me.StartPointPrimitive37.ReferenceToGuid = "0f8ca7e421cb40e3b32448c661176410"
        Me.StartPointPrimitive37.Guid = Nothing
        Me.StartPointPrimitive37.Interaction = Nothing
        '
        ' EndPointPrimitive20
        '
        Me.EndPointPrimitive20 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.51, 1.75, 0, 0)
        Me.EndPointPrimitive20.Name = "EndPointPrimitive20"
        Me.EndPointPrimitive20.ReferenceToGuid = "0f8ca7e421cb40e3b32448c661176410"
        Me.EndPointPrimitive20.Guid = Nothing
        Me.EndPointPrimitive20.Interaction = Nothing
        '
        ' StartPointPrimitive45
        '
        Me.StartPointPrimitive45 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive45.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.3, 1.22, 0, 0)
        Me.StartPointPrimitive45.Name = "StartPointPrimitive45"
        Me.StartPointPrimitive45.ReferenceToGuid = "0a9b14fa8cc34a99b732027a53553710"
        Me.StartPointPrimitive45.Guid = Nothing
        Me.StartPointPrimitive45.Interaction = Nothing
        '
        ' StartPointPrimitive47
        '
        Me.StartPointPrimitive47 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive47.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.88, 1.22, 0, 0)
        Me.StartPointPrimitive47.Name = "StartPointPrimitive47"
        Me.StartPointPrimitive47.ReferenceToGuid = "32cd19e6a9784504bc34e03a820de194"
        Me.StartPointPrimitive47.Guid = Nothing
        Me.StartPointPrimitive47.Interaction = Nothing
        '
        ' EndPointPrimitive23
        '
        Me.EndPointPrimitive23 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.89, 1.75, 0, 0)
        Me.EndPointPrimitive23.Name = "EndPointPrimitive23"
        Me.EndPointPrimitive23.ReferenceToGuid = "32cd19e6a9784504bc34e03a820de194"
        Me.EndPointPrimitive23.Guid = Nothing
        Me.EndPointPrimitive23.Interaction = Nothing
        '
        ' HorizontalLine1
        '
        Me.HorizontalLine1 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.5, 1.46, 2.8, 0.01)
        Me.HorizontalLine1.Color = System.Drawing.Color.Black
        Me.HorizontalLine1.Name = "HorizontalLine1"
        Me.HorizontalLine1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine1.Guid = Nothing
        Me.HorizontalLine1.Interaction = Nothing
        Me.HorizontalLine1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        ' StartPointPrimitive1
        '
        Me.StartPointPrimitive1 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.07, 1.46, 0, 0)
        Me.StartPointPrimitive1.Name = "StartPointPrimitive1"
        Me.StartPointPrimitive1.ReferenceToGuid = "a0b6a96e7801426885d7e0060b7cb534"
        Me.StartPointPrimitive1.Guid = Nothing
        Me.StartPointPrimitive1.Interaction = Nothing
        '
        ' StartPointPrimitive2
        '
        Me.StartPointPrimitive2 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.64, 1.46, 0, 0)
        Me.StartPointPrimitive2.Name = "StartPointPrimitive2"
        Me.StartPointPrimitive2.ReferenceToGuid = "f037d06e663f4981b714175b9a478eab"
        Me.StartPointPrimitive2.Guid = Nothing
        Me.StartPointPrimitive2.Interaction = Nothing
        '
        ' StartPointPrimitive4
        '
        Me.StartPointPrimitive4 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.83, 1.47, 0, 0)
        Me.StartPointPrimitive4.Name = "StartPointPrimitive4"
        Me.StartPointPrimitive4.ReferenceToGuid = "97dba9a14195449c956f1c1618e1a9eb"
        Me.StartPointPrimitive4.Guid = Nothing
        Me.StartPointPrimitive4.Interaction = Nothing
        '
        ' StartPointPrimitive6
        '
        Me.StartPointPrimitive6 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.36, 1.22, 0, 0)
        Me.StartPointPrimitive6.Name = "StartPointPrimitive6"
        Me.StartPointPrimitive6.ReferenceToGuid = "6abf40bd08684660800e0c38ac90e0cc"
        Me.StartPointPrimitive6.Guid = Nothing
        Me.StartPointPrimitive6.Interaction = Nothing
        '
        ' EndPointPrimitive27
        '
        Me.EndPointPrimitive27 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, 0.34, 0, 0)
        Me.EndPointPrimitive27.Name = "EndPointPrimitive27"
        Me.EndPointPrimitive27.ReferenceToGuid = "daa0eaab67d4462e93ad7635644a3af2"
        Me.EndPointPrimitive27.Guid = Nothing
        Me.EndPointPrimitive27.Interaction = Nothing
        '
        ' EndPointPrimitive36
        '
        Me.EndPointPrimitive36 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive36.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, 0.34, 0, 0)
        Me.EndPointPrimitive36.Name = "EndPointPrimitive36"
        Me.EndPointPrimitive36.ReferenceToGuid = "1a5662c3f835424a8daed99bd6fc8b8a"
        Me.EndPointPrimitive36.Guid = Nothing
        Me.EndPointPrimitive36.Interaction = Nothing
        '
        ' EndPointPrimitive37
        '
        Me.EndPointPrimitive37 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive37.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.9, 0.34, 0, 0)
        Me.EndPointPrimitive37.Name = "EndPointPrimitive37"
        Me.EndPointPrimitive37.ReferenceToGuid = "3b4b112cc8dc4e11aefd3129f6500ead"
        Me.EndPointPrimitive37.Guid = Nothing
        Me.EndPointPrimitive37.Interaction = Nothing
        '
        ' EndPointPrimitive45
        '
        Me.EndPointPrimitive45 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive45.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 0.34, 0, 0)
        Me.EndPointPrimitive45.Name = "EndPointPrimitive45"
        Me.EndPointPrimitive45.ReferenceToGuid = "03fe4267a048414ebbedf5b619a318cb"
        Me.EndPointPrimitive45.Guid = Nothing
        Me.EndPointPrimitive45.Interaction = Nothing
        '
        ' EndPointPrimitive46
        '
        Me.EndPointPrimitive46 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive46.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.3, 0.34, 0, 0)
        Me.EndPointPrimitive46.Name = "EndPointPrimitive46"
        Me.EndPointPrimitive46.ReferenceToGuid = "bc5e3490e82a44298f55cdeb0fc1cbdc"
        Me.EndPointPrimitive46.Guid = Nothing
        Me.EndPointPrimitive46.Interaction = Nothing
        '
        ' EndPointPrimitive47
        '
        Me.EndPointPrimitive47 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive47.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.7, 0.34, 0, 0)
        Me.EndPointPrimitive47.Name = "EndPointPrimitive47"
        Me.EndPointPrimitive47.ReferenceToGuid = "6c9d140590a14b05b7996e3326b24797"
        Me.EndPointPrimitive47.Guid = Nothing
        Me.EndPointPrimitive47.Interaction = Nothing
        '
        ' EndPointPrimitive48
        '
        Me.EndPointPrimitive48 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive48.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6, 0.34, 0, 0)
        Me.EndPointPrimitive48.Name = "EndPointPrimitive48"
        Me.EndPointPrimitive48.ReferenceToGuid = "3cf2c1ddc5324c2087cbf96a98246562"
        Me.EndPointPrimitive48.Guid = Nothing
        Me.EndPointPrimitive48.Interaction = Nothing
        '
        ' EndPointPrimitive49
        '
        Me.EndPointPrimitive49 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive49.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.7, 0.34, 0, 0)
        Me.EndPointPrimitive49.Name = "EndPointPrimitive49"
        Me.EndPointPrimitive49.ReferenceToGuid = "3b823008d36a4e048491e73a76024a8c"
        Me.EndPointPrimitive49.Guid = Nothing
        Me.EndPointPrimitive49.Interaction = Nothing
        '
        ' EndPointPrimitive50
        '
        Me.EndPointPrimitive50 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive50.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.5, 0.34, 0, 0)
        Me.EndPointPrimitive50.Name = "EndPointPrimitive50"
        Me.EndPointPrimitive50.ReferenceToGuid = "bfbc6755fbcf49e385317a4dec6ba0ff"
        Me.EndPointPrimitive50.Guid = Nothing
        Me.EndPointPrimitive50.Interaction = Nothing
        '
        ' HorizontalLine15
        '
        Me.HorizontalLine15 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 1.75, 7.26, 0.01)
        Me.HorizontalLine15.Color = System.Drawing.Color.Black
        Me.HorizontalLine15.Guid = "f76607841a6247a8987cda60aa85f464"
        Me.HorizontalLine15.Name = "HorizontalLine15"
        Me.HorizontalLine15.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine15.Interaction = Nothing
        Me.HorizontalLine15.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        ' EndPointPrimitive21
        '
        Me.EndPointPrimitive21 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.31, 1.75, 0, 0)
        Me.EndPointPrimitive21.Name = "EndPointPrimitive21"
        Me.EndPointPrimitive21.ReferenceToGuid = "0a9b14fa8cc34a99b732027a53553710"
        Me.EndPointPrimitive21.Guid = Nothing
        Me.EndPointPrimitive21.Interaction = Nothing
        '
        ' EndPointPrimitive1
        '
        Me.EndPointPrimitive1 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.08, 1.74, 0, 0)
        Me.EndPointPrimitive1.Name = "EndPointPrimitive1"
        Me.EndPointPrimitive1.ReferenceToGuid = "a0b6a96e7801426885d7e0060b7cb534"
        Me.EndPointPrimitive1.Guid = Nothing
        Me.EndPointPrimitive1.Interaction = Nothing
        '
        ' EndPointPrimitive2
        '
        Me.EndPointPrimitive2 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.65, 1.74, 0, 0)
        Me.EndPointPrimitive2.Name = "EndPointPrimitive2"
        Me.EndPointPrimitive2.ReferenceToGuid = "f037d06e663f4981b714175b9a478eab"
        Me.EndPointPrimitive2.Guid = Nothing
        Me.EndPointPrimitive2.Interaction = Nothing
        '
        ' EndPointPrimitive4
        '
        Me.EndPointPrimitive4 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.84, 1.75, 0, 0)
        Me.EndPointPrimitive4.Name = "EndPointPrimitive4"
        Me.EndPointPrimitive4.ReferenceToGuid = "97dba9a14195449c956f1c1618e1a9eb"
        Me.EndPointPrimitive4.Guid = Nothing
        Me.EndPointPrimitive4.Interaction = Nothing
        '
        ' EndPointPrimitive6
        '
        Me.EndPointPrimitive6 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.37, 1.75, 0, 0)
        Me.EndPointPrimitive6.Name = "EndPointPrimitive6"
        Me.EndPointPrimitive6.ReferenceToGuid = "6abf40bd08684660800e0c38ac90e0cc"
        Me.EndPointPrimitive6.Guid = Nothing
        Me.EndPointPrimitive6.Interaction = Nothing
        Me.GroupHeader1.Interaction = Nothing
        AddHandler Me.GroupHeader1.BeforePrint, New System.EventHandler(AddressOf Me.GroupHeader1_BeforePrint)
        '
        ' Data1
        '
        Me.Data1 = New Stimulsoft.Report.Components.StiDataBand()
        Me.Data1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 2.7, 7.79, 0.2)
        Me.Data1.DataSourceName = "wtbl"
        Me.Data1.Name = "Data1"
        AddHandler Me.Data1.GetFilter, New Stimulsoft.Report.Events.StiFilterEventHandler(AddressOf Me.Data1__GetFilter)
        Me.Data1.Sort = New String() {"ASC", "DENUMIRE"}
        Me.Data1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Data1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Data1.BusinessObjectGuid = Nothing
        '
        ' Panel2
        '
        Me.Panel2 = New Stimulsoft.Report.Components.StiPanel()
        Me.Panel2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, -0.02, 0.36, 0.25)
        Me.Panel2.Guid = "05319a68525046e5bbc958ad02ee1299"
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Left, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Panel2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        ' Text61
        '
        Me.Text61 = New Stimulsoft.Report.Components.StiText()
        Me.Text61.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 0, 0.32, 0.2)
        Me.Text61.Name = "Text61"
        AddHandler Me.Text61.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text61__GetValue)
        Me.Text61.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text61.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text61.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text61.Font = New System.Drawing.Font("Arial", 8)
        Me.Text61.Guid = Nothing
        Me.Text61.Interaction = Nothing
        Me.Text61.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text61.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text61.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Panel2.Interaction = Nothing
        '
        ' Panel1
        '
        Me.Panel1 = New Stimulsoft.Report.Components.StiPanel()
        Me.Panel1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7, -0.03, 0.36, 0.26)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Right, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Panel1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Panel1.Guid = Nothing
        Me.Panel1.Interaction = Nothing
        '
        ' Text18
        '
        Me.Text18 = New Stimulsoft.Report.Components.StiText()
        Me.Text18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.52, 0.01, 0.54, 0.2)
        Me.Text18.Guid = "f0a1c73534d44af08020d8d39d2c0c38"
        Me.Text18.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text18.Name = "Text18"
        AddHandler Me.Text18.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text18__GetValue)
        Me.Text18.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text18.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text18.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text18.Font = New System.Drawing.Font("Arial", 8)
        Me.Text18.Interaction = Nothing
        Me.Text18.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text18.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text18.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 3, ",", 3, False, False, " ")
        Me.Text18.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        ' Text19
        '
        Me.Text19 = New Stimulsoft.Report.Components.StiText()
        Me.Text19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.91, 0, 0.41, 0.19)
        Me.Text19.Guid = "cb23e256fb6b4e7786f038f8787e111f"
        Me.Text19.Name = "Text19"
        AddHandler Me.Text19.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text19__GetValue)
        Me.Text19.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text19.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text19.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text19.Font = New System.Drawing.Font("Arial", 8)
        Me.Text19.Interaction = Nothing
        Me.Text19.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text19.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text19.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        ' Text45
        '
        Me.Text45 = New Stimulsoft.Report.Components.StiText()
        Me.Text45.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.61, 0, 0.67, 0.2)
        Me.Text45.Guid = "71cfb135131e45eea02a341a04cb1b98"
        Me.Text45.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text45.Name = "Text45"
        AddHandler Me.Text45.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text45__GetValue)
        Me.Text45.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text45.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text45.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text45.Font = New System.Drawing.Font("Arial", 8)
        Me.Text45.Interaction = Nothing
        Me.Text45.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text45.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text45.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, False, False, " ")
        Me.Text45.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        ' Text47
        '
        Me.Text47 = New Stimulsoft.Report.Components.StiText()
        Me.Text47.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.84, 0, 0.76, 0.2)
        Me.Text47.Guid = "417f68067b8e423bbfc5acddc96778c0"
        Me.Text47.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text47.Name = "Text47"
        AddHandler Me.Text47.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text47__GetValue)
        Me.Text47.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text47.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text47.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text47.Font = New System.Drawing.Font("Arial", 8)
        Me.Text47.Interaction = Nothing
        Me.Text47.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text47.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text47.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, False, False, " ")
        Me.Text47.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        ' Text48
        '
        Me.Text48 = New Stimulsoft.Report.Components.StiText()
        Me.Text48.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.3, 0, 0.56, 0.2)
        Me.Text48.Guid = "61db5745b6da4ac4835f85c7db9c00a8"
        Me.Text48.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text48.Name = "Text48"
        AddHandler Me.Text48.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text48__GetValue)
        Me.Text48.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text48.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text48.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text48.Font = New System.Drawing.Font("Arial", 8)
        Me.Text48.Interaction = Nothing
        Me.Text48.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text48.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text48.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, False, False, " ")
        Me.Text48.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        ' Text60
        '
        Me.Text60 = New Stimulsoft.Report.Components.StiText()
        Me.Text60.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.13, 0, 0.69, 0.2)
        Me.Text60.Guid = "2577ba29342343649199be242fee0133"
        InitializeComponent2()
    End Sub
End Class
