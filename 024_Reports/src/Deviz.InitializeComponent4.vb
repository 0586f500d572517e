Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dictionary
Imports Stimulsoft.Base.Localization
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Chart
Imports Stimulsoft.Report.Components.TextFormats
Imports Stimulsoft.Report.CrossTab

Partial Public Class Deviz
    Inherits Stimulsoft.Report.StiReport

    Public Sub InitializeComponent4()
        '
        'VerticalLinePrimitive20
        '
        Me.VerticalLinePrimitive20.Name = "VerticalLinePrimitive20"
        Me.VerticalLinePrimitive20.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive20.Interaction = Nothing
        Me.VerticalLinePrimitive20.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive21
        '
        Me.VerticalLinePrimitive21 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.84, 4.46, 0.01, 0.22)
        Me.VerticalLinePrimitive21.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive21.Guid = "830c812d59b646629cd22e35527c4a98"
        Me.VerticalLinePrimitive21.Name = "VerticalLinePrimitive21"
        Me.VerticalLinePrimitive21.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive21.Interaction = Nothing
        Me.VerticalLinePrimitive21.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive22
        '
        Me.VerticalLinePrimitive22 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.04, 4.46, 0.01, 0.22)
        Me.VerticalLinePrimitive22.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive22.Guid = "e9a4bd54f11149fe8bf101e011b3dbe2"
        Me.VerticalLinePrimitive22.Name = "VerticalLinePrimitive22"
        Me.VerticalLinePrimitive22.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive22.Interaction = Nothing
        Me.VerticalLinePrimitive22.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive23
        '
        Me.VerticalLinePrimitive23 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.94, 4.46, 0.01, 0.22)
        Me.VerticalLinePrimitive23.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive23.Guid = "344a79d2b02f49dc85f77cdddd695160"
        Me.VerticalLinePrimitive23.Name = "VerticalLinePrimitive23"
        Me.VerticalLinePrimitive23.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive23.Interaction = Nothing
        Me.VerticalLinePrimitive23.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive24
        '
        Me.VerticalLinePrimitive24 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.04, 4.47, 0.01, 0.22)
        Me.VerticalLinePrimitive24.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive24.Guid = "2ec253284d6d4d3a869df3b1e1b3b86b"
        Me.VerticalLinePrimitive24.Name = "VerticalLinePrimitive24"
        Me.VerticalLinePrimitive24.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive24.Interaction = Nothing
        Me.VerticalLinePrimitive24.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive25
        '
        Me.VerticalLinePrimitive25 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.54, 4.47, 0.01, 0.22)
        Me.VerticalLinePrimitive25.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive25.Guid = "d8dec547eeb24a2ebd5e00596187edb5"
        Me.VerticalLinePrimitive25.Name = "VerticalLinePrimitive25"
        Me.VerticalLinePrimitive25.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive25.Interaction = Nothing
        Me.VerticalLinePrimitive25.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'EndPointPrimitive28
        '
        Me.EndPointPrimitive28 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.3, 3.37, 0, 0)
        Me.EndPointPrimitive28.Name = "EndPointPrimitive28"
        Me.EndPointPrimitive28.ReferenceToGuid = "e748864d946e45b68215849431712550"
        Me.EndPointPrimitive28.Guid = Nothing
        Me.EndPointPrimitive28.Interaction = Nothing
        '
        'VerticalLinePrimitive26
        '
        Me.VerticalLinePrimitive26 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.04, 5.0, 0.01, 0.27)
        Me.VerticalLinePrimitive26.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive26.Guid = "9d4f623bca904310a9fab60777ba6d9a"
        Me.VerticalLinePrimitive26.Name = "VerticalLinePrimitive26"
        Me.VerticalLinePrimitive26.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive26.Interaction = Nothing
        Me.VerticalLinePrimitive26.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive27
        '
        Me.VerticalLinePrimitive27 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.94, 5.0, 0.01, 0.27)
        Me.VerticalLinePrimitive27.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive27.Guid = "a5ced56d1bf24c19b9b9cbb61b1c68d2"
        Me.VerticalLinePrimitive27.Name = "VerticalLinePrimitive27"
        Me.VerticalLinePrimitive27.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive27.Interaction = Nothing
        Me.VerticalLinePrimitive27.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive28
        '
        Me.VerticalLinePrimitive28 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.04, 5.0, 0.01, 0.27)
        Me.VerticalLinePrimitive28.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive28.Guid = "e21246193fa14d07a32187b7b31d0d16"
        Me.VerticalLinePrimitive28.Name = "VerticalLinePrimitive28"
        Me.VerticalLinePrimitive28.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive28.Interaction = Nothing
        Me.VerticalLinePrimitive28.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive29
        '
        Me.VerticalLinePrimitive29 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.54, 5.0, 0.01, 0.27)
        Me.VerticalLinePrimitive29.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive29.Guid = "9b72f09061f649f4b4ad31a597eb3290"
        Me.VerticalLinePrimitive29.Name = "VerticalLinePrimitive29"
        Me.VerticalLinePrimitive29.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive29.Interaction = Nothing
        Me.VerticalLinePrimitive29.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive30
        '
        Me.VerticalLinePrimitive30 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.84, 5.0, 0.01, 0.27)
        Me.VerticalLinePrimitive30.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive30.Guid = "1a94f0b80418494b81880afdabe49e55"
        Me.VerticalLinePrimitive30.Name = "VerticalLinePrimitive30"
        Me.VerticalLinePrimitive30.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive30.Interaction = Nothing
        Me.VerticalLinePrimitive30.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive31
        '
        Me.VerticalLinePrimitive31 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.24, 5.0, 0.01, 0.27)
        Me.VerticalLinePrimitive31.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive31.Guid = "ba0b8eb97e5a4a6b8d876746ffe40ba2"
        Me.VerticalLinePrimitive31.Name = "VerticalLinePrimitive31"
        Me.VerticalLinePrimitive31.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive31.Interaction = Nothing
        Me.VerticalLinePrimitive31.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'Page1
        '
        Me.Page1.ExcelSheetValue = Nothing
        Me.Page1.Interaction = Nothing
        Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(0.39, 0.09, 0.2, 0.39)
        '
        'Page1_Watermark
        '
        Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark()
        Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 100.0!)
        Me.Page1_Watermark.Image = Nothing
        Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer)))
        '
        'Deviz_PrinterSettings
        '
        Me.Deviz_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings()
        '
        'PrinterSettings
        '
        Me.PrinterSettings = Me.Deviz_PrinterSettings
        '
        'Page1
        '
        Me.Page1.Report = Me
        Me.Page1.Watermark = Me.Page1_Watermark
        '
        'ReportTitle1
        '
        Me.ReportTitle1.Page = Me.Page1
        Me.ReportTitle1.Parent = Me.Page1
        '
        'pnlVehic
        '
        Me.pnlVehic.Page = Me.Page1
        Me.pnlVehic.Parent = Me.ReportTitle1
        '
        'Text25
        '
        Me.Text25.Page = Me.Page1
        Me.Text25.Parent = Me.pnlVehic
        '
        'Text17
        '
        Me.Text17.Page = Me.Page1
        Me.Text17.Parent = Me.pnlVehic
        '
        'Text27
        '
        Me.Text27.Page = Me.Page1
        Me.Text27.Parent = Me.pnlVehic
        '
        'Text29
        '
        Me.Text29.Page = Me.Page1
        Me.Text29.Parent = Me.pnlVehic
        '
        'Text30
        '
        Me.Text30.Page = Me.Page1
        Me.Text30.Parent = Me.pnlVehic
        '
        'Text31
        '
        Me.Text31.Page = Me.Page1
        Me.Text31.Parent = Me.pnlVehic
        '
        'Text32
        '
        Me.Text32.Page = Me.Page1
        Me.Text32.Parent = Me.pnlVehic
        '
        'Text33
        '
        Me.Text33.Page = Me.Page1
        Me.Text33.Parent = Me.pnlVehic
        '
        'Text71
        '
        Me.Text71.Page = Me.Page1
        Me.Text71.Parent = Me.pnlVehic
        '
        'Text72
        '
        Me.Text72.Page = Me.Page1
        Me.Text72.Parent = Me.pnlVehic
        '
        'Text73
        '
        Me.Text73.Page = Me.Page1
        Me.Text73.Parent = Me.pnlVehic
        '
        'Text74
        '
        Me.Text74.Page = Me.Page1
        Me.Text74.Parent = Me.pnlVehic
        '
        'Text75
        '
        Me.Text75.Page = Me.Page1
        Me.Text75.Parent = Me.pnlVehic
        '
        'Text76
        '
        Me.Text76.Page = Me.Page1
        Me.Text76.Parent = Me.pnlVehic
        '
        'StartPointPrimitive7
        '
        Me.StartPointPrimitive7.Page = Me.Page1
        Me.StartPointPrimitive7.Parent = Me.pnlVehic
        '
        'EndPointPrimitive7
        '
        Me.EndPointPrimitive7.Page = Me.Page1
        Me.EndPointPrimitive7.Parent = Me.pnlVehic
        '
        'Text46
        '
        Me.Text46.Page = Me.Page1
        Me.Text46.Parent = Me.ReportTitle1
        '
        'Text23
        '
        Me.Text23.Page = Me.Page1
        Me.Text23.Parent = Me.ReportTitle1
        '
        'Text10
        '
        Me.Text10.Page = Me.Page1
        Me.Text10.Parent = Me.ReportTitle1
        '
        'Text19
        '
        Me.Text19.Page = Me.Page1
        Me.Text19.Parent = Me.ReportTitle1
        '
        'Text14
        '
        Me.Text14.Page = Me.Page1
        Me.Text14.Parent = Me.ReportTitle1
        '
        'Text5
        '
        Me.Text5.Page = Me.Page1
        Me.Text5.Parent = Me.ReportTitle1
        '
        'Text7
        '
        Me.Text7.Page = Me.Page1
        Me.Text7.Parent = Me.ReportTitle1
        '
        'Text8
        '
        Me.Text8.Page = Me.Page1
        Me.Text8.Parent = Me.ReportTitle1
        '
        'Text9
        '
        Me.Text9.Page = Me.Page1
        Me.Text9.Parent = Me.ReportTitle1
        '
        'Text21
        '
        Me.Text21.Page = Me.Page1
        Me.Text21.Parent = Me.ReportTitle1
        '
        'Text22
        '
        Me.Text22.Page = Me.Page1
        Me.Text22.Parent = Me.ReportTitle1
        '
        'txtVeh
        '
        Me.txtVeh.Page = Me.Page1
        Me.txtVeh.Parent = Me.ReportTitle1
        '
        'Text67
        '
        Me.Text67.Page = Me.Page1
        Me.Text67.Parent = Me.ReportTitle1
        '
        'Text68
        '
        Me.Text68.Page = Me.Page1
        Me.Text68.Parent = Me.ReportTitle1
        '
        'Text69
        '
        Me.Text69.Page = Me.Page1
        Me.Text69.Parent = Me.ReportTitle1
        '
        'Text70
        '
        Me.Text70.Page = Me.Page1
        Me.Text70.Parent = Me.ReportTitle1
        '
        'Text89
        '
        Me.Text89.Page = Me.Page1
        Me.Text89.Parent = Me.ReportTitle1
        '
        'Text4
        '
        Me.Text4.Page = Me.Page1
        Me.Text4.Parent = Me.ReportTitle1
        '
        'Text77
        '
        Me.Text77.Page = Me.Page1
        Me.Text77.Parent = Me.ReportTitle1
        '
        'Text78
        '
        Me.Text78.Page = Me.Page1
        Me.Text78.Parent = Me.ReportTitle1
        '
        'Text79
        '
        Me.Text79.Page = Me.Page1
        Me.Text79.Parent = Me.ReportTitle1
        '
        'PageFooter1
        '
        Me.PageFooter1.Page = Me.Page1
        Me.PageFooter1.Parent = Me.Page1
        '
        'Text50
        '
        Me.Text50.Page = Me.Page1
        Me.Text50.Parent = Me.PageFooter1
        '
        'Text51
        '
        Me.Text51.Page = Me.Page1
        Me.Text51.Parent = Me.PageFooter1
        '
        'GroupHeaderBand1
        '
        Me.GroupHeaderBand1.Page = Me.Page1
        Me.GroupHeaderBand1.Parent = Me.Page1
        '
        'Text11
        '
        Me.Text11.Page = Me.Page1
        Me.Text11.Parent = Me.GroupHeaderBand1
        '
        'Text20
        '
        Me.Text20.Page = Me.Page1
        Me.Text20.Parent = Me.GroupHeaderBand1
        '
        'Text26
        '
        Me.Text26.Page = Me.Page1
        Me.Text26.Parent = Me.GroupHeaderBand1
        '
        'Text15
        '
        Me.Text15.Page = Me.Page1
        Me.Text15.Parent = Me.GroupHeaderBand1
        '
        'Text2
        '
        Me.Text2.Page = Me.Page1
        Me.Text2.Parent = Me.GroupHeaderBand1
        '
        'StartPointPrimitive27
        '
        Me.StartPointPrimitive27.Page = Me.Page1
        Me.StartPointPrimitive27.Parent = Me.GroupHeaderBand1
        '
        'EndPointPrimitive17
        '
        Me.EndPointPrimitive17.Page = Me.Page1
        Me.EndPointPrimitive17.Parent = Me.GroupHeaderBand1
        '
        'StartPointPrimitive45
        '
        Me.StartPointPrimitive45.Page = Me.Page1
        Me.StartPointPrimitive45.Parent = Me.GroupHeaderBand1
        '
        'StartPointPrimitive47
        '
        Me.StartPointPrimitive47.Page = Me.Page1
        Me.StartPointPrimitive47.Parent = Me.GroupHeaderBand1
        '
        'EndPointPrimitive23
        '
        Me.EndPointPrimitive23.Page = Me.Page1
        Me.EndPointPrimitive23.Parent = Me.GroupHeaderBand1
        '
        'StartPointPrimitive49
        '
        Me.StartPointPrimitive49.Page = Me.Page1
        Me.StartPointPrimitive49.Parent = Me.GroupHeaderBand1
        '
        'EndPointPrimitive21
        '
        Me.EndPointPrimitive21.Page = Me.Page1
        Me.EndPointPrimitive21.Parent = Me.GroupHeaderBand1
        '
        'StartPointPrimitive2
        '
        Me.StartPointPrimitive2.Page = Me.Page1
        Me.StartPointPrimitive2.Parent = Me.GroupHeaderBand1
        '
        'StartPointPrimitive18
        '
        Me.StartPointPrimitive18.Page = Me.Page1
        Me.StartPointPrimitive18.Parent = Me.GroupHeaderBand1
        '
        'HorizontalLine8
        '
        Me.HorizontalLine8.Page = Me.Page1
        Me.HorizontalLine8.Parent = Me.GroupHeaderBand1
        '
        'EndPointPrimitive25
        '
        Me.EndPointPrimitive25.Page = Me.Page1
        Me.EndPointPrimitive25.Parent = Me.GroupHeaderBand1
        '
        'EndPointPrimitive2
        '
        Me.EndPointPrimitive2.Page = Me.Page1
        Me.EndPointPrimitive2.Parent = Me.GroupHeaderBand1
        '
        'EndPointPrimitive16
        '
        Me.EndPointPrimitive16.Page = Me.Page1
        Me.EndPointPrimitive16.Parent = Me.GroupHeaderBand1
        '
        'HorizontalLine3
        '
        Me.HorizontalLine3.Page = Me.Page1
        Me.HorizontalLine3.Parent = Me.GroupHeaderBand1
        '
        'Data1
        '
        Me.Data1.Page = Me.Page1
        Me.Data1.Parent = Me.Page1
        '
        'Text18
        '
        Me.Text18.Page = Me.Page1
        Me.Text18.Parent = Me.Data1
        '
        'Text12
        '
        Me.Text12.Page = Me.Page1
        Me.Text12.Parent = Me.Data1
        '
        'Text61
        '
        Me.Text61.Page = Me.Page1
        Me.Text61.Parent = Me.Data1
        '
        'Text38
        '
        Me.Text38.Page = Me.Page1
        Me.Text38.Parent = Me.Data1
        '
        'Text40
        '
        Me.Text40.Page = Me.Page1
        Me.Text40.Parent = Me.Data1
        '
        'EndPointPrimitive27
        '
        Me.EndPointPrimitive27.Page = Me.Page1
        Me.EndPointPrimitive27.Parent = Me.Data1
        '
        'EndPointPrimitive36
        '
        Me.EndPointPrimitive36.Page = Me.Page1
        Me.EndPointPrimitive36.Parent = Me.Data1
        '
        'EndPointPrimitive37
        '
        Me.EndPointPrimitive37.Page = Me.Page1
        Me.EndPointPrimitive37.Parent = Me.Data1
        '
        'EndPointPrimitive45
        '
        Me.EndPointPrimitive45.Page = Me.Page1
        Me.EndPointPrimitive45.Parent = Me.Data1
        '
        'EndPointPrimitive46
        '
        Me.EndPointPrimitive46.Page = Me.Page1
        Me.EndPointPrimitive46.Parent = Me.Data1
        '
        'EndPointPrimitive47
        '
        Me.EndPointPrimitive47.Page = Me.Page1
        Me.EndPointPrimitive47.Parent = Me.Data1
        '
        'EndPointPrimitive48
        '
        Me.EndPointPrimitive48.Page = Me.Page1
        Me.EndPointPrimitive48.Parent = Me.Data1
        '
        'EndPointPrimitive49
        '
        Me.EndPointPrimitive49.Page = Me.Page1
        Me.EndPointPrimitive49.Parent = Me.Data1
        '
        'EndPointPrimitive50
        '
        Me.EndPointPrimitive50.Page = Me.Page1
        Me.EndPointPrimitive50.Parent = Me.Data1
        '
        'EndPointPrimitive3
        '
        Me.EndPointPrimitive3.Page = Me.Page1
        Me.EndPointPrimitive3.Parent = Me.Data1
        '
        'EndPointPrimitive9
        '
        Me.EndPointPrimitive9.Page = Me.Page1
        Me.EndPointPrimitive9.Parent = Me.Data1
        '
        'EndPointPrimitive10
        '
        Me.EndPointPrimitive10.Page = Me.Page1
        Me.EndPointPrimitive10.Parent = Me.Data1
        '
        'EndPointPrimitive19
        '
        Me.EndPointPrimitive19.Page = Me.Page1
        Me.EndPointPrimitive19.Parent = Me.Data1
        '
        'EndPointPrimitive6
        '
        Me.EndPointPrimitive6.Page = Me.Page1
        Me.EndPointPrimitive6.Parent = Me.Data1
        '
        'EndPointPrimitive5
        '
        Me.EndPointPrimitive5.Page = Me.Page1
        Me.EndPointPrimitive5.Parent = Me.Data1
        '
        'StartPointPrimitive5
        '
        Me.StartPointPrimitive5.Page = Me.Page1
        Me.StartPointPrimitive5.Parent = Me.Data1
        '
        'StartPointPrimitive3
        '
        Me.StartPointPrimitive3.Page = Me.Page1
        Me.StartPointPrimitive3.Parent = Me.Data1
        '
        'StartPointPrimitive9
        '
        Me.StartPointPrimitive9.Page = Me.Page1
        Me.StartPointPrimitive9.Parent = Me.Data1
        '
        'StartPointPrimitive10
        '
        Me.StartPointPrimitive10.Page = Me.Page1
        Me.StartPointPrimitive10.Parent = Me.Data1
        '
        'StartPointPrimitive28
        '
        Me.StartPointPrimitive28.Page = Me.Page1
        Me.StartPointPrimitive28.Parent = Me.Data1
        '
        'StartPointPrimitive6
        '
        Me.StartPointPrimitive6.Page = Me.Page1
        Me.StartPointPrimitive6.Parent = Me.Data1
        '
        'HorizontalLinePrimitive1
        '
        Me.HorizontalLinePrimitive1.Page = Me.Page1
        Me.HorizontalLinePrimitive1.Parent = Me.Data1
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Page = Me.Page1
        Me.GroupFooter1.Parent = Me.Page1
        '
        'Text1
        '
        Me.Text1.Page = Me.Page1
        Me.Text1.Parent = Me.GroupFooter1
        '
        'Text13
        '
        Me.Text13.Page = Me.Page1
        Me.Text13.Parent = Me.GroupFooter1
        '
        'Text16
        '
        Me.Text16.Page = Me.Page1
        Me.Text16.Parent = Me.GroupFooter1
        '
        'Text34
        '
        Me.Text34.Page = Me.Page1
        Me.Text34.Parent = Me.GroupFooter1
        '
        'HorizontalLine2
        '
        Me.HorizontalLine2.Page = Me.Page1
        Me.HorizontalLine2.Parent = Me.GroupFooter1
        '
        'GroupHeaderBand3
        '
        Me.GroupHeaderBand3.Page = Me.Page1
        Me.GroupHeaderBand3.Parent = Me.Page1
        '
        'Text41
        '
        Me.Text41.Page = Me.Page1
        Me.Text41.Parent = Me.GroupHeaderBand3
        '
        'Text42
        '
        Me.Text42.Page = Me.Page1
        Me.Text42.Parent = Me.GroupHeaderBand3
        '
        'Text80
        '
        Me.Text80.Page = Me.Page1
        Me.Text80.Parent = Me.GroupHeaderBand3
        '
        'Text81
        '
        Me.Text81.Page = Me.Page1
        Me.Text81.Parent = Me.GroupHeaderBand3
        '
        'Text82
        '
        Me.Text82.Page = Me.Page1
        Me.Text82.Parent = Me.GroupHeaderBand3
        '
        'HorizontalLinePrimitive2
        '
        Me.HorizontalLinePrimitive2.Page = Me.Page1
        Me.HorizontalLinePrimitive2.Parent = Me.GroupHeaderBand3
        '
        'HorizontalLinePrimitive6
        '
        Me.HorizontalLinePrimitive6.Page = Me.Page1
        Me.HorizontalLinePrimitive6.Parent = Me.GroupHeaderBand3
        '
        'StartPointPrimitive32
        '
        Me.StartPointPrimitive32.Page = Me.Page1
        Me.StartPointPrimitive32.Parent = Me.GroupHeaderBand3
        '
        'EndPointPrimitive26
        '
        Me.EndPointPrimitive26.Page = Me.Page1
        Me.EndPointPrimitive26.Parent = Me.GroupHeaderBand3
        '
        'StartPointPrimitive33
        '
        Me.StartPointPrimitive33.Page = Me.Page1
        Me.StartPointPrimitive33.Parent = Me.GroupHeaderBand3
        '
        'EndPointPrimitive29
        '
        Me.EndPointPrimitive29.Page = Me.Page1
        Me.EndPointPrimitive29.Parent = Me.GroupHeaderBand3
        '
        'StartPointPrimitive34
        '
        Me.StartPointPrimitive34.Page = Me.Page1
        Me.StartPointPrimitive34.Parent = Me.GroupHeaderBand3
        '
        'EndPointPrimitive30
        '
        Me.EndPointPrimitive30.Page = Me.Page1
        Me.EndPointPrimitive30.Parent = Me.GroupHeaderBand3
        '
        'StartPointPrimitive35
        '
        Me.StartPointPrimitive35.Page = Me.Page1
        Me.StartPointPrimitive35.Parent = Me.GroupHeaderBand3
        '
        'EndPointPrimitive31
        '
        Me.EndPointPrimitive31.Page = Me.Page1
        Me.EndPointPrimitive31.Parent = Me.GroupHeaderBand3
        '
        'StartPointPrimitive37
        '
        Me.StartPointPrimitive37.Page = Me.Page1
        Me.StartPointPrimitive37.Parent = Me.GroupHeaderBand3
        '
        'EndPointPrimitive32
        '
        Me.EndPointPrimitive32.Page = Me.Page1
        Me.EndPointPrimitive32.Parent = Me.GroupHeaderBand3
        '
        'StartPointPrimitive38
        '
        Me.StartPointPrimitive38.Page = Me.Page1
        Me.StartPointPrimitive38.Parent = Me.GroupHeaderBand3
        '
        'EndPointPrimitive33
        '
        Me.EndPointPrimitive33.Page = Me.Page1
        Me.EndPointPrimitive33.Parent = Me.GroupHeaderBand3
        '
        'DataBand2
        '
        Me.DataBand2.Page = Me.Page1
        Me.DataBand2.Parent = Me.Page1
        '
        'Text83
        '
        Me.Text83.Page = Me.Page1
        Me.Text83.Parent = Me.DataBand2
        '
        'Text84
        '
        Me.Text84.Page = Me.Page1
        Me.Text84.Parent = Me.DataBand2
        '
        'Text86
        '
        Me.Text86.Page = Me.Page1
        Me.Text86.Parent = Me.DataBand2
        '
        'Text87
        '
        Me.Text87.Page = Me.Page1
        Me.Text87.Parent = Me.DataBand2
        '
        'HorizontalLinePrimitive7
        '
        Me.HorizontalLinePrimitive7.Page = Me.Page1
        Me.HorizontalLinePrimitive7.Parent = Me.DataBand2
        '
        'StartPointPrimitive39
        '
        Me.StartPointPrimitive39.Page = Me.Page1
        Me.StartPointPrimitive39.Parent = Me.DataBand2
        '
        'EndPointPrimitive34
        '
        Me.EndPointPrimitive34.Page = Me.Page1
        Me.EndPointPrimitive34.Parent = Me.DataBand2
        '
        'StartPointPrimitive40
        '
        Me.StartPointPrimitive40.Page = Me.Page1
        Me.StartPointPrimitive40.Parent = Me.DataBand2
        '
        'EndPointPrimitive35
        '
        Me.EndPointPrimitive35.Page = Me.Page1
        Me.EndPointPrimitive35.Parent = Me.DataBand2
        '
        'StartPointPrimitive41
        '
        Me.StartPointPrimitive41.Page = Me.Page1
        Me.StartPointPrimitive41.Parent = Me.DataBand2
        '
        'EndPointPrimitive38
        '
        Me.EndPointPrimitive38.Page = Me.Page1
        Me.EndPointPrimitive38.Parent = Me.DataBand2
        '
        'StartPointPrimitive42
        '
        Me.StartPointPrimitive42.Page = Me.Page1
        Me.StartPointPrimitive42.Parent = Me.DataBand2
        '
        'EndPointPrimitive39
        '
        Me.EndPointPrimitive39.Page = Me.Page1
        Me.EndPointPrimitive39.Parent = Me.DataBand2
        '
        'StartPointPrimitive43
        '
        Me.StartPointPrimitive43.Page = Me.Page1
        Me.StartPointPrimitive43.Parent = Me.DataBand2
        '
        'EndPointPrimitive40
        '
        Me.EndPointPrimitive40.Page = Me.Page1
        Me.EndPointPrimitive40.Parent = Me.DataBand2
        '
        'StartPointPrimitive44
        '
        Me.StartPointPrimitive44.Page = Me.Page1
        Me.StartPointPrimitive44.Parent = Me.DataBand2
        '
        'EndPointPrimitive41
        '
        Me.EndPointPrimitive41.Page = Me.Page1
        Me.EndPointPrimitive41.Parent = Me.DataBand2
        '
        'GroupFooterBand2
        '
        Me.GroupFooterBand2.Page = Me.Page1
        Me.GroupFooterBand2.Parent = Me.Page1
        '
        'GroupHeaderBand2
        '
        Me.GroupHeaderBand2.Page = Me.Page1
        Me.GroupHeaderBand2.Parent = Me.Page1
        '
        'Text56
        '
        Me.Text56.Page = Me.Page1
        Me.Text56.Parent = Me.GroupHeaderBand2
        '
        'Text57
        '
        Me.Text57.Page = Me.Page1
        Me.Text57.Parent = Me.GroupHeaderBand2
        '
        'Text58
        '
        Me.Text58.Page = Me.Page1
        Me.Text58.Parent = Me.GroupHeaderBand2
        '
        'Text59
        '
        Me.Text59.Page = Me.Page1
        Me.Text59.Parent = Me.GroupHeaderBand2
        '
        'Text60
        '
        Me.Text60.Page = Me.Page1
        Me.Text60.Parent = Me.GroupHeaderBand2
        '
        'HorizontalLinePrimitive4
        '
        Me.HorizontalLinePrimitive4.Page = Me.Page1
        Me.HorizontalLinePrimitive4.Parent = Me.GroupHeaderBand2
        '
        'StartPointPrimitive1
        '
        Me.StartPointPrimitive1.Page = Me.Page1
        Me.StartPointPrimitive1.Parent = Me.GroupHeaderBand2
        '
        'EndPointPrimitive1
        '
        Me.EndPointPrimitive1.Page = Me.Page1
        Me.EndPointPrimitive1.Parent = Me.GroupHeaderBand2
        '
        'StartPointPrimitive4
        '
        Me.StartPointPrimitive4.Page = Me.Page1
        Me.StartPointPrimitive4.Parent = Me.GroupHeaderBand2
        '
        'EndPointPrimitive4
        '
        Me.EndPointPrimitive4.Page = Me.Page1
        Me.EndPointPrimitive4.Parent = Me.GroupHeaderBand2
        '
        'StartPointPrimitive8
        '
        Me.StartPointPrimitive8.Page = Me.Page1
        Me.StartPointPrimitive8.Parent = Me.GroupHeaderBand2
        '
        'EndPointPrimitive8
        '
        Me.EndPointPrimitive8.Page = Me.Page1
        Me.EndPointPrimitive8.Parent = Me.GroupHeaderBand2
        '
        'StartPointPrimitive11
        '
        Me.StartPointPrimitive11.Page = Me.Page1
        Me.StartPointPrimitive11.Parent = Me.GroupHeaderBand2
        '
        'EndPointPrimitive11
        '
        Me.EndPointPrimitive11.Page = Me.Page1
        Me.EndPointPrimitive11.Parent = Me.GroupHeaderBand2
        '
        'StartPointPrimitive12
        '
        Me.StartPointPrimitive12.Page = Me.Page1
        Me.StartPointPrimitive12.Parent = Me.GroupHeaderBand2
        '
        'EndPointPrimitive12
        '
        Me.EndPointPrimitive12.Page = Me.Page1
        Me.EndPointPrimitive12.Parent = Me.GroupHeaderBand2
        '
        'StartPointPrimitive13
        '
        Me.StartPointPrimitive13.Page = Me.Page1
        Me.StartPointPrimitive13.Parent = Me.GroupHeaderBand2
        '
        'EndPointPrimitive13
        '
        Me.EndPointPrimitive13.Page = Me.Page1
        Me.EndPointPrimitive13.Parent = Me.GroupHeaderBand2
        '
        'HorizontalLinePrimitive3
        '
        Me.HorizontalLinePrimitive3.Page = Me.Page1
        Me.HorizontalLinePrimitive3.Parent = Me.GroupHeaderBand2
        '
        'DataBand1
        '
        Me.DataBand1.Page = Me.Page1
        Me.DataBand1.Parent = Me.Page1
        '
        'Text36
        '
        Me.Text36.Page = Me.Page1
        Me.Text36.Parent = Me.DataBand1
        '
        'Text37
        '
        Me.Text37.Page = Me.Page1
        Me.Text37.Parent = Me.DataBand1
        '
        'Text62
        '
        Me.Text62.Page = Me.Page1
        Me.Text62.Parent = Me.DataBand1
        '
        'Text63
        '
        Me.Text63.Page = Me.Page1
        Me.Text63.Parent = Me.DataBand1
        '
        'Text64
        '
        Me.Text64.Page = Me.Page1
        Me.Text64.Parent = Me.DataBand1
        '
        'HorizontalLinePrimitive5
        '
        Me.HorizontalLinePrimitive5.Page = Me.Page1
        Me.HorizontalLinePrimitive5.Parent = Me.DataBand1
        '
        'EndPointPrimitive14
        '
        Me.EndPointPrimitive14.Page = Me.Page1
        Me.EndPointPrimitive14.Parent = Me.DataBand1
        '
        'EndPointPrimitive15
        '
        Me.EndPointPrimitive15.Page = Me.Page1
        Me.EndPointPrimitive15.Parent = Me.DataBand1
        '
        'EndPointPrimitive18
        '
        Me.EndPointPrimitive18.Page = Me.Page1
        Me.EndPointPrimitive18.Parent = Me.DataBand1
        '
        'EndPointPrimitive20
        '
        Me.EndPointPrimitive20.Page = Me.Page1
        Me.EndPointPrimitive20.Parent = Me.DataBand1
        '
        'EndPointPrimitive22
        '
        Me.EndPointPrimitive22.Page = Me.Page1
        Me.EndPointPrimitive22.Parent = Me.DataBand1
        '
        'EndPointPrimitive24
        '
        Me.EndPointPrimitive24.Page = Me.Page1
        Me.EndPointPrimitive24.Parent = Me.DataBand1
        '
        'StartPointPrimitive14
        '
        Me.StartPointPrimitive14.Page = Me.Page1
        Me.StartPointPrimitive14.Parent = Me.DataBand1
        '
        'StartPointPrimitive15
        '
        Me.StartPointPrimitive15.Page = Me.Page1
        Me.StartPointPrimitive15.Parent = Me.DataBand1
        '
        'StartPointPrimitive19
        '
        Me.StartPointPrimitive19.Page = Me.Page1
        Me.StartPointPrimitive19.Parent = Me.DataBand1
        '
        'StartPointPrimitive29
        '
        Me.StartPointPrimitive29.Page = Me.Page1
        Me.StartPointPrimitive29.Parent = Me.DataBand1
        '
        'StartPointPrimitive30
        '
        Me.StartPointPrimitive30.Page = Me.Page1
        Me.StartPointPrimitive30.Parent = Me.DataBand1
        '
        'StartPointPrimitive31
        '
        Me.StartPointPrimitive31.Page = Me.Page1
        Me.StartPointPrimitive31.Parent = Me.DataBand1
        '
        'GroupFooterBand1
        '
        Me.GroupFooterBand1.Page = Me.Page1
        Me.GroupFooterBand1.Parent = Me.Page1
        '
        'Text52
        '
        Me.Text52.Page = Me.Page1
        Me.Text52.Parent = Me.GroupFooterBand1
        '
        'Text53
        '
        Me.Text53.Page = Me.Page1
        Me.Text53.Parent = Me.GroupFooterBand1
        '
        'Text54
        '
        Me.Text54.Page = Me.Page1
        Me.Text54.Parent = Me.GroupFooterBand1
        '
        'Text55
        '
        Me.Text55.Page = Me.Page1
        Me.Text55.Parent = Me.GroupFooterBand1
        '
        'ReportSummary1
        '
        Me.ReportSummary1.Page = Me.Page1
        Me.ReportSummary1.Parent = Me.Page1
        '
        'Text3
        '
        Me.Text3.Page = Me.Page1
        Me.Text3.Parent = Me.ReportSummary1
        '
        'Text6
        '
        Me.Text6.Page = Me.Page1
        Me.Text6.Parent = Me.ReportSummary1
        '
        'Text24
        '
        Me.Text24.Page = Me.Page1
        Me.Text24.Parent = Me.ReportSummary1
        '
        'Text35
        '
        Me.Text35.Page = Me.Page1
        Me.Text35.Parent = Me.ReportSummary1
        '
        'lblSefSec
        '
        Me.lblSefSec.Page = Me.Page1
        Me.lblSefSec.Parent = Me.ReportSummary1
        '
        'Text44
        '
        Me.Text44.Page = Me.Page1
        Me.Text44.Parent = Me.ReportSummary1
        '
        'lblExp1
        '
        Me.lblExp1.Page = Me.Page1
        Me.lblExp1.Parent = Me.ReportSummary1
        '
        'lblExp3
        '
        Me.lblExp3.Page = Me.Page1
        Me.lblExp3.Parent = Me.ReportSummary1
        '
        'Text49
        '
        Me.Text49.Page = Me.Page1
        Me.Text49.Parent = Me.ReportSummary1
        '
        'Text65
        '
        Me.Text65.Page = Me.Page1
        Me.Text65.Parent = Me.ReportSummary1
        '
        'Text66
        '
        Me.Text66.Page = Me.Page1
        Me.Text66.Parent = Me.ReportSummary1
        '
        'Image2
        '
        Me.Image2.Page = Me.Page1
        Me.Image2.Parent = Me.ReportSummary1
        '
        'Text88
        '
        Me.Text88.Page = Me.Page1
        Me.Text88.Parent = Me.ReportSummary1
        '
        'Text85
        '
        Me.Text85.Page = Me.Page1
        Me.Text85.Parent = Me.ReportSummary1
        '
        'Text28
        '
        Me.Text28.Page = Me.Page1
        Me.Text28.Parent = Me.ReportSummary1
        '
        'Text39
        '
        Me.Text39.Page = Me.Page1
        Me.Text39.Parent = Me.ReportSummary1
        '
        'Text43
        '
        Me.Text43.Page = Me.Page1
        Me.Text43.Parent = Me.ReportSummary1
        '
        'HorizontalLine1
        '
        Me.HorizontalLine1.Page = Me.Page1
        Me.HorizontalLine1.Parent = Me.ReportSummary1
        '
        'StartPointPrimitive36
        '
        Me.StartPointPrimitive36.Page = Me.Page1
        Me.StartPointPrimitive36.Parent = Me.Page1
        '
        'StartPointPrimitive16
        '
        Me.StartPointPrimitive16.Page = Me.Page1
        Me.StartPointPrimitive16.Parent = Me.Page1
        '
        'StartPointPrimitive17
        '
        Me.StartPointPrimitive17.Page = Me.Page1
        Me.StartPointPrimitive17.Parent = Me.Page1
        '
        'StartPointPrimitive20
        '
        Me.StartPointPrimitive20.Page = Me.Page1
        Me.StartPointPrimitive20.Parent = Me.Page1
        '
        'StartPointPrimitive21
        '
        Me.StartPointPrimitive21.Page = Me.Page1
        Me.StartPointPrimitive21.Parent = Me.Page1
        '
        'StartPointPrimitive22
        '
        Me.StartPointPrimitive22.Page = Me.Page1
        Me.StartPointPrimitive22.Parent = Me.Page1
        '
        'StartPointPrimitive23
        '
        Me.StartPointPrimitive23.Page = Me.Page1
        Me.StartPointPrimitive23.Parent = Me.Page1
        '
        'StartPointPrimitive24
        '
        Me.StartPointPrimitive24.Page = Me.Page1
        Me.StartPointPrimitive24.Parent = Me.Page1
        '
        'StartPointPrimitive25
        '
        Me.StartPointPrimitive25.Page = Me.Page1
        Me.StartPointPrimitive25.Parent = Me.Page1
        '
        'StartPointPrimitive26
        '
        Me.StartPointPrimitive26.Page = Me.Page1
        Me.StartPointPrimitive26.Parent = Me.Page1
        '
        'VerticalLine16
        '
        Me.VerticalLine16.Page = Me.Page1
        Me.VerticalLine16.Parent = Me.Page1
        '
        'VerticalLine17
        '
        Me.VerticalLine17.Page = Me.Page1
        Me.VerticalLine17.Parent = Me.Page1
        '
        'VerticalLine21
        '
        Me.VerticalLine21.Page = Me.Page1
        Me.VerticalLine21.Parent = Me.Page1
        '
        'VerticalLine23
        '
        Me.VerticalLine23.Page = Me.Page1
        Me.VerticalLine23.Parent = Me.Page1
        '
        'VerticalLine25
        '
        Me.VerticalLine25.Page = Me.Page1
        Me.VerticalLine25.Parent = Me.Page1
        '
        'VerticalLinePrimitive1
        '
        Me.VerticalLinePrimitive1.Page = Me.Page1
        Me.VerticalLinePrimitive1.Parent = Me.Page1
        '
        'VerticalLinePrimitive6
        '
        Me.VerticalLinePrimitive6.Page = Me.Page1
        Me.VerticalLinePrimitive6.Parent = Me.Page1
        '
        'VerticalLinePrimitive9
        '
        Me.VerticalLinePrimitive9.Page = Me.Page1
        Me.VerticalLinePrimitive9.Parent = Me.Page1
        '
        'VerticalLinePrimitive10
        '
        Me.VerticalLinePrimitive10.Page = Me.Page1
        Me.VerticalLinePrimitive10.Parent = Me.Page1
        '
        'VerticalLinePrimitive17
        '
        Me.VerticalLinePrimitive17.Page = Me.Page1
        Me.VerticalLinePrimitive17.Parent = Me.Page1
        '
        'VerticalLinePrimitive2
        '
        Me.VerticalLinePrimitive2.Page = Me.Page1
        Me.VerticalLinePrimitive2.Parent = Me.Page1
        '
        'VerticalLinePrimitive3
        '
        Me.VerticalLinePrimitive3.Page = Me.Page1
        Me.VerticalLinePrimitive3.Parent = Me.Page1
        '
        'RectanglePrimitive1
        '
        Me.RectanglePrimitive1.Page = Me.Page1
        Me.RectanglePrimitive1.Parent = Me.Page1
        '
        'VerticalLinePrimitive4
        '
        Me.VerticalLinePrimitive4.Page = Me.Page1
        Me.VerticalLinePrimitive4.Parent = Me.Page1
        '
        'VerticalLinePrimitive5
        '
        Me.VerticalLinePrimitive5.Page = Me.Page1
        Me.VerticalLinePrimitive5.Parent = Me.Page1
        '
        'VerticalLinePrimitive7
        '
        Me.VerticalLinePrimitive7.Page = Me.Page1
        Me.VerticalLinePrimitive7.Parent = Me.Page1
        '
        'VerticalLinePrimitive8
        '
        Me.VerticalLinePrimitive8.Page = Me.Page1
        Me.VerticalLinePrimitive8.Parent = Me.Page1
        '
        'VerticalLinePrimitive11
        '
        Me.VerticalLinePrimitive11.Page = Me.Page1
        Me.VerticalLinePrimitive11.Parent = Me.Page1
        '
        'VerticalLinePrimitive12
        '
        Me.VerticalLinePrimitive12.Page = Me.Page1
        Me.VerticalLinePrimitive12.Parent = Me.Page1
        '
        'VerticalLinePrimitive13
        '
        Me.VerticalLinePrimitive13.Page = Me.Page1
        Me.VerticalLinePrimitive13.Parent = Me.Page1
        '
        'VerticalLinePrimitive14
        '
        Me.VerticalLinePrimitive14.Page = Me.Page1
        Me.VerticalLinePrimitive14.Parent = Me.Page1
        '
        'VerticalLinePrimitive15
        '
        Me.VerticalLinePrimitive15.Page = Me.Page1
        Me.VerticalLinePrimitive15.Parent = Me.Page1
        '
        'VerticalLinePrimitive16
        '
        Me.VerticalLinePrimitive16.Page = Me.Page1
        Me.VerticalLinePrimitive16.Parent = Me.Page1
        '
        'VerticalLinePrimitive18
        '
        Me.VerticalLinePrimitive18.Page = Me.Page1
        Me.VerticalLinePrimitive18.Parent = Me.Page1
        '
        'VerticalLinePrimitive19
        '
        Me.VerticalLinePrimitive19.Page = Me.Page1
        Me.VerticalLinePrimitive19.Parent = Me.Page1
        '
        'VerticalLinePrimitive20
        '
        Me.VerticalLinePrimitive20.Page = Me.Page1
        Me.VerticalLinePrimitive20.Parent = Me.Page1
        '
        'VerticalLinePrimitive21
        '
        Me.VerticalLinePrimitive21.Page = Me.Page1
        Me.VerticalLinePrimitive21.Parent = Me.Page1
        '
        'VerticalLinePrimitive22
        '
        Me.VerticalLinePrimitive22.Page = Me.Page1
        Me.VerticalLinePrimitive22.Parent = Me.Page1
        '
        'VerticalLinePrimitive23
        '
        Me.VerticalLinePrimitive23.Page = Me.Page1
        Me.VerticalLinePrimitive23.Parent = Me.Page1
        '
        'VerticalLinePrimitive24
        '
        Me.VerticalLinePrimitive24.Page = Me.Page1
        Me.VerticalLinePrimitive24.Parent = Me.Page1
        '
        'VerticalLinePrimitive25
        '
        Me.VerticalLinePrimitive25.Page = Me.Page1
        Me.VerticalLinePrimitive25.Parent = Me.Page1
        '
        'EndPointPrimitive28
        '
        Me.EndPointPrimitive28.Page = Me.Page1
        Me.EndPointPrimitive28.Parent = Me.Page1
        '
        'VerticalLinePrimitive26
        '
        Me.VerticalLinePrimitive26.Page = Me.Page1
        Me.VerticalLinePrimitive26.Parent = Me.Page1
        '
        'VerticalLinePrimitive27
        '
        Me.VerticalLinePrimitive27.Page = Me.Page1
        Me.VerticalLinePrimitive27.Parent = Me.Page1
        '
        'VerticalLinePrimitive28
        '
        Me.VerticalLinePrimitive28.Page = Me.Page1
        Me.VerticalLinePrimitive28.Parent = Me.Page1
        '
        'VerticalLinePrimitive29
        '
        Me.VerticalLinePrimitive29.Page = Me.Page1
        Me.VerticalLinePrimitive29.Parent = Me.Page1
        '
        'VerticalLinePrimitive30
        '
        Me.VerticalLinePrimitive30.Page = Me.Page1
        Me.VerticalLinePrimitive30.Parent = Me.Page1
        '
        'VerticalLinePrimitive31
        '
        Me.VerticalLinePrimitive31.Page = Me.Page1
        Me.VerticalLinePrimitive31.Parent = Me.Page1
        AddHandler Me.GroupHeaderBand1.BeginRender, New System.EventHandler(AddressOf Me.GroupHeaderBand1__BeginRender)
        AddHandler Me.GroupHeaderBand1.EndRender, New System.EventHandler(AddressOf Me.GroupHeaderBand1__EndRender)
        AddHandler Me.GroupHeaderBand2.BeginRender, New System.EventHandler(AddressOf Me.GroupHeaderBand2__BeginRender)
        AddHandler Me.GroupHeaderBand2.EndRender, New System.EventHandler(AddressOf Me.GroupHeaderBand2__EndRender)
        AddHandler Me.GroupHeaderBand1.Rendering, New System.EventHandler(AddressOf Me.GroupHeaderBand1__Rendering)
        AddHandler Me.GroupHeaderBand2.Rendering, New System.EventHandler(AddressOf Me.GroupHeaderBand2__Rendering)
        AddHandler Me.EndRender, New System.EventHandler(AddressOf Me.DevizWordsToEnd__EndRender)
        Me.AggregateFunctions = New Object(3) {Me.Text13_Sum, Me.Text16_Sum, Me.Text53_Sum, Me.Text54_Sum}
        '
        'pnlVehic
        '
        Me.pnlVehic.Components.Clear()
        Me.pnlVehic.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text25, Me.Text17, Me.Text27, Me.Text29, Me.Text30, Me.Text31, Me.Text32, Me.Text33, Me.Text71, Me.Text72, Me.Text73, Me.Text74, Me.Text75, Me.Text76, Me.StartPointPrimitive7, Me.EndPointPrimitive7})
        '
        'ReportTitle1
        '
        Me.ReportTitle1.Components.Clear()
        Me.ReportTitle1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.pnlVehic, Me.Text46, Me.Text23, Me.Text10, Me.Text19, Me.Text14, Me.Text5, Me.Text7, Me.Text8, Me.Text9, Me.Text21, Me.Text22, Me.txtVeh, Me.Text67, Me.Text68, Me.Text69, Me.Text70, Me.Text89, Me.Text4, Me.Text77, Me.Text78, Me.Text79})
        '
        'PageFooter1
        '
        Me.PageFooter1.Components.Clear()
        Me.PageFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text50, Me.Text51})
        '
        'GroupHeaderBand1
        '
        Me.GroupHeaderBand1.Components.Clear()
        Me.GroupHeaderBand1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text11, Me.Text20, Me.Text26, Me.Text15, Me.Text2, Me.StartPointPrimitive27, Me.EndPointPrimitive17, Me.StartPointPrimitive45, Me.StartPointPrimitive47, Me.EndPointPrimitive23, Me.StartPointPrimitive49, Me.EndPointPrimitive21, Me.StartPointPrimitive2, Me.StartPointPrimitive18, Me.HorizontalLine8, Me.EndPointPrimitive25, Me.EndPointPrimitive2, Me.EndPointPrimitive16, Me.HorizontalLine3})
        '
        'Data1
        '
        Me.Data1.Components.Clear()
        Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text18, Me.Text12, Me.Text61, Me.Text38, Me.Text40, Me.EndPointPrimitive27, Me.EndPointPrimitive36, Me.EndPointPrimitive37, Me.EndPointPrimitive45, Me.EndPointPrimitive46, Me.EndPointPrimitive47, Me.EndPointPrimitive48, Me.EndPointPrimitive49, Me.EndPointPrimitive50, Me.EndPointPrimitive3, Me.EndPointPrimitive9, Me.EndPointPrimitive10, Me.EndPointPrimitive19, Me.EndPointPrimitive6, Me.EndPointPrimitive5, Me.StartPointPrimitive5, Me.StartPointPrimitive3, Me.StartPointPrimitive9, Me.StartPointPrimitive10, Me.StartPointPrimitive28, Me.StartPointPrimitive6, Me.HorizontalLinePrimitive1})
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Components.Clear()
        Me.GroupFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text1, Me.Text13, Me.Text16, Me.Text34, Me.HorizontalLine2})
        '
        'GroupHeaderBand3
        '
        Me.GroupHeaderBand3.Components.Clear()
        Me.GroupHeaderBand3.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text41, Me.Text42, Me.Text80, Me.Text81, Me.Text82, Me.HorizontalLinePrimitive2, Me.HorizontalLinePrimitive6, Me.StartPointPrimitive32, Me.EndPointPrimitive26, Me.StartPointPrimitive33, Me.EndPointPrimitive29, Me.StartPointPrimitive34, Me.EndPointPrimitive30, Me.StartPointPrimitive35, Me.EndPointPrimitive31, Me.StartPointPrimitive37, Me.EndPointPrimitive32, Me.StartPointPrimitive38, Me.EndPointPrimitive33})
        '
        'DataBand2
        '
        Me.DataBand2.Components.Clear()
        Me.DataBand2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text83, Me.Text84, Me.Text86, Me.Text87, Me.HorizontalLinePrimitive7, Me.StartPointPrimitive39, Me.EndPointPrimitive34, Me.StartPointPrimitive40, Me.EndPointPrimitive35, Me.StartPointPrimitive41, Me.EndPointPrimitive38, Me.StartPointPrimitive42, Me.EndPointPrimitive39, Me.StartPointPrimitive43, Me.EndPointPrimitive40, Me.StartPointPrimitive44, Me.EndPointPrimitive41})
        '
        'GroupHeaderBand2
        '
        Me.GroupHeaderBand2.Components.Clear()
        Me.GroupHeaderBand2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text56, Me.Text57, Me.Text58, Me.Text59, Me.Text60, Me.HorizontalLinePrimitive4, Me.StartPointPrimitive1, Me.EndPointPrimitive1, Me.StartPointPrimitive4, Me.EndPointPrimitive4, Me.StartPointPrimitive8, Me.EndPointPrimitive8, Me.StartPointPrimitive11, Me.EndPointPrimitive11, Me.StartPointPrimitive12, Me.EndPointPrimitive12, Me.StartPointPrimitive13, Me.EndPointPrimitive13, Me.HorizontalLinePrimitive3})
        '
        'DataBand1
        '
        Me.DataBand1.Components.Clear()
        Me.DataBand1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text36, Me.Text37, Me.Text62, Me.Text63, Me.Text64, Me.HorizontalLinePrimitive5, Me.EndPointPrimitive14, Me.EndPointPrimitive15, Me.EndPointPrimitive18, Me.EndPointPrimitive20, Me.EndPointPrimitive22, Me.EndPointPrimitive24, Me.StartPointPrimitive14, Me.StartPointPrimitive15, Me.StartPointPrimitive19, Me.StartPointPrimitive29, Me.StartPointPrimitive30, Me.StartPointPrimitive31})
        '
        'GroupFooterBand1
        '
        Me.GroupFooterBand1.Components.Clear()
        Me.GroupFooterBand1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text52, Me.Text53, Me.Text54, Me.Text55})
        '
        'ReportSummary1
        '
        Me.ReportSummary1.Components.Clear()
        Me.ReportSummary1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text3, Me.Text6, Me.Text24, Me.Text35, Me.lblSefSec, Me.Text44, Me.lblExp1, Me.lblExp3, Me.Text49, Me.Text65, Me.Text66, Me.Image2, Me.Text88, Me.Text85, Me.Text28, Me.Text39, Me.Text43, Me.HorizontalLine1})
        '
        'Page1
        '
        Me.Page1.Components.Clear()
        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.ReportTitle1, Me.PageFooter1, Me.GroupHeaderBand1, Me.Data1, Me.GroupFooter1, Me.GroupHeaderBand3, Me.DataBand2, Me.GroupFooterBand2, Me.GroupHeaderBand2, Me.DataBand1, Me.GroupFooterBand1, Me.ReportSummary1, Me.StartPointPrimitive36, Me.StartPointPrimitive16, Me.StartPointPrimitive17, Me.StartPointPrimitive20, Me.StartPointPrimitive21, Me.StartPointPrimitive22, Me.StartPointPrimitive23, Me.StartPointPrimitive24, Me.StartPointPrimitive25, Me.StartPointPrimitive26, Me.VerticalLine16, Me.VerticalLine17, Me.VerticalLine21, Me.VerticalLine23, Me.VerticalLine25, Me.VerticalLinePrimitive1, Me.VerticalLinePrimitive6, Me.VerticalLinePrimitive9, Me.VerticalLinePrimitive10, Me.VerticalLinePrimitive17, Me.VerticalLinePrimitive2, Me.VerticalLinePrimitive3, Me.RectanglePrimitive1, Me.VerticalLinePrimitive4, Me.VerticalLinePrimitive5, Me.VerticalLinePrimitive7, Me.VerticalLinePrimitive8, Me.VerticalLinePrimitive11, Me.VerticalLinePrimitive12, Me.VerticalLinePrimitive13, Me.VerticalLinePrimitive14, Me.VerticalLinePrimitive15, Me.VerticalLinePrimitive16, Me.VerticalLinePrimitive18, Me.VerticalLinePrimitive19, Me.VerticalLinePrimitive20, Me.VerticalLinePrimitive21, Me.VerticalLinePrimitive22, Me.VerticalLinePrimitive23, Me.VerticalLinePrimitive24, Me.VerticalLinePrimitive25, Me.EndPointPrimitive28, Me.VerticalLinePrimitive26, Me.VerticalLinePrimitive27, Me.VerticalLinePrimitive28, Me.VerticalLinePrimitive29, Me.VerticalLinePrimitive30, Me.VerticalLinePrimitive31})
        '
        'Pages
        '
        Me.Pages.Clear()
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
        '
        'wBC
        '
        Me.wBC.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("DENUMIRE", "DENUMIRE", "DENUMIRE", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CANTITATE", "CANTITATE", "CANTITATE", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PRET", "PRET", "PRET", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID", "ID", "ID", GetType(Long)), New Stimulsoft.Report.Dictionary.StiDataColumn("PRET_EAT", "PRET_EAT", "PRET_EAT", GetType(Decimal))})
        Me.DataSources.Add(Me.wBC)
        '
        'wMAN
        '
        Me.wMAN.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("DENUMIRE", "DENUMIRE", "DENUMIRE", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ORE", "ORE", "ORE", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("TARIF", "TARIF", "TARIF", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID", "ID", "ID", GetType(Long))})
        Me.DataSources.Add(Me.wMAN)
        '
        'wDE
        '
        Me.wDE.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("DATA", "DATA", "Column", GetType(System.DateTime)), New Stimulsoft.Report.Dictionary.StiDataColumn("NRMAS", "NRMAS", "Column", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("NRKMB", "NRKMB", "Column", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("DEN_CF", "DEN_CF", "Column", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("SERIES", "SERIES", "Column", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("NUMAR", "NUMAR", "Column", GetType(Long)), New Stimulsoft.Report.Dictionary.StiDataColumn("SERIEM", "SERIEM", "Column", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("MARCA", "MARCA", "Column", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CULOARE", "CULOARE", "Column", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CIF", "CIF", "CIF", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("BANCA", "BANCA", "BANCA", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CONT", "CONT", "CONT", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ADRESA", "ADRESA", "ADRESA", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DATAINTR", "DATAINTR", "DATAINTR", GetType(System.DateTime))})
        Me.DataSources.Add(Me.wDE)
        '
        'wMatC
        '
        Me.wMatC.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("DENUMIRE", "DENUMIRE", "DENUMIRE", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CANTITATE", "CANTITATE", "CANTITATE", GetType(Decimal))})
        Me.DataSources.Add(Me.wMatC)
    End Sub
End Class
