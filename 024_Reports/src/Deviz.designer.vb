Partial Public Class Deviz
    Inherits Stimulsoft.Report.StiReport

    Public Sub InitializeComponent3()
        '
        'StartPointPrimitive13
        '
        Me.StartPointPrimitive13.Name = "StartPointPrimitive13"
        Me.StartPointPrimitive13.ReferenceToGuid = "8f7ebcf1fe0947e78cfca54321a35aed"
        Me.StartPointPrimitive13.Guid = Nothing
        Me.StartPointPrimitive13.Interaction = Nothing
        '
        'EndPointPrimitive13
        '
        Me.EndPointPrimitive13 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.54, 0.26, 0.0, 0.0)
        Me.EndPointPrimitive13.Name = "EndPointPrimitive13"
        Me.EndPointPrimitive13.ReferenceToGuid = "8f7ebcf1fe0947e78cfca54321a35aed"
        Me.EndPointPrimitive13.Guid = Nothing
        Me.EndPointPrimitive13.Interaction = Nothing
        '
        'HorizontalLinePrimitive3
        '
        Me.HorizontalLinePrimitive3 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.24, 0.27, 7.3, 0.01)
        Me.HorizontalLinePrimitive3.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive3.Guid = "2bbc5623cd0d422d895b139718d35298"
        Me.HorizontalLinePrimitive3.Name = "HorizontalLinePrimitive3"
        Me.HorizontalLinePrimitive3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive3.Interaction = Nothing
        Me.HorizontalLinePrimitive3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'GroupHeaderBand2
        '
        Me.GroupHeaderBand2.Guid = Nothing
        Me.GroupHeaderBand2.Interaction = Nothing
        '
        'DataBand1
        '
        Me.DataBand1 = New Stimulsoft.Report.Components.StiDataBand
        Me.DataBand1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 6.57, 7.79, 0.27)
        Me.DataBand1.DataSourceName = "wMAN"
        Me.DataBand1.Name = "DataBand1"
        Me.DataBand1.Sort = New String(-1) {}
        Me.DataBand1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.DataBand1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.DataBand1.BusinessObjectGuid = Nothing
        '
        'Text36
        '
        Me.Text36 = New Stimulsoft.Report.Components.StiText
        Me.Text36.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.04, 0.03, 0.83, 0.19)
        Me.Text36.Guid = "3bed4e37205c4c2094a35b7936f46fca"
        Me.Text36.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text36.Name = "Text36"
        AddHandler Me.Text36.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text36__GetValue)
        Me.Text36.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text36.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text36.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text36.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text36.Interaction = Nothing
        Me.Text36.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text36.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text36.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, False, False, " ")
        Me.Text36.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text37
        '
        Me.Text37 = New Stimulsoft.Report.Components.StiText
        Me.Text37.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.84, 0.03, 3.09, 0.18)
        Me.Text37.Guid = "3d809ca02b30454d895f3a5f542ca136"
        Me.Text37.Name = "Text37"
        AddHandler Me.Text37.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text37__GetValue)
        Me.Text37.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text37.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text37.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text37.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text37.Interaction = Nothing
        Me.Text37.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text37.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text37.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text62
        '
        Me.Text62 = New Stimulsoft.Report.Components.StiText
        Me.Text62.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.29, 0.0, 0.55, 0.21)
        Me.Text62.Guid = "90c018bcf2e64513bb347532ba8e247d"
        Me.Text62.Name = "Text62"
        AddHandler Me.Text62.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text62__GetValue)
        Me.Text62.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text62.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text62.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text62.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text62.Interaction = Nothing
        Me.Text62.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text62.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text62.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text63
        '
        Me.Text63 = New Stimulsoft.Report.Components.StiText
        Me.Text63.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.95, 0.03, 1.03, 0.19)
        Me.Text63.Guid = "35912cac04474f6b96c1a1841f50e9ad"
        Me.Text63.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text63.Name = "Text63"
        AddHandler Me.Text63.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text63__GetValue)
        Me.Text63.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text63.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text63.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text63.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text63.Interaction = Nothing
        Me.Text63.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text63.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text63.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text63.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text64
        '
        Me.Text64 = New Stimulsoft.Report.Components.StiText
        Me.Text64.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.08, 0.03, 1.38, 0.2)
        Me.Text64.Guid = "8a80296863ef4ba397d0420fcb7e288d"
        Me.Text64.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text64.Name = "Text64"
        AddHandler Me.Text64.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text64__GetValue)
        Me.Text64.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text64.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text64.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text64.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text64.Interaction = Nothing
        Me.Text64.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text64.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text64.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text64.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'HorizontalLinePrimitive5
        '
        Me.HorizontalLinePrimitive5 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.24, 0.25, 7.3, 0.01)
        Me.HorizontalLinePrimitive5.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive5.Guid = "c9fe62ce12d043b390eb4d0d2eab23cc"
        Me.HorizontalLinePrimitive5.Name = "HorizontalLinePrimitive5"
        Me.HorizontalLinePrimitive5.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive5.Interaction = Nothing
        Me.HorizontalLinePrimitive5.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'EndPointPrimitive14
        '
        Me.EndPointPrimitive14 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.04, 0.25, 0.0, 0.0)
        Me.EndPointPrimitive14.Name = "EndPointPrimitive14"
        Me.EndPointPrimitive14.ReferenceToGuid = "5b27fa83c3bd45e6b21587e8b5746d07"
        Me.EndPointPrimitive14.Guid = Nothing
        Me.EndPointPrimitive14.Interaction = Nothing
        '
        'EndPointPrimitive15
        '
        Me.EndPointPrimitive15 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.94, 0.25, 0.0, 0.0)
        Me.EndPointPrimitive15.Name = "EndPointPrimitive15"
        Me.EndPointPrimitive15.ReferenceToGuid = "181a0be9ae6c4ae3818f397c0e0a2714"
        Me.EndPointPrimitive15.Guid = Nothing
        Me.EndPointPrimitive15.Interaction = Nothing
        '
        'EndPointPrimitive18
        '
        Me.EndPointPrimitive18 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.04, 0.25, 0.0, 0.0)
        Me.EndPointPrimitive18.Name = "EndPointPrimitive18"
        Me.EndPointPrimitive18.ReferenceToGuid = "2c8761c3408745a597dc9cb1b3a48781"
        Me.EndPointPrimitive18.Guid = Nothing
        Me.EndPointPrimitive18.Interaction = Nothing
        '
        'EndPointPrimitive20
        '
        Me.EndPointPrimitive20 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.54, 0.25, 0.0, 0.0)
        Me.EndPointPrimitive20.Name = "EndPointPrimitive20"
        Me.EndPointPrimitive20.ReferenceToGuid = "ed7fd5bd684847afac71fa16c8be6520"
        Me.EndPointPrimitive20.Guid = Nothing
        Me.EndPointPrimitive20.Interaction = Nothing
        '
        'EndPointPrimitive22
        '
        Me.EndPointPrimitive22 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.84, 0.25, 0.0, 0.0)
        Me.EndPointPrimitive22.Name = "EndPointPrimitive22"
        Me.EndPointPrimitive22.ReferenceToGuid = "37a50a7888fd4846aaef785ac7b91aaa"
        Me.EndPointPrimitive22.Guid = Nothing
        Me.EndPointPrimitive22.Interaction = Nothing
        '
        'EndPointPrimitive24
        '
        Me.EndPointPrimitive24 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.24, 0.24, 0.0, 0.0)
        Me.EndPointPrimitive24.Name = "EndPointPrimitive24"
        Me.EndPointPrimitive24.ReferenceToGuid = "bc2fc22c47e34f4a8c25482e42fedc56"
        Me.EndPointPrimitive24.Guid = Nothing
        Me.EndPointPrimitive24.Interaction = Nothing
        '
        'StartPointPrimitive14
        '
        Me.StartPointPrimitive14 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.04, -0.02, 0.0, 0.0)
        Me.StartPointPrimitive14.Name = "StartPointPrimitive14"
        Me.StartPointPrimitive14.ReferenceToGuid = "5b27fa83c3bd45e6b21587e8b5746d07"
        Me.StartPointPrimitive14.Guid = Nothing
        Me.StartPointPrimitive14.Interaction = Nothing
        '
        'StartPointPrimitive15
        '
        Me.StartPointPrimitive15 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.94, -0.02, 0.0, 0.0)
        Me.StartPointPrimitive15.Name = "StartPointPrimitive15"
        Me.StartPointPrimitive15.ReferenceToGuid = "181a0be9ae6c4ae3818f397c0e0a2714"
        Me.StartPointPrimitive15.Guid = Nothing
        Me.StartPointPrimitive15.Interaction = Nothing
        '
        'StartPointPrimitive19
        '
        Me.StartPointPrimitive19 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.04, -0.02, 0.0, 0.0)
        Me.StartPointPrimitive19.Name = "StartPointPrimitive19"
        Me.StartPointPrimitive19.ReferenceToGuid = "2c8761c3408745a597dc9cb1b3a48781"
        Me.StartPointPrimitive19.Guid = Nothing
        Me.StartPointPrimitive19.Interaction = Nothing
        '
        'StartPointPrimitive29
        '
        Me.StartPointPrimitive29 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.54, -0.02, 0.0, 0.0)
        Me.StartPointPrimitive29.Name = "StartPointPrimitive29"
        Me.StartPointPrimitive29.ReferenceToGuid = "ed7fd5bd684847afac71fa16c8be6520"
        Me.StartPointPrimitive29.Guid = Nothing
        Me.StartPointPrimitive29.Interaction = Nothing
        '
        'StartPointPrimitive30
        '
        Me.StartPointPrimitive30 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.84, -0.02, 0.0, 0.0)
        Me.StartPointPrimitive30.Name = "StartPointPrimitive30"
        Me.StartPointPrimitive30.ReferenceToGuid = "37a50a7888fd4846aaef785ac7b91aaa"
        Me.StartPointPrimitive30.Guid = Nothing
        Me.StartPointPrimitive30.Interaction = Nothing
        '
        'StartPointPrimitive31
        '
        Me.StartPointPrimitive31 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.24, -0.02, 0.0, 0.0)
        Me.StartPointPrimitive31.Name = "StartPointPrimitive31"
        Me.StartPointPrimitive31.ReferenceToGuid = "bc2fc22c47e34f4a8c25482e42fedc56"
        Me.StartPointPrimitive31.Guid = Nothing
        Me.StartPointPrimitive31.Interaction = Nothing
        Me.DataBand1.DataRelationName = Nothing
        Me.DataBand1.Guid = Nothing
        Me.DataBand1.Interaction = Nothing
        Me.DataBand1.MasterComponent = Nothing
        '
        'GroupFooterBand1
        '
        Me.GroupFooterBand1 = New Stimulsoft.Report.Components.StiGroupFooterBand
        Me.GroupFooterBand1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 7.14, 7.79, 0.2)
        Me.GroupFooterBand1.Name = "GroupFooterBand1"
        Me.GroupFooterBand1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupFooterBand1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text52
        '
        Me.Text52 = New Stimulsoft.Report.Components.StiText
        Me.Text52.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.27, 0.0, 1.73, 0.15)
        Me.Text52.Guid = "33359f77e9d44ab3bdf0aabb2e6a6d1b"
        Me.Text52.Name = "Text52"
        AddHandler Me.Text52.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text52__GetValue)
        Me.Text52.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text52.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text52.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text52.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text52.Interaction = Nothing
        Me.Text52.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text52.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text52.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text53
        '
        Me.Text53 = New Stimulsoft.Report.Components.StiText
        Me.Text53.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.95, 0.03, 0.98, 0.17)
        Me.Text53.Guid = "bf0f79f8cabf46a98f5ecaad9d7c3a65"
        Me.Text53.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text53.Name = "Text53"
        AddHandler Me.Text53.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text53__GetValue)
        Me.Text53.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text53.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text53.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text53.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text53.Interaction = Nothing
        Me.Text53.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text53.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text53.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text53.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text54
        '
        Me.Text54 = New Stimulsoft.Report.Components.StiText
        Me.Text54.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.04, 0.03, 0.98, 0.17)
        Me.Text54.Guid = "b85b10172e834f3abcd1ad6589fc5cd1"
        Me.Text54.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text54.Name = "Text54"
        AddHandler Me.Text54.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text54__GetValue)
        Me.Text54.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text54.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text54.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text54.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text54.Interaction = Nothing
        Me.Text54.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text54.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text54.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text54.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text55
        '
        Me.Text55 = New Stimulsoft.Report.Components.StiText
        Me.Text55.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.14, 0.03, 1.38, 0.17)
        Me.Text55.Guid = "21a3a9cfe4034960931fd82283fb759a"
        Me.Text55.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text55.Name = "Text55"
        AddHandler Me.Text55.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text55__GetValue)
        Me.Text55.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text55.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text55.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text55.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text55.Interaction = Nothing
        Me.Text55.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text55.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text55.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text55.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.GroupFooterBand1.Guid = Nothing
        Me.GroupFooterBand1.Interaction = Nothing
        '
        'ReportSummary1
        '
        Me.ReportSummary1 = New Stimulsoft.Report.Components.StiReportSummaryBand
        Me.ReportSummary1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 7.64, 7.79, 3.11)
        Me.ReportSummary1.Name = "ReportSummary1"
        Me.ReportSummary1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.ReportSummary1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text3
        '
        Me.Text3 = New Stimulsoft.Report.Components.StiText
        Me.Text3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.96, 0.04, 1.12, 0.2)
        Me.Text3.Guid = "449c56cc30dd4fb582cd20b414c7518c"
        Me.Text3.Name = "Text3"
        AddHandler Me.Text3.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text3__GetValue)
        Me.Text3.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text3.Interaction = Nothing
        Me.Text3.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text3.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text3.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text6
        '
        Me.Text6 = New Stimulsoft.Report.Components.StiText
        Me.Text6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.96, 0.22, 1.12, 0.2)
        Me.Text6.Guid = "6a901c7ac04646abb7bab9dfe845c778"
        Me.Text6.Name = "Text6"
        AddHandler Me.Text6.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text6__GetValue)
        Me.Text6.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text6.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text6.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text6.Interaction = Nothing
        Me.Text6.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text6.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text6.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text24
        '
        Me.Text24 = New Stimulsoft.Report.Components.StiText
        Me.Text24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.96, 0.42, 1.62, 0.2)
        Me.Text24.Guid = "4bec73b9d44a4a7ea591c96d122c99c9"
        Me.Text24.Name = "Text24"
        AddHandler Me.Text24.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text24__GetValue)
        Me.Text24.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text24.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text24.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text24.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text24.Interaction = Nothing
        Me.Text24.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text24.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text24.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text35
        '
        Me.Text35 = New Stimulsoft.Report.Components.StiText
        Me.Text35.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.15, 0.01, 1.38, 0.2)
        Me.Text35.Guid = "9bfbd6657fc14f13ad9b6137d935e737"
        Me.Text35.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text35.Name = "Text35"
        AddHandler Me.Text35.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text35__GetValue)
        Me.Text35.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text35.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text35.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text35.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text35.Interaction = Nothing
        Me.Text35.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text35.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text35.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text35.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'lblSefSec
        '
        Me.lblSefSec = New Stimulsoft.Report.Components.StiText
        Me.lblSefSec.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.08, 0.78, 0.88, 0.16)
        Me.lblSefSec.Name = "lblSefSec"
        AddHandler Me.lblSefSec.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.lblSefSec__GetValue)
        Me.lblSefSec.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.lblSefSec.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.lblSefSec.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.lblSefSec.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSefSec.Guid = Nothing
        Me.lblSefSec.Interaction = Nothing
        Me.lblSefSec.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.lblSefSec.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.lblSefSec.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text44
        '
        Me.Text44 = New Stimulsoft.Report.Components.StiText
        Me.Text44.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.95, 2.86, 0.7, 0.2)
        Me.Text44.Guid = "a7e638decb1a49d8afb96bdb9a88ead8"
        Me.Text44.Name = "Text44"
        AddHandler Me.Text44.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text44__GetValue)
        Me.Text44.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text44.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text44.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text44.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text44.Interaction = Nothing
        Me.Text44.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text44.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text44.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'lblExp1
        '
        Me.lblExp1 = New Stimulsoft.Report.Components.StiText
        Me.lblExp1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.1, 0.7, 2.24, 0.14)
        Me.lblExp1.Guid = "97c6b9dda6dd4bc5b2de64f684a13310"
        Me.lblExp1.Name = "lblExp1"
        AddHandler Me.lblExp1.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.lblExp1__GetValue)
        Me.lblExp1.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.lblExp1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.lblExp1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.lblExp1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExp1.Interaction = Nothing
        Me.lblExp1.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.lblExp1.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.lblExp1.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'lblExp3
        '
        Me.lblExp3 = New Stimulsoft.Report.Components.StiText
        Me.lblExp3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.46, 0.86, 5.32, 1.11)
        Me.lblExp3.Guid = "6f68123b14074b9f84bb6712d98f0fa7"
        Me.lblExp3.Name = "lblExp3"
        AddHandler Me.lblExp3.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.lblExp3__GetValue)
        Me.lblExp3.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.lblExp3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.lblExp3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.lblExp3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExp3.Interaction = Nothing
        Me.lblExp3.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.lblExp3.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.lblExp3.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text49
        '
        Me.Text49 = New Stimulsoft.Report.Components.StiText
        Me.Text49.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.47, 2.41, 1.26, 0.17)
        Me.Text49.Name = "Text49"
        AddHandler Me.Text49.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text49__GetValue)
        Me.Text49.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text49.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text49.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text49.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text49.Guid = Nothing
        Me.Text49.Interaction = Nothing
        Me.Text49.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text49.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text49.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text65
        '
        Me.Text65 = New Stimulsoft.Report.Components.StiText
        Me.Text65.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.16, 0.22, 1.38, 0.2)
        Me.Text65.Guid = "ad072fb2b6ac47e6ab41dd49f841cdff"
        Me.Text65.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text65.Name = "Text65"
        AddHandler Me.Text65.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text65__GetValue)
        Me.Text65.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text65.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text65.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text65.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text65.Interaction = Nothing
        Me.Text65.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text65.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text65.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text65.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text66
        '
        Me.Text66 = New Stimulsoft.Report.Components.StiText
        Me.Text66.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.16, 0.43, 1.38, 0.2)
        Me.Text66.Guid = "e503089aa15e4d878bfed9eb71028c5b"
        Me.Text66.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text66.Name = "Text66"
        AddHandler Me.Text66.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text66__GetValue)
        Me.Text66.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text66.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text66.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text66.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text66.Interaction = Nothing
        Me.Text66.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text66.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text66.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text66.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Image2
        '
        Me.Image2 = New Stimulsoft.Report.Components.StiImage
        Me.Image2.AspectRatio = True
        Me.Image2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.08, 0.03, 3.85, 0.66)
        Me.Image2.Guid = "6caf150c7b924700ba82e989480efddb"
        Me.Image2.HorAlignment = Stimulsoft.Base.Drawing.StiHorAlignment.Center
        AddHandler Me.Image2.GetImageData, New Stimulsoft.Report.Events.StiGetImageDataEventHandler(AddressOf Me.Image2__GetImageData)
        Me.Image2.Name = "Image2"
        Me.Image2.Stretch = True
        Me.Image2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Image2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Image2.Image = Nothing
        Me.Image2.Interaction = Nothing
        '
        'Text88
        '
        Me.Text88 = New Stimulsoft.Report.Components.StiText
        Me.Text88.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.99, 2.42, 5.42, 0.16)
        Me.Text88.Guid = "df185d01e3e84f05af1e7cff9df53a9f"
        Me.Text88.Name = "Text88"
        AddHandler Me.Text88.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text88__GetValue)
        Me.Text88.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text88.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text88.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text88.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text88.Interaction = Nothing
        Me.Text88.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text88.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text88.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text85
        '
        Me.Text85 = New Stimulsoft.Report.Components.StiText
        Me.Text85.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.03, 0.97, 2.41, 0.15)
        Me.Text85.Guid = "29f6710f5f92483c83d9786353284488"
        Me.Text85.Name = "Text85"
        AddHandler Me.Text85.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text85__GetValue)
        Me.Text85.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text85.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text85.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text85.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text85.Interaction = Nothing
        Me.Text85.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text85.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text85.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text28
        '
        Me.Text28 = New Stimulsoft.Report.Components.StiText
        Me.Text28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.44, 1.99, 6.35, 0.12)
        Me.Text28.Guid = "c082626385124481a05bf8c30109a5b4"
        Me.Text28.Name = "Text28"
        AddHandler Me.Text28.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text28__GetValue)
        Me.Text28.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text28.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text28.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text28.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text28.Interaction = Nothing
        Me.Text28.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text28.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text28.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text39
        '
        Me.Text39 = New Stimulsoft.Report.Components.StiText
        Me.Text39.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.34, 2.11, 6.49, 0.13)
        Me.Text39.Guid = "2dfb40c0a354442ca50366832da04186"
        Me.Text39.Name = "Text39"
        AddHandler Me.Text39.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text39__GetValue)
        Me.Text39.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text39.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text39.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text39.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text39.Interaction = Nothing
        Me.Text39.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text39.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text39.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text43
        '
        Me.Text43 = New Stimulsoft.Report.Components.StiText
        Me.Text43.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.08, 2.42, 0.88, 0.17)
        Me.Text43.Guid = "3ac8cb9392ff4f248b17a82051f2bc9e"
        Me.Text43.Name = "Text43"
        AddHandler Me.Text43.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text43__GetValue)
        Me.Text43.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text43.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text43.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text43.Interaction = Nothing
        Me.Text43.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text43.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text43.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'HorizontalLine1
        '
        Me.HorizontalLine1 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLine1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.27, 0.01, 7.3, 0.01)
        Me.HorizontalLine1.Color = System.Drawing.Color.Black
        Me.HorizontalLine1.Guid = "dd3ff9369c774eddb0d260f43b422068"
        Me.HorizontalLine1.Name = "HorizontalLine1"
        Me.HorizontalLine1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine1.Interaction = Nothing
        Me.HorizontalLine1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.ReportSummary1.Guid = Nothing
        Me.ReportSummary1.Interaction = Nothing
        '
        'StartPointPrimitive36
        '
        Me.StartPointPrimitive36 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive36.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, -0.88, 0.0, 0.0)
        Me.StartPointPrimitive36.Name = "StartPointPrimitive36"
        Me.StartPointPrimitive36.ReferenceToGuid = "1a5662c3f835424a8daed99bd6fc8b8a"
        Me.StartPointPrimitive36.Guid = Nothing
        Me.StartPointPrimitive36.Interaction = Nothing
        '
        'StartPointPrimitive16
        '
        Me.StartPointPrimitive16 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, -0.58, 0.0, 0.0)
        Me.StartPointPrimitive16.Guid = "fdc0e9164b224ccbb427340b93f5af02"
        Me.StartPointPrimitive16.Name = "StartPointPrimitive16"
        Me.StartPointPrimitive16.ReferenceToGuid = "daa0eaab67d4462e93ad7635644a3af2"
        Me.StartPointPrimitive16.Interaction = Nothing
        '
        'StartPointPrimitive17
        '
        Me.StartPointPrimitive17 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.2, -0.58, 0.0, 0.0)
        Me.StartPointPrimitive17.Guid = "c7809ad3345a4cb0ab6a0c4e9f3b462e"
        Me.StartPointPrimitive17.Name = "StartPointPrimitive17"
        Me.StartPointPrimitive17.ReferenceToGuid = "e748864d946e45b68215849431712550"
        Me.StartPointPrimitive17.Interaction = Nothing
        '
        'StartPointPrimitive20
        '
        Me.StartPointPrimitive20 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.8, -0.58, 0.0, 0.0)
        Me.StartPointPrimitive20.Guid = "e020d30c34e844fea7a9d2650cdec312"
        Me.StartPointPrimitive20.Name = "StartPointPrimitive20"
        Me.StartPointPrimitive20.ReferenceToGuid = "3b4b112cc8dc4e11aefd3129f6500ead"
        Me.StartPointPrimitive20.Interaction = Nothing
        '
        'StartPointPrimitive21
        '
        Me.StartPointPrimitive21 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.5, -0.58, 0.0, 0.0)
        Me.StartPointPrimitive21.Guid = "412a0dba19144f09a9bac00dcf206099"
        Me.StartPointPrimitive21.Name = "StartPointPrimitive21"
        Me.StartPointPrimitive21.ReferenceToGuid = "03fe4267a048414ebbedf5b619a318cb"
        Me.StartPointPrimitive21.Interaction = Nothing
        '
        'StartPointPrimitive22
        '
        Me.StartPointPrimitive22 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.2, -0.58, 0.0, 0.0)
        Me.StartPointPrimitive22.Guid = "5e5a310b29194a97a1a2a7563442a5d9"
        Me.StartPointPrimitive22.Name = "StartPointPrimitive22"
        Me.StartPointPrimitive22.ReferenceToGuid = "bc5e3490e82a44298f55cdeb0fc1cbdc"
        Me.StartPointPrimitive22.Interaction = Nothing
        '
        'StartPointPrimitive23
        '
        Me.StartPointPrimitive23 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.6, -0.58, 0.0, 0.0)
        Me.StartPointPrimitive23.Guid = "fb1dafc2843e4d4fa7e86e69167d14f1"
        Me.StartPointPrimitive23.Name = "StartPointPrimitive23"
        Me.StartPointPrimitive23.ReferenceToGuid = "6c9d140590a14b05b7996e3326b24797"
        Me.StartPointPrimitive23.Interaction = Nothing
        '
        'StartPointPrimitive24
        '
        Me.StartPointPrimitive24 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.9, -0.58, 0.0, 0.0)
        Me.StartPointPrimitive24.Guid = "36f0e2d4137d42c5bca5e958af569baf"
        Me.StartPointPrimitive24.Name = "StartPointPrimitive24"
        Me.StartPointPrimitive24.ReferenceToGuid = "3cf2c1ddc5324c2087cbf96a98246562"
        Me.StartPointPrimitive24.Interaction = Nothing
        '
        'StartPointPrimitive25
        '
        Me.StartPointPrimitive25 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.6, -0.58, 0.0, 0.0)
        Me.StartPointPrimitive25.Guid = "5bfdf2a42a264e50b22342cade8ea69c"
        Me.StartPointPrimitive25.Name = "StartPointPrimitive25"
        Me.StartPointPrimitive25.ReferenceToGuid = "3b823008d36a4e048491e73a76024a8c"
        Me.StartPointPrimitive25.Interaction = Nothing
        '
        'StartPointPrimitive26
        '
        Me.StartPointPrimitive26 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.4, -0.58, 0.0, 0.0)
        Me.StartPointPrimitive26.Guid = "94da2660030f472a88420e805022bc37"
        Me.StartPointPrimitive26.Name = "StartPointPrimitive26"
        Me.StartPointPrimitive26.ReferenceToGuid = "bfbc6755fbcf49e385317a4dec6ba0ff"
        Me.StartPointPrimitive26.Interaction = Nothing
        '
        'VerticalLine16
        '
        Me.VerticalLine16 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.25, 2.76, 0.01, 0.23)
        Me.VerticalLine16.Color = System.Drawing.Color.Black
        Me.VerticalLine16.Guid = "cad2b701163b4ed9ae4ef5cc842260a0"
        Me.VerticalLine16.Name = "VerticalLine16"
        Me.VerticalLine16.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine16.Interaction = Nothing
        Me.VerticalLine16.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine17
        '
        Me.VerticalLine17 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.85, 2.76, 0.01, 0.22)
        Me.VerticalLine17.Color = System.Drawing.Color.Black
        Me.VerticalLine17.Guid = "10e95095a09c4ed7a7c9783fd0c75dac"
        Me.VerticalLine17.Name = "VerticalLine17"
        Me.VerticalLine17.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine17.Interaction = Nothing
        Me.VerticalLine17.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine21
        '
        Me.VerticalLine21 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.05, 2.76, 0.01, 0.22)
        Me.VerticalLine21.Color = System.Drawing.Color.Black
        Me.VerticalLine21.Guid = "0a9b14fa8cc34a99b732027a53553710"
        Me.VerticalLine21.Name = "VerticalLine21"
        Me.VerticalLine21.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine21.Interaction = Nothing
        Me.VerticalLine21.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine23
        '
        Me.VerticalLine23 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.95, 2.76, 0.01, 0.22)
        Me.VerticalLine23.Color = System.Drawing.Color.Black
        Me.VerticalLine23.Guid = "32cd19e6a9784504bc34e03a820de194"
        Me.VerticalLine23.Name = "VerticalLine23"
        Me.VerticalLine23.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine23.Interaction = Nothing
        Me.VerticalLine23.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine25
        '
        Me.VerticalLine25 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.05, 2.77, 0.01, 0.22)
        Me.VerticalLine25.Color = System.Drawing.Color.Black
        Me.VerticalLine25.Guid = "abb7c1eef40a4c628180749c524010fb"
        Me.VerticalLine25.Name = "VerticalLine25"
        Me.VerticalLine25.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine25.Interaction = Nothing
        Me.VerticalLine25.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive1
        '
        Me.VerticalLinePrimitive1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.55, 2.77, 0.01, 0.22)
        Me.VerticalLinePrimitive1.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive1.Guid = "2e5d6b4408ee4fca82ad599c4733ba21"
        Me.VerticalLinePrimitive1.Name = "VerticalLinePrimitive1"
        Me.VerticalLinePrimitive1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive1.Interaction = Nothing
        Me.VerticalLinePrimitive1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive6
        '
        Me.VerticalLinePrimitive6 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.05, 3.29, 0.01, 0.27)
        Me.VerticalLinePrimitive6.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive6.Guid = "1c042b281a1242f3ac0b75253a87fab3"
        Me.VerticalLinePrimitive6.Name = "VerticalLinePrimitive6"
        Me.VerticalLinePrimitive6.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive6.Interaction = Nothing
        Me.VerticalLinePrimitive6.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive9
        '
        Me.VerticalLinePrimitive9 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.95, 3.29, 0.01, 0.27)
        Me.VerticalLinePrimitive9.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive9.Guid = "5ad6dac20cc846b39a2fa3f52b1f8961"
        Me.VerticalLinePrimitive9.Name = "VerticalLinePrimitive9"
        Me.VerticalLinePrimitive9.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive9.Interaction = Nothing
        Me.VerticalLinePrimitive9.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive10
        '
        Me.VerticalLinePrimitive10 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.05, 3.29, 0.01, 0.27)
        Me.VerticalLinePrimitive10.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive10.Guid = "cce8c626d1ff431e9292b05c0c6bb470"
        Me.VerticalLinePrimitive10.Name = "VerticalLinePrimitive10"
        Me.VerticalLinePrimitive10.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive10.Interaction = Nothing
        Me.VerticalLinePrimitive10.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive17
        '
        Me.VerticalLinePrimitive17 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.55, 3.29, 0.01, 0.27)
        Me.VerticalLinePrimitive17.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive17.Guid = "be9f3af80a40422897e55aa1a36553b7"
        Me.VerticalLinePrimitive17.Name = "VerticalLinePrimitive17"
        Me.VerticalLinePrimitive17.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive17.Interaction = Nothing
        Me.VerticalLinePrimitive17.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive2
        '
        Me.VerticalLinePrimitive2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.85, 3.29, 0.01, 0.27)
        Me.VerticalLinePrimitive2.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive2.Guid = "bfc5d1b6e6ad4542a72fbc9f65ed8617"
        Me.VerticalLinePrimitive2.Name = "VerticalLinePrimitive2"
        Me.VerticalLinePrimitive2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive2.Interaction = Nothing
        Me.VerticalLinePrimitive2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive3
        '
        Me.VerticalLinePrimitive3 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.25, 3.29, 0.01, 0.27)
        Me.VerticalLinePrimitive3.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive3.Guid = "b17d2455e5164533a6b476b8f8d4d5cf"
        Me.VerticalLinePrimitive3.Name = "VerticalLinePrimitive3"
        Me.VerticalLinePrimitive3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive3.Interaction = Nothing
        Me.VerticalLinePrimitive3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'RectanglePrimitive1
        '
        Me.RectanglePrimitive1 = New Stimulsoft.Report.Components.StiRectanglePrimitive
        Me.RectanglePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 1.55, 7.5, 0.8)
        Me.RectanglePrimitive1.Color = System.Drawing.Color.Black
        Me.RectanglePrimitive1.Guid = "a939e97df5b3487a9b8c11cc8fcbef95"
        Me.RectanglePrimitive1.Name = "RectanglePrimitive1"
        Me.RectanglePrimitive1.Interaction = Nothing
        '
        'VerticalLinePrimitive4
        '
        Me.VerticalLinePrimitive4 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.24, 6.04, 0.01, 0.22)
        Me.VerticalLinePrimitive4.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive4.Guid = "c2ab878fcec44a339512b2968d52cc2a"
        Me.VerticalLinePrimitive4.Name = "VerticalLinePrimitive4"
        Me.VerticalLinePrimitive4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive4.Interaction = Nothing
        Me.VerticalLinePrimitive4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive5
        '
        Me.VerticalLinePrimitive5 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.84, 6.04, 0.01, 0.22)
        Me.VerticalLinePrimitive5.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive5.Guid = "42719121b9cc495c856571088c2a2eee"
        Me.VerticalLinePrimitive5.Name = "VerticalLinePrimitive5"
        Me.VerticalLinePrimitive5.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive5.Interaction = Nothing
        Me.VerticalLinePrimitive5.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive7
        '
        Me.VerticalLinePrimitive7 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.04, 6.04, 0.01, 0.22)
        Me.VerticalLinePrimitive7.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive7.Guid = "ee81c13a1e7d4836b8ca7f22224098fd"
        Me.VerticalLinePrimitive7.Name = "VerticalLinePrimitive7"
        Me.VerticalLinePrimitive7.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive7.Interaction = Nothing
        Me.VerticalLinePrimitive7.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive8
        '
        Me.VerticalLinePrimitive8 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.94, 6.04, 0.01, 0.22)
        Me.VerticalLinePrimitive8.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive8.Guid = "36d8a55ce57f4bf49ea67c3d2c782e61"
        Me.VerticalLinePrimitive8.Name = "VerticalLinePrimitive8"
        Me.VerticalLinePrimitive8.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive8.Interaction = Nothing
        Me.VerticalLinePrimitive8.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive11
        '
        Me.VerticalLinePrimitive11 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.04, 6.04, 0.01, 0.22)
        Me.VerticalLinePrimitive11.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive11.Guid = "7fa43591d54a42a889486d31f75091f5"
        Me.VerticalLinePrimitive11.Name = "VerticalLinePrimitive11"
        Me.VerticalLinePrimitive11.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive11.Interaction = Nothing
        Me.VerticalLinePrimitive11.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive12
        '
        Me.VerticalLinePrimitive12 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.54, 6.04, 0.01, 0.22)
        Me.VerticalLinePrimitive12.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive12.Guid = "8f7ebcf1fe0947e78cfca54321a35aed"
        Me.VerticalLinePrimitive12.Name = "VerticalLinePrimitive12"
        Me.VerticalLinePrimitive12.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive12.Interaction = Nothing
        Me.VerticalLinePrimitive12.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive13
        '
        Me.VerticalLinePrimitive13 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.04, 6.55, 0.01, 0.27)
        Me.VerticalLinePrimitive13.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive13.Guid = "5b27fa83c3bd45e6b21587e8b5746d07"
        Me.VerticalLinePrimitive13.Name = "VerticalLinePrimitive13"
        Me.VerticalLinePrimitive13.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive13.Interaction = Nothing
        Me.VerticalLinePrimitive13.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive14
        '
        Me.VerticalLinePrimitive14 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.94, 6.55, 0.01, 0.27)
        Me.VerticalLinePrimitive14.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive14.Guid = "181a0be9ae6c4ae3818f397c0e0a2714"
        Me.VerticalLinePrimitive14.Name = "VerticalLinePrimitive14"
        Me.VerticalLinePrimitive14.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive14.Interaction = Nothing
        Me.VerticalLinePrimitive14.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive15
        '
        Me.VerticalLinePrimitive15 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.04, 6.55, 0.01, 0.27)
        Me.VerticalLinePrimitive15.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive15.Guid = "2c8761c3408745a597dc9cb1b3a48781"
        Me.VerticalLinePrimitive15.Name = "VerticalLinePrimitive15"
        Me.VerticalLinePrimitive15.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive15.Interaction = Nothing
        Me.VerticalLinePrimitive15.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive16
        '
        Me.VerticalLinePrimitive16 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.54, 6.55, 0.01, 0.27)
        Me.VerticalLinePrimitive16.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive16.Guid = "ed7fd5bd684847afac71fa16c8be6520"
        Me.VerticalLinePrimitive16.Name = "VerticalLinePrimitive16"
        Me.VerticalLinePrimitive16.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive16.Interaction = Nothing
        Me.VerticalLinePrimitive16.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive18
        '
        Me.VerticalLinePrimitive18 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.84, 6.55, 0.01, 0.27)
        Me.VerticalLinePrimitive18.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive18.Guid = "37a50a7888fd4846aaef785ac7b91aaa"
        Me.VerticalLinePrimitive18.Name = "VerticalLinePrimitive18"
        Me.VerticalLinePrimitive18.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive18.Interaction = Nothing
        Me.VerticalLinePrimitive18.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive19
        '
        Me.VerticalLinePrimitive19 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.24, 6.55, 0.01, 0.26)
        Me.VerticalLinePrimitive19.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive19.Guid = "bc2fc22c47e34f4a8c25482e42fedc56"
        Me.VerticalLinePrimitive19.Name = "VerticalLinePrimitive19"
        Me.VerticalLinePrimitive19.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive19.Interaction = Nothing
        Me.VerticalLinePrimitive19.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive20
        '
        Me.VerticalLinePrimitive20 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.24, 4.46, 0.01, 0.23)
        Me.VerticalLinePrimitive20.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive20.Guid = "0daab173c7e84004903dcdb4d15c5001"
        Me.InitializeComponent4()

    End Sub
End Class
