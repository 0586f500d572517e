Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Styles
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Components.TextFormats
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Events
Imports Stimulsoft.Report.Export
Imports Stimulsoft.Report.Chart
Imports Stimulsoft.Report.Dictionary
Imports Stimulsoft.Report.Print
Imports System.ComponentModel.Design
Imports System.ComponentModel.Design.Serialization
Imports System.Resources

Partial Public Class Lista_stoc
    Inherits Stimulsoft.Report.StiReport

    Public Sub InitializeComponent3()


        ' 
        ' HorizontalLinePrimitive3
        ' 
        Me.HorizontalLinePrimitive3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive3.Guid = Nothing
        Me.HorizontalLinePrimitive3.Interaction = Nothing
        Me.HorizontalLinePrimitive3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        ' 
        ' Panel2
        ' 
        Me.Panel2.Interaction = Nothing
        ' 
        ' GroupFooterBand4
        ' 
        Me.GroupFooterBand4.Guid = Nothing
        Me.GroupFooterBand4.Interaction = Nothing
        ' 
        ' ReportSummary1
        ' 
        Me.ReportSummary1 = New Stimulsoft.Report.Components.StiReportSummaryBand()
        Me.ReportSummary1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 9.36, 11.29, 0.64)
        Me.ReportSummary1.Name = "ReportSummary1"
        Me.ReportSummary1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.ReportSummary1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        ' 
        ' Text56
        ' 
        Me.Text56 = New Stimulsoft.Report.Components.StiText()
        Me.Text56.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.88, 0.37, 1.11, 0.25)
        Me.Text56.Name = "Text56"
        AddHandler Me.Text56.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text56__GetValue)
        Me.Text56.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text56.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text56.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text56.Font = New System.Drawing.Font("Arial", 9)
        Me.Text56.Guid = Nothing
        Me.Text56.Interaction = Nothing
        Me.Text56.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text56.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text56.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        ' 
        ' Text55
        ' 
        Me.Text55 = New Stimulsoft.Report.Components.StiText()
        Me.Text55.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.53, 0.37, 0.65, 0.25)
        Me.Text55.Name = "Text55"
        AddHandler Me.Text55.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text55__GetValue)
        Me.Text55.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text55.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text55.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text55.Font = New System.Drawing.Font("Arial", 9)
        Me.Text55.Guid = Nothing
        Me.Text55.Interaction = Nothing
        Me.Text55.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text55.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text55.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        ' 
        ' Text57
        ' 
        Me.Text57 = New Stimulsoft.Report.Components.StiText()
        Me.Text57.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.03, 0.37, 0.55, 0.25)
        Me.Text57.Name = "Text57"
        AddHandler Me.Text57.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text57__GetValue)
        Me.Text57.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text57.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text57.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text57.Font = New System.Drawing.Font("Arial", 9)
        Me.Text57.Guid = Nothing
        Me.Text57.Interaction = Nothing
        Me.Text57.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text57.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text57.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        ' 
        ' HorizontalLine1
        ' 
        Me.HorizontalLine1 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.19, 0.52, 2.58, 0.01)
        Me.HorizontalLine1.Color = System.Drawing.Color.Black
        Me.HorizontalLine1.Name = "HorizontalLine1"
        Me.HorizontalLine1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine1.Guid = Nothing
        Me.HorizontalLine1.Interaction = Nothing
        Me.HorizontalLine1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        ' 
        ' HorizontalLine2
        ' 
        Me.HorizontalLine2 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.01, 0.53, 2.91, 0.01)
        Me.HorizontalLine2.Color = System.Drawing.Color.Black
        Me.HorizontalLine2.Name = "HorizontalLine2"
        Me.HorizontalLine2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine2.Guid = Nothing
        Me.HorizontalLine2.Interaction = Nothing
        Me.HorizontalLine2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        ' 
        ' HorizontalLine3
        ' 
        Me.HorizontalLine3 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.58, 0.52, 2.65, 0.01)
        Me.HorizontalLine3.Color = System.Drawing.Color.Black
        Me.HorizontalLine3.Name = "HorizontalLine3"
        Me.HorizontalLine3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine3.Guid = Nothing
        Me.HorizontalLine3.Interaction = Nothing
        Me.HorizontalLine3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        ' 
        ' ReportSummary1
        ' 
        Me.ReportSummary1.Guid = Nothing
        Me.ReportSummary1.Interaction = Nothing
        ' 
        ' Rectangle1
        ' 
        Me.Rectangle1 = New Stimulsoft.Report.Components.StiRectanglePrimitive()
        Me.Rectangle1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.25, 1.25, 9.9, 0.51)
        Me.Rectangle1.Color = System.Drawing.Color.Black
        Me.Rectangle1.Guid = "6550361ca6ea421a9fcd85417bd59bfa"
        Me.Rectangle1.Name = "Rectangle1"
        Me.Rectangle1.Interaction = Nothing
        ' 
        ' VerticalLine1
        ' 
        Me.VerticalLine1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.1, 1.25, 0.01, 0.5)
        Me.VerticalLine1.Color = System.Drawing.Color.Black
        Me.VerticalLine1.Guid = "07a74cb43ab84eb8b10f28df275cb1cf"
        Me.VerticalLine1.Name = "VerticalLine1"
        Me.VerticalLine1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine1.Interaction = Nothing
        Me.VerticalLine1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        ' 
        ' VerticalLine2
        ' 
        Me.VerticalLine2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, 1.25, 0.01, 0.5)
        Me.VerticalLine2.Color = System.Drawing.Color.Black
        Me.VerticalLine2.Guid = "c0d69983bfcc4ec9b6b09f4857bbbc00"
        Me.VerticalLine2.Name = "VerticalLine2"
        Me.VerticalLine2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine2.Interaction = Nothing
        Me.VerticalLine2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        ' 
        ' VerticalLine3
        ' 
        Me.VerticalLine3 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.7, 1.25, 0.01, 0.5)
        Me.VerticalLine3.Color = System.Drawing.Color.Black
        Me.VerticalLine3.Guid = "41679477599b4903b65bb60d68a12147"
        Me.VerticalLine3.Name = "VerticalLine3"
        Me.VerticalLine3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine3.Interaction = Nothing
        Me.VerticalLine3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        ' 
        ' VerticalLine4
        ' 
        Me.VerticalLine4 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.0, 1.25, 0.01, 0.5)
        Me.VerticalLine4.Color = System.Drawing.Color.Black
        Me.VerticalLine4.Guid = "248b18534e174e8e9d0a3fed1a3b5c30"
        Me.VerticalLine4.Name = "VerticalLine4"
        Me.VerticalLine4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine4.Interaction = Nothing
        Me.VerticalLine4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        ' 
        ' VerticalLine5
        ' 
        Me.VerticalLine5 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.7, 1.25, 0.01, 0.5)
        Me.VerticalLine5.Color = System.Drawing.Color.Black
        Me.VerticalLine5.Guid = "5f6284078b3445adacfc455d4862e115"
        Me.VerticalLine5.Name = "VerticalLine5"
        Me.VerticalLine5.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine5.Interaction = Nothing
        Me.VerticalLine5.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        ' 
        ' VerticalLine7
        ' 
        Me.VerticalLine7 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.2, 1.25, 0.01, 0.5)
        Me.VerticalLine7.Color = System.Drawing.Color.Black
        Me.VerticalLine7.Guid = "9a92b1d7e3524920b13d045a89d81554"
        Me.VerticalLine7.Name = "VerticalLine7"
        Me.VerticalLine7.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine7.Interaction = Nothing
        Me.VerticalLine7.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        ' 
        ' VerticalLine9
        ' 
        Me.VerticalLine9 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.5, 1.25, 0.01, 0.5)
        Me.VerticalLine9.Color = System.Drawing.Color.Black
        Me.VerticalLine9.Guid = "f4fc1ed63a234bb7b894280e9ba7bb68"
        Me.VerticalLine9.Name = "VerticalLine9"
        Me.VerticalLine9.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine9.Interaction = Nothing
        Me.VerticalLine9.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        ' 
        ' VerticalLine10
        ' 
        Me.VerticalLine10 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.85, 1.25, 0.01, 0.5)
        Me.VerticalLine10.Color = System.Drawing.Color.Black
        Me.VerticalLine10.Guid = "efb66216d9894f71955e110cc745858f"
        Me.VerticalLine10.Name = "VerticalLine10"
        Me.VerticalLine10.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine10.Interaction = Nothing
        Me.VerticalLine10.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        ' 
        ' VerticalLine12
        ' 
        Me.VerticalLine12 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.8, 1.55, 0.01, 0.2)
        Me.VerticalLine12.Color = System.Drawing.Color.Black
        Me.VerticalLine12.Guid = "2ff9b4c06d5142deb182de8deeb68279"
        Me.VerticalLine12.Name = "VerticalLine12"
        Me.VerticalLine12.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine12.Interaction = Nothing
        Me.VerticalLine12.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        ' 
        ' VerticalLine13
        ' 
        Me.VerticalLine13 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.1, 1.55, 0.01, 0.2)
        Me.VerticalLine13.Color = System.Drawing.Color.Black
        Me.VerticalLine13.Guid = "e35b2762446f42ecbbadfb5e4e565458"
        Me.VerticalLine13.Name = "VerticalLine13"
        Me.VerticalLine13.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine13.Interaction = Nothing
        Me.VerticalLine13.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        ' 
        ' VerticalLine8
        ' 
        Me.VerticalLine8 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.5, 1.55, 0.01, 0.2)
        Me.VerticalLine8.Color = System.Drawing.Color.Black
        Me.VerticalLine8.Guid = "81ba243dba8d45d69ce04d087217c47c"
        Me.VerticalLine8.Name = "VerticalLine8"
        Me.VerticalLine8.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine8.Interaction = Nothing
        Me.VerticalLine8.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        ' 
        ' VerticalLinePrimitive1
        ' 
        Me.VerticalLinePrimitive1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.4, 1.55, 0.01, 0.2)
        Me.VerticalLinePrimitive1.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive1.Guid = "9617b8c7051c42d983054ce348b5c253"
        Me.VerticalLinePrimitive1.Name = "VerticalLinePrimitive1"
        Me.VerticalLinePrimitive1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive1.Interaction = Nothing
        Me.VerticalLinePrimitive1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.Page1.ExcelSheetValue = Nothing
        Me.Page1.Interaction = Nothing
        Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(0.01, 0.39, 0.09, 0.39)
        ' 
        ' Page1_Watermark
        ' 
        Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark()
        Me.Page1_Watermark.ShowBehind = True
        Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 50.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0)
        Me.Page1_Watermark.Image = Nothing
        Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(255, 255, 192, 192))
        ' 
        ' Lista_stoc_PrinterSettings
        ' 
        Me.Lista_stoc_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings()
        Me.PrinterSettings = Me.Lista_stoc_PrinterSettings
        Me.Page1.Report = Me
        Me.Page1.Watermark = Me.Page1_Watermark
        Me.ReportTitle1.Page = Me.Page1
        Me.ReportTitle1.Parent = Me.Page1
        Me.Text7.Page = Me.Page1
        Me.Text7.Parent = Me.ReportTitle1
        Me.Text46.Page = Me.Page1
        Me.Text46.Parent = Me.ReportTitle1
        Me.Text47.Page = Me.Page1
        Me.Text47.Parent = Me.ReportTitle1
        Me.PageFooter1.Page = Me.Page1
        Me.PageFooter1.Parent = Me.Page1
        Me.Text44.Page = Me.Page1
        Me.Text44.Parent = Me.PageFooter1
        Me.Text45.Page = Me.Page1
        Me.Text45.Parent = Me.PageFooter1
        Me.PageHeader1.Page = Me.Page1
        Me.PageHeader1.Parent = Me.Page1
        Me.Text3.Page = Me.Page1
        Me.Text3.Parent = Me.PageHeader1
        Me.Text4.Page = Me.Page1
        Me.Text4.Parent = Me.PageHeader1
        Me.Text5.Page = Me.Page1
        Me.Text5.Parent = Me.PageHeader1
        Me.Text18.Page = Me.Page1
        Me.Text18.Parent = Me.PageHeader1
        Me.Text20.Page = Me.Page1
        Me.Text20.Parent = Me.PageHeader1
        Me.Text25.Page = Me.Page1
        Me.Text25.Parent = Me.PageHeader1
        Me.Text29.Page = Me.Page1
        Me.Text29.Parent = Me.PageHeader1
        Me.Text37.Page = Me.Page1
        Me.Text37.Parent = Me.PageHeader1
        Me.Text38.Page = Me.Page1
        Me.Text38.Parent = Me.PageHeader1
        Me.Text22.Page = Me.Page1
        Me.Text22.Parent = Me.PageHeader1
        Me.Text23.Page = Me.Page1
        Me.Text23.Parent = Me.PageHeader1
        Me.Text26.Page = Me.Page1
        Me.Text26.Parent = Me.PageHeader1
        Me.Text28.Page = Me.Page1
        Me.Text28.Parent = Me.PageHeader1
        Me.Text30.Page = Me.Page1
        Me.Text30.Parent = Me.PageHeader1
        Me.Text32.Page = Me.Page1
        Me.Text32.Parent = Me.PageHeader1
        Me.Text21.Page = Me.Page1
        Me.Text21.Parent = Me.PageHeader1
        Me.Text35.Page = Me.Page1
        Me.Text35.Parent = Me.PageHeader1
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
        Me.StartPointPrimitive8.Page = Me.Page1
        Me.StartPointPrimitive8.Parent = Me.PageHeader1
        Me.EndPointPrimitive8.Page = Me.Page1
        Me.EndPointPrimitive8.Parent = Me.PageHeader1
        Me.StartPointPrimitive9.Page = Me.Page1
        Me.StartPointPrimitive9.Parent = Me.PageHeader1
        Me.EndPointPrimitive9.Page = Me.Page1
        Me.EndPointPrimitive9.Parent = Me.PageHeader1
        Me.StartPointPrimitive11.Page = Me.Page1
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
        Me.StartPointPrimitive7.Page = Me.Page1
        Me.StartPointPrimitive7.Parent = Me.PageHeader1
        Me.EndPointPrimitive7.Page = Me.Page1
        Me.EndPointPrimitive7.Parent = Me.PageHeader1
        Me.Text6.Page = Me.Page1
        Me.Text6.Parent = Me.Page1
        Me.GroupHeaderBand1.Page = Me.Page1
        Me.GroupHeaderBand1.Parent = Me.Page1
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
        Me.Text41.Page = Me.Page1
        Me.Text41.Parent = Me.Data1
        Me.Text84.Page = Me.Page1
        Me.Text84.Parent = Me.Data1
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
        Me.Text24.Page = Me.Page1
        Me.Text24.Parent = Me.GroupFooter1
        Me.Text43.Page = Me.Page1
        Me.Text43.Parent = Me.GroupFooter1
        Me.Text81.Page = Me.Page1
        Me.Text81.Parent = Me.GroupFooter1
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
        Me.Text33.Page = Me.Page1
        Me.Text33.Parent = Me.GroupFooter2
        Me.Text61.Page = Me.Page1
        Me.Text61.Parent = Me.GroupFooter2
        Me.Text82.Page = Me.Page1
        Me.Text82.Parent = Me.GroupFooter2
        Me.GroupFooterBand1.Page = Me.Page1
        Me.GroupFooterBand1.Parent = Me.Page1
        Me.Text52.Page = Me.Page1
        Me.Text52.Parent = Me.GroupFooterBand1
        Me.Text53.Page = Me.Page1
        Me.Text53.Parent = Me.GroupFooterBand1
        Me.Text54.Page = Me.Page1
        Me.Text54.Parent = Me.GroupFooterBand1
        Me.Text34.Page = Me.Page1
        Me.Text34.Parent = Me.GroupFooterBand1
        Me.Text62.Page = Me.Page1
        Me.Text62.Parent = Me.GroupFooterBand1
        Me.Text83.Page = Me.Page1
        Me.Text83.Parent = Me.GroupFooterBand1
        Me.GroupHeaderBand2.Page = Me.Page1
        Me.GroupHeaderBand2.Parent = Me.Page1
        Me.Text63.Page = Me.Page1
        Me.Text63.Parent = Me.GroupHeaderBand2
        Me.Text64.Page = Me.Page1
        Me.Text64.Parent = Me.GroupHeaderBand2
        Me.Text65.Page = Me.Page1
        Me.Text65.Parent = Me.GroupHeaderBand2
        Me.Text69.Page = Me.Page1
        Me.Text69.Parent = Me.GroupHeaderBand2
        Me.HorizontalLinePrimitive1.Page = Me.Page1
        Me.HorizontalLinePrimitive1.Parent = Me.GroupHeaderBand2
        Me.HorizontalLinePrimitive2.Page = Me.Page1
        Me.HorizontalLinePrimitive2.Parent = Me.GroupHeaderBand2
        Me.GroupHeaderBand3.Page = Me.Page1
        Me.GroupHeaderBand3.Parent = Me.Page1
        Me.DataBand1.Page = Me.Page1
        Me.DataBand1.Parent = Me.Page1
        Me.Text70.Page = Me.Page1
        Me.Text70.Parent = Me.DataBand1
        Me.Text66.Page = Me.Page1
        Me.Text66.Parent = Me.DataBand1
        Me.Text67.Page = Me.Page1
        Me.Text67.Parent = Me.DataBand1
        Me.Text68.Page = Me.Page1
        Me.Text68.Parent = Me.DataBand1
        Me.GroupFooterBand3.Page = Me.Page1
        Me.GroupFooterBand3.Parent = Me.Page1
        Me.Panel1.Page = Me.Page1
        Me.Panel1.Parent = Me.GroupFooterBand3
        Me.Text75.Page = Me.Page1
        Me.Text75.Parent = Me.Panel1
        Me.Text73.Page = Me.Page1
        Me.Text73.Parent = Me.Panel1
        Me.Text71.Page = Me.Page1
        Me.Text71.Parent = Me.Panel1
        Me.Text72.Page = Me.Page1
        Me.Text72.Parent = Me.Panel1
        Me.GroupHeaderBand4.Page = Me.Page1
        Me.GroupHeaderBand4.Parent = Me.Page1
        Me.HorizontalLinePrimitive4.Page = Me.Page1
        Me.HorizontalLinePrimitive4.Parent = Me.GroupHeaderBand4
        Me.DataBand2.Page = Me.Page1
        Me.DataBand2.Parent = Me.Page1
        Me.Text78.Page = Me.Page1
        Me.Text78.Parent = Me.DataBand2
        Me.Text79.Page = Me.Page1
        Me.Text79.Parent = Me.DataBand2
        Me.Text80.Page = Me.Page1
        Me.Text80.Parent = Me.DataBand2
        Me.GroupFooterBand4.Page = Me.Page1
        Me.GroupFooterBand4.Parent = Me.Page1
        Me.Panel2.Page = Me.Page1
        Me.Panel2.Parent = Me.GroupFooterBand4
        Me.Text74.Page = Me.Page1
        Me.Text74.Parent = Me.Panel2
        Me.Text76.Page = Me.Page1
        Me.Text76.Parent = Me.Panel2
        Me.Text77.Page = Me.Page1
        Me.Text77.Parent = Me.Panel2
        Me.HorizontalLinePrimitive3.Page = Me.Page1
        Me.HorizontalLinePrimitive3.Parent = Me.Panel2
        Me.ReportSummary1.Page = Me.Page1
        Me.ReportSummary1.Parent = Me.Page1
        Me.Text56.Page = Me.Page1
        Me.Text56.Parent = Me.ReportSummary1
        Me.Text55.Page = Me.Page1
        Me.Text55.Parent = Me.ReportSummary1
        Me.Text57.Page = Me.Page1
        Me.Text57.Parent = Me.ReportSummary1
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
        AddHandler Me.GroupHeader1.BeginRender, New System.EventHandler(AddressOf Me.GroupHeader1__BeginRender)
        AddHandler Me.GroupHeader1.EndRender, New System.EventHandler(AddressOf Me.GroupHeader1__EndRender)
        AddHandler Me.GroupHeader2.BeginRender, New System.EventHandler(AddressOf Me.GroupHeader2__BeginRender)
        AddHandler Me.GroupHeader2.EndRender, New System.EventHandler(AddressOf Me.GroupHeader2__EndRender)
        AddHandler Me.GroupHeaderBand1.BeginRender, New System.EventHandler(AddressOf Me.GroupHeaderBand1__BeginRender)
        AddHandler Me.GroupHeaderBand1.EndRender, New System.EventHandler(AddressOf Me.GroupHeaderBand1__EndRender)
        AddHandler Me.GroupHeaderBand3.BeginRender, New System.EventHandler(AddressOf Me.GroupHeaderBand3__BeginRender)
        AddHandler Me.GroupHeaderBand3.EndRender, New System.EventHandler(AddressOf Me.GroupHeaderBand3__EndRender)
        AddHandler Me.GroupHeaderBand4.BeginRender, New System.EventHandler(AddressOf Me.GroupHeaderBand4__BeginRender)
        AddHandler Me.GroupHeaderBand4.EndRender, New System.EventHandler(AddressOf Me.GroupHeaderBand4__EndRender)
        AddHandler Me.Data1.Rendering, New System.EventHandler(AddressOf Me.Data1__Rendering)
        AddHandler Me.Data1.GetFilter, New Stimulsoft.Report.Events.StiFilterEventHandler(AddressOf Me.Data1__GetFilter)
        AddHandler Me.DataBand1.Rendering, New System.EventHandler(AddressOf Me.DataBand1__Rendering)
        AddHandler Me.DataBand2.Rendering, New System.EventHandler(AddressOf Me.DataBand2__Rendering)

        AddHandler Me.EndRender, New System.EventHandler(AddressOf Me.Lista_stocWordsToEnd__EndRender)

        Me.AggregateFunctions = New Object(18) {Me.Text48_Sum, Me.Text49_Sum, Me.Text24_Sum, Me.Text43_Sum, Me.Text81_Sum, Me.Text50_Sum, Me.Text51_Sum, Me.Text33_Sum, Me.Text61_Sum, Me.Text82_Sum, Me.Text52_Sum, Me.Text53_Sum, Me.Text34_Sum, Me.Text62_Sum, _
        Me.Text83_Sum, Me.Text75_Sum, Me.Text73_Sum, Me.Text74_Sum, Me.Text76_Sum}
        Me.ReportTitle1.Components.Clear()
        Me.ReportTitle1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text7, Me.Text46, Me.Text47})
        Me.PageFooter1.Components.Clear()
        Me.PageFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text44, Me.Text45})
        Me.PageHeader1.Components.Clear()
        Me.PageHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text3, Me.Text4, Me.Text5, Me.Text18, Me.Text20, Me.Text25, Me.Text29, Me.Text37, _
        Me.Text38, Me.Text22, Me.Text23, Me.Text26, Me.Text28, Me.Text30, Me.Text32, Me.Text21, _
        Me.Text35, Me.EndPointPrimitive1, Me.StartPointPrimitive2, Me.EndPointPrimitive2, Me.StartPointPrimitive3, Me.EndPointPrimitive3, Me.StartPointPrimitive4, Me.EndPointPrimitive4, _
        Me.StartPointPrimitive5, Me.EndPointPrimitive5, Me.StartPointPrimitive6, Me.EndPointPrimitive6, Me.StartPointPrimitive8, Me.EndPointPrimitive8, Me.StartPointPrimitive9, Me.EndPointPrimitive9, _
        Me.StartPointPrimitive11, Me.EndPointPrimitive11, Me.StartPointPrimitive1, Me.HorizontalLine4, Me.StartPointPrimitive13, Me.EndPointPrimitive13, Me.StartPointPrimitive14, Me.EndPointPrimitive14, _
        Me.StartPointPrimitive10, Me.EndPointPrimitive10, Me.StartPointPrimitive7, Me.EndPointPrimitive7})
        Me.GroupHeader2.Components.Clear()
        Me.GroupHeader2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text14, Me.Text15, Me.Text58})
        Me.GroupHeader1.Components.Clear()
        Me.GroupHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text10, Me.Text11})
        Me.Data1.Components.Clear()
        Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text2, Me.Text8, Me.Text1, Me.Text9, Me.Text19, Me.Text27, Me.Text39, Me.Text40, _
        Me.Text42, Me.Text36, Me.Text31, Me.Text60, Me.Text41, Me.Text84})
        Me.GroupFooter1.Components.Clear()
        Me.GroupFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text12, Me.Text13, Me.Text48, Me.Text49, Me.Text24, Me.Text43, Me.Text81})
        Me.GroupFooter2.Components.Clear()
        Me.GroupFooter2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text16, Me.Text17, Me.Text50, Me.Text51, Me.Text59, Me.Text33, Me.Text61, Me.Text82})
        Me.GroupFooterBand1.Components.Clear()
        Me.GroupFooterBand1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text52, Me.Text53, Me.Text54, Me.Text34, Me.Text62, Me.Text83})
        Me.GroupHeaderBand2.Components.Clear()
        Me.GroupHeaderBand2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text63, Me.Text64, Me.Text65, Me.Text69, Me.HorizontalLinePrimitive1, Me.HorizontalLinePrimitive2})
        Me.DataBand1.Components.Clear()
        Me.DataBand1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text70, Me.Text66, Me.Text67, Me.Text68})
        Me.Panel1.Components.Clear()
        Me.Panel1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text75, Me.Text73, Me.Text71, Me.Text72})
        Me.GroupFooterBand3.Components.Clear()
        Me.GroupFooterBand3.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Panel1})
        Me.GroupHeaderBand4.Components.Clear()
        Me.GroupHeaderBand4.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.HorizontalLinePrimitive4})
        Me.DataBand2.Components.Clear()
        Me.DataBand2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text78, Me.Text79, Me.Text80})
        Me.Panel2.Components.Clear()
        Me.Panel2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text74, Me.Text76, Me.Text77, Me.HorizontalLinePrimitive3})
        Me.GroupFooterBand4.Components.Clear()
        Me.GroupFooterBand4.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Panel2})
        Me.ReportSummary1.Components.Clear()
        Me.ReportSummary1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text56, Me.Text55, Me.Text57, Me.HorizontalLine1, Me.HorizontalLine2, Me.HorizontalLine3})
        Me.Page1.Components.Clear()
        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.ReportTitle1, Me.PageFooter1, Me.PageHeader1, Me.Text6, Me.GroupHeaderBand1, Me.GroupHeader2, Me.GroupHeader1, Me.Data1, Me.GroupFooter1, Me.GroupFooter2, Me.GroupFooterBand1, Me.GroupHeaderBand2, Me.GroupHeaderBand3, Me.DataBand1, Me.GroupFooterBand3, Me.GroupHeaderBand4, Me.DataBand2, Me.GroupFooterBand4, Me.ReportSummary1, Me.Rectangle1, _
        Me.VerticalLine1, Me.VerticalLine2, Me.VerticalLine3, Me.VerticalLine4, Me.VerticalLine5, Me.VerticalLine7, Me.VerticalLine9, Me.VerticalLine10, Me.VerticalLine12, Me.VerticalLine13, Me.VerticalLine8, Me.VerticalLinePrimitive1})
        Me.Pages.Clear()
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
        Me.stoc.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("CANT", "CANT", "CANT", GetType(System.Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("DENUMIRE", "DENUMIRE", "DENUMIRE", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_PROD", "ID_PROD", "ID_PROD", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CONT_PROD", "CONT_PROD", "CONT_PROD", GetType(System.String)), _
        New Stimulsoft.Report.Dictionary.StiDataColumn("DEN_GEST", "DEN_GEST", "DEN_GEST", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("UM", "UM", "UM", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("INTRARE", "INTRARE", "INTRARE", GetType(System.Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("IESIRE", "IESIRE", "IESIRE", GetType(System.Decimal)), _
        New Stimulsoft.Report.Dictionary.StiDataColumn("PRET_I", "PRET_I", "PRET_I", GetType(System.Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PRET_EA", "PRET_EA", "PRET_EA", GetType(System.Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_GEST", "ID_GEST", "ID_GEST", GetType(System.Int32)), New Stimulsoft.Report.Dictionary.StiDataColumn("ALES", "ALES", "ALES", GetType(System.Int32)), _
        New Stimulsoft.Report.Dictionary.StiDataColumn("COD_REPER", "COD_REPER", "COD_REPER", GetType(System.String))})
        Me.DataSources.Add(Me.stoc)
        Me.wtrec.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("ID_GEST", "ID_GEST", "ID_GEST", GetType(System.Int64)), New Stimulsoft.Report.Dictionary.StiDataColumn("TIP_DOC", "TIP_DOC", "TIP_DOC", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("VALI", "VALI", "VALI", GetType(System.Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("VALE", "VALE", "VALE", GetType(System.Decimal))})
        Me.DataSources.Add(Me.wtrec)
        Me.wtrec1.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("TIP_DOC", "TIP_DOC", "TIP_DOC", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("VALI", "VALI", "VALI", GetType(System.Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("VALE", "VALE", "VALE", GetType(System.Decimal))})
        Me.DataSources.Add(Me.wtrec1)
    End Sub
End Class
