Imports System.Drawing.Printing
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.CrossTab

Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    Public Sub InitializeComponent3()

        '
        'VerticalLine23
        '
        Me.VerticalLine23.Guid = "32cd19e6a9784504bc34e03a820de194"
        Me.VerticalLine23.Name = "VerticalLine23"
        Me.VerticalLine23.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine23.Interaction = Nothing
        Me.VerticalLine23.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine25
        '
        Me.VerticalLine25 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.68, 1.59, 0.01, 0.4)
        Me.VerticalLine25.Color = System.Drawing.Color.Black
        Me.VerticalLine25.Guid = "abb7c1eef40a4c628180749c524010fb"
        Me.VerticalLine25.Name = "VerticalLine25"
        Me.VerticalLine25.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine25.Interaction = Nothing
        Me.VerticalLine25.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine26
        '
        Me.VerticalLine26 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.76, 1.58, 0.01, 0.4)
        Me.VerticalLine26.Color = System.Drawing.Color.Black
        Me.VerticalLine26.Guid = "1c370cb8a1b646818e7639f799de47cc"
        Me.VerticalLine26.Name = "VerticalLine26"
        Me.VerticalLine26.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine26.Interaction = Nothing
        Me.VerticalLine26.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'EndPointPrimitive28
        '
        Me.EndPointPrimitive28 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.3, 0.9, 0, 0)
        Me.EndPointPrimitive28.Name = "EndPointPrimitive28"
        Me.EndPointPrimitive28.ReferenceToGuid = "e748864d946e45b68215849431712550"
        Me.EndPointPrimitive28.Guid = Nothing
        Me.EndPointPrimitive28.Interaction = Nothing
        '
        'VerticalLinePrimitive15
        '
        Me.VerticalLinePrimitive15 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 2.29, 0.01, 0.32)
        Me.VerticalLinePrimitive15.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.VerticalLinePrimitive15.Guid = "5c637f1293d34290aa8391a1f8c006ee"
        Me.VerticalLinePrimitive15.Name = "VerticalLinePrimitive15"
        Me.VerticalLinePrimitive15.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive15.Interaction = Nothing
        Me.VerticalLinePrimitive15.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive1
        '
        Me.VerticalLinePrimitive1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.76, 2.3, 0.01, 0.31)
        Me.VerticalLinePrimitive1.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.VerticalLinePrimitive1.Guid = "113a9930082a4a89bf5fe9574b60ec12"
        Me.VerticalLinePrimitive1.Name = "VerticalLinePrimitive1"
        Me.VerticalLinePrimitive1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive1.Interaction = Nothing
        Me.VerticalLinePrimitive1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'Page1
        '
        Me.Page1.ExcelSheetValue = Nothing
        Me.Page1.Interaction = Nothing
        Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(0.39, 0.09, 0.01, 0.39)
        Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark()
        Me.Page1_Watermark.ShowBehind = True
        Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 50.0!)
        Me.Page1_Watermark.Image = Nothing
        Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer)))
        '
        'Report_PrinterSettings
        '
        Me.Report_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings()

#Region " Handlers "
        AddHandler Me.EndRender, AddressOf Me.Report_EndRender
