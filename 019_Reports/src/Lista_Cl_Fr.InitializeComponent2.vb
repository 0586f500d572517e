Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports Stimulsoft.Base
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Base.Localization
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Chart
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Print

Partial Public Class Lista_Cl_Fr
  Inherits Stimulsoft.Report.StiReport
  Public Sub InitializeComponent2()
    Me.VerticalLine4 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
    Me.VerticalLine5 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
    Me.VerticalLine8 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
    Me.VerticalLine13 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
    Me.VerticalLinePrimitive1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
    Me.VerticalLinePrimitive8 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
    Me.VerticalLine12 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
    Me.VerticalLine14 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
    Me.VerticalLinePrimitive6 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
    Me.VerticalLinePrimitive2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
    Me.VerticalLinePrimitive3 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
    Me.VerticalLinePrimitive4 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
    '
    'VerticalLine4
    '
    Me.VerticalLine4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.81, 1.52, 0.01, 0.39)
    Me.VerticalLine4.Color = System.Drawing.Color.Black
    Me.VerticalLine4.Guid = "a4bf9f1571454ed4a65ad846c5dd96a4"
    Me.VerticalLine4.Name = "VerticalLine4"
    Me.VerticalLine4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.VerticalLine4.Interaction = Nothing
    Me.VerticalLine4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    '
    'VerticalLine5
    '
    Me.VerticalLine5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.77, 1.52, 0.01, 0.39)
    Me.VerticalLine5.Color = System.Drawing.Color.Black
    Me.VerticalLine5.Guid = "d93ad39c50414ba0a91eeb556fa30333"
    Me.VerticalLine5.Name = "VerticalLine5"
    Me.VerticalLine5.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.VerticalLine5.Interaction = Nothing
    Me.VerticalLine5.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    '
    'VerticalLine8
    '
    Me.VerticalLine8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.52, 1.7, 0.01, 0.2)
    Me.VerticalLine8.Color = System.Drawing.Color.Black
    Me.VerticalLine8.Guid = "6146141ceaff42b8b372a6f676d1f9c6"
    Me.VerticalLine8.Name = "VerticalLine8"
    Me.VerticalLine8.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.VerticalLine8.Interaction = Nothing
    Me.VerticalLine8.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    '
    'VerticalLine13
    '
    Me.VerticalLine13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.69, 1.52, 0.01, 0.39)
    Me.VerticalLine13.Color = System.Drawing.Color.Black
    Me.VerticalLine13.Guid = "e38ae8d0e0b7481ca79b0c0eeaac0cdb"
    Me.VerticalLine13.Name = "VerticalLine13"
    Me.VerticalLine13.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.VerticalLine13.Interaction = Nothing
    Me.VerticalLine13.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    '
    'VerticalLinePrimitive1
    '
    Me.VerticalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.25, 1.51, 0.01, 0.39)
    Me.VerticalLinePrimitive1.Color = System.Drawing.Color.Black
    Me.VerticalLinePrimitive1.Guid = "9c11a34c22724c58abed00b669e25d1b"
    Me.VerticalLinePrimitive1.Name = "VerticalLinePrimitive1"
    Me.VerticalLinePrimitive1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.VerticalLinePrimitive1.Interaction = Nothing
    Me.VerticalLinePrimitive1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    '
    'VerticalLinePrimitive8
    '
    Me.VerticalLinePrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.96, 1.7, 0.01, 0.21)
    Me.VerticalLinePrimitive8.Color = System.Drawing.Color.Black
    Me.VerticalLinePrimitive8.Guid = "a55f98c330f443ffb9acb365b0e8efe0"
    Me.VerticalLinePrimitive8.Name = "VerticalLinePrimitive8"
    Me.VerticalLinePrimitive8.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.VerticalLinePrimitive8.Interaction = Nothing
    Me.VerticalLinePrimitive8.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    '
    'VerticalLine12
    '
    Me.VerticalLine12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.69, 2.22, 0.01, 0.22)
    Me.VerticalLine12.Color = System.Drawing.Color.Black
    Me.VerticalLine12.Guid = "9291bccbaef34ea386775d0380498d77"
    Me.VerticalLine12.Name = "VerticalLine12"
    Me.VerticalLine12.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.VerticalLine12.Interaction = Nothing
    Me.VerticalLine12.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    '
    'VerticalLine14
    '
    Me.VerticalLine14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.13, 2.22, 0.01, 0.22)
    Me.VerticalLine14.Color = System.Drawing.Color.Black
    Me.VerticalLine14.Guid = "57a49733a1a447e4b18b90329e594013"
    Me.VerticalLine14.Name = "VerticalLine14"
    Me.VerticalLine14.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.VerticalLine14.Interaction = Nothing
    Me.VerticalLine14.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    '
    'VerticalLinePrimitive6
    '
    Me.VerticalLinePrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.96, 2.21, 0.01, 0.24)
    Me.VerticalLinePrimitive6.Color = System.Drawing.Color.Black
    Me.VerticalLinePrimitive6.Guid = "e16dcb21a8084fdcbeed93f14127bbe4"
    Me.VerticalLinePrimitive6.Name = "VerticalLinePrimitive6"
    Me.VerticalLinePrimitive6.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.VerticalLinePrimitive6.Interaction = Nothing
    Me.VerticalLinePrimitive6.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    '
    'VerticalLinePrimitive2
    '
    Me.VerticalLinePrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.25, 2.21, 0.01, 0.23)
    Me.VerticalLinePrimitive2.Color = System.Drawing.Color.Black
    Me.VerticalLinePrimitive2.Guid = "89f261d9eca74a0d9b3f7ff85b833a93"
    Me.VerticalLinePrimitive2.Name = "VerticalLinePrimitive2"
    Me.VerticalLinePrimitive2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.VerticalLinePrimitive2.Interaction = Nothing
    Me.VerticalLinePrimitive2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    '
    'VerticalLinePrimitive3
    '
    Me.VerticalLinePrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.52, 2.21, 0.01, 0.23)
    Me.VerticalLinePrimitive3.Color = System.Drawing.Color.Black
    Me.VerticalLinePrimitive3.Guid = "32d91699cae0462fb264660f226e3a0a"
    Me.VerticalLinePrimitive3.Name = "VerticalLinePrimitive3"
    Me.VerticalLinePrimitive3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.VerticalLinePrimitive3.Interaction = Nothing
    Me.VerticalLinePrimitive3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    '
    'VerticalLinePrimitive4
    '
    Me.VerticalLinePrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.77, 2.22, 0.01, 0.22)
    Me.VerticalLinePrimitive4.Color = System.Drawing.Color.Black
    Me.VerticalLinePrimitive4.Guid = "e6cebbc344dd4666afbc3b736decbd4f"
    Me.VerticalLinePrimitive4.Name = "VerticalLinePrimitive4"
    Me.VerticalLinePrimitive4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.VerticalLinePrimitive4.Interaction = Nothing
    Me.VerticalLinePrimitive4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    '
    'Page1
    '
    Me.Page1.ExcelSheetValue = Nothing
    Me.Page1.Interaction = Nothing
    Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(0.39, 0.09, 0.01, 0.39)
    '
    'Page1_Watermark
    '
    Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark()
    Me.Page1_Watermark.ShowBehind = True
    Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 50.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Page1_Watermark.Image = Nothing
    Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer)))
    '
    'Lista_Cl_Fr_PrinterSettings
    '
    Me.Lista_Cl_Fr_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings()
    Me.PrinterSettings = Lista_Cl_Fr_PrinterSettings
    '
    'ReportTitle1
    '
    Me.Page1.Report = Me
    Me.Page1.Watermark = Page1_Watermark
    Me.ReportTitle1.Page = Me.Page1
    Me.ReportTitle1.Parent = Me.Page1
    Me.Text7.Page = Me.Page1
    Me.Text7.Parent = Me.ReportTitle1
    Me.Text46.Page = Me.Page1
    Me.Text46.Parent = Me.ReportTitle1
    Me.Text47.Page = Me.Page1
    Me.Text47.Parent = Me.ReportTitle1
    Me.Text6.Page = Me.Page1
    Me.Text6.Parent = Me.ReportTitle1
    Me.Text131.Page = Me.Page1
    Me.Text131.Parent = Me.ReportTitle1
    Me.Text132.Page = Me.Page1
    Me.Text132.Parent = Me.ReportTitle1
    Me.PageFooter1.Page = Me.Page1
    Me.PageFooter1.Parent = Me.Page1
    Me.Text44.Page = Me.Page1
    Me.Text44.Parent = Me.PageFooter1
    Me.Text45.Page = Me.Page1
    Me.Text45.Parent = Me.PageFooter1
    Me.PageHeaderBand1.Page = Me.Page1
    Me.PageHeaderBand1.Parent = Me.Page1
    Me.Text3.Page = Me.Page1
    Me.Text3.Parent = Me.PageHeaderBand1
    Me.Text5.Page = Me.Page1
    Me.Text5.Parent = Me.PageHeaderBand1
    Me.Text2.Page = Me.Page1
    Me.Text2.Parent = Me.PageHeaderBand1
    Me.Text4.Page = Me.Page1
    Me.Text4.Parent = Me.PageHeaderBand1
    Me.Text11.Page = Me.Page1
    Me.Text11.Parent = Me.PageHeaderBand1
    Me.Text13.Page = Me.Page1
    Me.Text13.Parent = Me.PageHeaderBand1
    Me.Text14.Page = Me.Page1
    Me.Text14.Parent = Me.PageHeaderBand1
    Me.Text15.Page = Me.Page1
    Me.Text15.Parent = Me.PageHeaderBand1
    Me.Text17.Page = Me.Page1
    Me.Text17.Parent = Me.PageHeaderBand1
    Me.Text30.Page = Me.Page1
    Me.Text30.Parent = Me.PageHeaderBand1
    Me.HorizontalLinePrimitive1.Page = Me.Page1
    Me.HorizontalLinePrimitive1.Parent = Me.PageHeaderBand1
    Me.HorizontalLine2.Page = Me.Page1
    Me.HorizontalLine2.Parent = Me.PageHeaderBand1
    Me.StartPointPrimitive1.Page = Me.Page1
    Me.StartPointPrimitive1.Parent = Me.PageHeaderBand1
    Me.EndPointPrimitive1.Page = Me.Page1
    Me.EndPointPrimitive1.Parent = Me.PageHeaderBand1
    Me.StartPointPrimitive2.Page = Me.Page1
    Me.StartPointPrimitive2.Parent = Me.PageHeaderBand1
    Me.EndPointPrimitive2.Page = Me.Page1
    Me.EndPointPrimitive2.Parent = Me.PageHeaderBand1
    Me.StartPointPrimitive3.Page = Me.Page1
    Me.StartPointPrimitive3.Parent = Me.PageHeaderBand1
    Me.EndPointPrimitive3.Page = Me.Page1
    Me.EndPointPrimitive3.Parent = Me.PageHeaderBand1
    Me.StartPointPrimitive4.Page = Me.Page1
    Me.StartPointPrimitive4.Parent = Me.PageHeaderBand1
    Me.EndPointPrimitive4.Page = Me.Page1
    Me.EndPointPrimitive4.Parent = Me.PageHeaderBand1
    Me.StartPointPrimitive5.Page = Me.Page1
    Me.StartPointPrimitive5.Parent = Me.PageHeaderBand1
    Me.EndPointPrimitive5.Page = Me.Page1
    Me.EndPointPrimitive5.Parent = Me.PageHeaderBand1
    Me.StartPointPrimitive6.Page = Me.Page1
    Me.StartPointPrimitive6.Parent = Me.PageHeaderBand1
    Me.EndPointPrimitive6.Page = Me.Page1
    Me.EndPointPrimitive6.Parent = Me.PageHeaderBand1
    Me.StartPointPrimitive7.Page = Me.Page1
    Me.StartPointPrimitive7.Parent = Me.PageHeaderBand1
    Me.EndPointPrimitive7.Page = Me.Page1
    Me.EndPointPrimitive7.Parent = Me.PageHeaderBand1
    Me.StartPointPrimitive8.Page = Me.Page1
    Me.StartPointPrimitive8.Parent = Me.PageHeaderBand1
    Me.EndPointPrimitive8.Page = Me.Page1
    Me.EndPointPrimitive8.Parent = Me.PageHeaderBand1
    Me.StartPointPrimitive9.Page = Me.Page1
    Me.StartPointPrimitive9.Parent = Me.PageHeaderBand1
    Me.EndPointPrimitive9.Page = Me.Page1
    Me.EndPointPrimitive9.Parent = Me.PageHeaderBand1
    Me.HorizontalLine1.Page = Me.Page1
    Me.HorizontalLine1.Parent = Me.PageHeaderBand1
    Me.Data1.Page = Me.Page1
    Me.Data1.Parent = Me.Page1
    Me.Text1.Page = Me.Page1
    Me.Text1.Parent = Me.Data1
    Me.Text16.Page = Me.Page1
    Me.Text16.Parent = Me.Data1
    Me.Text25.Page = Me.Page1
    Me.Text25.Parent = Me.Data1
    Me.Text28.Page = Me.Page1
    Me.Text28.Parent = Me.Data1
    Me.Text19.Page = Me.Page1
    Me.Text19.Parent = Me.Data1
    Me.Text20.Page = Me.Page1
    Me.Text20.Parent = Me.Data1
    Me.Text21.Page = Me.Page1
    Me.Text21.Parent = Me.Data1
    Me.Text26.Page = Me.Page1
    Me.Text26.Parent = Me.Data1
    Me.HorizontalLinePrimitive3.Page = Me.Page1
    Me.HorizontalLinePrimitive3.Parent = Me.Data1
    Me.EndPointPrimitive10.Page = Me.Page1
    Me.EndPointPrimitive10.Parent = Me.Data1
    Me.EndPointPrimitive11.Page = Me.Page1
    Me.EndPointPrimitive11.Parent = Me.Data1
    Me.EndPointPrimitive12.Page = Me.Page1
    Me.EndPointPrimitive12.Parent = Me.Data1
    Me.EndPointPrimitive13.Page = Me.Page1
    Me.EndPointPrimitive13.Parent = Me.Data1
    Me.EndPointPrimitive14.Page = Me.Page1
    Me.EndPointPrimitive14.Parent = Me.Data1
    Me.EndPointPrimitive15.Page = Me.Page1
    Me.EndPointPrimitive15.Parent = Me.Data1
    Me.StartPointPrimitive10.Page = Me.Page1
    Me.StartPointPrimitive10.Parent = Me.Data1
    Me.StartPointPrimitive11.Page = Me.Page1
    Me.StartPointPrimitive11.Parent = Me.Data1
    Me.StartPointPrimitive12.Page = Me.Page1
    Me.StartPointPrimitive12.Parent = Me.Data1
    Me.StartPointPrimitive13.Page = Me.Page1
    Me.StartPointPrimitive13.Parent = Me.Data1
    Me.StartPointPrimitive14.Page = Me.Page1
    Me.StartPointPrimitive14.Parent = Me.Data1
    Me.StartPointPrimitive15.Page = Me.Page1
    Me.StartPointPrimitive15.Parent = Me.Data1
    Me.ReportSummary1.Page = Me.Page1
    Me.ReportSummary1.Parent = Me.Page1
    Me.Text8.Page = Me.Page1
    Me.Text8.Parent = Me.ReportSummary1
    Me.Text23.Page = Me.Page1
    Me.Text23.Parent = Me.ReportSummary1
    Me.Text33.Page = Me.Page1
    Me.Text33.Parent = Me.ReportSummary1
    Me.Text34.Page = Me.Page1
    Me.Text34.Parent = Me.ReportSummary1
    Me.Text35.Page = Me.Page1
    Me.Text35.Parent = Me.ReportSummary1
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
    Me.VerticalLine8.Page = Me.Page1
    Me.VerticalLine8.Parent = Me.Page1
    Me.VerticalLine13.Page = Me.Page1
    Me.VerticalLine13.Parent = Me.Page1
    Me.VerticalLinePrimitive1.Page = Me.Page1
    Me.VerticalLinePrimitive1.Parent = Me.Page1
    Me.VerticalLinePrimitive8.Page = Me.Page1
    Me.VerticalLinePrimitive8.Parent = Me.Page1
    Me.VerticalLine12.Page = Me.Page1
    Me.VerticalLine12.Parent = Me.Page1
    Me.VerticalLine14.Page = Me.Page1
    Me.VerticalLine14.Parent = Me.Page1
    Me.VerticalLinePrimitive6.Page = Me.Page1
    Me.VerticalLinePrimitive6.Parent = Me.Page1
    Me.VerticalLinePrimitive2.Page = Me.Page1
    Me.VerticalLinePrimitive2.Parent = Me.Page1
    Me.VerticalLinePrimitive3.Page = Me.Page1
    Me.VerticalLinePrimitive3.Parent = Me.Page1
    Me.VerticalLinePrimitive4.Page = Me.Page1
    Me.VerticalLinePrimitive4.Parent = Me.Page1
    '
    'Events
    '
    AddHandler Me.Data1.BeginRender, AddressOf Me.Data1__BeginRender
    AddHandler Me.Data1.EndRender, AddressOf Me.Data1__EndRender
    AddHandler Me.Data1.Rendering, AddressOf Me.Data1__Rendering
    AddHandler Me.EndRender, AddressOf Me.Lista_Cl_FrWordsToEnd__EndRender
    '
    'Lista_Cl_Fr
    '
    Me.AggregateFunctions = New Object() {Me.Text23_Sum, Me.Text33_Sum, Me.Text34_Sum, Me.Text35_Sum}
    '
    'ReportTitle1.Components
    '
    Me.ReportTitle1.Components.Clear()
    Me.ReportTitle1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text7, Me.Text46, Me.Text47, Me.Text6, Me.Text131, Me.Text132})
    '
    'PageFooter1.Components
    '
    Me.PageFooter1.Components.Clear()
    Me.PageFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text44, Me.Text45})
    '
    'PageHeaderBand1.Components
    '
    Me.PageHeaderBand1.Components.Clear()
    Me.PageHeaderBand1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text3, Me.Text5, Me.Text2, Me.Text4, Me.Text11, Me.Text13, Me.Text14, Me.Text15, Me.Text17, Me.Text30, _
              Me.HorizontalLinePrimitive1, Me.HorizontalLine2, Me.StartPointPrimitive1, Me.EndPointPrimitive1, Me.StartPointPrimitive2, Me.EndPointPrimitive2, Me.StartPointPrimitive3, Me.EndPointPrimitive3, _
              Me.StartPointPrimitive4, Me.EndPointPrimitive4, Me.StartPointPrimitive5, Me.EndPointPrimitive5, Me.StartPointPrimitive6, Me.EndPointPrimitive6, Me.StartPointPrimitive7, Me.EndPointPrimitive7, _
              Me.StartPointPrimitive8, Me.EndPointPrimitive8, Me.StartPointPrimitive9, Me.EndPointPrimitive9, Me.HorizontalLine1})
    '
    'Data1.Components
    '
    Me.Data1.Components.Clear()
    Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text1, Me.Text16, Me.Text25, Me.Text28, Me.Text19, Me.Text20, Me.Text21, Me.Text26, Me.HorizontalLinePrimitive3, Me.EndPointPrimitive10, _
              Me.EndPointPrimitive11, Me.EndPointPrimitive12, Me.EndPointPrimitive13, Me.EndPointPrimitive14, Me.EndPointPrimitive15, Me.StartPointPrimitive10, Me.StartPointPrimitive11, Me.StartPointPrimitive12, Me.StartPointPrimitive13, _
              Me.StartPointPrimitive14, Me.StartPointPrimitive15})
    '
    'ReportSummary1.Components
    '
    Me.ReportSummary1.Components.Clear()
    Me.ReportSummary1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text8, Me.Text23, Me.Text33, Me.Text34, Me.Text35})
    '
    'Page1.Components
    '
    Me.Page1.Components.Clear()
    Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.ReportTitle1, Me.PageFooter1, Me.PageHeaderBand1, Me.Data1, Me.ReportSummary1, Me.VerticalLine1, Me.VerticalLine2, _
              Me.VerticalLine3, Me.VerticalLine4, Me.VerticalLine5, Me.VerticalLine8, Me.VerticalLine13, Me.VerticalLinePrimitive1, Me.VerticalLinePrimitive8, Me.VerticalLine12, Me.VerticalLine14, _
              Me.VerticalLinePrimitive6, Me.VerticalLinePrimitive2, Me.VerticalLinePrimitive3, Me.VerticalLinePrimitive4})
    '
    'Pages
    '
    Me.Pages.Clear()
    Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
    '
    'wtbl.Columns
    '
    Me.wtbl.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("DATA", "DATA", "DATA", GetType(Date)), New Stimulsoft.Report.Dictionary.StiDataColumn("EXPLIC", "EXPLIC", "EXPLIC", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("INNU", "INNU", "INNU", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("NR_ACT", "NR_ACT", "NR_ACT", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("INBA", "INBA", "INBA", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PLNU", "PLNU", "PLNU", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PLBA", "PLBA", "PLBA", GetType(Decimal))})
    Me.DataSources.Add(Me.wtbl)
  End Sub
End Class
