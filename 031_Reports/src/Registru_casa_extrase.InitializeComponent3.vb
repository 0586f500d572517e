Option Strict Off
Option Explicit On

Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Dictionary
Imports Stimulsoft.Report.Engine

Partial Public Class Registru_casa_extrase
    Inherits Stimulsoft.Report.StiReport

#Region " StiReport Designer generated code - do not modify"
    Public Sub InitializeComponent3()
        '
        'VerticalLine1
        '
        Me.VerticalLine1.Guid = "9ad7b0c530a14cd4ab1d901613de055c"
        Me.VerticalLine1.Name = "VerticalLine1"
        Me.VerticalLine1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine1.Interaction = Nothing
        Me.VerticalLine1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine2
        '
        Me.VerticalLine2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.4, 1.6, 0.01, 0.2)
        Me.VerticalLine2.Color = System.Drawing.Color.Black
        Me.VerticalLine2.Guid = "d0f5fe948e5a4ad7913423a858a6fe8e"
        Me.VerticalLine2.Name = "VerticalLine2"
        Me.VerticalLine2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine2.Interaction = Nothing
        Me.VerticalLine2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine4
        '
        Me.VerticalLine4 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1, 1.6, 0.01, 0.2)
        Me.VerticalLine4.Color = System.Drawing.Color.Black
        Me.VerticalLine4.Guid = "500cb1f077314037a08cd177225ce097"
        Me.VerticalLine4.Name = "VerticalLine4"
        Me.VerticalLine4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine4.Interaction = Nothing
        Me.VerticalLine4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine6
        '
        Me.VerticalLine6 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.72, 1.6, 0.01, 0.2)
        Me.VerticalLine6.Color = System.Drawing.Color.Black
        Me.VerticalLine6.Guid = "d85e09df1f2e471b864013b2753c22d5"
        Me.VerticalLine6.Name = "VerticalLine6"
        Me.VerticalLine6.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine6.Interaction = Nothing
        Me.VerticalLine6.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine8
        '
        Me.VerticalLine8 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.08, 1.6, 0.01, 0.2)
        Me.VerticalLine8.Color = System.Drawing.Color.Black
        Me.VerticalLine8.Guid = "9076d1bb18624ae0bab022e65d474e61"
        Me.VerticalLine8.Name = "VerticalLine8"
        Me.VerticalLine8.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine8.Interaction = Nothing
        Me.VerticalLine8.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine9
        '
        Me.VerticalLine9 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.8, 1.6, 0.01, 0.2)
        Me.VerticalLine9.Color = System.Drawing.Color.Black
        Me.VerticalLine9.Guid = "8470b9cc6b2e4a7181cde62cdc07d135"
        Me.VerticalLine9.Name = "VerticalLine9"
        Me.VerticalLine9.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine9.Interaction = Nothing
        Me.VerticalLine9.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine11
        '
        Me.VerticalLine11 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.6, 1.6, 0.01, 0.2)
        Me.VerticalLine11.Color = System.Drawing.Color.Black
        Me.VerticalLine11.Guid = "02b2c1b9944e4a7fbad6748c3437a156"
        Me.VerticalLine11.Name = "VerticalLine11"
        Me.VerticalLine11.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine11.Interaction = Nothing
        Me.VerticalLine11.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine12
        '
        Me.VerticalLine12 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.38, 1.6, 0.01, 0.2)
        Me.VerticalLine12.Color = System.Drawing.Color.Black
        Me.VerticalLine12.Guid = "6b5c3fc52e8c4fcabd45928a921fb93a"
        Me.VerticalLine12.Name = "VerticalLine12"
        Me.VerticalLine12.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine12.Interaction = Nothing
        Me.VerticalLine12.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine3
        '
        Me.VerticalLine3 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.06, 1.6, 0.01, 0.2)
        Me.VerticalLine3.Color = System.Drawing.Color.Black
        Me.VerticalLine3.Guid = "e8fd3f8fafc646b3922b5243444ce48e"
        Me.VerticalLine3.Name = "VerticalLine3"
        Me.VerticalLine3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine3.Interaction = Nothing
        Me.VerticalLine3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine5
        '
        Me.VerticalLine5 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.59, 1.6, 0.01, 0.2)
        Me.VerticalLine5.Color = System.Drawing.Color.Black
        Me.VerticalLine5.Guid = "dc1fd94b89a6408090549f9123bf362a"
        Me.VerticalLine5.Name = "VerticalLine5"
        Me.VerticalLine5.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine5.Interaction = Nothing
        Me.VerticalLine5.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine7
        '
        Me.VerticalLine7 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 3.76, 0.01, 0.2)
        Me.VerticalLine7.Color = System.Drawing.Color.Black
        Me.VerticalLine7.Guid = "8ba1d2de35204f4db58d941cc4964c9e"
        Me.VerticalLine7.Name = "VerticalLine7"
        Me.VerticalLine7.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine7.Interaction = Nothing
        Me.VerticalLine7.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine10
        '
        Me.VerticalLine10 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.4, 3.76, 0.01, 0.2)
        Me.VerticalLine10.Color = System.Drawing.Color.Black
        Me.VerticalLine10.Guid = "e1236bce46b44b78921d12f14c331c25"
        Me.VerticalLine10.Name = "VerticalLine10"
        Me.VerticalLine10.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine10.Interaction = Nothing
        Me.VerticalLine10.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine13
        '
        Me.VerticalLine13 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.98, 3.76, 0.01, 0.2)
        Me.VerticalLine13.Color = System.Drawing.Color.Black
        Me.VerticalLine13.Guid = "96b8f09e6d45473e80ca732ee7caae7d"
        Me.VerticalLine13.Name = "VerticalLine13"
        Me.VerticalLine13.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine13.Interaction = Nothing
        Me.VerticalLine13.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine14
        '
        Me.VerticalLine14 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.72, 3.76, 0.01, 0.2)
        Me.VerticalLine14.Color = System.Drawing.Color.Black
        Me.VerticalLine14.Guid = "425db6287bd0492baced51bc331b883d"
        Me.VerticalLine14.Name = "VerticalLine14"
        Me.VerticalLine14.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine14.Interaction = Nothing
        Me.VerticalLine14.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine15
        '
        Me.VerticalLine15 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.08, 3.76, 0.01, 0.2)
        Me.VerticalLine15.Color = System.Drawing.Color.Black
        Me.VerticalLine15.Guid = "673800987fc5451e996b3560f4bba2a8"
        Me.VerticalLine15.Name = "VerticalLine15"
        Me.VerticalLine15.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine15.Interaction = Nothing
        Me.VerticalLine15.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine16
        '
        Me.VerticalLine16 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.8, 3.76, 0.01, 0.2)
        Me.VerticalLine16.Color = System.Drawing.Color.Black
        Me.VerticalLine16.Guid = "b046d5fff6fd48c5b38baba36c66c103"
        Me.VerticalLine16.Name = "VerticalLine16"
        Me.VerticalLine16.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine16.Interaction = Nothing
        Me.VerticalLine16.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine17
        '
        Me.VerticalLine17 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.62, 3.76, 0.01, 0.2)
        Me.VerticalLine17.Color = System.Drawing.Color.Black
        Me.VerticalLine17.Guid = "640d3501807240eca849dc3158faa806"
        Me.VerticalLine17.Name = "VerticalLine17"
        Me.VerticalLine17.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine17.Interaction = Nothing
        Me.VerticalLine17.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine18
        '
        Me.VerticalLine18 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.36, 3.76, 0.01, 0.2)
        Me.VerticalLine18.Color = System.Drawing.Color.Black
        Me.VerticalLine18.Guid = "92a86eaf93fb4ebaa4a0faffb3a1a9a1"
        Me.VerticalLine18.Name = "VerticalLine18"
        Me.VerticalLine18.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine18.Interaction = Nothing
        Me.VerticalLine18.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine19
        '
        Me.VerticalLine19 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.08, 3.76, 0.01, 0.2)
        Me.VerticalLine19.Color = System.Drawing.Color.Black
        Me.VerticalLine19.Guid = "bd43af0cfc854afcb1859927e29dc175"
        Me.VerticalLine19.Name = "VerticalLine19"
        Me.VerticalLine19.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine19.Interaction = Nothing
        Me.VerticalLine19.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine20
        '
        Me.VerticalLine20 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.59, 3.76, 0.01, 0.2)
        Me.VerticalLine20.Color = System.Drawing.Color.Black
        Me.VerticalLine20.Guid = "3e96b62cb7b64547bfb669f26e5d4d68"
        Me.VerticalLine20.Name = "VerticalLine20"
        Me.VerticalLine20.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine20.Interaction = Nothing
        Me.VerticalLine20.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'Page1
        '
        Me.Page1.ExcelSheetValue = Nothing
        Me.Page1.Interaction = Nothing
        Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(0.1, 0.4, 0.17, 0.1)
        '
        'Page1.Watermark
        '
        Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark
        Me.Page1_Watermark.ShowBehind = True
        Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 50.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Page1_Watermark.Image = Nothing
        Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(255, 255, 192, 192))
        '
        'StiReport
        '
        Registru_casa_extrase_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings
        AddHandler EndRender, AddressOf Me.Registru_casa_extrase_EndRender
        Me.PrinterSettings = Registru_casa_extrase_PrinterSettings
        Me.Page1.Report = Me
        Me.Page1.Watermark = Me.Page1_Watermark
        Me.ReportTitle1.Page = Me.Page1
        Me.ReportTitle1.Parent = Me.Page1
        Me.Text2.Page = Me.Page1
        Me.Text2.Parent = Me.ReportTitle1
        Me.Text46.Page = Me.Page1
        Me.Text46.Parent = Me.ReportTitle1
        Me.Text27.Page = Me.Page1
        Me.Text27.Parent = Me.ReportTitle1
        Me.Text47.Page = Me.Page1
        Me.Text47.Parent = Me.ReportTitle1
        Me.Text35.Page = Me.Page1
        Me.Text35.Parent = Me.ReportTitle1
        Me.Text30.Page = Me.Page1
        Me.Text30.Parent = Me.ReportTitle1
        Me.Text69.Page = Me.Page1
        Me.Text69.Parent = Me.ReportTitle1
        Me.Text131.Page = Me.Page1
        Me.Text131.Parent = Me.ReportTitle1
        Me.Text132.Page = Me.Page1
        Me.Text132.Parent = Me.ReportTitle1
        Me.PageFooter1.Page = Me.Page1
        Me.PageFooter1.Parent = Me.Page1
        Me.Text50.Page = Me.Page1
        Me.Text50.Parent = Me.PageFooter1
        Me.Text51.Page = Me.Page1
        Me.Text51.Parent = Me.PageFooter1
        Me.PageHeader1.Page = Me.Page1
        Me.PageHeader1.Parent = Me.Page1
        Me.Text3.Page = Me.Page1
        Me.Text3.Parent = Me.PageHeader1
        Me.Text4.Page = Me.Page1
        Me.Text4.Parent = Me.PageHeader1
        Me.Text5.Page = Me.Page1
        Me.Text5.Parent = Me.PageHeader1
        Me.Text6.Page = Me.Page1
        Me.Text6.Parent = Me.PageHeader1
        Me.Text7.Page = Me.Page1
        Me.Text7.Parent = Me.PageHeader1
        Me.Text8.Page = Me.Page1
        Me.Text8.Parent = Me.PageHeader1
        Me.Text9.Page = Me.Page1
        Me.Text9.Parent = Me.PageHeader1
        Me.Text10.Page = Me.Page1
        Me.Text10.Parent = Me.PageHeader1
        Me.Text11.Page = Me.Page1
        Me.Text11.Parent = Me.PageHeader1
        Me.HorizontalLine1.Page = Me.Page1
        Me.HorizontalLine1.Parent = Me.PageHeader1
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
        Me.StartPointPrimitive9.Page = Me.Page1
        Me.StartPointPrimitive9.Parent = Me.PageHeader1
        Me.EndPointPrimitive9.Page = Me.Page1
        Me.EndPointPrimitive9.Parent = Me.PageHeader1
        Me.HorizontalLine2.Page = Me.Page1
        Me.HorizontalLine2.Parent = Me.PageHeader1
        Me.StartPointPrimitive10.Page = Me.Page1
        Me.StartPointPrimitive10.Parent = Me.PageHeader1
        Me.EndPointPrimitive10.Page = Me.Page1
        Me.EndPointPrimitive10.Parent = Me.PageHeader1
        Me.PageHeader2.Page = Me.Page1
        Me.PageHeader2.Parent = Me.Page1
        Me.Panel2.Page = Me.Page1
        Me.Panel2.Parent = Me.PageHeader2
        Me.Text25.Page = Me.Page1
        Me.Text25.Parent = Me.Panel2
        Me.Text26.Page = Me.Page1
        Me.Text26.Parent = Me.Panel2
        Me.GroupHeader1.Page = Me.Page1
        Me.GroupHeader1.Parent = Me.Page1
        Me.Text37.Page = Me.Page1
        Me.Text37.Parent = Me.GroupHeader1
        Me.Text38.Page = Me.Page1
        Me.Text38.Parent = Me.GroupHeader1
        Me.Text39.Page = Me.Page1
        Me.Text39.Parent = Me.GroupHeader1
        Me.Text40.Page = Me.Page1
        Me.Text40.Parent = Me.GroupHeader1
        Me.Text41.Page = Me.Page1
        Me.Text41.Parent = Me.GroupHeader1
        Me.Text42.Page = Me.Page1
        Me.Text42.Parent = Me.GroupHeader1
        Me.Text43.Page = Me.Page1
        Me.Text43.Parent = Me.GroupHeader1
        Me.Text44.Page = Me.Page1
        Me.Text44.Parent = Me.GroupHeader1
        Me.Text45.Page = Me.Page1
        Me.Text45.Parent = Me.GroupHeader1
        Me.Text48.Page = Me.Page1
        Me.Text48.Parent = Me.GroupHeader1
        Me.Text49.Page = Me.Page1
        Me.Text49.Parent = Me.GroupHeader1
        Me.Text52.Page = Me.Page1
        Me.Text52.Parent = Me.GroupHeader1
        Me.Text53.Page = Me.Page1
        Me.Text53.Parent = Me.GroupHeader1
        Me.Text54.Page = Me.Page1
        Me.Text54.Parent = Me.GroupHeader1
        Me.Text57.Page = Me.Page1
        Me.Text57.Parent = Me.GroupHeader1
        Me.Panel5.Page = Me.Page1
        Me.Panel5.Parent = Me.GroupHeader1
        Me.Text58.Page = Me.Page1
        Me.Text58.Parent = Me.Panel5
        Me.Text59.Page = Me.Page1
        Me.Text59.Parent = Me.Panel5
        Me.Text60.Page = Me.Page1
        Me.Text60.Parent = Me.GroupHeader1
        Me.HorizontalLine8.Page = Me.Page1
        Me.HorizontalLine8.Parent = Me.GroupHeader1
        Me.HorizontalLine9.Page = Me.Page1
        Me.HorizontalLine9.Parent = Me.GroupHeader1
        Me.StartPointPrimitive11.Page = Me.Page1
        Me.StartPointPrimitive11.Parent = Me.GroupHeader1
        Me.EndPointPrimitive11.Page = Me.Page1
        Me.EndPointPrimitive11.Parent = Me.GroupHeader1
        Me.EndPointPrimitive12.Page = Me.Page1
        Me.EndPointPrimitive12.Parent = Me.GroupHeader1
        Me.EndPointPrimitive13.Page = Me.Page1
        Me.EndPointPrimitive13.Parent = Me.GroupHeader1
        Me.EndPointPrimitive14.Page = Me.Page1
        Me.EndPointPrimitive14.Parent = Me.GroupHeader1
        Me.StartPointPrimitive15.Page = Me.Page1
        Me.StartPointPrimitive15.Parent = Me.GroupHeader1
        Me.EndPointPrimitive15.Page = Me.Page1
        Me.EndPointPrimitive15.Parent = Me.GroupHeader1
        Me.StartPointPrimitive16.Page = Me.Page1
        Me.StartPointPrimitive16.Parent = Me.GroupHeader1
        Me.EndPointPrimitive16.Page = Me.Page1
        Me.EndPointPrimitive16.Parent = Me.GroupHeader1
        Me.StartPointPrimitive17.Page = Me.Page1
        Me.StartPointPrimitive17.Parent = Me.GroupHeader1
        Me.EndPointPrimitive17.Page = Me.Page1
        Me.EndPointPrimitive17.Parent = Me.GroupHeader1
        Me.StartPointPrimitive18.Page = Me.Page1
        Me.StartPointPrimitive18.Parent = Me.GroupHeader1
        Me.EndPointPrimitive18.Page = Me.Page1
        Me.EndPointPrimitive18.Parent = Me.GroupHeader1
        Me.StartPointPrimitive19.Page = Me.Page1
        Me.StartPointPrimitive19.Parent = Me.GroupHeader1
        Me.EndPointPrimitive19.Page = Me.Page1
        Me.EndPointPrimitive19.Parent = Me.GroupHeader1
        Me.StartPointPrimitive12.Page = Me.Page1
        Me.StartPointPrimitive12.Parent = Me.GroupHeader1
        Me.StartPointPrimitive13.Page = Me.Page1
        Me.StartPointPrimitive13.Parent = Me.GroupHeader1
        Me.StartPointPrimitive14.Page = Me.Page1
        Me.StartPointPrimitive14.Parent = Me.GroupHeader1
        Me.StartPointPrimitive20.Page = Me.Page1
        Me.StartPointPrimitive20.Parent = Me.GroupHeader1
        Me.EndPointPrimitive20.Page = Me.Page1
        Me.EndPointPrimitive20.Parent = Me.GroupHeader1
        Me.GroupHeader2.Page = Me.Page1
        Me.GroupHeader2.Parent = Me.Page1
        Me.Data1.Page = Me.Page1
        Me.Data1.Parent = Me.Page1
        Me.Text1.Page = Me.Page1
        Me.Text1.Parent = Me.Data1
        Me.Text12.Page = Me.Page1
        Me.Text12.Parent = Me.Data1
        Me.Text13.Page = Me.Page1
        Me.Text13.Parent = Me.Data1
        Me.Text14.Page = Me.Page1
        Me.Text14.Parent = Me.Data1
        Me.Text15.Page = Me.Page1
        Me.Text15.Parent = Me.Data1
        Me.Text16.Page = Me.Page1
        Me.Text16.Parent = Me.Data1
        Me.Text17.Page = Me.Page1
        Me.Text17.Parent = Me.Data1
        Me.Text18.Page = Me.Page1
        Me.Text18.Parent = Me.Data1
        Me.Text19.Page = Me.Page1
        Me.Text19.Parent = Me.Data1
        Me.Text28.Page = Me.Page1
        Me.Text28.Parent = Me.Data1
        Me.GroupFooter2.Page = Me.Page1
        Me.GroupFooter2.Parent = Me.Page1
        Me.Panel3.Page = Me.Page1
        Me.Panel3.Parent = Me.GroupFooter2
        Me.Text29.Page = Me.Page1
        Me.Text29.Parent = Me.Panel3
        Me.Text33.Page = Me.Page1
        Me.Text33.Parent = Me.Panel3
        Me.Text34.Page = Me.Page1
        Me.Text34.Parent = Me.Panel3
        Me.Text36.Page = Me.Page1
        Me.Text36.Parent = Me.Panel3
        Me.HorizontalLine4.Page = Me.Page1
        Me.HorizontalLine4.Parent = Me.Panel3
        Me.HorizontalLine3.Page = Me.Page1
        Me.HorizontalLine3.Parent = Me.GroupFooter2
        Me.GroupFooter1.Page = Me.Page1
        Me.GroupFooter1.Parent = Me.Page1
        Me.Panel7.Page = Me.Page1
        Me.Panel7.Parent = Me.GroupFooter1
        Me.Text23.Page = Me.Page1
        Me.Text23.Parent = Me.Panel7
        Me.Text24.Page = Me.Page1
        Me.Text24.Parent = Me.Panel7
        Me.Panel1.Page = Me.Page1
        Me.Panel1.Parent = Me.GroupFooter1
        Me.Text20.Page = Me.Page1
        Me.Text20.Parent = Me.Panel1
        Me.Text21.Page = Me.Page1
        Me.Text21.Parent = Me.Panel1
        Me.Text22.Page = Me.Page1
        Me.Text22.Parent = Me.Panel1
        Me.Panel6.Page = Me.Page1
        Me.Panel6.Parent = Me.GroupFooter1
        Me.Text61.Page = Me.Page1
        Me.Text61.Parent = Me.Panel6
        Me.Text62.Page = Me.Page1
        Me.Text62.Parent = Me.Panel6
        Me.Text65.Page = Me.Page1
        Me.Text65.Parent = Me.Panel6
        Me.Text68.Page = Me.Page1
        Me.Text68.Parent = Me.Panel6
        Me.Text64.Page = Me.Page1
        Me.Text64.Parent = Me.Panel6
        Me.HorizontalLine11.Page = Me.Page1
        Me.HorizontalLine11.Parent = Me.Panel6
        Me.HorizontalLine12.Page = Me.Page1
        Me.HorizontalLine12.Parent = Me.Panel6
        Me.ReportSummary1.Page = Me.Page1
        Me.ReportSummary1.Parent = Me.Page1
        Me.Panel8.Page = Me.Page1
        Me.Panel8.Parent = Me.ReportSummary1
        Me.Text66.Page = Me.Page1
        Me.Text66.Parent = Me.Panel8
        Me.Panel4.Page = Me.Page1
        Me.Panel4.Parent = Me.ReportSummary1
        Me.Text31.Page = Me.Page1
        Me.Text31.Parent = Me.Panel4
        Me.Text32.Page = Me.Page1
        Me.Text32.Parent = Me.Panel4
        Me.Text67.Page = Me.Page1
        Me.Text67.Parent = Me.ReportSummary1
        Me.ReportSummary2.Page = Me.Page1
        Me.ReportSummary2.Parent = Me.Page1
        Me.Text56.Page = Me.Page1
        Me.Text56.Parent = Me.ReportSummary2
        Me.Text55.Page = Me.Page1
        Me.Text55.Parent = Me.ReportSummary2
        Me.Text154.Page = Me.Page1
        Me.Text154.Parent = Me.ReportSummary2
        Me.Text155.Page = Me.Page1
        Me.Text155.Parent = Me.ReportSummary2
        Me.Text63.Page = Me.Page1
        Me.Text63.Parent = Me.ReportSummary2
        Me.HorizontalLine6.Page = Me.Page1
        Me.HorizontalLine6.Parent = Me.ReportSummary2
        Me.HorizontalLine7.Page = Me.Page1
        Me.HorizontalLine7.Parent = Me.ReportSummary2
        Me.VerticalLine1.Page = Me.Page1
        Me.VerticalLine1.Parent = Me.Page1
        Me.VerticalLine2.Page = Me.Page1
        Me.VerticalLine2.Parent = Me.Page1
        Me.VerticalLine4.Page = Me.Page1
        Me.VerticalLine4.Parent = Me.Page1
        Me.VerticalLine6.Page = Me.Page1
        Me.VerticalLine6.Parent = Me.Page1
        Me.VerticalLine8.Page = Me.Page1
        Me.VerticalLine8.Parent = Me.Page1
        Me.VerticalLine9.Page = Me.Page1
        Me.VerticalLine9.Parent = Me.Page1
        Me.VerticalLine11.Page = Me.Page1
        Me.VerticalLine11.Parent = Me.Page1
        Me.VerticalLine12.Page = Me.Page1
        Me.VerticalLine12.Parent = Me.Page1
        Me.VerticalLine3.Page = Me.Page1
        Me.VerticalLine3.Parent = Me.Page1
        Me.VerticalLine5.Page = Me.Page1
        Me.VerticalLine5.Parent = Me.Page1
        Me.VerticalLine7.Page = Me.Page1
        Me.VerticalLine7.Parent = Me.Page1
        Me.VerticalLine10.Page = Me.Page1
        Me.VerticalLine10.Parent = Me.Page1
        Me.VerticalLine13.Page = Me.Page1
        Me.VerticalLine13.Parent = Me.Page1
        Me.VerticalLine14.Page = Me.Page1
        Me.VerticalLine14.Parent = Me.Page1
        Me.VerticalLine15.Page = Me.Page1
        Me.VerticalLine15.Parent = Me.Page1
        Me.VerticalLine16.Page = Me.Page1
        Me.VerticalLine16.Parent = Me.Page1
        Me.VerticalLine17.Page = Me.Page1
        Me.VerticalLine17.Parent = Me.Page1
        Me.VerticalLine18.Page = Me.Page1
        Me.VerticalLine18.Parent = Me.Page1
        Me.VerticalLine19.Page = Me.Page1
        Me.VerticalLine19.Parent = Me.Page1
        Me.VerticalLine20.Page = Me.Page1
        Me.VerticalLine20.Parent = Me.Page1
        '
        'Events
        '
        AddHandler GroupHeader2.BeginRender, AddressOf Me.GroupHeader2__BeginRender
        AddHandler GroupHeader2.EndRender, AddressOf Me.GroupHeader2__EndRender
        AddHandler GroupHeader2.Rendering, AddressOf Me.GroupHeader2__Rendering
        AddHandler EndRender, AddressOf Me.ProcessAtEnd__EndRender
        AddHandler EndRender, AddressOf Me.Registru_casa_extraseWordsToEnd__EndRender
        Me.AggregateFunctions = New Object() {Text34_Sum, Text36_Sum}
        '
        'ReportTitle1
        '
        Me.ReportTitle1.Components.Clear()
        Me.ReportTitle1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text2, Me.Text46, Me.Text27, Me.Text47, Me.Text35, Me.Text30, Me.Text69, Me.Text131, Me.Text132})
        '
        'PageFooter1
        '
        Me.PageFooter1.Components.Clear()
        Me.PageFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text50, Me.Text51})
        '
        'PageHeader1
        '
        Me.PageHeader1.Components.Clear()
        Me.PageHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text3, Me.Text4, Me.Text5, Me.Text6, Me.Text7, Me.Text8, Me.Text9, Me.Text10, Me.Text11, Me.HorizontalLine1, Me.StartPointPrimitive1, Me.EndPointPrimitive1, Me.StartPointPrimitive2, Me.EndPointPrimitive2, Me.StartPointPrimitive3, Me.EndPointPrimitive3, Me.StartPointPrimitive4, Me.EndPointPrimitive4, Me.StartPointPrimitive5, Me.EndPointPrimitive5, Me.StartPointPrimitive6, Me.EndPointPrimitive6, Me.StartPointPrimitive7, Me.EndPointPrimitive7, Me.StartPointPrimitive8, Me.EndPointPrimitive8, Me.StartPointPrimitive9, Me.EndPointPrimitive9, Me.HorizontalLine2, Me.StartPointPrimitive10, Me.EndPointPrimitive10})
        '
        'Panel2
        '
        Me.Panel2.Components.Clear()
        Me.Panel2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text25, Me.Text26})
        '
        'PageHeader2
        '
        Me.PageHeader2.Components.Clear()
        Me.PageHeader2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Panel2})
        '
        'Panel5
        '
        Me.Panel5.Components.Clear()
        Me.Panel5.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text58, Me.Text59})
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Components.Clear()
        Me.GroupHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text37, Me.Text38, Me.Text39, Me.Text40, Me.Text41, Me.Text42, Me.Text43, Me.Text44, Me.Text45, Me.Text48, Me.Text49, Me.Text52, Me.Text53, Me.Text54, Me.Text57, Me.Panel5, Me.Text60, Me.HorizontalLine8, Me.HorizontalLine9, Me.StartPointPrimitive11, Me.EndPointPrimitive11, Me.EndPointPrimitive12, Me.EndPointPrimitive13, Me.EndPointPrimitive14, Me.StartPointPrimitive15, Me.EndPointPrimitive15, Me.StartPointPrimitive16, Me.EndPointPrimitive16, Me.StartPointPrimitive17, Me.EndPointPrimitive17, Me.StartPointPrimitive18, Me.EndPointPrimitive18, Me.StartPointPrimitive19, Me.EndPointPrimitive19, Me.StartPointPrimitive12, Me.StartPointPrimitive13, Me.StartPointPrimitive14, Me.StartPointPrimitive20, Me.EndPointPrimitive20})
        '
        'Data1
        '
        Me.Data1.Components.Clear()
        Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text1, Me.Text12, Me.Text13, Me.Text14, Me.Text15, Me.Text16, Me.Text17, Me.Text18, Me.Text19, Me.Text28})
        '
        'Panel3
        '
        Me.Panel3.Components.Clear()
        Me.Panel3.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text29, Me.Text33, Me.Text34, Me.Text36, Me.HorizontalLine4})
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Components.Clear()
        Me.GroupFooter2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Panel3, Me.HorizontalLine3})
        '
        'Panel7
        '
        Me.Panel7.Components.Clear()
        Me.Panel7.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text23, Me.Text24})
        '
        'Panel1
        '
        Me.Panel1.Components.Clear()
        Me.Panel1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text20, Me.Text21, Me.Text22})
        '
        'Panel6
        '
        Me.Panel6.Components.Clear()
        Me.Panel6.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text61, Me.Text62, Me.Text65, Me.Text68, Me.Text64, Me.HorizontalLine11, Me.HorizontalLine12})
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Components.Clear()
        Me.GroupFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Panel7, Me.Panel1, Me.Panel6})
        '
        'Panel8
        '
        Me.Panel8.Components.Clear()
        Me.Panel8.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text66})
        '
        'Panel4
        '
        Me.Panel4.Components.Clear()
        Me.Panel4.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text31, Me.Text32})
        '
        'ReportSummary1
        '
        Me.ReportSummary1.Components.Clear()
        Me.ReportSummary1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Panel8, Me.Panel4, Me.Text67})
        '
        'ReportSummary2
        '
        Me.ReportSummary2.Components.Clear()
        Me.ReportSummary2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text56, Me.Text55, Me.Text154, Me.Text155, Me.Text63, Me.HorizontalLine6, Me.HorizontalLine7})
        '
        'Page1
        '
        Me.Page1.Components.Clear()
        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.ReportTitle1, Me.PageFooter1, Me.PageHeader1, Me.PageHeader2, Me.GroupHeader1, Me.GroupHeader2, Me.Data1, Me.GroupFooter2, Me.GroupFooter1, Me.ReportSummary1, Me.ReportSummary2, Me.VerticalLine1, Me.VerticalLine2, Me.VerticalLine4, Me.VerticalLine6, Me.VerticalLine8, Me.VerticalLine9, Me.VerticalLine11, Me.VerticalLine12, Me.VerticalLine3, Me.VerticalLine5, Me.VerticalLine7, Me.VerticalLine10, Me.VerticalLine13, Me.VerticalLine14, Me.VerticalLine15, Me.VerticalLine16, Me.VerticalLine17, Me.VerticalLine18, Me.VerticalLine19, Me.VerticalLine20})
        '
        'Report
        '
        Me.Pages.Clear()
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
        Me.wtbl.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("DATA", "DATA", "DATA", GetType(System.DateTime)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID", "ID", "ID", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("AN", "AN", "AN", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("LUNA", "LUNA", "LUNA", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("CONTB", "CONTB", "CONTB", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CONTC", "CONTC", "CONTC", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMA", "SUMA", "SUMA", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("TIP_SUMA", "TIP_SUMA", "TIP_SUMA", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("EXPLICATII", "EXPLICATII", "EXPLICATII", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("NR_ACT", "NR_ACT", "NR_ACT", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_FACT", "ID_FACT", "ID_FACT", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_DEFALC", "ID_DEFALC", "ID_DEFALC", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("CURS", "CURS", "CURS", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMA_VALUTA", "SUMA_VALUTA", "SUMA_VALUTA", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_CF", "ID_CF", "ID_CF", GetType(Long)), New Stimulsoft.Report.Dictionary.StiDataColumn("DEN_CF", "DEN_CF", "DEN_CF", GetType(String))})
        Me.DataSources.Add(Me.wtbl)
    End Sub
#End Region
End Class
