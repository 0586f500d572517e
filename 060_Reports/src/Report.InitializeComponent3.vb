Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Base.Localization
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Dictionary
Imports Stimulsoft.Report.Print

Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport
    Public Overloads Sub InitializeComponent3()
        Me.verticallineprimitive19.Guid = "5eba371de0c0416cbd738f36910cc32f"
        Me.verticallineprimitive19.Name = "VerticalLinePrimitive19"
        Me.verticallineprimitive19.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.verticallineprimitive19.Interaction = Nothing
        Me.verticallineprimitive19.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.page1.ExcelSheetValue = Nothing
        Me.page1.Interaction = Nothing
        Me.page1.Margins = New Stimulsoft.Report.Components.StiMargins(0.39, 0.09, 0.3, 0.39)
        Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark()
        Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 100.0!)
        Me.Page1_Watermark.Image = Nothing
        Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(50, 0, 0, 0))
        Me.Report_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings()
        Me.PrinterSettings = Me.Report_PrinterSettings
        Me.Page1.Report = Me
        Me.page1.Watermark = Me.Page1_Watermark
        Me.reporttitle1.Page = Me.page1
        Me.reporttitle1.Parent = Me.page1
        Me.Text21.Page = Me.page1
        Me.Text21.Parent = Me.reporttitle1
        Me.Text3.Page = Me.page1
        Me.Text3.Parent = Me.reporttitle1
        Me.Text5.Page = Me.page1
        Me.Text5.Parent = Me.reporttitle1
        Me.Text25.Page = Me.page1
        Me.Text25.Parent = Me.reporttitle1
        Me.Text26.Page = Me.page1
        Me.Text26.Parent = Me.reporttitle1
        Me.Text27.Page = Me.page1
        Me.Text27.Parent = Me.reporttitle1
        Me.Text29.Page = Me.page1
        Me.Text29.Parent = Me.reporttitle1
        Me.Text47.Page = Me.page1
        Me.Text47.Parent = Me.reporttitle1
        Me.Text48.Page = Me.page1
        Me.Text48.Parent = Me.reporttitle1
        Me.Text49.Page = Me.page1
        Me.Text49.Parent = Me.reporttitle1
        Me.Text61.Page = Me.page1
        Me.Text61.Parent = Me.reporttitle1
        Me.Text64.Page = Me.page1
        Me.Text64.Parent = Me.reporttitle1
        Me.Text65.Page = Me.page1
        Me.Text65.Parent = Me.reporttitle1
        Me.Text2.Page = Me.page1
        Me.Text2.Parent = Me.reporttitle1
        Me.Text81.Page = Me.page1
        Me.Text81.Parent = Me.reporttitle1
        Me.Text82.Page = Me.page1
        Me.Text82.Parent = Me.reporttitle1
        Me.Text31.Page = Me.page1
        Me.Text31.Parent = Me.reporttitle1
        Me.Text32.Page = Me.page1
        Me.Text32.Parent = Me.reporttitle1
        Me.Text33.Page = Me.page1
        Me.Text33.Parent = Me.reporttitle1
        Me.Text34.Page = Me.page1
        Me.Text34.Parent = Me.reporttitle1
        Me.Text35.Page = Me.page1
        Me.Text35.Parent = Me.reporttitle1
        Me.Text17.Page = Me.page1
        Me.Text17.Parent = Me.reporttitle1
        Me.Text36.Page = Me.page1
        Me.Text36.Parent = Me.reporttitle1
        Me.Text37.Page = Me.page1
        Me.Text37.Parent = Me.reporttitle1
        Me.Text38.Page = Me.page1
        Me.Text38.Parent = Me.reporttitle1
        Me.Text39.Page = Me.page1
        Me.Text39.Parent = Me.reporttitle1
        Me.Text66.Page = Me.page1
        Me.Text66.Parent = Me.reporttitle1
        Me.Text67.Page = Me.page1
        Me.Text67.Parent = Me.reporttitle1
        Me.Text68.Page = Me.page1
        Me.Text68.Parent = Me.reporttitle1
        Me.Text69.Page = Me.page1
        Me.Text69.Parent = Me.reporttitle1
        Me.Text70.Page = Me.page1
        Me.Text70.Parent = Me.reporttitle1
        Me.Text71.Page = Me.page1
        Me.Text71.Parent = Me.reporttitle1
        Me.pagefooter1.Page = Me.page1
        Me.pagefooter1.Parent = Me.page1
        Me.Text50.Page = Me.page1
        Me.Text50.Parent = Me.pagefooter1
        Me.Text51.Page = Me.page1
        Me.Text51.Parent = Me.pagefooter1
        Me.pageheader1.Page = Me.page1
        Me.pageheader1.Parent = Me.page1
        Me.Text4.Page = Me.page1
        Me.Text4.Parent = Me.pageheader1
        Me.Text23.Page = Me.page1
        Me.Text23.Parent = Me.pageheader1
        Me.Text24.Page = Me.page1
        Me.Text24.Parent = Me.pageheader1
        Me.Text6.Page = Me.page1
        Me.Text6.Parent = Me.pageheader1
        Me.Text7.Page = Me.page1
        Me.Text7.Parent = Me.pageheader1
        Me.Text8.Page = Me.page1
        Me.Text8.Parent = Me.pageheader1
        Me.Text28.Page = Me.page1
        Me.Text28.Parent = Me.pageheader1
        Me.Text9.Page = Me.page1
        Me.Text9.Parent = Me.pageheader1
        Me.HorizontalLine1.Page = Me.page1
        Me.HorizontalLine1.Parent = Me.pageheader1
        Me.HorizontalLinePrimitive1.Page = Me.page1
        Me.HorizontalLinePrimitive1.Parent = Me.pageheader1
        Me.StartPointPrimitive1.Page = Me.page1
        Me.StartPointPrimitive1.Parent = Me.pageheader1
        Me.EndPointPrimitive1.Page = Me.page1
        Me.EndPointPrimitive1.Parent = Me.pageheader1
        Me.StartPointPrimitive2.Page = Me.page1
        Me.StartPointPrimitive2.Parent = Me.pageheader1
        Me.EndPointPrimitive2.Page = Me.page1
        Me.EndPointPrimitive2.Parent = Me.pageheader1
        Me.StartPointPrimitive3.Page = Me.page1
        Me.StartPointPrimitive3.Parent = Me.pageheader1
        Me.EndPointPrimitive3.Page = Me.page1
        Me.EndPointPrimitive3.Parent = Me.pageheader1
        Me.StartPointPrimitive4.Page = Me.page1
        Me.StartPointPrimitive4.Parent = Me.pageheader1
        Me.EndPointPrimitive4.Page = Me.page1
        Me.EndPointPrimitive4.Parent = Me.pageheader1
        Me.StartPointPrimitive5.Page = Me.page1
        Me.StartPointPrimitive5.Parent = Me.pageheader1
        Me.EndPointPrimitive5.Page = Me.page1
        Me.EndPointPrimitive5.Parent = Me.pageheader1
        Me.StartPointPrimitive6.Page = Me.page1
        Me.StartPointPrimitive6.Parent = Me.pageheader1
        Me.EndPointPrimitive6.Page = Me.page1
        Me.EndPointPrimitive6.Parent = Me.pageheader1
        Me.StartPointPrimitive7.Page = Me.page1
        Me.StartPointPrimitive7.Parent = Me.pageheader1
        Me.EndPointPrimitive7.Page = Me.page1
        Me.EndPointPrimitive7.Parent = Me.pageheader1
        Me.StartPointPrimitive8.Page = Me.page1
        Me.StartPointPrimitive8.Parent = Me.pageheader1
        Me.EndPointPrimitive8.Page = Me.page1
        Me.EndPointPrimitive8.Parent = Me.pageheader1
        Me.StartPointPrimitive9.Page = Me.page1
        Me.StartPointPrimitive9.Parent = Me.pageheader1
        Me.EndPointPrimitive9.Page = Me.page1
        Me.EndPointPrimitive9.Parent = Me.pageheader1
        Me.data1.Page = Me.page1
        Me.data1.Parent = Me.page1
        Me.Text11.Page = Me.page1
        Me.Text11.Parent = Me.data1
        Me.Text77.Page = Me.page1
        Me.Text77.Parent = Me.data1
        Me.Text78.Page = Me.page1
        Me.Text78.Parent = Me.data1
        Me.Text79.Page = Me.page1
        Me.Text79.Parent = Me.data1
        Me.Text80.Page = Me.page1
        Me.Text80.Parent = Me.data1
        Me.EndPointPrimitive19.Page = Me.page1
        Me.EndPointPrimitive19.Parent = Me.data1
        Me.StartPointPrimitive20.Page = Me.page1
        Me.StartPointPrimitive20.Parent = Me.data1
        Me.EndPointPrimitive20.Page = Me.page1
        Me.EndPointPrimitive20.Parent = Me.data1
        Me.StartPointPrimitive21.Page = Me.page1
        Me.StartPointPrimitive21.Parent = Me.data1
        Me.EndPointPrimitive21.Page = Me.page1
        Me.EndPointPrimitive21.Parent = Me.data1
        Me.StartPointPrimitive23.Page = Me.page1
        Me.StartPointPrimitive23.Parent = Me.data1
        Me.EndPointPrimitive23.Page = Me.page1
        Me.EndPointPrimitive23.Parent = Me.data1
        Me.StartPointPrimitive24.Page = Me.page1
        Me.StartPointPrimitive24.Parent = Me.data1
        Me.EndPointPrimitive24.Page = Me.page1
        Me.EndPointPrimitive24.Parent = Me.data1
        Me.StartPointPrimitive25.Page = Me.page1
        Me.StartPointPrimitive25.Parent = Me.data1
        Me.EndPointPrimitive25.Page = Me.page1
        Me.EndPointPrimitive25.Parent = Me.data1
        Me.StartPointPrimitive26.Page = Me.page1
        Me.StartPointPrimitive26.Parent = Me.data1
        Me.EndPointPrimitive26.Page = Me.page1
        Me.EndPointPrimitive26.Parent = Me.data1
        Me.EndPointPrimitive27.Page = Me.page1
        Me.EndPointPrimitive27.Parent = Me.data1
        Me.EndPointPrimitive28.Page = Me.page1
        Me.EndPointPrimitive28.Parent = Me.data1
        Me.HorizontalLinePrimitive5.Page = Me.page1
        Me.HorizontalLinePrimitive5.Parent = Me.data1
        Me.StartPointPrimitive19.Page = Me.page1
        Me.StartPointPrimitive19.Parent = Me.data1
        Me.StartPointPrimitive27.Page = Me.page1
        Me.StartPointPrimitive27.Parent = Me.data1
        Me.StartPointPrimitive28.Page = Me.page1
        Me.StartPointPrimitive28.Parent = Me.data1
        Me.ReportSummary1.Page = Me.page1
        Me.ReportSummary1.Parent = Me.page1
        Me.Text1.Page = Me.page1
        Me.Text1.Parent = Me.reportsummary1
        Me.Text10.Page = Me.page1
        Me.Text10.Parent = Me.reportsummary1
        Me.Text52.Page = Me.page1
        Me.Text52.Parent = Me.reportsummary1
        Me.Text53.Page = Me.page1
        Me.Text53.Parent = Me.reportsummary1
        Me.Text54.Page = Me.page1
        Me.Text54.Parent = Me.reportsummary1
        Me.Text55.Page = Me.page1
        Me.Text55.Parent = Me.reportsummary1
        Me.Text56.Page = Me.page1
        Me.Text56.Parent = Me.reportsummary1
        Me.Text57.Page = Me.page1
        Me.Text57.Parent = Me.reportsummary1
        Me.Text58.Page = Me.page1
        Me.Text58.Parent = Me.reportsummary1
        Me.Text59.Page = Me.page1
        Me.Text59.Parent = Me.reportsummary1
        Me.Text60.Page = Me.page1
        Me.Text60.Parent = Me.reportsummary1
        Me.Text12.Page = Me.page1
        Me.Text12.Parent = Me.reportsummary1
        Me.Text13.Page = Me.page1
        Me.Text13.Parent = Me.reportsummary1
        Me.Text14.Page = Me.page1
        Me.Text14.Parent = Me.reportsummary1
        Me.Text15.Page = Me.page1
        Me.Text15.Parent = Me.reportsummary1
        Me.Text16.Page = Me.page1
        Me.Text16.Parent = Me.reportsummary1
        Me.Text18.Page = Me.page1
        Me.Text18.Parent = Me.reportsummary1
        Me.Text19.Page = Me.page1
        Me.Text19.Parent = Me.reportsummary1
        Me.Text20.Page = Me.page1
        Me.Text20.Parent = Me.reportsummary1
        Me.Text22.Page = Me.page1
        Me.Text22.Parent = Me.reportsummary1
        Me.Text30.Page = Me.page1
        Me.Text30.Parent = Me.reportsummary1
        Me.Text40.Page = Me.page1
        Me.Text40.Parent = Me.reportsummary1
        Me.Text41.Page = Me.page1
        Me.Text41.Parent = Me.reportsummary1
        Me.Text42.Page = Me.page1
        Me.Text42.Parent = Me.reportsummary1
        Me.Text43.Page = Me.page1
        Me.Text43.Parent = Me.reportsummary1
        Me.Text44.Page = Me.page1
        Me.Text44.Parent = Me.reportsummary1
        Me.Text45.Page = Me.page1
        Me.Text45.Parent = Me.reportsummary1
        Me.Text154.Page = Me.page1
        Me.Text154.Parent = Me.reportsummary1
        Me.Text155.Page = Me.page1
        Me.Text155.Parent = Me.reportsummary1
        Me.Text46.Page = Me.page1
        Me.Text46.Parent = Me.reportsummary1
        Me.Text72.Page = Me.page1
        Me.Text72.Parent = Me.reportsummary1
        Me.Text73.Page = Me.page1
        Me.Text73.Parent = Me.reportsummary1
        Me.Text74.Page = Me.page1
        Me.Text74.Parent = Me.reportsummary1
        Me.Text75.Page = Me.page1
        Me.Text75.Parent = Me.reportsummary1
        Me.Text76.Page = Me.page1
        Me.Text76.Parent = Me.reportsummary1
        Me.VerticalLinePrimitive7.Page = Me.page1
        Me.VerticalLinePrimitive7.Parent = Me.page1
        Me.VerticalLinePrimitive8.Page = Me.page1
        Me.VerticalLinePrimitive8.Parent = Me.page1
        Me.VerticalLinePrimitive9.Page = Me.page1
        Me.VerticalLinePrimitive9.Parent = Me.page1
        Me.VerticalLinePrimitive11.Page = Me.page1
        Me.VerticalLinePrimitive11.Parent = Me.page1
        Me.VerticalLinePrimitive12.Page = Me.page1
        Me.VerticalLinePrimitive12.Parent = Me.page1
        Me.VerticalLinePrimitive13.Page = Me.page1
        Me.VerticalLinePrimitive13.Parent = Me.page1
        Me.VerticalLinePrimitive14.Page = Me.page1
        Me.VerticalLinePrimitive14.Parent = Me.page1
        Me.VerticalLinePrimitive15.Page = Me.page1
        Me.VerticalLinePrimitive15.Parent = Me.page1
        Me.VerticalLinePrimitive16.Page = Me.page1
        Me.VerticalLinePrimitive16.Parent = Me.page1
        Me.VerticalLinePrimitive1.Page = Me.page1
        Me.VerticalLinePrimitive1.Parent = Me.page1
        Me.VerticalLinePrimitive2.Page = Me.page1
        Me.VerticalLinePrimitive2.Parent = Me.page1
        Me.VerticalLinePrimitive3.Page = Me.page1
        Me.VerticalLinePrimitive3.Parent = Me.page1
        Me.VerticalLinePrimitive4.Page = Me.page1
        Me.VerticalLinePrimitive4.Parent = Me.page1
        Me.VerticalLinePrimitive5.Page = Me.page1
        Me.VerticalLinePrimitive5.Parent = Me.page1
        Me.VerticalLinePrimitive6.Page = Me.page1
        Me.VerticalLinePrimitive6.Parent = Me.page1
        Me.VerticalLinePrimitive17.Page = Me.page1
        Me.VerticalLinePrimitive17.Parent = Me.page1
        Me.VerticalLinePrimitive18.Page = Me.page1
        Me.VerticalLinePrimitive18.Parent = Me.page1
        Me.VerticalLinePrimitive19.Page = Me.page1
        Me.VerticalLinePrimitive19.Parent = Me.page1
        AddHandler Me.EndRender, New System.EventHandler(AddressOf Me.ReportWordsToEnd__EndRender)
        Me.reporttitle1.Components.Clear()
        Me.reporttitle1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() { _
                    Me.Text21, _
                    Me.Text3, _
                    Me.Text5, _
                    Me.Text25, _
                    Me.Text26, _
                    Me.Text27, _
                    Me.Text29, _
                    Me.Text47, _
                    Me.Text48, _
                    Me.Text49, _
                    Me.Text61, _
                    Me.Text64, _
                    Me.Text65, _
                    Me.Text2, _
                    Me.Text81, _
                    Me.Text82, _
                    Me.Text31, _
                    Me.Text32, _
                    Me.Text33, _
                    Me.Text34, _
                    Me.Text35, _
                    Me.Text17, _
                    Me.Text36, _
                    Me.Text37, _
                    Me.Text38, _
                    Me.Text39, _
                    Me.Text66, _
                    Me.Text67, _
                    Me.Text68, _
                    Me.Text69, _
                    Me.Text70, _
                    Me.Text71})
        Me.pagefooter1.Components.Clear()
        Me.pagefooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text50, Me.Text51})
        Me.pageheader1.Components.Clear()
        Me.pageheader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() { _
                    Me.Text4, _
                    Me.Text23, _
                    Me.Text24, _
                    Me.Text6, _
                    Me.Text7, _
                    Me.Text8, _
                    Me.Text28, _
                    Me.Text9, _
                    Me.HorizontalLine1, _
                    Me.HorizontalLinePrimitive1, _
                    Me.StartPointPrimitive1, _
                    Me.EndPointPrimitive1, _
                    Me.StartPointPrimitive2, _
                    Me.EndPointPrimitive2, _
                    Me.StartPointPrimitive3, _
                    Me.EndPointPrimitive3, _
                    Me.StartPointPrimitive4, _
                    Me.EndPointPrimitive4, _
                    Me.StartPointPrimitive5, _
                    Me.EndPointPrimitive5, _
                    Me.StartPointPrimitive6, _
                    Me.EndPointPrimitive6, _
                    Me.StartPointPrimitive7, _
                    Me.EndPointPrimitive7, _
                    Me.StartPointPrimitive8, _
                    Me.EndPointPrimitive8, _
                    Me.StartPointPrimitive9, _
                    Me.EndPointPrimitive9})
        Me.data1.Components.Clear()
        Me.data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() { _
                    Me.Text11, _
                    Me.Text77, _
                    Me.Text78, _
                    Me.Text79, _
                    Me.Text80, _
                    Me.EndPointPrimitive19, _
                    Me.StartPointPrimitive20, _
                    Me.EndPointPrimitive20, _
                    Me.StartPointPrimitive21, _
                    Me.EndPointPrimitive21, _
                    Me.StartPointPrimitive23, _
                    Me.EndPointPrimitive23, _
                    Me.StartPointPrimitive24, _
                    Me.EndPointPrimitive24, _
                    Me.StartPointPrimitive25, _
                    Me.EndPointPrimitive25, _
                    Me.StartPointPrimitive26, _
                    Me.EndPointPrimitive26, _
                    Me.EndPointPrimitive27, _
                    Me.EndPointPrimitive28, _
                    Me.HorizontalLinePrimitive5, _
                    Me.StartPointPrimitive19, _
                    Me.StartPointPrimitive27, _
                    Me.StartPointPrimitive28})
        Me.reportsummary1.Components.Clear()
        Me.reportsummary1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() { _
                    Me.Text1, _
                    Me.Text10, _
                    Me.Text52, _
                    Me.Text53, _
                    Me.Text54, _
                    Me.Text55, _
                    Me.Text56, _
                    Me.Text57, _
                    Me.Text58, _
                    Me.Text59, _
                    Me.Text60, _
                    Me.Text12, _
                    Me.Text13, _
                    Me.Text14, _
                    Me.Text15, _
                    Me.Text16, _
                    Me.Text18, _
                    Me.Text19, _
                    Me.Text20, _
                    Me.Text22, _
                    Me.Text30, _
                    Me.Text40, _
                    Me.Text41, _
                    Me.Text42, _
                    Me.Text43, _
                    Me.Text44, _
                    Me.Text45, _
                    Me.Text154, _
                    Me.Text155, _
                    Me.Text46, _
                    Me.Text72, _
                    Me.Text73, _
                    Me.Text74, _
                    Me.Text75, _
                    Me.Text76})
        Me.Page1.Components.Clear()
        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() { _
                    Me.ReportTitle1, _
                    Me.PageFooter1, _
                    Me.PageHeader1, _
                    Me.Data1, _
                    Me.ReportSummary1, _
                    Me.VerticalLinePrimitive7, _
                    Me.VerticalLinePrimitive8, _
                    Me.VerticalLinePrimitive9, _
                    Me.VerticalLinePrimitive11, _
                    Me.VerticalLinePrimitive12, _
                    Me.VerticalLinePrimitive13, _
                    Me.VerticalLinePrimitive14, _
                    Me.VerticalLinePrimitive15, _
                    Me.VerticalLinePrimitive16, _
                    Me.VerticalLinePrimitive1, _
                    Me.VerticalLinePrimitive2, _
                    Me.VerticalLinePrimitive3, _
                    Me.VerticalLinePrimitive4, _
                    Me.VerticalLinePrimitive5, _
                    Me.VerticalLinePrimitive6, _
                    Me.VerticalLinePrimitive17, _
                    Me.VerticalLinePrimitive18, _
                    Me.VerticalLinePrimitive19})
        Me.Pages.Clear()
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
        Me.wtbl.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("NUME", "NUME", "NUME", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CNP", "CNP", "CNP", GetType(Int64)), New Stimulsoft.Report.Dictionary.StiDataColumn("BULETIN_SERIE", "BULETIN_SERIE", "BULETIN_SERIE", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("BULETIN_NR", "BULETIN_NR", "BULETIN_NR", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DATA_ANG", "DATA_ANG", "DATA_ANG", GetType(System.DateTime)), New Stimulsoft.Report.Dictionary.StiDataColumn("DATA_LICH", "DATA_LICH", "DATA_LICH", GetType(System.DateTime)), New Stimulsoft.Report.Dictionary.StiDataColumn("AN", "AN", "AN", GetType(Int32)), New Stimulsoft.Report.Dictionary.StiDataColumn("BC", "BC", "BC", GetType(Int32)), New Stimulsoft.Report.Dictionary.StiDataColumn("CID", "CID", "CID", GetType(Int32)), New Stimulsoft.Report.Dictionary.StiDataColumn("VEC_LUNI", "VEC_LUNI", "VEC_LUNI", GetType(Int32)), New Stimulsoft.Report.Dictionary.StiDataColumn("VEC_ANI", "VEC_ANI", "VEC_ANI", GetType(Int32)), New Stimulsoft.Report.Dictionary.StiDataColumn("LUNA", "LUNA", "LUNA", GetType(Int32))})
        Me.DataSources.Add(Me.wtbl)
    End Sub
End Class
