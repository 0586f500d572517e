Partial Public Class Lista_bon_transfer
    Inherits Stimulsoft.Report.StiReport

    Public Sub InitializeComponent3()
        '
        'Page1
        '
        Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(0.39, 0.09, 0.01, 0.39)
        '
        'Page1_Watermark
        '
        Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark()
        Me.Page1_Watermark.ShowBehind = True
        Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 50.0!)
        Me.Page1_Watermark.Image = Nothing
        Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer)))
        '
        'Lista_bon_transfer_PrinterSettings
        '
        Me.Lista_bon_transfer_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings()
        '
        'Lista_bon_transfer
        '
        AddHandler Me.EndRender, New System.EventHandler(AddressOf Me.Lista_bon_transfer_EndRender)
        Me.PrinterSettings = Me.Lista_bon_transfer_PrinterSettings
        Me.Page1.Report = CType(Me, Stimulsoft.Report.StiReport)
        Me.Page1.Watermark = Me.Page1_Watermark
        '
        'PageHeader1
        '
        Me.PageHeader1.Page = Me.Page1
        Me.PageHeader1.Parent = Me.Page1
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
        'Text11
        '
        Me.Text11.Page = Me.Page1
        Me.Text11.Parent = Me.GroupHeader1
        '
        'Text17
        '
        Me.Text17.Page = Me.Page1
        Me.Text17.Parent = Me.GroupHeader1
        '
        'Text20
        '
        Me.Text20.Page = Me.Page1
        Me.Text20.Parent = Me.GroupHeader1
        '
        'Text24
        '
        Me.Text24.Page = Me.Page1
        Me.Text24.Parent = Me.GroupHeader1
        '
        'Text25
        '
        Me.Text25.Page = Me.Page1
        Me.Text25.Parent = Me.GroupHeader1
        '
        'Text27
        '
        Me.Text27.Page = Me.Page1
        Me.Text27.Parent = Me.GroupHeader1
        '
        'Text29
        '
        Me.Text29.Page = Me.Page1
        Me.Text29.Parent = Me.GroupHeader1
        '
        'Text30
        '
        Me.Text30.Page = Me.Page1
        Me.Text30.Parent = Me.GroupHeader1
        '
        'Text3
        '
        Me.Text3.Page = Me.Page1
        Me.Text3.Parent = Me.GroupHeader1
        '
        'Text46
        '
        Me.Text46.Page = Me.Page1
        Me.Text46.Parent = Me.GroupHeader1
        '
        'Text10
        '
        Me.Text10.Page = Me.Page1
        Me.Text10.Parent = Me.GroupHeader1
        '
        'Text8
        '
        Me.Text8.Page = Me.Page1
        Me.Text8.Parent = Me.GroupHeader1
        '
        'Text7
        '
        Me.Text7.Page = Me.Page1
        Me.Text7.Parent = Me.GroupHeader1
        '
        'Text38
        '
        Me.Text38.Page = Me.Page1
        Me.Text38.Parent = Me.GroupHeader1
        '
        'Text6
        '
        Me.Text6.Page = Me.Page1
        Me.Text6.Parent = Me.GroupHeader1
        '
        'Text37
        '
        Me.Text37.Page = Me.Page1
        Me.Text37.Parent = Me.GroupHeader1
        '
        'Text5
        '
        Me.Text5.Page = Me.Page1
        Me.Text5.Parent = Me.GroupHeader1
        '
        'Text36
        '
        Me.Text36.Page = Me.Page1
        Me.Text36.Parent = Me.GroupHeader1
        '
        'Text14
        '
        Me.Text14.Page = Me.Page1
        Me.Text14.Parent = Me.GroupHeader1
        '
        'Text19
        '
        Me.Text19.Page = Me.Page1
        Me.Text19.Parent = Me.GroupHeader1
        '
        'Text28
        '
        Me.Text28.Page = Me.Page1
        Me.Text28.Parent = Me.GroupHeader1
        '
        'Text32
        '
        Me.Text32.Page = Me.Page1
        Me.Text32.Parent = Me.GroupHeader1
        '
        'Text39
        '
        Me.Text39.Page = Me.Page1
        Me.Text39.Parent = Me.GroupHeader1
        '
        'Text41
        '
        Me.Text41.Page = Me.Page1
        Me.Text41.Parent = Me.GroupHeader1
        '
        'Text42
        '
        Me.Text42.Page = Me.Page1
        Me.Text42.Parent = Me.GroupHeader1
        '
        'Text44
        '
        Me.Text44.Page = Me.Page1
        Me.Text44.Parent = Me.GroupHeader1
        '
        'Text4
        '
        Me.Text4.Page = Me.Page1
        Me.Text4.Parent = Me.GroupHeader1
        '
        'Text75
        '
        Me.Text75.Page = Me.Page1
        Me.Text75.Parent = Me.GroupHeader1
        '
        'Text15
        '
        Me.Text15.Page = Me.Page1
        Me.Text15.Parent = Me.GroupHeader1
        '
        'HorizontalLine15
        '
        Me.HorizontalLine15.Page = Me.Page1
        Me.HorizontalLine15.Parent = Me.GroupHeader1
        '
        'StartPointPrimitive18
        '
        Me.StartPointPrimitive18.Page = Me.Page1
        Me.StartPointPrimitive18.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive16
        '
        Me.EndPointPrimitive16.Page = Me.Page1
        Me.EndPointPrimitive16.Parent = Me.GroupHeader1
        '
        'StartPointPrimitive27
        '
        Me.StartPointPrimitive27.Page = Me.Page1
        Me.StartPointPrimitive27.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive17
        '
        Me.EndPointPrimitive17.Page = Me.Page1
        Me.EndPointPrimitive17.Parent = Me.GroupHeader1
        '
        'StartPointPrimitive28
        '
        Me.StartPointPrimitive28.Page = Me.Page1
        Me.StartPointPrimitive28.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive18
        '
        Me.EndPointPrimitive18.Page = Me.Page1
        Me.EndPointPrimitive18.Parent = Me.GroupHeader1
        '
        'StartPointPrimitive37
        '
        Me.StartPointPrimitive37.Page = Me.Page1
        Me.StartPointPrimitive37.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive20
        '
        Me.EndPointPrimitive20.Page = Me.Page1
        Me.EndPointPrimitive20.Parent = Me.GroupHeader1
        '
        'StartPointPrimitive45
        '
        Me.StartPointPrimitive45.Page = Me.Page1
        Me.StartPointPrimitive45.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive21
        '
        Me.EndPointPrimitive21.Page = Me.Page1
        Me.EndPointPrimitive21.Parent = Me.GroupHeader1
        '
        'StartPointPrimitive47
        '
        Me.StartPointPrimitive47.Page = Me.Page1
        Me.StartPointPrimitive47.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive23
        '
        Me.EndPointPrimitive23.Page = Me.Page1
        Me.EndPointPrimitive23.Parent = Me.GroupHeader1
        '
        'StartPointPrimitive49
        '
        Me.StartPointPrimitive49.Page = Me.Page1
        Me.StartPointPrimitive49.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive25
        '
        Me.EndPointPrimitive25.Page = Me.Page1
        Me.EndPointPrimitive25.Parent = Me.GroupHeader1
        '
        'StartPointPrimitive50
        '
        Me.StartPointPrimitive50.Page = Me.Page1
        Me.StartPointPrimitive50.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive26
        '
        Me.EndPointPrimitive26.Page = Me.Page1
        Me.EndPointPrimitive26.Parent = Me.GroupHeader1
        '
        'HorizontalLine1
        '
        Me.HorizontalLine1.Page = Me.Page1
        Me.HorizontalLine1.Parent = Me.GroupHeader1
        '
        'StartPointPrimitive1
        '
        Me.StartPointPrimitive1.Page = Me.Page1
        Me.StartPointPrimitive1.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive1
        '
        Me.EndPointPrimitive1.Page = Me.Page1
        Me.EndPointPrimitive1.Parent = Me.GroupHeader1
        '
        'StartPointPrimitive2
        '
        Me.StartPointPrimitive2.Page = Me.Page1
        Me.StartPointPrimitive2.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive2
        '
        Me.EndPointPrimitive2.Page = Me.Page1
        Me.EndPointPrimitive2.Parent = Me.GroupHeader1
        '
        'StartPointPrimitive3
        '
        Me.StartPointPrimitive3.Page = Me.Page1
        Me.StartPointPrimitive3.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive3
        '
        Me.EndPointPrimitive3.Page = Me.Page1
        Me.EndPointPrimitive3.Parent = Me.GroupHeader1
        '
        'StartPointPrimitive15
        '
        Me.StartPointPrimitive15.Page = Me.Page1
        Me.StartPointPrimitive15.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive15
        '
        Me.EndPointPrimitive15.Page = Me.Page1
        Me.EndPointPrimitive15.Parent = Me.GroupHeader1
        '
        'StartPointPrimitive5
        '
        Me.StartPointPrimitive5.Page = Me.Page1
        Me.StartPointPrimitive5.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive5
        '
        Me.EndPointPrimitive5.Page = Me.Page1
        Me.EndPointPrimitive5.Parent = Me.GroupHeader1
        '
        'HorizontalLine19
        '
        Me.HorizontalLine19.Page = Me.Page1
        Me.HorizontalLine19.Parent = Me.GroupHeader1
        '
        'StartPointPrimitive13
        '
        Me.StartPointPrimitive13.Page = Me.Page1
        Me.StartPointPrimitive13.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive13
        '
        Me.EndPointPrimitive13.Page = Me.Page1
        Me.EndPointPrimitive13.Parent = Me.GroupHeader1
        '
        'StartPointPrimitive8
        '
        Me.StartPointPrimitive8.Page = Me.Page1
        Me.StartPointPrimitive8.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive8
        '
        Me.EndPointPrimitive8.Page = Me.Page1
        Me.EndPointPrimitive8.Parent = Me.GroupHeader1
        '
        'StartPointPrimitive11
        '
        Me.StartPointPrimitive11.Page = Me.Page1
        Me.StartPointPrimitive11.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive11
        '
        Me.EndPointPrimitive11.Page = Me.Page1
        Me.EndPointPrimitive11.Parent = Me.GroupHeader1
        '
        'StartPointPrimitive7
        '
        Me.StartPointPrimitive7.Page = Me.Page1
        Me.StartPointPrimitive7.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive7
        '
        Me.EndPointPrimitive7.Page = Me.Page1
        Me.EndPointPrimitive7.Parent = Me.GroupHeader1
        '
        'StartPointPrimitive10
        '
        Me.StartPointPrimitive10.Page = Me.Page1
        Me.StartPointPrimitive10.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive10
        '
        Me.EndPointPrimitive10.Page = Me.Page1
        Me.EndPointPrimitive10.Parent = Me.GroupHeader1
        '
        'StartPointPrimitive9
        '
        Me.StartPointPrimitive9.Page = Me.Page1
        Me.StartPointPrimitive9.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive9
        '
        Me.EndPointPrimitive9.Page = Me.Page1
        Me.EndPointPrimitive9.Parent = Me.GroupHeader1
        '
        'StartPointPrimitive6
        '
        Me.StartPointPrimitive6.Page = Me.Page1
        Me.StartPointPrimitive6.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive6
        '
        Me.EndPointPrimitive6.Page = Me.Page1
        Me.EndPointPrimitive6.Parent = Me.GroupHeader1
        '
        'HorizontalLine9
        '
        Me.HorizontalLine9.Page = Me.Page1
        Me.HorizontalLine9.Parent = Me.GroupHeader1
        '
        'HorizontalLine14
        '
        Me.HorizontalLine14.Page = Me.Page1
        Me.HorizontalLine14.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive27
        '
        Me.EndPointPrimitive27.Page = Me.Page1
        Me.EndPointPrimitive27.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive36
        '
        Me.EndPointPrimitive36.Page = Me.Page1
        Me.EndPointPrimitive36.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive37
        '
        Me.EndPointPrimitive37.Page = Me.Page1
        Me.EndPointPrimitive37.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive45
        '
        Me.EndPointPrimitive45.Page = Me.Page1
        Me.EndPointPrimitive45.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive46
        '
        Me.EndPointPrimitive46.Page = Me.Page1
        Me.EndPointPrimitive46.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive47
        '
        Me.EndPointPrimitive47.Page = Me.Page1
        Me.EndPointPrimitive47.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive48
        '
        Me.EndPointPrimitive48.Page = Me.Page1
        Me.EndPointPrimitive48.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive49
        '
        Me.EndPointPrimitive49.Page = Me.Page1
        Me.EndPointPrimitive49.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive50
        '
        Me.EndPointPrimitive50.Page = Me.Page1
        Me.EndPointPrimitive50.Parent = Me.GroupHeader1
        '
        'HorizontalLine3
        '
        Me.HorizontalLine3.Page = Me.Page1
        Me.HorizontalLine3.Parent = Me.GroupHeader1
        '
        'StartPointPrimitive4
        '
        Me.StartPointPrimitive4.Page = Me.Page1
        Me.StartPointPrimitive4.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive4
        '
        Me.EndPointPrimitive4.Page = Me.Page1
        Me.EndPointPrimitive4.Parent = Me.GroupHeader1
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
        'Text9
        '
        Me.Text9.Page = Me.Page1
        Me.Text9.Parent = Me.Data1
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Page = Me.Page1
        Me.GroupFooter1.Parent = Me.Page1
        '
        'Text16
        '
        Me.Text16.Page = Me.Page1
        Me.Text16.Parent = Me.GroupFooter1
        '
        'Text21
        '
        Me.Text21.Page = Me.Page1
        Me.Text21.Parent = Me.GroupFooter1
        '
        'Text22
        '
        Me.Text22.Page = Me.Page1
        Me.Text22.Parent = Me.GroupFooter1
        '
        'Text23
        '
        Me.Text23.Page = Me.Page1
        Me.Text23.Parent = Me.GroupFooter1
        '
        'Text2
        '
        Me.Text2.Page = Me.Page1
        Me.Text2.Parent = Me.GroupFooter1
        '
        'Text13
        '
        Me.Text13.Page = Me.Page1
        Me.Text13.Parent = Me.GroupFooter1
        '
        'Text40
        '
        Me.Text40.Page = Me.Page1
        Me.Text40.Parent = Me.GroupFooter1
        '
        'Text43
        '
        Me.Text43.Page = Me.Page1
        Me.Text43.Parent = Me.GroupFooter1
        '
        'HorizontalLine17
        '
        Me.HorizontalLine17.Page = Me.Page1
        Me.HorizontalLine17.Parent = Me.GroupFooter1
        '
        'HorizontalLine18
        '
        Me.HorizontalLine18.Page = Me.Page1
        Me.HorizontalLine18.Parent = Me.GroupFooter1
        '
        'StartPointPrimitive19
        '
        Me.StartPointPrimitive19.Page = Me.Page1
        Me.StartPointPrimitive19.Parent = Me.GroupFooter1
        '
        'EndPointPrimitive19
        '
        Me.EndPointPrimitive19.Page = Me.Page1
        Me.EndPointPrimitive19.Parent = Me.GroupFooter1
        '
        'StartPointPrimitive32
        '
        Me.StartPointPrimitive32.Page = Me.Page1
        Me.StartPointPrimitive32.Parent = Me.GroupFooter1
        '
        'EndPointPrimitive32
        '
        Me.EndPointPrimitive32.Page = Me.Page1
        Me.EndPointPrimitive32.Parent = Me.GroupFooter1
        '
        'StartPointPrimitive31
        '
        Me.StartPointPrimitive31.Page = Me.Page1
        Me.StartPointPrimitive31.Parent = Me.GroupFooter1
        '
        'EndPointPrimitive31
        '
        Me.EndPointPrimitive31.Page = Me.Page1
        Me.EndPointPrimitive31.Parent = Me.GroupFooter1
        '
        'StartPointPrimitive29
        '
        Me.StartPointPrimitive29.Page = Me.Page1
        Me.StartPointPrimitive29.Parent = Me.GroupFooter1
        '
        'EndPointPrimitive29
        '
        Me.EndPointPrimitive29.Page = Me.Page1
        Me.EndPointPrimitive29.Parent = Me.GroupFooter1
        '
        'StartPointPrimitive30
        '
        Me.StartPointPrimitive30.Page = Me.Page1
        Me.StartPointPrimitive30.Parent = Me.GroupFooter1
        '
        'EndPointPrimitive30
        '
        Me.EndPointPrimitive30.Page = Me.Page1
        Me.EndPointPrimitive30.Parent = Me.GroupFooter1
        '
        'HorizontalLine6
        '
        Me.HorizontalLine6.Page = Me.Page1
        Me.HorizontalLine6.Parent = Me.GroupFooter1
        '
        'HorizontalLine2
        '
        Me.HorizontalLine2.Page = Me.Page1
        Me.HorizontalLine2.Parent = Me.GroupFooter1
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
        'VerticalLine3
        '
        Me.VerticalLine3.Page = Me.Page1
        Me.VerticalLine3.Parent = Me.Page1
        '
        'VerticalLine5
        '
        Me.VerticalLine5.Page = Me.Page1
        Me.VerticalLine5.Parent = Me.Page1
        '
        'VerticalLine6
        '
        Me.VerticalLine6.Page = Me.Page1
        Me.VerticalLine6.Parent = Me.Page1
        '
        'VerticalLine7
        '
        Me.VerticalLine7.Page = Me.Page1
        Me.VerticalLine7.Parent = Me.Page1
        '
        'VerticalLine8
        '
        Me.VerticalLine8.Page = Me.Page1
        Me.VerticalLine8.Parent = Me.Page1
        '
        'VerticalLine9
        '
        Me.VerticalLine9.Page = Me.Page1
        Me.VerticalLine9.Parent = Me.Page1
        '
        'VerticalLine10
        '
        Me.VerticalLine10.Page = Me.Page1
        Me.VerticalLine10.Parent = Me.Page1
        '
        'VerticalLine11
        '
        Me.VerticalLine11.Page = Me.Page1
        Me.VerticalLine11.Parent = Me.Page1
        '
        'VerticalLine13
        '
        Me.VerticalLine13.Page = Me.Page1
        Me.VerticalLine13.Parent = Me.Page1
        '
        'VerticalLine15
        '
        Me.VerticalLine15.Page = Me.Page1
        Me.VerticalLine15.Parent = Me.Page1
        '
        'VerticalLine29
        '
        Me.VerticalLine29.Page = Me.Page1
        Me.VerticalLine29.Parent = Me.Page1
        '
        'VerticalLine30
        '
        Me.VerticalLine30.Page = Me.Page1
        Me.VerticalLine30.Parent = Me.Page1
        '
        'VerticalLine31
        '
        Me.VerticalLine31.Page = Me.Page1
        Me.VerticalLine31.Parent = Me.Page1
        '
        'VerticalLine32
        '
        Me.VerticalLine32.Page = Me.Page1
        Me.VerticalLine32.Parent = Me.Page1
        '
        'VerticalLine19
        '
        Me.VerticalLine19.Page = Me.Page1
        Me.VerticalLine19.Parent = Me.Page1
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
        'EndPointPrimitive28
        '
        Me.EndPointPrimitive28.Page = Me.Page1
        Me.EndPointPrimitive28.Parent = Me.Page1
        '
        'VerticalLinePrimitive1
        '
        Me.VerticalLinePrimitive1.Page = Me.Page1
        Me.VerticalLinePrimitive1.Parent = Me.Page1
        AddHandler Me.GroupHeader1.BeginRender, New System.EventHandler(AddressOf Me.GroupHeader1__BeginRender)
        AddHandler Me.GroupHeader1.EndRender, New System.EventHandler(AddressOf Me.GroupHeader1__EndRender)
        AddHandler Me.Data1.Rendering, New System.EventHandler(AddressOf Me.DATA1__Rendering)
        AddHandler Me.EndRender, New System.EventHandler(AddressOf Me.Lista_bon_transferWordsToEnd__EndRender)
        Me.AggregateFunctions = New Object() {Me.Text13_Sum, Me.Text43_Sum}
        '
        'PageFooter1
        '
        Me.PageFooter1.Components.Clear()
        Me.PageFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text50, Me.Text51})
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Components.Clear()
        Me.GroupHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text11, Me.Text17, Me.Text20, Me.Text24, Me.Text25, Me.Text27, Me.Text29, Me.Text30, Me.Text3, Me.Text46, Me.Text10, Me.Text8, Me.Text7, Me.Text38, Me.Text6, Me.Text37, Me.Text5, Me.Text36, Me.Text14, Me.Text19, Me.Text28, Me.Text32, Me.Text39, Me.Text41, Me.Text42, Me.Text44, Me.Text4, Me.Text75, Me.Text15, Me.HorizontalLine15, Me.StartPointPrimitive18, Me.EndPointPrimitive16, Me.StartPointPrimitive27, Me.EndPointPrimitive17, Me.StartPointPrimitive28, Me.EndPointPrimitive18, Me.StartPointPrimitive37, Me.EndPointPrimitive20, Me.StartPointPrimitive45, Me.EndPointPrimitive21, Me.StartPointPrimitive47, Me.EndPointPrimitive23, Me.StartPointPrimitive49, Me.EndPointPrimitive25, Me.StartPointPrimitive50, Me.EndPointPrimitive26, Me.HorizontalLine1, Me.StartPointPrimitive1, Me.EndPointPrimitive1, Me.StartPointPrimitive2, Me.EndPointPrimitive2, Me.StartPointPrimitive3, Me.EndPointPrimitive3, Me.StartPointPrimitive15, Me.EndPointPrimitive15, Me.StartPointPrimitive5, Me.EndPointPrimitive5, Me.HorizontalLine19, Me.StartPointPrimitive13, Me.EndPointPrimitive13, Me.StartPointPrimitive8, Me.EndPointPrimitive8, Me.StartPointPrimitive11, Me.EndPointPrimitive11, Me.StartPointPrimitive7, Me.EndPointPrimitive7, Me.StartPointPrimitive10, Me.EndPointPrimitive10, Me.StartPointPrimitive9, Me.EndPointPrimitive9, Me.StartPointPrimitive6, Me.EndPointPrimitive6, Me.HorizontalLine9, Me.HorizontalLine14, Me.EndPointPrimitive27, Me.EndPointPrimitive36, Me.EndPointPrimitive37, Me.EndPointPrimitive45, Me.EndPointPrimitive46, Me.EndPointPrimitive47, Me.EndPointPrimitive48, Me.EndPointPrimitive49, Me.EndPointPrimitive50, Me.HorizontalLine3, Me.StartPointPrimitive4, Me.EndPointPrimitive4})
        '
        'Panel2
        '
        Me.Panel2.Components.Clear()
        Me.Panel2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text1, Me.Text31})
        '
        'Data1
        '
        Me.Data1.Components.Clear()
        Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Panel2, Me.Text18, Me.Text33, Me.Text34, Me.Panel1, Me.Text35, Me.Text12, Me.Text26, Me.Text9})
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Components.Clear()
        Me.GroupFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text16, Me.Text21, Me.Text22, Me.Text23, Me.Text2, Me.Text13, Me.Text40, Me.Text43, Me.HorizontalLine17, Me.HorizontalLine18, Me.StartPointPrimitive19, Me.EndPointPrimitive19, Me.StartPointPrimitive32, Me.EndPointPrimitive32, Me.StartPointPrimitive31, Me.EndPointPrimitive31, Me.StartPointPrimitive29, Me.EndPointPrimitive29, Me.StartPointPrimitive30, Me.EndPointPrimitive30, Me.HorizontalLine6, Me.HorizontalLine2})
        '
        'Page1
        '
        Me.Page1.Components.Clear()
        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.PageHeader1, Me.PageFooter1, Me.GroupHeader1, Me.Data1, Me.GroupFooter1, Me.VerticalLine1, Me.VerticalLine2, Me.VerticalLine3, Me.VerticalLine5, Me.VerticalLine6, Me.VerticalLine7, Me.VerticalLine8, Me.VerticalLine9, Me.VerticalLine10, Me.VerticalLine11, Me.VerticalLine13, Me.VerticalLine15, Me.VerticalLine29, Me.VerticalLine30, Me.VerticalLine31, Me.VerticalLine32, Me.VerticalLine19, Me.StartPointPrimitive36, Me.StartPointPrimitive16, Me.StartPointPrimitive17, Me.StartPointPrimitive20, Me.StartPointPrimitive21, Me.StartPointPrimitive22, Me.StartPointPrimitive23, Me.StartPointPrimitive24, Me.StartPointPrimitive25, Me.StartPointPrimitive26, Me.VerticalLine16, Me.VerticalLine17, Me.VerticalLine18, Me.VerticalLine20, Me.VerticalLine21, Me.VerticalLine23, Me.VerticalLine25, Me.VerticalLine26, Me.EndPointPrimitive28, Me.VerticalLinePrimitive1})
        '
        'Pages
        '
        Me.Pages.Clear()
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
        '
        'wtbl
        '
        Me.wtbl.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("PRET_I", "PRET_I", "PRET_I", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("CANTITATE", "CANTITATE", "CANTITATE", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_PROD", "ID_PROD", "ID_PROD", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("PR_DENUMIRE", "PR_DENUMIRE", "PR_DENUMIRE", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("UM", "UM", "UM", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("NR_DOC", "NR_DOC", "NR_DOC", GetType(Long)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_GEST", "ID_GEST", "ID_GEST", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DATA", "DATA", "DATA", GetType(Date)), New Stimulsoft.Report.Dictionary.StiDataColumn("DEN_CF", "DEN_CF", "DEN_CF", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DEN_GEST", "DEN_GEST", "DEN_GEST", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CONT_PROD", "CONT_PROD", "CONT_PROD", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("EXPLICATII", "EXPLICATII", "EXPLICATII", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("POZ", "POZ", "POZ", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_GEST_DEST", "ID_GEST_DEST", "ID_GEST_DEST", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DEN_GEST_DEST", "DEN_GEST_DEST", "DEN_GEST_DEST", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("PRET_EAT", "PRET_EAT", "PRET_EAT", GetType(Decimal))})
        Me.DataSources.Add(Me.wtbl)
    End Sub

End Class
