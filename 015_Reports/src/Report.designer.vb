Imports System
Imports System.Drawing
Imports System.Drawing.Printing
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Print
Imports Stimulsoft.Report.Components

Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport
    
    Public Sub InitializeComponent2()
        '
        'StartPointPrimitive17
        '
        Me.StartPointPrimitive17.Name = "StartPointPrimitive17"
        Me.StartPointPrimitive17.ReferenceToGuid = "e748864d946e45b68215849431712550"
        Me.StartPointPrimitive17.Interaction = Nothing
        '
        'StartPointPrimitive20
        '
        Me.StartPointPrimitive20 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.8, -0.58, 0, 0)
        Me.StartPointPrimitive20.Guid = "e020d30c34e844fea7a9d2650cdec312"
        Me.StartPointPrimitive20.Name = "StartPointPrimitive20"
        Me.StartPointPrimitive20.ReferenceToGuid = "3b4b112cc8dc4e11aefd3129f6500ead"
        Me.StartPointPrimitive20.Interaction = Nothing
        '
        'StartPointPrimitive21
        '
        Me.StartPointPrimitive21 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.5, -0.58, 0, 0)
        Me.StartPointPrimitive21.Guid = "412a0dba19144f09a9bac00dcf206099"
        Me.StartPointPrimitive21.Name = "StartPointPrimitive21"
        Me.StartPointPrimitive21.ReferenceToGuid = "03fe4267a048414ebbedf5b619a318cb"
        Me.StartPointPrimitive21.Interaction = Nothing
        '
        'StartPointPrimitive22
        '
        Me.StartPointPrimitive22 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.2, -0.58, 0, 0)
        Me.StartPointPrimitive22.Guid = "5e5a310b29194a97a1a2a7563442a5d9"
        Me.StartPointPrimitive22.Name = "StartPointPrimitive22"
        Me.StartPointPrimitive22.ReferenceToGuid = "bc5e3490e82a44298f55cdeb0fc1cbdc"
        Me.StartPointPrimitive22.Interaction = Nothing
        '
        'StartPointPrimitive23
        '
        Me.StartPointPrimitive23 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.6, -0.58, 0, 0)
        Me.StartPointPrimitive23.Guid = "fb1dafc2843e4d4fa7e86e69167d14f1"
        Me.StartPointPrimitive23.Name = "StartPointPrimitive23"
        Me.StartPointPrimitive23.ReferenceToGuid = "6c9d140590a14b05b7996e3326b24797"
        Me.StartPointPrimitive23.Interaction = Nothing
        '
        'StartPointPrimitive24
        '
        Me.StartPointPrimitive24 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.9, -0.58, 0, 0)
        Me.StartPointPrimitive24.Guid = "36f0e2d4137d42c5bca5e958af569baf"
        Me.StartPointPrimitive24.Name = "StartPointPrimitive24"
        Me.StartPointPrimitive24.ReferenceToGuid = "3cf2c1ddc5324c2087cbf96a98246562"
        Me.StartPointPrimitive24.Interaction = Nothing
        '
        'StartPointPrimitive25
        '
        Me.StartPointPrimitive25 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.6, -0.58, 0, 0)
        Me.StartPointPrimitive25.Guid = "5bfdf2a42a264e50b22342cade8ea69c"
        Me.StartPointPrimitive25.Name = "StartPointPrimitive25"
        Me.StartPointPrimitive25.ReferenceToGuid = "3b823008d36a4e048491e73a76024a8c"
        Me.StartPointPrimitive25.Interaction = Nothing
        '
        'StartPointPrimitive26
        '
        Me.StartPointPrimitive26 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.4, -0.58, 0, 0)
        Me.StartPointPrimitive26.Guid = "94da2660030f472a88420e805022bc37"
        Me.StartPointPrimitive26.Name = "StartPointPrimitive26"
        Me.StartPointPrimitive26.ReferenceToGuid = "bfbc6755fbcf49e385317a4dec6ba0ff"
        Me.StartPointPrimitive26.Interaction = Nothing
        '
        'EndPointPrimitive28
        '
        Me.EndPointPrimitive28 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.3, 0.9, 0, 0)
        Me.EndPointPrimitive28.Name = "EndPointPrimitive28"
        Me.EndPointPrimitive28.ReferenceToGuid = "e748864d946e45b68215849431712550"
        Me.EndPointPrimitive28.Guid = Nothing
        Me.EndPointPrimitive28.Interaction = Nothing
        '
        'VerticalLine16
        '
        Me.VerticalLine16 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 1.17, 0.01, 0.51)
        Me.VerticalLine16.Color = System.Drawing.Color.Black
        Me.VerticalLine16.Guid = "936ff0b0f0fd48858394f5f3534768f6"
        Me.VerticalLine16.Name = "VerticalLine16"
        Me.VerticalLine16.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine16.Interaction = Nothing
        Me.VerticalLine16.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine17
        '
        Me.VerticalLine17 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.41, 1.17, 0.01, 0.51)
        Me.VerticalLine17.Color = System.Drawing.Color.Black
        Me.VerticalLine17.Guid = "cc4ca444685646ef98c60651173e04e7"
        Me.VerticalLine17.Name = "VerticalLine17"
        Me.VerticalLine17.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine17.Interaction = Nothing
        Me.VerticalLine17.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine18
        '
        Me.VerticalLine18 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.7, 1.17, 0.01, 0.51)
        Me.VerticalLine18.Color = System.Drawing.Color.Black
        Me.VerticalLine18.Guid = "a8c2a081600142a6b941cd985bd47079"
        Me.VerticalLine18.Name = "VerticalLine18"
        Me.VerticalLine18.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine18.Interaction = Nothing
        Me.VerticalLine18.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine20
        '
        Me.VerticalLine20 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.42, 1.17, 0.01, 0.51)
        Me.VerticalLine20.Color = System.Drawing.Color.Black
        Me.VerticalLine20.Guid = "96940b659429438c8a5687269deec400"
        Me.VerticalLine20.Name = "VerticalLine20"
        Me.VerticalLine20.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine20.Interaction = Nothing
        Me.VerticalLine20.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine21
        '
        Me.VerticalLine21 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.59, 1.17, 0.01, 0.51)
        Me.VerticalLine21.Color = System.Drawing.Color.Black
        Me.VerticalLine21.Guid = "feaade9c41ef4f0d948a49f266b6a290"
        Me.VerticalLine21.Name = "VerticalLine21"
        Me.VerticalLine21.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine21.Interaction = Nothing
        Me.VerticalLine21.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine23
        '
        Me.VerticalLine23 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.94, 1.17, 0.01, 0.51)
        Me.VerticalLine23.Color = System.Drawing.Color.Black
        Me.VerticalLine23.Guid = "cc9c35e32dcf4486ab74e12a315044d7"
        Me.VerticalLine23.Name = "VerticalLine23"
        Me.VerticalLine23.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine23.Interaction = Nothing
        Me.VerticalLine23.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine25
        '
        Me.VerticalLine25 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.68, 1.17, 0.01, 0.51)
        Me.VerticalLine25.Color = System.Drawing.Color.Black
        Me.VerticalLine25.Guid = "39ce2992170943bba2db804dba20e593"
        Me.VerticalLine25.Name = "VerticalLine25"
        Me.VerticalLine25.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine25.Interaction = Nothing
        Me.VerticalLine25.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine26
        '
        Me.VerticalLine26 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.56, 1.17, 0.01, 0.51)
        Me.VerticalLine26.Color = System.Drawing.Color.Black
        Me.VerticalLine26.Guid = "2bdbcfabf1d142069fa2f9362a4a1ff6"
        Me.VerticalLine26.Name = "VerticalLine26"
        Me.VerticalLine26.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine26.Interaction = Nothing
        Me.VerticalLine26.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine1
        '
        Me.VerticalLine1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 2.95, 0.01, 0.24)
        Me.VerticalLine1.Color = System.Drawing.Color.Black
        Me.VerticalLine1.Guid = "aadc182abd5449d7a201214408fa34b2"
        Me.VerticalLine1.Name = "VerticalLine1"
        Me.VerticalLine1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine1.Interaction = Nothing
        Me.VerticalLine1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine2
        '
        Me.VerticalLine2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 2, 0.01, 0.15)
        Me.VerticalLine2.Color = System.Drawing.Color.Black
        Me.VerticalLine2.Guid = "f0b1a7249efe422395511a2031f0daa9"
        Me.VerticalLine2.Name = "VerticalLine2"
        Me.VerticalLine2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine2.Interaction = Nothing
        Me.VerticalLine2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine4
        '
        Me.VerticalLine4 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.56, 2, 0.01, 0.15)
        Me.VerticalLine4.Color = System.Drawing.Color.Black
        Me.VerticalLine4.Guid = "8b760d7d8c884625b0ae212a9d623da0"
        Me.VerticalLine4.Name = "VerticalLine4"
        Me.VerticalLine4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine4.Interaction = Nothing
        Me.VerticalLine4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine3
        '
        Me.VerticalLine3 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.56, 2.96, 0.01, 0.24)
        Me.VerticalLine3.Color = System.Drawing.Color.Black
        Me.VerticalLine3.Guid = "5cfc8810ca6b4c368b95e75d1591c4c7"
        Me.VerticalLine3.Name = "VerticalLine3"
        Me.VerticalLine3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine3.Interaction = Nothing
        Me.VerticalLine3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'Page1
        '
        Me.Page1.ExcelSheetValue = Nothing
        Me.Page1.Interaction = Nothing
        Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(0.39, 0.09, 0.01, 0.39)
        '
        'Page1_Watermark
        '
        Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark
        Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 100.0!)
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
        '
        'PageHeader1
        '
        Me.PageHeader1.Page = Me.Page1
        Me.PageHeader1.Parent = Me.Page1
        '
        'Text46
        '
        Me.Text46.Page = Me.Page1
        Me.Text46.Parent = Me.PageHeader1
        '
        'Text14
        '
        Me.Text14.Page = Me.Page1
        Me.Text14.Parent = Me.PageHeader1
        '
        'Text19
        '
        Me.Text19.Page = Me.Page1
        Me.Text19.Parent = Me.PageHeader1
        '
        'Text4
        '
        Me.Text4.Page = Me.Page1
        Me.Text4.Parent = Me.PageHeader1
        '
        'Text9
        '
        Me.Text9.Page = Me.Page1
        Me.Text9.Parent = Me.PageHeader1
        '
        'Text40
        '
        Me.Text40.Page = Me.Page1
        Me.Text40.Parent = Me.PageHeader1
        '
        'Text10
        '
        Me.Text10.Page = Me.Page1
        Me.Text10.Parent = Me.PageHeader1
        '
        'Text11
        '
        Me.Text11.Page = Me.Page1
        Me.Text11.Parent = Me.PageHeader1
        '
        'Text17
        '
        Me.Text17.Page = Me.Page1
        Me.Text17.Parent = Me.PageHeader1
        '
        'Text20
        '
        Me.Text20.Page = Me.Page1
        Me.Text20.Parent = Me.PageHeader1
        '
        'Text24
        '
        Me.Text24.Page = Me.Page1
        Me.Text24.Parent = Me.PageHeader1
        '
        'Text25
        '
        Me.Text25.Page = Me.Page1
        Me.Text25.Parent = Me.PageHeader1
        '
        'Text27
        '
        Me.Text27.Page = Me.Page1
        Me.Text27.Parent = Me.PageHeader1
        '
        'Text29
        '
        Me.Text29.Page = Me.Page1
        Me.Text29.Parent = Me.PageHeader1
        '
        'Text30
        '
        Me.Text30.Page = Me.Page1
        Me.Text30.Parent = Me.PageHeader1
        '
        'Text28
        '
        Me.Text28.Page = Me.Page1
        Me.Text28.Parent = Me.PageHeader1
        '
        'Text8
        '
        Me.Text8.Page = Me.Page1
        Me.Text8.Parent = Me.PageHeader1
        '
        'HorizontalLine15
        '
        Me.HorizontalLine15.Page = Me.Page1
        Me.HorizontalLine15.Parent = Me.PageHeader1
        '
        'HorizontalLine9
        '
        Me.HorizontalLine9.Page = Me.Page1
        Me.HorizontalLine9.Parent = Me.PageHeader1
        '
        'HorizontalLine14
        '
        Me.HorizontalLine14.Page = Me.Page1
        Me.HorizontalLine14.Parent = Me.PageHeader1
        '
        'StartPointPrimitive1
        '
        Me.StartPointPrimitive1.Page = Me.Page1
        Me.StartPointPrimitive1.Parent = Me.PageHeader1
        '
        'EndPointPrimitive1
        '
        Me.EndPointPrimitive1.Page = Me.Page1
        Me.EndPointPrimitive1.Parent = Me.PageHeader1
        '
        'StartPointPrimitive2
        '
        Me.StartPointPrimitive2.Page = Me.Page1
        Me.StartPointPrimitive2.Parent = Me.PageHeader1
        '
        'EndPointPrimitive2
        '
        Me.EndPointPrimitive2.Page = Me.Page1
        Me.EndPointPrimitive2.Parent = Me.PageHeader1
        '
        'StartPointPrimitive3
        '
        Me.StartPointPrimitive3.Page = Me.Page1
        Me.StartPointPrimitive3.Parent = Me.PageHeader1
        '
        'EndPointPrimitive3
        '
        Me.EndPointPrimitive3.Page = Me.Page1
        Me.EndPointPrimitive3.Parent = Me.PageHeader1
        '
        'StartPointPrimitive4
        '
        Me.StartPointPrimitive4.Page = Me.Page1
        Me.StartPointPrimitive4.Parent = Me.PageHeader1
        '
        'EndPointPrimitive4
        '
        Me.EndPointPrimitive4.Page = Me.Page1
        Me.EndPointPrimitive4.Parent = Me.PageHeader1
        '
        'StartPointPrimitive5
        '
        Me.StartPointPrimitive5.Page = Me.Page1
        Me.StartPointPrimitive5.Parent = Me.PageHeader1
        '
        'EndPointPrimitive5
        '
        Me.EndPointPrimitive5.Page = Me.Page1
        Me.EndPointPrimitive5.Parent = Me.PageHeader1
        '
        'StartPointPrimitive6
        '
        Me.StartPointPrimitive6.Page = Me.Page1
        Me.StartPointPrimitive6.Parent = Me.PageHeader1
        '
        'EndPointPrimitive6
        '
        Me.EndPointPrimitive6.Page = Me.Page1
        Me.EndPointPrimitive6.Parent = Me.PageHeader1
        '
        'StartPointPrimitive7
        '
        Me.StartPointPrimitive7.Page = Me.Page1
        Me.StartPointPrimitive7.Parent = Me.PageHeader1
        '
        'EndPointPrimitive7
        '
        Me.EndPointPrimitive7.Page = Me.Page1
        Me.EndPointPrimitive7.Parent = Me.PageHeader1
        '
        'StartPointPrimitive8
        '
        Me.StartPointPrimitive8.Page = Me.Page1
        Me.StartPointPrimitive8.Parent = Me.PageHeader1
        '
        'EndPointPrimitive8
        '
        Me.EndPointPrimitive8.Page = Me.Page1
        Me.EndPointPrimitive8.Parent = Me.PageHeader1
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
        'GroupHeader1
        '
        Me.GroupHeader1.Page = Me.Page1
        Me.GroupHeader1.Parent = Me.Page1
        '
        'Text5
        '
        Me.Text5.Page = Me.Page1
        Me.Text5.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive10
        '
        Me.EndPointPrimitive10.Page = Me.Page1
        Me.EndPointPrimitive10.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive12
        '
        Me.EndPointPrimitive12.Page = Me.Page1
        Me.EndPointPrimitive12.Parent = Me.GroupHeader1
        '
        'StartPointPrimitive12
        '
        Me.StartPointPrimitive12.Page = Me.Page1
        Me.StartPointPrimitive12.Parent = Me.GroupHeader1
        '
        'StartPointPrimitive10
        '
        Me.StartPointPrimitive10.Page = Me.Page1
        Me.StartPointPrimitive10.Parent = Me.GroupHeader1
        '
        'Data1
        '
        Me.Data1.Page = Me.Page1
        Me.Data1.Parent = Me.Page1
        '
        'Panel2
        '
        Me.Panel2.Page = Me.Page1
        Me.Panel2.Parent = Me.Data1
        '
        'Text1
        '
        Me.Text1.Page = Me.Page1
        Me.Text1.Parent = Me.Panel2
        '
        'Text31
        '
        Me.Text31.Page = Me.Page1
        Me.Text31.Parent = Me.Panel2
        '
        'Text18
        '
        Me.Text18.Page = Me.Page1
        Me.Text18.Parent = Me.Data1
        '
        'Text33
        '
        Me.Text33.Page = Me.Page1
        Me.Text33.Parent = Me.Data1
        '
        'Text34
        '
        Me.Text34.Page = Me.Page1
        Me.Text34.Parent = Me.Data1
        '
        'Panel1
        '
        Me.Panel1.Page = Me.Page1
        Me.Panel1.Parent = Me.Data1
        '
        'Text35
        '
        Me.Text35.Page = Me.Page1
        Me.Text35.Parent = Me.Data1
        '
        'Text12
        '
        Me.Text12.Page = Me.Page1
        Me.Text12.Parent = Me.Data1
        '
        'Text26
        '
        Me.Text26.Page = Me.Page1
        Me.Text26.Parent = Me.Data1
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Page = Me.Page1
        Me.GroupFooter1.Parent = Me.Page1
        '
        'Text6
        '
        Me.Text6.Page = Me.Page1
        Me.Text6.Parent = Me.GroupFooter1
        '
        'Text7
        '
        Me.Text7.Page = Me.Page1
        Me.Text7.Parent = Me.GroupFooter1
        '
        'Text15
        '
        Me.Text15.Page = Me.Page1
        Me.Text15.Parent = Me.GroupFooter1
        '
        'EndPointPrimitive9
        '
        Me.EndPointPrimitive9.Page = Me.Page1
        Me.EndPointPrimitive9.Parent = Me.GroupFooter1
        '
        'HorizontalLine2
        '
        Me.HorizontalLine2.Page = Me.Page1
        Me.HorizontalLine2.Parent = Me.GroupFooter1
        '
        'EndPointPrimitive11
        '
        Me.EndPointPrimitive11.Page = Me.Page1
        Me.EndPointPrimitive11.Parent = Me.GroupFooter1
        '
        'StartPointPrimitive9
        '
        Me.StartPointPrimitive9.Page = Me.Page1
        Me.StartPointPrimitive9.Parent = Me.GroupFooter1
        '
        'HorizontalLine3
        '
        Me.HorizontalLine3.Page = Me.Page1
        Me.HorizontalLine3.Parent = Me.GroupFooter1
        '
        'StartPointPrimitive11
        '
        Me.StartPointPrimitive11.Page = Me.Page1
        Me.StartPointPrimitive11.Parent = Me.GroupFooter1
        '
        'ReportSummary1
        '
        Me.ReportSummary1.Page = Me.Page1
        Me.ReportSummary1.Parent = Me.Page1
        '
        'Text2
        '
        Me.Text2.Page = Me.Page1
        Me.Text2.Parent = Me.ReportSummary1
        '
        'Text13
        '
        Me.Text13.Page = Me.Page1
        Me.Text13.Parent = Me.ReportSummary1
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
        'EndPointPrimitive28
        '
        Me.EndPointPrimitive28.Page = Me.Page1
        Me.EndPointPrimitive28.Parent = Me.Page1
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
        'VerticalLine18
        '
        Me.VerticalLine18.Page = Me.Page1
        Me.VerticalLine18.Parent = Me.Page1
        '
        'VerticalLine20
        '
        Me.VerticalLine20.Page = Me.Page1
        Me.VerticalLine20.Parent = Me.Page1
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
        'VerticalLine26
        '
        Me.VerticalLine26.Page = Me.Page1
        Me.VerticalLine26.Parent = Me.Page1
        '
        'VerticalLine1
        '
        Me.VerticalLine1.Page = Me.Page1
        Me.VerticalLine1.Parent = Me.Page1
        '
        'VerticalLine2
        '
        Me.VerticalLine2.Page = Me.Page1
        Me.VerticalLine2.Parent = Me.Page1
        '
        'VerticalLine4
        '
        Me.VerticalLine4.Page = Me.Page1
        Me.VerticalLine4.Parent = Me.Page1
        '
        'VerticalLine3
        '
        Me.VerticalLine3.Page = Me.Page1
        Me.VerticalLine3.Parent = Me.Page1
        '
        'GroupHeader1
        '
        AddHandler Me.GroupHeader1.BeginRender, AddressOf Me.GroupHeader1__BeginRender
        AddHandler Me.GroupHeader1.EndRender, AddressOf Me.GroupHeader1__EndRender
        '
        'Data1
        '
        AddHandler Me.Data1.BeginRender, AddressOf Me.DATA1__BeginRender
        AddHandler Me.Data1.EndRender, AddressOf Me.DATA1__EndRender
        AddHandler Me.Data1.Rendering, AddressOf Me.DATA1__Rendering
        '
        'Report
        '
        AddHandler Me.EndRender, AddressOf Me.ReportWordsToEnd__EndRender
        Me.AggregateFunctions = New Object() {Me.Text15_Sum, Me.Text13_Sum}
        '
        'PageHeader1
        '
        Me.PageHeader1.Components.Clear()
        Me.PageHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text46, Me.Text14, Me.Text19, Me.Text4, Me.Text9, Me.Text40, Me.Text10, Me.Text11, Me.Text17, Me.Text20, Me.Text24, Me.Text25, Me.Text27, Me.Text29, Me.Text30, Me.Text28, Me.Text8, Me.HorizontalLine15, Me.HorizontalLine9, Me.HorizontalLine14, Me.StartPointPrimitive1, Me.EndPointPrimitive1, Me.StartPointPrimitive2, Me.EndPointPrimitive2, Me.StartPointPrimitive3, Me.EndPointPrimitive3, Me.StartPointPrimitive4, Me.EndPointPrimitive4, Me.StartPointPrimitive5, Me.EndPointPrimitive5, Me.StartPointPrimitive6, Me.EndPointPrimitive6, Me.StartPointPrimitive7, Me.EndPointPrimitive7, Me.StartPointPrimitive8, Me.EndPointPrimitive8})
        '
        'PageFooter1
        '
        Me.PageFooter1.Components.Clear()
        Me.PageFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text50, Me.Text51})
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Components.Clear()
        Me.GroupHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text5, Me.EndPointPrimitive10, Me.EndPointPrimitive12, Me.StartPointPrimitive12, Me.StartPointPrimitive10})
        '
        'Panel2
        '
        Me.Panel2.Components.Clear()
        Me.Panel2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text1, Me.Text31})
        '
        'Data1
        '
        Me.Data1.Components.Clear()
        Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Panel2, Me.Text18, Me.Text33, Me.Text34, Me.Panel1, Me.Text35, Me.Text12, Me.Text26})
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Components.Clear()
        Me.GroupFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text6, Me.Text7, Me.Text15, Me.EndPointPrimitive9, Me.HorizontalLine2, Me.EndPointPrimitive11, Me.StartPointPrimitive9, Me.HorizontalLine3, Me.StartPointPrimitive11})
        '
        'ReportSummary1
        '
        Me.ReportSummary1.Components.Clear()
        Me.ReportSummary1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text2, Me.Text13})
        '
        'Page1
        '
        Me.Page1.Components.Clear()
        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.PageHeader1, Me.PageFooter1, Me.GroupHeader1, Me.Data1, Me.GroupFooter1, Me.ReportSummary1, Me.StartPointPrimitive36, Me.StartPointPrimitive16, Me.StartPointPrimitive17, Me.StartPointPrimitive20, Me.StartPointPrimitive21, Me.StartPointPrimitive22, Me.StartPointPrimitive23, Me.StartPointPrimitive24, Me.StartPointPrimitive25, Me.StartPointPrimitive26, Me.EndPointPrimitive28, Me.VerticalLine16, Me.VerticalLine17, Me.VerticalLine18, Me.VerticalLine20, Me.VerticalLine21, Me.VerticalLine23, Me.VerticalLine25, Me.VerticalLine26, Me.VerticalLine1, Me.VerticalLine2, Me.VerticalLine4, Me.VerticalLine3})
        '
        'Pages
        '
        Me.Pages.Clear()
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
        '
        'wtbl
        '
        Me.wtbl.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("PRET_I", "PRET_I", "PRET_I", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("CANTITATE", "CANTITATE", "CANTITATE", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_PROD", "ID_PROD", "ID_PROD", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DENUMIRE", "DENUMIRE", "DENUMIRE", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("UM", "UM", "UM", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("NR_DOC", "NR_DOC", "NR_DOC", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_GEST", "ID_GEST", "ID_GEST", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DATA", "DATA", "DATA", GetType(Date)), New Stimulsoft.Report.Dictionary.StiDataColumn("DEN_CF", "DEN_CF", "DEN_CF", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CONT_2", "CONT_2", "CONT_2", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("EXPLICATII", "EXPLICATII", "EXPLICATII", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("POZ", "POZ", "POZ", GetType(Integer))})
        '
        'DataSources
        '
        Me.DataSources.Add(Me.wtbl)
    End Sub
End Class
