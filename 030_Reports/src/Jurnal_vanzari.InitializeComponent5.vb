Imports System.ComponentModel
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Partial Public Class Jurnal_vanzari
    Inherits Stimulsoft.Report.StiReport


#Region " Designer generated code "
	Public Sub InitializeComponent5()
		EndPointPrimitive15.Page = Page1
		EndPointPrimitive15.Parent = PageHeader1
		StartPointPrimitive19.Page = Page1
		StartPointPrimitive19.Parent = PageHeader1
		EndPointPrimitive18.Page = Page1
		EndPointPrimitive18.Parent = PageHeader1
		StartPointPrimitive29.Page = Page1
		StartPointPrimitive29.Parent = PageHeader1
		EndPointPrimitive20.Page = Page1
		EndPointPrimitive20.Parent = PageHeader1
		StartPointPrimitive30.Page = Page1
		StartPointPrimitive30.Parent = PageHeader1
		EndPointPrimitive22.Page = Page1
		EndPointPrimitive22.Parent = PageHeader1
		HorizontalLinePrimitive5.Page = Page1
		HorizontalLinePrimitive5.Parent = PageHeader1
		StartPointPrimitive33.Page = Page1
		StartPointPrimitive33.Parent = PageHeader1
		EndPointPrimitive29.Page = Page1
		EndPointPrimitive29.Parent = PageHeader1
		HorizontalLinePrimitive14.Page = Page1
		HorizontalLinePrimitive14.Parent = PageHeader1
		HorizontalLinePrimitive16.Page = Page1
		HorizontalLinePrimitive16.Parent = PageHeader1
		StartPointPrimitive7.Page = Page1
		StartPointPrimitive7.Parent = PageHeader1
		EndPointPrimitive7.Page = Page1
		EndPointPrimitive7.Parent = PageHeader1
		StartPointPrimitive31.Page = Page1
		StartPointPrimitive31.Parent = PageHeader1
		EndPointPrimitive24.Page = Page1
		EndPointPrimitive24.Parent = PageHeader1
		StartPointPrimitive4.Page = Page1
		StartPointPrimitive4.Parent = PageHeader1
		HorizontalLine15.Page = Page1
		HorizontalLine15.Parent = PageHeader1
		StartPointPrimitive8.Page = Page1
		StartPointPrimitive8.Parent = PageHeader1
		EndPointPrimitive8.Page = Page1
		EndPointPrimitive8.Parent = PageHeader1
		HorizontalLinePrimitive2.Page = Page1
		HorizontalLinePrimitive2.Parent = PageHeader1
		HorizontalLinePrimitive3.Page = Page1
		HorizontalLinePrimitive3.Parent = PageHeader1
		StartPointPrimitive45.Page = Page1
		StartPointPrimitive45.Parent = PageHeader1
		HorizontalLinePrimitive8.Page = Page1
		HorizontalLinePrimitive8.Parent = PageHeader1
		HorizontalLinePrimitive9.Page = Page1
		HorizontalLinePrimitive9.Parent = PageHeader1
		HorizontalLinePrimitive10.Page = Page1
		HorizontalLinePrimitive10.Parent = PageHeader1
		HorizontalLinePrimitive11.Page = Page1
		HorizontalLinePrimitive11.Parent = PageHeader1
		StartPointPrimitive49.Page = Page1
		StartPointPrimitive49.Parent = PageHeader1
		EndPointPrimitive25.Page = Page1
		EndPointPrimitive25.Parent = PageHeader1
		HorizontalLinePrimitive12.Page = Page1
		HorizontalLinePrimitive12.Parent = PageHeader1
		HorizontalLinePrimitive13.Page = Page1
		HorizontalLinePrimitive13.Parent = PageHeader1
		HorizontalLinePrimitive15.Page = Page1
		HorizontalLinePrimitive15.Parent = PageHeader1
		HorizontalLinePrimitive17.Page = Page1
		HorizontalLinePrimitive17.Parent = PageHeader1
		StartPointPrimitive1.Page = Page1
		StartPointPrimitive1.Parent = PageHeader1
		EndPointPrimitive1.Page = Page1
		EndPointPrimitive1.Parent = PageHeader1
		HorizontalLinePrimitive6.Page = Page1
		HorizontalLinePrimitive6.Parent = PageHeader1
		StartPointPrimitive11.Page = Page1
		StartPointPrimitive11.Parent = PageHeader1
		EndPointPrimitive11.Page = Page1
		EndPointPrimitive11.Parent = PageHeader1
		HorizontalLinePrimitive7.Page = Page1
		HorizontalLinePrimitive7.Parent = PageHeader1
		StartPointPrimitive25.Page = Page1
		StartPointPrimitive25.Parent = PageHeader1
		EndPointPrimitive17.Page = Page1
		EndPointPrimitive17.Parent = PageHeader1
		GroupHeaderBand1.Page = Page1
		GroupHeaderBand1.Parent = Page1
		Data1.Page = Page1
		Data1.Parent = Page1
		Text96.Page = Page1
		Text96.Parent = Data1
		Text103.Page = Page1
		Text103.Parent = Data1
		Text105.Page = Page1
		Text105.Parent = Data1
		Text107.Page = Page1
		Text107.Parent = Data1
		Text100.Page = Page1
		Text100.Parent = Data1
		Text27.Page = Page1
		Text27.Parent = Data1
		Text30.Page = Page1
		Text30.Parent = Data1
		Text43.Page = Page1
		Text43.Parent = Data1
		Text53.Page = Page1
		Text53.Parent = Data1
		Text52.Page = Page1
		Text52.Parent = Data1
		Shape2.Page = Page1
		Shape2.Parent = Data1
		Shape3.Page = Page1
		Shape3.Parent = Data1
		Shape1.Page = Page1
		Shape1.Parent = Data1
		Text56.Page = Page1
		Text56.Parent = Data1
		Text58.Page = Page1
		Text58.Parent = Data1
		Text60.Page = Page1
		Text60.Parent = Data1
		Text69.Page = Page1
		Text69.Parent = Data1
		Text71.Page = Page1
		Text71.Parent = Data1
		Text72.Page = Page1
		Text72.Parent = Data1
		Text97.Page = Page1
		Text97.Parent = Data1
		pnlLaTotNE.Page = Page1
		pnlLaTotNE.Parent = Data1
		Text104.Page = Page1
		Text104.Parent = pnlLaTotNE
		Text106.Page = Page1
		Text106.Parent = pnlLaTotNE
		EndPointPrimitive27.Page = Page1
		EndPointPrimitive27.Parent = pnlLaTotNE
		EndPointPrimitive28.Page = Page1
		EndPointPrimitive28.Parent = pnlLaTotNE
		Text98.Page = Page1
		Text98.Parent = Data1
		Text48.Page = Page1
		Text48.Parent = Data1
		Text49.Page = Page1
		Text49.Parent = Data1
		Text101.Page = Page1
		Text101.Parent = Data1
		Text99.Page = Page1
		Text99.Parent = Data1
		Text65.Page = Page1
		Text65.Parent = Data1
		Text133.Page = Page1
		Text133.Parent = Data1
		Text136.Page = Page1
		Text136.Parent = Data1
		EndPointPrimitive3.Page = Page1
		EndPointPrimitive3.Parent = Data1
		EndPointPrimitive9.Page = Page1
		EndPointPrimitive9.Parent = Data1
		EndPointPrimitive10.Page = Page1
		EndPointPrimitive10.Parent = Data1
		EndPointPrimitive5.Page = Page1
		EndPointPrimitive5.Parent = Data1
		EndPointPrimitive6.Page = Page1
		EndPointPrimitive6.Parent = Data1
		HorizontalLinePrimitive1.Page = Page1
		HorizontalLinePrimitive1.Parent = Data1
		EndPointPrimitive26.Page = Page1
		EndPointPrimitive26.Parent = Data1
		EndPointPrimitive30.Page = Page1
		EndPointPrimitive30.Parent = Data1
		EndPointPrimitive31.Page = Page1
		EndPointPrimitive31.Parent = Data1
		StartPointPrimitive3.Page = Page1
		StartPointPrimitive3.Parent = Data1
		StartPointPrimitive9.Page = Page1
		StartPointPrimitive9.Parent = Data1
		StartPointPrimitive6.Page = Page1
		StartPointPrimitive6.Parent = Data1
		StartPointPrimitive16.Page = Page1
		StartPointPrimitive16.Parent = Data1
		EndPointPrimitive19.Page = Page1
		EndPointPrimitive19.Parent = Data1
		EndPointPrimitive13.Page = Page1
		EndPointPrimitive13.Parent = Data1
		EndPointPrimitive23.Page = Page1
		EndPointPrimitive23.Parent = Data1
		EndPointPrimitive32.Page = Page1
		EndPointPrimitive32.Parent = Data1
		EndPointPrimitive34.Page = Page1
		EndPointPrimitive34.Parent = Data1
		StartPointPrimitive5.Page = Page1
		StartPointPrimitive5.Parent = Data1
		StartPointPrimitive10.Page = Page1
		StartPointPrimitive10.Parent = Data1
		StartPointPrimitive28.Page = Page1
		StartPointPrimitive28.Parent = Data1
		StartPointPrimitive21.Page = Page1
		StartPointPrimitive21.Parent = Data1
		StartPointPrimitive22.Page = Page1
		StartPointPrimitive22.Parent = Data1
		StartPointPrimitive17.Page = Page1
		StartPointPrimitive17.Parent = Data1
		StartPointPrimitive20.Page = Page1
		StartPointPrimitive20.Parent = Data1
		StartPointPrimitive13.Page = Page1
		StartPointPrimitive13.Parent = Data1
		StartPointPrimitive23.Page = Page1
		StartPointPrimitive23.Parent = Data1
		StartPointPrimitive24.Page = Page1
		StartPointPrimitive24.Parent = Data1
		StartPointPrimitive26.Page = Page1
		StartPointPrimitive26.Parent = Data1
		GroupFooterBand1.Page = Page1
		GroupFooterBand1.Parent = Page1
		Text116.Page = Page1
		Text116.Parent = GroupFooterBand1
		Text112.Page = Page1
		Text112.Parent = GroupFooterBand1
		Text114.Page = Page1
		Text114.Parent = GroupFooterBand1
		Text115.Page = Page1
		Text115.Parent = GroupFooterBand1
		Text32.Page = Page1
		Text32.Parent = GroupFooterBand1
		Text33.Page = Page1
		Text33.Parent = GroupFooterBand1
		Text44.Page = Page1
		Text44.Parent = GroupFooterBand1
		Text54.Page = Page1
		Text54.Parent = GroupFooterBand1
		Text57.Page = Page1
		Text57.Parent = GroupFooterBand1
		Text59.Page = Page1
		Text59.Parent = GroupFooterBand1
		Text63.Page = Page1
		Text63.Parent = GroupFooterBand1
		Text73.Page = Page1
		Text73.Parent = GroupFooterBand1
		Text76.Page = Page1
		Text76.Parent = GroupFooterBand1
		Panel1.Page = Page1
		Panel1.Parent = GroupFooterBand1
		Text110.Page = Page1
		Text110.Parent = Panel1
		Text67.Page = Page1
		Text67.Parent = Panel1
		Text68.Page = Page1
		Text68.Parent = Panel1
		Text109.Page = Page1
		Text109.Parent = Panel1
		GroupHeaderBand2.Page = Page1
		GroupHeaderBand2.Parent = Page1
		GroupHeaderBand3.Page = Page1
		GroupHeaderBand3.Parent = Page1
		DataBand1.Page = Page1
		DataBand1.Parent = Page1
		Text177.Page = Page1
		Text177.Parent = DataBand1
		Text178.Page = Page1
		Text178.Parent = DataBand1
		Text179.Page = Page1
		Text179.Parent = DataBand1
		Text175.Page = Page1
		Text175.Parent = DataBand1
		Text158.Page = Page1
		Text158.Parent = DataBand1
		GroupFooterBand3.Page = Page1
		GroupFooterBand3.Parent = Page1
		Text126.Page = Page1
		Text126.Parent = GroupFooterBand3
		Text127.Page = Page1
		Text127.Parent = GroupFooterBand3
		Text128.Page = Page1
		Text128.Parent = GroupFooterBand3
		HorizontalLinePrimitive18.Page = Page1
		HorizontalLinePrimitive18.Parent = GroupFooterBand3
		GroupFooterBand2.Page = Page1
		GroupFooterBand2.Parent = Page1
		Text124.Page = Page1
		Text124.Parent = GroupFooterBand2
		Text125.Page = Page1
		Text125.Parent = GroupFooterBand2
		Text129.Page = Page1
		Text129.Parent = GroupFooterBand2
		HorizontalLinePrimitive19.Page = Page1
		HorizontalLinePrimitive19.Parent = GroupFooterBand2
		ReportSummaryBand1.Page = Page1
		ReportSummaryBand1.Parent = Page1
		Text154.Page = Page1
		Text154.Parent = ReportSummaryBand1
		Text155.Page = Page1
		Text155.Parent = ReportSummaryBand1
		Text156.Page = Page1
		Text156.Parent = ReportSummaryBand1
		VerticalLine16.Page = Page1
		VerticalLine16.Parent = Page1
		VerticalLine21.Page = Page1
		VerticalLine21.Parent = Page1
		VerticalLine25.Page = Page1
		VerticalLine25.Parent = Page1
		VerticalLinePrimitive1.Page = Page1
		VerticalLinePrimitive1.Parent = Page1
		VerticalLinePrimitive6.Page = Page1
		VerticalLinePrimitive6.Parent = Page1
		VerticalLinePrimitive9.Page = Page1
		VerticalLinePrimitive9.Parent = Page1
		VerticalLinePrimitive10.Page = Page1
		VerticalLinePrimitive10.Parent = Page1
		VerticalLinePrimitive17.Page = Page1
		VerticalLinePrimitive17.Parent = Page1
		VerticalLinePrimitive2.Page = Page1
		VerticalLinePrimitive2.Parent = Page1
		VerticalLinePrimitive3.Page = Page1
		VerticalLinePrimitive3.Parent = Page1
		VerticalLinePrimitive5.Page = Page1
		VerticalLinePrimitive5.Parent = Page1
		VerticalLinePrimitive12.Page = Page1
		VerticalLinePrimitive12.Parent = Page1
		VerticalLinePrimitive14.Page = Page1
		VerticalLinePrimitive14.Parent = Page1
		VerticalLinePrimitive15.Page = Page1
		VerticalLinePrimitive15.Parent = Page1
		VerticalLinePrimitive16.Page = Page1
		VerticalLinePrimitive16.Parent = Page1
		VerticalLinePrimitive18.Page = Page1
		VerticalLinePrimitive18.Parent = Page1
		VerticalLinePrimitive19.Page = Page1
		VerticalLinePrimitive19.Parent = Page1
		VerticalLinePrimitive22.Page = Page1
		VerticalLinePrimitive22.Parent = Page1
		VerticalLinePrimitive7.Page = Page1
		VerticalLinePrimitive7.Parent = Page1
		VerticalLinePrimitive20.Page = Page1
		VerticalLinePrimitive20.Parent = Page1
		VerticalLinePrimitive21.Page = Page1
		VerticalLinePrimitive21.Parent = Page1
		VerticalLinePrimitive23.Page = Page1
		VerticalLinePrimitive23.Parent = Page1
		VerticalLinePrimitive24.Page = Page1
		VerticalLinePrimitive24.Parent = Page1
		VerticalLinePrimitive25.Page = Page1
		VerticalLinePrimitive25.Parent = Page1
		VerticalLinePrimitive26.Page = Page1
		VerticalLinePrimitive26.Parent = Page1
		VerticalLinePrimitive8.Page = Page1
		VerticalLinePrimitive8.Parent = Page1
		VerticalLinePrimitive13.Page = Page1
		VerticalLinePrimitive13.Parent = Page1
		VerticalLinePrimitive27.Page = Page1
		VerticalLinePrimitive27.Parent = Page1
		VerticalLinePrimitive28.Page = Page1
		VerticalLinePrimitive28.Parent = Page1
		VerticalLinePrimitive30.Page = Page1
		VerticalLinePrimitive30.Parent = Page1
		VerticalLinePrimitive4.Page = Page1
		VerticalLinePrimitive4.Parent = Page1
		VerticalLinePrimitive11.Page = Page1
		VerticalLinePrimitive11.Parent = Page1
		VerticalLinePrimitive29.Page = Page1
		VerticalLinePrimitive29.Parent = Page1
		AddHandler GroupHeaderBand1.BeginRender, AddressOf GroupHeaderBand1__BeginRender
		AddHandler GroupHeaderBand1.EndRender, AddressOf GroupHeaderBand1__EndRender
		AddHandler GroupHeaderBand3.BeginRender, AddressOf GroupHeaderBand3__BeginRender
		AddHandler GroupHeaderBand3.EndRender, AddressOf GroupHeaderBand3__EndRender
		AddHandler GroupHeaderBand2.BeginRender, AddressOf GroupHeaderBand2__BeginRender
		AddHandler GroupHeaderBand2.EndRender, AddressOf GroupHeaderBand2__EndRender
		AddHandler Data1.Rendering, AddressOf Data1__Rendering
		AddHandler DataBand1.Rendering, AddressOf DataBand1__Rendering
		AddHandler EndRender, AddressOf Jurnal_vanzariWordsToEnd__EndRender
		AggregateFunctions = New Object() {Text116_Sum, Text112_Sum, Text114_Sum, Text115_Sum, Text32_Sum, Text33_Sum, Text44_Sum, Text54_Sum, Text57_Sum, Text59_Sum, Text63_Sum, Text73_Sum, Text76_Sum, Text67_Sum, Text68_Sum, Text127_Sum, Text128_Sum, Text124_Sum, Text129_Sum}
		ReportTitle1.Components.Clear()
		ReportTitle1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Text46, Text1, Text102, Text3, Text4, Text5, Text131, Text132})
		PageFooter1.Components.Clear()
		PageFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Text50, Text51})
		PageHeader1.Components.Clear()
		PageHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Text2, Text14, Text29, Text31, Text36, Text38, Text61, Text62, Text64, Text66, Text70, Text28, Text74, Text75, Text77, Text79, Text80, Text82, Text83, Text89, Text93, Text94, Text95, Text45, Text16, Text17, Text18, Text19, Text22, Text24, Text26, Text37, Text39, Text40, Text21, Text25, Text34, Text12, Text47, Text23, Text41, Text42, Text13, Text55, Text88, Text78, Text81, Text84, Text85, Text86, Text87, Text91, Text92, Text108, Text111, Text117, Text90, Text134, Panel3, Text135, EndPointPrimitive21, StartPointPrimitive2, EndPointPrimitive2, StartPointPrimitive18, EndPointPrimitive16, HorizontalLine8, EndPointPrimitive4, HorizontalLinePrimitive4, StartPointPrimitive12, EndPointPrimitive12, StartPointPrimitive14, EndPointPrimitive14, StartPointPrimitive15, EndPointPrimitive15, StartPointPrimitive19, EndPointPrimitive18, StartPointPrimitive29, EndPointPrimitive20, StartPointPrimitive30, EndPointPrimitive22, HorizontalLinePrimitive5, StartPointPrimitive33, EndPointPrimitive29, HorizontalLinePrimitive14, HorizontalLinePrimitive16, StartPointPrimitive7, EndPointPrimitive7, StartPointPrimitive31, EndPointPrimitive24, StartPointPrimitive4, HorizontalLine15, StartPointPrimitive8, EndPointPrimitive8, HorizontalLinePrimitive2, HorizontalLinePrimitive3, StartPointPrimitive45, HorizontalLinePrimitive8, HorizontalLinePrimitive9, HorizontalLinePrimitive10, HorizontalLinePrimitive11, StartPointPrimitive49, EndPointPrimitive25, HorizontalLinePrimitive12, HorizontalLinePrimitive13, HorizontalLinePrimitive15, HorizontalLinePrimitive17, StartPointPrimitive1, EndPointPrimitive1, HorizontalLinePrimitive6, StartPointPrimitive11, EndPointPrimitive11, HorizontalLinePrimitive7, StartPointPrimitive25, EndPointPrimitive17})
		pnlLaTotNE.Components.Clear()
		pnlLaTotNE.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Text104, Text106, EndPointPrimitive27, EndPointPrimitive28})
		Data1.Components.Clear()
		Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Text96, Text103, Text105, Text107, Text100, Text27, Text30, Text43, Text53, Text52, Shape2, Shape3, Shape1, Text56, Text58, Text60, Text69, Text71, Text72, Text97, pnlLaTotNE, Text98, Text48, Text49, Text101, Text99, Text65, Text133, Text136, EndPointPrimitive3, EndPointPrimitive9, EndPointPrimitive10, EndPointPrimitive5, EndPointPrimitive6, HorizontalLinePrimitive1, EndPointPrimitive26, EndPointPrimitive30, EndPointPrimitive31, StartPointPrimitive3, StartPointPrimitive9, StartPointPrimitive6, StartPointPrimitive16, EndPointPrimitive19, EndPointPrimitive13, EndPointPrimitive23, EndPointPrimitive32, EndPointPrimitive34, StartPointPrimitive5, StartPointPrimitive10, StartPointPrimitive28, StartPointPrimitive21, StartPointPrimitive22, StartPointPrimitive17, StartPointPrimitive20, StartPointPrimitive13, StartPointPrimitive23, StartPointPrimitive24, StartPointPrimitive26})
		Panel1.Components.Clear()
		Panel1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Text110, Text67, Text68, Text109})
		GroupFooterBand1.Components.Clear()
		GroupFooterBand1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Text116, Text112, Text114, Text115, Text32, Text33, Text44, Text54, Text57, Text59, Text63, Text73, Text76, Panel1})
		DataBand1.Components.Clear()
		DataBand1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Text177, Text178, Text179, Text175, Text158})
		GroupFooterBand3.Components.Clear()
		GroupFooterBand3.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Text126, Text127, Text128, HorizontalLinePrimitive18})
		GroupFooterBand2.Components.Clear()
		GroupFooterBand2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Text124, Text125, Text129, HorizontalLinePrimitive19})
		ReportSummaryBand1.Components.Clear()
		ReportSummaryBand1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Text154, Text155, Text156})
		Page1.Components.Clear()
		Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {ReportTitle1, PageFooter1, PageHeader1, GroupHeaderBand1, Data1, GroupFooterBand1, GroupHeaderBand2, GroupHeaderBand3, DataBand1, GroupFooterBand3, GroupFooterBand2, ReportSummaryBand1, VerticalLine16, VerticalLine21, VerticalLine25, VerticalLinePrimitive1, VerticalLinePrimitive6, VerticalLinePrimitive9, VerticalLinePrimitive10, VerticalLinePrimitive17, VerticalLinePrimitive2, VerticalLinePrimitive3, VerticalLinePrimitive5, VerticalLinePrimitive12, VerticalLinePrimitive14, VerticalLinePrimitive15, VerticalLinePrimitive16, VerticalLinePrimitive18, VerticalLinePrimitive19, VerticalLinePrimitive22, VerticalLinePrimitive7, VerticalLinePrimitive20, VerticalLinePrimitive21, VerticalLinePrimitive23, VerticalLinePrimitive24, VerticalLinePrimitive25, VerticalLinePrimitive26, VerticalLinePrimitive8, VerticalLinePrimitive13, VerticalLinePrimitive27, VerticalLinePrimitive28, VerticalLinePrimitive30, VerticalLinePrimitive4, VerticalLinePrimitive11, VerticalLinePrimitive29})
		Pages.Clear()
		Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Page1})
		wtbl.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("DENUMIRE", "DENUMIRE", "DENUMIRE", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CIF", "CIF", "CIF", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMA", "SUMA", "SUMA", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("BAZA", "BAZA", "BAZA", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("TVA", "TVA", "TVA", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("NUMAR", "NUMAR", "NUMAR", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DATA", "DATA", "DATA", GetType(DateTime)), New Stimulsoft.Report.Dictionary.StiDataColumn("TIP", "TIP", "TIP", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("ORD0", "ORD0", "ORD0", GetType(Int64)), New Stimulsoft.Report.Dictionary.StiDataColumn("ORD1", "ORD1", "ORD1", GetType(Int64)), New Stimulsoft.Report.Dictionary.StiDataColumn("BNEEX", "BNEEX", "BNEEX", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("TNEEX", "TNEEX", "TNEEX", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("BEX", "BEX", "BEX", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("TEX", "TEX", "TEX", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("DATPI", "DATPI", "DATPI", GetType(DateTime)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMPI", "SUMPI", "SUMPI", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("TI", "TI", "TI", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("LATOTNEEX", "LATOTNEEX", "LATOTNEEX", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("ACTIV", "ACTIV", "ACTIV", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("LIV_TARA_B", "LIV_TARA_B", "LIV_TARA_B", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("LIV_TARA_T", "LIV_TARA_T", "LIV_TARA_T", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("DOCPI", "DOCPI", "DOCPI", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("PROCTVAPI", "PROCTVAPI", "PROCTVAPI", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("LIV_NEIMP", "LIV_NEIMP", "LIV_NEIMP", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("TXINV1_B", "TXINV1_B", "TXINV1_B", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("TAXARE_INV", "TAXARE_INV", "TAXARE_INV", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("LIV_SCUT_FD", "LIV_SCUT_FD", "LIV_SCUT_FD", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("LIV_REGSPEC_TVA", "LIV_REGSPEC_TVA", "LIV_REGSPEC_TVA", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PREST_INTRAC_SCDD", "PREST_INTRAC_SCDD", "PREST_INTRAC_SCDD", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PREST_INTRAC_SFDD", "PREST_INTRAC_SFDD", "PREST_INTRAC_SFDD", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("LV_INTR_145AD", "LV_INTR_145AD", "LV_INTR_145AD", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("LV_INTR_145BC", "LV_INTR_145BC", "LV_INTR_145BC", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("LIV_SCUT_DD", "LIV_SCUT_DD", "LIV_SCUT_DD", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PRTVA", "PRTVA", "PRTVA", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("TIP_DOC", "TIP_DOC", "TIP_DOC", GetType(String))})
		DataSources.Add(wtbl)
		wtrec.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("TIP", "TIP", "TIP", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("BAZA", "BAZA", "BAZA", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("TVA", "TVA", "TVA", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("EXPL", "EXPL", "EXPL", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("INVISBT", "INVISBT", "INVISBT", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("TOT", "TOT", "TOT", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("EXPLTOT", "EXPLTOT", "EXPLTOT", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("PROC", "PROC", "PROC", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("ACTIV", "ACTIV", "ACTIV", GetType(Integer))})
		DataSources.Add(wtrec)
	End Sub
#End Region

End Class