#End Region 'Handlers

        '
        'Report
        '
        Me.PrinterSettings = Me.Report_PrinterSettings
        Me.Page1.Report = Me
        Me.Page1.Watermark = Me.Page1_Watermark
        Me.PageHeader1.Page = Me.Page1
        Me.PageHeader1.Parent = Me.Page1

        Me.PageFooter1.Page = Me.Page1
        Me.PageFooter1.Parent = Me.Page1

        Me.Text50.Page = Me.Page1
        Me.Text50.Parent = Me.PageFooter1

        Me.Text51.Page = Me.Page1
        Me.Text51.Parent = Me.PageFooter1

        Me.GroupHeader1.Page = Me.Page1
        Me.GroupHeader1.Parent = Me.Page1

        Me.Text11.Page = Me.Page1
        Me.Text11.Parent = Me.GroupHeader1

        Me.Text17.Page = Me.Page1
        Me.Text17.Parent = Me.GroupHeader1

        Me.Text20.Page = Me.Page1
        Me.Text20.Parent = Me.GroupHeader1

        Me.Text24.Page = Me.Page1
        Me.Text24.Parent = Me.GroupHeader1

        Me.Text25.Page = Me.Page1
        Me.Text25.Parent = Me.GroupHeader1

        Me.Text27.Page = Me.Page1
        Me.Text27.Parent = Me.GroupHeader1

        Me.Text29.Page = Me.Page1
        Me.Text29.Parent = Me.GroupHeader1

        Me.Text30.Page = Me.Page1
        Me.Text30.Parent = Me.GroupHeader1

        Me.Text3.Page = Me.Page1
        Me.Text3.Parent = Me.GroupHeader1

        Me.Text46.Page = Me.Page1
        Me.Text46.Parent = Me.GroupHeader1

        Me.Text4.Page = Me.Page1
        Me.Text4.Parent = Me.GroupHeader1

        Me.Text10.Page = Me.Page1
        Me.Text10.Parent = Me.GroupHeader1

        Me.Text8.Page = Me.Page1
        Me.Text8.Parent = Me.GroupHeader1

        Me.Text7.Page = Me.Page1
        Me.Text7.Parent = Me.GroupHeader1

        Me.Text38.Page = Me.Page1
        Me.Text38.Parent = Me.GroupHeader1

        Me.Text6.Page = Me.Page1
        Me.Text6.Parent = Me.GroupHeader1

        Me.Text37.Page = Me.Page1
        Me.Text37.Parent = Me.GroupHeader1

        Me.Text5.Page = Me.Page1
        Me.Text5.Parent = Me.GroupHeader1

        Me.Text36.Page = Me.Page1
        Me.Text36.Parent = Me.GroupHeader1

        Me.Text14.Page = Me.Page1
        Me.Text14.Parent = Me.GroupHeader1

        Me.Text19.Page = Me.Page1
        Me.Text19.Parent = Me.GroupHeader1

        Me.Text28.Page = Me.Page1
        Me.Text28.Parent = Me.GroupHeader1

        Me.Text32.Page = Me.Page1
        Me.Text32.Parent = Me.GroupHeader1

        Me.Text39.Page = Me.Page1
        Me.Text39.Parent = Me.GroupHeader1

        Me.Text9.Page = Me.Page1
        Me.Text9.Parent = Me.GroupHeader1

        Me.Text40.Page = Me.Page1
        Me.Text40.Parent = Me.GroupHeader1

        Me.Text41.Page = Me.Page1
        Me.Text41.Parent = Me.GroupHeader1

        Me.Text43.Page = Me.Page1
        Me.Text43.Parent = Me.GroupHeader1

        Me.Text44.Page = Me.Page1
        Me.Text44.Parent = Me.GroupHeader1

        Me.Text15.Page = Me.Page1
        Me.Text15.Parent = Me.GroupHeader1

        Me.Text75.Page = Me.Page1
        Me.Text75.Parent = Me.GroupHeader1

        Me.HorizontalLine15.Page = Me.Page1
        Me.HorizontalLine15.Parent = Me.GroupHeader1

        Me.StartPointPrimitive18.Page = Me.Page1
        Me.StartPointPrimitive18.Parent = Me.GroupHeader1

        Me.EndPointPrimitive16.Page = Me.Page1
        Me.EndPointPrimitive16.Parent = Me.GroupHeader1

        Me.StartPointPrimitive27.Page = Me.Page1
        Me.StartPointPrimitive27.Parent = Me.GroupHeader1

        Me.EndPointPrimitive17.Page = Me.Page1
        Me.EndPointPrimitive17.Parent = Me.GroupHeader1

        Me.StartPointPrimitive28.Page = Me.Page1
        Me.StartPointPrimitive28.Parent = Me.GroupHeader1

        Me.EndPointPrimitive18.Page = Me.Page1
        Me.EndPointPrimitive18.Parent = Me.GroupHeader1

        Me.StartPointPrimitive37.Page = Me.Page1
        Me.StartPointPrimitive37.Parent = Me.GroupHeader1

        Me.EndPointPrimitive20.Page = Me.Page1
        Me.EndPointPrimitive20.Parent = Me.GroupHeader1

        Me.StartPointPrimitive45.Page = Me.Page1
        Me.StartPointPrimitive45.Parent = Me.GroupHeader1

        Me.EndPointPrimitive21.Page = Me.Page1
        Me.EndPointPrimitive21.Parent = Me.GroupHeader1

        Me.StartPointPrimitive47.Page = Me.Page1
        Me.StartPointPrimitive47.Parent = Me.GroupHeader1

        Me.EndPointPrimitive23.Page = Me.Page1
        Me.EndPointPrimitive23.Parent = Me.GroupHeader1

        Me.StartPointPrimitive49.Page = Me.Page1
        Me.StartPointPrimitive49.Parent = Me.GroupHeader1

        Me.EndPointPrimitive25.Page = Me.Page1
        Me.EndPointPrimitive25.Parent = Me.GroupHeader1

        Me.StartPointPrimitive50.Page = Me.Page1
        Me.StartPointPrimitive50.Parent = Me.GroupHeader1

        Me.EndPointPrimitive26.Page = Me.Page1
        Me.EndPointPrimitive26.Parent = Me.GroupHeader1

        Me.HorizontalLine1.Page = Me.Page1
        Me.HorizontalLine1.Parent = Me.GroupHeader1

        Me.StartPointPrimitive1.Page = Me.Page1
        Me.StartPointPrimitive1.Parent = Me.GroupHeader1

        Me.EndPointPrimitive1.Page = Me.Page1
        Me.EndPointPrimitive1.Parent = Me.GroupHeader1

        Me.StartPointPrimitive2.Page = Me.Page1
        Me.StartPointPrimitive2.Parent = Me.GroupHeader1

        Me.EndPointPrimitive2.Page = Me.Page1
        Me.EndPointPrimitive2.Parent = Me.GroupHeader1

        Me.StartPointPrimitive3.Page = Me.Page1
        Me.StartPointPrimitive3.Parent = Me.GroupHeader1

        Me.EndPointPrimitive3.Page = Me.Page1
        Me.EndPointPrimitive3.Parent = Me.GroupHeader1

        Me.StartPointPrimitive15.Page = Me.Page1
        Me.StartPointPrimitive15.Parent = Me.GroupHeader1

        Me.EndPointPrimitive15.Page = Me.Page1
        Me.EndPointPrimitive15.Parent = Me.GroupHeader1

        Me.StartPointPrimitive12.Page = Me.Page1
        Me.StartPointPrimitive12.Parent = Me.GroupHeader1

        Me.EndPointPrimitive12.Page = Me.Page1
        Me.EndPointPrimitive12.Parent = Me.GroupHeader1

        Me.StartPointPrimitive5.Page = Me.Page1
        Me.StartPointPrimitive5.Parent = Me.GroupHeader1

        Me.EndPointPrimitive5.Page = Me.Page1
        Me.EndPointPrimitive5.Parent = Me.GroupHeader1

        Me.HorizontalLine19.Page = Me.Page1
        Me.HorizontalLine19.Parent = Me.GroupHeader1

        Me.StartPointPrimitive14.Page = Me.Page1
        Me.StartPointPrimitive14.Parent = Me.GroupHeader1

        Me.EndPointPrimitive14.Page = Me.Page1
        Me.EndPointPrimitive14.Parent = Me.GroupHeader1

        Me.StartPointPrimitive13.Page = Me.Page1
        Me.StartPointPrimitive13.Parent = Me.GroupHeader1

        Me.EndPointPrimitive13.Page = Me.Page1
        Me.EndPointPrimitive13.Parent = Me.GroupHeader1

        Me.StartPointPrimitive8.Page = Me.Page1
        Me.StartPointPrimitive8.Parent = Me.GroupHeader1

        Me.EndPointPrimitive8.Page = Me.Page1
        Me.EndPointPrimitive8.Parent = Me.GroupHeader1

        Me.StartPointPrimitive11.Page = Me.Page1
        Me.StartPointPrimitive11.Parent = Me.GroupHeader1

        Me.EndPointPrimitive11.Page = Me.Page1
        Me.EndPointPrimitive11.Parent = Me.GroupHeader1

        Me.StartPointPrimitive7.Page = Me.Page1
        Me.StartPointPrimitive7.Parent = Me.GroupHeader1

        Me.EndPointPrimitive7.Page = Me.Page1
        Me.EndPointPrimitive7.Parent = Me.GroupHeader1

        Me.StartPointPrimitive10.Page = Me.Page1
        Me.StartPointPrimitive10.Parent = Me.GroupHeader1

        Me.EndPointPrimitive10.Page = Me.Page1
        Me.EndPointPrimitive10.Parent = Me.GroupHeader1

        Me.StartPointPrimitive9.Page = Me.Page1
        Me.StartPointPrimitive9.Parent = Me.GroupHeader1

        Me.EndPointPrimitive9.Page = Me.Page1
        Me.EndPointPrimitive9.Parent = Me.GroupHeader1

        Me.StartPointPrimitive6.Page = Me.Page1
        Me.StartPointPrimitive6.Parent = Me.GroupHeader1

        Me.EndPointPrimitive6.Page = Me.Page1
        Me.EndPointPrimitive6.Parent = Me.GroupHeader1

        Me.HorizontalLine9.Page = Me.Page1
        Me.HorizontalLine9.Parent = Me.GroupHeader1

        Me.HorizontalLine14.Page = Me.Page1
        Me.HorizontalLine14.Parent = Me.GroupHeader1

        Me.EndPointPrimitive27.Page = Me.Page1
        Me.EndPointPrimitive27.Parent = Me.GroupHeader1

        Me.EndPointPrimitive36.Page = Me.Page1
        Me.EndPointPrimitive36.Parent = Me.GroupHeader1

        Me.EndPointPrimitive37.Page = Me.Page1
        Me.EndPointPrimitive37.Parent = Me.GroupHeader1

        Me.EndPointPrimitive45.Page = Me.Page1
        Me.EndPointPrimitive45.Parent = Me.GroupHeader1

        Me.EndPointPrimitive46.Page = Me.Page1
        Me.EndPointPrimitive46.Parent = Me.GroupHeader1

        Me.EndPointPrimitive47.Page = Me.Page1
        Me.EndPointPrimitive47.Parent = Me.GroupHeader1

        Me.EndPointPrimitive48.Page = Me.Page1
        Me.EndPointPrimitive48.Parent = Me.GroupHeader1

        Me.EndPointPrimitive49.Page = Me.Page1
        Me.EndPointPrimitive49.Parent = Me.GroupHeader1

        Me.EndPointPrimitive50.Page = Me.Page1
        Me.EndPointPrimitive50.Parent = Me.GroupHeader1

        Me.HorizontalLine3.Page = Me.Page1
        Me.HorizontalLine3.Parent = Me.GroupHeader1

        Me.Data1.Page = Me.Page1
        Me.Data1.Parent = Me.Page1

        Me.Text18.Page = Me.Page1
        Me.Text18.Parent = Me.Data1

        Me.Text33.Page = Me.Page1
        Me.Text33.Parent = Me.Data1

        Me.Text34.Page = Me.Page1
        Me.Text34.Parent = Me.Data1

        Me.Text35.Page = Me.Page1
        Me.Text35.Parent = Me.Data1

        Me.Text12.Page = Me.Page1
        Me.Text12.Parent = Me.Data1

        Me.Text26.Page = Me.Page1
        Me.Text26.Parent = Me.Data1

        Me.Text1.Page = Me.Page1
        Me.Text1.Parent = Me.Data1

        Me.Text31.Page = Me.Page1
        Me.Text31.Parent = Me.Data1

        Me.Text42.Page = Me.Page1
        Me.Text42.Parent = Me.Data1

        Me.StartPointPrimitive4.Page = Me.Page1
        Me.StartPointPrimitive4.Parent = Me.Data1

        Me.EndPointPrimitive4.Page = Me.Page1
        Me.EndPointPrimitive4.Parent = Me.Data1

        Me.StartPointPrimitive33.Page = Me.Page1
        Me.StartPointPrimitive33.Parent = Me.Data1

        Me.EndPointPrimitive22.Page = Me.Page1
        Me.EndPointPrimitive22.Parent = Me.Data1

        Me.GroupFooter1.Page = Me.Page1
        Me.GroupFooter1.Parent = Me.Page1

        Me.Text16.Page = Me.Page1
        Me.Text16.Parent = Me.GroupFooter1

        Me.Text21.Page = Me.Page1
        Me.Text21.Parent = Me.GroupFooter1

        Me.Text22.Page = Me.Page1
        Me.Text22.Parent = Me.GroupFooter1

        Me.Text23.Page = Me.Page1
        Me.Text23.Parent = Me.GroupFooter1

        Me.Text2.Page = Me.Page1
        Me.Text2.Parent = Me.GroupFooter1

        Me.Text13.Page = Me.Page1
        Me.Text13.Parent = Me.GroupFooter1

        Me.HorizontalLine17.Page = Me.Page1
        Me.HorizontalLine17.Parent = Me.GroupFooter1

        Me.HorizontalLine18.Page = Me.Page1
        Me.HorizontalLine18.Parent = Me.GroupFooter1

        Me.StartPointPrimitive19.Page = Me.Page1
        Me.StartPointPrimitive19.Parent = Me.GroupFooter1

        Me.EndPointPrimitive19.Page = Me.Page1
        Me.EndPointPrimitive19.Parent = Me.GroupFooter1

        Me.StartPointPrimitive32.Page = Me.Page1
        Me.StartPointPrimitive32.Parent = Me.GroupFooter1

        Me.EndPointPrimitive32.Page = Me.Page1
        Me.EndPointPrimitive32.Parent = Me.GroupFooter1

        Me.StartPointPrimitive31.Page = Me.Page1
        Me.StartPointPrimitive31.Parent = Me.GroupFooter1

        Me.EndPointPrimitive31.Page = Me.Page1
        Me.EndPointPrimitive31.Parent = Me.GroupFooter1

        Me.StartPointPrimitive29.Page = Me.Page1
        Me.StartPointPrimitive29.Parent = Me.GroupFooter1

        Me.EndPointPrimitive29.Page = Me.Page1
        Me.EndPointPrimitive29.Parent = Me.GroupFooter1

        Me.StartPointPrimitive30.Page = Me.Page1
        Me.StartPointPrimitive30.Parent = Me.GroupFooter1

        Me.EndPointPrimitive30.Page = Me.Page1
        Me.EndPointPrimitive30.Parent = Me.GroupFooter1

        Me.HorizontalLine6.Page = Me.Page1
        Me.HorizontalLine6.Parent = Me.GroupFooter1

        Me.HorizontalLine2.Page = Me.Page1
        Me.HorizontalLine2.Parent = Me.GroupFooter1

        Me.VerticalLine1.Page = Me.Page1
        Me.VerticalLine1.Parent = Me.Page1

        Me.VerticalLine2.Page = Me.Page1
        Me.VerticalLine2.Parent = Me.Page1

        Me.VerticalLine3.Page = Me.Page1
        Me.VerticalLine3.Parent = Me.Page1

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

        Me.VerticalLine12.Page = Me.Page1
        Me.VerticalLine12.Parent = Me.Page1

        Me.VerticalLine13.Page = Me.Page1
        Me.VerticalLine13.Parent = Me.Page1

        Me.VerticalLine14.Page = Me.Page1
        Me.VerticalLine14.Parent = Me.Page1

        Me.VerticalLine15.Page = Me.Page1
        Me.VerticalLine15.Parent = Me.Page1

        Me.VerticalLine29.Page = Me.Page1
        Me.VerticalLine29.Parent = Me.Page1

        Me.VerticalLine30.Page = Me.Page1
        Me.VerticalLine30.Parent = Me.Page1

        Me.VerticalLine31.Page = Me.Page1
        Me.VerticalLine31.Parent = Me.Page1

        Me.VerticalLine32.Page = Me.Page1
        Me.VerticalLine32.Parent = Me.Page1

        Me.VerticalLine19.Page = Me.Page1
        Me.VerticalLine19.Parent = Me.Page1

        Me.StartPointPrimitive36.Page = Me.Page1
        Me.StartPointPrimitive36.Parent = Me.Page1

        Me.StartPointPrimitive16.Page = Me.Page1
        Me.StartPointPrimitive16.Parent = Me.Page1

        Me.StartPointPrimitive17.Page = Me.Page1
        Me.StartPointPrimitive17.Parent = Me.Page1

        Me.StartPointPrimitive20.Page = Me.Page1
        Me.StartPointPrimitive20.Parent = Me.Page1

        Me.StartPointPrimitive21.Page = Me.Page1
        Me.StartPointPrimitive21.Parent = Me.Page1

        Me.StartPointPrimitive22.Page = Me.Page1
        Me.StartPointPrimitive22.Parent = Me.Page1

        Me.StartPointPrimitive23.Page = Me.Page1
        Me.StartPointPrimitive23.Parent = Me.Page1

        Me.StartPointPrimitive24.Page = Me.Page1
        Me.StartPointPrimitive24.Parent = Me.Page1

        Me.StartPointPrimitive25.Page = Me.Page1
        Me.StartPointPrimitive25.Parent = Me.Page1

        Me.StartPointPrimitive26.Page = Me.Page1
        Me.StartPointPrimitive26.Parent = Me.Page1

        Me.VerticalLine16.Page = Me.Page1
        Me.VerticalLine16.Parent = Me.Page1

        Me.VerticalLine17.Page = Me.Page1
        Me.VerticalLine17.Parent = Me.Page1

        Me.VerticalLine18.Page = Me.Page1
        Me.VerticalLine18.Parent = Me.Page1

        Me.VerticalLine20.Page = Me.Page1
        Me.VerticalLine20.Parent = Me.Page1

        Me.VerticalLine21.Page = Me.Page1
        Me.VerticalLine21.Parent = Me.Page1

        Me.VerticalLine23.Page = Me.Page1
        Me.VerticalLine23.Parent = Me.Page1

        Me.VerticalLine25.Page = Me.Page1
        Me.VerticalLine25.Parent = Me.Page1

        Me.VerticalLine26.Page = Me.Page1
        Me.VerticalLine26.Parent = Me.Page1

        Me.EndPointPrimitive28.Page = Me.Page1
        Me.EndPointPrimitive28.Parent = Me.Page1

        Me.VerticalLinePrimitive15.Page = Me.Page1
        Me.VerticalLinePrimitive15.Parent = Me.Page1

        Me.VerticalLinePrimitive1.Page = Me.Page1
        Me.VerticalLinePrimitive1.Parent = Me.Page1

