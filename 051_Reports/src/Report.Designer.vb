Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

#Region " StiReport Designer generated code - do not modify"
  Private Sub InitializeComponent()
    Me.wtbl = New Reports.Report.wtblDataSource()
    Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_densoc", "var_densoc", "", GetType(String), "", False, False, False))
    Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_cf", "var_cf", "", GetType(String), "", False, False, False))
    Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "varData", "varData", "", GetType(String), "", False, False, False))
    Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wDenGest", "wDenGest", "", GetType(String), "", False, False, False))
    Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wNrCrt", "wNrCrt", "", GetType(Long), "1", False, False, False))
    Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "varResetNrc", "varResetNrc", "", GetType(Boolean), "True", False, False, False))
    Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wNrNote", "wNrNote", "", GetType(Integer), "0", False, False, False))
    Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wNrGrups", "wNrGrups", "", GetType(Integer), "0", False, False, False))
    Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "pPer", "pPer", "", GetType(String), "", False, False, False))
    Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "vAdresa", "vAdresa", "", GetType(String), "", False, False, False))
    Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "vCapital", "vCapital", "", GetType(String), "", False, False, False))
    Me.NeedsCompiling = False
    Me.Text23_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
    Me.Text26_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
    Me.Text22_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService()
    Me.var_densoc = ""
    Me.var_cf = ""
    Me.varData = ""
    Me.wDenGest = ""
    Me.wNrCrt = 1
    Me.varResetNrc = True
    Me.wNrNote = 0
    Me.wNrGrups = 0
    Me.pPer = ""
    Me.vAdresa = ""
    Me.vCapital = ""
    Me.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2
    Me.PreviewSettings = 30281823
    Me.ReferencedAssemblies = New String() {
        "System.Dll",
        "System.Drawing.Dll",
        "System.Windows.Forms.Dll",
        "System.Data.Dll",
        "System.Xml.Dll",
        "Stimulsoft.Controls.Dll",
        "Stimulsoft.Base.Dll",
        "Stimulsoft.Report.Dll"}
    Me.ReportAlias = "Report"
    Me.ReportChanged = New Date(2019, 8, 30, 17, 0, 40, 864)
    Me.ReportCreated = New Date(2009, 1, 31, 9, 28, 50, 0)
    Me.ReportFile = "D:\b_teh\contab_app\reports\rgjurnal.mrt"
    Me.ReportGuid = "aa0a58cf821d41d4bd70e4f35ae14055"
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
    Me.Page1.PageHeight = 11.69
    Me.Page1.PageWidth = 8.27
    Me.Page1.TitleBeforeHeader = True
    Me.Page1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 2, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Page1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    '
    'ReportTitle1
    '
    Me.ReportTitle1 = New Stimulsoft.Report.Components.StiReportTitleBand()
    Me.ReportTitle1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0.15, 7.49, 1.09)
    Me.ReportTitle1.Name = "ReportTitle1"
    Me.ReportTitle1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.ReportTitle1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    '
    'Text46
    '
    Me.Text46 = New Stimulsoft.Report.Components.StiText()
    Me.Text46.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 0.25, 4, 0.17)
    Me.Text46.Guid = "777d5afbdfff4a18a783ee803cc8e950"
    Me.Text46.Name = "Text46"
    AddHandler Me.Text46.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text46__GetValue)
    Me.Text46.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text46.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text46.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Text46.Interaction = Nothing
    Me.Text46.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text46.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text46.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'Text27
    '
    Me.Text27 = New Stimulsoft.Report.Components.StiText()
    Me.Text27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.13, 0.74, 1.5, 0.2)
    Me.Text27.Guid = "bf6c14a049ea415e8cd9bc4e2bec3dc3"
    Me.Text27.Name = "Text27"
    AddHandler Me.Text27.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text27__GetValue)
    Me.Text27.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text27.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text27.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text27.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Text27.Interaction = Nothing
    Me.Text27.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text27.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text27.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'Text47
    '
    Me.Text47 = New Stimulsoft.Report.Components.StiText()
    Me.Text47.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.12, 0.41, 3.98, 0.16)
    Me.Text47.Guid = "6bf7aaed90b941ce81625d606918a71c"
    Me.Text47.Name = "Text47"
    AddHandler Me.Text47.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text47__GetValue)
    Me.Text47.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text47.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text47.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text47.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Text47.Interaction = Nothing
    Me.Text47.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text47.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text47.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'Text2
    '
    Me.Text2 = New Stimulsoft.Report.Components.StiText()
    Me.Text2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.65, 0.76, 2.12, 0.2)
    Me.Text2.Name = "Text2"
    AddHandler Me.Text2.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text2__GetValue)
    Me.Text2.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text2.Font = New System.Drawing.Font("Arial", 9!)
    Me.Text2.Guid = Nothing
    Me.Text2.Interaction = Nothing
    Me.Text2.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text2.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text2.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'Text131
    '
    Me.Text131 = New Stimulsoft.Report.Components.StiText()
    Me.Text131.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.12, 0.6, 4.69, 0.1)
    Me.Text131.Guid = "03d30b0a6882410caf6be9827145e479"
    Me.Text131.Name = "Text131"
    AddHandler Me.Text131.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text131__GetValue)
    Me.Text131.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text131.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text131.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text131.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Text131.Interaction = Nothing
    Me.Text131.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text131.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text131.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'Text132
    '
    Me.Text132 = New Stimulsoft.Report.Components.StiText()
    Me.Text132.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.12, 0.72, 2.69, 0.15)
    Me.Text132.Guid = "2f8ff3c7cbe7481f9025cad061ae58f3"
    Me.Text132.Name = "Text132"
    AddHandler Me.Text132.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text132__GetValue)
    Me.Text132.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text132.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text132.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text132.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Text132.Interaction = Nothing
    Me.Text132.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text132.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text132.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    Me.ReportTitle1.Guid = Nothing
    Me.ReportTitle1.Interaction = Nothing
    '
    'PageFooter1
    '
    Me.PageFooter1 = New Stimulsoft.Report.Components.StiPageFooterBand()
    Me.PageFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 10.61, 7.49, 0.3)
    Me.PageFooter1.Name = "PageFooter1"
    Me.PageFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.PageFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    '
    'Text44
    '
    Me.Text44 = New Stimulsoft.Report.Components.StiText()
    Me.Text44.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05, 0.04, 2.05, 0.2)
    Me.Text44.Guid = "57d28bdc06294367a51d1585bb8e618e"
    Me.Text44.Name = "Text44"
    AddHandler Me.Text44.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text44__GetValue)
    Me.Text44.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text44.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text44.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text44.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Italic)
    Me.Text44.Interaction = Nothing
    Me.Text44.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text44.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text44.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'Text45
    '
    Me.Text45 = New Stimulsoft.Report.Components.StiText()
    Me.Text45.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.41, 0.04, 2.07, 0.15)
    Me.Text45.Guid = "73839d95f4d14b5682f1a8e2b73881b5"
    Me.Text45.Name = "Text45"
    AddHandler Me.Text45.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text45__GetValue)
    Me.Text45.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text45.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text45.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text45.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Italic)
    Me.Text45.Interaction = Nothing
    Me.Text45.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text45.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text45.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    Me.PageFooter1.Guid = Nothing
    Me.PageFooter1.Interaction = Nothing
    '
    'PageHeaderBand1
    '
    Me.PageHeaderBand1 = New Stimulsoft.Report.Components.StiPageHeaderBand()
    Me.PageHeaderBand1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 1.54, 7.49, 0.44)
    Me.PageHeaderBand1.Name = "PageHeaderBand1"
    Me.PageHeaderBand1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.PageHeaderBand1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    '
    'Text3
    '
    Me.Text3 = New Stimulsoft.Report.Components.StiText()
    Me.Text3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.12, 0.14, 0.24, 0.27)
    Me.Text3.Name = "Text3"
    AddHandler Me.Text3.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text3__GetValue)
    Me.Text3.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Text3.Guid = Nothing
    Me.Text3.Interaction = Nothing
    Me.Text3.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text3.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text3.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'Text5
    '
    Me.Text5 = New Stimulsoft.Report.Components.StiText()
    Me.Text5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.42, 0.14, 0.62, 0.2)
    Me.Text5.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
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
    Me.Text5.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'Text7
    '
    Me.Text7 = New Stimulsoft.Report.Components.StiText()
    Me.Text7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.45, 0.14, 1.43, 0.2)
    Me.Text7.Guid = "8515ea9370334669adfbddd01543c2fb"
    Me.Text7.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
    Me.Text7.Name = "Text7"
    AddHandler Me.Text7.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text7__GetValue)
    Me.Text7.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text7.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text7.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Text7.Interaction = Nothing
    Me.Text7.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text7.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text7.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'Text9
    '
    Me.Text9 = New Stimulsoft.Report.Components.StiText()
    Me.Text9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.97, 0.14, 1.78, 0.2)
    Me.Text9.Guid = "c34a9fba2662407282ec5f30e1aafe7b"
    Me.Text9.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
    Me.Text9.Name = "Text9"
    AddHandler Me.Text9.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text9__GetValue)
    Me.Text9.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text9.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text9.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Text9.Interaction = Nothing
    Me.Text9.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text9.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text9.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'Text14
    '
    Me.Text14 = New Stimulsoft.Report.Components.StiText()
    Me.Text14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.57, 0.14, 0.8, 0.2)
    Me.Text14.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
    Me.Text14.Name = "Text14"
    AddHandler Me.Text14.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text14__GetValue)
    Me.Text14.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text14.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text14.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text14.Font = New System.Drawing.Font("Arial", 9!)
    Me.Text14.Guid = Nothing
    Me.Text14.Interaction = Nothing
    Me.Text14.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text14.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text14.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'Text11
    '
    Me.Text11 = New Stimulsoft.Report.Components.StiText()
    Me.Text11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.87, 0.25, 0.6, 0.2)
    Me.Text11.Guid = "5f5ef3dd2fa1419c97413b6dcd3b6d37"
    Me.Text11.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
    Me.Text11.Name = "Text11"
    AddHandler Me.Text11.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text11__GetValue)
    Me.Text11.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text11.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text11.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Text11.Interaction = Nothing
    Me.Text11.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text11.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text11.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'Text13
    '
    Me.Text13 = New Stimulsoft.Report.Components.StiText()
    Me.Text13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.84, 0.25, 0.67, 0.2)
    Me.Text13.Guid = "bae6058786d2432084fe24af36d5fca5"
    Me.Text13.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
    Me.Text13.Name = "Text13"
    AddHandler Me.Text13.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text13__GetValue)
    Me.Text13.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text13.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text13.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Text13.Interaction = Nothing
    Me.Text13.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text13.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text13.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'Text15
    '
    Me.Text15 = New Stimulsoft.Report.Components.StiText()
    Me.Text15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.78, 0.03, 1.7, 0.18)
    Me.Text15.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
    Me.Text15.Name = "Text15"
    AddHandler Me.Text15.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text15__GetValue)
    Me.Text15.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text15.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
    Me.Text15.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text15.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text15.Font = New System.Drawing.Font("Arial", 9!)
    Me.Text15.Guid = Nothing
    Me.Text15.Interaction = Nothing
    Me.Text15.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text15.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text15.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'HorizontalLine1
    '
    Me.HorizontalLine1 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
    Me.HorizontalLine1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 0.04, 7.3, 0.01)
    Me.HorizontalLine1.Color = System.Drawing.Color.Black
    Me.HorizontalLine1.Name = "HorizontalLine1"
    Me.HorizontalLine1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.HorizontalLine1.Guid = Nothing
    Me.HorizontalLine1.Interaction = Nothing
    Me.HorizontalLine1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    '
    'StartPointPrimitive1
    '
    Me.StartPointPrimitive1 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
    Me.StartPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 0.04, 0, 0)
    Me.StartPointPrimitive1.Name = "StartPointPrimitive1"
    Me.StartPointPrimitive1.ReferenceToGuid = "985d807649ee4f46938281f2c7521a43"
    Me.StartPointPrimitive1.Guid = Nothing
    Me.StartPointPrimitive1.Interaction = Nothing
    '
    'EndPointPrimitive1
    '
    Me.EndPointPrimitive1 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
    Me.EndPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 0.44, 0, 0)
    Me.EndPointPrimitive1.Name = "EndPointPrimitive1"
    Me.EndPointPrimitive1.ReferenceToGuid = "985d807649ee4f46938281f2c7521a43"
    Me.EndPointPrimitive1.Guid = Nothing
    Me.EndPointPrimitive1.Interaction = Nothing
    '
    'StartPointPrimitive2
    '
    Me.StartPointPrimitive2 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
    Me.StartPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.39, 0.04, 0, 0)
    Me.StartPointPrimitive2.Name = "StartPointPrimitive2"
    Me.StartPointPrimitive2.ReferenceToGuid = "21ab6bddaced4be1826f7b9e25d3ec9d"
    Me.StartPointPrimitive2.Guid = Nothing
    Me.StartPointPrimitive2.Interaction = Nothing
    '
    'StartPointPrimitive3
    '
    Me.StartPointPrimitive3 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
    Me.StartPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.07, 0.05, 0, 0)
    Me.StartPointPrimitive3.Name = "StartPointPrimitive3"
    Me.StartPointPrimitive3.ReferenceToGuid = "6af03a14e67f456580acf16b29fb703b"
    Me.StartPointPrimitive3.Guid = Nothing
    Me.StartPointPrimitive3.Interaction = Nothing
    '
    'EndPointPrimitive3
    '
    Me.EndPointPrimitive3 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
    Me.EndPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.07, 0.43, 0, 0)
    Me.EndPointPrimitive3.Name = "EndPointPrimitive3"
    Me.EndPointPrimitive3.ReferenceToGuid = "6af03a14e67f456580acf16b29fb703b"
    Me.EndPointPrimitive3.Guid = Nothing
    Me.EndPointPrimitive3.Interaction = Nothing
    '
    'StartPointPrimitive4
    '
    Me.StartPointPrimitive4 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
    Me.StartPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.9, 0.04, 0, 0)
    Me.StartPointPrimitive4.Name = "StartPointPrimitive4"
    Me.StartPointPrimitive4.ReferenceToGuid = "e199d5e217c847999f449826500b4c8a"
    Me.StartPointPrimitive4.Guid = Nothing
    Me.StartPointPrimitive4.Interaction = Nothing
    '
    'EndPointPrimitive4
    '
    Me.EndPointPrimitive4 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
    Me.EndPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.9, 0.44, 0, 0)
    Me.EndPointPrimitive4.Name = "EndPointPrimitive4"
    Me.EndPointPrimitive4.ReferenceToGuid = "e199d5e217c847999f449826500b4c8a"
    Me.EndPointPrimitive4.Guid = Nothing
    Me.EndPointPrimitive4.Interaction = Nothing
    '
    'StartPointPrimitive5
    '
    Me.StartPointPrimitive5 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
    Me.StartPointPrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.75, 0.04, 0, 0)
    Me.StartPointPrimitive5.Name = "StartPointPrimitive5"
    Me.StartPointPrimitive5.ReferenceToGuid = "725c8f765243486cb58b906f5d5e0ce5"
    Me.StartPointPrimitive5.Guid = Nothing
    Me.StartPointPrimitive5.Interaction = Nothing
    '
    'StartPointPrimitive8
    '
    Me.StartPointPrimitive8 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
    Me.StartPointPrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.66, 0.21, 0, 0)
    Me.StartPointPrimitive8.Name = "StartPointPrimitive8"
    Me.StartPointPrimitive8.ReferenceToGuid = "11ab573590eb4194be42e801ecb10786"
    Me.StartPointPrimitive8.Guid = Nothing
    Me.StartPointPrimitive8.Interaction = Nothing
    '
    'EndPointPrimitive8
    '
    Me.EndPointPrimitive8 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
    Me.EndPointPrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.66, 0.43, 0, 0)
    Me.EndPointPrimitive8.Name = "EndPointPrimitive8"
    Me.EndPointPrimitive8.ReferenceToGuid = "11ab573590eb4194be42e801ecb10786"
    Me.EndPointPrimitive8.Guid = Nothing
    Me.EndPointPrimitive8.Interaction = Nothing
    '
    'StartPointPrimitive13
    '
    Me.StartPointPrimitive13 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
    Me.StartPointPrimitive13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.4, 0.05, 0, 0)
    Me.StartPointPrimitive13.Name = "StartPointPrimitive13"
    Me.StartPointPrimitive13.ReferenceToGuid = "107c42160d704165b60556cc740a9804"
    Me.StartPointPrimitive13.Guid = Nothing
    Me.StartPointPrimitive13.Interaction = Nothing
    '
    'EndPointPrimitive13
    '
    Me.EndPointPrimitive13 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
    Me.EndPointPrimitive13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.4, 0.44, 0, 0)
    Me.EndPointPrimitive13.Name = "EndPointPrimitive13"
    Me.EndPointPrimitive13.ReferenceToGuid = "107c42160d704165b60556cc740a9804"
    Me.EndPointPrimitive13.Guid = Nothing
    Me.EndPointPrimitive13.Interaction = Nothing
    '
    'HorizontalLinePrimitive1
    '
    Me.HorizontalLinePrimitive1 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
    Me.HorizontalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.76, 0.2, 1.78, 0.01)
    Me.HorizontalLinePrimitive1.Color = System.Drawing.Color.Black
    Me.HorizontalLinePrimitive1.Name = "HorizontalLinePrimitive1"
    Me.HorizontalLinePrimitive1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.HorizontalLinePrimitive1.Guid = Nothing
    Me.HorizontalLinePrimitive1.Interaction = Nothing
    Me.HorizontalLinePrimitive1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    '
    'StartPointPrimitive6
    '
    Me.StartPointPrimitive6 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
    Me.StartPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.54, 0.04, 0, 0)
    Me.StartPointPrimitive6.Name = "StartPointPrimitive6"
    Me.StartPointPrimitive6.ReferenceToGuid = "c4aa19bcea154991a93b9be8080c3a45"
    Me.StartPointPrimitive6.Guid = Nothing
    Me.StartPointPrimitive6.Interaction = Nothing
    '
    'EndPointPrimitive6
    '
    Me.EndPointPrimitive6 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
    Me.EndPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.54, 0.43, 0, 0)
    Me.EndPointPrimitive6.Name = "EndPointPrimitive6"
    Me.EndPointPrimitive6.ReferenceToGuid = "c4aa19bcea154991a93b9be8080c3a45"
    Me.EndPointPrimitive6.Guid = Nothing
    Me.EndPointPrimitive6.Interaction = Nothing
    '
    'EndPointPrimitive5
    '
    Me.EndPointPrimitive5 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
    Me.EndPointPrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.75, 0.43, 0, 0)
    Me.EndPointPrimitive5.Name = "EndPointPrimitive5"
    Me.EndPointPrimitive5.ReferenceToGuid = "725c8f765243486cb58b906f5d5e0ce5"
    Me.EndPointPrimitive5.Guid = Nothing
    Me.EndPointPrimitive5.Interaction = Nothing
    '
    'EndPointPrimitive2
    '
    Me.EndPointPrimitive2 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
    Me.EndPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.39, 0.44, 0, 0)
    Me.EndPointPrimitive2.Name = "EndPointPrimitive2"
    Me.EndPointPrimitive2.ReferenceToGuid = "21ab6bddaced4be1826f7b9e25d3ec9d"
    Me.EndPointPrimitive2.Guid = Nothing
    Me.EndPointPrimitive2.Interaction = Nothing
    '
    'HorizontalLine2
    '
    Me.HorizontalLine2 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
    Me.HorizontalLine2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 0.44, 7.3, 0.01)
    Me.HorizontalLine2.Color = System.Drawing.Color.Black
    Me.HorizontalLine2.Name = "HorizontalLine2"
    Me.HorizontalLine2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.HorizontalLine2.Guid = Nothing
    Me.HorizontalLine2.Interaction = Nothing
    Me.HorizontalLine2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.PageHeaderBand1.Guid = Nothing
    Me.PageHeaderBand1.Interaction = Nothing
    '
    'GroupHeaderBand1
    '
    Me.GroupHeaderBand1 = New Stimulsoft.Report.Components.StiGroupHeaderBand()
    Me.GroupHeaderBand1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 2.28, 7.49, 0)
    AddHandler Me.GroupHeaderBand1.GetValue, New Stimulsoft.Report.Events.StiValueEventHandler(AddressOf Me.GroupHeaderBand1__GetValue)
    Me.GroupHeaderBand1.Name = "GroupHeaderBand1"
    Me.GroupHeaderBand1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.GroupHeaderBand1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.GroupHeaderBand1.Guid = Nothing
    Me.GroupHeaderBand1.Interaction = Nothing
    AddHandler Me.GroupHeaderBand1.BeginRender, New System.EventHandler(AddressOf Me.GroupHeaderBand1_BeginRender)
    '
    'GroupHeaderBand2
    '
    Me.GroupHeaderBand2 = New Stimulsoft.Report.Components.StiGroupHeaderBand()
    Me.GroupHeaderBand2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 2.58, 7.49, 0.28)
    AddHandler Me.GroupHeaderBand2.GetValue, New Stimulsoft.Report.Events.StiValueEventHandler(AddressOf Me.GroupHeaderBand2__GetValue)
    Me.GroupHeaderBand2.Name = "GroupHeaderBand2"
    Me.GroupHeaderBand2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.GroupHeaderBand2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    '
    'Text29
    '
    Me.Text29 = New Stimulsoft.Report.Components.StiText()
    Me.Text29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.31, 0.04, 3.04, 0.2)
    Me.Text29.Guid = "25318423c5534692bc35e4eaff7ee614"
    Me.Text29.Name = "Text29"
    AddHandler Me.Text29.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text29__GetValue)
    Me.Text29.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text29.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text29.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text29.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Text29.Interaction = Nothing
    Me.Text29.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text29.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text29.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'Text31
    '
    Me.Text31 = New Stimulsoft.Report.Components.StiText()
    Me.Text31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.77, 0.04, 0.54, 0.2)
    Me.Text31.Guid = "6aefa211187a435b8e7fc15956ba2dd5"
    Me.Text31.Name = "Text31"
    AddHandler Me.Text31.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text31__GetValue)
    Me.Text31.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text31.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text31.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text31.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Text31.Interaction = Nothing
    Me.Text31.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text31.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text31.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'HorizontalLinePrimitive4
    '
    Me.HorizontalLinePrimitive4 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
    Me.HorizontalLinePrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 0.27, 4.06, 0.01)
    Me.HorizontalLinePrimitive4.Color = System.Drawing.Color.Black
    Me.HorizontalLinePrimitive4.Guid = "897e6f2528664692a65115a42b17a90e"
    Me.HorizontalLinePrimitive4.Name = "HorizontalLinePrimitive4"
    Me.HorizontalLinePrimitive4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.HorizontalLinePrimitive4.Interaction = Nothing
    Me.HorizontalLinePrimitive4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    '
    'EndPointPrimitive7
    '
    Me.EndPointPrimitive7 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
    Me.EndPointPrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 0.26, 0, 0)
    Me.EndPointPrimitive7.Name = "EndPointPrimitive7"
    Me.EndPointPrimitive7.ReferenceToGuid = "822c1abeea394719a7717c1a43fedd44"
    Me.EndPointPrimitive7.Guid = Nothing
    Me.EndPointPrimitive7.Interaction = Nothing
    '
    'EndPointPrimitive9
    '
    Me.EndPointPrimitive9 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
    Me.EndPointPrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.4, 0.27, 0, 0)
    Me.EndPointPrimitive9.Name = "EndPointPrimitive9"
    Me.EndPointPrimitive9.ReferenceToGuid = "0774cb611b0047708078443781f03b09"
    Me.EndPointPrimitive9.Guid = Nothing
    Me.EndPointPrimitive9.Interaction = Nothing
    '
    'StartPointPrimitive9
    '
    Me.StartPointPrimitive9 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
    Me.StartPointPrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.4, -0.03, 0, 0)
    Me.StartPointPrimitive9.Name = "StartPointPrimitive9"
    Me.StartPointPrimitive9.ReferenceToGuid = "0774cb611b0047708078443781f03b09"
    Me.StartPointPrimitive9.Guid = Nothing
    Me.StartPointPrimitive9.Interaction = Nothing
    '
    'StartPointPrimitive7
    '
    Me.StartPointPrimitive7 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
    Me.StartPointPrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, -0.01, 0, 0)
    Me.StartPointPrimitive7.Name = "StartPointPrimitive7"
    Me.StartPointPrimitive7.ReferenceToGuid = "822c1abeea394719a7717c1a43fedd44"
    Me.StartPointPrimitive7.Guid = Nothing
    Me.StartPointPrimitive7.Interaction = Nothing
    Me.GroupHeaderBand2.Guid = Nothing
    Me.GroupHeaderBand2.Interaction = Nothing
    AddHandler Me.GroupHeaderBand2.BeginRender, New System.EventHandler(AddressOf Me.GroupHeaderBand2_BeginRender)
    '
    'Data1
    '
    Me.Data1 = New Stimulsoft.Report.Components.StiDataBand()
    Me.Data1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 3.16, 7.49, 0.2)
    Me.Data1.DataSourceName = "wtbl"
    Me.Data1.Name = "Data1"
    Me.Data1.Sort = New String() {
        "ASC",
        "DATA",
        "ASC",
        "IDCF",
        "ASC",
        "NRDOC",
        "ASC",
        "ORD",
        "ASC",
        "CONTB",
        "ASC",
        "CONTC"}
    Me.Data1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Data1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Data1.BusinessObjectGuid = Nothing
    '
    'Text1
    '
    Me.Text1 = New Stimulsoft.Report.Components.StiText()
    Me.Text1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.11, 0, 0.28, 0.2)
    Me.Text1.Guid = "217d6b7755c4451c9494cc7c72e9478c"
    Me.Text1.Name = "Text1"
    AddHandler Me.Text1.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text1__GetValue)
    Me.Text1.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Text1.Interaction = Nothing
    Me.Text1.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text1.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text1.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'Text19
    '
    Me.Text19 = New Stimulsoft.Report.Components.StiText()
    Me.Text19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.73, 0, 0.93, 0.2)
    Me.Text19.Guid = "33a9ebb341b34fbdb11bf9e3de4764ff"
    Me.Text19.Name = "Text19"
    AddHandler Me.Text19.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text19__GetValue)
    Me.Text19.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
    Me.Text19.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text19.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text19.Font = New System.Drawing.Font("Arial", 9!)
    Me.Text19.Interaction = Nothing
    Me.Text19.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text19.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text19.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'Text21
    '
    Me.Text21 = New Stimulsoft.Report.Components.StiText()
    Me.Text21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.52, 0, 0.85, 0.2)
    Me.Text21.Guid = "16cacb369cf4470580cc690321f53606"
    Me.Text21.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
    Me.Text21.Name = "Text21"
    AddHandler Me.Text21.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text21__GetValue)
    Me.Text21.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
    Me.Text21.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text21.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text21.Font = New System.Drawing.Font("Arial", 9!)
    Me.Text21.Interaction = Nothing
    Me.Text21.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text21.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text21.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
    Me.Text21.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'Text16
    '
    Me.Text16 = New Stimulsoft.Report.Components.StiText()
    Me.Text16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.4, -0.01, 0.66, 0.2)
    Me.Text16.Name = "Text16"
    Me.Text16.NullValue = " "
    AddHandler Me.Text16.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text16__GetValue)
    Me.Text16.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
    Me.Text16.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text16.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Text16.Guid = Nothing
    Me.Text16.Interaction = Nothing
    Me.Text16.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text16.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text16.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("dd/MM/yyyy", " ")
    Me.Text16.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'Text18
    '
    Me.Text18 = New Stimulsoft.Report.Components.StiText()
    Me.Text18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.07, -0.01, 3.64, 0.2)
    Me.Text18.Guid = "bd9a2d7d6214403a95fc7a962b1fd302"
    Me.Text18.Name = "Text18"
    AddHandler Me.Text18.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text18__GetValue)
    Me.Text18.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
    Me.Text18.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text18.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text18.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Text18.Interaction = Nothing
    Me.Text18.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text18.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text18.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'Text20
    '
    Me.Text20 = New Stimulsoft.Report.Components.StiText()
    Me.Text20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.66, 0, 0.91, 0.2)
    Me.Text20.Guid = "68fa4ac3054e432aa71a851cb8442b0d"
    Me.Text20.Name = "Text20"
    AddHandler Me.Text20.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text20__GetValue)
    Me.Text20.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
    Me.Text20.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text20.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text20.Font = New System.Drawing.Font("Arial", 9!)
    Me.Text20.Interaction = Nothing
    Me.Text20.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text20.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text20.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'StartPointPrimitive15
    '
    Me.StartPointPrimitive15 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
    Me.StartPointPrimitive15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 0, 0, 0)
    Me.StartPointPrimitive15.Name = "StartPointPrimitive15"
    Me.StartPointPrimitive15.ReferenceToGuid = "f19c1df4f9364f27b340331a446f2f56"
    Me.StartPointPrimitive15.Guid = Nothing
    Me.StartPointPrimitive15.Interaction = Nothing
    '
    'EndPointPrimitive15
    '
    Me.EndPointPrimitive15 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
    Me.EndPointPrimitive15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 0.2, 0, 0)
    Me.EndPointPrimitive15.Name = "EndPointPrimitive15"
    Me.EndPointPrimitive15.ReferenceToGuid = "f19c1df4f9364f27b340331a446f2f56"
    Me.EndPointPrimitive15.Guid = Nothing
    Me.EndPointPrimitive15.Interaction = Nothing
    '
    'StartPointPrimitive14
    '
    Me.StartPointPrimitive14 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
    Me.StartPointPrimitive14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.4, 0, 0, 0)
    Me.StartPointPrimitive14.Name = "StartPointPrimitive14"
    Me.StartPointPrimitive14.ReferenceToGuid = "7dd0b73e21a942e6b90189e5613cc44e"
    Me.StartPointPrimitive14.Guid = Nothing
    Me.StartPointPrimitive14.Interaction = Nothing
    '
    'EndPointPrimitive14
    '
    Me.EndPointPrimitive14 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
    Me.EndPointPrimitive14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.4, 0.21, 0, 0)
    Me.EndPointPrimitive14.Name = "EndPointPrimitive14"
    Me.EndPointPrimitive14.ReferenceToGuid = "7dd0b73e21a942e6b90189e5613cc44e"
    Me.EndPointPrimitive14.Guid = Nothing
    Me.EndPointPrimitive14.Interaction = Nothing
    Me.Data1.DataRelationName = Nothing
    Me.Data1.Guid = Nothing
    Me.Data1.Interaction = Nothing
    Me.Data1.MasterComponent = Nothing
    AddHandler Me.Data1.Rendering, New System.EventHandler(AddressOf Me.Data1_Rendering)
    '
    'GroupFooterBand1
    '
    Me.GroupFooterBand1 = New Stimulsoft.Report.Components.StiGroupFooterBand()
    Me.GroupFooterBand1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 3.66, 7.49, 0.27)
    Me.GroupFooterBand1.Name = "GroupFooterBand1"
    Me.GroupFooterBand1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.GroupFooterBand1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    '
    'Text4
    '
    Me.Text4 = New Stimulsoft.Report.Components.StiText()
    Me.Text4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.4, 0.03, 0.63, 0.2)
    Me.Text4.Name = "Text4"
    AddHandler Me.Text4.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text4__GetValue)
    Me.Text4.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text4.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text4.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text4.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Text4.Guid = Nothing
    Me.Text4.Interaction = Nothing
    Me.Text4.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text4.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text4.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'Text22
    '
    Me.Text22 = New Stimulsoft.Report.Components.StiText()
    Me.Text22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.11, 0.03, 1.28, 0.2)
    Me.Text22.Guid = "cfddf53309b84dae86dc7632ccdd7612"
    Me.Text22.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
    Me.Text22.Name = "Text22"
    AddHandler Me.Text22.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text22__GetValue)
    Me.Text22.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text22.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text22.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text22.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Text22.Interaction = Nothing
    Me.Text22.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text22.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text22.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
    Me.Text22.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'Text24
    '
    Me.Text24 = New Stimulsoft.Report.Components.StiText()
    Me.Text24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.05, 0.03, 1.05, 0.2)
    Me.Text24.Guid = "46dc7c69eb204b1ea31bad5381e7fba0"
    Me.Text24.Name = "Text24"
    AddHandler Me.Text24.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text24__GetValue)
    Me.Text24.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text24.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text24.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text24.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Text24.Interaction = Nothing
    Me.Text24.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text24.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text24.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'HorizontalLinePrimitive2
    '
    Me.HorizontalLinePrimitive2 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
    Me.HorizontalLinePrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.38, 0.01, 3.02, 0.01)
    Me.HorizontalLinePrimitive2.Color = System.Drawing.Color.Black
    Me.HorizontalLinePrimitive2.Name = "HorizontalLinePrimitive2"
    Me.HorizontalLinePrimitive2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.HorizontalLinePrimitive2.Guid = Nothing
    Me.HorizontalLinePrimitive2.Interaction = Nothing
    Me.HorizontalLinePrimitive2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    '
    'StartPointPrimitive10
    '
    Me.StartPointPrimitive10 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
    Me.StartPointPrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 0, 0, 0)
    Me.StartPointPrimitive10.Name = "StartPointPrimitive10"
    Me.StartPointPrimitive10.ReferenceToGuid = "866be90bfc00454eb70cbd53b5a4beb1"
    Me.StartPointPrimitive10.Guid = Nothing
    Me.StartPointPrimitive10.Interaction = Nothing
    '
    'StartPointPrimitive11
    '
    Me.StartPointPrimitive11 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
    Me.StartPointPrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.4, 0.01, 0, 0)
    Me.StartPointPrimitive11.Name = "StartPointPrimitive11"
    Me.StartPointPrimitive11.ReferenceToGuid = "565ef333cff24db786afd8d6b7521a8e"
    Me.StartPointPrimitive11.Guid = Nothing
    Me.StartPointPrimitive11.Interaction = Nothing
    '
    'EndPointPrimitive11
    '
    Me.EndPointPrimitive11 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
    Me.EndPointPrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.4, 0.27, 0, 0)
    Me.EndPointPrimitive11.Name = "EndPointPrimitive11"
    Me.EndPointPrimitive11.ReferenceToGuid = "565ef333cff24db786afd8d6b7521a8e"
    Me.EndPointPrimitive11.Guid = Nothing
    Me.EndPointPrimitive11.Interaction = Nothing
    '
    'EndPointPrimitive10
    '
    Me.EndPointPrimitive10 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
    Me.EndPointPrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 0.28, 0, 0)
    Me.EndPointPrimitive10.Name = "EndPointPrimitive10"
    Me.EndPointPrimitive10.ReferenceToGuid = "866be90bfc00454eb70cbd53b5a4beb1"
    Me.EndPointPrimitive10.Guid = Nothing
    Me.EndPointPrimitive10.Interaction = Nothing
    Me.GroupFooterBand1.Guid = Nothing
    Me.GroupFooterBand1.Interaction = Nothing
    AddHandler Me.GroupFooterBand1.AfterPrint, New System.EventHandler(AddressOf Me.GroupFooterBand1_AfterPrint)
    '
    'GroupFooterBand2
    '
    Me.GroupFooterBand2 = New Stimulsoft.Report.Components.StiGroupFooterBand()
    Me.GroupFooterBand2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 4.23, 7.49, 0.32)
    Me.GroupFooterBand2.Name = "GroupFooterBand2"
    Me.GroupFooterBand2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.GroupFooterBand2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    '
    'Panel1
    '
    Me.Panel1 = New Stimulsoft.Report.Components.StiPanel()
    Me.Panel1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.95, 0, 3.33, 0.28)
    AddHandler Me.Panel1.BeforePrint, New System.EventHandler(AddressOf Me.Panel1_Conditions)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Panel1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    '
    'Text25
    '
    Me.Text25 = New Stimulsoft.Report.Components.StiText()
    Me.Text25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.52, 0.07, 0.71, 0.2)
    Me.Text25.Guid = "004ac99f5f7d4feb8ddc50418abb9fc5"
    Me.Text25.Name = "Text25"
    AddHandler Me.Text25.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text25__GetValue)
    Me.Text25.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text25.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text25.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text25.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Text25.Interaction = Nothing
    Me.Text25.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text25.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text25.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'Text26
    '
    Me.Text26 = New Stimulsoft.Report.Components.StiText()
    Me.Text26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2, 0.06, 1.42, 0.2)
    Me.Text26.Guid = "427d6c70c6d0481ba11b79162da6f006"
    Me.Text26.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
    Me.Text26.Name = "Text26"
    AddHandler Me.Text26.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text26__GetValue)
    Me.Text26.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text26.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text26.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text26.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Text26.Interaction = Nothing
    Me.Text26.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text26.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text26.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, " ", 3, True, False, " ")
    Me.Text26.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    '
    'Text28
    '
    Me.Text28 = New Stimulsoft.Report.Components.StiText()
    Me.Text28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.27, 0.06, 0.71, 0.2)
    Me.Text28.Guid = "d1dd70d264d94b409685e1d1a124cee6"
    Me.Text28.Name = "Text28"
    AddHandler Me.Text28.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text28__GetValue)
    Me.Text28.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text28.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text28.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text28.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Text28.Interaction = Nothing
    Me.Text28.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text28.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text28.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    Me.Panel1.Guid = Nothing
    Me.Panel1.Interaction = Nothing
    '
    'HorizontalLinePrimitive3
    '
    Me.HorizontalLinePrimitive3 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
    Me.HorizontalLinePrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 0.02, 7.3, 0.01)
    Me.HorizontalLinePrimitive3.Color = System.Drawing.Color.Black
    Me.HorizontalLinePrimitive3.Guid = "1f6c6f82f96846f285d4072331d3f877"
    Me.HorizontalLinePrimitive3.Name = "HorizontalLinePrimitive3"
    Me.HorizontalLinePrimitive3.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
    Me.HorizontalLinePrimitive3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.HorizontalLinePrimitive3.Interaction = Nothing
    Me.HorizontalLinePrimitive3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    '
    'StartPointPrimitive12
    '
    Me.StartPointPrimitive12 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
    Me.StartPointPrimitive12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 0.03, 0, 0)
    Me.StartPointPrimitive12.Name = "StartPointPrimitive12"
    Me.StartPointPrimitive12.ReferenceToGuid = "31a664d361f44911ba33a93127dd3e4b"
    Me.StartPointPrimitive12.Guid = Nothing
    Me.StartPointPrimitive12.Interaction = Nothing
    '
    'EndPointPrimitive12
    '
    Me.EndPointPrimitive12 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
    Me.EndPointPrimitive12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 0.29, 0, 0)
    Me.EndPointPrimitive12.Name = "EndPointPrimitive12"
    Me.EndPointPrimitive12.ReferenceToGuid = "31a664d361f44911ba33a93127dd3e4b"
    Me.EndPointPrimitive12.Guid = Nothing
    Me.EndPointPrimitive12.Interaction = Nothing
    Me.InitializeComponent2()
  End Sub
#End Region

End Class
