Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports System.CodeDom.Compiler

Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports System.Drawing.Printing
Imports Stimulsoft.Report.Export
Imports Stimulsoft.Report.Events
Imports System.Data.OleDb
Imports System.Data
Partial Class Report
    Inherits Stimulsoft.Report.StiReport

    Private Sub InitializeComponent()
        Me.wtbl = New Report.wtblDataSource
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_lunaRO", "var_lunaRO", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_an", "var_an", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_densoc", "var_densoc", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_cf", "var_cf", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_perioada", "var_perioada", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_titlu", "var_titlu", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "w_dataOra", "w_dataOra", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_Denlucrare", "var_Denlucrare", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "val_lblDenLuc", "val_lblDenLuc", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_CNP", "var_CNP", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_per", "var_per", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "varGestiune", "varGestiune", "", GetType(String), "", False, False, False))
        Me.NeedsCompiling = False
        Me.Text13_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text15_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.var_lunaRO = ""
        Me.var_an = ""
        Me.var_densoc = ""
        Me.var_cf = ""
        Me.var_perioada = ""
        Me.var_titlu = ""
        Me.w_dataOra = ""
        Me.var_Denlucrare = ""
        Me.val_lblDenLuc = ""
        Me.var_CNP = ""
        Me.var_per = ""
        Me.varGestiune = ""
        Me.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2
        Me.PreviewSettings = 30281823
        Me.ReferencedAssemblies = New String(7) {"System.Dll", "System.Drawing.Dll", "System.Windows.Forms.Dll", "System.Data.Dll", "System.Xml.Dll", "Stimulsoft.Controls.Dll", "Stimulsoft.Base.Dll", "Stimulsoft.Report.Dll"}
        Me.ReportAlias = "Report"
        Me.ReportChanged = New Date(2019, 9, 16, 11, 30, 11, 759)
        Me.ReportCreated = New Date(2009, 1, 31, 9, 28, 50, 0)
        Me.ReportFile = "D:\b_teh\gestiune_app\reports\consum_per.mrt"
        Me.ReportGuid = "60b4dbfe86f940eb9ce688b85a0bf3bc"
        Me.ReportName = "Report"
        Me.ReportUnit = Stimulsoft.Report.StiReportUnitType.Inches
        Me.ReportVersion = "2011.1.904"
        Me.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.VB
        '
        'Page1
        '
        Me.Page1 = New Stimulsoft.Report.Components.StiPage
        Me.Page1.Guid = "f88faf43fbe04996a8f84dafa3105971"
        Me.Page1.Name = "Page1"
        Me.Page1.PageHeight = 11.69
        Me.Page1.PageWidth = 8.27
        Me.Page1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 2.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Page1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'PageHeader1
        '
        Me.PageHeader1 = New Stimulsoft.Report.Components.StiPageHeaderBand
        Me.PageHeader1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 0.15, 7.79, 1.54)
        Me.PageHeader1.Name = "PageHeader1"
        Me.PageHeader1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.PageHeader1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text46
        '
        Me.Text46 = New Stimulsoft.Report.Components.StiText
        Me.Text46.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.07, 0.01, 2.65, 0.21)
        Me.Text46.Guid = "777d5afbdfff4a18a783ee803cc8e950"
        Me.Text46.Name = "Text46"
        AddHandler Me.Text46.GetValue, AddressOf Text46__GetValue
        Me.Text46.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text46.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text46.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text46.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Text46.Interaction = Nothing
        Me.Text46.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text46.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text46.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text14
        '
        Me.Text14 = New Stimulsoft.Report.Components.StiText
        Me.Text14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 0.79, 0.62, 0.2)
        Me.Text14.Guid = "0018ab1badb340b8b3859e7d25b4feab"
        Me.Text14.Name = "Text14"
        AddHandler Me.Text14.GetValue, AddressOf Text14__GetValue
        Me.Text14.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text14.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text14.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text14.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text14.Interaction = Nothing
        Me.Text14.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text14.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text14.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text19
        '
        Me.Text19 = New Stimulsoft.Report.Components.StiText
        Me.Text19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.66, 0.79, 3.5, 0.2)
        Me.Text19.Guid = "ebf1d0c052444c9f92714641c7ee0fe3"
        Me.Text19.Name = "Text19"
        AddHandler Me.Text19.GetValue, AddressOf Text19__GetValue
        Me.Text19.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text19.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text19.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text19.Interaction = Nothing
        Me.Text19.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text19.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text19.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text4
        '
        Me.Text4 = New Stimulsoft.Report.Components.StiText
        Me.Text4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.81, 0.62, 1.5, 0.21)
        Me.Text4.Guid = "97f799429d0a4f709ee3279540fa6533"
        Me.Text4.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text4.Name = "Text4"
        AddHandler Me.Text4.GetValue, AddressOf Text4__GetValue
        Me.Text4.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text4.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text4.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text4.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text4.Interaction = Nothing
        Me.Text4.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text4.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text4.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text9
        '
        Me.Text9 = New Stimulsoft.Report.Components.StiText
        Me.Text9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.34, 0.63, 2.39, 0.17)
        Me.Text9.Guid = "9d4a1bc7da004858b06bb1bb1281203b"
        Me.Text9.Name = "Text9"
        AddHandler Me.Text9.GetValue, AddressOf Text9__GetValue
        Me.Text9.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text9.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text9.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text9.Interaction = Nothing
        Me.Text9.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text9.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text9.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text9.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text40
        '
        Me.Text40 = New Stimulsoft.Report.Components.StiText
        Me.Text40.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.34, 0.81, 2.08, 0.17)
        Me.Text40.Guid = "e335e9e8408f4e6fa2c6553b75209460"
        Me.Text40.Name = "Text40"
        AddHandler Me.Text40.GetValue, AddressOf Text40__GetValue
        Me.Text40.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text40.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text40.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text40.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text40.Interaction = Nothing
        Me.Text40.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text40.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text40.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text40.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text10
        '
        Me.Text10 = New Stimulsoft.Report.Components.StiText
        Me.Text10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.34, 0.28, 2.1, 0.21)
        Me.Text10.Name = "Text10"
        AddHandler Me.Text10.GetValue, AddressOf Text10__GetValue
        Me.Text10.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text10.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text10.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text10.Guid = Nothing
        Me.Text10.Interaction = Nothing
        Me.Text10.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text10.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text10.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text11
        '
        Me.Text11 = New Stimulsoft.Report.Components.StiText
        Me.Text11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 1.02, 0.3, 0.21)
        Me.Text11.Guid = "ec68da6afdeb4d82831dc7f09fc8925e"
        Me.Text11.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text11.Name = "Text11"
        AddHandler Me.Text11.GetValue, AddressOf Text11__GetValue
        Me.Text11.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text11.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text11.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text11.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text11.Interaction = Nothing
        Me.Text11.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text11.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text11.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text17
        '
        Me.Text17 = New Stimulsoft.Report.Components.StiText
        Me.Text17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 1.23, 0.3, 0.3)
        Me.Text17.Guid = "4a7a2ad72071419f88983e207b502639"
        Me.Text17.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text17.Name = "Text17"
        AddHandler Me.Text17.GetValue, AddressOf Text17__GetValue
        Me.Text17.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text17.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text17.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text17.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text17.Interaction = Nothing
        Me.Text17.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text17.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text17.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text20
        '
        Me.Text20 = New Stimulsoft.Report.Components.StiText
        Me.Text20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.29, 1.02, 2.3, 0.21)
        Me.Text20.Guid = "06a20fd4b6fb41368bd4efe8226a4983"
        Me.Text20.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text20.Name = "Text20"
        AddHandler Me.Text20.GetValue, AddressOf Text20__GetValue
        Me.Text20.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text20.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text20.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text20.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text20.Interaction = Nothing
        Me.Text20.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text20.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text20.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text24
        '
        Me.Text24 = New Stimulsoft.Report.Components.StiText
        Me.Text24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.7, 1.1, 0.72, 0.39)
        Me.Text24.Guid = "c130ba5bdd9b44b395f9b67d9463f6f8"
        Me.Text24.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text24.Name = "Text24"
        AddHandler Me.Text24.GetValue, AddressOf Text24__GetValue
        Me.Text24.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text24.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text24.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text24.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text24.Interaction = Nothing
        Me.Text24.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text24.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text24.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text25
        '
        Me.Text25 = New Stimulsoft.Report.Components.StiText
        Me.Text25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.4, 1.02, 0.89, 0.21)
        Me.Text25.Guid = "590740cd0a42412383bd4d9d70a29bdb"
        Me.Text25.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text25.Name = "Text25"
        AddHandler Me.Text25.GetValue, AddressOf Text25__GetValue
        Me.Text25.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text25.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text25.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text25.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text25.Interaction = Nothing
        Me.Text25.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text25.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text25.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text27
        '
        Me.Text27 = New Stimulsoft.Report.Components.StiText
        Me.Text27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.42, 1.11, 0.43, 0.36)
        Me.Text27.Guid = "a0a0a8180c6b4c3e8b89c68814d472fe"
        Me.Text27.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text27.Name = "Text27"
        AddHandler Me.Text27.GetValue, AddressOf Text27__GetValue
        Me.Text27.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text27.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text27.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text27.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text27.Interaction = Nothing
        Me.Text27.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text27.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text27.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text29
        '
        Me.Text29 = New Stimulsoft.Report.Components.StiText
        Me.Text29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.94, 1.1, 0.74, 0.43)
        Me.Text29.Guid = "04813609236b4318b32c4c58247818bc"
        Me.Text29.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text29.Name = "Text29"
        AddHandler Me.Text29.GetValue, AddressOf Text29__GetValue
        Me.Text29.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text29.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text29.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text29.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text29.Interaction = Nothing
        Me.Text29.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text29.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text29.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text30
        '
        Me.Text30 = New Stimulsoft.Report.Components.StiText
        Me.Text30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.71, 1.11, 0.82, 0.36)
        Me.Text30.Guid = "c32a18d1c9bf48b09a4fbe39bad8bec1"
        Me.Text30.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text30.Name = "Text30"
        AddHandler Me.Text30.GetValue, AddressOf Text30__GetValue
        Me.Text30.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text30.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text30.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text30.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text30.Interaction = Nothing
        Me.Text30.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text30.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text30.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text28
        '
        Me.Text28 = New Stimulsoft.Report.Components.StiText
        Me.Text28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.69, 1.11, 0.87, 0.2)
        Me.Text28.Guid = "4775b8fddb724ca8a96e8a5b8a12ae64"
        Me.Text28.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text28.Name = "Text28"
        AddHandler Me.Text28.GetValue, AddressOf Text28__GetValue
        Me.Text28.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text28.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text28.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text28.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text28.Interaction = Nothing
        Me.Text28.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text28.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text28.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text8
        '
        Me.Text8 = New Stimulsoft.Report.Components.StiText
        Me.Text8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.52, 0.28, 2.78, 0.21)
        Me.Text8.Guid = "a21a51a771af46bc8297f426415c6fd0"
        Me.Text8.Name = "Text8"
        AddHandler Me.Text8.GetValue, AddressOf Text8__GetValue
        Me.Text8.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text8.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text8.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text8.Interaction = Nothing
        Me.Text8.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text8.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text8.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'HorizontalLine15
        '
        Me.HorizontalLine15 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLine15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 1.53, 7.46, 0.01)
        Me.HorizontalLine15.Color = System.Drawing.Color.Black
        Me.HorizontalLine15.Guid = "cde164909bc1475498ded370286f8115"
        Me.HorizontalLine15.Name = "HorizontalLine15"
        Me.HorizontalLine15.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine15.Interaction = Nothing
        Me.HorizontalLine15.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLine9
        '
        Me.HorizontalLine9 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLine9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 1.02, 5.29, 0.01)
        Me.HorizontalLine9.Color = System.Drawing.Color.Black
        Me.HorizontalLine9.Guid = "d30c8d0b99db4927802e5d0285494894"
        Me.HorizontalLine9.Name = "HorizontalLine9"
        Me.HorizontalLine9.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine9.Interaction = Nothing
        Me.HorizontalLine9.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLine14
        '
        Me.HorizontalLine14 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLine14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.39, 1.02, 2.17, 0.01)
        Me.HorizontalLine14.Color = System.Drawing.Color.Black
        Me.HorizontalLine14.Guid = "6fa51d8fae5b4bb0a4353cf221fa8315"
        Me.HorizontalLine14.Name = "HorizontalLine14"
        Me.HorizontalLine14.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine14.Interaction = Nothing
        Me.HorizontalLine14.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive1
        '
        Me.StartPointPrimitive1 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 1.02, 0.0, 0.0)
        Me.StartPointPrimitive1.Name = "StartPointPrimitive1"
        Me.StartPointPrimitive1.ReferenceToGuid = "936ff0b0f0fd48858394f5f3534768f6"
        Me.StartPointPrimitive1.Guid = Nothing
        Me.StartPointPrimitive1.Interaction = Nothing
        '
        'EndPointPrimitive1
        '
        Me.EndPointPrimitive1 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.11, 1.53, 0.0, 0.0)
        Me.EndPointPrimitive1.Name = "EndPointPrimitive1"
        Me.EndPointPrimitive1.ReferenceToGuid = "936ff0b0f0fd48858394f5f3534768f6"
        Me.EndPointPrimitive1.Guid = Nothing
        Me.EndPointPrimitive1.Interaction = Nothing
        '
        'StartPointPrimitive2
        '
        Me.StartPointPrimitive2 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.41, 1.02, 0.0, 0.0)
        Me.StartPointPrimitive2.Name = "StartPointPrimitive2"
        Me.StartPointPrimitive2.ReferenceToGuid = "cc4ca444685646ef98c60651173e04e7"
        Me.StartPointPrimitive2.Guid = Nothing
        Me.StartPointPrimitive2.Interaction = Nothing
        '
        'EndPointPrimitive2
        '
        Me.EndPointPrimitive2 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.42, 1.53, 0.0, 0.0)
        Me.EndPointPrimitive2.Name = "EndPointPrimitive2"
        Me.EndPointPrimitive2.ReferenceToGuid = "cc4ca444685646ef98c60651173e04e7"
        Me.EndPointPrimitive2.Guid = Nothing
        Me.EndPointPrimitive2.Interaction = Nothing
        '
        'StartPointPrimitive3
        '
        Me.StartPointPrimitive3 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.7, 1.02, 0.0, 0.0)
        Me.StartPointPrimitive3.Name = "StartPointPrimitive3"
        Me.StartPointPrimitive3.ReferenceToGuid = "a8c2a081600142a6b941cd985bd47079"
        Me.StartPointPrimitive3.Guid = Nothing
        Me.StartPointPrimitive3.Interaction = Nothing
        '
        'EndPointPrimitive3
        '
        Me.EndPointPrimitive3 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.71, 1.53, 0.0, 0.0)
        Me.EndPointPrimitive3.Name = "EndPointPrimitive3"
        Me.EndPointPrimitive3.ReferenceToGuid = "a8c2a081600142a6b941cd985bd47079"
        Me.EndPointPrimitive3.Guid = Nothing
        Me.EndPointPrimitive3.Interaction = Nothing
        '
        'StartPointPrimitive4
        '
        Me.StartPointPrimitive4 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.42, 1.02, 0.0, 0.0)
        Me.StartPointPrimitive4.Name = "StartPointPrimitive4"
        Me.StartPointPrimitive4.ReferenceToGuid = "96940b659429438c8a5687269deec400"
        Me.StartPointPrimitive4.Guid = Nothing
        Me.StartPointPrimitive4.Interaction = Nothing
        '
        'EndPointPrimitive4
        '
        Me.EndPointPrimitive4 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.43, 1.53, 0.0, 0.0)
        Me.EndPointPrimitive4.Name = "EndPointPrimitive4"
        Me.EndPointPrimitive4.ReferenceToGuid = "96940b659429438c8a5687269deec400"
        Me.EndPointPrimitive4.Guid = Nothing
        Me.EndPointPrimitive4.Interaction = Nothing
        '
        'StartPointPrimitive5
        '
        Me.StartPointPrimitive5 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.59, 1.02, 0.0, 0.0)
        Me.StartPointPrimitive5.Name = "StartPointPrimitive5"
        Me.StartPointPrimitive5.ReferenceToGuid = "feaade9c41ef4f0d948a49f266b6a290"
        Me.StartPointPrimitive5.Guid = Nothing
        Me.StartPointPrimitive5.Interaction = Nothing
        '
        'EndPointPrimitive5
        '
        Me.EndPointPrimitive5 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.6, 1.53, 0.0, 0.0)
        Me.EndPointPrimitive5.Name = "EndPointPrimitive5"
        Me.EndPointPrimitive5.ReferenceToGuid = "feaade9c41ef4f0d948a49f266b6a290"
        Me.EndPointPrimitive5.Guid = Nothing
        Me.EndPointPrimitive5.Interaction = Nothing
        '
        'StartPointPrimitive6
        '
        Me.StartPointPrimitive6 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.94, 1.02, 0.0, 0.0)
        Me.StartPointPrimitive6.Name = "StartPointPrimitive6"
        Me.StartPointPrimitive6.ReferenceToGuid = "cc9c35e32dcf4486ab74e12a315044d7"
        Me.StartPointPrimitive6.Guid = Nothing
        Me.StartPointPrimitive6.Interaction = Nothing
        '
        'EndPointPrimitive6
        '
        Me.EndPointPrimitive6 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.95, 1.53, 0.0, 0.0)
        Me.EndPointPrimitive6.Name = "EndPointPrimitive6"
        Me.EndPointPrimitive6.ReferenceToGuid = "cc9c35e32dcf4486ab74e12a315044d7"
        Me.EndPointPrimitive6.Guid = Nothing
        Me.EndPointPrimitive6.Interaction = Nothing
        '
        'StartPointPrimitive7
        '
        Me.StartPointPrimitive7 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.68, 1.02, 0.0, 0.0)
        Me.StartPointPrimitive7.Name = "StartPointPrimitive7"
        Me.StartPointPrimitive7.ReferenceToGuid = "39ce2992170943bba2db804dba20e593"
        Me.StartPointPrimitive7.Guid = Nothing
        Me.StartPointPrimitive7.Interaction = Nothing
        '
        'EndPointPrimitive7
        '
        Me.EndPointPrimitive7 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.69, 1.53, 0.0, 0.0)
        Me.EndPointPrimitive7.Name = "EndPointPrimitive7"
        Me.EndPointPrimitive7.ReferenceToGuid = "39ce2992170943bba2db804dba20e593"
        Me.EndPointPrimitive7.Guid = Nothing
        Me.EndPointPrimitive7.Interaction = Nothing
        '
        'StartPointPrimitive8
        '
        Me.StartPointPrimitive8 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.56, 1.02, 0.0, 0.0)
        Me.StartPointPrimitive8.Name = "StartPointPrimitive8"
        Me.StartPointPrimitive8.ReferenceToGuid = "2bdbcfabf1d142069fa2f9362a4a1ff6"
        Me.StartPointPrimitive8.Guid = Nothing
        Me.StartPointPrimitive8.Interaction = Nothing
        '
        'EndPointPrimitive8
        '
        Me.EndPointPrimitive8 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.57, 1.53, 0.0, 0.0)
        Me.EndPointPrimitive8.Name = "EndPointPrimitive8"
        Me.EndPointPrimitive8.ReferenceToGuid = "2bdbcfabf1d142069fa2f9362a4a1ff6"
        Me.EndPointPrimitive8.Guid = Nothing
        Me.EndPointPrimitive8.Interaction = Nothing
        Me.PageHeader1.Guid = Nothing
        Me.PageHeader1.Interaction = Nothing
        '
        'PageFooter1
        '
        Me.PageFooter1 = New Stimulsoft.Report.Components.StiPageFooterBand
        Me.PageFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 10.99, 7.79, 0.3)
        Me.PageFooter1.Name = "PageFooter1"
        Me.PageFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.PageFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text50
        '
        Me.Text50 = New Stimulsoft.Report.Components.StiText
        Me.Text50.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 0.02, 2.05, 0.19)
        Me.Text50.Guid = "a1525e3b8b5447fd925b3b1d44b0d49a"
        Me.Text50.Name = "Text50"
        AddHandler Me.Text50.GetValue, AddressOf Text50__GetValue
        Me.Text50.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text50.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text50.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text50.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Text50.Interaction = Nothing
        Me.Text50.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text50.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text50.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text51
        '
        Me.Text51 = New Stimulsoft.Report.Components.StiText
        Me.Text51.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.99, 0.01, 1.96, 0.2)
        Me.Text51.Guid = "88616eeaec5749d7b90562606a1920eb"
        Me.Text51.Name = "Text51"
        AddHandler Me.Text51.GetValue, AddressOf Text51__GetValue
        Me.Text51.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text51.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text51.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text51.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Text51.Interaction = Nothing
        Me.Text51.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text51.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text51.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.PageFooter1.Guid = Nothing
        Me.PageFooter1.Interaction = Nothing
        '
        'GroupHeader1
        '
        Me.GroupHeader1 = New Stimulsoft.Report.Components.StiGroupHeaderBand
        Me.GroupHeader1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 1.99, 7.79, 0.16)
        AddHandler Me.GroupHeader1.GetValue, AddressOf GroupHeader1__GetValue
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupHeader1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text5
        '
        Me.Text5 = New Stimulsoft.Report.Components.StiText
        Me.Text5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.16, -0.01, 0.85, 0.2)
        Me.Text5.Guid = "29bb3db24d6d494097293003e57929de"
        Me.Text5.Name = "Text5"
        AddHandler Me.Text5.GetValue, AddressOf Text5__GetValue
        Me.Text5.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text5.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text5.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text5.Interaction = Nothing
        Me.Text5.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text5.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text5.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("dd/MM/yyyy", " ")
        Me.Text5.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'EndPointPrimitive10
        '
        Me.EndPointPrimitive10 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 0.16, 0.0, 0.0)
        Me.EndPointPrimitive10.Name = "EndPointPrimitive10"
        Me.EndPointPrimitive10.ReferenceToGuid = "f0b1a7249efe422395511a2031f0daa9"
        Me.EndPointPrimitive10.Guid = Nothing
        Me.EndPointPrimitive10.Interaction = Nothing
        '
        'EndPointPrimitive12
        '
        Me.EndPointPrimitive12 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.56, 0.16, 0.0, 0.0)
        Me.EndPointPrimitive12.Name = "EndPointPrimitive12"
        Me.EndPointPrimitive12.ReferenceToGuid = "8b760d7d8c884625b0ae212a9d623da0"
        Me.EndPointPrimitive12.Guid = Nothing
        Me.EndPointPrimitive12.Interaction = Nothing
        '
        'StartPointPrimitive12
        '
        Me.StartPointPrimitive12 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.56, 0.01, 0.0, 0.0)
        Me.StartPointPrimitive12.Name = "StartPointPrimitive12"
        Me.StartPointPrimitive12.ReferenceToGuid = "8b760d7d8c884625b0ae212a9d623da0"
        Me.StartPointPrimitive12.Guid = Nothing
        Me.StartPointPrimitive12.Interaction = Nothing
        '
        'StartPointPrimitive10
        '
        Me.StartPointPrimitive10 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 0.01, 0.0, 0.0)
        Me.StartPointPrimitive10.Name = "StartPointPrimitive10"
        Me.StartPointPrimitive10.ReferenceToGuid = "f0b1a7249efe422395511a2031f0daa9"
        Me.StartPointPrimitive10.Guid = Nothing
        Me.StartPointPrimitive10.Interaction = Nothing
        Me.GroupHeader1.Guid = Nothing
        Me.GroupHeader1.Interaction = Nothing
        '
        'Data1
        '
        Me.Data1 = New Stimulsoft.Report.Components.StiDataBand
        Me.Data1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 2.45, 7.79, 0.2)
        Me.Data1.DataSourceName = "wtbl"
        Me.Data1.Name = "Data1"
        Me.Data1.Sort = New String() {"ASC", "POZ"}
        Me.Data1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Data1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Data1.BusinessObjectGuid = Nothing
        '
        'Panel2
        '
        Me.Panel2 = New Stimulsoft.Report.Components.StiPanel
        Me.Panel2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, -0.08, 0.36, 0.28)
        Me.Panel2.Guid = "f7a1c414dd064428adb83084210f509f"
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Left, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Panel2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text1
        '
        Me.Text1 = New Stimulsoft.Report.Components.StiText
        Me.Text1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.02, 0.1, 0.3, 0.2)
        Me.Text1.Name = "Text1"
        AddHandler Me.Text1.GetValue, AddressOf Text1__GetValue
        Me.Text1.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text1.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text1.Guid = Nothing
        Me.Text1.Interaction = Nothing
        Me.Text1.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text1.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text1.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text31
        '
        Me.Text31 = New Stimulsoft.Report.Components.StiText
        Me.Text31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.32, 0.11, 0.66, 0.2)
        Me.Text31.Guid = "c056001b21774b7eb355512be7be48e6"
        Me.Text31.Name = "Text31"
        AddHandler Me.Text31.GetValue, AddressOf Text31__GetValue
        Me.Text31.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text31.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text31.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text31.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text31.Interaction = Nothing
        Me.Text31.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text31.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text31.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Panel2.Interaction = Nothing
        '
        'Text18
        '
        Me.Text18 = New Stimulsoft.Report.Components.StiText
        Me.Text18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.76, 0.0, 0.58, 0.2)
        Me.Text18.Guid = "f0a1c73534d44af08020d8d39d2c0c38"
        Me.Text18.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text18.Name = "Text18"
        AddHandler Me.Text18.GetValue, AddressOf Text18__GetValue
        Me.Text18.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text18.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text18.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text18.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text18.Interaction = Nothing
        Me.Text18.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text18.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text18.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 3, ",", 3, True, False, " ")
        Me.Text18.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text33
        '
        Me.Text33 = New Stimulsoft.Report.Components.StiText
        Me.Text33.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.5, 0.0, 0.44, 0.2)
        Me.Text33.Guid = "c144208797ae4dc7a00323d41e8f1e6b"
        Me.Text33.Name = "Text33"
        AddHandler Me.Text33.GetValue, AddressOf Text33__GetValue
        Me.Text33.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text33.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text33.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text33.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text33.Interaction = Nothing
        Me.Text33.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text33.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text33.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text34
        '
        Me.Text34 = New Stimulsoft.Report.Components.StiText
        Me.Text34.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.02, 0.0, 0.62, 0.2)
        Me.Text34.Guid = "9f6c5ba301af49d28ef9d0dc5fb6ad77"
        Me.Text34.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text34.Name = "Text34"
        AddHandler Me.Text34.GetValue, AddressOf Text34__GetValue
        Me.Text34.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text34.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text34.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text34.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text34.Interaction = Nothing
        Me.Text34.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text34.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text34.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text34.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Panel1
        '
        Me.Panel1 = New Stimulsoft.Report.Components.StiPanel
        Me.Panel1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.2, -0.08, 0.36, 0.28)
        Me.Panel1.Guid = "68156f44e96a44b088cc2bf425b51659"
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Right, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Panel1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Panel1.Interaction = Nothing
        '
        'Text35
        '
        Me.Text35 = New Stimulsoft.Report.Components.StiText
        Me.Text35.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.75, 0.01, 0.8, 0.2)
        Me.Text35.Guid = "039e40c49cb04b2b993d4e10a558963a"
        Me.Text35.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text35.Name = "Text35"
        AddHandler Me.Text35.GetValue, AddressOf Text35__GetValue
        Me.Text35.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text35.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text35.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text35.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text35.Interaction = Nothing
        Me.Text35.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text35.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text35.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text35.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text12
        '
        Me.Text12 = New Stimulsoft.Report.Components.StiText
        Me.Text12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.12, 0.01, 2.6, 0.2)
        Me.Text12.Guid = "df9668f129334063aa0c4e93573f8057"
        Me.Text12.Name = "Text12"
        AddHandler Me.Text12.GetValue, AddressOf Text12__GetValue
        Me.Text12.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text12.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text12.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text12.Interaction = Nothing
        Me.Text12.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text12.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text12.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text26
        '
        Me.Text26 = New Stimulsoft.Report.Components.StiText
        Me.Text26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.84, 0.0, 0.66, 0.2)
        Me.Text26.Guid = "24361d3ae100429fb0275a736694d464"
        Me.Text26.Name = "Text26"
        AddHandler Me.Text26.GetValue, AddressOf Text26__GetValue
        Me.Text26.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text26.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text26.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text26.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text26.Interaction = Nothing
        Me.Text26.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text26.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text26.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text26.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Data1.DataRelationName = Nothing
        Me.Data1.Guid = Nothing
        Me.Data1.Interaction = Nothing
        Me.Data1.MasterComponent = Nothing
        '
        'GroupFooter1
        '
        Me.GroupFooter1 = New Stimulsoft.Report.Components.StiGroupFooterBand
        Me.GroupFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 2.95, 7.79, 0.25)
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text6
        '
        Me.Text6 = New Stimulsoft.Report.Components.StiText
        Me.Text6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.66, 0.03, 0.85, 0.2)
        Me.Text6.Guid = "73642684463947e7827e4be4d6651e75"
        Me.Text6.Name = "Text6"
        AddHandler Me.Text6.GetValue, AddressOf Text6__GetValue
        Me.Text6.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text6.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text6.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text6.Interaction = Nothing
        Me.Text6.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text6.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text6.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("dd/MM/yyyy", " ")
        Me.Text6.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text7
        '
        Me.Text7 = New Stimulsoft.Report.Components.StiText
        Me.Text7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.17, 0.03, 0.44, 0.21)
        Me.Text7.Guid = "6c280a8f47a04b12a2ae2e02a70cbe78"
        Me.Text7.Name = "Text7"
        AddHandler Me.Text7.GetValue, AddressOf Text7__GetValue
        Me.Text7.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text7.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text7.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7.Interaction = Nothing
        Me.Text7.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text7.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text7.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text15
        '
        Me.Text15 = New Stimulsoft.Report.Components.StiText
        Me.Text15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.72, 0.03, 0.82, 0.2)
        Me.Text15.Guid = "e7934a79c20c4c778701767c83186148"
        Me.Text15.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text15.Name = "Text15"
        AddHandler Me.Text15.GetValue, AddressOf Text15__GetValue
        Me.Text15.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text15.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text15.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text15.Interaction = Nothing
        Me.Text15.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text15.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text15.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text15.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'EndPointPrimitive9
        '
        Me.EndPointPrimitive9 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 0.24, 0.0, 0.0)
        Me.EndPointPrimitive9.Name = "EndPointPrimitive9"
        Me.EndPointPrimitive9.ReferenceToGuid = "aadc182abd5449d7a201214408fa34b2"
        Me.EndPointPrimitive9.Guid = Nothing
        Me.EndPointPrimitive9.Interaction = Nothing
        '
        'HorizontalLine2
        '
        Me.HorizontalLine2 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLine2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.11, 0.02, 7.45, 0.01)
        Me.HorizontalLine2.Color = System.Drawing.Color.Black
        Me.HorizontalLine2.Guid = "9859b7e2c0724caf995313998d6ca3bf"
        Me.HorizontalLine2.Name = "HorizontalLine2"
        Me.HorizontalLine2.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLine2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine2.Interaction = Nothing
        Me.HorizontalLine2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'EndPointPrimitive11
        '
        Me.EndPointPrimitive11 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.56, 0.25, 0.0, 0.0)
        Me.EndPointPrimitive11.Name = "EndPointPrimitive11"
        Me.EndPointPrimitive11.ReferenceToGuid = "5cfc8810ca6b4c368b95e75d1591c4c7"
        Me.EndPointPrimitive11.Guid = Nothing
        Me.EndPointPrimitive11.Interaction = Nothing
        '
        'StartPointPrimitive9
        '
        Me.StartPointPrimitive9 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 0.0, 0.0, 0.0)
        Me.StartPointPrimitive9.Name = "StartPointPrimitive9"
        Me.StartPointPrimitive9.ReferenceToGuid = "aadc182abd5449d7a201214408fa34b2"
        Me.StartPointPrimitive9.Guid = Nothing
        Me.StartPointPrimitive9.Interaction = Nothing
        '
        'HorizontalLine3
        '
        Me.HorizontalLine3 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLine3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.11, 0.25, 7.45, 0.01)
        Me.HorizontalLine3.Color = System.Drawing.Color.Black
        Me.HorizontalLine3.Guid = "86f45bf480574a4fb57899045da00cc0"
        Me.HorizontalLine3.Name = "HorizontalLine3"
        Me.HorizontalLine3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine3.Interaction = Nothing
        Me.HorizontalLine3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive11
        '
        Me.StartPointPrimitive11 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.56, 0.01, 0.0, 0.0)
        Me.StartPointPrimitive11.Name = "StartPointPrimitive11"
        Me.StartPointPrimitive11.ReferenceToGuid = "5cfc8810ca6b4c368b95e75d1591c4c7"
        Me.StartPointPrimitive11.Guid = Nothing
        Me.StartPointPrimitive11.Interaction = Nothing
        Me.GroupFooter1.Guid = Nothing
        Me.GroupFooter1.Interaction = Nothing
        '
        'ReportSummary1
        '
        Me.ReportSummary1 = New Stimulsoft.Report.Components.StiReportSummaryBand
        Me.ReportSummary1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 3.5, 7.79, 0.66)
        Me.ReportSummary1.Name = "ReportSummary1"
        Me.ReportSummary1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.ReportSummary1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text2
        '
        Me.Text2 = New Stimulsoft.Report.Components.StiText
        Me.Text2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.65, 0.03, 1.0, 0.2)
        Me.Text2.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text2.Name = "Text2"
        AddHandler Me.Text2.GetValue, AddressOf Text2__GetValue
        Me.Text2.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text2.Guid = Nothing
        Me.Text2.Interaction = Nothing
        Me.Text2.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text2.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text2.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text13
        '
        Me.Text13 = New Stimulsoft.Report.Components.StiText
        Me.Text13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.73, 0.03, 0.82, 0.2)
        Me.Text13.Guid = "7a5992def9d34139886d7e8bdeec287d"
        Me.Text13.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text13.Name = "Text13"
        AddHandler Me.Text13.GetValue, AddressOf Text13__GetValue
        Me.Text13.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text13.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text13.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text13.Interaction = Nothing
        Me.Text13.Margins = New Stimulsoft.Report.Components.StiMargins(0.0!, 0.0!, 0.0!, 0.0!)
        Me.Text13.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text13.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text13.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.ReportSummary1.Guid = Nothing
        Me.ReportSummary1.Interaction = Nothing
        '
        'StartPointPrimitive36
        '
        Me.StartPointPrimitive36 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive36.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, -0.88, 0.0, 0.0)
        Me.StartPointPrimitive36.Name = "StartPointPrimitive36"
        Me.StartPointPrimitive36.ReferenceToGuid = "1a5662c3f835424a8daed99bd6fc8b8a"
        Me.StartPointPrimitive36.Guid = Nothing
        Me.StartPointPrimitive36.Interaction = Nothing
        '
        'StartPointPrimitive16
        '
        Me.StartPointPrimitive16 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, -0.58, 0.0, 0.0)
        Me.StartPointPrimitive16.Guid = "fdc0e9164b224ccbb427340b93f5af02"
        Me.StartPointPrimitive16.Name = "StartPointPrimitive16"
        Me.StartPointPrimitive16.ReferenceToGuid = "daa0eaab67d4462e93ad7635644a3af2"
        Me.StartPointPrimitive16.Interaction = Nothing
        '
        'StartPointPrimitive17
        '
        Me.StartPointPrimitive17 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.2, -0.58, 0.0, 0.0)
        Me.StartPointPrimitive17.Guid = "c7809ad3345a4cb0ab6a0c4e9f3b462e"
        '
        'Report
        '
        Me.InitializeComponent2()
    End Sub

End Class
