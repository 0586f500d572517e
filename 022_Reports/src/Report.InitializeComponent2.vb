Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    Public Sub InitializeComponent2()
        '
        'Text78
        '
        Me.Text78.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text78.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text78.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text78.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text78.Interaction = Nothing
        Me.Text78.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text78.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text78.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, False, False, " ")
        Me.Text78.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text79
        '
        Me.Text79 = New Stimulsoft.Report.Components.StiText
        Me.Text79.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.7, 0.02, 0.71, 0.2)
        Me.Text79.Guid = "f8c9c553fb314cb98c2e7811bd9daf31"
        Me.Text79.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text79.Name = "Text79"
        AddHandler Me.Text79.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text79__GetValue)
        Me.Text79.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text79.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text79.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text79.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text79.Interaction = Nothing
        Me.Text79.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text79.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text79.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, " ", 3, True, False, " ")
        Me.Text79.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text80
        '
        Me.Text80 = New Stimulsoft.Report.Components.StiText
        Me.Text80.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.99, 0.02, 0.6, 0.2)
        Me.Text80.Guid = "d6d79d658bae4b5fb0473123576c7556"
        Me.Text80.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text80.Name = "Text80"
        AddHandler Me.Text80.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text80__GetValue)
        Me.Text80.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text80.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text80.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text80.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text80.Interaction = Nothing
        Me.Text80.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text80.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text80.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, " ", 3, True, False, " ")
        Me.Text80.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'EndPointPrimitive19
        '
        Me.EndPointPrimitive19 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.6, 0.2, 0, 0)
        Me.EndPointPrimitive19.Name = "EndPointPrimitive19"
        Me.EndPointPrimitive19.ReferenceToGuid = "124cc09cbc4a4dc7aeff99a63f356c20"
        Me.EndPointPrimitive19.Guid = Nothing
        Me.EndPointPrimitive19.Interaction = Nothing
        '
        'EndPointPrimitive21
        '
        Me.EndPointPrimitive21 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.5, 0.2, 0, 0)
        Me.EndPointPrimitive21.Name = "EndPointPrimitive21"
        Me.EndPointPrimitive21.ReferenceToGuid = "cdb0a5fe7ad0404cb8048ee7a436b5f8"
        Me.EndPointPrimitive21.Guid = Nothing
        Me.EndPointPrimitive21.Interaction = Nothing
        '
        'EndPointPrimitive25
        '
        Me.EndPointPrimitive25 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.68, 0.2, 0, 0)
        Me.EndPointPrimitive25.Name = "EndPointPrimitive25"
        Me.EndPointPrimitive25.ReferenceToGuid = "e9560794b971444aba8cd50a45315e5b"
        Me.EndPointPrimitive25.Guid = Nothing
        Me.EndPointPrimitive25.Interaction = Nothing
        '
        'EndPointPrimitive26
        '
        Me.EndPointPrimitive26 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.7, 0.2, 0, 0)
        Me.EndPointPrimitive26.Name = "EndPointPrimitive26"
        Me.EndPointPrimitive26.ReferenceToGuid = "2d8761a3a99446958cd6bbccfc295daa"
        Me.EndPointPrimitive26.Guid = Nothing
        Me.EndPointPrimitive26.Interaction = Nothing
        '
        'EndPointPrimitive27
        '
        Me.EndPointPrimitive27 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.8, 0.2, 0, 0)
        Me.EndPointPrimitive27.Name = "EndPointPrimitive27"
        Me.EndPointPrimitive27.ReferenceToGuid = "94c872bd97844222af806a89d08bbebe"
        Me.EndPointPrimitive27.Guid = Nothing
        Me.EndPointPrimitive27.Interaction = Nothing
        '
        'EndPointPrimitive28
        '
        Me.EndPointPrimitive28 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, 0.2, 0, 0)
        Me.EndPointPrimitive28.Name = "EndPointPrimitive28"
        Me.EndPointPrimitive28.ReferenceToGuid = "dca2fc42752849b8a5cf4be36af179cc"
        Me.EndPointPrimitive28.Guid = Nothing
        Me.EndPointPrimitive28.Interaction = Nothing
        '
        'HorizontalLinePrimitive5
        '
        Me.HorizontalLinePrimitive5 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, 0.2, 7.3, 0.01)
        Me.HorizontalLinePrimitive5.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive5.Guid = "211fc4eba63a4b5dbf8dd7f49bc0484e"
        Me.HorizontalLinePrimitive5.Name = "HorizontalLinePrimitive5"
        Me.HorizontalLinePrimitive5.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive5.Interaction = Nothing
        Me.HorizontalLinePrimitive5.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'EndPointPrimitive24
        '
        Me.EndPointPrimitive24 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.83, 0.19, 0, 0)
        Me.EndPointPrimitive24.Name = "EndPointPrimitive24"
        Me.EndPointPrimitive24.ReferenceToGuid = "d94c2ad002eb4aa9a3188bfac78e8e0c"
        Me.EndPointPrimitive24.Guid = Nothing
        Me.EndPointPrimitive24.Interaction = Nothing
        '
        'StartPointPrimitive21
        '
        Me.StartPointPrimitive21 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.5, -0.02, 0, 0)
        Me.StartPointPrimitive21.Name = "StartPointPrimitive21"
        Me.StartPointPrimitive21.ReferenceToGuid = "cdb0a5fe7ad0404cb8048ee7a436b5f8"
        Me.StartPointPrimitive21.Guid = Nothing
        Me.StartPointPrimitive21.Interaction = Nothing
        '
        'StartPointPrimitive24
        '
        Me.StartPointPrimitive24 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.83, -0.03, 0, 0)
        Me.StartPointPrimitive24.Name = "StartPointPrimitive24"
        Me.StartPointPrimitive24.ReferenceToGuid = "d94c2ad002eb4aa9a3188bfac78e8e0c"
        Me.StartPointPrimitive24.Guid = Nothing
        Me.StartPointPrimitive24.Interaction = Nothing
        '
        'StartPointPrimitive25
        '
        Me.StartPointPrimitive25 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.68, -0.02, 0, 0)
        Me.StartPointPrimitive25.Name = "StartPointPrimitive25"
        Me.StartPointPrimitive25.ReferenceToGuid = "e9560794b971444aba8cd50a45315e5b"
        Me.StartPointPrimitive25.Guid = Nothing
        Me.StartPointPrimitive25.Interaction = Nothing
        '
        'StartPointPrimitive26
        '
        Me.StartPointPrimitive26 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.7, -0.03, 0, 0)
        Me.StartPointPrimitive26.Name = "StartPointPrimitive26"
        Me.StartPointPrimitive26.ReferenceToGuid = "2d8761a3a99446958cd6bbccfc295daa"
        Me.StartPointPrimitive26.Guid = Nothing
        Me.StartPointPrimitive26.Interaction = Nothing
        '
        'StartPointPrimitive19
        '
        Me.StartPointPrimitive19 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.6, -0.01, 0, 0)
        Me.StartPointPrimitive19.Name = "StartPointPrimitive19"
        Me.StartPointPrimitive19.ReferenceToGuid = "124cc09cbc4a4dc7aeff99a63f356c20"
        Me.StartPointPrimitive19.Guid = Nothing
        Me.StartPointPrimitive19.Interaction = Nothing
        '
        'StartPointPrimitive27
        '
        Me.StartPointPrimitive27 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.8, -0.02, 0, 0)
        Me.StartPointPrimitive27.Name = "StartPointPrimitive27"
        Me.StartPointPrimitive27.ReferenceToGuid = "94c872bd97844222af806a89d08bbebe"
        Me.StartPointPrimitive27.Guid = Nothing
        Me.StartPointPrimitive27.Interaction = Nothing
        '
        'StartPointPrimitive28
        '
        Me.StartPointPrimitive28 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, -0.02, 0, 0)
        Me.StartPointPrimitive28.Name = "StartPointPrimitive28"
        Me.StartPointPrimitive28.ReferenceToGuid = "dca2fc42752849b8a5cf4be36af179cc"
        Me.StartPointPrimitive28.Guid = Nothing
        Me.StartPointPrimitive28.Interaction = Nothing
        '
        'Data1
        '
        Me.Data1.DataRelationName = Nothing
        Me.Data1.Guid = Nothing
        Me.Data1.Interaction = Nothing
        Me.Data1.MasterComponent = Nothing
        '
        'VerticalLinePrimitive7
        '
        Me.VerticalLinePrimitive7 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.6, 4.89, 0.01, 0.21)
        Me.VerticalLinePrimitive7.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive7.Guid = "124cc09cbc4a4dc7aeff99a63f356c20"
        Me.VerticalLinePrimitive7.Name = "VerticalLinePrimitive7"
        Me.VerticalLinePrimitive7.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive7.Interaction = Nothing
        Me.VerticalLinePrimitive7.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive9
        '
        Me.VerticalLinePrimitive9 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.5, 4.88, 0.01, 0.22)
        Me.VerticalLinePrimitive9.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive9.Guid = "cdb0a5fe7ad0404cb8048ee7a436b5f8"
        Me.VerticalLinePrimitive9.Name = "VerticalLinePrimitive9"
        Me.VerticalLinePrimitive9.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive9.Interaction = Nothing
        Me.VerticalLinePrimitive9.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive12
        '
        Me.VerticalLinePrimitive12 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.83, 4.87, 0.01, 0.22)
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
        Me.VerticalLinePrimitive13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.68, 4.88, 0.01, 0.22)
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
        Me.VerticalLinePrimitive14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.7, 4.87, 0.01, 0.23)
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
        Me.VerticalLinePrimitive15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.8, 4.88, 0.01, 0.22)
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
        Me.VerticalLinePrimitive16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, 4.88, 0.01, 0.22)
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
        Me.VerticalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, 3.59, 0.01, 1)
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
        Me.VerticalLinePrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.6, 3.59, 0.01, 1)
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
        Me.VerticalLinePrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.8, 3.59, 0.01, 1)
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
        Me.VerticalLinePrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.7, 3.59, 0.01, 1)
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
        Me.VerticalLinePrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.68, 3.63, 0.01, 1)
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
        Me.VerticalLinePrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.83, 3.59, 0.01, 1)
        Me.VerticalLinePrimitive6.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive6.Guid = "22d75f0957644cf6a32d704881680bef"
        Me.VerticalLinePrimitive6.Name = "VerticalLinePrimitive6"
        Me.VerticalLinePrimitive6.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive6.Interaction = Nothing
        Me.VerticalLinePrimitive6.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive18
        '
        Me.VerticalLinePrimitive18 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.5, 3.59, 0.01, 1)
        Me.VerticalLinePrimitive18.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive18.Guid = "968cdf40293a497ea626f90748bd1577"
        Me.VerticalLinePrimitive18.Name = "VerticalLinePrimitive18"
        Me.VerticalLinePrimitive18.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive18.Interaction = Nothing
        Me.VerticalLinePrimitive18.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'EndPointPrimitive5
        '
        Me.EndPointPrimitive5 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.68, 4.63, 0, 0)
        Me.EndPointPrimitive5.Name = "EndPointPrimitive5"
        Me.EndPointPrimitive5.ReferenceToGuid = "d04324b2f22e4045a57fe198ca7815da"
        Me.EndPointPrimitive5.Guid = Nothing
        Me.EndPointPrimitive5.Interaction = Nothing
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
        Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 100.0!)
        Me.Page1_Watermark.Image = Nothing
        Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(50, 0, 0, 0))
        '
        'Page2
        '
        Me.Page2 = New Stimulsoft.Report.Components.StiPage
        Me.Page2.Guid = "695a7c3e84244f23a3d347f86dd0ffe2"
        Me.Page2.Name = "Page2"
        Me.Page2.PageHeight = 11.69
        Me.Page2.PageWidth = 8.27
        Me.Page2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 2, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Page2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'PageHeaderBand1
        '
        Me.PageHeaderBand1 = New Stimulsoft.Report.Components.StiPageHeaderBand
        Me.PageHeaderBand1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 0.15, 7.79, 6.25)
        Me.PageHeaderBand1.Name = "PageHeaderBand1"
        Me.PageHeaderBand1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.PageHeaderBand1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text10
        '
        Me.Text10 = New Stimulsoft.Report.Components.StiText
        Me.Text10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, 0.03, 7.39, 1.63)
        Me.Text10.Guid = "8ac9777838fd4a3d918c346f036074ad"
        Me.Text10.Name = "Text10"
        AddHandler Me.Text10.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text10__GetValue)
        Me.Text10.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text10.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text10.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text10.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text10.Interaction = Nothing
        Me.Text10.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text10.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text10.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text22
        '
        Me.Text22 = New Stimulsoft.Report.Components.StiText
        Me.Text22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 2.04, 0.24, 0.22)
        Me.Text22.Guid = "e720937951b9464b8a2d5db7c535dbbb"
        Me.Text22.Name = "Text22"
        AddHandler Me.Text22.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text22__GetValue)
        Me.Text22.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text22.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text22.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text22.Interaction = Nothing
        Me.Text22.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text22.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text22.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text30
        '
        Me.Text30 = New Stimulsoft.Report.Components.StiText
        Me.Text30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, 2.04, 4.11, 0.22)
        Me.Text30.Guid = "d58acea72ed34e5286238771a4dc23a7"
        Me.Text30.Name = "Text30"
        AddHandler Me.Text30.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text30__GetValue)
        Me.Text30.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text30.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text30.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text30.Interaction = Nothing
        Me.Text30.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text30.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text30.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text44
        '
        Me.Text44 = New Stimulsoft.Report.Components.StiText
        Me.Text44.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.47, 3.34, 7.05, 0.17)
        Me.Text44.Guid = "a5757e6140a1441db6c6aa9dafd776df"
        Me.Text44.Name = "Text44"
        AddHandler Me.Text44.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text44__GetValue)
        Me.Text44.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text44.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text44.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text44.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text44.Interaction = Nothing
        Me.Text44.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text44.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text44.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text12
        '
        Me.Text12 = New Stimulsoft.Report.Components.StiText
        Me.Text12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.01, 1.66, 0.29, 0.18)
        Me.Text12.Guid = "7dd8f3aefe4d43f996585ecae82bbd35"
        Me.Text12.Name = "Text12"
        AddHandler Me.Text12.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text12__GetValue)
        Me.Text12.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text12.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text12.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text12.Interaction = Nothing
        Me.Text12.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text12.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text12.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text13
        '
        Me.Text13 = New Stimulsoft.Report.Components.StiText
        Me.Text13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, 1.66, 7.46, 0.38)
        Me.Text13.Guid = "5c7480e7fe324127b1017a4877b76f9f"
        Me.Text13.Name = "Text13"
        AddHandler Me.Text13.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text13__GetValue)
        Me.Text13.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text13.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text13.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text13.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text13.Interaction = Nothing
        Me.Text13.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text13.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text13.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text15
        '
        Me.Text15 = New Stimulsoft.Report.Components.StiText
        Me.Text15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, 2.26, 7.33, 1.04)
        Me.Text15.Guid = "0c3bd37207784fd6a21c3a1f71adc992"
        Me.Text15.Name = "Text15"
        AddHandler Me.Text15.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text15__GetValue)
        Me.Text15.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text15.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text15.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text15.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Text15.Interaction = Nothing
        Me.Text15.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text15.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text15.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text16
        '
        Me.Text16 = New Stimulsoft.Report.Components.StiText
        Me.Text16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.47, 3.51, 7.05, 0.18)
        Me.Text16.Guid = "c4bf882691714892aeaca027b2b86aa8"
        Me.Text16.Name = "Text16"
        AddHandler Me.Text16.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text16__GetValue)
        Me.Text16.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text16.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text16.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text16.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text16.Interaction = Nothing
        Me.Text16.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text16.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text16.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text18
        '
        Me.Text18 = New Stimulsoft.Report.Components.StiText
        Me.Text18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.47, 3.69, 7.05, 0.2)
        Me.Text18.Guid = "9013ff5caee84aa3a0efa56d19bf5d53"
        Me.Text18.Name = "Text18"
        AddHandler Me.Text18.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text18__GetValue)
        Me.Text18.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text18.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text18.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text18.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text18.Interaction = Nothing
        Me.Text18.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text18.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text18.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text19
        '
        Me.Text19 = New Stimulsoft.Report.Components.StiText
        Me.Text19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.28, 3.91, 7.44, 0.48)
        Me.Text19.Guid = "d1310e3a93ce47a2bbf68c7498d20a84"
        Me.Text19.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text19.Name = "Text19"
        AddHandler Me.Text19.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text19__GetValue)
        Me.Text19.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text19.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text19.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text19.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Text19.Interaction = Nothing
        Me.Text19.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text19.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text19.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text1
        '
        Me.Text1 = New Stimulsoft.Report.Components.StiText
        Me.Text1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.01, 0.03, 0.41, 0.17)
        Me.Text1.Guid = "7ac66cefb0d74f05bcefeea60140a77b"
        Me.Text1.Name = "Text1"
        AddHandler Me.Text1.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text1__GetValue)
        Me.Text1.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.Interaction = Nothing
        Me.Text1.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text1.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text1.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text42
        '
        Me.Text42 = New Stimulsoft.Report.Components.StiText
        Me.Text42.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.28, 5.62, 7.44, 0.54)
        Me.Text42.Guid = "a86f56a127004ab0be6d17909e42d848"
        Me.Text42.Name = "Text42"
        AddHandler Me.Text42.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text42__GetValue)
        Me.Text42.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text42.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text42.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text42.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Text42.Interaction = Nothing
        Me.Text42.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text42.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text42.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text43
        '
        Me.Text43 = New Stimulsoft.Report.Components.StiText
        Me.Text43.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.07, 4.89, 7.58, 0.17)
        Me.Text43.Guid = "e21fc669b86f469e82fa7bc18001e1a0"
        Me.Text43.Name = "Text43"
        AddHandler Me.Text43.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text43__GetValue)
        Me.Text43.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text43.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text43.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text43.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text43.Interaction = Nothing
        Me.Text43.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text43.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text43.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text52
        '
        Me.Text52 = New Stimulsoft.Report.Components.StiText
        Me.Text52.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.33, 4.62, 7.04, 0.22)
        Me.Text52.Guid = "9949689981534e1492928d985d11e46f"
        Me.Text52.Name = "Text52"
        AddHandler Me.Text52.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text52__GetValue)
        Me.Text52.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text52.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text52.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text52.Interaction = Nothing
        Me.Text52.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text52.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text52.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text45
        '
        Me.Text45 = New Stimulsoft.Report.Components.StiText
        Me.Text45.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.07, 5.09, 7.57, 0.17)
        Me.Text45.Guid = "9fc0672a24304143b6554a50d29f3162"
        Me.Text45.Name = "Text45"
        AddHandler Me.Text45.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text45__GetValue)
        Me.Text45.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text45.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text45.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text45.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text45.Interaction = Nothing
        Me.Text45.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text45.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text45.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text46
        '
        Me.Text46 = New Stimulsoft.Report.Components.StiText
        Me.Text46.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.07, 5.29, 7.57, 0.17)
        Me.Text46.Guid = "f22d955f8f854dcc804b2c89e7145a9e"
        Me.Text46.Name = "Text46"
        AddHandler Me.Text46.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text46__GetValue)
        Me.Text46.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text46.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text46.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text46.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text46.Interaction = Nothing
        Me.Text46.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text46.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text46.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'HorizontalLinePrimitive2
        '
        Me.HorizontalLinePrimitive2 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, 2.04, 1.19, 0.01)
        Me.HorizontalLinePrimitive2.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive2.Guid = "032fed18d21341aea013c03fa00a847b"
        Me.HorizontalLinePrimitive2.Name = "HorizontalLinePrimitive2"
        Me.HorizontalLinePrimitive2.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLinePrimitive2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive2.Interaction = Nothing
        Me.HorizontalLinePrimitive2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLinePrimitive3
        '
        Me.HorizontalLinePrimitive3 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.92, 2.04, 3.25, 0.01)
        Me.HorizontalLinePrimitive3.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive3.Guid = "1e5f8e041b0e4abaae31022fe854d93f"
        Me.HorizontalLinePrimitive3.Name = "HorizontalLinePrimitive3"
        Me.HorizontalLinePrimitive3.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLinePrimitive3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive3.Interaction = Nothing
        Me.HorizontalLinePrimitive3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'PageHeaderBand1
        '
        Me.PageHeaderBand1.Guid = Nothing
        Me.PageHeaderBand1.Interaction = Nothing
        '
        'PageFooterBand1
        '
        Me.PageFooterBand1 = New Stimulsoft.Report.Components.StiPageFooterBand
        Me.PageFooterBand1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 10.81, 7.79, 0.19)
        Me.PageFooterBand1.Name = "PageFooterBand1"
        Me.PageFooterBand1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.PageFooterBand1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text40
        '
        Me.Text40 = New Stimulsoft.Report.Components.StiText
        Me.Text40.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.17, 0, 2.05, 0.2)
        Me.Text40.Guid = "b29331a7d3d64e8a85ca4abf8aca195c"
        Me.Text40.Name = "Text40"
        AddHandler Me.Text40.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text40__GetValue)
        Me.Text40.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text40.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text40.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text40.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Text40.Interaction = Nothing
        Me.Text40.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text40.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text40.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text41
        '
        Me.Text41 = New Stimulsoft.Report.Components.StiText
        Me.Text41.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.47, 0, 2.17, 0.2)
        Me.Text41.Guid = "cd9d38c1f8f04a949b40e3be1b6eb73c"
        Me.Text41.Name = "Text41"
        AddHandler Me.Text41.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text41__GetValue)
        Me.Text41.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text41.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text41.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text41.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Text41.Interaction = Nothing
        Me.Text41.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text41.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Gray)
        Me.Text41.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'PageFooterBand1
        '
        Me.PageFooterBand1.Guid = Nothing
        Me.PageFooterBand1.Interaction = Nothing
        '
        'Page2
        '
        Me.Page2.ExcelSheetValue = Nothing
        Me.Page2.Interaction = Nothing
        Me.Page2.Margins = New Stimulsoft.Report.Components.StiMargins(0.39, 0.09, 0.3, 0.39)
        '
        'Page2_Watermark
        '
        Me.Page2_Watermark = New Stimulsoft.Report.Components.StiWatermark
        Me.Page2_Watermark.Font = New System.Drawing.Font("Arial", 100.0!)
        Me.Page2_Watermark.Image = Nothing
        Me.Page2_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer)))
        '
        'Report_PrinterSettings
        '
        Me.Report_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings
        '
        'PrinterSettings
        '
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
        Me.Text3.Page = Me.Page1
        Me.Text3.Parent = Me.ReportTitle1
        Me.Text5.Page = Me.Page1
        Me.Text5.Parent = Me.ReportTitle1
        Me.Text25.Page = Me.Page1
        Me.Text25.Parent = Me.ReportTitle1
        Me.Text26.Page = Me.Page1
        Me.Text26.Parent = Me.ReportTitle1
        Me.Text27.Page = Me.Page1
        Me.Text27.Parent = Me.ReportTitle1
        Me.Text29.Page = Me.Page1
        Me.Text29.Parent = Me.ReportTitle1
        Me.Text31.Page = Me.Page1
        Me.Text31.Parent = Me.ReportTitle1
        Me.Text32.Page = Me.Page1
        Me.Text32.Parent = Me.ReportTitle1
        Me.Text33.Page = Me.Page1
        Me.Text33.Parent = Me.ReportTitle1
        Me.Text34.Page = Me.Page1
        Me.Text34.Parent = Me.ReportTitle1
        Me.Text17.Page = Me.Page1
        Me.Text17.Parent = Me.ReportTitle1
        Me.Text38.Page = Me.Page1
        Me.Text38.Parent = Me.ReportTitle1
        Me.Text39.Page = Me.Page1
        Me.Text39.Parent = Me.ReportTitle1
        Me.Text47.Page = Me.Page1
        Me.Text47.Parent = Me.ReportTitle1
        Me.Text48.Page = Me.Page1
        Me.Text48.Parent = Me.ReportTitle1
        Me.Text49.Page = Me.Page1
        Me.Text49.Parent = Me.ReportTitle1
        Me.Text61.Page = Me.Page1
        Me.Text61.Parent = Me.ReportTitle1
        Me.Text64.Page = Me.Page1
        Me.Text64.Parent = Me.ReportTitle1
        Me.Text65.Page = Me.Page1
        Me.Text65.Parent = Me.ReportTitle1
        Me.Text66.Page = Me.Page1
        Me.Text66.Parent = Me.ReportTitle1
        Me.Text67.Page = Me.Page1
        Me.Text67.Parent = Me.ReportTitle1
        Me.Text68.Page = Me.Page1
        Me.Text68.Parent = Me.ReportTitle1
        Me.Text69.Page = Me.Page1
        Me.Text69.Parent = Me.ReportTitle1
        Me.Text2.Page = Me.Page1
        Me.Text2.Parent = Me.ReportTitle1
        Me.Text81.Page = Me.Page1
        Me.Text81.Parent = Me.ReportTitle1
        Me.Text82.Page = Me.Page1
        Me.Text82.Parent = Me.ReportTitle1
        Me.Text35.Page = Me.Page1
        Me.Text35.Parent = Me.ReportTitle1
        Me.Text14.Page = Me.Page1
        Me.Text14.Parent = Me.ReportTitle1
        Me.Text20.Page = Me.Page1
        Me.Text20.Parent = Me.ReportTitle1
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
        Me.Text24.Page = Me.Page1
        Me.Text24.Parent = Me.PageHeader1
        Me.Text6.Page = Me.Page1
        Me.Text6.Parent = Me.PageHeader1
        Me.Text7.Page = Me.Page1
        Me.Text7.Parent = Me.PageHeader1
        Me.Text8.Page = Me.Page1
        Me.Text8.Parent = Me.PageHeader1
        Me.Text9.Page = Me.Page1
        Me.Text9.Parent = Me.PageHeader1
        Me.Text28.Page = Me.Page1
        Me.Text28.Parent = Me.PageHeader1
        Me.Text36.Page = Me.Page1
        Me.Text36.Parent = Me.PageHeader1
        Me.Text37.Page = Me.Page1
        Me.Text37.Parent = Me.PageHeader1
        Me.Text62.Page = Me.Page1
        Me.Text62.Parent = Me.PageHeader1
        Me.Text63.Page = Me.Page1
        Me.Text63.Parent = Me.PageHeader1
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
        Me.StartPointPrimitive4.Page = Me.Page1
        Me.StartPointPrimitive4.Parent = Me.PageHeader1
        Me.EndPointPrimitive4.Page = Me.Page1
        Me.EndPointPrimitive4.Parent = Me.PageHeader1
        Me.StartPointPrimitive5.Page = Me.Page1
        Me.StartPointPrimitive5.Parent = Me.PageHeader1
        Me.StartPointPrimitive6.Page = Me.Page1
        Me.StartPointPrimitive6.Parent = Me.PageHeader1
        Me.EndPointPrimitive6.Page = Me.Page1
        Me.EndPointPrimitive6.Parent = Me.PageHeader1
        Me.StartPointPrimitive8.Page = Me.Page1
        Me.StartPointPrimitive8.Parent = Me.PageHeader1
        Me.EndPointPrimitive8.Page = Me.Page1
        Me.EndPointPrimitive8.Parent = Me.PageHeader1
        Me.Data1.Page = Me.Page1
        Me.Data1.Parent = Me.Page1
        Me.Text11.Page = Me.Page1
        Me.Text11.Parent = Me.Data1
        Me.Text77.Page = Me.Page1
        Me.Text77.Parent = Me.Data1
        Me.Text78.Page = Me.Page1
        Me.Text78.Parent = Me.Data1
        Me.Text79.Page = Me.Page1
        Me.Text79.Parent = Me.Data1
        Me.Text80.Page = Me.Page1
        Me.Text80.Parent = Me.Data1
        Me.EndPointPrimitive19.Page = Me.Page1
        Me.EndPointPrimitive19.Parent = Me.Data1
        Me.EndPointPrimitive21.Page = Me.Page1
        Me.EndPointPrimitive21.Parent = Me.Data1
        Me.EndPointPrimitive25.Page = Me.Page1
        Me.EndPointPrimitive25.Parent = Me.Data1
        Me.EndPointPrimitive26.Page = Me.Page1
        Me.EndPointPrimitive26.Parent = Me.Data1
        Me.EndPointPrimitive27.Page = Me.Page1
        Me.EndPointPrimitive27.Parent = Me.Data1
        Me.EndPointPrimitive28.Page = Me.Page1
        Me.EndPointPrimitive28.Parent = Me.Data1
        Me.HorizontalLinePrimitive5.Page = Me.Page1
        Me.HorizontalLinePrimitive5.Parent = Me.Data1
        Me.EndPointPrimitive24.Page = Me.Page1
        Me.EndPointPrimitive24.Parent = Me.Data1
        Me.StartPointPrimitive21.Page = Me.Page1
        Me.StartPointPrimitive21.Parent = Me.Data1
        Me.StartPointPrimitive24.Page = Me.Page1
        Me.StartPointPrimitive24.Parent = Me.Data1
        Me.StartPointPrimitive25.Page = Me.Page1
        Me.StartPointPrimitive25.Parent = Me.Data1
        Me.StartPointPrimitive26.Page = Me.Page1
        Me.StartPointPrimitive26.Parent = Me.Data1
        Me.StartPointPrimitive19.Page = Me.Page1
        Me.StartPointPrimitive19.Parent = Me.Data1
        Me.StartPointPrimitive27.Page = Me.Page1
        Me.StartPointPrimitive27.Parent = Me.Data1
        Me.StartPointPrimitive28.Page = Me.Page1
        Me.StartPointPrimitive28.Parent = Me.Data1
        Me.VerticalLinePrimitive7.Page = Me.Page1
        Me.VerticalLinePrimitive7.Parent = Me.Page1
        Me.VerticalLinePrimitive9.Page = Me.Page1
        Me.VerticalLinePrimitive9.Parent = Me.Page1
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
        Me.VerticalLinePrimitive18.Page = Me.Page1
        Me.VerticalLinePrimitive18.Parent = Me.Page1
        Me.EndPointPrimitive5.Page = Me.Page1
        Me.EndPointPrimitive5.Parent = Me.Page1
        '
        'Page2
        '
        Me.Page2.Report = Me
        Me.Page2.Watermark = Me.Page2_Watermark
        Me.PageHeaderBand1.Page = Me.Page2
        Me.PageHeaderBand1.Parent = Me.Page2
        Me.Text10.Page = Me.Page2
        Me.Text10.Parent = Me.PageHeaderBand1
        Me.Text22.Page = Me.Page2
        Me.Text22.Parent = Me.PageHeaderBand1
        Me.Text30.Page = Me.Page2
        Me.Text30.Parent = Me.PageHeaderBand1
        Me.Text44.Page = Me.Page2
        Me.Text44.Parent = Me.PageHeaderBand1
        Me.Text12.Page = Me.Page2
        Me.Text12.Parent = Me.PageHeaderBand1
        Me.Text13.Page = Me.Page2
        Me.Text13.Parent = Me.PageHeaderBand1
        Me.Text15.Page = Me.Page2
        Me.Text15.Parent = Me.PageHeaderBand1
        Me.Text16.Page = Me.Page2
        Me.Text16.Parent = Me.PageHeaderBand1
        Me.Text18.Page = Me.Page2
        Me.Text18.Parent = Me.PageHeaderBand1
        Me.Text19.Page = Me.Page2
        Me.Text19.Parent = Me.PageHeaderBand1
        Me.Text1.Page = Me.Page2
        Me.Text1.Parent = Me.PageHeaderBand1
        Me.Text42.Page = Me.Page2
        Me.Text42.Parent = Me.PageHeaderBand1
        Me.Text43.Page = Me.Page2
        Me.Text43.Parent = Me.PageHeaderBand1
        Me.Text52.Page = Me.Page2
        Me.Text52.Parent = Me.PageHeaderBand1
        Me.Text45.Page = Me.Page2
        Me.Text45.Parent = Me.PageHeaderBand1
        Me.Text46.Page = Me.Page2
        Me.Text46.Parent = Me.PageHeaderBand1
        Me.HorizontalLinePrimitive2.Page = Me.Page2
        Me.HorizontalLinePrimitive2.Parent = Me.PageHeaderBand1
        Me.HorizontalLinePrimitive3.Page = Me.Page2
        Me.HorizontalLinePrimitive3.Parent = Me.PageHeaderBand1
        Me.PageFooterBand1.Page = Me.Page2
        Me.PageFooterBand1.Parent = Me.Page2
        Me.Text40.Page = Me.Page2
        Me.Text40.Parent = Me.PageFooterBand1
        Me.Text41.Page = Me.Page2
        Me.Text41.Parent = Me.PageFooterBand1
        '
        'Report
        '
        AddHandler Me.EndRender, New System.EventHandler(AddressOf Me.ReportWordsToEnd__EndRender)
        '
        'Add to ReportTitle1.Components
        '
        Me.ReportTitle1.Components.Clear()
        Me.ReportTitle1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text21, Me.Text3, Me.Text5, Me.Text25, Me.Text26, Me.Text27, Me.Text29, Me.Text31, Me.Text32, Me.Text33, Me.Text34, Me.Text17, Me.Text38, Me.Text39, Me.Text47, Me.Text48, Me.Text49, Me.Text61, Me.Text64, Me.Text65, Me.Text66, Me.Text67, Me.Text68, Me.Text69, Me.Text2, Me.Text81, Me.Text82, Me.Text35, Me.Text14, Me.Text20})
        '
        'Add to PageFooter1.Components
        '
        Me.PageFooter1.Components.Clear()
        Me.PageFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text50, Me.Text51})
        '
        'Add to PageHeader1.Components
        '
        Me.PageHeader1.Components.Clear()
        Me.PageHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text4, Me.Text23, Me.Text24, Me.Text6, Me.Text7, Me.Text8, Me.Text9, Me.Text28, Me.Text36, Me.Text37, Me.Text62, Me.Text63, Me.HorizontalLine1, Me.HorizontalLinePrimitive1, Me.StartPointPrimitive1, Me.EndPointPrimitive1, Me.StartPointPrimitive2, Me.EndPointPrimitive2, Me.StartPointPrimitive3, Me.EndPointPrimitive3, Me.StartPointPrimitive4, Me.EndPointPrimitive4, Me.StartPointPrimitive5, Me.StartPointPrimitive6, Me.EndPointPrimitive6, Me.StartPointPrimitive8, Me.EndPointPrimitive8})
        '
        'Add to Data1.Components
        '
        Me.Data1.Components.Clear()
        Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text11, Me.Text77, Me.Text78, Me.Text79, Me.Text80, Me.EndPointPrimitive19, Me.EndPointPrimitive21, Me.EndPointPrimitive25, Me.EndPointPrimitive26, Me.EndPointPrimitive27, Me.EndPointPrimitive28, Me.HorizontalLinePrimitive5, Me.EndPointPrimitive24, Me.StartPointPrimitive21, Me.StartPointPrimitive24, Me.StartPointPrimitive25, Me.StartPointPrimitive26, Me.StartPointPrimitive19, Me.StartPointPrimitive27, Me.StartPointPrimitive28})
        '
        'Add to Page1.Components
        '
        Me.Page1.Components.Clear()
        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.ReportTitle1, Me.PageFooter1, Me.PageHeader1, Me.Data1, Me.VerticalLinePrimitive7, Me.VerticalLinePrimitive9, Me.VerticalLinePrimitive12, Me.VerticalLinePrimitive13, Me.VerticalLinePrimitive14, Me.VerticalLinePrimitive15, Me.VerticalLinePrimitive16, Me.VerticalLinePrimitive1, Me.VerticalLinePrimitive2, Me.VerticalLinePrimitive3, Me.VerticalLinePrimitive4, Me.VerticalLinePrimitive5, Me.VerticalLinePrimitive6, Me.VerticalLinePrimitive18, Me.EndPointPrimitive5})
        '
        'Add to PageHeaderBand1.Components
        '
        Me.PageHeaderBand1.Components.Clear()
        Me.PageHeaderBand1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text10, Me.Text22, Me.Text30, Me.Text44, Me.Text12, Me.Text13, Me.Text15, Me.Text16, Me.Text18, Me.Text19, Me.Text1, Me.Text42, Me.Text43, Me.Text52, Me.Text45, Me.Text46, Me.HorizontalLinePrimitive2, Me.HorizontalLinePrimitive3})
        '
        'Add to PageFooterBand1.Components
        '
        Me.PageFooterBand1.Components.Clear()
        Me.PageFooterBand1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text40, Me.Text41})
        '
        'Add to Page2.Components
        '
        Me.Page2.Components.Clear()
        Me.Page2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.PageHeaderBand1, Me.PageFooterBand1})
        '
        'Add to Pages
        '
        Me.Pages.Clear()
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1, Me.Page2})
        '
        'wtbl
        '
        Me.wtbl.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {
            New Stimulsoft.Report.Dictionary.StiDataColumn("NUME", "NUME", "NUME", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("CNP", "CNP", "CNP", GetType(Long)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("BULETIN_SERIE", "BULETIN_SERIE", "BULETIN_SERIE", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("BULETIN_NR", "BULETIN_NR", "BULETIN_NR", GetType(String)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("DATA_ANG", "DATA_ANG", "DATA_ANG", GetType(System.DateTime)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("DATA_LICH", "DATA_LICH", "DATA_LICH", GetType(System.DateTime)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("AN", "AN", "AN", GetType(Integer)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("BZCAM", "BZCAM", "BZCAM", GetType(Long)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("BAZA_SOMAJ", "BAZA_SOMAJ", "BAZA_SOMAJ", GetType(Long)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("VEC_LUNI", "VEC_LUNI", "VEC_LUNI", GetType(Integer)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("VEC_ANI", "VEC_ANI", "VEC_ANI", GetType(Integer)),
            New Stimulsoft.Report.Dictionary.StiDataColumn("LUNA", "LUNA", "LUNA", GetType(Integer))})
        Me.DataSources.Add(Me.wtbl)
    End Sub
End Class
