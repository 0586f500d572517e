Imports System
Imports System.Drawing
Imports System.Drawing.Printing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report.Print
Imports Stimulsoft.Report.Chart
Imports Stimulsoft.Report.Zones
Imports Stimulsoft.Report.Dictionary
Imports Stimulsoft.Report.CrossTabs
Imports Stimulsoft.Report.Gauge
Imports Stimulsoft.Report.Map

Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport
	
	Public Sub InitializeComponent2()
        
        '
        'Text10
        '
        Me.Text10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6, 0.26, 1.71, 0.31)
        Me.Text10.Guid = "84bce04d1c994943bbd66e5932ec4443"
        Me.Text10.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text10.Name = "Text10"
        AddHandler CType(Me.Text10,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text10__GetValue
        Me.Text10.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text10.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text10.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text10.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text10.Font = New System.Drawing.Font("Arial", 8)
        Me.Text10.Interaction = Nothing
        Me.Text10.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text10.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text10.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text18
        '
        Me.Text18 = New Stimulsoft.Report.Components.StiText
        Me.Text18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.41, 0.03, 0.45, 0.2)
        Me.Text18.Guid = "b34a595e7c414e3a9a1144ac924bdb7e"
        Me.Text18.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text18.Name = "Text18"
        AddHandler CType(Me.Text18,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text18__GetValue
        Me.Text18.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text18.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text18.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text18.Interaction = Nothing
        Me.Text18.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text18.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text18.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text18.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text19
        '
        Me.Text19 = New Stimulsoft.Report.Components.StiText
        Me.Text19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.92, 0.03, 0.45, 0.2)
        Me.Text19.Guid = "b6b21c92c3aa4b719020378d82a7d8bf"
        Me.Text19.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text19.Name = "Text19"
        AddHandler CType(Me.Text19,Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text19__GetValue
        Me.Text19.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text19.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text19.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text19.Interaction = Nothing
        Me.Text19.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text19.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text19.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text19.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'ReportSummary1
        '
        Me.ReportSummary1.Guid = Nothing
        Me.ReportSummary1.Interaction = Nothing
        '
        'VerticalLinePrimitive7
        '
        Me.VerticalLinePrimitive7 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.7, 2.65, 0.01, 0.25)
        Me.VerticalLinePrimitive7.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive7.Guid = "124cc09cbc4a4dc7aeff99a63f356c20"
        Me.VerticalLinePrimitive7.Name = "VerticalLinePrimitive7"
        Me.VerticalLinePrimitive7.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive7.Interaction = Nothing
        Me.VerticalLinePrimitive7.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive8
        '
        Me.VerticalLinePrimitive8 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.8, 2.65, 0.01, 0.25)
        Me.VerticalLinePrimitive8.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive8.Guid = "2e36a725ea8742de87277c1000dba5bf"
        Me.VerticalLinePrimitive8.Name = "VerticalLinePrimitive8"
        Me.VerticalLinePrimitive8.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive8.Interaction = Nothing
        Me.VerticalLinePrimitive8.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive9
        '
        Me.VerticalLinePrimitive9 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.1, 2.65, 0.01, 0.25)
        Me.VerticalLinePrimitive9.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive9.Guid = "cdb0a5fe7ad0404cb8048ee7a436b5f8"
        Me.VerticalLinePrimitive9.Name = "VerticalLinePrimitive9"
        Me.VerticalLinePrimitive9.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive9.Interaction = Nothing
        Me.VerticalLinePrimitive9.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive11
        '
        Me.VerticalLinePrimitive11 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.1, 2.65, 0.01, 0.25)
        Me.VerticalLinePrimitive11.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive11.Guid = "430746ea25684625a7d60fae5a5c75d7"
        Me.VerticalLinePrimitive11.Name = "VerticalLinePrimitive11"
        Me.VerticalLinePrimitive11.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive11.Interaction = Nothing
        Me.VerticalLinePrimitive11.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive12
        '
        Me.VerticalLinePrimitive12 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.4, 2.65, 0.01, 0.25)
        Me.VerticalLinePrimitive12.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive12.Guid = "d94c2ad002eb4aa9a3188bfac78e8e0c"
        Me.VerticalLinePrimitive12.Name = "VerticalLinePrimitive12"
        Me.VerticalLinePrimitive12.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive12.Interaction = Nothing
        Me.VerticalLinePrimitive12.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive13
        '
        Me.VerticalLinePrimitive13 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.7, 2.65, 0.01, 0.25)
        Me.VerticalLinePrimitive13.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive13.Guid = "e9560794b971444aba8cd50a45315e5b"
        Me.VerticalLinePrimitive13.Name = "VerticalLinePrimitive13"
        Me.VerticalLinePrimitive13.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive13.Interaction = Nothing
        Me.VerticalLinePrimitive13.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive14
        '
        Me.VerticalLinePrimitive14 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.5, 2.65, 0.01, 0.25)
        Me.VerticalLinePrimitive14.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive14.Guid = "2d8761a3a99446958cd6bbccfc295daa"
        Me.VerticalLinePrimitive14.Name = "VerticalLinePrimitive14"
        Me.VerticalLinePrimitive14.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive14.Interaction = Nothing
        Me.VerticalLinePrimitive14.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive15
        '
        Me.VerticalLinePrimitive15 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, 2.65, 0.01, 0.25)
        Me.VerticalLinePrimitive15.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive15.Guid = "94c872bd97844222af806a89d08bbebe"
        Me.VerticalLinePrimitive15.Name = "VerticalLinePrimitive15"
        Me.VerticalLinePrimitive15.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive15.Interaction = Nothing
        Me.VerticalLinePrimitive15.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive16
        '
        Me.VerticalLinePrimitive16 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 2.65, 0.01, 0.25)
        Me.VerticalLinePrimitive16.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive16.Guid = "dca2fc42752849b8a5cf4be36af179cc"
        Me.VerticalLinePrimitive16.Name = "VerticalLinePrimitive16"
        Me.VerticalLinePrimitive16.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive16.Interaction = Nothing
        Me.VerticalLinePrimitive16.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive1
        '
        Me.VerticalLinePrimitive1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 1.95, 0.01, 0.4)
        Me.VerticalLinePrimitive1.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive1.Guid = "2b49c09d5d3d4b15aedab818f918160a"
        Me.VerticalLinePrimitive1.Name = "VerticalLinePrimitive1"
        Me.VerticalLinePrimitive1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive1.Interaction = Nothing
        Me.VerticalLinePrimitive1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive2
        '
        Me.VerticalLinePrimitive2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.7, 1.95, 0.01, 0.4)
        Me.VerticalLinePrimitive2.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive2.Guid = "67e553bb22614f03946905341a7e4856"
        Me.VerticalLinePrimitive2.Name = "VerticalLinePrimitive2"
        Me.VerticalLinePrimitive2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive2.Interaction = Nothing
        Me.VerticalLinePrimitive2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive3
        '
        Me.VerticalLinePrimitive3 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, 1.95, 0.01, 0.4)
        Me.VerticalLinePrimitive3.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive3.Guid = "0df9ea70877f44a88fe3fc033ec80252"
        Me.VerticalLinePrimitive3.Name = "VerticalLinePrimitive3"
        Me.VerticalLinePrimitive3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive3.Interaction = Nothing
        Me.VerticalLinePrimitive3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive4
        '
        Me.VerticalLinePrimitive4 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.1, 1.95, 0.01, 0.4)
        Me.VerticalLinePrimitive4.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive4.Guid = "55113b1f6afb4105b0b64934c9f02d46"
        Me.VerticalLinePrimitive4.Name = "VerticalLinePrimitive4"
        Me.VerticalLinePrimitive4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive4.Interaction = Nothing
        Me.VerticalLinePrimitive4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive5
        '
        Me.VerticalLinePrimitive5 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.5, 1.95, 0.01, 0.4)
        Me.VerticalLinePrimitive5.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive5.Guid = "d04324b2f22e4045a57fe198ca7815da"
        Me.VerticalLinePrimitive5.Name = "VerticalLinePrimitive5"
        Me.VerticalLinePrimitive5.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive5.Interaction = Nothing
        Me.VerticalLinePrimitive5.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive6
        '
        Me.VerticalLinePrimitive6 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.7, 1.95, 0.01, 0.4)
        Me.VerticalLinePrimitive6.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive6.Guid = "22d75f0957644cf6a32d704881680bef"
        Me.VerticalLinePrimitive6.Name = "VerticalLinePrimitive6"
        Me.VerticalLinePrimitive6.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive6.Interaction = Nothing
        Me.VerticalLinePrimitive6.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive17
        '
        Me.VerticalLinePrimitive17 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.4, 1.95, 0.01, 0.4)
        Me.VerticalLinePrimitive17.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive17.Guid = "911c55ec25aa4c998e30a8241711df10"
        Me.VerticalLinePrimitive17.Name = "VerticalLinePrimitive17"
        Me.VerticalLinePrimitive17.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive17.Interaction = Nothing
        Me.VerticalLinePrimitive17.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive18
        '
        Me.VerticalLinePrimitive18 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.1, 1.95, 0.01, 0.4)
        Me.VerticalLinePrimitive18.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive18.Guid = "968cdf40293a497ea626f90748bd1577"
        Me.VerticalLinePrimitive18.Name = "VerticalLinePrimitive18"
        Me.VerticalLinePrimitive18.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive18.Interaction = Nothing
        Me.VerticalLinePrimitive18.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive19
        '
        Me.VerticalLinePrimitive19 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.8, 1.95, 0.01, 0.4)
        Me.VerticalLinePrimitive19.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive19.Guid = "5eba371de0c0416cbd738f36910cc32f"
        Me.VerticalLinePrimitive19.Name = "VerticalLinePrimitive19"
        Me.VerticalLinePrimitive19.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive19.Interaction = Nothing
        Me.VerticalLinePrimitive19.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'Page1
        '
        Me.Page1.ExcelSheetValue = Nothing
        Me.Page1.Interaction = Nothing
        Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(0.39, 0.09, 0.3, 0.39)
        '
        'Page1_Watermark
        '
        Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark
        Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 100)
        Me.Page1_Watermark.Image = Nothing
        Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer)))
        '
        'Report_PrinterSettings
        '
        Me.Report_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings
        Me.PrinterSettings = Me.Report_PrinterSettings
        '
        'Page1
        '
        Me.Page1.Report = Me
        Me.Page1.Watermark = Me.Page1_Watermark
        Me.ReportTitle1.Page = Me.Page1
        Me.ReportTitle1.Parent = Me.Page1
        Me.Text21.Page = Me.Page1
        Me.Text21.Parent = Me.ReportTitle1
        Me.Text5.Page = Me.Page1
        Me.Text5.Parent = Me.ReportTitle1
        Me.Text26.Page = Me.Page1
        Me.Text26.Parent = Me.ReportTitle1
        Me.Text47.Page = Me.Page1
        Me.Text47.Parent = Me.ReportTitle1
        Me.Text48.Page = Me.Page1
        Me.Text48.Parent = Me.ReportTitle1
        Me.Text61.Page = Me.Page1
        Me.Text61.Parent = Me.ReportTitle1
        Me.Text2.Page = Me.Page1
        Me.Text2.Parent = Me.ReportTitle1
        Me.Text82.Page = Me.Page1
        Me.Text82.Parent = Me.ReportTitle1
        Me.Text81.Page = Me.Page1
        Me.Text81.Parent = Me.ReportTitle1
        Me.Text15.Page = Me.Page1
        Me.Text15.Parent = Me.ReportTitle1
        Me.Text16.Page = Me.Page1
        Me.Text16.Parent = Me.ReportTitle1
        Me.PageFooter1.Page = Me.Page1
        Me.PageFooter1.Parent = Me.Page1
        Me.Text50.Page = Me.Page1
        Me.Text50.Parent = Me.PageFooter1
        Me.Text51.Page = Me.Page1
        Me.Text51.Parent = Me.PageFooter1
        Me.PageHeader1.Page = Me.Page1
        Me.PageHeader1.Parent = Me.Page1
        Me.Text4.Page = Me.Page1
        Me.Text4.Parent = Me.PageHeader1
        Me.Text23.Page = Me.Page1
        Me.Text23.Parent = Me.PageHeader1
        Me.Text8.Page = Me.Page1
        Me.Text8.Parent = Me.PageHeader1
        Me.Text28.Page = Me.Page1
        Me.Text28.Parent = Me.PageHeader1
        Me.Text9.Page = Me.Page1
        Me.Text9.Parent = Me.PageHeader1
        Me.Text24.Page = Me.Page1
        Me.Text24.Parent = Me.PageHeader1
        Me.Text6.Page = Me.Page1
        Me.Text6.Parent = Me.PageHeader1
        Me.Text7.Page = Me.Page1
        Me.Text7.Parent = Me.PageHeader1
        Me.HorizontalLine1.Page = Me.Page1
        Me.HorizontalLine1.Parent = Me.PageHeader1
        Me.HorizontalLinePrimitive1.Page = Me.Page1
        Me.HorizontalLinePrimitive1.Parent = Me.PageHeader1
        Me.StartPointPrimitive1.Page = Me.Page1
        Me.StartPointPrimitive1.Parent = Me.PageHeader1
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
        Me.StartPointPrimitive9.Page = Me.Page1
        Me.StartPointPrimitive9.Parent = Me.PageHeader1
        Me.EndPointPrimitive9.Page = Me.Page1
        Me.EndPointPrimitive9.Parent = Me.PageHeader1
        Me.StartPointPrimitive4.Page = Me.Page1
        Me.StartPointPrimitive4.Parent = Me.PageHeader1
        Me.EndPointPrimitive4.Page = Me.Page1
        Me.EndPointPrimitive4.Parent = Me.PageHeader1
        Me.Data1.Page = Me.Page1
        Me.Data1.Parent = Me.Page1
        Me.Text11.Page = Me.Page1
        Me.Text11.Parent = Me.Data1
        Me.Text12.Page = Me.Page1
        Me.Text12.Parent = Me.Data1
        Me.Text14.Page = Me.Page1
        Me.Text14.Parent = Me.Data1
        Me.Text13.Page = Me.Page1
        Me.Text13.Parent = Me.Data1
        Me.Text17.Page = Me.Page1
        Me.Text17.Parent = Me.Data1
        Me.Text20.Page = Me.Page1
        Me.Text20.Parent = Me.Data1
        Me.StartPointPrimitive19.Page = Me.Page1
        Me.StartPointPrimitive19.Parent = Me.Data1
        Me.StartPointPrimitive20.Page = Me.Page1
        Me.StartPointPrimitive20.Parent = Me.Data1
        Me.StartPointPrimitive21.Page = Me.Page1
        Me.StartPointPrimitive21.Parent = Me.Data1
        Me.StartPointPrimitive23.Page = Me.Page1
        Me.StartPointPrimitive23.Parent = Me.Data1
        Me.StartPointPrimitive24.Page = Me.Page1
        Me.StartPointPrimitive24.Parent = Me.Data1
        Me.StartPointPrimitive25.Page = Me.Page1
        Me.StartPointPrimitive25.Parent = Me.Data1
        Me.StartPointPrimitive26.Page = Me.Page1
        Me.StartPointPrimitive26.Parent = Me.Data1
        Me.StartPointPrimitive27.Page = Me.Page1
        Me.StartPointPrimitive27.Parent = Me.Data1
        Me.StartPointPrimitive28.Page = Me.Page1
        Me.StartPointPrimitive28.Parent = Me.Data1
        Me.EndPointPrimitive19.Page = Me.Page1
        Me.EndPointPrimitive19.Parent = Me.Data1
        Me.EndPointPrimitive20.Page = Me.Page1
        Me.EndPointPrimitive20.Parent = Me.Data1
        Me.EndPointPrimitive21.Page = Me.Page1
        Me.EndPointPrimitive21.Parent = Me.Data1
        Me.EndPointPrimitive23.Page = Me.Page1
        Me.EndPointPrimitive23.Parent = Me.Data1
        Me.EndPointPrimitive24.Page = Me.Page1
        Me.EndPointPrimitive24.Parent = Me.Data1
        Me.EndPointPrimitive25.Page = Me.Page1
        Me.EndPointPrimitive25.Parent = Me.Data1
        Me.EndPointPrimitive26.Page = Me.Page1
        Me.EndPointPrimitive26.Parent = Me.Data1
        Me.EndPointPrimitive28.Page = Me.Page1
        Me.EndPointPrimitive28.Parent = Me.Data1
        Me.HorizontalLinePrimitive5.Page = Me.Page1
        Me.HorizontalLinePrimitive5.Parent = Me.Data1
        Me.EndPointPrimitive27.Page = Me.Page1
        Me.EndPointPrimitive27.Parent = Me.Data1
        Me.ReportSummary1.Page = Me.Page1
        Me.ReportSummary1.Parent = Me.Page1
        Me.Text1.Page = Me.Page1
        Me.Text1.Parent = Me.ReportSummary1
        Me.Text154.Page = Me.Page1
        Me.Text154.Parent = Me.ReportSummary1
        Me.Text155.Page = Me.Page1
        Me.Text155.Parent = Me.ReportSummary1
        Me.Text3.Page = Me.Page1
        Me.Text3.Parent = Me.ReportSummary1
        Me.Text10.Page = Me.Page1
        Me.Text10.Parent = Me.ReportSummary1
        Me.Text18.Page = Me.Page1
        Me.Text18.Parent = Me.ReportSummary1
        Me.Text19.Page = Me.Page1
        Me.Text19.Parent = Me.ReportSummary1
        Me.VerticalLinePrimitive7.Page = Me.Page1
        Me.VerticalLinePrimitive7.Parent = Me.Page1
        Me.VerticalLinePrimitive8.Page = Me.Page1
        Me.VerticalLinePrimitive8.Parent = Me.Page1
        Me.VerticalLinePrimitive9.Page = Me.Page1
        Me.VerticalLinePrimitive9.Parent = Me.Page1
        Me.VerticalLinePrimitive11.Page = Me.Page1
        Me.VerticalLinePrimitive11.Parent = Me.Page1
        Me.VerticalLinePrimitive12.Page = Me.Page1
        Me.VerticalLinePrimitive12.Parent = Me.Page1
        Me.VerticalLinePrimitive13.Page = Me.Page1
        Me.VerticalLinePrimitive13.Parent = Me.Page1
        Me.VerticalLinePrimitive14.Page = Me.Page1
        Me.VerticalLinePrimitive14.Parent = Me.Page1
        Me.VerticalLinePrimitive15.Page = Me.Page1
        Me.VerticalLinePrimitive15.Parent = Me.Page1
        Me.VerticalLinePrimitive16.Page = Me.Page1
        Me.VerticalLinePrimitive16.Parent = Me.Page1
        Me.VerticalLinePrimitive1.Page = Me.Page1
        Me.VerticalLinePrimitive1.Parent = Me.Page1
        Me.VerticalLinePrimitive2.Page = Me.Page1
        Me.VerticalLinePrimitive2.Parent = Me.Page1
        Me.VerticalLinePrimitive3.Page = Me.Page1
        Me.VerticalLinePrimitive3.Parent = Me.Page1
        Me.VerticalLinePrimitive4.Page = Me.Page1
        Me.VerticalLinePrimitive4.Parent = Me.Page1
        Me.VerticalLinePrimitive5.Page = Me.Page1
        Me.VerticalLinePrimitive5.Parent = Me.Page1
        Me.VerticalLinePrimitive6.Page = Me.Page1
        Me.VerticalLinePrimitive6.Parent = Me.Page1
        Me.VerticalLinePrimitive17.Page = Me.Page1
        Me.VerticalLinePrimitive17.Parent = Me.Page1
        Me.VerticalLinePrimitive18.Page = Me.Page1
        Me.VerticalLinePrimitive18.Parent = Me.Page1
        Me.VerticalLinePrimitive19.Page = Me.Page1
        Me.VerticalLinePrimitive19.Parent = Me.Page1
        '
        'Data1
        '
        AddHandler Me.Data1.BeginRender, AddressOf Me.Data1__BeginRender
        AddHandler Me.Data1.EndRender, AddressOf Me.Data1__EndRender
        AddHandler Me.Data1.Rendering, AddressOf Me.Data1__Rendering
        '
        'Report
        '
        AddHandler Me.EndRender, AddressOf Me.ReportWordsToEnd__EndRender
        '
        'Components
        '
        Me.AggregateFunctions = New Object() {Me.Text18_Sum, Me.Text19_Sum}
        Me.ReportTitle1.Components.Clear()
        Me.ReportTitle1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text21, Me.Text5, Me.Text26, Me.Text47, Me.Text48, Me.Text61, Me.Text2, Me.Text82, Me.Text81, Me.Text15, Me.Text16})
        Me.PageFooter1.Components.Clear()
        Me.PageFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text50, Me.Text51})
        Me.PageHeader1.Components.Clear()
        Me.PageHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text4, Me.Text23, Me.Text8, Me.Text28, Me.Text9, Me.Text24, Me.Text6, Me.Text7, Me.HorizontalLine1, Me.HorizontalLinePrimitive1, Me.StartPointPrimitive1, Me.EndPointPrimitive1, Me.StartPointPrimitive2, Me.EndPointPrimitive2, Me.StartPointPrimitive3, Me.EndPointPrimitive3, Me.StartPointPrimitive5, Me.EndPointPrimitive5, Me.StartPointPrimitive6, Me.EndPointPrimitive6, Me.StartPointPrimitive7, Me.EndPointPrimitive7, Me.StartPointPrimitive8, Me.EndPointPrimitive8, Me.StartPointPrimitive9, Me.EndPointPrimitive9, Me.StartPointPrimitive4, Me.EndPointPrimitive4})
        Me.Data1.Components.Clear()
        Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text11, Me.Text12, Me.Text14, Me.Text13, Me.Text17, Me.Text20, Me.StartPointPrimitive19, Me.StartPointPrimitive20, Me.StartPointPrimitive21, Me.StartPointPrimitive23, Me.StartPointPrimitive24, Me.StartPointPrimitive25, Me.StartPointPrimitive26, Me.StartPointPrimitive27, Me.StartPointPrimitive28, Me.EndPointPrimitive19, Me.EndPointPrimitive20, Me.EndPointPrimitive21, Me.EndPointPrimitive23, Me.EndPointPrimitive24, Me.EndPointPrimitive25, Me.EndPointPrimitive26, Me.EndPointPrimitive28, Me.HorizontalLinePrimitive5, Me.EndPointPrimitive27})
        Me.ReportSummary1.Components.Clear()
        Me.ReportSummary1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text1, Me.Text154, Me.Text155, Me.Text3, Me.Text10, Me.Text18, Me.Text19})
        Me.Page1.Components.Clear()
        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.ReportTitle1, Me.PageFooter1, Me.PageHeader1, Me.Data1, Me.ReportSummary1, Me.VerticalLinePrimitive7, Me.VerticalLinePrimitive8, Me.VerticalLinePrimitive9, Me.VerticalLinePrimitive11, Me.VerticalLinePrimitive12, Me.VerticalLinePrimitive13, Me.VerticalLinePrimitive14, Me.VerticalLinePrimitive15, Me.VerticalLinePrimitive16, Me.VerticalLinePrimitive1, Me.VerticalLinePrimitive2, Me.VerticalLinePrimitive3, Me.VerticalLinePrimitive4, Me.VerticalLinePrimitive5, Me.VerticalLinePrimitive6, Me.VerticalLinePrimitive17, Me.VerticalLinePrimitive18, Me.VerticalLinePrimitive19})
        Me.Pages.Clear()
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
        Me.wtbl.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("NUME", "NUME", "NUME", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CNP", "CNP", "CNP", GetType(Long)), New Stimulsoft.Report.Dictionary.StiDataColumn("ZILE_LUCRATE", "ZILE_LUCRATE", "ZILE_LUCRATE", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("NRBONURI", "NRBONURI", "NRBONURI", GetType(Integer))})
        Me.DataSources.Add(Me.wtbl)
		
    End Sub
End Class
