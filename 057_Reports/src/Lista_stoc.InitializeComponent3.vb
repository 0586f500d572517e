Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Export

Partial Public Class Lista_stoc
    Inherits Stimulsoft.Report.StiReport

    Public Sub InitializeComponent3()
        Me.EndPointPrimitive1.Page = Me.Page1
        Me.EndPointPrimitive1.Parent = Me.PageHeader1
        Me.StartPointPrimitive2.Page = Me.Page1
        Me.StartPointPrimitive2.Parent = Me.PageHeader1
        Me.EndPointPrimitive2.Page = Me.Page1
        Me.EndPointPrimitive2.Parent = Me.PageHeader1
        Me.StartPointPrimitive3.Page = Me.Page1
        Me.StartPointPrimitive3.Parent = Me.PageHeader1
        Me.EndPointPrimitive3.Page = Me.Page1
        Me.EndPointPrimitive3.Parent = Me.PageHeader1
        Me.StartPointPrimitive4.Page = Me.Page1
        Me.StartPointPrimitive4.Parent = Me.PageHeader1
        Me.EndPointPrimitive4.Page = Me.Page1
        Me.EndPointPrimitive4.Parent = Me.PageHeader1
        Me.StartPointPrimitive5.Page = Me.Page1
        Me.StartPointPrimitive5.Parent = Me.PageHeader1
        Me.EndPointPrimitive5.Page = Me.Page1
        Me.EndPointPrimitive5.Parent = Me.PageHeader1
        Me.StartPointPrimitive6.Page = Me.Page1
        Me.StartPointPrimitive6.Parent = Me.PageHeader1
        Me.EndPointPrimitive6.Page = Me.Page1
        Me.EndPointPrimitive6.Parent = Me.PageHeader1
        Me.StartPointPrimitive7.Page = Me.Page1
        Me.StartPointPrimitive7.Parent = Me.PageHeader1
        Me.EndPointPrimitive7.Page = Me.Page1
        Me.EndPointPrimitive7.Parent = Me.PageHeader1
        Me.StartPointPrimitive8.Page = Me.Page1
        Me.StartPointPrimitive8.Parent = Me.PageHeader1
        Me.EndPointPrimitive8.Page = Me.Page1
        Me.EndPointPrimitive8.Parent = Me.PageHeader1
        Me.StartPointPrimitive10.Page = Me.Page1
        Me.StartPointPrimitive10.Parent = Me.PageHeader1
        Me.StartPointPrimitive9.Page = Me.Page1
        Me.StartPointPrimitive9.Parent = Me.PageHeader1
        Me.EndPointPrimitive9.Page = Me.Page1
        Me.EndPointPrimitive9.Parent = Me.PageHeader1
        Me.EndPointPrimitive10.Page = Me.Page1
        Me.EndPointPrimitive10.Parent = Me.PageHeader1
        Me.StartPointPrimitive11.Page = Me.Page1
        Me.StartPointPrimitive11.Parent = Me.PageHeader1
        Me.EndPointPrimitive11.Page = Me.Page1
        Me.EndPointPrimitive11.Parent = Me.PageHeader1
        Me.StartPointPrimitive12.Page = Me.Page1
        Me.StartPointPrimitive12.Parent = Me.PageHeader1
        Me.EndPointPrimitive12.Page = Me.Page1
        Me.EndPointPrimitive12.Parent = Me.PageHeader1
        Me.StartPointPrimitive1.Page = Me.Page1
        Me.StartPointPrimitive1.Parent = Me.PageHeader1
        Me.StartPointPrimitive14.Page = Me.Page1
        Me.StartPointPrimitive14.Parent = Me.PageHeader1
        Me.EndPointPrimitive14.Page = Me.Page1
        Me.EndPointPrimitive14.Parent = Me.PageHeader1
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
        Me.Text31.Page = Me.Page1
        Me.Text31.Parent = Me.Data1
        Me.Text39.Page = Me.Page1
        Me.Text39.Parent = Me.Data1
        Me.Text40.Page = Me.Page1
        Me.Text40.Parent = Me.Data1
        Me.Text41.Page = Me.Page1
        Me.Text41.Parent = Me.Data1
        Me.Text42.Page = Me.Page1
        Me.Text42.Parent = Me.Data1
        Me.Text64.Page = Me.Page1
        Me.Text64.Parent = Me.Data1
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
        Me.Text65.Page = Me.Page1
        Me.Text65.Parent = Me.GroupFooter1
        Me.Text43.Page = Me.Page1
        Me.Text43.Parent = Me.GroupFooter1
        Me.Text68.Page = Me.Page1
        Me.Text68.Parent = Me.GroupFooter1
        Me.Text71.Page = Me.Page1
        Me.Text71.Parent = Me.GroupFooter1
        Me.Text75.Page = Me.Page1
        Me.Text75.Parent = Me.GroupFooter1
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
        Me.Text66.Page = Me.Page1
        Me.Text66.Parent = Me.GroupFooter2
        Me.Text60.Page = Me.Page1
        Me.Text60.Parent = Me.GroupFooter2
        Me.Text69.Page = Me.Page1
        Me.Text69.Parent = Me.GroupFooter2
        Me.Text72.Page = Me.Page1
        Me.Text72.Parent = Me.GroupFooter2
        Me.Text76.Page = Me.Page1
        Me.Text76.Parent = Me.GroupFooter2
        Me.ReportSummary1.Page = Me.Page1
        Me.ReportSummary1.Parent = Me.Page1
        Me.Text56.Page = Me.Page1
        Me.Text56.Parent = Me.ReportSummary1
        Me.Text52.Page = Me.Page1
        Me.Text52.Parent = Me.ReportSummary1
        Me.Text53.Page = Me.Page1
        Me.Text53.Parent = Me.ReportSummary1
        Me.Text54.Page = Me.Page1
        Me.Text54.Parent = Me.ReportSummary1
        Me.Text55.Page = Me.Page1
        Me.Text55.Parent = Me.ReportSummary1
        Me.Text57.Page = Me.Page1
        Me.Text57.Parent = Me.ReportSummary1
        Me.Text67.Page = Me.Page1
        Me.Text67.Parent = Me.ReportSummary1
        Me.Text63.Page = Me.Page1
        Me.Text63.Parent = Me.ReportSummary1
        Me.Text70.Page = Me.Page1
        Me.Text70.Parent = Me.ReportSummary1
        Me.Text73.Page = Me.Page1
        Me.Text73.Parent = Me.ReportSummary1
        Me.Text74.Page = Me.Page1
        Me.Text74.Parent = Me.ReportSummary1
        Me.HorizontalLine1.Page = Me.Page1
        Me.HorizontalLine1.Parent = Me.ReportSummary1
        Me.HorizontalLine2.Page = Me.Page1
        Me.HorizontalLine2.Parent = Me.ReportSummary1
        Me.HorizontalLine3.Page = Me.Page1
        Me.HorizontalLine3.Parent = Me.ReportSummary1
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
        Me.VerticalLine8.Page = Me.Page1
        Me.VerticalLine8.Parent = Me.Page1
        Me.VerticalLine9.Page = Me.Page1
        Me.VerticalLine9.Parent = Me.Page1
        Me.VerticalLine10.Page = Me.Page1
        Me.VerticalLine10.Parent = Me.Page1
        Me.VerticalLine11.Page = Me.Page1
        Me.VerticalLine11.Parent = Me.Page1
        Me.VerticalLinePrimitive2.Page = Me.Page1
        Me.VerticalLinePrimitive2.Parent = Me.Page1
        AddHandler Me.GroupHeader1.BeginRender, New System.EventHandler(AddressOf Me.GroupHeader1__BeginRender)
        AddHandler Me.GroupHeader1.EndRender, New System.EventHandler(AddressOf Me.GroupHeader1__EndRender)
        AddHandler Me.GroupHeader2.BeginRender, New System.EventHandler(AddressOf Me.GroupHeader2__BeginRender)
        AddHandler Me.GroupHeader2.EndRender, New System.EventHandler(AddressOf Me.GroupHeader2__EndRender)
        AddHandler Me.Data1.BeginRender, New System.EventHandler(AddressOf Me.Data1__BeginRender)
        AddHandler Me.Data1.EndRender, New System.EventHandler(AddressOf Me.Data1__EndRender)
        AddHandler Me.Data1.Rendering, New System.EventHandler(AddressOf Me.Data1__Rendering)
        AddHandler Me.EndRender, New System.EventHandler(AddressOf Me.Lista_stocWordsToEnd__EndRender)
        Me.AggregateFunctions = New Object() {Me.Text48_Sum, Me.Text49_Sum, Me.Text65_Sum, Me.Text43_Sum, Me.Text68_Sum, Me.Text71_Sum, Me.Text75_Sum, Me.Text50_Sum, Me.Text51_Sum, Me.Text66_Sum, Me.Text60_Sum, Me.Text69_Sum, Me.Text72_Sum, Me.Text76_Sum, Me.Text52_Sum, Me.Text53_Sum, Me.Text67_Sum, Me.Text63_Sum, Me.Text70_Sum, Me.Text73_Sum, Me.Text74_Sum}
        Me.ReportTitle1.Components.Clear()
        Me.ReportTitle1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text7, Me.Text46, Me.Text47})
        Me.PageFooter1.Components.Clear()
        Me.PageFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text44, Me.Text45})
        Me.PageHeader1.Components.Clear()
        Me.PageHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text3, Me.Text4, Me.Text5, Me.Text18, Me.Text20, Me.Text21, Me.Text22, Me.Text23, Me.Text25, Me.Text26, Me.Text28, Me.Text29, Me.Text30, Me.Text32, Me.Text33, Me.Text34, Me.Text35, Me.Text36, Me.Text37, Me.Text38, Me.Text61, Me.Text62, Me.EndPointPrimitive1, Me.StartPointPrimitive2, Me.EndPointPrimitive2, Me.StartPointPrimitive3, Me.EndPointPrimitive3, Me.StartPointPrimitive4, Me.EndPointPrimitive4, Me.StartPointPrimitive5, Me.EndPointPrimitive5, Me.StartPointPrimitive6, Me.EndPointPrimitive6, Me.StartPointPrimitive7, Me.EndPointPrimitive7, Me.StartPointPrimitive8, Me.EndPointPrimitive8, Me.StartPointPrimitive10, Me.StartPointPrimitive9, Me.EndPointPrimitive9, Me.EndPointPrimitive10, Me.StartPointPrimitive11, Me.EndPointPrimitive11, Me.StartPointPrimitive12, Me.EndPointPrimitive12, Me.StartPointPrimitive1, Me.StartPointPrimitive14, Me.EndPointPrimitive14})
        Me.GroupHeader2.Components.Clear()
        Me.GroupHeader2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text14, Me.Text15, Me.Text58})
        Me.GroupHeader1.Components.Clear()
        Me.GroupHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text10, Me.Text11})
        Me.Data1.Components.Clear()
        Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text2, Me.Text8, Me.Text1, Me.Text9, Me.Text19, Me.Text24, Me.Text27, Me.Text31, Me.Text39, Me.Text40, Me.Text41, Me.Text42, Me.Text64})
        Me.GroupFooter1.Components.Clear()
        Me.GroupFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text12, Me.Text13, Me.Text48, Me.Text49, Me.Text65, Me.Text43, Me.Text68, Me.Text71, Me.Text75})
        Me.GroupFooter2.Components.Clear()
        Me.GroupFooter2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text16, Me.Text17, Me.Text50, Me.Text51, Me.Text59, Me.Text66, Me.Text60, Me.Text69, Me.Text72, Me.Text76})
        Me.ReportSummary1.Components.Clear()
        Me.ReportSummary1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text56, Me.Text52, Me.Text53, Me.Text54, Me.Text55, Me.Text57, Me.Text67, Me.Text63, Me.Text70, Me.Text73, Me.Text74, Me.HorizontalLine1, Me.HorizontalLine2, Me.HorizontalLine3})
        Me.Page1.Components.Clear()
        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.ReportTitle1, Me.PageFooter1, Me.PageHeader1, Me.Text6, Me.GroupHeader2, Me.GroupHeader1, Me.Data1, Me.GroupFooter1, Me.GroupFooter2, Me.ReportSummary1, Me.Rectangle1, Me.VerticalLine1, Me.VerticalLine2, Me.VerticalLine3, Me.VerticalLine4, Me.VerticalLine5, Me.VerticalLine6, Me.VerticalLine7, Me.VerticalLine8, Me.VerticalLine9, Me.VerticalLine10, Me.VerticalLine11, Me.VerticalLinePrimitive2})
        Me.Pages.Clear()
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
        Me.stoc.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("CANT", "CANT", "CANT", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("DENUMIRE", "DENUMIRE", "DENUMIRE", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_PROD", "ID_PROD", "ID_PROD", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CONT_PROD", "CONT_PROD", "CONT_PROD", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DEN_GEST", "DEN_GEST", "DEN_GEST", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("UM", "UM", "UM", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("INTRARE", "INTRARE", "INTRARE", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("IESIRE", "IESIRE", "IESIRE", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PRET_I", "PRET_I", "PRET_I", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PRET_EA", "PRET_EA", "PRET_EA", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_GEST", "ID_GEST", "ID_GEST", GetType(Integer))})
        Me.DataSources.Add(Me.stoc)
    End Sub

End Class
