Imports System.ComponentModel
Imports Stimulsoft.Controls
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components

Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport
    
    #Region " StiReport Designer generated code - do not modify "
	#Region " Component Designer generated code "
		Private Sub InitializeComponent()
			Me.wtbl = New Report.wtblDataSource
			Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_lunaRO", "var_lunaRO", "", GetType(String), "", false, false, false))
			Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_an", "var_an", "", GetType(String), "", false, false, false))
			Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_densoc", "var_densoc", "", GetType(String), "", false, false, false))
			Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_cf", "var_cf", "", GetType(String), "", false, false, false))
			Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_perioada", "var_perioada", "", GetType(String), "", false, false, false))
			Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "var_titlu", "var_titlu", "", GetType(String), "", false, false, false))
			Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "w_dataOra", "w_dataOra", "", GetType(String), "", false, false, false))
			Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wSemnat1", "wSemnat1", "", GetType(String), "", false, false, false))
			Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wSemnat2", "wSemnat2", "", GetType(String), "", false, false, false))
			Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wSemnat3", "wSemnat3", "", GetType(String), "", false, false, false))
			Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "wCAEN", "wCAEN", "", GetType(String), "", false, false, false))
			Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "w_AdrLOC", "w_AdrLOC", "", GetType(String), "", false, false, false))
			Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "w_AdrTelefon", "w_AdrTelefon", "", GetType(String), "", false, false, false))
			Dictionary.Variables.Add(New Stimulsoft.Report.Dictionary.StiVariable("", "w_AdrEmail", "w_AdrEmail", "", GetType(String), "", false, false, false))
			Me.NeedsCompiling = false
			Me.var_lunaRO = ""
			Me.var_an = ""
			Me.var_densoc = ""
			Me.var_cf = ""
			Me.var_perioada = ""
			Me.var_titlu = ""
			Me.w_dataOra = ""
			Me.wSemnat1 = ""
			Me.wSemnat2 = ""
			Me.wSemnat3 = ""
			Me.wCAEN = ""
			Me.w_AdrLOC = ""
			Me.w_AdrTelefon = ""
			Me.w_AdrEmail = ""
			Me.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2
			Me.PreviewSettings = 30281823
			Me.ReferencedAssemblies = New String() {"System.Dll", "System.Drawing.Dll", "System.Windows.Forms.Dll", "System.Data.Dll", "System.Xml.Dll", "Stimulsoft.Controls.Dll", "Stimulsoft.Base.Dll", "Stimulsoft.Report.Dll"}
			Me.ReportAlias = "Report"
			Me.ReportChanged = New DateTime(2020, 7, 29, 16, 27, 4, 871)
			Me.ReportCreated = New DateTime(2009, 1, 31, 9, 28, 50, 0)
			Me.ReportFile = "D:\b_teh\salarii_app\reports\adevSOM.mrt"
			Me.ReportGuid = "c6690ecc812f44c9a07fa6988140a20a"
			Me.ReportName = "Report"
			Me.ReportUnit = StiReportUnitType.Inches
			Me.ReportVersion = "2011.1.904"
			Me.ScriptLanguage = StiReportLanguageType.VB
			Me.Page1 = New Stimulsoft.Report.Components.StiPage
			Me.Page1.Guid = "f88faf43fbe04996a8f84dafa3105971"
			Me.Page1.Name = "Page1"
			Me.Page1.PageHeight = 11.69
			Me.Page1.PageWidth = 8.27
			Me.Page1.TitleBeforeHeader = true
			Me.Page1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 2, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Page1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.ReportTitle1 = New Stimulsoft.Report.Components.StiReportTitleBand
			Me.ReportTitle1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0.15, 7.79, 3.09)
			Me.ReportTitle1.Name = "ReportTitle1"
			Me.ReportTitle1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.ReportTitle1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text21 = New Stimulsoft.Report.Components.StiText
			Me.Text21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.95, 0.46, 1.2, 0.2)
			Me.Text21.Guid = "0bd1cc2447bb49e28ed4c412d5f51201"
			Me.Text21.Name = "Text21"
			AddHandler Me.Text21.GetValue, AddressOf Me.Text21__GetValue
			Me.Text21.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text21.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text21.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text21.Font = New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold)
			Me.Text21.Interaction = Nothing
			Me.Text21.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text21.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text21.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text3 = New Stimulsoft.Report.Components.StiText
			Me.Text3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, 0.6, 2.2, 0.2)
			Me.Text3.Guid = "5a828f46f958445ca4183c0afd588944"
			Me.Text3.Name = "Text3"
			AddHandler Me.Text3.GetValue, AddressOf Me.Text3__GetValue
			Me.Text3.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text3.Font = New System.Drawing.Font("Arial", 8.25, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
			Me.Text3.Interaction = Nothing
			Me.Text3.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text3.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text3.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text5 = New Stimulsoft.Report.Components.StiText
			Me.Text5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, 0.81, 0.92, 0.2)
			Me.Text5.Guid = "d60c14d72e81487c804d8aa384a48f51"
			Me.Text5.Name = "Text5"
			AddHandler Me.Text5.GetValue, AddressOf Me.Text5__GetValue
			Me.Text5.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text5.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text5.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text5.Font = New System.Drawing.Font("Arial", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
			Me.Text5.Interaction = Nothing
			Me.Text5.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text5.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text5.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text25 = New Stimulsoft.Report.Components.StiText
			Me.Text25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, 1.21, 0.6, 0.2)
			Me.Text25.Guid = "68286a00669c4d89b61eac4bbe3e64b9"
			Me.Text25.Name = "Text25"
			AddHandler Me.Text25.GetValue, AddressOf Me.Text25__GetValue
			Me.Text25.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text25.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text25.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text25.Font = New System.Drawing.Font("Arial", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
			Me.Text25.Interaction = Nothing
			Me.Text25.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text25.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text25.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text26 = New Stimulsoft.Report.Components.StiText
			Me.Text26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, 1.41, 0.4, 0.2)
			Me.Text26.Guid = "832964fccdc44b6bb384decdc0098bba"
			Me.Text26.Name = "Text26"
			AddHandler Me.Text26.GetValue, AddressOf Me.Text26__GetValue
			Me.Text26.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text26.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text26.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text26.Font = New System.Drawing.Font("Arial", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
			Me.Text26.Interaction = Nothing
			Me.Text26.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text26.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text26.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text27 = New Stimulsoft.Report.Components.StiText
			Me.Text27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, 1.61, 0.76, 0.2)
			Me.Text27.Guid = "3e38f989cff941858b6542f8dac00a6d"
			Me.Text27.Name = "Text27"
			AddHandler Me.Text27.GetValue, AddressOf Me.Text27__GetValue
			Me.Text27.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text27.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text27.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text27.Font = New System.Drawing.Font("Arial", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
			Me.Text27.Interaction = Nothing
			Me.Text27.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text27.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text27.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text29 = New Stimulsoft.Report.Components.StiText
			Me.Text29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, 1.81, 1.23, 0.2)
			Me.Text29.Guid = "1220bbf307914bc5ac40190973ab26fc"
			Me.Text29.Name = "Text29"
			AddHandler Me.Text29.GetValue, AddressOf Me.Text29__GetValue
			Me.Text29.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text29.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text29.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text29.Font = New System.Drawing.Font("Arial", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
			Me.Text29.Interaction = Nothing
			Me.Text29.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text29.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text29.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text31 = New Stimulsoft.Report.Components.StiText
			Me.Text31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, 2.01, 4.1, 0.2)
			Me.Text31.Guid = "eeadbc66b2a943358d5a399970607cca"
			Me.Text31.Name = "Text31"
			AddHandler Me.Text31.GetValue, AddressOf Me.Text31__GetValue
			Me.Text31.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text31.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text31.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text31.Font = New System.Drawing.Font("Arial", 8.25, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
			Me.Text31.Interaction = Nothing
			Me.Text31.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text31.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text31.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text32 = New Stimulsoft.Report.Components.StiText
			Me.Text32.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.63, 2.21, 1.34, 0.2)
			Me.Text32.Guid = "14ba64c00db24667b10c15e457fc9557"
			Me.Text32.Name = "Text32"
			AddHandler Me.Text32.GetValue, AddressOf Me.Text32__GetValue
			Me.Text32.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text32.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text32.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text32.Font = New System.Drawing.Font("Arial", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
			Me.Text32.Interaction = Nothing
			Me.Text32.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text32.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text32.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text33 = New Stimulsoft.Report.Components.StiText
			Me.Text33.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.71, 2.22, 0.3, 0.2)
			Me.Text33.Guid = "7d9e72f744584e5db123391277e83c21"
			Me.Text33.Name = "Text33"
			AddHandler Me.Text33.GetValue, AddressOf Me.Text33__GetValue
			Me.Text33.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text33.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text33.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text33.Font = New System.Drawing.Font("Arial", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
			Me.Text33.Interaction = Nothing
			Me.Text33.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text33.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text33.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text34 = New Stimulsoft.Report.Components.StiText
			Me.Text34.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.28, 2.42, 1.32, 0.2)
			Me.Text34.Guid = "be9fd34a66a7458ca4f65cb70b6f6f96"
			Me.Text34.Name = "Text34"
			AddHandler Me.Text34.GetValue, AddressOf Me.Text34__GetValue
			Me.Text34.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text34.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text34.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text34.Font = New System.Drawing.Font("Arial", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
			Me.Text34.Interaction = Nothing
			Me.Text34.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text34.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text34.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text17 = New Stimulsoft.Report.Components.StiText
			Me.Text17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.16, 2.39, 0.47, 0.19)
			Me.Text17.Guid = "1e2110dabfe941a9922d79941ee6bb99"
			Me.Text17.Name = "Text17"
			AddHandler Me.Text17.GetValue, AddressOf Me.Text17__GetValue
			Me.Text17.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text17.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text17.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text17.Font = New System.Drawing.Font("Arial", 8)
			Me.Text17.Interaction = Nothing
			Me.Text17.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text17.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text17.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text38 = New Stimulsoft.Report.Components.StiText
			Me.Text38.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.25, 2.57, 7.3, 0.2)
			Me.Text38.Guid = "c4024563adb5413492fe9a0497082b23"
			Me.Text38.Name = "Text38"
			AddHandler Me.Text38.GetValue, AddressOf Me.Text38__GetValue
			Me.Text38.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text38.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text38.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text38.Font = New System.Drawing.Font("Arial", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
			Me.Text38.Interaction = Nothing
			Me.Text38.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text38.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text38.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text39 = New Stimulsoft.Report.Components.StiText
			Me.Text39.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.24, 2.73, 7.3, 0.2)
			Me.Text39.Guid = "17d32510622346f1a283330f7298f2dc"
			Me.Text39.Name = "Text39"
			AddHandler Me.Text39.GetValue, AddressOf Me.Text39__GetValue
			Me.Text39.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text39.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text39.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text39.Font = New System.Drawing.Font("Arial", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
			Me.Text39.Interaction = Nothing
			Me.Text39.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text39.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text39.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text47 = New Stimulsoft.Report.Components.StiText
			Me.Text47.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.54, 0.8, 4.35, 0.2)
			Me.Text47.Name = "Text47"
			AddHandler Me.Text47.GetValue, AddressOf Me.Text47__GetValue
			Me.Text47.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text47.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text47.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text47.Font = New System.Drawing.Font("Arial", 8.25, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
			Me.Text47.Guid = Nothing
			Me.Text47.Interaction = Nothing
			Me.Text47.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text47.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text47.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text48 = New Stimulsoft.Report.Components.StiText
			Me.Text48.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.5, 1, 3.1, 0.2)
			Me.Text48.Guid = "11a2415ed7004866923a3c9195d73412"
			Me.Text48.Name = "Text48"
			AddHandler Me.Text48.GetValue, AddressOf Me.Text48__GetValue
			Me.Text48.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text48.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text48.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text48.Font = New System.Drawing.Font("Arial", 8.25, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
			Me.Text48.Interaction = Nothing
			Me.Text48.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text48.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text48.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text49 = New Stimulsoft.Report.Components.StiText
			Me.Text49.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.2, 1.2, 0.6, 0.2)
			Me.Text49.Guid = "6973dcb561c34f55b30d5634099b7939"
			Me.Text49.Name = "Text49"
			AddHandler Me.Text49.GetValue, AddressOf Me.Text49__GetValue
			Me.Text49.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text49.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text49.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text49.Font = New System.Drawing.Font("Arial", 8.25, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
			Me.Text49.Interaction = Nothing
			Me.Text49.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text49.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text49.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text61 = New Stimulsoft.Report.Components.StiText
			Me.Text61.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1, 1.4, 5.35, 0.2)
			Me.Text61.Guid = "f638dadaaaa0439a8e5351d3cc260b8b"
			Me.Text61.Name = "Text61"
			AddHandler Me.Text61.GetValue, AddressOf Me.Text61__GetValue
			Me.Text61.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text61.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text61.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text61.Font = New System.Drawing.Font("Arial", 8.25, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
			Me.Text61.Interaction = Nothing
			Me.Text61.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text61.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text61.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text64 = New Stimulsoft.Report.Components.StiText
			Me.Text64.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.35, 1.59, 2.14, 0.2)
			Me.Text64.Guid = "056c20ded54a4050bdb0cd297365dc10"
			Me.Text64.Name = "Text64"
			AddHandler Me.Text64.GetValue, AddressOf Me.Text64__GetValue
			Me.Text64.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text64.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text64.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text64.Font = New System.Drawing.Font("Arial", 8.25, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
			Me.Text64.Interaction = Nothing
			Me.Text64.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text64.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text64.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text65 = New Stimulsoft.Report.Components.StiText
			Me.Text65.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.83, 1.8, 4.13, 0.2)
			Me.Text65.Guid = "76ec7a8bf44341fabea86ec244f5f821"
			Me.Text65.Name = "Text65"
			AddHandler Me.Text65.GetValue, AddressOf Me.Text65__GetValue
			Me.Text65.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text65.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text65.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text65.Font = New System.Drawing.Font("Arial", 8.25, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
			Me.Text65.Interaction = Nothing
			Me.Text65.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text65.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text65.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text66 = New Stimulsoft.Report.Components.StiText
			Me.Text66.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.96, 2.22, 3.72, 0.2)
			Me.Text66.Guid = "6cb8f1a61a5247fd938ace4c56497bf6"
			Me.Text66.Name = "Text66"
			AddHandler Me.Text66.GetValue, AddressOf Me.Text66__GetValue
			Me.Text66.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
			Me.Text66.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text66.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text66.Font = New System.Drawing.Font("Arial", 8.25, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
			Me.Text66.Interaction = Nothing
			Me.Text66.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text66.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text66.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text67 = New Stimulsoft.Report.Components.StiText
			Me.Text67.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.01, 2.22, 1.53, 0.2)
			Me.Text67.Guid = "f74981797a1f41f0b72884649c25a18f"
			Me.Text67.Name = "Text67"
			AddHandler Me.Text67.GetValue, AddressOf Me.Text67__GetValue
			Me.Text67.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
			Me.Text67.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text67.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text67.Font = New System.Drawing.Font("Arial", 8.25, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
			Me.Text67.Interaction = Nothing
			Me.Text67.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text67.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text67.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text68 = New Stimulsoft.Report.Components.StiText
			Me.Text68.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.53, 2.41, 0.63, 0.2)
			Me.Text68.Guid = "a7d9bdfa86a242b3bdccebb75c9f3041"
			Me.Text68.Name = "Text68"
			AddHandler Me.Text68.GetValue, AddressOf Me.Text68__GetValue
			Me.Text68.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
			Me.Text68.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text68.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text68.Font = New System.Drawing.Font("Arial", 8.25, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
			Me.Text68.Interaction = Nothing
			Me.Text68.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text68.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text68.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text69 = New Stimulsoft.Report.Components.StiText
			Me.Text69.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.6, 2.4, 0.6, 0.2)
			Me.Text69.Guid = "f7f2dd9a4ab1430bab431f9e8b52ac4e"
			Me.Text69.Name = "Text69"
			AddHandler Me.Text69.GetValue, AddressOf Me.Text69__GetValue
			Me.Text69.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
			Me.Text69.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text69.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text69.Font = New System.Drawing.Font("Arial", 8.25, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
			Me.Text69.Interaction = Nothing
			Me.Text69.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text69.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text69.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text2 = New Stimulsoft.Report.Components.StiText
			Me.Text2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.99, 0.08, 3.67, 0.2)
			Me.Text2.Name = "Text2"
			AddHandler Me.Text2.GetValue, AddressOf Me.Text2__GetValue
			Me.Text2.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text2.Font = New System.Drawing.Font("Arial", 8.25)
			Me.Text2.Guid = Nothing
			Me.Text2.Interaction = Nothing
			Me.Text2.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text2.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text2.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text81 = New Stimulsoft.Report.Components.StiText
			Me.Text81.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.03, 0.39, 1.63, 0.2)
			Me.Text81.Guid = "4a37e1b77ae24c75b8e56f1907e6e45f"
			Me.Text81.Name = "Text81"
			AddHandler Me.Text81.GetValue, AddressOf Me.Text81__GetValue
			Me.Text81.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text81.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text81.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text81.Font = New System.Drawing.Font("Arial", 8.25)
			Me.Text81.Interaction = Nothing
			Me.Text81.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text81.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text81.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text82 = New Stimulsoft.Report.Components.StiText
			Me.Text82.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, 1, 1.9, 0.2)
			Me.Text82.Name = "Text82"
			AddHandler Me.Text82.GetValue, AddressOf Me.Text82__GetValue
			Me.Text82.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text82.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text82.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text82.Font = New System.Drawing.Font("Arial", 8)
			Me.Text82.Guid = Nothing
			Me.Text82.Interaction = Nothing
			Me.Text82.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text82.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text82.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text35 = New Stimulsoft.Report.Components.StiText
			Me.Text35.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.23, 2.41, 4.32, 0.2)
			Me.Text35.Guid = "13987514531b47baa41184a1adedf4bf"
			Me.Text35.Name = "Text35"
			AddHandler Me.Text35.GetValue, AddressOf Me.Text35__GetValue
			Me.Text35.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text35.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text35.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text35.Font = New System.Drawing.Font("Arial", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
			Me.Text35.Interaction = Nothing
			Me.Text35.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text35.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text35.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text14 = New Stimulsoft.Report.Components.StiText
			Me.Text14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, 2.23, 0.32, 0.2)
			Me.Text14.Guid = "034d3058bc1c479cb35bbcf18c60a48d"
			Me.Text14.Name = "Text14"
			AddHandler Me.Text14.GetValue, AddressOf Me.Text14__GetValue
			Me.Text14.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text14.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text14.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text14.Font = New System.Drawing.Font("Arial", 8.25, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
			Me.Text14.Interaction = Nothing
			Me.Text14.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text14.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text14.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text20 = New Stimulsoft.Report.Components.StiText
			Me.Text20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 0.09, 3.6, 0.28)
			Me.Text20.Guid = "908c6d61d8b24d388bfb7518186b3fc1"
			Me.Text20.Name = "Text20"
			AddHandler Me.Text20.GetValue, AddressOf Me.Text20__GetValue
			Me.Text20.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text20.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text20.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text20.Font = New System.Drawing.Font("Arial", 8.25)
			Me.Text20.Interaction = Nothing
			Me.Text20.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text20.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text20.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.ReportTitle1.Guid = Nothing
			Me.ReportTitle1.Interaction = Nothing
			Me.PageFooter1 = New Stimulsoft.Report.Components.StiPageFooterBand
			Me.PageFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 10.8, 7.79, 0.2)
			Me.PageFooter1.Name = "PageFooter1"
			Me.PageFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.PageFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text50 = New Stimulsoft.Report.Components.StiText
			Me.Text50.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.18, 0, 2.05, 0.19)
			Me.Text50.Guid = "a1525e3b8b5447fd925b3b1d44b0d49a"
			Me.Text50.Name = "Text50"
			AddHandler Me.Text50.GetValue, AddressOf Me.Text50__GetValue
			Me.Text50.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text50.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text50.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text50.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Italic)
			Me.Text50.Interaction = Nothing
			Me.Text50.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text50.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text50.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text51 = New Stimulsoft.Report.Components.StiText
			Me.Text51.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.48, 0, 2.17, 0.2)
			Me.Text51.Guid = "88616eeaec5749d7b90562606a1920eb"
			Me.Text51.Name = "Text51"
			AddHandler Me.Text51.GetValue, AddressOf Me.Text51__GetValue
			Me.Text51.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text51.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text51.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text51.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Italic)
			Me.Text51.Interaction = Nothing
			Me.Text51.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text51.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Gray)
			Me.Text51.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.PageFooter1.Guid = Nothing
			Me.PageFooter1.Interaction = Nothing
			Me.PageHeader1 = New Stimulsoft.Report.Components.StiPageHeaderBand
			Me.PageHeader1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 3.54, 7.79, 1.06)
			Me.PageHeader1.Name = "PageHeader1"
			Me.PageHeader1.PrintOn = Stimulsoft.Report.Components.StiPrintOnType.OnlyFirstPage
			Me.PageHeader1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.PageHeader1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text4 = New Stimulsoft.Report.Components.StiText
			Me.Text4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, 0.45, 0.5, 0.2)
			Me.Text4.Guid = "fbf691a33cac40d788d0f1a195a77b13"
			Me.Text4.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
			Me.Text4.Name = "Text4"
			AddHandler Me.Text4.GetValue, AddressOf Me.Text4__GetValue
			Me.Text4.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text4.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
			Me.Text4.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text4.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text4.Font = New System.Drawing.Font("Arial", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
			Me.Text4.Interaction = Nothing
			Me.Text4.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text4.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text4.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text23 = New Stimulsoft.Report.Components.StiText
			Me.Text23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.9, 0.45, 0.8, 0.2)
			Me.Text23.Guid = "46333819352440bb933c908e5866d4a0"
			Me.Text23.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
			Me.Text23.Name = "Text23"
			AddHandler Me.Text23.GetValue, AddressOf Me.Text23__GetValue
			Me.Text23.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text23.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text23.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text23.Font = New System.Drawing.Font("Arial", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
			Me.Text23.Interaction = Nothing
			Me.Text23.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text23.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text23.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text24 = New Stimulsoft.Report.Components.StiText
			Me.Text24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.81, 0.08, 0.84, 0.8)
			Me.Text24.Guid = "1f6a37bc551c4f7194f586da397cb5cc"
			Me.Text24.Name = "Text24"
			AddHandler Me.Text24.GetValue, AddressOf Me.Text24__GetValue
			Me.Text24.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text24.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text24.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text24.Font = New System.Drawing.Font("Arial", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
			Me.Text24.Interaction = Nothing
			Me.Text24.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text24.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text24.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text6 = New Stimulsoft.Report.Components.StiText
			Me.Text6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.84, 0.12, 0.9, 0.6)
			Me.Text6.Guid = "a5fb624378cd4d6e88733e470be604e3"
			Me.Text6.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
			Me.Text6.Name = "Text6"
			AddHandler Me.Text6.GetValue, AddressOf Me.Text6__GetValue
			Me.Text6.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text6.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text6.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text6.Font = New System.Drawing.Font("Arial", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
			Me.Text6.Interaction = Nothing
			Me.Text6.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text6.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text6.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text7 = New Stimulsoft.Report.Components.StiText
			Me.Text7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.29, 0.1, 0.9, 0.6)
			Me.Text7.Guid = "41fb9dbd3e9b434e95cc9f33bd745aaf"
			Me.Text7.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
			Me.Text7.Name = "Text7"
			AddHandler Me.Text7.GetValue, AddressOf Me.Text7__GetValue
			Me.Text7.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text7.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text7.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text7.Font = New System.Drawing.Font("Arial", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
			Me.Text7.Interaction = Nothing
			Me.Text7.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text7.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text7.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text8 = New Stimulsoft.Report.Components.StiText
			Me.Text8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.84, 0.12, 1.28, 0.56)
			Me.Text8.Guid = "dffadcde440948228feda0921a2cd5d1"
			Me.Text8.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
			Me.Text8.Name = "Text8"
			AddHandler Me.Text8.GetValue, AddressOf Me.Text8__GetValue
			Me.Text8.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text8.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text8.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text8.Font = New System.Drawing.Font("Arial", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
			Me.Text8.Interaction = Nothing
			Me.Text8.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text8.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text8.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text9 = New Stimulsoft.Report.Components.StiText
			Me.Text9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.12, 0.86, 0.34, 0.18)
			Me.Text9.Guid = "62b84bdec92b49748be605b7fce9bc3e"
			Me.Text9.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
			Me.Text9.Name = "Text9"
			AddHandler Me.Text9.GetValue, AddressOf Me.Text9__GetValue
			Me.Text9.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text9.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text9.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text9.Font = New System.Drawing.Font("Arial", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
			Me.Text9.Interaction = Nothing
			Me.Text9.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text9.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text9.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text28 = New Stimulsoft.Report.Components.StiText
			Me.Text28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.38, 0.86, 0.34, 0.18)
			Me.Text28.Guid = "32baf0b28fcf4a279c35850ab8cfde0c"
			Me.Text28.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
			Me.Text28.Name = "Text28"
			AddHandler Me.Text28.GetValue, AddressOf Me.Text28__GetValue
			Me.Text28.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text28.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text28.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text28.Font = New System.Drawing.Font("Arial", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
			Me.Text28.Interaction = Nothing
			Me.Text28.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text28.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text28.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text36 = New Stimulsoft.Report.Components.StiText
			Me.Text36.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.97, 0.86, 0.34, 0.18)
			Me.Text36.Guid = "3af5d43b5a804e959935219ac2733007"
			Me.Text36.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
			Me.Text36.Name = "Text36"
			AddHandler Me.Text36.GetValue, AddressOf Me.Text36__GetValue
			Me.Text36.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text36.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text36.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text36.Font = New System.Drawing.Font("Arial", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
			Me.Text36.Interaction = Nothing
			Me.Text36.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text36.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text36.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text37 = New Stimulsoft.Report.Components.StiText
			Me.Text37.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.21, 0.86, 0.34, 0.18)
			Me.Text37.Guid = "2bbce4f48c26479db2ce699540cece43"
			Me.Text37.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
			Me.Text37.Name = "Text37"
			AddHandler Me.Text37.GetValue, AddressOf Me.Text37__GetValue
			Me.Text37.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text37.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text37.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text37.Font = New System.Drawing.Font("Arial", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
			Me.Text37.Interaction = Nothing
			Me.Text37.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text37.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text37.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text62 = New Stimulsoft.Report.Components.StiText
			Me.Text62.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.59, 0.87, 0.34, 0.18)
			Me.Text62.Guid = "546e6063286c4199be51d764c181b1f4"
			Me.Text62.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
			Me.Text62.Name = "Text62"
			AddHandler Me.Text62.GetValue, AddressOf Me.Text62__GetValue
			Me.Text62.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text62.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text62.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text62.Font = New System.Drawing.Font("Arial", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
			Me.Text62.Interaction = Nothing
			Me.Text62.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text62.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text62.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text63 = New Stimulsoft.Report.Components.StiText
			Me.Text63.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.37, 0.86, 0.34, 0.18)
			Me.Text63.Guid = "e4958d77479145ceb6ebfbff93caf738"
			Me.Text63.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
			Me.Text63.Name = "Text63"
			AddHandler Me.Text63.GetValue, AddressOf Me.Text63__GetValue
			Me.Text63.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text63.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text63.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text63.Font = New System.Drawing.Font("Arial", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
			Me.Text63.Interaction = Nothing
			Me.Text63.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text63.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text63.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.HorizontalLine1 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
			Me.HorizontalLine1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, 0.05, 7.29, 0.01)
			Me.HorizontalLine1.Color = System.Drawing.Color.Black
			Me.HorizontalLine1.Name = "HorizontalLine1"
			Me.HorizontalLine1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
			Me.HorizontalLine1.Guid = Nothing
			Me.HorizontalLine1.Interaction = Nothing
			Me.HorizontalLine1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
			Me.HorizontalLinePrimitive1 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
			Me.HorizontalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, 1.05, 7.3, 0.01)
			Me.HorizontalLinePrimitive1.Color = System.Drawing.Color.Black
			Me.HorizontalLinePrimitive1.Guid = "414496684738451db129a3ae3c7e65c9"
			Me.HorizontalLinePrimitive1.Name = "HorizontalLinePrimitive1"
			Me.HorizontalLinePrimitive1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
			Me.HorizontalLinePrimitive1.Interaction = Nothing
			Me.HorizontalLinePrimitive1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
			Me.StartPointPrimitive1 = New Stimulsoft.Report.Components.StiStartPointPrimitive
			Me.StartPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, 0.05, 0, 0)
			Me.StartPointPrimitive1.Name = "StartPointPrimitive1"
			CType(Me.StartPointPrimitive1,Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "2b49c09d5d3d4b15aedab818f918160a"
			Me.StartPointPrimitive1.Guid = Nothing
			Me.StartPointPrimitive1.Interaction = Nothing
			Me.EndPointPrimitive1 = New Stimulsoft.Report.Components.StiEndPointPrimitive
			Me.EndPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, 1.05, 0, 0)
			Me.EndPointPrimitive1.Name = "EndPointPrimitive1"
			CType(Me.EndPointPrimitive1,Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "2b49c09d5d3d4b15aedab818f918160a"
			Me.EndPointPrimitive1.Guid = Nothing
			Me.EndPointPrimitive1.Interaction = Nothing
			Me.StartPointPrimitive2 = New Stimulsoft.Report.Components.StiStartPointPrimitive
			Me.StartPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.6, 0.05, 0, 0)
			Me.StartPointPrimitive2.Name = "StartPointPrimitive2"
			CType(Me.StartPointPrimitive2,Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "67e553bb22614f03946905341a7e4856"
			Me.StartPointPrimitive2.Guid = Nothing
			Me.StartPointPrimitive2.Interaction = Nothing
			Me.EndPointPrimitive2 = New Stimulsoft.Report.Components.StiEndPointPrimitive
			Me.EndPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.6, 1.05, 0, 0)
			Me.EndPointPrimitive2.Name = "EndPointPrimitive2"
			CType(Me.EndPointPrimitive2,Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "67e553bb22614f03946905341a7e4856"
			Me.EndPointPrimitive2.Guid = Nothing
			Me.EndPointPrimitive2.Interaction = Nothing
			Me.StartPointPrimitive3 = New Stimulsoft.Report.Components.StiStartPointPrimitive
			Me.StartPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.8, 0.05, 0, 0)
			Me.StartPointPrimitive3.Name = "StartPointPrimitive3"
			CType(Me.StartPointPrimitive3,Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "0df9ea70877f44a88fe3fc033ec80252"
			Me.StartPointPrimitive3.Guid = Nothing
			Me.StartPointPrimitive3.Interaction = Nothing
			Me.EndPointPrimitive3 = New Stimulsoft.Report.Components.StiEndPointPrimitive
			Me.EndPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.8, 1.05, 0, 0)
			Me.EndPointPrimitive3.Name = "EndPointPrimitive3"
			CType(Me.EndPointPrimitive3,Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "0df9ea70877f44a88fe3fc033ec80252"
			Me.EndPointPrimitive3.Guid = Nothing
			Me.EndPointPrimitive3.Interaction = Nothing
			Me.StartPointPrimitive4 = New Stimulsoft.Report.Components.StiStartPointPrimitive
			Me.StartPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.7, 0.05, 0, 0)
			Me.StartPointPrimitive4.Name = "StartPointPrimitive4"
			CType(Me.StartPointPrimitive4,Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "55113b1f6afb4105b0b64934c9f02d46"
			Me.StartPointPrimitive4.Guid = Nothing
			Me.StartPointPrimitive4.Interaction = Nothing
			Me.EndPointPrimitive4 = New Stimulsoft.Report.Components.StiEndPointPrimitive
			Me.EndPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.7, 1.05, 0, 0)
			Me.EndPointPrimitive4.Name = "EndPointPrimitive4"
			CType(Me.EndPointPrimitive4,Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "55113b1f6afb4105b0b64934c9f02d46"
			Me.EndPointPrimitive4.Guid = Nothing
			Me.EndPointPrimitive4.Interaction = Nothing
			Me.StartPointPrimitive5 = New Stimulsoft.Report.Components.StiStartPointPrimitive
			Me.StartPointPrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.68, 0.09, 0, 0)
			Me.StartPointPrimitive5.Name = "StartPointPrimitive5"
			CType(Me.StartPointPrimitive5,Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "d04324b2f22e4045a57fe198ca7815da"
			Me.StartPointPrimitive5.Guid = Nothing
			Me.StartPointPrimitive5.Interaction = Nothing
			Me.StartPointPrimitive6 = New Stimulsoft.Report.Components.StiStartPointPrimitive
			Me.StartPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.83, 0.05, 0, 0)
			Me.StartPointPrimitive6.Name = "StartPointPrimitive6"
			CType(Me.StartPointPrimitive6,Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "22d75f0957644cf6a32d704881680bef"
			Me.StartPointPrimitive6.Guid = Nothing
			Me.StartPointPrimitive6.Interaction = Nothing
			Me.EndPointPrimitive6 = New Stimulsoft.Report.Components.StiEndPointPrimitive
			Me.EndPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.83, 1.05, 0, 0)
			Me.EndPointPrimitive6.Name = "EndPointPrimitive6"
			CType(Me.EndPointPrimitive6,Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "22d75f0957644cf6a32d704881680bef"
			Me.EndPointPrimitive6.Guid = Nothing
			Me.EndPointPrimitive6.Interaction = Nothing
			Me.StartPointPrimitive8 = New Stimulsoft.Report.Components.StiStartPointPrimitive
			Me.StartPointPrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.5, 0.05, 0, 0)
			Me.StartPointPrimitive8.Name = "StartPointPrimitive8"
			CType(Me.StartPointPrimitive8,Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "968cdf40293a497ea626f90748bd1577"
			Me.StartPointPrimitive8.Guid = Nothing
			Me.StartPointPrimitive8.Interaction = Nothing
			Me.EndPointPrimitive8 = New Stimulsoft.Report.Components.StiEndPointPrimitive
			Me.EndPointPrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.5, 1.05, 0, 0)
			Me.EndPointPrimitive8.Name = "EndPointPrimitive8"
			CType(Me.EndPointPrimitive8,Stimulsoft.Report.Components.StiPointPrimitive).ReferenceToGuid = "968cdf40293a497ea626f90748bd1577"
			Me.EndPointPrimitive8.Guid = Nothing
			Me.EndPointPrimitive8.Interaction = Nothing
			Me.PageHeader1.Guid = Nothing
			Me.PageHeader1.Interaction = Nothing
			Me.Data1 = New Stimulsoft.Report.Components.StiDataBand
			Me.Data1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 4.9, 7.79, 0.21)
			Me.Data1.DataSourceName = "wtbl"
			Me.Data1.FilterOn = false
			Me.Data1.Name = "Data1"
			Me.Data1.Sort = New String() {"DESC", "AN", "DESC", "LUNA"}
			Me.Data1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Data1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Data1.BusinessObjectGuid = Nothing
			Me.Text11 = New Stimulsoft.Report.Components.StiText
			Me.Text11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.39, 0.03, 0.41, 0.2)
			Me.Text11.Name = "Text11"
			AddHandler Me.Text11.GetValue, AddressOf Me.Text11__GetValue
			Me.Text11.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
			Me.Text11.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text11.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text11.Font = New System.Drawing.Font("Arial", 8)
			Me.Text11.Guid = Nothing
			Me.Text11.Interaction = Nothing
			Me.Text11.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text11.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text11.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text77 = New Stimulsoft.Report.Components.StiText
			Me.Text77.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.89, 0.02, 0.3, 0.2)
			Me.Text77.Guid = "92c11e73208e451a9aa95918d1c3c22d"
			Me.Text77.Name = "Text77"
			AddHandler Me.Text77.GetValue, AddressOf Me.Text77__GetValue
			Me.Text77.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
			Me.Text77.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
			Me.Text77.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
			Me.Text77.Font = New System.Drawing.Font("Arial", 8)
			Me.Text77.Interaction = Nothing
			Me.Text77.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
			Me.Text77.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
			Me.Text77.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, true, false, " ")
			Me.Text77.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
			Me.Text78 = New Stimulsoft.Report.Components.StiText
			Me.Text78.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.22, 0.02, 0.44, 0.2)
			Me.Text78.Guid = "8d788cdc4427470fb973dd39f28816ea"
			Me.Text78.Name = "Text78"
			AddHandler Me.Text78.GetValue, AddressOf Me.Text78__GetValue
			Me.InitializeComponent2
		End Sub
    
	#End Region
    #End Region
    
End Class
