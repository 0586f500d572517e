Imports Stimulsoft.Base
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Dictionary

Partial Public Class Deviz
    Inherits Stimulsoft.Report.StiReport

#Region " StiReport Designer generated code - do not modify"
    Private Sub InitializeComponent()
		Me.wMatC = New Reports.Deviz.wMatCDataSource
		Me.wDE = New Reports.Deviz.wDEDataSource
		Me.wMAN = New Reports.Deviz.wMANDataSource
		Me.wBC = New Reports.Deviz.wBCDataSource
		Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_lunaRO", "var_lunaRO", "", GetType(String), "", False, False, False))
		Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_an", "var_an", "", GetType(String), "", False, False, False))
		Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_densoc", "var_densoc", "", GetType(String), "", False, False, False))
		Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_perioada", "var_perioada", "", GetType(String), "", False, False, False))
		Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_titlu", "var_titlu", "", GetType(String), "", False, False, False))
		Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_DenGest", "var_DenGest", "", GetType(String), "", False, False, False))
		Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_codfiscal", "var_codfiscal", "", GetType(String), "", False, False, False))
		Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_registru", "var_registru", "", GetType(String), "", False, False, False))
		Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_adresa", "var_adresa", "", GetType(String), "", False, False, False))
		Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wTOTm", "wTOTm", "", GetType(Decimal), "", False, False, False))
		Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wTOTb", "wTOTb", "", GetType(Decimal), "", False, False, False))
		Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wCotaTVA", "wCotaTVA", "", GetType(Decimal), "", False, False, False))
		Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_LocJud", "var_LocJud", "", GetType(String), "", False, False, False))
		Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "varBeldeDorSubsol", "varBeldeDorSubsol", "", GetType(String), "", False, False, False))
		Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wVizMatC", "wVizMatC", "", GetType(Boolean), "", False, False, False))
		Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "verSefSEC", "verSefSEC", "", GetType(String), "", False, False, False))
		Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "varMec", "varMec", "", GetType(String), "", False, False, False))
		Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "varTXTExecu", "varTXTExecu", "", GetType(String), "", False, False, False))
		Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wSIGLAImg", "wSIGLAImg", "", GetType(System.Drawing.Image), "", False, False, False))
		Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wTOTb_CUTVA", "wTOTb_CUTVA", "", GetType(Decimal), "", False, False, False))
		Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wlnGar1", "wlnGar1", "", GetType(String), "", False, False, False))
		Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "vDenDev", "vDenDev", "", GetType(String), "", False, False, False))
		Me.NeedsCompiling = False
		Me.Text54_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
		Me.Text53_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
		Me.Text16_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
		Me.Text13_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
		Me.var_lunaRO = ""
		Me.var_an = ""
		Me.var_densoc = ""
		Me.var_perioada = ""
		Me.var_titlu = ""
		Me.var_DenGest = ""
		Me.var_codfiscal = ""
		Me.var_registru = ""
		Me.var_adresa = ""
		Me.wTOTm = 0
		Me.wTOTb = 0
		Me.wCotaTVA = 0
		Me.var_LocJud = ""
		Me.varBeldeDorSubsol = ""
		Me.wVizMatC = False
		Me.verSefSEC = ""
		Me.varMec = ""
		Me.varTXTExecu = ""
		Me.wSIGLAImg = Nothing
		Me.wTOTb_CUTVA = 0
		Me.wlnGar1 = ""
		Me.vDenDev = ""
		Me.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2
		Me.PreviewSettings = 30281823
		Me.ReferencedAssemblies = New String() {"System.Dll", "System.Drawing.Dll", "System.Windows.Forms.Dll", "System.Data.Dll", "System.Xml.Dll", "Stimulsoft.Controls.Dll", "Stimulsoft.Base.Dll", "Stimulsoft.Report.Dll"}
		Me.ReportAlias = "Deviz"
		Me.ReportChanged = New Date(2023, 6, 19, 14, 34, 15, 53)
		Me.ReportCreated = New Date(2009, 1, 31, 9, 28, 50, 0)
		Me.ReportFile = "D:\b_teh\gestiune_app\reports\deviz.mrt"
		Me.ReportGuid = "a6ef59b181824c8cabac333844710144"
		Me.ReportName = "Deviz"
		Me.ReportUnit = Stimulsoft.Report.StiReportUnitType.Inches
		Me.ReportVersion = "2011.1.904"
		Me.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.VB
		Me.Page1 = New Stimulsoft.Report.Components.StiPage
		Me.Page1.Guid = "f88faf43fbe04996a8f84dafa3105971"
		Me.Page1.Name = "Page1"
		Me.Page1.PageHeight = 11.69
		Me.Page1.PageWidth = 8.27
		Me.Page1.TitleBeforeHeader = True
		Me.Page1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 2, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Page1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.ReportTitle1 = New Stimulsoft.Report.Components.StiReportTitleBand
		Me.ReportTitle1.CanShrink = True
		Me.ReportTitle1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0.15, 7.79, 2.28)
		Me.ReportTitle1.Name = "ReportTitle1"
		Me.ReportTitle1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.ReportTitle1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.pnlVehic = New Stimulsoft.Report.Components.StiPanel
		Me.pnlVehic.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.07, 1.33, 7.68, 0.92)
		Me.pnlVehic.Name = "pnlVehic"
		Me.pnlVehic.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.pnlVehic.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text25 = New Stimulsoft.Report.Components.StiText
		Me.Text25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.18, 0.07, 2.37, 0.27)
		Me.Text25.Guid = "597ce2082f59413097b99b1f70c386e5"
		Me.Text25.Name = "Text25"
		AddHandler Me.Text25.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text25__GetValue)
		Me.Text25.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text25.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text25.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text25.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text25.Interaction = Nothing
		Me.Text25.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text25.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text25.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.Text17 = New Stimulsoft.Report.Components.StiText
		Me.Text17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05, 0.36, 1.02, 0.15)
		Me.Text17.Guid = "a69f0982c9de47e7965482bc4f9d782b"
		Me.Text17.Name = "Text17"
		AddHandler Me.Text17.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text17__GetValue)
		Me.Text17.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text17.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text17.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text17.Interaction = Nothing
		Me.Text17.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text17.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text17.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.Text27 = New Stimulsoft.Report.Components.StiText
		Me.Text27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.03, 0.08, 1.16, 0.2)
		Me.Text27.Guid = "479ae1c33f774a008fd9ccecc6804952"
		Me.Text27.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
		Me.Text27.Name = "Text27"
		AddHandler Me.Text27.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text27__GetValue)
		Me.Text27.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
		Me.Text27.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text27.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text27.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text27.Interaction = Nothing
		Me.Text27.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text27.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text27.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.Text29 = New Stimulsoft.Report.Components.StiText
		Me.Text29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05, 0.54, 0.74, 0.16)
		Me.Text29.Guid = "4a50d6f01f064a6ebc179527a5fb6675"
		Me.Text29.Name = "Text29"
		AddHandler Me.Text29.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text29__GetValue)
		Me.Text29.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text29.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text29.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text29.Interaction = Nothing
		Me.Text29.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text29.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text29.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.Text30 = New Stimulsoft.Report.Components.StiText
		Me.Text30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05, 0.7, 0.81, 0.16)
		Me.Text30.Guid = "605ab0ae33d8449ab26bc9fb2205a9fb"
		Me.Text30.Name = "Text30"
		AddHandler Me.Text30.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text30__GetValue)
		Me.Text30.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text30.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text30.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text30.Interaction = Nothing
		Me.Text30.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text30.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text30.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.Text31 = New Stimulsoft.Report.Components.StiText
		Me.Text31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.63, 0.07, 1.2, 0.2)
		Me.Text31.Guid = "c75fd2bf08a845f5894677ff625f5d6f"
		Me.Text31.Name = "Text31"
		AddHandler Me.Text31.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text31__GetValue)
		Me.Text31.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text31.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text31.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text31.Interaction = Nothing
		Me.Text31.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text31.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text31.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.Text32 = New Stimulsoft.Report.Components.StiText
		Me.Text32.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.63, 0.27, 1.2, 0.2)
		Me.Text32.Guid = "2cc78001ba45449b804b00217d07333c"
		Me.Text32.Name = "Text32"
		AddHandler Me.Text32.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text32__GetValue)
		Me.Text32.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text32.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text32.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text32.Interaction = Nothing
		Me.Text32.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text32.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text32.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.Text33 = New Stimulsoft.Report.Components.StiText
		Me.Text33.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.63, 0.47, 1.2, 0.2)
		Me.Text33.Guid = "aecca9ecfedd4fa69af9b5816926f6b3"
		Me.Text33.Name = "Text33"
		AddHandler Me.Text33.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text33__GetValue)
		Me.Text33.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text33.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text33.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text33.Interaction = Nothing
		Me.Text33.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text33.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text33.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.Text71 = New Stimulsoft.Report.Components.StiText
		Me.Text71.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.06, 0.34, 2.59, 0.2)
		Me.Text71.Guid = "991de2b80ed5410991e77aa6a1c9e59e"
		Me.Text71.Name = "Text71"
		AddHandler Me.Text71.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text71__GetValue)
		Me.Text71.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text71.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text71.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text71.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text71.Interaction = Nothing
		Me.Text71.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text71.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text71.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.Text72 = New Stimulsoft.Report.Components.StiText
		Me.Text72.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.83, 0.5, 2.59, 0.2)
		Me.Text72.Guid = "555b33ad2b8f46c4b5795b0af5f2d3a9"
		Me.Text72.Name = "Text72"
		AddHandler Me.Text72.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text72__GetValue)
		Me.Text72.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text72.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text72.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text72.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text72.Interaction = Nothing
		Me.Text72.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text72.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text72.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.Text73 = New Stimulsoft.Report.Components.StiText
		Me.Text73.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.84, 0.69, 2.59, 0.2)
		Me.Text73.Guid = "6403f19f588e4f9a8491ccbfe9125e06"
		Me.Text73.Name = "Text73"
		AddHandler Me.Text73.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text73__GetValue)
		Me.Text73.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text73.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text73.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text73.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text73.Interaction = Nothing
		Me.Text73.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text73.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text73.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.Text74 = New Stimulsoft.Report.Components.StiText
		Me.Text74.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.84, 0.07, 1.67, 0.2)
		Me.Text74.Guid = "a1970ca3ed074691a6ee1c4a0538ed3e"
		Me.Text74.Name = "Text74"
		AddHandler Me.Text74.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text74__GetValue)
		Me.Text74.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text74.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text74.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text74.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text74.Interaction = Nothing
		Me.Text74.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text74.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text74.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.Text75 = New Stimulsoft.Report.Components.StiText
		Me.Text75.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.85, 0.24, 1.67, 0.2)
		Me.Text75.Guid = "a5d0c7e7db244d3a989de24930d8b762"
		Me.Text75.Name = "Text75"
		AddHandler Me.Text75.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text75__GetValue)
		Me.Text75.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
		Me.Text75.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text75.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text75.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text75.Interaction = Nothing
		Me.Text75.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text75.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text75.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("d", " ")
		Me.Text75.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.Text76 = New Stimulsoft.Report.Components.StiText
		Me.Text76.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.84, 0.44, 1.67, 0.2)
		Me.Text76.Guid = "62018af77e594673a71e179f8e8a64a5"
		Me.Text76.Name = "Text76"
		AddHandler Me.Text76.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text76__GetValue)
		Me.Text76.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text76.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text76.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text76.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text76.Interaction = Nothing
		Me.Text76.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text76.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text76.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, False, False, " ")
		Me.Text76.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.StartPointPrimitive7 = New Stimulsoft.Report.Components.StiStartPointPrimitive
		Me.StartPointPrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.03, 0.07, 0, 0)
		Me.StartPointPrimitive7.Name = "StartPointPrimitive7"
		Me.StartPointPrimitive7.ReferenceToGuid = "a939e97df5b3487a9b8c11cc8fcbef95"
		Me.StartPointPrimitive7.Guid = Nothing
		Me.StartPointPrimitive7.Interaction = Nothing
		Me.EndPointPrimitive7 = New Stimulsoft.Report.Components.StiEndPointPrimitive
		Me.EndPointPrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.53, 0.87, 0, 0)
		Me.EndPointPrimitive7.Name = "EndPointPrimitive7"
		Me.EndPointPrimitive7.ReferenceToGuid = "a939e97df5b3487a9b8c11cc8fcbef95"
		Me.EndPointPrimitive7.Guid = Nothing
		Me.EndPointPrimitive7.Interaction = Nothing
		Me.pnlVehic.Guid = Nothing
		Me.pnlVehic.Interaction = Nothing
		Me.Text46 = New Stimulsoft.Report.Components.StiText
		Me.Text46.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.07, 0.11, 3.61, 0.21)
		Me.Text46.Guid = "777d5afbdfff4a18a783ee803cc8e950"
		Me.Text46.Name = "Text46"
		AddHandler Me.Text46.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text46__GetValue)
		Me.Text46.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text46.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text46.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text46.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text46.Interaction = Nothing
		Me.Text46.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text46.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text46.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.Text23 = New Stimulsoft.Report.Components.StiText
		Me.Text23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.52, 1.11, 0.99, 0.2)
		Me.Text23.Name = "Text23"
		AddHandler Me.Text23.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text23__GetValue)
		Me.Text23.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
		Me.Text23.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text23.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text23.Guid = Nothing
		Me.Text23.Interaction = Nothing
		Me.Text23.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text23.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text23.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("d", " ")
		Me.Text23.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.Text10 = New Stimulsoft.Report.Components.StiText
		Me.Text10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 0.32, 2.08, 0.21)
		Me.Text10.Guid = "506954b6562d4c52a52e4f958493a359"
		Me.Text10.Name = "Text10"
		AddHandler Me.Text10.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text10__GetValue)
		Me.Text10.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text10.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text10.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text10.Interaction = Nothing
		Me.Text10.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text10.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text10.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.Text19 = New Stimulsoft.Report.Components.StiText
		Me.Text19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.07, 0.72, 2.9, 0.19)
		Me.Text19.Guid = "fc2eec898a5b4d5f8855a413ff60eb6f"
		Me.Text19.Name = "Text19"
		AddHandler Me.Text19.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text19__GetValue)
		Me.Text19.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text19.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text19.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text19.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text19.Interaction = Nothing
		Me.Text19.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text19.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text19.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.Text14 = New Stimulsoft.Report.Components.StiText
		Me.Text14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 0.52, 2.08, 0.21)
		Me.Text14.Guid = "83af8b881fcd47a48c7d5267283b5686"
		Me.Text14.Name = "Text14"
		AddHandler Me.Text14.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text14__GetValue)
		Me.Text14.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text14.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text14.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text14.Interaction = Nothing
		Me.Text14.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text14.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text14.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.Text5 = New Stimulsoft.Report.Components.StiText
		Me.Text5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.7, 0.3, 0.5, 0.2)
		Me.Text5.Name = "Text5"
		AddHandler Me.Text5.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text5__GetValue)
		Me.Text5.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text5.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text5.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text5.Guid = Nothing
		Me.Text5.Interaction = Nothing
		Me.Text5.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text5.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text5.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.Text7 = New Stimulsoft.Report.Components.StiText
		Me.Text7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.69, 0.02, 0.51, 0.2)
		Me.Text7.Guid = "bc0871c52c8249df81b0b809d9f0262b"
		Me.Text7.Name = "Text7"
		AddHandler Me.Text7.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text7__GetValue)
		Me.Text7.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text7.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text7.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text7.Interaction = Nothing
		Me.Text7.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text7.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text7.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.Text8 = New Stimulsoft.Report.Components.StiText
		Me.Text8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.7, 0.5, 0.5, 0.17)
		Me.Text8.Guid = "ab6007dc03254298b363e0d18e15b685"
		Me.Text8.Name = "Text8"
		AddHandler Me.Text8.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text8__GetValue)
		Me.Text8.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text8.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text8.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text8.Interaction = Nothing
		Me.Text8.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text8.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text8.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.Text9 = New Stimulsoft.Report.Components.StiText
		Me.Text9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.69, 0.85, 0.5, 0.2)
		Me.Text9.Guid = "6caa479a32ce47aab38f0a69fdc6559a"
		Me.Text9.Name = "Text9"
		AddHandler Me.Text9.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text9__GetValue)
		Me.Text9.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text9.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text9.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text9.Interaction = Nothing
		Me.Text9.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text9.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text9.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.Text21 = New Stimulsoft.Report.Components.StiText
		Me.Text21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.7, 1.06, 0.5, 0.16)
		Me.Text21.Guid = "055fa58bbb9645e3ad090da9f6629c8c"
		Me.Text21.Name = "Text21"
		AddHandler Me.Text21.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text21__GetValue)
		Me.Text21.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text21.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text21.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text21.Interaction = Nothing
		Me.Text21.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text21.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text21.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.Text22 = New Stimulsoft.Report.Components.StiText
		Me.Text22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.2, 0.39, 2.47, 0.33)
		Me.Text22.Guid = "7179404516c749dabde95a2806660fe2"
		Me.Text22.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
		Me.Text22.Name = "Text22"
		AddHandler Me.Text22.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text22__GetValue)
		Me.Text22.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text22.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
		Me.Text22.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text22.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text22.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text22.Interaction = Nothing
		Me.Text22.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text22.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text22.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.txtVeh = New Stimulsoft.Report.Components.StiText
		Me.txtVeh.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.14, 1.24, 0.74, 0.2)
		Me.txtVeh.Guid = "7804424562794b4e908ca2c6d8b1ac1e"
		Me.txtVeh.Name = "txtVeh"
		AddHandler Me.txtVeh.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.txtVeh__GetValue)
		Me.txtVeh.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.txtVeh.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.txtVeh.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.txtVeh.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtVeh.Interaction = Nothing
		Me.txtVeh.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.txtVeh.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.txtVeh.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.Text67 = New Stimulsoft.Report.Components.StiText
		Me.Text67.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.99, 1.11, 0.51, 0.2)
		Me.Text67.Guid = "b491cdf357884926b602d0fee959a156"
		Me.Text67.Name = "Text67"
		AddHandler Me.Text67.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text67__GetValue)
		Me.Text67.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text67.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text67.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text67.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text67.Interaction = Nothing
		Me.Text67.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text67.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text67.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.Text68 = New Stimulsoft.Report.Components.StiText
		Me.Text68.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.47, 0.78, 0.86, 0.2)
		Me.Text68.Guid = "0c84ff5a995549c2a419c48ff5325dce"
		Me.Text68.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
		Me.Text68.Name = "Text68"
		AddHandler Me.Text68.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text68__GetValue)
		Me.Text68.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
		Me.Text68.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text68.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text68.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text68.Interaction = Nothing
		Me.Text68.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text68.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text68.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.Text69 = New Stimulsoft.Report.Components.StiText
		Me.Text69.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.99, 0.8, 0.51, 0.2)
		Me.Text69.Guid = "860561c6446e4e618a7fd5a06e5d237b"
		Me.Text69.Name = "Text69"
		AddHandler Me.Text69.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text69__GetValue)
		Me.Text69.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text69.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text69.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text69.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text69.Interaction = Nothing
		Me.Text69.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text69.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text69.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.Text70 = New Stimulsoft.Report.Components.StiText
		Me.Text70.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.23, 0.02, 2.54, 0.27)
		Me.Text70.Guid = "abf75ebfdd6c42278a8ca36e3048b505"
		Me.Text70.Name = "Text70"
		AddHandler Me.Text70.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text70__GetValue)
		Me.Text70.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text70.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text70.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text70.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
		Me.Text70.Interaction = Nothing
		Me.Text70.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text70.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text70.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.Text89 = New Stimulsoft.Report.Components.StiText
		Me.Text89.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.21, 0.31, 2.05, 0.16)
		Me.Text89.Guid = "0ec5def0bc9440cb8b01fc118e85eaac"
		Me.Text89.Name = "Text89"
		AddHandler Me.Text89.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text89__GetValue)
		Me.Text89.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text89.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text89.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text89.Interaction = Nothing
		Me.Text89.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text89.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text89.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.Text4 = New Stimulsoft.Report.Components.StiText
		Me.Text4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.08, 0.92, 2.9, 0.19)
		Me.Text4.Guid = "932586a0636d49cc86d0b9dad0454aea"
		Me.Text4.Name = "Text4"
		AddHandler Me.Text4.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text4__GetValue)
		Me.Text4.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text4.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text4.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text4.Interaction = Nothing
		Me.Text4.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text4.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text4.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.Text77 = New Stimulsoft.Report.Components.StiText
		Me.Text77.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.2, 0.49, 2.55, 0.33)
		Me.Text77.Guid = "2d87801fb19847b88e0888a75f33772e"
		Me.Text77.Name = "Text77"
		AddHandler Me.Text77.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text77__GetValue)
		Me.Text77.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
		Me.Text77.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text77.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text77.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text77.Interaction = Nothing
		Me.Text77.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text77.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text77.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.Text78 = New Stimulsoft.Report.Components.StiText
		Me.Text78.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.22, 0.87, 2.55, 0.16)
		Me.Text78.Guid = "b7ee52456fdf4caebf027e99d5078708"
		Me.Text78.Name = "Text78"
		AddHandler Me.Text78.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text78__GetValue)
		Me.Text78.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
		Me.Text78.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text78.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text78.Interaction = Nothing
		Me.Text78.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text78.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text78.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.Text79 = New Stimulsoft.Report.Components.StiText
		Me.Text79.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.22, 1.05, 2.55, 0.16)
		Me.Text79.Guid = "f2d4bdbb77a441afa078208de136b7fc"
		Me.Text79.Name = "Text79"
		AddHandler Me.Text79.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text79__GetValue)
		Me.Text79.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
		Me.Text79.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text79.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text79.Interaction = Nothing
		Me.Text79.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text79.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text79.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.ReportTitle1.Guid = Nothing
		Me.ReportTitle1.Interaction = Nothing
		Me.PageFooter1 = New Stimulsoft.Report.Components.StiPageFooterBand
		Me.PageFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 10.9, 7.79, 0.2)
		Me.PageFooter1.Name = "PageFooter1"
		Me.PageFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.PageFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text50 = New Stimulsoft.Report.Components.StiText
		Me.Text50.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.04, 0.02, 1.37, 0.19)
		Me.Text50.Guid = "a1525e3b8b5447fd925b3b1d44b0d49a"
		Me.Text50.Name = "Text50"
		AddHandler Me.Text50.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text50__GetValue)
		Me.Text50.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text50.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text50.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text50.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
		Me.Text50.Interaction = Nothing
		Me.Text50.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text50.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text50.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.Text51 = New Stimulsoft.Report.Components.StiText
		Me.Text51.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.43, 0.01, 6.33, 0.2)
		Me.Text51.Guid = "b883e0518df846dfb5ca70bbfd1545d4"
		Me.Text51.Name = "Text51"
		AddHandler Me.Text51.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text51__GetValue)
		Me.Text51.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text51.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text51.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text51.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
		Me.Text51.Interaction = Nothing
		Me.Text51.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text51.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Gray)
		Me.Text51.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.PageFooter1.Guid = Nothing
		Me.PageFooter1.Interaction = Nothing
		Me.GroupHeaderBand1 = New Stimulsoft.Report.Components.StiGroupHeaderBand
		Me.GroupHeaderBand1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 2.73, 7.79, 0.27)
		Me.GroupHeaderBand1.Name = "GroupHeaderBand1"
		Me.GroupHeaderBand1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.GroupHeaderBand1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text11 = New Stimulsoft.Report.Components.StiText
		Me.Text11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.25, 0.03, 0.6, 0.2)
		Me.Text11.Guid = "32e19c93d20d42e7990281e4b9b5f196"
		Me.Text11.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
		Me.Text11.Name = "Text11"
		AddHandler Me.Text11.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text11__GetValue)
		Me.Text11.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text11.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text11.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
		Me.Text11.Interaction = Nothing
		Me.Text11.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text11.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text11.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.Text20 = New Stimulsoft.Report.Components.StiText
		Me.Text20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.85, 0.05, 3.2, 0.2)
		Me.Text20.Guid = "d6b83ccdb4654155b1066fcc9c859092"
		Me.Text20.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
		Me.Text20.Name = "Text20"
		AddHandler Me.Text20.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text20__GetValue)
		Me.Text20.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text20.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text20.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
		Me.Text20.Interaction = Nothing
		Me.Text20.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text20.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text20.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.Text26 = New Stimulsoft.Report.Components.StiText
		Me.Text26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.95, 0.03, 1.0, 0.2)
		Me.Text26.Guid = "32638889fe9c4b7c90e06b0bb086beaa"
		Me.Text26.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
		Me.Text26.Name = "Text26"
		AddHandler Me.Text26.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text26__GetValue)
		Me.Text26.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text26.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text26.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
		Me.Text26.Interaction = Nothing
		Me.Text26.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text26.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text26.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.Text15 = New Stimulsoft.Report.Components.StiText
		Me.Text15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.11, 0.03, 0.8, 0.2)
		Me.Text15.Guid = "325c738e069b4be5bb12be925ea629c2"
		Me.Text15.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
		Me.Text15.Name = "Text15"
		AddHandler Me.Text15.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text15__GetValue)
		Me.Text15.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text15.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
		Me.Text15.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text15.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
		Me.Text15.Interaction = Nothing
		Me.Text15.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text15.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text15.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.Text2 = New Stimulsoft.Report.Components.StiText
		Me.Text2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.15, 0.04, 1.4, 0.2)
		Me.Text2.Guid = "d8e09c14233444379c1d1d9ee0756676"
		Me.Text2.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
		Me.Text2.Name = "Text2"
		AddHandler Me.Text2.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text2__GetValue)
		Me.Text2.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
		Me.Text2.Interaction = Nothing
		Me.Text2.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text2.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text2.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.StartPointPrimitive27 = New Stimulsoft.Report.Components.StiStartPointPrimitive
		Me.StartPointPrimitive27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.85, 0.03, 0, 0)
		Me.StartPointPrimitive27.Name = "StartPointPrimitive27"
		Me.StartPointPrimitive27.ReferenceToGuid = "10e95095a09c4ed7a7c9783fd0c75dac"
		Me.StartPointPrimitive27.Guid = Nothing
		Me.StartPointPrimitive27.Interaction = Nothing
		Me.EndPointPrimitive17 = New Stimulsoft.Report.Components.StiEndPointPrimitive
		Me.EndPointPrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.85, 0.25, 0, 0)
		Me.EndPointPrimitive17.Name = "EndPointPrimitive17"
		Me.EndPointPrimitive17.ReferenceToGuid = "10e95095a09c4ed7a7c9783fd0c75dac"
		Me.EndPointPrimitive17.Guid = Nothing
		Me.EndPointPrimitive17.Interaction = Nothing
		Me.StartPointPrimitive45 = New Stimulsoft.Report.Components.StiStartPointPrimitive
		Me.StartPointPrimitive45.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.05, 0.03, 0, 0)
		Me.StartPointPrimitive45.Name = "StartPointPrimitive45"
		Me.StartPointPrimitive45.ReferenceToGuid = "0a9b14fa8cc34a99b732027a53553710"
		Me.StartPointPrimitive45.Guid = Nothing
		Me.StartPointPrimitive45.Interaction = Nothing
		Me.StartPointPrimitive47 = New Stimulsoft.Report.Components.StiStartPointPrimitive
		Me.StartPointPrimitive47.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.95, 0.03, 0, 0)
		Me.StartPointPrimitive47.Name = "StartPointPrimitive47"
		Me.StartPointPrimitive47.ReferenceToGuid = "32cd19e6a9784504bc34e03a820de194"
		Me.StartPointPrimitive47.Guid = Nothing
		Me.StartPointPrimitive47.Interaction = Nothing
		Me.EndPointPrimitive23 = New Stimulsoft.Report.Components.StiEndPointPrimitive
		Me.EndPointPrimitive23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.95, 0.25, 0, 0)
		Me.EndPointPrimitive23.Name = "EndPointPrimitive23"
		Me.EndPointPrimitive23.ReferenceToGuid = "32cd19e6a9784504bc34e03a820de194"
		Me.EndPointPrimitive23.Guid = Nothing
		Me.EndPointPrimitive23.Interaction = Nothing
		Me.StartPointPrimitive49 = New Stimulsoft.Report.Components.StiStartPointPrimitive
		Me.StartPointPrimitive49.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.05, 0.04, 0, 0)
		Me.StartPointPrimitive49.Name = "StartPointPrimitive49"
		Me.StartPointPrimitive49.ReferenceToGuid = "abb7c1eef40a4c628180749c524010fb"
		Me.StartPointPrimitive49.Guid = Nothing
		Me.StartPointPrimitive49.Interaction = Nothing
		Me.EndPointPrimitive21 = New Stimulsoft.Report.Components.StiEndPointPrimitive
		Me.EndPointPrimitive21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.05, 0.25, 0, 0)
		Me.EndPointPrimitive21.Name = "EndPointPrimitive21"
		Me.EndPointPrimitive21.ReferenceToGuid = "0a9b14fa8cc34a99b732027a53553710"
		Me.EndPointPrimitive21.Guid = Nothing
		Me.EndPointPrimitive21.Interaction = Nothing
		Me.StartPointPrimitive2 = New Stimulsoft.Report.Components.StiStartPointPrimitive
		Me.StartPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.55, 0.04, 0, 0)
		Me.StartPointPrimitive2.Name = "StartPointPrimitive2"
		Me.StartPointPrimitive2.ReferenceToGuid = "2e5d6b4408ee4fca82ad599c4733ba21"
		Me.StartPointPrimitive2.Guid = Nothing
		Me.StartPointPrimitive2.Interaction = Nothing
		Me.StartPointPrimitive18 = New Stimulsoft.Report.Components.StiStartPointPrimitive
		Me.StartPointPrimitive18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.25, 0.03, 0, 0)
		Me.StartPointPrimitive18.Name = "StartPointPrimitive18"
		Me.StartPointPrimitive18.ReferenceToGuid = "cad2b701163b4ed9ae4ef5cc842260a0"
		Me.StartPointPrimitive18.Guid = Nothing
		Me.StartPointPrimitive18.Interaction = Nothing
		Me.HorizontalLine8 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
		Me.HorizontalLine8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.25, 0.03, 7.3, 0.01)
		Me.HorizontalLine8.Color = System.Drawing.Color.Black
		Me.HorizontalLine8.Guid = "f132f4702b5a45549e386c108beb892d"
		Me.HorizontalLine8.Name = "HorizontalLine8"
		Me.HorizontalLine8.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
		Me.HorizontalLine8.Interaction = Nothing
		Me.HorizontalLine8.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
		Me.EndPointPrimitive25 = New Stimulsoft.Report.Components.StiEndPointPrimitive
		Me.EndPointPrimitive25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.05, 0.26, 0, 0)
		Me.EndPointPrimitive25.Name = "EndPointPrimitive25"
		Me.EndPointPrimitive25.ReferenceToGuid = "abb7c1eef40a4c628180749c524010fb"
		Me.EndPointPrimitive25.Guid = Nothing
		Me.EndPointPrimitive25.Interaction = Nothing
		Me.EndPointPrimitive2 = New Stimulsoft.Report.Components.StiEndPointPrimitive
		Me.EndPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.55, 0.26, 0, 0)
		Me.EndPointPrimitive2.Name = "EndPointPrimitive2"
		Me.EndPointPrimitive2.ReferenceToGuid = "2e5d6b4408ee4fca82ad599c4733ba21"
		Me.EndPointPrimitive2.Guid = Nothing
		Me.EndPointPrimitive2.Interaction = Nothing
		Me.EndPointPrimitive16 = New Stimulsoft.Report.Components.StiEndPointPrimitive
		Me.EndPointPrimitive16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.25, 0.26, 0, 0)
		Me.EndPointPrimitive16.Name = "EndPointPrimitive16"
		Me.EndPointPrimitive16.ReferenceToGuid = "cad2b701163b4ed9ae4ef5cc842260a0"
		Me.EndPointPrimitive16.Guid = Nothing
		Me.EndPointPrimitive16.Interaction = Nothing
		Me.HorizontalLine3 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
		Me.HorizontalLine3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.25, 0.26, 7.3, 0.01)
		Me.HorizontalLine3.Color = System.Drawing.Color.Black
		Me.HorizontalLine3.Guid = "56d78585bb324a8192b1eb81000c8dfb"
		Me.HorizontalLine3.Name = "HorizontalLine3"
		Me.HorizontalLine3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
		Me.HorizontalLine3.Interaction = Nothing
		Me.HorizontalLine3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
		Me.GroupHeaderBand1.Guid = Nothing
		Me.GroupHeaderBand1.Interaction = Nothing
		Me.Data1 = New Stimulsoft.Report.Components.StiDataBand
		Me.Data1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 3.3, 7.79, 0.26)
		Me.Data1.DataSourceName = "wBC"
		Me.Data1.Name = "Data1"
		Me.Data1.Sort = New String() {"ASC", "DENUMIRE"}
		Me.Data1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Data1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Data1.BusinessObjectGuid = Nothing
		Me.Text18 = New Stimulsoft.Report.Components.StiText
		Me.Text18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.05, 0.05, 0.84, 0.2)
		Me.Text18.Guid = "f0a1c73534d44af08020d8d39d2c0c38"
		Me.Text18.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
		Me.Text18.Name = "Text18"
		AddHandler Me.Text18.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text18__GetValue)
		Me.Text18.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text18.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text18.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text18.Font = New System.Drawing.Font("Arial", 8.0!)
		Me.Text18.Interaction = Nothing
		Me.Text18.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text18.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text18.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
		Me.Text18.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.Text12 = New Stimulsoft.Report.Components.StiText
		Me.Text12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.87, 0.05, 3.08, 0.2)
		Me.Text12.Guid = "df9668f129334063aa0c4e93573f8057"
		Me.Text12.Name = "Text12"
		AddHandler Me.Text12.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text12__GetValue)
		Me.Text12.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text12.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text12.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text12.Font = New System.Drawing.Font("Arial", 8.0!)
		Me.InitializeComponent2()
	End Sub
#End Region
End Class
