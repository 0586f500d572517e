Imports System
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports Stimulsoft.Controls
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components


Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

#Region " Stimulsoft Reports Designer generated code - do not modify"
    ' NOTE: The following procedure is required by the Stimulsoft Reports Designer
    ' It can be modified using the Stimulsoft Reports Designer. 
    ' Do not modify it using the code editor.
    Private Sub InitializeComponent()
        ' 
        '  rec
        ' 
        Me.rec = New Report.recDataSource()
        ' 
        '  wtbl
        ' 
        Me.wtbl = New Report.wtblDataSource()
        ' 
        '  Variables
        ' 
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_lunaRO", "var_lunaRO", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_an", "var_an", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_densoc", "var_densoc", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_cf", "var_cf", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_perioada", "var_perioada", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_titlu", "var_titlu", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "w_dataOra", "w_dataOra", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "vComisRecep", "vComisRecep", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "vRegCom", "vRegCom", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "vAdresa", "vAdresa", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "vCapital", "vCapital", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "vAfCote", "vAfCote", "", GetType(Boolean), "False", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "vTitlu", "vTitlu", "", GetType(String), "NOTA DE RECEPTIE SI CONSTATARE DE DIFERENTE", False, False, False))
        Me.NeedsCompiling = False
        '  Sum Functions
        ' 
        Me.Text35_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
        Me.Text34_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
        Me.Text32_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
        Me.Text31_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
        Me.Text53_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
        Me.Text16_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
        Me.Text55_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
        Me.Text54_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
        Me.Text78_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
        Me.Text66_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
        Me.Text65_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()

        Me.var_lunaRO = ""
        Me.var_an = ""
        Me.var_densoc = ""
        Me.var_cf = ""
        Me.var_perioada = ""
        Me.var_titlu = ""
        Me.w_dataOra = ""
        Me.vComisRecep = ""
        Me.vRegCom = ""
        Me.vAdresa = ""
        Me.vCapital = ""
        Me.vAfCote = False
        Me.vTitlu = "NOTA DE RECEPTIE SI CONSTATARE DE DIFERENTE"
        Me.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2
        Me.PreviewSettings = 30281823
        Me.ReferencedAssemblies = New String() {"System.Dll", "System.Drawing.Dll", "System.Windows.Forms.Dll", "System.Data.Dll", "System.Xml.Dll", "Stimulsoft.Controls.Dll", "Stimulsoft.Base.Dll", "Stimulsoft.Report.Dll"}
        Me.ReportAlias = "Lista nir"
        Me.ReportChanged = New Date(2024, 4, 26, 10, 41, 33, 502)
        Me.ReportCreated = New Date(2009, 1, 31, 9, 28, 50, 0)
        Me.ReportFile = "D:\quarivo\gestiune_app\reports\nir1.mrt"
        Me.ReportGuid = "cb36e58cfb084ac0a549893dfb595d45"
        Me.ReportName = "Report"
        Me.ReportUnit = Stimulsoft.Report.StiReportUnitType.Inches
        Me.ReportVersion = "2011.1.904"
        Me.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.VB
        ' 
        '  Page1
        ' 
        Me.Page1 = New Stimulsoft.Report.Components.StiPage()

        Me.Page1.Guid = "f88faf43fbe04996a8f84dafa3105971"
        Me.Page1.Name = "Page1"
        Me.Page1.PageHeight = 11.69
        Me.Page1.PageWidth = 8.27
        Me.Page1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 2, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.Page1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        ' 
        '  PageHeader1
        ' 
        Me.PageHeader1 = New Stimulsoft.Report.Components.StiPageHeaderBand()

        Me.PageHeader1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0.15, 7.79, 0.17)
        Me.PageHeader1.Name = "PageHeader1"
        Me.PageHeader1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.PageHeader1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        Me.PageHeader1.Guid = Nothing
        Me.PageHeader1.Interaction = Nothing
        ' 
        '  PageFooter1
        ' 
        Me.PageFooter1 = New Stimulsoft.Report.Components.StiPageFooterBand()

        Me.PageFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 10.99, 7.79, 0.3)
        Me.PageFooter1.Name = "PageFooter1"
        Me.PageFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.PageFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        ' 
        '  Text50
        ' 
        Me.Text50 = New Stimulsoft.Report.Components.StiText()

        Me.Text50.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.58, 0.06, 2.05, 0.19)
        Me.Text50.Guid = "a1525e3b8b5447fd925b3b1d44b0d49a"
        Me.Text50.Name = "Text50"
        AddHandler Me.Text50.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text50__GetValue)
        Me.Text50.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text50.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.Text50.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        Me.Text50.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Italic)
        Me.Text50.Interaction = Nothing
        Me.Text50.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text50.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
        Me.Text50.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, _
                                                                            System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        ' 
        '  Text28
        ' 
        Me.Text28 = New Stimulsoft.Report.Components.StiText()

        Me.Text28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.99, 0.07, 2.01, 0.15)
        Me.Text28.Guid = "5d912c214863454781d892dfc2377c5a"
        Me.Text28.Name = "Text28"
        AddHandler Me.Text28.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text28__GetValue)
        Me.Text28.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text28.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.Text28.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        Me.Text28.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Italic)
        Me.Text28.Interaction = Nothing
        Me.Text28.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text28.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
        Me.Text28.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, _
                                                                            System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)

        Me.PageFooter1.Guid = Nothing
        Me.PageFooter1.Interaction = Nothing
        ' 
        '  Text51
        ' 
        Me.Text51 = New Stimulsoft.Report.Components.StiText()

        Me.Text51.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.36, 11.04, 1.13, 0.2)
        Me.Text51.Guid = "88616eeaec5749d7b90562606a1920eb"
        Me.Text51.Name = "Text51"
        AddHandler Me.Text51.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text51__GetValue)
        Me.Text51.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text51.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.Text51.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        Me.Text51.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Italic)
        Me.Text51.Interaction = Nothing
        Me.Text51.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text51.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
        Me.Text51.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, _
                                                                            System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        ' 
        '  Text65
        ' 
        Me.Text65 = New Stimulsoft.Report.Components.StiText()

        Me.Text65.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.14, 5.37, 0.74, 0.2)
        Me.Text65.Guid = "d846e55551424d599c23566eeb2d6c0d"
        Me.Text65.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text65.Name = "Text65"
        AddHandler Me.Text65.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text65__GetValue)
        Me.Text65.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text65.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.Text65.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        Me.Text65.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text65.Interaction = Nothing
        Me.Text65.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text65.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
        Me.Text65.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text65.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, _
                                                                            System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        ' 
        '  Text66
        ' 
        Me.Text66 = New Stimulsoft.Report.Components.StiText()

        Me.Text66.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.88, 5.37, 0.76, 0.2)
        Me.Text66.Guid = "3adf5e59a30747aa92b6d0ba7485fb64"
        Me.Text66.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text66.Name = "Text66"
        AddHandler Me.Text66.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text66__GetValue)
        Me.Text66.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text66.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.Text66.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        Me.Text66.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text66.Interaction = Nothing
        Me.Text66.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text66.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
        Me.Text66.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text66.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, _
                                                                            System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        ' 
        '  Text78
        ' 
        Me.Text78 = New Stimulsoft.Report.Components.StiText()

        Me.Text78.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.64, 5.37, 0.82, 0.2)
        Me.Text78.Guid = "4c7f1f90eba54f958f3769f5fb015683"
        Me.Text78.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text78.Name = "Text78"
        AddHandler Me.Text78.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text78__GetValue)
        Me.Text78.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text78.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.Text78.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        Me.Text78.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text78.Interaction = Nothing
        Me.Text78.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text78.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
        Me.Text78.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, False, False, " ")
        Me.Text78.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, _
                                                                            System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        ' 
        '  GroupHeader1
        ' 
        Me.GroupHeader1 = New Stimulsoft.Report.Components.StiGroupHeaderBand()

        Me.GroupHeader1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0.62, 7.79, 1.78)
        AddHandler Me.GroupHeader1.GetValue, New Stimulsoft.Report.Events.StiValueEventHandler(AddressOf Me.GroupHeader1__GetValue)
        Me.GroupHeader1.Guid = "c0b4063ff72840368befa4a3ea5b2f7c"
        Me.GroupHeader1.KeepGroupTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.GroupHeader1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        ' 
        '  Text11
        ' 
        Me.Text11 = New Stimulsoft.Report.Components.StiText()

        Me.Text11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 1.22, 0.3, 0.2)
        Me.Text11.Guid = "32e19c93d20d42e7990281e4b9b5f196"
        Me.Text11.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text11.Name = "Text11"
        AddHandler Me.Text11.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text11__GetValue)
        Me.Text11.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text11.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.Text11.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        Me.Text11.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text11.Interaction = Nothing
        Me.Text11.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text11.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
        Me.Text11.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, _
                                                                            System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        ' 
        '  Text17
        ' 
        Me.Text17 = New Stimulsoft.Report.Components.StiText()

        Me.Text17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 1.52, 0.3, 0.2)
        Me.Text17.Guid = "35c165958eec445f80ef1f9e425c1864"
        Me.Text17.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text17.Name = "Text17"
        AddHandler Me.Text17.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text17__GetValue)
        Me.Text17.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text17.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.Text17.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        Me.Text17.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text17.Interaction = Nothing
        Me.Text17.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text17.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
        Me.Text17.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, _
                                                                            System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        ' 
        '  Text20
        ' 
        Me.Text20 = New Stimulsoft.Report.Components.StiText()

        Me.Text20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.4, 1.37, 2, 0.2)
        Me.Text20.Guid = "d6b83ccdb4654155b1066fcc9c859092"
        Me.Text20.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text20.Name = "Text20"
        AddHandler Me.Text20.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text20__GetValue)
        Me.Text20.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text20.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.Text20.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        Me.Text20.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text20.Interaction = Nothing
        Me.Text20.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text20.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
        Me.Text20.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, _
                                                                            System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        ' 
        '  Text24
        ' 
        Me.Text24 = New Stimulsoft.Report.Components.StiText()

        Me.Text24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.2, 1.37, 0.3, 0.2)
        Me.Text24.Guid = "45bbfc799a184df09488c6cf51edb04b"
        Me.Text24.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text24.Name = "Text24"
        AddHandler Me.Text24.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text24__GetValue)
        Me.Text24.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text24.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.Text24.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        Me.Text24.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text24.Interaction = Nothing
        Me.Text24.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text24.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
        Me.Text24.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, _
                                                                            System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        ' 
        '  Text26
        ' 
        Me.Text26 = New Stimulsoft.Report.Components.StiText()

        Me.Text26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.9, 1.35, 0.4, 0.2)
        Me.Text26.Guid = "32638889fe9c4b7c90e06b0bb086beaa"
        Me.Text26.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text26.Name = "Text26"
        AddHandler Me.Text26.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text26__GetValue)
        Me.Text26.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text26.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.Text26.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        Me.Text26.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text26.Interaction = Nothing
        Me.Text26.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text26.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
        Me.Text26.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, _
                                                                            System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        ' 
        '  Text27
        ' 
        Me.Text27 = New Stimulsoft.Report.Components.StiText()

        Me.Text27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.3, 1.3, 0.6, 0.42)
        Me.Text27.Guid = "1ba57c42cd724610867444d9b16bc918"
        Me.Text27.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text27.Name = "Text27"
        AddHandler Me.Text27.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text27__GetValue)
        Me.Text27.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text27.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.Text27.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        Me.Text27.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text27.Interaction = Nothing
        Me.Text27.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text27.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
        Me.Text27.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, _
                                                                            System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        ' 
        '  Text2
        ' 
        Me.Text2 = New Stimulsoft.Report.Components.StiText()

        Me.Text2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.5, 1.26, 2.8, 0.2)
        Me.Text2.Guid = "ef40a8976eee4b5d9c8b26a29feeb283"
        Me.Text2.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text2.Name = "Text2"
        AddHandler Me.Text2.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text2__GetValue)
        Me.Text2.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.Text2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        Me.Text2.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text2.Interaction = Nothing
        Me.Text2.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text2.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
        Me.Text2.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, _
                                                                           System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        ' 
        '  Text15
        ' 
        Me.Text15 = New Stimulsoft.Report.Components.StiText()

        Me.Text15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.55, 1.5, 0.5, 0.2)
        Me.Text15.Guid = "325c738e069b4be5bb12be925ea629c2"
        Me.Text15.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text15.Name = "Text15"
        AddHandler Me.Text15.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text15__GetValue)
        Me.Text15.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text15.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.Text15.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        Me.Text15.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text15.Interaction = Nothing
        Me.Text15.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text15.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
        Me.Text15.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, _
                                                                            System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        ' 
        '  Text25
        ' 
        Me.Text25 = New Stimulsoft.Report.Components.StiText()

        Me.Text25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.1, 1.46, 0.73, 0.3)
        Me.Text25.Guid = "72e6992caab34c71a1ef0f277d33c1f0"
        Me.Text25.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text25.Name = "Text25"
        AddHandler Me.Text25.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text25__GetValue)
        Me.Text25.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text25.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.Text25.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        Me.Text25.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text25.Interaction = Nothing
        Me.Text25.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text25.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
        Me.Text25.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, _
                                                                            System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        ' 
        '  Text38
        ' 
        Me.Text38 = New Stimulsoft.Report.Components.StiText()

        Me.Text38.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.84, 1.46, 0.8, 0.3)
        Me.Text38.Guid = "9557ce42476b40759633986b13476fae"
        Me.Text38.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text38.Name = "Text38"
        AddHandler Me.Text38.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text38__GetValue)
        Me.Text38.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text38.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.Text38.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        Me.Text38.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text38.Interaction = Nothing
        Me.Text38.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text38.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
        Me.Text38.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, _
                                                                            System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        ' 
        '  Text40
        ' 
        Me.Text40 = New Stimulsoft.Report.Components.StiText()

        Me.Text40.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.68, 1.46, 0.58, 0.3)
        Me.Text40.Guid = "8d2c5113d10a45029e3cf02abc2b0059"
        Me.Text40.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text40.Name = "Text40"
        AddHandler Me.Text40.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text40__GetValue)
        Me.Text40.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text40.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.Text40.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        Me.Text40.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text40.Interaction = Nothing
        Me.Text40.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text40.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
        Me.Text40.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, _
                                                                            System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        ' 
        '  Text5
        ' 
        Me.Text5 = New Stimulsoft.Report.Components.StiText()

        Me.Text5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.42, 0.6, 1.1, 0.2)
        Me.Text5.Guid = "4da8b036fffe40d8ad72ff8555e4a3b4"
        Me.Text5.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text5.Name = "Text5"
        AddHandler Me.Text5.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text5__GetValue)
        Me.Text5.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text5.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.Text5.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        Me.Text5.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text5.Interaction = Nothing
        Me.Text5.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text5.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
        Me.Text5.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, _
                                                                           System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        ' 
        '  Text6
        ' 
        Me.Text6 = New Stimulsoft.Report.Components.StiText()

        Me.Text6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.31, 0.6, 1, 0.2)
        Me.Text6.Guid = "65de10f293c34958a29529fdb5d04dc0"
        Me.Text6.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text6.Name = "Text6"
        AddHandler Me.Text6.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text6__GetValue)
        Me.Text6.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text6.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.Text6.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        Me.Text6.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text6.Interaction = Nothing
        Me.Text6.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text6.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
        Me.Text6.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, _
                                                                           System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        ' 
        '  Text36
        ' 
        Me.Text36 = New Stimulsoft.Report.Components.StiText()

        Me.Text36.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.56, 0.6, 0.69, 0.2)
        Me.Text36.Guid = "c581c005eebb43d8837a247111fbedb6"
        Me.Text36.Name = "Text36"
        AddHandler Me.Text36.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text36__GetValue)
        Me.Text36.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text36.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.Text36.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        Me.Text36.Font = New System.Drawing.Font("Arial", 8)
        Me.Text36.Interaction = Nothing
        Me.Text36.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text36.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
        Me.Text36.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, _
                                                                            System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        ' 
        '  Text37
        ' 
        Me.Text37 = New Stimulsoft.Report.Components.StiText()

        Me.Text37.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.32, 0.6, 0.72, 0.2)
        Me.Text37.Guid = "0b16b01a9a174d7a925411326dcfc0cc"
        Me.Text37.Name = "Text37"
        AddHandler Me.Text37.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text37__GetValue)
        Me.Text37.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text37.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.Text37.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        Me.Text37.Font = New System.Drawing.Font("Arial", 8)
        Me.Text37.Interaction = Nothing
        Me.Text37.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text37.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
        Me.Text37.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("dd/MM/yyyy", " ")
        Me.Text37.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, _
                                                                            System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        ' 
        '  Text4
        ' 
        Me.Text4 = New Stimulsoft.Report.Components.StiText()

        Me.Text4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05, 0.27, 0.7, 0.14)
        Me.Text4.Guid = "c32810467fce41059c255d131e470813"
        Me.Text4.Name = "Text4"
        AddHandler Me.Text4.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text4__GetValue)
        Me.Text4.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text4.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.Text4.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        Me.Text4.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.Interaction = Nothing
        Me.Text4.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text4.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
        Me.Text4.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, _
                                                                            System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        ' 
        '  Text7
        ' 
        Me.Text7 = New Stimulsoft.Report.Components.StiText()

        Me.Text7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.37, 0.37, 3, 0.2)
        Me.Text7.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text7.Name = "Text7"
        AddHandler Me.Text7.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text7__GetValue)
        Me.Text7.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text7.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.Text7.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        Me.Text7.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text7.Guid = Nothing
        Me.Text7.Interaction = Nothing
        Me.Text7.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text7.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
        Me.Text7.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, _
                                                                           System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        ' 
        '  Text8
        ' 
        Me.Text8 = New Stimulsoft.Report.Components.StiText()

        Me.Text8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.11, 0.6, 0.56, 0.2)
        Me.Text8.Guid = "0414f7550390486192e597ecaa37c8b3"
        Me.Text8.Name = "Text8"
        AddHandler Me.Text8.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text8__GetValue)
        Me.Text8.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text8.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.Text8.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        Me.Text8.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text8.Interaction = Nothing
        Me.Text8.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text8.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
        Me.Text8.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, _
                                                                           System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        ' 
        '  Text9
        ' 
        Me.Text9 = New Stimulsoft.Report.Components.StiText()

        Me.Text9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.88, 1.07, 0.65, 0.16)
        Me.Text9.Guid = "532c3c6b24314fc087347dd59e0bd500"
        Me.Text9.Name = "Text9"
        AddHandler Me.Text9.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text9__GetValue)
        Me.Text9.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text9.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text9.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.Text9.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        Me.Text9.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text9.Interaction = Nothing
        Me.Text9.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text9.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
        Me.Text9.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, _
                                                                           System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        ' 
        '  Text10
        ' 
        Me.Text10 = New Stimulsoft.Report.Components.StiText()

        Me.Text10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.55, 1.07, 3.18, 0.17)
        Me.Text10.Guid = "285e1a1237b64b729cdb8c2fbdaa9598"
        Me.Text10.Name = "Text10"
        AddHandler Me.Text10.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text10__GetValue)
        Me.Text10.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text10.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.Text10.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        Me.Text10.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text10.Interaction = Nothing
        Me.Text10.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text10.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
        Me.Text10.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, _
                                                                           System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        ' 
        '  Text14
        ' 
        Me.Text14 = New Stimulsoft.Report.Components.StiText()

        Me.Text14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.67, 0.6, 1.08, 0.2)
        Me.Text14.Guid = "047650acd0414593a7c3b3874f3f9493"
        Me.Text14.Name = "Text14"
        AddHandler Me.Text14.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text14__GetValue)
        Me.Text14.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text14.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.Text14.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        Me.Text14.Font = New System.Drawing.Font("Arial", 8)
        Me.Text14.Interaction = Nothing
        Me.Text14.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text14.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
        Me.Text14.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, _
                                                                            System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        ' 
        '  Text43
        ' 
        Me.Text43 = New Stimulsoft.Report.Components.StiText()

        Me.Text43.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05, 1.07, 0.8, 0.15)
        Me.Text43.Guid = "e8c63f7e84d6488b8766b0e37bfcba60"
        Me.Text43.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text43.Name = "Text43"
        AddHandler Me.Text43.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text43__GetValue)
        Me.Text43.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text43.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.Text43.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        Me.Text43.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text43.Interaction = Nothing
        Me.Text43.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text43.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
        Me.Text43.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, _
                                                                            System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        ' 
        '  Text44
        ' 
        Me.Text44 = New Stimulsoft.Report.Components.StiText()

        Me.Text44.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.85, 1.07, 2.96, 0.14)
        Me.Text44.Guid = "07303515376948e58c23724b06154a3f"
        Me.Text44.Name = "Text44"
        AddHandler Me.Text44.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text44__GetValue)
        Me.Text44.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text44.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.Text44.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        Me.Text44.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text44.Interaction = Nothing
        Me.Text44.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text44.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
        Me.Text44.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("dd/MM/yyyy", " ")
        Me.Text44.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, _
                                                                           System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        ' 
        '  Text13
        ' 
        Me.Text13 = New Stimulsoft.Report.Components.StiText()

        Me.Text13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.76, 0.27, 1.63, 0.16)
        Me.Text13.Name = "Text13"
        AddHandler Me.Text13.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text13__GetValue)
        Me.Text13.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.Text13.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        Me.Text13.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text13.Guid = Nothing
        Me.Text13.Interaction = Nothing
        Me.Text13.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text13.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
        Me.Text13.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, _
                                                                           System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        ' 
        '  Text3
        ' 
        Me.Text3 = New Stimulsoft.Report.Components.StiText()

        Me.Text3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 0.08, 0.7, 0.2)
        Me.Text3.Name = "Text3"
        AddHandler Me.Text3.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text3__GetValue)
        Me.Text3.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.Text3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        Me.Text3.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text3.Guid = Nothing
        Me.Text3.Interaction = Nothing
        Me.Text3.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text3.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
        Me.Text3.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, _
                                                                           System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        ' 
        '  Text46
        ' 
        Me.Text46 = New Stimulsoft.Report.Components.StiText()

        Me.Text46.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.75, 0.08, 4.62, 0.21)
        Me.Text46.Guid = "777d5afbdfff4a18a783ee803cc8e950"
        Me.Text46.Name = "Text46"
        AddHandler Me.Text46.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text46__GetValue)
        Me.Text46.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text46.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.Text46.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        Me.Text46.Font = New System.Drawing.Font("Arial", 9, System.Drawing.FontStyle.Bold)
        Me.Text46.Interaction = Nothing
        Me.Text46.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text46.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
        Me.Text46.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, _
                                                                            System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        ' 
        '  Text29
        ' 
        Me.Text29 = New Stimulsoft.Report.Components.StiText()

        Me.Text29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05, 0.39, 2.34, 0.17)
        Me.Text29.Guid = "cec7a4cf338e4304bf226cb8259b0c6f"
        Me.Text29.Name = "Text29"
        AddHandler Me.Text29.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text29__GetValue)
        Me.Text29.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text29.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.Text29.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        Me.Text29.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text29.Interaction = Nothing
        Me.Text29.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text29.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
        Me.Text29.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, _
                                                                            System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        ' 
        '  Text75
        ' 
        Me.Text75 = New Stimulsoft.Report.Components.StiText()

        Me.Text75.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.4, 0.02, 2.39, 0.22)
        Me.Text75.Guid = "562416bde5674429b477d5ea32366f76"
        Me.Text75.Name = "Text75"
        AddHandler Me.Text75.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text75__GetValue)
        Me.Text75.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text75.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.Text75.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        Me.Text75.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text75.Interaction = Nothing
        Me.Text75.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text75.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
        Me.Text75.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, _
                                                                            System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        ' 
        '  Text76
        ' 
        Me.Text76 = New Stimulsoft.Report.Components.StiText()

        Me.Text76.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.39, 0.24, 2.4, 0.15)
        Me.Text76.Guid = "3f1fd06792b346538c862ce9ff05f4c8"
        Me.Text76.Name = "Text76"
        AddHandler Me.Text76.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text76__GetValue)
        Me.Text76.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text76.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.Text76.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        Me.Text76.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text76.Interaction = Nothing
        Me.Text76.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text76.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black)
        Me.Text76.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, _
                                                                           System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        ' 
        '  HorizontalLine8
        ' 
        Me.HorizontalLine8 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()

        Me.HorizontalLine8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 1.22, 7.26, 0.01)
        Me.HorizontalLine8.Color = Color.Black
        Me.HorizontalLine8.Guid = "f132f4702b5a45549e386c108beb892d"
        Me.HorizontalLine8.Name = "HorizontalLine8"
        Me.HorizontalLine8.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, Color.Black)
        Me.HorizontalLine8.Interaction = Nothing
        Me.HorizontalLine8.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, Color.Black)
        ' 
        '  StartPointPrimitive27
        ' 
        Me.StartPointPrimitive27 = New Stimulsoft.Report.Components.StiStartPointPrimitive()

        Me.StartPointPrimitive27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.4, 1.22, 0, 0)
        Me.StartPointPrimitive27.Name = "StartPointPrimitive27"
        Me.StartPointPrimitive27.ReferenceToGuid = "10e95095a09c4ed7a7c9783fd0c75dac"
        Me.StartPointPrimitive27.Guid = Nothing
        Me.StartPointPrimitive27.Interaction = Nothing
        ' 
        '  EndPointPrimitive17
        ' 
        Me.EndPointPrimitive17 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.41, 1.75, 0, 0)
        Me.EndPointPrimitive17.Name = "EndPointPrimitive17"
        Me.EndPointPrimitive17.ReferenceToGuid = "10e95095a09c4ed7a7c9783fd0c75dac"
        Me.EndPointPrimitive17.Guid = Nothing
        Me.EndPointPrimitive17.Interaction = Nothing
        ' 
        '  StartPointPrimitive28
        ' 
        Me.StartPointPrimitive28 = New Stimulsoft.Report.Components.StiStartPointPrimitive()

        Me.StartPointPrimitive28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.16, 1.22, 0, 0)
        Me.StartPointPrimitive28.Name = "StartPointPrimitive28"
        Me.StartPointPrimitive28.ReferenceToGuid = "c34da79f7ee74f40955e3391ecd6190b"
        Me.StartPointPrimitive28.Guid = Nothing
        Me.StartPointPrimitive28.Interaction = Nothing
        ' 
        '  EndPointPrimitive18
        ' 
        Me.EndPointPrimitive18 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.17, 1.75, 0, 0)
        Me.EndPointPrimitive18.Name = "EndPointPrimitive18"
        Me.EndPointPrimitive18.ReferenceToGuid = "c34da79f7ee74f40955e3391ecd6190b"
        Me.EndPointPrimitive18.Guid = Nothing
        Me.EndPointPrimitive18.Interaction = Nothing
        ' 
        '  StartPointPrimitive37
        ' 
        Me.StartPointPrimitive37 = New Stimulsoft.Report.Components.StiStartPointPrimitive()

        Me.StartPointPrimitive37.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.5, 1.22, 0, 0)
        Me.StartPointPrimitive37.Name = "StartPointPrimitive37"
        Me.StartPointPrimitive37.ReferenceToGuid = "0f8ca7e421cb40e3b32448c661176410"
        Me.StartPointPrimitive37.Guid = Nothing
        Me.StartPointPrimitive37.Interaction = Nothing
        ' 
        '  EndPointPrimitive20
        ' 
        Me.EndPointPrimitive20 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.51, 1.75, 0, 0)
        Me.EndPointPrimitive20.Name = "EndPointPrimitive20"
        Me.EndPointPrimitive20.ReferenceToGuid = "0f8ca7e421cb40e3b32448c661176410"
        Me.EndPointPrimitive20.Guid = Nothing
        Me.EndPointPrimitive20.Interaction = Nothing
        ' 
        '  StartPointPrimitive45
        ' 
        Me.StartPointPrimitive45 = New Stimulsoft.Report.Components.StiStartPointPrimitive()

        Me.StartPointPrimitive45.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.3, 1.22, 0, 0)
        Me.StartPointPrimitive45.Name = "StartPointPrimitive45"
        Me.StartPointPrimitive45.ReferenceToGuid = "0a9b14fa8cc34a99b732027a53553710"
        Me.StartPointPrimitive45.Guid = Nothing
        Me.StartPointPrimitive45.Interaction = Nothing
        ' 
        '  StartPointPrimitive47
        ' 
        Me.StartPointPrimitive47 = New Stimulsoft.Report.Components.StiStartPointPrimitive()

        Me.StartPointPrimitive47.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.88, 1.22, 0, 0)
        Me.StartPointPrimitive47.Name = "StartPointPrimitive47"
        Me.StartPointPrimitive47.ReferenceToGuid = "32cd19e6a9784504bc34e03a820de194"
        Me.StartPointPrimitive47.Guid = Nothing
        Me.StartPointPrimitive47.Interaction = Nothing
        ' 
        '  EndPointPrimitive23
        ' 
        Me.EndPointPrimitive23 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.89, 1.75, 0, 0)
        Me.EndPointPrimitive23.Name = "EndPointPrimitive23"
        Me.EndPointPrimitive23.ReferenceToGuid = "32cd19e6a9784504bc34e03a820de194"
        Me.EndPointPrimitive23.Guid = Nothing
        Me.EndPointPrimitive23.Interaction = Nothing
        ' 
        '  HorizontalLine1
        ' 
        Me.HorizontalLine1 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()

        Me.HorizontalLine1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.5, 1.46, 2.8, 0.01)
        Me.HorizontalLine1.Color = Color.Black
        Me.HorizontalLine1.Name = "HorizontalLine1"
        Me.HorizontalLine1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, Color.Black)
        Me.HorizontalLine1.Guid = Nothing
        Me.HorizontalLine1.Interaction = Nothing
        Me.HorizontalLine1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, Color.Black)
        ' 
        '  StartPointPrimitive1
        ' 
        Me.StartPointPrimitive1 = New Stimulsoft.Report.Components.StiStartPointPrimitive()

        Me.StartPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.1, 1.46, 0, 0)
        Me.StartPointPrimitive1.Name = "StartPointPrimitive1"
        Me.StartPointPrimitive1.ReferenceToGuid = "a0b6a96e7801426885d7e0060b7cb534"
        Me.StartPointPrimitive1.Guid = Nothing
        Me.StartPointPrimitive1.Interaction = Nothing
        ' 
        '  StartPointPrimitive2
        ' 
        Me.StartPointPrimitive2 = New Stimulsoft.Report.Components.StiStartPointPrimitive()

        Me.StartPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.64, 1.46, 0, 0)
        Me.StartPointPrimitive2.Name = "StartPointPrimitive2"
        Me.StartPointPrimitive2.ReferenceToGuid = "f037d06e663f4981b714175b9a478eab"
        Me.StartPointPrimitive2.Guid = Nothing
        Me.StartPointPrimitive2.Interaction = Nothing
        ' 
        '  StartPointPrimitive4
        ' 
        Me.StartPointPrimitive4 = New Stimulsoft.Report.Components.StiStartPointPrimitive()

        Me.StartPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.83, 1.47, 0, 0)
        Me.StartPointPrimitive4.Name = "StartPointPrimitive4"
        Me.StartPointPrimitive4.ReferenceToGuid = "97dba9a14195449c956f1c1618e1a9eb"
        Me.StartPointPrimitive4.Guid = Nothing
        Me.StartPointPrimitive4.Interaction = Nothing
        ' 
        '  EndPointPrimitive27
        ' 
        Me.EndPointPrimitive27 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, 0.34, 0, 0)
        Me.EndPointPrimitive27.Name = "EndPointPrimitive27"
        Me.EndPointPrimitive27.ReferenceToGuid = "daa0eaab67d4462e93ad7635644a3af2"
        Me.EndPointPrimitive27.Guid = Nothing
        Me.EndPointPrimitive27.Interaction = Nothing
        ' 
        '  EndPointPrimitive36
        ' 
        Me.EndPointPrimitive36 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive36.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, 0.34, 0, 0)
        Me.EndPointPrimitive36.Name = "EndPointPrimitive36"
        Me.EndPointPrimitive36.ReferenceToGuid = "1a5662c3f835424a8daed99bd6fc8b8a"
        Me.EndPointPrimitive36.Guid = Nothing
        Me.EndPointPrimitive36.Interaction = Nothing
        ' 
        '  EndPointPrimitive37
        ' 
        Me.EndPointPrimitive37 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive37.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.9, 0.34, 0, 0)
        Me.EndPointPrimitive37.Name = "EndPointPrimitive37"
        Me.EndPointPrimitive37.ReferenceToGuid = "3b4b112cc8dc4e11aefd3129f6500ead"
        Me.EndPointPrimitive37.Guid = Nothing
        Me.EndPointPrimitive37.Interaction = Nothing
        ' 
        '  EndPointPrimitive45
        ' 
        Me.EndPointPrimitive45 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive45.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 0.34, 0, 0)
        Me.EndPointPrimitive45.Name = "EndPointPrimitive45"
        Me.EndPointPrimitive45.ReferenceToGuid = "03fe4267a048414ebbedf5b619a318cb"
        Me.EndPointPrimitive45.Guid = Nothing
        Me.EndPointPrimitive45.Interaction = Nothing
        ' 
        '  EndPointPrimitive46
        ' 
        Me.EndPointPrimitive46 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive46.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.3, 0.34, 0, 0)
        Me.EndPointPrimitive46.Name = "EndPointPrimitive46"
        Me.EndPointPrimitive46.ReferenceToGuid = "bc5e3490e82a44298f55cdeb0fc1cbdc"
        Me.EndPointPrimitive46.Guid = Nothing
        Me.EndPointPrimitive46.Interaction = Nothing
        ' 
        '  EndPointPrimitive47
        ' 
        Me.EndPointPrimitive47 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive47.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.7, 0.34, 0, 0)
        Me.EndPointPrimitive47.Name = "EndPointPrimitive47"
        Me.EndPointPrimitive47.ReferenceToGuid = "6c9d140590a14b05b7996e3326b24797"
        Me.EndPointPrimitive47.Guid = Nothing
        Me.EndPointPrimitive47.Interaction = Nothing
        ' 
        '  EndPointPrimitive48
        ' 
        Me.EndPointPrimitive48 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive48.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6, 0.34, 0, 0)
        Me.EndPointPrimitive48.Name = "EndPointPrimitive48"
        Me.EndPointPrimitive48.ReferenceToGuid = "3cf2c1ddc5324c2087cbf96a98246562"
        Me.EndPointPrimitive48.Guid = Nothing
        Me.EndPointPrimitive48.Interaction = Nothing
        ' 
        '  EndPointPrimitive49
        ' 
        Me.EndPointPrimitive49 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive49.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.7, 0.34, 0, 0)
        Me.EndPointPrimitive49.Name = "EndPointPrimitive49"
        Me.EndPointPrimitive49.ReferenceToGuid = "3b823008d36a4e048491e73a76024a8c"
        Me.EndPointPrimitive49.Guid = Nothing
        Me.EndPointPrimitive49.Interaction = Nothing
        ' 
        '  EndPointPrimitive50
        ' 
        Me.EndPointPrimitive50 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive50.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.5, 0.34, 0, 0)
        Me.EndPointPrimitive50.Name = "EndPointPrimitive50"
        Me.EndPointPrimitive50.ReferenceToGuid = "bfbc6755fbcf49e385317a4dec6ba0ff"
        Me.EndPointPrimitive50.Guid = Nothing
        Me.EndPointPrimitive50.Interaction = Nothing
        ' 
        '  HorizontalLine15
        ' 
        Me.HorizontalLine15 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()

        Me.HorizontalLine15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 1.75, 7.27, 0.01)
        Me.HorizontalLine15.Color = Color.Black
        Me.HorizontalLine15.Guid = "f76607841a6247a8987cda60aa85f464"
        Me.HorizontalLine15.Name = "HorizontalLine15"
        Me.HorizontalLine15.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, Color.Black)
        Me.HorizontalLine15.Interaction = Nothing
        Me.HorizontalLine15.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, Color.Black)
        ' 
        '  EndPointPrimitive21
        ' 
        Me.EndPointPrimitive21 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.31, 1.75, 0, 0)
        Me.EndPointPrimitive21.Name = "EndPointPrimitive21"
        Me.EndPointPrimitive21.ReferenceToGuid = "0a9b14fa8cc34a99b732027a53553710"
        Me.EndPointPrimitive21.Guid = Nothing
        Me.EndPointPrimitive21.Interaction = Nothing
        ' 
        '  EndPointPrimitive1
        ' 
        Me.EndPointPrimitive1 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.1, 1.74, 0, 0)
        Me.EndPointPrimitive1.Name = "EndPointPrimitive1"
        Me.EndPointPrimitive1.ReferenceToGuid = "a0b6a96e7801426885d7e0060b7cb534"
        Me.EndPointPrimitive1.Guid = Nothing
        Me.EndPointPrimitive1.Interaction = Nothing
        ' 
        '  EndPointPrimitive2
        ' 
        Me.EndPointPrimitive2 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.65, 1.74, 0, 0)
        Me.EndPointPrimitive2.Name = "EndPointPrimitive2"
        Me.EndPointPrimitive2.ReferenceToGuid = "f037d06e663f4981b714175b9a478eab"
        Me.EndPointPrimitive2.Guid = Nothing
        Me.EndPointPrimitive2.Interaction = Nothing
        ' 
        '  EndPointPrimitive4
        ' 
        Me.EndPointPrimitive4 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.84, 1.75, 0, 0)
        Me.EndPointPrimitive4.Name = "EndPointPrimitive4"
        Me.EndPointPrimitive4.ReferenceToGuid = "97dba9a14195449c956f1c1618e1a9eb"
        Me.EndPointPrimitive4.Guid = Nothing
        Me.EndPointPrimitive4.Interaction = Nothing
        ' 
        '  StartPointPrimitive6
        ' 
        Me.StartPointPrimitive6 = New Stimulsoft.Report.Components.StiStartPointPrimitive()

        Me.StartPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.09, 1.22, 0, 0)
        Me.StartPointPrimitive6.Name = "StartPointPrimitive6"
        Me.StartPointPrimitive6.ReferenceToGuid = "9011fa28bf434a0d87924897befc56a7"
        Me.StartPointPrimitive6.Guid = Nothing
        Me.StartPointPrimitive6.Interaction = Nothing
        ' 
        '  EndPointPrimitive6
        ' 
        Me.EndPointPrimitive6 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.09, 1.76, 0, 0)
        Me.EndPointPrimitive6.Name = "EndPointPrimitive6"
        Me.EndPointPrimitive6.ReferenceToGuid = "9011fa28bf434a0d87924897befc56a7"
        Me.EndPointPrimitive6.Guid = Nothing
        Me.EndPointPrimitive6.Interaction = Nothing
        ' 
        '  StartPointPrimitive14
        ' 
        Me.StartPointPrimitive14 = New Stimulsoft.Report.Components.StiStartPointPrimitive()

        Me.StartPointPrimitive14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.37, 1.22, 0, 0)
        Me.StartPointPrimitive14.Name = "StartPointPrimitive14"
        Me.StartPointPrimitive14.ReferenceToGuid = "a032c3d723ab46749a39b588728b2c62"
        Me.StartPointPrimitive14.Guid = Nothing
        Me.StartPointPrimitive14.Interaction = Nothing
        ' 
        '  EndPointPrimitive14
        ' 
        Me.EndPointPrimitive14 = New Stimulsoft.Report.Components.StiEndPointPrimitive()

        Me.EndPointPrimitive14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.37, 1.74, 0, 0)
        Me.EndPointPrimitive14.Name = "EndPointPrimitive14"
        Me.EndPointPrimitive14.ReferenceToGuid = "a032c3d723ab46749a39b588728b2c62"
        Me.EndPointPrimitive14.Guid = Nothing
        Me.EndPointPrimitive14.Interaction = Nothing
        Me.GroupHeader1.Interaction = Nothing
        AddHandler Me.GroupHeader1.BeforePrint, New System.EventHandler(AddressOf Me.GroupHeader1_BeforePrint)
        ' 
        '  Data1
        ' 
        Me.Data1 = New Stimulsoft.Report.Components.StiDataBand()

        Me.Data1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 2.7, 7.79, 0.2)
        Me.Data1.DataSourceName = "wtbl"
        Me.Data1.Name = "Data1"
        Me.Data1.Sort = New String() {"ASC", "POZ"}
        Me.Data1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Black))
        Me.Data1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(Color.Transparent)
        Me.Data1.BusinessObjectGuid = Nothing
        Me.InitializeComponent2()
    End Sub
#End Region 'Stimulsoft Reports Designer generated code - do not modify

End Class
