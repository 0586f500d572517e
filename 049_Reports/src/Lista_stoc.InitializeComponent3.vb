Imports System.Windows.Forms
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Chart
Imports Stimulsoft.Report

Partial Public Class Lista_stoc
  Inherits Stimulsoft.Report.StiReport

  Public Sub InitializeComponent3()
    Me.StartPointPrimitive11.Parent = Me.PageHeader1
    Me.EndPointPrimitive11.Page = Me.Page1
    Me.EndPointPrimitive11.Parent = Me.PageHeader1
    Me.StartPointPrimitive1.Page = Me.Page1
    Me.StartPointPrimitive1.Parent = Me.PageHeader1
    Me.HorizontalLine4.Page = Me.Page1
    Me.HorizontalLine4.Parent = Me.PageHeader1
    Me.StartPointPrimitive13.Page = Me.Page1
    Me.StartPointPrimitive13.Parent = Me.PageHeader1
    Me.EndPointPrimitive13.Page = Me.Page1
    Me.EndPointPrimitive13.Parent = Me.PageHeader1
    Me.StartPointPrimitive14.Page = Me.Page1
    Me.StartPointPrimitive14.Parent = Me.PageHeader1
    Me.EndPointPrimitive14.Page = Me.Page1
    Me.EndPointPrimitive14.Parent = Me.PageHeader1
    Me.StartPointPrimitive10.Page = Me.Page1
    Me.StartPointPrimitive10.Parent = Me.PageHeader1
    Me.EndPointPrimitive10.Page = Me.Page1
    Me.EndPointPrimitive10.Parent = Me.PageHeader1
    Me.StartPointPrimitive12.Page = Me.Page1
    Me.StartPointPrimitive12.Parent = Me.PageHeader1
    Me.EndPointPrimitive12.Page = Me.Page1
    Me.EndPointPrimitive12.Parent = Me.PageHeader1
    Me.Text6.Page = Me.Page1
    Me.Text6.Parent = Me.Page1
    Me.GroupHeader2.Page = Me.Page1
    Me.GroupHeader2.Parent = Me.Page1
    Me.Text14.Page = Me.Page1
    Me.Text14.Parent = Me.GroupHeader2
    Me.Text15.Page = Me.Page1
    Me.Text15.Parent = Me.GroupHeader2
    Me.Text58.Page = Me.Page1
    Me.Text58.Parent = Me.GroupHeader2
    Me.GroupHeader1.Page = Me.Page1
    Me.GroupHeader1.Parent = Me.Page1
    Me.Text10.Page = Me.Page1
    Me.Text10.Parent = Me.GroupHeader1
    Me.Text11.Page = Me.Page1
    Me.Text11.Parent = Me.GroupHeader1
    Me.GroupHeaderBand2.Page = Me.Page1
    Me.GroupHeaderBand2.Parent = Me.Page1
    Me.Text72.Page = Me.Page1
    Me.Text72.Parent = Me.GroupHeaderBand2
    Me.GroupHeaderBand1.Page = Me.Page1
    Me.GroupHeaderBand1.Parent = Me.Page1
    Me.Text71.Page = Me.Page1
    Me.Text71.Parent = Me.GroupHeaderBand1
    Me.Text73.Page = Me.Page1
    Me.Text73.Parent = Me.GroupHeaderBand1
    Me.Data1.Page = Me.Page1
    Me.Data1.Parent = Me.Page1
    Me.Text2.Page = Me.Page1
    Me.Text2.Parent = Me.Data1
    Me.Text8.Page = Me.Page1
    Me.Text8.Parent = Me.Data1
    Me.Text1.Page = Me.Page1
    Me.Text1.Parent = Me.Data1
    Me.Text9.Page = Me.Page1
    Me.Text9.Parent = Me.Data1
    Me.Text19.Page = Me.Page1
    Me.Text19.Parent = Me.Data1
    Me.Text24.Page = Me.Page1
    Me.Text24.Parent = Me.Data1
    Me.Text27.Page = Me.Page1
    Me.Text27.Parent = Me.Data1
    Me.Text39.Page = Me.Page1
    Me.Text39.Parent = Me.Data1
    Me.Text40.Page = Me.Page1
    Me.Text40.Parent = Me.Data1
    Me.Text42.Page = Me.Page1
    Me.Text42.Parent = Me.Data1
    Me.Text36.Page = Me.Page1
    Me.Text36.Parent = Me.Data1
    Me.Text31.Page = Me.Page1
    Me.Text31.Parent = Me.Data1
    Me.Text60.Page = Me.Page1
    Me.Text60.Parent = Me.Data1
    Me.Text61.Page = Me.Page1
    Me.Text61.Parent = Me.Data1
    Me.GroupFooterBand3.Page = Me.Page1
    Me.GroupFooterBand3.Parent = Me.Page1
    Me.Text74.Page = Me.Page1
    Me.Text74.Parent = Me.GroupFooterBand3
    Me.Text75.Page = Me.Page1
    Me.Text75.Parent = Me.GroupFooterBand3
    Me.Text77.Page = Me.Page1
    Me.Text77.Parent = Me.GroupFooterBand3
    Me.Text78.Page = Me.Page1
    Me.Text78.Parent = Me.GroupFooterBand3
    Me.Text79.Page = Me.Page1
    Me.Text79.Parent = Me.GroupFooterBand3
    Me.Text80.Page = Me.Page1
    Me.Text80.Parent = Me.GroupFooterBand3
    Me.GroupFooterBand1.Page = Me.Page1
    Me.GroupFooterBand1.Parent = Me.Page1
    Me.GroupFooter1.Page = Me.Page1
    Me.GroupFooter1.Parent = Me.Page1
    Me.Text12.Page = Me.Page1
    Me.Text12.Parent = Me.GroupFooter1
    Me.Text13.Page = Me.Page1
    Me.Text13.Parent = Me.GroupFooter1
    Me.Text48.Page = Me.Page1
    Me.Text48.Parent = Me.GroupFooter1
    Me.Text49.Page = Me.Page1
    Me.Text49.Parent = Me.GroupFooter1
    Me.Text33.Page = Me.Page1
    Me.Text33.Parent = Me.GroupFooter1
    Me.Text62.Page = Me.Page1
    Me.Text62.Parent = Me.GroupFooter1
    Me.GroupFooter2.Page = Me.Page1
    Me.GroupFooter2.Parent = Me.Page1
    Me.Text16.Page = Me.Page1
    Me.Text16.Parent = Me.GroupFooter2
    Me.Text17.Page = Me.Page1
    Me.Text17.Parent = Me.GroupFooter2
    Me.Text50.Page = Me.Page1
    Me.Text50.Parent = Me.GroupFooter2
    Me.Text51.Page = Me.Page1
    Me.Text51.Parent = Me.GroupFooter2
    Me.Text59.Page = Me.Page1
    Me.Text59.Parent = Me.GroupFooter2
    Me.Text34.Page = Me.Page1
    Me.Text34.Parent = Me.GroupFooter2
    Me.Text63.Page = Me.Page1
    Me.Text63.Parent = Me.GroupFooter2
    Me.FooterBand1.Page = Me.Page1
    Me.FooterBand1.Parent = Me.Page1
    Me.Text64.Page = Me.Page1
    Me.Text64.Parent = Me.FooterBand1
    Me.Text52.Page = Me.Page1
    Me.Text52.Parent = Me.FooterBand1
    Me.Text53.Page = Me.Page1
    Me.Text53.Parent = Me.FooterBand1
    Me.Text35.Page = Me.Page1
    Me.Text35.Parent = Me.FooterBand1
    Me.Text56.Page = Me.Page1
    Me.Text56.Parent = Me.FooterBand1
    Me.Text57.Page = Me.Page1
    Me.Text57.Parent = Me.FooterBand1
    Me.Text55.Page = Me.Page1
    Me.Text55.Parent = Me.FooterBand1
    Me.Text54.Page = Me.Page1
    Me.Text54.Parent = Me.FooterBand1
    Me.Rectangle1.Page = Me.Page1
    Me.Rectangle1.Parent = Me.Page1
    Me.VerticalLine1.Page = Me.Page1
    Me.VerticalLine1.Parent = Me.Page1
    Me.VerticalLine2.Page = Me.Page1
    Me.VerticalLine2.Parent = Me.Page1
    Me.VerticalLine3.Page = Me.Page1
    Me.VerticalLine3.Parent = Me.Page1
    Me.VerticalLine4.Page = Me.Page1
    Me.VerticalLine4.Parent = Me.Page1
    Me.VerticalLine5.Page = Me.Page1
    Me.VerticalLine5.Parent = Me.Page1
    Me.VerticalLine6.Page = Me.Page1
    Me.VerticalLine6.Parent = Me.Page1
    Me.VerticalLine7.Page = Me.Page1
    Me.VerticalLine7.Parent = Me.Page1
    Me.VerticalLine9.Page = Me.Page1
    Me.VerticalLine9.Parent = Me.Page1
    Me.VerticalLine10.Page = Me.Page1
    Me.VerticalLine10.Parent = Me.Page1
    Me.VerticalLine12.Page = Me.Page1
    Me.VerticalLine12.Parent = Me.Page1
    Me.VerticalLine13.Page = Me.Page1
    Me.VerticalLine13.Parent = Me.Page1
    Me.VerticalLine8.Page = Me.Page1
    Me.VerticalLine8.Parent = Me.Page1
    Me.VerticalLinePrimitive1.Page = Me.Page1
    Me.VerticalLinePrimitive1.Parent = Me.Page1
    AddHandler Me.GroupHeaderBand1.BeginRender, AddressOf Me.GroupHeaderBand1__BeginRender
    AddHandler Me.GroupHeaderBand1.EndRender, AddressOf Me.GroupHeaderBand1__EndRender
    AddHandler Me.GroupHeader1.BeginRender, AddressOf Me.GroupHeader1__BeginRender
    AddHandler Me.GroupHeader1.EndRender, AddressOf Me.GroupHeader1__EndRender
    AddHandler Me.GroupHeader2.BeginRender, AddressOf Me.GroupHeader2__BeginRender
    AddHandler Me.GroupHeader2.EndRender, AddressOf Me.GroupHeader2__EndRender
    AddHandler Me.Data1.BeginRender, AddressOf Me.Data1__BeginRender
    AddHandler Me.Data1.EndRender, AddressOf Me.Data1__EndRender
    AddHandler Me.Data1.Rendering, AddressOf Me.Data1__Rendering
    AddHandler Me.EndRender, AddressOf Me.Lista_stocWordsToEnd__EndRender
    Me.AggregateFunctions = New Object(15) {Me.Text77_Sum, Me.Text78_Sum, Me.Text79_Sum, Me.Text80_Sum, Me.Text48_Sum, Me.Text49_Sum, Me.Text33_Sum, Me.Text62_Sum, Me.Text50_Sum, Me.Text51_Sum, Me.Text34_Sum, Me.Text63_Sum, Me.Text64_Sum, Me.Text52_Sum, Me.Text53_Sum, Me.Text35_Sum}
    Me.ReportTitle1.Components.Clear()
    Me.ReportTitle1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text7, Me.Text46, Me.Text47})
    Me.PageFooter1.Components.Clear()
    Me.PageFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text44, Me.Text45})
    Me.PageHeader1.Components.Clear()
    Me.PageHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text3, Me.Text4, Me.Text5, Me.Text18, Me.Text20, Me.Text25, Me.Text29, Me.Text37, Me.Text38, Me.Text21, Me.Text22, Me.Text23, Me.Text26, Me.Text28, Me.Text30, Me.Text32, Me.Text41, Me.Text43, Me.EndPointPrimitive1, Me.StartPointPrimitive2, Me.EndPointPrimitive2, Me.StartPointPrimitive3, Me.EndPointPrimitive3, Me.StartPointPrimitive4, Me.EndPointPrimitive4, Me.StartPointPrimitive5, Me.EndPointPrimitive5, Me.StartPointPrimitive6, Me.EndPointPrimitive6, Me.StartPointPrimitive7, Me.EndPointPrimitive7, Me.StartPointPrimitive8, Me.EndPointPrimitive8, Me.StartPointPrimitive9, Me.EndPointPrimitive9, Me.StartPointPrimitive11, Me.EndPointPrimitive11, Me.StartPointPrimitive1, Me.HorizontalLine4, Me.StartPointPrimitive13, Me.EndPointPrimitive13, Me.StartPointPrimitive14, Me.EndPointPrimitive14, Me.StartPointPrimitive10, Me.EndPointPrimitive10, Me.StartPointPrimitive12, Me.EndPointPrimitive12})
    Me.GroupHeader2.Components.Clear()
    Me.GroupHeader2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text14, Me.Text15, Me.Text58})
    Me.GroupHeader1.Components.Clear()
    Me.GroupHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text10, Me.Text11})
    Me.GroupHeaderBand2.Components.Clear()
    Me.GroupHeaderBand2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text72})
    Me.GroupHeaderBand1.Components.Clear()
    Me.GroupHeaderBand1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text71, Me.Text73})
    Me.Data1.Components.Clear()
    Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text2, Me.Text8, Me.Text1, Me.Text9, Me.Text19, Me.Text24, Me.Text27, Me.Text39, Me.Text40, Me.Text42, Me.Text36, Me.Text31, Me.Text60, Me.Text61})
    Me.GroupFooterBand3.Components.Clear()
    Me.GroupFooterBand3.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text74, Me.Text75, Me.Text77, Me.Text78, Me.Text79, Me.Text80})
    Me.GroupFooter1.Components.Clear()
    Me.GroupFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text12, Me.Text13, Me.Text48, Me.Text49, Me.Text33, Me.Text62})
    Me.GroupFooter2.Components.Clear()
    Me.GroupFooter2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text16, Me.Text17, Me.Text50, Me.Text51, Me.Text59, Me.Text34, Me.Text63})
    Me.FooterBand1.Components.Clear()
    Me.FooterBand1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text64, Me.Text52, Me.Text53, Me.Text35, Me.Text56, Me.Text57, Me.Text55, Me.Text54})
    Me.Page1.Components.Clear()
    Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.ReportTitle1, Me.PageFooter1, Me.PageHeader1, Me.Text6, Me.GroupHeader2, Me.GroupHeader1, Me.GroupHeaderBand2, Me.GroupHeaderBand1, Me.Data1, Me.GroupFooterBand3, Me.GroupFooterBand1, Me.GroupFooter1, Me.GroupFooter2, Me.FooterBand1, Me.Rectangle1, Me.VerticalLine1, Me.VerticalLine2, Me.VerticalLine3, Me.VerticalLine4, Me.VerticalLine5, Me.VerticalLine6, Me.VerticalLine7, Me.VerticalLine9, Me.VerticalLine10, Me.VerticalLine12, Me.VerticalLine13, Me.VerticalLine8, Me.VerticalLinePrimitive1})
    Me.Pages.Clear()
    Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
    Me.stoc.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("CANT", "CANT", "CANT", GetType(System.Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("DENUMIRE", "DENUMIRE", "DENUMIRE", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_PROD", "ID_PROD", "ID_PROD", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CONT_PROD", "CONT_PROD", "CONT_PROD", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DEN_GEST", "DEN_GEST", "DEN_GEST", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("UM", "UM", "UM", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("INTRARE", "INTRARE", "INTRARE", GetType(System.Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("IESIRE", "IESIRE", "IESIRE", GetType(System.Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PRET_I", "PRET_I", "PRET_I", GetType(System.Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PRET_EA", "PRET_EA", "PRET_EA", GetType(System.Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_GEST", "ID_GEST", "ID_GEST", GetType(System.Int32)), New Stimulsoft.Report.Dictionary.StiDataColumn("ALES", "ALES", "ALES", GetType(System.Int16)), New Stimulsoft.Report.Dictionary.StiDataColumn("IDSGR", "IDSGR", "IDSGR", GetType(System.Int64)), New Stimulsoft.Report.Dictionary.StiDataColumn("DENSUBGR", "DENSUBGR", "DENSUBGR", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("PRTVA", "PRTVA", "PRTVA", GetType(System.Int32)), New Stimulsoft.Report.Dictionary.StiDataColumn("PRET1", "PRET1", "PRET1", GetType(System.Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PRET2", "PRET2", "PRET2", GetType(System.Decimal))})
    Me.DataSources.Add(Me.stoc)
  End Sub


End Class