#Region " Handlers "
        AddHandler Me.GroupHeader1.BeginRender, AddressOf Me.GroupHeader1__BeginRender
        AddHandler Me.GroupHeader1.EndRender, AddressOf Me.GroupHeader1__EndRender
        AddHandler Me.Data1.Rendering, AddressOf Me.DATA1__Rendering
        AddHandler Me.EndRender, AddressOf Me.ReportWordsToEnd__EndRender
#End Region 'Handlers

        Me.AggregateFunctions = New Object() {Me.Text13_Sum}

        '
        'PageFooter1
        '
        Me.PageFooter1.Components.Clear()
        Me.PageFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text50, Me.Text51})

        '
        'GroupHeader1
        '
        Me.GroupHeader1.Components.Clear()
        Me.GroupHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text11, Me.Text17, Me.Text20, Me.Text24, Me.Text25, Me.Text27, Me.Text29, Me.Text30, Me.Text3, Me.Text46, Me.Text4, Me.Text10, Me.Text8, Me.Text7, Me.Text38, Me.Text6, Me.Text37, Me.Text5, Me.Text36, Me.Text14, Me.Text19, Me.Text28, Me.Text32, Me.Text39, Me.Text9, Me.Text40, Me.Text41, Me.Text43, Me.Text44, Me.Text15, Me.Text75, Me.HorizontalLine15, Me.StartPointPrimitive18, Me.EndPointPrimitive16, Me.StartPointPrimitive27, Me.EndPointPrimitive17, Me.StartPointPrimitive28, Me.EndPointPrimitive18, Me.StartPointPrimitive37, Me.EndPointPrimitive20, Me.StartPointPrimitive45, Me.EndPointPrimitive21, Me.StartPointPrimitive47, Me.EndPointPrimitive23, Me.StartPointPrimitive49, Me.EndPointPrimitive25, Me.StartPointPrimitive50, Me.EndPointPrimitive26, Me.HorizontalLine1, Me.StartPointPrimitive1, Me.EndPointPrimitive1, Me.StartPointPrimitive2, Me.EndPointPrimitive2, Me.StartPointPrimitive3, Me.EndPointPrimitive3, Me.StartPointPrimitive15, Me.EndPointPrimitive15, Me.StartPointPrimitive12, Me.EndPointPrimitive12, Me.StartPointPrimitive5, Me.EndPointPrimitive5, Me.HorizontalLine19, Me.StartPointPrimitive14, Me.EndPointPrimitive14, Me.StartPointPrimitive13, Me.EndPointPrimitive13, Me.StartPointPrimitive8, Me.EndPointPrimitive8, Me.StartPointPrimitive11, Me.EndPointPrimitive11, Me.StartPointPrimitive7, Me.EndPointPrimitive7, Me.StartPointPrimitive10, Me.EndPointPrimitive10, Me.StartPointPrimitive9, Me.EndPointPrimitive9, Me.StartPointPrimitive6, Me.EndPointPrimitive6, Me.HorizontalLine9, Me.HorizontalLine14, Me.EndPointPrimitive27, Me.EndPointPrimitive36, Me.EndPointPrimitive37, Me.EndPointPrimitive45, Me.EndPointPrimitive46, Me.EndPointPrimitive47, Me.EndPointPrimitive48, Me.EndPointPrimitive49, Me.EndPointPrimitive50, Me.HorizontalLine3})

        '
        'Data1 
        '
        Me.Data1.Components.Clear()
        Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text18, Me.Text33, Me.Text34, Me.Text35, Me.Text12, Me.Text26, Me.Text1, Me.Text31, Me.Text42, Me.StartPointPrimitive4, Me.EndPointPrimitive4, Me.StartPointPrimitive33, Me.EndPointPrimitive22})

        '
        'GroupFooter1
        '
        Me.GroupFooter1.Components.Clear()
        Me.GroupFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text16, Me.Text21, Me.Text22, Me.Text23, Me.Text2, Me.Text13, Me.HorizontalLine17, Me.HorizontalLine18, Me.StartPointPrimitive19, Me.EndPointPrimitive19, Me.StartPointPrimitive32, Me.EndPointPrimitive32, Me.StartPointPrimitive31, Me.EndPointPrimitive31, Me.StartPointPrimitive29, Me.EndPointPrimitive29, Me.StartPointPrimitive30, Me.EndPointPrimitive30, Me.HorizontalLine6, Me.HorizontalLine2})

        '
        'Page1
        '
        Me.Page1.Components.Clear()
        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.PageHeader1, Me.PageFooter1, Me.GroupHeader1, Me.Data1, Me.GroupFooter1, Me.VerticalLine1, Me.VerticalLine2, Me.VerticalLine3, Me.VerticalLine5, Me.VerticalLine6, Me.VerticalLine7, Me.VerticalLine8, Me.VerticalLine9, Me.VerticalLine10, Me.VerticalLine11, Me.VerticalLine12, Me.VerticalLine13, Me.VerticalLine14, Me.VerticalLine15, Me.VerticalLine29, Me.VerticalLine30, Me.VerticalLine31, Me.VerticalLine32, Me.VerticalLine19, Me.StartPointPrimitive36, Me.StartPointPrimitive16, Me.StartPointPrimitive17, Me.StartPointPrimitive20, Me.StartPointPrimitive21, Me.StartPointPrimitive22, Me.StartPointPrimitive23, Me.StartPointPrimitive24, Me.StartPointPrimitive25, Me.StartPointPrimitive26, Me.VerticalLine16, Me.VerticalLine17, Me.VerticalLine18, Me.VerticalLine20, Me.VerticalLine21, Me.VerticalLine23, Me.VerticalLine25, Me.VerticalLine26, Me.EndPointPrimitive28, Me.VerticalLinePrimitive15, Me.VerticalLinePrimitive1})

        '
        'Pages
        '
        Me.Pages.Clear()
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})

        '
        'wtbl
        '
        Me.wtbl.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("PRET_I", "PRET_I", "PRET_I", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("CANTITATE", "CANTITATE", "CANTITATE", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_PROD", "ID_PROD", "ID_PROD", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("PR_DENUMIRE", "PR_DENUMIRE", "PR_DENUMIRE", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("UM", "UM", "UM", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("NR_DOC", "NR_DOC", "NR_DOC", GetType(Long)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_GEST", "ID_GEST", "ID_GEST", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DATA", "DATA", "DATA", GetType(DateTime)), New Stimulsoft.Report.Dictionary.StiDataColumn("DEN_CF", "DEN_CF", "DEN_CF", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DEN_GEST", "DEN_GEST", "DEN_GEST", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CONT_PROD", "CONT_PROD", "CONT_PROD", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("EXPLICATII", "EXPLICATII", "EXPLICATII", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("POZ", "POZ", "POZ", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_CONSUM", "ID_CONSUM", "ID_CONSUM", GetType(Long)), New Stimulsoft.Report.Dictionary.StiDataColumn("DEN_CONSUM", "DEN_CONSUM", "DEN_CONSUM", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CONT_2", "CONT_2", "CONT_2", GetType(String))})
        Me.DataSources.Add(Me.wtbl)

    End Sub

End Class
