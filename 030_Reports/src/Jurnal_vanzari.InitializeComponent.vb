Option Strict Off
Option Explicit On
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Partial Public Class Jurnal_vanzari
    Inherits Stimulsoft.Report.StiReport
    
    Private Sub InitializeComponent()
        Me.wtrec = New Reports.Jurnal_vanzari.wtrecDataSource()
        Me.wtbl = New Reports.Jurnal_vanzari.wtblDataSource()
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_lunaRO", "var_lunaRO", "", GetType(String), "", false, false, false))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_an", "var_an", "", GetType(String), "", false, false, false))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_densoc", "var_densoc", "", GetType(String), "", false, false, false))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_PER", "var_PER", "", GetType(String), "", false, false, false))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_titlu", "var_titlu", "", GetType(String), "", false, false, false))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_cf", "var_cf", "", GetType(String), "", false, false, false))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wTotNeexB", "wTotNeexB", "", GetType(Decimal), "0", false, false, false))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wTotNeexT", "wTotNeexT", "", GetType(Decimal), "0", false, false, false))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "w_dataOra", "w_dataOra", "", GetType(String), "", false, false, false))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wTotB1", "wTotB1", "", GetType(Decimal), "", false, false, false))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wTotB2", "wTotB2", "", GetType(Decimal), "", false, false, false))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wTotT1", "wTotT1", "", GetType(Decimal), "", false, false, false))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wTotT2", "wTotT2", "", GetType(Decimal), "", false, false, false))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wSemnat1", "wSemnat1", "", GetType(String), "", false, false, false))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wSemnat2", "wSemnat2", "", GetType(String), "", false, false, false))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wSemnat3", "wSemnat3", "", GetType(String), "", false, false, false))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wBlWh", "wBlWh", "", GetType(Integer), "0", false, false, false))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "vRegCom", "vRegCom", "", GetType(String), "", false, false, false))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "vCapital", "vCapital", "", GetType(String), "", false, false, false))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "vAdresa", "vAdresa", "", GetType(String), "", false, false, false))
        Me.Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "WPART", "WPART", "", GetType(String), "", false, false, false))
        Me.NeedsCompiling = false
        Me.Text129_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text124_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text128_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text127_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text68_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text67_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text76_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text73_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text63_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text59_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text57_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text54_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text44_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text33_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text32_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text115_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text114_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text112_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.Text116_Sum = New Stimulsoft.Report.Dictionary.StiSumDecimalFunctionService
        Me.var_lunaRO = ""
        Me.var_an = ""
        Me.var_densoc = ""
        Me.var_PER = ""
        Me.var_titlu = ""
        Me.var_cf = ""
        Me.wTotNeexB = CType(0,Decimal)
        Me.wTotNeexT = CType(0,Decimal)
        Me.w_dataOra = ""
        Me.wTotB1 = Nothing
        Me.wTotB2 = Nothing
        Me.wTotT1 = Nothing
        Me.wTotT2 = Nothing
        Me.wSemnat1 = ""
        Me.wSemnat2 = ""
        Me.wSemnat3 = ""
        Me.wBlWh = CType(0,Integer)
        Me.vRegCom = ""
        Me.vCapital = ""
        Me.vAdresa = ""
        Me.WPART = ""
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
        Me.ReportAlias = "Jurnal vanzari"
        Me.ReportChanged = New Date(2023, 4, 20, 12, 0, 43, 0)
        Me.ReportCreated = New Date(2009, 1, 31, 9, 28, 50, 0)
        Me.ReportFile = "D:\b_teh\contab_app\reports\jcli.mrt"
        Me.ReportGuid = "10f14d42cf174d0c92aa75f58d704936"
        Me.ReportName = "Jurnal vanzari"
        Me.ReportUnit = Stimulsoft.Report.StiReportUnitType.Inches
        Me.ReportVersion = "2011.1.904"
        Me.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.VB
        Me.Page1 = New Stimulsoft.Report.Components.StiPage()
        CType(Me.Page1,Stimulsoft.Report.Components.StiComponent).Guid = "f88faf43fbe04996a8f84dafa3105971"
        CType(Me.Page1,Stimulsoft.Report.Components.StiComponent).Name = "Page1"
        Me.Page1.Orientation = Stimulsoft.Report.Components.StiPageOrientation.Landscape
        Me.Page1.PageHeight = 8.27
        Me.Page1.PageWidth = 11.69
        Me.Page1.PaperSize = System.Drawing.Printing.PaperKind.A4
        Me.Page1.TitleBeforeHeader = true
        CType(Me.Page1,Stimulsoft.Report.Components.StiContainer).Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 2, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        CType(Me.Page1,Stimulsoft.Report.Components.StiContainer).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.ReportTitle1 = New Stimulsoft.Report.Components.StiReportTitleBand()
        CType(Me.ReportTitle1,Stimulsoft.Report.Components.StiComponent).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0.15, 11.1, 0.84)
        CType(Me.ReportTitle1,Stimulsoft.Report.Components.StiComponent).Name = "ReportTitle1"
        CType(Me.ReportTitle1,Stimulsoft.Report.Components.StiContainer).Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        CType(Me.ReportTitle1,Stimulsoft.Report.Components.StiContainer).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text46 = New Stimulsoft.Report.Components.StiText()
        Me.Text46.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 0.16, 3.69, 0.16)
        CType(Me.Text46,Stimulsoft.Report.Components.StiComponent).Guid = "777d5afbdfff4a18a783ee803cc8e950"
        CType(Me.Text46,Stimulsoft.Report.Components.StiComponent).Name = "Text46"
        AddHandler CType(Me.Text46,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text46__GetValue
        Me.Text46.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text46.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text46.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        CType(Me.Text46,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text46.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text46.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text46.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text1 = New Stimulsoft.Report.Components.StiText()
        Me.Text1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.92, 0.16, 2.15, 0.21)
        CType(Me.Text1,Stimulsoft.Report.Components.StiComponent).Guid = "c297d2e0a5b540eb96465736733973ca"
        CType(Me.Text1,Stimulsoft.Report.Components.StiComponent).Name = "Text1"
        AddHandler CType(Me.Text1,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text1__GetValue
        Me.Text1.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text1.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        CType(Me.Text1,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text1.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text1.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text1.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text102 = New Stimulsoft.Report.Components.StiText()
        Me.Text102.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.04, 0.18, 2.89, 0.21)
        CType(Me.Text102,Stimulsoft.Report.Components.StiComponent).Guid = "270c0d0bea234aee9951f27e86b69a63"
        CType(Me.Text102,Stimulsoft.Report.Components.StiComponent).Name = "Text102"
        AddHandler CType(Me.Text102,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text102__GetValue
        Me.Text102.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text102.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text102.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text102.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        CType(Me.Text102,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text102.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text102.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text102.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text3 = New Stimulsoft.Report.Components.StiText()
        Me.Text3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.94, 0.6, 1.12, 0.16)
        CType(Me.Text3,Stimulsoft.Report.Components.StiComponent).Guid = "818ca85ee1d14cf99e0c656fa6f924a2"
        CType(Me.Text3,Stimulsoft.Report.Components.StiComponent).Name = "Text3"
        AddHandler CType(Me.Text3,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text3__GetValue
        Me.Text3.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text3.Font = New System.Drawing.Font("Arial", 8!)
        CType(Me.Text3,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text3.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text3.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text3.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text4 = New Stimulsoft.Report.Components.StiText()
        Me.Text4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.07, 0.32, 3.5, 0.15)
        CType(Me.Text4,Stimulsoft.Report.Components.StiComponent).Guid = "15243b8b618342a2bf0f0b6be8dccc5b"
        CType(Me.Text4,Stimulsoft.Report.Components.StiComponent).Name = "Text4"
        AddHandler CType(Me.Text4,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text4__GetValue
        Me.Text4.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text4.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text4.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text4.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        CType(Me.Text4,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text4.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text4.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text4.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text5 = New Stimulsoft.Report.Components.StiText()
        Me.Text5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 0.45, 3.5, 0.17)
        CType(Me.Text5,Stimulsoft.Report.Components.StiComponent).Guid = "f3988cfe8c3e40a794520cbd2053e88c"
        CType(Me.Text5,Stimulsoft.Report.Components.StiComponent).Name = "Text5"
        AddHandler CType(Me.Text5,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text5__GetValue
        Me.Text5.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text5.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text5.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text5.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        CType(Me.Text5,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text5.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text5.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text5.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text131 = New Stimulsoft.Report.Components.StiText()
        Me.Text131.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 0.57, 4.69, 0.15)
        CType(Me.Text131,Stimulsoft.Report.Components.StiComponent).Guid = "48ba11ea71294e90bb5d4749a48ba425"
        CType(Me.Text131,Stimulsoft.Report.Components.StiComponent).Name = "Text131"
        AddHandler CType(Me.Text131,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text131__GetValue
        Me.Text131.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text131.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text131.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text131.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        CType(Me.Text131,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text131.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text131.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text131.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text132 = New Stimulsoft.Report.Components.StiText()
        Me.Text132.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 0.67, 2.69, 0.15)
        CType(Me.Text132,Stimulsoft.Report.Components.StiComponent).Guid = "1f7af6dbe4ad4705acf90b8e13000fd0"
        CType(Me.Text132,Stimulsoft.Report.Components.StiComponent).Name = "Text132"
        AddHandler CType(Me.Text132,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text132__GetValue
        Me.Text132.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text132.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text132.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text132.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        CType(Me.Text132,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text132.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text132.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text132.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        CType(Me.ReportTitle1,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.ReportTitle1,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.PageFooter1 = New Stimulsoft.Report.Components.StiPageFooterBand()
        CType(Me.PageFooter1,Stimulsoft.Report.Components.StiComponent).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 7.58, 11.1, 0.21)
        CType(Me.PageFooter1,Stimulsoft.Report.Components.StiComponent).Name = "PageFooter1"
        CType(Me.PageFooter1,Stimulsoft.Report.Components.StiContainer).Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        CType(Me.PageFooter1,Stimulsoft.Report.Components.StiContainer).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text50 = New Stimulsoft.Report.Components.StiText()
        Me.Text50.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.18, 0.02, 2.05, 0.15)
        CType(Me.Text50,Stimulsoft.Report.Components.StiComponent).Guid = "a1525e3b8b5447fd925b3b1d44b0d49a"
        CType(Me.Text50,Stimulsoft.Report.Components.StiComponent).Name = "Text50"
        AddHandler CType(Me.Text50,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text50__GetValue
        Me.Text50.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text50.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text50.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text50.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Italic)
        CType(Me.Text50,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text50.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text50.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text50.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text51 = New Stimulsoft.Report.Components.StiText()
        Me.Text51.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.74, 0.01, 2.17, 0.16)
        CType(Me.Text51,Stimulsoft.Report.Components.StiComponent).Guid = "88616eeaec5749d7b90562606a1920eb"
        CType(Me.Text51,Stimulsoft.Report.Components.StiComponent).Name = "Text51"
        AddHandler CType(Me.Text51,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text51__GetValue
        Me.Text51.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text51.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text51.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text51.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Italic)
        CType(Me.Text51,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text51.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text51.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text51.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        CType(Me.PageFooter1,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.PageFooter1,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.PageHeader1 = New Stimulsoft.Report.Components.StiPageHeaderBand()
        CType(Me.PageHeader1,Stimulsoft.Report.Components.StiComponent).ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 1.29, 11.1, 1.45)
        CType(Me.PageHeader1,Stimulsoft.Report.Components.StiComponent).Name = "PageHeader1"
        CType(Me.PageHeader1,Stimulsoft.Report.Components.StiContainer).Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        CType(Me.PageHeader1,Stimulsoft.Report.Components.StiContainer).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text2 = New Stimulsoft.Report.Components.StiText()
        Me.Text2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.42, 0.04, 1.77, 0.44)
        CType(Me.Text2,Stimulsoft.Report.Components.StiComponent).Guid = "d8e09c14233444379c1d1d9ee0756676"
        Me.Text2.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text2,Stimulsoft.Report.Components.StiComponent).Name = "Text2"
        AddHandler CType(Me.Text2,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text2__GetValue
        Me.Text2.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text2.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        CType(Me.Text2,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text2.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text2.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text2.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text14 = New Stimulsoft.Report.Components.StiText()
        Me.Text14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.45, 0.52, 0.55, 0.27)
        Me.Text14.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text14,Stimulsoft.Report.Components.StiComponent).Name = "Text14"
        AddHandler CType(Me.Text14,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text14__GetValue
        Me.Text14.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text14.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text14.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text14.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text14.Font = New System.Drawing.Font("Arial", 8!)
        CType(Me.Text14,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.Text14,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text14.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text14.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text14.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text29 = New Stimulsoft.Report.Components.StiText()
        Me.Text29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.55, 0.52, 0.65, 0.28)
        CType(Me.Text29,Stimulsoft.Report.Components.StiComponent).Guid = "1bcb94f9e9374c6e9eb0ebf09c2c10a3"
        Me.Text29.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text29,Stimulsoft.Report.Components.StiComponent).Name = "Text29"
        AddHandler CType(Me.Text29,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text29__GetValue
        Me.Text29.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text29.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text29.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text29.Font = New System.Drawing.Font("Arial", 8!)
        CType(Me.Text29,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text29.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text29.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text29.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text31 = New Stimulsoft.Report.Components.StiText()
        Me.Text31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4, 0.53, 0.58, 0.74)
        CType(Me.Text31,Stimulsoft.Report.Components.StiComponent).Guid = "ccd175b626a34d1fb44292afec11adfe"
        Me.Text31.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text31,Stimulsoft.Report.Components.StiComponent).Name = "Text31"
        AddHandler CType(Me.Text31,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text31__GetValue
        Me.Text31.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text31.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text31.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text31.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text31.Font = New System.Drawing.Font("Arial", 8!)
        CType(Me.Text31,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text31.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text31.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text31.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text36 = New Stimulsoft.Report.Components.StiText()
        Me.Text36.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.73, 1.27, 0.63, 0.16)
        CType(Me.Text36,Stimulsoft.Report.Components.StiComponent).Guid = "c2745b6661c64c5197d2f29340de96da"
        Me.Text36.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text36,Stimulsoft.Report.Components.StiComponent).Name = "Text36"
        AddHandler CType(Me.Text36,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text36__GetValue
        Me.Text36.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text36.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text36.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text36.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text36.Font = New System.Drawing.Font("Arial", 8!)
        CType(Me.Text36,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text36.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text36.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text36.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text38 = New Stimulsoft.Report.Components.StiText()
        Me.Text38.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.75, 0.05, 0.58, 1.2)
        CType(Me.Text38,Stimulsoft.Report.Components.StiComponent).Guid = "e076cccb2f4349e2967aff90e7b9bbb4"
        Me.Text38.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text38,Stimulsoft.Report.Components.StiComponent).Name = "Text38"
        AddHandler CType(Me.Text38,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text38__GetValue
        Me.Text38.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text38.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text38.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text38.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text38.Font = New System.Drawing.Font("Arial", 8!)
        CType(Me.Text38,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text38.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text38.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text38.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text61 = New Stimulsoft.Report.Components.StiText()
        Me.Text61.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.43, 0.83, 0.55, 0.16)
        CType(Me.Text61,Stimulsoft.Report.Components.StiComponent).Guid = "67e34bf5d81b4612b1454b3b3e8d7f4a"
        Me.Text61.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text61,Stimulsoft.Report.Components.StiComponent).Name = "Text61"
        AddHandler CType(Me.Text61,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text61__GetValue
        Me.Text61.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text61.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text61.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text61.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text61.Font = New System.Drawing.Font("Arial", 8!)
        CType(Me.Text61,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text61.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text61.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text61.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text62 = New Stimulsoft.Report.Components.StiText()
        Me.Text62.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.65, 1.27, 0.55, 0.16)
        CType(Me.Text62,Stimulsoft.Report.Components.StiComponent).Guid = "7c1b4a5c9335476ca856b6fac4d07285"
        Me.Text62.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text62,Stimulsoft.Report.Components.StiComponent).Name = "Text62"
        AddHandler CType(Me.Text62,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text62__GetValue
        Me.Text62.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text62.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text62.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text62.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text62.Font = New System.Drawing.Font("Arial", 8!)
        CType(Me.Text62,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text62.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text62.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text62.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text64 = New Stimulsoft.Report.Components.StiText()
        Me.Text64.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 0.53, 0.57, 0.73)
        CType(Me.Text64,Stimulsoft.Report.Components.StiComponent).Guid = "e2d59fbf1b554b72a6c7ca6cbb2ff906"
        Me.Text64.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text64,Stimulsoft.Report.Components.StiComponent).Name = "Text64"
        AddHandler CType(Me.Text64,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text64__GetValue
        Me.Text64.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text64.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text64.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text64.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text64.Font = New System.Drawing.Font("Arial", 8!)
        CType(Me.Text64,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text64.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text64.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text64.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text66 = New Stimulsoft.Report.Components.StiText()
        Me.Text66.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.98, 1.27, 0.6, 0.16)
        CType(Me.Text66,Stimulsoft.Report.Components.StiComponent).Guid = "9cbff465a51641f3841383b8e81f4d66"
        Me.Text66.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text66,Stimulsoft.Report.Components.StiComponent).Name = "Text66"
        AddHandler CType(Me.Text66,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text66__GetValue
        Me.Text66.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text66.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text66.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text66.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text66.Font = New System.Drawing.Font("Arial", 8!)
        CType(Me.Text66,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text66.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text66.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text66.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text70 = New Stimulsoft.Report.Components.StiText()
        Me.Text70.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.17, 1.27, 0.63, 0.16)
        CType(Me.Text70,Stimulsoft.Report.Components.StiComponent).Guid = "49b06765ef844a89b280a9689448c8d3"
        Me.Text70.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text70,Stimulsoft.Report.Components.StiComponent).Name = "Text70"
        AddHandler CType(Me.Text70,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text70__GetValue
        Me.Text70.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text70.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text70.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text70.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text70.Font = New System.Drawing.Font("Arial", 8!)
        CType(Me.Text70,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text70.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text70.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text70.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text28 = New Stimulsoft.Report.Components.StiText()
        Me.Text28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.55, 0.01, 0.65, 0.5)
        CType(Me.Text28,Stimulsoft.Report.Components.StiComponent).Guid = "da3ad02a19ba4ce89d446c63df468472"
        Me.Text28.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text28,Stimulsoft.Report.Components.StiComponent).Name = "Text28"
        AddHandler CType(Me.Text28,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text28__GetValue
        Me.Text28.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text28.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text28.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text28.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text28.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text28.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        CType(Me.Text28,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text28.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text28.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text28.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text74 = New Stimulsoft.Report.Components.StiText()
        Me.Text74.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.34, 0.02, 1.15, 0.14)
        CType(Me.Text74,Stimulsoft.Report.Components.StiComponent).Guid = "c7443d92b1c14d738230f217d6d8eabe"
        Me.Text74.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text74,Stimulsoft.Report.Components.StiComponent).Name = "Text74"
        AddHandler CType(Me.Text74,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text74__GetValue
        Me.Text74.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text74.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text74.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text74.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text74.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text74.Font = New System.Drawing.Font("Arial", 8!)
        CType(Me.Text74,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text74.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text74.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text74.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text75 = New Stimulsoft.Report.Components.StiText()
        Me.Text75.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.55, 0.84, 0.63, 0.15)
        CType(Me.Text75,Stimulsoft.Report.Components.StiComponent).Guid = "7a248d369d2042a4a3fbfde64105bb1e"
        Me.Text75.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text75,Stimulsoft.Report.Components.StiComponent).Name = "Text75"
        AddHandler CType(Me.Text75,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text75__GetValue
        Me.Text75.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text75.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text75.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text75.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text75.Font = New System.Drawing.Font("Arial", 8!)
        CType(Me.Text75,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text75.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text75.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text75.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text77 = New Stimulsoft.Report.Components.StiText()
        Me.Text77.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.56, 1.03, 0.65, 0.25)
        CType(Me.Text77,Stimulsoft.Report.Components.StiComponent).Guid = "70fcd84cf1a444cabf12960918d0800e"
        Me.Text77.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text77,Stimulsoft.Report.Components.StiComponent).Name = "Text77"
        AddHandler CType(Me.Text77,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text77__GetValue
        Me.Text77.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text77.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text77.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text77.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text77.Font = New System.Drawing.Font("Arial", 8!)
        CType(Me.Text77,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text77.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text77.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text77.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text79 = New Stimulsoft.Report.Components.StiText()
        Me.Text79.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.9, 1.27, 0.65, 0.16)
        Me.Text79.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text79,Stimulsoft.Report.Components.StiComponent).Name = "Text79"
        AddHandler CType(Me.Text79,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text79__GetValue
        Me.Text79.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text79.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text79.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text79.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text79.Font = New System.Drawing.Font("Arial", 8!)
        CType(Me.Text79,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.Text79,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text79.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text79.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text79.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text80 = New Stimulsoft.Report.Components.StiText()
        Me.Text80.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.55, 1.27, 0.65, 0.16)
        CType(Me.Text80,Stimulsoft.Report.Components.StiComponent).Guid = "30b27f22df6b473fa42bcf11968f4b66"
        Me.Text80.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text80,Stimulsoft.Report.Components.StiComponent).Name = "Text80"
        AddHandler CType(Me.Text80,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text80__GetValue
        Me.Text80.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text80.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text80.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text80.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text80.Font = New System.Drawing.Font("Arial", 8!)
        CType(Me.Text80,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text80.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text80.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text80.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text82 = New Stimulsoft.Report.Components.StiText()
        Me.Text82.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.7, 0.02, 0.52, 1.2)
        CType(Me.Text82,Stimulsoft.Report.Components.StiComponent).Guid = "9f1252ccab24443c9139ba8711b04aa6"
        Me.Text82.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text82,Stimulsoft.Report.Components.StiComponent).Name = "Text82"
        AddHandler CType(Me.Text82,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text82__GetValue
        Me.Text82.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text82.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text82.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text82.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text82.Font = New System.Drawing.Font("Arial", 8!)
        CType(Me.Text82,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text82.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text82.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text82.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text83 = New Stimulsoft.Report.Components.StiText()
        Me.Text83.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.39, 0.04, 0.61, 1.22)
        CType(Me.Text83,Stimulsoft.Report.Components.StiComponent).Guid = "303c442c7a54445e95a8650c24a21338"
        Me.Text83.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text83,Stimulsoft.Report.Components.StiComponent).Name = "Text83"
        AddHandler CType(Me.Text83,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text83__GetValue
        Me.Text83.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text83.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text83.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text83.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text83.Font = New System.Drawing.Font("Arial", 8!)
        CType(Me.Text83,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text83.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text83.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text83.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text89 = New Stimulsoft.Report.Components.StiText()
        Me.Text89.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.04, 0.28, 0.57, 1)
        CType(Me.Text89,Stimulsoft.Report.Components.StiComponent).Guid = "b8decacaf92149e49dc1a99dfb67e2e3"
        Me.Text89.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text89,Stimulsoft.Report.Components.StiComponent).Name = "Text89"
        AddHandler CType(Me.Text89,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text89__GetValue
        Me.Text89.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text89.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text89.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text89.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text89.Font = New System.Drawing.Font("Arial", 8!)
        CType(Me.Text89,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text89.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text89.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text89.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text93 = New Stimulsoft.Report.Components.StiText()
        Me.Text93.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.07, 1.27, 0.55, 0.16)
        CType(Me.Text93,Stimulsoft.Report.Components.StiComponent).Guid = "49db2f42770f478bb4e06febdb3f5e75"
        Me.Text93.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text93,Stimulsoft.Report.Components.StiComponent).Name = "Text93"
        AddHandler CType(Me.Text93,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text93__GetValue
        Me.Text93.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text93.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text93.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text93.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text93.Font = New System.Drawing.Font("Arial", 8!)
        CType(Me.Text93,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text93.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text93.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text93.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text94 = New Stimulsoft.Report.Components.StiText()
        Me.Text94.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.73, 1.28, 0.55, 0.16)
        CType(Me.Text94,Stimulsoft.Report.Components.StiComponent).Guid = "317493fa90d045b08c119444c0b5fdb0"
        Me.Text94.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text94,Stimulsoft.Report.Components.StiComponent).Name = "Text94"
        AddHandler CType(Me.Text94,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text94__GetValue
        Me.Text94.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text94.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text94.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text94.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text94.Font = New System.Drawing.Font("Arial", 8!)
        CType(Me.Text94,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text94.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text94.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text94.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text95 = New Stimulsoft.Report.Components.StiText()
        Me.Text95.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.46, 1.28, 0.47, 0.16)
        CType(Me.Text95,Stimulsoft.Report.Components.StiComponent).Guid = "4e2cad55c51e479ea3dc77e85d22f0e9"
        Me.Text95.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text95,Stimulsoft.Report.Components.StiComponent).Name = "Text95"
        AddHandler CType(Me.Text95,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text95__GetValue
        Me.Text95.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text95.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text95.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text95.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text95.Font = New System.Drawing.Font("Arial", 8!)
        CType(Me.Text95,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text95.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text95.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text95.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text45 = New Stimulsoft.Report.Components.StiText()
        Me.Text45.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.41, 1.01, 0.57, 0.26)
        CType(Me.Text45,Stimulsoft.Report.Components.StiComponent).Guid = "a8d25acbbd914b9fb1211c80a2548196"
        Me.Text45.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text45,Stimulsoft.Report.Components.StiComponent).Name = "Text45"
        AddHandler CType(Me.Text45,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text45__GetValue
        Me.Text45.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text45.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text45.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text45.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text45.Font = New System.Drawing.Font("Arial", 8!)
        CType(Me.Text45,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text45.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text45.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text45.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text16 = New Stimulsoft.Report.Components.StiText()
        Me.Text16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.8, 1.27, 0.53, 0.16)
        CType(Me.Text16,Stimulsoft.Report.Components.StiComponent).Guid = "8ebd39321b7d405891f85bd573984f35"
        Me.Text16.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text16,Stimulsoft.Report.Components.StiComponent).Name = "Text16"
        AddHandler CType(Me.Text16,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text16__GetValue
        Me.Text16.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text16.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text16.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text16.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text16.Font = New System.Drawing.Font("Arial", 8!)
        CType(Me.Text16,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text16.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text16.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text16.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text17 = New Stimulsoft.Report.Components.StiText()
        Me.Text17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.35, 1.27, 0.53, 0.16)
        CType(Me.Text17,Stimulsoft.Report.Components.StiComponent).Guid = "f78e2be86b504957a1de0b4140295a01"
        Me.Text17.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text17,Stimulsoft.Report.Components.StiComponent).Name = "Text17"
        AddHandler CType(Me.Text17,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text17__GetValue
        Me.Text17.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text17.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text17.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text17.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text17.Font = New System.Drawing.Font("Arial", 8!)
        CType(Me.Text17,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text17.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text17.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text17.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text18 = New Stimulsoft.Report.Components.StiText()
        Me.Text18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.32, 0.03, 0.6, 0.5)
        Me.Text18.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text18,Stimulsoft.Report.Components.StiComponent).Name = "Text18"
        AddHandler CType(Me.Text18,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text18__GetValue
        Me.Text18.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text18.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text18.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text18.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text18.Font = New System.Drawing.Font("Arial", 8!)
        CType(Me.Text18,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.Text18,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text18.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text18.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text18.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text19 = New Stimulsoft.Report.Components.StiText()
        Me.Text19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.34, 0.82, 0.53, 0.18)
        CType(Me.Text19,Stimulsoft.Report.Components.StiComponent).Guid = "373c297c66d64de4965d4e368dd18ad8"
        Me.Text19.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text19,Stimulsoft.Report.Components.StiComponent).Name = "Text19"
        AddHandler CType(Me.Text19,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text19__GetValue
        Me.Text19.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text19.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text19.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text19.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text19.Font = New System.Drawing.Font("Arial", 8!)
        CType(Me.Text19,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text19.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text19.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text19.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text22 = New Stimulsoft.Report.Components.StiText()
        Me.Text22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.34, 0.52, 0.55, 0.27)
        CType(Me.Text22,Stimulsoft.Report.Components.StiComponent).Guid = "0805cae3a2e44218ace112a366ae6457"
        Me.Text22.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text22,Stimulsoft.Report.Components.StiComponent).Name = "Text22"
        AddHandler CType(Me.Text22,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text22__GetValue
        Me.Text22.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text22.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text22.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text22.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text22.Font = New System.Drawing.Font("Arial", 8!)
        CType(Me.Text22,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text22.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text22.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text22.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text24 = New Stimulsoft.Report.Components.StiText()
        Me.Text24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.34, 1.02, 0.55, 0.26)
        CType(Me.Text24,Stimulsoft.Report.Components.StiComponent).Guid = "b8a9129c0c8f42ed973403358306676a"
        Me.Text24.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text24,Stimulsoft.Report.Components.StiComponent).Name = "Text24"
        AddHandler CType(Me.Text24,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text24__GetValue
        Me.Text24.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text24.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text24.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text24.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text24.Font = New System.Drawing.Font("Arial", 8!)
        CType(Me.Text24,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text24.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text24.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text24.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text26 = New Stimulsoft.Report.Components.StiText()
        Me.Text26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.9, 0.21, 0.65, 0.22)
        CType(Me.Text26,Stimulsoft.Report.Components.StiComponent).Guid = "13f3a7d5c2e340239fe174ecfa7bfa60"
        Me.Text26.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text26,Stimulsoft.Report.Components.StiComponent).Name = "Text26"
        AddHandler CType(Me.Text26,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text26__GetValue
        Me.Text26.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text26.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text26.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text26.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text26.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        CType(Me.Text26,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text26.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text26.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text26.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text37 = New Stimulsoft.Report.Components.StiText()
        Me.Text37.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.9, 0.83, 0.63, 0.17)
        CType(Me.Text37,Stimulsoft.Report.Components.StiComponent).Guid = "96ccdd22f22c41239fd2468ace871950"
        Me.Text37.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text37,Stimulsoft.Report.Components.StiComponent).Name = "Text37"
        AddHandler CType(Me.Text37,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text37__GetValue
        Me.Text37.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text37.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text37.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text37.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text37.Font = New System.Drawing.Font("Arial", 8!)
        CType(Me.Text37,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text37.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text37.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text37.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text39 = New Stimulsoft.Report.Components.StiText()
        Me.Text39.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.9, 0.52, 0.65, 0.27)
        CType(Me.Text39,Stimulsoft.Report.Components.StiComponent).Guid = "fe4ca918e846477690ddef26360940f7"
        Me.Text39.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text39,Stimulsoft.Report.Components.StiComponent).Name = "Text39"
        AddHandler CType(Me.Text39,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text39__GetValue
        Me.Text39.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text39.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text39.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text39.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text39.Font = New System.Drawing.Font("Arial", 8!)
        CType(Me.Text39,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text39.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text39.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text39.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text40 = New Stimulsoft.Report.Components.StiText()
        Me.Text40.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.9, 1.02, 0.65, 0.24)
        CType(Me.Text40,Stimulsoft.Report.Components.StiComponent).Guid = "12b9634e80104bc2a8312d199c2af7ca"
        Me.Text40.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text40,Stimulsoft.Report.Components.StiComponent).Name = "Text40"
        AddHandler CType(Me.Text40,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text40__GetValue
        Me.Text40.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text40.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text40.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text40.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text40.Font = New System.Drawing.Font("Arial", 8!)
        CType(Me.Text40,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text40.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text40.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text40.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text21 = New Stimulsoft.Report.Components.StiText()
        Me.Text21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.22, 0.39, 0.73, 0.38)
        CType(Me.Text21,Stimulsoft.Report.Components.StiComponent).Guid = "bcfb76b96cc0421a8836c567eff0662c"
        Me.Text21.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text21,Stimulsoft.Report.Components.StiComponent).Name = "Text21"
        AddHandler CType(Me.Text21,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text21__GetValue
        Me.Text21.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text21.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text21.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text21.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text21.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        CType(Me.Text21,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text21.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text21.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text21.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text25 = New Stimulsoft.Report.Components.StiText()
        Me.Text25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.23, 1.26, 0.7, 0.16)
        CType(Me.Text25,Stimulsoft.Report.Components.StiComponent).Guid = "369cf93b3a934bcbbe51058dcd7f1595"
        Me.Text25.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text25,Stimulsoft.Report.Components.StiComponent).Name = "Text25"
        AddHandler CType(Me.Text25,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text25__GetValue
        Me.Text25.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text25.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text25.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text25.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text25.Font = New System.Drawing.Font("Arial", 8!)
        CType(Me.Text25,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text25.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text25.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text25.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text34 = New Stimulsoft.Report.Components.StiText()
        Me.Text34.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.18, 0.03, 1.15, 0.5)
        CType(Me.Text34,Stimulsoft.Report.Components.StiComponent).Guid = "d41b4b6523ef42938684129a4423061a"
        Me.Text34.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text34,Stimulsoft.Report.Components.StiComponent).Name = "Text34"
        AddHandler CType(Me.Text34,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text34__GetValue
        Me.Text34.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text34.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text34.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text34.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text34.Font = New System.Drawing.Font("Arial", 8!)
        CType(Me.Text34,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text34.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text34.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text34.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text12 = New Stimulsoft.Report.Components.StiText()
        Me.Text12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.2, 0.9, 0.6, 0.35)
        Me.Text12.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text12,Stimulsoft.Report.Components.StiComponent).Name = "Text12"
        AddHandler CType(Me.Text12,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text12__GetValue
        Me.Text12.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text12.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text12.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text12.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text12.Font = New System.Drawing.Font("Arial", 8!)
        CType(Me.Text12,Stimulsoft.Report.Components.StiComponent).Guid = Nothing
        CType(Me.Text12,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text12.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text12.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text12.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text47 = New Stimulsoft.Report.Components.StiText()
        Me.Text47.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.2, 0.73, 0.57, 0.16)
        CType(Me.Text47,Stimulsoft.Report.Components.StiComponent).Guid = "a36f5c471f11495f88fd619008eb0cf8"
        Me.Text47.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text47,Stimulsoft.Report.Components.StiComponent).Name = "Text47"
        AddHandler CType(Me.Text47,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text47__GetValue
        Me.Text47.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text47.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text47.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text47.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text47.Font = New System.Drawing.Font("Arial", 8!)
        CType(Me.Text47,Stimulsoft.Report.Components.StiComponent).Interaction = Nothing
        Me.Text47.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text47.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text47.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text23 = New Stimulsoft.Report.Components.StiText()
        Me.Text23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.4, 1.28, 0.6, 0.16)
        CType(Me.Text23,Stimulsoft.Report.Components.StiComponent).Guid = "cfc982821de84bbaa497c2a1583086bb"
        Me.Text23.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        CType(Me.Text23,Stimulsoft.Report.Components.StiComponent).Name = "Text23"
        AddHandler CType(Me.Text23,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Text23__GetValue
        Me.Text23.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text23.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.InitializeComponent2()
    End Sub
End Class
