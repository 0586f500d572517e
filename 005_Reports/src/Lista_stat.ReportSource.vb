Imports System
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports Stimulsoft.Controls
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components

Partial Public Class Lista_stat
    Inherits Stimulsoft.Report.StiReport

#Region "#Report Code#"

    Private Sub InitializeComponent()
        Me.stat = New statDataSource
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "", "", "", GetType(String), "", True, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "varTitlu", "varTitlu", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_an", "var_an", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_cf", "var_cf", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_densoc", "var_densoc", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_pr_som", "var_pr_som", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "txtSan", "txtSan", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "wSemnat1", "wSemnat1", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "wSemnat2", "wSemnat2", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "wSemnat3", "wSemnat3", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "wSemnat4", "wSemnat4", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "wShowLuna", "wShowLuna", "", GetType(Integer), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_denSP1", "var_denSP1", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_denSP2", "var_denSP2", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_denSP3", "var_denSP3", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_denSP4", "var_denSP4", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_NewPageGrp", "var_NewPageGrp", "", GetType(Boolean), "False", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "wGrpNr", "wGrpNr", "", GetType(Integer), "-1", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "var_denO75", "var_denO75", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "vTxtSubgr", "vTxtSubgr", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "vAdresa", "vAdresa", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "txtPens", "txtPens", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "vDenRetP", "vDenRetP", "", GetType(String), "Retineri P. ", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "vDenO100", "vDenO100", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "noGrpUnit", "noGrpUnit", "", GetType(Integer), "0", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("Category", "varLA", "varLA", "", GetType(String), "''", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wSftExp", "wSftExp", "", GetType(String), "", False, False, False))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "pColVech", "pColVech", "", GetType(String), "Sp.Vec/Sum", False, False, False))
        Me.NeedsCompiling = False
        Me.Text168_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text160_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text148_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text145_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text142_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text137_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text134_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text131_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text128_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text103_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text96_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text132_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text186_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text173_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text149_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text147_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text146_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text144_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text143_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text141_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text140_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text139_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text138_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text136_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text135_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text133_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text130_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text129_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text105_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text104_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text98_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text97_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text95_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text157_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text150_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text172_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text110_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text185_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text127_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text126_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text125_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text124_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text123_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text122_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text121_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text120_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text119_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text118_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text117_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text116_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text115_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text114_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text113_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text112_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text111_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text109_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text108_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text107_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text106_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text102_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text101_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text100_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text94_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text93_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text92_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text91_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.varTitlu = ""
        Me.var_an = ""
        Me.var_cf = ""
        Me.var_densoc = ""
        Me.var_pr_som = ""
        Me.txtSan = ""
        Me.wSemnat1 = ""
        Me.wSemnat2 = ""
        Me.wSemnat3 = ""
        Me.wSemnat4 = ""
        Me.wShowLuna = 0
        Me.var_denSP1 = ""
        Me.var_denSP2 = ""
        Me.var_denSP3 = ""
        Me.var_denSP4 = ""
        Me.var_NewPageGrp = False
        Me.wGrpNr = -1
        Me.var_denO75 = ""
        Me.vTxtSubgr = ""
        Me.vAdresa = ""
        Me.txtPens = ""
        Me.vDenRetP = "Retineri P."
        Me.vDenO100 = ""
        Me.noGrpUnit = 0
        Me.varLA = "''"
        Me.wSftExp = ""
        Me.pColVech = "Sp.Vec/Sum"
        Me.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2
        Me.PreviewSettings = 30281823
        Me.ReferencedAssemblies = New String() {"System.Dll", "System.Drawing.Dll", "System.Windows.Forms.Dll", "System.Data.Dll", "System.Xml.Dll", "Stimulsoft.Controls.Dll", "Stimulsoft.Base.Dll", "Stimulsoft.Report.Dll"}
        Me.ReportAlias = "Lista stat"
        Me.ReportChanged = New Date(2024, 7, 10, 14, 1, 46, 700)
        Me.ReportCreated = New Date(2008, 12, 19, 13, 2, 38, 0)
        Me.ReportFile = "D:\b_teh\salarii_app\reports\rstat.mrt"
        Me.ReportGuid = "a0af87f44cf3476cbaedb7c50dfb0a37"
        Me.ReportName = "Lista stat"
        Me.ReportUnit = Stimulsoft.Report.StiReportUnitType.Inches
        Me.ReportVersion = "2011.1.904"
        Me.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.VB
        Me.Page1 = New Stimulsoft.Report.Components.StiPage
        Me.Page1.Guid = "fe8ef520d51d44598185d65f0518b118"
        Me.Page1.Name = "Page1"
        Me.Page1.Orientation = Stimulsoft.Report.Components.StiPageOrientation.Landscape
        Me.Page1.PageHeight = 8.27
        Me.Page1.PageWidth = 12
        Me.Page1.PaperSize = System.Drawing.Printing.PaperKind.A4
        Me.Page1.TitleBeforeHeader = True
        Me.Page1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 2, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Page1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.ReportTitle1 = New Stimulsoft.Report.Components.StiReportTitleBand
        Me.ReportTitle1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0.15, 11.6, 0.79)
        Me.ReportTitle1.Name = "ReportTitle1"
        Me.ReportTitle1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.ReportTitle1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text7 = New Stimulsoft.Report.Components.StiText
        Me.Text7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.55, 0.1, 4.34, 0.2)
        Me.Text7.Name = "Text7"
        AddHandler Me.Text7.GetValue, AddressOf Me.Text7__GetValue
        Me.Text7.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text7.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text7.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text7.Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold)
        Me.Text7.Guid = Nothing
        Me.Text7.Interaction = Nothing
        Me.Text7.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text7.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text7.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text46 = New Stimulsoft.Report.Components.StiText
        Me.Text46.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, 0.18, 4.15, 0.2)
        Me.Text46.Name = "Text46"
        AddHandler Me.Text46.GetValue, AddressOf Me.Text46__GetValue
        Me.Text46.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text46.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text46.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text46.Guid = Nothing
        Me.Text46.Interaction = Nothing
        Me.Text46.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text46.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text46.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text47 = New Stimulsoft.Report.Components.StiText
        Me.Text47.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, 0.39, 3.15, 0.2)
        Me.Text47.Name = "Text47"
        AddHandler Me.Text47.GetValue, AddressOf Me.Text47__GetValue
        Me.Text47.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text47.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text47.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text47.Guid = Nothing
        Me.Text47.Interaction = Nothing
        Me.Text47.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text47.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text47.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text179 = New Stimulsoft.Report.Components.StiText
        Me.Text179.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, 0.59, 4.69, 0.15)
        Me.Text179.Guid = "245446b705594542b6c7b5355028a523"
        Me.Text179.Name = "Text179"
        AddHandler Me.Text179.GetValue, AddressOf Me.Text179__GetValue
        Me.Text179.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text179.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text179.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text179.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text179.Interaction = Nothing
        Me.Text179.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text179.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text179.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.ReportTitle1.Guid = Nothing
        Me.ReportTitle1.Interaction = Nothing
        Me.PageFooter1 = New Stimulsoft.Report.Components.StiPageFooterBand
        Me.PageFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 7.77, 11.6, 0)
        Me.PageFooter1.Name = "PageFooter1"
        Me.PageFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.PageFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.PageFooter1.Guid = Nothing
        Me.PageFooter1.Interaction = Nothing
        Me.PageHeader1 = New Stimulsoft.Report.Components.StiPageHeaderBand
        Me.PageHeader1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 1.24, 11.6, 0.62)
        Me.PageHeader1.Name = "PageHeader1"
        Me.PageHeader1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.PageHeader1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text3 = New Stimulsoft.Report.Components.StiText
        Me.Text3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.34, 0, 0.2, 0.3)
        Me.Text3.Name = "Text3"
        AddHandler Me.Text3.GetValue, AddressOf Me.Text3__GetValue
        Me.Text3.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text3.Font = New System.Drawing.Font("Arial", 8)
        Me.Text3.Guid = Nothing
        Me.Text3.Interaction = Nothing
        Me.Text3.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text3.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text3.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text4 = New Stimulsoft.Report.Components.StiText
        Me.Text4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.22, 0.01, 0.38, 0.2)
        Me.Text4.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text4.Name = "Text4"
        AddHandler Me.Text4.GetValue, AddressOf Me.Text4__GetValue
        Me.Text4.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text4.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text4.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text4.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text4.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.Guid = Nothing
        Me.Text4.Interaction = Nothing
        Me.Text4.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text4.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text4.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text5 = New Stimulsoft.Report.Components.StiText
        Me.Text5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.65, 0.05, 1.2, 0.2)
        Me.Text5.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text5.Name = "Text5"
        AddHandler Me.Text5.GetValue, AddressOf Me.Text5__GetValue
        Me.Text5.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text5.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text5.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text5.Font = New System.Drawing.Font("Arial", 8)
        Me.Text5.Guid = Nothing
        Me.Text5.Interaction = Nothing
        Me.Text5.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text5.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text5.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text18 = New Stimulsoft.Report.Components.StiText
        Me.Text18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.56, 0.01, 0.69, 0.14)
        Me.Text18.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text18.Name = "Text18"
        AddHandler Me.Text18.GetValue, AddressOf Me.Text18__GetValue
        Me.Text18.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text18.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text18.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text18.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text18.Font = New System.Drawing.Font("Arial", 8)
        Me.Text18.Guid = Nothing
        Me.Text18.Interaction = Nothing
        Me.Text18.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text18.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text18.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text22 = New Stimulsoft.Report.Components.StiText
        Me.Text22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.21, 0.01, 0.57, 0.2)
        Me.Text22.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text22.Name = "Text22"
        AddHandler Me.Text22.GetValue, AddressOf Me.Text22__GetValue
        Me.Text22.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text22.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text22.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text22.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text22.Guid = Nothing
        Me.Text22.Interaction = Nothing
        Me.Text22.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text22.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text22.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text23 = New Stimulsoft.Report.Components.StiText
        Me.Text23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.83, 0.01, 0.62, 0.2)
        Me.Text23.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text23.Name = "Text23"
        AddHandler Me.Text23.GetValue, AddressOf Me.Text23__GetValue
        Me.Text23.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text23.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text23.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text23.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text23.Guid = Nothing
        Me.Text23.Interaction = Nothing
        Me.Text23.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text23.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text23.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text26 = New Stimulsoft.Report.Components.StiText
        Me.Text26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.5, 0.01, 0.7, 0.2)
        Me.Text26.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text26.Name = "Text26"
        AddHandler Me.Text26.GetValue, AddressOf Me.Text26__GetValue
        Me.Text26.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text26.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text26.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text26.Font = New System.Drawing.Font("Arial", 8)
        Me.Text26.Guid = Nothing
        Me.Text26.Interaction = Nothing
        Me.Text26.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text26.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text26.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text28 = New Stimulsoft.Report.Components.StiText
        Me.Text28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.95, 0.01, 0.35, 0.2)
        Me.Text28.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text28.Name = "Text28"
        AddHandler Me.Text28.GetValue, AddressOf Me.Text28__GetValue
        Me.Text28.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text28.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text28.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text28.Font = New System.Drawing.Font("Arial", 8)
        Me.Text28.Guid = Nothing
        Me.Text28.Interaction = Nothing
        Me.Text28.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text28.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text28.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text32 = New Stimulsoft.Report.Components.StiText
        Me.Text32.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.41, 0.01, 0.67, 0.16)
        Me.Text32.Name = "Text32"
        AddHandler Me.Text32.GetValue, AddressOf Me.Text32__GetValue
        Me.Text32.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text32.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text32.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text32.Font = New System.Drawing.Font("Arial", 8)
        Me.Text32.Guid = Nothing
        Me.Text32.Interaction = Nothing
        Me.Text32.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text32.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text32.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text33 = New Stimulsoft.Report.Components.StiText
        Me.Text33.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7, 0.2, 0.55, 0.2)
        Me.Text33.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text33.Name = "Text33"
        AddHandler Me.Text33.GetValue, AddressOf Me.Text33__GetValue
        Me.Text33.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text33.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text33.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text33.Font = New System.Drawing.Font("Arial", 8)
        Me.Text33.Guid = Nothing
        Me.Text33.Interaction = Nothing
        Me.Text33.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text33.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text33.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text34 = New Stimulsoft.Report.Components.StiText
        Me.Text34.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.96, 0.01, 0.65, 0.2)
        Me.Text34.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text34.Name = "Text34"
        AddHandler Me.Text34.GetValue, AddressOf Me.Text34__GetValue
        Me.Text34.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text34.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text34.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text34.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text34.Font = New System.Drawing.Font("Arial", 8)
        Me.Text34.Guid = Nothing
        Me.Text34.Interaction = Nothing
        Me.Text34.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text34.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text34.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text35 = New Stimulsoft.Report.Components.StiText
        Me.Text35.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.18, 0.01, 0.67, 0.2)
        Me.Text35.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text35.Name = "Text35"
        AddHandler Me.Text35.GetValue, AddressOf Me.Text35__GetValue
        Me.Text35.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text35.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text35.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text35.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text35.Font = New System.Drawing.Font("Arial", 8)
        Me.Text35.Guid = Nothing
        Me.Text35.Interaction = Nothing
        Me.Text35.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text35.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text35.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text37 = New Stimulsoft.Report.Components.StiText
        Me.Text37.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.81, 0.08, 0.85, 0.2)
        Me.Text37.Name = "Text37"
        AddHandler Me.Text37.GetValue, AddressOf Me.Text37__GetValue
        Me.Text37.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text37.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text37.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text37.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text37.Guid = Nothing
        Me.Text37.Interaction = Nothing
        Me.Text37.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text37.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text37.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text38 = New Stimulsoft.Report.Components.StiText
        Me.Text38.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.83, 0.41, 0.75, 0.2)
        Me.Text38.Name = "Text38"
        AddHandler Me.Text38.GetValue, AddressOf Me.Text38__GetValue
        Me.Text38.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text38.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text38.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text38.Font = New System.Drawing.Font("Arial", 8)
        Me.Text38.Guid = Nothing
        Me.Text38.Interaction = Nothing
        Me.Text38.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text38.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text38.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text58 = New Stimulsoft.Report.Components.StiText
        Me.Text58.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, 0.39, 1.2, 0.2)
        Me.Text58.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text58.Name = "Text58"
        AddHandler Me.Text58.GetValue, AddressOf Me.Text58__GetValue
        Me.Text58.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text58.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text58.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text58.Font = New System.Drawing.Font("Arial", 8)
        Me.Text58.Guid = Nothing
        Me.Text58.Interaction = Nothing
        Me.Text58.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text58.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text58.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text59 = New Stimulsoft.Report.Components.StiText
        Me.Text59.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.9, 0.2, 0.7, 0.2)
        Me.Text59.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text59.Name = "Text59"
        AddHandler Me.Text59.GetValue, AddressOf Me.Text59__GetValue
        Me.Text59.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text59.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text59.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text59.Font = New System.Drawing.Font("Arial", 8)
        Me.Text59.Guid = Nothing
        Me.Text59.Interaction = Nothing
        Me.Text59.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text59.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text59.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text60 = New Stimulsoft.Report.Components.StiText
        Me.Text60.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.9, 0.4, 0.7, 0.2)
        Me.Text60.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text60.Name = "Text60"
        AddHandler Me.Text60.GetValue, AddressOf Me.Text60__GetValue
        Me.Text60.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text60.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text60.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text60.Font = New System.Drawing.Font("Arial", 8)
        Me.Text60.Guid = Nothing
        Me.Text60.Interaction = Nothing
        Me.Text60.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text60.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text60.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text61 = New Stimulsoft.Report.Components.StiText
        Me.Text61.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.6, 0.2, 0.69, 0.16)
        Me.Text61.Name = "Text61"
        AddHandler Me.Text61.GetValue, AddressOf Me.Text61__GetValue
        Me.Text61.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text61.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text61.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text61.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text61.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text61.Guid = Nothing
        Me.Text61.Interaction = Nothing
        Me.Text61.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text61.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text61.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text62 = New Stimulsoft.Report.Components.StiText
        Me.Text62.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.58, 0.4, 0.64, 0.2)
        Me.Text62.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text62.Name = "Text62"
        AddHandler Me.Text62.GetValue, AddressOf Me.Text62__GetValue
        Me.Text62.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text62.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text62.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text62.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text62.Font = New System.Drawing.Font("Arial", 8)
        Me.Text62.Guid = Nothing
        Me.Text62.Interaction = Nothing
        Me.Text62.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text62.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text62.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text20 = New Stimulsoft.Report.Components.StiText
        Me.Text20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.21, 0.2, 0.57, 0.2)
        Me.Text20.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text20.Name = "Text20"
        AddHandler Me.Text20.GetValue, AddressOf Me.Text20__GetValue
        Me.Text20.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text20.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text20.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text20.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text20.Guid = Nothing
        Me.Text20.Interaction = Nothing
        Me.Text20.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text20.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text20.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text63 = New Stimulsoft.Report.Components.StiText
        Me.Text63.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.2, 0.41, 0.57, 0.2)
        Me.Text63.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text63.Name = "Text63"
        AddHandler Me.Text63.GetValue, AddressOf Me.Text63__GetValue
        Me.Text63.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text63.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text63.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text63.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text63.Guid = Nothing
        Me.Text63.Interaction = Nothing
        Me.Text63.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text63.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text63.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text21 = New Stimulsoft.Report.Components.StiText
        Me.Text21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.78, 0.2, 0.72, 0.2)
        Me.Text21.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text21.Name = "Text21"
        AddHandler Me.Text21.GetValue, AddressOf Me.Text21__GetValue
        Me.Text21.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text21.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text21.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text21.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text21.Guid = Nothing
        Me.Text21.Interaction = Nothing
        Me.Text21.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text21.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text21.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text64 = New Stimulsoft.Report.Components.StiText
        Me.Text64.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.78, 0.41, 0.71, 0.2)
        Me.Text64.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text64.Name = "Text64"
        AddHandler Me.Text64.GetValue, AddressOf Me.Text64__GetValue
        Me.Text64.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text64.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text64.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text64.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text64.Guid = Nothing
        Me.Text64.Interaction = Nothing
        Me.Text64.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text64.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text64.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text65 = New Stimulsoft.Report.Components.StiText
        Me.Text65.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.5, 0.2, 0.7, 0.2)
        Me.Text65.Name = "Text65"
        AddHandler Me.Text65.GetValue, AddressOf Me.Text65__GetValue
        Me.Text65.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text65.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text65.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text65.Font = New System.Drawing.Font("Arial", 8)
        Me.Text65.Guid = Nothing
        Me.Text65.Interaction = Nothing
        Me.Text65.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text65.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text65.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text66 = New Stimulsoft.Report.Components.StiText
        Me.Text66.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.73, 0.4, 0.48, 0.2)
        Me.Text66.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text66.Name = "Text66"
        AddHandler Me.Text66.GetValue, AddressOf Me.Text66__GetValue
        Me.Text66.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text66.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text66.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text66.Font = New System.Drawing.Font("Arial", 8)
        Me.Text66.Guid = Nothing
        Me.Text66.Interaction = Nothing
        Me.Text66.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text66.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text66.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text29 = New Stimulsoft.Report.Components.StiText
        Me.Text29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.22, 0.2, 0.58, 0.2)
        Me.Text29.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text29.Name = "Text29"
        AddHandler Me.Text29.GetValue, AddressOf Me.Text29__GetValue
        Me.Text29.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text29.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text29.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text29.Font = New System.Drawing.Font("Arial", 8)
        Me.Text29.Guid = Nothing
        Me.Text29.Interaction = Nothing
        Me.Text29.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text29.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text29.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text67 = New Stimulsoft.Report.Components.StiText
        Me.Text67.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.86, 0.2, 0.53, 0.2)
        Me.Text67.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text67.Name = "Text67"
        AddHandler Me.Text67.GetValue, AddressOf Me.Text67__GetValue
        Me.Text67.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text67.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text67.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text67.Font = New System.Drawing.Font("Arial", 8)
        Me.Text67.Guid = Nothing
        Me.Text67.Interaction = Nothing
        Me.Text67.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text67.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text67.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text68 = New Stimulsoft.Report.Components.StiText
        Me.Text68.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.85, 0.4, 0.55, 0.2)
        Me.Text68.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text68.Name = "Text68"
        AddHandler Me.Text68.GetValue, AddressOf Me.Text68__GetValue
        Me.Text68.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text68.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text68.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text68.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text68.Guid = Nothing
        Me.Text68.Interaction = Nothing
        Me.Text68.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text68.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text68.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text69 = New Stimulsoft.Report.Components.StiText
        Me.Text69.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.41, 0.2, 0.69, 0.13)
        Me.Text69.Name = "Text69"
        AddHandler Me.Text69.GetValue, AddressOf Me.Text69__GetValue
        Me.Text69.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text69.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text69.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text69.Font = New System.Drawing.Font("Arial", 8)
        Me.Text69.Guid = Nothing
        Me.Text69.Interaction = Nothing
        Me.Text69.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text69.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text69.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text70 = New Stimulsoft.Report.Components.StiText
        Me.Text70.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.41, 0.41, 0.59, 0.16)
        Me.Text70.Name = "Text70"
        AddHandler Me.Text70.GetValue, AddressOf Me.Text70__GetValue
        Me.Text70.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text70.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text70.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text70.Font = New System.Drawing.Font("Arial", 8)
        Me.Text70.Guid = Nothing
        Me.Text70.Interaction = Nothing
        Me.Text70.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text70.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text70.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text71 = New Stimulsoft.Report.Components.StiText
        Me.Text71.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7, 0.4, 0.55, 0.2)
        Me.Text71.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text71.Name = "Text71"
        AddHandler Me.Text71.GetValue, AddressOf Me.Text71__GetValue
        Me.Text71.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text71.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text71.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text71.Font = New System.Drawing.Font("Arial", 8)
        Me.Text71.Guid = Nothing
        Me.Text71.Interaction = Nothing
        Me.Text71.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text71.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text71.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text72 = New Stimulsoft.Report.Components.StiText
        Me.Text72.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.55, 0.2, 0.65, 0.2)
        Me.Text72.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text72.Name = "Text72"
        AddHandler Me.Text72.GetValue, AddressOf Me.Text72__GetValue
        Me.Text72.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text72.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text72.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text72.Font = New System.Drawing.Font("Arial", 8)
        Me.Text72.Guid = Nothing
        Me.Text72.Interaction = Nothing
        Me.Text72.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text72.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text72.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text73 = New Stimulsoft.Report.Components.StiText
        Me.Text73.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.55, 0.4, 0.65, 0.2)
        Me.Text73.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text73.Name = "Text73"
        AddHandler Me.Text73.GetValue, AddressOf Me.Text73__GetValue
        Me.Text73.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text73.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text73.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text73.Font = New System.Drawing.Font("Arial", 8)
        Me.Text73.Guid = Nothing
        Me.Text73.Interaction = Nothing
        Me.Text73.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text73.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text73.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text74 = New Stimulsoft.Report.Components.StiText
        Me.Text74.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.2, 0.2, 0.65, 0.2)
        Me.Text74.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text74.Name = "Text74"
        AddHandler Me.Text74.GetValue, AddressOf Me.Text74__GetValue
        Me.Text74.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text74.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text74.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text74.Font = New System.Drawing.Font("Arial", 8)
        Me.Text74.Guid = Nothing
        Me.Text74.Interaction = Nothing
        Me.Text74.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text74.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text74.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text75 = New Stimulsoft.Report.Components.StiText
        Me.Text75.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.2, 0.4, 0.65, 0.2)
        Me.Text75.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text75.Name = "Text75"
        AddHandler Me.Text75.GetValue, AddressOf Me.Text75__GetValue
        Me.Text75.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text75.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text75.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text75.Font = New System.Drawing.Font("Arial", 8)
        Me.Text75.Guid = Nothing
        Me.Text75.Interaction = Nothing
        Me.Text75.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text75.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text75.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text36 = New Stimulsoft.Report.Components.StiText
        Me.Text36.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.63, 0.15, 0.65, 0.17)
        Me.Text36.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text36.Name = "Text36"
        AddHandler Me.Text36.GetValue, AddressOf Me.Text36__GetValue
        Me.Text36.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text36.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text36.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text36.Font = New System.Drawing.Font("Arial", 8)
        Me.Text36.Guid = Nothing
        Me.Text36.Interaction = Nothing
        Me.Text36.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text36.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text36.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text159 = New Stimulsoft.Report.Components.StiText
        Me.Text159.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.2, 0.21, 0.5, 0.2)
        Me.Text159.Guid = "138e90d93b064bc0baf9bab6b6c5c5a9"
        Me.Text159.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text159.Name = "Text159"
        AddHandler Me.Text159.GetValue, AddressOf Me.Text159__GetValue
        Me.Text159.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text159.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text159.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text159.Font = New System.Drawing.Font("Arial", 8)
        Me.Text159.Interaction = Nothing
        Me.Text159.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text159.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text159.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text166 = New Stimulsoft.Report.Components.StiText
        Me.Text166.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.28, 0.33, 0.47, 0.16)
        AddHandler Me.Text166.BeforePrint, AddressOf Me.Text166_Conditions
        Me.Text166.Guid = "4e2d3243aea449488fbda217da6f547f"
        Me.Text166.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text166.Name = "Text166"
        AddHandler Me.Text166.GetValue, AddressOf Me.Text166__GetValue
        Me.Text166.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text166.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text166.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text166.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text166.Interaction = Nothing
        Me.Text166.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text166.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text166.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text170 = New Stimulsoft.Report.Components.StiText
        Me.Text170.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.51, 0.01, 0.75, 0.2)
        Me.Text170.Guid = "7ee95fff5ae24e488fbded012f16e919"
        Me.Text170.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text170.Name = "Text170"
        AddHandler Me.Text170.GetValue, AddressOf Me.Text170__GetValue
        Me.Text170.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text170.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text170.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text170.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text170.Font = New System.Drawing.Font("Arial", 8)
        Me.Text170.Interaction = Nothing
        Me.Text170.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text170.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text170.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text181 = New Stimulsoft.Report.Components.StiText
        Me.Text181.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.91, 0.02, 0.36, 0.2)
        Me.Text181.Guid = "c5cd0adc152a439290ada52a5f0b61f9"
        Me.Text181.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text181.Name = "Text181"
        AddHandler Me.Text181.GetValue, AddressOf Me.Text181__GetValue
        Me.Text181.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text181.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text181.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text181.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text181.Font = New System.Drawing.Font("Arial", 6, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text181.Interaction = Nothing
        Me.Text181.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text181.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text181.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text184 = New Stimulsoft.Report.Components.StiText
        Me.Text184.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.48, 0.4, 0.29, 0.19)
        Me.Text184.Guid = "de8af223db1b4d8ca6ac3c1783828af8"
        Me.Text184.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text184.Name = "Text184"
        AddHandler Me.Text184.GetValue, AddressOf Me.Text184__GetValue
        Me.Text184.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text184.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text184.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text184.Font = New System.Drawing.Font("Arial", 8)
        Me.Text184.Interaction = Nothing
        Me.Text184.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text184.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text184.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text25 = New Stimulsoft.Report.Components.StiText
        Me.Text25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.22, 0.02, 0.58, 0.2)
        Me.Text25.Guid = "6b220636b1c843ce96f302005abe7c78"
        Me.Text25.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text25.Name = "Text25"
        AddHandler Me.Text25.GetValue, AddressOf Me.Text25__GetValue
        Me.Text25.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text25.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text25.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text25.Font = New System.Drawing.Font("Arial", 8)
        Me.Text25.Interaction = Nothing
        Me.Text25.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text25.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text25.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text30 = New Stimulsoft.Report.Components.StiText
        Me.Text30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.22, 0.4, 0.58, 0.2)
        Me.Text30.Guid = "0840c919a11146078e3fca82c4c31886"
        Me.Text30.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text30.Name = "Text30"
        AddHandler Me.Text30.GetValue, AddressOf Me.Text30__GetValue
        Me.Text30.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text30.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text30.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text30.Font = New System.Drawing.Font("Arial", 8)
        Me.Text30.Interaction = Nothing
        Me.Text30.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text30.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text30.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.StartPointPrimitive3 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.9, 0, 0, 0)
        Me.StartPointPrimitive3.Name = "StartPointPrimitive3"
        Me.StartPointPrimitive3.ReferenceToGuid = "c0d69983bfcc4ec9b6b09f4857bbbc00"
        Me.StartPointPrimitive3.Guid = Nothing
        Me.StartPointPrimitive3.Interaction = Nothing
        Me.StartPointPrimitive4 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.6, 0, 0, 0)
        Me.StartPointPrimitive4.Name = "StartPointPrimitive4"
        Me.StartPointPrimitive4.ReferenceToGuid = "41679477599b4903b65bb60d68a12147"
        Me.StartPointPrimitive4.Guid = Nothing
        Me.StartPointPrimitive4.Interaction = Nothing
        Me.InitializeComponent2()
    End Sub

#End Region

End Class
