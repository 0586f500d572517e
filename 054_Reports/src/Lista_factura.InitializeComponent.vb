Option Explicit On

Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports System.Windows.Forms
Imports System.Data
Imports System.Data.SqlClient
Imports App_Code


Partial Public Class Lista_factura
    Inherits Stimulsoft.Report.StiReport

#Region "Stimulsoft Designer generated code - do not modify"
	Private Sub InitializeComponent()
		Me.tbfc = New Lista_factura.tbfcDataSource()
		Me.wtbl = New Lista_factura.wtblDataSource()
		'
		'rel_fc_data
		'
		Me.Parentrel_fc_data = New Stimulsoft.Report.Dictionary.StiDataRelation("rel_fc_data", "rel_fc_data", "rel_fc_data", Me.tbfc, Me.wtbl, new System.String() {"ID"}, new System.String() {"ID_DOC"})
		'
		'var_lunaRO
		'
		Me.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "var_lunaRO", "var_lunaRO", "", GetType(String), "", False, False, False))
		'
		'var_an
		'
		Me.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "var_an", "var_an", "", GetType(String), "", False, False, False))
		'
		'var_densoc
		'
		Me.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "var_densoc", "var_densoc", "", GetType(String), "", False, False, False))
		'
		'var_cf
		'
		Me.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "var_cf", "var_cf", "", GetType(String), "", False, False, False))
		'
		'var_NewPageGrp
		'
		Me.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "var_NewPageGrp", "var_NewPageGrp", "", GetType(Integer), "", False, False, False))
		'
		'var_NrReg
		'
		Me.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "var_NrReg", "var_NrReg", "", GetType(String), "", False, False, False))
		'
		'wLoc
		'
		Me.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "wLoc", "wLoc", "", GetType(String), "", False, False, False))
		'
		'wSediu
		'
		Me.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "wSediu", "wSediu", "", GetType(String), "", False, False, False))
		'
		'wJud
		'
		Me.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "wJud", "wJud", "", GetType(String), "", False, False, False))
		'
		'wCapSoc
		'
		Me.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "wCapSoc", "wCapSoc", "", GetType(String), "", False, False, False))
		'
		'wLogoImg
		'
		Me.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "wLogoImg", "wLogoImg", "", GetType(System.Drawing.Image), "", False, False, False))
		'
		'wMutate
		'
		Me.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "wMutate", "wMutate", "", GetType(Boolean), "", False, False, False))
		'
		'wtip_fc
		'
		Me.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "wtip_fc", "wtip_fc", "", GetType(Integer), "", False, False, False))
		'
		'varExpSoftSubsol
		'
		Me.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "varExpSoftSubsol", "varExpSoftSubsol", "", GetType(String), " ", False, False, False))
		'
		'wden_fc
		'
		Me.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "wden_fc", "wden_fc", "", GetType(String), "", False, False, False))
		'
		'wFormatPretFtva
		'
		Me.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "wFormatPretFtva", "wFormatPretFtva", "", GetType(String), "#0.0000", False, False, False))
		'
		'wImgStampila
		'
		Me.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "wImgStampila", "wImgStampila", "", GetType(System.Drawing.Image), "", False, False, False))
		'
		'varProgram
		'
		Me.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "varProgram", "varProgram", "", GetType(String), "", False, False, False))
		'
		'wBlue
		'
		Me.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "wBlue", "wBlue", "", GetType(Integer), "0", False, False, False))
		'
		'wIsAviz
		'
		Me.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "wIsAviz", "wIsAviz", "", GetType(Boolean), "", False, False, False))
		'
		'wisTower
		'
		Me.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "wisTower", "wisTower", "", GetType(Boolean), "False", False, False, False))
		'
		'wAvizFPrI
		'
		Me.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "wAvizFPrI", "wAvizFPrI", "", GetType(Boolean), "False", False, False, False))
		'
		'wPart
		'
		Me.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "wPart", "wPart", "", GetType(String), "", False, False, False))
		'
		'wNcolTvaAviz
		'
		Me.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "wNcolTvaAviz", "wNcolTvaAviz", "", GetType(Boolean), "", False, False, False))
		'
		'vStampCH
		'
		Me.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "vStampCH", "vStampCH", "", GetType(System.Drawing.Image), "", False, False, False))
		'
		'wTel
		'
		Me.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "wTel", "wTel", "", GetType(String), "", False, False, False))
		'
		'wLogoUP
		'
		Me.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "wLogoUP", "wLogoUP", "", GetType(Boolean), "False", False, False, False))
		'
		'vMoneda
		'
		Me.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "vMoneda", "vMoneda", "", GetType(String), "RON", False, False, False))
		'
		'vGdprTxt
		'
		Me.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "vGdprTxt", "vGdprTxt", "", GetType(String), "", False, False, False))
		'
		'vPunctLc
		'
		Me.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "vPunctLc", "vPunctLc", "", GetType(String), "", False, False, False))
		'
		'vlblJud
		'
		Me.Dictionary.Variables.Add(new Stimulsoft.Report.Dictionary.StiVariable("", "vlblJud", "vlblJud", "", GetType(String), "Judet", False, False, False))
		'
		'Lista_factura
		'
		Me.NeedsCompiling = false
		Me.var_lunaRO = ""
		Me.var_an = ""
		Me.var_densoc = ""
		Me.var_cf = ""
		Me.var_NewPageGrp = 0
		Me.var_NrReg = ""
		Me.wLoc = ""
		Me.wSediu = ""
		Me.wJud = ""
		Me.wCapSoc = ""
		Me.wLogoImg = Nothing
		Me.wMutate = False
		Me.wtip_fc = 0
		Me.varExpSoftSubsol = ""
		Me.wden_fc = ""
		Me.wFormatPretFtva = "#0.0000"
		Me.wImgStampila = Nothing
		Me.varProgram = ""
		Me.wBlue = 0
		Me.wIsAviz = False
		Me.wisTower = False
		Me.wAvizFPrI = False
		Me.wPart = ""
		Me.wNcolTvaAviz = False
		Me.vStampCH = Nothing
		Me.wTel = ""
		Me.wLogoUP = False
		Me.vMoneda = "RON"
		Me.vGdprTxt = ""
		Me.vPunctLc = ""
		Me.vlblJud = "Judet"
		Me.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2
		Me.PreviewSettings = 30281823
		Me.ReferencedAssemblies = New String() {"System.Dll", "System.Drawing.Dll", "System.Windows.Forms.Dll", "System.Data.Dll", "System.Xml.Dll", "Stimulsoft.Controls.Dll", "Stimulsoft.Base.Dll", "Stimulsoft.Report.Dll"}
		Me.ReportAlias = "Lista factura"
		Me.ReportChanged = (New System.DateTime(2024, 7, 9, 15, 0, 33, 335))
		Me.ReportCreated = (New System.DateTime(2009, 1, 31, 9, 28, 50, 0))
		Me.ReportFile = "D:\quarivo\gestiune_app\reports\lfc.mrt"
		Me.ReportGuid = "c8558159ac3648b8a646067410ed54cc"
		Me.ReportName = "Lista factura"
		Me.ReportUnit = Stimulsoft.Report.StiReportUnitType.Inches
		Me.ReportVersion = "2011.1.904"
		Me.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.VB 
		'
		'Page1
		'
		Me.Page1 = new Stimulsoft.Report.Components.StiPage()
		Me.Page1.Guid = "f88faf43fbe04996a8f84dafa3105971"
		Me.Page1.Name = "Page1"
		Me.Page1.PageHeight = 11.69
		Me.Page1.PageWidth = 8.27
		Me.Page1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 2, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Page1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		'
		'PageHeader1
		'
		Me.PageHeader1 = new Stimulsoft.Report.Components.StiPageHeaderBand()
		Me.PageHeader1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0.15, 7.79, 0.17)
		Me.PageHeader1.Name = "PageHeader1"
		Me.PageHeader1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.PageHeader1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		'
		'Text118
		'
		Me.Text118 = new Stimulsoft.Report.Components.StiText()
		Me.Text118.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.8, 0.06, 0.76, 0.15)
		AddHandler Me.Text118.BeforePrint, New System.EventHandler(AddressOf Me.Text118_Conditions)
		Me.Text118.Guid = "6f1867f5678548dab95a9e852a80a5c7"
		Me.Text118.Name = "Text118"
		AddHandler CType(Me.Text118,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text118__GetValue)
		Me.Text118.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
		Me.Text118.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text118.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text118.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text118.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
		Me.Text118.Interaction = Nothing
		Me.Text118.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text118.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Gray)
		Me.Text118.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text156
		'
		Me.Text156 = new Stimulsoft.Report.Components.StiText()
		Me.Text156.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.88, 0.06, 0.91, 0.13)
		AddHandler Me.Text156.BeforePrint, New System.EventHandler(AddressOf Me.Text156_Conditions)
		Me.Text156.Guid = "74528e87cc254e778ffad73ff41b38eb"
		Me.Text156.Name = "Text156"
		AddHandler CType(Me.Text156,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text156__GetValue)
		Me.Text156.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text156.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text156.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text156.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
		Me.Text156.Interaction = Nothing
		Me.Text156.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text156.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Gray)
		Me.Text156.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.PageHeader1.Guid = Nothing
		Me.PageHeader1.Interaction = Nothing
		'
		'GroupHeaderBand1
		'
		Me.GroupHeaderBand1 = new Stimulsoft.Report.Components.StiGroupHeaderBand()
		Me.GroupHeaderBand1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0.62, 7.79, 0)
		AddHandler Me.GroupHeaderBand1.GetValue, New Stimulsoft.Report.Events.StiValueEventHandler(AddressOf Me.GroupHeaderBand1__GetValue)
		Me.GroupHeaderBand1.KeepGroupHeaderTogether = False
		Me.GroupHeaderBand1.Name = "GroupHeaderBand1"
		Me.GroupHeaderBand1.NewPageBefore = True
		Me.GroupHeaderBand1.ResetPageNumber = True
		Me.GroupHeaderBand1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.GroupHeaderBand1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.GroupHeaderBand1.Guid = Nothing
		Me.GroupHeaderBand1.Interaction = Nothing
		'
		'DataBand1
		'
		Me.DataBand1 = new Stimulsoft.Report.Components.StiDataBand()
		Me.DataBand1.CanShrink = true
		Me.DataBand1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0.92, 7.79, 0.86)
		Me.DataBand1.DataSourceName = "tbfc"
		Me.DataBand1.Name = "DataBand1"
		Me.DataBand1.Sort = new System.String() {"ASC", "ID2"}
		Me.DataBand1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.DataBand1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.DataBand1.BusinessObjectGuid = Nothing
		'
		'Image5
		'
		Me.Image5 = new Stimulsoft.Report.Components.StiImage()
		Me.Image5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, -0.03, 7.39, 0.87)
		AddHandler Me.Image5.BeforePrint, New System.EventHandler(AddressOf Me.Image5_Conditions)
		Me.Image5.Guid = "43601631556f4e7e9614437b459299fe"
		Me.Image5.HorAlignment = Stimulsoft.Base.Drawing.StiHorAlignment.Center
		AddHandler Me.Image5.GetImageData, New Stimulsoft.Report.Events.StiGetImageDataEventHandler(AddressOf Me.Image5__GetImageData)
		Me.Image5.Name = "Image5"
		Me.Image5.Stretch = True
		Me.Image5.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Image5.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Image5.Image = Nothing
		Me.Image5.Interaction = Nothing
		Me.DataBand1.DataRelationName = Nothing
		Me.DataBand1.Guid = Nothing
		Me.DataBand1.Interaction = Nothing
		Me.DataBand1.MasterComponent = Nothing
		'
		'GroupHeader1
		'
		Me.GroupHeader1 = new Stimulsoft.Report.Components.StiGroupHeaderBand()
		Me.GroupHeader1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 2.08, 7.79, 2.38)
		AddHandler Me.GroupHeader1.GetValue, New Stimulsoft.Report.Events.StiValueEventHandler(AddressOf Me.GroupHeader1__GetValue)
		AddHandler Me.GroupHeader1.BeforePrint, New System.EventHandler(AddressOf Me.GroupHeader1_Conditions)
		Me.GroupHeader1.Guid = "c0b4063ff72840368befa4a3ea5b2f7c"
		Me.GroupHeader1.Name = "GroupHeader1"
		Me.GroupHeader1.SortDirection = Stimulsoft.Report.Components.StiGroupSortDirection.None
		Me.GroupHeader1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.GroupHeader1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		'
		'Panel3
		'
		Me.Panel3 = new Stimulsoft.Report.Components.StiPanel()
		Me.Panel3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.22, 2.03, 7.38, 0.32)
		AddHandler Me.Panel3.BeforePrint, New System.EventHandler(AddressOf Me.Panel3_Conditions)
		Me.Panel3.Name = "Panel3"
		Me.Panel3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Panel3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		'
		'Text17
		'
		Me.Text17 = new Stimulsoft.Report.Components.StiText()
		Me.Text17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.01, 0.1, 0.2, 0.2)
		Me.Text17.Guid = "35c165958eec445f80ef1f9e425c1864"
		Me.Text17.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
		Me.Text17.Name = "Text17"
		AddHandler CType(Me.Text17,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text17__GetValue)
		Me.Text17.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text17.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text17.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
		Me.Text17.Interaction = Nothing
		Me.Text17.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text17.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text17.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text15
		'
		Me.Text15 = new Stimulsoft.Report.Components.StiText()
		Me.Text15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.09, 0.03, 0.64, 0.2)
		Me.Text15.Guid = "325c738e069b4be5bb12be925ea629c2"
		Me.Text15.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
		Me.Text15.Name = "Text15"
		AddHandler CType(Me.Text15,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text15__GetValue)
		Me.Text15.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text15.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text15.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
		Me.Text15.Interaction = Nothing
		Me.Text15.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text15.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text15.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text9
		'
		Me.Text9 = new Stimulsoft.Report.Components.StiText()
		Me.Text9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.74, 0.15, 0.8, 0.16)
		AddHandler Me.Text9.BeforePrint, New System.EventHandler(AddressOf Me.Text9_Conditions)
		Me.Text9.Guid = "c22c32adc48145d2a13a73a1dfb74d4a"
		Me.Text9.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
		Me.Text9.Name = "Text9"
		AddHandler CType(Me.Text9,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text9__GetValue)
		Me.Text9.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text9.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text9.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
		Me.Text9.Interaction = Nothing
		Me.Text9.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text9.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text9.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text78
		'
		Me.Text78 = new Stimulsoft.Report.Components.StiText()
		Me.Text78.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.51, 0.14, 0.87, 0.2)
		AddHandler Me.Text78.BeforePrint, New System.EventHandler(AddressOf Me.Text78_Conditions)
		Me.Text78.Guid = "b448eb7f4e8349ca86380ac4c5a2d33c"
		Me.Text78.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
		Me.Text78.Name = "Text78"
		AddHandler CType(Me.Text78,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text78__GetValue)
		Me.Text78.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text78.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text78.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text78.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
		Me.Text78.Interaction = Nothing
		Me.Text78.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text78.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text78.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text24
		'
		Me.Text24 = new Stimulsoft.Report.Components.StiText()
		Me.Text24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.63, 0.03, 0.4, 0.2)
		Me.Text24.Guid = "45bbfc799a184df09488c6cf51edb04b"
		Me.Text24.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
		Me.Text24.Name = "Text24"
		AddHandler CType(Me.Text24,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text24__GetValue)
		Me.Text24.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text24.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text24.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
		Me.Text24.Interaction = Nothing
		Me.Text24.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text24.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text24.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text38
		'
		Me.Text38 = new Stimulsoft.Report.Components.StiText()
		Me.Text38.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.59, 0.04, 0.91, 0.19)
		Me.Text38.Guid = "9557ce42476b40759633986b13476fae"
		Me.Text38.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
		Me.Text38.Name = "Text38"
		AddHandler CType(Me.Text38,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text38__GetValue)
		Me.Text38.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text38.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text38.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text38.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
		Me.Text38.Interaction = Nothing
		Me.Text38.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text38.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text38.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text25
		'
		Me.Text25 = new Stimulsoft.Report.Components.StiText()
		Me.Text25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.76, 0.02, 0.8, 0.17)
		Me.Text25.Guid = "72e6992caab34c71a1ef0f277d33c1f0"
		Me.Text25.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
		Me.Text25.Name = "Text25"
		AddHandler CType(Me.Text25,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text25__GetValue)
		Me.Text25.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text25.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text25.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text25.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
		Me.Text25.Interaction = Nothing
		Me.Text25.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text25.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text25.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text135
		'
		Me.Text135 = new Stimulsoft.Report.Components.StiText()
		Me.Text135.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.53, 0, 0.24, 0.3)
		AddHandler Me.Text135.BeforePrint, New System.EventHandler(AddressOf Me.Text135_Conditions)
		Me.Text135.Guid = "2ae4530fd4514b2baaa3d7dbf3d7c0ff"
		Me.Text135.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
		Me.Text135.Name = "Text135"
		Me.Text135.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text135.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text135.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text135.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
		Me.Text135.Interaction = Nothing
		Me.Text135.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text135.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text135.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'StartPointPrimitive15
		'
		Me.StartPointPrimitive15 = new Stimulsoft.Report.Components.StiStartPointPrimitive()
		Me.StartPointPrimitive15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.05, 0, 0, 0)
		Me.StartPointPrimitive15.Name = "StartPointPrimitive15"
		Me.StartPointPrimitive15.ReferenceToGuid = "2f2e77446d9b4a588de32c1dc13df362"
		Me.StartPointPrimitive15.Guid = Nothing
		Me.StartPointPrimitive15.Interaction = Nothing
		'
		'StartPointPrimitive48
		'
		Me.StartPointPrimitive48 = new Stimulsoft.Report.Components.StiStartPointPrimitive()
		Me.StartPointPrimitive48.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.62, 0, 0, 0)
		Me.StartPointPrimitive48.Name = "StartPointPrimitive48"
		Me.StartPointPrimitive48.ReferenceToGuid = "7f3e115671bc48c4aff0f9f0ede0b471"
		Me.StartPointPrimitive48.Guid = Nothing
		Me.StartPointPrimitive48.Interaction = Nothing
		'
		'StartPointPrimitive19
		'
		Me.StartPointPrimitive19 = new Stimulsoft.Report.Components.StiStartPointPrimitive()
		Me.StartPointPrimitive19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.74, 0, 0, 0)
		Me.StartPointPrimitive19.Name = "StartPointPrimitive19"
		Me.StartPointPrimitive19.ReferenceToGuid = "6318416a8c1e4bb09d07f224b18f8157"
		Me.StartPointPrimitive19.Guid = Nothing
		Me.StartPointPrimitive19.Interaction = Nothing
		Me.Panel3.Guid = Nothing
		Me.Panel3.Interaction = Nothing
		'
		'Image1
		'
		Me.Image1 = new Stimulsoft.Report.Components.StiImage()
		Me.Image1.AspectRatio = true
		Me.Image1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.92, 0.04, 1.81, 0.7)
		AddHandler Me.Image1.BeforePrint, New System.EventHandler(AddressOf Me.Image1_Conditions)
		Me.Image1.HorAlignment = Stimulsoft.Base.Drawing.StiHorAlignment.Center
		AddHandler Me.Image1.GetImageData, New Stimulsoft.Report.Events.StiGetImageDataEventHandler(AddressOf Me.Image1__GetImageData)
		Me.Image1.Name = "Image1"
		Me.Image1.Stretch = True
		Me.Image1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Image1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Image1.Guid = Nothing
		Me.Image1.Image = Nothing
		Me.Image1.Interaction = Nothing
		'
		'Text11
		'
		Me.Text11 = new Stimulsoft.Report.Components.StiText()
		Me.Text11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, 2.02, 0.3, 0.14)
		Me.Text11.Guid = "32e19c93d20d42e7990281e4b9b5f196"
		Me.Text11.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
		Me.Text11.Name = "Text11"
		AddHandler CType(Me.Text11,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text11__GetValue)
		Me.Text11.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text11.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text11.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
		Me.Text11.Interaction = Nothing
		Me.Text11.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text11.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text11.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text20
		'
		Me.Text20 = new Stimulsoft.Report.Components.StiText()
		Me.Text20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.46, 2, 3.35, 0.35)
		Me.Text20.Guid = "d6b83ccdb4654155b1066fcc9c859092"
		Me.Text20.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
		Me.Text20.Name = "Text20"
		AddHandler CType(Me.Text20,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text20__GetValue)
		Me.Text20.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text20.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
		Me.Text20.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text20.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
		Me.Text20.Interaction = Nothing
		Me.Text20.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text20.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text20.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text40
		'
		Me.Text40 = new Stimulsoft.Report.Components.StiText()
		Me.Text40.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.73, 2.02, 0.87, 0.19)
		AddHandler Me.Text40.BeforePrint, New System.EventHandler(AddressOf Me.Text40_Conditions)
		Me.Text40.Guid = "8d2c5113d10a45029e3cf02abc2b0059"
		Me.Text40.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
		Me.Text40.Name = "Text40"
		AddHandler CType(Me.Text40,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text40__GetValue)
		Me.Text40.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text40.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text40.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text40.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
		Me.Text40.Interaction = Nothing
		Me.Text40.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text40.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text40.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text6
		'
		Me.Text6 = new Stimulsoft.Report.Components.StiText()
		Me.Text6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.92, 1.13, 0.4, 0.2)
		Me.Text6.Guid = "65de10f293c34958a29529fdb5d04dc0"
		Me.Text6.Name = "Text6"
		AddHandler CType(Me.Text6,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text6__GetValue)
		Me.Text6.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text6.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text6.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Text6.Interaction = Nothing
		Me.Text6.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text6.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text6.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text37
		'
		Me.Text37 = new Stimulsoft.Report.Components.StiText()
		Me.Text37.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.35, 1.13, 0.72, 0.2)
		Me.Text37.Guid = "0b16b01a9a174d7a925411326dcfc0cc"
		Me.Text37.Name = "Text37"
		AddHandler CType(Me.Text37,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text37__GetValue)
		Me.Text37.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text37.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text37.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text37.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Text37.Interaction = Nothing
		Me.Text37.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text37.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text37.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("d", " ")
		Me.Text37.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text4
		'
		Me.Text4 = new Stimulsoft.Report.Components.StiText()
		Me.Text4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.24, 0.33, 0.8, 0.16)
		Me.Text4.Guid = "c32810467fce41059c255d131e470813"
		Me.Text4.Name = "Text4"
		AddHandler CType(Me.Text4,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text4__GetValue)
		Me.Text4.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text4.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text4.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Text4.Interaction = Nothing
		Me.Text4.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text4.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text4.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'lblCL
		'
		Me.lblCL = new Stimulsoft.Report.Components.StiText()
		Me.lblCL.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.79, 0.08, 0.45, 0.2)
		Me.lblCL.Guid = "e8c63f7e84d6488b8766b0e37bfcba60"
		Me.lblCL.Name = "lblCL"
		AddHandler CType(Me.lblCL,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.lblCL__GetValue)
		Me.lblCL.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.lblCL.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.lblCL.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.lblCL.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.lblCL.Interaction = Nothing
		Me.lblCL.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.lblCL.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.lblCL.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'txtCL
		'
		Me.txtCL = new Stimulsoft.Report.Components.StiText()
		Me.txtCL.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.24, 0.04, 2.34, 0.32)
		AddHandler Me.txtCL.BeforePrint, New System.EventHandler(AddressOf Me.txtCL_Conditions)
		Me.txtCL.Guid = "07303515376948e58c23724b06154a3f"
		Me.txtCL.Name = "txtCL"
		AddHandler CType(Me.txtCL,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.txtCL__GetValue)
		Me.txtCL.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
		Me.txtCL.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.txtCL.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.txtCL.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.txtCL.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.txtCL.Interaction = Nothing
		Me.txtCL.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.txtCL.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.txtCL.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text13
		'
		Me.Text13 = new Stimulsoft.Report.Components.StiText()
		Me.Text13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.94, 0.19, 2.15, 0.13)
		Me.Text13.Name = "Text13"
		AddHandler CType(Me.Text13,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text13__GetValue)
		Me.Text13.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text13.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text13.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Text13.Guid = Nothing
		Me.Text13.Interaction = Nothing
		Me.Text13.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text13.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text13.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text3
		'
		Me.Text3 = new Stimulsoft.Report.Components.StiText()
		Me.Text3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.24, 0.06, 0.63, 0.2)
		Me.Text3.Name = "Text3"
		AddHandler CType(Me.Text3,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text3__GetValue)
		Me.Text3.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text3.Font = New System.Drawing.Font("Arial", 8.0!)
		Me.Text3.Guid = Nothing
		Me.Text3.Interaction = Nothing
		Me.Text3.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text3.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text3.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text46
		'
		Me.Text46 = new Stimulsoft.Report.Components.StiText()
		Me.Text46.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.87, 0.05, 3.23, 0.21)
		AddHandler Me.Text46.BeforePrint, New System.EventHandler(AddressOf Me.Text46_Conditions)
		Me.Text46.Guid = "777d5afbdfff4a18a783ee803cc8e950"
		Me.Text46.Name = "Text46"
		AddHandler CType(Me.Text46,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text46__GetValue)
		Me.Text46.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text46.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text46.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Text46.Interaction = Nothing
		Me.Text46.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text46.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text46.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text29
		'
		Me.Text29 = new Stimulsoft.Report.Components.StiText()
		Me.Text29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.24, 0.21, 0.66, 0.16)
		Me.Text29.Name = "Text29"
		AddHandler CType(Me.Text29,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text29__GetValue)
		Me.Text29.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text29.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text29.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Text29.Guid = Nothing
		Me.Text29.Interaction = Nothing
		Me.Text29.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text29.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text29.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text30
		'
		Me.Text30 = new Stimulsoft.Report.Components.StiText()
		Me.Text30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.24, 0.47, 0.5, 0.15)
		Me.Text30.Guid = "a990778e992f44fca187f757eee508ee"
		Me.Text30.Name = "Text30"
		AddHandler CType(Me.Text30,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text30__GetValue)
		Me.Text30.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text30.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text30.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Text30.Interaction = Nothing
		Me.Text30.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text30.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text30.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text5
		'
		Me.Text5 = new Stimulsoft.Report.Components.StiText()
		Me.Text5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.24, 0.7, 0.54, 0.15)
		Me.Text5.Guid = "03da77d19b694d4d8edf28e6b322d931"
		Me.Text5.Name = "Text5"
		AddHandler CType(Me.Text5,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text5__GetValue)
		Me.Text5.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text5.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text5.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Text5.Interaction = Nothing
		Me.Text5.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text5.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text5.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text10
		'
		Me.Text10 = new Stimulsoft.Report.Components.StiText()
		Me.Text10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.24, 0.99, 0.92, 0.16)
		Me.Text10.Guid = "327eb733df5242dcbda4e90eeafcdf44"
		Me.Text10.Name = "Text10"
		AddHandler CType(Me.Text10,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text10__GetValue)
		Me.Text10.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text10.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text10.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text10.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Text10.Interaction = Nothing
		Me.Text10.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text10.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text10.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text31
		'
		Me.Text31 = new Stimulsoft.Report.Components.StiText()
		Me.Text31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.24, 1.29, 0.39, 0.2)
		Me.Text31.Guid = "9f0f7e16a6404a7ea866adf40e750c44"
		Me.Text31.Name = "Text31"
		AddHandler CType(Me.Text31,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text31__GetValue)
		Me.Text31.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text31.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text31.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text31.Font = New System.Drawing.Font("Arial", 8.0!)
		Me.Text31.Interaction = Nothing
		Me.Text31.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text31.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text31.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text2
		'
		Me.Text2 = new Stimulsoft.Report.Components.StiText()
		Me.Text2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.92, 1.31, 0.4, 0.16)
		Me.Text2.Guid = "560535515a4c48e5b06e5d4f14d5d0c0"
		Me.Text2.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
		Me.Text2.Name = "Text2"
		AddHandler CType(Me.Text2,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text2__GetValue)
		Me.Text2.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Text2.Interaction = Nothing
		Me.Text2.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text2.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text2.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text7
		'
		Me.Text7 = new Stimulsoft.Report.Components.StiText()
		Me.Text7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.84, 0.36, 0.68, 0.2)
		Me.Text7.Guid = "b654f8e5be62460dbea12457aac961fa"
		Me.Text7.Name = "Text7"
		AddHandler CType(Me.Text7,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text7__GetValue)
		Me.Text7.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text7.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text7.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text7.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Text7.Interaction = Nothing
		Me.Text7.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text7.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text7.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text27
		'
		Me.Text27 = new Stimulsoft.Report.Components.StiText()
		Me.Text27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.84, 0.72, 0.5, 0.2)
		Me.Text27.Guid = "8dce7d321420433dab02d9fe51003163"
		Me.Text27.Name = "Text27"
		AddHandler CType(Me.Text27,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text27__GetValue)
		Me.Text27.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text27.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text27.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text27.Font = New System.Drawing.Font("Arial", 8.0!)
		Me.Text27.Interaction = Nothing
		Me.Text27.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text27.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text27.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text32
		'
		Me.Text32 = new Stimulsoft.Report.Components.StiText()
		Me.Text32.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.84, 0.99, 0.54, 0.2)
		Me.Text32.Guid = "a2b68d9decee40bbacec97383b6cc571"
		Me.Text32.Name = "Text32"
		AddHandler CType(Me.Text32,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text32__GetValue)
		Me.Text32.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text32.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text32.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text32.Font = New System.Drawing.Font("Arial", 8.0!)
		Me.Text32.Interaction = Nothing
		Me.Text32.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text32.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text32.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text33
		'
		Me.Text33 = new Stimulsoft.Report.Components.StiText()
		Me.Text33.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.84, 1.19, 0.5, 0.2)
		Me.Text33.Guid = "0dd1c61d1ee74ac89672b9c54ea710c2"
		Me.Text33.Name = "Text33"
		AddHandler CType(Me.Text33,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text33__GetValue)
		Me.Text33.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text33.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text33.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text33.Font = New System.Drawing.Font("Arial", 8.0!)
		Me.Text33.Interaction = Nothing
		Me.Text33.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text33.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text33.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text19
		'
		Me.Text19 = new Stimulsoft.Report.Components.StiText()
		Me.Text19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.92, 0.96, 0.42, 0.2)
		Me.Text19.Guid = "aa2b69ee8988441f9b8e52b5beb1bd7a"
		Me.Text19.Name = "Text19"
		AddHandler CType(Me.Text19,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text19__GetValue)
		Me.Text19.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
		Me.Text19.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text19.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text19.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Text19.Interaction = Nothing
		Me.Text19.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text19.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text19.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text56
		'
		Me.Text56 = new Stimulsoft.Report.Components.StiText()
		Me.Text56.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.52, 1.83, 1.03, 0.18)
		AddHandler Me.Text56.BeforePrint, New System.EventHandler(AddressOf Me.Text56_Conditions)
		Me.Text56.Guid = "afa7e2f16ce1434693ab2dc3c2a05b7a"
		Me.Text56.Name = "Text56"
		AddHandler CType(Me.Text56,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text56__GetValue)
		Me.Text56.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text56.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text56.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Text56.Interaction = Nothing
		Me.Text56.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text56.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text56.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text81
		'
		Me.Text81 = new Stimulsoft.Report.Components.StiText()
		Me.Text81.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.97, 0.31, 3.09, 0.16)
		Me.Text81.Name = "Text81"
		AddHandler CType(Me.Text81,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text81__GetValue)
		Me.Text81.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text81.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text81.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Text81.Guid = Nothing
		Me.Text81.Interaction = Nothing
		Me.Text81.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text81.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text81.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text82
		'
		Me.Text82 = new Stimulsoft.Report.Components.StiText()
		Me.Text82.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.76, 0.46, 2.15, 0.12)
		Me.Text82.Guid = "555be4199969479ea7ff3d4573e73877"
		Me.Text82.Name = "Text82"
		AddHandler CType(Me.Text82,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text82__GetValue)
		Me.Text82.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
		Me.Text82.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text82.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text82.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Text82.Interaction = Nothing
		Me.Text82.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text82.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text82.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text83
		'
		Me.Text83 = new Stimulsoft.Report.Components.StiText()
		Me.Text83.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.29, 0.57, 2.84, 0.14)
		Me.Text83.Guid = "a8f1efd037374f6db75eb78b1c0f0742"
		Me.Text83.Name = "Text83"
		AddHandler CType(Me.Text83,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text83__GetValue)
		Me.Text83.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text83.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text83.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text83.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Text83.Interaction = Nothing
		Me.Text83.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text83.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text83.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text84
		'
		Me.Text84 = new Stimulsoft.Report.Components.StiText()
		Me.Text84.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.75, 0.7, 2.03, 0.13)
		Me.Text84.Guid = "b8ea38ff84b5472aaa32687bd7cea6e0"
		Me.Text84.Name = "Text84"
		AddHandler CType(Me.Text84,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text84__GetValue)
		Me.Text84.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text84.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text84.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Text84.Interaction = Nothing
		Me.Text84.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text84.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text84.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text85
		'
		Me.Text85 = new Stimulsoft.Report.Components.StiText()
		Me.Text85.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.04, 0.99, 1.65, 0.16)
		AddHandler Me.Text85.BeforePrint, New System.EventHandler(AddressOf Me.Text85_Conditions)
		Me.Text85.Guid = "4309bedd8cf94b79ab769749bd2b8c63"
		Me.Text85.Name = "Text85"
		AddHandler CType(Me.Text85,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text85__GetValue)
		Me.Text85.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text85.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text85.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text85.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Text85.Interaction = Nothing
		Me.Text85.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text85.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text85.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1,".",0,",",3,False,False," ")
		Me.Text85.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text86
		'
		Me.Text86 = new Stimulsoft.Report.Components.StiText()
		Me.Text86.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.24, 1.13, 2.59, 0.2)
		Me.Text86.Guid = "675747de611b432ebaa20f75ecd55a92"
		Me.Text86.Name = "Text86"
		AddHandler CType(Me.Text86,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text86__GetValue)
		Me.Text86.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text86.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text86.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Text86.Interaction = Nothing
		Me.Text86.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text86.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text86.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text87
		'
		Me.Text87 = new Stimulsoft.Report.Components.StiText()
		Me.Text87.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.7, 1.29, 2.2, 0.2)
		Me.Text87.Guid = "6ed5ba6cd49c42fc909e2dc3f3536c5a"
		Me.Text87.Name = "Text87"
		AddHandler CType(Me.Text87,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text87__GetValue)
		Me.Text87.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text87.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text87.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Text87.Interaction = Nothing
		Me.Text87.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text87.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text87.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text89
		'
		Me.Text89 = new Stimulsoft.Report.Components.StiText()
		Me.Text89.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.53, 0.36, 2.05, 0.16)
		Me.Text89.Guid = "48af2647f2b84e66b5f955c7893a8e80"
		Me.Text89.Name = "Text89"
		AddHandler CType(Me.Text89,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text89__GetValue)
		Me.Text89.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text89.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text89.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Text89.Interaction = Nothing
		Me.Text89.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text89.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text89.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text26
		'
		Me.Text26 = new Stimulsoft.Report.Components.StiText()
		Me.Text26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.84, 0.55, 0.68, 0.2)
		Me.Text26.Guid = "ba4265c7452c400ca0e5c47aa9b2464c"
		Me.Text26.Name = "Text26"
		AddHandler CType(Me.Text26,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text26__GetValue)
		Me.Text26.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text26.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text26.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text26.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Text26.Interaction = Nothing
		Me.Text26.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text26.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text26.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text90
		'
		Me.Text90 = new Stimulsoft.Report.Components.StiText()
		Me.Text90.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.53, 0.52, 2.04, 0.2)
		Me.Text90.Guid = "6b501307780c434da3e22666012d7bb5"
		Me.Text90.Name = "Text90"
		AddHandler CType(Me.Text90,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text90__GetValue)
		Me.Text90.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text90.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text90.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Text90.Interaction = Nothing
		Me.Text90.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text90.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text90.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text91
		'
		Me.Text91 = new Stimulsoft.Report.Components.StiText()
		Me.Text91.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.36, 0.73, 2.25, 0.2)
		Me.Text91.Guid = "0991c164d5764101a63778843bf9ed8b"
		Me.Text91.Name = "Text91"
		AddHandler CType(Me.Text91,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text91__GetValue)
		Me.Text91.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text91.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text91.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text91.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Text91.Interaction = Nothing
		Me.Text91.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text91.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text91.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text92
		'
		Me.Text92 = new Stimulsoft.Report.Components.StiText()
		Me.Text92.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.89, 0.87, 2.69, 0.2)
		Me.Text92.Guid = "00973cdf336e4248826d8bff4013ea11"
		Me.Text92.Name = "Text92"
		AddHandler CType(Me.Text92,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text92__GetValue)
		Me.Text92.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text92.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text92.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text92.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Text92.Interaction = Nothing
		Me.Text92.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text92.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text92.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text93
		'
		Me.Text93 = new Stimulsoft.Report.Components.StiText()
		Me.Text93.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.28, 1, 2.3, 0.16)
		Me.Text93.Guid = "d32de4e59d864daa849404acf40bcfc7"
		Me.Text93.Name = "Text93"
		AddHandler CType(Me.Text93,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text93__GetValue)
		Me.Text93.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text93.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text93.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text93.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.Text93.Interaction = Nothing
		Me.Text93.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text93.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text93.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		'
		'Text94
		'
		Me.Text94 = new Stimulsoft.Report.Components.StiText()
		Me.Text94.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.84, 1.35, 0.52, 0.2)
		Me.Text94.Guid = "6b74c8b04327448db7c013296f275c8a"
		Me.Text94.Name = "Text94"
		AddHandler CType(Me.Text94,Stimulsoft.Report.Components.StiSimpleText).GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text94__GetValue)
		Me.Text94.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
		Me.Text94.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
		Me.Text94.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
		Me.Text94.Font = New System.Drawing.Font("Arial", 8.0!)
		Me.Text94.Interaction = Nothing
		Me.Text94.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
		Me.Text94.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
		Me.Text94.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
		Me.InitializeComponent2()
    End Sub
#End Region

End Class
