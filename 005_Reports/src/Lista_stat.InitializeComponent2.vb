Partial Public Class Lista_stat
Inherits Stimulsoft.Report.StiReport

    Public Sub InitializeComponent2()
        '
        'EndPointPrimitive4
        '
        Me.EndPointPrimitive4 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.61, 0.6, 0, 0)
        Me.EndPointPrimitive4.Name = "EndPointPrimitive4"
        Me.EndPointPrimitive4.ReferenceToGuid = "41679477599b4903b65bb60d68a12147"
        Me.EndPointPrimitive4.Guid = Nothing
        Me.EndPointPrimitive4.Interaction = Nothing
        '
        'StartPointPrimitive5
        '
        Me.StartPointPrimitive5 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.2, 0, 0, 0)
        Me.StartPointPrimitive5.Name = "StartPointPrimitive5"
        Me.StartPointPrimitive5.ReferenceToGuid = "248b18534e174e8e9d0a3fed1a3b5c30"
        Me.StartPointPrimitive5.Guid = Nothing
        Me.StartPointPrimitive5.Interaction = Nothing
        '
        'EndPointPrimitive5
        '
        Me.EndPointPrimitive5 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.21, 0.6, 0, 0)
        Me.EndPointPrimitive5.Name = "EndPointPrimitive5"
        Me.EndPointPrimitive5.ReferenceToGuid = "248b18534e174e8e9d0a3fed1a3b5c30"
        Me.EndPointPrimitive5.Guid = Nothing
        Me.EndPointPrimitive5.Interaction = Nothing
        '
        'StartPointPrimitive6
        '
        Me.StartPointPrimitive6 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.8, 0, 0, 0)
        Me.StartPointPrimitive6.Name = "StartPointPrimitive6"
        Me.StartPointPrimitive6.ReferenceToGuid = "5f6284078b3445adacfc455d4862e115"
        Me.StartPointPrimitive6.Guid = Nothing
        Me.StartPointPrimitive6.Interaction = Nothing
        '
        'EndPointPrimitive6
        '
        Me.EndPointPrimitive6 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.81, 0.6, 0, 0)
        Me.EndPointPrimitive6.Name = "EndPointPrimitive6"
        Me.EndPointPrimitive6.ReferenceToGuid = "5f6284078b3445adacfc455d4862e115"
        Me.EndPointPrimitive6.Guid = Nothing
        Me.EndPointPrimitive6.Interaction = Nothing
        '
        'StartPointPrimitive7
        '
        Me.StartPointPrimitive7 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.48, 0, 0, 0)
        Me.StartPointPrimitive7.Name = "StartPointPrimitive7"
        Me.StartPointPrimitive7.ReferenceToGuid = "00b31b1ceaeb41c0ac89aaae0f071e26"
        Me.StartPointPrimitive7.Guid = Nothing
        Me.StartPointPrimitive7.Interaction = Nothing
        '
        'EndPointPrimitive7
        '
        Me.EndPointPrimitive7 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.49, 0.6, 0, 0)
        Me.EndPointPrimitive7.Name = "EndPointPrimitive7"
        Me.EndPointPrimitive7.ReferenceToGuid = "00b31b1ceaeb41c0ac89aaae0f071e26"
        Me.EndPointPrimitive7.Guid = Nothing
        Me.EndPointPrimitive7.Interaction = Nothing
        '
        'StartPointPrimitive8
        '
        Me.StartPointPrimitive8 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.2, 0, 0, 0)
        Me.StartPointPrimitive8.Name = "StartPointPrimitive8"
        Me.StartPointPrimitive8.ReferenceToGuid = "9a92b1d7e3524920b13d045a89d81554"
        Me.StartPointPrimitive8.Guid = Nothing
        Me.StartPointPrimitive8.Interaction = Nothing
        '
        'EndPointPrimitive8
        '
        Me.EndPointPrimitive8 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.21, 0.6, 0, 0)
        Me.EndPointPrimitive8.Name = "EndPointPrimitive8"
        Me.EndPointPrimitive8.ReferenceToGuid = "9a92b1d7e3524920b13d045a89d81554"
        Me.EndPointPrimitive8.Guid = Nothing
        Me.EndPointPrimitive8.Interaction = Nothing
        '
        'StartPointPrimitive10
        '
        Me.StartPointPrimitive10 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.4, 0, 0, 0)
        Me.StartPointPrimitive10.Name = "StartPointPrimitive10"
        Me.StartPointPrimitive10.ReferenceToGuid = "708bf752afae4a90bf4b88bceeb4bd38"
        Me.StartPointPrimitive10.Guid = Nothing
        Me.StartPointPrimitive10.Interaction = Nothing
        '
        'StartPointPrimitive9
        '
        Me.StartPointPrimitive9 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.85, 0, 0, 0)
        Me.StartPointPrimitive9.Name = "StartPointPrimitive9"
        Me.StartPointPrimitive9.ReferenceToGuid = "f4fc1ed63a234bb7b894280e9ba7bb68"
        Me.StartPointPrimitive9.Guid = Nothing
        Me.StartPointPrimitive9.Interaction = Nothing
        '
        'EndPointPrimitive9
        '
        Me.EndPointPrimitive9 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.86, 0.6, 0, 0)
        Me.EndPointPrimitive9.Name = "EndPointPrimitive9"
        Me.EndPointPrimitive9.ReferenceToGuid = "f4fc1ed63a234bb7b894280e9ba7bb68"
        Me.EndPointPrimitive9.Guid = Nothing
        Me.EndPointPrimitive9.Interaction = Nothing
        '
        'EndPointPrimitive10
        '
        Me.EndPointPrimitive10 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.41, 0.6, 0, 0)
        Me.EndPointPrimitive10.Name = "EndPointPrimitive10"
        Me.EndPointPrimitive10.ReferenceToGuid = "708bf752afae4a90bf4b88bceeb4bd38"
        Me.EndPointPrimitive10.Guid = Nothing
        Me.EndPointPrimitive10.Interaction = Nothing
        '
        'EndPointPrimitive11
        '
        Me.EndPointPrimitive11 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.55, 0.6, 0, 0)
        Me.EndPointPrimitive11.Name = "EndPointPrimitive11"
        Me.EndPointPrimitive11.ReferenceToGuid = "efb66216d9894f71955e110cc745858f"
        Me.EndPointPrimitive11.Guid = Nothing
        Me.EndPointPrimitive11.Interaction = Nothing
        '
        'StartPointPrimitive12
        '
        Me.StartPointPrimitive12 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.2, 0, 0, 0)
        Me.StartPointPrimitive12.Name = "StartPointPrimitive12"
        Me.StartPointPrimitive12.ReferenceToGuid = "cfe3ee0162654a2ca33c9e73ce120515"
        Me.StartPointPrimitive12.Guid = Nothing
        Me.StartPointPrimitive12.Interaction = Nothing
        '
        'EndPointPrimitive12
        '
        Me.EndPointPrimitive12 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.21, 0.6, 0, 0)
        Me.EndPointPrimitive12.Name = "EndPointPrimitive12"
        Me.EndPointPrimitive12.ReferenceToGuid = "cfe3ee0162654a2ca33c9e73ce120515"
        Me.EndPointPrimitive12.Guid = Nothing
        Me.EndPointPrimitive12.Interaction = Nothing
        '
        'EndPointPrimitive3
        '
        Me.EndPointPrimitive3 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.91, 0.6, 0, 0)
        Me.EndPointPrimitive3.Name = "EndPointPrimitive3"
        Me.EndPointPrimitive3.ReferenceToGuid = "c0d69983bfcc4ec9b6b09f4857bbbc00"
        Me.EndPointPrimitive3.Guid = Nothing
        Me.EndPointPrimitive3.Interaction = Nothing
        '
        'StartPointPrimitive13
        '
        Me.StartPointPrimitive13 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7, 0, 0, 0)
        Me.StartPointPrimitive13.Name = "StartPointPrimitive13"
        Me.StartPointPrimitive13.ReferenceToGuid = "6471d62223b94cf484013120177fa97b"
        Me.StartPointPrimitive13.Guid = Nothing
        Me.StartPointPrimitive13.Interaction = Nothing
        '
        'EndPointPrimitive13
        '
        Me.EndPointPrimitive13 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.01, 0.6, 0, 0)
        Me.EndPointPrimitive13.Name = "EndPointPrimitive13"
        Me.EndPointPrimitive13.ReferenceToGuid = "6471d62223b94cf484013120177fa97b"
        Me.EndPointPrimitive13.Guid = Nothing
        Me.EndPointPrimitive13.Interaction = Nothing
        '
        'StartPointPrimitive14
        '
        Me.StartPointPrimitive14 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.8, 0, 0, 0)
        Me.StartPointPrimitive14.Name = "StartPointPrimitive14"
        Me.StartPointPrimitive14.ReferenceToGuid = "faed9164b1f04e71b55f28258f03fad3"
        Me.StartPointPrimitive14.Guid = Nothing
        Me.StartPointPrimitive14.Interaction = Nothing
        '
        'EndPointPrimitive14
        '
        Me.EndPointPrimitive14 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.81, 0.6, 0, 0)
        Me.EndPointPrimitive14.Name = "EndPointPrimitive14"
        Me.EndPointPrimitive14.ReferenceToGuid = "faed9164b1f04e71b55f28258f03fad3"
        Me.EndPointPrimitive14.Guid = Nothing
        Me.EndPointPrimitive14.Interaction = Nothing
        '
        'StartPointPrimitive15
        '
        Me.StartPointPrimitive15 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.55, 0.01, 0, 0)
        Me.StartPointPrimitive15.Name = "StartPointPrimitive15"
        Me.StartPointPrimitive15.ReferenceToGuid = "7f53401a11c0478b970a166e7f911dea"
        Me.StartPointPrimitive15.Guid = Nothing
        Me.StartPointPrimitive15.Interaction = Nothing
        '
        'StartPointPrimitive31
        '
        Me.StartPointPrimitive31 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, 0.01, 0, 0)
        Me.StartPointPrimitive31.Name = "StartPointPrimitive31"
        Me.StartPointPrimitive31.ReferenceToGuid = "f83a406c125845a09f51f1f5c2b67e3b"
        Me.StartPointPrimitive31.Guid = Nothing
        Me.StartPointPrimitive31.Interaction = Nothing
        '
        'StartPointPrimitive1
        '
        Me.StartPointPrimitive1 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, 0, 0, 0)
        Me.StartPointPrimitive1.Name = "StartPointPrimitive1"
        Me.StartPointPrimitive1.ReferenceToGuid = "6550361ca6ea421a9fcd85417bd59bfa"
        Me.StartPointPrimitive1.Guid = Nothing
        Me.StartPointPrimitive1.Interaction = Nothing
        '
        'EndPointPrimitive31
        '
        Me.EndPointPrimitive31 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, 0.58, 0, 0)
        Me.EndPointPrimitive31.Name = "EndPointPrimitive31"
        Me.EndPointPrimitive31.ReferenceToGuid = "f83a406c125845a09f51f1f5c2b67e3b"
        Me.EndPointPrimitive31.Guid = Nothing
        Me.EndPointPrimitive31.Interaction = Nothing
        '
        'EndPointPrimitive1
        '
        Me.EndPointPrimitive1 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.3, 0.61, 0, 0)
        Me.EndPointPrimitive1.Name = "EndPointPrimitive1"
        Me.EndPointPrimitive1.ReferenceToGuid = "6550361ca6ea421a9fcd85417bd59bfa"
        Me.EndPointPrimitive1.Guid = Nothing
        Me.EndPointPrimitive1.Interaction = Nothing
        '
        'EndPointPrimitive15
        '
        Me.EndPointPrimitive15 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.55, 0.61, 0, 0)
        Me.EndPointPrimitive15.Name = "EndPointPrimitive15"
        Me.EndPointPrimitive15.ReferenceToGuid = "7f53401a11c0478b970a166e7f911dea"
        Me.EndPointPrimitive15.Guid = Nothing
        Me.EndPointPrimitive15.Interaction = Nothing
        '
        'StartPointPrimitive11
        '
        Me.StartPointPrimitive11 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.55, 0, 0, 0)
        Me.StartPointPrimitive11.Name = "StartPointPrimitive11"
        Me.StartPointPrimitive11.ReferenceToGuid = "efb66216d9894f71955e110cc745858f"
        Me.StartPointPrimitive11.Guid = Nothing
        Me.StartPointPrimitive11.Interaction = Nothing
        '
        'PageHeader1
        '
        Me.PageHeader1.Guid = Nothing
        Me.PageHeader1.Interaction = Nothing
        '
        'Text44
        '
        Me.Text44 = New Stimulsoft.Report.Components.StiText
        Me.Text44.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.12, 7.85, 0.99, 0.2)
        Me.Text44.Name = "Text44"
        AddHandler Me.Text44.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text44__GetValue)
        Me.Text44.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text44.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text44.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text44.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Text44.Guid = Nothing
        Me.Text44.Interaction = Nothing
        Me.Text44.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text44.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text44.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text45
        '
        Me.Text45 = New Stimulsoft.Report.Components.StiText
        Me.Text45.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.53, 7.83, 3.03, 0.15)
        Me.Text45.Name = "Text45"
        AddHandler Me.Text45.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text45__GetValue)
        Me.Text45.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text45.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text45.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text45.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Text45.Guid = Nothing
        Me.Text45.Interaction = Nothing
        Me.Text45.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text45.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text45.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text167
        '
        Me.Text167 = New Stimulsoft.Report.Components.StiText
        Me.Text167.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.13, 7.85, 7.35, 0.2)
        Me.Text167.Guid = "d2a4271217494dde90c606320a572d71"
        Me.Text167.Name = "Text167"
        AddHandler Me.Text167.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text167__GetValue)
        Me.Text167.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text167.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text167.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text167.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text167.Interaction = Nothing
        Me.Text167.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text167.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text167.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'GroupHeader1
        '
        Me.GroupHeader1 = New Stimulsoft.Report.Components.StiGroupHeaderBand
        Me.GroupHeader1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 2.16, 11.6, 0.39)
        AddHandler Me.GroupHeader1.GetValue, New Stimulsoft.Report.Events.StiValueEventHandler(AddressOf Me.GroupHeader1__GetValue)
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.SortDirection = Stimulsoft.Report.Components.StiGroupSortDirection.None
        Me.GroupHeader1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupHeader1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Panel1
        '
        Me.Panel1 = New Stimulsoft.Report.Components.StiPanel
        Me.Panel1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.32, 0.08, 4.22, 0.26)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Panel1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
        Me.Panel1.Guid = Nothing
        Me.Panel1.Interaction = Nothing
        '
        'Text88
        '
        Me.Text88 = New Stimulsoft.Report.Components.StiText
        Me.Text88.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, -0.01, 0.77, 0.42)
        Me.Text88.Name = "Text88"
        AddHandler Me.Text88.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text88__GetValue)
        Me.Text88.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text88.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text88.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Bottom, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text88.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text88.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Text88.Guid = Nothing
        Me.Text88.Interaction = Nothing
        Me.Text88.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text88.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text88.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text90
        '
        Me.Text90 = New Stimulsoft.Report.Components.StiText
        Me.Text90.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.07, -0.01, 9.23, 0.42)
        Me.Text90.Name = "Text90"
        AddHandler Me.Text90.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text90__GetValue)
        Me.Text90.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text90.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text90.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Bottom, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text90.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text90.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text90.Guid = Nothing
        Me.Text90.Interaction = Nothing
        Me.Text90.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text90.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text90.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Guid = Nothing
        Me.GroupHeader1.Interaction = Nothing
        AddHandler Me.GroupHeader1.BeginRender, New System.EventHandler(AddressOf Me.GroupHeader1_BeginRender)
        '
        'Data1
        '
        Me.Data1 = New Stimulsoft.Report.Components.StiDataBand
        Me.Data1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 2.85, 11.6, 0.55)
        Me.Data1.DataSourceName = "stat"
        Me.Data1.Name = "Data1"
        AddHandler Me.Data1.GetFilter, New Stimulsoft.Report.Events.StiFilterEventHandler(AddressOf Me.Data1__GetFilter)
        Me.Data1.Sort = New String(-1) {}
        Me.Data1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Data1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Data1.BusinessObjectGuid = Nothing
        '
        'Text2
        '
        Me.Text2 = New Stimulsoft.Report.Components.StiText
        Me.Text2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.14, 0, 0.4, 0.2)
        Me.Text2.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text2.Name = "Text2"
        AddHandler Me.Text2.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text2__GetValue)
        Me.Text2.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.Guid = Nothing
        Me.Text2.Interaction = Nothing
        Me.Text2.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text2.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text2.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text2.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text9
        '
        Me.Text9 = New Stimulsoft.Report.Components.StiText
        Me.Text9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, 0.36, 0.2, 0.2)
        Me.Text9.Name = "Text9"
        AddHandler Me.Text9.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text9__GetValue)
        Me.Text9.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text9.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text9.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text9.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text9.Guid = Nothing
        Me.Text9.Interaction = Nothing
        Me.Text9.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text9.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text9.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text19
        '
        Me.Text19 = New Stimulsoft.Report.Components.StiText
        Me.Text19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.31, 0.04, 1.6, 0.25)
        Me.Text19.Name = "Text19"
        AddHandler Me.Text19.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text19__GetValue)
        Me.Text19.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text19.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text19.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text19.Guid = Nothing
        Me.Text19.Interaction = Nothing
        Me.Text19.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text19.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text19.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text24
        '
        Me.Text24 = New Stimulsoft.Report.Components.StiText
        Me.Text24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.63, 0, 0.27, 0.2)
        Me.Text24.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text24.Name = "Text24"
        AddHandler Me.Text24.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text24__GetValue)
        Me.Text24.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text24.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text24.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text24.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text24.Guid = Nothing
        Me.Text24.Interaction = Nothing
        Me.Text24.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text24.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text24.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text24.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text27
        '
        Me.Text27 = New Stimulsoft.Report.Components.StiText
        Me.Text27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.41, 0, 0.37, 0.2)
        Me.Text27.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text27.Name = "Text27"
        AddHandler Me.Text27.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text27__GetValue)
        Me.Text27.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text27.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text27.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text27.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text27.Guid = Nothing
        Me.Text27.Interaction = Nothing
        Me.Text27.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text27.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text27.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text27.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text1
        '
        Me.Text1 = New Stimulsoft.Report.Components.StiText
        Me.Text1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.54, 0.36, 0.3, 0.2)
        Me.Text1.Name = "Text1"
        AddHandler Me.Text1.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text1__GetValue)
        Me.Text1.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text1.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text1.Guid = Nothing
        Me.Text1.Interaction = Nothing
        Me.Text1.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text1.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text1.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text8
        '
        Me.Text8 = New Stimulsoft.Report.Components.StiText
        Me.Text8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.87, 0.4, 1.01, 0.16)
        Me.Text8.Name = "Text8"
        AddHandler Me.Text8.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text8__GetValue)
        Me.Text8.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text8.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text8.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text8.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text8.Guid = Nothing
        Me.Text8.Interaction = Nothing
        Me.Text8.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text8.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text8.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text10
        '
        Me.Text10 = New Stimulsoft.Report.Components.StiText
        Me.Text10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.92, 0.15, 0.26, 0.2)
        Me.Text10.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text10.Name = "Text10"
        AddHandler Me.Text10.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text10__GetValue)
        Me.Text10.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text10.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text10.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text10.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text10.Guid = Nothing
        Me.Text10.Interaction = Nothing
        Me.Text10.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text10.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text10.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text10.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text11
        '
        Me.Text11 = New Stimulsoft.Report.Components.StiText
        Me.Text11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.28, 0.15, 0.26, 0.2)
        Me.Text11.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text11.Name = "Text11"
        AddHandler Me.Text11.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text11__GetValue)
        Me.Text11.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text11.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text11.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text11.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text11.Guid = Nothing
        Me.Text11.Interaction = Nothing
        Me.Text11.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text11.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text11.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text11.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text14
        '
        Me.Text14 = New Stimulsoft.Report.Components.StiText
        Me.Text14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.91, 0, 0.27, 0.2)
        Me.Text14.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text14.Name = "Text14"
        AddHandler Me.Text14.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text14__GetValue)
        Me.Text14.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text14.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text14.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text14.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text14.Guid = Nothing
        Me.Text14.Interaction = Nothing
        Me.Text14.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text14.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text14.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text14.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text15
        '
        Me.Text15 = New Stimulsoft.Report.Components.StiText
        Me.Text15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.75, 0.35, 0.4, 0.2)
        Me.Text15.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text15.Name = "Text15"
        AddHandler Me.Text15.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text15__GetValue)
        Me.Text15.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text15.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text15.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text15.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text15.Guid = Nothing
        Me.Text15.Interaction = Nothing
        Me.Text15.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text15.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text15.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text15.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text76
        '
        Me.Text76 = New Stimulsoft.Report.Components.StiText
        Me.Text76.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.41, 0.15, 0.37, 0.2)
        Me.Text76.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text76.Name = "Text76"
        AddHandler Me.Text76.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text76__GetValue)
        Me.Text76.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text76.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text76.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text76.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text76.Guid = Nothing
        Me.Text76.Interaction = Nothing
        Me.Text76.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text76.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text76.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text76.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text77
        '
        Me.Text77 = New Stimulsoft.Report.Components.StiText
        Me.Text77.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.41, 0.35, 0.37, 0.2)
        Me.Text77.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text77.Name = "Text77"
        AddHandler Me.Text77.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text77__GetValue)
        Me.Text77.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text77.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text77.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text77.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text77.Guid = Nothing
        Me.Text77.Interaction = Nothing
        Me.Text77.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text77.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text77.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text77.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text78
        '
        Me.Text78 = New Stimulsoft.Report.Components.StiText
        Me.Text78.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.09, 0, 0.37, 0.2)
        Me.Text78.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text78.Name = "Text78"
        AddHandler Me.Text78.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text78__GetValue)
        Me.Text78.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text78.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text78.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text78.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text78.Guid = Nothing
        Me.Text78.Interaction = Nothing
        Me.Text78.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text78.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text78.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text78.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text79
        '
        Me.Text79 = New Stimulsoft.Report.Components.StiText
        Me.Text79.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.8, 0.15, 0.25, 0.2)
        Me.Text79.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text79.Name = "Text79"
        AddHandler Me.Text79.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text79__GetValue)
        Me.Text79.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text79.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text79.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text79.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text79.Guid = Nothing
        Me.Text79.Interaction = Nothing
        Me.Text79.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text79.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text79.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text79.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text80
        '
        Me.Text80 = New Stimulsoft.Report.Components.StiText
        Me.Text80.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4, 0.15, 0.45, 0.2)
        Me.Text80.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text80.Name = "Text80"
        AddHandler Me.Text80.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text80__GetValue)
        Me.Text80.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text80.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text80.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text80.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text80.Guid = Nothing
        Me.Text80.Interaction = Nothing
        Me.Text80.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text80.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text80.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text80.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text81
        '
        Me.Text81 = New Stimulsoft.Report.Components.StiText
        Me.Text81.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.8, 0.35, 0.25, 0.2)
        Me.Text81.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text81.Name = "Text81"
        AddHandler Me.Text81.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text81__GetValue)
        Me.Text81.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text81.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text81.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text81.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text81.Guid = Nothing
        Me.Text81.Interaction = Nothing
        Me.Text81.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text81.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text81.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text81.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text82
        '
        Me.Text82 = New Stimulsoft.Report.Components.StiText
        Me.Text82.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4, 0.35, 0.45, 0.2)
        Me.Text82.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text82.Name = "Text82"
        AddHandler Me.Text82.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text82__GetValue)
        Me.Text82.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text82.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text82.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text82.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text82.Guid = Nothing
        Me.Text82.Interaction = Nothing
        Me.Text82.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text82.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text82.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text82.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text12
        '
        Me.Text12 = New Stimulsoft.Report.Components.StiText
        Me.Text12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.5, 0, 0.25, 0.2)
        Me.Text12.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text12.Name = "Text12"
        AddHandler Me.Text12.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text12__GetValue)
        Me.Text12.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text12.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text12.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text12.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text12.Guid = Nothing
        Me.Text12.Interaction = Nothing
        Me.Text12.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text12.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text12.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text12.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text13
        '
        Me.Text13 = New Stimulsoft.Report.Components.StiText
        Me.Text13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.7, 0, 0.45, 0.2)
        Me.Text13.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text13.Name = "Text13"
        AddHandler Me.Text13.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text13__GetValue)
        Me.Text13.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text13.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text13.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text13.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text13.Guid = Nothing
        Me.Text13.Interaction = Nothing
        Me.Text13.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text13.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text13.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text13.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text16
        '
        Me.Text16 = New Stimulsoft.Report.Components.StiText
        Me.Text16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.5, 0.15, 0.25, 0.2)
        AddHandler Me.Text16.BeforePrint, New System.EventHandler(AddressOf Me.Text16_Conditions)
        Me.Text16.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text16.Name = "Text16"
        AddHandler Me.Text16.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text16__GetValue)
        Me.Text16.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text16.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text16.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text16.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text16.Guid = Nothing
        Me.Text16.Interaction = Nothing
        Me.Text16.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text16.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text16.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text16.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text17
        '
        Me.Text17 = New Stimulsoft.Report.Components.StiText
        Me.Text17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.7, 0.15, 0.45, 0.2)
        Me.Text17.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text17.Name = "Text17"
        AddHandler Me.Text17.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text17__GetValue)
        Me.Text17.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text17.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text17.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text17.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text17.Guid = Nothing
        Me.Text17.Interaction = Nothing
        Me.Text17.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text17.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text17.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text17.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text31
        '
        Me.Text31 = New Stimulsoft.Report.Components.StiText
        Me.Text31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.73, 0.35, 0.42, 0.2)
        Me.Text31.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text31.Name = "Text31"
        AddHandler Me.Text31.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text31__GetValue)
        Me.Text31.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text31.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text31.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text31.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text31.Guid = Nothing
        Me.Text31.Interaction = Nothing
        Me.Text31.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text31.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text31.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text31.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text39
        '
        Me.Text39 = New Stimulsoft.Report.Components.StiText
        Me.Text39.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.24, 0, 0.55, 0.2)
        Me.Text39.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text39.Name = "Text39"
        AddHandler Me.Text39.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text39__GetValue)
        Me.Text39.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text39.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text39.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text39.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text39.Guid = Nothing
        Me.Text39.Interaction = Nothing
        Me.Text39.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text39.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text39.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text39.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text41
        '
        Me.Text41 = New Stimulsoft.Report.Components.StiText
        Me.Text41.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.24, 0.2, 0.55, 0.2)
        Me.Text41.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text41.Name = "Text41"
        AddHandler Me.Text41.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text41__GetValue)
        Me.Text41.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text41.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text41.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text41.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text41.Guid = Nothing
        Me.Text41.Interaction = Nothing
        Me.Text41.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text41.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text41.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text41.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text42
        '
        Me.Text42 = New Stimulsoft.Report.Components.StiText
        Me.Text42.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.85, 0, 0.52, 0.2)
        Me.Text42.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text42.Name = "Text42"
        AddHandler Me.Text42.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text42__GetValue)
        Me.Text42.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text42.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text42.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text42.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text42.Guid = Nothing
        Me.Text42.Interaction = Nothing
        Me.Text42.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text42.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text42.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text42.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text48
        '
        Me.Text48 = New Stimulsoft.Report.Components.StiText
        Me.Text48.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.85, 0.16, 0.52, 0.2)
        Me.Text48.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text48.Name = "Text48"
        AddHandler Me.Text48.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text48__GetValue)
        Me.Text48.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text48.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text48.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text48.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text48.Guid = Nothing
        Me.Text48.Interaction = Nothing
        Me.Text48.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text48.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text48.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text48.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text49
        '
        Me.Text49 = New Stimulsoft.Report.Components.StiText
        Me.Text49.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.86, 0.35, 0.52, 0.2)
        Me.Text49.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text49.Name = "Text49"
        AddHandler Me.Text49.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text49__GetValue)
        Me.Text49.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text49.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text49.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text49.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text49.Guid = Nothing
        Me.Text49.Interaction = Nothing
        Me.Text49.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text49.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text49.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text49.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text50
        '
        Me.Text50 = New Stimulsoft.Report.Components.StiText
        Me.Text50.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.4, 0, 0.55, 0.2)
        Me.Text50.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text50.Name = "Text50"
        AddHandler Me.Text50.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text50__GetValue)
        Me.Text50.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text50.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text50.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text50.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text50.Guid = Nothing
        Me.Text50.Interaction = Nothing
        Me.Text50.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text50.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text50.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text50.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text51
        '
        Me.Text51 = New Stimulsoft.Report.Components.StiText
        Me.Text51.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.4, 0.15, 0.55, 0.2)
        Me.Text51.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text51.Name = "Text51"
        AddHandler Me.Text51.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text51__GetValue)
        Me.Text51.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text51.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text51.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text51.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text51.Guid = Nothing
        Me.Text51.Interaction = Nothing
        Me.Text51.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text51.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text51.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text51.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text52
        '
        Me.Text52 = New Stimulsoft.Report.Components.StiText
        Me.Text52.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.4, 0.35, 0.55, 0.2)
        Me.Text52.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text52.Name = "Text52"
        AddHandler Me.Text52.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text52__GetValue)
        Me.Text52.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text52.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text52.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text52.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text52.Guid = Nothing
        Me.Text52.Interaction = Nothing
        Me.Text52.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text52.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text52.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text52.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text53
        '
        Me.Text53 = New Stimulsoft.Report.Components.StiText
        Me.Text53.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.05, 0.15, 0.48, 0.2)
        Me.Text53.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text53.Name = "Text53"
        AddHandler Me.Text53.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text53__GetValue)
        Me.Text53.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text53.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text53.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text53.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text53.Guid = Nothing
        Me.Text53.Interaction = Nothing
        Me.Text53.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text53.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text53.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text53.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text54
        '
        Me.Text54 = New Stimulsoft.Report.Components.StiText
        Me.Text54.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.05, 0.35, 0.48, 0.2)
        Me.Text54.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text54.Name = "Text54"
        AddHandler Me.Text54.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text54__GetValue)
        Me.Text54.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text54.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text54.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text54.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text54.Guid = Nothing
        Me.Text54.Interaction = Nothing
        Me.Text54.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text54.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text54.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text54.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text55
        '
        Me.Text55 = New Stimulsoft.Report.Components.StiText
        Me.Text55.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.6, 0, 0.55, 0.2)
        Me.Text55.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text55.Name = "Text55"
        AddHandler Me.Text55.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text55__GetValue)
        Me.Text55.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text55.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text55.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text55.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text55.Guid = Nothing
        Me.Text55.Interaction = Nothing
        Me.Text55.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text55.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text55.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text55.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text56
        '
        Me.Text56 = New Stimulsoft.Report.Components.StiText
        Me.Text56.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.6, 0.15, 0.55, 0.2)
        Me.Text56.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text56.Name = "Text56"
        AddHandler Me.Text56.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text56__GetValue)
        Me.Text56.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text56.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text56.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text56.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text56.Guid = Nothing
        Me.Text56.Interaction = Nothing
        Me.Text56.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text56.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text56.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text56.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text57
        '
        Me.Text57 = New Stimulsoft.Report.Components.StiText
        Me.Text57.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.6, 0.35, 0.55, 0.2)
        Me.Text57.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text57.Name = "Text57"
        AddHandler Me.Text57.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text57__GetValue)
        Me.Text57.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        InitializeComponent3()
    End Sub
End Class
